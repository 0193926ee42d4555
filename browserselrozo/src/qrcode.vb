''' <summary>
''' Builds a QR code image by pointing the browser control at a chart-service address made from the
''' entered size and text. Two clickable items open external pages, and closing the form returns the
''' user to Lingua.
''' </summary>
Public Class qrcode

    Private Sub logobox_Click(sender As System.Object, e As System.EventArgs) Handles logobox.Click
        System.Diagnostics.Process.Start("http://v.gd/13r_brga")
    End Sub

    Private Sub lbl1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl1.LinkClicked
        System.Diagnostics.Process.Start("http://tllg.net/qrcodegoogle")
    End Sub

    Private Sub createbott_Click(sender As System.Object, e As System.EventArgs) Handles createbott.Click
        ' Only the data text is percent-encoded, so characters such as & or spaces cannot break
        ' the query. Width and height go in as typed. chld=H|4 requests high error correction with
        ' a four-module margin.
        resultimage.Navigate("https://chart.googleapis.com/chart?cht=qr&chs=" + widthtxt.Text + "x" + heighttxt.Text + "&chl=" + Uri.EscapeDataString(data.Text) + "&chld=H|4")
    End Sub

    Private Sub closebott_Click(sender As System.Object, e As System.EventArgs) Handles closebott.Click
        Lingua.Show()
        Me.Close()
    End Sub
End Class
