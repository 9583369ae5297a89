Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' The forms read their pictures from slike/ below the current folder, which is the
            ' program's own folder however it was started.
            Global.System.IO.Directory.SetCurrentDirectory(Global.System.Windows.Forms.Application.StartupPath)
            Me.MainForm = Global.valraNo.valraNo
        End Sub

        Protected Overrides Sub OnRun()
            Try
                MyBase.OnRun()
            Catch ex As ObjectDisposedException When Me.MainForm Is Nothing
                ' The menu's Load ended the program (Application.Exit) before the menu was shown.
            End Try
        End Sub
    End Class
End Namespace
