Option Strict On
Option Explicit On


Namespace My

    'The program starts from My.MyApplication (MyType WindowsForms); this part names its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Harjutus08.Form2
        End Sub
    End Class
End Namespace
