''' <summary>
''' Dialog that collects a web address. OK records the typed text in a list that lives as long as
''' this form instance, then closes with an OK result, and Cancel closes with Cancel. The history
''' button shows all recorded entries in a message box. On load, label and button texts switch to
''' English or Italian by reading menu captions on the gen form.
''' </summary>
Public Class Navigate
    ''' <summary>
    ''' Entries are appended in click order with no duplicate check, so one address can appear
    ''' several times.
    ''' </summary>
    Dim URLsVisited As New Collection()
#Region "Bottoni"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        URLsVisited.Add(txtUrl.Text)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    Private Sub cronbott_Click(sender As System.Object, e As System.EventArgs) Handles cronbott.Click
        Dim URLsVisitedstring As String = ""
        For Each sitename As String In URLsVisited
            ' Each entry gets its own line; with no entries the message box shows empty text.
            URLsVisitedstring = URLsVisitedstring + sitename + vbNewLine
        Next
        MsgBox(URLsVisitedstring, MsgBoxStyle.Information, "Websites Visited")
    End Sub

#Region "Info e lingue"
    Private Sub Navigate_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If gen.SMSGratisToolStripMenuItem2.Text = "Free SMS" Then
            Me.lblInfoUrl.Text = "Enter here the web site and your browser will go directly. (NO QUERY RESEARCH)"
            Me.cronbott.Text = "Web Timeline"
            Me.Cancel_Button.Text = "Close"
        End If

        ' This check runs after the English one, so if both captions match, the Italian texts win.
        If gen.altripref_menu.Text = "Altri Preferiti" Then
            Me.lblInfoUrl.Text = "Inserisci qui il sito web e il Suo browser ci andrà direttamente. (NO QUERY DI RICERCA)"
            Me.cronbott.Text = "Cronologia"
            Me.Cancel_Button.Text = "Annulla"
        End If
    End Sub
#End Region


End Class
