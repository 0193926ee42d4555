' Serves as the English start screen. On load it checks network availability once, disables the
' browser entry when offline, and shows the user, the OS name and the current time. A timer keeps
' the time label current. The start orb swaps images on hover, leave and press. Each launcher
' entry shows its target form and then closes this one.
Imports System.IO, System.Reflection

Public Class avvio_eng
    Dim fattore As Double
    ''' <summary>
    ''' Holds the network result from the load handler; only that handler reads it.
    ''' </summary>
    Dim rete As Boolean
    Private Sub Arresta_Click(sender As Object, e As EventArgs) Handles Arresta.Click
        MsgBox("Goodbye from Browser Selrozo!", MsgBoxStyle.Information, "Browser Selrozo")
        ' MsgBox is modal, so the form closes only after the user dismisses the goodbye message.
        Me.Close()
    End Sub


    Private Sub MediaPlayerSelrozoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        mediaplayerselrozo_eng.Show()
        Me.Close()
    End Sub

    Private Sub NotepadSelrozoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Notepad_eng.Show()
        Me.Close()
    End Sub

    Private Sub SelrozoQRCodeCreatorToolStripMenuItem_Click(sender As Object, e As EventArgs)
        qrcode_eng.Show()
        Me.Close()
    End Sub

    Private Sub SelrozoMathFormulaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        formula_eng.Show()
        Me.Close()
    End Sub
    Dim User As String
    Dim WindowsCompleto As String
    Private Sub start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Network is checked only once here; nothing in this class re-enables BrowserSelrozo or
        ' restores the icon if a connection appears later.
        rete = My.Computer.Network.IsAvailable
        If rete = False Then
            MsgBox("No Internet connection.", MsgBoxStyle.Exclamation, "NO INTERNET")
            MsgBox("It will be disabled access to the Browser Selrozo", MsgBoxStyle.Exclamation, "NO INTERNET")
            BrowserSelrozo.Enabled = False
            INTERNET.Image = My.Resources.LANNonDisponibile
        End If

        User = My.User.Name
        WindowsCompleto = My.Computer.Info.OSFullName
        Username.Text = "You are " + User + " on a " + WindowsCompleto


        ' LocalTime is a Date, implicitly converted to text in the current culture's format.
        orariolbl.Text = My.Computer.Clock.LocalTime

    End Sub

    Private Sub startbott_MouseLeave(sender As Object, e As EventArgs) Handles startbott.MouseLeave
        startbott.Image = My.Resources.StartOrb_Default
    End Sub


    Private Sub startbott_MouseHover(sender As Object, e As EventArgs) Handles startbott.MouseHover
        startbott.Image = My.Resources.StartOrb_Selezionato
    End Sub
    Private Sub startbott_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles startbott.MouseDown
        ' No MouseUp handler resets the image, so the pressed image stays until MouseLeave
        ' restores the default.
        startbott.Image = My.Resources.StartOrb_Premuto
    End Sub

    Private Sub BrowserSelrozo_Click(sender As Object, e As EventArgs) Handles BrowserSelrozo.Click
        Browser_eng.Show()
        ' Show runs before Close, so the browser form is already open when this one goes away.
        Me.Close()
    End Sub

    Private Sub SelrozoMathFormulaCreatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelrozoMathFormulaCreatorToolStripMenuItem.Click
        formula_eng.Show()
        Me.Close()
    End Sub

    Private Sub MediaPlayerSelrozoToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles MediaPlayerSelrozoToolStripMenuItem.Click
        mediaplayerselrozo_eng.Show()
        Me.Close()
    End Sub

    Private Sub NotepadSelrozoToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles NotepadSelrozoToolStripMenuItem.Click
        Notepad_eng.Show()
        Me.Close()
    End Sub

    Private Sub orariotimer_Tick(sender As Object, e As EventArgs) Handles orariotimer.Tick
        ' Disabling the timer around the update stops ticks from overlapping the label write;
        ' re-enabling restarts the interval count.
        orariotimer.Enabled = False
        orariolbl.Text = My.Computer.Clock.LocalTime
        orariotimer.Enabled = True
    End Sub
End Class
