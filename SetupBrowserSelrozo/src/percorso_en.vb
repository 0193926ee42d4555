''' <summary>
''' Form that reports each drive's size and free space, opens the Messaggio dialog, or hides itself
''' while timedown runs modally.
''' </summary>
Public Class percorso_en

    ''' <summary>
    ''' Captured once at form creation, so drives attached afterwards are not listed.
    ''' </summary>
    Private driveInfo() As System.IO.DriveInfo = System.IO.DriveInfo.GetDrives

    Private Sub freedisksist_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles freedisksist.LinkClicked

        Dim drive As System.IO.DriveInfo
        For Each drive In driveInfo
            Try

                ' Sizes are raw byte counts; a drive that is not ready throws and is skipped
                ' silently.
                MsgBox("Drive: " & drive.Name & Environment.NewLine & "Size: " & drive.TotalSize.ToString() & Environment.NewLine & "Free Space: " & drive.TotalFreeSpace.ToString() & Environment.NewLine & Environment.NewLine, vbInformation, "Space on Disks")

            Catch ex As Exception

            End Try
        Next

    End Sub

    Private Sub bottsc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottsc4.Click
        Messaggio.ShowDialog()
    End Sub

    Private Sub downlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles downlink.LinkClicked
        Me.Hide()
        timedown.ShowDialog()

    End Sub
End Class
