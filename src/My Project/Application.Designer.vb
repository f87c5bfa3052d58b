Namespace My

    ' The project's part of the application class whose Main the compiler supplies for MyType
    ' WindowsForms: it names the form that starts with the program.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Calculator.frmCalculator
        End Sub
    End Class
End Namespace
