Namespace My

    ' The Visual Basic application framework: fMain is the startup form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CALNOTRA.fMain
        End Sub
    End Class
End Namespace
