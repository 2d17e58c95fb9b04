Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        'Label608
        '
        Me.Label608.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label608.ForeColor = System.Drawing.Color.Green
        Me.Label608.Location = New System.Drawing.Point(636, 92)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(62, 13)
        Me.Label608.TabIndex = 349
        Me.Label608.Text = "required/kg"
        '
        'TextBox637
        '
        Me.TextBox637.BackColor = System.Drawing.Color.Beige
        Me.TextBox637.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox637.ForeColor = System.Drawing.Color.Green
        Me.TextBox637.Location = New System.Drawing.Point(362, 262)
        Me.TextBox637.Name = "TextBox637"
        Me.TextBox637.ReadOnly = True
        Me.TextBox637.Size = New System.Drawing.Size(65, 20)
        Me.TextBox637.TabIndex = 324
        Me.TextBox637.Text = "49.5"
        Me.TextBox637.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label609
        '
        Me.Label609.AutoSize = True
        Me.Label609.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.ForeColor = System.Drawing.Color.Green
        Me.Label609.Location = New System.Drawing.Point(649, 75)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(34, 13)
        Me.Label609.TabIndex = 348
        Me.Label609.Text = "Air kg"
        '
        'TextBox636
        '
        Me.TextBox636.BackColor = System.Drawing.Color.Beige
        Me.TextBox636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox636.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox636.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox636.Location = New System.Drawing.Point(430, 262)
        Me.TextBox636.Name = "TextBox636"
        Me.TextBox636.ReadOnly = True
        Me.TextBox636.Size = New System.Drawing.Size(65, 20)
        Me.TextBox636.TabIndex = 325
        Me.TextBox636.Text = "3.1"
        Me.TextBox636.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label610
        '
        Me.Label610.AutoSize = True
        Me.Label610.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.ForeColor = System.Drawing.Color.Maroon
        Me.Label610.Location = New System.Drawing.Point(569, 92)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(58, 13)
        Me.Label610.TabIndex = 347
        Me.Label610.Text = "required/lb"
        '
        'Label597
        '
        Me.Label597.AutoSize = True
        Me.Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label597.Location = New System.Drawing.Point(101, 265)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(54, 13)
        Me.Label597.TabIndex = 320
        Me.Label597.Text = "Acetylene"
        '
        'Label611
        '
        Me.Label611.AutoSize = True
        Me.Label611.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label611.ForeColor = System.Drawing.Color.Maroon
        Me.Label611.Location = New System.Drawing.Point(581, 75)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(30, 13)
        Me.Label611.TabIndex = 346
        Me.Label611.Text = "Air lb"
        '
        'TextBox635
        '
        Me.TextBox635.BackColor = System.Drawing.Color.Beige
        Me.TextBox635.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox635.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox635.ForeColor = System.Drawing.Color.Green
        Me.TextBox635.Location = New System.Drawing.Point(498, 262)
        Me.TextBox635.Name = "TextBox635"
        Me.TextBox635.ReadOnly = True
        Me.TextBox635.Size = New System.Drawing.Size(65, 20)
        Me.TextBox635.TabIndex = 326
        Me.TextBox635.Text = "1.4"
        Me.TextBox635.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label606
        '
        Me.Label606.AutoSize = True
        Me.Label606.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label606.ForeColor = System.Drawing.Color.Green
        Me.Label606.Location = New System.Drawing.Point(498, 92)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(62, 13)
        Me.Label606.TabIndex = 345
        Me.Label606.Text = "required/kg"
        '
        'TextBox634
        '
        Me.TextBox634.BackColor = System.Drawing.Color.Beige
        Me.TextBox634.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox634.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox634.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox634.Location = New System.Drawing.Point(566, 240)
        Me.TextBox634.Name = "TextBox634"
        Me.TextBox634.ReadOnly = True
        Me.TextBox634.Size = New System.Drawing.Size(65, 20)
        Me.TextBox634.TabIndex = 319
        Me.TextBox634.Text = "14.8"
        Me.TextBox634.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label607
        '
        Me.Label607.AutoSize = True
        Me.Label607.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.ForeColor = System.Drawing.Color.Green
        Me.Label607.Location = New System.Drawing.Point(501, 75)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(58, 13)
        Me.Label607.TabIndex = 344
        Me.Label607.Text = "Oxygen kg"
        '
        'TextBox633
        '
        Me.TextBox633.BackColor = System.Drawing.Color.Beige
        Me.TextBox633.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox633.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox633.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox633.Location = New System.Drawing.Point(566, 262)
        Me.TextBox633.Name = "TextBox633"
        Me.TextBox633.ReadOnly = True
        Me.TextBox633.Size = New System.Drawing.Size(65, 20)
        Me.TextBox633.TabIndex = 327
        Me.TextBox633.Text = "13.3"
        Me.TextBox633.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label604
        '
        Me.Label604.AutoSize = True
        Me.Label604.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.ForeColor = System.Drawing.Color.Maroon
        Me.Label604.Location = New System.Drawing.Point(431, 92)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(58, 13)
        Me.Label604.TabIndex = 343
        Me.Label604.Text = "required/lb"
        '
        'TextBox632
        '
        Me.TextBox632.BackColor = System.Drawing.Color.Beige
        Me.TextBox632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox632.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox632.ForeColor = System.Drawing.Color.Green
        Me.TextBox632.Location = New System.Drawing.Point(498, 240)
        Me.TextBox632.Name = "TextBox632"
        Me.TextBox632.ReadOnly = True
        Me.TextBox632.Size = New System.Drawing.Size(65, 20)
        Me.TextBox632.TabIndex = 318
        Me.TextBox632.Text = "1.5"
        Me.TextBox632.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label605
        '
        Me.Label605.AutoSize = True
        Me.Label605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.ForeColor = System.Drawing.Color.Maroon
        Me.Label605.Location = New System.Drawing.Point(433, 75)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(59, 13)
        Me.Label605.TabIndex = 342
        Me.Label605.Text = "Oxygen lbs"
        '
        'TextBox631
        '
        Me.TextBox631.BackColor = System.Drawing.Color.Beige
        Me.TextBox631.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox631.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox631.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox631.Location = New System.Drawing.Point(430, 240)
        Me.TextBox631.Name = "TextBox631"
        Me.TextBox631.ReadOnly = True
        Me.TextBox631.Size = New System.Drawing.Size(65, 20)
        Me.TextBox631.TabIndex = 317
        Me.TextBox631.Text = "3.4"
        Me.TextBox631.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label602
        '
        Me.Label602.AutoSize = True
        Me.Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.ForeColor = System.Drawing.Color.Green
        Me.Label602.Location = New System.Drawing.Point(363, 92)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(61, 13)
        Me.Label602.TabIndex = 341
        Me.Label602.Text = "HHV 15.5C"
        '
        'TextBox630
        '
        Me.TextBox630.BackColor = System.Drawing.Color.Beige
        Me.TextBox630.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox630.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox630.ForeColor = System.Drawing.Color.Green
        Me.TextBox630.Location = New System.Drawing.Point(362, 240)
        Me.TextBox630.Name = "TextBox630"
        Me.TextBox630.ReadOnly = True
        Me.TextBox630.Size = New System.Drawing.Size(65, 20)
        Me.TextBox630.TabIndex = 316
        Me.TextBox630.Text = "48.4"
        Me.TextBox630.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label603
        '
        Me.Label603.AutoSize = True
        Me.Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.ForeColor = System.Drawing.Color.Green
        Me.Label603.Location = New System.Drawing.Point(367, 75)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(38, 13)
        Me.Label603.TabIndex = 340
        Me.Label603.Text = "MJ/kg"
        '
        'TextBox629
        '
        Me.TextBox629.BackColor = System.Drawing.Color.Beige
        Me.TextBox629.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox629.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox629.Location = New System.Drawing.Point(294, 240)
        Me.TextBox629.Name = "TextBox629"
        Me.TextBox629.ReadOnly = True
        Me.TextBox629.Size = New System.Drawing.Size(65, 20)
        Me.TextBox629.TabIndex = 315
        Me.TextBox629.Text = "21,041"
        Me.TextBox629.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.ForeColor = System.Drawing.Color.Maroon
        Me.Label601.Location = New System.Drawing.Point(298, 92)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(51, 13)
        Me.Label601.TabIndex = 339
        Me.Label601.Text = "HHV 60F"
        '
        'TextBox628
        '
        Me.TextBox628.BackColor = System.Drawing.Color.Beige
        Me.TextBox628.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox628.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox628.Location = New System.Drawing.Point(226, 240)
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.ReadOnly = True
        Me.TextBox628.Size = New System.Drawing.Size(65, 20)
        Me.TextBox628.TabIndex = 314
        Me.TextBox628.Text = "42.081"
        Me.TextBox628.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label600
        '
        Me.Label600.AutoSize = True
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.ForeColor = System.Drawing.Color.Maroon
        Me.Label600.Location = New System.Drawing.Point(298, 75)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(42, 13)
        Me.Label600.TabIndex = 338
        Me.Label600.Text = "BTU/lb"
        '
        'Label596
        '
        Me.Label596.AutoSize = True
        Me.Label596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label596.Location = New System.Drawing.Point(102, 243)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(54, 13)
        Me.Label596.TabIndex = 312
        Me.Label596.Text = "Propylene"
        '
        'Label599
        '
        Me.Label599.AutoSize = True
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label599.Location = New System.Drawing.Point(233, 92)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(47, 13)
        Me.Label599.TabIndex = 337
        Me.Label599.Text = "Mol. Wt."
        '
        'TextBox627
        '
        Me.TextBox627.BackColor = System.Drawing.Color.Beige
        Me.TextBox627.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox627.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox627.Location = New System.Drawing.Point(566, 218)
        Me.TextBox627.Name = "TextBox627"
        Me.TextBox627.ReadOnly = True
        Me.TextBox627.Size = New System.Drawing.Size(65, 20)
        Me.TextBox627.TabIndex = 311
        Me.TextBox627.Text = "14.8"
        Me.TextBox627.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label598
        '
        Me.Label598.AutoSize = True
        Me.Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label598.Location = New System.Drawing.Point(170, 92)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(41, 13)
        Me.Label598.TabIndex = 336
        Me.Label598.Text = "Symbol"
        '
        'TextBox626
        '
        Me.TextBox626.BackColor = System.Drawing.Color.Beige
        Me.TextBox626.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox626.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox626.ForeColor = System.Drawing.Color.Green
        Me.TextBox626.Location = New System.Drawing.Point(498, 218)
        Me.TextBox626.Name = "TextBox626"
        Me.TextBox626.ReadOnly = True
        Me.TextBox626.Size = New System.Drawing.Size(65, 20)
        Me.TextBox626.TabIndex = 310
        Me.TextBox626.Text = "1.5"
        Me.TextBox626.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox576
        '
        Me.TextBox576.BackColor = System.Drawing.Color.Beige
        Me.TextBox576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox576.Location = New System.Drawing.Point(159, 108)
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.ReadOnly = True
        Me.TextBox576.Size = New System.Drawing.Size(65, 20)
        Me.TextBox576.TabIndex = 265
        Me.TextBox576.Text = "H2"
        Me.TextBox576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox625
        '
        Me.TextBox625.BackColor = System.Drawing.Color.Beige
        Me.TextBox625.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox625.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox625.Location = New System.Drawing.Point(430, 218)
        Me.TextBox625.Name = "TextBox625"
        Me.TextBox625.ReadOnly = True
        Me.TextBox625.Size = New System.Drawing.Size(65, 20)
        Me.TextBox625.TabIndex = 309
        Me.TextBox625.Text = "3.4"
        Me.TextBox625.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox577
        '
        Me.TextBox577.BackColor = System.Drawing.Color.Beige
        Me.TextBox577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox577.Location = New System.Drawing.Point(159, 130)
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.ReadOnly = True
        Me.TextBox577.Size = New System.Drawing.Size(65, 20)
        Me.TextBox577.TabIndex = 273
        Me.TextBox577.Text = "CO"
        Me.TextBox577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox624
        '
        Me.TextBox624.BackColor = System.Drawing.Color.Beige
        Me.TextBox624.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox624.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox624.ForeColor = System.Drawing.Color.Green
        Me.TextBox624.Location = New System.Drawing.Point(362, 218)
        Me.TextBox624.Name = "TextBox624"
        Me.TextBox624.ReadOnly = True
        Me.TextBox624.Size = New System.Drawing.Size(65, 20)
        Me.TextBox624.TabIndex = 308
        Me.TextBox624.Text = "49.7"
        Me.TextBox624.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox578
        '
        Me.TextBox578.BackColor = System.Drawing.Color.Beige
        Me.TextBox578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox578.Location = New System.Drawing.Point(159, 152)
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.ReadOnly = True
        Me.TextBox578.Size = New System.Drawing.Size(65, 20)
        Me.TextBox578.TabIndex = 281
        Me.TextBox578.Text = "CH4"
        Me.TextBox578.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox623
        '
        Me.TextBox623.BackColor = System.Drawing.Color.Beige
        Me.TextBox623.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox623.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox623.Location = New System.Drawing.Point(294, 218)
        Me.TextBox623.Name = "TextBox623"
        Me.TextBox623.ReadOnly = True
        Me.TextBox623.Size = New System.Drawing.Size(65, 20)
        Me.TextBox623.TabIndex = 307
        Me.TextBox623.Text = "21,644"
        Me.TextBox623.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox579
        '
        Me.TextBox579.BackColor = System.Drawing.Color.Beige
        Me.TextBox579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox579.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox579.Location = New System.Drawing.Point(159, 174)
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.ReadOnly = True
        Me.TextBox579.Size = New System.Drawing.Size(65, 20)
        Me.TextBox579.TabIndex = 289
        Me.TextBox579.Text = "C2H6"
        Me.TextBox579.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox622
        '
        Me.TextBox622.BackColor = System.Drawing.Color.Beige
        Me.TextBox622.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox622.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox622.Location = New System.Drawing.Point(226, 218)
        Me.TextBox622.Name = "TextBox622"
        Me.TextBox622.ReadOnly = True
        Me.TextBox622.Size = New System.Drawing.Size(65, 20)
        Me.TextBox622.TabIndex = 306
        Me.TextBox622.Text = "28.054"
        Me.TextBox622.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox580
        '
        Me.TextBox580.BackColor = System.Drawing.Color.Beige
        Me.TextBox580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox580.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox580.Location = New System.Drawing.Point(159, 196)
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.ReadOnly = True
        Me.TextBox580.Size = New System.Drawing.Size(65, 20)
        Me.TextBox580.TabIndex = 297
        Me.TextBox580.Text = "C3H8"
        Me.TextBox580.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label595
        '
        Me.Label595.AutoSize = True
        Me.Label595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label595.Location = New System.Drawing.Point(108, 221)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(48, 13)
        Me.Label595.TabIndex = 304
        Me.Label595.Text = "Ethylene"
        '
        'TextBox581
        '
        Me.TextBox581.BackColor = System.Drawing.Color.Beige
        Me.TextBox581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox581.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox581.Location = New System.Drawing.Point(159, 218)
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.ReadOnly = True
        Me.TextBox581.Size = New System.Drawing.Size(65, 20)
        Me.TextBox581.TabIndex = 305
        Me.TextBox581.Text = "C2H4"
        Me.TextBox581.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox621
        '
        Me.TextBox621.BackColor = System.Drawing.Color.Beige
        Me.TextBox621.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox621.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox621.Location = New System.Drawing.Point(566, 196)
        Me.TextBox621.Name = "TextBox621"
        Me.TextBox621.ReadOnly = True
        Me.TextBox621.Size = New System.Drawing.Size(65, 20)
        Me.TextBox621.TabIndex = 303
        Me.TextBox621.Text = "15.7"
        Me.TextBox621.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox582
        '
        Me.TextBox582.BackColor = System.Drawing.Color.Beige
        Me.TextBox582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox582.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox582.Location = New System.Drawing.Point(159, 240)
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.ReadOnly = True
        Me.TextBox582.Size = New System.Drawing.Size(65, 20)
        Me.TextBox582.TabIndex = 313
        Me.TextBox582.Text = "C3H6"
        Me.TextBox582.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox620
        '
        Me.TextBox620.BackColor = System.Drawing.Color.Beige
        Me.TextBox620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox620.ForeColor = System.Drawing.Color.Green
        Me.TextBox620.Location = New System.Drawing.Point(498, 196)
        Me.TextBox620.Name = "TextBox620"
        Me.TextBox620.ReadOnly = True
        Me.TextBox620.Size = New System.Drawing.Size(65, 20)
        Me.TextBox620.TabIndex = 302
        Me.TextBox620.Text = "1.6"
        Me.TextBox620.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox583
        '
        Me.TextBox583.BackColor = System.Drawing.Color.Beige
        Me.TextBox583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox583.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox583.Location = New System.Drawing.Point(159, 262)
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.ReadOnly = True
        Me.TextBox583.Size = New System.Drawing.Size(65, 20)
        Me.TextBox583.TabIndex = 321
        Me.TextBox583.Text = "C2H2"
        Me.TextBox583.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox619
        '
        Me.TextBox619.BackColor = System.Drawing.Color.Beige
        Me.TextBox619.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox619.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox619.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox619.Location = New System.Drawing.Point(430, 196)
        Me.TextBox619.Name = "TextBox619"
        Me.TextBox619.ReadOnly = True
        Me.TextBox619.Size = New System.Drawing.Size(65, 20)
        Me.TextBox619.TabIndex = 301
        Me.TextBox619.Text = "3.6"
        Me.TextBox619.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label590
        '
        Me.Label590.AutoSize = True
        Me.Label590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label590.Location = New System.Drawing.Point(103, 111)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(53, 13)
        Me.Label590.TabIndex = 264
        Me.Label590.Text = "Hydrogen"
        '
        'TextBox618
        '
        Me.TextBox618.BackColor = System.Drawing.Color.Beige
        Me.TextBox618.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox618.ForeColor = System.Drawing.Color.Green
        Me.TextBox618.Location = New System.Drawing.Point(362, 196)
        Me.TextBox618.Name = "TextBox618"
        Me.TextBox618.ReadOnly = True
        Me.TextBox618.Size = New System.Drawing.Size(65, 20)
        Me.TextBox618.TabIndex = 300
        Me.TextBox618.Text = "49.8"
        Me.TextBox618.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox584
        '
        Me.TextBox584.BackColor = System.Drawing.Color.Beige
        Me.TextBox584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox584.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox584.Location = New System.Drawing.Point(226, 108)
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.ReadOnly = True
        Me.TextBox584.Size = New System.Drawing.Size(65, 20)
        Me.TextBox584.TabIndex = 266
        Me.TextBox584.Text = "2.016"
        Me.TextBox584.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox617
        '
        Me.TextBox617.BackColor = System.Drawing.Color.Beige
        Me.TextBox617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox617.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox617.Location = New System.Drawing.Point(294, 196)
        Me.TextBox617.Name = "TextBox617"
        Me.TextBox617.ReadOnly = True
        Me.TextBox617.Size = New System.Drawing.Size(65, 20)
        Me.TextBox617.TabIndex = 299
        Me.TextBox617.Text = "21,661"
        Me.TextBox617.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox585
        '
        Me.TextBox585.BackColor = System.Drawing.Color.Beige
        Me.TextBox585.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox585.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox585.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox585.Location = New System.Drawing.Point(294, 108)
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.ReadOnly = True
        Me.TextBox585.Size = New System.Drawing.Size(65, 20)
        Me.TextBox585.TabIndex = 267
        Me.TextBox585.Text = "61,100"
        Me.TextBox585.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox616
        '
        Me.TextBox616.BackColor = System.Drawing.Color.Beige
        Me.TextBox616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox616.Location = New System.Drawing.Point(226, 196)
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.ReadOnly = True
        Me.TextBox616.Size = New System.Drawing.Size(65, 20)
        Me.TextBox616.TabIndex = 298
        Me.TextBox616.Text = "44.097"
        Me.TextBox616.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox586
        '
        Me.TextBox586.BackColor = System.Drawing.Color.Beige
        Me.TextBox586.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox586.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox586.ForeColor = System.Drawing.Color.Green
        Me.TextBox586.Location = New System.Drawing.Point(362, 108)
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.ReadOnly = True
        Me.TextBox586.Size = New System.Drawing.Size(65, 20)
        Me.TextBox586.TabIndex = 268
        Me.TextBox586.Text = "140.5"
        Me.TextBox586.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label594
        '
        Me.Label594.AutoSize = True
        Me.Label594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label594.Location = New System.Drawing.Point(109, 199)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(47, 13)
        Me.Label594.TabIndex = 296
        Me.Label594.Text = "Propane"
        '
        'TextBox587
        '
        Me.TextBox587.BackColor = System.Drawing.Color.Beige
        Me.TextBox587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox587.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox587.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox587.Location = New System.Drawing.Point(430, 108)
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.ReadOnly = True
        Me.TextBox587.Size = New System.Drawing.Size(65, 20)
        Me.TextBox587.TabIndex = 269
        Me.TextBox587.Text = "7.9"
        Me.TextBox587.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox615
        '
        Me.TextBox615.BackColor = System.Drawing.Color.Beige
        Me.TextBox615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox615.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox615.Location = New System.Drawing.Point(566, 174)
        Me.TextBox615.Name = "TextBox615"
        Me.TextBox615.ReadOnly = True
        Me.TextBox615.Size = New System.Drawing.Size(65, 20)
        Me.TextBox615.TabIndex = 295
        Me.TextBox615.Text = "16.1"
        Me.TextBox615.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox588
        '
        Me.TextBox588.BackColor = System.Drawing.Color.Beige
        Me.TextBox588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox588.ForeColor = System.Drawing.Color.Green
        Me.TextBox588.Location = New System.Drawing.Point(635, 262)
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.ReadOnly = True
        Me.TextBox588.Size = New System.Drawing.Size(65, 20)
        Me.TextBox588.TabIndex = 335
        Me.TextBox588.Text = "6.0"
        Me.TextBox588.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox614
        '
        Me.TextBox614.BackColor = System.Drawing.Color.Beige
        Me.TextBox614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox614.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox614.ForeColor = System.Drawing.Color.Green
        Me.TextBox614.Location = New System.Drawing.Point(498, 174)
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.ReadOnly = True
        Me.TextBox614.Size = New System.Drawing.Size(65, 20)
        Me.TextBox614.TabIndex = 294
        Me.TextBox614.Text = "1.7"
        Me.TextBox614.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox589
        '
        Me.TextBox589.BackColor = System.Drawing.Color.Beige
        Me.TextBox589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox589.ForeColor = System.Drawing.Color.Green
        Me.TextBox589.Location = New System.Drawing.Point(498, 108)
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.ReadOnly = True
        Me.TextBox589.Size = New System.Drawing.Size(65, 20)
        Me.TextBox589.TabIndex = 270
        Me.TextBox589.Text = "3.6"
        Me.TextBox589.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox613
        '
        Me.TextBox613.BackColor = System.Drawing.Color.Beige
        Me.TextBox613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox613.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox613.Location = New System.Drawing.Point(430, 174)
        Me.TextBox613.Name = "TextBox613"
        Me.TextBox613.ReadOnly = True
        Me.TextBox613.Size = New System.Drawing.Size(65, 20)
        Me.TextBox613.TabIndex = 293
        Me.TextBox613.Text = "3.7"
        Me.TextBox613.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox590
        '
        Me.TextBox590.BackColor = System.Drawing.Color.Beige
        Me.TextBox590.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox590.ForeColor = System.Drawing.Color.Green
        Me.TextBox590.Location = New System.Drawing.Point(635, 240)
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.ReadOnly = True
        Me.TextBox590.Size = New System.Drawing.Size(65, 20)
        Me.TextBox590.TabIndex = 334
        Me.TextBox590.Text = "6.7"
        Me.TextBox590.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox612
        '
        Me.TextBox612.BackColor = System.Drawing.Color.Beige
        Me.TextBox612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox612.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox612.ForeColor = System.Drawing.Color.Green
        Me.TextBox612.Location = New System.Drawing.Point(362, 174)
        Me.TextBox612.Name = "TextBox612"
        Me.TextBox612.ReadOnly = True
        Me.TextBox612.Size = New System.Drawing.Size(65, 20)
        Me.TextBox612.TabIndex = 292
        Me.TextBox612.Text = "51.3"
        Me.TextBox612.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox591
        '
        Me.TextBox591.BackColor = System.Drawing.Color.Beige
        Me.TextBox591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox591.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox591.Location = New System.Drawing.Point(566, 108)
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.ReadOnly = True
        Me.TextBox591.Size = New System.Drawing.Size(65, 20)
        Me.TextBox591.TabIndex = 271
        Me.TextBox591.Text = "34.3"
        Me.TextBox591.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox611
        '
        Me.TextBox611.BackColor = System.Drawing.Color.Beige
        Me.TextBox611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox611.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox611.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox611.Location = New System.Drawing.Point(294, 174)
        Me.TextBox611.Name = "TextBox611"
        Me.TextBox611.ReadOnly = True
        Me.TextBox611.Size = New System.Drawing.Size(65, 20)
        Me.TextBox611.TabIndex = 291
        Me.TextBox611.Text = "22,320"
        Me.TextBox611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label591.Location = New System.Drawing.Point(66, 133)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(90, 13)
        Me.Label591.TabIndex = 272
        Me.Label591.Text = "Carbon Monoxide"
        '
        'TextBox610
        '
        Me.TextBox610.BackColor = System.Drawing.Color.Beige
        Me.TextBox610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox610.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox610.Location = New System.Drawing.Point(226, 174)
        Me.TextBox610.Name = "TextBox610"
        Me.TextBox610.ReadOnly = True
        Me.TextBox610.Size = New System.Drawing.Size(65, 20)
        Me.TextBox610.TabIndex = 290
        Me.TextBox610.Text = "30.070"
        Me.TextBox610.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox592
        '
        Me.TextBox592.BackColor = System.Drawing.Color.Beige
        Me.TextBox592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox592.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox592.ForeColor = System.Drawing.Color.Green
        Me.TextBox592.Location = New System.Drawing.Point(635, 218)
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.ReadOnly = True
        Me.TextBox592.Size = New System.Drawing.Size(65, 20)
        Me.TextBox592.TabIndex = 333
        Me.TextBox592.Text = "6.7"
        Me.TextBox592.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label593
        '
        Me.Label593.AutoSize = True
        Me.Label593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label593.Location = New System.Drawing.Point(115, 177)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(41, 13)
        Me.Label593.TabIndex = 288
        Me.Label593.Text = "Ethane"
        '
        'TextBox593
        '
        Me.TextBox593.BackColor = System.Drawing.Color.Beige
        Me.TextBox593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox593.Location = New System.Drawing.Point(226, 130)
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.ReadOnly = True
        Me.TextBox593.Size = New System.Drawing.Size(65, 20)
        Me.TextBox593.TabIndex = 274
        Me.TextBox593.Text = "28.010"
        Me.TextBox593.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox609
        '
        Me.TextBox609.BackColor = System.Drawing.Color.Beige
        Me.TextBox609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox609.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox609.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox609.Location = New System.Drawing.Point(566, 152)
        Me.TextBox609.Name = "TextBox609"
        Me.TextBox609.ReadOnly = True
        Me.TextBox609.Size = New System.Drawing.Size(65, 20)
        Me.TextBox609.TabIndex = 287
        Me.TextBox609.Text = "17.3"
        Me.TextBox609.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox594
        '
        Me.TextBox594.BackColor = System.Drawing.Color.Beige
        Me.TextBox594.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox594.ForeColor = System.Drawing.Color.Green
        Me.TextBox594.Location = New System.Drawing.Point(635, 196)
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.ReadOnly = True
        Me.TextBox594.Size = New System.Drawing.Size(65, 20)
        Me.TextBox594.TabIndex = 332
        Me.TextBox594.Text = "7.1"
        Me.TextBox594.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox608
        '
        Me.TextBox608.BackColor = System.Drawing.Color.Beige
        Me.TextBox608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox608.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox608.ForeColor = System.Drawing.Color.Green
        Me.TextBox608.Location = New System.Drawing.Point(498, 152)
        Me.TextBox608.Name = "TextBox608"
        Me.TextBox608.ReadOnly = True
        Me.TextBox608.Size = New System.Drawing.Size(65, 20)
        Me.TextBox608.TabIndex = 286
        Me.TextBox608.Text = "1.8"
        Me.TextBox608.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox595
        '
        Me.TextBox595.BackColor = System.Drawing.Color.Beige
        Me.TextBox595.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox595.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox595.Location = New System.Drawing.Point(294, 130)
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.ReadOnly = True
        Me.TextBox595.Size = New System.Drawing.Size(65, 20)
        Me.TextBox595.TabIndex = 275
        Me.TextBox595.Text = "4,347"
        Me.TextBox595.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox607
        '
        Me.TextBox607.BackColor = System.Drawing.Color.Beige
        Me.TextBox607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox607.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox607.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox607.Location = New System.Drawing.Point(430, 152)
        Me.TextBox607.Name = "TextBox607"
        Me.TextBox607.ReadOnly = True
        Me.TextBox607.Size = New System.Drawing.Size(65, 20)
        Me.TextBox607.TabIndex = 285
        Me.TextBox607.Text = "4.0"
        Me.TextBox607.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox596
        '
        Me.TextBox596.BackColor = System.Drawing.Color.Beige
        Me.TextBox596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox596.ForeColor = System.Drawing.Color.Green
        Me.TextBox596.Location = New System.Drawing.Point(362, 130)
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.ReadOnly = True
        Me.TextBox596.Size = New System.Drawing.Size(65, 20)
        Me.TextBox596.TabIndex = 276
        Me.TextBox596.Text = "10.0"
        Me.TextBox596.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox606
        '
        Me.TextBox606.BackColor = System.Drawing.Color.Beige
        Me.TextBox606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox606.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox606.ForeColor = System.Drawing.Color.Green
        Me.TextBox606.Location = New System.Drawing.Point(362, 152)
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.ReadOnly = True
        Me.TextBox606.Size = New System.Drawing.Size(65, 20)
        Me.TextBox606.TabIndex = 284
        Me.TextBox606.Text = "54.9"
        Me.TextBox606.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox597
        '
        Me.TextBox597.BackColor = System.Drawing.Color.Beige
        Me.TextBox597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox597.ForeColor = System.Drawing.Color.Green
        Me.TextBox597.Location = New System.Drawing.Point(635, 174)
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.ReadOnly = True
        Me.TextBox597.Size = New System.Drawing.Size(65, 20)
        Me.TextBox597.TabIndex = 331
        Me.TextBox597.Text = "7.3"
        Me.TextBox597.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox605
        '
        Me.TextBox605.BackColor = System.Drawing.Color.Beige
        Me.TextBox605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox605.ForeColor = System.Drawing.Color.Green
        Me.TextBox605.Location = New System.Drawing.Point(635, 108)
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.ReadOnly = True
        Me.TextBox605.Size = New System.Drawing.Size(65, 20)
        Me.TextBox605.TabIndex = 328
        Me.TextBox605.Text = "15.6"
        Me.TextBox605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox598
        '
        Me.TextBox598.BackColor = System.Drawing.Color.Beige
        Me.TextBox598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox598.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox598.Location = New System.Drawing.Point(430, 130)
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.ReadOnly = True
        Me.TextBox598.Size = New System.Drawing.Size(65, 20)
        Me.TextBox598.TabIndex = 277
        Me.TextBox598.Text = "0.6"
        Me.TextBox598.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox604
        '
        Me.TextBox604.BackColor = System.Drawing.Color.Beige
        Me.TextBox604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox604.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox604.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox604.Location = New System.Drawing.Point(294, 152)
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.ReadOnly = True
        Me.TextBox604.Size = New System.Drawing.Size(65, 20)
        Me.TextBox604.TabIndex = 283
        Me.TextBox604.Text = "23,879"
        Me.TextBox604.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox599
        '
        Me.TextBox599.BackColor = System.Drawing.Color.Beige
        Me.TextBox599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox599.ForeColor = System.Drawing.Color.Green
        Me.TextBox599.Location = New System.Drawing.Point(498, 130)
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.ReadOnly = True
        Me.TextBox599.Size = New System.Drawing.Size(65, 20)
        Me.TextBox599.TabIndex = 278
        Me.TextBox599.Text = "0.3"
        Me.TextBox599.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox603
        '
        Me.TextBox603.BackColor = System.Drawing.Color.Beige
        Me.TextBox603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox603.Location = New System.Drawing.Point(226, 152)
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.ReadOnly = True
        Me.TextBox603.Size = New System.Drawing.Size(65, 20)
        Me.TextBox603.TabIndex = 282
        Me.TextBox603.Text = "16.043"
        Me.TextBox603.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox600
        '
        Me.TextBox600.BackColor = System.Drawing.Color.Beige
        Me.TextBox600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox600.ForeColor = System.Drawing.Color.Green
    End Sub
End Class
