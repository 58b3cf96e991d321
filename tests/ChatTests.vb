''' <summary>ngircd on a free loopback port of this machine, with the config kept beside the tests.</summary>
Public NotInheritable Class ChatServer
    Implements IDisposable

    ''' <summary>
    ''' A loopback port that was free when probed; the constructor rewrites the config's "Ports =
    ''' 6667" line to it, so the server and the tests meet on this port.
    ''' </summary>
    Public ReadOnly Port As Integer = UpdateTests.FreePort()
    Private ReadOnly server As Process

    Public Sub New()
        Dim config As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(config, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ngircd.conf")).Replace("Ports = 6667", "Ports = " & Port))
        ' Standard output and error are redirected, and the next two lines read them
        ' asynchronously so the server cannot stall on a full pipe.
        server = Process.Start(New ProcessStartInfo("ngircd", "-n -f " & config) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        server.BeginOutputReadLine()
        server.BeginErrorReadLine()
        ' Tries up to 100 times, 100 ms apart, so it waits about 10 seconds for the server to
        ' accept a connection. After that it returns anyway, and the tests then fail when they
        ' connect.
        For attempt As Integer = 1 To 100
            Try
                Using probe As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Return
            Catch ex As Net.Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub
End Class

''' <summary>Another listener in the channel, on a plain socket.</summary>
Public NotInheritable Class Peer
    Implements IDisposable

    Private ReadOnly client As Net.Sockets.TcpClient
    Private ReadOnly reader As IO.StreamReader
    Private ReadOnly writer As IO.StreamWriter

    Public Sub New(ByVal port As Integer)
        ' With a ReceiveTimeout of 15000 ms, a ReadLine in WaitFor that gets nothing for 15
        ' seconds throws instead of hanging the test.
        client = New Net.Sockets.TcpClient("127.0.0.1", port) With {.ReceiveTimeout = 15000}
        reader = New IO.StreamReader(client.GetStream())
        writer = New IO.StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
        Send("NICK peer")
        Send("USER peer 0 * :peer")
        ' 001 is the server's welcome, the same reply Form8 waits for before it joins. 366 ends
        ' the channel's names list, which marks the peer's join as complete.
        WaitFor(" 001 ")
        Send("JOIN #listeners")
        WaitFor(" 366 ")
    End Sub

    Public Sub Send(ByVal line As String)
        writer.WriteLine(line)
    End Sub

    ''' <summary>The next line from the server that holds the given text.</summary>
    Public Function WaitFor(ByVal text As String) As String
        Dim line As String = reader.ReadLine()
        ' Lines without the text are skipped. If the server closes the connection, ReadLine
        ' returns Nothing and Contains throws.
        While Not line.Contains(text)
            line = reader.ReadLine()
        End While
        Return line
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        client.Close()
    End Sub
End Class

Public Class ChatTests
    Implements IClassFixture(Of ChatServer)

    Private ReadOnly server As ChatServer

    Public Sub New(ByVal server As ChatServer)
        Me.server = server
        ' xUnit builds a new ChatTests for each test but shares one ChatServer fixture, so every
        ' test points Form8 at the same local server before its Program starts.
        My.Settings.ChatServer = "127.0.0.1"
        My.Settings.ChatPort = server.Port
    End Sub

    <Fact>
    Public Sub Chat_carries_messages_both_ways_and_closing_it_brings_Enable_Chat_back()
        Using peer As New Peer(server.Port), program As New Program()
            program.Run(Sub() My.Forms.Form1.ToolStripButton9.PerformClick())
            Assert.True(program.Run(Function() My.Forms.Form1.ToolStripButton10.Available And Not My.Forms.Form1.ToolStripButton9.Available))
            ' Waiting for the player's JOIN means it is in #listeners before the peer speaks.
            ' Otherwise the server would not deliver the message to it.
            peer.WaitFor(" JOIN ")

            peer.Send("PRIVMSG #listeners :hello player")
            Assert.True(program.WaitFor(Function() My.Forms.Form8.TextBox1.Text.Contains("peer: hello player")))

            ' An empty line is not sent: the next message the peer gets is the typed one.
            program.Run(Sub() My.Forms.Form8.Button1.PerformClick())
            program.Run(Sub()
                            My.Forms.Form8.TextBox2.Text = "hello peer"
                            My.Forms.Form8.Button1.PerformClick()
                        End Sub)
            ' If the empty click had sent a line, WaitFor("PRIVMSG") would return that line first
            ' and this check would fail.
            Assert.EndsWith("PRIVMSG #listeners :hello peer", peer.WaitFor("PRIVMSG"))
            Assert.Contains(Environment.UserName & ": hello peer", program.Run(Function() My.Forms.Form8.TextBox1.Text))

            program.Run(Sub() My.Forms.Form8.Close())
            ' Form8's FormClosed sends QUIT, and the server relays it to the peer as a line
            ' holding " QUIT ".
            peer.WaitFor(" QUIT ")
            Assert.True(program.Run(Function() My.Forms.Form1.ToolStripButton9.Available And Not My.Forms.Form1.ToolStripButton10.Available))
        End Using
    End Sub

    <Fact>
    Public Sub A_chat_server_that_cannot_be_reached_is_reported()
        Using program As New Program()
            ' This overrides the fixture's port set in the constructor. Nothing listens on a port
            ' that was probed and released, so the connection attempt raises a SocketException and
            ' Form8 writes its message.
            My.Settings.ChatPort = UpdateTests.FreePort()
            program.Run(Sub() My.Forms.Form1.ToolStripButton9.PerformClick())
            Assert.StartsWith("Could not reach the chat server", program.Run(Function() My.Forms.Form8.TextBox1.Text))
        End Using
    End Sub

End Class
