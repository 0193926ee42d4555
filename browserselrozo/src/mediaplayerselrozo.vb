''' <summary>
''' Lets the user pick a file with opencontrol or type a path in txturl, then hands that path to
''' control_mediaplayer's URL. The file dialog's FileOk fills txturl. The play handler is wired to
''' lblcont3's Click and checks the path against four label texts before setting URL. The close
''' button shows Lingua and closes this form.
''' </summary>
Public Class mediaplayerselrozo

    Private Sub openbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openbott.Click
        opencontrol.ShowDialog()
    End Sub

    Private Sub opencontrol_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opencontrol.FileOk
        txturl.Text = opencontrol.FileName
    End Sub

    Private Sub playbot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcont3.Click
        ' A path containing the text of any of the four labels is refused and cleared. What
        ' matches depends only on those labels' text, whatever the message says.
        If txturl.Text.Contains(lblcont1.Text) Or txturl.Text.Contains(lblcont2.Text) Or txturl.Text.Contains(Label5.Text) Or txturl.Text.Contains(lblcont4.Text) Then
            MsgBox("The address you entered is not valid." & vbCrLf & "We do not accept remote addresses.", MsgBoxStyle.Exclamation, "Media Player Error")
            txturl.ResetText()
            Exit Sub
        End If
        control_mediaplayer.Visible = True
        control_mediaplayer.URL = txturl.Text
        txturl.ResetText()
    End Sub

    Private Sub CloseBott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBott.Click
        Lingua.Show()
        Me.Close()
    End Sub

    Private Sub FullBott_APRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullBott_APRI.Click
        control_mediaplayer.fullScreen = True
    End Sub
End Class
