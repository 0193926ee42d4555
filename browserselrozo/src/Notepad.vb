''' <summary>
''' Form that edits text in txtnote and saves or loads it either as plain text or in an encoded
''' form: a space-separated list of numbers, one per character, each XORed with a numeric code the
''' user types. The save-encoded handler writes that format and the open-encoded handler splits it
''' on spaces and XORs each number back with the same code. For example, 'A' (65) with code 3 is
''' written as "66 ", and 66 Xor 3 gives 65 again. Open handlers fill txtnote, enable closebott and
''' disable their own menu item, and closebott clears the text and re-enables both open items.
''' Appearance handlers copy the dialog choices onto txtnote and mirror them onto barraapp.
''' </summary>
Public Class Notepad


    Private Sub OpenFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileToolStripMenuItem.Click
        Dim contents As String = ""
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                contents = My.Computer.FileSystem.ReadAllText(openfile.FileName)
                txtnote.Text = contents
                ' The title shows the opened path, so after an open the caption tells which file
                ' is being edited.
                Me.Text = "Notepad Selrozo - " & openfile.FileName
                txtnote.Enabled = True
                closebott.Enabled = True
                ' Only the plain open item is disabled here; closebott re-enables it.
                OpenFileToolStripMenuItem.Enabled = False
            Catch ex As Exception
                MsgBox("An error occurred." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Notepad Error")
            End Try
        End If
    End Sub

    Private Sub closebott_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebott.Click
        ' The text is cleared but no file handle is held, since every reader and writer here
        ' closes its file within its own handler.
        txtnote.Text = ""
        closebott.Enabled = False
        OpenFileToolStripMenuItem.Enabled = True
        OpenEncryptedFileToolStripMenuItem.Enabled = True
    End Sub


    Private Sub ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton.Click
        sellang.Show()
        Me.Close()
    End Sub

    Private Sub OpenEncryptedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEncryptedFileToolStripMenuItem.Click
        Dim contents As String
        Dim asciiEnc As Char
        Dim passw As Short
        Dim decoded As String = ""
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim password As String
                password = InputBox("Enter Encryption Code", "Notepad Request")
                ' An empty or cancelled prompt ends the handler before the file is read, leaving
                ' the form unchanged.
                If password = "" Then Exit Sub
                ' Text that is not a whole number in -32768..32767 makes this conversion throw,
                ' which the Catch below reports.
                passw = CType(password, Short)
                contents = My.Computer.FileSystem.ReadAllText(openfile.FileName)
                ' The trailing space that the save handler writes after the last number is trimmed
                ' off, so Split gives no empty last item. An empty file still gives one empty
                ' item, and CInt on it throws into the Catch.
                contents = contents.Trim
                Dim myArr() As String
                myArr = contents.Split(" "c)
                Dim x As Integer
                Dim ascii As Integer
                For x = 0 To myArr.Length - 1
                    ascii = CInt(myArr(x))
                    ' XOR with the same code undoes the XOR done on save, giving back the original
                    ' UTF-16 code.
                    asciiEnc = ChrW(ascii Xor passw)
                    decoded = decoded & asciiEnc
                Next
                txtnote.Text = decoded
                Me.Text = "Notepad Selrozo - " & openfile.FileName & " [ENC]"
                ' The caret moves to the start of the decoded text instead of leaving the whole
                ' text selected.
                txtnote.Select(0, 0)
                txtnote.Enabled = True
                closebott.Enabled = True
                OpenEncryptedFileToolStripMenuItem.Enabled = False
            Catch ex As Exception
                MsgBox("An error occurred." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Notepad Error")
            End Try
        End If
    End Sub

    Private Sub SaveAsEncryptedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsEncryptedTextToolStripMenuItem.Click
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim stream As IO.StreamWriter = Nothing
            Try
                Dim password As String
                password = InputBox("Enter Encryption Code")
                ' Exiting here still runs the Finally block, which finds stream still Nothing and
                ' skips Close.
                If password = "" Then Exit Sub
                ' The same parse rules as on open apply, and the same code must be entered later
                ' to read the file back.
                Dim passw As Short = CType(password, Short)
                Dim torun As Integer
                torun = txtnote.Text.Length
                ' False overwrites any existing file rather than appending to it.
                stream = My.Computer.FileSystem.OpenTextFileWriter(savefile.FileName, False)
                Dim i As Integer
                Dim letter As Char
                For i = 0 To torun - 1
                    letter = CType(txtnote.Text.Substring(i, 1), Char)
                    ' Each character is written as the decimal Integer that AscW Xor passw gives,
                    ' followed by one space separator.
                    stream.Write(AscW(letter) Xor passw)
                    stream.Write(" ")
                Next
                closebott.Enabled = True
            Catch ex As Exception
                MsgBox("An error occurred." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Notepad Error")
            Finally
                ' The writer is closed even after an error, so partly written output is flushed
                ' and the file released.
                If Not stream Is Nothing Then
                    stream.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub StampaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.Click
        MsgBox("Save the file as text and open with Browser Selrozo.", MsgBoxStyle.Critical, "Notepad BUG")
    End Sub

    Private Sub SaveAsTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsTextToolStripMenuItem.Click
        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Plain text is written as-is, overwriting the chosen file.
                My.Computer.FileSystem.WriteAllText(savefile.FileName, txtnote.Text, False)
            Catch ex As Exception
                MsgBox("An error occurred." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Notepad Error")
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
        ' A cancelled dialog changes nothing.
        If fontdialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        txtnote.Font = fontdialog.Font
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
        ' The font dialog's colour is set to match, so it opens showing the current text colour.
        fontdialog.Color = barraapp.ForeColor
    End Sub

    Private Sub maxbott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxbott.Click
        ' Maximizing disables this button and enables normbott, so only the button for the other
        ' window state is clickable.
        Me.WindowState = FormWindowState.Maximized
        maxbott.Enabled = False
        normbott.Enabled = True
    End Sub

    Private Sub normbott_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles normbott.Click
        Me.WindowState = FormWindowState.Normal
        normbott.Enabled = False
        maxbott.Enabled = True
    End Sub
End Class
