''' <summary>
''' Renders the text in data as a formula image by loading a Google Chart API request into
''' resultimage, opens fixed web pages from the link label and logo, and returns to Lingua.
''' </summary>
Public Class formula

    Private Sub lbl1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl1.LinkClicked
        Process.Start("http://goo.gl/5x1KW")
    End Sub

    Private Sub logobox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles logobox.Click
        Process.Start("http://v.gd/13r_brga")
    End Sub

    Private Sub createbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles createbott.Click
        ' Escaping stops characters such as + or & in the formula from being read as query syntax.
        resultimage.Navigate("https://chart.googleapis.com/chart?cht=tx&chl=" & Uri.EscapeDataString(data.Text))
    End Sub

    Private Sub ritorno_Click(sender As Object, e As EventArgs) Handles ritorno.Click
        ' Lingua is shown before this form closes.
        Lingua.Show()
        Me.Close()
    End Sub
End Class
