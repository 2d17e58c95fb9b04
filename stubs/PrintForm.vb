' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which is not to be had here.
' A printer is a device, so this is a plain stand-in: Print draws the form into a bitmap and, for
' PrintAction.PrintToPreview, shows that image in a plain preview window. The printer settings are
' kept in a PrintDocument, whose setter turns Nothing into new settings.
Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Private ReadOnly document As New PrintDocument

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As System.Windows.Forms.Form

        Public Property PrintAction As PrintAction

        Public Property PrintFileName As String

        Public Property PrinterSettings As PrinterSettings
            Get
                Return document.PrinterSettings
            End Get
            Set(ByVal value As PrinterSettings)
                document.PrinterSettings = value
            End Set
        End Property

        Public Sub Print()
            Dim image As New Bitmap(Form.Width, Form.Height)
            Form.DrawToBitmap(image, New Rectangle(0, 0, Form.Width, Form.Height))
            If PrintAction = PrintAction.PrintToPreview Then
                Using preview As New System.Windows.Forms.Form
                    preview.Text = "Print Preview"
                    preview.ClientSize = New Size(800, 600)
                    preview.Controls.Add(New PictureBox With {.Dock = DockStyle.Fill, .Image = image, .SizeMode = PictureBoxSizeMode.Zoom})
                    preview.ShowDialog()
                End Using
            End If
        End Sub

    End Class

End Namespace
