Imports System.IO

Public Class Notepad_eng

    ''' <summary>
    ''' Reads the whole chosen file as text into the editor and disables only the plain Open item
    ''' until Close re-enables it. Any read error is shown in a message box rather than thrown.
    ''' </summary>
    Private Sub OpenFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileToolStripMenuItem.Click
        Dim buffer As String = ""
        If openfile.ShowDialog() = DialogResult.OK Then
            Try
                buffer = My.Computer.FileSystem.ReadAllText(openfile.FileName)
                txtnote.Text = buffer
                Me.Text = "Notepad Selrozo - " + openfile.FileName
                lbltitolo.Text = openfile.FileName
                txtnote.Enabled = True
                closebott.Enabled = True
                OpenFileToolStripMenuItem.Enabled = False
            Catch excp As Exception
                MsgBox("Error: " + vbNewLine + excp.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears the editor and title label and re-enables both Open items. The window title keeps the
    ''' last file name, and txtnote stays enabled.
    ''' </summary>
    Private Sub closebott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebott.Click
        txtnote.Text = ""
        closebott.Enabled = False
        OpenFileToolStripMenuItem.Enabled = True
        OpenEncryptedFileToolStripMenuItem.Enabled = True
        lbltitolo.Text = ""
    End Sub

    ''' <summary>
    ''' Reverses the format written by SaveAsEncryptedText. The file holds space-separated decimal
    ''' numbers, and each one XORed with the numeric code gives back one UTF-16 character.
    ''' </summary>
    Private Sub OpenEncryptedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEncryptedFileToolStripMenuItem.Click
        Dim buffer As String = ""
        Dim testodec As String
        Dim testoarray() As String
        Dim chaveprotezione As Short
        If openfile.ShowDialog() = DialogResult.OK Then
            Try
                ' An empty answer, which is also what a cancelled InputBox returns, leaves the
                ' method without touching the editor.
                Dim password As String = InputBox("Insert protection code", "")
                If password = "" Then
                    Exit Sub
                End If
                ' The code is converted implicitly to Short. Anything that is not a whole number
                ' from -32768 to 32767 throws and ends in the error box below.
                chaveprotezione = password
                testodec = My.Computer.FileSystem.ReadAllText(openfile.FileName)
                ' Trim drops the space the saver writes after the last number, so Split yields no
                ' empty final token. An empty file still yields one empty token, which fails
                ' conversion and is reported as an error.
                testodec = testodec.Trim
                testoarray = testodec.Split(" ")
                For i As Integer = 0 To testoarray.Length - 1
                    Dim numero As Integer = testoarray(i)
                    ' With code 3, token "66" gives 66 Xor 3 = 65, which is "A". A wrong code does
                    ' not fail here; it yields different characters unless the result falls
                    ' outside the range ChrW accepts.
                    Dim carattere As Char = ChrW(numero Xor chaveprotezione)
                    buffer += carattere
                Next
                txtnote.Text = buffer
                Me.Text = "Notepad Selrozo - " + openfile.FileName + " [ENC]"
                lbltitolo.Text = openfile.FileName + " [ENC]"
                txtnote.Select(0, 0)
                txtnote.Enabled = True
                closebott.Enabled = True
                OpenEncryptedFileToolStripMenuItem.Enabled = False
            Catch excp As Exception
                MsgBox("Error: " + vbNewLine + excp.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes each editor character as its UTF-16 value XORed with the numeric code, then a space.
    ''' For example, "A" (65) with code 3 becomes "66 ". The False argument overwrites any existing
    ''' file instead of appending.
    ''' </summary>
    Private Sub SaveAsEncryptedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsEncryptedTextToolStripMenuItem.Click
        Dim scrivi As StreamWriter = Nothing
        Dim chaveprotezione As Short
        Dim carattere As Char
        Dim lunghezza As Integer
        If savefile.ShowDialog() = DialogResult.OK Then
            Try
                Dim password As String = InputBox("Insert protection code", "")
                If password = "" Then
                    Exit Sub
                End If
                ' Uses the same Short conversion as when opening. A non-numeric code throws before
                ' the writer is opened, so no file is created.
                chaveprotezione = password
                lunghezza = txtnote.Text.Length
                scrivi = My.Computer.FileSystem.OpenTextFileWriter(savefile.FileName, False)
                For i As Integer = 0 To lunghezza - 1
                    carattere = txtnote.Text.Substring(i, 1)
                    scrivi.Write((AscW(carattere) Xor chaveprotezione))
                    scrivi.Write(" ")
                Next
                closebott.Enabled = True
            Catch excp As Exception
                MsgBox("Error: " + vbNewLine + excp.Message, MsgBoxStyle.Exclamation)
            Finally
                ' Closes the writer whether the loop finished or threw. It is still Nothing when
                ' the code was empty or failed to convert.
                If Not scrivi Is Nothing Then
                    scrivi.Close()
                End If
            End Try

        End If
    End Sub

    Private Sub StampaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.Click
        anteprimastampa.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the editor text unencoded, replacing any existing file because append is False.
    ''' </summary>
    Private Sub SaveAsTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsTextToolStripMenuItem.Click
        If savefile.ShowDialog() = DialogResult.OK Then
            Try
                My.Computer.FileSystem.WriteAllText(savefile.FileName, txtnote.Text, False)
            Catch excp As Exception
                MsgBox("Error: " + vbNewLine + excp.Message, MsgBoxStyle.Exclamation)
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
        normbott.Enabled = False
        maxbott.Enabled = True
    End Sub

    Private Sub ChangeFontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFontToolStripMenuItem.Click
        ' Cancelling leaves the font unchanged. barraapp copies the font so it matches the editor.
        If fontdialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtnote.Font = fontdialog.Font
        barraapp.Font = txtnote.Font
    End Sub

    Private Sub ChangeBackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeBackColorToolStripMenuItem.Click
        If backdiag.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtnote.BackColor = backdiag.Color
        barraapp.BackColor = txtnote.BackColor
    End Sub

    Private Sub ChangeColorOfTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeColorOfTextToolStripMenuItem.Click
        If colortextdiag.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtnote.ForeColor = colortextdiag.Color
        barraapp.ForeColor = txtnote.ForeColor
        ' Hands the new text colour to the font dialog, so its colour setting matches the editor
        ' the next time it opens.
        fontdialog.Color = barraapp.ForeColor
    End Sub

    ''' <summary>
    ''' After each click, only the button for the window state not currently in effect stays
    ''' enabled.
    ''' </summary>
    Private Sub maxbott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxbott.Click
        Me.WindowState = FormWindowState.Maximized
        maxbott.Enabled = False
        normbott.Enabled = True
    End Sub

    Private Sub normbott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles normbott.Click
        Me.WindowState = FormWindowState.Normal
        normbott.Enabled = False
        maxbott.Enabled = True
    End Sub

    Private Sub ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton.Click
        avvio_eng.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Holds the character offset in txtnote.Text where the next printed page starts. It carries
    ''' over between PrintPage calls and is reset to 0 when the last page is done.
    ''' </summary>
    Private stampato As Integer

    Private Sub testo_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles testo.PrintPage
        ' The text area starts at (100,100). Its width and height subtract that 100, so its right
        ' and bottom edges fall exactly on the margin's.
        Dim pagina As New RectangleF(100, 100, e.MarginBounds.Right - 100, e.MarginBounds.Bottom - 100)
        Dim caratteri, righe As Integer
        ' The window title is drawn in red at (50,50) as a header on every page.
        e.Graphics.DrawString(Me.Text, txtnote.Font, Brushes.Red, 50, 50)
        ' MeasureString returns in caratteri how many of the remaining characters fit in the area,
        ' and exactly that many are drawn next.
        e.Graphics.MeasureString(txtnote.Text.Substring(stampato), txtnote.Font, pagina.Size, StringFormat.GenericDefault, caratteri, righe)
        e.Graphics.DrawString(txtnote.Text.Substring(stampato, caratteri), txtnote.Font, Brushes.Black, pagina)
        ' What doesn't fit on this page is printed on the next.
        stampato += caratteri
        ' With 5000 characters and 1800 fitting per page, pages start at 0, 1800 and 3600, and
        ' after the third page stampato reaches 5000, which stops printing. The reset makes the
        ' next print start from the beginning.
        e.HasMorePages = stampato < txtnote.Text.Length
        If Not e.HasMorePages Then stampato = 0
    End Sub
End Class
