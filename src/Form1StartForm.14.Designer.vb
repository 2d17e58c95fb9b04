Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'RadioButton119
        '
        Me.RadioButton119.Location = New System.Drawing.Point(408, 17)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(103, 19)
        Me.RadioButton119.TabIndex = 1
        Me.RadioButton119.Text = "(kWh) kiloWatt"
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(3, 16)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(135, 15)
        Me.Label400.TabIndex = 19
        Me.Label400.Text = "1) Enter a Power Value:"
        '
        'TextBox462
        '
        Me.TextBox462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox462.Location = New System.Drawing.Point(22, 35)
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New System.Drawing.Size(143, 20)
        Me.TextBox462.TabIndex = 18
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.LightGray
        Me.TabPage28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage28.Controls.Add(Me.Button60)
        Me.TabPage28.Controls.Add(Me.TextBox76)
        Me.TabPage28.Controls.Add(Me.TextBox77)
        Me.TabPage28.Controls.Add(Me.TextBox78)
        Me.TabPage28.Controls.Add(Me.TextBox79)
        Me.TabPage28.Controls.Add(Me.TextBox80)
        Me.TabPage28.Controls.Add(Me.TextBox125)
        Me.TabPage28.Controls.Add(Me.Label162)
        Me.TabPage28.Controls.Add(Me.Label405)
        Me.TabPage28.Controls.Add(Me.Label408)
        Me.TabPage28.Controls.Add(Me.Label409)
        Me.TabPage28.Controls.Add(Me.Label410)
        Me.TabPage28.Controls.Add(Me.Label411)
        Me.TabPage28.Controls.Add(Me.Label412)
        Me.TabPage28.Controls.Add(Me.Label413)
        Me.TabPage28.Controls.Add(Me.Label414)
        Me.TabPage28.Controls.Add(Me.Label415)
        Me.TabPage28.Controls.Add(Me.Label416)
        Me.TabPage28.Controls.Add(Me.Label417)
        Me.TabPage28.Controls.Add(Me.Button61)
        Me.TabPage28.Controls.Add(Me.Label418)
        Me.TabPage28.Controls.Add(Me.GroupBox47)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(815, 415)
        Me.TabPage28.TabIndex = 4
        Me.TabPage28.Text = "Density"
        '
        'Button60
        '
        Me.Button60.BackgroundImage = CType(resources.GetObject("Button60.BackgroundImage"), System.Drawing.Image)
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(296, 364)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(126, 30)
        Me.Button60.TabIndex = 166
        Me.Button60.Text = "Clear / Reset"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.Beige
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(407, 296)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(300, 49)
        Me.TextBox76.TabIndex = 158
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.Beige
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(407, 231)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(300, 49)
        Me.TextBox77.TabIndex = 154
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.Beige
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(407, 167)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(300, 49)
        Me.TextBox78.TabIndex = 152
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.Beige
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(5, 167)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(300, 49)
        Me.TextBox79.TabIndex = 148
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.Beige
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(5, 296)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(300, 49)
        Me.TextBox80.TabIndex = 156
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.Beige
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(5, 231)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(300, 49)
        Me.TextBox125.TabIndex = 150
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.ForeColor = System.Drawing.Color.Green
        Me.Label162.Location = New System.Drawing.Point(710, 340)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(82, 13)
        Me.Label162.TabIndex = 165
        Me.Label162.Text = "kilograms / Liter"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label405.Location = New System.Drawing.Point(308, 205)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(79, 13)
        Me.Label405.TabIndex = 164
        Me.Label405.Text = "pounds / inch3"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.ForeColor = System.Drawing.Color.Green
        Me.Label408.Location = New System.Drawing.Point(709, 275)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(94, 13)
        Me.Label408.TabIndex = 163
        Me.Label408.Text = "kilograms / meter3"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.ForeColor = System.Drawing.Color.Green
        Me.Label409.Location = New System.Drawing.Point(708, 210)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(101, 13)
        Me.Label409.TabIndex = 162
        Me.Label409.Text = "grams / centimeter3"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label410.Location = New System.Drawing.Point(309, 268)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(77, 13)
        Me.Label410.TabIndex = 161
        Me.Label410.Text = "pounds / foot3"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label411.Location = New System.Drawing.Point(314, 339)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(81, 13)
        Me.Label411.TabIndex = 160
        Me.Label411.Text = "pounds / gallon"
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Green
        Me.Label412.Location = New System.Drawing.Point(710, 299)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(78, 37)
        Me.Label412.TabIndex = 159
        Me.Label412.Text = "kg/L"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label413.Location = New System.Drawing.Point(303, 170)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(110, 37)
        Me.Label413.TabIndex = 157
        Me.Label413.Text = "lbs/in3"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Green
        Me.Label414.Location = New System.Drawing.Point(708, 235)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(105, 37)
        Me.Label414.TabIndex = 155
        Me.Label414.Text = "kg/m3"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.Green
        Me.Label415.Location = New System.Drawing.Point(710, 170)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(105, 37)
        Me.Label415.TabIndex = 153
        Me.Label415.Text = "g/cm3"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label416.Location = New System.Drawing.Point(304, 231)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(103, 37)
        Me.Label416.TabIndex = 151
        Me.Label416.Text = "lbs/ft3"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label417.Location = New System.Drawing.Point(302, 299)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(110, 37)
        Me.Label417.TabIndex = 149
        Me.Label417.Text = "lbs/gal"
        '
        'Button61
        '
        Me.Button61.BackgroundImage = CType(resources.GetObject("Button61.BackgroundImage"), System.Drawing.Image)
        Me.Button61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(295, 117)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(127, 32)
        Me.Button61.TabIndex = 147
        Me.Button61.Text = "Run Conversion"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label418.Location = New System.Drawing.Point(1, 3)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(142, 16)
        Me.Label418.TabIndex = 146
        Me.Label418.Text = "Density Conversion"
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox47.Controls.Add(Me.GroupBox48)
        Me.GroupBox47.Controls.Add(Me.Label419)
        Me.GroupBox47.Controls.Add(Me.TextBox126)
        Me.GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox47.ForeColor = System.Drawing.Color.Black
        Me.GroupBox47.Location = New System.Drawing.Point(2, 29)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox47.TabIndex = 145
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "INPUT"
        '
        'GroupBox48
        '
        Me.GroupBox48.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox48.Controls.Add(Me.RadioButton120)
        Me.GroupBox48.Controls.Add(Me.RadioButton121)
        Me.GroupBox48.Controls.Add(Me.RadioButton122)
        Me.GroupBox48.Controls.Add(Me.RadioButton123)
        Me.GroupBox48.Controls.Add(Me.RadioButton124)
        Me.GroupBox48.Controls.Add(Me.RadioButton125)
        Me.GroupBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox48.Location = New System.Drawing.Point(181, 8)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(615, 59)
        Me.GroupBox48.TabIndex = 24
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton120
        '
        Me.RadioButton120.AutoSize = True
        Me.RadioButton120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton120.Location = New System.Drawing.Point(5, 36)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(170, 19)
        Me.RadioButton120.TabIndex = 6
        Me.RadioButton120.Text = "(lbs/ft3) pounds / cubic foot"
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'RadioButton121
        '
        Me.RadioButton121.AutoSize = True
        Me.RadioButton121.Checked = True
        Me.RadioButton121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton121.Location = New System.Drawing.Point(5, 17)
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.Size = New System.Drawing.Size(177, 19)
        Me.RadioButton121.TabIndex = 4
        Me.RadioButton121.TabStop = True
        Me.RadioButton121.Text = "(lbs/in3) pounds / cubic inch"
        Me.RadioButton121.UseVisualStyleBackColor = True
        '
        'RadioButton122
        '
        Me.RadioButton122.AutoSize = True
        Me.RadioButton122.ForeColor = System.Drawing.Color.Green
        Me.RadioButton122.Location = New System.Drawing.Point(395, 36)
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.Size = New System.Drawing.Size(146, 19)
        Me.RadioButton122.TabIndex = 2
        Me.RadioButton122.Text = "(kg/L) kilograms / Liter"
        Me.RadioButton122.UseVisualStyleBackColor = True
        '
        'RadioButton123
        '
        Me.RadioButton123.AutoSize = True
        Me.RadioButton123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton123.Location = New System.Drawing.Point(184, 19)
        Me.RadioButton123.Name = "RadioButton123"
        Me.RadioButton123.Size = New System.Drawing.Size(156, 19)
        Me.RadioButton123.TabIndex = 3
        Me.RadioButton123.Text = "(lbs/gal) pounds / gallon"
        Me.RadioButton123.UseVisualStyleBackColor = True
        '
        'RadioButton124
        '
        Me.RadioButton124.AutoSize = True
        Me.RadioButton124.ForeColor = System.Drawing.Color.Green
        Me.RadioButton124.Location = New System.Drawing.Point(184, 36)
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.Size = New System.Drawing.Size(204, 19)
        Me.RadioButton124.TabIndex = 0
        Me.RadioButton124.Text = "(g/cm3) grams / cubic centimeter"
        Me.RadioButton124.UseVisualStyleBackColor = True
        '
        'RadioButton125
        '
        Me.RadioButton125.AutoSize = True
        Me.RadioButton125.ForeColor = System.Drawing.Color.Green
        Me.RadioButton125.Location = New System.Drawing.Point(395, 17)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(197, 19)
        Me.RadioButton125.TabIndex = 1
        Me.RadioButton125.Text = "(kg/m3) kilograms / cubic meter"
        Me.RadioButton125.UseVisualStyleBackColor = True
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(3, 16)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(140, 15)
        Me.Label419.TabIndex = 19
        Me.Label419.Text = "1) Enter a Density Value:"
        '
        'TextBox126
        '
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(22, 35)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(143, 20)
        Me.TextBox126.TabIndex = 18
        '
        'TabPage43
        '
        Me.TabPage43.BackColor = System.Drawing.Color.LightGray
        Me.TabPage43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage43.Controls.Add(Me.Label437)
        Me.TabPage43.Controls.Add(Me.Label436)
        Me.TabPage43.Controls.Add(Me.Label435)
        Me.TabPage43.Controls.Add(Me.Label434)
        Me.TabPage43.Controls.Add(Me.Button62)
        Me.TabPage43.Controls.Add(Me.TextBox470)
        Me.TabPage43.Controls.Add(Me.TextBox471)
        Me.TabPage43.Controls.Add(Me.TextBox472)
        Me.TabPage43.Controls.Add(Me.TextBox473)
        Me.TabPage43.Controls.Add(Me.TextBox474)
        Me.TabPage43.Controls.Add(Me.TextBox475)
        Me.TabPage43.Controls.Add(Me.Label420)
        Me.TabPage43.Controls.Add(Me.Label421)
        Me.TabPage43.Controls.Add(Me.Label422)
        Me.TabPage43.Controls.Add(Me.Label423)
        Me.TabPage43.Controls.Add(Me.Label424)
        Me.TabPage43.Controls.Add(Me.Label425)
        Me.TabPage43.Controls.Add(Me.Label426)
        Me.TabPage43.Controls.Add(Me.Label427)
        Me.TabPage43.Controls.Add(Me.Label428)
        Me.TabPage43.Controls.Add(Me.Label429)
        Me.TabPage43.Controls.Add(Me.Label430)
        Me.TabPage43.Controls.Add(Me.Label431)
        Me.TabPage43.Controls.Add(Me.Button63)
        Me.TabPage43.Controls.Add(Me.Label432)
        Me.TabPage43.Controls.Add(Me.GroupBox49)
        Me.TabPage43.Location = New System.Drawing.Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage43.Size = New System.Drawing.Size(815, 415)
        Me.TabPage43.TabIndex = 12
        Me.TabPage43.Text = "Flow"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.ForeColor = System.Drawing.Color.Maroon
        Me.Label437.Location = New System.Drawing.Point(15, 149)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(150, 12)
        Me.Label437.TabIndex = 192
        Me.Label437.Text = "conditions, use the ""Gas Laws"" tab."
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.ForeColor = System.Drawing.Color.Maroon
        Me.Label436.Location = New System.Drawing.Point(13, 134)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(205, 12)
        Me.Label436.TabIndex = 191
        Me.Label436.Text = "For changing Pressure, Temperature and Volume"
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.ForeColor = System.Drawing.Color.Maroon
        Me.Label435.Location = New System.Drawing.Point(13, 119)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(199, 12)
        Me.Label435.TabIndex = 190
        Me.Label435.Text = "Temperature conditions are remaining constant."
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Maroon
        Me.Label434.Location = New System.Drawing.Point(13, 105)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(196, 12)
        Me.Label434.TabIndex = 189
        Me.Label434.Text = "Note - Conversions assume that Pressure and "
        '
        'Button62
        '
        Me.Button62.BackgroundImage = CType(resources.GetObject("Button62.BackgroundImage"), System.Drawing.Image)
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(296, 364)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(126, 30)
        Me.Button62.TabIndex = 188
        Me.Button62.Text = "Clear / Reset"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'TextBox470
        '
        Me.TextBox470.BackColor = System.Drawing.Color.Beige
        Me.TextBox470.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox470.Location = New System.Drawing.Point(407, 296)
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.ReadOnly = True
        Me.TextBox470.Size = New System.Drawing.Size(300, 49)
        Me.TextBox470.TabIndex = 180
        Me.TextBox470.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox471
        '
        Me.TextBox471.BackColor = System.Drawing.Color.Beige
        Me.TextBox471.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox471.Location = New System.Drawing.Point(407, 231)
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.ReadOnly = True
        Me.TextBox471.Size = New System.Drawing.Size(300, 49)
        Me.TextBox471.TabIndex = 176
        Me.TextBox471.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox472
        '
        Me.TextBox472.BackColor = System.Drawing.Color.Beige
        Me.TextBox472.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox472.Location = New System.Drawing.Point(407, 167)
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.ReadOnly = True
        Me.TextBox472.Size = New System.Drawing.Size(300, 49)
        Me.TextBox472.TabIndex = 174
        Me.TextBox472.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox473
        '
        Me.TextBox473.BackColor = System.Drawing.Color.Beige
        Me.TextBox473.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox473.Location = New System.Drawing.Point(5, 167)
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.ReadOnly = True
        Me.TextBox473.Size = New System.Drawing.Size(300, 49)
        Me.TextBox473.TabIndex = 170
        Me.TextBox473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox474
        '
        Me.TextBox474.BackColor = System.Drawing.Color.Beige
        Me.TextBox474.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox474.Location = New System.Drawing.Point(5, 296)
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.ReadOnly = True
        Me.TextBox474.Size = New System.Drawing.Size(300, 49)
        Me.TextBox474.TabIndex = 178
        Me.TextBox474.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox475
        '
        Me.TextBox475.BackColor = System.Drawing.Color.Beige
        Me.TextBox475.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox475.Location = New System.Drawing.Point(5, 231)
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.ReadOnly = True
        Me.TextBox475.Size = New System.Drawing.Size(300, 49)
        Me.TextBox475.TabIndex = 172
        Me.TextBox475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.ForeColor = System.Drawing.Color.Green
        Me.Label420.Location = New System.Drawing.Point(718, 340)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(51, 13)
        Me.Label420.TabIndex = 187
        Me.Label420.Text = "ft3 / hour"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label421.Location = New System.Drawing.Point(308, 208)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(74, 13)
        Me.Label421.TabIndex = 186
        Me.Label421.Text = "Liters / minute"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.ForeColor = System.Drawing.Color.Green
        Me.Label422.Location = New System.Drawing.Point(715, 275)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(61, 13)
        Me.Label422.TabIndex = 185
        Me.Label422.Text = "ft3 / minute"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label423.Location = New System.Drawing.Point(717, 209)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(53, 13)
        Me.Label423.TabIndex = 184
        Me.Label423.Text = "m3 / hour"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label424.Location = New System.Drawing.Point(309, 271)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(64, 13)
        Me.Label424.TabIndex = 183
        Me.Label424.Text = "Liters / hour"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label425.Location = New System.Drawing.Point(312, 336)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(63, 13)
        Me.Label425.TabIndex = 182
        Me.Label425.Text = "m3 / minute"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.ForeColor = System.Drawing.Color.Green
        Me.Label426.Location = New System.Drawing.Point(710, 299)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(71, 37)
        Me.Label426.TabIndex = 181
        Me.Label426.Text = "ft3h"
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label427.Location = New System.Drawing.Point(303, 170)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(80, 37)
        Me.Label427.TabIndex = 179
        Me.Label427.Text = "Lpm"
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.ForeColor = System.Drawing.Color.Green
        Me.Label428.Location = New System.Drawing.Point(708, 235)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(80, 37)
        Me.Label428.TabIndex = 177
        Me.Label428.Text = "ft3m"
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label429.Location = New System.Drawing.Point(710, 170)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(80, 37)
        Me.Label429.TabIndex = 175
        Me.Label429.Text = "m3h"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label430.Location = New System.Drawing.Point(304, 231)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(71, 37)
        Me.Label430.TabIndex = 173
        Me.Label430.Text = "Lph"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label431.Location = New System.Drawing.Point(302, 299)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(89, 37)
        Me.Label431.TabIndex = 171
        Me.Label431.Text = "m3m"
        '
        'Button63
        '
        Me.Button63.BackgroundImage = CType(resources.GetObject("Button63.BackgroundImage"), System.Drawing.Image)
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(295, 117)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(127, 32)
        Me.Button63.TabIndex = 169
        Me.Button63.Text = "Run Conversion"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label432.Location = New System.Drawing.Point(1, 3)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(122, 16)
        Me.Label432.TabIndex = 168
        Me.Label432.Text = "Flow Conversion"
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox49.Controls.Add(Me.GroupBox50)
        Me.GroupBox49.Controls.Add(Me.Label433)
        Me.GroupBox49.Controls.Add(Me.TextBox476)
        Me.GroupBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox49.ForeColor = System.Drawing.Color.Black
        Me.GroupBox49.Location = New System.Drawing.Point(2, 29)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox49.TabIndex = 167
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "INPUT"
        '
        'GroupBox50
        '
        Me.GroupBox50.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox50.Controls.Add(Me.RadioButton126)
        Me.GroupBox50.Controls.Add(Me.RadioButton127)
        Me.GroupBox50.Controls.Add(Me.RadioButton128)
        Me.GroupBox50.Controls.Add(Me.RadioButton129)
        Me.GroupBox50.Controls.Add(Me.RadioButton130)
        Me.GroupBox50.Controls.Add(Me.RadioButton131)
        Me.GroupBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(181, 8)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(615, 59)
        Me.GroupBox50.TabIndex = 24
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton126
        '
        Me.RadioButton126.AutoSize = True
        Me.RadioButton126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton126.Location = New System.Drawing.Point(5, 36)
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.Size = New System.Drawing.Size(136, 19)
        Me.RadioButton126.TabIndex = 6
        Me.RadioButton126.Text = "(Lph) Liters per hour"
        Me.RadioButton126.UseVisualStyleBackColor = True
        '
        'RadioButton127
        '
        Me.RadioButton127.AutoSize = True
        Me.RadioButton127.Checked = True
        Me.RadioButton127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton127.Location = New System.Drawing.Point(5, 17)
        Me.RadioButton127.Name = "RadioButton127"
        Me.RadioButton127.Size = New System.Drawing.Size(153, 19)
        Me.RadioButton127.TabIndex = 4
        Me.RadioButton127.TabStop = True
        Me.RadioButton127.Text = "(Lpm) Liters per minute"
        Me.RadioButton127.UseVisualStyleBackColor = True
        '
        'RadioButton128
        '
        Me.RadioButton128.AutoSize = True
        Me.RadioButton128.ForeColor = System.Drawing.Color.Green
        Me.RadioButton128.Location = New System.Drawing.Point(395, 36)
        Me.RadioButton128.Name = "RadioButton128"
        Me.RadioButton128.Size = New System.Drawing.Size(157, 19)
        Me.RadioButton128.TabIndex = 2
        Me.RadioButton128.Text = "(ft3h) cubic feet per hour"
        Me.RadioButton128.UseVisualStyleBackColor = True
        '
        'RadioButton129
        '
        Me.RadioButton129.AutoSize = True
        Me.RadioButton129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton129.Location = New System.Drawing.Point(184, 19)
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.Size = New System.Drawing.Size(197, 19)
        Me.RadioButton129.TabIndex = 3
        Me.RadioButton129.Text = "(m3m) cubic meters per minute"
        Me.RadioButton129.UseVisualStyleBackColor = True
        '
        'RadioButton130
        '
        Me.RadioButton130.AutoSize = True
        Me.RadioButton130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton130.Location = New System.Drawing.Point(184, 36)
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.Size = New System.Drawing.Size(180, 19)
        Me.RadioButton130.TabIndex = 0
        Me.RadioButton130.Text = "(m3h) cubic meters per hour"
        Me.RadioButton130.UseVisualStyleBackColor = True
        '
        'RadioButton131
        '
        Me.RadioButton131.AutoSize = True
        Me.RadioButton131.ForeColor = System.Drawing.Color.Green
        Me.RadioButton131.Location = New System.Drawing.Point(395, 17)
        Me.RadioButton131.Name = "RadioButton131"
        Me.RadioButton131.Size = New System.Drawing.Size(174, 19)
        Me.RadioButton131.TabIndex = 1
        Me.RadioButton131.Text = "(ft3m) cubic feet per minute"
        Me.RadioButton131.UseVisualStyleBackColor = True
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(3, 16)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(155, 15)
        Me.Label433.TabIndex = 19
        Me.Label433.Text = "1) Enter a Flow Rate Value:"
        '
        'TextBox476
        '
        Me.TextBox476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox476.Location = New System.Drawing.Point(22, 35)
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New System.Drawing.Size(143, 20)
        Me.TextBox476.TabIndex = 18
        '
        'TabPage44
        '
        Me.TabPage44.BackColor = System.Drawing.Color.LightGray
        Me.TabPage44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage44.Controls.Add(Me.Button66)
        Me.TabPage44.Controls.Add(Me.GroupBox53)
        Me.TabPage44.Controls.Add(Me.GroupBox52)
        Me.TabPage44.Controls.Add(Me.GroupBox51)
        Me.TabPage44.Controls.Add(Me.Label438)
        Me.TabPage44.Location = New System.Drawing.Point(4, 22)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(815, 415)
        Me.TabPage44.TabIndex = 13
        Me.TabPage44.Text = "SI Units"
        '
        'Button66
        '
        Me.Button66.BackgroundImage = CType(resources.GetObject("Button66.BackgroundImage"), System.Drawing.Image)
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(343, 373)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(126, 30)
        Me.Button66.TabIndex = 189
        Me.Button66.Text = "Clear / Reset"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.TextBox488)
        Me.GroupBox53.Controls.Add(Me.Label450)
        Me.GroupBox53.Controls.Add(Me.TextBox489)
        Me.GroupBox53.Controls.Add(Me.Label451)
        Me.GroupBox53.Controls.Add(Me.TextBox490)
        Me.GroupBox53.Controls.Add(Me.Label452)
        Me.GroupBox53.Controls.Add(Me.TextBox491)
        Me.GroupBox53.Controls.Add(Me.Label453)
        Me.GroupBox53.Controls.Add(Me.TextBox492)
        Me.GroupBox53.Controls.Add(Me.Label454)
        Me.GroupBox53.Controls.Add(Me.TextBox493)
        Me.GroupBox53.Controls.Add(Me.Label455)
        Me.GroupBox53.Controls.Add(Me.TextBox494)
        Me.GroupBox53.Controls.Add(Me.Label456)
        Me.GroupBox53.Controls.Add(Me.TextBox495)
        Me.GroupBox53.Controls.Add(Me.Label457)
        Me.GroupBox53.Controls.Add(Me.TextBox496)
        Me.GroupBox53.Controls.Add(Me.Label458)
        Me.GroupBox53.Controls.Add(Me.TextBox497)
        Me.GroupBox53.Controls.Add(Me.Label459)
        Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox53.Location = New System.Drawing.Point(413, 95)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(390, 270)
        Me.GroupBox53.TabIndex = 172
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Subdivisions"
        '
        'TextBox488
        '
        Me.TextBox488.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox488.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox488.Location = New System.Drawing.Point(96, 238)
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.ReadOnly = True
        Me.TextBox488.Size = New System.Drawing.Size(288, 20)
        Me.TextBox488.TabIndex = 39
        Me.TextBox488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label450.Location = New System.Drawing.Point(7, 241)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(86, 13)
        Me.Label450.TabIndex = 38
        Me.Label450.Text = "yocto- (y) 10^-24"
        '
        'TextBox489
        '
        Me.TextBox489.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox489.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox489.Location = New System.Drawing.Point(96, 214)
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.ReadOnly = True
        Me.TextBox489.Size = New System.Drawing.Size(288, 20)
        Me.TextBox489.TabIndex = 37
        Me.TextBox489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label451.Location = New System.Drawing.Point(7, 217)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(86, 13)
        Me.Label451.TabIndex = 36
        Me.Label451.Text = "zepto- (z) 10^-21"
        '
        'TextBox490
        '
        Me.TextBox490.BackColor = System.Drawing.Color.Beige
        Me.TextBox490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox490.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox490.Location = New System.Drawing.Point(96, 189)
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.ReadOnly = True
        Me.TextBox490.Size = New System.Drawing.Size(288, 20)
        Me.TextBox490.TabIndex = 35
        Me.TextBox490.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label452.Location = New System.Drawing.Point(14, 192)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(79, 13)
        Me.Label452.TabIndex = 34
        Me.Label452.Text = "atto- (a) 10^-18"
        '
        'TextBox491
        '
        Me.TextBox491.BackColor = System.Drawing.Color.Beige
        Me.TextBox491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox491.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox491.Location = New System.Drawing.Point(96, 165)
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.ReadOnly = True
        Me.TextBox491.Size = New System.Drawing.Size(288, 20)
        Me.TextBox491.TabIndex = 33
        Me.TextBox491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label453.Location = New System.Drawing.Point(10, 168)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(84, 13)
        Me.Label453.TabIndex = 32
        Me.Label453.Text = "femto- (f) 10^-15"
        '
        'TextBox492
        '
        Me.TextBox492.BackColor = System.Drawing.Color.Beige
        Me.TextBox492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox492.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox492.Location = New System.Drawing.Point(96, 141)
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.ReadOnly = True
        Me.TextBox492.Size = New System.Drawing.Size(288, 20)
        Me.TextBox492.TabIndex = 31
        Me.TextBox492.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label454.Location = New System.Drawing.Point(12, 144)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(81, 13)
        Me.Label454.TabIndex = 30
        Me.Label454.Text = "pico- (p) 10^-12"
        '
        'TextBox493
        '
        Me.TextBox493.BackColor = System.Drawing.Color.Beige
        Me.TextBox493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox493.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox493.Location = New System.Drawing.Point(96, 117)
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.ReadOnly = True
        Me.TextBox493.Size = New System.Drawing.Size(288, 20)
        Me.TextBox493.TabIndex = 29
        Me.TextBox493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label455.Location = New System.Drawing.Point(15, 120)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(79, 13)
        Me.Label455.TabIndex = 28
        Me.Label455.Text = "nano- (n) 10^-9"
        '
        'TextBox494
        '
        Me.TextBox494.BackColor = System.Drawing.Color.Beige
        Me.TextBox494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox494.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox494.Location = New System.Drawing.Point(96, 91)
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.ReadOnly = True
        Me.TextBox494.Size = New System.Drawing.Size(288, 20)
        Me.TextBox494.TabIndex = 27
        Me.TextBox494.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label456.Location = New System.Drawing.Point(13, 94)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(80, 13)
        Me.Label456.TabIndex = 26
        Me.Label456.Text = "micro- (u) 10^-6"
        '
        'TextBox495
        '
        Me.TextBox495.BackColor = System.Drawing.Color.Beige
        Me.TextBox495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox495.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox495.Location = New System.Drawing.Point(96, 67)
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.ReadOnly = True
    End Sub

End Class
