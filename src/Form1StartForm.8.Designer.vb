Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'RadioButton35
        '
        Me.RadioButton35.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton35.Location = New System.Drawing.Point(6, 191)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton35.TabIndex = 6
        Me.RadioButton35.Text = "6,000 gal / 22,710 L"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton34.ForeColor = System.Drawing.Color.Green
        Me.RadioButton34.Location = New System.Drawing.Point(6, 166)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton34.TabIndex = 5
        Me.RadioButton34.Text = "3,000 gal / 11,355 L"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton33.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton33.Location = New System.Drawing.Point(6, 141)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton33.TabIndex = 4
        Me.RadioButton33.Text = "1,500 gal / 5,680 L"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton32.ForeColor = System.Drawing.Color.Green
        Me.RadioButton32.Location = New System.Drawing.Point(6, 116)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton32.TabIndex = 3
        Me.RadioButton32.Text = "900 gal / 3,405 L"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton31.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton31.Location = New System.Drawing.Point(6, 91)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton31.TabIndex = 2
        Me.RadioButton31.Text = "500 gal / 1,890 L"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton30.ForeColor = System.Drawing.Color.Green
        Me.RadioButton30.Location = New System.Drawing.Point(5, 65)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton30.TabIndex = 1
        Me.RadioButton30.Text = "300 gal / 1,135 L"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Checked = True
        Me.RadioButton27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton27.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton27.Location = New System.Drawing.Point(5, 40)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton27.TabIndex = 0
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "45 gal / 170 L"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'TabPage39
        '
        Me.TabPage39.BackColor = System.Drawing.Color.White
        Me.TabPage39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage39.Controls.Add(Me.PictureBox82)
        Me.TabPage39.Controls.Add(Me.Label161)
        Me.TabPage39.Controls.Add(Me.Label263)
        Me.TabPage39.Controls.Add(Me.Label261)
        Me.TabPage39.Controls.Add(Me.TextBox372)
        Me.TabPage39.Controls.Add(Me.GroupBox27)
        Me.TabPage39.Controls.Add(Me.Label260)
        Me.TabPage39.Controls.Add(Me.TextBox371)
        Me.TabPage39.Controls.Add(Me.Button39)
        Me.TabPage39.Controls.Add(Me.Label259)
        Me.TabPage39.Controls.Add(Me.TextBox370)
        Me.TabPage39.Controls.Add(Me.Label258)
        Me.TabPage39.Controls.Add(Me.TextBox369)
        Me.TabPage39.Controls.Add(Me.Label257)
        Me.TabPage39.Controls.Add(Me.TextBox368)
        Me.TabPage39.Controls.Add(Me.Label256)
        Me.TabPage39.Controls.Add(Me.TextBox367)
        Me.TabPage39.Controls.Add(Me.Label255)
        Me.TabPage39.Controls.Add(Me.TextBox366)
        Me.TabPage39.Controls.Add(Me.Label254)
        Me.TabPage39.Controls.Add(Me.TextBox365)
        Me.TabPage39.Controls.Add(Me.Label253)
        Me.TabPage39.Controls.Add(Me.TextBox364)
        Me.TabPage39.Controls.Add(Me.Label252)
        Me.TabPage39.Controls.Add(Me.Label119)
        Me.TabPage39.Controls.Add(Me.GroupBox26)
        Me.TabPage39.Controls.Add(Me.GroupBox25)
        Me.TabPage39.Controls.Add(Me.GroupBox24)
        Me.TabPage39.Controls.Add(Me.Label236)
        Me.TabPage39.Controls.Add(Me.GroupBox23)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(837, 430)
        Me.TabPage39.TabIndex = 2
        Me.TabPage39.Text = "Vent Loss Analysis Calculator"
        '
        'PictureBox82
        '
        Me.PictureBox82.BackgroundImage = CType(resources.GetObject("PictureBox82.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox82.Location = New System.Drawing.Point(333, 182)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(71, 72)
        Me.PictureBox82.TabIndex = 313
        Me.PictureBox82.TabStop = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(453, 412)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(378, 12)
        Me.Label161.TabIndex = 312
        Me.Label161.Text = "(measurement footnote:  results listed in SCF at 1 atm, 70 deg F;  Nm3 at 1atm and" & _
            " 0 deg C)"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.DarkRed
        Me.Label263.Location = New System.Drawing.Point(649, 3)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(145, 16)
        Me.Label263.TabIndex = 309
        Me.Label263.Text = "(Liquid Phase Storage)"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label261.Location = New System.Drawing.Point(569, 76)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(63, 15)
        Me.Label261.TabIndex = 308
        Me.Label261.Text = "Summary:"
        '
        'TextBox372
        '
        Me.TextBox372.BackColor = System.Drawing.Color.Beige
        Me.TextBox372.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox372.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox372.Location = New System.Drawing.Point(635, 73)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.ReadOnly = True
        Me.TextBox372.Size = New System.Drawing.Size(192, 21)
        Me.TextBox372.TabIndex = 307
        Me.TextBox372.Text = "Functions Without Vent Losses"
        Me.TextBox372.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Button38)
        Me.GroupBox27.Location = New System.Drawing.Point(338, 256)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(171, 66)
        Me.GroupBox27.TabIndex = 306
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "5)  Click to Generate Results"
        '
        'Button38
        '
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(18, 16)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(127, 37)
        Me.Button38.TabIndex = 286
        Me.Button38.Text = "Run Analysis"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label260.Location = New System.Drawing.Point(547, 104)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(85, 15)
        Me.Label260.TabIndex = 305
        Me.Label260.Text = "Industrial Gas:"
        '
        'TextBox371
        '
        Me.TextBox371.BackColor = System.Drawing.Color.Beige
        Me.TextBox371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox371.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox371.Location = New System.Drawing.Point(635, 101)
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.ReadOnly = True
        Me.TextBox371.Size = New System.Drawing.Size(192, 20)
        Me.TextBox371.TabIndex = 304
        Me.TextBox371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button39
        '
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(667, 323)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(127, 26)
        Me.Button39.TabIndex = 303
        Me.Button39.Text = "Clear / Reset"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label259.Location = New System.Drawing.Point(442, 213)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(190, 15)
        Me.Label259.TabIndex = 302
        Me.Label259.Text = "Evaporation as PerCent of Usage:"
        '
        'TextBox370
        '
        Me.TextBox370.BackColor = System.Drawing.Color.Beige
        Me.TextBox370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox370.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox370.Location = New System.Drawing.Point(635, 210)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.ReadOnly = True
        Me.TextBox370.Size = New System.Drawing.Size(192, 20)
        Me.TextBox370.TabIndex = 301
        Me.TextBox370.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label258.Location = New System.Drawing.Point(412, 186)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(220, 15)
        Me.Label258.TabIndex = 300
        Me.Label258.Text = "Use Level Over and Above Evaporation:"
        '
        'TextBox369
        '
        Me.TextBox369.BackColor = System.Drawing.Color.Beige
        Me.TextBox369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox369.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox369.Location = New System.Drawing.Point(635, 183)
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.ReadOnly = True
        Me.TextBox369.Size = New System.Drawing.Size(192, 20)
        Me.TextBox369.TabIndex = 299
        Me.TextBox369.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Maroon
        Me.Label257.Location = New System.Drawing.Point(516, 296)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(117, 15)
        Me.Label257.TabIndex = 298
        Me.Label257.Text = "Annual Vent Losses:"
        '
        'TextBox368
        '
        Me.TextBox368.BackColor = System.Drawing.Color.Beige
        Me.TextBox368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox368.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox368.Location = New System.Drawing.Point(635, 293)
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.ReadOnly = True
        Me.TextBox368.Size = New System.Drawing.Size(192, 20)
        Me.TextBox368.TabIndex = 297
        Me.TextBox368.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Maroon
        Me.Label256.Location = New System.Drawing.Point(511, 267)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(122, 15)
        Me.Label256.TabIndex = 296
        Me.Label256.Text = "Monthly Vent Losses:"
        '
        'TextBox367
        '
        Me.TextBox367.BackColor = System.Drawing.Color.Beige
        Me.TextBox367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox367.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox367.Location = New System.Drawing.Point(635, 264)
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.ReadOnly = True
        Me.TextBox367.Size = New System.Drawing.Size(192, 20)
        Me.TextBox367.TabIndex = 295
        Me.TextBox367.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Maroon
        Me.Label255.Location = New System.Drawing.Point(526, 239)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(106, 15)
        Me.Label255.TabIndex = 294
        Me.Label255.Text = "Daily Vent Losses:"
        '
        'TextBox366
        '
        Me.TextBox366.BackColor = System.Drawing.Color.Beige
        Me.TextBox366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox366.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox366.Location = New System.Drawing.Point(635, 236)
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.ReadOnly = True
        Me.TextBox366.Size = New System.Drawing.Size(192, 20)
        Me.TextBox366.TabIndex = 293
        Me.TextBox366.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label254.Location = New System.Drawing.Point(527, 160)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(105, 15)
        Me.Label254.TabIndex = 292
        Me.Label254.Text = "Daily Evaporation:"
        '
        'TextBox365
        '
        Me.TextBox365.BackColor = System.Drawing.Color.Beige
        Me.TextBox365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox365.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox365.Location = New System.Drawing.Point(635, 157)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.ReadOnly = True
        Me.TextBox365.Size = New System.Drawing.Size(192, 20)
        Me.TextBox365.TabIndex = 291
        Me.TextBox365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label253.Location = New System.Drawing.Point(556, 132)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(76, 15)
        Me.Label253.TabIndex = 290
        Me.Label253.Text = "Daily Usage:"
        '
        'TextBox364
        '
        Me.TextBox364.BackColor = System.Drawing.Color.Beige
        Me.TextBox364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox364.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox364.Location = New System.Drawing.Point(635, 129)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.ReadOnly = True
        Me.TextBox364.Size = New System.Drawing.Size(192, 20)
        Me.TextBox364.TabIndex = 289
        Me.TextBox364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Maroon
        Me.Label252.Location = New System.Drawing.Point(555, 37)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(64, 16)
        Me.Label252.TabIndex = 288
        Me.Label252.Text = "Results:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Maroon
        Me.Label119.Location = New System.Drawing.Point(6, 36)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(52, 16)
        Me.Label119.TabIndex = 287
        Me.Label119.Text = "Setup:"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.RadioButton61)
        Me.GroupBox26.Controls.Add(Me.RadioButton60)
        Me.GroupBox26.Controls.Add(Me.RadioButton59)
        Me.GroupBox26.Controls.Add(Me.RadioButton58)
        Me.GroupBox26.Controls.Add(Me.RadioButton57)
        Me.GroupBox26.Controls.Add(Me.RadioButton56)
        Me.GroupBox26.Controls.Add(Me.RadioButton55)
        Me.GroupBox26.Controls.Add(Me.RadioButton54)
        Me.GroupBox26.Controls.Add(Me.RadioButton53)
        Me.GroupBox26.Location = New System.Drawing.Point(338, 57)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(171, 119)
        Me.GroupBox26.TabIndex = 285
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "4)  Select an Industrial Gas"
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton61.Location = New System.Drawing.Point(77, 77)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton61.TabIndex = 8
        Me.RadioButton61.Text = "Ammonia"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.ForeColor = System.Drawing.Color.Green
        Me.RadioButton60.Location = New System.Drawing.Point(77, 56)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton60.TabIndex = 7
        Me.RadioButton60.Text = "Propane"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton59.Location = New System.Drawing.Point(77, 36)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton59.TabIndex = 6
        Me.RadioButton59.Text = "Methane"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.ForeColor = System.Drawing.Color.Green
        Me.RadioButton58.Location = New System.Drawing.Point(78, 16)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton58.TabIndex = 5
        Me.RadioButton58.Text = "CO2"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton57.Location = New System.Drawing.Point(4, 95)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton57.TabIndex = 4
        Me.RadioButton57.Text = "Helium"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.ForeColor = System.Drawing.Color.Green
        Me.RadioButton56.Location = New System.Drawing.Point(4, 75)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton56.TabIndex = 3
        Me.RadioButton56.Text = "Hydrogen"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton55.Location = New System.Drawing.Point(4, 55)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton55.TabIndex = 2
        Me.RadioButton55.Text = "Argon"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.ForeColor = System.Drawing.Color.Green
        Me.RadioButton54.Location = New System.Drawing.Point(4, 35)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton54.TabIndex = 1
        Me.RadioButton54.Text = "Nitrogen"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Checked = True
        Me.RadioButton53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton53.Location = New System.Drawing.Point(4, 16)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton53.TabIndex = 0
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "Oxygen"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label165)
        Me.GroupBox25.Controls.Add(Me.Label124)
        Me.GroupBox25.Controls.Add(Me.TextBox363)
        Me.GroupBox25.Controls.Add(Me.Label249)
        Me.GroupBox25.Controls.Add(Me.Label248)
        Me.GroupBox25.Controls.Add(Me.Label247)
        Me.GroupBox25.Controls.Add(Me.Label242)
        Me.GroupBox25.Controls.Add(Me.Label241)
        Me.GroupBox25.Controls.Add(Me.Label246)
        Me.GroupBox25.Controls.Add(Me.Label239)
        Me.GroupBox25.Controls.Add(Me.Label240)
        Me.GroupBox25.Controls.Add(Me.Label243)
        Me.GroupBox25.Controls.Add(Me.Label244)
        Me.GroupBox25.Controls.Add(Me.Label245)
        Me.GroupBox25.Controls.Add(Me.TextBox362)
        Me.GroupBox25.Controls.Add(Me.TrackBar2)
        Me.GroupBox25.Location = New System.Drawing.Point(153, 182)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(179, 237)
        Me.GroupBox25.TabIndex = 284
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "3)  Set the Evaporation Rate:"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(110, 22)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(43, 13)
        Me.Label165.TabIndex = 58
        Me.Label165.Text = "% / day"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.DarkRed
        Me.Label124.Location = New System.Drawing.Point(73, 55)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(90, 13)
        Me.Label124.TabIndex = 57
        Me.Label124.Text = "Daily Evaporation"
        '
        'TextBox363
        '
        Me.TextBox363.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox363.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox363.Location = New System.Drawing.Point(76, 74)
        Me.TextBox363.Multiline = True
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New System.Drawing.Size(96, 114)
        Me.TextBox363.TabIndex = 56
        Me.TextBox363.Text = "Adjust the Slider Bar for selecting the Daily Evaporation Rate (""Boil-Off Rate"") " & _
            "due to heat leakage into the cold liquid tank."
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Green
        Me.Label249.Location = New System.Drawing.Point(41, 53)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(28, 12)
        Me.Label249.TabIndex = 55
        Me.Label249.Text = "5.0 %"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Green
        Me.Label248.Location = New System.Drawing.Point(40, 69)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(28, 12)
        Me.Label248.TabIndex = 54
        Me.Label248.Text = "4.5 %"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Green
        Me.Label247.Location = New System.Drawing.Point(40, 85)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(28, 12)
        Me.Label247.TabIndex = 53
        Me.Label247.Text = "4.0 %"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Green
        Me.Label242.Location = New System.Drawing.Point(40, 101)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(28, 12)
        Me.Label242.TabIndex = 52
        Me.Label242.Text = "3.5 %"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.Green
        Me.Label241.Location = New System.Drawing.Point(40, 117)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(28, 12)
        Me.Label241.TabIndex = 51
        Me.Label241.Text = "3.0 %"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Green
        Me.Label246.Location = New System.Drawing.Point(40, 134)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(28, 12)
        Me.Label246.TabIndex = 50
        Me.Label246.Text = "2.5 %"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Green
        Me.Label239.Location = New System.Drawing.Point(41, 197)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(28, 12)
        Me.Label239.TabIndex = 49
        Me.Label239.Text = "0.5 %"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Green
        Me.Label240.Location = New System.Drawing.Point(41, 213)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(28, 12)
        Me.Label240.TabIndex = 43
        Me.Label240.Text = "0.0 %"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Green
        Me.Label243.Location = New System.Drawing.Point(39, 165)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(28, 12)
        Me.Label243.TabIndex = 47
        Me.Label243.Text = "1.5 %"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Green
        Me.Label244.Location = New System.Drawing.Point(40, 150)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(28, 12)
        Me.Label244.TabIndex = 46
        Me.Label244.Text = "2.0 %"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Green
        Me.Label245.Location = New System.Drawing.Point(39, 181)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(28, 12)
        Me.Label245.TabIndex = 45
        Me.Label245.Text = "1.0 %"
        '
        'TextBox362
        '
        Me.TextBox362.BackColor = System.Drawing.Color.Beige
        Me.TextBox362.Location = New System.Drawing.Point(35, 19)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.ReadOnly = True
        Me.TextBox362.Size = New System.Drawing.Size(73, 20)
        Me.TextBox362.TabIndex = 1
        Me.TextBox362.Text = "0.0"
        Me.TextBox362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TrackBar2
        '
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(8, 46)
        Me.TrackBar2.Maximum = 20
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(45, 188)
        Me.TrackBar2.TabIndex = 0
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label250)
        Me.GroupBox24.Controls.Add(Me.RadioButton52)
        Me.GroupBox24.Controls.Add(Me.RadioButton51)
        Me.GroupBox24.Controls.Add(Me.Label238)
        Me.GroupBox24.Controls.Add(Me.Label237)
        Me.GroupBox24.Controls.Add(Me.TextBox361)
        Me.GroupBox24.Location = New System.Drawing.Point(153, 57)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(179, 119)
        Me.GroupBox24.TabIndex = 283
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "2)  Enter Flow Rate"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.ForeColor = System.Drawing.Color.Maroon
        Me.Label250.Location = New System.Drawing.Point(10, 32)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(144, 13)
        Me.Label250.TabIndex = 287
        Me.Label250.Text = "rate of usage out of the tank:"
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton52.Location = New System.Drawing.Point(94, 95)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton52.TabIndex = 286
        Me.RadioButton52.Text = "Nm3/hr"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Checked = True
        Me.RadioButton51.ForeColor = System.Drawing.Color.Green
        Me.RadioButton51.Location = New System.Drawing.Point(21, 95)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton51.TabIndex = 285
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "SCF/hr"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.ForeColor = System.Drawing.Color.Maroon
        Me.Label238.Location = New System.Drawing.Point(3, 79)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(118, 13)
        Me.Label238.TabIndex = 284
        Me.Label238.Text = "Select Flow Rate Units:"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.ForeColor = System.Drawing.Color.Maroon
        Me.Label237.Location = New System.Drawing.Point(4, 16)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(145, 13)
        Me.Label237.TabIndex = 283
        Me.Label237.Text = "Enter the average hourly flow"
        '
        'TextBox361
        '
        Me.TextBox361.Location = New System.Drawing.Point(10, 51)
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New System.Drawing.Size(162, 20)
        Me.TextBox361.TabIndex = 282
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label236.Location = New System.Drawing.Point(1, 3)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(496, 16)
        Me.Label236.TabIndex = 281
        Me.Label236.Text = "Vent Loss Analysis of Liquid (Cryogenic) Industrial Gases by Tank Size"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label251)
        Me.GroupBox23.Controls.Add(Me.RadioButton40)
        Me.GroupBox23.Controls.Add(Me.RadioButton41)
        Me.GroupBox23.Controls.Add(Me.RadioButton42)
        Me.GroupBox23.Controls.Add(Me.RadioButton43)
        Me.GroupBox23.Controls.Add(Me.RadioButton44)
        Me.GroupBox23.Controls.Add(Me.RadioButton45)
        Me.GroupBox23.Controls.Add(Me.RadioButton46)
        Me.GroupBox23.Controls.Add(Me.RadioButton47)
        Me.GroupBox23.Controls.Add(Me.RadioButton48)
        Me.GroupBox23.Controls.Add(Me.RadioButton49)
        Me.GroupBox23.Controls.Add(Me.RadioButton50)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 57)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(141, 363)
        Me.GroupBox23.TabIndex = 44
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "1)  Select Tank Size"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.ForeColor = System.Drawing.Color.Maroon
        Me.Label251.Location = New System.Drawing.Point(16, 324)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(96, 13)
        Me.Label251.TabIndex = 285
        Me.Label251.Text = "Assumes Full Tank"
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton40.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton40.Location = New System.Drawing.Point(6, 294)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(128, 17)
        Me.RadioButton40.TabIndex = 10
        Me.RadioButton40.Text = "18,000 gal / 68,130 L"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton41.ForeColor = System.Drawing.Color.Green
        Me.RadioButton41.Location = New System.Drawing.Point(6, 268)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(128, 17)
        Me.RadioButton41.TabIndex = 9
        Me.RadioButton41.Text = "13,000 gal / 49,205 L"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton42.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton42.Location = New System.Drawing.Point(6, 242)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(128, 17)
        Me.RadioButton42.TabIndex = 8
        Me.RadioButton42.Text = "11,000 gal / 41,635 L"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton43.ForeColor = System.Drawing.Color.Green
        Me.RadioButton43.Location = New System.Drawing.Point(6, 217)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton43.TabIndex = 7
        Me.RadioButton43.Text = "9,000 gal / 34,065 L"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton44.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton44.Location = New System.Drawing.Point(6, 191)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton44.TabIndex = 6
        Me.RadioButton44.Text = "6,000 gal / 22,710 L"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton45.ForeColor = System.Drawing.Color.Green
        Me.RadioButton45.Location = New System.Drawing.Point(6, 166)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton45.TabIndex = 5
        Me.RadioButton45.Text = "3,000 gal / 11,355 L"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton46.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton46.Location = New System.Drawing.Point(6, 141)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton46.TabIndex = 4
        Me.RadioButton46.Text = "1,500 gal / 5,680 L"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton47.ForeColor = System.Drawing.Color.Green
        Me.RadioButton47.Location = New System.Drawing.Point(6, 116)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton47.TabIndex = 3
        Me.RadioButton47.Text = "900 gal / 3,405 L"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton48.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton48.Location = New System.Drawing.Point(6, 91)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton48.TabIndex = 2
        Me.RadioButton48.Text = "500 gal / 1,890 L"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton49.ForeColor = System.Drawing.Color.Green
        Me.RadioButton49.Location = New System.Drawing.Point(5, 65)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton49.TabIndex = 1
        Me.RadioButton49.Text = "300 gal / 1,135 L"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Checked = True
        Me.RadioButton50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton50.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton50.Location = New System.Drawing.Point(5, 40)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton50.TabIndex = 0
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "45 gal / 170 L"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Navy
        Me.Label123.Location = New System.Drawing.Point(3, 3)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(428, 20)
        Me.Label123.TabIndex = 23
        Me.Label123.Text = "Liquid Phase Storage and Tank Volume Calculations"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.Label169)
        Me.TabPage8.Controls.Add(Me.Button26)
        Me.TabPage8.Controls.Add(Me.GroupBox6)
        Me.TabPage8.Controls.Add(Me.GroupBox5)
        Me.TabPage8.Controls.Add(Me.GroupBox4)
        Me.TabPage8.Controls.Add(Me.Label25)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(855, 509)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Tonnage "
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(28, 400)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(665, 12)
        Me.Label169.TabIndex = 116
        Me.Label169.Text = "(measurements footnote:  SCF at 1 atm and 70 deg F;  Nm3 at 1atm and 0 deg C; Liq" & _
            "uids at 1 atm and respective boiling temps, 1 metric ton = 1000 kg = 2205 Lbs.)"
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.DarkGray
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(322, 431)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(114, 27)
        Me.Button26.TabIndex = 114
        Me.Button26.Text = "Clear / Reset"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox67)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.TextBox69)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.TextBox70)
        Me.GroupBox6.Controls.Add(Me.TextBox71)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(109, 276)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(532, 121)
        Me.GroupBox6.TabIndex = 43
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "TONNAGE RESULTS"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.Beige
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox67.Location = New System.Drawing.Point(184, 20)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(193, 22)
    End Sub

End Class
