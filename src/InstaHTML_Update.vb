Public Class InstaHTML_Update

    ' At startup: this form opens only when a newer version exists. A failed check stays silent.
    Public Sub CheckForUpdates()
        If CheckVersion() Then Show()
    End Sub

    ' Each time the form is shown it checks again, so the link always gives a fresh result.
    Private Sub InstaHTML_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckVersion()
    End Sub

    ' Reads the latest version number (plain text such as 1.2) from the UpdateUrl setting, compares
    ' it with this program's own version and says in Label1 which it found. True when it is newer.
    Private Function CheckVersion() As Boolean
        Dim current As Version = GetType(InstaHTML_Update).Assembly.GetName().Version
        Try
            Dim latest As Version
            Using client As New Net.WebClient
                latest = New Version(client.DownloadString(ConfigurationManager.AppSettings("UpdateUrl")).Trim())
            End Using
            If latest > current Then
                Label1.Text = "A newer version is available: " & latest.ToString() & "."
                Return True
            End If
            Label1.Text = "This is the latest version: " & current.ToString(2) & "."
        Catch ex As Exception
            Label1.Text = "The check for updates failed."
        End Try
        Return False
    End Function
End Class
