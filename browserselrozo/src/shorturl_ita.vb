''' <summary>
''' Sends the typed long URL to a URL-shortening service chosen by the checked option and loads the
''' request into the result browser control, which then shows the service's reply. The click handler
''' escapes the text and then navigates once for each checked option. The other option locks the
''' input and loads an outside page instead, and closing shows the Browser_ita form.
''' </summary>
Public Class shorturl_ita
    Dim longurl As String

    Private Sub loadshort_Click_1(sender As Object, e As EventArgs) Handles loadshort.Click
        ' Percent-encoding keeps the URL's own characters from splitting the query, so "a b&c" is
        ' sent as "a%20b%26c".
        longurl = Uri.EscapeDataString(txtlongurl.Text)
        ' The checks are independent, so if none is checked nothing loads, and if several are
        ' checked each one navigates in this order.
        If vgd.Checked = True Then
            ' The two Nothing arguments give no target frame and no POST data, so this is a GET
            ' request with a custom User-Agent header.
            result.Navigate("http://v.gd/create.php?format=simple&url=" & longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
        End If
        If chilpit.Checked = True Then
            result.Navigate("http://chilp.it/api.php?url=" & longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
        End If
        If qurlnet.Checked = True Then
            result.Navigate("http://qurl.com/automate.php?url=" & longurl & "&email=shortener@mailbox.example&xprivate=0&confirm=0", Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
        End If
        If yepit.Checked = True Then
            result.Navigate("http://yep.it/api.php?url=" & longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
        End If
        If isgd.Checked = True Then
            result.Navigate("http://is.gd/create.php?format=simple&url=" & longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
        End If
        If metamarknet.Checked = True Then
            result.Navigate("http://metamark.net/api/rest/simple?long_url=" & longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
        End If
    End Sub

    Private Sub other_CheckedChanged(sender As Object, e As EventArgs) Handles other.CheckedChanged
        txtlongurl.Enabled = Not other.Checked
        loadshort.Enabled = Not other.Checked
        ' Unchecking stops here, after the input and button have been turned back on.
        If Not other.Checked Then Exit Sub
        ' Warns the user in Italian that a component from outside Browser Selrozo will be loaded.
        MsgBox("Ora verrà caricato un componente da scaricare estraneo a Browser Selrozo.", MsgBoxStyle.Exclamation, "URL Shortener Bug")
        result.Navigate("http://code.google.com/p/murls/", Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
    End Sub

    Private Sub closebott_Click_1(sender As Object, e As EventArgs) Handles closebott.Click
        Browser_ita.Show()
        Me.Close()
    End Sub
End Class
