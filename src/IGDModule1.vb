''' <summary>
''' Declares one program-wide string, mLicenseKey; this module never assigns or reads it.
''' </summary>
Module IGDModule1
    Public mLicenseKey As String


End Module
