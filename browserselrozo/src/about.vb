''' <summary>
''' The About dialog fills its title and labels from the assembly's information when it loads. It
''' chooses English or Italian title wording by reading a menu caption on the gen form. Two controls
''' make gen.accesso navigate to an update address or a license address, then close the dialog.
''' Clicking the logo, any label or the description shows the concreditisist form instead.
''' </summary>
Public NotInheritable Class about

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Imposta il titolo della finestra di dialogo
        Dim ApplicationTitle As String
        ' An empty Title falls back to the assembly name, with any text after its last dot
        ' removed.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' Only the exact caption "Print Menu" selects the English title; any other caption,
        ' including a translated one, gives the Italian title.
        If gen.StampaToolStripMenuItem1.Text = "Print Menu" Then
            Me.Text = String.Format("About {0} ", ApplicationTitle)
        Else
            Me.Text = String.Format("Informazioni su {0}", ApplicationTitle)
        End If
        ' Inizializza tutto il testo visualizzato nella finestra di dialogo "Informazioni su" per l'assembly dell'applicazione
        ' in base ai valori dei riconoscimenti di assembly (cfr. Progetto le proprietà del progetto->Riconoscimenti)

        Me.LabelProductName.Text = My.Application.Info.ProductName
        ' The "Versione" prefix stays Italian whichever title language was chosen above.
        Me.LabelVersion.Text = String.Format("Versione {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.TextBoxDescription.Text = My.Application.Info.Description


        ' These two captions are bilingual and are reassigned on every load.
        aggbott1.Text = "See if your version is the latest - Aggiorna"
        VediLicenzaToolStripMenuItem.Text = "See License - Vedi Licenza"

    End Sub

    Private Sub aggbott1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aggbott1.Click

        gen.accesso.Navigate("http://updates.example/latest")
        ' The dialog closes straight after navigation starts, so the page appears in gen.
        Me.Close()

    End Sub

    Private Sub VediLicenzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VediLicenzaToolStripMenuItem.Click
        gen.accesso.Navigate("https://license.example/document")
        Me.Close()
    End Sub

    Private Sub LogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click

        ' Show does not block, so the About dialog stays open beside concreditisist.
        concreditisist.Show()

    End Sub

    Private Sub LabelProductName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelProductName.Click

        concreditisist.Show()

    End Sub

    Private Sub LabelVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelVersion.Click

        concreditisist.Show()

    End Sub

    Private Sub LabelCopyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCopyright.Click

        concreditisist.Show()

    End Sub

    Private Sub TextBoxDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDescription.Click

        concreditisist.Show()

    End Sub
End Class
