' Stand-in for .NET Framework's answer to an error that leaves an event handler, compiled in off
' Windows only. On .NET the standard unhandled-exception dialog shows the error, and after Continue
' the program goes on. Mono's WinForms counts no session as interactive, so it prints the error and
' ends the program instead (an error in the main window's Load ends it before any window). Through
' the application framework's UnhandledException event, which both reach, the same dialog shows here.
Namespace My

    Partial Friend Class MyApplication
        Private Sub ShowUnhandledException(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = New Windows.Forms.ThreadExceptionDialog(e.Exception).ShowDialog() = Windows.Forms.DialogResult.Abort
        End Sub
    End Class
End Namespace
