Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.TabPage32.Controls.Add(Me.Label361)
        Me.TabPage32.Controls.Add(Me.Label362)
        Me.TabPage32.Controls.Add(Me.Label363)
        Me.TabPage32.Controls.Add(Me.Label364)
        Me.TabPage32.Controls.Add(Me.Label365)
        Me.TabPage32.Controls.Add(Me.Label366)
        Me.TabPage32.Controls.Add(Me.Button48)
        Me.TabPage32.Controls.Add(Me.Label367)
        Me.TabPage32.Controls.Add(Me.GroupBox41)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(815, 415)
        Me.TabPage32.TabIndex = 8
        Me.TabPage32.Text = "Velocity"
        '
        'Button53
        '
        Me.Button53.BackgroundImage = CType(resources.GetObject("Button53.BackgroundImage"), System.Drawing.Image)
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(301, 362)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(127, 30)
        Me.Button53.TabIndex = 146
        Me.Button53.Text = "Clear / Reset"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'TextBox443
        '
        Me.TextBox443.BackColor = System.Drawing.Color.Beige
        Me.TextBox443.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox443.Location = New System.Drawing.Point(10, 297)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.ReadOnly = True
        Me.TextBox443.Size = New System.Drawing.Size(300, 49)
        Me.TextBox443.TabIndex = 92
        Me.TextBox443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox446
        '
        Me.TextBox446.BackColor = System.Drawing.Color.Beige
        Me.TextBox446.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox446.Location = New System.Drawing.Point(10, 232)
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.ReadOnly = True
        Me.TextBox446.Size = New System.Drawing.Size(300, 49)
        Me.TextBox446.TabIndex = 86
        Me.TextBox446.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox447
        '
        Me.TextBox447.BackColor = System.Drawing.Color.Beige
        Me.TextBox447.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox447.Location = New System.Drawing.Point(10, 168)
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.ReadOnly = True
        Me.TextBox447.Size = New System.Drawing.Size(300, 49)
        Me.TextBox447.TabIndex = 84
        Me.TextBox447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox442
        '
        Me.TextBox442.BackColor = System.Drawing.Color.Beige
        Me.TextBox442.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox442.Location = New System.Drawing.Point(407, 297)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.ReadOnly = True
        Me.TextBox442.Size = New System.Drawing.Size(300, 49)
        Me.TextBox442.TabIndex = 94
        Me.TextBox442.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox444
        '
        Me.TextBox444.BackColor = System.Drawing.Color.Beige
        Me.TextBox444.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox444.Location = New System.Drawing.Point(407, 232)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.ReadOnly = True
        Me.TextBox444.Size = New System.Drawing.Size(300, 49)
        Me.TextBox444.TabIndex = 90
        Me.TextBox444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox445
        '
        Me.TextBox445.BackColor = System.Drawing.Color.Beige
        Me.TextBox445.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox445.Location = New System.Drawing.Point(407, 168)
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.ReadOnly = True
        Me.TextBox445.Size = New System.Drawing.Size(300, 49)
        Me.TextBox445.TabIndex = 88
        Me.TextBox445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.ForeColor = System.Drawing.Color.Green
        Me.Label355.Location = New System.Drawing.Point(712, 335)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(96, 13)
        Me.Label355.TabIndex = 101
        Me.Label355.Text = "kilometers per hour"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label356.Location = New System.Drawing.Point(317, 335)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(72, 13)
        Me.Label356.TabIndex = 100
        Me.Label356.Text = "miles per hour"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.ForeColor = System.Drawing.Color.Green
        Me.Label357.Location = New System.Drawing.Point(711, 268)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(94, 13)
        Me.Label357.TabIndex = 99
        Me.Label357.Text = "meters per second"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.ForeColor = System.Drawing.Color.Maroon
        Me.Label358.Location = New System.Drawing.Point(714, 205)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(33, 13)
        Me.Label358.TabIndex = 98
        Me.Label358.Text = "knots"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label359.Location = New System.Drawing.Point(315, 269)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(77, 13)
        Me.Label359.TabIndex = 97
        Me.Label359.Text = "feet per minute"
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label360.Location = New System.Drawing.Point(311, 205)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(81, 13)
        Me.Label360.TabIndex = 96
        Me.Label360.Text = "feet per second"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Green
        Me.Label361.Location = New System.Drawing.Point(710, 300)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(78, 37)
        Me.Label361.TabIndex = 95
        Me.Label361.Text = "kmh"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label362.Location = New System.Drawing.Point(309, 298)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(80, 37)
        Me.Label362.TabIndex = 93
        Me.Label362.Text = "mph"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Green
        Me.Label363.Location = New System.Drawing.Point(710, 232)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(78, 37)
        Me.Label363.TabIndex = 91
        Me.Label363.Text = "mps"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Maroon
        Me.Label364.Location = New System.Drawing.Point(710, 171)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(58, 37)
        Me.Label364.TabIndex = 89
        Me.Label364.Text = "kts"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label365.Location = New System.Drawing.Point(309, 232)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(71, 37)
        Me.Label365.TabIndex = 87
        Me.Label365.Text = "fpm"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label366.Location = New System.Drawing.Point(309, 168)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(60, 37)
        Me.Label366.TabIndex = 85
        Me.Label366.Text = "fps"
        '
        'Button48
        '
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(301, 115)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(127, 32)
        Me.Button48.TabIndex = 83
        Me.Button48.Text = "Run Conversion"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label367.Location = New System.Drawing.Point(3, 3)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(146, 16)
        Me.Label367.TabIndex = 82
        Me.Label367.Text = "Velocity Conversion"
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox41.Controls.Add(Me.GroupBox42)
        Me.GroupBox41.Controls.Add(Me.Label368)
        Me.GroupBox41.Controls.Add(Me.TextBox448)
        Me.GroupBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.ForeColor = System.Drawing.Color.Black
        Me.GroupBox41.Location = New System.Drawing.Point(4, 29)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox41.TabIndex = 81
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "INPUT"
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox42.Controls.Add(Me.RadioButton102)
        Me.GroupBox42.Controls.Add(Me.RadioButton103)
        Me.GroupBox42.Controls.Add(Me.RadioButton104)
        Me.GroupBox42.Controls.Add(Me.RadioButton105)
        Me.GroupBox42.Controls.Add(Me.RadioButton106)
        Me.GroupBox42.Controls.Add(Me.RadioButton107)
        Me.GroupBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(545, 59)
        Me.GroupBox42.TabIndex = 24
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton102
        '
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.ForeColor = System.Drawing.Color.Green
        Me.RadioButton102.Location = New System.Drawing.Point(347, 35)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(166, 19)
        Me.RadioButton102.TabIndex = 6
        Me.RadioButton102.Text = "(kmh) kilometers per hour"
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.ForeColor = System.Drawing.Color.Green
        Me.RadioButton103.Location = New System.Drawing.Point(347, 17)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(162, 19)
        Me.RadioButton103.TabIndex = 4
        Me.RadioButton103.Text = "(mps) meters per second"
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton104.Location = New System.Drawing.Point(185, 35)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(80, 19)
        Me.RadioButton104.TabIndex = 3
        Me.RadioButton104.Text = "(kts) knots"
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'RadioButton105
        '
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton105.Location = New System.Drawing.Point(185, 17)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(140, 19)
        Me.RadioButton105.TabIndex = 2
        Me.RadioButton105.Text = "(mph) miles per hour"
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'RadioButton106
        '
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton106.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(139, 19)
        Me.RadioButton106.TabIndex = 1
        Me.RadioButton106.Text = "(fpm) feet per minute"
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'RadioButton107
        '
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.Checked = True
        Me.RadioButton107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton107.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(136, 19)
        Me.RadioButton107.TabIndex = 0
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.Text = "(fps) feet per second"
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(3, 16)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(136, 15)
        Me.Label368.TabIndex = 19
        Me.Label368.Text = "1) Enter a Velocity Rate:"
        '
        'TextBox448
        '
        Me.TextBox448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox448.Location = New System.Drawing.Point(22, 35)
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New System.Drawing.Size(143, 20)
        Me.TextBox448.TabIndex = 18
        '
        'TabPage31
        '
        Me.TabPage31.BackColor = System.Drawing.Color.LightGray
        Me.TabPage31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage31.Controls.Add(Me.Button52)
        Me.TabPage31.Controls.Add(Me.TextBox449)
        Me.TabPage31.Controls.Add(Me.TextBox451)
        Me.TabPage31.Controls.Add(Me.TextBox452)
        Me.TabPage31.Controls.Add(Me.TextBox454)
        Me.TabPage31.Controls.Add(Me.TextBox450)
        Me.TabPage31.Controls.Add(Me.TextBox453)
        Me.TabPage31.Controls.Add(Me.Label369)
        Me.TabPage31.Controls.Add(Me.Label370)
        Me.TabPage31.Controls.Add(Me.Label371)
        Me.TabPage31.Controls.Add(Me.Label372)
        Me.TabPage31.Controls.Add(Me.Label373)
        Me.TabPage31.Controls.Add(Me.Label374)
        Me.TabPage31.Controls.Add(Me.Label375)
        Me.TabPage31.Controls.Add(Me.Label376)
        Me.TabPage31.Controls.Add(Me.Label377)
        Me.TabPage31.Controls.Add(Me.Label378)
        Me.TabPage31.Controls.Add(Me.Label379)
        Me.TabPage31.Controls.Add(Me.Label380)
        Me.TabPage31.Controls.Add(Me.Button49)
        Me.TabPage31.Controls.Add(Me.Label381)
        Me.TabPage31.Controls.Add(Me.GroupBox43)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(815, 415)
        Me.TabPage31.TabIndex = 7
        Me.TabPage31.Text = "Energy"
        '
        'Button52
        '
        Me.Button52.BackgroundImage = CType(resources.GetObject("Button52.BackgroundImage"), System.Drawing.Image)
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(297, 360)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(127, 30)
        Me.Button52.TabIndex = 145
        Me.Button52.Text = "Clear / Reset"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'TextBox449
        '
        Me.TextBox449.BackColor = System.Drawing.Color.Beige
        Me.TextBox449.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox449.Location = New System.Drawing.Point(409, 295)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.ReadOnly = True
        Me.TextBox449.Size = New System.Drawing.Size(300, 49)
        Me.TextBox449.TabIndex = 115
        Me.TextBox449.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox451
        '
        Me.TextBox451.BackColor = System.Drawing.Color.Beige
        Me.TextBox451.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox451.Location = New System.Drawing.Point(409, 230)
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.ReadOnly = True
        Me.TextBox451.Size = New System.Drawing.Size(300, 49)
        Me.TextBox451.TabIndex = 111
        Me.TextBox451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox452
        '
        Me.TextBox452.BackColor = System.Drawing.Color.Beige
        Me.TextBox452.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox452.Location = New System.Drawing.Point(409, 166)
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.ReadOnly = True
        Me.TextBox452.Size = New System.Drawing.Size(300, 49)
        Me.TextBox452.TabIndex = 109
        Me.TextBox452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox454
        '
        Me.TextBox454.BackColor = System.Drawing.Color.Beige
        Me.TextBox454.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox454.Location = New System.Drawing.Point(7, 166)
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.ReadOnly = True
        Me.TextBox454.Size = New System.Drawing.Size(300, 49)
        Me.TextBox454.TabIndex = 105
        Me.TextBox454.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox450
        '
        Me.TextBox450.BackColor = System.Drawing.Color.Beige
        Me.TextBox450.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox450.Location = New System.Drawing.Point(7, 295)
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.ReadOnly = True
        Me.TextBox450.Size = New System.Drawing.Size(300, 49)
        Me.TextBox450.TabIndex = 113
        Me.TextBox450.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox453
        '
        Me.TextBox453.BackColor = System.Drawing.Color.Beige
        Me.TextBox453.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox453.Location = New System.Drawing.Point(7, 230)
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.ReadOnly = True
        Me.TextBox453.Size = New System.Drawing.Size(300, 49)
        Me.TextBox453.TabIndex = 107
        Me.TextBox453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.ForeColor = System.Drawing.Color.Green
        Me.Label369.Location = New System.Drawing.Point(712, 333)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(64, 13)
        Me.Label369.TabIndex = 122
        Me.Label369.Text = "MegaJoules"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label370.Location = New System.Drawing.Point(311, 333)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(59, 13)
        Me.Label370.TabIndex = 121
        Me.Label370.Text = "kilocalories"
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.ForeColor = System.Drawing.Color.Green
        Me.Label371.Location = New System.Drawing.Point(712, 269)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(53, 13)
        Me.Label371.TabIndex = 120
        Me.Label371.Text = "kiloJoules"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.ForeColor = System.Drawing.Color.Green
        Me.Label372.Location = New System.Drawing.Point(712, 202)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(37, 13)
        Me.Label372.TabIndex = 119
        Me.Label372.Text = "Joules"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label373.Location = New System.Drawing.Point(306, 269)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(103, 13)
        Me.Label373.TabIndex = 118
        Me.Label373.Text = "British Thermal Units"
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label374.Location = New System.Drawing.Point(311, 202)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(58, 13)
        Me.Label374.TabIndex = 117
        Me.Label374.Text = "foot-pound"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Green
        Me.Label375.Location = New System.Drawing.Point(712, 298)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(59, 37)
        Me.Label375.TabIndex = 116
        Me.Label375.Text = "MJ"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label376.Location = New System.Drawing.Point(309, 296)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(74, 37)
        Me.Label376.TabIndex = 114
        Me.Label376.Text = "kcal"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.Green
        Me.Label377.Location = New System.Drawing.Point(710, 234)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(49, 37)
        Me.Label377.TabIndex = 112
        Me.Label377.Text = "kJ"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Green
        Me.Label378.Location = New System.Drawing.Point(712, 169)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(33, 37)
        Me.Label378.TabIndex = 110
        Me.Label378.Text = "J"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label379.Location = New System.Drawing.Point(309, 230)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(81, 37)
        Me.Label379.TabIndex = 108
        Me.Label379.Text = "BTU"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label380.Location = New System.Drawing.Point(310, 166)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(70, 37)
        Me.Label380.TabIndex = 106
        Me.Label380.Text = "ft-lb"
        '
        'Button49
        '
        Me.Button49.BackgroundImage = CType(resources.GetObject("Button49.BackgroundImage"), System.Drawing.Image)
        Me.Button49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(297, 117)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(127, 32)
        Me.Button49.TabIndex = 104
        Me.Button49.Text = "Run Conversion"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label381.Location = New System.Drawing.Point(3, 3)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(139, 16)
        Me.Label381.TabIndex = 103
        Me.Label381.Text = "Energy Conversion"
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox43.Controls.Add(Me.GroupBox44)
        Me.GroupBox43.Controls.Add(Me.Label382)
        Me.GroupBox43.Controls.Add(Me.TextBox455)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.ForeColor = System.Drawing.Color.Black
        Me.GroupBox43.Location = New System.Drawing.Point(4, 29)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox43.TabIndex = 102
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "INPUT"
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox44.Controls.Add(Me.RadioButton108)
        Me.GroupBox44.Controls.Add(Me.RadioButton109)
        Me.GroupBox44.Controls.Add(Me.RadioButton111)
        Me.GroupBox44.Controls.Add(Me.RadioButton110)
        Me.GroupBox44.Controls.Add(Me.RadioButton113)
        Me.GroupBox44.Controls.Add(Me.RadioButton112)
        Me.GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox44.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(568, 59)
        Me.GroupBox44.TabIndex = 24
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton108
        '
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton108.Location = New System.Drawing.Point(224, 17)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(120, 19)
        Me.RadioButton108.TabIndex = 6
        Me.RadioButton108.Text = "(kcal) kilocalories"
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'RadioButton109
        '
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton109.Location = New System.Drawing.Point(18, 36)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(174, 19)
        Me.RadioButton109.TabIndex = 4
        Me.RadioButton109.Text = "(BTU) British Thermal Units"
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'RadioButton111
        '
        Me.RadioButton111.AutoSize = True
        Me.RadioButton111.ForeColor = System.Drawing.Color.Green
        Me.RadioButton111.Location = New System.Drawing.Point(425, 36)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(121, 19)
        Me.RadioButton111.TabIndex = 2
        Me.RadioButton111.Text = "(MJ) MegaJoules"
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'RadioButton110
        '
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.Checked = True
        Me.RadioButton110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton110.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(115, 19)
        Me.RadioButton110.TabIndex = 3
        Me.RadioButton110.TabStop = True
        Me.RadioButton110.Text = "(ft-lb) foot-pound"
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'RadioButton113
        '
        Me.RadioButton113.AutoSize = True
        Me.RadioButton113.ForeColor = System.Drawing.Color.Green
        Me.RadioButton113.Location = New System.Drawing.Point(224, 36)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton113.TabIndex = 0
        Me.RadioButton113.Text = "(J) Joules"
        Me.RadioButton113.UseVisualStyleBackColor = True
        '
        'RadioButton112
        '
        Me.RadioButton112.AutoSize = True
        Me.RadioButton112.ForeColor = System.Drawing.Color.Green
        Me.RadioButton112.Location = New System.Drawing.Point(425, 17)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(103, 19)
        Me.RadioButton112.TabIndex = 1
        Me.RadioButton112.Text = "(kJ) kiloJoules"
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(3, 16)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(140, 15)
        Me.Label382.TabIndex = 19
        Me.Label382.Text = "1) Enter an Energy Rate:"
        '
        'TextBox455
        '
        Me.TextBox455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox455.Location = New System.Drawing.Point(22, 35)
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New System.Drawing.Size(143, 20)
        Me.TextBox455.TabIndex = 18
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.LightGray
        Me.TabPage33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage33.Controls.Add(Me.Button51)
        Me.TabPage33.Controls.Add(Me.TextBox456)
        Me.TabPage33.Controls.Add(Me.TextBox457)
        Me.TabPage33.Controls.Add(Me.TextBox458)
        Me.TabPage33.Controls.Add(Me.TextBox459)
        Me.TabPage33.Controls.Add(Me.TextBox460)
        Me.TabPage33.Controls.Add(Me.TextBox461)
        Me.TabPage33.Controls.Add(Me.Label387)
        Me.TabPage33.Controls.Add(Me.Label388)
        Me.TabPage33.Controls.Add(Me.Label389)
        Me.TabPage33.Controls.Add(Me.Label390)
        Me.TabPage33.Controls.Add(Me.Label391)
        Me.TabPage33.Controls.Add(Me.Label392)
        Me.TabPage33.Controls.Add(Me.Label393)
        Me.TabPage33.Controls.Add(Me.Label394)
        Me.TabPage33.Controls.Add(Me.Label395)
        Me.TabPage33.Controls.Add(Me.Label396)
        Me.TabPage33.Controls.Add(Me.Label397)
        Me.TabPage33.Controls.Add(Me.Label398)
        Me.TabPage33.Controls.Add(Me.Button50)
        Me.TabPage33.Controls.Add(Me.Label399)
        Me.TabPage33.Controls.Add(Me.GroupBox45)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(815, 415)
        Me.TabPage33.TabIndex = 11
        Me.TabPage33.Text = "Power"
        '
        'Button51
        '
        Me.Button51.BackgroundImage = CType(resources.GetObject("Button51.BackgroundImage"), System.Drawing.Image)
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(296, 364)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(126, 30)
        Me.Button51.TabIndex = 144
        Me.Button51.Text = "Clear / Reset"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'TextBox456
        '
        Me.TextBox456.BackColor = System.Drawing.Color.Beige
        Me.TextBox456.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox456.Location = New System.Drawing.Point(407, 296)
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.ReadOnly = True
        Me.TextBox456.Size = New System.Drawing.Size(300, 49)
        Me.TextBox456.TabIndex = 136
        Me.TextBox456.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox457
        '
        Me.TextBox457.BackColor = System.Drawing.Color.Beige
        Me.TextBox457.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox457.Location = New System.Drawing.Point(407, 231)
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.ReadOnly = True
        Me.TextBox457.Size = New System.Drawing.Size(300, 49)
        Me.TextBox457.TabIndex = 132
        Me.TextBox457.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox458
        '
        Me.TextBox458.BackColor = System.Drawing.Color.Beige
        Me.TextBox458.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox458.Location = New System.Drawing.Point(407, 167)
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.ReadOnly = True
        Me.TextBox458.Size = New System.Drawing.Size(300, 49)
        Me.TextBox458.TabIndex = 130
        Me.TextBox458.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox459
        '
        Me.TextBox459.BackColor = System.Drawing.Color.Beige
        Me.TextBox459.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox459.Location = New System.Drawing.Point(5, 167)
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.ReadOnly = True
        Me.TextBox459.Size = New System.Drawing.Size(300, 49)
        Me.TextBox459.TabIndex = 126
        Me.TextBox459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox460
        '
        Me.TextBox460.BackColor = System.Drawing.Color.Beige
        Me.TextBox460.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox460.Location = New System.Drawing.Point(5, 296)
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.ReadOnly = True
        Me.TextBox460.Size = New System.Drawing.Size(300, 49)
        Me.TextBox460.TabIndex = 134
        Me.TextBox460.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox461
        '
        Me.TextBox461.BackColor = System.Drawing.Color.Beige
        Me.TextBox461.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox461.Location = New System.Drawing.Point(5, 231)
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.ReadOnly = True
        Me.TextBox461.Size = New System.Drawing.Size(300, 49)
        Me.TextBox461.TabIndex = 128
        Me.TextBox461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.ForeColor = System.Drawing.Color.Green
        Me.Label387.Location = New System.Drawing.Point(718, 332)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(57, 13)
        Me.Label387.TabIndex = 143
        Me.Label387.Text = "MegaWatt"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label388.Location = New System.Drawing.Point(311, 207)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(61, 13)
        Me.Label388.TabIndex = 142
        Me.Label388.Text = "BTU / hour"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.ForeColor = System.Drawing.Color.Green
        Me.Label389.Location = New System.Drawing.Point(718, 270)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(46, 13)
        Me.Label389.TabIndex = 141
        Me.Label389.Text = "kiloWatt"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.ForeColor = System.Drawing.Color.Green
        Me.Label390.Location = New System.Drawing.Point(718, 203)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(30, 13)
        Me.Label390.TabIndex = 140
        Me.Label390.Text = "Watt"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label391.Location = New System.Drawing.Point(309, 270)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(62, 13)
        Me.Label391.TabIndex = 139
        Me.Label391.Text = "horsepower"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label392.Location = New System.Drawing.Point(314, 335)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(80, 13)
        Me.Label392.TabIndex = 138
        Me.Label392.Text = "foot-pound/sec"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.Green
        Me.Label393.Location = New System.Drawing.Point(710, 299)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(74, 37)
        Me.Label393.TabIndex = 137
        Me.Label393.Text = "MW"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label394.Location = New System.Drawing.Point(304, 170)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(99, 37)
        Me.Label394.TabIndex = 135
        Me.Label394.Text = "BTUh"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.ForeColor = System.Drawing.Color.Green
        Me.Label395.Location = New System.Drawing.Point(708, 235)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(64, 37)
        Me.Label395.TabIndex = 133
        Me.Label395.Text = "kW"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.Green
        Me.Label396.Location = New System.Drawing.Point(710, 170)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(48, 37)
        Me.Label396.TabIndex = 131
        Me.Label396.Text = "W"
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label397.Location = New System.Drawing.Point(305, 231)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(53, 37)
        Me.Label397.TabIndex = 129
        Me.Label397.Text = "hp"
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label398.Location = New System.Drawing.Point(306, 299)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(95, 37)
        Me.Label398.TabIndex = 127
        Me.Label398.Text = "ft-lb/s"
        '
        'Button50
        '
        Me.Button50.BackgroundImage = CType(resources.GetObject("Button50.BackgroundImage"), System.Drawing.Image)
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(295, 117)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(127, 32)
        Me.Button50.TabIndex = 125
        Me.Button50.Text = "Run Conversion"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label399.Location = New System.Drawing.Point(1, 3)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(133, 16)
        Me.Label399.TabIndex = 124
        Me.Label399.Text = "Power Conversion"
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox45.Controls.Add(Me.GroupBox46)
        Me.GroupBox45.Controls.Add(Me.Label400)
        Me.GroupBox45.Controls.Add(Me.TextBox462)
        Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.Black
        Me.GroupBox45.Location = New System.Drawing.Point(2, 29)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox45.TabIndex = 123
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "INPUT"
        '
        'GroupBox46
        '
        Me.GroupBox46.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox46.Controls.Add(Me.RadioButton114)
        Me.GroupBox46.Controls.Add(Me.RadioButton115)
        Me.GroupBox46.Controls.Add(Me.RadioButton116)
        Me.GroupBox46.Controls.Add(Me.RadioButton117)
        Me.GroupBox46.Controls.Add(Me.RadioButton118)
        Me.GroupBox46.Controls.Add(Me.RadioButton119)
        Me.GroupBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox46.Location = New System.Drawing.Point(218, 8)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(568, 59)
        Me.GroupBox46.TabIndex = 24
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "2) Select Unit of Measurement for the Input Value:"
        '
        'RadioButton114
        '
        Me.RadioButton114.AutoSize = True
        Me.RadioButton114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton114.Location = New System.Drawing.Point(18, 36)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(115, 19)
        Me.RadioButton114.TabIndex = 6
        Me.RadioButton114.Text = "(hp) horsepower"
        Me.RadioButton114.UseVisualStyleBackColor = True
        '
        'RadioButton115
        '
        Me.RadioButton115.AutoSize = True
        Me.RadioButton115.Checked = True
        Me.RadioButton115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton115.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(129, 19)
        Me.RadioButton115.TabIndex = 4
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.Text = "(BTU-h) BTU / hour"
        Me.RadioButton115.UseVisualStyleBackColor = True
        '
        'RadioButton116
        '
        Me.RadioButton116.AutoSize = True
        Me.RadioButton116.ForeColor = System.Drawing.Color.Green
        Me.RadioButton116.Location = New System.Drawing.Point(408, 36)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(114, 19)
        Me.RadioButton116.TabIndex = 2
        Me.RadioButton116.Text = "(MW) MegaWatt"
        Me.RadioButton116.UseVisualStyleBackColor = True
        '
        'RadioButton117
        '
        Me.RadioButton117.AutoSize = True
        Me.RadioButton117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton117.Location = New System.Drawing.Point(207, 19)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(188, 19)
        Me.RadioButton117.TabIndex = 3
        Me.RadioButton117.Text = "(ft-lb/s) foot-pound per second"
        Me.RadioButton117.UseVisualStyleBackColor = True
        '
        'RadioButton118
        '
        Me.RadioButton118.AutoSize = True
        Me.RadioButton118.ForeColor = System.Drawing.Color.Green
        Me.RadioButton118.Location = New System.Drawing.Point(207, 36)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(182, 19)
        Me.RadioButton118.TabIndex = 0
        Me.RadioButton118.Text = "(W) Watt (Joules per second)"
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'RadioButton119
        '
        Me.RadioButton119.AutoSize = True
        Me.RadioButton119.ForeColor = System.Drawing.Color.Green
    End Sub
End Class
