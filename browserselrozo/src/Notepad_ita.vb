''' <summary>
''' A Windows Forms text editor that loads and saves the text box contents either as plain text or
''' in a numeric XOR-encoded form, and can print it. The encoded format stores each character as its
''' decimal code XORed with a user-entered Short, with a space after each number. Opening a file
''' fills txtnote, shows the path in the title and label, and disables the matching open command
''' until closebott clears the editor. Printing goes through anteprimastampa; the testo PrintPage
''' handler uses the stampato field to carry the print position from one page to the next.
''' </summary>
Public Class Notepad_ita


    Private Sub OpenFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileToolStripMenuItem.Click
        Dim testoTemporaneo As String = ""
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                testoTemporaneo = My.Computer.FileSystem.ReadAllText(openfile.FileName)
                txtnote.Text = testoTemporaneo
                Me.Text = "Notepad Selrozo - " & openfile.FileName
                lbltitolo.Text = openfile.FileName
                txtnote.Enabled = True
                closebott.Enabled = True
                ' Only the plain-open command is disabled here; closebott re-enables both open
                ' commands.
                OpenFileToolStripMenuItem.Enabled = False

            Catch exx As Exception
                'caso un bel messaggio di errore
                MsgBox("Errore: " & vbNewLine & exx.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub

    Private Sub closebott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebott.Click
        txtnote.Text = ""
        closebott.Enabled = False
        OpenFileToolStripMenuItem.Enabled = True
        OpenEncryptedFileToolStripMenuItem.Enabled = True
        lbltitolo.Text = ""
    End Sub

    Private Sub OpenEncryptedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEncryptedFileToolStripMenuItem.Click

        Dim testoTemporaneo As String = ""
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim cod As String
                cod = InputBox("Inserisci codice di protezione")
                ' Cancelling the prompt returns an empty string, which ends the handler without
                ' reading the file.
                If cod = "" Then Exit Sub
                Dim codshort As Short
                ' The implicit String-to-Short conversion throws on non-numeric or out-of-range
                ' input, and the Catch below reports it.
                codshort = cod
                Dim testodec As String
                testodec = My.Computer.FileSystem.ReadAllText(openfile.FileName)
                ' The writer puts a space after every number, so trimming removes the trailing one
                ' before splitting; otherwise Split would yield a final empty token that cannot
                ' convert to Integer.
                testodec = testodec.Trim()
                Dim arra() As String = testodec.Split(" ")
                Dim c, t As Integer
                Dim carattere As Char
                For c = 0 To arra.Length - 1
                    ' Each token is parsed back to its number and XORed with the same code, which
                    ' undoes the save step: with code 3, the token "66" gives 66 Xor 3 = 65, which
                    ' is 'A'.
                    t = arra(c)
                    carattere = ChrW(t Xor codshort)
                    testoTemporaneo = testoTemporaneo & carattere
                Next
                txtnote.Text = testoTemporaneo
                Me.Text = "Notepad Selrozo - " & openfile.FileName & " [ENC]"
                lbltitolo.Text = openfile.FileName & " [ENC]"
                ' Places the caret at the start with nothing selected.
                txtnote.Select(0, 0)
                txtnote.Enabled = True
                closebott.Enabled = True
                OpenEncryptedFileToolStripMenuItem.Enabled = False
            Catch exx As Exception
                'caso un bel messaggio di errore
                MsgBox("Errore: " & vbNewLine & exx.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    Private Sub SaveAsEncryptedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsEncryptedTextToolStripMenuItem.Click
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim infile As System.IO.StreamWriter = Nothing
            Try
                Dim cod As String
                cod = InputBox("Inserisci codice di protezione")
                ' Exiting here still runs the Finally block, where infile is still Nothing, so no
                ' close is attempted.
                If cod = "" Then Exit Sub
                Dim codshort As Short
                codshort = cod
                Dim n, i As Integer
                n = txtnote.Text.Length
                ' False overwrites any existing file instead of appending to it.
                infile = My.Computer.FileSystem.OpenTextFileWriter(savefile.FileName, False)
                Dim carattere As Char
                For i = 0 To n - 1
                    carattere = txtnote.Text.Substring(i, 1)
                    ' Writes the character code XORed with the key as decimal text; with code 3,
                    ' 'A' (65) is written as "66 ".
                    infile.Write(AscW(carattere) Xor codshort)
                    infile.Write(" ")
                Next
                closebott.Enabled = True
            Catch exx As Exception
                MsgBox("Errore: " & vbNewLine & exx.Message, MsgBoxStyle.Exclamation)
            Finally
                If infile IsNot Nothing Then
                    infile.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub StampaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.Click
        anteprimastampa.ShowDialog()
    End Sub

    Private Sub SaveAsTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsTextToolStripMenuItem.Click
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                My.Computer.FileSystem.WriteAllText(savefile.FileName, txtnote.Text, False)
            Catch exx As Exception
                MsgBox("Errore: " & vbNewLine & exx.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    Private Sub maxbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Maximized
        maxbott.Enabled = False
        normbott.Enabled = True

    End Sub

    Private Sub normbott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Normal
        normbott.Enabled = False 'prendiamo ben nota di disattivare il pulsante che ci porta in quella modalità
        maxbott.Enabled = True 'ora attiviamo il pulsante che ci porta in modalita' ingrandita

    End Sub

    Private Sub ChangeFontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFontToolStripMenuItem.Click
        If fontdialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        txtnote.Font = fontdialog.Font
        ' Keeps the toolbar's font in step with the editor.
        barraapp.Font = txtnote.Font

    End Sub

    Private Sub ChangeBackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeBackColorToolStripMenuItem.Click
        If backdiag.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        txtnote.BackColor = backdiag.Color
        barraapp.BackColor = txtnote.BackColor
    End Sub

    Private Sub ChangeColorOfTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeColorOfTextToolStripMenuItem.Click
        If colortextdiag.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        txtnote.ForeColor = colortextdiag.Color
        barraapp.ForeColor = txtnote.ForeColor
        ' Stores the text colour in the font dialog so it matches the current text the next time
        ' that dialog opens.
        fontdialog.Color = barraapp.ForeColor
    End Sub

    Private Sub maxbott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxbott.Click
        Me.WindowState = FormWindowState.Maximized
        maxbott.Enabled = False
        normbott.Enabled = True
    End Sub

    Private Sub normbott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles normbott.Click
        Me.WindowState = FormWindowState.Normal
        normbott.Enabled = False 'prendiamo ben nota di disattivare il pulsante che ci porta in quella modalità
        maxbott.Enabled = True 'ora attiviamo il pulsante che ci porta in modalita' ingrandita

    End Sub

    Private Sub ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton.Click
        ' Shows the avvio_ita form before closing this one.
        avvio_ita.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Index of the next character of txtnote.Text to print; it persists between PrintPage calls
    ''' and is reset to 0 once the last page is done.
    ''' </summary>
    Private stampato As Integer

    Private Sub testo_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles testo.PrintPage
        ' The text area starts at (100,100), below the title line drawn at (50,50), and its width
        ' and height run to the right and bottom margins less 100.
        Dim pagina As New RectangleF(100, 100, e.MarginBounds.Right - 100, e.MarginBounds.Bottom - 100)
        Dim caratteri, righe As Integer
        e.Graphics.DrawString(Me.Text, txtnote.Font, Brushes.Red, 50, 50)
        ' MeasureString returns in caratteri how many characters of the remaining text fit in the
        ' page rectangle.
        e.Graphics.MeasureString(txtnote.Text.Substring(stampato), txtnote.Font, pagina.Size, StringFormat.GenericDefault, caratteri, righe)
        e.Graphics.DrawString(txtnote.Text.Substring(stampato, caratteri), txtnote.Font, Brushes.Black, pagina)
        ' Quello che non sta in questa pagina va nella successiva.
        stampato += caratteri
        ' For example, with 5000 characters of which 1800 fit on a page, stampato becomes 1800 and
        ' another page is requested; that page starts printing from character 1800.
        e.HasMorePages = stampato < txtnote.Text.Length
        ' The reset lets the next print or preview start again from the first character.
        If Not e.HasMorePages Then stampato = 0
    End Sub
End Class
