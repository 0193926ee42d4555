''' <summary>
''' Turns formula text into an image: text typed or pasted from the clipboard into data is appended
''' to a chart-service request, and the result is shown in the resultimage browser; other handlers
''' open web pages or return to avvio_ita.
''' </summary>
Public Class formula_ita

    Private Sub lbl1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl1.LinkClicked
        Process.Start("http://goo.gl/5x1KW")
    End Sub

    Private Sub logobox_Click(sender As System.Object, e As System.EventArgs)
        Process.Start("http://homepage.example/")
    End Sub

    Private Sub createbott_Click(sender As System.Object, e As System.EventArgs) Handles createbott.Click
        ' The last argument sends an extra User-Agent request header.
        resultimage.Navigate("https://chart.googleapis.com/chart?cht=tx&chl=" + data.Text, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Google Developer/Formula Creator)")
    End Sub


    Private Sub ritorno_Click(sender As System.Object, e As System.EventArgs) Handles ritorno.Click
        ' Shows the start form before this one closes, so another window stays open.
        avvio_ita.Show()
        Me.Close()
    End Sub

    Private Sub step2_Click(sender As System.Object, e As System.EventArgs) Handles step2.Click
        data.Text = My.Computer.Clipboard.GetText
    End Sub
End Class
