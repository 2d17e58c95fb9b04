' Declares the controls of the start form as fields: repeated sets of buttons, text boxes, labels,
' panels and group boxes holding radio button pairs. Each field is Friend WithEvents, so code
' anywhere in the assembly can reach it, and event handlers can attach to it with Handles clauses.
' A declaration alone leaves each field Nothing until an instance is assigned to it.
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Under WithEvents, assigning a new TextBox to this field moves its Handles-bound event
    ''' handlers from the old instance to the new one. Assigning Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents TextBox506 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox507 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox508 As System.Windows.Forms.TextBox
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox509 As System.Windows.Forms.TextBox
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Button72 As System.Windows.Forms.Button
    ''' <summary>
    ''' If RadioButton140 and RadioButton141 are placed inside this group box, WinForms lets only
    ''' one of them be checked at a time. Radio buttons in a different container form a separate
    ''' exclusive set.
    ''' </summary>
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton140 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton141 As System.Windows.Forms.RadioButton
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton142 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton143 As System.Windows.Forms.RadioButton
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents GroupBox63 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The set of controls repeats here with new numbers: a button, three text boxes, a label, a
    ''' panel and a fourth text box. Handlers for each set must name that set's own fields.
    ''' </summary>
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents TextBox510 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox511 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox512 As System.Windows.Forms.TextBox
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TextBox513 As System.Windows.Forms.TextBox
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Button74 As System.Windows.Forms.Button
    ''' <summary>
    ''' Like the other group boxes, this one pairs with the two radio buttons declared after it.
    ''' Those radio buttons are exclusive only while they share this parent.
    ''' </summary>
    Friend WithEvents GroupBox64 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton144 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton145 As System.Windows.Forms.RadioButton
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents GroupBox65 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton146 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton147 As System.Windows.Forms.RadioButton
    Friend WithEvents Label486 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label477 is declared here, away from the other labels numbered near it. Code should refer to
    ''' it by name, not by where it appears in this list.
    ''' </summary>
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents GroupBox66 As System.Windows.Forms.GroupBox
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents TextBox514 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox515 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox516 As System.Windows.Forms.TextBox
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox517 As System.Windows.Forms.TextBox
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents GroupBox67 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton148 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton149 As System.Windows.Forms.RadioButton
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents GroupBox68 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton150 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton151 As System.Windows.Forms.RadioButton
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents GroupBox69 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Button77 opens the final set of controls in this class, which follows the same pattern as
    ''' the sets above it.
    ''' </summary>
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents TextBox518 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox519 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox520 As System.Windows.Forms.TextBox
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox521 As System.Windows.Forms.TextBox
    Friend WithEvents Label494 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every field above, Label495 raises no events until a control instance has been assigned
    ''' to it.
    ''' </summary>
    Friend WithEvents Label495 As System.Windows.Forms.Label
End Class
