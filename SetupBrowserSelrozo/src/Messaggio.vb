' Downloads a file from the address in the application settings to the path typed in percorso_en's
' text box, showing progress in percent and megabytes. Loading the form starts the timer and
' creates the target folders, and each tick enables the download button. Success closes this form
' and shows finish_en, while an error shows a message and re-enables the button for a retry.
Imports System.Net
Public Class Messaggio
    Public WithEvents download As WebClient

    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick
        downbott.Enabled = True
    End Sub

    Private Sub Messaggio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        timer.Enabled = True
        My.Computer.FileSystem.CreateDirectory("C:\Temp")
        My.Computer.FileSystem.CreateDirectory("C:\Temp\Browser Selrozo")
    End Sub

    Private Sub downbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downbott.Click
        ' Disabled on click, and the completion handler re-enables it only when the download
        ' fails.
        downbott.Enabled = False
        download = New WebClient
        download.DownloadFileAsync(New Uri(My.Settings.DownloadAddress), percorso_en.savetext.Text)
    End Sub

    Private Sub download_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles download.DownloadFileCompleted
        If e.Error IsNot Nothing Then
            MsgBox("Error: " & vbNewLine & e.Error.Message, MsgBoxStyle.Exclamation)
            downbott.Enabled = True
            Exit Sub
        End If
        Me.Close()
        finish_en.Show()
        ProgressBar1.Value = 0
    End Sub

    Private Sub download_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles download.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        Label1.Text = Math.Round(e.ProgressPercentage, 2) & "%"
        ' Byte counts divided by 1048576 give megabytes, so 5242880 received of 10485760 shows "5
        ' MB / 10 MB".
        Label2.Text = Math.Round(e.BytesReceived / 1048576.0, 2) & " MB" & " / " & Math.Round(e.TotalBytesToReceive / 1048576.0, 2) & " MB"
    End Sub
End Class
