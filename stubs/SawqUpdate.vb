' Stand-in for the SawqUpdate update-check library, which can't be had here: a small working
' replacement. CheckUpdate reads the text at InformationFile; its first line is the newest
' version, and when that is greater than CurrentVersion the user is told so in a message box.
' When the file can't be read, or its version is not newer, it says nothing.
Imports System.Net

Namespace SawqUpdate
    Public Class Sawq
        Public Shared InformationFile As String
        Public Shared CurrentVersion As String

        Public Shared Sub CheckUpdate()
            Dim newest As Version
            Try
                Using client As New WebClient
                    newest = New Version(client.DownloadString(InformationFile).Split(ControlChars.Lf)(0).Trim())
                End Using
            Catch ex As Exception
                Exit Sub
            End Try
            If newest > New Version(CurrentVersion) Then
                MsgBox("Version " & newest.ToString() & " is available (this is " & CurrentVersion & ").", MsgBoxStyle.Information, "Update")
            End If
        End Sub
    End Class
End Namespace
