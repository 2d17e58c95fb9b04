Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.GroupBox63.Controls.Add(Me.TextBox511)
        Me.GroupBox63.Controls.Add(Me.TextBox512)
        Me.GroupBox63.Controls.Add(Me.Label481)
        Me.GroupBox63.Controls.Add(Me.Panel6)
        Me.GroupBox63.Controls.Add(Me.Label483)
        Me.GroupBox63.Controls.Add(Me.Button74)
        Me.GroupBox63.Controls.Add(Me.GroupBox64)
        Me.GroupBox63.Controls.Add(Me.Label484)
        Me.GroupBox63.Controls.Add(Me.Label485)
        Me.GroupBox63.Controls.Add(Me.GroupBox65)
        Me.GroupBox63.Controls.Add(Me.Label486)
        Me.GroupBox63.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(395, 386)
        Me.GroupBox63.TabIndex = 28
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "Case 1 - Calculate New Volume of Gas for a New Pressure"
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.DarkGray
        Me.Button73.BackgroundImage = CType(resources.GetObject("Button73.BackgroundImage"), System.Drawing.Image)
        Me.Button73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(127, 351)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(127, 27)
        Me.Button73.TabIndex = 115
        Me.Button73.Text = "Clear / Reset"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'TextBox510
        '
        Me.TextBox510.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox510.Location = New System.Drawing.Point(205, 224)
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New System.Drawing.Size(143, 20)
        Me.TextBox510.TabIndex = 5
        '
        'TextBox511
        '
        Me.TextBox511.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox511.Location = New System.Drawing.Point(205, 198)
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New System.Drawing.Size(143, 20)
        Me.TextBox511.TabIndex = 3
        '
        'TextBox512
        '
        Me.TextBox512.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox512.Location = New System.Drawing.Point(205, 172)
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New System.Drawing.Size(143, 20)
        Me.TextBox512.TabIndex = 0
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label481.Location = New System.Drawing.Point(12, 25)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(157, 16)
        Me.Label481.TabIndex = 30
        Me.Label481.Text = "What is New Volume?"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.TextBox513)
        Me.Panel6.Controls.Add(Me.Label482)
        Me.Panel6.Location = New System.Drawing.Point(16, 293)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(361, 53)
        Me.Panel6.TabIndex = 29
        '
        'TextBox513
        '
        Me.TextBox513.BackColor = System.Drawing.Color.Beige
        Me.TextBox513.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox513.Location = New System.Drawing.Point(189, 14)
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.ReadOnly = True
        Me.TextBox513.Size = New System.Drawing.Size(143, 20)
        Me.TextBox513.TabIndex = 27
        Me.TextBox513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label482.Location = New System.Drawing.Point(8, 17)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(179, 13)
        Me.Label482.TabIndex = 28
        Me.Label482.Text = "Calcuated New Gas Volume = "
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.BackColor = System.Drawing.Color.White
        Me.Label483.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label483.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label483.Location = New System.Drawing.Point(169, 21)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(203, 25)
        Me.Label483.TabIndex = 26
        Me.Label483.Text = "P1 x V1 = P2 x V2"
        '
        'Button74
        '
        Me.Button74.BackgroundImage = CType(resources.GetObject("Button74.BackgroundImage"), System.Drawing.Image)
        Me.Button74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(126, 251)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(127, 32)
        Me.Button74.TabIndex = 25
        Me.Button74.Text = "Run Calculation"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.RadioButton144)
        Me.GroupBox64.Controls.Add(Me.RadioButton145)
        Me.GroupBox64.ForeColor = System.Drawing.Color.Black
        Me.GroupBox64.Location = New System.Drawing.Point(16, 60)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox64.TabIndex = 3
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "Select Units of Gas Pressure Measurement"
        '
        'RadioButton144
        '
        Me.RadioButton144.AutoSize = True
        Me.RadioButton144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton144.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton144.TabIndex = 1
        Me.RadioButton144.Text = "(BAR-A) bar atm"
        Me.RadioButton144.UseVisualStyleBackColor = True
        '
        'RadioButton145
        '
        Me.RadioButton145.AutoSize = True
        Me.RadioButton145.Checked = True
        Me.RadioButton145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton145.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton145.Name = "RadioButton145"
        Me.RadioButton145.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton145.TabIndex = 0
        Me.RadioButton145.TabStop = True
        Me.RadioButton145.Text = "(PSIA) lbs / in2 atm"
        Me.RadioButton145.UseVisualStyleBackColor = True
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label484.Location = New System.Drawing.Point(61, 227)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(141, 13)
        Me.Label484.TabIndex = 6
        Me.Label484.Text = "Enter the Final Gas Pressure"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label485.Location = New System.Drawing.Point(47, 201)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(155, 13)
        Me.Label485.TabIndex = 4
        Me.Label485.Text = "Enter the Starting Gas Pressure"
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.RadioButton146)
        Me.GroupBox65.Controls.Add(Me.RadioButton147)
        Me.GroupBox65.ForeColor = System.Drawing.Color.Black
        Me.GroupBox65.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox65.TabIndex = 2
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "Select Units of Gas Volume Measurement"
        '
        'RadioButton146
        '
        Me.RadioButton146.AutoSize = True
        Me.RadioButton146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton146.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton146.Name = "RadioButton146"
        Me.RadioButton146.Size = New System.Drawing.Size(149, 17)
        Me.RadioButton146.TabIndex = 1
        Me.RadioButton146.Text = "(Nm3) Normal Cubic Meter"
        Me.RadioButton146.UseVisualStyleBackColor = True
        '
        'RadioButton147
        '
        Me.RadioButton147.AutoSize = True
        Me.RadioButton147.Checked = True
        Me.RadioButton147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton147.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.Size = New System.Drawing.Size(151, 17)
        Me.RadioButton147.TabIndex = 0
        Me.RadioButton147.TabStop = True
        Me.RadioButton147.Text = "(SCF) Standard Cubic Feet"
        Me.RadioButton147.UseVisualStyleBackColor = True
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label486.Location = New System.Drawing.Point(53, 175)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(149, 13)
        Me.Label486.TabIndex = 1
        Me.Label486.Text = "Enter the Starting Gas Volume"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label461.Location = New System.Drawing.Point(1, 3)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(192, 16)
        Me.Label461.TabIndex = 25
        Me.Label461.Text = "Pressure-Volume Changes"
        '
        'TabPage42
        '
        Me.TabPage42.BackColor = System.Drawing.Color.White
        Me.TabPage42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage42.Controls.Add(Me.GroupBox66)
        Me.TabPage42.Controls.Add(Me.GroupBox69)
        Me.TabPage42.Controls.Add(Me.Label462)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(819, 429)
        Me.TabPage42.TabIndex = 2
        Me.TabPage42.Text = "Pressure & Temperature"
        '
        'GroupBox66
        '
        Me.GroupBox66.BackColor = System.Drawing.Color.White
        Me.GroupBox66.Controls.Add(Me.Panel27)
        Me.GroupBox66.Controls.Add(Me.Panel26)
        Me.GroupBox66.Controls.Add(Me.Label487)
        Me.GroupBox66.Controls.Add(Me.Button75)
        Me.GroupBox66.Controls.Add(Me.TextBox514)
        Me.GroupBox66.Controls.Add(Me.TextBox515)
        Me.GroupBox66.Controls.Add(Me.TextBox516)
        Me.GroupBox66.Controls.Add(Me.Label488)
        Me.GroupBox66.Controls.Add(Me.Panel7)
        Me.GroupBox66.Controls.Add(Me.Button76)
        Me.GroupBox66.Controls.Add(Me.GroupBox67)
        Me.GroupBox66.Controls.Add(Me.Label490)
        Me.GroupBox66.Controls.Add(Me.Label491)
        Me.GroupBox66.Controls.Add(Me.GroupBox68)
        Me.GroupBox66.Controls.Add(Me.Label492)
        Me.GroupBox66.Location = New System.Drawing.Point(414, 33)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(395, 386)
        Me.GroupBox66.TabIndex = 31
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "Case 2 - Calculate New Pressure of Gas for a New Temperature"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.RadioButton166)
        Me.Panel27.Controls.Add(Me.RadioButton167)
        Me.Panel27.Location = New System.Drawing.Point(184, 225)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(62, 19)
        Me.Panel27.TabIndex = 123
        '
        'RadioButton166
        '
        Me.RadioButton166.AutoSize = True
        Me.RadioButton166.Checked = True
        Me.RadioButton166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton166.Location = New System.Drawing.Point(3, 2)
        Me.RadioButton166.Name = "RadioButton166"
        Me.RadioButton166.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton166.Size = New System.Drawing.Size(28, 16)
        Me.RadioButton166.TabIndex = 116
        Me.RadioButton166.TabStop = True
        Me.RadioButton166.Text = "+"
        Me.RadioButton166.UseVisualStyleBackColor = True
        '
        'RadioButton167
        '
        Me.RadioButton167.AutoSize = True
        Me.RadioButton167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton167.Location = New System.Drawing.Point(36, 2)
        Me.RadioButton167.Name = "RadioButton167"
        Me.RadioButton167.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton167.Size = New System.Drawing.Size(26, 16)
        Me.RadioButton167.TabIndex = 117
        Me.RadioButton167.Text = "-"
        Me.RadioButton167.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.RadioButton164)
        Me.Panel26.Controls.Add(Me.RadioButton165)
        Me.Panel26.Location = New System.Drawing.Point(183, 199)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(62, 19)
        Me.Panel26.TabIndex = 122
        '
        'RadioButton164
        '
        Me.RadioButton164.AutoSize = True
        Me.RadioButton164.Checked = True
        Me.RadioButton164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton164.Location = New System.Drawing.Point(3, 2)
        Me.RadioButton164.Name = "RadioButton164"
        Me.RadioButton164.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton164.Size = New System.Drawing.Size(28, 16)
        Me.RadioButton164.TabIndex = 116
        Me.RadioButton164.TabStop = True
        Me.RadioButton164.Text = "+"
        Me.RadioButton164.UseVisualStyleBackColor = True
        '
        'RadioButton165
        '
        Me.RadioButton165.AutoSize = True
        Me.RadioButton165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton165.Location = New System.Drawing.Point(36, 2)
        Me.RadioButton165.Name = "RadioButton165"
        Me.RadioButton165.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton165.Size = New System.Drawing.Size(26, 16)
        Me.RadioButton165.TabIndex = 117
        Me.RadioButton165.Text = "-"
        Me.RadioButton165.UseVisualStyleBackColor = True
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.BackColor = System.Drawing.Color.White
        Me.Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.ForeColor = System.Drawing.Color.Green
        Me.Label487.Location = New System.Drawing.Point(183, 21)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(191, 25)
        Me.Label487.TabIndex = 117
        Me.Label487.Text = "P1 / T1 = P2 / T2"
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.DarkGray
        Me.Button75.BackgroundImage = CType(resources.GetObject("Button75.BackgroundImage"), System.Drawing.Image)
        Me.Button75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(126, 351)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(127, 27)
        Me.Button75.TabIndex = 116
        Me.Button75.Text = "Clear / Reset"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'TextBox514
        '
        Me.TextBox514.ForeColor = System.Drawing.Color.Green
        Me.TextBox514.Location = New System.Drawing.Point(246, 224)
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New System.Drawing.Size(143, 20)
        Me.TextBox514.TabIndex = 5
        '
        'TextBox515
        '
        Me.TextBox515.ForeColor = System.Drawing.Color.Green
        Me.TextBox515.Location = New System.Drawing.Point(246, 198)
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New System.Drawing.Size(143, 20)
        Me.TextBox515.TabIndex = 3
        '
        'TextBox516
        '
        Me.TextBox516.ForeColor = System.Drawing.Color.Green
        Me.TextBox516.Location = New System.Drawing.Point(246, 172)
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New System.Drawing.Size(143, 20)
        Me.TextBox516.TabIndex = 0
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.ForeColor = System.Drawing.Color.Green
        Me.Label488.Location = New System.Drawing.Point(16, 25)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(167, 16)
        Me.Label488.TabIndex = 30
        Me.Label488.Text = "What is New Pressure?"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.TextBox517)
        Me.Panel7.Controls.Add(Me.Label489)
        Me.Panel7.Location = New System.Drawing.Point(16, 293)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(361, 53)
        Me.Panel7.TabIndex = 29
        '
        'TextBox517
        '
        Me.TextBox517.BackColor = System.Drawing.Color.Beige
        Me.TextBox517.ForeColor = System.Drawing.Color.Green
        Me.TextBox517.Location = New System.Drawing.Point(193, 14)
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.ReadOnly = True
        Me.TextBox517.Size = New System.Drawing.Size(143, 20)
        Me.TextBox517.TabIndex = 27
        Me.TextBox517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label489.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label489.Location = New System.Drawing.Point(4, 17)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(187, 13)
        Me.Label489.TabIndex = 28
        Me.Label489.Text = "Calcuated New Gas Pressure = "
        '
        'Button76
        '
        Me.Button76.BackgroundImage = CType(resources.GetObject("Button76.BackgroundImage"), System.Drawing.Image)
        Me.Button76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.White
        Me.Button76.Location = New System.Drawing.Point(126, 251)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(127, 32)
        Me.Button76.TabIndex = 25
        Me.Button76.Text = "Run Calculation"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.RadioButton148)
        Me.GroupBox67.Controls.Add(Me.RadioButton149)
        Me.GroupBox67.ForeColor = System.Drawing.Color.Black
        Me.GroupBox67.Location = New System.Drawing.Point(16, 60)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox67.TabIndex = 3
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "Select Units of Gas Temperature Measurement"
        '
        'RadioButton148
        '
        Me.RadioButton148.AutoSize = True
        Me.RadioButton148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton148.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton148.TabIndex = 1
        Me.RadioButton148.Text = "(BAR-A) bar atm"
        Me.RadioButton148.UseVisualStyleBackColor = True
        '
        'RadioButton149
        '
        Me.RadioButton149.AutoSize = True
        Me.RadioButton149.Checked = True
        Me.RadioButton149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton149.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton149.Name = "RadioButton149"
        Me.RadioButton149.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton149.TabIndex = 0
        Me.RadioButton149.TabStop = True
        Me.RadioButton149.Text = "(PSIA) lbs / in2 atm"
        Me.RadioButton149.UseVisualStyleBackColor = True
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label490.Location = New System.Drawing.Point(22, 228)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(160, 13)
        Me.Label490.TabIndex = 6
        Me.Label490.Text = "Enter the Final Gas Temperature"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label491.Location = New System.Drawing.Point(7, 202)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(174, 13)
        Me.Label491.TabIndex = 4
        Me.Label491.Text = "Enter the Starting Gas Temperature"
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.RadioButton150)
        Me.GroupBox68.Controls.Add(Me.RadioButton151)
        Me.GroupBox68.ForeColor = System.Drawing.Color.Black
        Me.GroupBox68.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox68.TabIndex = 2
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "Select Units of Gas Volume Measurement"
        '
        'RadioButton150
        '
        Me.RadioButton150.AutoSize = True
        Me.RadioButton150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton150.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton150.Name = "RadioButton150"
        Me.RadioButton150.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton150.TabIndex = 1
        Me.RadioButton150.Text = "(deg C) Celsius"
        Me.RadioButton150.UseVisualStyleBackColor = True
        '
        'RadioButton151
        '
        Me.RadioButton151.AutoSize = True
        Me.RadioButton151.Checked = True
        Me.RadioButton151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton151.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton151.Name = "RadioButton151"
        Me.RadioButton151.Size = New System.Drawing.Size(111, 17)
        Me.RadioButton151.TabIndex = 0
        Me.RadioButton151.TabStop = True
        Me.RadioButton151.Text = "(deg F) Fahrenheit"
        Me.RadioButton151.UseVisualStyleBackColor = True
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label492.Location = New System.Drawing.Point(88, 175)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(155, 13)
        Me.Label492.TabIndex = 1
        Me.Label492.Text = "Enter the Starting Gas Pressure"
        '
        'GroupBox69
        '
        Me.GroupBox69.BackColor = System.Drawing.Color.White
        Me.GroupBox69.Controls.Add(Me.Panel25)
        Me.GroupBox69.Controls.Add(Me.Button77)
        Me.GroupBox69.Controls.Add(Me.TextBox518)
        Me.GroupBox69.Controls.Add(Me.TextBox519)
        Me.GroupBox69.Controls.Add(Me.TextBox520)
        Me.GroupBox69.Controls.Add(Me.Label493)
        Me.GroupBox69.Controls.Add(Me.Panel8)
        Me.GroupBox69.Controls.Add(Me.Label495)
        Me.GroupBox69.Controls.Add(Me.Button78)
        Me.GroupBox69.Controls.Add(Me.GroupBox70)
        Me.GroupBox69.Controls.Add(Me.Label496)
        Me.GroupBox69.Controls.Add(Me.Label497)
        Me.GroupBox69.Controls.Add(Me.GroupBox71)
        Me.GroupBox69.Controls.Add(Me.Label498)
        Me.GroupBox69.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(395, 386)
        Me.GroupBox69.TabIndex = 30
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "Case 1 - Calculate New Temperature of Gas for a New Pressure"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.RadioButton162)
        Me.Panel25.Controls.Add(Me.RadioButton163)
        Me.Panel25.Location = New System.Drawing.Point(183, 173)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(62, 19)
        Me.Panel25.TabIndex = 121
        '
        'RadioButton162
        '
        Me.RadioButton162.AutoSize = True
        Me.RadioButton162.Checked = True
        Me.RadioButton162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton162.Location = New System.Drawing.Point(3, 2)
        Me.RadioButton162.Name = "RadioButton162"
        Me.RadioButton162.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton162.Size = New System.Drawing.Size(28, 16)
        Me.RadioButton162.TabIndex = 116
        Me.RadioButton162.TabStop = True
        Me.RadioButton162.Text = "+"
        Me.RadioButton162.UseVisualStyleBackColor = True
        '
        'RadioButton163
        '
        Me.RadioButton163.AutoSize = True
        Me.RadioButton163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton163.Location = New System.Drawing.Point(36, 2)
        Me.RadioButton163.Name = "RadioButton163"
        Me.RadioButton163.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton163.Size = New System.Drawing.Size(26, 16)
        Me.RadioButton163.TabIndex = 117
        Me.RadioButton163.Text = "-"
        Me.RadioButton163.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.DarkGray
        Me.Button77.BackgroundImage = CType(resources.GetObject("Button77.BackgroundImage"), System.Drawing.Image)
        Me.Button77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.White
        Me.Button77.Location = New System.Drawing.Point(127, 351)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(127, 27)
        Me.Button77.TabIndex = 115
        Me.Button77.Text = "Clear / Reset"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'TextBox518
        '
        Me.TextBox518.ForeColor = System.Drawing.Color.Green
        Me.TextBox518.Location = New System.Drawing.Point(246, 224)
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New System.Drawing.Size(143, 20)
        Me.TextBox518.TabIndex = 5
        '
        'TextBox519
        '
        Me.TextBox519.ForeColor = System.Drawing.Color.Green
        Me.TextBox519.Location = New System.Drawing.Point(246, 198)
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New System.Drawing.Size(143, 20)
        Me.TextBox519.TabIndex = 3
        '
        'TextBox520
        '
        Me.TextBox520.ForeColor = System.Drawing.Color.Green
        Me.TextBox520.Location = New System.Drawing.Point(246, 172)
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New System.Drawing.Size(143, 20)
        Me.TextBox520.TabIndex = 0
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.Green
        Me.Label493.Location = New System.Drawing.Point(5, 25)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(194, 16)
        Me.Label493.TabIndex = 30
        Me.Label493.Text = "What is New Temperature?"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.TextBox521)
        Me.Panel8.Controls.Add(Me.Label494)
        Me.Panel8.Location = New System.Drawing.Point(16, 293)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(361, 53)
        Me.Panel8.TabIndex = 29
        '
        'TextBox521
        '
        Me.TextBox521.BackColor = System.Drawing.Color.Beige
        Me.TextBox521.ForeColor = System.Drawing.Color.Green
        Me.TextBox521.Location = New System.Drawing.Point(212, 14)
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.ReadOnly = True
        Me.TextBox521.Size = New System.Drawing.Size(143, 20)
        Me.TextBox521.TabIndex = 27
        Me.TextBox521.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label494.Location = New System.Drawing.Point(2, 17)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(209, 13)
        Me.Label494.TabIndex = 28
        Me.Label494.Text = "Calcuated New Gas Temperature = "
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.BackColor = System.Drawing.Color.White
        Me.Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.ForeColor = System.Drawing.Color.Green
        Me.Label495.Location = New System.Drawing.Point(198, 21)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(191, 25)
        Me.Label495.TabIndex = 26
        Me.Label495.Text = "P1 / T1 = P2 / T2"
        '
        'Button78
        '
        Me.Button78.BackgroundImage = CType(resources.GetObject("Button78.BackgroundImage"), System.Drawing.Image)
        Me.Button78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.White
        Me.Button78.Location = New System.Drawing.Point(126, 251)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(127, 32)
        Me.Button78.TabIndex = 25
        Me.Button78.Text = "Run Calculation"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.RadioButton152)
        Me.GroupBox70.Controls.Add(Me.RadioButton153)
        Me.GroupBox70.ForeColor = System.Drawing.Color.Black
        Me.GroupBox70.Location = New System.Drawing.Point(16, 60)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox70.TabIndex = 3
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "Select Units of Gas Pressure Measurement"
        '
        'RadioButton152
        '
        Me.RadioButton152.AutoSize = True
        Me.RadioButton152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton152.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton152.Name = "RadioButton152"
        Me.RadioButton152.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton152.TabIndex = 1
        Me.RadioButton152.Text = "(BAR-A) bar atm"
        Me.RadioButton152.UseVisualStyleBackColor = True
        '
        'RadioButton153
        '
        Me.RadioButton153.AutoSize = True
        Me.RadioButton153.Checked = True
        Me.RadioButton153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton153.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton153.Name = "RadioButton153"
        Me.RadioButton153.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton153.TabIndex = 0
        Me.RadioButton153.TabStop = True
        Me.RadioButton153.Text = "(PSIA) lbs / in2 atm"
        Me.RadioButton153.UseVisualStyleBackColor = True
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label496.Location = New System.Drawing.Point(102, 227)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(141, 13)
        Me.Label496.TabIndex = 6
        Me.Label496.Text = "Enter the Final Gas Pressure"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label497.Location = New System.Drawing.Point(88, 201)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(155, 13)
        Me.Label497.TabIndex = 4
        Me.Label497.Text = "Enter the Starting Gas Pressure"
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.RadioButton154)
        Me.GroupBox71.Controls.Add(Me.RadioButton155)
        Me.GroupBox71.ForeColor = System.Drawing.Color.Black
        Me.GroupBox71.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox71.TabIndex = 2
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "Select Units of Gas Volume Measurement"
        '
        'RadioButton154
        '
        Me.RadioButton154.AutoSize = True
        Me.RadioButton154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton154.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton154.Name = "RadioButton154"
        Me.RadioButton154.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton154.TabIndex = 1
        Me.RadioButton154.Text = "(deg C) deg C"
        Me.RadioButton154.UseVisualStyleBackColor = True
        '
        'RadioButton155
        '
        Me.RadioButton155.AutoSize = True
        Me.RadioButton155.Checked = True
        Me.RadioButton155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton155.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton155.Name = "RadioButton155"
        Me.RadioButton155.Size = New System.Drawing.Size(111, 17)
        Me.RadioButton155.TabIndex = 0
        Me.RadioButton155.TabStop = True
        Me.RadioButton155.Text = "(deg F) Fahrenheit"
        Me.RadioButton155.UseVisualStyleBackColor = True
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label498.Location = New System.Drawing.Point(6, 175)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(174, 13)
        Me.Label498.TabIndex = 1
        Me.Label498.Text = "Enter the Starting Gas Temperature"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.Green
        Me.Label462.Location = New System.Drawing.Point(2, 3)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(229, 16)
        Me.Label462.TabIndex = 26
        Me.Label462.Text = "Pressure-Temperature Changes"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Navy
        Me.Label116.Location = New System.Drawing.Point(3, 3)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(227, 20)
        Me.Label116.TabIndex = 24
        Me.Label116.Text = "Ideal Gas Law Conversions"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Navy
        Me.Label121.Location = New System.Drawing.Point(3, 3)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(0, 20)
        Me.Label121.TabIndex = 22
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(171, 66)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(0, 13)
        Me.Label96.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.TabControl3)
        Me.TabPage5.Controls.Add(Me.Label120)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(855, 509)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Unit Conversions"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage24)
        Me.TabControl3.Controls.Add(Me.TabPage25)
        Me.TabControl3.Controls.Add(Me.TabPage26)
        Me.TabControl3.Controls.Add(Me.TabPage27)
        Me.TabControl3.Controls.Add(Me.TabPage29)
        Me.TabControl3.Controls.Add(Me.TabPage30)
        Me.TabControl3.Controls.Add(Me.TabPage32)
        Me.TabControl3.Controls.Add(Me.TabPage31)
        Me.TabControl3.Controls.Add(Me.TabPage33)
        Me.TabControl3.Controls.Add(Me.TabPage28)
        Me.TabControl3.Controls.Add(Me.TabPage43)
        Me.TabControl3.Controls.Add(Me.TabPage44)
        Me.TabControl3.Location = New System.Drawing.Point(12, 48)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(823, 441)
        Me.TabControl3.TabIndex = 23
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.LightGray
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage24.Controls.Add(Me.Button59)
        Me.TabPage24.Controls.Add(Me.Label284)
        Me.TabPage24.Controls.Add(Me.Label81)
        Me.TabPage24.Controls.Add(Me.Label283)
        Me.TabPage24.Controls.Add(Me.TextBox282)
        Me.TabPage24.Controls.Add(Me.Label282)
        Me.TabPage24.Controls.Add(Me.TextBox281)
        Me.TabPage24.Controls.Add(Me.Label281)
        Me.TabPage24.Controls.Add(Me.TextBox280)
        Me.TabPage24.Controls.Add(Me.Label280)
        Me.TabPage24.Controls.Add(Me.TextBox279)
        Me.TabPage24.Controls.Add(Me.Label269)
        Me.TabPage24.Controls.Add(Me.TextBox278)
        Me.TabPage24.Controls.Add(Me.Label267)
        Me.TabPage24.Controls.Add(Me.TextBox276)
        Me.TabPage24.Controls.Add(Me.Button42)
        Me.TabPage24.Controls.Add(Me.Label125)
        Me.TabPage24.Controls.Add(Me.GroupBox29)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(815, 415)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "Pressure"
        '
        'Button59
        '
        Me.Button59.BackgroundImage = CType(resources.GetObject("Button59.BackgroundImage"), System.Drawing.Image)
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(258, 362)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(127, 30)
        Me.Button59.TabIndex = 152
        Me.Button59.Text = "Clear / Reset"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label284.Location = New System.Drawing.Point(273, 207)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(51, 13)
        Me.Label284.TabIndex = 38
        Me.Label284.Text = "(lbs / in2)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Green
        Me.Label81.Location = New System.Drawing.Point(650, 340)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(143, 13)
        Me.Label81.TabIndex = 37
        Me.Label81.Text = "(Inches Water Col. 39 deg F)"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Green
        Me.Label283.Location = New System.Drawing.Point(633, 303)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(185, 37)
        Me.Label283.TabIndex = 36
        Me.Label283.Text = "Inches H2O"
        '
        'TextBox282
        '
        Me.TextBox282.BackColor = System.Drawing.Color.Beige
        Me.TextBox282.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox282.Location = New System.Drawing.Point(383, 294)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.ReadOnly = True
        Me.TextBox282.Size = New System.Drawing.Size(249, 49)
        Me.TextBox282.TabIndex = 35
        Me.TextBox282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.Green
        Me.Label282.Location = New System.Drawing.Point(268, 303)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(77, 37)
        Me.Label282.TabIndex = 34
        Me.Label282.Text = "Torr"
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.Color.Beige
        Me.TextBox281.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox281.Location = New System.Drawing.Point(18, 294)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.ReadOnly = True
        Me.TextBox281.Size = New System.Drawing.Size(249, 49)
        Me.TextBox281.TabIndex = 33
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Maroon
        Me.Label281.Location = New System.Drawing.Point(633, 238)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(82, 37)
        Me.Label281.TabIndex = 32
        Me.Label281.Text = "MPa"
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.Color.Beige
        Me.TextBox280.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox280.Location = New System.Drawing.Point(383, 229)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.ReadOnly = True
        Me.TextBox280.Size = New System.Drawing.Size(249, 49)
        Me.TextBox280.TabIndex = 31
        Me.TextBox280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Maroon
        Me.Label280.Location = New System.Drawing.Point(633, 174)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(72, 37)
        Me.Label280.TabIndex = 30
        Me.Label280.Text = "kPa"
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.Color.Beige
        Me.TextBox279.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox279.Location = New System.Drawing.Point(383, 165)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.ReadOnly = True
        Me.TextBox279.Size = New System.Drawing.Size(249, 49)
        Me.TextBox279.TabIndex = 29
        Me.TextBox279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label269.Location = New System.Drawing.Point(268, 238)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(67, 37)
        Me.Label269.TabIndex = 28
        Me.Label269.Text = "Bar"
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.Color.Beige
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox278.Location = New System.Drawing.Point(18, 229)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.ReadOnly = True
        Me.TextBox278.Size = New System.Drawing.Size(249, 49)
        Me.TextBox278.TabIndex = 27
        Me.TextBox278.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label267.Location = New System.Drawing.Point(268, 174)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(67, 37)
        Me.Label267.TabIndex = 26
        Me.Label267.Text = "PSI"
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.Color.Beige
        Me.TextBox276.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox276.Location = New System.Drawing.Point(18, 165)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.ReadOnly = True
        Me.TextBox276.Size = New System.Drawing.Size(249, 49)
        Me.TextBox276.TabIndex = 25
        Me.TextBox276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button42
        '
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(258, 118)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(127, 32)
        Me.Button42.TabIndex = 24
        Me.Button42.Text = "Run Conversion"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
