Imports System
Imports System.IO.Directory
Imports System.IO.Path
Imports QlmLicenseLib
Imports Microsoft.VisualBasic

Partial Public Class Form1StartForm

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        '
        'TextBox103
        '
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.ForeColor = System.Drawing.Color.Navy
        Me.TextBox103.Location = New System.Drawing.Point(115, 151)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(190, 20)
        Me.TextBox103.TabIndex = 36
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(39, 104)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(73, 15)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "Year 3 Price"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.Beige
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.ForeColor = System.Drawing.Color.Navy
        Me.TextBox102.Location = New System.Drawing.Point(115, 101)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(190, 20)
        Me.TextBox102.TabIndex = 34
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(18, 54)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 15)
        Me.Label51.TabIndex = 33
        Me.Label51.Text = "Base Year Price"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.Beige
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.ForeColor = System.Drawing.Color.Navy
        Me.TextBox73.Location = New System.Drawing.Point(115, 52)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(190, 20)
        Me.TextBox73.TabIndex = 0
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(63, 88)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(718, 158)
        Me.GroupBox8.TabIndex = 28
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "FORMULA CREATION"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.DarkRed
        Me.Label63.Location = New System.Drawing.Point(62, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(605, 15)
        Me.Label63.TabIndex = 44
        Me.Label63.Text = "New Price = Base Price x ((Weight%1 x Increase%1) + (Weight%2 x Increase%2) + etc" & _
            ", ........ )"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(619, 112)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown7.TabIndex = 31
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(619, 62)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown5.TabIndex = 28
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(619, 87)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown3.TabIndex = 25
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(619, 36)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown2.TabIndex = 22
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(265, 114)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown8.TabIndex = 29
        Me.NumericUpDown8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(265, 62)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown6.TabIndex = 26
        Me.NumericUpDown6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(265, 88)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown4.TabIndex = 23
        Me.NumericUpDown4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(265, 36)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown1.TabIndex = 20
        Me.NumericUpDown1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(675, 112)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(18, 15)
        Me.Label62.TabIndex = 43
        Me.Label62.Text = "%"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(675, 87)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 15)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = "%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(675, 62)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(18, 15)
        Me.Label60.TabIndex = 41
        Me.Label60.Text = "%"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(675, 38)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(18, 15)
        Me.Label59.TabIndex = 40
        Me.Label59.Text = "%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(321, 116)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(18, 15)
        Me.Label58.TabIndex = 39
        Me.Label58.Text = "%"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(321, 89)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(18, 15)
        Me.Label57.TabIndex = 38
        Me.Label57.Text = "%"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(321, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 15)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "%"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(321, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 15)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "%"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(97, 139)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(508, 13)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "(note - if there are fewer than 4 indexes in your pricing formula, leave the remai" & _
            "ning un-used indexes at ""0"")"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(12, 65)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(250, 15)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Set Base Price % for Index 2 - Transportation"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(28, 91)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(234, 15)
        Me.Label48.TabIndex = 33
        Me.Label48.Text = "Set Base Price % for Index 3 - Other Index"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(29, 116)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(234, 15)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "Set Base Price % for Index 4 - Other Index"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(351, 114)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(264, 15)
        Me.Label46.TabIndex = 30
        Me.Label46.Text = "Set the Expected Annual % Increase for Index 4"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(351, 64)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(264, 15)
        Me.Label45.TabIndex = 27
        Me.Label45.Text = "Set the Expected Annual % Increase for Index 2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(351, 89)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(264, 15)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "Set the Expected Annual % Increase for Index 3"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(351, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(264, 15)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Set the Expected Annual % Increase for Index 1"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(54, 38)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(209, 15)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "Set Base Price % for Index 1 - Energy"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Navy
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(215, 20)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "Gas Price Formula Model "
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.GroupBox16)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.TextBox72)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(63, 21)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(718, 66)
        Me.GroupBox7.TabIndex = 27
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "INPUT BASE PRICE"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton19)
        Me.GroupBox16.Controls.Add(Me.RadioButton18)
        Me.GroupBox16.Controls.Add(Me.RadioButton17)
        Me.GroupBox16.Controls.Add(Me.RadioButton21)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(222, 12)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(460, 46)
        Me.GroupBox16.TabIndex = 26
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "2) Select Pricing Units:"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton19.Location = New System.Drawing.Point(349, 18)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(94, 17)
        Me.RadioButton19.TabIndex = 6
        Me.RadioButton19.Text = "(E) Euros / ton"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.ForeColor = System.Drawing.Color.Green
        Me.RadioButton18.Location = New System.Drawing.Point(137, 18)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton18.TabIndex = 5
        Me.RadioButton18.Text = "($) Dollars / ton"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton17.Location = New System.Drawing.Point(241, 18)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton17.TabIndex = 4
        Me.RadioButton17.Text = "(E) Euros / Nm3"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.ForeColor = System.Drawing.Color.Green
        Me.RadioButton21.Location = New System.Drawing.Point(13, 18)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton21.TabIndex = 0
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "($) Dollars / 100 scf"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(9, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(160, 15)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "1) Enter Base Starting Price:"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(26, 35)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(160, 21)
        Me.TextBox72.TabIndex = 18
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.TabControl4)
        Me.TabPage3.Controls.Add(Me.Label117)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(855, 509)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Gaseous Storage"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage34)
        Me.TabControl4.Controls.Add(Me.TabPage35)
        Me.TabControl4.Controls.Add(Me.TabPage36)
        Me.TabControl4.Location = New System.Drawing.Point(9, 51)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(836, 439)
        Me.TabControl4.TabIndex = 30
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.White
        Me.TabPage34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage34.Controls.Add(Me.Label148)
        Me.TabPage34.Controls.Add(Me.Label273)
        Me.TabPage34.Controls.Add(Me.Label279)
        Me.TabPage34.Controls.Add(Me.Label278)
        Me.TabPage34.Controls.Add(Me.Label272)
        Me.TabPage34.Controls.Add(Me.TextBox385)
        Me.TabPage34.Controls.Add(Me.TextBox386)
        Me.TabPage34.Controls.Add(Me.TextBox387)
        Me.TabPage34.Controls.Add(Me.TextBox388)
        Me.TabPage34.Controls.Add(Me.TextBox389)
        Me.TabPage34.Controls.Add(Me.TextBox390)
        Me.TabPage34.Controls.Add(Me.TextBox391)
        Me.TabPage34.Controls.Add(Me.TextBox392)
        Me.TabPage34.Controls.Add(Me.Label274)
        Me.TabPage34.Controls.Add(Me.TextBox393)
        Me.TabPage34.Controls.Add(Me.TextBox394)
        Me.TabPage34.Controls.Add(Me.TextBox395)
        Me.TabPage34.Controls.Add(Me.TextBox396)
        Me.TabPage34.Controls.Add(Me.Label275)
        Me.TabPage34.Controls.Add(Me.TextBox397)
        Me.TabPage34.Controls.Add(Me.TextBox398)
        Me.TabPage34.Controls.Add(Me.TextBox399)
        Me.TabPage34.Controls.Add(Me.TextBox400)
        Me.TabPage34.Controls.Add(Me.Label276)
        Me.TabPage34.Controls.Add(Me.TextBox401)
        Me.TabPage34.Controls.Add(Me.TextBox402)
        Me.TabPage34.Controls.Add(Me.TextBox403)
        Me.TabPage34.Controls.Add(Me.TextBox404)
        Me.TabPage34.Controls.Add(Me.Label277)
        Me.TabPage34.Controls.Add(Me.TextBox405)
        Me.TabPage34.Controls.Add(Me.TextBox406)
        Me.TabPage34.Controls.Add(Me.TextBox407)
        Me.TabPage34.Controls.Add(Me.TextBox408)
        Me.TabPage34.Controls.Add(Me.Label178)
        Me.TabPage34.Controls.Add(Me.Panel3)
        Me.TabPage34.Controls.Add(Me.Label154)
        Me.TabPage34.Controls.Add(Me.Label153)
        Me.TabPage34.Controls.Add(Me.PictureBox32)
        Me.TabPage34.Controls.Add(Me.PictureBox33)
        Me.TabPage34.Controls.Add(Me.PictureBox34)
        Me.TabPage34.Controls.Add(Me.PictureBox35)
        Me.TabPage34.Controls.Add(Me.PictureBox36)
        Me.TabPage34.Controls.Add(Me.PictureBox37)
        Me.TabPage34.Controls.Add(Me.PictureBox38)
        Me.TabPage34.Controls.Add(Me.PictureBox39)
        Me.TabPage34.Controls.Add(Me.PictureBox40)
        Me.TabPage34.Controls.Add(Me.Label152)
        Me.TabPage34.Controls.Add(Me.Label147)
        Me.TabPage34.Controls.Add(Me.Label146)
        Me.TabPage34.Controls.Add(Me.Label145)
        Me.TabPage34.Controls.Add(Me.Label144)
        Me.TabPage34.Controls.Add(Me.Label127)
        Me.TabPage34.Controls.Add(Me.PictureBox28)
        Me.TabPage34.Controls.Add(Me.PictureBox26)
        Me.TabPage34.Controls.Add(Me.PictureBox27)
        Me.TabPage34.Controls.Add(Me.PictureBox29)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(828, 413)
        Me.TabPage34.TabIndex = 0
        Me.TabPage34.Text = "High Pressure Gas Storage"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label148.Location = New System.Drawing.Point(508, 355)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(256, 12)
        Me.Label148.TabIndex = 296
        Me.Label148.Text = "(Click the Gas Storage Calculator Tab for Specific Tank Sizes)"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label273.Location = New System.Drawing.Point(2, 287)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(118, 13)
        Me.Label273.TabIndex = 295
        Me.Label273.Text = "Design Pressure (PSIG)"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.ForeColor = System.Drawing.Color.DarkRed
        Me.Label279.Location = New System.Drawing.Point(5, 204)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(85, 13)
        Me.Label279.TabIndex = 294
        Me.Label279.Text = "(**typical values)"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.ForeColor = System.Drawing.Color.Maroon
        Me.Label278.Location = New System.Drawing.Point(42, 393)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(758, 13)
        Me.Label278.TabIndex = 293
        Me.Label278.Text = "**Note - Storage tank and size data are presented as ""typical"" for illustration pu" & _
            "rposes only.  Users should refer to ""actual"" tank nameplates for design purposes." & _
            ""
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label272.Location = New System.Drawing.Point(5, 307)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(115, 13)
        Me.Label272.TabIndex = 292
        Me.Label272.Text = "Design Pressure (BAR)"
        '
        'TextBox385
        '
        Me.TextBox385.BackColor = System.Drawing.Color.Beige
        Me.TextBox385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox385.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox385.Location = New System.Drawing.Point(501, 306)
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.ReadOnly = True
        Me.TextBox385.Size = New System.Drawing.Size(223, 18)
        Me.TextBox385.TabIndex = 291
        Me.TextBox385.Text = "172"
        Me.TextBox385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox386
        '
        Me.TextBox386.BackColor = System.Drawing.Color.Beige
        Me.TextBox386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox386.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox386.Location = New System.Drawing.Point(123, 305)
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.ReadOnly = True
        Me.TextBox386.Size = New System.Drawing.Size(69, 18)
        Me.TextBox386.TabIndex = 290
        Me.TextBox386.Text = "172"
        Me.TextBox386.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox387
        '
        Me.TextBox387.BackColor = System.Drawing.Color.Beige
        Me.TextBox387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox387.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox387.Location = New System.Drawing.Point(337, 306)
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.ReadOnly = True
        Me.TextBox387.Size = New System.Drawing.Size(139, 18)
        Me.TextBox387.TabIndex = 289
        Me.TextBox387.Text = "172"
        Me.TextBox387.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox388
        '
        Me.TextBox388.BackColor = System.Drawing.Color.Beige
        Me.TextBox388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox388.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox388.Location = New System.Drawing.Point(216, 306)
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.ReadOnly = True
        Me.TextBox388.Size = New System.Drawing.Size(97, 18)
        Me.TextBox388.TabIndex = 288
        Me.TextBox388.Text = "172"
        Me.TextBox388.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox389
        '
        Me.TextBox389.BackColor = System.Drawing.Color.Beige
        Me.TextBox389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox389.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox389.Location = New System.Drawing.Point(501, 285)
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.ReadOnly = True
        Me.TextBox389.Size = New System.Drawing.Size(223, 18)
        Me.TextBox389.TabIndex = 286
        Me.TextBox389.Text = "2,500"
        Me.TextBox389.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox390
        '
        Me.TextBox390.BackColor = System.Drawing.Color.Beige
        Me.TextBox390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox390.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox390.Location = New System.Drawing.Point(123, 284)
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.ReadOnly = True
        Me.TextBox390.Size = New System.Drawing.Size(69, 18)
        Me.TextBox390.TabIndex = 285
        Me.TextBox390.Text = "2,500"
        Me.TextBox390.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox391
        '
        Me.TextBox391.BackColor = System.Drawing.Color.Beige
        Me.TextBox391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox391.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox391.Location = New System.Drawing.Point(337, 285)
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.ReadOnly = True
        Me.TextBox391.Size = New System.Drawing.Size(139, 18)
        Me.TextBox391.TabIndex = 284
        Me.TextBox391.Text = "2,500"
        Me.TextBox391.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox392
        '
        Me.TextBox392.BackColor = System.Drawing.Color.Beige
        Me.TextBox392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox392.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox392.Location = New System.Drawing.Point(216, 285)
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.ReadOnly = True
        Me.TextBox392.Size = New System.Drawing.Size(97, 18)
        Me.TextBox392.TabIndex = 283
        Me.TextBox392.Text = "2,500"
        Me.TextBox392.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label274.Location = New System.Drawing.Point(70, 267)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(50, 13)
        Me.Label274.TabIndex = 282
        Me.Label274.Text = "Size (cm)"
        '
        'TextBox393
        '
        Me.TextBox393.BackColor = System.Drawing.Color.Beige
        Me.TextBox393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox393.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox393.Location = New System.Drawing.Point(501, 264)
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.ReadOnly = True
        Me.TextBox393.Size = New System.Drawing.Size(223, 18)
        Me.TextBox393.TabIndex = 281
        Me.TextBox393.Text = "244 x 274 x 1219"
        Me.TextBox393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox394
        '
        Me.TextBox394.BackColor = System.Drawing.Color.Beige
        Me.TextBox394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox394.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox394.Location = New System.Drawing.Point(123, 264)
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.ReadOnly = True
        Me.TextBox394.Size = New System.Drawing.Size(69, 18)
        Me.TextBox394.TabIndex = 280
        Me.TextBox394.Text = "25 dia x 127"
        Me.TextBox394.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox395
        '
        Me.TextBox395.BackColor = System.Drawing.Color.Beige
        Me.TextBox395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox395.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox395.Location = New System.Drawing.Point(337, 264)
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.ReadOnly = True
        Me.TextBox395.Size = New System.Drawing.Size(139, 18)
        Me.TextBox395.TabIndex = 279
        Me.TextBox395.Text = "244 x 244 x 762"
        Me.TextBox395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox396
        '
        Me.TextBox396.BackColor = System.Drawing.Color.Beige
        Me.TextBox396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox396.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox396.Location = New System.Drawing.Point(216, 264)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.ReadOnly = True
        Me.TextBox396.Size = New System.Drawing.Size(97, 18)
        Me.TextBox396.TabIndex = 278
        Me.TextBox396.Text = "91 x 122 x 152"
        Me.TextBox396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label275.Location = New System.Drawing.Point(53, 246)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(67, 13)
        Me.Label275.TabIndex = 277
        Me.Label275.Text = "Size (inches)"
        '
        'TextBox397
        '
        Me.TextBox397.BackColor = System.Drawing.Color.Beige
        Me.TextBox397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox397.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox397.Location = New System.Drawing.Point(501, 243)
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.ReadOnly = True
        Me.TextBox397.Size = New System.Drawing.Size(223, 18)
        Me.TextBox397.TabIndex = 276
        Me.TextBox397.Text = "96 x 108 x 480"
        Me.TextBox397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox398
        '
        Me.TextBox398.BackColor = System.Drawing.Color.Beige
        Me.TextBox398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox398.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox398.Location = New System.Drawing.Point(123, 243)
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.ReadOnly = True
        Me.TextBox398.Size = New System.Drawing.Size(69, 18)
        Me.TextBox398.TabIndex = 275
        Me.TextBox398.Text = "10 dia x 50"
        Me.TextBox398.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox399
        '
        Me.TextBox399.BackColor = System.Drawing.Color.Beige
        Me.TextBox399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox399.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox399.Location = New System.Drawing.Point(337, 243)
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.ReadOnly = True
        Me.TextBox399.Size = New System.Drawing.Size(139, 18)
        Me.TextBox399.TabIndex = 274
        Me.TextBox399.Text = "96 x 96 x 300"
        Me.TextBox399.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox400
        '
        Me.TextBox400.BackColor = System.Drawing.Color.Beige
        Me.TextBox400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox400.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox400.Location = New System.Drawing.Point(216, 243)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.ReadOnly = True
        Me.TextBox400.Size = New System.Drawing.Size(97, 18)
        Me.TextBox400.TabIndex = 273
        Me.TextBox400.Text = "36 x 48 x 60"
        Me.TextBox400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label276.Location = New System.Drawing.Point(91, 225)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(29, 13)
        Me.Label276.TabIndex = 272
        Me.Label276.Text = "Nm3"
        '
        'TextBox401
        '
        Me.TextBox401.BackColor = System.Drawing.Color.Beige
        Me.TextBox401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox401.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox401.Location = New System.Drawing.Point(501, 222)
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.ReadOnly = True
        Me.TextBox401.Size = New System.Drawing.Size(223, 18)
        Me.TextBox401.TabIndex = 271
        Me.TextBox401.Text = "3,285"
        Me.TextBox401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox402
        '
        Me.TextBox402.BackColor = System.Drawing.Color.Beige
        Me.TextBox402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox402.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox402.Location = New System.Drawing.Point(123, 222)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.ReadOnly = True
        Me.TextBox402.Size = New System.Drawing.Size(69, 18)
        Me.TextBox402.TabIndex = 270
        Me.TextBox402.Text = "6.5"
        Me.TextBox402.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox403
        '
        Me.TextBox403.BackColor = System.Drawing.Color.Beige
        Me.TextBox403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox403.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox403.Location = New System.Drawing.Point(337, 222)
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.ReadOnly = True
        Me.TextBox403.Size = New System.Drawing.Size(139, 18)
        Me.TextBox403.TabIndex = 269
        Me.TextBox403.Text = "1,050"
        Me.TextBox403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox404
        '
        Me.TextBox404.BackColor = System.Drawing.Color.Beige
        Me.TextBox404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox404.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox404.Location = New System.Drawing.Point(217, 222)
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.ReadOnly = True
        Me.TextBox404.Size = New System.Drawing.Size(96, 18)
        Me.TextBox404.TabIndex = 268
        Me.TextBox404.Text = "79"
        Me.TextBox404.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label277.Location = New System.Drawing.Point(93, 204)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(27, 13)
        Me.Label277.TabIndex = 267
        Me.Label277.Text = "SCF"
        '
        'TextBox405
        '
        Me.TextBox405.BackColor = System.Drawing.Color.Beige
        Me.TextBox405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox405.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox405.Location = New System.Drawing.Point(501, 201)
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.ReadOnly = True
        Me.TextBox405.Size = New System.Drawing.Size(223, 18)
        Me.TextBox405.TabIndex = 266
        Me.TextBox405.Text = "125,000"
        Me.TextBox405.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox406
        '
        Me.TextBox406.BackColor = System.Drawing.Color.Beige
        Me.TextBox406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox406.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox406.Location = New System.Drawing.Point(123, 201)
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.ReadOnly = True
        Me.TextBox406.Size = New System.Drawing.Size(69, 18)
        Me.TextBox406.TabIndex = 265
        Me.TextBox406.Text = "250"
        Me.TextBox406.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox407
        '
        Me.TextBox407.BackColor = System.Drawing.Color.Beige
        Me.TextBox407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox407.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox407.Location = New System.Drawing.Point(337, 201)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.ReadOnly = True
        Me.TextBox407.Size = New System.Drawing.Size(139, 18)
        Me.TextBox407.TabIndex = 264
        Me.TextBox407.Text = "40,000"
        Me.TextBox407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox408
        '
        Me.TextBox408.BackColor = System.Drawing.Color.Beige
        Me.TextBox408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox408.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox408.Location = New System.Drawing.Point(217, 201)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.ReadOnly = True
        Me.TextBox408.Size = New System.Drawing.Size(96, 18)
        Me.TextBox408.TabIndex = 263
        Me.TextBox408.Text = "3,000"
        Me.TextBox408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.DarkRed
        Me.Label178.Location = New System.Drawing.Point(629, 3)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(134, 16)
        Me.Label178.TabIndex = 262
        Me.Label178.Text = "(Gas Phase Storage)"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Location = New System.Drawing.Point(151, 328)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(542, 5)
        Me.Panel3.TabIndex = 261
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(60, 355)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(226, 12)
        Me.Label154.TabIndex = 260
        Me.Label154.Text = "(Condense to liquid phase at higher storage pressures)"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(111, 339)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(167, 16)
        Me.Label153.TabIndex = 259
        Me.Label153.Text = "Not Typically Used for:"
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = CType(resources.GetObject("PictureBox32.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox32.Location = New System.Drawing.Point(394, 22)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox32.TabIndex = 253
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImage = CType(resources.GetObject("PictureBox33.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox33.Location = New System.Drawing.Point(192, 22)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox33.TabIndex = 250
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImage = CType(resources.GetObject("PictureBox34.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox34.Location = New System.Drawing.Point(258, 22)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox34.TabIndex = 251
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImage = CType(resources.GetObject("PictureBox35.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox35.Location = New System.Drawing.Point(326, 22)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox35.TabIndex = 252
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = CType(resources.GetObject("PictureBox36.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox36.Location = New System.Drawing.Point(462, 22)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox36.TabIndex = 254
        Me.PictureBox36.TabStop = False
    End Sub

#End Region

End Class
