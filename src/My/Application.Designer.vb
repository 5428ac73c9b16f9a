Option Strict On
Option Explicit On


Namespace My

    'The compiler supplies the rest of MyApplication, and its Main, once MyType is WindowsForms.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Graph_Explorer.Form1
        End Sub
    End Class
End Namespace
