''' <summary>
''' Clicking btnInsertKey fills the License table through LicenseTableAdapter, then inserts the text
''' box value only when it is non-empty and at least 30 characters long; shorter keys are not
''' stored. Whether or not anything throws, the form closes.
''' </summary>
Public Class frmLicenseKey

    Private Sub LicenseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmLicenseKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnInsertKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertKey.Click
        Try
            LicenseTableAdapter.Fill(Me.DataSet1.License)
            Dim LicenseKey As String = LicenseKeyTextBox.Text
            If LicenseKey = String.Empty Then
            ElseIf LicenseKey.Length < 30 Then
            Else
                LicenseTableAdapter.Insert(LicenseKey)
            End If
        Catch
            Me.Close()
        End Try
        Me.Close()

    End Sub
End Class
