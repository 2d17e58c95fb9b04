Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(767, 126)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(65, 20)
        Me.TextBox180.TabIndex = 250
        Me.TextBox180.Text = "0.6"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.Beige
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(290, 170)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        Me.TextBox181.Size = New System.Drawing.Size(65, 20)
        Me.TextBox181.TabIndex = 168
        Me.TextBox181.Text = "0.7997"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Location = New System.Drawing.Point(772, 63)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox23.TabIndex = 249
        Me.PictureBox23.TabStop = False
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.Beige
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.Location = New System.Drawing.Point(358, 170)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        Me.TextBox182.Size = New System.Drawing.Size(65, 20)
        Me.TextBox182.TabIndex = 169
        Me.TextBox182.Text = "0.5607"
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.Beige
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.Location = New System.Drawing.Point(699, 126)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.ReadOnly = True
        Me.TextBox183.Size = New System.Drawing.Size(65, 20)
        Me.TextBox183.TabIndex = 248
        Me.TextBox183.Text = "1.5"
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.Beige
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.Location = New System.Drawing.Point(426, 170)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.ReadOnly = True
        Me.TextBox184.Size = New System.Drawing.Size(65, 20)
        Me.TextBox184.TabIndex = 170
        Me.TextBox184.Text = "11.1235"
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Location = New System.Drawing.Point(704, 63)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox24.TabIndex = 247
        Me.PictureBox24.TabStop = False
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.Beige
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(494, 170)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        Me.TextBox185.Size = New System.Drawing.Size(65, 20)
        Me.TextBox185.TabIndex = 171
        Me.TextBox185.Text = "5.682"
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.Beige
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.Location = New System.Drawing.Point(562, 170)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.ReadOnly = True
        Me.TextBox186.Size = New System.Drawing.Size(65, 20)
        Me.TextBox186.TabIndex = 172
        Me.TextBox186.Text = "0.506"
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.Beige
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(630, 366)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.ReadOnly = True
        Me.TextBox187.Size = New System.Drawing.Size(65, 18)
        Me.TextBox187.TabIndex = 245
        Me.TextBox187.Text = "sulfur odorizer"
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.Beige
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(630, 170)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.ReadOnly = True
        Me.TextBox188.Size = New System.Drawing.Size(65, 20)
        Me.TextBox188.TabIndex = 173
        Me.TextBox188.Text = "1.394"
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.Beige
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.Location = New System.Drawing.Point(562, 366)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.ReadOnly = True
        Me.TextBox189.Size = New System.Drawing.Size(65, 18)
        Me.TextBox189.TabIndex = 244
        Me.TextBox189.Text = "slight pungent"
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(82, 196)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(138, 13)
        Me.Label83.TabIndex = 174
        Me.Label83.Text = "Normal Boiling Point (deg C)"
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.Beige
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(494, 366)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.ReadOnly = True
        Me.TextBox190.Size = New System.Drawing.Size(65, 18)
        Me.TextBox190.TabIndex = 243
        Me.TextBox190.Text = "none"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.Beige
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(426, 366)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.ReadOnly = True
        Me.TextBox192.Size = New System.Drawing.Size(65, 18)
        Me.TextBox192.TabIndex = 242
        Me.TextBox192.Text = "none"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.Beige
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(290, 192)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        Me.TextBox193.Size = New System.Drawing.Size(65, 20)
        Me.TextBox193.TabIndex = 176
        Me.TextBox193.Text = "-195.8"
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.Beige
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(358, 366)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        Me.TextBox194.Size = New System.Drawing.Size(65, 18)
        Me.TextBox194.TabIndex = 241
        Me.TextBox194.Text = "none"
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.Beige
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(358, 192)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        Me.TextBox195.Size = New System.Drawing.Size(65, 20)
        Me.TextBox195.TabIndex = 177
        Me.TextBox195.Text = "-185.86"
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.Beige
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(290, 366)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.ReadOnly = True
        Me.TextBox196.Size = New System.Drawing.Size(65, 18)
        Me.TextBox196.TabIndex = 240
        Me.TextBox196.Text = "none"
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.Beige
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(426, 192)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.ReadOnly = True
        Me.TextBox197.Size = New System.Drawing.Size(65, 20)
        Me.TextBox197.TabIndex = 178
        Me.TextBox197.Text = "-252.77"
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.Beige
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(494, 192)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.ReadOnly = True
        Me.TextBox199.Size = New System.Drawing.Size(65, 20)
        Me.TextBox199.TabIndex = 179
        Me.TextBox199.Text = "-268.93"
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Location = New System.Drawing.Point(189, 369)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(30, 13)
        Me.Label84.TabIndex = 238
        Me.Label84.Text = "Odor"
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.Beige
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(562, 192)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.ReadOnly = True
        Me.TextBox200.Size = New System.Drawing.Size(65, 20)
        Me.TextBox200.TabIndex = 180
        Me.TextBox200.Text = "-78.5 (sub)"
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.Beige
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(630, 346)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.ReadOnly = True
        Me.TextBox201.Size = New System.Drawing.Size(65, 18)
        Me.TextBox201.TabIndex = 237
        Me.TextBox201.Text = "none"
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.Beige
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(630, 192)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.ReadOnly = True
        Me.TextBox202.Size = New System.Drawing.Size(65, 20)
        Me.TextBox202.TabIndex = 181
        Me.TextBox202.Text = "-161"
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.Beige
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(562, 346)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.ReadOnly = True
        Me.TextBox203.Size = New System.Drawing.Size(65, 18)
        Me.TextBox203.TabIndex = 236
        Me.TextBox203.Text = "none"
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Location = New System.Drawing.Point(24, 218)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(197, 13)
        Me.Label85.TabIndex = 182
        Me.Label85.Text = "Heat of Vaporization (Enthalpy, kJ/mole)"
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.Beige
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(494, 346)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.ReadOnly = True
        Me.TextBox204.Size = New System.Drawing.Size(65, 18)
        Me.TextBox204.TabIndex = 235
        Me.TextBox204.Text = "none"
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.Beige
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(426, 346)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.ReadOnly = True
        Me.TextBox206.Size = New System.Drawing.Size(65, 18)
        Me.TextBox206.TabIndex = 234
        Me.TextBox206.Text = "none"
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.Beige
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(290, 214)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.ReadOnly = True
        Me.TextBox207.Size = New System.Drawing.Size(65, 20)
        Me.TextBox207.TabIndex = 184
        Me.TextBox207.Text = "5.56"
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.Beige
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(358, 346)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.ReadOnly = True
        Me.TextBox208.Size = New System.Drawing.Size(65, 18)
        Me.TextBox208.TabIndex = 233
        Me.TextBox208.Text = "none"
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.Beige
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(358, 214)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.ReadOnly = True
        Me.TextBox209.Size = New System.Drawing.Size(65, 20)
        Me.TextBox209.TabIndex = 185
        Me.TextBox209.Text = "6.4470"
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.Beige
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.Location = New System.Drawing.Point(290, 346)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.ReadOnly = True
        Me.TextBox210.Size = New System.Drawing.Size(65, 18)
        Me.TextBox210.TabIndex = 232
        Me.TextBox210.Text = "none"
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.Beige
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox211.Location = New System.Drawing.Point(426, 214)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.ReadOnly = True
        Me.TextBox211.Size = New System.Drawing.Size(65, 20)
        Me.TextBox211.TabIndex = 186
        Me.TextBox211.Text = "0.904"
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.Beige
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox213.Location = New System.Drawing.Point(494, 214)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.ReadOnly = True
        Me.TextBox213.Size = New System.Drawing.Size(65, 20)
        Me.TextBox213.TabIndex = 187
        Me.TextBox213.Text = "0.0845"
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(188, 349)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(31, 13)
        Me.Label86.TabIndex = 230
        Me.Label86.Text = "Color"
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.Beige
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox214.Location = New System.Drawing.Point(562, 214)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.ReadOnly = True
        Me.TextBox214.Size = New System.Drawing.Size(65, 20)
        Me.TextBox214.TabIndex = 188
        Me.TextBox214.Text = "10.14"
        Me.TextBox214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.Beige
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox215.Location = New System.Drawing.Point(630, 324)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.ReadOnly = True
        Me.TextBox215.Size = New System.Drawing.Size(65, 20)
        Me.TextBox215.TabIndex = 229
        Me.TextBox215.Text = "0.0300"
        Me.TextBox215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.Beige
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.Location = New System.Drawing.Point(630, 214)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.ReadOnly = True
        Me.TextBox216.Size = New System.Drawing.Size(65, 20)
        Me.TextBox216.TabIndex = 189
        Me.TextBox216.Text = "8.1900"
        Me.TextBox216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.Beige
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox217.Location = New System.Drawing.Point(562, 324)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.ReadOnly = True
        Me.TextBox217.Size = New System.Drawing.Size(65, 20)
        Me.TextBox217.TabIndex = 228
        Me.TextBox217.Text = "0.0147"
        Me.TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(114, 240)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(106, 13)
        Me.Label87.TabIndex = 190
        Me.Label87.Text = "Critical Pressure (bar)"
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.Beige
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.Location = New System.Drawing.Point(494, 324)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.ReadOnly = True
        Me.TextBox218.Size = New System.Drawing.Size(65, 20)
        Me.TextBox218.TabIndex = 227
        Me.TextBox218.Text = "0.1431"
        Me.TextBox218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.Beige
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.Location = New System.Drawing.Point(426, 324)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.ReadOnly = True
        Me.TextBox220.Size = New System.Drawing.Size(65, 20)
        Me.TextBox220.TabIndex = 226
        Me.TextBox220.Text = "0.1684"
        Me.TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.Beige
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.Location = New System.Drawing.Point(290, 236)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.ReadOnly = True
        Me.TextBox221.Size = New System.Drawing.Size(65, 20)
        Me.TextBox221.TabIndex = 192
        Me.TextBox221.Text = "33.99"
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.Beige
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox222.Location = New System.Drawing.Point(358, 324)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.ReadOnly = True
        Me.TextBox222.Size = New System.Drawing.Size(65, 20)
        Me.TextBox222.TabIndex = 225
        Me.TextBox222.Text = "0.0170"
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.Beige
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.Location = New System.Drawing.Point(358, 236)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.ReadOnly = True
        Me.TextBox223.Size = New System.Drawing.Size(65, 20)
        Me.TextBox223.TabIndex = 193
        Me.TextBox223.Text = "48.98"
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.Beige
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.Location = New System.Drawing.Point(290, 324)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.ReadOnly = True
        Me.TextBox224.Size = New System.Drawing.Size(65, 20)
        Me.TextBox224.TabIndex = 224
        Me.TextBox224.Text = "0.0241"
        Me.TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.Beige
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.Location = New System.Drawing.Point(426, 236)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.ReadOnly = True
        Me.TextBox225.Size = New System.Drawing.Size(65, 20)
        Me.TextBox225.TabIndex = 194
        Me.TextBox225.Text = "12.98"
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.Beige
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.Location = New System.Drawing.Point(494, 236)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.ReadOnly = True
        Me.TextBox227.Size = New System.Drawing.Size(65, 20)
        Me.TextBox227.TabIndex = 195
        Me.TextBox227.Text = "2.28"
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(28, 328)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(192, 13)
        Me.Label88.TabIndex = 222
        Me.Label88.Text = "Thermal Conductivity (0 deg C, W/m-K)"
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.Beige
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox228.Location = New System.Drawing.Point(562, 236)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.ReadOnly = True
        Me.TextBox228.Size = New System.Drawing.Size(65, 20)
        Me.TextBox228.TabIndex = 196
        Me.TextBox228.Text = "73.83"
        Me.TextBox228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.Beige
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox229.Location = New System.Drawing.Point(630, 302)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.ReadOnly = True
        Me.TextBox229.Size = New System.Drawing.Size(65, 20)
        Me.TextBox229.TabIndex = 221
        Me.TextBox229.Text = "101.8"
        Me.TextBox229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.Beige
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.Location = New System.Drawing.Point(630, 236)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.ReadOnly = True
        Me.TextBox230.Size = New System.Drawing.Size(65, 20)
        Me.TextBox230.TabIndex = 197
        Me.TextBox230.Text = "45.96"
        Me.TextBox230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.Beige
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.Location = New System.Drawing.Point(562, 302)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.ReadOnly = True
        Me.TextBox231.Size = New System.Drawing.Size(65, 20)
        Me.TextBox231.TabIndex = 220
        Me.TextBox231.Text = "137.3"
        Me.TextBox231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(82, 262)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(138, 13)
        Me.Label89.TabIndex = 198
        Me.Label89.Text = "Critical Temperature (deg C)"
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.Beige
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox232.Location = New System.Drawing.Point(494, 302)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.ReadOnly = True
        Me.TextBox232.Size = New System.Drawing.Size(65, 20)
        Me.TextBox232.TabIndex = 219
        Me.TextBox232.Text = "186.4"
        Me.TextBox232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.Beige
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.Location = New System.Drawing.Point(426, 302)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.ReadOnly = True
        Me.TextBox234.Size = New System.Drawing.Size(65, 20)
        Me.TextBox234.TabIndex = 218
        Me.TextBox234.Text = "83.6"
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.Beige
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.Location = New System.Drawing.Point(290, 258)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.ReadOnly = True
        Me.TextBox235.Size = New System.Drawing.Size(65, 20)
        Me.TextBox235.TabIndex = 200
        Me.TextBox235.Text = "-146.95"
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.Beige
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox236.Location = New System.Drawing.Point(358, 302)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.ReadOnly = True
        Me.TextBox236.Size = New System.Drawing.Size(65, 20)
        Me.TextBox236.TabIndex = 217
        Me.TextBox236.Text = "208.3"
        Me.TextBox236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.Beige
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox237.Location = New System.Drawing.Point(358, 258)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.ReadOnly = True
        Me.TextBox237.Size = New System.Drawing.Size(65, 20)
        Me.TextBox237.TabIndex = 201
        Me.TextBox237.Text = "-122.29"
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.Beige
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox238.Location = New System.Drawing.Point(290, 302)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.ReadOnly = True
        Me.TextBox238.Size = New System.Drawing.Size(65, 20)
        Me.TextBox238.TabIndex = 216
        Me.TextBox238.Text = "164.4"
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.Beige
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.Location = New System.Drawing.Point(426, 258)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.ReadOnly = True
        Me.TextBox239.Size = New System.Drawing.Size(65, 20)
        Me.TextBox239.TabIndex = 202
        Me.TextBox239.Text = "-239.91"
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.Beige
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.Location = New System.Drawing.Point(494, 258)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.ReadOnly = True
        Me.TextBox241.Size = New System.Drawing.Size(65, 20)
        Me.TextBox241.TabIndex = 203
        Me.TextBox241.Text = "-267.95"
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(17, 306)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(204, 13)
        Me.Label90.TabIndex = 214
        Me.Label90.Text = "Viscosity Coefficient (Micropoise, 0 deg C)"
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.Beige
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.Location = New System.Drawing.Point(562, 258)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.ReadOnly = True
        Me.TextBox242.Size = New System.Drawing.Size(65, 20)
        Me.TextBox242.TabIndex = 204
        Me.TextBox242.Text = "31.06"
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.Beige
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox243.Location = New System.Drawing.Point(630, 280)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.ReadOnly = True
        Me.TextBox243.Size = New System.Drawing.Size(65, 20)
        Me.TextBox243.TabIndex = 213
        Me.TextBox243.Text = "0.520"
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.Beige
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.Location = New System.Drawing.Point(630, 258)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.ReadOnly = True
        Me.TextBox244.Size = New System.Drawing.Size(65, 20)
        Me.TextBox244.TabIndex = 205
        Me.TextBox244.Text = "-82.6"
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.Beige
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.Location = New System.Drawing.Point(562, 280)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.ReadOnly = True
        Me.TextBox245.Size = New System.Drawing.Size(65, 20)
        Me.TextBox245.TabIndex = 212
        Me.TextBox245.Text = "0.197"
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(4, 284)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(216, 13)
        Me.Label91.TabIndex = 206
        Me.Label91.Text = "Specific Heat, kcal/kg-K (Cp, 0 deg C, 1bar)"
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.Beige
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.Location = New System.Drawing.Point(494, 280)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.ReadOnly = True
        Me.TextBox246.Size = New System.Drawing.Size(65, 20)
        Me.TextBox246.TabIndex = 211
        Me.TextBox246.Text = "1.210"
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.Beige
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.Location = New System.Drawing.Point(426, 280)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.ReadOnly = True
        Me.TextBox248.Size = New System.Drawing.Size(65, 20)
        Me.TextBox248.TabIndex = 210
        Me.TextBox248.Text = "3.390"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.Beige
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.Location = New System.Drawing.Point(290, 280)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.ReadOnly = True
        Me.TextBox249.Size = New System.Drawing.Size(65, 20)
        Me.TextBox249.TabIndex = 208
        Me.TextBox249.Text = "0.248"
        Me.TextBox249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.Beige
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.Location = New System.Drawing.Point(358, 280)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.ReadOnly = True
        Me.TextBox250.Size = New System.Drawing.Size(65, 20)
        Me.TextBox250.TabIndex = 209
        Me.TextBox250.Text = "0.124"
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage11.Controls.Add(Me.Label407)
        Me.TabPage11.Controls.Add(Me.Label164)
        Me.TabPage11.Controls.Add(Me.TextBox74)
        Me.TabPage11.Controls.Add(Me.TextBox75)
        Me.TabPage11.Controls.Add(Me.TextBox463)
        Me.TabPage11.Controls.Add(Me.TextBox464)
        Me.TabPage11.Controls.Add(Me.TextBox465)
        Me.TabPage11.Controls.Add(Me.TextBox466)
        Me.TabPage11.Controls.Add(Me.TextBox467)
        Me.TabPage11.Controls.Add(Me.TextBox468)
        Me.TabPage11.Controls.Add(Me.TextBox469)
        Me.TabPage11.Controls.Add(Me.TextBox10)
        Me.TabPage11.Controls.Add(Me.TextBox23)
        Me.TabPage11.Controls.Add(Me.TextBox31)
        Me.TabPage11.Controls.Add(Me.TextBox38)
        Me.TabPage11.Controls.Add(Me.TextBox101)
        Me.TabPage11.Controls.Add(Me.TextBox45)
        Me.TabPage11.Controls.Add(Me.TextBox94)
        Me.TabPage11.Controls.Add(Me.TextBox52)
        Me.TabPage11.Controls.Add(Me.TextBox87)
        Me.TabPage11.Controls.Add(Me.TextBox59)
        Me.TabPage11.Controls.Add(Me.TextBox66)
        Me.TabPage11.Controls.Add(Me.PictureBox7)
        Me.TabPage11.Controls.Add(Me.PictureBox5)
        Me.TabPage11.Controls.Add(Me.Label16)
        Me.TabPage11.Controls.Add(Me.Label80)
        Me.TabPage11.Controls.Add(Me.TextBox119)
        Me.TabPage11.Controls.Add(Me.TextBox120)
        Me.TabPage11.Controls.Add(Me.PictureBox6)
        Me.TabPage11.Controls.Add(Me.TextBox121)
        Me.TabPage11.Controls.Add(Me.TextBox11)
        Me.TabPage11.Controls.Add(Me.TextBox122)
        Me.TabPage11.Controls.Add(Me.PictureBox8)
        Me.TabPage11.Controls.Add(Me.TextBox123)
        Me.TabPage11.Controls.Add(Me.TextBox13)
        Me.TabPage11.Controls.Add(Me.TextBox124)
        Me.TabPage11.Controls.Add(Me.TextBox12)
        Me.TabPage11.Controls.Add(Me.PictureBox11)
        Me.TabPage11.Controls.Add(Me.TextBox16)
        Me.TabPage11.Controls.Add(Me.TextBox127)
        Me.TabPage11.Controls.Add(Me.PictureBox10)
        Me.TabPage11.Controls.Add(Me.TextBox128)
        Me.TabPage11.Controls.Add(Me.TextBox15)
        Me.TabPage11.Controls.Add(Me.TextBox129)
        Me.TabPage11.Controls.Add(Me.PictureBox9)
        Me.TabPage11.Controls.Add(Me.TextBox130)
        Me.TabPage11.Controls.Add(Me.TextBox14)
        Me.TabPage11.Controls.Add(Me.TextBox131)
        Me.TabPage11.Controls.Add(Me.Label17)
        Me.TabPage11.Controls.Add(Me.TextBox132)
        Me.TabPage11.Controls.Add(Me.TextBox133)
        Me.TabPage11.Controls.Add(Me.TextBox22)
        Me.TabPage11.Controls.Add(Me.TextBox134)
        Me.TabPage11.Controls.Add(Me.TextBox21)
        Me.TabPage11.Controls.Add(Me.TextBox135)
        Me.TabPage11.Controls.Add(Me.TextBox20)
        Me.TabPage11.Controls.Add(Me.TextBox136)
        Me.TabPage11.Controls.Add(Me.TextBox19)
        Me.TabPage11.Controls.Add(Me.TextBox137)
        Me.TabPage11.Controls.Add(Me.TextBox18)
        Me.TabPage11.Controls.Add(Me.TextBox138)
        Me.TabPage11.Controls.Add(Me.TextBox17)
        Me.TabPage11.Controls.Add(Me.TextBox139)
        Me.TabPage11.Controls.Add(Me.Label19)
        Me.TabPage11.Controls.Add(Me.TextBox140)
        Me.TabPage11.Controls.Add(Me.TextBox141)
        Me.TabPage11.Controls.Add(Me.TextBox30)
        Me.TabPage11.Controls.Add(Me.PictureBox14)
        Me.TabPage11.Controls.Add(Me.TextBox29)
        Me.TabPage11.Controls.Add(Me.TextBox142)
        Me.TabPage11.Controls.Add(Me.TextBox28)
        Me.TabPage11.Controls.Add(Me.PictureBox15)
        Me.TabPage11.Controls.Add(Me.TextBox27)
        Me.TabPage11.Controls.Add(Me.TextBox26)
        Me.TabPage11.Controls.Add(Me.TextBox95)
        Me.TabPage11.Controls.Add(Me.TextBox25)
        Me.TabPage11.Controls.Add(Me.TextBox96)
        Me.TabPage11.Controls.Add(Me.Label20)
        Me.TabPage11.Controls.Add(Me.TextBox97)
        Me.TabPage11.Controls.Add(Me.TextBox98)
        Me.TabPage11.Controls.Add(Me.TextBox37)
        Me.TabPage11.Controls.Add(Me.TextBox99)
        Me.TabPage11.Controls.Add(Me.TextBox36)
        Me.TabPage11.Controls.Add(Me.TextBox100)
        Me.TabPage11.Controls.Add(Me.TextBox35)
        Me.TabPage11.Controls.Add(Me.TextBox34)
        Me.TabPage11.Controls.Add(Me.Label29)
        Me.TabPage11.Controls.Add(Me.TextBox33)
        Me.TabPage11.Controls.Add(Me.TextBox88)
        Me.TabPage11.Controls.Add(Me.TextBox32)
        Me.TabPage11.Controls.Add(Me.TextBox89)
        Me.TabPage11.Controls.Add(Me.Label21)
        Me.TabPage11.Controls.Add(Me.TextBox90)
    End Sub
End Class
