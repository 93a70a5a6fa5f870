' Loads the image named by the first command-line argument into the main form at startup, and
' shows unhandled exceptions in an error dialog instead of closing the app.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Try
                ' With no argument, indexing throws and the empty Catch skips loading silently.
                My.Forms.Frmmain.Pic1.LoadAsync(Me.CommandLineArgs(0))
                My.Forms.Frmmain.ImageLoad(sender, e)
            Catch ex As Exception
            End Try
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            With e
                ' Keeps the application running after the error.
                .ExitApplication = False
                ' The dialog gets the details through its Tag as one CRLF-separated string.
                My.Forms.ERDLG.Tag = My.Computer.Info.OSFullName & vbCrLf & .Exception.Message & vbCrLf & .Exception.Source & vbCrLf & .Exception.StackTrace
                My.Forms.ERDLG.ShowDialog()
            End With
        End Sub

    End Class

End Namespace
