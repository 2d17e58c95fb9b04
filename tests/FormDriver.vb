<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own controls as a user would: a click is raised on the control, so the
''' handler runs through its Handles clause, and the modal windows it opens are answered.
''' </summary>
Module FormDriver

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>A modal window that the program showed: its caption and, for a message box, its text.</summary>
    Public Class ShownWindow
        Public Caption As String
        Public Text As String
    End Class

    Public Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal args As EventArgs = Nothing)
        If args Is Nothing Then args = EventArgs.Empty
        Dim method As MethodInfo = target.GetType().GetMethod(handler, Hidden, Nothing, New Type() {args.GetType()}, Nothing)
        If method Is Nothing Then method = target.GetType().GetMethod(handler, Hidden)
        method.Invoke(target, New Object() {args})
    End Sub

    Public Sub Click(ByVal target As Object)
        Raise(target, "OnClick")
    End Sub

    ''' <summary>Moves the slider as a user would: its value, then its Scroll event.</summary>
    Public Sub Slide(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll")
    End Sub

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Hidden).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Runs the action and answers each modal window it opens, in order, with the next answer: a
    ''' DialogResult, or an Action(Of Form) that closes the window through its own controls. A
    ''' window past the answers given is answered OK.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ParamArray answers() As Object) As List(Of ShownWindow)
        Dim shown As New List(Of ShownWindow)
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using timer As New Timer With {.Interval = 150}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If before.Contains(open) OrElse Not open.Modal OrElse open.IsDisposed Then Continue For
                                           before.Add(open)
                                           Dim message As FieldInfo = open.GetType().GetField("msgbox_text", Hidden)
                                           shown.Add(New ShownWindow With {.Caption = open.Text, .Text = If(message Is Nothing, Nothing, CStr(message.GetValue(open)))})
                                           Dim answer As Object = If(shown.Count <= answers.Length, answers(shown.Count - 1), DialogResult.OK)
                                           If TypeOf answer Is DialogResult Then
                                               open.DialogResult = CType(answer, DialogResult)
                                           Else
                                               CType(answer, Action(Of Form))(open)
                                           End If
                                           Exit For
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

End Module
