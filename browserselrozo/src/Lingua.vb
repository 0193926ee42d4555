Imports SawqUpdate

Public Class Lingua

    Private Sub Lingua_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The update source and the running version are both set before CheckUpdate is called, so
        ' the check runs with these values each time this form loads.
        Sawq.InformationFile = "https://updates.example/browser/update.txt"
        Sawq.CurrentVersion = Application.ProductVersion
        Sawq.CheckUpdate()
    End Sub

    Private Sub English_Click(sender As Object, e As EventArgs) Handles English.Click
        ' Each language button opens its own start form, then closes this one.
        avvio_eng.Show()
        Me.Close()
    End Sub

    Private Sub Italiano_Click(sender As Object, e As EventArgs) Handles Italiano.Click
        avvio_ita.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes the form without opening either language's start form.
        Me.Close()
    End Sub
End Class
