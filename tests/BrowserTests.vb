''' <summary>
''' Checks that the English and Italian browser forms, and both URL shortener forms, behave the same
''' by driving each pair through identical steps with FormsTest's Member, Raise, Answer and
''' AssertOpens. Opening another form counts as done when the starting form is disposed and the new
''' one is visible.
''' </summary>
Public Class BrowserTests
    Inherits FormsTest

    <Fact>
    Public Sub AddressBarShowsOnRequestAndHidesAfterGoEnterOrLeaving()
        For Each browser As Form In {App.Browser_eng, App.Browser_ita}
            Dim bar = Member(browser, "barra"), box = Member(browser, "txturl"), go = Member(browser, "urlgo")
            browser.Show()
            ' The bar is reopened before each of the three ways of hiding it, so every path must
            ' hide all three controls.
            For Each hide As Action In {Sub() Raise(go, "Click"),
                                        Sub() Raise(box, "KeyDown", New KeyEventArgs(Keys.Enter)),
                                        Sub() Raise(bar, "MouseLeave")}
                Raise(Member(browser, "accessobarra"), "Click")
                Assert.True(bar.Visible AndAlso box.Visible AndAlso go.Visible)
                ' A loopback address, so Go and Enter navigate without leaving the machine.
                box.Text = "http://127.0.0.1/"
                hide()
                Assert.False(bar.Visible OrElse box.Visible OrElse go.Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ProgressBarShowsThePercentWithinItsRange()
        For Each browser As Form In {App.Browser_eng, App.Browser_ita}
            Dim progress = Function(current As Long, maximum As Long)
                               Raise(Member(browser, "int_browser"), "ProgressChanged", New WebBrowserProgressChangedEventArgs(current, maximum))
                               Return Member(browser, "caricamentobar").Value
                           End Function
            ' Traced through the handler: 30/120*100 is 25. For -1, the result is -0.83, which Int
            ' floors to -1, so the bar resets to 0. 240 gives 200, also reset to 0. A maximum of 0
            ' is raised to 1, so 1 gives 100.
            Assert.Equal(25, progress(30, 120))
            Assert.Equal(0, progress(-1, 120))
            Assert.Equal(0, progress(240, 120))
            Assert.Equal(100, progress(1, 0))
        Next
    End Sub

    <Fact>
    Public Sub ToolButtonsOpenTheirFormsInTheSameLanguage()
        ' The tool-strip split buttons handle ButtonClick rather than Click, so that event is
        ' raised for them.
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
            Dim box = Member(shortener, "txtlongurl"), shorten = Member(shortener, "loadshort")
            shortener.Show()
            box.Text = "http://127.0.0.1/a?b=1&c=2"
            Member(shortener, "isgd").Checked = True
            ' With isgd checked, shortening a loopback URL must open no dialog.
            Assert.Empty(Answer(Sub() Raise(shorten, "Click")))
            ' Checking other must raise exactly one warning, captioned URL Shortener Bug, and must
            ' disable both the box and the shorten button.
            Assert.StartsWith("URL Shortener Bug|", Assert.Single(Answer(Sub() Member(shortener, "other").Checked = True)))
            Assert.False(box.Enabled OrElse shorten.Enabled)
            ' Choosing a service again turns them back on, with no warning.
            Assert.Empty(Answer(Sub() Member(shortener, "vgd").Checked = True))
            Assert.True(box.Enabled AndAlso shorten.Enabled)
        Next
        AssertOpens(App.shorturl_eng, App.shorturl_eng.closebott, Function() App.Browser_eng)
        AssertOpens(App.shorturl_ita, App.shorturl_ita.closebott, Function() App.Browser_ita)
    End Sub
End Class
