Public Class BrowserTests
    Inherits FormsTest

    <Fact>
    Public Sub AddressBarShowsOnRequestAndHidesAfterGoEnterOrLeaving()
        For Each browser As Object In {App.Browser_eng, App.Browser_ita}
            Dim form As Form = browser
            Dim bar As StatusStrip = form.Controls("barra"), box = form.Controls("txturl"), go = form.Controls("urlgo")
            form.Show()
            For Each hide As Action In {Sub() Raise(go, "Click"),
                                        Sub() Raise(box, "KeyDown", New KeyEventArgs(Keys.Enter)),
                                        Sub() Raise(bar, "MouseLeave")}
                Raise(form.Controls("accessobarra"), "Click")
                Assert.True(bar.Visible AndAlso box.Visible AndAlso go.Visible)
                box.Text = "http://127.0.0.1/"
                hide()
                Assert.False(bar.Visible OrElse box.Visible OrElse go.Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ProgressBarShowsThePercentWithinItsRange()
        For Each browser As Form In {App.Browser_eng, App.Browser_ita}
            Dim bar = CType(CType(browser.Controls("barra"), StatusStrip).Items("caricamentobar"), ToolStripProgressBar)
            Dim progress = Function(current As Long, maximum As Long)
                               Raise(browser.Controls("int_browser"), "ProgressChanged", New WebBrowserProgressChangedEventArgs(current, maximum))
                               Return bar.Value
                           End Function
            Assert.Equal(25, progress(30, 120))
            Assert.Equal(0, progress(-1, 120))
            Assert.Equal(0, progress(240, 120))
            Assert.Equal(100, progress(1, 0))
        Next
    End Sub

    <Fact>
    Public Sub ToolButtonsOpenTheirFormsInTheSameLanguage()
        AssertOpens(App.Browser_eng, App.Browser_eng.urlga, Function() App.shorturl_eng, "ButtonClick")
        AssertOpens(App.Browser_eng, App.Browser_eng.qrcodeaccesso, Function() App.qrcode_eng, "ButtonClick")
        AssertOpens(App.Browser_eng, App.Browser_eng.chiudibott, Function() App.avvio_eng)
        AssertOpens(App.Browser_ita, App.Browser_ita.urlga, Function() App.shorturl_ita, "ButtonClick")
        AssertOpens(App.Browser_ita, App.Browser_ita.qrcodeaccesso, Function() App.qrcode_ita, "ButtonClick")
        AssertOpens(App.Browser_ita, App.Browser_ita.chiudibott, Function() App.avvio_ita)
    End Sub

    <Fact>
    Public Sub ShortenerRunsTheCheckedServiceAndOtherTurnsItOff()
        For Each shortener As Form In {App.shorturl_eng, App.shorturl_ita}
            Dim page = shortener.Controls("tabpage").Controls("createpag")
            Dim services = page.Controls("GroupBox1")
            shortener.Show()
            page.Controls("txtlongurl").Text = "http://127.0.0.1/a?b=1&c=2"
            CType(services.Controls("isgd"), RadioButton).Checked = True
            Assert.Empty(Answer(Sub() Raise(page.Controls("loadshort"), "Click")))
            Assert.StartsWith("URL Shortener Bug|", Assert.Single(Answer(Sub() CType(services.Controls("other"), RadioButton).Checked = True)))
            Assert.False(page.Controls("txtlongurl").Enabled OrElse page.Controls("loadshort").Enabled)
        Next
        AssertOpens(App.shorturl_eng, App.shorturl_eng.closebott, Function() App.Browser_eng)
        AssertOpens(App.shorturl_ita, App.shorturl_ita.closebott, Function() App.Browser_ita)
    End Sub
End Class
