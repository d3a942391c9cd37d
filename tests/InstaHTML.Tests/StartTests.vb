''' <summary>
''' Opens the main window and checks its start state: the title with version 1.1, a visible editor
''' counting 0 words, no old-style ContextMenu on the editor, 14 toolbar buttons that each have an
''' image, and a form icon.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithEditorToolbarImagesStatusAndIcon()
        Dim form = ShowMain()
        Assert.Equal("InstaHTML | Version 1.1", form.Text)
        Assert.True(form.TextBox1.Visible)
        Assert.Equal("Words : 0", form.ToolStripStatusLabel1.Text)
        Assert.Null(form.TextBox1.ContextMenu)
        Dim buttons = form.ToolStrip1.Items.OfType(Of ToolStripButton)()
        Assert.Equal(14, buttons.Count())
        Assert.All(buttons, Sub(button) Assert.NotNull(button.Image))
        Assert.NotNull(form.Icon)
        form.Close()
    End Sub
End Class
