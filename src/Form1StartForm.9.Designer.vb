Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'TextBox67
        '
        Me.TextBox67.TabIndex = 38
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(8, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(173, 16)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Industrial Gas Selected:"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.Beige
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.Navy
        Me.TextBox69.Location = New System.Drawing.Point(185, 74)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(160, 21)
        Me.TextBox69.TabIndex = 24
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(33, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(99, 15)
        Me.Label35.TabIndex = 35
        Me.Label35.Text = "Metric Tons / day"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.Beige
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.Navy
        Me.TextBox70.Location = New System.Drawing.Point(7, 74)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(160, 21)
        Me.TextBox70.TabIndex = 22
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.Beige
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.Navy
        Me.TextBox71.Location = New System.Drawing.Point(361, 74)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(160, 21)
        Me.TextBox71.TabIndex = 34
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(191, 56)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(146, 15)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "Standard Cubic Feet / day"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(365, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(151, 15)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Normal Cubic Meters / day"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Controls.Add(Me.Button13)
        Me.GroupBox5.Controls.Add(Me.Button14)
        Me.GroupBox5.Controls.Add(Me.Button15)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(109, 139)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(532, 114)
        Me.GroupBox5.TabIndex = 42
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GAS SELECTION"
        '
        'Button12
        '
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button12.Location = New System.Drawing.Point(82, 20)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(84, 85)
        Me.Button12.TabIndex = 10
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button13.Location = New System.Drawing.Point(262, 20)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(84, 85)
        Me.Button13.TabIndex = 9
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button14.Location = New System.Drawing.Point(172, 20)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(84, 85)
        Me.Button14.TabIndex = 11
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button15.Location = New System.Drawing.Point(352, 20)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(84, 85)
        Me.Button15.TabIndex = 12
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.GroupBox14)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.TextBox68)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(109, 45)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(532, 73)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "INPUT"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.RadioButton16)
        Me.GroupBox14.Controls.Add(Me.RadioButton9)
        Me.GroupBox14.Controls.Add(Me.RadioButton8)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(192, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(329, 40)
        Me.GroupBox14.TabIndex = 21
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "2) Select Units:"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton16.Location = New System.Drawing.Point(225, 17)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(93, 17)
        Me.RadioButton16.TabIndex = 2
        Me.RadioButton16.Text = "tons/day (gas)"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton9.Location = New System.Drawing.Point(119, 17)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(99, 17)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.Text = "Nm3/hour (gas)"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton8.Location = New System.Drawing.Point(11, 17)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "SCF/hour (gas)"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(9, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(157, 15)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "1) Enter Desired Flow Rate:"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(26, 35)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(160, 21)
        Me.TextBox68.TabIndex = 18
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(4, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(518, 20)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Tonnage Industrial Gas Production - Large Air Gas or Hydrogen"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage10.Controls.Add(Me.Label499)
        Me.TabPage10.Controls.Add(Me.TabControl6)
        Me.TabPage10.Controls.Add(Me.Label116)
        Me.TabPage10.Controls.Add(Me.Label121)
        Me.TabPage10.Controls.Add(Me.Label96)
        Me.TabPage10.Location = New System.Drawing.Point(4, 40)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(855, 509)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Gas Laws"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.ForeColor = System.Drawing.Color.Maroon
        Me.Label499.Location = New System.Drawing.Point(5, 21)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(576, 12)
        Me.Label499.TabIndex = 26
        Me.Label499.Text = "Note - All Gas Law calculations are performed in standard units of deg Kelvin, Pa" & _
            " pressure, m3 volume and converted back to selected units."
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage40)
        Me.TabControl6.Controls.Add(Me.TabPage41)
        Me.TabControl6.Controls.Add(Me.TabPage42)
        Me.TabControl6.Location = New System.Drawing.Point(12, 40)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(827, 455)
        Me.TabControl6.TabIndex = 25
        '
        'TabPage40
        '
        Me.TabPage40.BackColor = System.Drawing.Color.White
        Me.TabPage40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage40.Controls.Add(Me.GroupBox57)
        Me.TabPage40.Controls.Add(Me.GroupBox54)
        Me.TabPage40.Controls.Add(Me.Label460)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(819, 429)
        Me.TabPage40.TabIndex = 0
        Me.TabPage40.Text = "Volume & Temperature"
        '
        'GroupBox57
        '
        Me.GroupBox57.BackColor = System.Drawing.Color.White
        Me.GroupBox57.Controls.Add(Me.Panel24)
        Me.GroupBox57.Controls.Add(Me.Button70)
        Me.GroupBox57.Controls.Add(Me.TextBox503)
        Me.GroupBox57.Controls.Add(Me.TextBox504)
        Me.GroupBox57.Controls.Add(Me.TextBox505)
        Me.GroupBox57.Controls.Add(Me.Label469)
        Me.GroupBox57.Controls.Add(Me.Panel4)
        Me.GroupBox57.Controls.Add(Me.Label471)
        Me.GroupBox57.Controls.Add(Me.Button68)
        Me.GroupBox57.Controls.Add(Me.GroupBox58)
        Me.GroupBox57.Controls.Add(Me.Label472)
        Me.GroupBox57.Controls.Add(Me.Label473)
        Me.GroupBox57.Controls.Add(Me.GroupBox59)
        Me.GroupBox57.Controls.Add(Me.Label474)
        Me.GroupBox57.Location = New System.Drawing.Point(414, 33)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(395, 386)
        Me.GroupBox57.TabIndex = 26
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Case 2 - Calculate New Temperature of Gas for a New Volume"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.RadioButton160)
        Me.Panel24.Controls.Add(Me.RadioButton161)
        Me.Panel24.Location = New System.Drawing.Point(180, 170)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(62, 19)
        Me.Panel24.TabIndex = 121
        '
        'RadioButton160
        '
        Me.RadioButton160.AutoSize = True
        Me.RadioButton160.Checked = True
        Me.RadioButton160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton160.Location = New System.Drawing.Point(3, 2)
        Me.RadioButton160.Name = "RadioButton160"
        Me.RadioButton160.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton160.Size = New System.Drawing.Size(28, 16)
        Me.RadioButton160.TabIndex = 116
        Me.RadioButton160.TabStop = True
        Me.RadioButton160.Text = "+"
        Me.RadioButton160.UseVisualStyleBackColor = True
        '
        'RadioButton161
        '
        Me.RadioButton161.AutoSize = True
        Me.RadioButton161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton161.Location = New System.Drawing.Point(36, 2)
        Me.RadioButton161.Name = "RadioButton161"
        Me.RadioButton161.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton161.Size = New System.Drawing.Size(26, 16)
        Me.RadioButton161.TabIndex = 117
        Me.RadioButton161.Text = "-"
        Me.RadioButton161.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.DarkGray
        Me.Button70.BackgroundImage = CType(resources.GetObject("Button70.BackgroundImage"), System.Drawing.Image)
        Me.Button70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ForeColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(126, 351)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(127, 27)
        Me.Button70.TabIndex = 116
        Me.Button70.Text = "Clear / Reset"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'TextBox503
        '
        Me.TextBox503.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox503.Location = New System.Drawing.Point(243, 221)
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New System.Drawing.Size(143, 20)
        Me.TextBox503.TabIndex = 5
        '
        'TextBox504
        '
        Me.TextBox504.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox504.Location = New System.Drawing.Point(243, 195)
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New System.Drawing.Size(143, 20)
        Me.TextBox504.TabIndex = 3
        '
        'TextBox505
        '
        Me.TextBox505.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox505.Location = New System.Drawing.Point(243, 169)
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New System.Drawing.Size(143, 20)
        Me.TextBox505.TabIndex = 0
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.ForeColor = System.Drawing.Color.Maroon
        Me.Label469.Location = New System.Drawing.Point(7, 25)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(194, 16)
        Me.Label469.TabIndex = 30
        Me.Label469.Text = "What is New Temperature?"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.TextBox502)
        Me.Panel4.Controls.Add(Me.Label470)
        Me.Panel4.Location = New System.Drawing.Point(16, 293)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(361, 53)
        Me.Panel4.TabIndex = 29
        '
        'TextBox502
        '
        Me.TextBox502.BackColor = System.Drawing.Color.Beige
        Me.TextBox502.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox502.Location = New System.Drawing.Point(212, 14)
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.ReadOnly = True
        Me.TextBox502.Size = New System.Drawing.Size(143, 20)
        Me.TextBox502.TabIndex = 27
        Me.TextBox502.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label470.Location = New System.Drawing.Point(3, 17)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(209, 13)
        Me.Label470.TabIndex = 28
        Me.Label470.Text = "Calcuated New Gas Temperature = "
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.BackColor = System.Drawing.Color.White
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.Maroon
        Me.Label471.Location = New System.Drawing.Point(199, 21)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(191, 25)
        Me.Label471.TabIndex = 26
        Me.Label471.Text = "V1 / T1 = V2 / T2"
        '
        'Button68
        '
        Me.Button68.BackgroundImage = CType(resources.GetObject("Button68.BackgroundImage"), System.Drawing.Image)
        Me.Button68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(126, 251)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(127, 32)
        Me.Button68.TabIndex = 25
        Me.Button68.Text = "Run Calculation"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.RadioButton136)
        Me.GroupBox58.Controls.Add(Me.RadioButton137)
        Me.GroupBox58.ForeColor = System.Drawing.Color.Black
        Me.GroupBox58.Location = New System.Drawing.Point(16, 60)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox58.TabIndex = 3
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Select Units of Gas Temperature Measurement"
        '
        'RadioButton136
        '
        Me.RadioButton136.AutoSize = True
        Me.RadioButton136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton136.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton136.Name = "RadioButton136"
        Me.RadioButton136.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton136.TabIndex = 1
        Me.RadioButton136.Text = "(deg C) Celsius"
        Me.RadioButton136.UseVisualStyleBackColor = True
        '
        'RadioButton137
        '
        Me.RadioButton137.AutoSize = True
        Me.RadioButton137.Checked = True
        Me.RadioButton137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton137.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton137.Name = "RadioButton137"
        Me.RadioButton137.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton137.TabIndex = 0
        Me.RadioButton137.TabStop = True
        Me.RadioButton137.Text = "(def F) Fahrenheit"
        Me.RadioButton137.UseVisualStyleBackColor = True
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label472.Location = New System.Drawing.Point(106, 225)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(135, 13)
        Me.Label472.TabIndex = 6
        Me.Label472.Text = "Enter the Final Gas Volume"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label473.Location = New System.Drawing.Point(92, 199)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(149, 13)
        Me.Label473.TabIndex = 4
        Me.Label473.Text = "Enter the Starting Gas Volume"
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.RadioButton138)
        Me.GroupBox59.Controls.Add(Me.RadioButton139)
        Me.GroupBox59.ForeColor = System.Drawing.Color.Black
        Me.GroupBox59.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox59.TabIndex = 2
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Select Units of Gas Volume Measurement"
        '
        'RadioButton138
        '
        Me.RadioButton138.AutoSize = True
        Me.RadioButton138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton138.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton138.Name = "RadioButton138"
        Me.RadioButton138.Size = New System.Drawing.Size(149, 17)
        Me.RadioButton138.TabIndex = 1
        Me.RadioButton138.Text = "(Nm3) Normal Cubic Meter"
        Me.RadioButton138.UseVisualStyleBackColor = True
        '
        'RadioButton139
        '
        Me.RadioButton139.AutoSize = True
        Me.RadioButton139.Checked = True
        Me.RadioButton139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton139.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton139.Name = "RadioButton139"
        Me.RadioButton139.Size = New System.Drawing.Size(151, 17)
        Me.RadioButton139.TabIndex = 0
        Me.RadioButton139.TabStop = True
        Me.RadioButton139.Text = "(SCF) Standard Cubic Feet"
        Me.RadioButton139.UseVisualStyleBackColor = True
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label474.Location = New System.Drawing.Point(5, 173)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(174, 13)
        Me.Label474.TabIndex = 1
        Me.Label474.Text = "Enter the Starting Gas Temperature"
        '
        'GroupBox54
        '
        Me.GroupBox54.BackColor = System.Drawing.Color.White
        Me.GroupBox54.Controls.Add(Me.Panel23)
        Me.GroupBox54.Controls.Add(Me.Panel22)
        Me.GroupBox54.Controls.Add(Me.Button69)
        Me.GroupBox54.Controls.Add(Me.TextBox500)
        Me.GroupBox54.Controls.Add(Me.TextBox499)
        Me.GroupBox54.Controls.Add(Me.TextBox498)
        Me.GroupBox54.Controls.Add(Me.Label468)
        Me.GroupBox54.Controls.Add(Me.Panel2)
        Me.GroupBox54.Controls.Add(Me.Label466)
        Me.GroupBox54.Controls.Add(Me.Button67)
        Me.GroupBox54.Controls.Add(Me.GroupBox56)
        Me.GroupBox54.Controls.Add(Me.Label465)
        Me.GroupBox54.Controls.Add(Me.Label464)
        Me.GroupBox54.Controls.Add(Me.GroupBox55)
        Me.GroupBox54.Controls.Add(Me.Label463)
        Me.GroupBox54.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(395, 386)
        Me.GroupBox54.TabIndex = 25
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Case 1 - Calculate New Volume of Gas for a New Temperature"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.RadioButton159)
        Me.Panel23.Controls.Add(Me.RadioButton158)
        Me.Panel23.Location = New System.Drawing.Point(178, 224)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(65, 18)
        Me.Panel23.TabIndex = 121
        '
        'RadioButton159
        '
        Me.RadioButton159.AutoSize = True
        Me.RadioButton159.Checked = True
        Me.RadioButton159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton159.Location = New System.Drawing.Point(5, 0)
        Me.RadioButton159.Name = "RadioButton159"
        Me.RadioButton159.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton159.Size = New System.Drawing.Size(28, 16)
        Me.RadioButton159.TabIndex = 118
        Me.RadioButton159.TabStop = True
        Me.RadioButton159.Text = "+"
        Me.RadioButton159.UseVisualStyleBackColor = True
        '
        'RadioButton158
        '
        Me.RadioButton158.AutoSize = True
        Me.RadioButton158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton158.Location = New System.Drawing.Point(37, 0)
        Me.RadioButton158.Name = "RadioButton158"
        Me.RadioButton158.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton158.Size = New System.Drawing.Size(26, 16)
        Me.RadioButton158.TabIndex = 119
        Me.RadioButton158.Text = "-"
        Me.RadioButton158.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.RadioButton156)
        Me.Panel22.Controls.Add(Me.RadioButton157)
        Me.Panel22.Location = New System.Drawing.Point(179, 199)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(62, 19)
        Me.Panel22.TabIndex = 120
        '
        'RadioButton156
        '
        Me.RadioButton156.AutoSize = True
        Me.RadioButton156.Checked = True
        Me.RadioButton156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton156.Location = New System.Drawing.Point(3, 2)
        Me.RadioButton156.Name = "RadioButton156"
        Me.RadioButton156.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton156.Size = New System.Drawing.Size(28, 16)
        Me.RadioButton156.TabIndex = 116
        Me.RadioButton156.TabStop = True
        Me.RadioButton156.Text = "+"
        Me.RadioButton156.UseVisualStyleBackColor = True
        '
        'RadioButton157
        '
        Me.RadioButton157.AutoSize = True
        Me.RadioButton157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton157.Location = New System.Drawing.Point(36, 2)
        Me.RadioButton157.Name = "RadioButton157"
        Me.RadioButton157.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton157.Size = New System.Drawing.Size(26, 16)
        Me.RadioButton157.TabIndex = 117
        Me.RadioButton157.Text = "-"
        Me.RadioButton157.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.DarkGray
        Me.Button69.BackgroundImage = CType(resources.GetObject("Button69.BackgroundImage"), System.Drawing.Image)
        Me.Button69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(127, 351)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(127, 27)
        Me.Button69.TabIndex = 115
        Me.Button69.Text = "Clear / Reset"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'TextBox500
        '
        Me.TextBox500.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox500.Location = New System.Drawing.Point(243, 224)
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New System.Drawing.Size(143, 20)
        Me.TextBox500.TabIndex = 5
        '
        'TextBox499
        '
        Me.TextBox499.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox499.Location = New System.Drawing.Point(243, 198)
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New System.Drawing.Size(143, 20)
        Me.TextBox499.TabIndex = 3
        '
        'TextBox498
        '
        Me.TextBox498.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox498.Location = New System.Drawing.Point(243, 172)
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New System.Drawing.Size(143, 20)
        Me.TextBox498.TabIndex = 0
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.Maroon
        Me.Label468.Location = New System.Drawing.Point(12, 25)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(157, 16)
        Me.Label468.TabIndex = 30
        Me.Label468.Text = "What is New Volume?"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TextBox501)
        Me.Panel2.Controls.Add(Me.Label467)
        Me.Panel2.Location = New System.Drawing.Point(16, 293)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(361, 53)
        Me.Panel2.TabIndex = 29
        '
        'TextBox501
        '
        Me.TextBox501.BackColor = System.Drawing.Color.Beige
        Me.TextBox501.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox501.Location = New System.Drawing.Point(189, 14)
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.ReadOnly = True
        Me.TextBox501.Size = New System.Drawing.Size(143, 20)
        Me.TextBox501.TabIndex = 27
        Me.TextBox501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label467.Location = New System.Drawing.Point(8, 17)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(179, 13)
        Me.Label467.TabIndex = 28
        Me.Label467.Text = "Calcuated New Gas Volume = "
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.BackColor = System.Drawing.Color.White
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.ForeColor = System.Drawing.Color.Maroon
        Me.Label466.Location = New System.Drawing.Point(168, 21)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(191, 25)
        Me.Label466.TabIndex = 26
        Me.Label466.Text = "V1 / T1 = V2 / T2"
        '
        'Button67
        '
        Me.Button67.BackgroundImage = CType(resources.GetObject("Button67.BackgroundImage"), System.Drawing.Image)
        Me.Button67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(126, 251)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(127, 32)
        Me.Button67.TabIndex = 25
        Me.Button67.Text = "Run Calculation"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.RadioButton134)
        Me.GroupBox56.Controls.Add(Me.RadioButton135)
        Me.GroupBox56.ForeColor = System.Drawing.Color.Black
        Me.GroupBox56.Location = New System.Drawing.Point(16, 60)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox56.TabIndex = 3
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Select Units of Gas Temperature Measurement"
        '
        'RadioButton134
        '
        Me.RadioButton134.AutoSize = True
        Me.RadioButton134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton134.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton134.TabIndex = 1
        Me.RadioButton134.Text = "(deg C) Celsius"
        Me.RadioButton134.UseVisualStyleBackColor = True
        '
        'RadioButton135
        '
        Me.RadioButton135.AutoSize = True
        Me.RadioButton135.Checked = True
        Me.RadioButton135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton135.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton135.TabIndex = 0
        Me.RadioButton135.TabStop = True
        Me.RadioButton135.Text = "(def F) Fahrenheit"
        Me.RadioButton135.UseVisualStyleBackColor = True
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label465.Location = New System.Drawing.Point(17, 226)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(160, 13)
        Me.Label465.TabIndex = 6
        Me.Label465.Text = "Enter the Final Gas Temperature"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label464.Location = New System.Drawing.Point(4, 202)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(174, 13)
        Me.Label464.TabIndex = 4
        Me.Label464.Text = "Enter the Starting Gas Temperature"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.RadioButton133)
        Me.GroupBox55.Controls.Add(Me.RadioButton132)
        Me.GroupBox55.ForeColor = System.Drawing.Color.Black
        Me.GroupBox55.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox55.TabIndex = 2
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Select Units of Gas Volume Measurement"
        '
        'RadioButton133
        '
        Me.RadioButton133.AutoSize = True
        Me.RadioButton133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton133.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.Size = New System.Drawing.Size(149, 17)
        Me.RadioButton133.TabIndex = 1
        Me.RadioButton133.Text = "(Nm3) Normal Cubic Meter"
        Me.RadioButton133.UseVisualStyleBackColor = True
        '
        'RadioButton132
        '
        Me.RadioButton132.AutoSize = True
        Me.RadioButton132.Checked = True
        Me.RadioButton132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton132.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton132.Name = "RadioButton132"
        Me.RadioButton132.Size = New System.Drawing.Size(151, 17)
        Me.RadioButton132.TabIndex = 0
        Me.RadioButton132.TabStop = True
        Me.RadioButton132.Text = "(SCF) Standard Cubic Feet"
        Me.RadioButton132.UseVisualStyleBackColor = True
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label463.Location = New System.Drawing.Point(91, 175)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(149, 13)
        Me.Label463.TabIndex = 1
        Me.Label463.Text = "Enter the Starting Gas Volume"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Maroon
        Me.Label460.Location = New System.Drawing.Point(1, 3)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(219, 16)
        Me.Label460.TabIndex = 24
        Me.Label460.Text = "Volume-Temperature Changes"
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.White
        Me.TabPage41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage41.Controls.Add(Me.GroupBox60)
        Me.TabPage41.Controls.Add(Me.GroupBox63)
        Me.TabPage41.Controls.Add(Me.Label461)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(819, 429)
        Me.TabPage41.TabIndex = 1
        Me.TabPage41.Text = "Pressure & Volume"
        '
        'GroupBox60
        '
        Me.GroupBox60.BackColor = System.Drawing.Color.White
        Me.GroupBox60.Controls.Add(Me.Label477)
        Me.GroupBox60.Controls.Add(Me.Button71)
        Me.GroupBox60.Controls.Add(Me.TextBox506)
        Me.GroupBox60.Controls.Add(Me.TextBox507)
        Me.GroupBox60.Controls.Add(Me.TextBox508)
        Me.GroupBox60.Controls.Add(Me.Label475)
        Me.GroupBox60.Controls.Add(Me.Panel5)
        Me.GroupBox60.Controls.Add(Me.Button72)
        Me.GroupBox60.Controls.Add(Me.GroupBox61)
        Me.GroupBox60.Controls.Add(Me.Label478)
        Me.GroupBox60.Controls.Add(Me.Label479)
        Me.GroupBox60.Controls.Add(Me.GroupBox62)
        Me.GroupBox60.Controls.Add(Me.Label480)
        Me.GroupBox60.Location = New System.Drawing.Point(414, 33)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(395, 386)
        Me.GroupBox60.TabIndex = 29
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Case 2 - Calculate New Pressure of Gas for a New Volume"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.BackColor = System.Drawing.Color.White
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label477.Location = New System.Drawing.Point(182, 21)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(203, 25)
        Me.Label477.TabIndex = 117
        Me.Label477.Text = "P1 x V1 = P2 x V2"
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.DarkGray
        Me.Button71.BackgroundImage = CType(resources.GetObject("Button71.BackgroundImage"), System.Drawing.Image)
        Me.Button71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(126, 351)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(127, 27)
        Me.Button71.TabIndex = 116
        Me.Button71.Text = "Clear / Reset"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'TextBox506
        '
        Me.TextBox506.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox506.Location = New System.Drawing.Point(205, 224)
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New System.Drawing.Size(143, 20)
        Me.TextBox506.TabIndex = 5
        '
        'TextBox507
        '
        Me.TextBox507.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox507.Location = New System.Drawing.Point(205, 198)
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New System.Drawing.Size(143, 20)
        Me.TextBox507.TabIndex = 3
        '
        'TextBox508
        '
        Me.TextBox508.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox508.Location = New System.Drawing.Point(205, 172)
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New System.Drawing.Size(143, 20)
        Me.TextBox508.TabIndex = 0
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label475.Location = New System.Drawing.Point(16, 25)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(167, 16)
        Me.Label475.TabIndex = 30
        Me.Label475.Text = "What is New Pressure?"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.TextBox509)
        Me.Panel5.Controls.Add(Me.Label476)
        Me.Panel5.Location = New System.Drawing.Point(16, 293)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(361, 53)
        Me.Panel5.TabIndex = 29
        '
        'TextBox509
        '
        Me.TextBox509.BackColor = System.Drawing.Color.Beige
        Me.TextBox509.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox509.Location = New System.Drawing.Point(193, 14)
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.ReadOnly = True
        Me.TextBox509.Size = New System.Drawing.Size(143, 20)
        Me.TextBox509.TabIndex = 27
        Me.TextBox509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label476.Location = New System.Drawing.Point(3, 17)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(187, 13)
        Me.Label476.TabIndex = 28
        Me.Label476.Text = "Calcuated New Gas Pressure = "
        '
        'Button72
        '
        Me.Button72.BackgroundImage = CType(resources.GetObject("Button72.BackgroundImage"), System.Drawing.Image)
        Me.Button72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(126, 251)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(127, 32)
        Me.Button72.TabIndex = 25
        Me.Button72.Text = "Run Calculation"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.RadioButton140)
        Me.GroupBox61.Controls.Add(Me.RadioButton141)
        Me.GroupBox61.ForeColor = System.Drawing.Color.Black
        Me.GroupBox61.Location = New System.Drawing.Point(16, 60)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox61.TabIndex = 3
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Select Units of Gas Temperature Measurement"
        '
        'RadioButton140
        '
        Me.RadioButton140.AutoSize = True
        Me.RadioButton140.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton140.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton140.Name = "RadioButton140"
        Me.RadioButton140.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton140.TabIndex = 1
        Me.RadioButton140.Text = "(BAR-A) bar atm"
        Me.RadioButton140.UseVisualStyleBackColor = True
        '
        'RadioButton141
        '
        Me.RadioButton141.AutoSize = True
        Me.RadioButton141.Checked = True
        Me.RadioButton141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton141.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton141.TabIndex = 0
        Me.RadioButton141.TabStop = True
        Me.RadioButton141.Text = "(PSIA) lbs / in2 atm"
        Me.RadioButton141.UseVisualStyleBackColor = True
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label478.Location = New System.Drawing.Point(67, 227)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(135, 13)
        Me.Label478.TabIndex = 6
        Me.Label478.Text = "Enter the Final Gas Volume"
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label479.Location = New System.Drawing.Point(53, 201)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(149, 13)
        Me.Label479.TabIndex = 4
        Me.Label479.Text = "Enter the Starting Gas Volume"
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.RadioButton142)
        Me.GroupBox62.Controls.Add(Me.RadioButton143)
        Me.GroupBox62.ForeColor = System.Drawing.Color.Black
        Me.GroupBox62.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(361, 48)
        Me.GroupBox62.TabIndex = 2
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Select Units of Gas Volume Measurement"
        '
        'RadioButton142
        '
        Me.RadioButton142.AutoSize = True
        Me.RadioButton142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton142.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.Size = New System.Drawing.Size(149, 17)
        Me.RadioButton142.TabIndex = 1
        Me.RadioButton142.Text = "(Nm3) Normal Cubic Meter"
        Me.RadioButton142.UseVisualStyleBackColor = True
        '
        'RadioButton143
        '
        Me.RadioButton143.AutoSize = True
        Me.RadioButton143.Checked = True
        Me.RadioButton143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton143.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.Size = New System.Drawing.Size(151, 17)
        Me.RadioButton143.TabIndex = 0
        Me.RadioButton143.TabStop = True
        Me.RadioButton143.Text = "(SCF) Standard Cubic Feet"
        Me.RadioButton143.UseVisualStyleBackColor = True
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label480.Location = New System.Drawing.Point(47, 175)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(155, 13)
        Me.Label480.TabIndex = 1
        Me.Label480.Text = "Enter the Starting Gas Pressure"
        '
        'GroupBox63
        '
        Me.GroupBox63.BackColor = System.Drawing.Color.White
        Me.GroupBox63.Controls.Add(Me.Button73)
        Me.GroupBox63.Controls.Add(Me.TextBox510)
    End Sub
End Class
