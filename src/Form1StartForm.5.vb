Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'Label520
        '
        Me.Label520.Location = New System.Drawing.Point(6, 23)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(490, 12)
        Me.Label520.TabIndex = 40
        Me.Label520.Text = "This Pipe Size Calculator is for estimation purposes only and should not be solel" & _
            "y relied upon for construction purposes.  "
        '
        'GroupBox74
        '
        Me.GroupBox74.BackColor = System.Drawing.Color.White
        Me.GroupBox74.Controls.Add(Me.Label519)
        Me.GroupBox74.Controls.Add(Me.Label518)
        Me.GroupBox74.Controls.Add(Me.Label517)
        Me.GroupBox74.Controls.Add(Me.Button87)
        Me.GroupBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox74.Location = New System.Drawing.Point(642, 45)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(200, 124)
        Me.GroupBox74.TabIndex = 38
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "Step 3 - Add in the Equivalent Lengths for Valves and Fittings"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.Black
        Me.Label519.Location = New System.Drawing.Point(11, 103)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(100, 12)
        Me.Label519.TabIndex = 40
        Me.Label519.Text = "Length distance below."
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.Black
        Me.Label518.Location = New System.Drawing.Point(11, 89)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(175, 12)
        Me.Label518.TabIndex = 39
        Me.Label518.Text = "Lengths and include them in the Total Pipe"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.Black
        Me.Label517.Location = New System.Drawing.Point(12, 76)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(160, 12)
        Me.Label517.TabIndex = 38
        Me.Label517.Text = "Add together all of the Equivalent Pipe"
        '
        'Button87
        '
        Me.Button87.BackgroundImage = CType(resources.GetObject("Button87.BackgroundImage"), System.Drawing.Image)
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.White
        Me.Button87.Location = New System.Drawing.Point(32, 35)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(138, 35)
        Me.Button87.TabIndex = 25
        Me.Button87.Text = "Valve and Fittings Table"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'GroupBox73
        '
        Me.GroupBox73.BackColor = System.Drawing.Color.White
        Me.GroupBox73.Controls.Add(Me.Label516)
        Me.GroupBox73.Controls.Add(Me.Label510)
        Me.GroupBox73.Controls.Add(Me.Label511)
        Me.GroupBox73.Controls.Add(Me.Label512)
        Me.GroupBox73.Controls.Add(Me.Button83)
        Me.GroupBox73.Controls.Add(Me.Button84)
        Me.GroupBox73.Controls.Add(Me.Button85)
        Me.GroupBox73.Controls.Add(Me.Button86)
        Me.GroupBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox73.Location = New System.Drawing.Point(299, 45)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(337, 124)
        Me.GroupBox73.TabIndex = 37
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "Step 2 - Set the Total Pipe Length for a Selected Gas"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.ForeColor = System.Drawing.Color.Black
        Me.Label516.Location = New System.Drawing.Point(6, 30)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(189, 12)
        Me.Label516.TabIndex = 37
        Me.Label516.Text = "for setting the Pipe Length for various Gases:"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.ForeColor = System.Drawing.Color.Black
        Me.Label510.Location = New System.Drawing.Point(5, 17)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(189, 12)
        Me.Label510.TabIndex = 36
        Me.Label510.Text = "Use the arrow buttons to move the Slider-Bar"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.Maroon
        Me.Label511.Location = New System.Drawing.Point(46, 89)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(80, 12)
        Me.Label511.TabIndex = 29
        Me.Label511.Text = "Long Adjustments"
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.Maroon
        Me.Label512.Location = New System.Drawing.Point(44, 58)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(82, 12)
        Me.Label512.TabIndex = 28
        Me.Label512.Text = "Short Adjustments"
        '
        'Button83
        '
        Me.Button83.BackgroundImage = CType(resources.GetObject("Button83.BackgroundImage"), System.Drawing.Image)
        Me.Button83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.White
        Me.Button83.Location = New System.Drawing.Point(132, 49)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(50, 25)
        Me.Button83.TabIndex = 25
        Me.Button83.Text = "<"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.BackgroundImage = CType(resources.GetObject("Button84.BackgroundImage"), System.Drawing.Image)
        Me.Button84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(181, 49)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(50, 25)
        Me.Button84.TabIndex = 24
        Me.Button84.Text = ">"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.BackgroundImage = CType(resources.GetObject("Button85.BackgroundImage"), System.Drawing.Image)
        Me.Button85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.White
        Me.Button85.Location = New System.Drawing.Point(182, 80)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(50, 25)
        Me.Button85.TabIndex = 26
        Me.Button85.Text = ">>"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.BackgroundImage = CType(resources.GetObject("Button86.BackgroundImage"), System.Drawing.Image)
        Me.Button86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.White
        Me.Button86.Location = New System.Drawing.Point(132, 80)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(50, 25)
        Me.Button86.TabIndex = 27
        Me.Button86.Text = "<<"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'PictureBox86
        '
        Me.PictureBox86.BackgroundImage = CType(resources.GetObject("PictureBox86.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox86.Location = New System.Drawing.Point(251, 424)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(390, 44)
        Me.PictureBox86.TabIndex = 30
        Me.PictureBox86.TabStop = False
        '
        'GroupBox72
        '
        Me.GroupBox72.BackColor = System.Drawing.Color.White
        Me.GroupBox72.Controls.Add(Me.Label515)
        Me.GroupBox72.Controls.Add(Me.Label509)
        Me.GroupBox72.Controls.Add(Me.Label508)
        Me.GroupBox72.Controls.Add(Me.Label507)
        Me.GroupBox72.Controls.Add(Me.Button80)
        Me.GroupBox72.Controls.Add(Me.Button79)
        Me.GroupBox72.Controls.Add(Me.Button82)
        Me.GroupBox72.Controls.Add(Me.Button81)
        Me.GroupBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox72.Location = New System.Drawing.Point(6, 45)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Size = New System.Drawing.Size(287, 124)
        Me.GroupBox72.TabIndex = 35
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Step 1 - Set the Flow Rate at Flow Pressure"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.Black
        Me.Label515.Location = New System.Drawing.Point(6, 16)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(189, 12)
        Me.Label515.TabIndex = 37
        Me.Label515.Text = "Use the arrow buttons to move the Slider-Bar"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.Black
        Me.Label509.Location = New System.Drawing.Point(8, 30)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(173, 12)
        Me.Label509.TabIndex = 36
        Me.Label509.Text = "to set the SCFH flow at a Flow Pressure:"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.Maroon
        Me.Label508.Location = New System.Drawing.Point(35, 88)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(80, 12)
        Me.Label508.TabIndex = 29
        Me.Label508.Text = "Long Adjustments"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.Maroon
        Me.Label507.Location = New System.Drawing.Point(33, 57)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(82, 12)
        Me.Label507.TabIndex = 28
        Me.Label507.Text = "Short Adjustments"
        '
        'Button80
        '
        Me.Button80.BackgroundImage = CType(resources.GetObject("Button80.BackgroundImage"), System.Drawing.Image)
        Me.Button80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.ForeColor = System.Drawing.Color.White
        Me.Button80.Location = New System.Drawing.Point(118, 49)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(50, 25)
        Me.Button80.TabIndex = 25
        Me.Button80.Text = "<"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.BackgroundImage = CType(resources.GetObject("Button79.BackgroundImage"), System.Drawing.Image)
        Me.Button79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.White
        Me.Button79.Location = New System.Drawing.Point(169, 49)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(50, 25)
        Me.Button79.TabIndex = 24
        Me.Button79.Text = ">"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.BackgroundImage = CType(resources.GetObject("Button82.BackgroundImage"), System.Drawing.Image)
        Me.Button82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.White
        Me.Button82.Location = New System.Drawing.Point(169, 80)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(50, 25)
        Me.Button82.TabIndex = 26
        Me.Button82.Text = ">>"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.BackgroundImage = CType(resources.GetObject("Button81.BackgroundImage"), System.Drawing.Image)
        Me.Button81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(118, 80)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(50, 25)
        Me.Button81.TabIndex = 27
        Me.Button81.Text = "<<"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.Maroon
        Me.Label506.Location = New System.Drawing.Point(336, 473)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(186, 16)
        Me.Label506.TabIndex = 34
        Me.Label506.Text = "Total Pressure Drop (PSI)"
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.ForeColor = System.Drawing.Color.Maroon
        Me.Label503.Location = New System.Drawing.Point(429, 181)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(155, 16)
        Me.Label503.TabIndex = 31
        Me.Label503.Text = "Flow Pressure (PSIG)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Navy
        Me.Label110.Location = New System.Drawing.Point(3, 3)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(170, 20)
        Me.Label110.TabIndex = 22
        Me.Label110.Text = "Pipe Size Calculator"
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage21.Controls.Add(Me.TabControl7)
        Me.TabPage21.Controls.Add(Me.Label107)
        Me.TabPage21.Location = New System.Drawing.Point(4, 40)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(855, 509)
        Me.TabPage21.TabIndex = 18
        Me.TabPage21.Text = "Refrigeration"
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage46)
        Me.TabControl7.Controls.Add(Me.TabPage47)
        Me.TabControl7.Controls.Add(Me.TabPage48)
        Me.TabControl7.Location = New System.Drawing.Point(14, 48)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(825, 445)
        Me.TabControl7.TabIndex = 23
        '
        'TabPage46
        '
        Me.TabPage46.BackColor = System.Drawing.Color.LightGray
        Me.TabPage46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage46.Controls.Add(Me.Button89)
        Me.TabPage46.Controls.Add(Me.Label536)
        Me.TabPage46.Controls.Add(Me.Label537)
        Me.TabPage46.Controls.Add(Me.Label538)
        Me.TabPage46.Controls.Add(Me.Label539)
        Me.TabPage46.Controls.Add(Me.Label540)
        Me.TabPage46.Controls.Add(Me.Label541)
        Me.TabPage46.Controls.Add(Me.TextBox525)
        Me.TabPage46.Controls.Add(Me.TextBox526)
        Me.TabPage46.Controls.Add(Me.Label542)
        Me.TabPage46.Controls.Add(Me.TextBox527)
        Me.TabPage46.Controls.Add(Me.Label543)
        Me.TabPage46.Controls.Add(Me.TextBox528)
        Me.TabPage46.Controls.Add(Me.Button90)
        Me.TabPage46.Controls.Add(Me.Label544)
        Me.TabPage46.Controls.Add(Me.GroupBox76)
        Me.TabPage46.Location = New System.Drawing.Point(4, 22)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(817, 419)
        Me.TabPage46.TabIndex = 0
        Me.TabPage46.Text = "Refrigeration Units Conversion"
        '
        'Button89
        '
        Me.Button89.BackgroundImage = CType(resources.GetObject("Button89.BackgroundImage"), System.Drawing.Image)
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(277, 335)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(127, 30)
        Me.Button89.TabIndex = 167
        Me.Button89.Text = "Clear / Reset"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.ForeColor = System.Drawing.Color.Green
        Me.Label536.Location = New System.Drawing.Point(657, 294)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(127, 13)
        Me.Label536.TabIndex = 166
        Me.Label536.Text = "Frigories / hr = kg cal / hr"
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.ForeColor = System.Drawing.Color.Green
        Me.Label537.Location = New System.Drawing.Point(657, 230)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(51, 13)
        Me.Label537.TabIndex = 165
        Me.Label537.Text = "kiloWatts"
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label538.Location = New System.Drawing.Point(276, 293)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(55, 13)
        Me.Label538.TabIndex = 164
        Me.Label538.Text = "Tons (US)"
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label539.Location = New System.Drawing.Point(276, 230)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(108, 13)
        Me.Label539.TabIndex = 163
        Me.Label539.Text = "Brit. Therm. Units / hr"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.Green
        Me.Label540.Location = New System.Drawing.Point(649, 190)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(64, 37)
        Me.Label540.TabIndex = 162
        Me.Label540.Text = "kW"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.Green
        Me.Label541.Location = New System.Drawing.Point(651, 254)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(142, 37)
        Me.Label541.TabIndex = 161
        Me.Label541.Text = "Frigories"
        '
        'TextBox525
        '
        Me.TextBox525.BackColor = System.Drawing.Color.Beige
        Me.TextBox525.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox525.Location = New System.Drawing.Point(399, 254)
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.ReadOnly = True
        Me.TextBox525.Size = New System.Drawing.Size(249, 49)
        Me.TextBox525.TabIndex = 160
        Me.TextBox525.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox526
        '
        Me.TextBox526.BackColor = System.Drawing.Color.Beige
        Me.TextBox526.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox526.Location = New System.Drawing.Point(399, 190)
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.ReadOnly = True
        Me.TextBox526.Size = New System.Drawing.Size(249, 49)
        Me.TextBox526.TabIndex = 159
        Me.TextBox526.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label542.Location = New System.Drawing.Point(270, 254)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(89, 37)
        Me.Label542.TabIndex = 158
        Me.Label542.Text = "Tons"
        '
        'TextBox527
        '
        Me.TextBox527.BackColor = System.Drawing.Color.Beige
        Me.TextBox527.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox527.Location = New System.Drawing.Point(18, 254)
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.ReadOnly = True
        Me.TextBox527.Size = New System.Drawing.Size(249, 49)
        Me.TextBox527.TabIndex = 157
        Me.TextBox527.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label543.Location = New System.Drawing.Point(271, 190)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(119, 37)
        Me.Label543.TabIndex = 156
        Me.Label543.Text = "BTU/hr"
        '
        'TextBox528
        '
        Me.TextBox528.BackColor = System.Drawing.Color.Beige
        Me.TextBox528.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox528.Location = New System.Drawing.Point(18, 190)
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.ReadOnly = True
        Me.TextBox528.Size = New System.Drawing.Size(249, 49)
        Me.TextBox528.TabIndex = 155
        Me.TextBox528.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button90
        '
        Me.Button90.BackgroundImage = CType(resources.GetObject("Button90.BackgroundImage"), System.Drawing.Image)
        Me.Button90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.ForeColor = System.Drawing.Color.White
        Me.Button90.Location = New System.Drawing.Point(277, 130)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(127, 32)
        Me.Button90.TabIndex = 154
        Me.Button90.Text = "Run Conversion"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label544.Location = New System.Drawing.Point(2, 3)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(219, 16)
        Me.Label544.TabIndex = 153
        Me.Label544.Text = "Refrigeration Units Conversion"
        '
        'GroupBox76
        '
        Me.GroupBox76.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox76.Controls.Add(Me.Label545)
        Me.GroupBox76.Controls.Add(Me.GroupBox77)
        Me.GroupBox76.Controls.Add(Me.TextBox529)
        Me.GroupBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox76.ForeColor = System.Drawing.Color.Black
        Me.GroupBox76.Location = New System.Drawing.Point(3, 29)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox76.TabIndex = 152
        Me.GroupBox76.TabStop = False
        Me.GroupBox76.Text = "INPUT"
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(3, 16)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(184, 15)
        Me.Label545.TabIndex = 19
        Me.Label545.Text = "1) Enter a Refrigeration Quantity:"
        '
        'GroupBox77
        '
        Me.GroupBox77.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox77.Controls.Add(Me.RadioButton170)
        Me.GroupBox77.Controls.Add(Me.RadioButton171)
        Me.GroupBox77.Controls.Add(Me.RadioButton172)
        Me.GroupBox77.Controls.Add(Me.RadioButton173)
        Me.GroupBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox77.Location = New System.Drawing.Point(285, 8)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Size = New System.Drawing.Size(400, 59)
        Me.GroupBox77.TabIndex = 24
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton170
        '
        Me.RadioButton170.AutoSize = True
        Me.RadioButton170.ForeColor = System.Drawing.Color.Green
        Me.RadioButton170.Location = New System.Drawing.Point(214, 34)
        Me.RadioButton170.Name = "RadioButton170"
        Me.RadioButton170.Size = New System.Drawing.Size(101, 19)
        Me.RadioButton170.TabIndex = 6
        Me.RadioButton170.Text = "Frigorie / hour"
        Me.RadioButton170.UseVisualStyleBackColor = True
        '
        'RadioButton171
        '
        Me.RadioButton171.AutoSize = True
        Me.RadioButton171.ForeColor = System.Drawing.Color.Green
        Me.RadioButton171.Location = New System.Drawing.Point(214, 16)
        Me.RadioButton171.Name = "RadioButton171"
        Me.RadioButton171.Size = New System.Drawing.Size(74, 19)
        Me.RadioButton171.TabIndex = 4
        Me.RadioButton171.Text = "kiloWatts"
        Me.RadioButton171.UseVisualStyleBackColor = True
        '
        'RadioButton172
        '
        Me.RadioButton172.AutoSize = True
        Me.RadioButton172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton172.Location = New System.Drawing.Point(45, 34)
        Me.RadioButton172.Name = "RadioButton172"
        Me.RadioButton172.Size = New System.Drawing.Size(80, 19)
        Me.RadioButton172.TabIndex = 1
        Me.RadioButton172.Text = "Tons (US)"
        Me.RadioButton172.UseVisualStyleBackColor = True
        '
        'RadioButton173
        '
        Me.RadioButton173.AutoSize = True
        Me.RadioButton173.Checked = True
        Me.RadioButton173.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton173.Location = New System.Drawing.Point(45, 16)
        Me.RadioButton173.Name = "RadioButton173"
        Me.RadioButton173.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton173.TabIndex = 0
        Me.RadioButton173.TabStop = True
        Me.RadioButton173.Text = "BTU / hour"
        Me.RadioButton173.UseVisualStyleBackColor = True
        '
        'TextBox529
        '
        Me.TextBox529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox529.Location = New System.Drawing.Point(73, 34)
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New System.Drawing.Size(143, 20)
        Me.TextBox529.TabIndex = 18
        '
        'TabPage47
        '
        Me.TabPage47.BackColor = System.Drawing.Color.White
        Me.TabPage47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage47.Controls.Add(Me.Label586)
        Me.TabPage47.Controls.Add(Me.Label585)
        Me.TabPage47.Controls.Add(Me.Label584)
        Me.TabPage47.Controls.Add(Me.Label583)
        Me.TabPage47.Controls.Add(Me.Label576)
        Me.TabPage47.Controls.Add(Me.Label575)
        Me.TabPage47.Controls.Add(Me.Label563)
        Me.TabPage47.Controls.Add(Me.Label561)
        Me.TabPage47.Controls.Add(Me.Label562)
        Me.TabPage47.Controls.Add(Me.Label564)
        Me.TabPage47.Controls.Add(Me.Label565)
        Me.TabPage47.Controls.Add(Me.Label566)
        Me.TabPage47.Controls.Add(Me.Label567)
        Me.TabPage47.Controls.Add(Me.Label568)
        Me.TabPage47.Controls.Add(Me.Label569)
        Me.TabPage47.Controls.Add(Me.Label570)
        Me.TabPage47.Controls.Add(Me.TextBox550)
        Me.TabPage47.Controls.Add(Me.TextBox551)
        Me.TabPage47.Controls.Add(Me.TextBox552)
        Me.TabPage47.Controls.Add(Me.TextBox553)
        Me.TabPage47.Controls.Add(Me.Label571)
        Me.TabPage47.Controls.Add(Me.TextBox554)
        Me.TabPage47.Controls.Add(Me.TextBox555)
        Me.TabPage47.Controls.Add(Me.TextBox556)
        Me.TabPage47.Controls.Add(Me.TextBox557)
        Me.TabPage47.Controls.Add(Me.Label572)
        Me.TabPage47.Controls.Add(Me.TextBox558)
        Me.TabPage47.Controls.Add(Me.TextBox559)
        Me.TabPage47.Controls.Add(Me.TextBox560)
        Me.TabPage47.Controls.Add(Me.TextBox561)
        Me.TabPage47.Controls.Add(Me.Label573)
        Me.TabPage47.Controls.Add(Me.TextBox562)
        Me.TabPage47.Controls.Add(Me.TextBox563)
        Me.TabPage47.Controls.Add(Me.TextBox564)
        Me.TabPage47.Controls.Add(Me.TextBox565)
        Me.TabPage47.Controls.Add(Me.Label574)
        Me.TabPage47.Controls.Add(Me.TextBox566)
        Me.TabPage47.Controls.Add(Me.TextBox567)
        Me.TabPage47.Controls.Add(Me.TextBox568)
        Me.TabPage47.Controls.Add(Me.TextBox569)
        Me.TabPage47.Controls.Add(Me.Label559)
        Me.TabPage47.Controls.Add(Me.Label560)
        Me.TabPage47.Controls.Add(Me.Label557)
        Me.TabPage47.Controls.Add(Me.Label558)
        Me.TabPage47.Controls.Add(Me.Label556)
        Me.TabPage47.Controls.Add(Me.Label555)
        Me.TabPage47.Controls.Add(Me.Label554)
        Me.TabPage47.Controls.Add(Me.Label553)
        Me.TabPage47.Controls.Add(Me.Label552)
        Me.TabPage47.Controls.Add(Me.Label551)
        Me.TabPage47.Controls.Add(Me.Label550)
        Me.TabPage47.Controls.Add(Me.TextBox530)
        Me.TabPage47.Controls.Add(Me.TextBox531)
        Me.TabPage47.Controls.Add(Me.TextBox532)
        Me.TabPage47.Controls.Add(Me.TextBox533)
        Me.TabPage47.Controls.Add(Me.Label546)
        Me.TabPage47.Controls.Add(Me.TextBox534)
        Me.TabPage47.Controls.Add(Me.TextBox535)
        Me.TabPage47.Controls.Add(Me.TextBox536)
        Me.TabPage47.Controls.Add(Me.TextBox537)
        Me.TabPage47.Controls.Add(Me.Label547)
        Me.TabPage47.Controls.Add(Me.TextBox538)
        Me.TabPage47.Controls.Add(Me.TextBox539)
        Me.TabPage47.Controls.Add(Me.TextBox540)
        Me.TabPage47.Controls.Add(Me.TextBox541)
        Me.TabPage47.Controls.Add(Me.Label548)
        Me.TabPage47.Controls.Add(Me.TextBox542)
        Me.TabPage47.Controls.Add(Me.TextBox543)
        Me.TabPage47.Controls.Add(Me.TextBox544)
        Me.TabPage47.Controls.Add(Me.TextBox545)
        Me.TabPage47.Controls.Add(Me.Label549)
        Me.TabPage47.Controls.Add(Me.TextBox546)
        Me.TabPage47.Controls.Add(Me.TextBox547)
        Me.TabPage47.Controls.Add(Me.TextBox548)
        Me.TabPage47.Controls.Add(Me.TextBox549)
        Me.TabPage47.Location = New System.Drawing.Point(4, 22)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage47.Size = New System.Drawing.Size(817, 419)
        Me.TabPage47.TabIndex = 1
        Me.TabPage47.Text = "Refrigerant Values"
        '
        'Label586
        '
        Me.Label586.AutoSize = True
        Me.Label586.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.ForeColor = System.Drawing.Color.Maroon
        Me.Label586.Location = New System.Drawing.Point(44, 362)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(39, 12)
        Me.Label586.TabIndex = 255
        Me.Label586.Text = "Notes:"
        '
        'Label585
        '
        Me.Label585.AutoSize = True
        Me.Label585.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.ForeColor = System.Drawing.Color.Maroon
        Me.Label585.Location = New System.Drawing.Point(89, 398)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(354, 12)
        Me.Label585.TabIndex = 254
        Me.Label585.Text = "Dry Ice CO2 pellets are produced by compressing CO2 snow in an extrusion machine." & _
            ""
        '
        'Label584
        '
        Me.Label584.AutoSize = True
        Me.Label584.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label584.ForeColor = System.Drawing.Color.Maroon
        Me.Label584.Location = New System.Drawing.Point(90, 380)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(312, 12)
        Me.Label584.TabIndex = 253
        Me.Label584.Text = "CO2 liquid is flashed to snow at 314.7psia and yield is 46% snow by weight."
        '
        'Label583
        '
        Me.Label583.AutoSize = True
        Me.Label583.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.ForeColor = System.Drawing.Color.Maroon
        Me.Label583.Location = New System.Drawing.Point(89, 362)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(347, 12)
        Me.Label583.TabIndex = 252
        Me.Label583.Text = "Water Ice results in a liquid phase while the other Refrigerants convert to gas p" & _
            "hase."
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label576.ForeColor = System.Drawing.Color.DarkRed
        Me.Label576.Location = New System.Drawing.Point(6, 63)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(181, 20)
        Me.Label576.TabIndex = 251
        Me.Label576.Text = "US / Customary Units"
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label575.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label575.Location = New System.Drawing.Point(28, 216)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(138, 20)
        Me.Label575.TabIndex = 250
        Me.Label575.Text = "SI / Metric Units"
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label563.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label563.Location = New System.Drawing.Point(496, 237)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(41, 13)
        Me.Label563.TabIndex = 249
        Me.Label563.Text = "(kJ/kg)"
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label561.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label561.Location = New System.Drawing.Point(585, 237)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(41, 13)
        Me.Label561.TabIndex = 248
        Me.Label561.Text = "(kJ/kg)"
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label562.Location = New System.Drawing.Point(577, 221)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(57, 13)
        Me.Label562.TabIndex = 247
        Me.Label562.Text = "Total Heat"
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label564.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label564.Location = New System.Drawing.Point(482, 221)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(73, 13)
        Me.Label564.TabIndex = 245
        Me.Label564.Text = "Sensible Heat"
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label565.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label565.Location = New System.Drawing.Point(406, 237)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(41, 13)
        Me.Label565.TabIndex = 244
        Me.Label565.Text = "(kJ/kg)"
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label566.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label566.Location = New System.Drawing.Point(320, 237)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(45, 13)
        Me.Label566.TabIndex = 243
        Me.Label566.Text = "(BAR-A)"
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label567.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label567.Location = New System.Drawing.Point(240, 237)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(41, 13)
        Me.Label567.TabIndex = 242
        Me.Label567.Text = "(deg C)"
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label568.Location = New System.Drawing.Point(396, 221)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(63, 13)
        Me.Label568.TabIndex = 241
        Me.Label568.Text = "Latent Heat"
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label569.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label569.Location = New System.Drawing.Point(319, 221)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(48, 13)
        Me.Label569.TabIndex = 240
        Me.Label569.Text = "Pressure"
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label570.Location = New System.Drawing.Point(224, 221)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(67, 13)
        Me.Label570.TabIndex = 239
        Me.Label570.Text = "Temperature"
        '
        'TextBox550
        '
        Me.TextBox550.BackColor = System.Drawing.Color.Beige
        Me.TextBox550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox550.Location = New System.Drawing.Point(217, 254)
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.ReadOnly = True
        Me.TextBox550.Size = New System.Drawing.Size(85, 20)
        Me.TextBox550.TabIndex = 216
        Me.TextBox550.Text = "0"
        Me.TextBox550.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox551
        '
        Me.TextBox551.BackColor = System.Drawing.Color.Beige
        Me.TextBox551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox551.Location = New System.Drawing.Point(217, 276)
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.ReadOnly = True
        Me.TextBox551.Size = New System.Drawing.Size(85, 20)
        Me.TextBox551.TabIndex = 222
        Me.TextBox551.Text = "-78.3"
        Me.TextBox551.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox552
        '
        Me.TextBox552.BackColor = System.Drawing.Color.Beige
        Me.TextBox552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox552.Location = New System.Drawing.Point(217, 298)
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.ReadOnly = True
        Me.TextBox552.Size = New System.Drawing.Size(85, 20)
        Me.TextBox552.TabIndex = 228
        Me.TextBox552.Text = "-78.3"
        Me.TextBox552.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox553
        '
        Me.TextBox553.BackColor = System.Drawing.Color.Beige
        Me.TextBox553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox553.Location = New System.Drawing.Point(217, 320)
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.ReadOnly = True
        Me.TextBox553.Size = New System.Drawing.Size(85, 20)
        Me.TextBox553.TabIndex = 234
        Me.TextBox553.Text = "-195.6"
        Me.TextBox553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label571.Location = New System.Drawing.Point(161, 257)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(53, 13)
        Me.Label571.TabIndex = 215
        Me.Label571.Text = "Ice (H2O)"
        '
        'TextBox554
        '
        Me.TextBox554.BackColor = System.Drawing.Color.Beige
        Me.TextBox554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox554.Location = New System.Drawing.Point(304, 254)
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.ReadOnly = True
        Me.TextBox554.Size = New System.Drawing.Size(85, 20)
        Me.TextBox554.TabIndex = 217
        Me.TextBox554.Text = "1.0"
        Me.TextBox554.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox555
        '
        Me.TextBox555.BackColor = System.Drawing.Color.Beige
        Me.TextBox555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox555.Location = New System.Drawing.Point(391, 254)
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.ReadOnly = True
        Me.TextBox555.Size = New System.Drawing.Size(85, 20)
        Me.TextBox555.TabIndex = 218
        Me.TextBox555.Text = "68.9"
        Me.TextBox555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox556
        '
        Me.TextBox556.BackColor = System.Drawing.Color.Beige
        Me.TextBox556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox556.Location = New System.Drawing.Point(478, 254)
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.ReadOnly = True
        Me.TextBox556.Size = New System.Drawing.Size(85, 20)
        Me.TextBox556.TabIndex = 219
        Me.TextBox556.Text = "3.8"
        Me.TextBox556.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox557
        '
        Me.TextBox557.BackColor = System.Drawing.Color.Beige
        Me.TextBox557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox557.Location = New System.Drawing.Point(565, 254)
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.ReadOnly = True
        Me.TextBox557.Size = New System.Drawing.Size(85, 20)
        Me.TextBox557.TabIndex = 220
        Me.TextBox557.Text = "72.7"
        Me.TextBox557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label572.Location = New System.Drawing.Point(112, 279)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(102, 13)
    End Sub
End Class
