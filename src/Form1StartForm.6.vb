Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.SqlClient


Partial Public Class Form1StartForm

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()

        '  This method is required for Windows Forms designer support.
        '  Do not change the method contents inside the code editor. The Forms designer might
        '  not be able to load this method if it was changed manually.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1StartForm))
        Me.Label572.TabIndex = 221
        Me.Label572.Text = "Liquid CO2 (flashed)"
        Me.TextBox558.BackColor = System.Drawing.Color.Beige
        Me.TextBox558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox558.Location = New System.Drawing.Point(304, 276)
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.ReadOnly = True
        Me.TextBox558.Size = New System.Drawing.Size(85, 20)
        Me.TextBox558.TabIndex = 223
        Me.TextBox558.Text = "1.0"
        Me.TextBox558.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox559.BackColor = System.Drawing.Color.Beige
        Me.TextBox559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox559.Location = New System.Drawing.Point(391, 276)
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.ReadOnly = True
        Me.TextBox559.Size = New System.Drawing.Size(85, 20)
        Me.TextBox559.TabIndex = 224
        Me.TextBox559.Text = "54.1"
        Me.TextBox559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox560.BackColor = System.Drawing.Color.Beige
        Me.TextBox560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox560.Location = New System.Drawing.Point(478, 276)
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.ReadOnly = True
        Me.TextBox560.Size = New System.Drawing.Size(85, 20)
        Me.TextBox560.TabIndex = 225
        Me.TextBox560.Text = "14.3"
        Me.TextBox560.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox561.BackColor = System.Drawing.Color.Beige
        Me.TextBox561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox561.Location = New System.Drawing.Point(565, 276)
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.ReadOnly = True
        Me.TextBox561.Size = New System.Drawing.Size(85, 20)
        Me.TextBox561.TabIndex = 226
        Me.TextBox561.Text = "68.4"
        Me.TextBox561.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label573.Location = New System.Drawing.Point(119, 301)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(95, 13)
        Me.Label573.TabIndex = 227
        Me.Label573.Text = "Dry Ice CO2 (solid)"
        Me.TextBox562.BackColor = System.Drawing.Color.Beige
        Me.TextBox562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox562.Location = New System.Drawing.Point(304, 298)
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.ReadOnly = True
        Me.TextBox562.Size = New System.Drawing.Size(85, 20)
        Me.TextBox562.TabIndex = 229
        Me.TextBox562.Text = "1.0"
        Me.TextBox562.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox563.BackColor = System.Drawing.Color.Beige
        Me.TextBox563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox563.Location = New System.Drawing.Point(391, 298)
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.ReadOnly = True
        Me.TextBox563.Size = New System.Drawing.Size(85, 20)
        Me.TextBox563.TabIndex = 230
        Me.TextBox563.Text = "117.8"
        Me.TextBox563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox564.BackColor = System.Drawing.Color.Beige
        Me.TextBox564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox564.Location = New System.Drawing.Point(478, 298)
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.ReadOnly = True
        Me.TextBox564.Size = New System.Drawing.Size(85, 20)
        Me.TextBox564.TabIndex = 231
        Me.TextBox564.Text = "14.3"
        Me.TextBox564.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox565.BackColor = System.Drawing.Color.Beige
        Me.TextBox565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox565.Location = New System.Drawing.Point(565, 298)
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.ReadOnly = True
        Me.TextBox565.Size = New System.Drawing.Size(85, 20)
        Me.TextBox565.TabIndex = 232
        Me.TextBox565.Text = "132.1"
        Me.TextBox565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label574.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label574.Location = New System.Drawing.Point(136, 323)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(78, 13)
        Me.Label574.TabIndex = 233
        Me.Label574.Text = "Liquid Nitrogen"
        Me.TextBox566.BackColor = System.Drawing.Color.Beige
        Me.TextBox566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox566.Location = New System.Drawing.Point(304, 320)
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.ReadOnly = True
        Me.TextBox566.Size = New System.Drawing.Size(85, 20)
        Me.TextBox566.TabIndex = 235
        Me.TextBox566.Text = "1.0"
        Me.TextBox566.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox567.BackColor = System.Drawing.Color.Beige
        Me.TextBox567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox567.Location = New System.Drawing.Point(391, 320)
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.ReadOnly = True
        Me.TextBox567.Size = New System.Drawing.Size(85, 20)
        Me.TextBox567.TabIndex = 236
        Me.TextBox567.Text = "40.9"
        Me.TextBox567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox568.BackColor = System.Drawing.Color.Beige
        Me.TextBox568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox568.Location = New System.Drawing.Point(478, 320)
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.ReadOnly = True
        Me.TextBox568.Size = New System.Drawing.Size(85, 20)
        Me.TextBox568.TabIndex = 237
        Me.TextBox568.Text = "43.4"
        Me.TextBox568.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox569.BackColor = System.Drawing.Color.Beige
        Me.TextBox569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox569.Location = New System.Drawing.Point(565, 320)
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.ReadOnly = True
        Me.TextBox569.Size = New System.Drawing.Size(85, 20)
        Me.TextBox569.TabIndex = 238
        Me.TextBox569.Text = "84.3"
        Me.TextBox569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label559.AutoSize = True
        Me.Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.Maroon
        Me.Label559.Location = New System.Drawing.Point(582, 84)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(48, 13)
        Me.Label559.TabIndex = 214
        Me.Label559.Text = "(BTU/lb)"
        Me.Label560.AutoSize = True
        Me.Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.Maroon
        Me.Label560.Location = New System.Drawing.Point(577, 68)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(57, 13)
        Me.Label560.TabIndex = 213
        Me.Label560.Text = "Total Heat"
        Me.Label557.AutoSize = True
        Me.Label557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Maroon
        Me.Label557.Location = New System.Drawing.Point(495, 84)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(48, 13)
        Me.Label557.TabIndex = 212
        Me.Label557.Text = "(BTU/lb)"
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.Maroon
        Me.Label558.Location = New System.Drawing.Point(482, 68)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(73, 13)
        Me.Label558.TabIndex = 211
        Me.Label558.Text = "Sensible Heat"
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.Maroon
        Me.Label556.Location = New System.Drawing.Point(406, 84)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(48, 13)
        Me.Label556.TabIndex = 210
        Me.Label556.Text = "(BTU/lb)"
        Me.Label555.AutoSize = True
        Me.Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.Maroon
        Me.Label555.Location = New System.Drawing.Point(325, 84)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(37, 13)
        Me.Label555.TabIndex = 209
        Me.Label555.Text = "(PSIA)"
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.Maroon
        Me.Label554.Location = New System.Drawing.Point(240, 84)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(40, 13)
        Me.Label554.TabIndex = 208
        Me.Label554.Text = "(deg F)"
        Me.Label553.AutoSize = True
        Me.Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.Maroon
        Me.Label553.Location = New System.Drawing.Point(396, 68)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(63, 13)
        Me.Label553.TabIndex = 207
        Me.Label553.Text = "Latent Heat"
        Me.Label552.AutoSize = True
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.Maroon
        Me.Label552.Location = New System.Drawing.Point(319, 68)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(48, 13)
        Me.Label552.TabIndex = 206
        Me.Label552.Text = "Pressure"
        Me.Label551.AutoSize = True
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.Maroon
        Me.Label551.Location = New System.Drawing.Point(224, 68)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(67, 13)
        Me.Label551.TabIndex = 205
        Me.Label551.Text = "Temperature"
        Me.Label550.AutoSize = True
        Me.Label550.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label550.Location = New System.Drawing.Point(3, 3)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(137, 16)
        Me.Label550.TabIndex = 204
        Me.Label550.Text = "Refrigerant Values"
        Me.TextBox530.BackColor = System.Drawing.Color.Beige
        Me.TextBox530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox530.Location = New System.Drawing.Point(217, 101)
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.ReadOnly = True
        Me.TextBox530.Size = New System.Drawing.Size(85, 20)
        Me.TextBox530.TabIndex = 181
        Me.TextBox530.Text = "32"
        Me.TextBox530.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox531.BackColor = System.Drawing.Color.Beige
        Me.TextBox531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox531.Location = New System.Drawing.Point(217, 123)
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.ReadOnly = True
        Me.TextBox531.Size = New System.Drawing.Size(85, 20)
        Me.TextBox531.TabIndex = 187
        Me.TextBox531.Text = "-109"
        Me.TextBox531.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox532.BackColor = System.Drawing.Color.Beige
        Me.TextBox532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox532.Location = New System.Drawing.Point(217, 145)
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.ReadOnly = True
        Me.TextBox532.Size = New System.Drawing.Size(85, 20)
        Me.TextBox532.TabIndex = 193
        Me.TextBox532.Text = "-109"
        Me.TextBox532.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox533.BackColor = System.Drawing.Color.Beige
        Me.TextBox533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox533.Location = New System.Drawing.Point(217, 167)
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.ReadOnly = True
        Me.TextBox533.Size = New System.Drawing.Size(85, 20)
        Me.TextBox533.TabIndex = 199
        Me.TextBox533.Text = "-320"
        Me.TextBox533.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label546.AutoSize = True
        Me.Label546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.Maroon
        Me.Label546.Location = New System.Drawing.Point(161, 104)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(53, 13)
        Me.Label546.TabIndex = 180
        Me.Label546.Text = "Ice (H2O)"
        Me.TextBox534.BackColor = System.Drawing.Color.Beige
        Me.TextBox534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox534.Location = New System.Drawing.Point(304, 101)
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.ReadOnly = True
        Me.TextBox534.Size = New System.Drawing.Size(85, 20)
        Me.TextBox534.TabIndex = 182
        Me.TextBox534.Text = "14.7"
        Me.TextBox534.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox535.BackColor = System.Drawing.Color.Beige
        Me.TextBox535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox535.Location = New System.Drawing.Point(391, 101)
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.ReadOnly = True
        Me.TextBox535.Size = New System.Drawing.Size(85, 20)
        Me.TextBox535.TabIndex = 183
        Me.TextBox535.Text = "144.0"
        Me.TextBox535.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox536.BackColor = System.Drawing.Color.Beige
        Me.TextBox536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox536.Location = New System.Drawing.Point(478, 101)
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.ReadOnly = True
        Me.TextBox536.Size = New System.Drawing.Size(85, 20)
        Me.TextBox536.TabIndex = 184
        Me.TextBox536.Text = "8.0"
        Me.TextBox536.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox537.BackColor = System.Drawing.Color.Beige
        Me.TextBox537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox537.Location = New System.Drawing.Point(565, 101)
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.ReadOnly = True
        Me.TextBox537.Size = New System.Drawing.Size(85, 20)
        Me.TextBox537.TabIndex = 185
        Me.TextBox537.Text = "152.0"
        Me.TextBox537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label547.AutoSize = True
        Me.Label547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.Maroon
        Me.Label547.Location = New System.Drawing.Point(112, 126)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(102, 13)
        Me.Label547.TabIndex = 186
        Me.Label547.Text = "Liquid CO2 (flashed)"
        Me.TextBox538.BackColor = System.Drawing.Color.Beige
        Me.TextBox538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox538.Location = New System.Drawing.Point(304, 123)
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.ReadOnly = True
        Me.TextBox538.Size = New System.Drawing.Size(85, 20)
        Me.TextBox538.TabIndex = 188
        Me.TextBox538.Text = "14.7"
        Me.TextBox538.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox539.BackColor = System.Drawing.Color.Beige
        Me.TextBox539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox539.Location = New System.Drawing.Point(391, 123)
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.ReadOnly = True
        Me.TextBox539.Size = New System.Drawing.Size(85, 20)
        Me.TextBox539.TabIndex = 189
        Me.TextBox539.Text = "113.0"
        Me.TextBox539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox540.BackColor = System.Drawing.Color.Beige
        Me.TextBox540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox540.Location = New System.Drawing.Point(478, 123)
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.ReadOnly = True
        Me.TextBox540.Size = New System.Drawing.Size(85, 20)
        Me.TextBox540.TabIndex = 190
        Me.TextBox540.Text = "29.8"
        Me.TextBox540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox541.BackColor = System.Drawing.Color.Beige
        Me.TextBox541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox541.Location = New System.Drawing.Point(565, 123)
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.ReadOnly = True
        Me.TextBox541.Size = New System.Drawing.Size(85, 20)
        Me.TextBox541.TabIndex = 191
        Me.TextBox541.Text = "142.8"
        Me.TextBox541.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label548.AutoSize = True
        Me.Label548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.Maroon
        Me.Label548.Location = New System.Drawing.Point(119, 148)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(95, 13)
        Me.Label548.TabIndex = 192
        Me.Label548.Text = "Dry Ice CO2 (solid)"
        Me.TextBox542.BackColor = System.Drawing.Color.Beige
        Me.TextBox542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox542.Location = New System.Drawing.Point(304, 145)
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.ReadOnly = True
        Me.TextBox542.Size = New System.Drawing.Size(85, 20)
        Me.TextBox542.TabIndex = 194
        Me.TextBox542.Text = "14.7"
        Me.TextBox542.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox543.BackColor = System.Drawing.Color.Beige
        Me.TextBox543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox543.Location = New System.Drawing.Point(391, 145)
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.ReadOnly = True
        Me.TextBox543.Size = New System.Drawing.Size(85, 20)
        Me.TextBox543.TabIndex = 195
        Me.TextBox543.Text = "246.3"
        Me.TextBox543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox544.BackColor = System.Drawing.Color.Beige
        Me.TextBox544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox544.Location = New System.Drawing.Point(478, 145)
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.ReadOnly = True
        Me.TextBox544.Size = New System.Drawing.Size(85, 20)
        Me.TextBox544.TabIndex = 196
        Me.TextBox544.Text = "29.8"
        Me.TextBox544.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox545.BackColor = System.Drawing.Color.Beige
        Me.TextBox545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox545.Location = New System.Drawing.Point(565, 145)
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.ReadOnly = True
        Me.TextBox545.Size = New System.Drawing.Size(85, 20)
        Me.TextBox545.TabIndex = 197
        Me.TextBox545.Text = "276.1"
        Me.TextBox545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label549.AutoSize = True
        Me.Label549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.Maroon
        Me.Label549.Location = New System.Drawing.Point(136, 170)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(78, 13)
        Me.Label549.TabIndex = 198
        Me.Label549.Text = "Liquid Nitrogen"
        Me.TextBox546.BackColor = System.Drawing.Color.Beige
        Me.TextBox546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox546.Location = New System.Drawing.Point(304, 167)
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.ReadOnly = True
        Me.TextBox546.Size = New System.Drawing.Size(85, 20)
        Me.TextBox546.TabIndex = 200
        Me.TextBox546.Text = "14.7"
        Me.TextBox546.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox547.BackColor = System.Drawing.Color.Beige
        Me.TextBox547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox547.Location = New System.Drawing.Point(391, 167)
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.ReadOnly = True
        Me.TextBox547.Size = New System.Drawing.Size(85, 20)
        Me.TextBox547.TabIndex = 201
        Me.TextBox547.Text = "85.4"
        Me.TextBox547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox548.BackColor = System.Drawing.Color.Beige
        Me.TextBox548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox548.Location = New System.Drawing.Point(478, 167)
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.ReadOnly = True
        Me.TextBox548.Size = New System.Drawing.Size(85, 20)
        Me.TextBox548.TabIndex = 202
        Me.TextBox548.Text = "90.8"
        Me.TextBox548.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox549.BackColor = System.Drawing.Color.Beige
        Me.TextBox549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox549.Location = New System.Drawing.Point(565, 167)
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.ReadOnly = True
        Me.TextBox549.Size = New System.Drawing.Size(85, 20)
        Me.TextBox549.TabIndex = 203
        Me.TextBox549.Text = "176.2"
        Me.TextBox549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TabPage48.BackColor = System.Drawing.Color.White
        Me.TabPage48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage48.Controls.Add(Me.TextBox571)
        Me.TabPage48.Controls.Add(Me.TextBox572)
        Me.TabPage48.Controls.Add(Me.TextBox573)
        Me.TabPage48.Controls.Add(Me.TextBox574)
        Me.TabPage48.Controls.Add(Me.Label579)
        Me.TabPage48.Controls.Add(Me.Label580)
        Me.TabPage48.Controls.Add(Me.Label581)
        Me.TabPage48.Controls.Add(Me.Label582)
        Me.TabPage48.Controls.Add(Me.Button91)
        Me.TabPage48.Controls.Add(Me.Button92)
        Me.TabPage48.Controls.Add(Me.Label577)
        Me.TabPage48.Controls.Add(Me.GroupBox78)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(817, 419)
        Me.TabPage48.TabIndex = 2
        Me.TabPage48.Text = "Refrigerant Loading"
        Me.TextBox571.BackColor = System.Drawing.Color.Beige
        Me.TextBox571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox571.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox571.Location = New System.Drawing.Point(321, 172)
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.ReadOnly = True
        Me.TextBox571.Size = New System.Drawing.Size(299, 38)
        Me.TextBox571.TabIndex = 201
        Me.TextBox571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox572.BackColor = System.Drawing.Color.Beige
        Me.TextBox572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox572.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox572.Location = New System.Drawing.Point(321, 216)
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.ReadOnly = True
        Me.TextBox572.Size = New System.Drawing.Size(299, 38)
        Me.TextBox572.TabIndex = 203
        Me.TextBox572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox573.BackColor = System.Drawing.Color.Beige
        Me.TextBox573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox573.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox573.Location = New System.Drawing.Point(321, 260)
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.ReadOnly = True
        Me.TextBox573.Size = New System.Drawing.Size(299, 38)
        Me.TextBox573.TabIndex = 205
        Me.TextBox573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox574.BackColor = System.Drawing.Color.Beige
        Me.TextBox574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox574.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox574.Location = New System.Drawing.Point(321, 304)
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.ReadOnly = True
        Me.TextBox574.Size = New System.Drawing.Size(299, 38)
        Me.TextBox574.TabIndex = 207
        Me.TextBox574.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label579.AutoSize = True
        Me.Label579.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label579.ForeColor = System.Drawing.Color.Maroon
        Me.Label579.Location = New System.Drawing.Point(185, 175)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(132, 31)
        Me.Label579.TabIndex = 200
        Me.Label579.Text = "Ice (H2O)"
        Me.Label580.AutoSize = True
        Me.Label580.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label580.ForeColor = System.Drawing.Color.Maroon
        Me.Label580.Location = New System.Drawing.Point(55, 219)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(262, 31)
        Me.Label580.TabIndex = 202
        Me.Label580.Text = "Liquid CO2 (flashed)"
        Me.Label581.AutoSize = True
        Me.Label581.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.ForeColor = System.Drawing.Color.Maroon
        Me.Label581.Location = New System.Drawing.Point(72, 263)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(245, 31)
        Me.Label581.TabIndex = 204
        Me.Label581.Text = "Dry Ice CO2 (solid)"
        Me.Label582.AutoSize = True
        Me.Label582.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.ForeColor = System.Drawing.Color.Maroon
        Me.Label582.Location = New System.Drawing.Point(121, 307)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(196, 31)
        Me.Label582.TabIndex = 206
        Me.Label582.Text = "Liquid Nitrogen"
        Me.Button91.BackgroundImage = CType(resources.GetObject("Button91.BackgroundImage"), System.Drawing.Image)
        Me.Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.White
        Me.Button91.Location = New System.Drawing.Point(411, 361)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(127, 30)
        Me.Button91.TabIndex = 171
        Me.Button91.Text = "Clear / Reset"
        Me.Button91.UseVisualStyleBackColor = True
        Me.Button92.BackgroundImage = CType(resources.GetObject("Button92.BackgroundImage"), System.Drawing.Image)
        Me.Button92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.White
        Me.Button92.Location = New System.Drawing.Point(411, 124)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(127, 32)
        Me.Button92.TabIndex = 170
        Me.Button92.Text = "Run Calculation"
        Me.Button92.UseVisualStyleBackColor = True
        Me.Label577.AutoSize = True
        Me.Label577.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label577.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label577.Location = New System.Drawing.Point(3, 4)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(219, 16)
        Me.Label577.TabIndex = 169
        Me.Label577.Text = "Refrigerant Loading Calculator"
        Me.GroupBox78.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox78.Controls.Add(Me.Label589)
        Me.GroupBox78.Controls.Add(Me.Label588)
        Me.GroupBox78.Controls.Add(Me.Label587)
        Me.GroupBox78.Controls.Add(Me.TextBox575)
        Me.GroupBox78.Controls.Add(Me.Label578)
        Me.GroupBox78.Controls.Add(Me.GroupBox79)
        Me.GroupBox78.Controls.Add(Me.TextBox570)
        Me.GroupBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox78.ForeColor = System.Drawing.Color.Black
        Me.GroupBox78.Location = New System.Drawing.Point(4, 30)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Size = New System.Drawing.Size(804, 73)
        Me.GroupBox78.TabIndex = 168
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "INPUT"
        Me.Label589.AutoSize = True
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.ForeColor = System.Drawing.Color.Maroon
        Me.Label589.Location = New System.Drawing.Point(257, 55)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(201, 12)
        Me.Label589.TabIndex = 28
        Me.Label589.Text = "For lbs select BTU/lb, or for kg select kJ/kg in #3"
        Me.Label588.AutoSize = True
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.ForeColor = System.Drawing.Color.Maroon
        Me.Label588.Location = New System.Drawing.Point(11, 56)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(214, 12)
        Me.Label588.TabIndex = 27
        Me.Label588.Text = "For BTU's select BTU/lb, or for kJ select kJ/kg in #3"
        Me.Label587.AutoSize = True
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(210, 16)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(276, 15)
        Me.Label587.TabIndex = 26
        Me.Label587.Text = "2) Enter the Weight of Material to be Refrigerated:"
        Me.TextBox575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox575.Location = New System.Drawing.Point(277, 34)
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.Size = New System.Drawing.Size(143, 20)
        Me.TextBox575.TabIndex = 25
        Me.Label578.AutoSize = True
        Me.Label578.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label578.Location = New System.Drawing.Point(3, 16)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(201, 15)
        Me.Label578.TabIndex = 19
        Me.Label578.Text = "1) Enter a Heat Quantity to Remove:"
        Me.GroupBox79.BackColor = System.Drawing.Color.White
        Me.GroupBox79.Controls.Add(Me.RadioButton169)
        Me.GroupBox79.Controls.Add(Me.RadioButton175)
        Me.GroupBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox79.Location = New System.Drawing.Point(502, 8)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(296, 59)
        Me.GroupBox79.TabIndex = 24
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "3) Select Unit of Measurement for the Input Value:"
        Me.RadioButton169.AutoSize = True
        Me.RadioButton169.ForeColor = System.Drawing.Color.Green
        Me.RadioButton169.Location = New System.Drawing.Point(142, 25)
        Me.RadioButton169.Name = "RadioButton169"
        Me.RadioButton169.Size = New System.Drawing.Size(59, 19)
        Me.RadioButton169.TabIndex = 4
        Me.RadioButton169.Text = "kJ / kg"
        Me.RadioButton169.UseVisualStyleBackColor = True
        Me.RadioButton175.AutoSize = True
        Me.RadioButton175.Checked = True
        Me.RadioButton175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton175.Location = New System.Drawing.Point(45, 25)
        Me.RadioButton175.Name = "RadioButton175"
        Me.RadioButton175.Size = New System.Drawing.Size(68, 19)
        Me.RadioButton175.TabIndex = 0
        Me.RadioButton175.TabStop = True
        Me.RadioButton175.Text = "BTU / lb"
        Me.RadioButton175.UseVisualStyleBackColor = True
        Me.TextBox570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox570.Location = New System.Drawing.Point(35, 33)
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.Size = New System.Drawing.Size(143, 20)
        Me.TextBox570.TabIndex = 18
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Navy
        Me.Label107.Location = New System.Drawing.Point(3, 3)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(114, 20)
        Me.Label107.TabIndex = 22
        Me.Label107.Text = "Refrigeration"
        Me.TabPage20.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage20.Controls.Add(Me.TabControl9)
        Me.TabPage20.Controls.Add(Me.Label612)
        Me.TabPage20.Controls.Add(Me.Label108)
        Me.TabPage20.Location = New System.Drawing.Point(4, 40)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(855, 509)
        Me.TabPage20.TabIndex = 17
        Me.TabPage20.Text = "Combustion"
        Me.TabControl9.Controls.Add(Me.TabPage23)
        Me.TabControl9.Location = New System.Drawing.Point(20, 78)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(811, 397)
        Me.TabControl9.TabIndex = 351
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage23.Controls.Add(Me.TextBox639)
        Me.TabPage23.Controls.Add(Me.TextBox638)
        Me.TabPage23.Controls.Add(Me.Label608)
        Me.TabPage23.Controls.Add(Me.TextBox637)
        Me.TabPage23.Controls.Add(Me.Label609)
        Me.TabPage23.Controls.Add(Me.TextBox636)
        Me.TabPage23.Controls.Add(Me.Label610)
        Me.TabPage23.Controls.Add(Me.Label597)
        Me.TabPage23.Controls.Add(Me.Label611)
        Me.TabPage23.Controls.Add(Me.TextBox635)
        Me.TabPage23.Controls.Add(Me.Label606)
        Me.TabPage23.Controls.Add(Me.TextBox634)
        Me.TabPage23.Controls.Add(Me.Label607)
        Me.TabPage23.Controls.Add(Me.TextBox633)
        Me.TabPage23.Controls.Add(Me.Label604)
        Me.TabPage23.Controls.Add(Me.TextBox632)
        Me.TabPage23.Controls.Add(Me.Label605)
        Me.TabPage23.Controls.Add(Me.TextBox631)
        Me.TabPage23.Controls.Add(Me.Label602)
        Me.TabPage23.Controls.Add(Me.TextBox630)
        Me.TabPage23.Controls.Add(Me.Label603)
        Me.TabPage23.Controls.Add(Me.TextBox629)
        Me.TabPage23.Controls.Add(Me.Label601)
        Me.TabPage23.Controls.Add(Me.TextBox628)
        Me.TabPage23.Controls.Add(Me.Label600)
        Me.TabPage23.Controls.Add(Me.Label596)
        Me.TabPage23.Controls.Add(Me.Label599)
        Me.TabPage23.Controls.Add(Me.TextBox627)
        Me.TabPage23.Controls.Add(Me.Label598)
        Me.TabPage23.Controls.Add(Me.TextBox626)
        Me.TabPage23.Controls.Add(Me.TextBox576)
        Me.TabPage23.Controls.Add(Me.TextBox625)
        Me.TabPage23.Controls.Add(Me.TextBox577)
        Me.TabPage23.Controls.Add(Me.TextBox624)
        Me.TabPage23.Controls.Add(Me.TextBox578)
        Me.TabPage23.Controls.Add(Me.TextBox623)
        Me.TabPage23.Controls.Add(Me.TextBox579)
        Me.TabPage23.Controls.Add(Me.TextBox622)
        Me.TabPage23.Controls.Add(Me.TextBox580)
        Me.TabPage23.Controls.Add(Me.Label595)
        Me.TabPage23.Controls.Add(Me.TextBox581)
        Me.TabPage23.Controls.Add(Me.TextBox621)
        Me.TabPage23.Controls.Add(Me.TextBox582)
        Me.TabPage23.Controls.Add(Me.TextBox620)
        Me.TabPage23.Controls.Add(Me.TextBox583)
        Me.TabPage23.Controls.Add(Me.TextBox619)
        Me.TabPage23.Controls.Add(Me.Label590)
        Me.TabPage23.Controls.Add(Me.TextBox618)
        Me.TabPage23.Controls.Add(Me.TextBox584)
        Me.TabPage23.Controls.Add(Me.TextBox617)
        Me.TabPage23.Controls.Add(Me.TextBox585)
        Me.TabPage23.Controls.Add(Me.TextBox616)
        Me.TabPage23.Controls.Add(Me.TextBox586)
        Me.TabPage23.Controls.Add(Me.Label594)
        Me.TabPage23.Controls.Add(Me.TextBox587)
        Me.TabPage23.Controls.Add(Me.TextBox615)
        Me.TabPage23.Controls.Add(Me.TextBox588)
        Me.TabPage23.Controls.Add(Me.TextBox614)
        Me.TabPage23.Controls.Add(Me.TextBox589)
        Me.TabPage23.Controls.Add(Me.TextBox613)
        Me.TabPage23.Controls.Add(Me.TextBox590)
        Me.TabPage23.Controls.Add(Me.TextBox612)
        Me.TabPage23.Controls.Add(Me.TextBox591)
        Me.TabPage23.Controls.Add(Me.TextBox611)
        Me.TabPage23.Controls.Add(Me.Label591)
        Me.TabPage23.Controls.Add(Me.TextBox610)
        Me.TabPage23.Controls.Add(Me.TextBox592)
        Me.TabPage23.Controls.Add(Me.Label593)
        Me.TabPage23.Controls.Add(Me.TextBox593)
        Me.TabPage23.Controls.Add(Me.TextBox609)
        Me.TabPage23.Controls.Add(Me.TextBox594)
        Me.TabPage23.Controls.Add(Me.TextBox608)
        Me.TabPage23.Controls.Add(Me.TextBox595)
        Me.TabPage23.Controls.Add(Me.TextBox607)
        Me.TabPage23.Controls.Add(Me.TextBox596)
        Me.TabPage23.Controls.Add(Me.TextBox606)
        Me.TabPage23.Controls.Add(Me.TextBox597)
        Me.TabPage23.Controls.Add(Me.TextBox605)
        Me.TabPage23.Controls.Add(Me.TextBox598)
        Me.TabPage23.Controls.Add(Me.TextBox604)
        Me.TabPage23.Controls.Add(Me.TextBox599)
        Me.TabPage23.Controls.Add(Me.TextBox603)
        Me.TabPage23.Controls.Add(Me.TextBox600)
        Me.TabPage23.Controls.Add(Me.TextBox602)
        Me.TabPage23.Controls.Add(Me.TextBox601)
        Me.TabPage23.Controls.Add(Me.Label592)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(803, 371)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Common Gases Combustion Data"
        Me.TextBox639.BackColor = System.Drawing.Color.Beige
        Me.TextBox639.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox639.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox639.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox639.Location = New System.Drawing.Point(294, 262)
        Me.TextBox639.Name = "TextBox639"
        Me.TextBox639.ReadOnly = True
        Me.TextBox639.Size = New System.Drawing.Size(65, 20)
        Me.TextBox639.TabIndex = 323
        Me.TextBox639.Text = "21,500"
        Me.TextBox639.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox638.BackColor = System.Drawing.Color.Beige
        Me.TextBox638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox638.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox638.Location = New System.Drawing.Point(226, 262)
        Me.TextBox638.Name = "TextBox638"
        Me.TextBox638.ReadOnly = True
        Me.TextBox638.Size = New System.Drawing.Size(65, 20)
        Me.TextBox638.TabIndex = 322
        Me.TextBox638.Text = "26.038"
        Me.TextBox638.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label608.AutoSize = True

    End Sub

End Class
