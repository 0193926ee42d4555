''' <summary>
''' Modal form that shows percorso_en again when it closes and opens a web form in the default
''' browser.
''' </summary>
Public Class timedown

    Private Sub timedown_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Close()
        percorso_en.Show()
    End Sub

    Private Sub ordercd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordercd.Click
        Process.Start("http://www.tfaforms.com/FORM_ID")
    End Sub
End Class
