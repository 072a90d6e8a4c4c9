' Test helper shared by the Visual Basic test projects: closes and reads the message boxes a form
' opens, and raises a control's own event through its protected On... method, as Windows Forms does.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui
    Const Flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic

    ' Runs the action and returns the text of every message box it showed, each closed in turn.
    Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closed As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim forms As New List(Of Form)
                    For Each form As Form In Application.OpenForms
                        forms.Add(form)
                    Next
                    For Each form In forms
                        If form.GetType().Name = "MessageBoxForm" AndAlso closed.Add(form) Then
                            ' Mono draws the message itself and keeps it in this field.
                            texts.Add(CStr(form.GetType().GetField("msgbox_text", Flags).GetValue(form)))
                            form.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ' Raise(timer, "OnTick", EventArgs.Empty) makes the timer tick once.
    Sub Raise(control As Object, onMethod As String, e As EventArgs)
        control.GetType().GetMethod(onMethod, Flags).Invoke(control, New Object() {e})
    End Sub
End Module
