''' <summary>
''' Keeps bottsc3 enabled exactly while accliccheck is ticked, and clicking bottsc3 closes this form
''' and shows percorso_en as a modal dialog.
''' </summary>
Public Class licbrgall_en

    Private Sub accliccheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accliccheck.CheckedChanged
        bottsc3.Enabled = accliccheck.Checked
    End Sub

    Private Sub bottsc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottsc3.Click
        Me.Close()
        percorso_en.ShowDialog()
    End Sub
End Class
