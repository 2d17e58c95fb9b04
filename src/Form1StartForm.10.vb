' Declares part of a form's control fields: text boxes, labels, a track bar, group boxes and
' picture boxes, each held as a Friend WithEvents reference. Because the class is partial and
' inherits Form, these declarations merge with the class's other parts at compile time. Nothing
' here creates, sizes or places any control, so each field stays Nothing until other code in the
' class assigns it.
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these references. Because
    ''' they are WithEvents, a Handles clause naming one of these fields attaches its handler to
    ''' whichever control the field currently holds. Assigning a different control moves those
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents TextBox295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox296 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox297 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The order of these fields has no effect on screen layout or tab order. Those come from each
    ''' control's Location, its parent container and its TabIndex.
    ''' </summary>
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels and text boxes are interleaved here, but a declaration does not tie a label to any
    ''' text box. Any pairing between them depends on where each control is placed at run time.
    ''' </summary>
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents TextBox331 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox332 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox333 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox334 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox335 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox336 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox337 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox338 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox339 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox340 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox341 As System.Windows.Forms.TextBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox328 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox329 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox330 As System.Windows.Forms.TextBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar keeps its Value within its Minimum to Maximum range and raises Scroll and
    ''' ValueChanged when it moves. A Handles clause on this field receives those events only once
    ''' the field holds a control.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container: controls added to its Controls collection are positioned relative
    ''' to it and move, hide or disable along with it.
    ''' </summary>
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox344 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox343 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Until these picture box fields are assigned, they hold Nothing. Setting Image or reading any
    ''' other member before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
End Class
