''' <summary>
''' Checks the update window Form5 against a loopback HTTP server that answers a single request.
''' Each test points My.Settings.UpdateUrl at it, clicks Form1's Button2 and reads Form5's Label1.
''' Program puts the program's own assembly into My.Application.Info, so the running version in the
''' expected texts is that assembly's, 1.0.0.0.
''' </summary>
Public Class UpdateTests

    ''' <summary>Serves text once, as an update server on this machine does, and gives its address.</summary>
    Private Shared Function Serve(ByVal text As String) As String
        Dim port As Integer = FreePort()
        Dim server As New Net.HttpListener()
        ' The prefix covers the whole port, so the /version.txt path returned below is served too.
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        ' The task serves one request only, and then the listener answers no more.
        Tasks.Task.Run(Sub()
                           Dim context = server.GetContext()
                           Dim body() As Byte = System.Text.Encoding.ASCII.GetBytes(text)
                           ' ContentLength64 tells WebClient where the body ends.
                           context.Response.ContentLength64 = body.Length
                           context.Response.OutputStream.Write(body, 0, body.Length)
                           context.Response.Close()
                       End Sub)
        Return "http://127.0.0.1:" & port & "/version.txt"
    End Function

    Friend Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free port. It is released at once, so the caller can bind
        ' to it.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    Private Shared Function Check(ByVal program As Program) As String
        program.Run(Sub() My.Forms.Form1.Button2.PerformClick())
        Return program.Run(Function() My.Forms.Form5.Label1.Text)
    End Function

    <Fact>
    Public Sub A_newer_published_version_is_reported()
        Using program As New Program()
            ' The trailing vbLf checks that Form5 trims the text before parsing it.
            My.Settings.UpdateUrl = Serve("1.0.1.0" & vbLf)
            Assert.Equal("Version 1.0.1.0 is out. You are running version 1.0.0.0.", Check(program))
        End Using
    End Sub

    <Fact>
    Public Sub The_running_version_is_reported_as_the_newest()
        Using program As New Program()
            My.Settings.UpdateUrl = Serve("1.0.0.0")
            Assert.Equal("You are running the newest version, 1.0.0.0.", Check(program))
        End Using
    End Sub

    <Fact>
    Public Sub An_unreachable_address_or_a_text_that_is_no_version_is_not_checked()
        Using program As New Program()
            ' Nothing listens on a freshly released port, so the download fails with a
            ' WebException.
            My.Settings.UpdateUrl = "http://127.0.0.1:" & FreePort() & "/version.txt"
            Assert.StartsWith("Could not check", Check(program))
        End Using
        Using program As New Program()
            ' The server answers, but the HTML cannot parse as a Version.
            My.Settings.UpdateUrl = Serve("<html>Not found</html>")
            Assert.StartsWith("Could not check", Check(program))
        End Using
    End Sub

End Class
