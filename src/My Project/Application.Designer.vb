Namespace My

    'Starts the program: My.Application runs with DemoMDIFrm as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ChartDemo.DemoMDIFrm
        End Sub
    End Class
End Namespace
