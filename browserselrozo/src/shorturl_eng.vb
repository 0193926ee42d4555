''' <summary>
''' Turns a typed long URL into a request to one or more URL-shortening web services and shows each
''' reply in the embedded browser control. Every checked service option sends its own request. A
''' separate option disables input and opens an external download page instead. Closing returns to
''' the main browser form.
''' </summary>
Public Class shorturl_eng
	Dim longurl As String
    Private Sub loadshort_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadshort.Click
		' Escaping keeps characters like ? and & inside a single query value instead of splitting
		' the service's query; for example, "a?b=1&c=2" becomes "a%3Fb%3D1%26c%3D2".
		longurl = Uri.EscapeDataString(txtlongurl.Text)
		If vgd.Checked = True Then
			' The fourth argument adds a custom User-Agent header. The null frame and post data
			' make this a plain GET.
			result.Navigate("http://v.gd/create.php?format=simple&url=" + longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
		End If
		If chilpit.Checked = True Then
			result.Navigate("http://chilp.it/api.php?url=" + longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
		End If
		If qurlnet.Checked = True Then
			result.Navigate("http://qurl.com/automate.php?url=" + longurl + "&email=user@mail.example&xprivate=0&confirm=0", Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
		End If
		If yepit.Checked = True Then
			result.Navigate("http://yep.it/api.php?url=" + longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
		End If
		If isgd.Checked = True Then
			result.Navigate("http://is.gd/create.php?format=simple&url=" + longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
		End If
		If metamarknet.Checked = True Then
			result.Navigate("http://metamark.net/api/rest/simple?long_url=" + longurl, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
		End If
    End Sub

    Private Sub other_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles other.CheckedChanged
		' Both controls take the inverse of the option, so unchecking it restores input.
		txtlongurl.Enabled = Not other.Checked
		loadshort.Enabled = Not other.Checked
		' Unchecking stops here, so it only re-enables the controls and does not navigate.
		If Not other.Checked Then Exit Sub
		MsgBox("Now you load a component to download, unrelated to Browser Selrozo.", MsgBoxStyle.Exclamation, "URL Shortener Bug")
		result.Navigate("http://code.google.com/p/murls/", Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2/Url Shortener)")
	End Sub

	Private Sub closebott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebott.Click
		' The main form is shown before this one closes.
		Browser_eng.Show()
		Me.Close()
	End Sub
End Class
