Option Strict On
Option Explicit On


Namespace My

    'Tape is the main form; the program ends when it closes.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RENVENOR.Tape
        End Sub
    End Class
End Namespace
