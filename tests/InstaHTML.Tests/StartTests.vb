Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithEditorToolbarImagesStatusAndIcon()
        ' As the compiler-made Sub Main does: Application.Run(My.Forms.Form1).
        Dim form = Global.InstaHTML.My.MyProject.Forms.Form1
        form.Show()
        Assert.Equal("InstaHTML | Version 1.1", form.Text)
        Assert.True(form.TextBox1.Visible)
        Assert.Equal("Words : 0", form.ToolStripStatusLabel1.Text)
        For Each button In form.ToolStrip1.Items.OfType(Of ToolStripButton)()
            Assert.NotNull(button.Image)
        Next
        Assert.Equal(14, form.ToolStrip1.Items.OfType(Of ToolStripButton)().Count())
        Assert.NotNull(form.Icon)
        form.Close()
    End Sub
End Class
