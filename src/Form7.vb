Public Class Form7

    ''' <summary>
    ''' The player has had its time to load: uncover it (Form1 keeps PictureBox6, the "Loading
    ''' codecs" picture, in front of every other control) and close this window.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Form1.PictureBox6.Hide()
        Me.Close()
    End Sub

End Class
