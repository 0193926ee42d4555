''' <summary>
''' Copies the path in percorso_en's savetext box on load, and its button exits the whole
''' application.
''' </summary>
Public Class finish_en

    Private Sub finish_en_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        savetext.Text = percorso_en.savetext.Text
    End Sub

    Private Sub bottfine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottfine.Click
        Application.Exit()
    End Sub
End Class
