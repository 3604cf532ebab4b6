Namespace My

    'The start: My.Application runs MainWindow as the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.svrmgr.MainWindow
        End Sub
    End Class
End Namespace
