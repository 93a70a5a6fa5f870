Public Class Frmmain

    ''' <summary>
    ''' Puts the name of the file that Pic1 is loading into the window title.
    ''' </summary>
    Public Sub ImageLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Text = IO.Path.GetFileName(Pic1.ImageLocation)
    End Sub

    Private Sub Frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The voice button only works beside this window.
        Voice.Show()
    End Sub
End Class
