' Holds part of the form's control fields and its two File-style menu actions. The Friend
' WithEvents fields carry the labels, text boxes, track bars, group boxes, panels, tab pages,
' buttons and a picture box, so other code in the assembly can reach them and Handles clauses can
' bind to their events. The print handler sets margins and orientation on the PrintForm1 component
' and then prints in one call sequence. The exit handler simply closes the form.
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, any handler declared with a Handles clause on one of
    ''' them is attached to whichever control is currently assigned to the field. Assigning a new
    ''' control detaches the handler from the old one and attaches it to the new one.
    ''' </summary>
    Friend WithEvents Label889 As System.Windows.Forms.Label
    Friend WithEvents Label890 As System.Windows.Forms.Label
    Friend WithEvents Label891 As System.Windows.Forms.Label
    Friend WithEvents Label892 As System.Windows.Forms.Label
    Friend WithEvents TrackBar28 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox108 As System.Windows.Forms.GroupBox
    Friend WithEvents Label893 As System.Windows.Forms.Label
    Friend WithEvents Label894 As System.Windows.Forms.Label
    Friend WithEvents Label895 As System.Windows.Forms.Label
    Friend WithEvents Label896 As System.Windows.Forms.Label
    Friend WithEvents TextBox691 As System.Windows.Forms.TextBox
    Friend WithEvents Label897 As System.Windows.Forms.Label
    Friend WithEvents Label898 As System.Windows.Forms.Label
    Friend WithEvents Label899 As System.Windows.Forms.Label
    Friend WithEvents Label900 As System.Windows.Forms.Label
    Friend WithEvents TrackBar29 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox109 As System.Windows.Forms.GroupBox
    Friend WithEvents Label901 As System.Windows.Forms.Label
    Friend WithEvents Label902 As System.Windows.Forms.Label
    Friend WithEvents Label903 As System.Windows.Forms.Label
    Friend WithEvents Label904 As System.Windows.Forms.Label
    Friend WithEvents Label905 As System.Windows.Forms.Label
    Friend WithEvents Label906 As System.Windows.Forms.Label
    Friend WithEvents Label907 As System.Windows.Forms.Label
    Friend WithEvents TextBox692 As System.Windows.Forms.TextBox
    Friend WithEvents Label908 As System.Windows.Forms.Label
    Friend WithEvents Label909 As System.Windows.Forms.Label
    Friend WithEvents Label910 As System.Windows.Forms.Label
    Friend WithEvents TrackBar30 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox110 As System.Windows.Forms.GroupBox
    Friend WithEvents Label916 As System.Windows.Forms.Label
    Friend WithEvents TextBox696 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox697 As System.Windows.Forms.TextBox
    Friend WithEvents Label917 As System.Windows.Forms.Label
    Friend WithEvents Label911 As System.Windows.Forms.Label
    Friend WithEvents TextBox693 As System.Windows.Forms.TextBox
    Friend WithEvents Label912 As System.Windows.Forms.Label
    Friend WithEvents Label913 As System.Windows.Forms.Label
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Label914 As System.Windows.Forms.Label
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents TextBox694 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox695 As System.Windows.Forms.TextBox
    Friend WithEvents Label915 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label921 As System.Windows.Forms.Label
    Friend WithEvents Label920 As System.Windows.Forms.Label
    Friend WithEvents Label919 As System.Windows.Forms.Label
    Friend WithEvents Label918 As System.Windows.Forms.Label
    Friend WithEvents Label922 As System.Windows.Forms.Label
    Friend WithEvents TabControl13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage59 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage60 As System.Windows.Forms.TabPage
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
    Friend WithEvents Label923 As System.Windows.Forms.Label
    Friend WithEvents Label924 As System.Windows.Forms.Label
    Friend WithEvents Label927 As System.Windows.Forms.Label
    Friend WithEvents Label926 As System.Windows.Forms.Label
    Friend WithEvents Label925 As System.Windows.Forms.Label
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Label929 As System.Windows.Forms.Label
    Friend WithEvents Label928 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declared WithEvents like the other fields, so a Handles clause elsewhere in the class can
    ''' bind to this menu item's Click event.
    ''' </summary>
    Friend WithEvents ApplyPermanentLicenseeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Runs on every Click of the print menu item. The page settings are reapplied before each
    ''' print, so every job uses them even if something else changed them in between.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' The Margins constructor takes left, right, top and bottom in hundredths of an inch, so
        ' 20 on each side gives a 0.2 inch margin all round.
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        ' Landscape is set on the printer's default page settings, so the printed page is wider
        ' than it is tall.
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        ' Print must come after the two settings above. Any settings changed after this call would
        ' not affect this print job.
        Me.PrintForm1.Print()
    End Sub

    ''' <summary>
    ''' Close raises the FormClosing event, where a handler can cancel the close. If it is not
    ''' cancelled, FormClosed follows and the form is disposed when it was shown modelessly.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
