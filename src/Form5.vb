''' <summary>
''' Shows in Label1 whether a newer version is published than the one running. The check runs once,
''' when the window loads, and Button1 only closes the window.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Reads the newest version number, published as plain text at My.Settings.UpdateUrl, and
    ''' compares it with the running one.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim running As Version = My.Application.Info.Version
        Dim published As Version = Nothing
        Try
            Using client As New System.Net.WebClient()
                Version.TryParse(client.DownloadString(My.Settings.UpdateUrl).Trim(), published)
            End Using
        Catch ex As System.Net.WebException
        End Try

        If published Is Nothing Then
            Label1.Text = "Could not check for updates at " & My.Settings.UpdateUrl & "."
        ElseIf published > running Then
            Label1.Text = "Version " & published.ToString() & " is out. You are running version " & running.ToString() & "."
        Else
            Label1.Text = "You are running the newest version, " & running.ToString() & "."
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
