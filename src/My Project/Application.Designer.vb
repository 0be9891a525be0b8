Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Windows_Event_Viewer_Plus_Beta.Main
        End Sub
    End Class
End Namespace
