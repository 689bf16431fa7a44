' Test helper: runs code that shows modal dialogs and acts on each dialog as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Driver

    ''' <summary>
    ''' Runs show and hands each form that it shows to the next step; a form that a step leaves
    ''' open, or that is shown when no step is left or after a step failed, is cancelled. Returns
    ''' how many forms were shown.
    ''' </summary>
    Function Drive(ByVal show As Action, ByVal ParamArray steps As Action(Of Form)()) As Integer
        Dim pending As New Queue(Of Action(Of Form))(steps)
        Dim handled As New List(Of Form)
        Dim shown As Integer = 0
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                handled.RemoveAll(Function(f) Not f.Visible)
                Dim form As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not handled.Contains(f))
                If form Is Nothing Then Exit Sub
                handled.Add(form)
                shown += 1
                If failure IsNot Nothing OrElse pending.Count = 0 Then
                    form.DialogResult = DialogResult.Cancel
                    Exit Sub
                End If
                ' Posted rather than run here, so that the timer goes on ticking while a step
                ' waits on a dialog that it opens.
                Dim [step] As Action(Of Form) = pending.Dequeue()
                form.BeginInvoke(
                    Sub()
                        Try
                            [step](form)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        If form.Visible AndAlso form.DialogResult = DialogResult.None Then form.DialogResult = DialogResult.Cancel
                    End Sub)
            End Sub
        timer.Start()
        Try
            show()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("A step failed", failure)
        Return shown
    End Function

    ''' <summary>
    ''' Runs the program's start with args, driving its dialogs with steps, and returns the lines
    ''' it printed.
    ''' </summary>
    Function RunMain(ByVal args As String(), ByVal ParamArray steps As Action(Of Form)()) As String()
        Dim out As New IO.StringWriter
        Dim original As IO.TextWriter = Console.Out
        Console.SetOut(out)
        Try
            Drive(Sub() Program.Main(args), steps)
        Finally
            Console.SetOut(original)
        End Try
        Return out.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

End Module
