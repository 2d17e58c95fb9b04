Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.ReadOnly = True
        Me.TextBox290.Size = New System.Drawing.Size(49, 18)
        Me.TextBox290.TabIndex = 60
        Me.TextBox290.Text = "96"
        Me.TextBox290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.Color.Beige
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox291.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox291.Location = New System.Drawing.Point(390, 275)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.ReadOnly = True
        Me.TextBox291.Size = New System.Drawing.Size(50, 18)
        Me.TextBox291.TabIndex = 59
        Me.TextBox291.Text = "96"
        Me.TextBox291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox292
        '
        Me.TextBox292.BackColor = System.Drawing.Color.Beige
        Me.TextBox292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox292.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox292.Location = New System.Drawing.Point(443, 275)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.ReadOnly = True
        Me.TextBox292.Size = New System.Drawing.Size(52, 18)
        Me.TextBox292.TabIndex = 58
        Me.TextBox292.Text = "120"
        Me.TextBox292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox293
        '
        Me.TextBox293.BackColor = System.Drawing.Color.Beige
        Me.TextBox293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox293.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox293.Location = New System.Drawing.Point(498, 275)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.ReadOnly = True
        Me.TextBox293.Size = New System.Drawing.Size(58, 18)
        Me.TextBox293.TabIndex = 57
        Me.TextBox293.Text = "120"
        Me.TextBox293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox294
        '
        Me.TextBox294.BackColor = System.Drawing.Color.Beige
        Me.TextBox294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox294.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox294.Location = New System.Drawing.Point(560, 275)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.ReadOnly = True
        Me.TextBox294.Size = New System.Drawing.Size(57, 18)
        Me.TextBox294.TabIndex = 56
        Me.TextBox294.Text = "120"
        Me.TextBox294.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox295
        '
        Me.TextBox295.BackColor = System.Drawing.Color.Beige
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox295.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox295.Location = New System.Drawing.Point(147, 275)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.ReadOnly = True
        Me.TextBox295.Size = New System.Drawing.Size(32, 18)
        Me.TextBox295.TabIndex = 55
        Me.TextBox295.Text = "20"
        Me.TextBox295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox296
        '
        Me.TextBox296.BackColor = System.Drawing.Color.Beige
        Me.TextBox296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox296.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox296.Location = New System.Drawing.Point(215, 275)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.ReadOnly = True
        Me.TextBox296.Size = New System.Drawing.Size(36, 18)
        Me.TextBox296.TabIndex = 54
        Me.TextBox296.Text = "48"
        Me.TextBox296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox297
        '
        Me.TextBox297.BackColor = System.Drawing.Color.Beige
        Me.TextBox297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox297.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox297.Location = New System.Drawing.Point(181, 275)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.ReadOnly = True
        Me.TextBox297.Size = New System.Drawing.Size(32, 18)
        Me.TextBox297.TabIndex = 53
        Me.TextBox297.Text = "48"
        Me.TextBox297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label212.Location = New System.Drawing.Point(102, 257)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(42, 13)
        Me.Label212.TabIndex = 40
        Me.Label212.Text = "Gallons"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label213.Location = New System.Drawing.Point(1, 4)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(379, 16)
        Me.Label213.TabIndex = 39
        Me.Label213.Text = "Typical Liquid (Cryogenic) Tank Size Storage Options"
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.Color.Beige
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox275.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox275.Location = New System.Drawing.Point(621, 255)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.ReadOnly = True
        Me.TextBox275.Size = New System.Drawing.Size(189, 18)
        Me.TextBox275.TabIndex = 37
        Me.TextBox275.Text = "18,000"
        Me.TextBox275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.Color.Beige
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox274.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox274.Location = New System.Drawing.Point(254, 255)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.ReadOnly = True
        Me.TextBox274.Size = New System.Drawing.Size(39, 18)
        Me.TextBox274.TabIndex = 36
        Me.TextBox274.Text = "900"
        Me.TextBox274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.Color.Beige
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox273.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox273.Location = New System.Drawing.Point(295, 255)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.ReadOnly = True
        Me.TextBox273.Size = New System.Drawing.Size(40, 18)
        Me.TextBox273.TabIndex = 35
        Me.TextBox273.Text = "1,500"
        Me.TextBox273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox272
        '
        Me.TextBox272.BackColor = System.Drawing.Color.Beige
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox272.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox272.Location = New System.Drawing.Point(338, 255)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.ReadOnly = True
        Me.TextBox272.Size = New System.Drawing.Size(49, 18)
        Me.TextBox272.TabIndex = 34
        Me.TextBox272.Text = "3,000"
        Me.TextBox272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.Color.Beige
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox271.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox271.Location = New System.Drawing.Point(390, 255)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.ReadOnly = True
        Me.TextBox271.Size = New System.Drawing.Size(50, 18)
        Me.TextBox271.TabIndex = 33
        Me.TextBox271.Text = "6,000"
        Me.TextBox271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.Beige
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox270.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.Location = New System.Drawing.Point(443, 255)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.ReadOnly = True
        Me.TextBox270.Size = New System.Drawing.Size(52, 18)
        Me.TextBox270.TabIndex = 32
        Me.TextBox270.Text = "9,000"
        Me.TextBox270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.Beige
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox269.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.Location = New System.Drawing.Point(498, 255)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.ReadOnly = True
        Me.TextBox269.Size = New System.Drawing.Size(58, 18)
        Me.TextBox269.TabIndex = 31
        Me.TextBox269.Text = "11,000"
        Me.TextBox269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.Beige
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.Location = New System.Drawing.Point(560, 255)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.ReadOnly = True
        Me.TextBox268.Size = New System.Drawing.Size(57, 18)
        Me.TextBox268.TabIndex = 30
        Me.TextBox268.Text = "13,000"
        Me.TextBox268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.Beige
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox267.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.Location = New System.Drawing.Point(147, 255)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.ReadOnly = True
        Me.TextBox267.Size = New System.Drawing.Size(32, 18)
        Me.TextBox267.TabIndex = 29
        Me.TextBox267.Text = "45"
        Me.TextBox267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.Beige
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox266.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox266.Location = New System.Drawing.Point(215, 255)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.ReadOnly = True
        Me.TextBox266.Size = New System.Drawing.Size(36, 18)
        Me.TextBox266.TabIndex = 28
        Me.TextBox266.Text = "500"
        Me.TextBox266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.Beige
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox263.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.Location = New System.Drawing.Point(181, 255)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.ReadOnly = True
        Me.TextBox263.Size = New System.Drawing.Size(32, 18)
        Me.TextBox263.TabIndex = 27
        Me.TextBox263.Text = "300"
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox72
        '
        Me.PictureBox72.BackgroundImage = CType(resources.GetObject("PictureBox72.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox72.Location = New System.Drawing.Point(139, 8)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(686, 241)
        Me.PictureBox72.TabIndex = 26
        Me.PictureBox72.TabStop = False
        '
        'TabPage38
        '
        Me.TabPage38.BackColor = System.Drawing.Color.White
        Me.TabPage38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage38.Controls.Add(Me.Label160)
        Me.TabPage38.Controls.Add(Me.Label264)
        Me.TabPage38.Controls.Add(Me.Label93)
        Me.TabPage38.Controls.Add(Me.Label92)
        Me.TabPage38.Controls.Add(Me.Panel21)
        Me.TabPage38.Controls.Add(Me.Panel20)
        Me.TabPage38.Controls.Add(Me.Panel19)
        Me.TabPage38.Controls.Add(Me.Panel18)
        Me.TabPage38.Controls.Add(Me.Panel17)
        Me.TabPage38.Controls.Add(Me.Panel16)
        Me.TabPage38.Controls.Add(Me.Panel15)
        Me.TabPage38.Controls.Add(Me.Panel14)
        Me.TabPage38.Controls.Add(Me.Panel13)
        Me.TabPage38.Controls.Add(Me.Label14)
        Me.TabPage38.Controls.Add(Me.GroupBox22)
        Me.TabPage38.Controls.Add(Me.GroupBox21)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(837, 430)
        Me.TabPage38.TabIndex = 1
        Me.TabPage38.Text = "Capacity Calculator"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(452, 413)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(378, 12)
        Me.Label160.TabIndex = 311
        Me.Label160.Text = "(measurement footnote:  results listed in SCF at 1 atm, 70 deg F;  Nm3 at 1atm an" & _
            "d 0 deg C)"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.DarkRed
        Me.Label264.Location = New System.Drawing.Point(655, 3)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(145, 16)
        Me.Label264.TabIndex = 310
        Me.Label264.Text = "(Liquid Phase Storage)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Maroon
        Me.Label93.Location = New System.Drawing.Point(594, 340)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(233, 12)
        Me.Label93.TabIndex = 305
        Me.Label93.Text = "**note - above numbers are for Ammonia volumes after "
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Maroon
        Me.Label92.Location = New System.Drawing.Point(627, 353)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(133, 12)
        Me.Label92.TabIndex = 304
        Me.Label92.Text = "processing by dissociation unit."
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Silver
        Me.Panel21.Controls.Add(Me.PictureBox74)
        Me.Panel21.Controls.Add(Me.TextBox360)
        Me.Panel21.Controls.Add(Me.TextBox359)
        Me.Panel21.Location = New System.Drawing.Point(562, 268)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(269, 69)
        Me.Panel21.TabIndex = 303
        '
        'PictureBox74
        '
        Me.PictureBox74.BackgroundImage = CType(resources.GetObject("PictureBox74.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox74.Location = New System.Drawing.Point(5, 7)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox74.TabIndex = 275
        Me.PictureBox74.TabStop = False
        '
        'TextBox360
        '
        Me.TextBox360.BackColor = System.Drawing.Color.Beige
        Me.TextBox360.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox360.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox360.Location = New System.Drawing.Point(69, 6)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.ReadOnly = True
        Me.TextBox360.Size = New System.Drawing.Size(197, 26)
        Me.TextBox360.TabIndex = 293
        Me.TextBox360.Text = "SCF"
        Me.TextBox360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox359
        '
        Me.TextBox359.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox359.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox359.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox359.Location = New System.Drawing.Point(69, 36)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.ReadOnly = True
        Me.TextBox359.Size = New System.Drawing.Size(197, 26)
        Me.TextBox359.TabIndex = 294
        Me.TextBox359.Text = "Nm3"
        Me.TextBox359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Silver
        Me.Panel20.Controls.Add(Me.PictureBox75)
        Me.Panel20.Controls.Add(Me.TextBox358)
        Me.Panel20.Controls.Add(Me.TextBox357)
        Me.Panel20.Location = New System.Drawing.Point(562, 193)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(269, 69)
        Me.Panel20.TabIndex = 302
        '
        'PictureBox75
        '
        Me.PictureBox75.BackgroundImage = CType(resources.GetObject("PictureBox75.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox75.Location = New System.Drawing.Point(5, 7)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox75.TabIndex = 274
        Me.PictureBox75.TabStop = False
        '
        'TextBox358
        '
        Me.TextBox358.BackColor = System.Drawing.Color.Beige
        Me.TextBox358.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox358.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox358.Location = New System.Drawing.Point(68, 6)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.ReadOnly = True
        Me.TextBox358.Size = New System.Drawing.Size(197, 26)
        Me.TextBox358.TabIndex = 291
        Me.TextBox358.Text = "SCF"
        Me.TextBox358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox357
        '
        Me.TextBox357.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox357.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox357.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox357.Location = New System.Drawing.Point(68, 36)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.ReadOnly = True
        Me.TextBox357.Size = New System.Drawing.Size(197, 26)
        Me.TextBox357.TabIndex = 292
        Me.TextBox357.Text = "Nm3"
        Me.TextBox357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Silver
        Me.Panel19.Controls.Add(Me.PictureBox81)
        Me.Panel19.Controls.Add(Me.TextBox356)
        Me.Panel19.Controls.Add(Me.TextBox355)
        Me.Panel19.Location = New System.Drawing.Point(562, 118)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(269, 69)
        Me.Panel19.TabIndex = 301
        '
        'PictureBox81
        '
        Me.PictureBox81.BackgroundImage = CType(resources.GetObject("PictureBox81.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox81.Location = New System.Drawing.Point(5, 7)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox81.TabIndex = 272
        Me.PictureBox81.TabStop = False
        '
        'TextBox356
        '
        Me.TextBox356.BackColor = System.Drawing.Color.Beige
        Me.TextBox356.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox356.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox356.Location = New System.Drawing.Point(69, 6)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.ReadOnly = True
        Me.TextBox356.Size = New System.Drawing.Size(197, 26)
        Me.TextBox356.TabIndex = 289
        Me.TextBox356.Text = "SCF"
        Me.TextBox356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox355
        '
        Me.TextBox355.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox355.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox355.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox355.Location = New System.Drawing.Point(69, 36)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.ReadOnly = True
        Me.TextBox355.Size = New System.Drawing.Size(197, 26)
        Me.TextBox355.TabIndex = 290
        Me.TextBox355.Text = "Nm3"
        Me.TextBox355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Silver
        Me.Panel18.Controls.Add(Me.PictureBox73)
        Me.Panel18.Controls.Add(Me.TextBox346)
        Me.Panel18.Controls.Add(Me.TextBox345)
        Me.Panel18.Location = New System.Drawing.Point(562, 43)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(269, 69)
        Me.Panel18.TabIndex = 300
        '
        'PictureBox73
        '
        Me.PictureBox73.BackgroundImage = CType(resources.GetObject("PictureBox73.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox73.Location = New System.Drawing.Point(5, 7)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox73.TabIndex = 273
        Me.PictureBox73.TabStop = False
        '
        'TextBox346
        '
        Me.TextBox346.BackColor = System.Drawing.Color.Beige
        Me.TextBox346.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox346.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox346.Location = New System.Drawing.Point(68, 6)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.ReadOnly = True
        Me.TextBox346.Size = New System.Drawing.Size(197, 26)
        Me.TextBox346.TabIndex = 278
        Me.TextBox346.Text = "SCF"
        Me.TextBox346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox345.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox345.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox345.Location = New System.Drawing.Point(68, 36)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.ReadOnly = True
        Me.TextBox345.Size = New System.Drawing.Size(197, 26)
        Me.TextBox345.TabIndex = 279
        Me.TextBox345.Text = "Nm3"
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Silver
        Me.Panel17.Controls.Add(Me.PictureBox77)
        Me.Panel17.Controls.Add(Me.TextBox343)
        Me.Panel17.Controls.Add(Me.TextBox344)
        Me.Panel17.Location = New System.Drawing.Point(288, 43)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(269, 69)
        Me.Panel17.TabIndex = 299
        '
        'PictureBox77
        '
        Me.PictureBox77.BackgroundImage = CType(resources.GetObject("PictureBox77.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox77.Location = New System.Drawing.Point(5, 8)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox77.TabIndex = 267
        Me.PictureBox77.TabStop = False
        '
        'TextBox343
        '
        Me.TextBox343.BackColor = System.Drawing.Color.Beige
        Me.TextBox343.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox343.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox343.Location = New System.Drawing.Point(66, 8)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.ReadOnly = True
        Me.TextBox343.Size = New System.Drawing.Size(197, 26)
        Me.TextBox343.TabIndex = 276
        Me.TextBox343.Text = "SCF"
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox344
        '
        Me.TextBox344.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox344.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox344.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox344.Location = New System.Drawing.Point(66, 38)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.ReadOnly = True
        Me.TextBox344.Size = New System.Drawing.Size(197, 26)
        Me.TextBox344.TabIndex = 277
        Me.TextBox344.Text = "Nm3"
        Me.TextBox344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Controls.Add(Me.PictureBox78)
        Me.Panel16.Controls.Add(Me.TextBox348)
        Me.Panel16.Controls.Add(Me.TextBox347)
        Me.Panel16.Location = New System.Drawing.Point(288, 118)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(269, 69)
        Me.Panel16.TabIndex = 298
        '
        'PictureBox78
        '
        Me.PictureBox78.BackgroundImage = CType(resources.GetObject("PictureBox78.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox78.Location = New System.Drawing.Point(4, 6)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox78.TabIndex = 268
        Me.PictureBox78.TabStop = False
        '
        'TextBox348
        '
        Me.TextBox348.BackColor = System.Drawing.Color.Beige
        Me.TextBox348.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox348.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox348.Location = New System.Drawing.Point(65, 6)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.ReadOnly = True
        Me.TextBox348.Size = New System.Drawing.Size(197, 26)
        Me.TextBox348.TabIndex = 281
        Me.TextBox348.Text = "SCF"
        Me.TextBox348.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox347
        '
        Me.TextBox347.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox347.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox347.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox347.Location = New System.Drawing.Point(65, 36)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.ReadOnly = True
        Me.TextBox347.Size = New System.Drawing.Size(197, 26)
        Me.TextBox347.TabIndex = 282
        Me.TextBox347.Text = "Nm3"
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Controls.Add(Me.PictureBox79)
        Me.Panel15.Controls.Add(Me.TextBox350)
        Me.Panel15.Controls.Add(Me.TextBox349)
        Me.Panel15.Location = New System.Drawing.Point(288, 193)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(269, 69)
        Me.Panel15.TabIndex = 297
        '
        'PictureBox79
        '
        Me.PictureBox79.BackgroundImage = CType(resources.GetObject("PictureBox79.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox79.Location = New System.Drawing.Point(4, 7)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox79.TabIndex = 269
        Me.PictureBox79.TabStop = False
        '
        'TextBox350
        '
        Me.TextBox350.BackColor = System.Drawing.Color.Beige
        Me.TextBox350.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox350.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox350.Location = New System.Drawing.Point(67, 7)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.ReadOnly = True
        Me.TextBox350.Size = New System.Drawing.Size(197, 26)
        Me.TextBox350.TabIndex = 283
        Me.TextBox350.Text = "SCF"
        Me.TextBox350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox349
        '
        Me.TextBox349.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox349.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox349.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox349.Location = New System.Drawing.Point(67, 37)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.ReadOnly = True
        Me.TextBox349.Size = New System.Drawing.Size(197, 26)
        Me.TextBox349.TabIndex = 284
        Me.TextBox349.Text = "Nm3"
        Me.TextBox349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Controls.Add(Me.PictureBox76)
        Me.Panel14.Controls.Add(Me.TextBox352)
        Me.Panel14.Controls.Add(Me.TextBox351)
        Me.Panel14.Location = New System.Drawing.Point(288, 268)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(269, 69)
        Me.Panel14.TabIndex = 296
        '
        'PictureBox76
        '
        Me.PictureBox76.BackgroundImage = CType(resources.GetObject("PictureBox76.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox76.Location = New System.Drawing.Point(4, 8)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox76.TabIndex = 270
        Me.PictureBox76.TabStop = False
        '
        'TextBox352
        '
        Me.TextBox352.BackColor = System.Drawing.Color.Beige
        Me.TextBox352.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox352.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox352.Location = New System.Drawing.Point(67, 7)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.ReadOnly = True
        Me.TextBox352.Size = New System.Drawing.Size(197, 26)
        Me.TextBox352.TabIndex = 285
        Me.TextBox352.Text = "SCF"
        Me.TextBox352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox351
        '
        Me.TextBox351.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox351.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox351.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox351.Location = New System.Drawing.Point(67, 37)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.ReadOnly = True
        Me.TextBox351.Size = New System.Drawing.Size(197, 26)
        Me.TextBox351.TabIndex = 286
        Me.TextBox351.Text = "Nm3"
        Me.TextBox351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Controls.Add(Me.PictureBox80)
        Me.Panel13.Controls.Add(Me.TextBox354)
        Me.Panel13.Controls.Add(Me.TextBox353)
        Me.Panel13.Location = New System.Drawing.Point(288, 343)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(269, 69)
        Me.Panel13.TabIndex = 295
        '
        'PictureBox80
        '
        Me.PictureBox80.BackgroundImage = CType(resources.GetObject("PictureBox80.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox80.Location = New System.Drawing.Point(4, 8)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox80.TabIndex = 271
        Me.PictureBox80.TabStop = False
        '
        'TextBox354
        '
        Me.TextBox354.BackColor = System.Drawing.Color.Beige
        Me.TextBox354.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox354.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox354.Location = New System.Drawing.Point(67, 7)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.ReadOnly = True
        Me.TextBox354.Size = New System.Drawing.Size(197, 26)
        Me.TextBox354.TabIndex = 287
        Me.TextBox354.Text = "SCF"
        Me.TextBox354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox353.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox353.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox353.Location = New System.Drawing.Point(67, 37)
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.ReadOnly = True
        Me.TextBox353.Size = New System.Drawing.Size(197, 26)
        Me.TextBox353.TabIndex = 288
        Me.TextBox353.Text = "Nm3"
        Me.TextBox353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label14.Location = New System.Drawing.Point(2, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(589, 16)
        Me.Label14.TabIndex = 280
        Me.Label14.Text = "Typical Liquid (Cryogenic) Industrial Gas Volumes Available by Tank Size and Leve" & _
            "l"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label235)
        Me.GroupBox22.Controls.Add(Me.Label234)
        Me.GroupBox22.Controls.Add(Me.TrackBar1)
        Me.GroupBox22.Controls.Add(Me.Label222)
        Me.GroupBox22.Controls.Add(Me.TextBox342)
        Me.GroupBox22.Controls.Add(Me.Label233)
        Me.GroupBox22.Controls.Add(Me.Label223)
        Me.GroupBox22.Controls.Add(Me.Label232)
        Me.GroupBox22.Controls.Add(Me.Label224)
        Me.GroupBox22.Controls.Add(Me.Label231)
        Me.GroupBox22.Controls.Add(Me.Label225)
        Me.GroupBox22.Controls.Add(Me.Label230)
        Me.GroupBox22.Controls.Add(Me.Label226)
        Me.GroupBox22.Controls.Add(Me.Label229)
        Me.GroupBox22.Controls.Add(Me.Label227)
        Me.GroupBox22.Controls.Add(Me.Label228)
        Me.GroupBox22.Location = New System.Drawing.Point(154, 48)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(131, 363)
        Me.GroupBox22.TabIndex = 44
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "2)  Adjust Tank Level"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Maroon
        Me.Label235.Location = New System.Drawing.Point(10, 347)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(89, 12)
        Me.Label235.TabIndex = 306
        Me.Label235.Text = "changing tank sizes."
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Maroon
        Me.Label234.Location = New System.Drawing.Point(8, 333)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(104, 12)
        Me.Label234.TabIndex = 305
        Me.Label234.Text = "Move Slider on Bar after"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.White
        Me.TrackBar1.Location = New System.Drawing.Point(18, 50)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 280)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 29
        Me.TrackBar1.TickFrequency = 5
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label222.Location = New System.Drawing.Point(63, 28)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(40, 13)
        Me.Label222.TabIndex = 31
        Me.Label222.Text = "% Full"
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox342.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox342.Location = New System.Drawing.Point(17, 25)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.ReadOnly = True
        Me.TextBox342.Size = New System.Drawing.Size(44, 20)
        Me.TextBox342.TabIndex = 30
        Me.TextBox342.Text = "0"
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Green
        Me.Label233.Location = New System.Drawing.Point(61, 285)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(25, 12)
        Me.Label233.TabIndex = 42
        Me.Label233.Text = "10 %"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Green
        Me.Label223.Location = New System.Drawing.Point(63, 311)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(20, 12)
        Me.Label223.TabIndex = 32
        Me.Label223.Text = "0 %"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Green
        Me.Label232.Location = New System.Drawing.Point(62, 134)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(25, 12)
        Me.Label232.TabIndex = 41
        Me.Label232.Text = "70 %"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Green
        Me.Label224.Location = New System.Drawing.Point(63, 183)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(25, 12)
        Me.Label224.TabIndex = 33
        Me.Label224.Text = "50 %"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Green
        Me.Label231.Location = New System.Drawing.Point(63, 158)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(25, 12)
        Me.Label231.TabIndex = 40
        Me.Label231.Text = "60 %"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Green
        Me.Label225.Location = New System.Drawing.Point(60, 57)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(30, 12)
        Me.Label225.TabIndex = 34
        Me.Label225.Text = "100 %"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Green
        Me.Label230.Location = New System.Drawing.Point(62, 234)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(25, 12)
        Me.Label230.TabIndex = 39
        Me.Label230.Text = "30 %"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Green
        Me.Label226.Location = New System.Drawing.Point(62, 82)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(25, 12)
        Me.Label226.TabIndex = 35
        Me.Label226.Text = "90 %"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Green
        Me.Label229.Location = New System.Drawing.Point(62, 209)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(25, 12)
        Me.Label229.TabIndex = 38
        Me.Label229.Text = "40 %"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Green
        Me.Label227.Location = New System.Drawing.Point(62, 108)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(25, 12)
        Me.Label227.TabIndex = 36
        Me.Label227.Text = "80 %"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Green
        Me.Label228.Location = New System.Drawing.Point(62, 259)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(25, 12)
        Me.Label228.TabIndex = 37
        Me.Label228.Text = "20 %"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RadioButton39)
        Me.GroupBox21.Controls.Add(Me.RadioButton38)
        Me.GroupBox21.Controls.Add(Me.RadioButton37)
        Me.GroupBox21.Controls.Add(Me.RadioButton36)
        Me.GroupBox21.Controls.Add(Me.RadioButton35)
        Me.GroupBox21.Controls.Add(Me.RadioButton34)
        Me.GroupBox21.Controls.Add(Me.RadioButton33)
        Me.GroupBox21.Controls.Add(Me.RadioButton32)
        Me.GroupBox21.Controls.Add(Me.RadioButton31)
        Me.GroupBox21.Controls.Add(Me.RadioButton30)
        Me.GroupBox21.Controls.Add(Me.RadioButton27)
        Me.GroupBox21.Location = New System.Drawing.Point(7, 48)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(141, 363)
        Me.GroupBox21.TabIndex = 43
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "1)  Select Tank Size"
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton39.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton39.Location = New System.Drawing.Point(6, 294)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(128, 17)
        Me.RadioButton39.TabIndex = 10
        Me.RadioButton39.Text = "18,000 gal / 68,130 L"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton38.ForeColor = System.Drawing.Color.Green
        Me.RadioButton38.Location = New System.Drawing.Point(6, 268)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(128, 17)
        Me.RadioButton38.TabIndex = 9
        Me.RadioButton38.Text = "13,000 gal / 49,205 L"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton37.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton37.Location = New System.Drawing.Point(6, 242)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(128, 17)
        Me.RadioButton37.TabIndex = 8
        Me.RadioButton37.Text = "11,000 gal / 41,635 L"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton36.ForeColor = System.Drawing.Color.Green
        Me.RadioButton36.Location = New System.Drawing.Point(6, 217)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton36.TabIndex = 7
        Me.RadioButton36.Text = "9,000 gal / 34,065 L"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
