''' <summary>
''' Windows Forms window that builds a QR code by requesting an image from the Google Chart API and
''' showing it in an embedded browser. It also fills the data box from the clipboard, opens outside
''' pages, and returns to avvio_ita when closed.
''' </summary>
Public Class qrcode_ita

    Private Sub logobox_Click(sender As System.Object, e As System.EventArgs) Handles logobox.Click
        Process.Start("http://v.gd/13r_brga")
    End Sub

    Private Sub lbl1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl1.LinkClicked
        Process.Start("http://tllg.net/qrcodegoogle")
    End Sub

    Private Sub createbott_Click(sender As System.Object, e As System.EventArgs) Handles createbott.Click
        ' The size parameter is built as width "x" height, so 200 and 200 give "chs=200x200".
        ' "chld=H|4" asks for high error correction with a four-module margin, and the fourth
        ' argument sends a custom User-Agent header.
        resultimage.Navigate("https://chart.googleapis.com/chart?cht=qr&chs=" & widthtxt.Text & "x" & heighttxt.Text & "&chl=" & data.Text & "&chld=H|4", Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Google Developer/QRCode Creator)")
    End Sub

    Private Sub closebott_Click(sender As System.Object, e As System.EventArgs) Handles closebott.Click
        ' avvio_ita is shown before this form closes, so the user is returned to it.
        avvio_ita.Show()
        Me.Close()
    End Sub

    Private Sub step2_Click(sender As System.Object, e As System.EventArgs) Handles step2.Click
        ' Any current data text is replaced; Clipboard.GetText gives an empty string when the
        ' clipboard holds no text.
        data.Text = My.Computer.Clipboard.GetText
    End Sub

End Class
