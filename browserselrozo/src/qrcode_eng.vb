''' <summary>
''' Requests a QR code image from the Google Chart service using the entered size and data, and
''' shows it in the embedded browser; the data can first be pasted from the clipboard.
''' </summary>
Public Class qrcode_eng
    Private Sub logobox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logobox.Click
        Process.Start("http://v.gd/13r_brga")
    End Sub

    Private Sub lbl1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl1.LinkClicked
        Process.Start("http://tllg.net/qrcodegoogle")
    End Sub

    Private Sub createbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles createbott.Click
        ' Width and height are joined as the chs size, so 200 and 300 give 200x300; chld=H|4 asks
        ' for high error correction with a four-module margin.
        Me.resultimage.Navigate( _
    "https://chart.googleapis.com/chart?cht=qr&chs=" + widthtxt.Text + "x" + heighttxt.Text + "&chl=" + data.Text + "&chld=H|4", Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Google Developer/QRCode Creator)")
    End Sub

    Private Sub closebott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebott.Click
        avvio_eng.Show()
        Me.Close()
    End Sub

    Private Sub step2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles step2.Click
        ' Replaces any typed data with the clipboard's text.
        data.Text = My.Computer.Clipboard.GetText
    End Sub
End Class
