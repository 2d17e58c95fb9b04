' Stand-in for the commercial licence library InteractiveStudios.QlmLicenseLib, which no registry
' serves. It stands for a licence check and always refuses: whatever the key, ValidateLicense
' answers that it is not valid and GetStatus gives status 8, which the program maps to rejection.
Namespace InteractiveStudios.QlmLicenseLib

    Public Class QlmLicense

        Private Const InvalidStatus As Integer = 8

        Public Sub DefineProduct(ByVal productId As Integer, ByVal productName As String, ByVal majorVersion As Integer, ByVal minorVersion As Integer, ByVal encryptionKey As String, ByVal productGuid As String)
        End Sub

        Public Function ValidateLicense(ByVal licenseKey As String) As String
            Return "The License Key is not valid."
        End Function

        Public Function GetStatus() As Integer
            Return InvalidStatus
        End Function

    End Class

End Namespace
