Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'Label822
        '
        Me.Label822.AutoSize = True
        Me.Label822.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label822.ForeColor = System.Drawing.Color.Maroon
        Me.Label822.Location = New System.Drawing.Point(12, 48)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(240, 12)
        Me.Label822.TabIndex = 16
        Me.Label822.Text = "Electrical Efficiency = 12 to 25 kWh / 100scf H2 generated"
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label824.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label824.Location = New System.Drawing.Point(32, 34)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(189, 12)
        Me.Label824.TabIndex = 14
        Me.Label824.Text = "Set Electrical Efficiency by Moving Slider Bar"
        '
        'TextBox684
        '
        Me.TextBox684.BackColor = System.Drawing.Color.Beige
        Me.TextBox684.Location = New System.Drawing.Point(32, 120)
        Me.TextBox684.Name = "TextBox684"
        Me.TextBox684.ReadOnly = True
        Me.TextBox684.Size = New System.Drawing.Size(198, 20)
        Me.TextBox684.TabIndex = 13
        Me.TextBox684.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label825.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label825.Location = New System.Drawing.Point(199, 92)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(15, 12)
        Me.Label825.TabIndex = 11
        Me.Label825.Text = "24"
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label826.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label826.Location = New System.Drawing.Point(59, 92)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(15, 12)
        Me.Label826.TabIndex = 9
        Me.Label826.Text = "14"
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label827.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label827.Location = New System.Drawing.Point(215, 92)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(15, 12)
        Me.Label827.TabIndex = 8
        Me.Label827.Text = "25"
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label828.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label828.Location = New System.Drawing.Point(30, 92)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(15, 12)
        Me.Label828.TabIndex = 7
        Me.Label828.Text = "12"
        '
        'TrackBar24
        '
        Me.TrackBar24.LargeChange = 1
        Me.TrackBar24.Location = New System.Drawing.Point(24, 63)
        Me.TrackBar24.Maximum = 25
        Me.TrackBar24.Minimum = 12
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar24.TabIndex = 0
        Me.TrackBar24.Value = 12
        '
        'GroupBox104
        '
        Me.GroupBox104.Controls.Add(Me.TextBox685)
        Me.GroupBox104.Controls.Add(Me.Label829)
        Me.GroupBox104.Controls.Add(Me.Label840)
        Me.GroupBox104.Controls.Add(Me.Label841)
        Me.GroupBox104.Controls.Add(Me.Label842)
        Me.GroupBox104.Controls.Add(Me.Label843)
        Me.GroupBox104.Controls.Add(Me.Label844)
        Me.GroupBox104.Controls.Add(Me.Label845)
        Me.GroupBox104.Controls.Add(Me.Label846)
        Me.GroupBox104.Controls.Add(Me.Label847)
        Me.GroupBox104.Controls.Add(Me.Label848)
        Me.GroupBox104.Controls.Add(Me.Label849)
        Me.GroupBox104.Controls.Add(Me.Label850)
        Me.GroupBox104.Controls.Add(Me.Label851)
        Me.GroupBox104.Controls.Add(Me.TrackBar26)
        Me.GroupBox104.Controls.Add(Me.TextBox686)
        Me.GroupBox104.Location = New System.Drawing.Point(7, 32)
        Me.GroupBox104.Name = "GroupBox104"
        Me.GroupBox104.Size = New System.Drawing.Size(265, 189)
        Me.GroupBox104.TabIndex = 186
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = "1)  Set the H2 Gas Plant Size (SCF/day)"
        '
        'TextBox685
        '
        Me.TextBox685.BackColor = System.Drawing.Color.Beige
        Me.TextBox685.Location = New System.Drawing.Point(16, 139)
        Me.TextBox685.Name = "TextBox685"
        Me.TextBox685.ReadOnly = True
        Me.TextBox685.Size = New System.Drawing.Size(234, 20)
        Me.TextBox685.TabIndex = 35
        Me.TextBox685.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label829.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label829.Location = New System.Drawing.Point(14, 86)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(10, 12)
        Me.Label829.TabIndex = 34
        Me.Label829.Text = "1"
        '
        'Label840
        '
        Me.Label840.AutoSize = True
        Me.Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.ForeColor = System.Drawing.Color.Maroon
        Me.Label840.Location = New System.Drawing.Point(50, 45)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(150, 12)
        Me.Label840.TabIndex = 18
        Me.Label840.Text = "1,000 to 100,000 SCFD (SCF / day)"
        '
        'Label841
        '
        Me.Label841.AutoSize = True
        Me.Label841.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label841.Location = New System.Drawing.Point(216, 87)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(15, 12)
        Me.Label841.TabIndex = 17
        Me.Label841.Text = "90"
        '
        'Label842
        '
        Me.Label842.AutoSize = True
        Me.Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label842.Location = New System.Drawing.Point(195, 87)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(15, 12)
        Me.Label842.TabIndex = 16
        Me.Label842.Text = "80"
        '
        'Label843
        '
        Me.Label843.AutoSize = True
        Me.Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label843.Location = New System.Drawing.Point(35, 86)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(15, 12)
        Me.Label843.TabIndex = 15
        Me.Label843.Text = "10"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label844.Location = New System.Drawing.Point(172, 87)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(15, 12)
        Me.Label844.TabIndex = 14
        Me.Label844.Text = "70"
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label845.Location = New System.Drawing.Point(148, 87)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(15, 12)
        Me.Label845.TabIndex = 13
        Me.Label845.Text = "60"
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label846.Location = New System.Drawing.Point(126, 87)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(15, 12)
        Me.Label846.TabIndex = 12
        Me.Label846.Text = "50"
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label847.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label847.Location = New System.Drawing.Point(79, 87)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(15, 12)
        Me.Label847.TabIndex = 11
        Me.Label847.Text = "30"
        '
        'Label848
        '
        Me.Label848.AutoSize = True
        Me.Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label848.Location = New System.Drawing.Point(104, 87)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(15, 12)
        Me.Label848.TabIndex = 10
        Me.Label848.Text = "40"
        '
        'Label849
        '
        Me.Label849.AutoSize = True
        Me.Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label849.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label849.Location = New System.Drawing.Point(58, 87)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(15, 12)
        Me.Label849.TabIndex = 9
        Me.Label849.Text = "20"
        '
        'Label850
        '
        Me.Label850.AutoSize = True
        Me.Label850.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label850.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label850.Location = New System.Drawing.Point(45, 32)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(163, 12)
        Me.Label850.TabIndex = 6
        Me.Label850.Text = "Set H2 Plant Size by Moving Slider Bar"
        '
        'Label851
        '
        Me.Label851.AutoSize = True
        Me.Label851.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label851.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label851.Location = New System.Drawing.Point(234, 87)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(20, 12)
        Me.Label851.TabIndex = 5
        Me.Label851.Text = "100"
        '
        'TrackBar26
        '
        Me.TrackBar26.LargeChange = 10
        Me.TrackBar26.Location = New System.Drawing.Point(5, 58)
        Me.TrackBar26.Maximum = 100
        Me.TrackBar26.Minimum = 1
        Me.TrackBar26.Name = "TrackBar26"
        Me.TrackBar26.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar26.TabIndex = 0
        Me.TrackBar26.TickFrequency = 10
        Me.TrackBar26.Value = 1
        '
        'TextBox686
        '
        Me.TextBox686.BackColor = System.Drawing.Color.Beige
        Me.TextBox686.Location = New System.Drawing.Point(16, 116)
        Me.TextBox686.Name = "TextBox686"
        Me.TextBox686.ReadOnly = True
        Me.TextBox686.Size = New System.Drawing.Size(234, 20)
        Me.TextBox686.TabIndex = 2
        Me.TextBox686.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label852
        '
        Me.Label852.AutoSize = True
        Me.Label852.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label852.ForeColor = System.Drawing.Color.Maroon
        Me.Label852.Location = New System.Drawing.Point(2, 3)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(493, 16)
        Me.Label852.TabIndex = 171
        Me.Label852.Text = "Bulk Hydrogen Generation - GAS PHASE H2 Operating Cost Calculator"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Navy
        Me.Label112.Location = New System.Drawing.Point(3, 3)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(242, 20)
        Me.Label112.TabIndex = 22
        Me.Label112.Text = "H2 Production by Electrolysis"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.LightGray
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage16.Controls.Add(Me.TabControl12)
        Me.TabPage16.Controls.Add(Me.Label854)
        Me.TabPage16.Controls.Add(Me.Label111)
        Me.TabPage16.Location = New System.Drawing.Point(4, 40)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(855, 509)
        Me.TabPage16.TabIndex = 13
        Me.TabPage16.Text = "H2 via Ammonia"
        '
        'TabControl12
        '
        Me.TabControl12.Controls.Add(Me.TabPage57)
        Me.TabControl12.Controls.Add(Me.TabPage58)
        Me.TabControl12.Location = New System.Drawing.Point(6, 41)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(839, 459)
        Me.TabControl12.TabIndex = 27
        '
        'TabPage57
        '
        Me.TabPage57.BackColor = System.Drawing.Color.White
        Me.TabPage57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage57.Controls.Add(Me.Label839)
        Me.TabPage57.Controls.Add(Me.PictureBox131)
        Me.TabPage57.Controls.Add(Me.PictureBox132)
        Me.TabPage57.Controls.Add(Me.PictureBox134)
        Me.TabPage57.Controls.Add(Me.PictureBox135)
        Me.TabPage57.Controls.Add(Me.Label859)
        Me.TabPage57.Controls.Add(Me.PictureBox136)
        Me.TabPage57.Location = New System.Drawing.Point(4, 22)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage57.Size = New System.Drawing.Size(831, 433)
        Me.TabPage57.TabIndex = 1
        Me.TabPage57.Text = "Overview Dissociated Ammonia H2"
        Me.TabPage57.UseVisualStyleBackColor = True
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.Location = New System.Drawing.Point(255, 32)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(241, 19)
        Me.Label839.TabIndex = 186
        Me.Label839.Text = "Generic Ammonia Dissociator Unit"
        '
        'PictureBox131
        '
        Me.PictureBox131.BackgroundImage = CType(resources.GetObject("PictureBox131.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox131.Location = New System.Drawing.Point(443, 314)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(150, 109)
        Me.PictureBox131.TabIndex = 184
        Me.PictureBox131.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.BackgroundImage = CType(resources.GetObject("PictureBox132.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox132.Location = New System.Drawing.Point(79, 314)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(156, 111)
        Me.PictureBox132.TabIndex = 178
        Me.PictureBox132.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.BackgroundImage = CType(resources.GetObject("PictureBox134.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox134.Location = New System.Drawing.Point(278, 314)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(125, 109)
        Me.PictureBox134.TabIndex = 183
        Me.PictureBox134.TabStop = False
        '
        'PictureBox135
        '
        Me.PictureBox135.BackgroundImage = CType(resources.GetObject("PictureBox135.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox135.Location = New System.Drawing.Point(641, 314)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(93, 109)
        Me.PictureBox135.TabIndex = 182
        Me.PictureBox135.TabStop = False
        '
        'Label859
        '
        Me.Label859.AutoSize = True
        Me.Label859.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label859.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label859.Location = New System.Drawing.Point(1, 3)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(525, 16)
        Me.Label859.TabIndex = 177
        Me.Label859.Text = "Ammonia Dissociation Hydrogen Production Plants - Generic Flow Diagram"
        '
        'PictureBox136
        '
        Me.PictureBox136.BackgroundImage = CType(resources.GetObject("PictureBox136.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox136.Location = New System.Drawing.Point(6, 27)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(815, 276)
        Me.PictureBox136.TabIndex = 0
        Me.PictureBox136.TabStop = False
        '
        'TabPage58
        '
        Me.TabPage58.BackColor = System.Drawing.Color.White
        Me.TabPage58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage58.Controls.Add(Me.GroupBox110)
        Me.TabPage58.Controls.Add(Me.GroupBox109)
        Me.TabPage58.Controls.Add(Me.GroupBox108)
        Me.TabPage58.Controls.Add(Me.GroupBox107)
        Me.TabPage58.Controls.Add(Me.GroupBox106)
        Me.TabPage58.Controls.Add(Me.GroupBox105)
        Me.TabPage58.Controls.Add(Me.Label870)
        Me.TabPage58.Location = New System.Drawing.Point(4, 22)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage58.Size = New System.Drawing.Size(831, 433)
        Me.TabPage58.TabIndex = 2
        Me.TabPage58.Text = "Dissociated Ammonia Gas Phase H2 Production"
        '
        'GroupBox110
        '
        Me.GroupBox110.Controls.Add(Me.Label922)
        Me.GroupBox110.Controls.Add(Me.Label916)
        Me.GroupBox110.Controls.Add(Me.TextBox696)
        Me.GroupBox110.Controls.Add(Me.TextBox697)
        Me.GroupBox110.Controls.Add(Me.Label917)
        Me.GroupBox110.Controls.Add(Me.Label911)
        Me.GroupBox110.Controls.Add(Me.TextBox693)
        Me.GroupBox110.Controls.Add(Me.Label912)
        Me.GroupBox110.Controls.Add(Me.Label913)
        Me.GroupBox110.Controls.Add(Me.Button105)
        Me.GroupBox110.Controls.Add(Me.Label914)
        Me.GroupBox110.Controls.Add(Me.Button106)
        Me.GroupBox110.Controls.Add(Me.TextBox694)
        Me.GroupBox110.Controls.Add(Me.TextBox695)
        Me.GroupBox110.Controls.Add(Me.Label915)
        Me.GroupBox110.Location = New System.Drawing.Point(550, 32)
        Me.GroupBox110.Name = "GroupBox110"
        Me.GroupBox110.Size = New System.Drawing.Size(269, 391)
        Me.GroupBox110.TabIndex = 193
        Me.GroupBox110.TabStop = False
        Me.GroupBox110.Text = "Results"
        '
        'Label922
        '
        Me.Label922.AutoSize = True
        Me.Label922.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label922.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label922.Location = New System.Drawing.Point(19, 332)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(205, 12)
        Me.Label922.TabIndex = 194
        Me.Label922.Text = "Note - Pure H2 based on 80% PSA recovery rate."
        '
        'Label916
        '
        Me.Label916.AutoSize = True
        Me.Label916.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label916.ForeColor = System.Drawing.Color.Maroon
        Me.Label916.Location = New System.Drawing.Point(8, 288)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(243, 16)
        Me.Label916.TabIndex = 193
        Me.Label916.Text = "Estimated Cost / 100 SCF of Purified H2:"
        '
        'TextBox696
        '
        Me.TextBox696.BackColor = System.Drawing.Color.Beige
        Me.TextBox696.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox696.Location = New System.Drawing.Point(42, 307)
        Me.TextBox696.Name = "TextBox696"
        Me.TextBox696.ReadOnly = True
        Me.TextBox696.Size = New System.Drawing.Size(201, 22)
        Me.TextBox696.TabIndex = 192
        Me.TextBox696.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox697
        '
        Me.TextBox697.BackColor = System.Drawing.Color.Beige
        Me.TextBox697.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox697.Location = New System.Drawing.Point(41, 262)
        Me.TextBox697.Name = "TextBox697"
        Me.TextBox697.ReadOnly = True
        Me.TextBox697.Size = New System.Drawing.Size(201, 22)
        Me.TextBox697.TabIndex = 190
        Me.TextBox697.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label917
        '
        Me.Label917.AutoSize = True
        Me.Label917.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label917.ForeColor = System.Drawing.Color.Maroon
        Me.Label917.Location = New System.Drawing.Point(8, 243)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(242, 16)
        Me.Label917.TabIndex = 191
        Me.Label917.Text = "Total SCF/day of Purified H2 Produced:"
        '
        'Label911
        '
        Me.Label911.AutoSize = True
        Me.Label911.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label911.ForeColor = System.Drawing.Color.Green
        Me.Label911.Location = New System.Drawing.Point(9, 111)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(225, 16)
        Me.Label911.TabIndex = 189
        Me.Label911.Text = "Estimated Cost / 100 SCF of Gas DA:"
        '
        'TextBox693
        '
        Me.TextBox693.BackColor = System.Drawing.Color.Beige
        Me.TextBox693.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox693.Location = New System.Drawing.Point(42, 130)
        Me.TextBox693.Name = "TextBox693"
        Me.TextBox693.ReadOnly = True
        Me.TextBox693.Size = New System.Drawing.Size(201, 22)
        Me.TextBox693.TabIndex = 188
        Me.TextBox693.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label912
        '
        Me.Label912.AutoSize = True
        Me.Label912.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label912.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label912.Location = New System.Drawing.Point(21, 216)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(225, 12)
        Me.Label912.TabIndex = 185
        Me.Label912.Text = "recovery cost, selling cost, delivery cost or GA costs."
        '
        'Label913
        '
        Me.Label913.AutoSize = True
        Me.Label913.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label913.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label913.Location = New System.Drawing.Point(19, 202)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(234, 12)
        Me.Label913.TabIndex = 20
        Me.Label913.Text = "Note - 1 Metric Ton = 2205 lbs, does NOT include Capital"
        '
        'Button105
        '
        Me.Button105.BackgroundImage = CType(resources.GetObject("Button105.BackgroundImage"), System.Drawing.Image)
        Me.Button105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.ForeColor = System.Drawing.Color.White
        Me.Button105.Location = New System.Drawing.Point(77, 22)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(127, 32)
        Me.Button105.TabIndex = 174
        Me.Button105.Text = "Run Calculation"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Label914
        '
        Me.Label914.AutoSize = True
        Me.Label914.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label914.ForeColor = System.Drawing.Color.Green
        Me.Label914.Location = New System.Drawing.Point(4, 158)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(261, 16)
        Me.Label914.TabIndex = 178
        Me.Label914.Text = "Estimated Cost / Ton of Gas DA Produced:"
        '
        'Button106
        '
        Me.Button106.BackgroundImage = CType(resources.GetObject("Button106.BackgroundImage"), System.Drawing.Image)
        Me.Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.ForeColor = System.Drawing.Color.White
        Me.Button106.Location = New System.Drawing.Point(77, 357)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(127, 30)
        Me.Button106.TabIndex = 175
        Me.Button106.Text = "Clear / Reset"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'TextBox694
        '
        Me.TextBox694.BackColor = System.Drawing.Color.Beige
        Me.TextBox694.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox694.Location = New System.Drawing.Point(40, 177)
        Me.TextBox694.Name = "TextBox694"
        Me.TextBox694.ReadOnly = True
        Me.TextBox694.Size = New System.Drawing.Size(201, 22)
        Me.TextBox694.TabIndex = 177
        Me.TextBox694.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox695
        '
        Me.TextBox695.BackColor = System.Drawing.Color.Beige
        Me.TextBox695.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox695.Location = New System.Drawing.Point(41, 85)
        Me.TextBox695.Name = "TextBox695"
        Me.TextBox695.ReadOnly = True
        Me.TextBox695.Size = New System.Drawing.Size(201, 22)
        Me.TextBox695.TabIndex = 7
        Me.TextBox695.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label915
        '
        Me.Label915.AutoSize = True
        Me.Label915.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label915.ForeColor = System.Drawing.Color.Green
        Me.Label915.Location = New System.Drawing.Point(9, 66)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(224, 16)
        Me.Label915.TabIndex = 176
        Me.Label915.Text = "Total SCF/day of Gas DA Produced:"
        '
        'GroupBox109
        '
        Me.GroupBox109.Controls.Add(Me.Label901)
        Me.GroupBox109.Controls.Add(Me.Label902)
        Me.GroupBox109.Controls.Add(Me.Label903)
        Me.GroupBox109.Controls.Add(Me.Label904)
        Me.GroupBox109.Controls.Add(Me.Label905)
        Me.GroupBox109.Controls.Add(Me.Label906)
        Me.GroupBox109.Controls.Add(Me.Label907)
        Me.GroupBox109.Controls.Add(Me.TextBox692)
        Me.GroupBox109.Controls.Add(Me.Label908)
        Me.GroupBox109.Controls.Add(Me.Label909)
        Me.GroupBox109.Controls.Add(Me.Label910)
        Me.GroupBox109.Controls.Add(Me.TrackBar30)
        Me.GroupBox109.Location = New System.Drawing.Point(279, 207)
        Me.GroupBox109.Name = "GroupBox109"
        Me.GroupBox109.Size = New System.Drawing.Size(265, 216)
        Me.GroupBox109.TabIndex = 192
        Me.GroupBox109.TabStop = False
        Me.GroupBox109.Text = "5)  Estimate the Other Operating Cost Items "
        '
        'Label901
        '
        Me.Label901.AutoSize = True
        Me.Label901.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label901.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label901.Location = New System.Drawing.Point(174, 148)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(28, 12)
        Me.Label901.TabIndex = 20
        Me.Label901.Text = "$0.40"
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label902.ForeColor = System.Drawing.Color.Maroon
        Me.Label902.Location = New System.Drawing.Point(82, 104)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(119, 12)
        Me.Label902.TabIndex = 19
        Me.Label902.Text = "($ / 100 SCF Gas Produced)"
        '
        'Label903
        '
        Me.Label903.AutoSize = True
        Me.Label903.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label903.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label903.Location = New System.Drawing.Point(8, 71)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(219, 12)
        Me.Label903.TabIndex = 18
        Me.Label903.Text = "Selling, Delivery, General and Administrative Costs."
        '
        'Label904
        '
        Me.Label904.AutoSize = True
        Me.Label904.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label904.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label904.Location = New System.Drawing.Point(8, 56)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(224, 12)
        Me.Label904.TabIndex = 17
        Me.Label904.Text = "Overhead.  Does NOT INCLUDE Capital Recovery or"
        '
        'Label905
        '
        Me.Label905.AutoSize = True
        Me.Label905.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label905.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label905.Location = New System.Drawing.Point(8, 40)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(224, 12)
        Me.Label905.TabIndex = 16
        Me.Label905.Text = "Insurance, Water, Consumables and Direct Operating"
        '
        'Label906
        '
        Me.Label906.AutoSize = True
        Me.Label906.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label906.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label906.Location = New System.Drawing.Point(127, 148)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(28, 12)
        Me.Label906.TabIndex = 15
        Me.Label906.Text = "$0.30"
        '
        'Label907
        '
        Me.Label907.AutoSize = True
        Me.Label907.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label907.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label907.Location = New System.Drawing.Point(8, 25)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(222, 12)
        Me.Label907.TabIndex = 14
        Me.Label907.Text = "Set the Operating Cost Rate for Labor, Maintenance, "
        '
        'TextBox692
        '
        Me.TextBox692.BackColor = System.Drawing.Color.Beige
        Me.TextBox692.Location = New System.Drawing.Point(62, 169)
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.ReadOnly = True
        Me.TextBox692.Size = New System.Drawing.Size(167, 20)
        Me.TextBox692.TabIndex = 13
        Me.TextBox692.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label908
        '
        Me.Label908.AutoSize = True
        Me.Label908.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label908.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label908.Location = New System.Drawing.Point(82, 148)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(28, 12)
        Me.Label908.TabIndex = 9
        Me.Label908.Text = "$0.20"
        '
        'Label909
        '
        Me.Label909.AutoSize = True
        Me.Label909.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label909.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label909.Location = New System.Drawing.Point(220, 148)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(28, 12)
        Me.Label909.TabIndex = 8
        Me.Label909.Text = "$0.50"
        '
        'Label910
        '
        Me.Label910.AutoSize = True
        Me.Label910.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label910.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label910.Location = New System.Drawing.Point(36, 148)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(28, 12)
        Me.Label910.TabIndex = 7
        Me.Label910.Text = "$0.10"
        '
        'TrackBar30
        '
        Me.TrackBar30.LargeChange = 1
        Me.TrackBar30.Location = New System.Drawing.Point(39, 118)
        Me.TrackBar30.Maximum = 50
        Me.TrackBar30.Minimum = 10
        Me.TrackBar30.Name = "TrackBar30"
        Me.TrackBar30.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar30.SmallChange = 5
        Me.TrackBar30.TabIndex = 0
        Me.TrackBar30.TickFrequency = 5
        Me.TrackBar30.Value = 10
        '
        'GroupBox108
        '
        Me.GroupBox108.Controls.Add(Me.Label893)
        Me.GroupBox108.Controls.Add(Me.Label894)
        Me.GroupBox108.Controls.Add(Me.Label895)
        Me.GroupBox108.Controls.Add(Me.Label896)
        Me.GroupBox108.Controls.Add(Me.TextBox691)
        Me.GroupBox108.Controls.Add(Me.Label897)
        Me.GroupBox108.Controls.Add(Me.Label898)
        Me.GroupBox108.Controls.Add(Me.Label899)
        Me.GroupBox108.Controls.Add(Me.Label900)
        Me.GroupBox108.Controls.Add(Me.TrackBar29)
        Me.GroupBox108.Location = New System.Drawing.Point(8, 309)
        Me.GroupBox108.Name = "GroupBox108"
        Me.GroupBox108.Size = New System.Drawing.Size(265, 114)
        Me.GroupBox108.TabIndex = 191
        Me.GroupBox108.TabStop = False
        Me.GroupBox108.Text = "3)  Set the Ammonia Feedgas Cost ($/ton)"
        '
        'Label893
        '
        Me.Label893.AutoSize = True
        Me.Label893.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label893.ForeColor = System.Drawing.Color.Maroon
        Me.Label893.Location = New System.Drawing.Point(79, 29)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(85, 12)
        Me.Label893.TabIndex = 36
        Me.Label893.Text = "$200 to $2,000 / ton"
        '
        'Label894
        '
        Me.Label894.AutoSize = True
        Me.Label894.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label894.ForeColor = System.Drawing.Color.Maroon
        Me.Label894.Location = New System.Drawing.Point(30, 91)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(32, 12)
        Me.Label894.TabIndex = 19
        Me.Label894.Text = "($/ton)"
        '
        'Label895
        '
        Me.Label895.AutoSize = True
        Me.Label895.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label895.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label895.Location = New System.Drawing.Point(167, 71)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(30, 12)
        Me.Label895.TabIndex = 16
        Me.Label895.Text = "$1500"
        '
        'Label896
        '
        Me.Label896.AutoSize = True
        Me.Label896.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label896.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label896.Location = New System.Drawing.Point(23, 16)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(207, 12)
        Me.Label896.TabIndex = 14
        Me.Label896.Text = "Set the Raw Ammonia Cost by Moving Slider Bar"
        '
        'TextBox691
        '
        Me.TextBox691.BackColor = System.Drawing.Color.Beige
        Me.TextBox691.Location = New System.Drawing.Point(68, 87)
        Me.TextBox691.Name = "TextBox691"
        Me.TextBox691.ReadOnly = True
        Me.TextBox691.Size = New System.Drawing.Size(167, 20)
        Me.TextBox691.TabIndex = 13
        Me.TextBox691.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label897
        '
        Me.Label897.AutoSize = True
        Me.Label897.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label897.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label897.Location = New System.Drawing.Point(105, 71)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(30, 12)
        Me.Label897.TabIndex = 11
        Me.Label897.Text = "$1000"
        '
        'Label898
        '
        Me.Label898.AutoSize = True
        Me.Label898.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label898.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label898.Location = New System.Drawing.Point(42, 71)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(25, 12)
        Me.Label898.TabIndex = 9
        Me.Label898.Text = "$500"
        '
        'Label899
        '
        Me.Label899.AutoSize = True
        Me.Label899.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label899.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label899.Location = New System.Drawing.Point(230, 71)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(30, 12)
        Me.Label899.TabIndex = 8
        Me.Label899.Text = "$2000"
        '
        'Label900
        '
        Me.Label900.AutoSize = True
        Me.Label900.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label900.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label900.Location = New System.Drawing.Point(4, 71)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(25, 12)
        Me.Label900.TabIndex = 7
        Me.Label900.Text = "$200"
        '
        'TrackBar29
        '
        Me.TrackBar29.LargeChange = 10
        Me.TrackBar29.Location = New System.Drawing.Point(3, 41)
        Me.TrackBar29.Maximum = 2000
        Me.TrackBar29.Minimum = 200
        Me.TrackBar29.Name = "TrackBar29"
        Me.TrackBar29.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar29.SmallChange = 10
        Me.TrackBar29.TabIndex = 0
        Me.TrackBar29.TickFrequency = 100
        Me.TrackBar29.Value = 200
        '
        'GroupBox107
        '
        Me.GroupBox107.Controls.Add(Me.Label879)
        Me.GroupBox107.Controls.Add(Me.Label882)
        Me.GroupBox107.Controls.Add(Me.Label883)
        Me.GroupBox107.Controls.Add(Me.Label884)
        Me.GroupBox107.Controls.Add(Me.Label885)
        Me.GroupBox107.Controls.Add(Me.Label886)
        Me.GroupBox107.Controls.Add(Me.TextBox690)
        Me.GroupBox107.Controls.Add(Me.Label887)
        Me.GroupBox107.Controls.Add(Me.Label888)
        Me.GroupBox107.Controls.Add(Me.Label889)
        Me.GroupBox107.Controls.Add(Me.Label890)
        Me.GroupBox107.Controls.Add(Me.Label891)
        Me.GroupBox107.Controls.Add(Me.Label892)
        Me.GroupBox107.Controls.Add(Me.TrackBar28)
        Me.GroupBox107.Location = New System.Drawing.Point(279, 32)
        Me.GroupBox107.Name = "GroupBox107"
        Me.GroupBox107.Size = New System.Drawing.Size(265, 169)
        Me.GroupBox107.TabIndex = 190
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = "4)  Set the Electric Power Cost ($/kWh)"
        '
        'Label879
        '
        Me.Label879.AutoSize = True
        Me.Label879.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label879.ForeColor = System.Drawing.Color.Maroon
        Me.Label879.Location = New System.Drawing.Point(11, 126)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(38, 12)
        Me.Label879.TabIndex = 33
        Me.Label879.Text = "($/kWh)"
        '
        'Label882
        '
        Me.Label882.AutoSize = True
        Me.Label882.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label882.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label882.Location = New System.Drawing.Point(207, 95)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(23, 12)
        Me.Label882.TabIndex = 32
        Me.Label882.Text = "0.18"
        '
        'Label883
        '
        Me.Label883.AutoSize = True
        Me.Label883.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label883.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label883.Location = New System.Drawing.Point(182, 95)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(23, 12)
        Me.Label883.TabIndex = 31
        Me.Label883.Text = "0.16"
        '
        'Label884
        '
        Me.Label884.AutoSize = True
        Me.Label884.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label884.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label884.Location = New System.Drawing.Point(157, 95)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(23, 12)
        Me.Label884.TabIndex = 30
        Me.Label884.Text = "0.14"
        '
        'Label885
        '
        Me.Label885.AutoSize = True
        Me.Label885.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label885.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label885.Location = New System.Drawing.Point(31, 95)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(23, 12)
        Me.Label885.TabIndex = 29
        Me.Label885.Text = "0.04"
        '
        'Label886
        '
        Me.Label886.AutoSize = True
        Me.Label886.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label886.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label886.Location = New System.Drawing.Point(2, 42)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(257, 12)
        Me.Label886.TabIndex = 28
        Me.Label886.Text = "Set the Power Cost by Moving Slider Bar (0.02 to 0.20 $/kWh)"
        '
        'TextBox690
        '
        Me.TextBox690.BackColor = System.Drawing.Color.Beige
        Me.TextBox690.Location = New System.Drawing.Point(58, 123)
        Me.TextBox690.Name = "TextBox690"
        Me.TextBox690.ReadOnly = True
        Me.TextBox690.Size = New System.Drawing.Size(167, 20)
        Me.TextBox690.TabIndex = 27
        Me.TextBox690.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label887
        '
        Me.Label887.AutoSize = True
        Me.Label887.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label887.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label887.Location = New System.Drawing.Point(132, 95)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(23, 12)
        Me.Label887.TabIndex = 26
        Me.Label887.Text = "0.12"
        '
        'Label888
        '
        Me.Label888.AutoSize = True
        Me.Label888.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label888.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label888.Location = New System.Drawing.Point(106, 95)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(23, 12)
        Me.Label888.TabIndex = 25
        Me.Label888.Text = "0.10"
        '
        'Label889
        '
        Me.Label889.AutoSize = True
        Me.Label889.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label889.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label889.Location = New System.Drawing.Point(81, 95)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(23, 12)
        Me.Label889.TabIndex = 24
        Me.Label889.Text = "0.08"
        '
        'Label890
        '
        Me.Label890.AutoSize = True
        Me.Label890.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label890.Location = New System.Drawing.Point(56, 95)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(23, 12)
        Me.Label890.TabIndex = 23
        Me.Label890.Text = "0.06"
        '
        'Label891
        '
        Me.Label891.AutoSize = True
        Me.Label891.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label891.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label891.Location = New System.Drawing.Point(233, 95)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(23, 12)
        Me.Label891.TabIndex = 22
        Me.Label891.Text = "0.20"
    End Sub

End Class
