''' <summary>
''' Acts as a launcher: each menu or button handler shows another form and then closes this one,
''' while the Load handler fills labels and menu items with computer, user, OS, memory and clock
''' details. The memory values are divided by powers of the field fattore, which Load sets before
''' using it.
''' </summary>
Public Class accessogenerale
    ''' <summary>
    ''' Holds 1024 once Load runs; its third and fourth powers turn byte counts into GB and TB.
    ''' </summary>
    Private fattore As Double

    ''' <summary>
    ''' Shows the target form before closing this one, the same order every navigation handler below
    ''' uses.
    ''' </summary>
    Private Sub accbr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accbr.Click
        gen.Show()
        Me.Close()
    End Sub

    Private Sub chiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chiudi.Click
        Me.Close()
    End Sub

    Private Sub MediaPlayerSelrozoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaPlayerSelrozoToolStripMenuItem.Click
        mediaplayerselrozo.Show()
        Me.Close()
    End Sub

    Private Sub FlashPlayerSelrozoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashPlayerSelrozoToolStripMenuItem.Click
        flashplayer.Show()
        Me.Close()
    End Sub

    Private Sub accessogenerale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 2^10 = 1024, so fattore^3 is 1,073,741,824 bytes per GB.
        fattore = 2 ^ 10

        'Computer name RAM and name of OS and Clock
        lblusername.Text = My.Computer.Name
        UsernameToolStripMenuItem1.Text = My.User.Name
        'GB/TB conversion
        TotmemToolStripMenuItem.Text = Math.Round(My.Computer.Info.TotalPhysicalMemory / (fattore ^ 3), 2) & " GB"
        AvmemToolStripMenuItem.Text = Math.Round(My.Computer.Info.AvailablePhysicalMemory / (fattore ^ 3), 2) & " GB"
        FullNameToolStripMenuItem.Text = My.Computer.Info.OSFullName
        VersionToolStripMenuItem.Text = My.Computer.Info.OSVersion
        ' Virtual memory uses fattore^4, so 140,737,488,355,328 bytes shows as "128 TB".
        TommemToolStripMenuItem.Text = Math.Round(My.Computer.Info.TotalVirtualMemory / (fattore ^ 4), 2) & " TB"
        AvvirtmemToolStripMenuItem.Text = Math.Round(My.Computer.Info.AvailableVirtualMemory / (fattore ^ 4), 2) & " TB"
        ' The clock is read once here, when the form loads.
        DataToolStripMenuItem.Text = My.Computer.Clock.LocalTime


    End Sub

    Private Sub NotepadSelrozoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadSelrozoToolStripMenuItem.Click
        Notepad.Show()
        Me.Close()
    End Sub

    Private Sub UrlShortenerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrlShortenerToolStripMenuItem.Click
        shorturl_part1.Show()
        Me.Close()
    End Sub

    Private Sub QRCodesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QRCodesToolStripMenuItem.Click
        qrcode.Show()
        Me.Close()
    End Sub

    Private Sub MathFormulaCreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MathFormulaCreatorToolStripMenuItem.Click
        formula.Show()
        Me.Close()
    End Sub
End Class
