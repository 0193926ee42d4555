''' <summary>
''' Form that renders a formula as an image by sending the text box contents to the Google Chart
''' API's TeX endpoint and showing the result in an embedded browser; other handlers open web pages,
''' paste clipboard text and return to avvio_eng.
''' </summary>
Public Class formula_eng
    Private Sub lbl1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl1.LinkClicked
        System.Diagnostics.Process.Start("http://goo.gl/5x1KW") 'API Reference
    End Sub

    Private Sub logobox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.project-site.example/")
    End Sub

    Private Sub createbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles createbott.Click
        ' Formula text is appended to the query unencoded; the fourth Navigate argument adds a
        ' custom User-Agent header.
        resultimage.Navigate("https://chart.googleapis.com/chart?cht=tx&chl=" + Me.data.Text, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Google Developer/Formula Creator)")
    End Sub

    Private Sub ritorno_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ritorno.Click
        ' Shows avvio_eng before closing this form.
        avvio_eng.Show()
        Me.Close()
    End Sub

    Private Sub step2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles step2.Click
        ' Replaces any typed formula with clipboard text.
        data.Text = My.Computer.Clipboard.GetText
    End Sub
End Class
'End of Formula for English
