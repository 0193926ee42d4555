''' <summary>
''' Sends a URL typed by the user to a URL-shortening service by loading that service's request
''' address in the embedded browser, picked by whichever option boxes are checked. Closing the form
''' brings the Lingua form back.
''' </summary>
Public Class shorturl_part1
    Dim longurl As String

    Private Sub close_Click(sender As Object, e As EventArgs) Handles closebott.Click
        Lingua.Show()
        Me.Close()
    End Sub

    Private Sub chilpit_CheckedChanged(sender As Object, e As EventArgs) Handles chilpit.CheckedChanged
        ' This fires on both checking and unchecking, so any change to a service option leaves the
        ' link disabled from then on.
        lnk_murls.Enabled = False
    End Sub

    Private Sub vgd_CheckedChanged(sender As Object, e As EventArgs) Handles vgd.CheckedChanged
        lnk_murls.Enabled = False
    End Sub

    Private Sub qurlnet_CheckedChanged(sender As Object, e As EventArgs) Handles qurlnet.CheckedChanged
        lnk_murls.Enabled = False
    End Sub

    Private Sub loadshort_Click_1(sender As Object, e As EventArgs) Handles loadshort.Click
        ' Escaping keeps characters such as & or ? in the long URL from breaking the request's
        ' query string.
        longurl = Uri.EscapeDataString(txtlongurl.Text)
        ' Each checked option makes its own Navigate call on the same browser, so with several
        ' checked the later calls follow the earlier ones.
        If vgd.Checked = True Then
            browser.Navigate("http://v.gd/create.php?format=simple&url=" & longurl)
        End If

        If chilpit.Checked = True Then
            browser.Navigate("http://chilp.it/api.php?url=" & longurl)
        End If

        If qurlnet.Checked = True Then
            browser.Navigate("http://qurl.com/automate.php?url=" & longurl & "&email=shortener@mail.example&xprivate=0&confirm=0")
        End If

    End Sub

    Private Sub lnk_murls_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_murls.LinkClicked
        System.Diagnostics.Process.Start("http://code.google.com/p/murls/")
    End Sub

End Class
