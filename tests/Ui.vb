<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Acts on the program's controls as a user would: events are raised through the controls' own
''' On... methods, so the program's handlers run as they are wired.
''' </summary>
Friend Module Ui
    Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Lets the message loop run until the condition holds or five seconds pass: the window manager
    ''' minimises a window a moment after it is asked to.
    ''' </summary>
    Sub WaitFor(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Runs act on the first visible form of type T once one is open, from the message loop, so it
    ''' also reaches a modal form that blocks the caller.
    ''' </summary>
    Sub WhenOpen(Of T As Form)(act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim form = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                   If form IsNot Nothing Then
                                       timer.Dispose()
                                       act(form)
                                   End If
                               End Sub
        timer.Start()
    End Sub
End Module
