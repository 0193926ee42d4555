Imports System.Net

''' <summary>
''' Covers the language chooser and both start screens: the form each choice opens, the update check
''' run when Lingua is shown, the user, system and clock labels, the start orb's images, the start
''' menu, and shutdown. The update test replaces the process-wide default proxy and certificate
''' callback and restores them in Finally. This matters because FormsTest turns off parallel test
''' runs and later tests share those settings.
''' </summary>
Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub EachLanguageOpensItsStartScreenAndCloseEnds()
        Dim lingua = App.Lingua
        lingua.Show()
        ' Button1 must close Lingua without opening anything, leaving no forms open.
        Raise(lingua.Button1, "Click")
        Assert.True(lingua.IsDisposed)
        Assert.Empty(Application.OpenForms)
        AssertOpens(App.Lingua, App.Lingua.English, Function() App.avvio_eng)
        AssertOpens(App.Lingua, App.Lingua.Italiano, Function() App.avvio_ita)
    End Sub

    <Fact>
    Public Sub UpdateCheckTellsOnlyOfANewerVersionReadOverHttps()
        Dim proxy = WebRequest.DefaultWebProxy
        ' The proxy answers only over TLS, so the check hears of a version only through HTTPS.
        Dim certificate = LocalServer.SelfSigned()
        ' Only the proxy's own certificate is accepted, matched by its hash.
        ServicePointManager.ServerCertificateValidationCallback = Function(sender, presented, chain, errors) presented.GetCertHashString() = certificate.GetCertHashString()
        Try
            For Each newest In {"99.0.0.0", "1.0.4.2"}
                Using server As New LocalServer(Text.Encoding.ASCII.GetBytes(newest & vbCrLf), certificate)
                    ' Routing every WebRequest through the local proxy lets it answer the update
                    ' file, whatever host InformationFile names.
                    WebRequest.DefaultWebProxy = New WebProxy(server.Address)
                    ' Showing Lingua must run the check, and Answer collects any message box it
                    ' opens.
                    Dim said = Answer(Sub() App.Lingua.Show())
                    If newest = "1.0.4.2" Then Assert.Empty(said) Else Assert.Contains("99.0.0.0", Assert.Single(said))
                    App.Lingua.Close()
                End Using
            Next
        Finally
            WebRequest.DefaultWebProxy = proxy
            ServicePointManager.ServerCertificateValidationCallback = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub StartScreenShowsUserSystemAndClock()
        ' The expected texts are built from the same user-name and OS-name sources, so the test
        ' holds on any machine.
        Dim user = New ApplicationServices.User().Name
        Dim system = New Devices.ComputerInfo().OSFullName
        Dim eng = App.avvio_eng, ita = App.avvio_ita
        eng.Show()
        ita.Show()
        Assert.Equal("You are " & user & " on a " & system, eng.Username.Text)
        Assert.Equal("Sei " & user & " su un " & system, ita.Username.Text)
        For Each clock In {eng.orariolbl, ita.orariolbl}
            Assert.InRange(Date.Parse(clock.Text), Date.Now.AddMinutes(-1), Date.Now)
            ' Blanking the labels proves that the Tick below rewrites them.
            clock.Text = ""
        Next
        Raise(eng.orariotimer, "Tick")
        Raise(ita.orariotimer, "Tick")
        Assert.InRange(Date.Parse(eng.orariolbl.Text), Date.Now.AddMinutes(-1), Date.Now)
        Assert.InRange(Date.Parse(ita.orariolbl.Text), Date.Now.AddMinutes(-1), Date.Now)
    End Sub

    <Fact>
    Public Sub StartOrbChangesImageOnHoverPressAndLeave()
        For Each orb In {App.avvio_eng.startbott, App.avvio_ita.startbott}
            orb.Owner.FindForm().Show()
            ' The tool strip hands a press its own coordinates.
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, orb.ButtonBounds.X + 5, orb.ButtonBounds.Y + 5, 0)
            ' Hover, press and leave must each swap in a different Image object.
            For Each action In {"MouseHover", "MouseDown", "MouseLeave"}
                Dim before = orb.Image
                Raise(orb, action, If(action = "MouseDown", press, EventArgs.Empty))
                Assert.NotSame(before, orb.Image)
            Next
        Next
    End Sub

    <Fact>
    Public Sub StartMenuOpensEachToolAndClosesTheStartScreen()
        ' Each start-menu item must open its tool in the same language and dispose the start
        ' screen.
        AssertOpens(App.avvio_eng, App.avvio_eng.NotepadSelrozoToolStripMenuItem, Function() App.Notepad_eng)
        AssertOpens(App.avvio_eng, App.avvio_eng.SelrozoMathFormulaCreatorToolStripMenuItem, Function() App.formula_eng)
        AssertOpens(App.avvio_eng, App.avvio_eng.MediaPlayerSelrozoToolStripMenuItem, Function() App.mediaplayerselrozo_eng)
        AssertOpens(App.avvio_eng, App.avvio_eng.BrowserSelrozo, Function() App.Browser_eng)
        AssertOpens(App.avvio_ita, App.avvio_ita.NotepadSelrozoToolStripMenuItem, Function() App.Notepad_ita)
        AssertOpens(App.avvio_ita, App.avvio_ita.SelrozoMathFormulaCreatorToolStripMenuItem, Function() App.formula_ita)
        AssertOpens(App.avvio_ita, App.avvio_ita.MediaPlayerSelrozoToolStripMenuItem, Function() App.mediaplayerselrozo_ita)
        AssertOpens(App.avvio_ita, App.avvio_ita.BrowserSelrozo, Function() App.Browser_ita)
    End Sub

    <Fact>
    Public Sub ShutDownSaysGoodbyeAndCloses()
        Dim eng = App.avvio_eng, ita = App.avvio_ita
        eng.Show()
        ita.Show()
        ' Shutdown must show one goodbye message box in each language, then dispose its form.
        Assert.Contains("Goodbye", Assert.Single(Answer(Sub() Raise(eng.Arresta, "Click"))))
        Assert.Contains("Arrivederci", Assert.Single(Answer(Sub() Raise(ita.Arresta, "Click"))))
        Assert.True(eng.IsDisposed)
        Assert.True(ita.IsDisposed)
    End Sub
End Class
