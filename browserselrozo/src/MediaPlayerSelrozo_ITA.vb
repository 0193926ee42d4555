''' <summary>
''' Windows Forms media player window: an open dialog fills the path box, clicking lblcont3 plays
''' that path in the player control and clears the box, and other buttons switch to full screen or
''' return to avvio_ita.
''' </summary>
Public Class mediaplayerselrozo_ita

    Private Sub openbott_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles openbott.Click
        opencontrol.ShowDialog()
    End Sub

    Private Sub opencontrol_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opencontrol.FileOk
        ' Runs only when the user confirms a file, so cancelling keeps the current text.
        txturl.Text = opencontrol.FileName
    End Sub

    Private Sub playbot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcont3.Click
        control_mediaplayer.Visible = True
        control_mediaplayer.URL = txturl.Text
        ' Clearing happens after the URL is set, so the playing media is unaffected.
        txturl.ResetText()
    End Sub

    Private Sub FullBott_APRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullBott_APRI.Click
        control_mediaplayer.fullScreen = True
    End Sub

    Private Sub CloseBott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBott.Click
        avvio_ita.Show()
        Me.Close()
    End Sub
End Class
