''' <summary>
''' Reads the page loaded in WebBrowser2 and ends the whole process: at once for "12" (after
''' offering the new download) or "99", otherwise on the first Tmr1 tick.
''' </summary>
Public Class FrmUp

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        ' The whole document text must match exactly, so any extra whitespace or markup falls
        ' through to the timer.
        Select Case WebBrowser2.DocumentText
            Case Is = "12"
                MsgBox("您的AlphaPic超级看图有新版本了，单击确定按钮开始下载。")
                Process.Start("http://updates.example/alphapic/")
                End
            Case Is = "99"
                End
        End Select
        ' Any other reply, including an empty page, ends the process one Tmr1 interval later.
        Tmr1.Start()
    End Sub

    Private Sub Tmr1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr1.Tick
        End
    End Sub

    Private Sub FrmUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
