' Declares controls of Form1StartForm as fields: labels, track bars, text boxes, picture boxes, a
' tab control with two tab pages, and three group boxes. Each field is declared WithEvents, so any
' method whose Handles clause names it is attached to that control's events. Assigning a different
' control to the field moves those handlers from the old control to the new one. Declaring a field
' creates no control: each field holds Nothing until it is assigned, and using it earlier raises
' NullReferenceException.
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports QlmLicenseLib
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only from this
    ''' class.
    ''' </summary>
    Friend WithEvents Label851 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar keeps Value between Minimum and Maximum, and setting Value outside that range
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar26 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox686 As System.Windows.Forms.TextBox
    Friend WithEvents Label852 As System.Windows.Forms.Label
    Friend WithEvents Label854 As System.Windows.Forms.Label
    Friend WithEvents Label857 As System.Windows.Forms.Label
    Friend WithEvents Label856 As System.Windows.Forms.Label
    Friend WithEvents Label855 As System.Windows.Forms.Label
    Friend WithEvents Label834 As System.Windows.Forms.Label
    Friend WithEvents Label833 As System.Windows.Forms.Label
    Friend WithEvents Label810 As System.Windows.Forms.Label
    Friend WithEvents Label811 As System.Windows.Forms.Label
    Friend WithEvents Label812 As System.Windows.Forms.Label
    Friend WithEvents Label813 As System.Windows.Forms.Label
    Friend WithEvents Label814 As System.Windows.Forms.Label
    Friend WithEvents Label815 As System.Windows.Forms.Label
    Friend WithEvents TextBox683 As System.Windows.Forms.TextBox
    Friend WithEvents Label816 As System.Windows.Forms.Label
    Friend WithEvents Label817 As System.Windows.Forms.Label
    Friend WithEvents Label823 As System.Windows.Forms.Label
    Friend WithEvents Label830 As System.Windows.Forms.Label
    Friend WithEvents Label831 As System.Windows.Forms.Label
    Friend WithEvents Label832 As System.Windows.Forms.Label
    Friend WithEvents TrackBar23 As System.Windows.Forms.TrackBar
    Friend WithEvents Label835 As System.Windows.Forms.Label
    Friend WithEvents Label836 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of the TabPages collection sets the order the tabs are shown in, and SelectedIndex
    ''' is -1 while the control has no pages.
    ''' </summary>
    Friend WithEvents TabControl12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage57 As System.Windows.Forms.TabPage
    Friend WithEvents Label839 As System.Windows.Forms.Label
    ''' <summary>
    ''' While Image is Nothing, a PictureBox draws only its background.
    ''' </summary>
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox134 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    Friend WithEvents Label859 As System.Windows.Forms.Label
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage58 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Controls placed in a GroupBox take their Location relative to it, and they hide and move
    ''' along with it.
    ''' </summary>
    Friend WithEvents GroupBox105 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox687 As System.Windows.Forms.TextBox
    Friend WithEvents Label837 As System.Windows.Forms.Label
    Friend WithEvents Label838 As System.Windows.Forms.Label
    Friend WithEvents Label858 As System.Windows.Forms.Label
    Friend WithEvents Label860 As System.Windows.Forms.Label
    Friend WithEvents Label861 As System.Windows.Forms.Label
    Friend WithEvents Label862 As System.Windows.Forms.Label
    Friend WithEvents Label863 As System.Windows.Forms.Label
    Friend WithEvents Label864 As System.Windows.Forms.Label
    Friend WithEvents Label865 As System.Windows.Forms.Label
    Friend WithEvents Label866 As System.Windows.Forms.Label
    Friend WithEvents Label867 As System.Windows.Forms.Label
    Friend WithEvents Label868 As System.Windows.Forms.Label
    Friend WithEvents Label869 As System.Windows.Forms.Label
    ''' <summary>
    ''' Scroll fires only when the user moves the thumb, while ValueChanged also fires when code
    ''' sets Value.
    ''' </summary>
    Friend WithEvents TrackBar25 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox688 As System.Windows.Forms.TextBox
    Friend WithEvents Label870 As System.Windows.Forms.Label
    Friend WithEvents GroupBox106 As System.Windows.Forms.GroupBox
    Friend WithEvents Label871 As System.Windows.Forms.Label
    Friend WithEvents Label872 As System.Windows.Forms.Label
    Friend WithEvents Label873 As System.Windows.Forms.Label
    Friend WithEvents Label874 As System.Windows.Forms.Label
    Friend WithEvents Label875 As System.Windows.Forms.Label
    Friend WithEvents Label876 As System.Windows.Forms.Label
    Friend WithEvents TextBox689 As System.Windows.Forms.TextBox
    Friend WithEvents Label877 As System.Windows.Forms.Label
    Friend WithEvents Label878 As System.Windows.Forms.Label
    Friend WithEvents Label880 As System.Windows.Forms.Label
    Friend WithEvents TrackBar27 As System.Windows.Forms.TrackBar
    Friend WithEvents Label881 As System.Windows.Forms.Label
    Friend WithEvents GroupBox107 As System.Windows.Forms.GroupBox
    Friend WithEvents Label879 As System.Windows.Forms.Label
    Friend WithEvents Label882 As System.Windows.Forms.Label
    Friend WithEvents Label883 As System.Windows.Forms.Label
    Friend WithEvents Label884 As System.Windows.Forms.Label
    Friend WithEvents Label885 As System.Windows.Forms.Label
    Friend WithEvents Label886 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Text from code raises TextChanged, so a handler bound through Handles also runs on
    ''' programmatic updates.
    ''' </summary>
    Friend WithEvents TextBox690 As System.Windows.Forms.TextBox
    Friend WithEvents Label887 As System.Windows.Forms.Label
    Friend WithEvents Label888 As System.Windows.Forms.Label
#End Region

End Class
