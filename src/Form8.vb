''' <summary>
''' The listeners' chat: a small IRC client to the server, port and channel in My.Settings, under
''' the user's login name.
''' </summary>
Public Class Form8

    Private client As System.Net.Sockets.TcpClient
    Private writer As System.IO.StreamWriter
    Private ReadOnly nick As String = Environment.UserName

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            client = New System.Net.Sockets.TcpClient(My.Settings.ChatServer, My.Settings.ChatPort)
        Catch ex As System.Net.Sockets.SocketException
            TextBox1.AppendText("Could not reach the chat server " & My.Settings.ChatServer & ":" & My.Settings.ChatPort & "." & vbCrLf)
            Return
        End Try
        writer = New System.IO.StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
        Dim reader As New System.IO.StreamReader(client.GetStream())
        Dim listener As New System.Threading.Thread(Sub() Listen(reader)) With {.IsBackground = True}
        listener.Start()
        Send("NICK " & nick)
        Send("USER " & nick & " 0 * :" & nick)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread until the connection closes: answers PING, joins the channel once the
    ''' server has welcomed us (001) and hands each message of the channel to the window.
    ''' </summary>
    Private Sub Listen(ByVal reader As System.IO.StreamReader)
        Try
            Dim line As String = reader.ReadLine()
            While line IsNot Nothing
                Dim parts() As String = line.Split(New Char() {" "c}, 4)
                If parts(0) = "PING" Then
                    Send("PONG " & line.Substring(5))
                ElseIf parts.Length > 1 AndAlso parts(1) = "001" Then
                    Send("JOIN " & My.Settings.ChatChannel)
                ElseIf parts.Length = 4 AndAlso parts(1) = "PRIVMSG" AndAlso String.Equals(parts(2), My.Settings.ChatChannel, StringComparison.OrdinalIgnoreCase) Then
                    AddLine(parts(0).TrimStart(":"c).Split("!"c)(0) & ": " & parts(3).Substring(1))
                End If
                line = reader.ReadLine()
            End While
        Catch ex As System.IO.IOException
            ' The window closed the connection.
        Catch ex As InvalidOperationException
            ' The window is gone.
        End Try
    End Sub

    Private Sub Send(ByVal line As String)
        SyncLock writer
            writer.WriteLine(line)
        End SyncLock
    End Sub

    Private Sub AddLine(ByVal text As String)
        If InvokeRequired Then
            BeginInvoke(New Action(Of String)(AddressOf AddLine), text)
        Else
            TextBox1.AppendText(text & vbCrLf)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox2.Text = "" OrElse client Is Nothing Then Return
        Send("PRIVMSG " & My.Settings.ChatChannel & " :" & TextBox2.Text)
        AddLine(nick & ": " & TextBox2.Text)
        TextBox2.Clear()
    End Sub

    ''' <summary>Leaves the chat and gives Form1 its Enable Chat button back.</summary>
    Private Sub Form8_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If client IsNot Nothing Then
            Try
                Send("QUIT")
            Catch ex As System.IO.IOException
            End Try
            client.Close()
        End If
        Form1.ToolStripButton9.Visible = True
        Form1.ToolStripButton10.Visible = False
    End Sub

End Class
