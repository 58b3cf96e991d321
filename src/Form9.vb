Public Class Form9

    ''' <summary>
    ''' Plays the address typed in on the player and closes. An empty box is refused: the player
    ''' keeps what it has and Label2 says why.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text.Trim() = "" Then
            Label2.Text = "Type the address of a stream or playlist first."
            Return
        End If
        Form1.AxWindowsMediaPlayer1.URL = TextBox1.Text.Trim()
        Me.Close()
    End Sub

End Class
