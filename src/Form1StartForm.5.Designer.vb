Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(65, 18)
        Me.TextBox97.TabIndex = 109
        Me.TextBox97.Text = "none"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.Beige
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(426, 365)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(65, 18)
        Me.TextBox98.TabIndex = 108
        Me.TextBox98.Text = "none"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.Beige
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(290, 191)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(65, 20)
        Me.TextBox37.TabIndex = 34
        Me.TextBox37.Text = "-320.36"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.Beige
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(358, 365)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(65, 18)
        Me.TextBox99.TabIndex = 107
        Me.TextBox99.Text = "none"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.Beige
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(358, 191)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(65, 20)
        Me.TextBox36.TabIndex = 35
        Me.TextBox36.Text = "-302.55"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.Beige
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(290, 365)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(65, 18)
        Me.TextBox100.TabIndex = 106
        Me.TextBox100.Text = "none"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.Beige
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(426, 191)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(65, 20)
        Me.TextBox35.TabIndex = 36
        Me.TextBox35.Text = "-423.00"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.Beige
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(494, 191)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(65, 20)
        Me.TextBox34.TabIndex = 37
        Me.TextBox34.Text = "-452.10"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkRed
        Me.Label29.Location = New System.Drawing.Point(189, 368)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 104
        Me.Label29.Text = "Odor"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.Beige
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(562, 191)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(65, 20)
        Me.TextBox33.TabIndex = 38
        Me.TextBox33.Text = "-109.35"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.Beige
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(630, 345)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(65, 18)
        Me.TextBox88.TabIndex = 103
        Me.TextBox88.Text = "none"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.Beige
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(630, 191)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(65, 20)
        Me.TextBox32.TabIndex = 39
        Me.TextBox32.Text = "-259.00"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.Beige
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(562, 345)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(65, 18)
        Me.TextBox89.TabIndex = 102
        Me.TextBox89.Text = "none"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkRed
        Me.Label21.Location = New System.Drawing.Point(27, 217)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(194, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Heat of Vaporization (Enthalpy, BTU/lb)"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.Beige
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(494, 345)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(65, 18)
        Me.TextBox90.TabIndex = 101
        Me.TextBox90.Text = "none"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.Beige
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(426, 345)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(65, 18)
        Me.TextBox91.TabIndex = 100
        Me.TextBox91.Text = "none"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.Beige
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(290, 213)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(65, 20)
        Me.TextBox44.TabIndex = 42
        Me.TextBox44.Text = "85.6"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.Beige
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(358, 345)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(65, 18)
        Me.TextBox92.TabIndex = 99
        Me.TextBox92.Text = "none"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.Beige
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(358, 213)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(65, 20)
        Me.TextBox43.TabIndex = 43
        Me.TextBox43.Text = "70.1"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.Beige
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(290, 345)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(65, 18)
        Me.TextBox93.TabIndex = 98
        Me.TextBox93.Text = "none"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.Beige
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(426, 213)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(65, 20)
        Me.TextBox42.TabIndex = 44
        Me.TextBox42.Text = "191.7"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.Beige
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(494, 213)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(65, 20)
        Me.TextBox41.TabIndex = 45
        Me.TextBox41.Text = "9.0"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkRed
        Me.Label28.Location = New System.Drawing.Point(188, 348)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 13)
        Me.Label28.TabIndex = 96
        Me.Label28.Text = "Color"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Beige
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(562, 213)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(65, 20)
        Me.TextBox40.TabIndex = 46
        Me.TextBox40.Text = "246.6"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.Beige
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(630, 323)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(65, 20)
        Me.TextBox81.TabIndex = 95
        Me.TextBox81.Text = "0.0197"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.Beige
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(630, 213)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(65, 20)
        Me.TextBox39.TabIndex = 47
        Me.TextBox39.Text = "219.2"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.Beige
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(562, 323)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(65, 20)
        Me.TextBox82.TabIndex = 94
        Me.TextBox82.Text = "0.0097"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkRed
        Me.Label22.Location = New System.Drawing.Point(109, 239)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 13)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Critical Pressure (psia)"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.Beige
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(494, 323)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(65, 20)
        Me.TextBox83.TabIndex = 93
        Me.TextBox83.Text = "0.0906"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.Beige
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(426, 323)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(65, 20)
        Me.TextBox84.TabIndex = 92
        Me.TextBox84.Text = "0.1081"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.Beige
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(290, 235)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(65, 20)
        Me.TextBox51.TabIndex = 50
        Me.TextBox51.Text = "492.9"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.Beige
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(358, 323)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(65, 20)
        Me.TextBox85.TabIndex = 91
        Me.TextBox85.Text = "0.0104"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.Beige
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(358, 235)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(65, 20)
        Me.TextBox50.TabIndex = 51
        Me.TextBox50.Text = "710.4"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.Beige
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(290, 323)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(65, 20)
        Me.TextBox86.TabIndex = 90
        Me.TextBox86.Text = "0.0150"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.Beige
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(426, 235)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(65, 20)
        Me.TextBox49.TabIndex = 52
        Me.TextBox49.Text = "190.8"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.Beige
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(494, 235)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(65, 20)
        Me.TextBox48.TabIndex = 53
        Me.TextBox48.Text = "33.2"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkRed
        Me.Label27.Location = New System.Drawing.Point(5, 327)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(217, 13)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "Thermal Conductivity (80 deg F, BTU/ft-hr-F)"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.Beige
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(562, 235)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(65, 20)
        Me.TextBox47.TabIndex = 54
        Me.TextBox47.Text = "1071.6"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.Beige
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(630, 235)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(65, 20)
        Me.TextBox46.TabIndex = 55
        Me.TextBox46.Text = "676.2"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkRed
        Me.Label23.Location = New System.Drawing.Point(82, 261)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(137, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Critical Temperature (deg F)"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.Beige
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(290, 257)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(65, 20)
        Me.TextBox58.TabIndex = 58
        Me.TextBox58.Text = "-232.40"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.Beige
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(358, 257)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(65, 20)
        Me.TextBox57.TabIndex = 59
        Me.TextBox57.Text = "-188.12"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.Beige
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(426, 257)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(65, 20)
        Me.TextBox56.TabIndex = 60
        Me.TextBox56.Text = "-399.96"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.Beige
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(494, 257)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(65, 20)
        Me.TextBox55.TabIndex = 61
        Me.TextBox55.Text = "-450.31"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkRed
        Me.Label26.Location = New System.Drawing.Point(10, 305)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(209, 13)
        Me.Label26.TabIndex = 80
        Me.Label26.Text = "Viscosity Coefficient (Micropoise, 32 deg F)"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.Beige
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(562, 257)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(65, 20)
        Me.TextBox54.TabIndex = 62
        Me.TextBox54.Text = "87.8"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.Beige
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(630, 279)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(65, 20)
        Me.TextBox60.TabIndex = 71
        Me.TextBox60.Text = "8.53"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.Beige
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(630, 257)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(65, 20)
        Me.TextBox53.TabIndex = 63
        Me.TextBox53.Text = "-123.9"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.Beige
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(562, 279)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(65, 20)
        Me.TextBox61.TabIndex = 70
        Me.TextBox61.Text = "8.92"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkRed
        Me.Label24.Location = New System.Drawing.Point(-4, 283)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(230, 13)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "SpecificHeat,BTU/Lbmol-F(Cmp,70deg F,1atm)"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.Beige
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(494, 279)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(65, 20)
        Me.TextBox62.TabIndex = 69
        Me.TextBox62.Text = "4.97"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.Beige
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(426, 279)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(65, 20)
        Me.TextBox63.TabIndex = 68
        Me.TextBox63.Text = "6.87"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Beige
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(290, 279)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(65, 20)
        Me.TextBox65.TabIndex = 66
        Me.TextBox65.Text = "6.97"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.Beige
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(358, 279)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(65, 20)
        Me.TextBox64.TabIndex = 67
        Me.TextBox64.Text = "4.98"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage45
        '
        Me.TabPage45.BackColor = System.Drawing.Color.LightGray
        Me.TabPage45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage45.Controls.Add(Me.Panel32)
        Me.TabPage45.Controls.Add(Me.PictureBox111)
        Me.TabPage45.Controls.Add(Me.PictureBox112)
        Me.TabPage45.Controls.Add(Me.PictureBox110)
        Me.TabPage45.Controls.Add(Me.PictureBox109)
        Me.TabPage45.Controls.Add(Me.PictureBox108)
        Me.TabPage45.Controls.Add(Me.PictureBox107)
        Me.TabPage45.Controls.Add(Me.PictureBox105)
        Me.TabPage45.Controls.Add(Me.PictureBox106)
        Me.TabPage45.Controls.Add(Me.PictureBox104)
        Me.TabPage45.Controls.Add(Me.PictureBox103)
        Me.TabPage45.Controls.Add(Me.PictureBox102)
        Me.TabPage45.Controls.Add(Me.PictureBox101)
        Me.TabPage45.Controls.Add(Me.PictureBox100)
        Me.TabPage45.Controls.Add(Me.PictureBox99)
        Me.TabPage45.Controls.Add(Me.PictureBox98)
        Me.TabPage45.Controls.Add(Me.PictureBox97)
        Me.TabPage45.Controls.Add(Me.PictureBox96)
        Me.TabPage45.Controls.Add(Me.Label613)
        Me.TabPage45.Controls.Add(Me.PictureBox87)
        Me.TabPage45.Controls.Add(Me.PictureBox88)
        Me.TabPage45.Controls.Add(Me.PictureBox89)
        Me.TabPage45.Controls.Add(Me.PictureBox90)
        Me.TabPage45.Controls.Add(Me.PictureBox91)
        Me.TabPage45.Controls.Add(Me.PictureBox92)
        Me.TabPage45.Controls.Add(Me.PictureBox93)
        Me.TabPage45.Controls.Add(Me.PictureBox94)
        Me.TabPage45.Controls.Add(Me.PictureBox95)
        Me.TabPage45.Location = New System.Drawing.Point(4, 22)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage45.Size = New System.Drawing.Size(841, 439)
        Me.TabPage45.TabIndex = 2
        Me.TabPage45.Text = "Chemical Safety"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Silver
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.Label513)
        Me.Panel32.Controls.Add(Me.Button94)
        Me.Panel32.Controls.Add(Me.Panel31)
        Me.Panel32.Controls.Add(Me.Button93)
        Me.Panel32.Location = New System.Drawing.Point(187, 261)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(454, 167)
        Me.Panel32.TabIndex = 282
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label513.Location = New System.Drawing.Point(99, 2)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(244, 12)
        Me.Label513.TabIndex = 281
        Me.Label513.Text = "< Scroll the Enlarged Indicator Signage Views >"
        '
        'Button94
        '
        Me.Button94.BackgroundImage = CType(resources.GetObject("Button94.BackgroundImage"), System.Drawing.Image)
        Me.Button94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.White
        Me.Button94.Location = New System.Drawing.Point(5, 14)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(51, 142)
        Me.Button94.TabIndex = 280
        Me.Button94.Text = ">>"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.PictureBox113)
        Me.Panel31.Location = New System.Drawing.Point(57, 15)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(335, 141)
        Me.Panel31.TabIndex = 278
        '
        'PictureBox113
        '
        Me.PictureBox113.BackgroundImage = CType(resources.GetObject("PictureBox113.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox113.Location = New System.Drawing.Point(-13, 1)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(998, 138)
        Me.PictureBox113.TabIndex = 277
        Me.PictureBox113.TabStop = False
        '
        'Button93
        '
        Me.Button93.BackgroundImage = CType(resources.GetObject("Button93.BackgroundImage"), System.Drawing.Image)
        Me.Button93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.Location = New System.Drawing.Point(392, 14)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(51, 142)
        Me.Button93.TabIndex = 279
        Me.Button93.Text = "<<"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'PictureBox111
        '
        Me.PictureBox111.BackColor = System.Drawing.Color.White
        Me.PictureBox111.BackgroundImage = CType(resources.GetObject("PictureBox111.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox111.Location = New System.Drawing.Point(641, 168)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox111.TabIndex = 276
        Me.PictureBox111.TabStop = False
        '
        'PictureBox112
        '
        Me.PictureBox112.BackColor = System.Drawing.Color.White
        Me.PictureBox112.BackgroundImage = CType(resources.GetObject("PictureBox112.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox112.Location = New System.Drawing.Point(641, 80)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox112.TabIndex = 275
        Me.PictureBox112.TabStop = False
        '
        'PictureBox110
        '
        Me.PictureBox110.BackColor = System.Drawing.Color.White
        Me.PictureBox110.BackgroundImage = CType(resources.GetObject("PictureBox110.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox110.Location = New System.Drawing.Point(22, 254)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox110.TabIndex = 274
        Me.PictureBox110.TabStop = False
        '
        'PictureBox109
        '
        Me.PictureBox109.BackColor = System.Drawing.Color.White
        Me.PictureBox109.BackgroundImage = CType(resources.GetObject("PictureBox109.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox109.Location = New System.Drawing.Point(22, 167)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox109.TabIndex = 273
        Me.PictureBox109.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackColor = System.Drawing.Color.White
        Me.PictureBox108.BackgroundImage = CType(resources.GetObject("PictureBox108.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox108.Location = New System.Drawing.Point(22, 80)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox108.TabIndex = 272
        Me.PictureBox108.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.BackColor = System.Drawing.Color.White
        Me.PictureBox107.BackgroundImage = CType(resources.GetObject("PictureBox107.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox107.Location = New System.Drawing.Point(112, 80)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox107.TabIndex = 271
        Me.PictureBox107.TabStop = False
        '
        'PictureBox105
        '
        Me.PictureBox105.BackColor = System.Drawing.Color.White
        Me.PictureBox105.BackgroundImage = CType(resources.GetObject("PictureBox105.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox105.Location = New System.Drawing.Point(552, 168)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox105.TabIndex = 270
        Me.PictureBox105.TabStop = False
        '
        'PictureBox106
        '
        Me.PictureBox106.BackColor = System.Drawing.Color.White
        Me.PictureBox106.BackgroundImage = CType(resources.GetObject("PictureBox106.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox106.Location = New System.Drawing.Point(552, 80)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox106.TabIndex = 269
        Me.PictureBox106.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BackColor = System.Drawing.Color.White
        Me.PictureBox104.BackgroundImage = CType(resources.GetObject("PictureBox104.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox104.Location = New System.Drawing.Point(286, 168)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox104.TabIndex = 268
        Me.PictureBox104.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackColor = System.Drawing.Color.White
        Me.PictureBox103.BackgroundImage = CType(resources.GetObject("PictureBox103.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox103.Location = New System.Drawing.Point(286, 80)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox103.TabIndex = 267
        Me.PictureBox103.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BackColor = System.Drawing.Color.White
        Me.PictureBox102.BackgroundImage = CType(resources.GetObject("PictureBox102.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox102.Location = New System.Drawing.Point(375, 80)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox102.TabIndex = 266
        Me.PictureBox102.TabStop = False
        '
        'PictureBox101
        '
        Me.PictureBox101.BackColor = System.Drawing.Color.White
        Me.PictureBox101.BackgroundImage = CType(resources.GetObject("PictureBox101.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Location = New System.Drawing.Point(463, 80)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox101.TabIndex = 265
        Me.PictureBox101.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.BackColor = System.Drawing.Color.White
        Me.PictureBox100.BackgroundImage = CType(resources.GetObject("PictureBox100.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox100.Location = New System.Drawing.Point(197, 80)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox100.TabIndex = 264
        Me.PictureBox100.TabStop = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.Color.White
        Me.PictureBox99.BackgroundImage = CType(resources.GetObject("PictureBox99.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox99.Location = New System.Drawing.Point(730, 345)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox99.TabIndex = 263
        Me.PictureBox99.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.BackColor = System.Drawing.Color.White
        Me.PictureBox98.BackgroundImage = CType(resources.GetObject("PictureBox98.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox98.Location = New System.Drawing.Point(730, 256)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox98.TabIndex = 262
        Me.PictureBox98.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackColor = System.Drawing.Color.White
        Me.PictureBox97.BackgroundImage = CType(resources.GetObject("PictureBox97.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox97.Location = New System.Drawing.Point(730, 168)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox97.TabIndex = 261
        Me.PictureBox97.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BackColor = System.Drawing.Color.White
        Me.PictureBox96.BackgroundImage = CType(resources.GetObject("PictureBox96.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox96.Location = New System.Drawing.Point(730, 81)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(89, 88)
        Me.PictureBox96.TabIndex = 260
        Me.PictureBox96.TabStop = False
        '
        'Label613
        '
        Me.Label613.AutoSize = True
        Me.Label613.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label613.Location = New System.Drawing.Point(1, 3)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(330, 16)
        Me.Label613.TabIndex = 259
        Me.Label613.Text = "Chemical Safety Indicators for Industrial Gases"
        '
        'PictureBox87
        '
        Me.PictureBox87.BackgroundImage = CType(resources.GetObject("PictureBox87.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox87.Location = New System.Drawing.Point(305, 25)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox87.TabIndex = 253
        Me.PictureBox87.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackgroundImage = CType(resources.GetObject("PictureBox88.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox88.Location = New System.Drawing.Point(39, 25)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox88.TabIndex = 250
        Me.PictureBox88.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackgroundImage = CType(resources.GetObject("PictureBox89.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox89.Location = New System.Drawing.Point(131, 25)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox89.TabIndex = 251
        Me.PictureBox89.TabStop = False
        '
        'PictureBox90
        '
        Me.PictureBox90.BackgroundImage = CType(resources.GetObject("PictureBox90.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
