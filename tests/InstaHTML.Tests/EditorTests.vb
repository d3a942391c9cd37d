' Each job through the menu items, context-menu items and toolbar buttons that start it.
Public Class EditorTests

    ''' <summary>
    ''' The text is set directly, so the assertions expect the status labels to follow from the
    ''' assignment alone. Words are split on whitespace, giving "&lt;h1&gt;Hi&lt;/h1&gt;", "two" and
    ''' "words" for 3. The vbCrLf splits the text into 2 lines.
    ''' </summary>
    <Fact>
    Public Sub TypingCountsWordsAndLines()
        Dim form = ShowMain()
        form.TextBox1.Text = "<h1>Hi</h1> two" & vbCrLf & "words"
        Assert.Equal("Words : 3", form.ToolStripStatusLabel1.Text)
        Assert.Equal("Lines : 2", form.ToolStripStatusLabel3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NewEmptiesTheEditorAndTheCounts()
        Dim form = ShowMain()
        ' Each pass refills the editor first, so the empty result after the click can only come
        ' from that item and not from the pass before it.
        For Each item In New ToolStripItem() {form.NewToolStripMenuItem, form.ToolStripButton1}
            form.TextBox1.Text = "one two"
            item.PerformClick()
            Assert.Equal("", form.TextBox1.Text)
            Assert.Equal("Words : 0", form.ToolStripStatusLabel1.Text)
            ' An emptied editor is expected to report 0 lines, not 1.
            Assert.Equal("Lines : 0", form.ToolStripStatusLabel3.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenFileAndCancelLeavesTheText()
        Dim form = ShowMain()
        Dim path = IO.Path.GetTempFileName()
        ' GetTempFileName has already created an empty file, so this overwrites it. Open therefore
        ' always finds a real file.
        File.WriteAllText(path, "<p>opened</p>")
        For Each item In New ToolStripItem() {form.OpenToolStripMenuItem, form.ToolStripButton2}
            form.TextBox1.Text = "before"
            ' The answer has to be queued before the click. The modal dialog blocks PerformClick,
            ' and only AnswerDialog's timer, ticking inside that dialog's message loop, can close
            ' it.
            AnswerFileDialog(path, "Cancel")
            item.PerformClick()
            Assert.Equal("before", form.TextBox1.Text)
            AnswerFileDialog(path, "Open")
            item.PerformClick()
            Assert.Equal("<p>opened</p>", form.TextBox1.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTheTextToTheChosenFileAndCancelWritesNothing()
        Dim form = ShowMain()
        form.TextBox1.Text = "<p>saved</p>"
        For Each item In New ToolStripItem() {form.SaveToolStripMenuItem, form.SaveAsToolStripMenuItem, form.ToolStripButton3, form.ToolStripButton4}
            ' Each item gets a fresh path that does not exist yet. A Cancel that wrote anything
            ' would show up in File.Exists, and the first Save meets no overwrite question.
            Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".html")
            AnswerFileDialog(path, "Cancel")
            item.PerformClick()
            Assert.False(File.Exists(path))
            AnswerFileDialog(path, "Save")
            item.PerformClick()
            Assert.Equal("<p>saved</p>", File.ReadAllText(path))

            ' A locked file: after Mono's overwrite question the user is told it was not saved.
            Dim message As String = Nothing
            ' FileShare.None keeps the file open against writing. The second Save then targets an
            ' existing file, so the overwrite question comes first, and the write that follows
            ' fails.
            Using File.Open(path, FileMode.Open, FileAccess.Read, FileShare.None)
                AnswerFileDialog(path, "Save",
                    Sub(overwrite)
                        ' The error box is queued from inside the overwrite answer, before OK is
                        ' pressed. Pressing OK starts the failing write, which opens that box
                        ' modally.
                        AnswerDialog(
                            Sub(box)
                                message = MessageText(box)
                                Press(box, "OK")
                            End Sub)
                        Press(overwrite, "OK")
                    End Sub)
                item.PerformClick()
            End Using
            ' If the error box never appears, message stays Nothing and this assertion fails as
            ' well.
            Assert.StartsWith("The file was not saved: ", message)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = ShowMain()
        form.ExitInstaHTMLToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub UndoTakesBackTheLastEditAndRedoBringsItBack()
        Dim form = ShowMain()
        ' The undo item changes per pass across menu, context menu and toolbar, while redo always
        ' goes through RedoToolStripMenuItem1.
        For Each undo In New ToolStripItem() {form.UndoToolStripMenuItem, form.UndoToolStripMenuItem1, form.ToolStripButton7}
            form.TextBox1.Text = "abc"
            form.TextBox1.SelectionStart = 3
            ' Inserting at the caret after "abc" makes " def" a single edit for undo to take back,
            ' leaving "abc".
            form.TextBox1.SelectedText = " def"
            undo.PerformClick()
            Assert.Equal("abc", form.TextBox1.Text)
            form.RedoToolStripMenuItem1.PerformClick()
            Assert.Equal("abc def", form.TextBox1.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub RedoAfterANewEditChangesNothing()
        Dim form = ShowMain()
        form.TextBox1.Text = "abc"
        form.TextBox1.SelectionStart = 3
        form.TextBox1.SelectedText = " def"
        form.UndoToolStripMenuItem1.PerformClick()
        ' This new edit after the undo is expected to drop the undone " def", so the redo that
        ' follows leaves "abc!".
        form.TextBox1.SelectedText = "!"
        form.RedoToolStripMenuItem1.PerformClick()
        Assert.Equal("abc!", form.TextBox1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        Dim form = ShowMain()
        ' Each row is menu, context menu and then toolbar, with index 0 cut, 1 copy and 2 paste.
        ' Cutting "one " leaves "two". Pasting at 3 gives "twoone ". Copying "two" and pasting at
        ' 7, the end, gives "twoone two".
        For Each items In {
            New ToolStripItem() {form.CutToolStripMenuItem, form.CopyToolStripMenuItem, form.PasteToolStripMenuItem},
            New ToolStripItem() {form.CutToolStripMenuItem1, form.CopyToolStripMenuItem1, form.PasteToolStripMenuItem1},
            New ToolStripItem() {form.ToolStripButton8, form.ToolStripButton9, form.ToolStripButton10}}
            form.TextBox1.Text = "one two"
            form.TextBox1.Select(0, 4)
            items(0).PerformClick()
            Assert.Equal("two", form.TextBox1.Text)
            form.TextBox1.SelectionStart = 3
            items(2).PerformClick()
            Assert.Equal("twoone ", form.TextBox1.Text)
            form.TextBox1.Select(0, 3)
            items(1).PerformClick()
            form.TextBox1.SelectionStart = 7
            items(2).PerformClick()
            Assert.Equal("twoone two", form.TextBox1.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SelectAllSelectsTheWholeTextAndClearEmptiesIt()
        Dim form = ShowMain()
        For Each items In {
            New ToolStripItem() {form.SelectAllToolStripMenuItem, form.ClearToolStripMenuItem},
            New ToolStripItem() {form.SelectAllToolStripMenuItem1, form.ClearToolStripMenuItem1},
            New ToolStripItem() {form.ToolStripButton11, form.ToolStripButton12}}
            form.TextBox1.Text = "one two"
            items(0).PerformClick()
            ' A SelectedText equal to the whole text shows the selection covers everything.
            Assert.Equal("one two", form.TextBox1.SelectedText)
            items(1).PerformClick()
            Assert.Equal("", form.TextBox1.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub FontComesFromTheDialogAndCancelLeavesIt()
        Dim form = ShowMain()
        For Each item In New ToolStripItem() {form.FontToolStripMenuItem, form.ToolStripButton13}
            ' The font is reset each pass, so the Cancel check does not see the size 20 left by
            ' the pass before.
            form.TextBox1.Font = form.Font
            AnswerDialog(Sub(dialog) Press(dialog, "Cancel"))
            item.PerformClick()
            Assert.Equal(form.Font, form.TextBox1.Font)
            AnswerDialog(
                Sub(dialog)
                    ' The size list is taken to be the first ListBox that offers "20"; OK then
                    ' applies that selection.
                    dialog.Controls.OfType(Of ListBox)().First(Function(sizes) sizes.Items.Contains("20")).SelectedItem = "20"
                    Press(dialog, "OK")
                End Sub)
            item.PerformClick()
            Assert.Equal(20, form.TextBox1.Font.Size)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ColourComesFromTheDialogAndCancelLeavesIt()
        Dim form = ShowMain()
        For Each item In New ToolStripItem() {form.ColourToolStripMenuItem, form.ToolStripButton14}
            ' White is the starting colour each pass, so any other colour after OK shows the
            ' dialog's choice was applied.
            form.TextBox1.ForeColor = Color.White
            AnswerDialog(Sub(dialog) Press(dialog, "Cancel"))
            item.PerformClick()
            Assert.Equal(Color.White, form.TextBox1.ForeColor)
            ' Picks the last colour swatch of Mono's dialog, as a click on it does.
            AnswerDialog(
                Sub(dialog)
                    ' The swatches sit one level down among the dialog's children, so the children
                    ' are flattened and matched by type name.
                    Dim swatch = dialog.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()) _
                        .Last(Function(c) c.GetType().Name = "SmallColorControl")
                    ' OnClick is Protected on Control, so reflection raises it to pick the swatch.
                    GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                        .Invoke(swatch, {EventArgs.Empty})
                    Press(dialog, "OK")
                End Sub)
            item.PerformClick()
            Assert.NotEqual(Color.White, form.TextBox1.ForeColor)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ScriptErrorDetectionTurnsOnAndOff()
        Dim form = ShowMain()
        ' Turning detection on should leave ScriptErrorsSuppressed false, and turning it off
        ' should set it to true. Checking in this order covers both directions.
        form.DetectScriptErrorsToolStripMenuItem.PerformClick()
        Assert.False(form.WebBrowser1.ScriptErrorsSuppressed)
        form.TurnScriptErrorDetectionOffToolStripMenuItem.PerformClick()
        Assert.True(form.WebBrowser1.ScriptErrorsSuppressed)
        form.Close()
    End Sub
End Class
