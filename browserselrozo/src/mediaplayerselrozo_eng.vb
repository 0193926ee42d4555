''' <summary>
''' Lets the user choose a media file with a file dialog, which puts its path in txturl, and plays
''' that path in control_mediaplayer when lblcont3 is clicked; other buttons switch the player to
''' full screen or return to avvio_eng.
''' </summary>
Public Class mediaplayerselrozo_eng

    Private Sub openbott_Click(sender As Object, e As EventArgs) Handles openbott.Click
        opencontrol.ShowDialog()
    End Sub

    Private Sub opencontrol_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles opencontrol.FileOk
        ' FileOk fires only when the dialog is confirmed, so cancelling leaves txturl unchanged.
        txturl.Text = opencontrol.FileName
    End Sub

    Private Sub playbot_Click(sender As Object, e As EventArgs) Handles lblcont3.Click
        control_mediaplayer.Visible = True
        control_mediaplayer.URL = txturl.Text
        ' URL already holds the path, so clearing the box does not change what is playing.
        txturl.ResetText()

    End Sub

    Private Sub FullBott_APRI_Click(sender As Object, e As EventArgs) Handles FullBott_APRI.Click
        control_mediaplayer.fullScreen = True
    End Sub

    Private Sub CloseBott_Click(sender As Object, e As EventArgs) Handles CloseBott.Click
        avvio_eng.Show()
        Me.Close()
    End Sub
End Class
