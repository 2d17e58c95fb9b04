Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'TextBox600
        '
        Me.TextBox600.Location = New System.Drawing.Point(635, 152)
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.ReadOnly = True
        Me.TextBox600.Size = New System.Drawing.Size(65, 20)
        Me.TextBox600.TabIndex = 330
        Me.TextBox600.Text = "7.8"
        Me.TextBox600.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox602
        '
        Me.TextBox602.BackColor = System.Drawing.Color.Beige
        Me.TextBox602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox602.ForeColor = System.Drawing.Color.Green
        Me.TextBox602.Location = New System.Drawing.Point(635, 130)
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.ReadOnly = True
        Me.TextBox602.Size = New System.Drawing.Size(65, 20)
        Me.TextBox602.TabIndex = 329
        Me.TextBox602.Text = "1.1"
        Me.TextBox602.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox601
        '
        Me.TextBox601.BackColor = System.Drawing.Color.Beige
        Me.TextBox601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox601.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox601.Location = New System.Drawing.Point(566, 130)
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.ReadOnly = True
        Me.TextBox601.Size = New System.Drawing.Size(65, 20)
        Me.TextBox601.TabIndex = 279
        Me.TextBox601.Text = "2.5"
        Me.TextBox601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label592
        '
        Me.Label592.AutoSize = True
        Me.Label592.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label592.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label592.Location = New System.Drawing.Point(107, 155)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(49, 13)
        Me.Label592.TabIndex = 280
        Me.Label592.Text = "Methane"
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.ForeColor = System.Drawing.Color.Maroon
        Me.Label612.Location = New System.Drawing.Point(5, 24)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(261, 12)
        Me.Label612.TabIndex = 350
        Me.Label612.Text = "Thermal values and oxidation requirements for common gases."
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Navy
        Me.Label108.Location = New System.Drawing.Point(3, 3)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(153, 20)
        Me.Label108.TabIndex = 22
        Me.Label108.Text = "Combustion Table"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightGray
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage13.Controls.Add(Me.Label645)
        Me.TabPage13.Controls.Add(Me.TabControl8)
        Me.TabPage13.Controls.Add(Me.Label114)
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(855, 509)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "Air Separation Plants"
        '
        'Label645
        '
        Me.Label645.AutoSize = True
        Me.Label645.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.ForeColor = System.Drawing.Color.Maroon
        Me.Label645.Location = New System.Drawing.Point(4, 25)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(376, 12)
        Me.Label645.TabIndex = 24
        Me.Label645.Text = "Generic Calculators for Estimating Direct Operating Costs for Various Air Separa" & _
            "tion Plants"
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage52)
        Me.TabControl8.Controls.Add(Me.TabPage49)
        Me.TabControl8.Controls.Add(Me.TabPage50)
        Me.TabControl8.Controls.Add(Me.TabPage51)
        Me.TabControl8.Location = New System.Drawing.Point(7, 50)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(838, 449)
        Me.TabControl8.TabIndex = 23
        '
        'TabPage52
        '
        Me.TabPage52.BackColor = System.Drawing.Color.White
        Me.TabPage52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage52.Controls.Add(Me.PictureBox117)
        Me.TabPage52.Controls.Add(Me.PictureBox115)
        Me.TabPage52.Controls.Add(Me.PictureBox116)
        Me.TabPage52.Controls.Add(Me.Label622)
        Me.TabPage52.Controls.Add(Me.PictureBox114)
        Me.TabPage52.Controls.Add(Me.PictureBox119)
        Me.TabPage52.Location = New System.Drawing.Point(4, 22)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage52.Size = New System.Drawing.Size(830, 423)
        Me.TabPage52.TabIndex = 3
        Me.TabPage52.Text = "Overview"
        Me.TabPage52.UseVisualStyleBackColor = True
        '
        'PictureBox117
        '
        Me.PictureBox117.BackgroundImage = CType(resources.GetObject("PictureBox117.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox117.Location = New System.Drawing.Point(552, 32)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(136, 96)
        Me.PictureBox117.TabIndex = 179
        Me.PictureBox117.TabStop = False
        '
        'PictureBox115
        '
        Me.PictureBox115.BackgroundImage = CType(resources.GetObject("PictureBox115.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox115.Location = New System.Drawing.Point(661, 116)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(136, 130)
        Me.PictureBox115.TabIndex = 177
        Me.PictureBox115.TabStop = False
        '
        'PictureBox116
        '
        Me.PictureBox116.BackgroundImage = CType(resources.GetObject("PictureBox116.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox116.Location = New System.Drawing.Point(552, 173)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(136, 177)
        Me.PictureBox116.TabIndex = 178
        Me.PictureBox116.TabStop = False
        '
        'Label622
        '
        Me.Label622.AutoSize = True
        Me.Label622.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label622.Location = New System.Drawing.Point(1, 3)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(386, 16)
        Me.Label622.TabIndex = 176
        Me.Label622.Text = "Tonnage Air Separation Plants - Generic Flow Diagram"
        '
        'PictureBox114
        '
        Me.PictureBox114.BackColor = System.Drawing.Color.White
        Me.PictureBox114.BackgroundImage = CType(resources.GetObject("PictureBox114.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox114.Location = New System.Drawing.Point(6, 22)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(519, 391)
        Me.PictureBox114.TabIndex = 175
        Me.PictureBox114.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BackgroundImage = CType(resources.GetObject("PictureBox119.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox119.Location = New System.Drawing.Point(679, 316)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(92, 96)
        Me.PictureBox119.TabIndex = 181
        Me.PictureBox119.TabStop = False
        '
        'TabPage49
        '
        Me.TabPage49.BackColor = System.Drawing.Color.White
        Me.TabPage49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage49.Controls.Add(Me.GroupBox84)
        Me.TabPage49.Controls.Add(Me.GroupBox83)
        Me.TabPage49.Controls.Add(Me.GroupBox82)
        Me.TabPage49.Controls.Add(Me.GroupBox81)
        Me.TabPage49.Controls.Add(Me.GroupBox80)
        Me.TabPage49.Controls.Add(Me.Label514)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage49.Size = New System.Drawing.Size(830, 423)
        Me.TabPage49.TabIndex = 0
        Me.TabPage49.Text = "Oxygen-Nitrogen-Argon Gas Plants (GOX, GAN, GAR)"
        '
        'GroupBox84
        '
        Me.GroupBox84.Controls.Add(Me.Label650)
        Me.GroupBox84.Controls.Add(Me.Label102)
        Me.GroupBox84.Controls.Add(Me.Label649)
        Me.GroupBox84.Controls.Add(Me.TextBox650)
        Me.GroupBox84.Controls.Add(Me.Label648)
        Me.GroupBox84.Controls.Add(Me.TextBox649)
        Me.GroupBox84.Controls.Add(Me.Label647)
        Me.GroupBox84.Controls.Add(Me.TextBox648)
        Me.GroupBox84.Controls.Add(Me.Button96)
        Me.GroupBox84.Controls.Add(Me.Label103)
        Me.GroupBox84.Controls.Add(Me.Button95)
        Me.GroupBox84.Controls.Add(Me.TextBox647)
        Me.GroupBox84.Controls.Add(Me.TextBox646)
        Me.GroupBox84.Controls.Add(Me.Label101)
        Me.GroupBox84.Location = New System.Drawing.Point(551, 26)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Size = New System.Drawing.Size(269, 387)
        Me.GroupBox84.TabIndex = 179
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "Results"
        '
        'Label650
        '
        Me.Label650.AutoSize = True
        Me.Label650.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label650.ForeColor = System.Drawing.Color.Maroon
        Me.Label650.Location = New System.Drawing.Point(18, 164)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(225, 12)
        Me.Label650.TabIndex = 185
        Me.Label650.Text = "recovery cost, selling cost, delivery cost or GA costs."
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Maroon
        Me.Label102.Location = New System.Drawing.Point(16, 150)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(234, 12)
        Me.Label102.TabIndex = 20
        Me.Label102.Text = "Note - 1 Metric Ton = 2205 lbs, does NOT include Capital"
        '
        'Label649
        '
        Me.Label649.AutoSize = True
        Me.Label649.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label649.ForeColor = System.Drawing.Color.Maroon
        Me.Label649.Location = New System.Drawing.Point(5, 277)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(227, 13)
        Me.Label649.TabIndex = 184
        Me.Label649.Text = "SCF/day of 95% Purity Crude Argon Produced:"
        '
        'TextBox650
        '
        Me.TextBox650.BackColor = System.Drawing.Color.Beige
        Me.TextBox650.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox650.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox650.Location = New System.Drawing.Point(39, 296)
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.ReadOnly = True
        Me.TextBox650.Size = New System.Drawing.Size(201, 20)
        Me.TextBox650.TabIndex = 183
        Me.TextBox650.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label648
        '
        Me.Label648.AutoSize = True
        Me.Label648.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label648.ForeColor = System.Drawing.Color.Green
        Me.Label648.Location = New System.Drawing.Point(5, 231)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(245, 13)
        Me.Label648.TabIndex = 182
        Me.Label648.Text = "SCF/day of 99.99% Purity Gas Nitrogen Produced:"
        '
        'TextBox649
        '
        Me.TextBox649.BackColor = System.Drawing.Color.Beige
        Me.TextBox649.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox649.ForeColor = System.Drawing.Color.Green
        Me.TextBox649.Location = New System.Drawing.Point(39, 250)
        Me.TextBox649.Name = "TextBox649"
        Me.TextBox649.ReadOnly = True
        Me.TextBox649.Size = New System.Drawing.Size(201, 20)
        Me.TextBox649.TabIndex = 181
        Me.TextBox649.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label647
        '
        Me.Label647.AutoSize = True
        Me.Label647.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label647.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label647.Location = New System.Drawing.Point(5, 186)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(241, 13)
        Me.Label647.TabIndex = 180
        Me.Label647.Text = "SCF/day of 99.99% Purity Gas Oxygen Produced:"
        '
        'TextBox648
        '
        Me.TextBox648.BackColor = System.Drawing.Color.Beige
        Me.TextBox648.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox648.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox648.Location = New System.Drawing.Point(39, 205)
        Me.TextBox648.Name = "TextBox648"
        Me.TextBox648.ReadOnly = True
        Me.TextBox648.Size = New System.Drawing.Size(201, 20)
        Me.TextBox648.TabIndex = 179
        Me.TextBox648.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button96
        '
        Me.Button96.BackgroundImage = CType(resources.GetObject("Button96.BackgroundImage"), System.Drawing.Image)
        Me.Button96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(64, 16)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(127, 32)
        Me.Button96.TabIndex = 174
        Me.Button96.Text = "Run Calculation"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label103.Location = New System.Drawing.Point(5, 106)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(255, 16)
        Me.Label103.TabIndex = 178
        Me.Label103.Text = "Estimated Cost per Ton of Gas Produced:"
        '
        'Button95
        '
        Me.Button95.BackgroundImage = CType(resources.GetObject("Button95.BackgroundImage"), System.Drawing.Image)
        Me.Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(77, 340)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(127, 30)
        Me.Button95.TabIndex = 175
        Me.Button95.Text = "Clear / Reset"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'TextBox647
        '
        Me.TextBox647.BackColor = System.Drawing.Color.Beige
        Me.TextBox647.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox647.Location = New System.Drawing.Point(37, 125)
        Me.TextBox647.Name = "TextBox647"
        Me.TextBox647.ReadOnly = True
        Me.TextBox647.Size = New System.Drawing.Size(201, 22)
        Me.TextBox647.TabIndex = 177
        Me.TextBox647.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox646
        '
        Me.TextBox646.BackColor = System.Drawing.Color.Beige
        Me.TextBox646.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox646.Location = New System.Drawing.Point(37, 79)
        Me.TextBox646.Name = "TextBox646"
        Me.TextBox646.ReadOnly = True
        Me.TextBox646.Size = New System.Drawing.Size(201, 22)
        Me.TextBox646.TabIndex = 7
        Me.TextBox646.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(5, 60)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(243, 16)
        Me.Label101.TabIndex = 176
        Me.Label101.Text = "Estimated Daily Tons of Gas Produced:"
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.Label644)
        Me.GroupBox83.Controls.Add(Me.Label643)
        Me.GroupBox83.Controls.Add(Me.Label642)
        Me.GroupBox83.Controls.Add(Me.Label638)
        Me.GroupBox83.Controls.Add(Me.Label636)
        Me.GroupBox83.Controls.Add(Me.Label637)
        Me.GroupBox83.Controls.Add(Me.TextBox645)
        Me.GroupBox83.Controls.Add(Me.Label639)
        Me.GroupBox83.Controls.Add(Me.Label640)
        Me.GroupBox83.Controls.Add(Me.Label641)
        Me.GroupBox83.Controls.Add(Me.TrackBar8)
        Me.GroupBox83.Location = New System.Drawing.Point(277, 222)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox83.TabIndex = 173
        Me.GroupBox83.TabStop = False
        Me.GroupBox83.Text = "4)  Estimate the Other Operating Cost Items ($/ton)"
        '
        'Label644
        '
        Me.Label644.AutoSize = True
        Me.Label644.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.ForeColor = System.Drawing.Color.Maroon
        Me.Label644.Location = New System.Drawing.Point(83, 98)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(96, 12)
        Me.Label644.TabIndex = 19
        Me.Label644.Text = "($ / ton Gas Produced)"
        '
        'Label643
        '
        Me.Label643.AutoSize = True
        Me.Label643.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label643.Location = New System.Drawing.Point(4, 65)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(219, 12)
        Me.Label643.TabIndex = 18
        Me.Label643.Text = "Selling, Delivery, General and Administrative Costs."
        '
        'Label642
        '
        Me.Label642.AutoSize = True
        Me.Label642.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label642.Location = New System.Drawing.Point(4, 50)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(224, 12)
        Me.Label642.TabIndex = 17
        Me.Label642.Text = "Overhead.  Does NOT INCLUDE Capital Recovery or"
        '
        'Label638
        '
        Me.Label638.AutoSize = True
        Me.Label638.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label638.Location = New System.Drawing.Point(4, 34)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(224, 12)
        Me.Label638.TabIndex = 16
        Me.Label638.Text = "Insurance, Water, Consumables and Direct Operating"
        '
        'Label636
        '
        Me.Label636.AutoSize = True
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label636.Location = New System.Drawing.Point(151, 137)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(28, 12)
        Me.Label636.TabIndex = 15
        Me.Label636.Text = "$2.50"
        '
        'Label637
        '
        Me.Label637.AutoSize = True
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label637.Location = New System.Drawing.Point(4, 19)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(222, 12)
        Me.Label637.TabIndex = 14
        Me.Label637.Text = "Set the Operating Cost Rate for Labor, Maintenance, "
        '
        'TextBox645
        '
        Me.TextBox645.BackColor = System.Drawing.Color.Beige
        Me.TextBox645.Location = New System.Drawing.Point(55, 158)
        Me.TextBox645.Name = "TextBox645"
        Me.TextBox645.ReadOnly = True
        Me.TextBox645.Size = New System.Drawing.Size(167, 20)
        Me.TextBox645.TabIndex = 13
        Me.TextBox645.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label639
        '
        Me.Label639.AutoSize = True
        Me.Label639.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label639.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label639.Location = New System.Drawing.Point(90, 137)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(28, 12)
        Me.Label639.TabIndex = 9
        Me.Label639.Text = "$2.00"
        '
        'Label640
        '
        Me.Label640.AutoSize = True
        Me.Label640.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label640.Location = New System.Drawing.Point(213, 137)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(28, 12)
        Me.Label640.TabIndex = 8
        Me.Label640.Text = "$3.00"
        '
        'Label641
        '
        Me.Label641.AutoSize = True
        Me.Label641.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label641.Location = New System.Drawing.Point(29, 137)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(28, 12)
        Me.Label641.TabIndex = 7
        Me.Label641.Text = "$1.50"
        '
        'TrackBar8
        '
        Me.TrackBar8.LargeChange = 10
        Me.TrackBar8.Location = New System.Drawing.Point(32, 107)
        Me.TrackBar8.Maximum = 30
        Me.TrackBar8.Minimum = 15
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar8.TabIndex = 0
        Me.TrackBar8.Value = 15
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.Label635)
        Me.GroupBox82.Controls.Add(Me.Label634)
        Me.GroupBox82.Controls.Add(Me.Label633)
        Me.GroupBox82.Controls.Add(Me.Label632)
        Me.GroupBox82.Controls.Add(Me.Label631)
        Me.GroupBox82.Controls.Add(Me.Label624)
        Me.GroupBox82.Controls.Add(Me.TextBox644)
        Me.GroupBox82.Controls.Add(Me.Label625)
        Me.GroupBox82.Controls.Add(Me.Label626)
        Me.GroupBox82.Controls.Add(Me.Label627)
        Me.GroupBox82.Controls.Add(Me.Label628)
        Me.GroupBox82.Controls.Add(Me.Label629)
        Me.GroupBox82.Controls.Add(Me.Label630)
        Me.GroupBox82.Controls.Add(Me.TrackBar7)
        Me.GroupBox82.Location = New System.Drawing.Point(277, 26)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Size = New System.Drawing.Size(265, 189)
        Me.GroupBox82.TabIndex = 173
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = "3)  Set the Electric Power Cost Rate ($/kWh)"
        '
        'Label635
        '
        Me.Label635.AutoSize = True
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.ForeColor = System.Drawing.Color.Maroon
        Me.Label635.Location = New System.Drawing.Point(4, 120)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(38, 12)
        Me.Label635.TabIndex = 19
        Me.Label635.Text = "($/kWh)"
        '
        'Label634
        '
        Me.Label634.AutoSize = True
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label634.Location = New System.Drawing.Point(208, 99)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(23, 12)
        Me.Label634.TabIndex = 18
        Me.Label634.Text = "0.18"
        '
        'Label633
        '
        Me.Label633.AutoSize = True
        Me.Label633.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label633.Location = New System.Drawing.Point(183, 99)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(23, 12)
        Me.Label633.TabIndex = 17
        Me.Label633.Text = "0.16"
        '
        'Label632
        '
        Me.Label632.AutoSize = True
        Me.Label632.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label632.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label632.Location = New System.Drawing.Point(158, 99)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(23, 12)
        Me.Label632.TabIndex = 16
        Me.Label632.Text = "0.14"
        '
        'Label631
        '
        Me.Label631.AutoSize = True
        Me.Label631.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label631.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label631.Location = New System.Drawing.Point(32, 99)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(23, 12)
        Me.Label631.TabIndex = 15
        Me.Label631.Text = "0.04"
        '
        'Label624
        '
        Me.Label624.AutoSize = True
        Me.Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label624.Location = New System.Drawing.Point(3, 54)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(257, 12)
        Me.Label624.TabIndex = 14
        Me.Label624.Text = "Set the Power Cost by Moving Slider Bar (0.02 to 0.20 $/kWh)"
        '
        'TextBox644
        '
        Me.TextBox644.BackColor = System.Drawing.Color.Beige
        Me.TextBox644.Location = New System.Drawing.Point(51, 117)
        Me.TextBox644.Name = "TextBox644"
        Me.TextBox644.ReadOnly = True
        Me.TextBox644.Size = New System.Drawing.Size(167, 20)
        Me.TextBox644.TabIndex = 13
        Me.TextBox644.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label625
        '
        Me.Label625.AutoSize = True
        Me.Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label625.Location = New System.Drawing.Point(133, 99)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(23, 12)
        Me.Label625.TabIndex = 12
        Me.Label625.Text = "0.12"
        '
        'Label626
        '
        Me.Label626.AutoSize = True
        Me.Label626.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label626.Location = New System.Drawing.Point(107, 99)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(23, 12)
        Me.Label626.TabIndex = 11
        Me.Label626.Text = "0.10"
        '
        'Label627
        '
        Me.Label627.AutoSize = True
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label627.Location = New System.Drawing.Point(82, 99)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(23, 12)
        Me.Label627.TabIndex = 10
        Me.Label627.Text = "0.08"
        '
        'Label628
        '
        Me.Label628.AutoSize = True
        Me.Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label628.Location = New System.Drawing.Point(57, 99)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(23, 12)
        Me.Label628.TabIndex = 9
        Me.Label628.Text = "0.06"
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label629.Location = New System.Drawing.Point(234, 99)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(23, 12)
        Me.Label629.TabIndex = 8
        Me.Label629.Text = "0.20"
        '
        'Label630
        '
        Me.Label630.AutoSize = True
        Me.Label630.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label630.Location = New System.Drawing.Point(7, 99)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(23, 12)
        Me.Label630.TabIndex = 7
        Me.Label630.Text = "0.02"
        '
        'TrackBar7
        '
        Me.TrackBar7.Location = New System.Drawing.Point(5, 69)
        Me.TrackBar7.Maximum = 20
        Me.TrackBar7.Minimum = 2
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar7.TabIndex = 0
        Me.TrackBar7.Value = 2
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.Label620)
        Me.GroupBox81.Controls.Add(Me.Label623)
        Me.GroupBox81.Controls.Add(Me.TextBox643)
        Me.GroupBox81.Controls.Add(Me.Label621)
        Me.GroupBox81.Controls.Add(Me.Label619)
        Me.GroupBox81.Controls.Add(Me.Label618)
        Me.GroupBox81.Controls.Add(Me.Label617)
        Me.GroupBox81.Controls.Add(Me.TrackBar6)
        Me.GroupBox81.Location = New System.Drawing.Point(6, 222)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox81.TabIndex = 172
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "2)  Set the kiloWatt Usage Rate (kWh/ton)"
        '
        'Label620
        '
        Me.Label620.AutoSize = True
        Me.Label620.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label620.Location = New System.Drawing.Point(162, 95)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(39, 12)
        Me.Label620.TabIndex = 15
        Me.Label620.Text = "210kWh"
        '
        'Label623
        '
        Me.Label623.AutoSize = True
        Me.Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label623.Location = New System.Drawing.Point(4, 41)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(251, 12)
        Me.Label623.TabIndex = 14
        Me.Label623.Text = "Set Power Usage by Moving Slider Bar (120 to 240 kWh/ton)"
        '
        'TextBox643
        '
        Me.TextBox643.BackColor = System.Drawing.Color.Beige
        Me.TextBox643.Location = New System.Drawing.Point(48, 116)
        Me.TextBox643.Name = "TextBox643"
        Me.TextBox643.ReadOnly = True
        Me.TextBox643.Size = New System.Drawing.Size(167, 20)
        Me.TextBox643.TabIndex = 13
        Me.TextBox643.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label621
        '
        Me.Label621.AutoSize = True
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label621.Location = New System.Drawing.Point(117, 95)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(39, 12)
        Me.Label621.TabIndex = 11
        Me.Label621.Text = "180kWh"
        '
        'Label619
        '
        Me.Label619.AutoSize = True
        Me.Label619.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label619.Location = New System.Drawing.Point(71, 95)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(39, 12)
        Me.Label619.TabIndex = 9
        Me.Label619.Text = "150kWh"
        '
        'Label618
        '
        Me.Label618.AutoSize = True
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label618.Location = New System.Drawing.Point(208, 95)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(39, 12)
        Me.Label618.TabIndex = 8
        Me.Label618.Text = "240kWh"
        '
        'Label617
        '
        Me.Label617.AutoSize = True
        Me.Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label617.Location = New System.Drawing.Point(26, 95)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(39, 12)
        Me.Label617.TabIndex = 7
        Me.Label617.Text = "120kWh"
        '
        'TrackBar6
        '
        Me.TrackBar6.LargeChange = 10
        Me.TrackBar6.Location = New System.Drawing.Point(25, 65)
        Me.TrackBar6.Maximum = 240
        Me.TrackBar6.Minimum = 120
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar6.SmallChange = 10
        Me.TrackBar6.TabIndex = 0
        Me.TrackBar6.TickFrequency = 10
        Me.TrackBar6.Value = 120
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.Label646)
        Me.GroupBox80.Controls.Add(Me.Label172)
        Me.GroupBox80.Controls.Add(Me.Label616)
        Me.GroupBox80.Controls.Add(Me.Label615)
        Me.GroupBox80.Controls.Add(Me.Label614)
        Me.GroupBox80.Controls.Add(Me.TrackBar5)
        Me.GroupBox80.Controls.Add(Me.TextBox640)
        Me.GroupBox80.Controls.Add(Me.TextBox642)
        Me.GroupBox80.Controls.Add(Me.TextBox641)
        Me.GroupBox80.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Size = New System.Drawing.Size(265, 190)
        Me.GroupBox80.TabIndex = 171
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "1)  Set the Gas Plant Size (tons/day)"
        '
        'Label646
        '
        Me.Label646.AutoSize = True
        Me.Label646.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label646.ForeColor = System.Drawing.Color.Maroon
        Me.Label646.Location = New System.Drawing.Point(5, 174)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(148, 12)
        Me.Label646.TabIndex = 8
        Me.Label646.Text = "further purified to high purity Argon."
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Maroon
        Me.Label172.Location = New System.Drawing.Point(4, 161)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(233, 12)
        Me.Label172.TabIndex = 7
        Me.Label172.Text = "Note - for Crude Argon (95% Ar, 5% O2) which has to be"
        '
        'Label616
        '
        Me.Label616.AutoSize = True
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label616.Location = New System.Drawing.Point(12, 19)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(219, 12)
        Me.Label616.TabIndex = 6
        Me.Label616.Text = "Set Plant Size by Moving Slider Bar (100 to 2500 tpd)"
        '
        'Label615
        '
        Me.Label615.AutoSize = True
        Me.Label615.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label615.Location = New System.Drawing.Point(204, 70)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(40, 12)
        Me.Label615.TabIndex = 5
        Me.Label615.Text = "2500 tpd"
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label614.Location = New System.Drawing.Point(19, 69)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(35, 12)
        Me.Label614.TabIndex = 4
        Me.Label614.Text = "100 tpd"
        '
        'TrackBar5
        '
        Me.TrackBar5.LargeChange = 100
        Me.TrackBar5.Location = New System.Drawing.Point(21, 42)
        Me.TrackBar5.Maximum = 2500
        Me.TrackBar5.Minimum = 100
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(218, 45)
        Me.TrackBar5.SmallChange = 100
        Me.TrackBar5.TabIndex = 0
        Me.TrackBar5.TickFrequency = 100
        Me.TrackBar5.Value = 100
        '
        'TextBox640
        '
        Me.TextBox640.BackColor = System.Drawing.Color.Beige
        Me.TextBox640.Location = New System.Drawing.Point(48, 87)
        Me.TextBox640.Name = "TextBox640"
        Me.TextBox640.ReadOnly = True
        Me.TextBox640.Size = New System.Drawing.Size(167, 20)
        Me.TextBox640.TabIndex = 1
        Me.TextBox640.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox642
        '
        Me.TextBox642.BackColor = System.Drawing.Color.Beige
        Me.TextBox642.Location = New System.Drawing.Point(48, 139)
        Me.TextBox642.Name = "TextBox642"
        Me.TextBox642.ReadOnly = True
        Me.TextBox642.Size = New System.Drawing.Size(167, 20)
        Me.TextBox642.TabIndex = 3
        Me.TextBox642.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox641
        '
        Me.TextBox641.BackColor = System.Drawing.Color.Beige
        Me.TextBox641.Location = New System.Drawing.Point(48, 113)
        Me.TextBox641.Name = "TextBox641"
        Me.TextBox641.ReadOnly = True
        Me.TextBox641.Size = New System.Drawing.Size(167, 20)
        Me.TextBox641.TabIndex = 2
        Me.TextBox641.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label514.Location = New System.Drawing.Point(3, 3)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(739, 16)
        Me.Label514.TabIndex = 170
        Me.Label514.Text = "Tonnage Air Separation Plants - GAS PHASE N2, O2 and Crude Argon Products, Operat" & _
            "ing Cost Calculator"
        '
        'TabPage50
        '
        Me.TabPage50.BackColor = System.Drawing.Color.White
        Me.TabPage50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage50.Controls.Add(Me.GroupBox85)
        Me.TabPage50.Controls.Add(Me.GroupBox86)
        Me.TabPage50.Controls.Add(Me.GroupBox87)
        Me.TabPage50.Controls.Add(Me.GroupBox88)
        Me.TabPage50.Controls.Add(Me.GroupBox89)
        Me.TabPage50.Controls.Add(Me.Label690)
        Me.TabPage50.Location = New System.Drawing.Point(4, 22)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage50.Size = New System.Drawing.Size(830, 423)
        Me.TabPage50.TabIndex = 1
        Me.TabPage50.Text = "Oxygen-Nitrogen-Argon Liquid Plants (LIN, LOX, LAR)"
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.Label651)
        Me.GroupBox85.Controls.Add(Me.Label652)
        Me.GroupBox85.Controls.Add(Me.Label653)
        Me.GroupBox85.Controls.Add(Me.TextBox651)
        Me.GroupBox85.Controls.Add(Me.Label654)
        Me.GroupBox85.Controls.Add(Me.TextBox652)
        Me.GroupBox85.Controls.Add(Me.Label655)
        Me.GroupBox85.Controls.Add(Me.TextBox653)
        Me.GroupBox85.Controls.Add(Me.Button97)
        Me.GroupBox85.Controls.Add(Me.Button98)
        Me.GroupBox85.Controls.Add(Me.TextBox654)
        Me.GroupBox85.Controls.Add(Me.TextBox655)
        Me.GroupBox85.Controls.Add(Me.Label657)
        Me.GroupBox85.Controls.Add(Me.Label656)
        Me.GroupBox85.Location = New System.Drawing.Point(553, 27)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Size = New System.Drawing.Size(269, 387)
        Me.GroupBox85.TabIndex = 185
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "Results"
        '
        'Label651
        '
        Me.Label651.AutoSize = True
        Me.Label651.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label651.ForeColor = System.Drawing.Color.Maroon
        Me.Label651.Location = New System.Drawing.Point(18, 164)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(225, 12)
        Me.Label651.TabIndex = 185
        Me.Label651.Text = "recovery cost, selling cost, delivery cost or GA costs."
        '
        'Label652
        '
        Me.Label652.AutoSize = True
        Me.Label652.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.ForeColor = System.Drawing.Color.Maroon
        Me.Label652.Location = New System.Drawing.Point(16, 150)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(234, 12)
        Me.Label652.TabIndex = 20
        Me.Label652.Text = "Note - 1 Metric Ton = 2205 lbs, does NOT include Capital"
        '
        'Label653
        '
        Me.Label653.AutoSize = True
        Me.Label653.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.ForeColor = System.Drawing.Color.Maroon
        Me.Label653.Location = New System.Drawing.Point(5, 277)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(248, 13)
        Me.Label653.TabIndex = 184
        Me.Label653.Text = "SCF/day of >99.99% Purity Liquid Argon Produced:"
        '
        'TextBox651
        '
        Me.TextBox651.BackColor = System.Drawing.Color.Beige
        Me.TextBox651.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox651.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox651.Location = New System.Drawing.Point(39, 296)
        Me.TextBox651.Name = "TextBox651"
        Me.TextBox651.ReadOnly = True
        Me.TextBox651.Size = New System.Drawing.Size(201, 20)
        Me.TextBox651.TabIndex = 183
        Me.TextBox651.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label654
        '
        Me.Label654.AutoSize = True
        Me.Label654.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.ForeColor = System.Drawing.Color.Green
        Me.Label654.Location = New System.Drawing.Point(5, 231)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(260, 13)
        Me.Label654.TabIndex = 182
        Me.Label654.Text = "SCF/day of >99.99% Purity Liquid Nitrogen Produced:"
        '
        'TextBox652
        '
        Me.TextBox652.BackColor = System.Drawing.Color.Beige
        Me.TextBox652.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox652.ForeColor = System.Drawing.Color.Green
        Me.TextBox652.Location = New System.Drawing.Point(39, 250)
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.ReadOnly = True
        Me.TextBox652.Size = New System.Drawing.Size(201, 20)
        Me.TextBox652.TabIndex = 181
        Me.TextBox652.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label655
        '
        Me.Label655.AutoSize = True
        Me.Label655.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label655.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label655.Location = New System.Drawing.Point(5, 186)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(256, 13)
        Me.Label655.TabIndex = 180
        Me.Label655.Text = "SCF/day of >99.99% Purity Liquid Oxygen Produced:"
        '
        'TextBox653
        '
        Me.TextBox653.BackColor = System.Drawing.Color.Beige
        Me.TextBox653.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox653.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
