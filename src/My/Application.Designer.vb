Namespace My

    'The start: My.MyApplication, which the compiler supplies for MyType WindowsForms, runs GradeCalc.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Grade_Calculator.GradeCalc
        End Sub
    End Class
End Namespace
