' Lets the user edit HTML in TextBox1 and see it rendered live in WebBrowser1, with menu,
' context-menu and toolbar commands that largely repeat one another. Every change to the text
' passes through TextBox1_TextChanged. That handler pushes the text into the browser, refreshes
' the word and line counts, and sets redoText to Nothing. Undo goes through UndoEdit, which keeps
' the text in redoText so the context menu's Redo can restore it. Printing is paged by
' PrintDocument1_PrintPage, which carries its position from page to page in printedLines and
' resets it when the job ends. Files are read and written whole, through the common open and save
' dialogs.
Imports System.IO


''' <summary>
''' Besides the designer's controls, the code shown here declares two fields, redoText and
''' printedLines, and many handlers share them.
''' </summary>
Public Class Form1

#Region "InstaHTML_MenuFile"
    ''' <summary>
    ''' Clearing fires TextChanged, so the preview and counts go blank and redoText is dropped. The
    ''' text is discarded without a prompt, and the form keeps no file name.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        TextBox1.Clear()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click

        ' The dialog's result is not checked. On a cancel FileName is empty, so a call inside the
        ' Try fails and the catch leaves TextBox1 as it was.
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Text [*.html*]|*.html|All Files [*.*]|*.*"
        dialog.CheckFileExists = True
        dialog.Title = "OpenFile"
        dialog.ShowDialog(Me)

        Try
            ' Opening the chosen file and closing it at once means the file must be readable
            ' before the editor's text is replaced. Any failure here jumps straight to the empty
            ' catch.
            dialog.OpenFile().Close()

            Dim reader As StreamReader = File.OpenText(dialog.FileName)
            ' Assigning Text fires TextChanged, so the preview, counts and redoText all follow the
            ' loaded file. OpenText reads UTF-8 unless the file begins with a different byte order
            ' mark.
            TextBox1.Text = reader.ReadToEnd()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Save asks for a name every time, as Save As does, because the form remembers no current
    ''' file.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' Get information from user

        Dim dialog As New SaveFileDialog
        dialog.Filter = "Text [*.html*]|*.html|All Files [*.*]|*.*"
        dialog.CheckPathExists = True
        dialog.Title = "Save File"
        dialog.ShowDialog(Me)

        Try
            ' CreateText overwrites an existing file and writes UTF-8. An empty FileName from a
            ' cancelled dialog throws, and nothing is written. Using closes the file even when a
            ' write fails.
            Using writer As StreamWriter = File.CreateText(dialog.FileName)
                writer.Write(TextBox1.Text)
                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception
            ' Only a chosen name gets a message, so cancelling stays silent while a real write
            ' error is reported.
            If dialog.FileName <> "" Then MsgBox("The file was not saved: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Step for step the same as Save, including its silent cancel.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' Get information from user

        Dim dialog As New SaveFileDialog
        dialog.Filter = "Text [*.html*]|*.html|All Files [*.*]|*.*"
        dialog.CheckPathExists = True
        dialog.Title = "Save File"
        dialog.ShowDialog(Me)

        Try
            Using writer As StreamWriter = File.CreateText(dialog.FileName)
                writer.Write(TextBox1.Text)
                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception
            If dialog.FileName <> "" Then MsgBox("The file was not saved: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub ExitInstaHTMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitInstaHTMLToolStripMenuItem.Click
        Me.Close()
    End Sub
#End Region

#Region "InstaHTML_MenuEdit"
    ' The text as it stood before the last Undo, for Redo; Nothing when there is nothing to redo.
    Private redoText As String

    ' Every Undo comes here, so that Redo can bring back what it took away.
    Private Sub UndoEdit()
        ' Taken before Undo, because this is the text Redo must bring back.
        Dim undone As String = TextBox1.Text
        TextBox1.Undo()
        ' Set after Undo because Undo changes the text, and TextChanged then sets redoText to
        ' Nothing; the other order would lose it. For example, typing "c" after "ab" and then
        ' undoing leaves "ab" with redoText "abc".
        redoText = undone
    End Sub

    ''' <summary>
    ''' Goes through UndoEdit rather than TextBox1.Undo so that Redo has text to restore.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        UndoEdit()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        ' Cut and Paste change the text, so TextChanged clears redoText; Copy and Select All leave
        ' it alone.
        TextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        TextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        TextBox1.Paste()
    End Sub


    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click
        ' When there is text, clearing it fires TextChanged just as New does, so Redo has nothing
        ' left to restore.
        TextBox1.Clear()
    End Sub
#End Region

#Region "InstaHTML_MenuFormat"
    Private Sub ColourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColourToolStripMenuItem.Click
        Try
            Dim dlg1 As New ColorDialog
            ' The dialog opens on the current colour, and only OK applies a new one. The colour
            ' changes only the editor; the printout always draws in black.
            dlg1.Color = TextBox1.ForeColor
            If (dlg1.ShowDialog() = DialogResult.OK) Then
                TextBox1.ForeColor = dlg1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FontToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FontToolStripMenuItem.Click
        Try
            Dim dlg As New FontDialog
            ' As with the colour, the dialog opens on the current font and only OK applies it.
            ' Printing ignores this font and uses its own Arial.
            dlg.Font = TextBox1.Font
            If (dlg.ShowDialog() = DialogResult.OK) Then
                TextBox1.Font = dlg.Font
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region


    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs)
        WebBrowser1.DocumentText = TextBox1.Text
        ToolStripStatusLabel1.Text = "Words : " & TextBox1.Text.Length
    End Sub

#Region "InstaHTML_Context"
    Private Sub UndoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem1.Click
        ' The context menu's Undo shares UndoEdit with the Edit menu and toolbar, so all three
        ' feed the same Redo.
        UndoEdit()
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem1.Click
        ' Setting Text fires TextChanged, which sets redoText to Nothing. So each Undo allows one
        ' Redo, and a second Redo does nothing until the next Undo.
        If redoText IsNot Nothing Then TextBox1.Text = redoText
    End Sub

    Private Sub CutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem1.Click
        TextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click
        TextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem1.Click
        TextBox1.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem1.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub ClearToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem1.Click
        TextBox1.Clear()
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem1.Click
        ' Print raises PrintPage once per page until HasMorePages is False. Unlike preview, it
        ' does no empty-text check: with no lines, the loop draws nothing and one blank page comes
        ' out.
        PrintDocument1.Print()
    End Sub

#End Region

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' A new edit leaves nothing to redo; UndoEdit sets it again after its own change.
        redoText = Nothing
        ' Each change reloads the whole preview from the text, so the browser always shows the
        ' current markup.
        WebBrowser1.DocumentText = TextBox1.Text
        ' Words are separated by white space, line breaks included: "a" CR LF "b" gives 2.
        ToolStripStatusLabel1.Text = "Words : " & TextBox1.Text.Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries).Length
        ' Lines splits only at line breaks, so a line that wraps on screen still counts once.
        ToolStripStatusLabel3.Text = "Lines : " & TextBox1.Lines.Length
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown


    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
    End Sub
    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintPreviewToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PrintPreviewToolStripMenuItem1.Click
        ' Preview is refused for empty text, which would show nothing but a blank page.
        If TextBox1.Text = "" Then
            MsgBox("There's nothing to Print", MsgBoxStyle.Critical)
        Else
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    ' The first line of the text that the next page prints; back to 0 after the last page.
    Private printedLines As Integer

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The text is drawn 1 inch in from the top left in 16 pt Arial, whatever font the editor
        ' shows. Each page takes the lines that fit above its bottom margin; the rest go on to the
        ' next page. Positions are in points (1/72 inch): Mono places text drawn in the printer's
        ' own unit, 1/100 inch, as if it were points, so lines would fall off the page.
        Using printfont As New Font("Arial", 16, FontStyle.Regular)
            e.Graphics.PageUnit = GraphicsUnit.Point
            Dim lines As String() = TextBox1.Lines
            Dim y As Single = 72
            ' MarginBounds is in hundredths of an inch, so multiplying by 0.72 gives points. On
            ' Letter paper with the default 1-inch margins, Bottom is 1000, which becomes 720. If
            ' a line were 18 points high, lines would start at 72, 90 and so on up to 702, since
            ' 702 + 18 = 720, giving 36 lines.
            Do While printedLines < lines.Length AndAlso y + printfont.GetHeight(e.Graphics) <= e.MarginBounds.Bottom * 0.72
                ' The text is drawn at a point rather than in a box, so a line wider than the page
                ' is not wrapped.
                e.Graphics.DrawString(lines(printedLines), printfont, Brushes.Black, 72, y)
                y += printfont.GetHeight(e.Graphics)
                ' This is a field, not a local, because PrintPage is raised once per page and each
                ' call must carry on where the last one stopped.
                printedLines += 1
            Loop
            ' True makes the print job raise PrintPage again for the next page, which starts at
            ' the line after the last one drawn.
            e.HasMorePages = printedLines < lines.Length
        End Using
        ' The reset makes the next print or preview begin at the first line again, instead of
        ' starting past the end of the text.
        If Not e.HasMorePages Then printedLines = 0
    End Sub
    Private Sub PrintPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        If TextBox1.Text = "" Then
            MsgBox("There's nothing to Print", MsgBoxStyle.Critical)
        Else
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        InstaHTML_Update.Show()
    End Sub
    Private Sub DetectScriptErrorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DetectScriptErrorsToolStripMenuItem.Click
        ' False lets the browser show script error dialogs for the previewed page; the next
        ' handler hides them again.
        WebBrowser1.ScriptErrorsSuppressed = False
    End Sub

    Private Sub TurnScriptErrorDetectionOffToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TurnScriptErrorDetectionOffToolStripMenuItem.Click
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono gives every TextBox a context menu of its own, which hides ContextMenuStrip1.
        TextBox1.ContextMenu = Nothing
        InstaHTML_Update.CheckForUpdates()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Same effect as New: the text is cleared without a prompt.
        TextBox1.Clear()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Same as Open, including the early open-and-close check and the silent catch.
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Text [*.html*]|*.html|All Files [*.*]|*.*"
        dialog.CheckFileExists = True
        dialog.Title = "OpenFile"
        dialog.ShowDialog(Me)

        Try
            dialog.OpenFile().Close()

            Dim reader As StreamReader = File.OpenText(dialog.FileName)
            TextBox1.Text = reader.ReadToEnd()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' Buttons 3 and 4 both repeat Save's steps, with the same silent cancel.
        Dim dialog As New SaveFileDialog
        dialog.Filter = "Text [*.html*]|*.html|All Files [*.*]|*.*"
        dialog.CheckPathExists = True
        dialog.Title = "Save File"
        dialog.ShowDialog(Me)

        Try
            Using writer As StreamWriter = File.CreateText(dialog.FileName)
                writer.Write(TextBox1.Text)
                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception
            If dialog.FileName <> "" Then MsgBox("The file was not saved: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim dialog As New SaveFileDialog
        dialog.Filter = "Text [*.html*]|*.html|All Files [*.*]|*.*"
        dialog.CheckPathExists = True
        dialog.Title = "Save File"
        dialog.ShowDialog(Me)

        Try
            Using writer As StreamWriter = File.CreateText(dialog.FileName)
                writer.Write(TextBox1.Text)
                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception
            If dialog.FileName <> "" Then MsgBox("The file was not saved: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' Prints straight away with no empty-text check, like the menus' Print.
        PrintDocument1.Print()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' The same empty-text guard as the preview menu items.
        If TextBox1.Text = "" Then
            MsgBox("There's nothing to Print", MsgBoxStyle.Critical)
        Else
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        ' Uses UndoEdit so the context menu's Redo still works after a toolbar Undo.
        UndoEdit()
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        TextBox1.Cut()
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        TextBox1.Copy()
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        TextBox1.Paste()
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        TextBox1.Clear()
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        ' Same as the Format menu's Font; only OK changes the editor's font.
        Try
            Dim dlg As New FontDialog
            dlg.Font = TextBox1.Font
            If (dlg.ShowDialog() = DialogResult.OK) Then
                TextBox1.Font = dlg.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        ' Same as the Format menu's Colour; the printout stays black whatever is chosen here.
        Try
            Dim dlg1 As New ColorDialog
            dlg1.Color = TextBox1.ForeColor
            If (dlg1.ShowDialog() = DialogResult.OK) Then
                TextBox1.ForeColor = dlg1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
