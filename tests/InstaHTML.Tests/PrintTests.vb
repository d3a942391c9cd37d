' Needs the stand-in printer: stubs/pdf-printer.sh, which prints to PDFs in ~/PDF.
Public Class PrintTests

    Private ReadOnly pdfFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ' Without a printer the preview waits forever; fail at once instead.
    Public Sub New()
        Assert.True(New Drawing.Printing.PrinterSettings().IsValid, "No default printer: run stubs/pdf-printer.sh first.")
    End Sub

    <Fact>
    Public Sub PrintGivesAPageWithTheEditorsText()
        Dim form = ShowMain()
        Directory.CreateDirectory(pdfFolder)
        ' A text longer than a page goes on over more pages, with no line lost between them.
        Dim lines = Enumerable.Range(1, 120).Select(Function(i) "line " & i)
        form.TextBox1.Text = String.Join(vbCrLf, lines)
        Dim beforeLong = Directory.GetFiles(pdfFolder)
        form.PrintToolStripMenuItem.PerformClick()
        Assert.Equal(String.Join(" ", lines), String.Join(" ", NextPdfText(beforeLong).Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries)))

        ' Each new print starts again from the top.
        form.TextBox1.Text = "<p>print me</p>"
        For Each item In New ToolStripItem() {form.PrintToolStripMenuItem, form.PrintToolStripMenuItem1, form.ToolStripButton5}
            Dim before = Directory.GetFiles(pdfFolder)
            item.PerformClick()
            Assert.Equal("<p>print me</p>", NextPdfText(before))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsThePageOrSaysThereIsNothingToPrint()
        Dim form = ShowMain()
        Dim pagesDrawn = 0
        AddHandler form.PrintDocument1.PrintPage, Sub() pagesDrawn += 1
        For Each item In New ToolStripItem() {form.PrintPreviewToolStripMenuItem, form.PrintPreviewToolStripMenuItem1, form.ToolStripButton6}
            Dim shown As Form = Nothing
            form.TextBox1.Text = "<p>print me</p>"
            pagesDrawn = 0
            AnswerDialog(
                Sub(dialog)
                    shown = dialog
                    dialog.Close()
                End Sub)
            item.PerformClick()
            Assert.Same(form.PrintPreviewDialog1, shown)
            Assert.Equal(1, pagesDrawn)

            Dim message As String = Nothing
            form.TextBox1.Text = ""
            AnswerDialog(
                Sub(dialog)
                    message = MessageText(dialog)
                    Press(dialog, "OK")
                End Sub)
            item.PerformClick()
            Assert.Equal("There's nothing to Print", message)
        Next
        form.Close()
    End Sub

    ' Waits for the printer to write a PDF that is not among before, and gives its text.
    Private Function NextPdfText(before As String()) As String
        For tries = 1 To 100
            Threading.Thread.Sleep(200)
            Dim pdf = Directory.GetFiles(pdfFolder).Except(before).FirstOrDefault()
            If pdf IsNot Nothing Then
                Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text = pdftotext.StandardOutput.ReadToEnd().Trim()
                pdftotext.WaitForExit()
                If text <> "" Then Return text
            End If
        Next
        Return Nothing
    End Function
End Class
