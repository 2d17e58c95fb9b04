Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.GroupBox99.Controls.Add(Me.TrackBar21)
        Me.GroupBox99.Controls.Add(Me.Label777)
        Me.GroupBox99.Controls.Add(Me.Label783)
        Me.GroupBox99.Controls.Add(Me.Label782)
        Me.GroupBox99.Controls.Add(Me.Label781)
        Me.GroupBox99.Controls.Add(Me.Label780)
        Me.GroupBox99.Controls.Add(Me.Label769)
        Me.GroupBox99.Controls.Add(Me.Label770)
        Me.GroupBox99.Controls.Add(Me.Label771)
        Me.GroupBox99.Controls.Add(Me.Label772)
        Me.GroupBox99.Controls.Add(Me.Label773)
        Me.GroupBox99.Controls.Add(Me.Label774)
        Me.GroupBox99.Controls.Add(Me.Label775)
        Me.GroupBox99.Controls.Add(Me.Label776)
        Me.GroupBox99.Controls.Add(Me.TrackBar20)
        Me.GroupBox99.Controls.Add(Me.TextBox679)
        Me.GroupBox99.Location = New System.Drawing.Point(7, 32)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(265, 255)
        Me.GroupBox99.TabIndex = 186
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "1)  Set the H2 Gas Plant Size (SCF/day)"
        '
        'TextBox680
        '
        Me.TextBox680.BackColor = System.Drawing.Color.Beige
        Me.TextBox680.Location = New System.Drawing.Point(18, 229)
        Me.TextBox680.Name = "TextBox680"
        Me.TextBox680.ReadOnly = True
        Me.TextBox680.Size = New System.Drawing.Size(234, 20)
        Me.TextBox680.TabIndex = 35
        Me.TextBox680.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label797
        '
        Me.Label797.AutoSize = True
        Me.Label797.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label797.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label797.Location = New System.Drawing.Point(16, 189)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(10, 12)
        Me.Label797.TabIndex = 34
        Me.Label797.Text = "1"
        '
        'Label784
        '
        Me.Label784.AutoSize = True
        Me.Label784.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label784.Location = New System.Drawing.Point(4, 17)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(212, 13)
        Me.Label784.TabIndex = 33
        Me.Label784.Text = "Option 1 - Smaller H2 Plant Volumes"
        '
        'Label785
        '
        Me.Label785.AutoSize = True
        Me.Label785.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label785.ForeColor = System.Drawing.Color.Maroon
        Me.Label785.Location = New System.Drawing.Point(55, 52)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(129, 12)
        Me.Label785.TabIndex = 32
        Me.Label785.Text = "25,000 to 1,000,000 SCF / day"
        '
        'Label788
        '
        Me.Label788.AutoSize = True
        Me.Label788.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label788.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label788.Location = New System.Drawing.Point(13, 94)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(20, 12)
        Me.Label788.TabIndex = 29
        Me.Label788.Text = "25k"
        '
        'Label789
        '
        Me.Label789.AutoSize = True
        Me.Label789.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label789.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label789.Location = New System.Drawing.Point(174, 94)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(25, 12)
        Me.Label789.TabIndex = 28
        Me.Label789.Text = "750k"
        '
        'Label791
        '
        Me.Label791.AutoSize = True
        Me.Label791.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label791.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label791.Location = New System.Drawing.Point(123, 94)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(25, 12)
        Me.Label791.TabIndex = 26
        Me.Label791.Text = "500k"
        '
        'Label792
        '
        Me.Label792.AutoSize = True
        Me.Label792.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label792.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label792.Location = New System.Drawing.Point(73, 94)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(25, 12)
        Me.Label792.TabIndex = 25
        Me.Label792.Text = "250k"
        '
        'Label794
        '
        Me.Label794.AutoSize = True
        Me.Label794.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label794.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label794.Location = New System.Drawing.Point(37, 94)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(25, 12)
        Me.Label794.TabIndex = 23
        Me.Label794.Text = "100k"
        '
        'Label795
        '
        Me.Label795.AutoSize = True
        Me.Label795.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label795.Location = New System.Drawing.Point(45, 39)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(163, 12)
        Me.Label795.TabIndex = 22
        Me.Label795.Text = "Set H2 Plant Size by Moving Slider Bar"
        '
        'Label796
        '
        Me.Label796.AutoSize = True
        Me.Label796.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label796.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label796.Location = New System.Drawing.Point(231, 94)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(30, 12)
        Me.Label796.TabIndex = 21
        Me.Label796.Text = "1000k"
        '
        'TrackBar21
        '
        Me.TrackBar21.LargeChange = 10
        Me.TrackBar21.Location = New System.Drawing.Point(5, 65)
        Me.TrackBar21.Maximum = 1000
        Me.TrackBar21.Minimum = 25
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar21.SmallChange = 10
        Me.TrackBar21.TabIndex = 20
        Me.TrackBar21.TickFrequency = 50
        Me.TrackBar21.Value = 25
        '
        'Label777
        '
        Me.Label777.AutoSize = True
        Me.Label777.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label777.Location = New System.Drawing.Point(6, 113)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(207, 13)
        Me.Label777.TabIndex = 19
        Me.Label777.Text = "Option 2 - Larger H2 Plant Volumes"
        '
        'Label783
        '
        Me.Label783.AutoSize = True
        Me.Label783.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label783.ForeColor = System.Drawing.Color.Maroon
        Me.Label783.Location = New System.Drawing.Point(48, 148)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(161, 12)
        Me.Label783.TabIndex = 18
        Me.Label783.Text = "1 to 100 MMSCFD (Million SCF / day)"
        '
        'Label782
        '
        Me.Label782.AutoSize = True
        Me.Label782.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label782.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label782.Location = New System.Drawing.Point(218, 190)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(15, 12)
        Me.Label782.TabIndex = 17
        Me.Label782.Text = "90"
        '
        'Label781
        '
        Me.Label781.AutoSize = True
        Me.Label781.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label781.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label781.Location = New System.Drawing.Point(197, 190)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(15, 12)
        Me.Label781.TabIndex = 16
        Me.Label781.Text = "80"
        '
        'Label780
        '
        Me.Label780.AutoSize = True
        Me.Label780.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label780.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label780.Location = New System.Drawing.Point(37, 189)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(15, 12)
        Me.Label780.TabIndex = 15
        Me.Label780.Text = "10"
        '
        'Label769
        '
        Me.Label769.AutoSize = True
        Me.Label769.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label769.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label769.Location = New System.Drawing.Point(174, 190)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(15, 12)
        Me.Label769.TabIndex = 14
        Me.Label769.Text = "70"
        '
        'Label770
        '
        Me.Label770.AutoSize = True
        Me.Label770.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label770.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label770.Location = New System.Drawing.Point(150, 190)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(15, 12)
        Me.Label770.TabIndex = 13
        Me.Label770.Text = "60"
        '
        'Label771
        '
        Me.Label771.AutoSize = True
        Me.Label771.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label771.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label771.Location = New System.Drawing.Point(128, 190)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(15, 12)
        Me.Label771.TabIndex = 12
        Me.Label771.Text = "50"
        '
        'Label772
        '
        Me.Label772.AutoSize = True
        Me.Label772.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label772.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label772.Location = New System.Drawing.Point(81, 190)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(15, 12)
        Me.Label772.TabIndex = 11
        Me.Label772.Text = "30"
        '
        'Label773
        '
        Me.Label773.AutoSize = True
        Me.Label773.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label773.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label773.Location = New System.Drawing.Point(106, 190)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(15, 12)
        Me.Label773.TabIndex = 10
        Me.Label773.Text = "40"
        '
        'Label774
        '
        Me.Label774.AutoSize = True
        Me.Label774.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label774.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label774.Location = New System.Drawing.Point(60, 190)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(15, 12)
        Me.Label774.TabIndex = 9
        Me.Label774.Text = "20"
        '
        'Label775
        '
        Me.Label775.AutoSize = True
        Me.Label775.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label775.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label775.Location = New System.Drawing.Point(47, 135)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(163, 12)
        Me.Label775.TabIndex = 6
        Me.Label775.Text = "Set H2 Plant Size by Moving Slider Bar"
        '
        'Label776
        '
        Me.Label776.AutoSize = True
        Me.Label776.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label776.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label776.Location = New System.Drawing.Point(236, 190)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(20, 12)
        Me.Label776.TabIndex = 5
        Me.Label776.Text = "100"
        '
        'TrackBar20
        '
        Me.TrackBar20.LargeChange = 10
        Me.TrackBar20.Location = New System.Drawing.Point(7, 161)
        Me.TrackBar20.Maximum = 100
        Me.TrackBar20.Minimum = 1
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar20.TabIndex = 0
        Me.TrackBar20.TickFrequency = 10
        Me.TrackBar20.Value = 1
        '
        'TextBox679
        '
        Me.TextBox679.BackColor = System.Drawing.Color.Beige
        Me.TextBox679.Location = New System.Drawing.Point(18, 206)
        Me.TextBox679.Name = "TextBox679"
        Me.TextBox679.ReadOnly = True
        Me.TextBox679.Size = New System.Drawing.Size(234, 20)
        Me.TextBox679.TabIndex = 2
        Me.TextBox679.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.ForeColor = System.Drawing.Color.Maroon
        Me.Label734.Location = New System.Drawing.Point(2, 3)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(493, 16)
        Me.Label734.TabIndex = 171
        Me.Label734.Text = "Bulk Hydrogen Generation - GAS PHASE H2 Operating Cost Calculator"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Navy
        Me.Label113.Location = New System.Drawing.Point(3, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(422, 20)
        Me.Label113.TabIndex = 22
        Me.Label113.Text = "H2 Production by Steam Methane Reforming (SMR)"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.LightGray
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage15.Controls.Add(Me.Label853)
        Me.TabPage15.Controls.Add(Me.TabControl11)
        Me.TabPage15.Controls.Add(Me.Label112)
        Me.TabPage15.Location = New System.Drawing.Point(4, 40)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(855, 509)
        Me.TabPage15.TabIndex = 12
        Me.TabPage15.Text = "H2 via Electrolysis"
        '
        'Label853
        '
        Me.Label853.AutoSize = True
        Me.Label853.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label853.ForeColor = System.Drawing.Color.Maroon
        Me.Label853.Location = New System.Drawing.Point(5, 22)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(338, 12)
        Me.Label853.TabIndex = 26
        Me.Label853.Text = "Generic Calculator for Estimating Direct Operating Costs for H2 Generation Plants" & _
            ""
        '
        'TabControl11
        '
        Me.TabControl11.Controls.Add(Me.TabPage55)
        Me.TabControl11.Controls.Add(Me.TabPage56)
        Me.TabControl11.Location = New System.Drawing.Point(6, 41)
        Me.TabControl11.Name = "TabControl11"
        Me.TabControl11.SelectedIndex = 0
        Me.TabControl11.Size = New System.Drawing.Size(839, 459)
        Me.TabControl11.TabIndex = 24
        '
        'TabPage55
        '
        Me.TabPage55.BackColor = System.Drawing.Color.White
        Me.TabPage55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage55.Controls.Add(Me.Label836)
        Me.TabPage55.Controls.Add(Me.Label857)
        Me.TabPage55.Controls.Add(Me.Label856)
        Me.TabPage55.Controls.Add(Me.Label855)
        Me.TabPage55.Controls.Add(Me.PictureBox127)
        Me.TabPage55.Controls.Add(Me.PictureBox128)
        Me.TabPage55.Controls.Add(Me.PictureBox129)
        Me.TabPage55.Controls.Add(Me.PictureBox130)
        Me.TabPage55.Controls.Add(Me.Label739)
        Me.TabPage55.Controls.Add(Me.PictureBox133)
        Me.TabPage55.Location = New System.Drawing.Point(4, 22)
        Me.TabPage55.Name = "TabPage55"
        Me.TabPage55.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage55.Size = New System.Drawing.Size(831, 433)
        Me.TabPage55.TabIndex = 1
        Me.TabPage55.Text = "Overview Electrolytic H2"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Location = New System.Drawing.Point(521, 163)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(21, 13)
        Me.Label836.TabIndex = 188
        Me.Label836.Text = "H2"
        '
        'Label857
        '
        Me.Label857.AutoSize = True
        Me.Label857.Location = New System.Drawing.Point(608, 142)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(69, 13)
        Me.Label857.TabIndex = 187
        Me.Label857.Text = "  (99.999%)   "
        '
        'Label856
        '
        Me.Label856.AutoSize = True
        Me.Label856.Location = New System.Drawing.Point(404, 151)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(72, 13)
        Me.Label856.TabIndex = 186
        Me.Label856.Text = "(99.0 - 99.9%)"
        '
        'Label855
        '
        Me.Label855.AutoSize = True
        Me.Label855.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label855.Location = New System.Drawing.Point(590, 171)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(108, 12)
        Me.Label855.TabIndex = 185
        Me.Label855.Text = "(optional for higher purity)"
        '
        'PictureBox127
        '
        Me.PictureBox127.BackgroundImage = CType(resources.GetObject("PictureBox127.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox127.Location = New System.Drawing.Point(418, 314)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(150, 109)
        Me.PictureBox127.TabIndex = 184
        Me.PictureBox127.TabStop = False
        '
        'PictureBox128
        '
        Me.PictureBox128.BackgroundImage = CType(resources.GetObject("PictureBox128.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox128.Location = New System.Drawing.Point(54, 314)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(156, 111)
        Me.PictureBox128.TabIndex = 178
        Me.PictureBox128.TabStop = False
        '
        'PictureBox129
        '
        Me.PictureBox129.BackgroundImage = CType(resources.GetObject("PictureBox129.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox129.Location = New System.Drawing.Point(253, 314)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(125, 109)
        Me.PictureBox129.TabIndex = 183
        Me.PictureBox129.TabStop = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackgroundImage = CType(resources.GetObject("PictureBox130.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox130.Location = New System.Drawing.Point(616, 314)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(143, 109)
        Me.PictureBox130.TabIndex = 182
        Me.PictureBox130.TabStop = False
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label739.Location = New System.Drawing.Point(1, 3)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(448, 16)
        Me.Label739.TabIndex = 177
        Me.Label739.Text = "Electrolytic Hydrogen Production Plants - Generic Flow Diagram"
        '
        'PictureBox133
        '
        Me.PictureBox133.BackgroundImage = CType(resources.GetObject("PictureBox133.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox133.Location = New System.Drawing.Point(6, 27)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(815, 276)
        Me.PictureBox133.TabIndex = 0
        Me.PictureBox133.TabStop = False
        '
        'TabPage56
        '
        Me.TabPage56.BackColor = System.Drawing.Color.White
        Me.TabPage56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage56.Controls.Add(Me.GroupBox100)
        Me.TabPage56.Controls.Add(Me.GroupBox101)
        Me.TabPage56.Controls.Add(Me.GroupBox102)
        Me.TabPage56.Controls.Add(Me.GroupBox103)
        Me.TabPage56.Controls.Add(Me.GroupBox104)
        Me.TabPage56.Controls.Add(Me.Label852)
        Me.TabPage56.Location = New System.Drawing.Point(4, 22)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage56.Size = New System.Drawing.Size(831, 433)
        Me.TabPage56.TabIndex = 0
        Me.TabPage56.Text = "Electrolytic Gas Phase Hydrogen Production"
        '
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.Label835)
        Me.GroupBox100.Controls.Add(Me.Label834)
        Me.GroupBox100.Controls.Add(Me.Label833)
        Me.GroupBox100.Controls.Add(Me.Label752)
        Me.GroupBox100.Controls.Add(Me.TextBox671)
        Me.GroupBox100.Controls.Add(Me.Label753)
        Me.GroupBox100.Controls.Add(Me.Label755)
        Me.GroupBox100.Controls.Add(Me.Button103)
        Me.GroupBox100.Controls.Add(Me.Label757)
        Me.GroupBox100.Controls.Add(Me.Button104)
        Me.GroupBox100.Controls.Add(Me.TextBox673)
        Me.GroupBox100.Controls.Add(Me.TextBox681)
        Me.GroupBox100.Controls.Add(Me.Label759)
        Me.GroupBox100.Location = New System.Drawing.Point(552, 32)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(269, 387)
        Me.GroupBox100.TabIndex = 190
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "Results"
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label835.ForeColor = System.Drawing.Color.Maroon
        Me.Label835.Location = New System.Drawing.Point(19, 303)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(66, 12)
        Me.Label835.TabIndex = 192
        Me.Label835.Text = "credit or value."
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label834.ForeColor = System.Drawing.Color.Maroon
        Me.Label834.Location = New System.Drawing.Point(17, 290)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(219, 12)
        Me.Label834.TabIndex = 191
        Me.Label834.Text = "This economic analysis does not include any Oxygen"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label833.ForeColor = System.Drawing.Color.Maroon
        Me.Label833.Location = New System.Drawing.Point(17, 277)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(230, 12)
        Me.Label833.TabIndex = 190
        Me.Label833.Text = "Electrolytic Units can also produce > 99% pure Oxygen."
        '
        'Label752
        '
        Me.Label752.AutoSize = True
        Me.Label752.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label752.ForeColor = System.Drawing.Color.Green
        Me.Label752.Location = New System.Drawing.Point(6, 140)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(223, 16)
        Me.Label752.TabIndex = 189
        Me.Label752.Text = "Estimated Cost / 100 SCF of Gas H2:"
        '
        'TextBox671
        '
        Me.TextBox671.BackColor = System.Drawing.Color.Beige
        Me.TextBox671.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox671.Location = New System.Drawing.Point(39, 159)
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.ReadOnly = True
        Me.TextBox671.Size = New System.Drawing.Size(201, 22)
        Me.TextBox671.TabIndex = 188
        Me.TextBox671.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label753
        '
        Me.Label753.AutoSize = True
        Me.Label753.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label753.ForeColor = System.Drawing.Color.Maroon
        Me.Label753.Location = New System.Drawing.Point(18, 245)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(225, 12)
        Me.Label753.TabIndex = 185
        Me.Label753.Text = "recovery cost, selling cost, delivery cost or GA costs."
        '
        'Label755
        '
        Me.Label755.AutoSize = True
        Me.Label755.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label755.ForeColor = System.Drawing.Color.Maroon
        Me.Label755.Location = New System.Drawing.Point(16, 231)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(234, 12)
        Me.Label755.TabIndex = 20
        Me.Label755.Text = "Note - 1 Metric Ton = 2205 lbs, does NOT include Capital"
        '
        'Button103
        '
        Me.Button103.BackgroundImage = CType(resources.GetObject("Button103.BackgroundImage"), System.Drawing.Image)
        Me.Button103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.ForeColor = System.Drawing.Color.White
        Me.Button103.Location = New System.Drawing.Point(77, 34)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(127, 32)
        Me.Button103.TabIndex = 174
        Me.Button103.Text = "Run Calculation"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Label757
        '
        Me.Label757.AutoSize = True
        Me.Label757.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label757.ForeColor = System.Drawing.Color.Green
        Me.Label757.Location = New System.Drawing.Point(5, 187)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(259, 16)
        Me.Label757.TabIndex = 178
        Me.Label757.Text = "Estimated Cost / Ton of Gas H2 Produced:"
        '
        'Button104
        '
        Me.Button104.BackgroundImage = CType(resources.GetObject("Button104.BackgroundImage"), System.Drawing.Image)
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.ForeColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(77, 340)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(127, 30)
        Me.Button104.TabIndex = 175
        Me.Button104.Text = "Clear / Reset"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'TextBox673
        '
        Me.TextBox673.BackColor = System.Drawing.Color.Beige
        Me.TextBox673.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox673.Location = New System.Drawing.Point(37, 206)
        Me.TextBox673.Name = "TextBox673"
        Me.TextBox673.ReadOnly = True
        Me.TextBox673.Size = New System.Drawing.Size(201, 22)
        Me.TextBox673.TabIndex = 177
        Me.TextBox673.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox681
        '
        Me.TextBox681.BackColor = System.Drawing.Color.Beige
        Me.TextBox681.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox681.Location = New System.Drawing.Point(38, 114)
        Me.TextBox681.Name = "TextBox681"
        Me.TextBox681.ReadOnly = True
        Me.TextBox681.Size = New System.Drawing.Size(201, 22)
        Me.TextBox681.TabIndex = 7
        Me.TextBox681.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.ForeColor = System.Drawing.Color.Green
        Me.Label759.Location = New System.Drawing.Point(6, 95)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(222, 16)
        Me.Label759.TabIndex = 176
        Me.Label759.Text = "Total SCF/day of Gas H2 Produced:"
        '
        'GroupBox101
        '
        Me.GroupBox101.Controls.Add(Me.Label800)
        Me.GroupBox101.Controls.Add(Me.Label801)
        Me.GroupBox101.Controls.Add(Me.Label802)
        Me.GroupBox101.Controls.Add(Me.Label803)
        Me.GroupBox101.Controls.Add(Me.Label804)
        Me.GroupBox101.Controls.Add(Me.Label805)
        Me.GroupBox101.Controls.Add(Me.Label806)
        Me.GroupBox101.Controls.Add(Me.TextBox682)
        Me.GroupBox101.Controls.Add(Me.Label807)
        Me.GroupBox101.Controls.Add(Me.Label808)
        Me.GroupBox101.Controls.Add(Me.Label809)
        Me.GroupBox101.Controls.Add(Me.TrackBar22)
        Me.GroupBox101.Location = New System.Drawing.Point(278, 228)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox101.TabIndex = 188
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "4)  Estimate the Other Operating Cost Items "
        '
        'Label800
        '
        Me.Label800.AutoSize = True
        Me.Label800.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label800.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label800.Location = New System.Drawing.Point(167, 137)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(28, 12)
        Me.Label800.TabIndex = 20
        Me.Label800.Text = "$0.40"
        '
        'Label801
        '
        Me.Label801.AutoSize = True
        Me.Label801.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label801.ForeColor = System.Drawing.Color.Maroon
        Me.Label801.Location = New System.Drawing.Point(80, 94)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(119, 12)
        Me.Label801.TabIndex = 19
        Me.Label801.Text = "($ / 100 SCF Gas Produced)"
        '
        'Label802
        '
        Me.Label802.AutoSize = True
        Me.Label802.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label802.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label802.Location = New System.Drawing.Point(4, 65)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(219, 12)
        Me.Label802.TabIndex = 18
        Me.Label802.Text = "Selling, Delivery, General and Administrative Costs."
        '
        'Label803
        '
        Me.Label803.AutoSize = True
        Me.Label803.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label803.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label803.Location = New System.Drawing.Point(4, 50)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(224, 12)
        Me.Label803.TabIndex = 17
        Me.Label803.Text = "Overhead.  Does NOT INCLUDE Capital Recovery or"
        '
        'Label804
        '
        Me.Label804.AutoSize = True
        Me.Label804.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label804.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label804.Location = New System.Drawing.Point(4, 34)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(224, 12)
        Me.Label804.TabIndex = 16
        Me.Label804.Text = "Insurance, Water, Consumables and Direct Operating"
        '
        'Label805
        '
        Me.Label805.AutoSize = True
        Me.Label805.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label805.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label805.Location = New System.Drawing.Point(120, 137)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(28, 12)
        Me.Label805.TabIndex = 15
        Me.Label805.Text = "$0.30"
        '
        'Label806
        '
        Me.Label806.AutoSize = True
        Me.Label806.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label806.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label806.Location = New System.Drawing.Point(4, 19)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(222, 12)
        Me.Label806.TabIndex = 14
        Me.Label806.Text = "Set the Operating Cost Rate for Labor, Maintenance, "
        '
        'TextBox682
        '
        Me.TextBox682.BackColor = System.Drawing.Color.Beige
        Me.TextBox682.Location = New System.Drawing.Point(55, 158)
        Me.TextBox682.Name = "TextBox682"
        Me.TextBox682.ReadOnly = True
        Me.TextBox682.Size = New System.Drawing.Size(167, 20)
        Me.TextBox682.TabIndex = 13
        Me.TextBox682.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label807
        '
        Me.Label807.AutoSize = True
        Me.Label807.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label807.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label807.Location = New System.Drawing.Point(75, 137)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(28, 12)
        Me.Label807.TabIndex = 9
        Me.Label807.Text = "$0.20"
        '
        'Label808
        '
        Me.Label808.AutoSize = True
        Me.Label808.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label808.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label808.Location = New System.Drawing.Point(213, 137)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(28, 12)
        Me.Label808.TabIndex = 8
        Me.Label808.Text = "$0.50"
        '
        'Label809
        '
        Me.Label809.AutoSize = True
        Me.Label809.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label809.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label809.Location = New System.Drawing.Point(29, 137)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(28, 12)
        Me.Label809.TabIndex = 7
        Me.Label809.Text = "$0.10"
        '
        'TrackBar22
        '
        Me.TrackBar22.LargeChange = 1
        Me.TrackBar22.Location = New System.Drawing.Point(32, 107)
        Me.TrackBar22.Maximum = 50
        Me.TrackBar22.Minimum = 10
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(210, 45)
        Me.TrackBar22.SmallChange = 5
        Me.TrackBar22.TabIndex = 0
        Me.TrackBar22.TickFrequency = 5
        Me.TrackBar22.Value = 10
        '
        'GroupBox102
        '
        Me.GroupBox102.Controls.Add(Me.Label810)
        Me.GroupBox102.Controls.Add(Me.Label811)
        Me.GroupBox102.Controls.Add(Me.Label812)
        Me.GroupBox102.Controls.Add(Me.Label813)
        Me.GroupBox102.Controls.Add(Me.Label814)
        Me.GroupBox102.Controls.Add(Me.Label815)
        Me.GroupBox102.Controls.Add(Me.TextBox683)
        Me.GroupBox102.Controls.Add(Me.Label816)
        Me.GroupBox102.Controls.Add(Me.Label817)
        Me.GroupBox102.Controls.Add(Me.Label823)
        Me.GroupBox102.Controls.Add(Me.Label830)
        Me.GroupBox102.Controls.Add(Me.Label831)
        Me.GroupBox102.Controls.Add(Me.Label832)
        Me.GroupBox102.Controls.Add(Me.TrackBar23)
        Me.GroupBox102.Location = New System.Drawing.Point(278, 32)
        Me.GroupBox102.Name = "GroupBox102"
        Me.GroupBox102.Size = New System.Drawing.Size(265, 189)
        Me.GroupBox102.TabIndex = 189
        Me.GroupBox102.TabStop = False
        Me.GroupBox102.Text = "3)  Set the Electric Power Cost ($/kWh)"
        '
        'Label810
        '
        Me.Label810.AutoSize = True
        Me.Label810.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label810.ForeColor = System.Drawing.Color.Maroon
        Me.Label810.Location = New System.Drawing.Point(13, 129)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(38, 12)
        Me.Label810.TabIndex = 33
        Me.Label810.Text = "($/kWh)"
        '
        'Label811
        '
        Me.Label811.AutoSize = True
        Me.Label811.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label811.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label811.Location = New System.Drawing.Point(209, 98)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(23, 12)
        Me.Label811.TabIndex = 32
        Me.Label811.Text = "0.18"
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label812.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label812.Location = New System.Drawing.Point(184, 98)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(23, 12)
        Me.Label812.TabIndex = 31
        Me.Label812.Text = "0.16"
        '
        'Label813
        '
        Me.Label813.AutoSize = True
        Me.Label813.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label813.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label813.Location = New System.Drawing.Point(159, 98)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(23, 12)
        Me.Label813.TabIndex = 30
        Me.Label813.Text = "0.14"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label814.Location = New System.Drawing.Point(33, 98)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(23, 12)
        Me.Label814.TabIndex = 29
        Me.Label814.Text = "0.04"
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label815.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label815.Location = New System.Drawing.Point(4, 45)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(257, 12)
        Me.Label815.TabIndex = 28
        Me.Label815.Text = "Set the Power Cost by Moving Slider Bar (0.02 to 0.20 $/kWh)"
        '
        'TextBox683
        '
        Me.TextBox683.BackColor = System.Drawing.Color.Beige
        Me.TextBox683.Location = New System.Drawing.Point(60, 126)
        Me.TextBox683.Name = "TextBox683"
        Me.TextBox683.ReadOnly = True
        Me.TextBox683.Size = New System.Drawing.Size(167, 20)
        Me.TextBox683.TabIndex = 27
        Me.TextBox683.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label816.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label816.Location = New System.Drawing.Point(134, 98)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(23, 12)
        Me.Label816.TabIndex = 26
        Me.Label816.Text = "0.12"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label817.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label817.Location = New System.Drawing.Point(108, 98)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(23, 12)
        Me.Label817.TabIndex = 25
        Me.Label817.Text = "0.10"
        '
        'Label823
        '
        Me.Label823.AutoSize = True
        Me.Label823.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label823.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label823.Location = New System.Drawing.Point(83, 98)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(23, 12)
        Me.Label823.TabIndex = 24
        Me.Label823.Text = "0.08"
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label830.Location = New System.Drawing.Point(58, 98)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(23, 12)
        Me.Label830.TabIndex = 23
        Me.Label830.Text = "0.06"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label831.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label831.Location = New System.Drawing.Point(235, 98)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(23, 12)
        Me.Label831.TabIndex = 22
        Me.Label831.Text = "0.20"
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label832.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label832.Location = New System.Drawing.Point(8, 98)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(23, 12)
        Me.Label832.TabIndex = 21
        Me.Label832.Text = "0.02"
        '
        'TrackBar23
        '
        Me.TrackBar23.Location = New System.Drawing.Point(6, 68)
        Me.TrackBar23.Maximum = 20
        Me.TrackBar23.Minimum = 2
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.Size = New System.Drawing.Size(253, 45)
        Me.TrackBar23.TabIndex = 20
        Me.TrackBar23.Value = 2
        '
        'GroupBox103
        '
        Me.GroupBox103.Controls.Add(Me.Label818)
        Me.GroupBox103.Controls.Add(Me.Label819)
        Me.GroupBox103.Controls.Add(Me.Label820)
        Me.GroupBox103.Controls.Add(Me.Label821)
        Me.GroupBox103.Controls.Add(Me.Label822)
        Me.GroupBox103.Controls.Add(Me.Label824)
        Me.GroupBox103.Controls.Add(Me.TextBox684)
        Me.GroupBox103.Controls.Add(Me.Label825)
        Me.GroupBox103.Controls.Add(Me.Label826)
        Me.GroupBox103.Controls.Add(Me.Label827)
        Me.GroupBox103.Controls.Add(Me.Label828)
        Me.GroupBox103.Controls.Add(Me.TrackBar24)
        Me.GroupBox103.Location = New System.Drawing.Point(6, 228)
        Me.GroupBox103.Name = "GroupBox103"
        Me.GroupBox103.Size = New System.Drawing.Size(265, 191)
        Me.GroupBox103.TabIndex = 187
        Me.GroupBox103.TabStop = False
        Me.GroupBox103.Text = "2)  Set Plant Electrical Efficiency (kWh/100scf)"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label818.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label818.Location = New System.Drawing.Point(114, 92)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(15, 12)
        Me.Label818.TabIndex = 20
        Me.Label818.Text = "18"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label819.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label819.Location = New System.Drawing.Point(144, 92)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(15, 12)
        Me.Label819.TabIndex = 19
        Me.Label819.Text = "20"
        '
        'Label820
        '
        Me.Label820.AutoSize = True
        Me.Label820.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label820.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label820.Location = New System.Drawing.Point(86, 92)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(15, 12)
        Me.Label820.TabIndex = 18
        Me.Label820.Text = "16"
        '
        'Label821
        '
        Me.Label821.AutoSize = True
        Me.Label821.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label821.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label821.Location = New System.Drawing.Point(171, 92)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(15, 12)
        Me.Label821.TabIndex = 17
        Me.Label821.Text = "22"
    End Sub
End Class
