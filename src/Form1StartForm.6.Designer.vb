Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'RadioButton24
        '
        Me.RadioButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.Location = New System.Drawing.Point(199, 75)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton24.TabIndex = 3
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "MPa (gauge)"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.Location = New System.Drawing.Point(199, 56)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(80, 17)
        Me.RadioButton25.TabIndex = 2
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "Bar (gauge)"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Checked = True
        Me.RadioButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton26.Location = New System.Drawing.Point(199, 38)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton26.TabIndex = 1
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "PSIG (gauge)"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'TextBox258
        '
        Me.TextBox258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox258.Location = New System.Drawing.Point(20, 35)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(127, 20)
        Me.TextBox258.TabIndex = 0
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label129.Location = New System.Drawing.Point(3, 3)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(557, 16)
        Me.Label129.TabIndex = 31
        Me.Label129.Text = "Gas Storage Tool for Calculating Stored, Usable Volumes in Any Size Gas Tank"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.Label126)
        Me.GroupBox17.Controls.Add(Me.Label122)
        Me.GroupBox17.Controls.Add(Me.Label79)
        Me.GroupBox17.Controls.Add(Me.RadioButton23)
        Me.GroupBox17.Controls.Add(Me.RadioButton22)
        Me.GroupBox17.Controls.Add(Me.RadioButton20)
        Me.GroupBox17.Controls.Add(Me.TextBox257)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(6, 41)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(304, 85)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "1)  Enter Estimated Tank Volume"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label126.Location = New System.Drawing.Point(196, 9)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(70, 13)
        Me.Label126.TabIndex = 6
        Me.Label126.Text = " Select Units:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label122.Location = New System.Drawing.Point(2, 34)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(101, 13)
        Me.Label122.TabIndex = 5
        Me.Label122.Text = " SCF or Nm3 below:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label79.Location = New System.Drawing.Point(5, 19)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(158, 13)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "Enter the Water Volume in Gals,"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.Location = New System.Drawing.Point(199, 62)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton23.TabIndex = 3
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "Nm3 @ 1 atm"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.Location = New System.Drawing.Point(199, 43)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(88, 17)
        Me.RadioButton22.TabIndex = 2
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "SCF @ 1 atm"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Checked = True
        Me.RadioButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(199, 25)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton20.TabIndex = 1
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Gallons"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'TextBox257
        '
        Me.TextBox257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.Location = New System.Drawing.Point(20, 55)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(127, 20)
        Me.TextBox257.TabIndex = 0
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Navy
        Me.Label117.Location = New System.Drawing.Point(3, 3)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(413, 20)
        Me.Label117.TabIndex = 22
        Me.Label117.Text = "Gas Phase Storage and Tank Volume Calculations"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.TabControl5)
        Me.TabPage4.Controls.Add(Me.Label123)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(855, 509)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Liquid Storage"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage37)
        Me.TabControl5.Controls.Add(Me.TabPage38)
        Me.TabControl5.Controls.Add(Me.TabPage39)
        Me.TabControl5.Location = New System.Drawing.Point(5, 43)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(845, 456)
        Me.TabControl5.TabIndex = 29
        '
        'TabPage37
        '
        Me.TabPage37.BackColor = System.Drawing.Color.White
        Me.TabPage37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage37.Controls.Add(Me.Label34)
        Me.TabPage37.Controls.Add(Me.Label159)
        Me.TabPage37.Controls.Add(Me.GroupBox28)
        Me.TabPage37.Controls.Add(Me.Label265)
        Me.TabPage37.Controls.Add(Me.Label221)
        Me.TabPage37.Controls.Add(Me.Label220)
        Me.TabPage37.Controls.Add(Me.TextBox331)
        Me.TabPage37.Controls.Add(Me.TextBox332)
        Me.TabPage37.Controls.Add(Me.TextBox333)
        Me.TabPage37.Controls.Add(Me.TextBox334)
        Me.TabPage37.Controls.Add(Me.TextBox335)
        Me.TabPage37.Controls.Add(Me.TextBox336)
        Me.TabPage37.Controls.Add(Me.TextBox337)
        Me.TabPage37.Controls.Add(Me.TextBox338)
        Me.TabPage37.Controls.Add(Me.TextBox339)
        Me.TabPage37.Controls.Add(Me.TextBox340)
        Me.TabPage37.Controls.Add(Me.TextBox341)
        Me.TabPage37.Controls.Add(Me.Label219)
        Me.TabPage37.Controls.Add(Me.TextBox320)
        Me.TabPage37.Controls.Add(Me.TextBox321)
        Me.TabPage37.Controls.Add(Me.TextBox322)
        Me.TabPage37.Controls.Add(Me.TextBox323)
        Me.TabPage37.Controls.Add(Me.TextBox324)
        Me.TabPage37.Controls.Add(Me.TextBox325)
        Me.TabPage37.Controls.Add(Me.TextBox326)
        Me.TabPage37.Controls.Add(Me.TextBox327)
        Me.TabPage37.Controls.Add(Me.TextBox328)
        Me.TabPage37.Controls.Add(Me.TextBox329)
        Me.TabPage37.Controls.Add(Me.TextBox330)
        Me.TabPage37.Controls.Add(Me.Label218)
        Me.TabPage37.Controls.Add(Me.TextBox309)
        Me.TabPage37.Controls.Add(Me.TextBox310)
        Me.TabPage37.Controls.Add(Me.TextBox311)
        Me.TabPage37.Controls.Add(Me.TextBox312)
        Me.TabPage37.Controls.Add(Me.TextBox313)
        Me.TabPage37.Controls.Add(Me.TextBox314)
        Me.TabPage37.Controls.Add(Me.TextBox315)
        Me.TabPage37.Controls.Add(Me.TextBox316)
        Me.TabPage37.Controls.Add(Me.TextBox317)
        Me.TabPage37.Controls.Add(Me.TextBox318)
        Me.TabPage37.Controls.Add(Me.TextBox319)
        Me.TabPage37.Controls.Add(Me.Label217)
        Me.TabPage37.Controls.Add(Me.Label216)
        Me.TabPage37.Controls.Add(Me.TextBox298)
        Me.TabPage37.Controls.Add(Me.TextBox299)
        Me.TabPage37.Controls.Add(Me.TextBox300)
        Me.TabPage37.Controls.Add(Me.TextBox301)
        Me.TabPage37.Controls.Add(Me.TextBox302)
        Me.TabPage37.Controls.Add(Me.TextBox303)
        Me.TabPage37.Controls.Add(Me.TextBox304)
        Me.TabPage37.Controls.Add(Me.TextBox305)
        Me.TabPage37.Controls.Add(Me.TextBox306)
        Me.TabPage37.Controls.Add(Me.TextBox307)
        Me.TabPage37.Controls.Add(Me.TextBox308)
        Me.TabPage37.Controls.Add(Me.Label215)
        Me.TabPage37.Controls.Add(Me.TextBox287)
        Me.TabPage37.Controls.Add(Me.TextBox288)
        Me.TabPage37.Controls.Add(Me.TextBox289)
        Me.TabPage37.Controls.Add(Me.TextBox290)
        Me.TabPage37.Controls.Add(Me.TextBox291)
        Me.TabPage37.Controls.Add(Me.TextBox292)
        Me.TabPage37.Controls.Add(Me.TextBox293)
        Me.TabPage37.Controls.Add(Me.TextBox294)
        Me.TabPage37.Controls.Add(Me.TextBox295)
        Me.TabPage37.Controls.Add(Me.TextBox296)
        Me.TabPage37.Controls.Add(Me.TextBox297)
        Me.TabPage37.Controls.Add(Me.Label212)
        Me.TabPage37.Controls.Add(Me.Label213)
        Me.TabPage37.Controls.Add(Me.TextBox275)
        Me.TabPage37.Controls.Add(Me.TextBox274)
        Me.TabPage37.Controls.Add(Me.TextBox273)
        Me.TabPage37.Controls.Add(Me.TextBox272)
        Me.TabPage37.Controls.Add(Me.TextBox271)
        Me.TabPage37.Controls.Add(Me.TextBox270)
        Me.TabPage37.Controls.Add(Me.TextBox269)
        Me.TabPage37.Controls.Add(Me.TextBox268)
        Me.TabPage37.Controls.Add(Me.TextBox267)
        Me.TabPage37.Controls.Add(Me.TextBox266)
        Me.TabPage37.Controls.Add(Me.TextBox263)
        Me.TabPage37.Controls.Add(Me.PictureBox72)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(837, 430)
        Me.TabPage37.TabIndex = 0
        Me.TabPage37.Text = "Liquid Storage Stations"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.DarkRed
        Me.Label34.Location = New System.Drawing.Point(1, 257)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 13)
        Me.Label34.TabIndex = 313
        Me.Label34.Text = "(**typical values)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.DarkRed
        Me.Label159.Location = New System.Drawing.Point(15, 237)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(119, 13)
        Me.Label159.TabIndex = 312
        Me.Label159.Text = "US Customary Units"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Button41)
        Me.GroupBox28.Controls.Add(Me.Button40)
        Me.GroupBox28.Location = New System.Drawing.Point(11, 54)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(110, 110)
        Me.GroupBox28.TabIndex = 311
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Select Units"
        '
        'Button41
        '
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(10, 60)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(88, 29)
        Me.Button41.TabIndex = 1
        Me.Button41.Text = "SI Metric"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.BackgroundImage = CType(resources.GetObject("Button40.BackgroundImage"), System.Drawing.Image)
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(10, 21)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(88, 29)
        Me.Button40.TabIndex = 0
        Me.Button40.Text = "US Customary"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.DarkRed
        Me.Label265.Location = New System.Drawing.Point(658, 4)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(145, 16)
        Me.Label265.TabIndex = 310
        Me.Label265.Text = "(Liquid Phase Storage)"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.ForeColor = System.Drawing.Color.Maroon
        Me.Label221.Location = New System.Drawing.Point(76, 410)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(573, 13)
        Me.Label221.TabIndex = 114
        Me.Label221.Text = "- Free standing vaporizers are required to convert stored liquids to ambient temp" & _
            "erature gases for gas phase applications."
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label220.Location = New System.Drawing.Point(24, 357)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(120, 13)
        Me.Label220.TabIndex = 113
        Me.Label220.Text = "Evaporation (%/day N2)"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.Beige
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox331.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox331.Location = New System.Drawing.Point(621, 355)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.ReadOnly = True
        Me.TextBox331.Size = New System.Drawing.Size(189, 18)
        Me.TextBox331.TabIndex = 112
        Me.TextBox331.Text = "0.2"
        Me.TextBox331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.Color.Beige
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox332.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox332.Location = New System.Drawing.Point(254, 355)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.ReadOnly = True
        Me.TextBox332.Size = New System.Drawing.Size(39, 18)
        Me.TextBox332.TabIndex = 111
        Me.TextBox332.Text = "0.5"
        Me.TextBox332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox333
        '
        Me.TextBox333.BackColor = System.Drawing.Color.Beige
        Me.TextBox333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox333.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox333.Location = New System.Drawing.Point(295, 355)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.ReadOnly = True
        Me.TextBox333.Size = New System.Drawing.Size(40, 18)
        Me.TextBox333.TabIndex = 110
        Me.TextBox333.Text = "0.5"
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox334
        '
        Me.TextBox334.BackColor = System.Drawing.Color.Beige
        Me.TextBox334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox334.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox334.Location = New System.Drawing.Point(338, 355)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.ReadOnly = True
        Me.TextBox334.Size = New System.Drawing.Size(49, 18)
        Me.TextBox334.TabIndex = 109
        Me.TextBox334.Text = "0.3"
        Me.TextBox334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox335
        '
        Me.TextBox335.BackColor = System.Drawing.Color.Beige
        Me.TextBox335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox335.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox335.Location = New System.Drawing.Point(390, 355)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.ReadOnly = True
        Me.TextBox335.Size = New System.Drawing.Size(50, 18)
        Me.TextBox335.TabIndex = 108
        Me.TextBox335.Text = "0.3"
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.Color.Beige
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox336.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox336.Location = New System.Drawing.Point(443, 355)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.ReadOnly = True
        Me.TextBox336.Size = New System.Drawing.Size(52, 18)
        Me.TextBox336.TabIndex = 107
        Me.TextBox336.Text = "0.2"
        Me.TextBox336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.Beige
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox337.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox337.Location = New System.Drawing.Point(498, 355)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.ReadOnly = True
        Me.TextBox337.Size = New System.Drawing.Size(58, 18)
        Me.TextBox337.TabIndex = 106
        Me.TextBox337.Text = "0.2"
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox338
        '
        Me.TextBox338.BackColor = System.Drawing.Color.Beige
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox338.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox338.Location = New System.Drawing.Point(560, 355)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.ReadOnly = True
        Me.TextBox338.Size = New System.Drawing.Size(57, 18)
        Me.TextBox338.TabIndex = 105
        Me.TextBox338.Text = "0.2"
        Me.TextBox338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.Color.Beige
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox339.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox339.Location = New System.Drawing.Point(147, 355)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.ReadOnly = True
        Me.TextBox339.Size = New System.Drawing.Size(32, 18)
        Me.TextBox339.TabIndex = 104
        Me.TextBox339.Text = "2.0"
        Me.TextBox339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.Beige
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox340.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox340.Location = New System.Drawing.Point(215, 355)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.ReadOnly = True
        Me.TextBox340.Size = New System.Drawing.Size(36, 18)
        Me.TextBox340.TabIndex = 103
        Me.TextBox340.Text = "0.75"
        Me.TextBox340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.Beige
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox341.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox341.Location = New System.Drawing.Point(181, 355)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.ReadOnly = True
        Me.TextBox341.Size = New System.Drawing.Size(32, 18)
        Me.TextBox341.TabIndex = 102
        Me.TextBox341.Text = "1.0"
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label219.Location = New System.Drawing.Point(26, 337)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(118, 13)
        Me.Label219.TabIndex = 101
        Me.Label219.Text = "Design Pressure (PSIG)"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.Beige
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox320.Location = New System.Drawing.Point(621, 335)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.ReadOnly = True
        Me.TextBox320.Size = New System.Drawing.Size(189, 18)
        Me.TextBox320.TabIndex = 100
        Me.TextBox320.Text = "200"
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.Beige
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox321.Location = New System.Drawing.Point(254, 335)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.ReadOnly = True
        Me.TextBox321.Size = New System.Drawing.Size(39, 18)
        Me.TextBox321.TabIndex = 99
        Me.TextBox321.Text = "200"
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.Beige
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.Location = New System.Drawing.Point(295, 335)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.ReadOnly = True
        Me.TextBox322.Size = New System.Drawing.Size(40, 18)
        Me.TextBox322.TabIndex = 98
        Me.TextBox322.Text = "200"
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.Beige
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox323.Location = New System.Drawing.Point(338, 335)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.ReadOnly = True
        Me.TextBox323.Size = New System.Drawing.Size(49, 18)
        Me.TextBox323.TabIndex = 97
        Me.TextBox323.Text = "200"
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.Beige
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox324.Location = New System.Drawing.Point(390, 335)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.ReadOnly = True
        Me.TextBox324.Size = New System.Drawing.Size(50, 18)
        Me.TextBox324.TabIndex = 96
        Me.TextBox324.Text = "200"
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox325
        '
        Me.TextBox325.BackColor = System.Drawing.Color.Beige
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox325.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox325.Location = New System.Drawing.Point(443, 335)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.ReadOnly = True
        Me.TextBox325.Size = New System.Drawing.Size(52, 18)
        Me.TextBox325.TabIndex = 95
        Me.TextBox325.Text = "200"
        Me.TextBox325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.Color.Beige
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox326.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox326.Location = New System.Drawing.Point(498, 335)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.ReadOnly = True
        Me.TextBox326.Size = New System.Drawing.Size(58, 18)
        Me.TextBox326.TabIndex = 94
        Me.TextBox326.Text = "200"
        Me.TextBox326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.Color.Beige
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox327.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox327.Location = New System.Drawing.Point(560, 335)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.ReadOnly = True
        Me.TextBox327.Size = New System.Drawing.Size(57, 18)
        Me.TextBox327.TabIndex = 93
        Me.TextBox327.Text = "200"
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox328
        '
        Me.TextBox328.BackColor = System.Drawing.Color.Beige
        Me.TextBox328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox328.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox328.Location = New System.Drawing.Point(147, 335)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.ReadOnly = True
        Me.TextBox328.Size = New System.Drawing.Size(32, 18)
        Me.TextBox328.TabIndex = 92
        Me.TextBox328.Text = "200"
        Me.TextBox328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.Color.Beige
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox329.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox329.Location = New System.Drawing.Point(215, 335)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.ReadOnly = True
        Me.TextBox329.Size = New System.Drawing.Size(36, 18)
        Me.TextBox329.TabIndex = 91
        Me.TextBox329.Text = "200"
        Me.TextBox329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox330
        '
        Me.TextBox330.BackColor = System.Drawing.Color.Beige
        Me.TextBox330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox330.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox330.Location = New System.Drawing.Point(181, 335)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.ReadOnly = True
        Me.TextBox330.Size = New System.Drawing.Size(32, 18)
        Me.TextBox330.TabIndex = 90
        Me.TextBox330.Text = "200"
        Me.TextBox330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label218.Location = New System.Drawing.Point(25, 317)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(120, 13)
        Me.Label218.TabIndex = 89
        Me.Label218.Text = "Weight (Pounds, empty)"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.Beige
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox309.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox309.Location = New System.Drawing.Point(621, 315)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.ReadOnly = True
        Me.TextBox309.Size = New System.Drawing.Size(189, 18)
        Me.TextBox309.TabIndex = 88
        Me.TextBox309.Text = "55,000"
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.Beige
        Me.TextBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox310.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox310.Location = New System.Drawing.Point(254, 315)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.ReadOnly = True
        Me.TextBox310.Size = New System.Drawing.Size(39, 18)
        Me.TextBox310.TabIndex = 87
        Me.TextBox310.Text = "5,000"
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.Color.Beige
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox311.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox311.Location = New System.Drawing.Point(295, 315)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.ReadOnly = True
        Me.TextBox311.Size = New System.Drawing.Size(40, 18)
        Me.TextBox311.TabIndex = 86
        Me.TextBox311.Text = "8,000"
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.Beige
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox312.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox312.Location = New System.Drawing.Point(338, 315)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.ReadOnly = True
        Me.TextBox312.Size = New System.Drawing.Size(49, 18)
        Me.TextBox312.TabIndex = 85
        Me.TextBox312.Text = "14,000"
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.Beige
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox313.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox313.Location = New System.Drawing.Point(390, 315)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.ReadOnly = True
        Me.TextBox313.Size = New System.Drawing.Size(50, 18)
        Me.TextBox313.TabIndex = 84
        Me.TextBox313.Text = "26,000"
        Me.TextBox313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.Color.Beige
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox314.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox314.Location = New System.Drawing.Point(443, 315)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.ReadOnly = True
        Me.TextBox314.Size = New System.Drawing.Size(52, 18)
        Me.TextBox314.TabIndex = 83
        Me.TextBox314.Text = "30,000"
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.Color.Beige
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox315.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox315.Location = New System.Drawing.Point(498, 315)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.ReadOnly = True
        Me.TextBox315.Size = New System.Drawing.Size(58, 18)
        Me.TextBox315.TabIndex = 82
        Me.TextBox315.Text = "36,000"
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.Beige
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox316.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox316.Location = New System.Drawing.Point(560, 315)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.ReadOnly = True
        Me.TextBox316.Size = New System.Drawing.Size(57, 18)
        Me.TextBox316.TabIndex = 81
        Me.TextBox316.Text = "43,000"
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.Beige
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox317.Location = New System.Drawing.Point(147, 315)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.ReadOnly = True
        Me.TextBox317.Size = New System.Drawing.Size(32, 18)
        Me.TextBox317.TabIndex = 80
        Me.TextBox317.Text = "250"
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.Beige
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox318.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox318.Location = New System.Drawing.Point(215, 315)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.ReadOnly = True
        Me.TextBox318.Size = New System.Drawing.Size(36, 18)
        Me.TextBox318.TabIndex = 79
        Me.TextBox318.Text = "3,000"
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.Beige
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox319.Location = New System.Drawing.Point(181, 315)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.ReadOnly = True
        Me.TextBox319.Size = New System.Drawing.Size(32, 18)
        Me.TextBox319.TabIndex = 78
        Me.TextBox319.Text = "2,000"
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.ForeColor = System.Drawing.Color.Maroon
        Me.Label217.Location = New System.Drawing.Point(37, 396)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(763, 13)
        Me.Label217.TabIndex = 77
        Me.Label217.Text = "**Notes - Storage tank and size data are presented as ""typical"" for illustration " & _
            "purposes only.  Users should refer to ""actual"" tank nameplates for design purpos" & _
            "es."
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label216.Location = New System.Drawing.Point(66, 297)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(78, 13)
        Me.Label216.TabIndex = 76
        Me.Label216.Text = "Height (inches)"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox298
        '
        Me.TextBox298.BackColor = System.Drawing.Color.Beige
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox298.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox298.Location = New System.Drawing.Point(621, 295)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.ReadOnly = True
        Me.TextBox298.Size = New System.Drawing.Size(189, 18)
        Me.TextBox298.TabIndex = 75
        Me.TextBox298.Text = "600 (Length)"
        Me.TextBox298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.Beige
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox299.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox299.Location = New System.Drawing.Point(254, 295)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.ReadOnly = True
        Me.TextBox299.Size = New System.Drawing.Size(39, 18)
        Me.TextBox299.TabIndex = 74
        Me.TextBox299.Text = "144"
        Me.TextBox299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.Beige
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox300.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox300.Location = New System.Drawing.Point(295, 295)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.ReadOnly = True
        Me.TextBox300.Size = New System.Drawing.Size(40, 18)
        Me.TextBox300.TabIndex = 73
        Me.TextBox300.Text = "180"
        Me.TextBox300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.Beige
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox301.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox301.Location = New System.Drawing.Point(338, 295)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        Me.TextBox301.Size = New System.Drawing.Size(49, 18)
        Me.TextBox301.TabIndex = 72
        Me.TextBox301.Text = "192"
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.Beige
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox302.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox302.Location = New System.Drawing.Point(390, 295)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.ReadOnly = True
        Me.TextBox302.Size = New System.Drawing.Size(50, 18)
        Me.TextBox302.TabIndex = 71
        Me.TextBox302.Text = "300"
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.Beige
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox303.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox303.Location = New System.Drawing.Point(443, 295)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.ReadOnly = True
        Me.TextBox303.Size = New System.Drawing.Size(52, 18)
        Me.TextBox303.TabIndex = 70
        Me.TextBox303.Text = "324"
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.Beige
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox304.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox304.Location = New System.Drawing.Point(498, 295)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.ReadOnly = True
        Me.TextBox304.Size = New System.Drawing.Size(58, 18)
        Me.TextBox304.TabIndex = 69
        Me.TextBox304.Text = "384"
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.Beige
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox305.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox305.Location = New System.Drawing.Point(560, 295)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.ReadOnly = True
        Me.TextBox305.Size = New System.Drawing.Size(57, 18)
        Me.TextBox305.TabIndex = 68
        Me.TextBox305.Text = "444"
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.Beige
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox306.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox306.Location = New System.Drawing.Point(147, 295)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.ReadOnly = True
        Me.TextBox306.Size = New System.Drawing.Size(32, 18)
        Me.TextBox306.TabIndex = 67
        Me.TextBox306.Text = "60"
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.Color.Beige
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox307.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox307.Location = New System.Drawing.Point(215, 295)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.ReadOnly = True
        Me.TextBox307.Size = New System.Drawing.Size(36, 18)
        Me.TextBox307.TabIndex = 66
        Me.TextBox307.Text = "120"
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.Beige
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox308.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox308.Location = New System.Drawing.Point(181, 295)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.ReadOnly = True
        Me.TextBox308.Size = New System.Drawing.Size(32, 18)
        Me.TextBox308.TabIndex = 65
        Me.TextBox308.Text = "96"
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label215.Location = New System.Drawing.Point(55, 277)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(89, 13)
        Me.Label215.TabIndex = 64
        Me.Label215.Text = "Diameter (inches)"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.Beige
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox287.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.Location = New System.Drawing.Point(621, 275)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.ReadOnly = True
        Me.TextBox287.Size = New System.Drawing.Size(189, 18)
        Me.TextBox287.TabIndex = 63
        Me.TextBox287.Text = "144"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.Beige
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox288.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox288.Location = New System.Drawing.Point(254, 275)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.ReadOnly = True
        Me.TextBox288.Size = New System.Drawing.Size(39, 18)
        Me.TextBox288.TabIndex = 62
        Me.TextBox288.Text = "60"
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox289
        '
        Me.TextBox289.BackColor = System.Drawing.Color.Beige
        Me.TextBox289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox289.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox289.Location = New System.Drawing.Point(295, 275)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.ReadOnly = True
        Me.TextBox289.Size = New System.Drawing.Size(40, 18)
        Me.TextBox289.TabIndex = 61
        Me.TextBox289.Text = "60"
        Me.TextBox289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox290
        '
        Me.TextBox290.BackColor = System.Drawing.Color.Beige
        Me.TextBox290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox290.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox290.Location = New System.Drawing.Point(338, 275)
    End Sub
End Class
