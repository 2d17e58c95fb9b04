<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own controls as a user would: a click is raised on the control, so the
''' handler runs through its Handles clause, and the modal boxes it opens are answered.
''' </summary>
Module FormDriver

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal args As EventArgs = Nothing)
        Dim method As MethodInfo = target.GetType().GetMethod(handler, Hidden, Nothing, New Type() {If(args, EventArgs.Empty).GetType()}, Nothing)
        If method Is Nothing Then method = target.GetType().GetMethod(handler, Hidden)
        method.Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    Public Sub Click(ByVal target As Object)
        Raise(target, "OnClick")
    End Sub

    ''' <summary>
    ''' Runs the action and answers each modal form it opens, in order, with the next answer;
    ''' returns the captions of the forms answered.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim captions As New List(Of String)
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using timer As New Timer With {.Interval = 150}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not before.Contains(open) AndAlso open.Modal AndAlso Not open.IsDisposed Then
                                               captions.Add(open.Text)
                                               open.DialogResult = If(captions.Count <= answers.Length, answers(captions.Count - 1), DialogResult.OK)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return captions
    End Function

End Module
