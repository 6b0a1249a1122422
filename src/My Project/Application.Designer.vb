Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.The_Mass_Balance_Calculator.frmMassCalculator
        End Sub
    End Class
End Namespace
