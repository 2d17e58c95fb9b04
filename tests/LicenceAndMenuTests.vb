Public Class LicenceAndMenuTests
    Implements IDisposable

    Private ReadOnly dataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TerraCuro1.xml")

    Public Sub New()
        ' File.Delete does nothing when the file is absent, so a first run needs no setup.
        IO.File.Delete(dataFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(dataFile)
    End Sub

    ''' <summary>
    ''' Reads the stored keys through a new table adapter, so it sees what reached the store rather
    ''' than a table held by a form.
    ''' </summary>
    Private Function StoredKeys() As String()
        Dim table As DataSet1.LicenseDataTable = New DataSet1().License
        Call New DataSet1TableAdapters.LicenseTableAdapter().Fill(table)
        Return table.Rows.Cast(Of Data.DataRow)().Select(Function(row) CStr(row("LicenseKey"))).ToArray()
    End Function

    <Fact>
    Public Sub KeyEntryStoresALongKeyOnly()
        ' An empty key and a 29-character key are both refused: the dialog still closes, yet
        ' nothing is stored, so 30 characters is the shortest key kept.
        For Each rejected In {"", New String("K"c, 29)}
            Dim refused As New frmLicenseKey
            refused.LicenseKeyTextBox.Text = rejected
            Click(refused.btnInsertKey)
            Assert.True(refused.IsDisposed)
        Next
        Assert.Empty(StoredKeys())

        Dim key As String = New String("K"c, 30)
        Dim dialog As New frmLicenseKey
        dialog.LicenseKeyTextBox.Text = key
        Click(dialog.btnInsertKey)
        Assert.True(dialog.IsDisposed)
        ' Exactly one row holds the 30-character key.
        Assert.Equal(New String() {key}, StoredKeys())
    End Sub

    <Fact>
    Public Sub StoredKeyIsRefused()
        Dim key As String = New String("A"c, 40)
        ' Stores the key directly, as the key dialog would, before the check reads it back.
        Call New DataSet1TableAdapters.LicenseTableAdapter().Insert(key)
        ' Read back as CheckLicense does: the last row read sets mLicenseKey.
        mLicenseKey = StoredKeys().Last()
        Using form As New Form1StartForm
            Dim valid As Boolean = True
            Dim shown = Answering(Sub() valid = CBool(CallPrivate(form, "ValidateLicense")))
            Assert.False(valid)
            Assert.Equal("The License Key is not valid.", shown.Single().Text)
        End Using
        ' The refused check leaves mLicenseKey as it was set above.
        Assert.Equal(key, mLicenseKey)
    End Sub

    <Fact>
    Public Sub StatusFlagsAreBitTests()
        Using form As New Form1StartForm
            ' 6 has the 4 bit set and not the 8 bit, which decides these first two results.
            Assert.True(CBool(CallPrivate(form, "IsTrue", 6, 4)))
            Assert.False(CBool(CallPrivate(form, "IsTrue", 6, 8)))
            ' A status of 0 matches every flag, so ValidateLicense rejects it.
            Assert.True(CBool(CallPrivate(form, "IsTrue", 0, 8)))
        End Using
    End Sub

    <Fact>
    Public Sub PrintFormPreviewsInLandscape()
        Using form As New Form1StartForm
            Dim shown = Answering(Sub() Click(form.PrintToolStripMenuItem))
            Assert.Equal("Print Preview", shown.Single().Caption)
            ' With no printer installed the page's getters refuse; its text still tells its settings.
            Dim page As String = form.PrintForm1.PrinterSettings.DefaultPageSettings.ToString()
            Assert.Contains("Landscape=True, Margins=[Margins Left=20 Right=20 Top=20 Bottom=20]", page)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAndNoKeepsTheFormOpen()
        Using form As New Form1StartForm
            ' Reading Handle creates the form's native window before the menu click.
            Dim handle As IntPtr = form.Handle
            ' The exit question is answered No, so the form stays undisposed.
            Dim shown = Answering(Sub() Click(form.ExitToolStripMenuItem), DialogResult.No)
            Assert.Equal("Exit", shown.Single().Caption)
            Assert.StartsWith("Are you ready to Exit", shown.Single().Text)
            Assert.False(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub SupportMenu()
        Using form As New Form1StartForm
            Dim shown = Answering(Sub()
                                      Click(form.DisclaimerToolStripMenuItem)
                                      Click(form.VersionToolStripMenuItem)
                                      Click(form.LicenseToolStripMenuItem)
                                  End Sub, DialogResult.OK, DialogResult.OK, New Action(Of Form)(Sub(eula) Click(CType(eula, frmEULA1).Button1)))
            Assert.Contains("software should be used for estimation and support purposes only", shown(0).Text)
            Assert.Contains("Version 1.1", shown(1).Text)
            Assert.EndsWith("End User License Agreement", shown(2).Caption)
            ' Exactly three windows opened, one for each menu item.
            Assert.Equal(3, shown.Count)

            ' Mono hands no web address to a browser: Process.Start throws for one.
            Dim contact = Assert.Throws(Of TargetInvocationException)(Sub() Click(form.ContactFenbeZaSoftwareToolStripMenuItem))
            ' Reflection wraps the handler's exception in TargetInvocationException, so the
            ' Win32Exception is its inner exception.
            Assert.IsType(Of ComponentModel.Win32Exception)(contact.InnerException)
        End Using
    End Sub

End Class
