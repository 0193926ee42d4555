Imports System.IO

''' <summary>
''' Drives both notepad forms through plain and encrypted open and save, printing, and the
''' window-state buttons. Each file dialog and code prompt is answered in turn through FormsTest's
''' Answer and Type. Files live in a random folder made for each test-class instance, so the tests
''' don't share files. Failures are detected from the caption-and-message strings Answer returns, by
''' looking for the language's Error or Errore prefix.
''' </summary>
Public Class NotepadTests
    Inherits FormsTest

    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Private Function Notepads() As Form()
        Return {App.Notepad_eng, App.Notepad_ita}
    End Function

    <Fact>
    Public Sub OpensSavesAndClosesTextFiles()
        Dim source = Path.Combine(folder, "note.txt")
        File.WriteAllText(source, "hello")
        For Each notepad In Notepads()
            ' saved is named after the form, so the English and Italian runs write separate files.
            Dim text = Member(notepad, "txtnote"), title = Member(notepad, "lbltitolo"), saved = Path.Combine(folder, notepad.Name & ".txt")
            notepad.Show()
            ' The answer types the source path into the open dialog and accepts it. The file's
            ' text and path must then appear in txtnote and lbltitolo.
            Answer(Sub() Raise(Member(notepad, "OpenFileToolStripMenuItem"), "Click"), Sub(d) Type(d, source))
            Assert.Equal("hello", text.Text)
            Assert.Equal(source, title.Text)
            text.Text = "changed"
            Answer(Sub() Raise(Member(notepad, "SaveAsTextToolStripMenuItem"), "Click"), Sub(d) Type(d, saved))
            Assert.Equal("changed", File.ReadAllText(saved))
            ' A file can't be saved inside a file: the notepad says so and keeps the text.
            Dim said = Answer(Sub() Raise(Member(notepad, "SaveAsTextToolStripMenuItem"), "Click"), Sub(d) Type(d, Path.Combine(source, "note.txt")))
            Assert.Contains(If(notepad.Name = "Notepad_eng", "|Error: ", "|Errore: "), said.Last())
            Assert.Equal("changed", text.Text)
            ' Closing the document must clear both the text and the title.
            Raise(Member(notepad, "closebott"), "Click")
            Assert.Equal("", text.Text)
            Assert.Equal("", title.Text)
        Next
    End Sub

    <Fact>
    Public Sub EncryptedFilesRoundTripWithTheProtectionCode()
        For Each notepad In Notepads()
            Dim text = Member(notepad, "txtnote"), secret = Path.Combine(folder, notepad.Name & ".enc")
            notepad.Show()
            text.Text = "Ab"
            ' Two dialogs follow in order: the save dialog gets the path, then the code prompt
            ' gets 7.
            Answer(Sub() Raise(Member(notepad, "SaveAsEncryptedTextToolStripMenuItem"), "Click"), Sub(d) Type(d, secret), Sub(d) Type(d, "7"))
            ' The expected text matches each character's code XORed with 7, written in decimal and
            ' followed by a space. A is 65, giving 70; b is 98, giving 101.
            Assert.Equal("70 101 ", File.ReadAllText(secret))
            text.Text = ""
            Answer(Sub() Raise(Member(notepad, "OpenEncryptedFileToolStripMenuItem"), "Click"), Sub(d) Type(d, secret), Sub(d) Type(d, "7"))
            Assert.Equal("Ab", text.Text)
            Assert.Equal(secret & " [ENC]", Member(notepad, "lbltitolo").Text)
            ' Past 32767 characters, and characters outside the ANSI code page, come back the same.
            Dim longer = "Жé€" & New String("x"c, 32767)
            text.Text = longer
            ' A count of exactly two means only the file and code prompts appeared, with no error
            ' message after them.
            Assert.Equal(2, Answer(Sub() Raise(Member(notepad, "SaveAsEncryptedTextToolStripMenuItem"), "Click"), Sub(d) Type(d, secret & "2"), Sub(d) Type(d, "7")).Count)
            ' Closing clears the text first, so the equality below can only pass through the
            ' reopened file.
            Raise(Member(notepad, "closebott"), "Click")
            Answer(Sub() Raise(Member(notepad, "OpenEncryptedFileToolStripMenuItem"), "Click"), Sub(d) Type(d, secret & "2"), Sub(d) Type(d, "7"))
            Assert.Equal(longer, text.Text)
        Next
    End Sub

    <Fact>
    Public Sub EmptyCodeCancelsAndWrongCodeOrFileShowsTheError()
        Dim plain = Path.Combine(folder, "plain.txt"), numbers = Path.Combine(folder, "numbers.enc")
        File.WriteAllText(plain, "not numbers")
        File.WriteAllText(numbers, "70 101 ")
        For Each notepad In Notepads()
            Dim unsaved = Path.Combine(folder, notepad.Name & ".enc")
            notepad.Show()
            Member(notepad, "txtnote").Text = "Ab"
            ' An empty code ends the save after the two prompts, with no error dialog and no file
            ' written.
            Assert.Equal(2, Answer(Sub() Raise(Member(notepad, "SaveAsEncryptedTextToolStripMenuItem"), "Click"), Sub(d) Type(d, unsaved), Sub(d) Type(d, "")).Count)
            Assert.False(File.Exists(unsaved))
            ' A numeric file with a non-numeric code, and a non-numeric file with a valid code,
            ' must each end in the language's error message.
            For Each opened In {(numbers, "x"), (plain, "7")}
                Dim said = Answer(Sub() Raise(Member(notepad, "OpenEncryptedFileToolStripMenuItem"), "Click"), Sub(d) Type(d, opened.Item1), Sub(d) Type(d, opened.Item2))
                Assert.Contains(If(notepad.Name = "Notepad_eng", "|Error: ", "|Errore: "), said.Last())
            Next
        Next
    End Sub

    <Fact>
    Public Sub PrintPreviewDrawsTheTitleAndTheText()
        For Each notepad In Notepads()
            notepad.Show()
            Member(notepad, "txtnote").Text = "Some text"
            ' The print button must open exactly one dialog, which Answer closes. The document is
            ' then printed through a preview controller so its pages can be inspected as bitmaps.
            Assert.Single(Answer(Sub() Raise(Member(notepad, "StampaToolStripButton"), "Click")))
            Dim preview As New Printing.PreviewPrintController
            Dim document As Printing.PrintDocument = Member(notepad, "testo")
            document.PrintController = preview
            document.Print()
            Dim page As Bitmap = preview.GetPreviewPageInfo()(0).Image
            ' The title is red at 50, 50; the text black at 100, 100.
            Assert.True(Drawn(page, 50, Function(c) c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80))
            Assert.True(Drawn(page, 100, Function(c) c.R < 60 AndAlso c.G < 60 AndAlso c.B < 60))
            ' Text longer than a page goes on to the next pages, which start at 100 too.
            Member(notepad, "txtnote").Text = String.Join(vbCrLf, Enumerable.Range(1, 150))
            document.Print()
            Dim pages = preview.GetPreviewPageInfo()
            Assert.True(pages.Length > 1)
            Assert.True(Drawn(pages.Last().Image, 100, Function(c) c.R < 60 AndAlso c.G < 60 AndAlso c.B < 60))
        Next
    End Sub

    Private Shared Function Drawn(page As Bitmap, top As Integer, colour As Func(Of Color, Boolean)) As Boolean
        ' True when any pixel in the 20 rows starting at top, across the full width, passes
        ' colour. Checking a band of rows avoids pinning exact glyph positions.
        Return Enumerable.Range(top, 20).Any(Function(y) Enumerable.Range(0, page.Width).Any(Function(x) colour(page.GetPixel(x, y))))
    End Function

    <Fact>
    Public Sub MaximiseAndNormalSwapWhichButtonIsOn()
        For Each notepad In Notepads()
            Dim maximise = Member(notepad, "maxbott"), normal = Member(notepad, "normbott")
            notepad.Show()
            ' maxbott and normbott swap Enabled on each click, so only the button that would
            ' change the current state can be pressed.
            Raise(maximise, "Click")
            Assert.False(maximise.Enabled)
            Assert.True(normal.Enabled)
            Raise(normal, "Click")
            Assert.True(maximise.Enabled)
            Assert.False(normal.Enabled)
        Next
        ' ToolStripButton must return to the start screen in the same language and dispose the
        ' notepad.
        AssertOpens(App.Notepad_eng, App.Notepad_eng.ToolStripButton, Function() App.avvio_eng)
        AssertOpens(App.Notepad_ita, App.Notepad_ita.ToolStripButton, Function() App.avvio_ita)
    End Sub
End Class
