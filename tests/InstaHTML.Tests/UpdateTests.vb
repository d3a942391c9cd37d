''' <summary>
''' Runs the update check against ServeVersion's local server, which the tests' UpdateUrl points to.
''' A served version newer than the program's own 1.1 makes CheckForUpdates show the form. An equal
''' one keeps it hidden but still sets the label. With no server running, opening the editor shows
''' no update form, and a link click shows it with the failure text.
''' </summary>
Public Class UpdateTests

    <Fact>
    Public Sub NewerVersionOpensTheFormAndNamesIt()
        Using ServeVersion("1.2")
            Dim update As New InstaHTML_Update
            update.CheckForUpdates()
            Assert.True(update.Visible)
            Assert.Equal("A newer version is available: 1.2.", update.Label1.Text)
            update.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SameVersionStaysHiddenAndSaysItIsTheLatest()
        Using ServeVersion("1.1")
            Dim update As New InstaHTML_Update
            update.CheckForUpdates()
            Assert.False(update.Visible)
            Assert.Equal("This is the latest version: 1.1.", update.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithTheServerDownTheEditorOpensAndTheLinkSaysTheCheckFailed()
        Dim form = ShowMain()
        Dim update = Global.InstaHTML.My.MyProject.Forms.InstaHTML_Update
        Assert.True(form.Visible)
        Assert.False(update.Visible)

        ' OnLinkClicked is Protected, so reflection raises the click on the first link as a user's
        ' click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})
        Assert.True(update.Visible)
        Assert.Equal("The check for updates failed.", update.Label1.Text)
        update.Close()
        form.Close()
    End Sub
End Class
