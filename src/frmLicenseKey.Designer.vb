<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicenseKey
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim LicenseKeyLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicenseKey))
        Me.DataSet1 = New IndustrialGases1.DataSet1
        Me.LicenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenseTableAdapter = New IndustrialGases1.DataSet1TableAdapters.LicenseTableAdapter
        Me.LicenseKeyTextBox = New System.Windows.Forms.TextBox
        Me.btnInsertKey = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        LicenseKeyLabel = New System.Windows.Forms.Label
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LicenseKeyLabel
        '
        LicenseKeyLabel.AutoSize = True
        LicenseKeyLabel.Location = New System.Drawing.Point(10, 150)
        LicenseKeyLabel.Name = "LicenseKeyLabel"
        LicenseKeyLabel.Size = New System.Drawing.Size(68, 13)
        LicenseKeyLabel.TabIndex = 1
        LicenseKeyLabel.Text = "License Key:"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LicenseBindingSource
        '
        Me.LicenseBindingSource.DataMember = "License"
        Me.LicenseBindingSource.DataSource = Me.DataSet1
        '
        'LicenseTableAdapter
        '
        Me.LicenseTableAdapter.ClearBeforeFill = True
        '
        'LicenseKeyTextBox
        '
        Me.LicenseKeyTextBox.Location = New System.Drawing.Point(84, 148)
        Me.LicenseKeyTextBox.Name = "LicenseKeyTextBox"
        Me.LicenseKeyTextBox.Size = New System.Drawing.Size(286, 20)
        Me.LicenseKeyTextBox.TabIndex = 2
        '
        'btnInsertKey
        '
        Me.btnInsertKey.Location = New System.Drawing.Point(123, 183)
        Me.btnInsertKey.Name = "btnInsertKey"
        Me.btnInsertKey.Size = New System.Drawing.Size(171, 23)
        Me.btnInsertKey.TabIndex = 3
        Me.btnInsertKey.Text = "Apply My License Key"
        Me.btnInsertKey.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 10)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(386, 64)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(331, 183)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 68)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(8, 80)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(386, 64)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Text = "If you have a short-term ""Trial Version"" License Key, you may enter here as well. " & _
            " You will be asked if you wish to enter a permanent License Key each time you st" & _
            "art Industrial Gases Desktop.  "
        '
        'frmLicenseKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 253)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnInsertKey)
        Me.Controls.Add(LicenseKeyLabel)
        Me.Controls.Add(Me.LicenseKeyTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLicenseKey"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enter Your Industrial Gases Desktop License Key"
        Me.TopMost = True
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As IndustrialGases1.DataSet1
    Friend WithEvents LicenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LicenseTableAdapter As IndustrialGases1.DataSet1TableAdapters.LicenseTableAdapter
    Friend WithEvents LicenseKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnInsertKey As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
