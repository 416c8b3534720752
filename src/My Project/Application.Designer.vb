Namespace My

    'The application framework's start: the compiler's Sub Main runs this application, whose main
    'form is Form1. The program runs until Form1 closes or End is called.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JalmeZo.Form1
        End Sub
    End Class
End Namespace
