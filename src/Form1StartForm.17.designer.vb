Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.TextBox653.Location = New System.Drawing.Point(39, 205)
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.ReadOnly = True
        Me.TextBox653.Size = New System.Drawing.Size(201, 20)
        Me.TextBox653.TabIndex = 179
        Me.TextBox653.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Button97.BackgroundImage = CType(resources.GetObject("Button97.BackgroundImage"), System.Drawing.Image)
        Me.Button97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.White
        Me.Button97.Location = New System.Drawing.Point(64, 16)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(127, 32)
        Me.Button97.TabIndex = 174
        Me.Button97.Text = "Run Calculation"
        Me.Button97.UseVisualStyleBackColor = True
        Me.Button98.BackgroundImage = CType(resources.GetObject("Button98.BackgroundImage"), System.Drawing.Image)
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.White
        Me.Button98.Location = New System.Drawing.Point(77, 340)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(127, 30)
        Me.Button98.TabIndex = 175
        Me.Button98.Text = "Clear / Reset"
        Me.Button98.UseVisualStyleBackColor = True
        Me.TextBox654.BackColor = System.Drawing.Color.Beige
        Me.TextBox654.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox654.Location = New System.Drawing.Point(37, 125)
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.ReadOnly = True
        Me.TextBox654.Size = New System.Drawing.Size(201, 22)
        Me.TextBox654.TabIndex = 177
        Me.TextBox654.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox655.BackColor = System.Drawing.Color.Beige
        Me.TextBox655.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox655.Location = New System.Drawing.Point(37, 79)
        Me.TextBox655.Name = "TextBox655"
        Me.TextBox655.ReadOnly = True
        Me.TextBox655.Size = New System.Drawing.Size(201, 22)
        Me.TextBox655.TabIndex = 7
        Me.TextBox655.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label657.AutoSize = True
        Me.Label657.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.ForeColor = System.Drawing.Color.Maroon
        Me.Label657.Location = New System.Drawing.Point(5, 60)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(254, 16)
        Me.Label657.TabIndex = 176
        Me.Label657.Text = "Estimated Daily Tons of Liquid Produced:"
        Me.Label656.AutoSize = True
        Me.Label656.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.ForeColor = System.Drawing.Color.Maroon
        Me.Label656.Location = New System.Drawing.Point(5, 106)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(250, 16)
        Me.Label656.TabIndex = 178
        Me.Label656.Text = "Estimated Cost / Ton of Liquid Produced:"
        Me.GroupBox86.Controls.Add(Me.Label681)
        Me.GroupBox86.Controls.Add(Me.Label658)
        Me.GroupBox86.Controls.Add(Me.Label659)
        Me.GroupBox86.Controls.Add(Me.Label660)
        Me.GroupBox86.Controls.Add(Me.Label661)
        Me.GroupBox86.Controls.Add(Me.Label662)
        Me.GroupBox86.Controls.Add(Me.Label663)
        Me.GroupBox86.Controls.Add(Me.TextBox656)
        Me.GroupBox86.Controls.Add(Me.Label664)
        Me.GroupBox86.Controls.Add(Me.Label665)
        Me.GroupBox86.Controls.Add(Me.Label666)
        Me.GroupBox86.Controls.Add(Me.TrackBar9)
        Me.GroupBox86.Location = New System.Drawing.Point(279, 223)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox86.TabIndex = 183
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "4)  Estimate the Other Operating Cost Items ($/ton)"
        Me.Label681.AutoSize = True
        Me.Label681.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label681.Location = New System.Drawing.Point(121, 137)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(28, 12)
        Me.Label681.TabIndex = 20
        Me.Label681.Text = "$6.00"
        Me.Label658.AutoSize = True
        Me.Label658.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label658.ForeColor = System.Drawing.Color.Maroon
        Me.Label658.Location = New System.Drawing.Point(83, 98)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(103, 12)
        Me.Label658.TabIndex = 19
        Me.Label658.Text = "($ / ton Liquid Produced)"
        Me.Label659.AutoSize = True
        Me.Label659.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label659.Location = New System.Drawing.Point(4, 65)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(219, 12)
        Me.Label659.TabIndex = 18
        Me.Label659.Text = "Selling, Delivery, General and Administrative Costs."
        Me.Label660.AutoSize = True
        Me.Label660.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label660.Location = New System.Drawing.Point(4, 50)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(224, 12)
        Me.Label660.TabIndex = 17
        Me.Label660.Text = "Overhead.  Does NOT INCLUDE Capital Recovery or"
        Me.Label661.AutoSize = True
        Me.Label661.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label661.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label661.Location = New System.Drawing.Point(4, 34)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(224, 12)
        Me.Label661.TabIndex = 16
        Me.Label661.Text = "Insurance, Water, Consumables and Direct Operating"
        Me.Label662.AutoSize = True
        Me.Label662.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label662.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label662.Location = New System.Drawing.Point(166, 137)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(28, 12)
        Me.Label662.TabIndex = 15
        Me.Label662.Text = "$7.00"
        Me.Label663.AutoSize = True
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label663.Location = New System.Drawing.Point(4, 19)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(222, 12)
        Me.Label663.TabIndex = 14
        Me.Label663.Text = "Set the Operating Cost Rate for Labor, Maintenance, "
        Me.TextBox656.BackColor = System.Drawing.Color.Beige
        Me.TextBox656.Location = New System.Drawing.Point(55, 158)
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.ReadOnly = True
        Me.TextBox656.Size = New System.Drawing.Size(167, 20)
        Me.TextBox656.TabIndex = 13
        Me.TextBox656.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label664.AutoSize = True
        Me.Label664.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label664.Location = New System.Drawing.Point(73, 137)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(28, 12)
        Me.Label664.TabIndex = 9
        Me.Label664.Text = "$5.00"
        Me.Label665.AutoSize = True
        Me.Label665.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label665.Location = New System.Drawing.Point(213, 137)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(28, 12)
        Me.Label665.TabIndex = 8
        Me.Label665.Text = "$8.00"
        Me.Label666.AutoSize = True
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label666.Location = New System.Drawing.Point(29, 137)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(28, 12)
        Me.Label666.TabIndex = 7
        Me.Label666.Text = "$4.00"
        Me.TrackBar9.LargeChange = 10
        Me.TrackBar9.Location = New System.Drawing.Point(32, 107)
        Me.TrackBar9.Maximum = 80
        Me.TrackBar9.Minimum = 40
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar9.SmallChange = 5
        Me.TrackBar9.TabIndex = 0
        Me.TrackBar9.TickFrequency = 5
        Me.TrackBar9.Value = 40
        Me.GroupBox87.Controls.Add(Me.Label667)
        Me.GroupBox87.Controls.Add(Me.Label668)
        Me.GroupBox87.Controls.Add(Me.Label669)
        Me.GroupBox87.Controls.Add(Me.Label670)
        Me.GroupBox87.Controls.Add(Me.Label671)
        Me.GroupBox87.Controls.Add(Me.Label672)
        Me.GroupBox87.Controls.Add(Me.TextBox657)
        Me.GroupBox87.Controls.Add(Me.Label673)
        Me.GroupBox87.Controls.Add(Me.Label674)
        Me.GroupBox87.Controls.Add(Me.Label675)
        Me.GroupBox87.Controls.Add(Me.Label676)
        Me.GroupBox87.Controls.Add(Me.Label677)
        Me.GroupBox87.Controls.Add(Me.Label678)
        Me.GroupBox87.Controls.Add(Me.TrackBar10)
        Me.GroupBox87.Location = New System.Drawing.Point(279, 27)
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.Size = New System.Drawing.Size(265, 189)
        Me.GroupBox87.TabIndex = 184
        Me.GroupBox87.TabStop = False
        Me.GroupBox87.Text = "3)  Set the Electric Power Cost Rate ($/kWh)"
        Me.Label667.AutoSize = True
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.ForeColor = System.Drawing.Color.Maroon
        Me.Label667.Location = New System.Drawing.Point(4, 120)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(38, 12)
        Me.Label667.TabIndex = 19
        Me.Label667.Text = "($/kWh)"
        Me.Label668.AutoSize = True
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label668.Location = New System.Drawing.Point(208, 99)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(23, 12)
        Me.Label668.TabIndex = 18
        Me.Label668.Text = "0.18"
        Me.Label669.AutoSize = True
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label669.Location = New System.Drawing.Point(183, 99)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(23, 12)
        Me.Label669.TabIndex = 17
        Me.Label669.Text = "0.16"
        Me.Label670.AutoSize = True
        Me.Label670.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label670.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label670.Location = New System.Drawing.Point(158, 99)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(23, 12)
        Me.Label670.TabIndex = 16
        Me.Label670.Text = "0.14"
        Me.Label671.AutoSize = True
        Me.Label671.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label671.Location = New System.Drawing.Point(32, 99)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(23, 12)
        Me.Label671.TabIndex = 15
        Me.Label671.Text = "0.04"
        Me.Label672.AutoSize = True
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label672.Location = New System.Drawing.Point(3, 54)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(257, 12)
        Me.Label672.TabIndex = 14
        Me.Label672.Text = "Set the Power Cost by Moving Slider Bar (0.02 to 0.20 $/kWh)"
        Me.TextBox657.BackColor = System.Drawing.Color.Beige
        Me.TextBox657.Location = New System.Drawing.Point(51, 117)
        Me.TextBox657.Name = "TextBox657"
        Me.TextBox657.ReadOnly = True
        Me.TextBox657.Size = New System.Drawing.Size(167, 20)
        Me.TextBox657.TabIndex = 13
        Me.TextBox657.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label673.AutoSize = True
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label673.Location = New System.Drawing.Point(133, 99)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(23, 12)
        Me.Label673.TabIndex = 12
        Me.Label673.Text = "0.12"
        Me.Label674.AutoSize = True
        Me.Label674.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label674.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label674.Location = New System.Drawing.Point(107, 99)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(23, 12)
        Me.Label674.TabIndex = 11
        Me.Label674.Text = "0.10"
        Me.Label675.AutoSize = True
        Me.Label675.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label675.Location = New System.Drawing.Point(82, 99)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(23, 12)
        Me.Label675.TabIndex = 10
        Me.Label675.Text = "0.08"
        Me.Label676.AutoSize = True
        Me.Label676.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label676.Location = New System.Drawing.Point(57, 99)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(23, 12)
        Me.Label676.TabIndex = 9
        Me.Label676.Text = "0.06"
        Me.Label677.AutoSize = True
        Me.Label677.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label677.Location = New System.Drawing.Point(234, 99)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(23, 12)
        Me.Label677.TabIndex = 8
        Me.Label677.Text = "0.20"
        Me.Label678.AutoSize = True
        Me.Label678.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label678.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label678.Location = New System.Drawing.Point(7, 99)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(23, 12)
        Me.Label678.TabIndex = 7
        Me.Label678.Text = "0.02"
        Me.TrackBar10.Location = New System.Drawing.Point(5, 69)
        Me.TrackBar10.Maximum = 20
        Me.TrackBar10.Minimum = 2
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar10.TabIndex = 0
        Me.TrackBar10.Value = 2
        Me.GroupBox88.Controls.Add(Me.Label679)
        Me.GroupBox88.Controls.Add(Me.Label680)
        Me.GroupBox88.Controls.Add(Me.TextBox658)
        Me.GroupBox88.Controls.Add(Me.Label682)
        Me.GroupBox88.Controls.Add(Me.Label683)
        Me.GroupBox88.Controls.Add(Me.Label684)
        Me.GroupBox88.Controls.Add(Me.TrackBar11)
        Me.GroupBox88.Location = New System.Drawing.Point(8, 223)
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox88.TabIndex = 182
        Me.GroupBox88.TabStop = False
        Me.GroupBox88.Text = "2)  Set the kiloWatt Usage Rate (kWh/ton)"
        Me.Label679.AutoSize = True
        Me.Label679.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label679.Location = New System.Drawing.Point(147, 95)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(39, 12)
        Me.Label679.TabIndex = 15
        Me.Label679.Text = "650kWh"
        Me.Label680.AutoSize = True
        Me.Label680.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label680.Location = New System.Drawing.Point(4, 41)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(251, 12)
        Me.Label680.TabIndex = 14
        Me.Label680.Text = "Set Power Usage by Moving Slider Bar (450 to 750 kWh/ton)"
        Me.TextBox658.BackColor = System.Drawing.Color.Beige
        Me.TextBox658.Location = New System.Drawing.Point(48, 116)
        Me.TextBox658.Name = "TextBox658"
        Me.TextBox658.ReadOnly = True
        Me.TextBox658.Size = New System.Drawing.Size(167, 20)
        Me.TextBox658.TabIndex = 13
        Me.TextBox658.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label682.AutoSize = True
        Me.Label682.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label682.Location = New System.Drawing.Point(85, 95)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(39, 12)
        Me.Label682.TabIndex = 9
        Me.Label682.Text = "550kWh"
        Me.Label683.AutoSize = True
        Me.Label683.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label683.Location = New System.Drawing.Point(208, 95)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(39, 12)
        Me.Label683.TabIndex = 8
        Me.Label683.Text = "750kWh"
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label684.Location = New System.Drawing.Point(25, 95)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(39, 12)
        Me.Label684.TabIndex = 7
        Me.Label684.Text = "450kWh"
        Me.TrackBar11.LargeChange = 10
        Me.TrackBar11.Location = New System.Drawing.Point(25, 65)
        Me.TrackBar11.Maximum = 750
        Me.TrackBar11.Minimum = 450
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar11.SmallChange = 50
        Me.TrackBar11.TabIndex = 0
        Me.TrackBar11.TickFrequency = 50
        Me.TrackBar11.Value = 450
        Me.GroupBox89.Controls.Add(Me.Label686)
        Me.GroupBox89.Controls.Add(Me.Label687)
        Me.GroupBox89.Controls.Add(Me.Label688)
        Me.GroupBox89.Controls.Add(Me.Label689)
        Me.GroupBox89.Controls.Add(Me.TrackBar12)
        Me.GroupBox89.Controls.Add(Me.TextBox659)
        Me.GroupBox89.Controls.Add(Me.TextBox660)
        Me.GroupBox89.Controls.Add(Me.TextBox661)
        Me.GroupBox89.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox89.Name = "GroupBox89"
        Me.GroupBox89.Size = New System.Drawing.Size(265, 190)
        Me.GroupBox89.TabIndex = 181
        Me.GroupBox89.TabStop = False
        Me.GroupBox89.Text = "1)  Set the Liquid Plant Size (tons/day)"
        Me.Label686.AutoSize = True
        Me.Label686.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label686.ForeColor = System.Drawing.Color.Maroon
        Me.Label686.Location = New System.Drawing.Point(24, 162)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(218, 12)
        Me.Label686.TabIndex = 7
        Me.Label686.Text = "Note - for > 99.99% purity liquid Argon, LOX and LIN."
        Me.Label687.AutoSize = True
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label687.Location = New System.Drawing.Point(12, 19)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(219, 12)
        Me.Label687.TabIndex = 6
        Me.Label687.Text = "Set Plant Size by Moving Slider Bar (100 to 2500 tpd)"
        Me.Label688.AutoSize = True
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label688.Location = New System.Drawing.Point(209, 70)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(40, 12)
        Me.Label688.TabIndex = 5
        Me.Label688.Text = "1000 tpd"
        Me.Label689.AutoSize = True
        Me.Label689.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label689.Location = New System.Drawing.Point(19, 69)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(35, 12)
        Me.Label689.TabIndex = 4
        Me.Label689.Text = "100 tpd"
        Me.TrackBar12.LargeChange = 100
        Me.TrackBar12.Location = New System.Drawing.Point(15, 39)
        Me.TrackBar12.Maximum = 1000
        Me.TrackBar12.Minimum = 100
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(218, 45)
        Me.TrackBar12.SmallChange = 50
        Me.TrackBar12.TabIndex = 0
        Me.TrackBar12.TickFrequency = 50
        Me.TrackBar12.Value = 100
        Me.TextBox659.BackColor = System.Drawing.Color.Beige
        Me.TextBox659.Location = New System.Drawing.Point(48, 87)
        Me.TextBox659.Name = "TextBox659"
        Me.TextBox659.ReadOnly = True
        Me.TextBox659.Size = New System.Drawing.Size(167, 20)
        Me.TextBox659.TabIndex = 1
        Me.TextBox659.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox660.BackColor = System.Drawing.Color.Beige
        Me.TextBox660.Location = New System.Drawing.Point(48, 139)
        Me.TextBox660.Name = "TextBox660"
        Me.TextBox660.ReadOnly = True
        Me.TextBox660.Size = New System.Drawing.Size(167, 20)
        Me.TextBox660.TabIndex = 3
        Me.TextBox660.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox661.BackColor = System.Drawing.Color.Beige
        Me.TextBox661.Location = New System.Drawing.Point(48, 113)
        Me.TextBox661.Name = "TextBox661"
        Me.TextBox661.ReadOnly = True
        Me.TextBox661.Size = New System.Drawing.Size(167, 20)
        Me.TextBox661.TabIndex = 2
        Me.TextBox661.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label690.AutoSize = True
        Me.Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.ForeColor = System.Drawing.Color.Maroon
        Me.Label690.Location = New System.Drawing.Point(4, 3)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(805, 16)
        Me.Label690.TabIndex = 180
        Me.Label690.Text = "Tonnage Air Separation Plants - CRYOGENIC LIQUID PHASE LIN, LOX and LAR Products," & _
            " Operating Cost Calculator"
        Me.TabPage51.BackColor = System.Drawing.Color.White
        Me.TabPage51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage51.Controls.Add(Me.GroupBox90)
        Me.TabPage51.Controls.Add(Me.GroupBox91)
        Me.TabPage51.Controls.Add(Me.GroupBox92)
        Me.TabPage51.Controls.Add(Me.GroupBox93)
        Me.TabPage51.Controls.Add(Me.GroupBox94)
        Me.TabPage51.Controls.Add(Me.Label729)
        Me.TabPage51.Location = New System.Drawing.Point(4, 22)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage51.Size = New System.Drawing.Size(830, 423)
        Me.TabPage51.TabIndex = 2
        Me.TabPage51.Text = "Nitrogen Gas Onsite Plants (GAN)"
        Me.GroupBox90.Controls.Add(Me.Label733)
        Me.GroupBox90.Controls.Add(Me.TextBox664)
        Me.GroupBox90.Controls.Add(Me.Label732)
        Me.GroupBox90.Controls.Add(Me.TextBox662)
        Me.GroupBox90.Controls.Add(Me.Label685)
        Me.GroupBox90.Controls.Add(Me.Label691)
        Me.GroupBox90.Controls.Add(Me.Label693)
        Me.GroupBox90.Controls.Add(Me.TextBox663)
        Me.GroupBox90.Controls.Add(Me.Button99)
        Me.GroupBox90.Controls.Add(Me.Label695)
        Me.GroupBox90.Controls.Add(Me.Button100)
        Me.GroupBox90.Controls.Add(Me.TextBox665)
        Me.GroupBox90.Controls.Add(Me.TextBox666)
        Me.GroupBox90.Controls.Add(Me.Label696)
        Me.GroupBox90.Location = New System.Drawing.Point(553, 27)
        Me.GroupBox90.Name = "GroupBox90"
        Me.GroupBox90.Size = New System.Drawing.Size(269, 387)
        Me.GroupBox90.TabIndex = 185
        Me.GroupBox90.TabStop = False
        Me.GroupBox90.Text = "Results"
        Me.Label733.AutoSize = True
        Me.Label733.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.ForeColor = System.Drawing.Color.Green
        Me.Label733.Location = New System.Drawing.Point(5, 105)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(211, 16)
        Me.Label733.TabIndex = 189
        Me.Label733.Text = "Estimated Cost / 100scf of Gas N2:"
        Me.TextBox664.BackColor = System.Drawing.Color.Beige
        Me.TextBox664.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox664.Location = New System.Drawing.Point(38, 124)
        Me.TextBox664.Name = "TextBox664"
        Me.TextBox664.ReadOnly = True
        Me.TextBox664.Size = New System.Drawing.Size(201, 22)
        Me.TextBox664.TabIndex = 188
        Me.TextBox664.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label732.AutoSize = True
        Me.Label732.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label732.ForeColor = System.Drawing.Color.Green
        Me.Label732.Location = New System.Drawing.Point(14, 245)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(249, 13)
        Me.Label732.TabIndex = 187
        Me.Label732.Text = "SCF/hour of 99.99% Purity Gas Nitrogen Produced:"
        Me.TextBox662.BackColor = System.Drawing.Color.Beige
        Me.TextBox662.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox662.ForeColor = System.Drawing.Color.Green
        Me.TextBox662.Location = New System.Drawing.Point(48, 264)
        Me.TextBox662.Name = "TextBox662"
        Me.TextBox662.ReadOnly = True
        Me.TextBox662.Size = New System.Drawing.Size(201, 20)
        Me.TextBox662.TabIndex = 186
        Me.TextBox662.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label685.AutoSize = True
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.ForeColor = System.Drawing.Color.Maroon
        Me.Label685.Location = New System.Drawing.Point(17, 210)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(225, 12)
        Me.Label685.TabIndex = 185
        Me.Label685.Text = "recovery cost, selling cost, delivery cost or GA costs."
        Me.Label691.AutoSize = True
        Me.Label691.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label691.ForeColor = System.Drawing.Color.Maroon
        Me.Label691.Location = New System.Drawing.Point(15, 196)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(234, 12)
        Me.Label691.TabIndex = 20
        Me.Label691.Text = "Note - 1 Metric Ton = 2205 lbs, does NOT include Capital"
        Me.Label693.AutoSize = True
        Me.Label693.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label693.ForeColor = System.Drawing.Color.Green
        Me.Label693.Location = New System.Drawing.Point(14, 290)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(245, 13)
        Me.Label693.TabIndex = 182
        Me.Label693.Text = "SCF/day of 99.99% Purity Gas Nitrogen Produced:"
        Me.TextBox663.BackColor = System.Drawing.Color.Beige
        Me.TextBox663.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox663.ForeColor = System.Drawing.Color.Green
        Me.TextBox663.Location = New System.Drawing.Point(48, 309)
        Me.TextBox663.Name = "TextBox663"
        Me.TextBox663.ReadOnly = True
        Me.TextBox663.Size = New System.Drawing.Size(201, 20)
        Me.TextBox663.TabIndex = 181
        Me.TextBox663.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Button99.BackgroundImage = CType(resources.GetObject("Button99.BackgroundImage"), System.Drawing.Image)
        Me.Button99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.White
        Me.Button99.Location = New System.Drawing.Point(64, 16)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(127, 32)
        Me.Button99.TabIndex = 174
        Me.Button99.Text = "Run Calculation"
        Me.Button99.UseVisualStyleBackColor = True
        Me.Label695.AutoSize = True
        Me.Label695.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label695.ForeColor = System.Drawing.Color.Green
        Me.Label695.Location = New System.Drawing.Point(4, 152)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(259, 16)
        Me.Label695.TabIndex = 178
        Me.Label695.Text = "Estimated Cost / Ton of Gas N2 Produced:"
        Me.Button100.BackgroundImage = CType(resources.GetObject("Button100.BackgroundImage"), System.Drawing.Image)
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.ForeColor = System.Drawing.Color.White
        Me.Button100.Location = New System.Drawing.Point(77, 340)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(127, 30)
        Me.Button100.TabIndex = 175
        Me.Button100.Text = "Clear / Reset"
        Me.Button100.UseVisualStyleBackColor = True
        Me.TextBox665.BackColor = System.Drawing.Color.Beige
        Me.TextBox665.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox665.Location = New System.Drawing.Point(36, 171)
        Me.TextBox665.Name = "TextBox665"
        Me.TextBox665.ReadOnly = True
        Me.TextBox665.Size = New System.Drawing.Size(201, 22)
        Me.TextBox665.TabIndex = 177
        Me.TextBox665.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox666.BackColor = System.Drawing.Color.Beige
        Me.TextBox666.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox666.Location = New System.Drawing.Point(37, 79)
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.ReadOnly = True
        Me.TextBox666.Size = New System.Drawing.Size(201, 22)
        Me.TextBox666.TabIndex = 7
        Me.TextBox666.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label696.AutoSize = True
        Me.Label696.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label696.ForeColor = System.Drawing.Color.Green
        Me.Label696.Location = New System.Drawing.Point(5, 60)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(234, 16)
        Me.Label696.TabIndex = 176
        Me.Label696.Text = "Total Daily Tons of Gas N2 Produced:"
        Me.GroupBox91.Controls.Add(Me.Label697)
        Me.GroupBox91.Controls.Add(Me.Label698)
        Me.GroupBox91.Controls.Add(Me.Label699)
        Me.GroupBox91.Controls.Add(Me.Label700)
        Me.GroupBox91.Controls.Add(Me.Label701)
        Me.GroupBox91.Controls.Add(Me.Label702)
        Me.GroupBox91.Controls.Add(Me.TextBox667)
        Me.GroupBox91.Controls.Add(Me.Label703)
        Me.GroupBox91.Controls.Add(Me.Label704)
        Me.GroupBox91.Controls.Add(Me.Label705)
        Me.GroupBox91.Controls.Add(Me.TrackBar13)
        Me.GroupBox91.Location = New System.Drawing.Point(279, 223)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox91.TabIndex = 183
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "4)  Estimate the Other Operating Cost Items ($/ton)"
        Me.Label697.AutoSize = True
        Me.Label697.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label697.ForeColor = System.Drawing.Color.Maroon
        Me.Label697.Location = New System.Drawing.Point(83, 98)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(96, 12)
        Me.Label697.TabIndex = 19
        Me.Label697.Text = "($ / ton Gas Produced)"
        Me.Label698.AutoSize = True
        Me.Label698.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label698.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label698.Location = New System.Drawing.Point(4, 65)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(219, 12)
        Me.Label698.TabIndex = 18
        Me.Label698.Text = "Selling, Delivery, General and Administrative Costs."
        Me.Label699.AutoSize = True
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label699.Location = New System.Drawing.Point(4, 50)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(224, 12)
        Me.Label699.TabIndex = 17
        Me.Label699.Text = "Overhead.  Does NOT INCLUDE Capital Recovery or"
        Me.Label700.AutoSize = True
        Me.Label700.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label700.Location = New System.Drawing.Point(4, 34)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(224, 12)
        Me.Label700.TabIndex = 16
        Me.Label700.Text = "Insurance, Water, Consumables and Direct Operating"
        Me.Label701.AutoSize = True
        Me.Label701.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label701.Location = New System.Drawing.Point(151, 137)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(28, 12)
        Me.Label701.TabIndex = 15
        Me.Label701.Text = "$2.50"
        Me.Label702.AutoSize = True
        Me.Label702.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label702.Location = New System.Drawing.Point(4, 19)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(222, 12)
        Me.Label702.TabIndex = 14
        Me.Label702.Text = "Set the Operating Cost Rate for Labor, Maintenance, "
        Me.TextBox667.BackColor = System.Drawing.Color.Beige
        Me.TextBox667.Location = New System.Drawing.Point(55, 158)
        Me.TextBox667.Name = "TextBox667"
        Me.TextBox667.ReadOnly = True
        Me.TextBox667.Size = New System.Drawing.Size(167, 20)
        Me.TextBox667.TabIndex = 13
        Me.TextBox667.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label703.AutoSize = True
        Me.Label703.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label703.Location = New System.Drawing.Point(90, 137)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(28, 12)
        Me.Label703.TabIndex = 9
        Me.Label703.Text = "$2.00"
        Me.Label704.AutoSize = True
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label704.Location = New System.Drawing.Point(213, 137)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(28, 12)
        Me.Label704.TabIndex = 8
        Me.Label704.Text = "$3.00"
        Me.Label705.AutoSize = True
        Me.Label705.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label705.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label705.Location = New System.Drawing.Point(29, 137)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(28, 12)
        Me.Label705.TabIndex = 7
        Me.Label705.Text = "$1.50"
        Me.TrackBar13.LargeChange = 10
        Me.TrackBar13.Location = New System.Drawing.Point(32, 107)
        Me.TrackBar13.Maximum = 30
        Me.TrackBar13.Minimum = 15
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar13.TabIndex = 0
        Me.TrackBar13.Value = 15
        Me.GroupBox92.Controls.Add(Me.Label706)
        Me.GroupBox92.Controls.Add(Me.Label707)
        Me.GroupBox92.Controls.Add(Me.Label708)
        Me.GroupBox92.Controls.Add(Me.Label709)
        Me.GroupBox92.Controls.Add(Me.Label710)
        Me.GroupBox92.Controls.Add(Me.Label711)
        Me.GroupBox92.Controls.Add(Me.TextBox668)
        Me.GroupBox92.Controls.Add(Me.Label712)
        Me.GroupBox92.Controls.Add(Me.Label713)
        Me.GroupBox92.Controls.Add(Me.Label714)
        Me.GroupBox92.Controls.Add(Me.Label715)
        Me.GroupBox92.Controls.Add(Me.Label716)
        Me.GroupBox92.Controls.Add(Me.Label717)
        Me.GroupBox92.Controls.Add(Me.TrackBar14)
        Me.GroupBox92.Location = New System.Drawing.Point(279, 27)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Size = New System.Drawing.Size(265, 189)
        Me.GroupBox92.TabIndex = 184
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "3)  Set the Electric Power Cost Rate ($/kWh)"
        Me.Label706.AutoSize = True
        Me.Label706.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.ForeColor = System.Drawing.Color.Maroon
        Me.Label706.Location = New System.Drawing.Point(4, 120)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(38, 12)
        Me.Label706.TabIndex = 19
        Me.Label706.Text = "($/kWh)"
        Me.Label707.AutoSize = True
        Me.Label707.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label707.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label707.Location = New System.Drawing.Point(208, 99)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(23, 12)
        Me.Label707.TabIndex = 18
        Me.Label707.Text = "0.18"
        Me.Label708.AutoSize = True
        Me.Label708.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label708.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label708.Location = New System.Drawing.Point(183, 99)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(23, 12)
        Me.Label708.TabIndex = 17
        Me.Label708.Text = "0.16"
        Me.Label709.AutoSize = True
        Me.Label709.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label709.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label709.Location = New System.Drawing.Point(158, 99)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(23, 12)
        Me.Label709.TabIndex = 16
        Me.Label709.Text = "0.14"
        Me.Label710.AutoSize = True
        Me.Label710.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label710.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label710.Location = New System.Drawing.Point(32, 99)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(23, 12)
        Me.Label710.TabIndex = 15
        Me.Label710.Text = "0.04"
        Me.Label711.AutoSize = True
        Me.Label711.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label711.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label711.Location = New System.Drawing.Point(3, 54)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(257, 12)
        Me.Label711.TabIndex = 14
        Me.Label711.Text = "Set the Power Cost by Moving Slider Bar (0.02 to 0.20 $/kWh)"
        Me.TextBox668.BackColor = System.Drawing.Color.Beige
        Me.TextBox668.Location = New System.Drawing.Point(51, 117)
        Me.TextBox668.Name = "TextBox668"
        Me.TextBox668.ReadOnly = True
        Me.TextBox668.Size = New System.Drawing.Size(167, 20)
        Me.TextBox668.TabIndex = 13
        Me.TextBox668.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label712.AutoSize = True
        Me.Label712.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label712.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label712.Location = New System.Drawing.Point(133, 99)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(23, 12)
        Me.Label712.TabIndex = 12
        Me.Label712.Text = "0.12"
        Me.Label713.AutoSize = True
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label713.Location = New System.Drawing.Point(107, 99)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(23, 12)
        Me.Label713.TabIndex = 11
        Me.Label713.Text = "0.10"
        Me.Label714.AutoSize = True
        Me.Label714.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub
End Class
