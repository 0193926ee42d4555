Imports System.IO

Public Class ToolsTests
    Inherits FormsTest

    <Fact>
    Public Sub StepTwoTakesTheClipboardTextAndCreateRunsWithIt()
        ' The clipboard is set once before the loop, so each of the four forms must read the same
        ' "x^2" through its step2 button.
        Clipboard.SetText("x^2")
        For Each creator As Form In {App.formula_eng, App.formula_ita, App.qrcode_eng, App.qrcode_ita}
            creator.Show()
            Raise(Member(creator, "step2"), "Click")
            Assert.Equal("x^2", Member(creator, "data").Text)
            Assert.Empty(Answer(Sub() Raise(Member(creator, "createbott"), "Click")))
        Next
        ' Each form is checked with its own return button, and each language opens its matching
        ' start form: the _eng forms lead to avvio_eng and the _ita forms to avvio_ita.
        AssertOpens(App.formula_eng, App.formula_eng.ritorno, Function() App.avvio_eng)
        AssertOpens(App.formula_ita, App.formula_ita.ritorno, Function() App.avvio_ita)
        AssertOpens(App.qrcode_eng, App.qrcode_eng.closebott, Function() App.avvio_eng)
        AssertOpens(App.qrcode_ita, App.qrcode_ita.closebott, Function() App.avvio_ita)
    End Sub

    <Fact>
    Public Sub MediaPlayerPlaysTheChosenFileInFullScreen()
        ' A random name in the temp folder keeps runs from sharing a file, and the .mp3 extension
        ' is kept.
        Dim song = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".mp3")
        File.WriteAllText(song, "")
        For Each player As Form In {App.mediaplayerselrozo_eng, App.mediaplayerselrozo_ita}
            Dim box = Member(player, "txturl"), control = Member(player, "control_mediaplayer")
            player.Show()
            Answer(Sub() Raise(Member(player, "openbott"), "Click"), Sub(d) Type(d, song))
            Assert.Equal(song, box.Text)
            ' Clicking lblcont3 must pass the path to the player control, show it and empty
            ' txturl.
            Raise(Member(player, "lblcont3"), "Click")
            Assert.True(control.Visible)
            Assert.Equal(song, control.URL)
            Assert.Equal("", box.Text)
            ' Full screen is asserted only after the control has been given the URL.
            Raise(Member(player, "FullBott_APRI"), "Click")
            Assert.True(control.fullScreen)
        Next
        AssertOpens(App.mediaplayerselrozo_eng, App.mediaplayerselrozo_eng.CloseBott, Function() App.avvio_eng)
        AssertOpens(App.mediaplayerselrozo_ita, App.mediaplayerselrozo_ita.CloseBott, Function() App.avvio_ita)
    End Sub
End Class
