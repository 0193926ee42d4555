''' <summary>
''' Hosts a WebBrowser page with a toolbar whose buttons call the control's own navigation, save,
''' print and properties dialogs. The address bar, its text box and its go button appear together
''' when accessobarra is clicked and hide again when the pointer leaves the bar or a navigation
''' starts. Load progress is scaled to a percentage on caricamentobar. Three buttons show another
''' form and then close this one.
''' </summary>
Public Class Browser_ita

    Private Sub accessobarra_Click(sender As Object, e As EventArgs) Handles accessobarra.Click
        barra.Visible = True
        urlgo.Visible = True
        txturl.Visible = True
    End Sub

    Private Sub barra_MouseLeave(sender As System.Object, e As EventArgs) Handles barra.MouseLeave
        barra.Visible = False
        txturl.Visible = False
        urlgo.Visible = False
    End Sub

    Private Sub int_browser_ProgressChanged(ByVal sender As System.Object, _
                 ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles int_browser.ProgressChanged

        Dim intprogress As Integer = CInt(e.CurrentProgress)
        Dim intPercent As Integer
        Dim intMax As Integer = CInt(e.MaximumProgress)
        ' A maximum below 1 is raised to 1 so the division never divides by zero.
        If intMax < 1 Then intMax = 1

        ' The "/" operator divides as floating point and Int truncates, so progress 50 of 200
        ' gives 25.
        intPercent = CInt(Int(intprogress / intMax * 100))
        ' Values outside 0 to 100, such as a negative progress, reset the bar to 0 rather than
        ' being assigned as they are.
        If intPercent > 100 Or intPercent < 0 Then
            Me.caricamentobar.Value = 0
        Else
            Me.caricamentobar.Value = intPercent
        End If

    End Sub

    Private Sub urlgo_Click(sender As Object, e As EventArgs) Handles urlgo.Click
        ' The fourth argument is sent as an extra request header, giving the page this User-Agent;
        ' target frame and post data are left empty.
        int_browser.Navigate(txturl.Text, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2)")
        txturl.Visible = False
        urlgo.Visible = False
        barra.Visible = False
    End Sub

    Private Sub urlga_ButtonClick(sender As Object, e As EventArgs) Handles urlga.ButtonClick
        My.Forms.shorturl_ita.Show()
        Close()
    End Sub

    Private Sub qrcodeaccesso_ButtonClick(sender As Object, e As EventArgs) Handles qrcodeaccesso.ButtonClick
        My.Forms.qrcode_ita.Show()
        Close()
    End Sub

    Private Sub chiudibott_Click(sender As Object, e As EventArgs) Handles chiudibott.Click
        My.Forms.avvio_ita.Show()
        Me.Close()
    End Sub

    Private Sub save_ButtonClick(sender As Object, e As EventArgs) Handles save.ButtonClick
        int_browser.ShowSaveAsDialog()
    End Sub

    Private Sub print_ButtonClick(sender As Object, e As EventArgs) Handles print.ButtonClick
        int_browser.ShowPrintPreviewDialog()
    End Sub

    Private Sub configure_ButtonClick(sender As Object, e As EventArgs) Handles proprieta.ButtonClick
        int_browser.ShowPropertiesDialog()
    End Sub

    Private Sub txturl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txturl.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter does the same as urlgo_Click: the same navigation and header, then the bar is
            ' hidden.
            int_browser.Navigate(txturl.Text, Nothing, Nothing, "User-Agent:Mozilla/5.0 (compatible; Browser Selrozo 1.0.4.2)")
            txturl.Visible = False
            urlgo.Visible = False
            barra.Visible = False
        End If
    End Sub

    Private Sub indietro_ButtonClick(sender As Object, e As EventArgs) Handles indietro.ButtonClick
        int_browser.GoBack()
    End Sub

    Private Sub avanti_ButtonClick(sender As Object, e As EventArgs) Handles avanti.ButtonClick
        int_browser.GoForward()
    End Sub

    Private Sub annulla_ButtonClick(sender As Object, e As EventArgs) Handles annulla.ButtonClick
        int_browser.Stop()
    End Sub

    Private Sub ricarica_ButtonClick(sender As Object, e As EventArgs) Handles ricarica.ButtonClick
        int_browser.Refresh()
    End Sub

End Class
