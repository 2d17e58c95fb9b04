Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.Label714.Location = New System.Drawing.Point(82, 99)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(23, 12)
        Me.Label714.TabIndex = 10
        Me.Label714.Text = "0.08"
        Me.Label715.AutoSize = True
        Me.Label715.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label715.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label715.Location = New System.Drawing.Point(57, 99)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(23, 12)
        Me.Label715.TabIndex = 9
        Me.Label715.Text = "0.06"
        Me.Label716.AutoSize = True
        Me.Label716.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label716.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label716.Location = New System.Drawing.Point(234, 99)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(23, 12)
        Me.Label716.TabIndex = 8
        Me.Label716.Text = "0.20"
        Me.Label717.AutoSize = True
        Me.Label717.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label717.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label717.Location = New System.Drawing.Point(7, 99)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(23, 12)
        Me.Label717.TabIndex = 7
        Me.Label717.Text = "0.02"
        Me.TrackBar14.Location = New System.Drawing.Point(5, 69)
        Me.TrackBar14.Maximum = 20
        Me.TrackBar14.Minimum = 2
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar14.TabIndex = 0
        Me.TrackBar14.Value = 2
        Me.GroupBox93.Controls.Add(Me.Label718)
        Me.GroupBox93.Controls.Add(Me.Label719)
        Me.GroupBox93.Controls.Add(Me.TextBox669)
        Me.GroupBox93.Controls.Add(Me.Label720)
        Me.GroupBox93.Controls.Add(Me.Label721)
        Me.GroupBox93.Controls.Add(Me.Label722)
        Me.GroupBox93.Controls.Add(Me.Label723)
        Me.GroupBox93.Controls.Add(Me.TrackBar15)
        Me.GroupBox93.Location = New System.Drawing.Point(8, 223)
        Me.GroupBox93.Name = "GroupBox93"
        Me.GroupBox93.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox93.TabIndex = 182
        Me.GroupBox93.TabStop = False
        Me.GroupBox93.Text = "2)  Set the kiloWatt Usage Rate (kWh/ton)"
        Me.Label718.AutoSize = True
        Me.Label718.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label718.Location = New System.Drawing.Point(162, 95)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(39, 12)
        Me.Label718.TabIndex = 15
        Me.Label718.Text = "420kWh"
        Me.Label719.AutoSize = True
        Me.Label719.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label719.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label719.Location = New System.Drawing.Point(4, 41)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(251, 12)
        Me.Label719.TabIndex = 14
        Me.Label719.Text = "Set Power Usage by Moving Slider Bar (240 to 480 kWh/ton)"
        Me.TextBox669.BackColor = System.Drawing.Color.Beige
        Me.TextBox669.Location = New System.Drawing.Point(48, 116)
        Me.TextBox669.Name = "TextBox669"
        Me.TextBox669.ReadOnly = True
        Me.TextBox669.Size = New System.Drawing.Size(167, 20)
        Me.TextBox669.TabIndex = 13
        Me.TextBox669.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label720.AutoSize = True
        Me.Label720.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label720.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label720.Location = New System.Drawing.Point(117, 95)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(39, 12)
        Me.Label720.TabIndex = 11
        Me.Label720.Text = "360kWh"
        Me.Label721.AutoSize = True
        Me.Label721.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label721.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label721.Location = New System.Drawing.Point(71, 95)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(39, 12)
        Me.Label721.TabIndex = 9
        Me.Label721.Text = "300kWh"
        Me.Label722.AutoSize = True
        Me.Label722.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label722.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label722.Location = New System.Drawing.Point(208, 95)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(39, 12)
        Me.Label722.TabIndex = 8
        Me.Label722.Text = "480kWh"
        Me.Label723.AutoSize = True
        Me.Label723.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label723.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label723.Location = New System.Drawing.Point(26, 95)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(39, 12)
        Me.Label723.TabIndex = 7
        Me.Label723.Text = "240kWh"
        Me.TrackBar15.LargeChange = 10
        Me.TrackBar15.Location = New System.Drawing.Point(25, 65)
        Me.TrackBar15.Maximum = 480
        Me.TrackBar15.Minimum = 240
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar15.SmallChange = 10
        Me.TrackBar15.TabIndex = 0
        Me.TrackBar15.TickFrequency = 10
        Me.TrackBar15.Value = 240
        Me.GroupBox94.Controls.Add(Me.Label731)
        Me.GroupBox94.Controls.Add(Me.Label730)
        Me.GroupBox94.Controls.Add(Me.Label725)
        Me.GroupBox94.Controls.Add(Me.Label724)
        Me.GroupBox94.Controls.Add(Me.Label694)
        Me.GroupBox94.Controls.Add(Me.Label692)
        Me.GroupBox94.Controls.Add(Me.Label726)
        Me.GroupBox94.Controls.Add(Me.Label727)
        Me.GroupBox94.Controls.Add(Me.Label728)
        Me.GroupBox94.Controls.Add(Me.TrackBar16)
        Me.GroupBox94.Controls.Add(Me.TextBox672)
        Me.GroupBox94.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.Size = New System.Drawing.Size(265, 190)
        Me.GroupBox94.TabIndex = 181
        Me.GroupBox94.TabStop = False
        Me.GroupBox94.Text = "1)  Set the Gas Plant Size (tons/day)"
        Me.Label731.AutoSize = True
        Me.Label731.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label731.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label731.Location = New System.Drawing.Point(191, 71)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(15, 12)
        Me.Label731.TabIndex = 14
        Me.Label731.Text = "70"
        Me.Label730.AutoSize = True
        Me.Label730.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label730.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label730.Location = New System.Drawing.Point(163, 71)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(15, 12)
        Me.Label730.TabIndex = 13
        Me.Label730.Text = "60"
        Me.Label725.AutoSize = True
        Me.Label725.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label725.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label725.Location = New System.Drawing.Point(136, 71)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(15, 12)
        Me.Label725.TabIndex = 12
        Me.Label725.Text = "50"
        Me.Label724.AutoSize = True
        Me.Label724.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label724.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label724.Location = New System.Drawing.Point(82, 71)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(15, 12)
        Me.Label724.TabIndex = 11
        Me.Label724.Text = "30"
        Me.Label694.AutoSize = True
        Me.Label694.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label694.Location = New System.Drawing.Point(109, 71)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(15, 12)
        Me.Label694.TabIndex = 10
        Me.Label694.Text = "40"
        Me.Label692.AutoSize = True
        Me.Label692.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label692.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label692.Location = New System.Drawing.Point(55, 70)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(15, 12)
        Me.Label692.TabIndex = 9
        Me.Label692.Text = "20"
        Me.Label726.AutoSize = True
        Me.Label726.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label726.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label726.Location = New System.Drawing.Point(12, 19)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(218, 12)
        Me.Label726.TabIndex = 6
        Me.Label726.Text = "Set N2 Plant Size by Moving Slider Bar (10 to 80 tpd)"
        Me.Label727.AutoSize = True
        Me.Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label727.Location = New System.Drawing.Point(217, 71)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(30, 12)
        Me.Label727.TabIndex = 5
        Me.Label727.Text = "80 tpd"
        Me.Label728.AutoSize = True
        Me.Label728.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label728.Location = New System.Drawing.Point(21, 70)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(30, 12)
        Me.Label728.TabIndex = 4
        Me.Label728.Text = "10 tpd"
        Me.TrackBar16.LargeChange = 10
        Me.TrackBar16.Location = New System.Drawing.Point(21, 42)
        Me.TrackBar16.Maximum = 80
        Me.TrackBar16.Minimum = 10
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(218, 45)
        Me.TrackBar16.SmallChange = 5
        Me.TrackBar16.TabIndex = 0
        Me.TrackBar16.TickFrequency = 5
        Me.TrackBar16.Value = 10
        Me.TextBox672.BackColor = System.Drawing.Color.Beige
        Me.TextBox672.Location = New System.Drawing.Point(48, 113)
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.ReadOnly = True
        Me.TextBox672.Size = New System.Drawing.Size(167, 20)
        Me.TextBox672.TabIndex = 2
        Me.TextBox672.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label729.AutoSize = True
        Me.Label729.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label729.ForeColor = System.Drawing.Color.Green
        Me.Label729.Location = New System.Drawing.Point(4, 4)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(612, 16)
        Me.Label729.TabIndex = 180
        Me.Label729.Text = "Onsite Air Separation Plants - GAS PHASE N2 (GAN) Product, Operating Cost Calcula" & _
            "tor"
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Navy
        Me.Label114.Location = New System.Drawing.Point(3, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(265, 20)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "N2, O2 and Ar by Air Separation"
        Me.TabPage14.BackColor = System.Drawing.Color.LightGray
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage14.Controls.Add(Me.Label778)
        Me.TabPage14.Controls.Add(Me.TabControl10)
        Me.TabPage14.Controls.Add(Me.Label113)
        Me.TabPage14.Location = New System.Drawing.Point(4, 40)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(855, 509)
        Me.TabPage14.TabIndex = 11
        Me.TabPage14.Text = "H2 via SMR"
        Me.Label778.AutoSize = True
        Me.Label778.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label778.ForeColor = System.Drawing.Color.Maroon
        Me.Label778.Location = New System.Drawing.Point(7, 24)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(338, 12)
        Me.Label778.TabIndex = 25
        Me.Label778.Text = "Generic Calculator for Estimating Direct Operating Costs for H2 Generation Plants"
        Me.TabControl10.Controls.Add(Me.TabPage54)
        Me.TabControl10.Controls.Add(Me.TabPage53)
        Me.TabControl10.Location = New System.Drawing.Point(6, 40)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(839, 459)
        Me.TabControl10.TabIndex = 23
        Me.TabPage54.BackColor = System.Drawing.Color.White
        Me.TabPage54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage54.Controls.Add(Me.PictureBox126)
        Me.TabPage54.Controls.Add(Me.PictureBox120)
        Me.TabPage54.Controls.Add(Me.PictureBox125)
        Me.TabPage54.Controls.Add(Me.PictureBox124)
        Me.TabPage54.Controls.Add(Me.PictureBox123)
        Me.TabPage54.Controls.Add(Me.PictureBox121)
        Me.TabPage54.Controls.Add(Me.Label779)
        Me.TabPage54.Controls.Add(Me.PictureBox118)
        Me.TabPage54.Controls.Add(Me.PictureBox122)
        Me.TabPage54.Location = New System.Drawing.Point(4, 22)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage54.Size = New System.Drawing.Size(831, 433)
        Me.TabPage54.TabIndex = 1
        Me.TabPage54.Text = "Overview SMR"
        Me.PictureBox126.BackgroundImage = CType(resources.GetObject("PictureBox126.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox126.Location = New System.Drawing.Point(590, 331)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(148, 78)
        Me.PictureBox126.TabIndex = 184
        Me.PictureBox126.TabStop = False
        Me.PictureBox120.BackgroundImage = CType(resources.GetObject("PictureBox120.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox120.Location = New System.Drawing.Point(370, 331)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(150, 92)
        Me.PictureBox120.TabIndex = 178
        Me.PictureBox120.TabStop = False
        Me.PictureBox125.BackgroundImage = CType(resources.GetObject("PictureBox125.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox125.Location = New System.Drawing.Point(472, 238)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(156, 100)
        Me.PictureBox125.TabIndex = 183
        Me.PictureBox125.TabStop = False
        Me.PictureBox124.BackgroundImage = CType(resources.GetObject("PictureBox124.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox124.Location = New System.Drawing.Point(679, 237)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(142, 101)
        Me.PictureBox124.TabIndex = 182
        Me.PictureBox124.TabStop = False
        Me.PictureBox123.BackgroundImage = CType(resources.GetObject("PictureBox123.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox123.Location = New System.Drawing.Point(148, 283)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(131, 140)
        Me.PictureBox123.TabIndex = 181
        Me.PictureBox123.TabStop = False
        Me.PictureBox121.BackgroundImage = CType(resources.GetObject("PictureBox121.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox121.Location = New System.Drawing.Point(259, 229)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(169, 109)
        Me.PictureBox121.TabIndex = 179
        Me.PictureBox121.TabStop = False
        Me.Label779.AutoSize = True
        Me.Label779.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label779.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label779.Location = New System.Drawing.Point(1, 3)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(404, 16)
        Me.Label779.TabIndex = 177
        Me.Label779.Text = "SMR Hydrogen Production Plants - Generic Flow Diagram"
        Me.PictureBox118.BackgroundImage = CType(resources.GetObject("PictureBox118.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox118.Location = New System.Drawing.Point(48, 27)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(721, 198)
        Me.PictureBox118.TabIndex = 0
        Me.PictureBox118.TabStop = False
        Me.PictureBox122.BackgroundImage = CType(resources.GetObject("PictureBox122.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox122.Location = New System.Drawing.Point(6, 232)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(151, 148)
        Me.PictureBox122.TabIndex = 180
        Me.PictureBox122.TabStop = False
        Me.TabPage53.BackColor = System.Drawing.Color.White
        Me.TabPage53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage53.Controls.Add(Me.GroupBox95)
        Me.TabPage53.Controls.Add(Me.GroupBox96)
        Me.TabPage53.Controls.Add(Me.GroupBox97)
        Me.TabPage53.Controls.Add(Me.GroupBox98)
        Me.TabPage53.Controls.Add(Me.GroupBox99)
        Me.TabPage53.Controls.Add(Me.Label734)
        Me.TabPage53.Location = New System.Drawing.Point(4, 22)
        Me.TabPage53.Name = "TabPage53"
        Me.TabPage53.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage53.Size = New System.Drawing.Size(831, 433)
        Me.TabPage53.TabIndex = 0
        Me.TabPage53.Text = "Steam Methane Reforming Gas Phase Hydrogen Production"
        Me.GroupBox95.Controls.Add(Me.Label735)
        Me.GroupBox95.Controls.Add(Me.TextBox670)
        Me.GroupBox95.Controls.Add(Me.Label737)
        Me.GroupBox95.Controls.Add(Me.Label738)
        Me.GroupBox95.Controls.Add(Me.Button101)
        Me.GroupBox95.Controls.Add(Me.Label740)
        Me.GroupBox95.Controls.Add(Me.Button102)
        Me.GroupBox95.Controls.Add(Me.TextBox674)
        Me.GroupBox95.Controls.Add(Me.TextBox675)
        Me.GroupBox95.Controls.Add(Me.Label741)
        Me.GroupBox95.Location = New System.Drawing.Point(552, 32)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(269, 387)
        Me.GroupBox95.TabIndex = 190
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "Results"
        Me.Label735.AutoSize = True
        Me.Label735.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.ForeColor = System.Drawing.Color.Green
        Me.Label735.Location = New System.Drawing.Point(6, 140)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(223, 16)
        Me.Label735.TabIndex = 189
        Me.Label735.Text = "Estimated Cost / 100 SCF of Gas H2:"
        Me.TextBox670.BackColor = System.Drawing.Color.Beige
        Me.TextBox670.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox670.Location = New System.Drawing.Point(39, 159)
        Me.TextBox670.Name = "TextBox670"
        Me.TextBox670.ReadOnly = True
        Me.TextBox670.Size = New System.Drawing.Size(201, 22)
        Me.TextBox670.TabIndex = 188
        Me.TextBox670.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label737.AutoSize = True
        Me.Label737.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.ForeColor = System.Drawing.Color.Maroon
        Me.Label737.Location = New System.Drawing.Point(18, 245)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(225, 12)
        Me.Label737.TabIndex = 185
        Me.Label737.Text = "recovery cost, selling cost, delivery cost or GA costs."
        Me.Label738.AutoSize = True
        Me.Label738.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.ForeColor = System.Drawing.Color.Maroon
        Me.Label738.Location = New System.Drawing.Point(16, 231)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(234, 12)
        Me.Label738.TabIndex = 20
        Me.Label738.Text = "Note - 1 Metric Ton = 2205 lbs, does NOT include Capital"
        Me.Button101.BackgroundImage = CType(resources.GetObject("Button101.BackgroundImage"), System.Drawing.Image)
        Me.Button101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.White
        Me.Button101.Location = New System.Drawing.Point(62, 32)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(127, 32)
        Me.Button101.TabIndex = 174
        Me.Button101.Text = "Run Calculation"
        Me.Button101.UseVisualStyleBackColor = True
        Me.Label740.AutoSize = True
        Me.Label740.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.ForeColor = System.Drawing.Color.Green
        Me.Label740.Location = New System.Drawing.Point(5, 187)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(259, 16)
        Me.Label740.TabIndex = 178
        Me.Label740.Text = "Estimated Cost / Ton of Gas H2 Produced:"
        Me.Button102.BackgroundImage = CType(resources.GetObject("Button102.BackgroundImage"), System.Drawing.Image)
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(77, 340)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(127, 30)
        Me.Button102.TabIndex = 175
        Me.Button102.Text = "Clear / Reset"
        Me.Button102.UseVisualStyleBackColor = True
        Me.TextBox674.BackColor = System.Drawing.Color.Beige
        Me.TextBox674.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox674.Location = New System.Drawing.Point(37, 206)
        Me.TextBox674.Name = "TextBox674"
        Me.TextBox674.ReadOnly = True
        Me.TextBox674.Size = New System.Drawing.Size(201, 22)
        Me.TextBox674.TabIndex = 177
        Me.TextBox674.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox675.BackColor = System.Drawing.Color.Beige
        Me.TextBox675.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox675.Location = New System.Drawing.Point(38, 114)
        Me.TextBox675.Name = "TextBox675"
        Me.TextBox675.ReadOnly = True
        Me.TextBox675.Size = New System.Drawing.Size(201, 22)
        Me.TextBox675.TabIndex = 7
        Me.TextBox675.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label741.AutoSize = True
        Me.Label741.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label741.ForeColor = System.Drawing.Color.Green
        Me.Label741.Location = New System.Drawing.Point(6, 95)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(222, 16)
        Me.Label741.TabIndex = 176
        Me.Label741.Text = "Total SCF/day of Gas H2 Produced:"
        Me.GroupBox96.Controls.Add(Me.Label736)
        Me.GroupBox96.Controls.Add(Me.Label742)
        Me.GroupBox96.Controls.Add(Me.Label743)
        Me.GroupBox96.Controls.Add(Me.Label744)
        Me.GroupBox96.Controls.Add(Me.Label745)
        Me.GroupBox96.Controls.Add(Me.Label746)
        Me.GroupBox96.Controls.Add(Me.Label747)
        Me.GroupBox96.Controls.Add(Me.TextBox676)
        Me.GroupBox96.Controls.Add(Me.Label748)
        Me.GroupBox96.Controls.Add(Me.Label749)
        Me.GroupBox96.Controls.Add(Me.Label750)
        Me.GroupBox96.Controls.Add(Me.TrackBar17)
        Me.GroupBox96.Location = New System.Drawing.Point(278, 228)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox96.TabIndex = 188
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "4)  Estimate the Other Operating Cost Items "
        Me.Label736.AutoSize = True
        Me.Label736.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label736.Location = New System.Drawing.Point(167, 137)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(28, 12)
        Me.Label736.TabIndex = 20
        Me.Label736.Text = "$0.20"
        Me.Label742.AutoSize = True
        Me.Label742.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.ForeColor = System.Drawing.Color.Maroon
        Me.Label742.Location = New System.Drawing.Point(80, 94)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(119, 12)
        Me.Label742.TabIndex = 19
        Me.Label742.Text = "($ / 100 SCF Gas Produced)"
        Me.Label743.AutoSize = True
        Me.Label743.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label743.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label743.Location = New System.Drawing.Point(4, 65)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(219, 12)
        Me.Label743.TabIndex = 18
        Me.Label743.Text = "Selling, Delivery, General and Administrative Costs."
        Me.Label744.AutoSize = True
        Me.Label744.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label744.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label744.Location = New System.Drawing.Point(4, 50)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(224, 12)
        Me.Label744.TabIndex = 17
        Me.Label744.Text = "Overhead.  Does NOT INCLUDE Capital Recovery or"
        Me.Label745.AutoSize = True
        Me.Label745.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label745.Location = New System.Drawing.Point(4, 34)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(224, 12)
        Me.Label745.TabIndex = 16
        Me.Label745.Text = "Insurance, Water, Consumables and Direct Operating"
        Me.Label746.AutoSize = True
        Me.Label746.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label746.Location = New System.Drawing.Point(120, 137)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(28, 12)
        Me.Label746.TabIndex = 15
        Me.Label746.Text = "$0.15"
        Me.Label747.AutoSize = True
        Me.Label747.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label747.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label747.Location = New System.Drawing.Point(4, 19)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(258, 12)
        Me.Label747.TabIndex = 14
        Me.Label747.Text = "Set the Operating Cost Rate for Electric, Labor, Maintenance, "
        Me.TextBox676.BackColor = System.Drawing.Color.Beige
        Me.TextBox676.Location = New System.Drawing.Point(55, 158)
        Me.TextBox676.Name = "TextBox676"
        Me.TextBox676.ReadOnly = True
        Me.TextBox676.Size = New System.Drawing.Size(167, 20)
        Me.TextBox676.TabIndex = 13
        Me.TextBox676.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label748.AutoSize = True
        Me.Label748.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label748.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label748.Location = New System.Drawing.Point(75, 137)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(28, 12)
        Me.Label748.TabIndex = 9
        Me.Label748.Text = "$0.10"
        Me.Label749.AutoSize = True
        Me.Label749.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label749.Location = New System.Drawing.Point(213, 137)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(28, 12)
        Me.Label749.TabIndex = 8
        Me.Label749.Text = "$0.25"
        Me.Label750.AutoSize = True
        Me.Label750.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label750.Location = New System.Drawing.Point(29, 137)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(28, 12)
        Me.Label750.TabIndex = 7
        Me.Label750.Text = "$0.05"
        Me.TrackBar17.LargeChange = 1
        Me.TrackBar17.Location = New System.Drawing.Point(32, 107)
        Me.TrackBar17.Maximum = 25
        Me.TrackBar17.Minimum = 5
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar17.TabIndex = 0
        Me.TrackBar17.Value = 5
        Me.GroupBox97.Controls.Add(Me.Label799)
        Me.GroupBox97.Controls.Add(Me.Label751)
        Me.GroupBox97.Controls.Add(Me.Label754)
        Me.GroupBox97.Controls.Add(Me.Label756)
        Me.GroupBox97.Controls.Add(Me.TextBox677)
        Me.GroupBox97.Controls.Add(Me.Label758)
        Me.GroupBox97.Controls.Add(Me.Label760)
        Me.GroupBox97.Controls.Add(Me.Label761)
        Me.GroupBox97.Controls.Add(Me.Label762)
        Me.GroupBox97.Controls.Add(Me.TrackBar18)
        Me.GroupBox97.Location = New System.Drawing.Point(278, 32)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(265, 189)
        Me.GroupBox97.TabIndex = 189
        Me.GroupBox97.TabStop = False
        Me.GroupBox97.Text = "3)  Set the Natural Gas Cost ($/1000 SCF)"
        Me.Label799.AutoSize = True
        Me.Label799.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label799.ForeColor = System.Drawing.Color.Maroon
        Me.Label799.Location = New System.Drawing.Point(49, 52)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(160, 12)
        Me.Label799.TabIndex = 36
        Me.Label799.Text = "$1.00 / 1000SCF to $20.00 / 1000SCF"
        Me.Label751.AutoSize = True
        Me.Label751.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.ForeColor = System.Drawing.Color.Maroon
        Me.Label751.Location = New System.Drawing.Point(101, 112)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(58, 12)
        Me.Label751.TabIndex = 19
        Me.Label751.Text = "($/1000SCF)"
        Me.Label754.AutoSize = True
        Me.Label754.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label754.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label754.Location = New System.Drawing.Point(179, 99)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(20, 12)
        Me.Label754.TabIndex = 16
        Me.Label754.Text = "$15"
        Me.Label756.AutoSize = True
        Me.Label756.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label756.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label756.Location = New System.Drawing.Point(32, 36)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(194, 12)
        Me.Label756.TabIndex = 14
        Me.Label756.Text = "Set the Natural Gas Cost by Moving Slider Bar"
        Me.TextBox677.BackColor = System.Drawing.Color.Beige
        Me.TextBox677.Location = New System.Drawing.Point(51, 140)
        Me.TextBox677.Name = "TextBox677"
        Me.TextBox677.ReadOnly = True
        Me.TextBox677.Size = New System.Drawing.Size(167, 20)
        Me.TextBox677.TabIndex = 13
        Me.TextBox677.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label758.AutoSize = True
        Me.Label758.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label758.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label758.Location = New System.Drawing.Point(119, 99)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(20, 12)
        Me.Label758.TabIndex = 11
        Me.Label758.Text = "$10"
        Me.Label760.AutoSize = True
        Me.Label760.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label760.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label760.Location = New System.Drawing.Point(64, 99)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(15, 12)
        Me.Label760.TabIndex = 9
        Me.Label760.Text = "$5"
        Me.Label761.AutoSize = True
        Me.Label761.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label761.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label761.Location = New System.Drawing.Point(239, 99)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(20, 12)
        Me.Label761.TabIndex = 8
        Me.Label761.Text = "$20"
        Me.Label762.AutoSize = True
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label762.Location = New System.Drawing.Point(14, 99)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(15, 12)
        Me.Label762.TabIndex = 7
        Me.Label762.Text = "$1"
        Me.TrackBar18.Location = New System.Drawing.Point(5, 69)
        Me.TrackBar18.Maximum = 20
        Me.TrackBar18.Minimum = 1
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar18.TabIndex = 0
        Me.TrackBar18.Value = 1
        Me.GroupBox98.Controls.Add(Me.Label798)
        Me.GroupBox98.Controls.Add(Me.Label793)
        Me.GroupBox98.Controls.Add(Me.Label790)
        Me.GroupBox98.Controls.Add(Me.Label787)
        Me.GroupBox98.Controls.Add(Me.Label786)
        Me.GroupBox98.Controls.Add(Me.Label763)
        Me.GroupBox98.Controls.Add(Me.Label764)
        Me.GroupBox98.Controls.Add(Me.TextBox678)
        Me.GroupBox98.Controls.Add(Me.Label765)
        Me.GroupBox98.Controls.Add(Me.Label766)
        Me.GroupBox98.Controls.Add(Me.Label767)
        Me.GroupBox98.Controls.Add(Me.Label768)
        Me.GroupBox98.Controls.Add(Me.TrackBar19)
        Me.GroupBox98.Location = New System.Drawing.Point(6, 293)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(265, 126)
        Me.GroupBox98.TabIndex = 187
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "2)  Set Plant Thermal Efficiency (HHV H2/Nat Gas)"
        Me.Label798.AutoSize = True
        Me.Label798.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label798.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label798.Location = New System.Drawing.Point(99, 72)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(23, 12)
        Me.Label798.TabIndex = 20
        Me.Label798.Text = "50%"
        Me.Label793.AutoSize = True
        Me.Label793.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label793.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label793.Location = New System.Drawing.Point(121, 72)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(23, 12)
        Me.Label793.TabIndex = 19
        Me.Label793.Text = "55%"
        Me.Label790.AutoSize = True
        Me.Label790.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label790.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label790.Location = New System.Drawing.Point(76, 72)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(23, 12)
        Me.Label790.TabIndex = 18
        Me.Label790.Text = "45%"
        Me.Label787.AutoSize = True
        Me.Label787.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label787.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label787.Location = New System.Drawing.Point(143, 72)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(23, 12)
        Me.Label787.TabIndex = 17
        Me.Label787.Text = "60%"
        Me.Label786.AutoSize = True
        Me.Label786.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label786.ForeColor = System.Drawing.Color.Maroon
        Me.Label786.Location = New System.Drawing.Point(13, 28)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(236, 12)
        Me.Label786.TabIndex = 16
        Me.Label786.Text = "Efficiency = ((vol x HHV H2) / (vol x HHV nat gas)) x 100"
        Me.Label763.AutoSize = True
        Me.Label763.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label763.Location = New System.Drawing.Point(188, 72)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(23, 12)
        Me.Label763.TabIndex = 15
        Me.Label763.Text = "70%"
        Me.Label764.AutoSize = True
        Me.Label764.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label764.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label764.Location = New System.Drawing.Point(12, 15)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(240, 12)
        Me.Label764.TabIndex = 14
        Me.Label764.Text = "Set Thermal Efficiency by Moving Slider Bar (35% to 75%)"
        Me.TextBox678.BackColor = System.Drawing.Color.Beige
        Me.TextBox678.Location = New System.Drawing.Point(48, 94)
        Me.TextBox678.Name = "TextBox678"
        Me.TextBox678.ReadOnly = True
        Me.TextBox678.Size = New System.Drawing.Size(167, 20)
        Me.TextBox678.TabIndex = 13
        Me.TextBox678.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label765.AutoSize = True
        Me.Label765.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label765.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label765.Location = New System.Drawing.Point(166, 72)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(23, 12)
        Me.Label765.TabIndex = 11
        Me.Label765.Text = "65%"
        Me.Label766.AutoSize = True
        Me.Label766.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label766.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label766.Location = New System.Drawing.Point(53, 72)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(23, 12)
        Me.Label766.TabIndex = 9
        Me.Label766.Text = "40%"
        Me.Label767.AutoSize = True
        Me.Label767.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label767.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label767.Location = New System.Drawing.Point(214, 72)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(23, 12)
        Me.Label767.TabIndex = 8
        Me.Label767.Text = "75%"
        Me.Label768.AutoSize = True
        Me.Label768.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label768.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label768.Location = New System.Drawing.Point(27, 72)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(23, 12)
        Me.Label768.TabIndex = 7
        Me.Label768.Text = "35%"
        Me.TrackBar19.LargeChange = 10
        Me.TrackBar19.Location = New System.Drawing.Point(25, 43)
        Me.TrackBar19.Maximum = 75
        Me.TrackBar19.Minimum = 35
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar19.SmallChange = 5
        Me.TrackBar19.TabIndex = 0
        Me.TrackBar19.TickFrequency = 5
        Me.TrackBar19.Value = 35
        Me.GroupBox99.Controls.Add(Me.TextBox680)
        Me.GroupBox99.Controls.Add(Me.Label797)
        Me.GroupBox99.Controls.Add(Me.Label784)
        Me.GroupBox99.Controls.Add(Me.Label785)
        Me.GroupBox99.Controls.Add(Me.Label788)
        Me.GroupBox99.Controls.Add(Me.Label789)
        Me.GroupBox99.Controls.Add(Me.Label791)
        Me.GroupBox99.Controls.Add(Me.Label792)
        Me.GroupBox99.Controls.Add(Me.Label794)
        Me.GroupBox99.Controls.Add(Me.Label795)
        Me.GroupBox99.Controls.Add(Me.Label796)
    End Sub
End Class
