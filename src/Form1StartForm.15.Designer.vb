Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ' ********************************************* ' 
    ' INITIALIZE THE MAIN FORM
    ' ********************************************* ' 


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.TextBox495.Size = New System.Drawing.Size(288, 20)
        Me.TextBox495.TabIndex = 25
        Me.TextBox495.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label457.Location = New System.Drawing.Point(20, 70)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(73, 13)
        Me.Label457.TabIndex = 24
        Me.Label457.Text = "milli- (m) 10^-3"
        '
        'TextBox496
        '
        Me.TextBox496.BackColor = System.Drawing.Color.Beige
        Me.TextBox496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox496.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox496.Location = New System.Drawing.Point(96, 43)
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.ReadOnly = True
        Me.TextBox496.Size = New System.Drawing.Size(288, 20)
        Me.TextBox496.TabIndex = 23
        Me.TextBox496.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label458.Location = New System.Drawing.Point(16, 46)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(78, 13)
        Me.Label458.TabIndex = 22
        Me.Label458.Text = "centi- (c) 10^-2"
        '
        'TextBox497
        '
        Me.TextBox497.BackColor = System.Drawing.Color.Beige
        Me.TextBox497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox497.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox497.Location = New System.Drawing.Point(96, 19)
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.ReadOnly = True
        Me.TextBox497.Size = New System.Drawing.Size(288, 20)
        Me.TextBox497.TabIndex = 21
        Me.TextBox497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label459.Location = New System.Drawing.Point(18, 22)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(75, 13)
        Me.Label459.TabIndex = 20
        Me.Label459.Text = "deci- (d) 10^-1"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Button65)
        Me.GroupBox52.Controls.Add(Me.TextBox486)
        Me.GroupBox52.Controls.Add(Me.Label448)
        Me.GroupBox52.Controls.Add(Me.TextBox487)
        Me.GroupBox52.Controls.Add(Me.Label449)
        Me.GroupBox52.Controls.Add(Me.TextBox482)
        Me.GroupBox52.Controls.Add(Me.Label444)
        Me.GroupBox52.Controls.Add(Me.TextBox483)
        Me.GroupBox52.Controls.Add(Me.Label445)
        Me.GroupBox52.Controls.Add(Me.TextBox484)
        Me.GroupBox52.Controls.Add(Me.Label446)
        Me.GroupBox52.Controls.Add(Me.TextBox485)
        Me.GroupBox52.Controls.Add(Me.Label447)
        Me.GroupBox52.Controls.Add(Me.TextBox480)
        Me.GroupBox52.Controls.Add(Me.Label442)
        Me.GroupBox52.Controls.Add(Me.TextBox481)
        Me.GroupBox52.Controls.Add(Me.Label443)
        Me.GroupBox52.Controls.Add(Me.TextBox479)
        Me.GroupBox52.Controls.Add(Me.Label441)
        Me.GroupBox52.Controls.Add(Me.TextBox478)
        Me.GroupBox52.Controls.Add(Me.Label440)
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(7, 95)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(390, 270)
        Me.GroupBox52.TabIndex = 171
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Multiples"
        '
        'Button65
        '
        Me.Button65.BackgroundImage = CType(resources.GetObject("Button65.BackgroundImage"), System.Drawing.Image)
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(430, -51)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(126, 30)
        Me.Button65.TabIndex = 189
        Me.Button65.Text = "Clear / Reset"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'TextBox486
        '
        Me.TextBox486.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox486.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox486.Location = New System.Drawing.Point(92, 238)
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.ReadOnly = True
        Me.TextBox486.Size = New System.Drawing.Size(292, 20)
        Me.TextBox486.TabIndex = 19
        Me.TextBox486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label448.Location = New System.Drawing.Point(7, 241)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(82, 13)
        Me.Label448.TabIndex = 18
        Me.Label448.Text = "yotta- (Y) 10^24"
        '
        'TextBox487
        '
        Me.TextBox487.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox487.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox487.Location = New System.Drawing.Point(92, 214)
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.ReadOnly = True
        Me.TextBox487.Size = New System.Drawing.Size(292, 20)
        Me.TextBox487.TabIndex = 17
        Me.TextBox487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label449.Location = New System.Drawing.Point(7, 217)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(82, 13)
        Me.Label449.TabIndex = 16
        Me.Label449.Text = "zetta- (Z) 10^21"
        '
        'TextBox482
        '
        Me.TextBox482.BackColor = System.Drawing.Color.Beige
        Me.TextBox482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox482.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox482.Location = New System.Drawing.Point(92, 189)
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.ReadOnly = True
        Me.TextBox482.Size = New System.Drawing.Size(292, 20)
        Me.TextBox482.TabIndex = 15
        Me.TextBox482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label444.Location = New System.Drawing.Point(13, 192)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(76, 13)
        Me.Label444.TabIndex = 14
        Me.Label444.Text = "exa- (E) 10^18"
        '
        'TextBox483
        '
        Me.TextBox483.BackColor = System.Drawing.Color.Beige
        Me.TextBox483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox483.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox483.Location = New System.Drawing.Point(92, 165)
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.ReadOnly = True
        Me.TextBox483.Size = New System.Drawing.Size(292, 20)
        Me.TextBox483.TabIndex = 13
        Me.TextBox483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label445.Location = New System.Drawing.Point(9, 168)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(80, 13)
        Me.Label445.TabIndex = 12
        Me.Label445.Text = "peta- (P) 10^15"
        '
        'TextBox484
        '
        Me.TextBox484.BackColor = System.Drawing.Color.Beige
        Me.TextBox484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox484.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox484.Location = New System.Drawing.Point(92, 141)
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.ReadOnly = True
        Me.TextBox484.Size = New System.Drawing.Size(292, 20)
        Me.TextBox484.TabIndex = 11
        Me.TextBox484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label446.Location = New System.Drawing.Point(12, 144)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(77, 13)
        Me.Label446.TabIndex = 10
        Me.Label446.Text = "tera- (T) 10^12"
        '
        'TextBox485
        '
        Me.TextBox485.BackColor = System.Drawing.Color.Beige
        Me.TextBox485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox485.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox485.Location = New System.Drawing.Point(92, 117)
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.ReadOnly = True
        Me.TextBox485.Size = New System.Drawing.Size(292, 20)
        Me.TextBox485.TabIndex = 9
        Me.TextBox485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label447.Location = New System.Drawing.Point(15, 120)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(74, 13)
        Me.Label447.TabIndex = 8
        Me.Label447.Text = "giga- (G) 10^9"
        '
        'TextBox480
        '
        Me.TextBox480.BackColor = System.Drawing.Color.Beige
        Me.TextBox480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox480.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox480.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox480.Location = New System.Drawing.Point(92, 91)
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.ReadOnly = True
        Me.TextBox480.Size = New System.Drawing.Size(292, 20)
        Me.TextBox480.TabIndex = 7
        Me.TextBox480.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label442.Location = New System.Drawing.Point(8, 94)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(81, 13)
        Me.Label442.TabIndex = 6
        Me.Label442.Text = "mega- (M) 10^6"
        '
        'TextBox481
        '
        Me.TextBox481.BackColor = System.Drawing.Color.Beige
        Me.TextBox481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox481.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox481.Location = New System.Drawing.Point(92, 67)
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.ReadOnly = True
        Me.TextBox481.Size = New System.Drawing.Size(292, 20)
        Me.TextBox481.TabIndex = 5
        Me.TextBox481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label443.Location = New System.Drawing.Point(21, 70)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(68, 13)
        Me.Label443.TabIndex = 4
        Me.Label443.Text = "kilo- (k) 10^3"
        '
        'TextBox479
        '
        Me.TextBox479.BackColor = System.Drawing.Color.Beige
        Me.TextBox479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox479.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox479.Location = New System.Drawing.Point(92, 43)
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.ReadOnly = True
        Me.TextBox479.Size = New System.Drawing.Size(292, 20)
        Me.TextBox479.TabIndex = 3
        Me.TextBox479.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label441.Location = New System.Drawing.Point(10, 46)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(79, 13)
        Me.Label441.TabIndex = 2
        Me.Label441.Text = "hecto- (h) 10^2"
        '
        'TextBox478
        '
        Me.TextBox478.BackColor = System.Drawing.Color.Beige
        Me.TextBox478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox478.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox478.Location = New System.Drawing.Point(92, 19)
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.ReadOnly = True
        Me.TextBox478.Size = New System.Drawing.Size(292, 20)
        Me.TextBox478.TabIndex = 1
        Me.TextBox478.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label440.Location = New System.Drawing.Point(7, 22)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(82, 13)
        Me.Label440.TabIndex = 0
        Me.Label440.Text = "deca- (da) 10^1"
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox51.Controls.Add(Me.Button64)
        Me.GroupBox51.Controls.Add(Me.Label439)
        Me.GroupBox51.Controls.Add(Me.TextBox477)
        Me.GroupBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox51.ForeColor = System.Drawing.Color.Black
        Me.GroupBox51.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(797, 67)
        Me.GroupBox51.TabIndex = 170
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "INPUT"
        '
        'Button64
        '
        Me.Button64.BackgroundImage = CType(resources.GetObject("Button64.BackgroundImage"), System.Drawing.Image)
        Me.Button64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(336, 23)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(127, 32)
        Me.Button64.TabIndex = 171
        Me.Button64.Text = "Run Conversion"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(3, 16)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(111, 15)
        Me.Label439.TabIndex = 19
        Me.Label439.Text = "1) Enter a Number:"
        '
        'TextBox477
        '
        Me.TextBox477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox477.Location = New System.Drawing.Point(22, 35)
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New System.Drawing.Size(173, 20)
        Me.TextBox477.TabIndex = 18
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label438.Location = New System.Drawing.Point(1, 3)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(143, 16)
        Me.Label438.TabIndex = 169
        Me.Label438.Text = "SI Units Conversion"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Navy
        Me.Label120.Location = New System.Drawing.Point(3, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(164, 20)
        Me.Label120.TabIndex = 22
        Me.Label120.Text = "Conversion Factors"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.Panel35)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.Label118)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(855, 509)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Definitions"
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.LightGray
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.WebBrowser4)
        Me.Panel35.Location = New System.Drawing.Point(55, 38)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(737, 461)
        Me.Panel35.TabIndex = 26
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(99, 12)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.Size = New System.Drawing.Size(562, 436)
        Me.WebBrowser4.TabIndex = 25
        Me.WebBrowser4.Url = New System.Uri("http://www.gasreference.example/Definitions1.htm", System.UriKind.Absolute)
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(6, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(252, 12)
        Me.Label31.TabIndex = 24
        Me.Label31.Text = "(must be connected to Internet to view and use this window)"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Navy
        Me.Label118.Location = New System.Drawing.Point(3, 3)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(95, 20)
        Me.Label118.TabIndex = 22
        Me.Label118.Text = "Definitions"
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage19.Controls.Add(Me.TabControl13)
        Me.TabPage19.Controls.Add(Me.Label531)
        Me.TabPage19.Controls.Add(Me.Label106)
        Me.TabPage19.Location = New System.Drawing.Point(4, 40)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(855, 509)
        Me.TabPage19.TabIndex = 16
        Me.TabPage19.Text = "Purity Equivalents"
        '
        'TabControl13
        '
        Me.TabControl13.Controls.Add(Me.TabPage59)
        Me.TabControl13.Controls.Add(Me.TabPage60)
        Me.TabControl13.Location = New System.Drawing.Point(10, 51)
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.SelectedIndex = 0
        Me.TabControl13.Size = New System.Drawing.Size(831, 448)
        Me.TabControl13.TabIndex = 121
        '
        'TabPage59
        '
        Me.TabPage59.BackColor = System.Drawing.Color.LightGray
        Me.TabPage59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage59.Controls.Add(Me.Label924)
        Me.TabPage59.Controls.Add(Me.Panel30)
        Me.TabPage59.Controls.Add(Me.Label535)
        Me.TabPage59.Controls.Add(Me.Panel28)
        Me.TabPage59.Controls.Add(Me.Button88)
        Me.TabPage59.Controls.Add(Me.Panel29)
        Me.TabPage59.Location = New System.Drawing.Point(4, 22)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage59.Size = New System.Drawing.Size(823, 422)
        Me.TabPage59.TabIndex = 0
        Me.TabPage59.Text = "PPM's and PPB's"
        '
        'Label924
        '
        Me.Label924.AutoSize = True
        Me.Label924.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label924.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label924.Location = New System.Drawing.Point(3, 3)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(413, 16)
        Me.Label924.TabIndex = 155
        Me.Label924.Text = "PPM and PPB Conversions to % Percent Purity Equivalents"
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Label523)
        Me.Panel30.Controls.Add(Me.Label524)
        Me.Panel30.Controls.Add(Me.TrackBar3)
        Me.Panel30.Controls.Add(Me.Label521)
        Me.Panel30.Controls.Add(Me.Label522)
        Me.Panel30.Controls.Add(Me.Label174)
        Me.Panel30.Controls.Add(Me.Label533)
        Me.Panel30.Controls.Add(Me.TextBox523)
        Me.Panel30.Location = New System.Drawing.Point(18, 58)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(777, 119)
        Me.Panel30.TabIndex = 120
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(145, 61)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(32, 12)
        Me.Label523.TabIndex = 29
        Me.Label523.Text = "0 ppb"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(627, 64)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(54, 12)
        Me.Label524.TabIndex = 30
        Me.Label524.Text = "1,000 ppb"
        '
        'TrackBar3
        '
        Me.TrackBar3.Location = New System.Drawing.Point(138, 33)
        Me.TrackBar3.Maximum = 1000
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(516, 45)
        Me.TrackBar3.TabIndex = 26
        Me.TrackBar3.TickFrequency = 10
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label521.Location = New System.Drawing.Point(4, 37)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(133, 13)
        Me.Label521.TabIndex = 25
        Me.Label521.Text = "Ultra High Purity (ppb)"
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.ForeColor = System.Drawing.Color.Maroon
        Me.Label522.Location = New System.Drawing.Point(34, 50)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(72, 12)
        Me.Label522.TabIndex = 27
        Me.Label522.Text = "(parts per billion)"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Maroon
        Me.Label174.Location = New System.Drawing.Point(276, 19)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(279, 12)
        Me.Label174.TabIndex = 44
        Me.Label174.Text = "Use the Left and Right Keyboard Arrows for making small changes."
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label533.Location = New System.Drawing.Point(221, 6)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(383, 13)
        Me.Label533.TabIndex = 40
        Me.Label533.Text = "Move the Slider Bar from 0 to 1,000 ppb's to Calculate Equivalent % Purity Level"
        '
        'TextBox523
        '
        Me.TextBox523.BackColor = System.Drawing.Color.Beige
        Me.TextBox523.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox523.Location = New System.Drawing.Point(297, 81)
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.ReadOnly = True
        Me.TextBox523.Size = New System.Drawing.Size(158, 22)
        Me.TextBox523.TabIndex = 42
        Me.TextBox523.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.Maroon
        Me.Label535.Location = New System.Drawing.Point(1, 23)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(282, 12)
        Me.Label535.TabIndex = 46
        Me.Label535.Text = "Adjust the Impurity Levels to Determine the Resulting % Gas Purity:"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.Label530)
        Me.Panel28.Controls.Add(Me.TextBox522)
        Me.Panel28.Controls.Add(Me.Label529)
        Me.Panel28.Location = New System.Drawing.Point(18, 305)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(777, 66)
        Me.Panel28.TabIndex = 118
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label530.Location = New System.Drawing.Point(71, 17)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(143, 13)
        Me.Label530.TabIndex = 36
        Me.Label530.Text = "Resulting Gas Purity (%)"
        '
        'TextBox522
        '
        Me.TextBox522.BackColor = System.Drawing.Color.Beige
        Me.TextBox522.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox522.Location = New System.Drawing.Point(235, 8)
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.ReadOnly = True
        Me.TextBox522.Size = New System.Drawing.Size(511, 44)
        Me.TextBox522.TabIndex = 28
        Me.TextBox522.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.ForeColor = System.Drawing.Color.Maroon
        Me.Label529.Location = New System.Drawing.Point(94, 30)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(94, 12)
        Me.Label529.TabIndex = 37
        Me.Label529.Text = "(percent of gas purity)"
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.DarkGray
        Me.Button88.BackgroundImage = CType(resources.GetObject("Button88.BackgroundImage"), System.Drawing.Image)
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.White
        Me.Button88.Location = New System.Drawing.Point(336, 380)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(127, 27)
        Me.Button88.TabIndex = 117
        Me.Button88.Text = "Clear / Reset"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Label525)
        Me.Panel29.Controls.Add(Me.Label528)
        Me.Panel29.Controls.Add(Me.TrackBar4)
        Me.Panel29.Controls.Add(Me.Label527)
        Me.Panel29.Controls.Add(Me.Label526)
        Me.Panel29.Controls.Add(Me.Label534)
        Me.Panel29.Controls.Add(Me.Label532)
        Me.Panel29.Controls.Add(Me.TextBox524)
        Me.Panel29.Location = New System.Drawing.Point(18, 183)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(777, 116)
        Me.Panel29.TabIndex = 119
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(145, 59)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(35, 12)
        Me.Label525.TabIndex = 34
        Me.Label525.Text = "0 ppm"
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(627, 60)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(63, 12)
        Me.Label528.TabIndex = 35
        Me.Label528.Text = "10,000 ppm"
        '
        'TrackBar4
        '
        Me.TrackBar4.Location = New System.Drawing.Point(138, 30)
        Me.TrackBar4.Maximum = 1000
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(516, 45)
        Me.TrackBar4.TabIndex = 32
        Me.TrackBar4.TickFrequency = 10
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label527.Location = New System.Drawing.Point(21, 35)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(104, 13)
        Me.Label527.TabIndex = 31
        Me.Label527.Text = "High Purity (ppm)"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.Maroon
        Me.Label526.Location = New System.Drawing.Point(37, 48)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(75, 12)
        Me.Label526.TabIndex = 33
        Me.Label526.Text = "(parts per million)"
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.Maroon
        Me.Label534.Location = New System.Drawing.Point(274, 19)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(279, 12)
        Me.Label534.TabIndex = 45
        Me.Label534.Text = "Use the Left and Right Keyboard Arrows for making small changes."
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label532.Location = New System.Drawing.Point(219, 6)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(391, 13)
        Me.Label532.TabIndex = 39
        Me.Label532.Text = "Move the Slider Bar from 0 to 10,000 ppm's to Calculate Equivalent % Purity Level" & _
            ""
        '
        'TextBox524
        '
        Me.TextBox524.BackColor = System.Drawing.Color.Beige
        Me.TextBox524.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox524.Location = New System.Drawing.Point(297, 78)
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.ReadOnly = True
        Me.TextBox524.Size = New System.Drawing.Size(158, 22)
        Me.TextBox524.TabIndex = 43
        Me.TextBox524.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage60
        '
        Me.TabPage60.BackColor = System.Drawing.Color.LightGray
        Me.TabPage60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage60.Controls.Add(Me.Panel34)
        Me.TabPage60.Controls.Add(Me.Label925)
        Me.TabPage60.Controls.Add(Me.Label923)
        Me.TabPage60.Location = New System.Drawing.Point(4, 22)
        Me.TabPage60.Name = "TabPage60"
        Me.TabPage60.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage60.Size = New System.Drawing.Size(823, 422)
        Me.TabPage60.TabIndex = 1
        Me.TabPage60.Text = "Dew Points"
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Silver
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Button108)
        Me.Panel34.Controls.Add(Me.Label926)
        Me.Panel34.Controls.Add(Me.Button107)
        Me.Panel34.Controls.Add(Me.Panel33)
        Me.Panel34.Controls.Add(Me.Label929)
        Me.Panel34.Controls.Add(Me.Label927)
        Me.Panel34.Controls.Add(Me.Label928)
        Me.Panel34.Location = New System.Drawing.Point(32, 35)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(754, 377)
        Me.Panel34.TabIndex = 283
        '
        'Button108
        '
        Me.Button108.BackgroundImage = CType(resources.GetObject("Button108.BackgroundImage"), System.Drawing.Image)
        Me.Button108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.ForeColor = System.Drawing.Color.White
        Me.Button108.Location = New System.Drawing.Point(641, 116)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(59, 142)
        Me.Button108.TabIndex = 282
        Me.Button108.Text = "Down"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Label926
        '
        Me.Label926.AutoSize = True
        Me.Label926.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label926.ForeColor = System.Drawing.Color.Maroon
        Me.Label926.Location = New System.Drawing.Point(171, 12)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(84, 13)
        Me.Label926.TabIndex = 156
        Me.Label926.Text = "Dew Point (F)"
        '
        'Button107
        '
        Me.Button107.BackgroundImage = CType(resources.GetObject("Button107.BackgroundImage"), System.Drawing.Image)
        Me.Button107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.ForeColor = System.Drawing.Color.White
        Me.Button107.Location = New System.Drawing.Point(60, 116)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(59, 142)
        Me.Button107.TabIndex = 281
        Me.Button107.Text = "Up"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.PictureBox137)
        Me.Panel33.Location = New System.Drawing.Point(123, 27)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(514, 335)
        Me.Panel33.TabIndex = 0
        '
        'PictureBox137
        '
        Me.PictureBox137.BackgroundImage = CType(resources.GetObject("PictureBox137.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox137.Location = New System.Drawing.Point(5, -1)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(502, 3292)
        Me.PictureBox137.TabIndex = 0
        Me.PictureBox137.TabStop = False
        '
        'Label929
        '
        Me.Label929.AutoSize = True
        Me.Label929.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label929.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label929.Location = New System.Drawing.Point(509, 12)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(89, 13)
        Me.Label929.TabIndex = 159
        Me.Label929.Text = "%Percent H2O"
        '
        'Label927
        '
        Me.Label927.AutoSize = True
        Me.Label927.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label927.ForeColor = System.Drawing.Color.Green
        Me.Label927.Location = New System.Drawing.Point(289, 12)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(85, 13)
        Me.Label927.TabIndex = 157
        Me.Label927.Text = "Dew Point (C)"
        '
        'Label928
        '
        Me.Label928.AutoSize = True
        Me.Label928.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label928.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label928.Location = New System.Drawing.Point(414, 12)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(71, 13)
        Me.Label928.TabIndex = 158
        Me.Label928.Text = "PPM's H2O"
        '
        'Label925
        '
        Me.Label925.AutoSize = True
        Me.Label925.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label925.ForeColor = System.Drawing.Color.Maroon
        Me.Label925.Location = New System.Drawing.Point(4, 20)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(360, 12)
        Me.Label925.TabIndex = 155
        Me.Label925.Text = "Use the Up and Down Keys to View Dew Point Data for the Temperature Range Listed:" & _
            ""
        '
        'Label923
        '
        Me.Label923.AutoSize = True
        Me.Label923.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label923.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label923.Location = New System.Drawing.Point(3, 3)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(122, 16)
        Me.Label923.TabIndex = 154
        Me.Label923.Text = "Dew Point Table"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(41, 188)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(37, 16)
        Me.Label531.TabIndex = 41
        Me.Label531.Text = "- or - "
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Navy
        Me.Label106.Location = New System.Drawing.Point(3, 3)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(152, 20)
        Me.Label106.TabIndex = 21
        Me.Label106.Text = "Purity Equivalents"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage17.Controls.Add(Me.Label505)
        Me.TabPage17.Controls.Add(Me.Label504)
        Me.TabPage17.Controls.Add(Me.PictureBox83)
        Me.TabPage17.Controls.Add(Me.PictureBox85)
        Me.TabPage17.Controls.Add(Me.PictureBox84)
        Me.TabPage17.Controls.Add(Me.GroupBox75)
        Me.TabPage17.Controls.Add(Me.Label520)
        Me.TabPage17.Controls.Add(Me.GroupBox74)
        Me.TabPage17.Controls.Add(Me.GroupBox73)
        Me.TabPage17.Controls.Add(Me.PictureBox86)
        Me.TabPage17.Controls.Add(Me.GroupBox72)
        Me.TabPage17.Controls.Add(Me.Label506)
        Me.TabPage17.Controls.Add(Me.Label503)
        Me.TabPage17.Controls.Add(Me.Label110)
        Me.TabPage17.Location = New System.Drawing.Point(4, 40)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(855, 509)
        Me.TabPage17.TabIndex = 14
        Me.TabPage17.Text = "Pipe Size Calculator"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label505.Location = New System.Drawing.Point(653, 400)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(194, 16)
        Me.Label505.TabIndex = 33
        Me.Label505.Text = "Nominal Pipe Size (inches)"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label504.Location = New System.Drawing.Point(711, 280)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(131, 16)
        Me.Label504.TabIndex = 32
        Me.Label504.Text = "Flow Rate (SCFH)"
        '
        'PictureBox83
        '
        Me.PictureBox83.BackgroundImage = CType(resources.GetObject("PictureBox83.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox83.Location = New System.Drawing.Point(-18, 238)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(870, 104)
        Me.PictureBox83.TabIndex = 23
        Me.PictureBox83.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackgroundImage = CType(resources.GetObject("PictureBox85.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox85.Location = New System.Drawing.Point(-244, 342)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(892, 83)
        Me.PictureBox85.TabIndex = 29
        Me.PictureBox85.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackgroundImage = CType(resources.GetObject("PictureBox84.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox84.Location = New System.Drawing.Point(430, 201)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(209, 38)
        Me.PictureBox84.TabIndex = 28
        Me.PictureBox84.TabStop = False
        '
        'GroupBox75
        '
        Me.GroupBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox75.Location = New System.Drawing.Point(16, 431)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox75.TabIndex = 41
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Step 4 - Read the Total Pressure Drop at Pipe Size >>"
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.Maroon
    End Sub

End Class
