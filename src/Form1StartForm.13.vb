' Declares form-level references to buttons, group boxes, radio buttons, labels, panels, picture
' boxes, a text box and two track bars, each as a Friend WithEvents field so that any code in the
' assembly can reach it and handlers declared with Handles in this class can attach to its events.
Imports System.Math
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each field starts as Nothing and holds no control until something assigns it, so reading a
    ''' property such as Text or Checked on one before that assignment throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents GroupBox70 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a different control instance to one
    ''' of them moves every Handles-bound handler from the old instance to the new one, and
    ''' assigning Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents RadioButton152 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton153 As System.Windows.Forms.RadioButton
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents GroupBox71 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton154 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton155 As System.Windows.Forms.RadioButton
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents RadioButton157 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton156 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton158 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton159 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Panels and group boxes hold controls only through their own Controls collections, and these
    ''' fields only keep references, so declaring a radio button here does not place it inside any
    ''' container or group it with other radio buttons.
    ''' </summary>
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton160 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton161 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton162 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton163 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton166 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton167 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton164 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton165 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A picture box whose Image is Nothing is drawn blank without raising an error, so these boxes
    ''' show nothing until an image is given to them.
    ''' </summary>
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents GroupBox72 As System.Windows.Forms.GroupBox
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents GroupBox73 As System.Windows.Forms.GroupBox
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents GroupBox74 As System.Windows.Forms.GroupBox
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    ''' <summary>
    ''' A track bar keeps Value between Minimum and Maximum and throws ArgumentOutOfRangeException
    ''' when code assigns a value outside that range, so any code writing to TrackBar3 or TrackBar4
    ''' must stay inside the configured bounds.
    ''' </summary>
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label523 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox522.Text returns an empty string rather than Nothing when the box is empty, so code
    ''' that parses it as a number must handle empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TextBox522 As System.Windows.Forms.TextBox
    Friend WithEvents Label528 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents Label527 As System.Windows.Forms.Label
End Class
