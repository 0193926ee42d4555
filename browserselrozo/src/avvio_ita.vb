' Acts as an Italian-language start screen. On load it checks network availability; when offline
' it disables the browser button and swaps the connection icon. It then shows the current user,
' the operating system name and the local time. Each menu item and the browser button opens
' another form and then closes this one. A timer keeps the clock label current, and the start orb
' image follows the mouse through hover, press and leave.
Imports System.Windows.Forms
Public Class avvio_ita

    Dim fattore As Double
    Dim rete As Boolean
    Dim User As String
    Dim WindowsCompleto As String


    Private Sub Arresta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Arresta.Click
        MsgBox("Arrivederci dal tuo Browser Selrozo!", MsgBoxStyle.Information, "Browser Selrozo")
        Me.Close()
    End Sub

    Private Sub MediaPlayerSelrozoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mediaplayerselrozo_ita.Show()
        Me.Close()
    End Sub

    Private Sub NotepadSelrozoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notepad_ita.Show()
        Me.Close()

    End Sub

    Private Sub SelrozoQRCodeCreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        qrcode_ita.Show()
        Me.Close()
    End Sub


    Private Sub SelrozoMathFormulaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        formula_ita.Show()
        Me.Close()

    End Sub

    Private Sub start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connectivity is read only once at load, so gaining or losing the connection later does
        ' not re-enable or disable the browser button.
        rete = My.Computer.Network.IsAvailable
        If rete = False Then
            MsgBox("Non c'è internet. Controllare la connessione.", MsgBoxStyle.Exclamation, "NO INTERNET")
            MsgBox("Verrà disabilitato l'accesso al Browser Selrozo", MsgBoxStyle.Exclamation, "NO INTERNET")
            BrowserSelrozo.Enabled = False
            INTERNET.Image = My.Resources.LANNonDisponibile
        End If
        User = My.User.Name
        WindowsCompleto = My.Computer.Info.OSFullName
        Username.Text = "Sei " & User & " su un " & WindowsCompleto
        ' Assigning the Date to Text converts it using the current culture's format; the timer
        ' tick keeps the label up to date after this first value.
        orariolbl.Text = My.Computer.Clock.LocalTime
    End Sub

    Private Sub startbott_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startbott.MouseLeave
        ' No MouseUp handler restores the image, so after a press the pressed orb stays shown
        ' until the pointer leaves the control.
        startbott.Image = My.Resources.StartOrb_Default
    End Sub

    Private Sub startbott_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startbott.MouseHover
        startbott.Image = My.Resources.StartOrb_Selezionato
    End Sub

    Private Sub startbott_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles startbott.MouseDown
        startbott.Image = My.Resources.StartOrb_Premuto
    End Sub

    Private Sub BrowserSelrozo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowserSelrozo.Click
        ' Show comes before Close, so the target form is already open when this form goes away.
        Browser_ita.Show()
        Me.Close()
    End Sub

    Private Sub SelrozoMathFormulaCreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelrozoMathFormulaCreatorToolStripMenuItem.Click
        formula_ita.Show()
        Me.Close()
    End Sub

    Private Sub MediaPlayerSelrozoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaPlayerSelrozoToolStripMenuItem.Click
        mediaplayerselrozo_ita.Show()
        Me.Close()
    End Sub

    Private Sub NotepadSelrozoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadSelrozoToolStripMenuItem.Click
        Notepad_ita.Show()
        Me.Close()
    End Sub

  
    Private Sub orariotimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orariotimer.Tick
        ' The timer is stopped while the label is rewritten and started again afterwards, which
        ' also restarts its interval from this tick.
        orariotimer.Enabled = False
        orariolbl.Text = My.Computer.Clock.LocalTime
        orariotimer.Enabled = True
    End Sub
End Class
