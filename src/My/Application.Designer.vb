Namespace My

    Partial Friend Class MyApplication

        ' The main window is the default instance, the one that Form4 changes through DRV8824EVM.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.DRV8824EVM
        End Sub
    End Class
End Namespace
