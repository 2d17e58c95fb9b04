Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImage = CType(resources.GetObject("PictureBox37.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox37.Location = New System.Drawing.Point(289, 336)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox37.TabIndex = 255
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackgroundImage = CType(resources.GetObject("PictureBox38.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox38.Location = New System.Drawing.Point(530, 22)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox38.TabIndex = 256
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImage = CType(resources.GetObject("PictureBox39.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox39.Location = New System.Drawing.Point(426, 336)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox39.TabIndex = 258
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImage = CType(resources.GetObject("PictureBox40.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox40.Location = New System.Drawing.Point(357, 336)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox40.TabIndex = 257
        Me.PictureBox40.TabStop = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(118, 24)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(71, 16)
        Me.Label152.TabIndex = 38
        Me.Label152.Text = "Used for:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label147.Location = New System.Drawing.Point(552, 185)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(118, 13)
        Me.Label147.TabIndex = 32
        Me.Label147.Text = "Large Tube Trailers"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label146.Location = New System.Drawing.Point(347, 185)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(116, 13)
        Me.Label146.TabIndex = 31
        Me.Label146.Text = "Small Tube Trailers"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(214, 185)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(102, 13)
        Me.Label145.TabIndex = 30
        Me.Label145.Text = "12-Pak Cylinders"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label144.Location = New System.Drawing.Point(100, 185)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(97, 13)
        Me.Label144.TabIndex = 29
        Me.Label144.Text = "Single Cylinders"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label127.Location = New System.Drawing.Point(3, 3)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(310, 16)
        Me.Label127.TabIndex = 28
        Me.Label127.Text = "Typical High Pressure Gas Storage Options"
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.White
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Location = New System.Drawing.Point(337, 83)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(139, 99)
        Me.PictureBox28.TabIndex = 26
        Me.PictureBox28.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.White
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Location = New System.Drawing.Point(105, 83)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(87, 99)
        Me.PictureBox26.TabIndex = 24
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.White
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Location = New System.Drawing.Point(216, 83)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(97, 99)
        Me.PictureBox27.TabIndex = 25
        Me.PictureBox27.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.White
        Me.PictureBox29.BackgroundImage = CType(resources.GetObject("PictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Location = New System.Drawing.Point(501, 83)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(223, 99)
        Me.PictureBox29.TabIndex = 27
        Me.PictureBox29.TabStop = False
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.White
        Me.TabPage35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage35.Controls.Add(Me.PictureBox48)
        Me.TabPage35.Controls.Add(Me.PictureBox49)
        Me.TabPage35.Controls.Add(Me.Label158)
        Me.TabPage35.Controls.Add(Me.Label157)
        Me.TabPage35.Controls.Add(Me.PictureBox47)
        Me.TabPage35.Controls.Add(Me.Label156)
        Me.TabPage35.Controls.Add(Me.Label76)
        Me.TabPage35.Controls.Add(Me.Label155)
        Me.TabPage35.Controls.Add(Me.Label150)
        Me.TabPage35.Controls.Add(Me.Label151)
        Me.TabPage35.Controls.Add(Me.Label149)
        Me.TabPage35.Controls.Add(Me.Label266)
        Me.TabPage35.Controls.Add(Me.TextBox373)
        Me.TabPage35.Controls.Add(Me.TextBox374)
        Me.TabPage35.Controls.Add(Me.TextBox375)
        Me.TabPage35.Controls.Add(Me.TextBox376)
        Me.TabPage35.Controls.Add(Me.TextBox377)
        Me.TabPage35.Controls.Add(Me.TextBox378)
        Me.TabPage35.Controls.Add(Me.TextBox379)
        Me.TabPage35.Controls.Add(Me.TextBox380)
        Me.TabPage35.Controls.Add(Me.Label270)
        Me.TabPage35.Controls.Add(Me.TextBox381)
        Me.TabPage35.Controls.Add(Me.TextBox382)
        Me.TabPage35.Controls.Add(Me.Label271)
        Me.TabPage35.Controls.Add(Me.TextBox383)
        Me.TabPage35.Controls.Add(Me.TextBox384)
        Me.TabPage35.Controls.Add(Me.Label211)
        Me.TabPage35.Controls.Add(Me.Label210)
        Me.TabPage35.Controls.Add(Me.Label209)
        Me.TabPage35.Controls.Add(Me.Label180)
        Me.TabPage35.Controls.Add(Me.Label179)
        Me.TabPage35.Controls.Add(Me.Label177)
        Me.TabPage35.Controls.Add(Me.Label176)
        Me.TabPage35.Controls.Add(Me.PictureBox41)
        Me.TabPage35.Controls.Add(Me.PictureBox42)
        Me.TabPage35.Controls.Add(Me.PictureBox43)
        Me.TabPage35.Controls.Add(Me.PictureBox44)
        Me.TabPage35.Controls.Add(Me.PictureBox45)
        Me.TabPage35.Controls.Add(Me.PictureBox46)
        Me.TabPage35.Controls.Add(Me.Label175)
        Me.TabPage35.Controls.Add(Me.Label128)
        Me.TabPage35.Controls.Add(Me.PictureBox31)
        Me.TabPage35.Controls.Add(Me.PictureBox30)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(828, 413)
        Me.TabPage35.TabIndex = 1
        Me.TabPage35.Text = "Low Pressure Gas Storage"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = CType(resources.GetObject("PictureBox48.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox48.Location = New System.Drawing.Point(641, 26)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox48.TabIndex = 266
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImage = CType(resources.GetObject("PictureBox49.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox49.Location = New System.Drawing.Point(573, 26)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox49.TabIndex = 265
        Me.PictureBox49.TabStop = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.DarkRed
        Me.Label158.Location = New System.Drawing.Point(577, 80)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(41, 12)
        Me.Label158.TabIndex = 301
        Me.Label158.Text = "(***note)"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.DarkRed
        Me.Label157.Location = New System.Drawing.Point(647, 80)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(41, 12)
        Me.Label157.TabIndex = 300
        Me.Label157.Text = "(***note)"
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImage = CType(resources.GetObject("PictureBox47.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox47.Location = New System.Drawing.Point(441, 26)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox47.TabIndex = 264
        Me.PictureBox47.TabStop = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.DarkRed
        Me.Label156.Location = New System.Drawing.Point(448, 80)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(41, 12)
        Me.Label156.TabIndex = 299
        Me.Label156.Text = "(***note)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(180, 336)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(360, 12)
        Me.Label76.TabIndex = 298
        Me.Label76.Text = "(Click the Gas Storage Calculator Tab for determining capacities of Specific Tank" & _
            " Sizes)"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.ForeColor = System.Drawing.Color.DarkRed
        Me.Label155.Location = New System.Drawing.Point(6, 216)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(85, 13)
        Me.Label155.TabIndex = 297
        Me.Label155.Text = "(**typical values)"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label150.Location = New System.Drawing.Point(131, 278)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(50, 13)
        Me.Label150.TabIndex = 295
        Me.Label150.Text = "Size (cm)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label151.Location = New System.Drawing.Point(114, 258)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(67, 13)
        Me.Label151.TabIndex = 294
        Me.Label151.Text = "Size (inches)"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label149.Location = New System.Drawing.Point(66, 318)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(115, 13)
        Me.Label149.TabIndex = 293
        Me.Label149.Text = "Design Pressure (BAR)"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label266.Location = New System.Drawing.Point(63, 298)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(118, 13)
        Me.Label266.TabIndex = 291
        Me.Label266.Text = "Design Pressure (PSIG)"
        '
        'TextBox373
        '
        Me.TextBox373.BackColor = System.Drawing.Color.Beige
        Me.TextBox373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox373.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox373.Location = New System.Drawing.Point(184, 315)
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.ReadOnly = True
        Me.TextBox373.Size = New System.Drawing.Size(138, 18)
        Me.TextBox373.TabIndex = 290
        Me.TextBox373.Text = "17"
        Me.TextBox373.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox374
        '
        Me.TextBox374.BackColor = System.Drawing.Color.Beige
        Me.TextBox374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox374.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox374.Location = New System.Drawing.Point(364, 315)
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.ReadOnly = True
        Me.TextBox374.Size = New System.Drawing.Size(254, 18)
        Me.TextBox374.TabIndex = 289
        Me.TextBox374.Text = "17"
        Me.TextBox374.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox375
        '
        Me.TextBox375.BackColor = System.Drawing.Color.Beige
        Me.TextBox375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox375.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox375.Location = New System.Drawing.Point(184, 295)
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.ReadOnly = True
        Me.TextBox375.Size = New System.Drawing.Size(138, 18)
        Me.TextBox375.TabIndex = 287
        Me.TextBox375.Text = "250"
        Me.TextBox375.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox376
        '
        Me.TextBox376.BackColor = System.Drawing.Color.Beige
        Me.TextBox376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox376.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox376.Location = New System.Drawing.Point(364, 295)
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.ReadOnly = True
        Me.TextBox376.Size = New System.Drawing.Size(254, 18)
        Me.TextBox376.TabIndex = 286
        Me.TextBox376.Text = "250"
        Me.TextBox376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox377
        '
        Me.TextBox377.BackColor = System.Drawing.Color.Beige
        Me.TextBox377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox377.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox377.Location = New System.Drawing.Point(184, 275)
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.ReadOnly = True
        Me.TextBox377.Size = New System.Drawing.Size(138, 18)
        Me.TextBox377.TabIndex = 284
        Me.TextBox377.Text = "244 dia x 914"
        Me.TextBox377.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox378
        '
        Me.TextBox378.BackColor = System.Drawing.Color.Beige
        Me.TextBox378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox378.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox378.Location = New System.Drawing.Point(364, 275)
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.ReadOnly = True
        Me.TextBox378.Size = New System.Drawing.Size(254, 18)
        Me.TextBox378.TabIndex = 283
        Me.TextBox378.Text = "305 dia x 1829"
        Me.TextBox378.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox379
        '
        Me.TextBox379.BackColor = System.Drawing.Color.Beige
        Me.TextBox379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox379.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox379.Location = New System.Drawing.Point(184, 255)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.ReadOnly = True
        Me.TextBox379.Size = New System.Drawing.Size(138, 18)
        Me.TextBox379.TabIndex = 281
        Me.TextBox379.Text = "96 dia x 360"
        Me.TextBox379.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox380
        '
        Me.TextBox380.BackColor = System.Drawing.Color.Beige
        Me.TextBox380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox380.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox380.Location = New System.Drawing.Point(364, 255)
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.ReadOnly = True
        Me.TextBox380.Size = New System.Drawing.Size(254, 18)
        Me.TextBox380.TabIndex = 280
        Me.TextBox380.Text = "120 dia x 720"
        Me.TextBox380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label270.Location = New System.Drawing.Point(148, 236)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(32, 13)
        Me.Label270.TabIndex = 279
        Me.Label270.Text = "Liters"
        '
        'TextBox381
        '
        Me.TextBox381.BackColor = System.Drawing.Color.Beige
        Me.TextBox381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox381.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox381.Location = New System.Drawing.Point(184, 235)
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.ReadOnly = True
        Me.TextBox381.Size = New System.Drawing.Size(138, 18)
        Me.TextBox381.TabIndex = 278
        Me.TextBox381.Text = "37,850"
        Me.TextBox381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox382
        '
        Me.TextBox382.BackColor = System.Drawing.Color.Beige
        Me.TextBox382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox382.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox382.Location = New System.Drawing.Point(364, 235)
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.ReadOnly = True
        Me.TextBox382.Size = New System.Drawing.Size(254, 18)
        Me.TextBox382.TabIndex = 277
        Me.TextBox382.Text = "113,550"
        Me.TextBox382.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label271.Location = New System.Drawing.Point(138, 216)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(42, 13)
        Me.Label271.TabIndex = 276
        Me.Label271.Text = "Gallons"
        '
        'TextBox383
        '
        Me.TextBox383.BackColor = System.Drawing.Color.Beige
        Me.TextBox383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox383.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox383.Location = New System.Drawing.Point(184, 215)
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.ReadOnly = True
        Me.TextBox383.Size = New System.Drawing.Size(138, 18)
        Me.TextBox383.TabIndex = 275
        Me.TextBox383.Text = "10,000"
        Me.TextBox383.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox384
        '
        Me.TextBox384.BackColor = System.Drawing.Color.Beige
        Me.TextBox384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox384.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox384.Location = New System.Drawing.Point(364, 215)
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.ReadOnly = True
        Me.TextBox384.Size = New System.Drawing.Size(254, 18)
        Me.TextBox384.TabIndex = 274
        Me.TextBox384.Text = "30,000"
        Me.TextBox384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.DarkRed
        Me.Label211.Location = New System.Drawing.Point(164, 395)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(620, 12)
        Me.Label211.TabIndex = 273
        Me.Label211.Text = "*** Propane, Carbon Dioxide and Ammonia will condense to liquids at upper end of " & _
            "pressure range, the volume estimates above are for Gas Phase only."
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.DarkRed
        Me.Label210.Location = New System.Drawing.Point(168, 380)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(376, 12)
        Me.Label210.TabIndex = 272
        Me.Label210.Text = "** Typical tank sizes range from 100 gallons up to 60,000 gallons (378 Liter to 2" & _
            "27,100 Liter)."
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.DarkRed
        Me.Label209.Location = New System.Drawing.Point(172, 365)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(427, 12)
        Me.Label209.TabIndex = 271
        Me.Label209.Text = "* Board Certified tanks are available for conversion and use with the other indus" & _
            "trial gases listed above. "
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.DarkRed
        Me.Label180.Location = New System.Drawing.Point(172, 350)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(410, 12)
        Me.Label180.TabIndex = 270
        Me.Label180.Text = "* Illustration is for carbon steel, low pressure tanks typically built for Propan" & _
            "e and Ammonia service."
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.DarkRed
        Me.Label179.Location = New System.Drawing.Point(635, 4)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(149, 16)
        Me.Label179.TabIndex = 269
        Me.Label179.Text = "(Gas Phase Storage***)"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label177.Location = New System.Drawing.Point(438, 196)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(123, 13)
        Me.Label177.TabIndex = 268
        Me.Label177.Text = "30,000 gallon tank**"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label176.Location = New System.Drawing.Point(196, 196)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(123, 13)
        Me.Label176.TabIndex = 267
        Me.Label176.Text = "10,000 gallon tank**"
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImage = CType(resources.GetObject("PictureBox41.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox41.Location = New System.Drawing.Point(307, 26)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox41.TabIndex = 261
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImage = CType(resources.GetObject("PictureBox42.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox42.Location = New System.Drawing.Point(105, 26)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox42.TabIndex = 258
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImage = CType(resources.GetObject("PictureBox43.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox43.Location = New System.Drawing.Point(171, 26)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox43.TabIndex = 259
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImage = CType(resources.GetObject("PictureBox44.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox44.Location = New System.Drawing.Point(239, 26)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox44.TabIndex = 260
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImage = CType(resources.GetObject("PictureBox45.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox45.Location = New System.Drawing.Point(375, 26)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox45.TabIndex = 262
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImage = CType(resources.GetObject("PictureBox46.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox46.Location = New System.Drawing.Point(507, 26)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox46.TabIndex = 263
        Me.PictureBox46.TabStop = False
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(31, 28)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(77, 16)
        Me.Label175.TabIndex = 257
        Me.Label175.Text = "Used for*:"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label128.Location = New System.Drawing.Point(3, 3)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(305, 16)
        Me.Label128.TabIndex = 30
        Me.Label128.Text = "Typical Low Pressure Gas Storage Options"
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.White
        Me.PictureBox31.BackgroundImage = CType(resources.GetObject("PictureBox31.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox31.Location = New System.Drawing.Point(364, 95)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(254, 99)
        Me.PictureBox31.TabIndex = 29
        Me.PictureBox31.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.White
        Me.PictureBox30.BackgroundImage = CType(resources.GetObject("PictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.Location = New System.Drawing.Point(184, 95)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(138, 99)
        Me.PictureBox30.TabIndex = 28
        Me.PictureBox30.TabStop = False
        '
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.White
        Me.TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage36.Controls.Add(Me.Label262)
        Me.TabPage36.Controls.Add(Me.Button37)
        Me.TabPage36.Controls.Add(Me.Label143)
        Me.TabPage36.Controls.Add(Me.Label142)
        Me.TabPage36.Controls.Add(Me.Label141)
        Me.TabPage36.Controls.Add(Me.Label140)
        Me.TabPage36.Controls.Add(Me.Label139)
        Me.TabPage36.Controls.Add(Me.GroupBox20)
        Me.TabPage36.Controls.Add(Me.Button36)
        Me.TabPage36.Controls.Add(Me.GroupBox19)
        Me.TabPage36.Controls.Add(Me.GroupBox18)
        Me.TabPage36.Controls.Add(Me.Label129)
        Me.TabPage36.Controls.Add(Me.GroupBox17)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(828, 413)
        Me.TabPage36.TabIndex = 2
        Me.TabPage36.Text = "Gas Storage Calculator"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.DarkRed
        Me.Label262.Location = New System.Drawing.Point(639, 3)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(134, 16)
        Me.Label262.TabIndex = 263
        Me.Label262.Text = "(Gas Phase Storage)"
        '
        'Button37
        '
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(621, 359)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(117, 30)
        Me.Button37.TabIndex = 41
        Me.Button37.Text = "Clear / Reset"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.DarkRed
        Me.Label143.Location = New System.Drawing.Point(328, 75)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(160, 12)
        Me.Label143.TabIndex = 40
        Me.Label143.Text = "See Liquid Storage Tab for Cryogenics"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.DarkRed
        Me.Label142.Location = New System.Drawing.Point(328, 90)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(86, 12)
        Me.Label142.TabIndex = 39
        Me.Label142.Text = "and Liquid Storage.)"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.DarkRed
        Me.Label141.Location = New System.Drawing.Point(327, 60)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(183, 12)
        Me.Label141.TabIndex = 38
        Me.Label141.Text = "(Note - Use for Gaseous Phase Tanks Only,"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(403, 165)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(35, 16)
        Me.Label140.TabIndex = 37
        Me.Label140.Text = "> > >"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(403, 216)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(35, 16)
        Me.Label139.TabIndex = 36
        Me.Label139.Text = "> > >"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label138)
        Me.GroupBox20.Controls.Add(Me.TextBox265)
        Me.GroupBox20.Controls.Add(Me.TextBox264)
        Me.GroupBox20.Controls.Add(Me.TextBox262)
        Me.GroupBox20.Controls.Add(Me.TextBox261)
        Me.GroupBox20.Controls.Add(Me.Label137)
        Me.GroupBox20.Controls.Add(Me.Label136)
        Me.GroupBox20.Controls.Add(Me.Label134)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(555, 50)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(244, 303)
        Me.GroupBox20.TabIndex = 35
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Tank Capacity Results"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label138.Location = New System.Drawing.Point(45, 40)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(108, 13)
        Me.Label138.TabIndex = 13
        Me.Label138.Text = "(Gas Phase Volumes)"
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.Beige
        Me.TextBox265.Location = New System.Drawing.Point(37, 251)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.ReadOnly = True
        Me.TextBox265.Size = New System.Drawing.Size(157, 20)
        Me.TextBox265.TabIndex = 12
        Me.TextBox265.Text = "Nm3"
        Me.TextBox265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.Beige
        Me.TextBox264.Location = New System.Drawing.Point(37, 213)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.ReadOnly = True
        Me.TextBox264.Size = New System.Drawing.Size(157, 20)
        Me.TextBox264.TabIndex = 11
        Me.TextBox264.Text = "SCF"
        Me.TextBox264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.Beige
        Me.TextBox262.Location = New System.Drawing.Point(37, 96)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.ReadOnly = True
        Me.TextBox262.Size = New System.Drawing.Size(157, 20)
        Me.TextBox262.TabIndex = 9
        Me.TextBox262.Text = "Nm3"
        Me.TextBox262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.Beige
        Me.TextBox261.Location = New System.Drawing.Point(37, 62)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.ReadOnly = True
        Me.TextBox261.Size = New System.Drawing.Size(157, 20)
        Me.TextBox261.TabIndex = 8
        Me.TextBox261.Text = "SCF"
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label137.Location = New System.Drawing.Point(40, 185)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(173, 13)
        Me.Label137.TabIndex = 7
        Me.Label137.Text = "(between MAX and MIN Pressures)"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label136.Location = New System.Drawing.Point(6, 170)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(149, 13)
        Me.Label136.TabIndex = 6
        Me.Label136.Text = "Part 2 - Usable Tank Capacity"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label134.Location = New System.Drawing.Point(6, 25)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(140, 13)
        Me.Label134.TabIndex = 5
        Me.Label134.Text = "Part 1 - Total Tank Capacity"
        '
        'Button36
        '
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(333, 183)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(192, 30)
        Me.Button36.TabIndex = 34
        Me.Button36.Text = "Calculate Tank Capacity"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label133)
        Me.GroupBox19.Controls.Add(Me.Label135)
        Me.GroupBox19.Controls.Add(Me.RadioButton28)
        Me.GroupBox19.Controls.Add(Me.RadioButton29)
        Me.GroupBox19.Controls.Add(Me.TextBox260)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(6, 290)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(304, 85)
        Me.GroupBox19.TabIndex = 33
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "3)  Enter Temperature"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label133.Location = New System.Drawing.Point(196, 18)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(70, 13)
        Me.Label133.TabIndex = 6
        Me.Label133.Text = " Select Units:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label135.Location = New System.Drawing.Point(9, 25)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(154, 13)
        Me.Label135.TabIndex = 4
        Me.Label135.Text = "Enter the Ambient Temperature"
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton28.Location = New System.Drawing.Point(199, 52)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton28.TabIndex = 2
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "deg C"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Checked = True
        Me.RadioButton29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton29.Location = New System.Drawing.Point(199, 34)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "deg F"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'TextBox260
        '
        Me.TextBox260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.Location = New System.Drawing.Point(20, 43)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(127, 20)
        Me.TextBox260.TabIndex = 0
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label131)
        Me.GroupBox18.Controls.Add(Me.TextBox259)
        Me.GroupBox18.Controls.Add(Me.Label130)
        Me.GroupBox18.Controls.Add(Me.Label132)
        Me.GroupBox18.Controls.Add(Me.RadioButton24)
        Me.GroupBox18.Controls.Add(Me.RadioButton25)
        Me.GroupBox18.Controls.Add(Me.RadioButton26)
        Me.GroupBox18.Controls.Add(Me.TextBox258)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(304, 122)
        Me.GroupBox18.TabIndex = 32
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "2)  Enter the Max and Min Pressures"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label131.Location = New System.Drawing.Point(6, 67)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(174, 13)
        Me.Label131.TabIndex = 8
        Me.Label131.Text = "Enter the MINIMUM Tank Pressure"
        '
        'TextBox259
        '
        Me.TextBox259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox259.Location = New System.Drawing.Point(21, 83)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(127, 20)
        Me.TextBox259.TabIndex = 7
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label130.Location = New System.Drawing.Point(196, 22)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(70, 13)
        Me.Label130.TabIndex = 6
        Me.Label130.Text = " Select Units:"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label132.Location = New System.Drawing.Point(5, 19)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(177, 13)
        Me.Label132.TabIndex = 4
        Me.Label132.Text = "Enter the MAXIMUM Tank Pressure"
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
    End Sub

#End Region

End Class
