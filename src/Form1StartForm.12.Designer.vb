Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(296, 118)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(127, 32)
        Me.Button45.TabIndex = 62
        Me.Button45.Text = "Run Conversion"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label317.Location = New System.Drawing.Point(2, 3)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(138, 16)
        Me.Label317.TabIndex = 61
        Me.Label317.Text = "Weight Conversion"
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox35.Controls.Add(Me.GroupBox36)
        Me.GroupBox35.Controls.Add(Me.Label318)
        Me.GroupBox35.Controls.Add(Me.TextBox423)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.Black
        Me.GroupBox35.Location = New System.Drawing.Point(3, 29)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox35.TabIndex = 60
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "INPUT"
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox36.Controls.Add(Me.RadioButton80)
        Me.GroupBox36.Controls.Add(Me.RadioButton81)
        Me.GroupBox36.Controls.Add(Me.RadioButton82)
        Me.GroupBox36.Controls.Add(Me.RadioButton83)
        Me.GroupBox36.Controls.Add(Me.RadioButton84)
        Me.GroupBox36.Controls.Add(Me.RadioButton85)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(485, 59)
        Me.GroupBox36.TabIndex = 24
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.ForeColor = System.Drawing.Color.Green
        Me.RadioButton80.Location = New System.Drawing.Point(315, 36)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(107, 19)
        Me.RadioButton80.TabIndex = 6
        Me.RadioButton80.Text = "(ton) Metric ton"
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'RadioButton81
        '
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.ForeColor = System.Drawing.Color.Green
        Me.RadioButton81.Location = New System.Drawing.Point(315, 18)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(90, 19)
        Me.RadioButton81.TabIndex = 4
        Me.RadioButton81.Text = "(ton) US ton"
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton82.Location = New System.Drawing.Point(153, 35)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(97, 19)
        Me.RadioButton82.TabIndex = 3
        Me.RadioButton82.Text = "(kg) kilogram"
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton83.Location = New System.Drawing.Point(153, 17)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(72, 19)
        Me.RadioButton83.TabIndex = 2
        Me.RadioButton83.Text = "(g) gram"
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton84.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(81, 19)
        Me.RadioButton84.TabIndex = 1
        Me.RadioButton84.Text = "(lb) pound"
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Checked = True
        Me.RadioButton85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton85.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton85.TabIndex = 0
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "(oz) ounce"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(3, 16)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(151, 15)
        Me.Label318.TabIndex = 19
        Me.Label318.Text = "1) Enter a Weight Quantity:"
        '
        'TextBox423
        '
        Me.TextBox423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox423.Location = New System.Drawing.Point(22, 35)
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New System.Drawing.Size(143, 20)
        Me.TextBox423.TabIndex = 18
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.LightGray
        Me.TabPage29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage29.Controls.Add(Me.TextBox431)
        Me.TabPage29.Controls.Add(Me.TextBox424)
        Me.TabPage29.Controls.Add(Me.TextBox426)
        Me.TabPage29.Controls.Add(Me.TextBox427)
        Me.TabPage29.Controls.Add(Me.TextBox432)
        Me.TabPage29.Controls.Add(Me.TextBox425)
        Me.TabPage29.Controls.Add(Me.TextBox428)
        Me.TabPage29.Controls.Add(Me.TextBox429)
        Me.TabPage29.Controls.Add(Me.Label333)
        Me.TabPage29.Controls.Add(Me.Label334)
        Me.TabPage29.Controls.Add(Me.Label335)
        Me.TabPage29.Controls.Add(Me.Label336)
        Me.TabPage29.Controls.Add(Me.Label319)
        Me.TabPage29.Controls.Add(Me.Label320)
        Me.TabPage29.Controls.Add(Me.Label321)
        Me.TabPage29.Controls.Add(Me.Label322)
        Me.TabPage29.Controls.Add(Me.Label323)
        Me.TabPage29.Controls.Add(Me.Label324)
        Me.TabPage29.Controls.Add(Me.Label325)
        Me.TabPage29.Controls.Add(Me.Label326)
        Me.TabPage29.Controls.Add(Me.Label327)
        Me.TabPage29.Controls.Add(Me.Label328)
        Me.TabPage29.Controls.Add(Me.Label329)
        Me.TabPage29.Controls.Add(Me.Label330)
        Me.TabPage29.Controls.Add(Me.Button46)
        Me.TabPage29.Controls.Add(Me.Label331)
        Me.TabPage29.Controls.Add(Me.GroupBox37)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(815, 415)
        Me.TabPage29.TabIndex = 5
        Me.TabPage29.Text = "Length"
        '
        'TextBox431
        '
        Me.TextBox431.BackColor = System.Drawing.Color.Beige
        Me.TextBox431.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox431.Location = New System.Drawing.Point(400, 348)
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.ReadOnly = True
        Me.TextBox431.Size = New System.Drawing.Size(300, 49)
        Me.TextBox431.TabIndex = 104
        Me.TextBox431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox424
        '
        Me.TextBox424.BackColor = System.Drawing.Color.Beige
        Me.TextBox424.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox424.Location = New System.Drawing.Point(400, 286)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.ReadOnly = True
        Me.TextBox424.Size = New System.Drawing.Size(300, 49)
        Me.TextBox424.TabIndex = 94
        Me.TextBox424.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox426
        '
        Me.TextBox426.BackColor = System.Drawing.Color.Beige
        Me.TextBox426.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox426.Location = New System.Drawing.Point(400, 221)
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.ReadOnly = True
        Me.TextBox426.Size = New System.Drawing.Size(300, 49)
        Me.TextBox426.TabIndex = 90
        Me.TextBox426.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox427
        '
        Me.TextBox427.BackColor = System.Drawing.Color.Beige
        Me.TextBox427.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox427.Location = New System.Drawing.Point(400, 157)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.ReadOnly = True
        Me.TextBox427.Size = New System.Drawing.Size(300, 49)
        Me.TextBox427.TabIndex = 88
        Me.TextBox427.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox432
        '
        Me.TextBox432.BackColor = System.Drawing.Color.Beige
        Me.TextBox432.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox432.Location = New System.Drawing.Point(13, 348)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.ReadOnly = True
        Me.TextBox432.Size = New System.Drawing.Size(300, 49)
        Me.TextBox432.TabIndex = 102
        Me.TextBox432.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox425
        '
        Me.TextBox425.BackColor = System.Drawing.Color.Beige
        Me.TextBox425.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox425.Location = New System.Drawing.Point(13, 286)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.ReadOnly = True
        Me.TextBox425.Size = New System.Drawing.Size(300, 49)
        Me.TextBox425.TabIndex = 92
        Me.TextBox425.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox428
        '
        Me.TextBox428.BackColor = System.Drawing.Color.Beige
        Me.TextBox428.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox428.Location = New System.Drawing.Point(13, 221)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.ReadOnly = True
        Me.TextBox428.Size = New System.Drawing.Size(300, 49)
        Me.TextBox428.TabIndex = 86
        Me.TextBox428.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox429
        '
        Me.TextBox429.BackColor = System.Drawing.Color.Beige
        Me.TextBox429.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox429.Location = New System.Drawing.Point(13, 157)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.ReadOnly = True
        Me.TextBox429.Size = New System.Drawing.Size(300, 49)
        Me.TextBox429.TabIndex = 84
        Me.TextBox429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.ForeColor = System.Drawing.Color.Green
        Me.Label333.Location = New System.Drawing.Point(706, 384)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(54, 13)
        Me.Label333.TabIndex = 107
        Me.Label333.Text = "kilometers"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label334.Location = New System.Drawing.Point(321, 384)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(30, 13)
        Me.Label334.TabIndex = 106
        Me.Label334.Text = "miles"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.Green
        Me.Label335.Location = New System.Drawing.Point(703, 351)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(60, 37)
        Me.Label335.TabIndex = 105
        Me.Label335.Text = "km"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label336.Location = New System.Drawing.Point(312, 349)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(51, 37)
        Me.Label336.TabIndex = 103
        Me.Label336.Text = "mi"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.ForeColor = System.Drawing.Color.Green
        Me.Label319.Location = New System.Drawing.Point(707, 324)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(38, 13)
        Me.Label319.TabIndex = 101
        Me.Label319.Text = "meters"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label320.Location = New System.Drawing.Point(319, 324)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(32, 13)
        Me.Label320.TabIndex = 100
        Me.Label320.Text = "yards"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.ForeColor = System.Drawing.Color.Green
        Me.Label321.Location = New System.Drawing.Point(702, 258)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(61, 13)
        Me.Label321.TabIndex = 99
        Me.Label321.Text = "centimeters"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.ForeColor = System.Drawing.Color.Green
        Me.Label322.Location = New System.Drawing.Point(707, 194)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(54, 13)
        Me.Label322.TabIndex = 98
        Me.Label322.Text = "millimeters"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label323.Location = New System.Drawing.Point(319, 258)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(25, 13)
        Me.Label323.TabIndex = 97
        Me.Label323.Text = "feet"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label324.Location = New System.Drawing.Point(315, 194)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(38, 13)
        Me.Label324.TabIndex = 96
        Me.Label324.Text = "inches"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.Green
        Me.Label325.Location = New System.Drawing.Point(703, 289)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(44, 37)
        Me.Label325.TabIndex = 95
        Me.Label325.Text = "m"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label326.Location = New System.Drawing.Point(312, 287)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(50, 37)
        Me.Label326.TabIndex = 93
        Me.Label326.Text = "yd"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.Green
        Me.Label327.Location = New System.Drawing.Point(703, 225)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(60, 37)
        Me.Label327.TabIndex = 91
        Me.Label327.Text = "cm"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Green
        Me.Label328.Location = New System.Drawing.Point(703, 160)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(71, 37)
        Me.Label328.TabIndex = 89
        Me.Label328.Text = "mm"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label329.Location = New System.Drawing.Point(312, 221)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(35, 37)
        Me.Label329.TabIndex = 87
        Me.Label329.Text = "ft"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label330.Location = New System.Drawing.Point(312, 157)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(42, 37)
        Me.Label330.TabIndex = 85
        Me.Label330.Text = "in"
        '
        'Button46
        '
        Me.Button46.BackgroundImage = CType(resources.GetObject("Button46.BackgroundImage"), System.Drawing.Image)
        Me.Button46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(294, 113)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(127, 32)
        Me.Button46.TabIndex = 83
        Me.Button46.Text = "Run Conversion"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label331.Location = New System.Drawing.Point(4, 4)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(136, 16)
        Me.Label331.TabIndex = 82
        Me.Label331.Text = "Length Conversion"
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox37.Controls.Add(Me.Button55)
        Me.GroupBox37.Controls.Add(Me.GroupBox38)
        Me.GroupBox37.Controls.Add(Me.Label332)
        Me.GroupBox37.Controls.Add(Me.TextBox430)
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(5, 30)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox37.TabIndex = 81
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "INPUT"
        '
        'Button55
        '
        Me.Button55.BackgroundImage = CType(resources.GetObject("Button55.BackgroundImage"), System.Drawing.Image)
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(661, 25)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(122, 30)
        Me.Button55.TabIndex = 148
        Me.Button55.Text = "Clear / Reset"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox38.Controls.Add(Me.RadioButton92)
        Me.GroupBox38.Controls.Add(Me.RadioButton93)
        Me.GroupBox38.Controls.Add(Me.RadioButton86)
        Me.GroupBox38.Controls.Add(Me.RadioButton87)
        Me.GroupBox38.Controls.Add(Me.RadioButton88)
        Me.GroupBox38.Controls.Add(Me.RadioButton89)
        Me.GroupBox38.Controls.Add(Me.RadioButton90)
        Me.GroupBox38.Controls.Add(Me.RadioButton91)
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(412, 59)
        Me.GroupBox38.TabIndex = 24
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.ForeColor = System.Drawing.Color.Green
        Me.RadioButton92.Location = New System.Drawing.Point(301, 36)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(76, 19)
        Me.RadioButton92.TabIndex = 8
        Me.RadioButton92.Text = "kilometer"
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.ForeColor = System.Drawing.Color.Green
        Me.RadioButton93.Location = New System.Drawing.Point(301, 18)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(57, 19)
        Me.RadioButton93.TabIndex = 7
        Me.RadioButton93.Text = "meter"
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.ForeColor = System.Drawing.Color.Green
        Me.RadioButton86.Location = New System.Drawing.Point(185, 36)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton86.TabIndex = 6
        Me.RadioButton86.Text = "centimeter"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.ForeColor = System.Drawing.Color.Green
        Me.RadioButton87.Location = New System.Drawing.Point(185, 18)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(80, 19)
        Me.RadioButton87.TabIndex = 4
        Me.RadioButton87.Text = "millimeter"
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton88.Location = New System.Drawing.Point(94, 36)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton88.TabIndex = 3
        Me.RadioButton88.Text = "mile"
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'RadioButton89
        '
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton89.Location = New System.Drawing.Point(94, 18)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(48, 19)
        Me.RadioButton89.TabIndex = 2
        Me.RadioButton89.Text = "yard"
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton90.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(45, 19)
        Me.RadioButton90.TabIndex = 1
        Me.RadioButton90.Text = "foot"
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.Checked = True
        Me.RadioButton91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton91.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(48, 19)
        Me.RadioButton91.TabIndex = 0
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.Text = "inch"
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(3, 16)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(151, 15)
        Me.Label332.TabIndex = 19
        Me.Label332.Text = "1) Enter a Length Quantity:"
        '
        'TextBox430
        '
        Me.TextBox430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox430.Location = New System.Drawing.Point(22, 35)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(143, 20)
        Me.TextBox430.TabIndex = 18
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.LightGray
        Me.TabPage30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage30.Controls.Add(Me.TextBox435)
        Me.TabPage30.Controls.Add(Me.TextBox433)
        Me.TabPage30.Controls.Add(Me.TextBox437)
        Me.TabPage30.Controls.Add(Me.TextBox438)
        Me.TabPage30.Controls.Add(Me.TextBox436)
        Me.TabPage30.Controls.Add(Me.TextBox434)
        Me.TabPage30.Controls.Add(Me.TextBox439)
        Me.TabPage30.Controls.Add(Me.TextBox440)
        Me.TabPage30.Controls.Add(Me.Label337)
        Me.TabPage30.Controls.Add(Me.Label338)
        Me.TabPage30.Controls.Add(Me.Label339)
        Me.TabPage30.Controls.Add(Me.Label340)
        Me.TabPage30.Controls.Add(Me.Label341)
        Me.TabPage30.Controls.Add(Me.Label342)
        Me.TabPage30.Controls.Add(Me.Label343)
        Me.TabPage30.Controls.Add(Me.Label344)
        Me.TabPage30.Controls.Add(Me.Label345)
        Me.TabPage30.Controls.Add(Me.Label346)
        Me.TabPage30.Controls.Add(Me.Label347)
        Me.TabPage30.Controls.Add(Me.Label348)
        Me.TabPage30.Controls.Add(Me.Label349)
        Me.TabPage30.Controls.Add(Me.Label350)
        Me.TabPage30.Controls.Add(Me.Label351)
        Me.TabPage30.Controls.Add(Me.Label352)
        Me.TabPage30.Controls.Add(Me.Button47)
        Me.TabPage30.Controls.Add(Me.Label353)
        Me.TabPage30.Controls.Add(Me.GroupBox39)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(815, 415)
        Me.TabPage30.TabIndex = 6
        Me.TabPage30.Text = "Area"
        '
        'TextBox435
        '
        Me.TextBox435.BackColor = System.Drawing.Color.Beige
        Me.TextBox435.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox435.Location = New System.Drawing.Point(399, 285)
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.ReadOnly = True
        Me.TextBox435.Size = New System.Drawing.Size(300, 49)
        Me.TextBox435.TabIndex = 121
        Me.TextBox435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox433
        '
        Me.TextBox433.BackColor = System.Drawing.Color.Beige
        Me.TextBox433.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox433.Location = New System.Drawing.Point(399, 347)
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.ReadOnly = True
        Me.TextBox433.Size = New System.Drawing.Size(300, 49)
        Me.TextBox433.TabIndex = 131
        Me.TextBox433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox437
        '
        Me.TextBox437.BackColor = System.Drawing.Color.Beige
        Me.TextBox437.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox437.Location = New System.Drawing.Point(399, 220)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.ReadOnly = True
        Me.TextBox437.Size = New System.Drawing.Size(300, 49)
        Me.TextBox437.TabIndex = 117
        Me.TextBox437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox438
        '
        Me.TextBox438.BackColor = System.Drawing.Color.Beige
        Me.TextBox438.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox438.Location = New System.Drawing.Point(399, 156)
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.ReadOnly = True
        Me.TextBox438.Size = New System.Drawing.Size(300, 49)
        Me.TextBox438.TabIndex = 115
        Me.TextBox438.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox436
        '
        Me.TextBox436.BackColor = System.Drawing.Color.Beige
        Me.TextBox436.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox436.Location = New System.Drawing.Point(10, 285)
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.ReadOnly = True
        Me.TextBox436.Size = New System.Drawing.Size(300, 49)
        Me.TextBox436.TabIndex = 119
        Me.TextBox436.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox434
        '
        Me.TextBox434.BackColor = System.Drawing.Color.Beige
        Me.TextBox434.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox434.Location = New System.Drawing.Point(10, 347)
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.ReadOnly = True
        Me.TextBox434.Size = New System.Drawing.Size(300, 49)
        Me.TextBox434.TabIndex = 129
        Me.TextBox434.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox439
        '
        Me.TextBox439.BackColor = System.Drawing.Color.Beige
        Me.TextBox439.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox439.Location = New System.Drawing.Point(10, 220)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.ReadOnly = True
        Me.TextBox439.Size = New System.Drawing.Size(300, 49)
        Me.TextBox439.TabIndex = 113
        Me.TextBox439.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox440
        '
        Me.TextBox440.BackColor = System.Drawing.Color.Beige
        Me.TextBox440.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox440.Location = New System.Drawing.Point(10, 156)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.ReadOnly = True
        Me.TextBox440.Size = New System.Drawing.Size(300, 49)
        Me.TextBox440.TabIndex = 111
        Me.TextBox440.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.ForeColor = System.Drawing.Color.Green
        Me.Label337.Location = New System.Drawing.Point(705, 383)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(89, 13)
        Me.Label337.TabIndex = 134
        Me.Label337.Text = "square kilometers"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label338.Location = New System.Drawing.Point(313, 383)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(65, 13)
        Me.Label338.TabIndex = 133
        Me.Label338.Text = "square miles"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.Green
        Me.Label339.Location = New System.Drawing.Point(702, 350)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(78, 37)
        Me.Label339.TabIndex = 132
        Me.Label339.Text = "km2"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label340.Location = New System.Drawing.Point(309, 348)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(69, 37)
        Me.Label340.TabIndex = 130
        Me.Label340.Text = "mi2"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.ForeColor = System.Drawing.Color.Green
        Me.Label341.Location = New System.Drawing.Point(706, 321)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(43, 13)
        Me.Label341.TabIndex = 128
        Me.Label341.Text = "hectare"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label342.Location = New System.Drawing.Point(329, 321)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(33, 13)
        Me.Label342.TabIndex = 127
        Me.Label342.Text = "acres"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.ForeColor = System.Drawing.Color.Green
        Me.Label343.Location = New System.Drawing.Point(705, 256)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(73, 13)
        Me.Label343.TabIndex = 126
        Me.Label343.Text = "square meters"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.ForeColor = System.Drawing.Color.Green
        Me.Label344.Location = New System.Drawing.Point(706, 192)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(75, 13)
        Me.Label344.TabIndex = 125
        Me.Label344.Text = "sq centimeters"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label345.Location = New System.Drawing.Point(313, 256)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(60, 13)
        Me.Label345.TabIndex = 124
        Me.Label345.Text = "square feet"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label346.Location = New System.Drawing.Point(313, 192)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(73, 13)
        Me.Label346.TabIndex = 123
        Me.Label346.Text = "square inches"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Green
        Me.Label347.Location = New System.Drawing.Point(702, 288)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(53, 37)
        Me.Label347.TabIndex = 122
        Me.Label347.Text = "ha"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label348.Location = New System.Drawing.Point(309, 286)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(79, 37)
        Me.Label348.TabIndex = 120
        Me.Label348.Text = "acre"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Green
        Me.Label349.Location = New System.Drawing.Point(702, 224)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(62, 37)
        Me.Label349.TabIndex = 118
        Me.Label349.Text = "m2"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Green
        Me.Label350.Location = New System.Drawing.Point(702, 159)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(78, 37)
        Me.Label350.TabIndex = 116
        Me.Label350.Text = "cm2"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label351.Location = New System.Drawing.Point(309, 220)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(53, 37)
        Me.Label351.TabIndex = 114
        Me.Label351.Text = "ft2"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label352.Location = New System.Drawing.Point(309, 156)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(60, 37)
        Me.Label352.TabIndex = 112
        Me.Label352.Text = "in2"
        '
        'Button47
        '
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(293, 112)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(127, 32)
        Me.Button47.TabIndex = 110
        Me.Button47.Text = "Run Conversion"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label353.Location = New System.Drawing.Point(3, 3)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(123, 16)
        Me.Label353.TabIndex = 109
        Me.Label353.Text = "Area Conversion"
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox39.Controls.Add(Me.Button54)
        Me.GroupBox39.Controls.Add(Me.GroupBox40)
        Me.GroupBox39.Controls.Add(Me.Label354)
        Me.GroupBox39.Controls.Add(Me.TextBox441)
        Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.Black
        Me.GroupBox39.Location = New System.Drawing.Point(4, 29)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox39.TabIndex = 108
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "INPUT"
        '
        'Button54
        '
        Me.Button54.BackgroundImage = CType(resources.GetObject("Button54.BackgroundImage"), System.Drawing.Image)
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(657, 25)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(120, 30)
        Me.Button54.TabIndex = 147
        Me.Button54.Text = "Clear / Reset"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox40.Controls.Add(Me.RadioButton94)
        Me.GroupBox40.Controls.Add(Me.RadioButton95)
        Me.GroupBox40.Controls.Add(Me.RadioButton96)
        Me.GroupBox40.Controls.Add(Me.RadioButton97)
        Me.GroupBox40.Controls.Add(Me.RadioButton98)
        Me.GroupBox40.Controls.Add(Me.RadioButton99)
        Me.GroupBox40.Controls.Add(Me.RadioButton100)
        Me.GroupBox40.Controls.Add(Me.RadioButton101)
        Me.GroupBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox40.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(412, 59)
        Me.GroupBox40.TabIndex = 24
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.ForeColor = System.Drawing.Color.Green
        Me.RadioButton94.Location = New System.Drawing.Point(301, 36)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(92, 19)
        Me.RadioButton94.TabIndex = 8
        Me.RadioButton94.Text = "sq kilometer"
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.ForeColor = System.Drawing.Color.Green
        Me.RadioButton95.Location = New System.Drawing.Point(301, 18)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(66, 19)
        Me.RadioButton95.TabIndex = 7
        Me.RadioButton95.Text = "hectare"
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.ForeColor = System.Drawing.Color.Green
        Me.RadioButton96.Location = New System.Drawing.Point(185, 36)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(73, 19)
        Me.RadioButton96.TabIndex = 6
        Me.RadioButton96.Text = "sq meter"
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'RadioButton97
        '
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.ForeColor = System.Drawing.Color.Green
        Me.RadioButton97.Location = New System.Drawing.Point(185, 18)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(99, 19)
        Me.RadioButton97.TabIndex = 4
        Me.RadioButton97.Text = "sq centimeter"
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton98.Location = New System.Drawing.Point(94, 36)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(65, 19)
        Me.RadioButton98.TabIndex = 3
        Me.RadioButton98.Text = "sq mile"
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'RadioButton99
        '
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton99.Location = New System.Drawing.Point(94, 18)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton99.TabIndex = 2
        Me.RadioButton99.Text = "acre"
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'RadioButton100
        '
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton100.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(61, 19)
        Me.RadioButton100.TabIndex = 1
        Me.RadioButton100.Text = "sq foot"
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'RadioButton101
        '
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Checked = True
        Me.RadioButton101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton101.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(64, 19)
        Me.RadioButton101.TabIndex = 0
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.Text = "sq inch"
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(3, 16)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(145, 15)
        Me.Label354.TabIndex = 19
        Me.Label354.Text = "1) Enter an Area Quantity:"
        '
        'TextBox441
        '
        Me.TextBox441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox441.Location = New System.Drawing.Point(22, 35)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New System.Drawing.Size(143, 20)
        Me.TextBox441.TabIndex = 18
        '
        'TabPage32
        '
        Me.TabPage32.BackColor = System.Drawing.Color.LightGray
        Me.TabPage32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage32.Controls.Add(Me.Button53)
        Me.TabPage32.Controls.Add(Me.TextBox443)
        Me.TabPage32.Controls.Add(Me.TextBox446)
        Me.TabPage32.Controls.Add(Me.TextBox447)
        Me.TabPage32.Controls.Add(Me.TextBox442)
        Me.TabPage32.Controls.Add(Me.TextBox444)
        Me.TabPage32.Controls.Add(Me.TextBox445)
        Me.TabPage32.Controls.Add(Me.Label355)
        Me.TabPage32.Controls.Add(Me.Label356)
        Me.TabPage32.Controls.Add(Me.Label357)
        Me.TabPage32.Controls.Add(Me.Label358)
        Me.TabPage32.Controls.Add(Me.Label359)
        Me.TabPage32.Controls.Add(Me.Label360)
    End Sub

End Class
