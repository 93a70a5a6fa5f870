''' <summary>
''' Dialog that copies its Tag text to the clipboard on load and again before opening a feedback
''' page; its other button ends the whole application.
''' </summary>
Public Class ERDLG

    ''' <summary>
    ''' End stops the entire process at once, not just this dialog.
    ''' </summary>
    Private Sub btnc_Click(sender As System.Object, e As System.EventArgs) Handles btnc.Click
        End
    End Sub

    Private Sub btn1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click
        My.Computer.Clipboard.SetText(Me.Tag.ToString)
        Process.Start("http://gbook.example/index.asp?username=feedback")
        Me.Close()
    End Sub

    Private Sub ERDLG_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Tag must be set before the form loads, since a Nothing Tag throws here.
        My.Computer.Clipboard.SetText(Me.Tag.ToString)

    End Sub
End Class
