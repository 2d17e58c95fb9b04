Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'Label125
        '
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(3, 3)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(152, 16)
        Me.Label125.TabIndex = 23
        Me.Label125.Text = "Pressure Conversion"
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox29.Controls.Add(Me.GroupBox30)
        Me.GroupBox29.Controls.Add(Me.Label268)
        Me.GroupBox29.Controls.Add(Me.TextBox277)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.Color.Black
        Me.GroupBox29.Location = New System.Drawing.Point(5, 29)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox29.TabIndex = 22
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "INPUT"
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox30.Controls.Add(Me.RadioButton62)
        Me.GroupBox30.Controls.Add(Me.RadioButton64)
        Me.GroupBox30.Controls.Add(Me.RadioButton65)
        Me.GroupBox30.Controls.Add(Me.RadioButton66)
        Me.GroupBox30.Controls.Add(Me.RadioButton67)
        Me.GroupBox30.Controls.Add(Me.RadioButton68)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(220, 8)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(407, 59)
        Me.GroupBox30.TabIndex = 24
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.ForeColor = System.Drawing.Color.Green
        Me.RadioButton62.Location = New System.Drawing.Point(232, 36)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(47, 19)
        Me.RadioButton62.TabIndex = 6
        Me.RadioButton62.Text = "Torr"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.ForeColor = System.Drawing.Color.Green
        Me.RadioButton64.Location = New System.Drawing.Point(232, 18)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(142, 19)
        Me.RadioButton64.TabIndex = 4
        Me.RadioButton64.Text = "Inches Water Column"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton65.Location = New System.Drawing.Point(125, 36)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(51, 19)
        Me.RadioButton65.TabIndex = 3
        Me.RadioButton65.Text = "MPa"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton66.Location = New System.Drawing.Point(125, 18)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(46, 19)
        Me.RadioButton66.TabIndex = 2
        Me.RadioButton66.Text = "kPa"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton67.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton67.TabIndex = 1
        Me.RadioButton67.Text = "Bar"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Checked = True
        Me.RadioButton68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton68.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton68.TabIndex = 0
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "PSI"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(3, 16)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(162, 15)
        Me.Label268.TabIndex = 19
        Me.Label268.Text = "1) Enter a Pressure Quantity:"
        '
        'TextBox277
        '
        Me.TextBox277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox277.Location = New System.Drawing.Point(22, 35)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(143, 20)
        Me.TextBox277.TabIndex = 18
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.LightGray
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage25.Controls.Add(Me.Button58)
        Me.TabPage25.Controls.Add(Me.Label386)
        Me.TabPage25.Controls.Add(Me.Label385)
        Me.TabPage25.Controls.Add(Me.Label384)
        Me.TabPage25.Controls.Add(Me.Label383)
        Me.TabPage25.Controls.Add(Me.Label287)
        Me.TabPage25.Controls.Add(Me.Label288)
        Me.TabPage25.Controls.Add(Me.TextBox285)
        Me.TabPage25.Controls.Add(Me.TextBox286)
        Me.TabPage25.Controls.Add(Me.Label291)
        Me.TabPage25.Controls.Add(Me.TextBox409)
        Me.TabPage25.Controls.Add(Me.Label292)
        Me.TabPage25.Controls.Add(Me.TextBox410)
        Me.TabPage25.Controls.Add(Me.Button43)
        Me.TabPage25.Controls.Add(Me.Label293)
        Me.TabPage25.Controls.Add(Me.GroupBox31)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(815, 415)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "Temperature"
        '
        'Button58
        '
        Me.Button58.BackgroundImage = CType(resources.GetObject("Button58.BackgroundImage"), System.Drawing.Image)
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(270, 328)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(127, 30)
        Me.Button58.TabIndex = 151
        Me.Button58.Text = "Clear / Reset"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.ForeColor = System.Drawing.Color.Green
        Me.Label386.Location = New System.Drawing.Point(669, 287)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(36, 13)
        Me.Label386.TabIndex = 57
        Me.Label386.Text = "Kelvin"
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.ForeColor = System.Drawing.Color.Green
        Me.Label385.Location = New System.Drawing.Point(669, 224)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(40, 13)
        Me.Label385.TabIndex = 56
        Me.Label385.Text = "Celsius"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label384.Location = New System.Drawing.Point(287, 287)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(47, 13)
        Me.Label384.TabIndex = 55
        Me.Label384.Text = "Rankine"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label383.Location = New System.Drawing.Point(277, 223)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(57, 13)
        Me.Label383.TabIndex = 54
        Me.Label383.Text = "Fahrenheit"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Green
        Me.Label287.Location = New System.Drawing.Point(642, 183)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(102, 37)
        Me.Label287.TabIndex = 53
        Me.Label287.Text = "deg C"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Green
        Me.Label288.Location = New System.Drawing.Point(644, 247)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(100, 37)
        Me.Label288.TabIndex = 51
        Me.Label288.Text = "deg K"
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.Beige
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(392, 247)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.ReadOnly = True
        Me.TextBox285.Size = New System.Drawing.Size(249, 49)
        Me.TextBox285.TabIndex = 48
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.Beige
        Me.TextBox286.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.Location = New System.Drawing.Point(392, 183)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.ReadOnly = True
        Me.TextBox286.Size = New System.Drawing.Size(249, 49)
        Me.TextBox286.TabIndex = 46
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(263, 247)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(101, 37)
        Me.Label291.TabIndex = 45
        Me.Label291.Text = "deg R"
        '
        'TextBox409
        '
        Me.TextBox409.BackColor = System.Drawing.Color.Beige
        Me.TextBox409.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox409.Location = New System.Drawing.Point(11, 247)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.ReadOnly = True
        Me.TextBox409.Size = New System.Drawing.Size(249, 49)
        Me.TextBox409.TabIndex = 44
        Me.TextBox409.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label292.Location = New System.Drawing.Point(264, 183)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(99, 37)
        Me.Label292.TabIndex = 43
        Me.Label292.Text = "deg F"
        '
        'TextBox410
        '
        Me.TextBox410.BackColor = System.Drawing.Color.Beige
        Me.TextBox410.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox410.Location = New System.Drawing.Point(11, 183)
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.ReadOnly = True
        Me.TextBox410.Size = New System.Drawing.Size(249, 49)
        Me.TextBox410.TabIndex = 42
        Me.TextBox410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button43
        '
        Me.Button43.BackgroundImage = CType(resources.GetObject("Button43.BackgroundImage"), System.Drawing.Image)
        Me.Button43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(270, 123)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(127, 32)
        Me.Button43.TabIndex = 41
        Me.Button43.Text = "Run Conversion"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label293.Location = New System.Drawing.Point(3, 3)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(179, 16)
        Me.Label293.TabIndex = 40
        Me.Label293.Text = "Temperature Conversion"
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox31.Controls.Add(Me.Label294)
        Me.GroupBox31.Controls.Add(Me.RadioButton71)
        Me.GroupBox31.Controls.Add(Me.RadioButton70)
        Me.GroupBox31.Controls.Add(Me.GroupBox32)
        Me.GroupBox31.Controls.Add(Me.TextBox411)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(5, 29)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox31.TabIndex = 39
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "INPUT"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(3, 16)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(184, 15)
        Me.Label294.TabIndex = 19
        Me.Label294.Text = "1) Enter a Temperature Quantity:"
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton71.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton71.Location = New System.Drawing.Point(73, 31)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(35, 28)
        Me.RadioButton71.TabIndex = 26
        Me.RadioButton71.Text = "-"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton70.Checked = True
        Me.RadioButton70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton70.Location = New System.Drawing.Point(35, 33)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(37, 24)
        Me.RadioButton70.TabIndex = 25
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.Text = "+"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox32.Controls.Add(Me.RadioButton63)
        Me.GroupBox32.Controls.Add(Me.RadioButton69)
        Me.GroupBox32.Controls.Add(Me.RadioButton72)
        Me.GroupBox32.Controls.Add(Me.RadioButton73)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(285, 8)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(400, 59)
        Me.GroupBox32.TabIndex = 24
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.ForeColor = System.Drawing.Color.Green
        Me.RadioButton63.Location = New System.Drawing.Point(214, 34)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(82, 19)
        Me.RadioButton63.TabIndex = 6
        Me.RadioButton63.Text = "deg Kelvin"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.ForeColor = System.Drawing.Color.Green
        Me.RadioButton69.Location = New System.Drawing.Point(214, 16)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(89, 19)
        Me.RadioButton69.TabIndex = 4
        Me.RadioButton69.Text = "deg Celsius"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton72.Location = New System.Drawing.Point(45, 34)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(95, 19)
        Me.RadioButton72.TabIndex = 1
        Me.RadioButton72.Text = "deg Rankine"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Checked = True
        Me.RadioButton73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton73.Location = New System.Drawing.Point(45, 16)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(108, 19)
        Me.RadioButton73.TabIndex = 0
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "deg Fahrenheit"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'TextBox411
        '
        Me.TextBox411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox411.Location = New System.Drawing.Point(110, 34)
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(143, 20)
        Me.TextBox411.TabIndex = 18
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.LightGray
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage26.Controls.Add(Me.Button57)
        Me.TabPage26.Controls.Add(Me.Label404)
        Me.TabPage26.Controls.Add(Me.Label403)
        Me.TabPage26.Controls.Add(Me.Label402)
        Me.TabPage26.Controls.Add(Me.TextBox284)
        Me.TabPage26.Controls.Add(Me.TextBox414)
        Me.TabPage26.Controls.Add(Me.TextBox415)
        Me.TabPage26.Controls.Add(Me.TextBox283)
        Me.TabPage26.Controls.Add(Me.TextBox412)
        Me.TabPage26.Controls.Add(Me.TextBox413)
        Me.TabPage26.Controls.Add(Me.Label304)
        Me.TabPage26.Controls.Add(Me.Label303)
        Me.TabPage26.Controls.Add(Me.Label302)
        Me.TabPage26.Controls.Add(Me.Label301)
        Me.TabPage26.Controls.Add(Me.Label286)
        Me.TabPage26.Controls.Add(Me.Label285)
        Me.TabPage26.Controls.Add(Me.Label289)
        Me.TabPage26.Controls.Add(Me.Label290)
        Me.TabPage26.Controls.Add(Me.Label295)
        Me.TabPage26.Controls.Add(Me.Label296)
        Me.TabPage26.Controls.Add(Me.Label297)
        Me.TabPage26.Controls.Add(Me.Label298)
        Me.TabPage26.Controls.Add(Me.Button44)
        Me.TabPage26.Controls.Add(Me.Label299)
        Me.TabPage26.Controls.Add(Me.GroupBox33)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(815, 415)
        Me.TabPage26.TabIndex = 2
        Me.TabPage26.Text = "Volume"
        '
        'Button57
        '
        Me.Button57.BackgroundImage = CType(resources.GetObject("Button57.BackgroundImage"), System.Drawing.Image)
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(297, 373)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(127, 30)
        Me.Button57.TabIndex = 150
        Me.Button57.Text = "Clear / Reset"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.Maroon
        Me.Label404.Location = New System.Drawing.Point(8, 149)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(277, 12)
        Me.Label404.TabIndex = 62
        Me.Label404.Text = "converting gas volumes at different Temperatures and Pressures.  "
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.ForeColor = System.Drawing.Color.Maroon
        Me.Label403.Location = New System.Drawing.Point(8, 134)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(249, 12)
        Me.Label403.TabIndex = 61
        Me.Label403.Text = "Use the ""Gas Storage Calculator"" or ""Gas Laws"" tab for help "
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.Maroon
        Me.Label402.Location = New System.Drawing.Point(8, 119)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(233, 12)
        Me.Label402.TabIndex = 60
        Me.Label402.Text = "Note - This converts ""fixed-static"" volume spaces only.  "
        '
        'TextBox284
        '
        Me.TextBox284.BackColor = System.Drawing.Color.Beige
        Me.TextBox284.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox284.Location = New System.Drawing.Point(10, 307)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.ReadOnly = True
        Me.TextBox284.Size = New System.Drawing.Size(300, 49)
        Me.TextBox284.TabIndex = 50
        Me.TextBox284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox414
        '
        Me.TextBox414.BackColor = System.Drawing.Color.Beige
        Me.TextBox414.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox414.Location = New System.Drawing.Point(10, 242)
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.ReadOnly = True
        Me.TextBox414.Size = New System.Drawing.Size(300, 49)
        Me.TextBox414.TabIndex = 44
        Me.TextBox414.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox415
        '
        Me.TextBox415.BackColor = System.Drawing.Color.Beige
        Me.TextBox415.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox415.Location = New System.Drawing.Point(10, 178)
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.ReadOnly = True
        Me.TextBox415.Size = New System.Drawing.Size(300, 49)
        Me.TextBox415.TabIndex = 42
        Me.TextBox415.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox283
        '
        Me.TextBox283.BackColor = System.Drawing.Color.Beige
        Me.TextBox283.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox283.Location = New System.Drawing.Point(407, 307)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.ReadOnly = True
        Me.TextBox283.Size = New System.Drawing.Size(300, 49)
        Me.TextBox283.TabIndex = 52
        Me.TextBox283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox412
        '
        Me.TextBox412.BackColor = System.Drawing.Color.Beige
        Me.TextBox412.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox412.Location = New System.Drawing.Point(407, 242)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.ReadOnly = True
        Me.TextBox412.Size = New System.Drawing.Size(300, 49)
        Me.TextBox412.TabIndex = 48
        Me.TextBox412.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox413
        '
        Me.TextBox413.BackColor = System.Drawing.Color.Beige
        Me.TextBox413.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox413.Location = New System.Drawing.Point(407, 178)
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.ReadOnly = True
        Me.TextBox413.Size = New System.Drawing.Size(300, 49)
        Me.TextBox413.TabIndex = 46
        Me.TextBox413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.ForeColor = System.Drawing.Color.Green
        Me.Label304.Location = New System.Drawing.Point(714, 349)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(32, 13)
        Me.Label304.TabIndex = 59
        Me.Label304.Text = "Liters"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.ForeColor = System.Drawing.Color.Green
        Me.Label303.Location = New System.Drawing.Point(314, 348)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(58, 13)
        Me.Label303.TabIndex = 58
        Me.Label303.Text = "gallons US"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.ForeColor = System.Drawing.Color.Maroon
        Me.Label302.Location = New System.Drawing.Point(711, 286)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(67, 13)
        Me.Label302.TabIndex = 57
        Me.Label302.Text = "cubic meters"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.ForeColor = System.Drawing.Color.Maroon
        Me.Label301.Location = New System.Drawing.Point(708, 221)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(90, 13)
        Me.Label301.TabIndex = 56
        Me.Label301.Text = "cubic centimeters"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label286.Location = New System.Drawing.Point(312, 281)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(54, 13)
        Me.Label286.TabIndex = 55
        Me.Label286.Text = "cubic feet"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label285.Location = New System.Drawing.Point(311, 218)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(67, 13)
        Me.Label285.TabIndex = 54
        Me.Label285.Text = "cubic inches"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.Green
        Me.Label289.Location = New System.Drawing.Point(710, 310)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(35, 37)
        Me.Label289.TabIndex = 53
        Me.Label289.Text = "L"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.Green
        Me.Label290.Location = New System.Drawing.Point(309, 308)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(60, 37)
        Me.Label290.TabIndex = 51
        Me.Label290.Text = "gal"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Maroon
        Me.Label295.Location = New System.Drawing.Point(710, 246)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(62, 37)
        Me.Label295.TabIndex = 49
        Me.Label295.Text = "m3"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.Maroon
        Me.Label296.Location = New System.Drawing.Point(710, 181)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(49, 37)
        Me.Label296.TabIndex = 47
        Me.Label296.Text = "cc"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label297.Location = New System.Drawing.Point(309, 242)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(53, 37)
        Me.Label297.TabIndex = 45
        Me.Label297.Text = "ft3"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label298.Location = New System.Drawing.Point(309, 178)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(60, 37)
        Me.Label298.TabIndex = 43
        Me.Label298.Text = "in3"
        '
        'Button44
        '
        Me.Button44.BackgroundImage = CType(resources.GetObject("Button44.BackgroundImage"), System.Drawing.Image)
        Me.Button44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(297, 122)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(127, 32)
        Me.Button44.TabIndex = 41
        Me.Button44.Text = "Run Conversion"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label299.Location = New System.Drawing.Point(3, 3)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(142, 16)
        Me.Label299.TabIndex = 40
        Me.Label299.Text = "Volume Conversion"
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox33.Controls.Add(Me.GroupBox34)
        Me.GroupBox33.Controls.Add(Me.Label300)
        Me.GroupBox33.Controls.Add(Me.TextBox416)
        Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.Black
        Me.GroupBox33.Location = New System.Drawing.Point(4, 29)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox33.TabIndex = 39
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "INPUT"
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox34.Controls.Add(Me.RadioButton74)
        Me.GroupBox34.Controls.Add(Me.RadioButton75)
        Me.GroupBox34.Controls.Add(Me.RadioButton76)
        Me.GroupBox34.Controls.Add(Me.RadioButton77)
        Me.GroupBox34.Controls.Add(Me.RadioButton78)
        Me.GroupBox34.Controls.Add(Me.RadioButton79)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(485, 59)
        Me.GroupBox34.TabIndex = 24
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.ForeColor = System.Drawing.Color.Green
        Me.RadioButton74.Location = New System.Drawing.Point(315, 36)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton74.TabIndex = 6
        Me.RadioButton74.Text = "(L) liter"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.ForeColor = System.Drawing.Color.Green
        Me.RadioButton75.Location = New System.Drawing.Point(315, 18)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(107, 19)
        Me.RadioButton75.TabIndex = 4
        Me.RadioButton75.Text = "(gal) gallon US"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton76.Location = New System.Drawing.Point(153, 35)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(118, 19)
        Me.RadioButton76.TabIndex = 3
        Me.RadioButton76.Text = "(m3) cubic meter"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton77.Location = New System.Drawing.Point(153, 17)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(138, 19)
        Me.RadioButton77.TabIndex = 2
        Me.RadioButton77.Text = "(cc) cubic centimeter"
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton78.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(101, 19)
        Me.RadioButton78.TabIndex = 1
        Me.RadioButton78.Text = "(ft3) cubic feet"
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Checked = True
        Me.RadioButton79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton79.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(121, 19)
        Me.RadioButton79.TabIndex = 0
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.Text = "(in3) cubic inches"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(3, 16)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(155, 15)
        Me.Label300.TabIndex = 19
        Me.Label300.Text = "1) Enter a Volume Quantity:"
        '
        'TextBox416
        '
        Me.TextBox416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox416.Location = New System.Drawing.Point(22, 35)
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New System.Drawing.Size(143, 20)
        Me.TextBox416.TabIndex = 18
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.LightGray
        Me.TabPage27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage27.Controls.Add(Me.Button56)
        Me.TabPage27.Controls.Add(Me.TextBox417)
        Me.TabPage27.Controls.Add(Me.TextBox419)
        Me.TabPage27.Controls.Add(Me.TextBox420)
        Me.TabPage27.Controls.Add(Me.TextBox418)
        Me.TabPage27.Controls.Add(Me.TextBox421)
        Me.TabPage27.Controls.Add(Me.TextBox422)
        Me.TabPage27.Controls.Add(Me.Label305)
        Me.TabPage27.Controls.Add(Me.Label306)
        Me.TabPage27.Controls.Add(Me.Label307)
        Me.TabPage27.Controls.Add(Me.Label308)
        Me.TabPage27.Controls.Add(Me.Label309)
        Me.TabPage27.Controls.Add(Me.Label310)
        Me.TabPage27.Controls.Add(Me.Label311)
        Me.TabPage27.Controls.Add(Me.Label312)
        Me.TabPage27.Controls.Add(Me.Label313)
        Me.TabPage27.Controls.Add(Me.Label314)
        Me.TabPage27.Controls.Add(Me.Label315)
        Me.TabPage27.Controls.Add(Me.Label316)
        Me.TabPage27.Controls.Add(Me.Button45)
        Me.TabPage27.Controls.Add(Me.Label317)
        Me.TabPage27.Controls.Add(Me.GroupBox35)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(815, 415)
        Me.TabPage27.TabIndex = 3
        Me.TabPage27.Text = "Weight"
        '
        'Button56
        '
        Me.Button56.BackgroundImage = CType(resources.GetObject("Button56.BackgroundImage"), System.Drawing.Image)
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(296, 363)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(127, 30)
        Me.Button56.TabIndex = 149
        Me.Button56.Text = "Clear / Reset"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TextBox417
        '
        Me.TextBox417.BackColor = System.Drawing.Color.Beige
        Me.TextBox417.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox417.Location = New System.Drawing.Point(406, 296)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.ReadOnly = True
        Me.TextBox417.Size = New System.Drawing.Size(300, 49)
        Me.TextBox417.TabIndex = 73
        Me.TextBox417.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox419
        '
        Me.TextBox419.BackColor = System.Drawing.Color.Beige
        Me.TextBox419.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox419.Location = New System.Drawing.Point(406, 231)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.ReadOnly = True
        Me.TextBox419.Size = New System.Drawing.Size(300, 49)
        Me.TextBox419.TabIndex = 69
        Me.TextBox419.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox420
        '
        Me.TextBox420.BackColor = System.Drawing.Color.Beige
        Me.TextBox420.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox420.Location = New System.Drawing.Point(406, 167)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.ReadOnly = True
        Me.TextBox420.Size = New System.Drawing.Size(300, 49)
        Me.TextBox420.TabIndex = 67
        Me.TextBox420.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox418
        '
        Me.TextBox418.BackColor = System.Drawing.Color.Beige
        Me.TextBox418.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox418.Location = New System.Drawing.Point(9, 296)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.ReadOnly = True
        Me.TextBox418.Size = New System.Drawing.Size(300, 49)
        Me.TextBox418.TabIndex = 71
        Me.TextBox418.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox421
        '
        Me.TextBox421.BackColor = System.Drawing.Color.Beige
        Me.TextBox421.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox421.Location = New System.Drawing.Point(9, 231)
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.ReadOnly = True
        Me.TextBox421.Size = New System.Drawing.Size(300, 49)
        Me.TextBox421.TabIndex = 65
        Me.TextBox421.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox422
        '
        Me.TextBox422.BackColor = System.Drawing.Color.Beige
        Me.TextBox422.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox422.Location = New System.Drawing.Point(9, 167)
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.ReadOnly = True
        Me.TextBox422.Size = New System.Drawing.Size(300, 49)
        Me.TextBox422.TabIndex = 63
        Me.TextBox422.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.ForeColor = System.Drawing.Color.Green
        Me.Label305.Location = New System.Drawing.Point(713, 335)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(54, 13)
        Me.Label305.TabIndex = 80
        Me.Label305.Text = "Metric ton"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.ForeColor = System.Drawing.Color.Green
        Me.Label306.Location = New System.Drawing.Point(319, 334)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(40, 13)
        Me.Label306.TabIndex = 79
        Me.Label306.Text = "US ton"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.ForeColor = System.Drawing.Color.Maroon
        Me.Label307.Location = New System.Drawing.Point(711, 273)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(46, 13)
        Me.Label307.TabIndex = 78
        Me.Label307.Text = "kilogram"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.ForeColor = System.Drawing.Color.Maroon
        Me.Label308.Location = New System.Drawing.Point(711, 209)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(30, 13)
        Me.Label308.TabIndex = 77
        Me.Label308.Text = "gram"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label309.Location = New System.Drawing.Point(312, 266)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(37, 13)
        Me.Label309.TabIndex = 76
        Me.Label309.Text = "pound"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label310.Location = New System.Drawing.Point(316, 204)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(37, 13)
        Me.Label310.TabIndex = 75
        Me.Label310.Text = "ounce"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.Green
        Me.Label311.Location = New System.Drawing.Point(709, 299)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(62, 37)
        Me.Label311.TabIndex = 74
        Me.Label311.Text = "ton"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.Green
        Me.Label312.Location = New System.Drawing.Point(308, 297)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(62, 37)
        Me.Label312.TabIndex = 72
        Me.Label312.Text = "ton"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Maroon
        Me.Label313.Location = New System.Drawing.Point(709, 235)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(51, 37)
        Me.Label313.TabIndex = 70
        Me.Label313.Text = "kg"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Maroon
        Me.Label314.Location = New System.Drawing.Point(709, 170)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(35, 37)
        Me.Label314.TabIndex = 68
        Me.Label314.Text = "g"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label315.Location = New System.Drawing.Point(308, 231)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(42, 37)
        Me.Label315.TabIndex = 66
        Me.Label315.Text = "lb"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label316.Location = New System.Drawing.Point(308, 167)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(51, 37)
        Me.Label316.TabIndex = 64
        Me.Label316.Text = "oz"
        '
        'Button45
        '
        Me.Button45.BackgroundImage = CType(resources.GetObject("Button45.BackgroundImage"), System.Drawing.Image)
        Me.Button45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub

End Class
