' Declares a further set of controls for the start form as Friend WithEvents fields: text boxes,
' labels, buttons, group boxes, radio buttons and tab pages. Each field only holds a reference and
' stays Nothing until a control object is assigned to it. Any code that touches a control must
' therefore run after that assignment. Because the fields are Friend, code anywhere in the same
' assembly can read and change these controls, so renaming one breaks every such use.
Imports QlmLicenseLib
Imports System.Xml                    ' To create, 'Add Reference, .Net, 'System.Xml'.
Imports System.Data.SqlClient         ' To create, 'Add Reference, .Net, 'System.Data'.


Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents ties event handlers declared with a Handles clause to whatever object the field
    ''' currently holds. Assigning a new control detaches those handlers from the old one and
    ''' attaches them to the new one. Setting the field to Nothing unhooks them.
    ''' </summary>
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents TextBox409 As System.Windows.Forms.TextBox
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents TextBox410 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A handler written as Handles Button43.Click compiles only while this field keeps its
    ''' WithEvents modifier.
    ''' </summary>
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label294 As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons clear each other automatically only when they share the same parent control.
    ''' Which group box they fall under is decided by the container they are added to, not by the
    ''' order of these declarations.
    ''' </summary>
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox411 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A tab page appears only after it is added to a TabControl's TabPages collection. Its
    ''' controls are shown only while that page is the selected tab.
    ''' </summary>
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox414 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox415 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox412 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox413 As System.Windows.Forms.TextBox
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other buttons here, its click handling can be bound with a Handles clause because
    ''' the field is declared WithEvents.
    ''' </summary>
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label299 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two group boxes serve as separate containers, so radio buttons placed in one form a
    ''' choice that is independent of radio buttons in the other.
    ''' </summary>
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents TextBox416 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A second tab page follows the same rule: its controls stay hidden until the page is part of
    ''' a TabControl and selected.
    ''' </summary>
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox417 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox419 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox420 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox418 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox421 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox422 As System.Windows.Forms.TextBox
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Reading Checked on this or any radio button before the control is assigned throws a
    ''' NullReferenceException, since the field is still Nothing.
    ''' </summary>
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
#End Region

End Class
