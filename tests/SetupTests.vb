Imports System.IO

''' <summary>
''' Walks the setup wizard forms in order: licence, destination, download message and finish. The
''' download tests point the DownloadAddress setting at a LocalServer on the loopback. That server
''' either serves 3 MB of zero bytes or, once disposed, refuses connections, so both success and
''' failure are exercised without the network.
''' </summary>
Public Class SetupTests
    Inherits FormsTest

    <Fact>
    Public Sub NextFollowsTheAcceptChoiceAndOpensTheDestination()
        Dim licence = Setup.licbrgall_en
        licence.Show()
        ' Next stays disabled until accept is checked, and checking refuse disables it again.
        Assert.False(licence.bottsc3.Enabled)
        licence.accliccheck.Checked = True
        Assert.True(licence.bottsc3.Enabled)
        licence.rifliccheck.Checked = True
        Assert.False(licence.bottsc3.Enabled)
        licence.accliccheck.Checked = True
        ' Next must open exactly one modal dialog, the destination form, whose caption comes
        ' before the bar in Answer's result. The licence form must then be disposed.
        Assert.Equal("Destination of Browser Selrozo 1.0.3.2|", Assert.Single(Answer(Sub() Raise(licence.bottsc3, "Click"))))
        Assert.True(licence.IsDisposed)
    End Sub

    <Fact>
    Public Sub DestinationShowsDrivesDownloadTimeAndOpensTheDownload()
        Dim destination = Setup.percorso_en
        destination.Show()
        Dim ready = IO.DriveInfo.GetDrives().Where(Function(d) d.IsReady).Count()
        ' The free-space link must show one dialog per ready drive.
        Assert.Equal(ready, Answer(Sub() Raise(destination.freedisksist, "LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))).Count)
        Dim hidden As Boolean
        ' While the download-time dialog is open, the destination form must be hidden, and it must
        ' be visible again once the dialog closes.
        Assert.Equal("Download Time|", Assert.Single(Answer(Sub() Raise(destination.downlink, "LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)),
                                                           Sub(d)
                                                               hidden = Not destination.Visible
                                                               d.Close()
                                                           End Sub)))
        Assert.True(hidden)
        Assert.True(destination.Visible)
        Assert.Equal("Setup Control|", Assert.Single(Answer(Sub() Raise(destination.bottsc4, "Click"))))
    End Sub

    <Fact>
    Public Sub DownloadWaitsForTheTickThenSavesTheSetupAndFinishes()
        Dim target = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "setup_1032.exe")
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        ' 3 × 1048576 bytes is the file size checked below and the 3 MB shown in Label2.
        Using server As New LocalServer(New Byte(3 * 1048576 - 1) {})
            SetupBrowserSelrozo.My.MySettings.Default("DownloadAddress") = server.Address & "setup_1032.exe"
            Setup.percorso_en.savetext.Text = target
            Dim message = Setup.Messaggio
            message.Show()
            Assert.False(message.downbott.Enabled)
            ' A single timer tick is what enables the download button.
            Raise(message.timer, "Tick")
            Assert.True(message.downbott.Enabled)
            Raise(message.downbott, "Click")
            ' The download completes asynchronously, so messages are pumped until the finish form
            ' appears.
            WaitFor(Function() Setup.finish_en.Visible)
            Assert.True(message.IsDisposed)
            Assert.Equal(3 * 1048576, New FileInfo(target).Length)
            Assert.Equal("100%", message.Label1.Text)
            Assert.Equal("3 MB / 3 MB", message.Label2.Text)
            Assert.Equal(target, Setup.finish_en.savetext.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FailedDownloadSaysSoAndCanBeTriedAgain()
        ' A listener started and stopped at once leaves a port that nothing answers on, so the
        ' download must fail.
        Dim closed As New LocalServer({})
        closed.Dispose()
        SetupBrowserSelrozo.My.MySettings.Default("DownloadAddress") = closed.Address & "setup_1032.exe"
        Setup.percorso_en.savetext.Text = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim message = Setup.Messaggio
        message.Show()
        Raise(message.timer, "Tick")
        Dim warned As Boolean
        Dim said = Answer(Sub()
                              Raise(message.downbott, "Click")
                              ' Waiting inside Answer lets the error dialog be caught. The wait
                              ' ends on the warning, or if the form closes instead.
                              WaitFor(Function() warned OrElse message.IsDisposed)
                          End Sub, Sub(d)
                                       warned = True
                                       d.Close()
                                   End Sub)
        Assert.Contains("|Error: ", Assert.Single(said))
        Assert.False(message.IsDisposed)
        Assert.False(Setup.finish_en.Visible)
        Assert.True(message.downbott.Enabled)
    End Sub
End Class
