Partial Class Form1StartForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents TextBox495 As System.Windows.Forms.TextBox
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents TextBox496 As System.Windows.Forms.TextBox
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents TextBox497 As System.Windows.Forms.TextBox
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents TextBox486 As System.Windows.Forms.TextBox
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents TextBox487 As System.Windows.Forms.TextBox
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents TextBox482 As System.Windows.Forms.TextBox
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents TextBox483 As System.Windows.Forms.TextBox
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents TextBox484 As System.Windows.Forms.TextBox
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents TextBox485 As System.Windows.Forms.TextBox
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents TextBox480 As System.Windows.Forms.TextBox
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents TextBox481 As System.Windows.Forms.TextBox
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents TextBox479 As System.Windows.Forms.TextBox
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox498 As System.Windows.Forms.TextBox
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents TextBox500 As System.Windows.Forms.TextBox
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents TextBox499 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton133 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton132 As System.Windows.Forms.RadioButton
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton134 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton135 As System.Windows.Forms.RadioButton
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents TextBox501 As System.Windows.Forms.TextBox
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox503 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox504 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox505 As System.Windows.Forms.TextBox
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox502 As System.Windows.Forms.TextBox
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents Label471 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton136 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton137 As System.Windows.Forms.RadioButton
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton138 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton139 As System.Windows.Forms.RadioButton
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents Button71 As System.Windows.Forms.Button
#End Region

End Class
