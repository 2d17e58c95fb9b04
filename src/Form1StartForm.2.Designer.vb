Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.RadioButton5.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton5.Location = New System.Drawing.Point(232, 18)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(91, 19)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "Ton (metric)"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton3.Location = New System.Drawing.Point(125, 36)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(97, 19)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Text = "kilogram (kg)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton4.Location = New System.Drawing.Point(125, 18)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(82, 19)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.Text = "Pound (lb)"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton2.Location = New System.Drawing.Point(18, 35)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Nm3 (gas)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1.Location = New System.Drawing.Point(18, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 19)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "SCF (gas)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(646, 14)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(169, 48)
        Me.TextBox2.TabIndex = 23
        Me.TextBox2.Text = "3) Click the appropriate Industrial Gas button below to generate conversion resul" & _
            "ts."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "1) Enter a Quantity:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(25, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(121, 21)
        Me.TextBox1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Label167)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(855, 509)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Physical Properties"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label167.Location = New System.Drawing.Point(9, 24)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(112, 12)
        Me.Label167.TabIndex = 144
        Me.Label167.Text = "(click tabs to switch units)"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage45)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(1, 39)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(849, 465)
        Me.TabControl2.TabIndex = 143
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage12.Controls.Add(Me.Label401)
        Me.TabPage12.Controls.Add(Me.Label166)
        Me.TabPage12.Controls.Add(Me.TextBox144)
        Me.TabPage12.Controls.Add(Me.TextBox164)
        Me.TabPage12.Controls.Add(Me.TextBox179)
        Me.TabPage12.Controls.Add(Me.TextBox191)
        Me.TabPage12.Controls.Add(Me.TextBox198)
        Me.TabPage12.Controls.Add(Me.TextBox205)
        Me.TabPage12.Controls.Add(Me.TextBox212)
        Me.TabPage12.Controls.Add(Me.TextBox219)
        Me.TabPage12.Controls.Add(Me.TextBox226)
        Me.TabPage12.Controls.Add(Me.TextBox233)
        Me.TabPage12.Controls.Add(Me.TextBox240)
        Me.TabPage12.Controls.Add(Me.TextBox247)
        Me.TabPage12.Controls.Add(Me.PictureBox16)
        Me.TabPage12.Controls.Add(Me.PictureBox17)
        Me.TabPage12.Controls.Add(Me.Label30)
        Me.TabPage12.Controls.Add(Me.Label36)
        Me.TabPage12.Controls.Add(Me.TextBox143)
        Me.TabPage12.Controls.Add(Me.TextBox145)
        Me.TabPage12.Controls.Add(Me.PictureBox18)
        Me.TabPage12.Controls.Add(Me.TextBox146)
        Me.TabPage12.Controls.Add(Me.TextBox147)
        Me.TabPage12.Controls.Add(Me.TextBox148)
        Me.TabPage12.Controls.Add(Me.PictureBox19)
        Me.TabPage12.Controls.Add(Me.TextBox149)
        Me.TabPage12.Controls.Add(Me.TextBox150)
        Me.TabPage12.Controls.Add(Me.TextBox151)
        Me.TabPage12.Controls.Add(Me.TextBox152)
        Me.TabPage12.Controls.Add(Me.TextBox153)
        Me.TabPage12.Controls.Add(Me.PictureBox20)
        Me.TabPage12.Controls.Add(Me.TextBox154)
        Me.TabPage12.Controls.Add(Me.TextBox155)
        Me.TabPage12.Controls.Add(Me.TextBox156)
        Me.TabPage12.Controls.Add(Me.PictureBox21)
        Me.TabPage12.Controls.Add(Me.TextBox157)
        Me.TabPage12.Controls.Add(Me.TextBox158)
        Me.TabPage12.Controls.Add(Me.TextBox159)
        Me.TabPage12.Controls.Add(Me.PictureBox22)
        Me.TabPage12.Controls.Add(Me.TextBox160)
        Me.TabPage12.Controls.Add(Me.TextBox161)
        Me.TabPage12.Controls.Add(Me.TextBox162)
        Me.TabPage12.Controls.Add(Me.Label65)
        Me.TabPage12.Controls.Add(Me.TextBox163)
        Me.TabPage12.Controls.Add(Me.TextBox165)
        Me.TabPage12.Controls.Add(Me.TextBox166)
        Me.TabPage12.Controls.Add(Me.TextBox167)
        Me.TabPage12.Controls.Add(Me.TextBox168)
        Me.TabPage12.Controls.Add(Me.TextBox169)
        Me.TabPage12.Controls.Add(Me.TextBox170)
        Me.TabPage12.Controls.Add(Me.TextBox171)
        Me.TabPage12.Controls.Add(Me.TextBox172)
        Me.TabPage12.Controls.Add(Me.TextBox173)
        Me.TabPage12.Controls.Add(Me.TextBox174)
        Me.TabPage12.Controls.Add(Me.TextBox175)
        Me.TabPage12.Controls.Add(Me.TextBox176)
        Me.TabPage12.Controls.Add(Me.TextBox177)
        Me.TabPage12.Controls.Add(Me.Label82)
        Me.TabPage12.Controls.Add(Me.TextBox178)
        Me.TabPage12.Controls.Add(Me.TextBox180)
        Me.TabPage12.Controls.Add(Me.TextBox181)
        Me.TabPage12.Controls.Add(Me.PictureBox23)
        Me.TabPage12.Controls.Add(Me.TextBox182)
        Me.TabPage12.Controls.Add(Me.TextBox183)
        Me.TabPage12.Controls.Add(Me.TextBox184)
        Me.TabPage12.Controls.Add(Me.PictureBox24)
        Me.TabPage12.Controls.Add(Me.TextBox185)
        Me.TabPage12.Controls.Add(Me.TextBox186)
        Me.TabPage12.Controls.Add(Me.TextBox187)
        Me.TabPage12.Controls.Add(Me.TextBox188)
        Me.TabPage12.Controls.Add(Me.TextBox189)
        Me.TabPage12.Controls.Add(Me.Label83)
        Me.TabPage12.Controls.Add(Me.TextBox190)
        Me.TabPage12.Controls.Add(Me.TextBox192)
        Me.TabPage12.Controls.Add(Me.TextBox193)
        Me.TabPage12.Controls.Add(Me.TextBox194)
        Me.TabPage12.Controls.Add(Me.TextBox195)
        Me.TabPage12.Controls.Add(Me.TextBox196)
        Me.TabPage12.Controls.Add(Me.TextBox197)
        Me.TabPage12.Controls.Add(Me.TextBox199)
        Me.TabPage12.Controls.Add(Me.Label84)
        Me.TabPage12.Controls.Add(Me.TextBox200)
        Me.TabPage12.Controls.Add(Me.TextBox201)
        Me.TabPage12.Controls.Add(Me.TextBox202)
        Me.TabPage12.Controls.Add(Me.TextBox203)
        Me.TabPage12.Controls.Add(Me.Label85)
        Me.TabPage12.Controls.Add(Me.TextBox204)
        Me.TabPage12.Controls.Add(Me.TextBox206)
        Me.TabPage12.Controls.Add(Me.TextBox207)
        Me.TabPage12.Controls.Add(Me.TextBox208)
        Me.TabPage12.Controls.Add(Me.TextBox209)
        Me.TabPage12.Controls.Add(Me.TextBox210)
        Me.TabPage12.Controls.Add(Me.TextBox211)
        Me.TabPage12.Controls.Add(Me.TextBox213)
        Me.TabPage12.Controls.Add(Me.Label86)
        Me.TabPage12.Controls.Add(Me.TextBox214)
        Me.TabPage12.Controls.Add(Me.TextBox215)
        Me.TabPage12.Controls.Add(Me.TextBox216)
        Me.TabPage12.Controls.Add(Me.TextBox217)
        Me.TabPage12.Controls.Add(Me.Label87)
        Me.TabPage12.Controls.Add(Me.TextBox218)
        Me.TabPage12.Controls.Add(Me.TextBox220)
        Me.TabPage12.Controls.Add(Me.TextBox221)
        Me.TabPage12.Controls.Add(Me.TextBox222)
        Me.TabPage12.Controls.Add(Me.TextBox223)
        Me.TabPage12.Controls.Add(Me.TextBox224)
        Me.TabPage12.Controls.Add(Me.TextBox225)
        Me.TabPage12.Controls.Add(Me.TextBox227)
        Me.TabPage12.Controls.Add(Me.Label88)
        Me.TabPage12.Controls.Add(Me.TextBox228)
        Me.TabPage12.Controls.Add(Me.TextBox229)
        Me.TabPage12.Controls.Add(Me.TextBox230)
        Me.TabPage12.Controls.Add(Me.TextBox231)
        Me.TabPage12.Controls.Add(Me.Label89)
        Me.TabPage12.Controls.Add(Me.TextBox232)
        Me.TabPage12.Controls.Add(Me.TextBox234)
        Me.TabPage12.Controls.Add(Me.TextBox235)
        Me.TabPage12.Controls.Add(Me.TextBox236)
        Me.TabPage12.Controls.Add(Me.TextBox237)
        Me.TabPage12.Controls.Add(Me.TextBox238)
        Me.TabPage12.Controls.Add(Me.TextBox239)
        Me.TabPage12.Controls.Add(Me.TextBox241)
        Me.TabPage12.Controls.Add(Me.Label90)
        Me.TabPage12.Controls.Add(Me.TextBox242)
        Me.TabPage12.Controls.Add(Me.TextBox243)
        Me.TabPage12.Controls.Add(Me.TextBox244)
        Me.TabPage12.Controls.Add(Me.TextBox245)
        Me.TabPage12.Controls.Add(Me.Label91)
        Me.TabPage12.Controls.Add(Me.TextBox246)
        Me.TabPage12.Controls.Add(Me.TextBox248)
        Me.TabPage12.Controls.Add(Me.TextBox249)
        Me.TabPage12.Controls.Add(Me.TextBox250)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(841, 439)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "SI / Metric Units"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.ForeColor = System.Drawing.Color.Green
        Me.Label401.Location = New System.Drawing.Point(770, 48)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(27, 12)
        Me.Label401.TabIndex = 274
        Me.Label401.Text = "*note"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Green
        Me.Label166.Location = New System.Drawing.Point(747, 389)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(89, 12)
        Me.Label166.TabIndex = 273
        Me.Label166.Text = "*Undissociated NH3"
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.Beige
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(223, 126)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(65, 20)
        Me.TextBox144.TabIndex = 145
        Me.TextBox144.Text = "1.1"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.Beige
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(223, 148)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(65, 20)
        Me.TextBox164.TabIndex = 159
        Me.TextBox164.Text = "1.4289"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.Beige
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(223, 170)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.Size = New System.Drawing.Size(65, 20)
        Me.TextBox179.TabIndex = 167
        Me.TextBox179.Text = "0.6998"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.Beige
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(223, 192)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ReadOnly = True
        Me.TextBox191.Size = New System.Drawing.Size(65, 20)
        Me.TextBox191.TabIndex = 175
        Me.TextBox191.Text = "-182.97"
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.Beige
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(223, 366)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.ReadOnly = True
        Me.TextBox198.Size = New System.Drawing.Size(65, 18)
        Me.TextBox198.TabIndex = 239
        Me.TextBox198.Text = "none"
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.Beige
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(223, 214)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.ReadOnly = True
        Me.TextBox205.Size = New System.Drawing.Size(65, 20)
        Me.TextBox205.TabIndex = 183
        Me.TextBox205.Text = "6.82"
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.Beige
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox212.Location = New System.Drawing.Point(223, 346)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.ReadOnly = True
        Me.TextBox212.Size = New System.Drawing.Size(65, 18)
        Me.TextBox212.TabIndex = 231
        Me.TextBox212.Text = "none"
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.Beige
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.Location = New System.Drawing.Point(223, 236)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.ReadOnly = True
        Me.TextBox219.Size = New System.Drawing.Size(65, 20)
        Me.TextBox219.TabIndex = 191
        Me.TextBox219.Text = "50.43"
        Me.TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.Beige
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox226.Location = New System.Drawing.Point(223, 324)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.ReadOnly = True
        Me.TextBox226.Size = New System.Drawing.Size(65, 20)
        Me.TextBox226.TabIndex = 223
        Me.TextBox226.Text = "0.0246"
        Me.TextBox226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.Beige
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.Location = New System.Drawing.Point(223, 258)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.ReadOnly = True
        Me.TextBox233.Size = New System.Drawing.Size(65, 20)
        Me.TextBox233.TabIndex = 199
        Me.TextBox233.Text = "-118.57"
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.Beige
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox240.Location = New System.Drawing.Point(223, 302)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.ReadOnly = True
        Me.TextBox240.Size = New System.Drawing.Size(65, 20)
        Me.TextBox240.TabIndex = 215
        Me.TextBox240.Text = "192.9"
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.Beige
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.Location = New System.Drawing.Point(223, 280)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.ReadOnly = True
        Me.TextBox247.Size = New System.Drawing.Size(65, 20)
        Me.TextBox247.TabIndex = 207
        Me.TextBox247.Text = "0.219"
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(431, 63)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox16.TabIndex = 150
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(229, 63)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox17.TabIndex = 143
        Me.PictureBox17.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(34, 129)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(186, 13)
        Me.Label30.TabIndex = 144
        Me.Label30.Text = "Specific Gravity (Air=1) 0 deg C, 1 atm"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label36.Location = New System.Drawing.Point(27, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(138, 20)
        Me.Label36.TabIndex = 246
        Me.Label36.Text = "SI / Metric Units"
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.Beige
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(767, 366)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(65, 18)
        Me.TextBox143.TabIndex = 272
        Me.TextBox143.Text = "strong pungent"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.Beige
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(699, 366)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(65, 18)
        Me.TextBox145.TabIndex = 271
        Me.TextBox145.Text = "strong, oil gas"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(295, 63)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox18.TabIndex = 146
        Me.PictureBox18.TabStop = False
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.Beige
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(767, 346)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(65, 18)
        Me.TextBox146.TabIndex = 270
        Me.TextBox146.Text = "none"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.Beige
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(290, 126)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(65, 20)
        Me.TextBox147.TabIndex = 147
        Me.TextBox147.Text = "0.97"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.Beige
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(699, 346)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(65, 18)
        Me.TextBox148.TabIndex = 269
        Me.TextBox148.Text = "none"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(363, 63)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox19.TabIndex = 148
        Me.PictureBox19.TabStop = False
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.Beige
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(767, 324)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(65, 20)
        Me.TextBox149.TabIndex = 268
        Me.TextBox149.Text = "0.0215"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.Beige
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(358, 126)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(65, 20)
        Me.TextBox150.TabIndex = 149
        Me.TextBox150.Text = "1.38"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.Beige
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(699, 324)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(65, 20)
        Me.TextBox151.TabIndex = 267
        Me.TextBox151.Text = "0.0179"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.Beige
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(426, 126)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(65, 20)
        Me.TextBox152.TabIndex = 151
        Me.TextBox152.Text = "0.07"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.Beige
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(767, 302)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(65, 20)
        Me.TextBox153.TabIndex = 266
        Me.TextBox153.Text = "10.4 (30C)"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(499, 63)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox20.TabIndex = 152
        Me.PictureBox20.TabStop = False
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.Beige
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(699, 302)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(65, 20)
        Me.TextBox154.TabIndex = 265
        Me.TextBox154.Text = "73.6"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.Beige
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(494, 126)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(65, 20)
        Me.TextBox155.TabIndex = 153
        Me.TextBox155.Text = "0.14"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.Beige
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(767, 280)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(65, 20)
        Me.TextBox156.TabIndex = 264
        Me.TextBox156.Text = "0.512"
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = CType(resources.GetObject("PictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Location = New System.Drawing.Point(567, 63)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox21.TabIndex = 154
        Me.PictureBox21.TabStop = False
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.Beige
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(699, 280)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(65, 20)
        Me.TextBox157.TabIndex = 263
        Me.TextBox157.Text = "0.372"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.Beige
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(562, 126)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(65, 20)
        Me.TextBox158.TabIndex = 155
        Me.TextBox158.Text = "1.52"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.Beige
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(767, 258)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(65, 20)
        Me.TextBox159.TabIndex = 262
        Me.TextBox159.Text = "132.4"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = CType(resources.GetObject("PictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Location = New System.Drawing.Point(635, 63)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox22.TabIndex = 156
        Me.PictureBox22.TabStop = False
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.Beige
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(699, 258)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(65, 20)
        Me.TextBox160.TabIndex = 261
        Me.TextBox160.Text = "96.67"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.Beige
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox161.Location = New System.Drawing.Point(630, 126)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(65, 20)
        Me.TextBox161.TabIndex = 157
        Me.TextBox161.Text = "0.6"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.Beige
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(767, 236)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(65, 20)
        Me.TextBox162.TabIndex = 260
        Me.TextBox162.Text = "114.8"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(42, 151)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(177, 13)
        Me.Label65.TabIndex = 158
        Me.Label65.Text = "Density, gas (kg/m3) 0 deg C, 1 atm"
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.Beige
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(699, 236)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(65, 20)
        Me.TextBox163.TabIndex = 259
        Me.TextBox163.Text = "42.5"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.Beige
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(767, 214)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(65, 20)
        Me.TextBox165.TabIndex = 258
        Me.TextBox165.Text = "23.350"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.Beige
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(290, 148)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(65, 20)
        Me.TextBox166.TabIndex = 160
        Me.TextBox166.Text = "1.2505"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.Beige
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(699, 214)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(65, 20)
        Me.TextBox167.TabIndex = 257
        Me.TextBox167.Text = "15.700"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.Beige
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(358, 148)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(65, 20)
        Me.TextBox168.TabIndex = 161
        Me.TextBox168.Text = "1.7836"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.Beige
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(767, 192)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(65, 20)
        Me.TextBox169.TabIndex = 256
        Me.TextBox169.Text = "-33.41"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.Beige
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(426, 148)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Size = New System.Drawing.Size(65, 20)
        Me.TextBox170.TabIndex = 162
        Me.TextBox170.Text = "0.0899"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.Beige
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(699, 192)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(65, 20)
        Me.TextBox171.TabIndex = 255
        Me.TextBox171.Text = "-42.05"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.Beige
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(494, 148)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(65, 20)
        Me.TextBox172.TabIndex = 163
        Me.TextBox172.Text = "0.176"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.Beige
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(767, 170)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(65, 20)
        Me.TextBox173.TabIndex = 254
        Me.TextBox173.Text = "1.2963"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.Beige
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(562, 148)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(65, 20)
        Me.TextBox174.TabIndex = 164
        Me.TextBox174.Text = "1.977"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.Beige
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(699, 170)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(65, 20)
        Me.TextBox175.TabIndex = 253
        Me.TextBox175.Text = "0.4988"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.Beige
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(630, 148)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.Size = New System.Drawing.Size(65, 20)
        Me.TextBox176.TabIndex = 165
        Me.TextBox176.Text = "0.7174"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.Beige
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(767, 148)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.Size = New System.Drawing.Size(65, 20)
        Me.TextBox177.TabIndex = 252
        Me.TextBox177.Text = "0.7714"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(29, 174)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(191, 13)
        Me.Label82.TabIndex = 166
        Me.Label82.Text = "Spec. Vol., gas (m3/kg) 0 deg C, 1 atm"
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.Beige
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(699, 148)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.Size = New System.Drawing.Size(65, 20)
        Me.TextBox178.TabIndex = 251
        Me.TextBox178.Text = "2.005"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.Beige
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    End Sub

End Class
