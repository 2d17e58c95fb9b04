Imports System
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.PictureBox90.Location = New System.Drawing.Point(212, 25)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox90.TabIndex = 252
        Me.PictureBox90.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackgroundImage = CType(resources.GetObject("PictureBox91.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox91.Location = New System.Drawing.Point(392, 25)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox91.TabIndex = 254
        Me.PictureBox91.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.BackgroundImage = CType(resources.GetObject("PictureBox92.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox92.Location = New System.Drawing.Point(479, 25)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox92.TabIndex = 255
        Me.PictureBox92.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackgroundImage = CType(resources.GetObject("PictureBox93.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox93.Location = New System.Drawing.Point(564, 25)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox93.TabIndex = 256
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackgroundImage = CType(resources.GetObject("PictureBox94.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox94.Location = New System.Drawing.Point(745, 25)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox94.TabIndex = 258
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackgroundImage = CType(resources.GetObject("PictureBox95.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox95.Location = New System.Drawing.Point(653, 25)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox95.TabIndex = 257
        Me.PictureBox95.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(5, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(395, 20)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Physical Properties of Selected Industrial Gases"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage9.Controls.Add(Me.Button10)
        Me.TabPage9.Controls.Add(Me.GroupBox12)
        Me.TabPage9.Controls.Add(Me.GroupBox11)
        Me.TabPage9.Controls.Add(Me.GroupBox10)
        Me.TabPage9.Controls.Add(Me.Label64)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(855, 509)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Pricing Conversions"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DarkGray
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(359, 451)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(114, 27)
        Me.Button10.TabIndex = 114
        Me.Button10.Text = "Clear / Reset"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label168)
        Me.GroupBox12.Controls.Add(Me.TextBox255)
        Me.GroupBox12.Controls.Add(Me.Label104)
        Me.GroupBox12.Controls.Add(Me.TextBox256)
        Me.GroupBox12.Controls.Add(Me.Label105)
        Me.GroupBox12.Controls.Add(Me.Label98)
        Me.GroupBox12.Controls.Add(Me.TextBox253)
        Me.GroupBox12.Controls.Add(Me.Label100)
        Me.GroupBox12.Controls.Add(Me.TextBox254)
        Me.GroupBox12.Controls.Add(Me.Label97)
        Me.GroupBox12.Controls.Add(Me.TextBox252)
        Me.GroupBox12.Controls.Add(Me.TextBox116)
        Me.GroupBox12.Controls.Add(Me.Label71)
        Me.GroupBox12.Controls.Add(Me.TextBox117)
        Me.GroupBox12.Controls.Add(Me.TextBox118)
        Me.GroupBox12.Controls.Add(Me.Label72)
        Me.GroupBox12.Controls.Add(Me.Label73)
        Me.GroupBox12.Controls.Add(Me.TextBox112)
        Me.GroupBox12.Controls.Add(Me.Label67)
        Me.GroupBox12.Controls.Add(Me.TextBox113)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.TextBox114)
        Me.GroupBox12.Controls.Add(Me.TextBox115)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(8, 276)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(834, 169)
        Me.GroupBox12.TabIndex = 44
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "PRICING RESULTS"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(225, 152)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(334, 12)
        Me.Label168.TabIndex = 313
        Me.Label168.Text = "(footnote:  results listed using SCF at 1 atm, 70 deg F;  Nm3 at 1atm and 0 deg C)" & _
            ""
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.Beige
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.Navy
        Me.TextBox255.Location = New System.Drawing.Point(343, 124)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.ReadOnly = True
        Me.TextBox255.Size = New System.Drawing.Size(130, 20)
        Me.TextBox255.TabIndex = 53
        Me.TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Navy
        Me.Label104.Location = New System.Drawing.Point(363, 106)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(81, 15)
        Me.Label104.TabIndex = 54
        Me.Label104.Text = "(E) Euros / Lb"
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.Beige
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.ForeColor = System.Drawing.Color.Navy
        Me.TextBox256.Location = New System.Drawing.Point(343, 83)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.ReadOnly = True
        Me.TextBox256.Size = New System.Drawing.Size(130, 20)
        Me.TextBox256.TabIndex = 51
        Me.TextBox256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Green
        Me.Label105.Location = New System.Drawing.Point(348, 65)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(86, 15)
        Me.Label105.TabIndex = 52
        Me.Label105.Text = "($) Dollars / kg"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Navy
        Me.Label98.Location = New System.Drawing.Point(206, 106)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(106, 15)
        Me.Label98.TabIndex = 50
        Me.Label98.Text = "(E) Euros / 100 scf"
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.Beige
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.ForeColor = System.Drawing.Color.Navy
        Me.TextBox253.Location = New System.Drawing.Point(189, 124)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.ReadOnly = True
        Me.TextBox253.Size = New System.Drawing.Size(130, 20)
        Me.TextBox253.TabIndex = 49
        Me.TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Green
        Me.Label100.Location = New System.Drawing.Point(201, 65)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 15)
        Me.Label100.TabIndex = 48
        Me.Label100.Text = "($) Dollars / Nm3"
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.Beige
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox254.ForeColor = System.Drawing.Color.Navy
        Me.TextBox254.Location = New System.Drawing.Point(189, 83)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.ReadOnly = True
        Me.TextBox254.Size = New System.Drawing.Size(130, 20)
        Me.TextBox254.TabIndex = 47
        Me.TextBox254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Navy
        Me.Label97.Location = New System.Drawing.Point(397, 24)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(98, 13)
        Me.Label97.TabIndex = 46
        Me.Label97.Text = "Exchange Rate:"
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.Beige
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox252.Location = New System.Drawing.Point(498, 20)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.ReadOnly = True
        Me.TextBox252.Size = New System.Drawing.Size(192, 20)
        Me.TextBox252.TabIndex = 45
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.Beige
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.ForeColor = System.Drawing.Color.Navy
        Me.TextBox116.Location = New System.Drawing.Point(498, 124)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(130, 20)
        Me.TextBox116.TabIndex = 40
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Navy
        Me.Label71.Location = New System.Drawing.Point(54, 106)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(94, 15)
        Me.Label71.TabIndex = 44
        Me.Label71.Text = "(E) Euros / Nm3"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.Beige
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.ForeColor = System.Drawing.Color.Navy
        Me.TextBox117.Location = New System.Drawing.Point(37, 124)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(130, 20)
        Me.TextBox117.TabIndex = 39
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.Beige
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.ForeColor = System.Drawing.Color.Navy
        Me.TextBox118.Location = New System.Drawing.Point(652, 124)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(130, 20)
        Me.TextBox118.TabIndex = 43
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Navy
        Me.Label72.Location = New System.Drawing.Point(518, 106)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 15)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "(E) Euros / kg"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Navy
        Me.Label73.Location = New System.Drawing.Point(672, 106)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(84, 15)
        Me.Label73.TabIndex = 42
        Me.Label73.Text = "(E) Euros / ton"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.Beige
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox112.Location = New System.Drawing.Point(184, 20)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(194, 22)
        Me.TextBox112.TabIndex = 38
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Navy
        Me.Label67.Location = New System.Drawing.Point(8, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(173, 16)
        Me.Label67.TabIndex = 37
        Me.Label67.Text = "Industrial Gas Selected:"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.Beige
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.ForeColor = System.Drawing.Color.Navy
        Me.TextBox113.Location = New System.Drawing.Point(498, 83)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(130, 20)
        Me.TextBox113.TabIndex = 24
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Green
        Me.Label68.Location = New System.Drawing.Point(49, 65)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(112, 15)
        Me.Label68.TabIndex = 35
        Me.Label68.Text = "($) Dollars / 100 scf"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.Beige
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.ForeColor = System.Drawing.Color.Navy
        Me.TextBox114.Location = New System.Drawing.Point(37, 83)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(130, 20)
        Me.TextBox114.TabIndex = 22
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.Beige
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.Navy
        Me.TextBox115.Location = New System.Drawing.Point(652, 83)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(130, 20)
        Me.TextBox115.TabIndex = 34
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Green
        Me.Label69.Location = New System.Drawing.Point(503, 65)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(87, 15)
        Me.Label69.TabIndex = 27
        Me.Label69.Text = "($) Dollars / Lb"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Green
        Me.Label70.Location = New System.Drawing.Point(661, 65)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(90, 15)
        Me.Label70.TabIndex = 29
        Me.Label70.Text = "($) Dollars / ton"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label99)
        Me.GroupBox11.Controls.Add(Me.Button24)
        Me.GroupBox11.Controls.Add(Me.Button23)
        Me.GroupBox11.Controls.Add(Me.Button22)
        Me.GroupBox11.Controls.Add(Me.Button21)
        Me.GroupBox11.Controls.Add(Me.Button20)
        Me.GroupBox11.Controls.Add(Me.Button16)
        Me.GroupBox11.Controls.Add(Me.Button17)
        Me.GroupBox11.Controls.Add(Me.Button18)
        Me.GroupBox11.Controls.Add(Me.Button19)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(834, 138)
        Me.GroupBox11.TabIndex = 43
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GAS SELECTION"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(46, 19)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(219, 15)
        Me.Label99.TabIndex = 45
        Me.Label99.Text = "4) Click an Industrial Gas Button below:"
        '
        'Button24
        '
        Me.Button24.BackgroundImage = CType(resources.GetObject("Button24.BackgroundImage"), System.Drawing.Image)
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button24.Location = New System.Drawing.Point(732, 39)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(84, 85)
        Me.Button24.TabIndex = 44
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button23.Location = New System.Drawing.Point(642, 39)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(84, 85)
        Me.Button23.TabIndex = 44
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackgroundImage = CType(resources.GetObject("Button22.BackgroundImage"), System.Drawing.Image)
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button22.Location = New System.Drawing.Point(552, 39)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(84, 85)
        Me.Button22.TabIndex = 44
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"), System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button21.Location = New System.Drawing.Point(462, 39)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(84, 85)
        Me.Button21.TabIndex = 44
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackgroundImage = CType(resources.GetObject("Button20.BackgroundImage"), System.Drawing.Image)
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button20.Location = New System.Drawing.Point(372, 39)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(84, 85)
        Me.Button20.TabIndex = 44
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button16.Location = New System.Drawing.Point(12, 39)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(84, 85)
        Me.Button16.TabIndex = 10
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button17.Location = New System.Drawing.Point(192, 39)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(84, 85)
        Me.Button17.TabIndex = 9
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button18.Location = New System.Drawing.Point(102, 39)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(84, 85)
        Me.Button18.TabIndex = 11
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"), System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button19.Location = New System.Drawing.Point(282, 39)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(84, 85)
        Me.Button19.TabIndex = 12
        Me.Button19.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.GroupBox15)
        Me.GroupBox10.Controls.Add(Me.ComboBox5)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.TextBox111)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(8, 37)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(834, 73)
        Me.GroupBox10.TabIndex = 27
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "INPUT"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton15)
        Me.GroupBox15.Controls.Add(Me.RadioButton14)
        Me.GroupBox15.Controls.Add(Me.RadioButton13)
        Me.GroupBox15.Controls.Add(Me.RadioButton12)
        Me.GroupBox15.Controls.Add(Me.RadioButton11)
        Me.GroupBox15.Controls.Add(Me.RadioButton10)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(215, 10)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(415, 57)
        Me.GroupBox15.TabIndex = 25
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "2) Select Pricing Units:"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton15.Location = New System.Drawing.Point(296, 34)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton15.TabIndex = 5
        Me.RadioButton15.Text = "(E) Euros / kg"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton14.Location = New System.Drawing.Point(296, 16)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton14.TabIndex = 4
        Me.RadioButton14.Text = "(E) Euros / Nm3"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton13.Location = New System.Drawing.Point(163, 34)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(94, 17)
        Me.RadioButton13.TabIndex = 3
        Me.RadioButton13.Text = "(E) Euros / ton"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.ForeColor = System.Drawing.Color.Green
        Me.RadioButton12.Location = New System.Drawing.Point(9, 34)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton12.TabIndex = 2
        Me.RadioButton12.Text = "($) Dollars / Lb"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.ForeColor = System.Drawing.Color.Green
        Me.RadioButton11.Location = New System.Drawing.Point(163, 16)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.Text = "($) Dollars / ton"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.ForeColor = System.Drawing.Color.Green
        Me.RadioButton10.Location = New System.Drawing.Point(9, 16)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "($) Dollars / 100 scf"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Choose Exchange Rate", "0.70 Dollar / 1.00 Euro", "0.80 Dollar / 1.00 Euro", "0.90 Dollar / 1.00 Euro", "1.00 Dollar / 1.00 Euro", "1.10 Dollar / 1.00 Euro", "1.20 Dollar / 1.00 Euro", "1.30 Dollar / 1.00 Euro", "1.40 Dollar / 1.00 Euro", "1.50 Dollar / 1.00 Euro", "1.60 Dollar / 1.00 Euro", "1.70 Dollar / 1.00 Euro", "1.80 Dollar / 1.00 Euro", "1.90 Dollar / 1.00 Euro", "2.00 Dollar / 1.00 Euro"})
        Me.ComboBox5.Location = New System.Drawing.Point(644, 35)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox5.TabIndex = 24
        Me.ComboBox5.Text = "Choose Exchange Rate"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(641, 17)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(187, 15)
        Me.Label74.TabIndex = 23
        Me.Label74.Text = "3) Select Dollar / Euro Exchange:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(9, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(109, 15)
        Me.Label66.TabIndex = 19
        Me.Label66.Text = "1) Enter Gas Price:"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(26, 35)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(160, 21)
        Me.TextBox111.TabIndex = 18
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(4, 4)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(330, 20)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "Pricing Conversions for Industrial Gases"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.Button35)
        Me.TabPage7.Controls.Add(Me.Button34)
        Me.TabPage7.Controls.Add(Me.Button33)
        Me.TabPage7.Controls.Add(Me.Button32)
        Me.TabPage7.Controls.Add(Me.Button31)
        Me.TabPage7.Controls.Add(Me.Button30)
        Me.TabPage7.Controls.Add(Me.Button29)
        Me.TabPage7.Controls.Add(Me.Button28)
        Me.TabPage7.Controls.Add(Me.Button27)
        Me.TabPage7.Controls.Add(Me.Button11)
        Me.TabPage7.Controls.Add(Me.Label94)
        Me.TabPage7.Controls.Add(Me.GroupBox9)
        Me.TabPage7.Controls.Add(Me.GroupBox8)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(855, 509)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Pricing Formulas"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.DarkGray
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(667, 279)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(114, 27)
        Me.Button35.TabIndex = 269
        Me.Button35.Text = "Clear / Reset"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button34.Location = New System.Drawing.Point(603, 267)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(55, 51)
        Me.Button34.TabIndex = 268
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button33.Location = New System.Drawing.Point(542, 267)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(55, 51)
        Me.Button33.TabIndex = 267
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button32.Location = New System.Drawing.Point(481, 267)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(55, 51)
        Me.Button32.TabIndex = 266
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button31.Location = New System.Drawing.Point(420, 267)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(55, 51)
        Me.Button31.TabIndex = 265
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button30.Location = New System.Drawing.Point(359, 267)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(55, 51)
        Me.Button30.TabIndex = 264
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button29.Location = New System.Drawing.Point(298, 267)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(55, 51)
        Me.Button29.TabIndex = 263
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button28.Location = New System.Drawing.Point(237, 267)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(55, 51)
        Me.Button28.TabIndex = 262
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.BackgroundImage = CType(resources.GetObject("Button27.BackgroundImage"), System.Drawing.Image)
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button27.Location = New System.Drawing.Point(176, 267)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(55, 51)
        Me.Button27.TabIndex = 261
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button11.Location = New System.Drawing.Point(115, 267)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 51)
        Me.Button11.TabIndex = 260
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(69, 248)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(595, 15)
        Me.Label94.TabIndex = 259
        Me.Label94.Text = "CLICK AN INDUSTRIAL GAS BUTTON BELOW TO GENERATE PRICING FORMULA RESULTS:"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Label95)
        Me.GroupBox9.Controls.Add(Me.TextBox251)
        Me.GroupBox9.Controls.Add(Me.PictureBox25)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.TextBox110)
        Me.GroupBox9.Controls.Add(Me.TextBox109)
        Me.GroupBox9.Controls.Add(Me.TextBox108)
        Me.GroupBox9.Controls.Add(Me.TextBox107)
        Me.GroupBox9.Controls.Add(Me.TextBox106)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.TextBox105)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.TextBox104)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.TextBox103)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.TextBox102)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.TextBox73)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(63, 324)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(718, 177)
        Me.GroupBox9.TabIndex = 28
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "PRICE FORMULA 5 YEAR RESULTS"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(30, 30)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(82, 15)
        Me.Label95.TabIndex = 50
        Me.Label95.Text = "Industrial Gas"
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.Beige
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox251.Location = New System.Drawing.Point(115, 27)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.ReadOnly = True
        Me.TextBox251.Size = New System.Drawing.Size(190, 20)
        Me.TextBox251.TabIndex = 49
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.White
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Location = New System.Drawing.Point(500, 14)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(172, 155)
        Me.PictureBox25.TabIndex = 48
        Me.PictureBox25.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(320, 17)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(129, 15)
        Me.Label56.TabIndex = 47
        Me.Label56.Text = "Total % Price Increase"
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.Beige
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.ForeColor = System.Drawing.Color.Navy
        Me.TextBox110.Location = New System.Drawing.Point(341, 76)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(60, 20)
        Me.TextBox110.TabIndex = 46
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.Beige
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.ForeColor = System.Drawing.Color.Navy
        Me.TextBox109.Location = New System.Drawing.Point(341, 151)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(60, 20)
        Me.TextBox109.TabIndex = 45
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.Beige
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.ForeColor = System.Drawing.Color.Navy
        Me.TextBox108.Location = New System.Drawing.Point(342, 126)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(60, 20)
        Me.TextBox108.TabIndex = 44
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.Beige
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.ForeColor = System.Drawing.Color.Navy
        Me.TextBox107.Location = New System.Drawing.Point(341, 101)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(60, 20)
        Me.TextBox107.TabIndex = 43
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.Beige
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.ForeColor = System.Drawing.Color.Navy
        Me.TextBox106.Location = New System.Drawing.Point(341, 52)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(60, 20)
        Me.TextBox106.TabIndex = 42
        Me.TextBox106.Text = "0.0 %"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(39, 79)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(73, 15)
        Me.Label55.TabIndex = 41
        Me.Label55.Text = "Year 2 Price"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.Beige
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.ForeColor = System.Drawing.Color.Navy
        Me.TextBox105.Location = New System.Drawing.Point(115, 76)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(190, 20)
        Me.TextBox105.TabIndex = 40
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(39, 154)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(73, 15)
        Me.Label54.TabIndex = 39
        Me.Label54.Text = "Year 5 Price"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.Beige
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.ForeColor = System.Drawing.Color.Navy
        Me.TextBox104.Location = New System.Drawing.Point(115, 126)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(190, 20)
        Me.TextBox104.TabIndex = 38
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(39, 129)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(73, 15)
        Me.Label53.TabIndex = 37
        Me.Label53.Text = "Year 4 Price"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.Beige
    End Sub

End Class
