''' <summary>
''' Covers Form1's smaller windows: the custom link dialog Form9, help in Form6 and the About box.
''' Each test opens one of them from Form1 through a Program running on its own UI thread.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub A_custom_link_is_loaded_by_the_player()
        Using program As New Program()
            program.Run(Sub() My.Forms.Form1.CustomLinkToolStripMenuItem1.PerformClick())
            program.Run(Sub()
                            ' The address is padded with spaces, and Form9 trims it before
                            ' playing, so the URL checked next has none.
                            My.Forms.Form9.TextBox1.Text = " http://localhost/streams/Late%20Night%20Mix.m3u "
                            My.Forms.Form9.Button1.PerformClick()
                        End Sub)
            Assert.Equal("http://localhost/streams/Late%20Night%20Mix.m3u", program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.URL))
            ' The 50 shows that Form1's MediaChange handler ran for the custom address as well.
            Assert.Equal(50, program.Run(Function() My.Forms.Form1.ProgressBar2.Value))
            Assert.False(program.Run(Function() Program.IsOpen(Of Form9)()))
        End Using
    End Sub

    <Fact>
    Public Sub An_empty_custom_link_is_refused_and_the_player_keeps_what_it_has()
        Using program As New Program()
            program.Run(Sub() My.Forms.Form1.Link1ToolStripMenuItem.PerformClick())
            Dim playing As String = program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.URL)

            ' Here the other menu item is used, CustomLinkToolStripMenuItem rather than ...Item1.
            ' The checks below prove it opens Form9 too.
            program.Run(Sub() My.Forms.Form1.CustomLinkToolStripMenuItem.PerformClick())
            program.Run(Sub()
                            ' Only spaces: after Trim the box is empty, so it is refused. The URL
                            ' stays, Form9 stays open and Label2 gets a reason.
                            My.Forms.Form9.TextBox1.Text = "   "
                            My.Forms.Form9.Button1.PerformClick()
                        End Sub)
            Assert.Equal(playing, program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.URL))
            Assert.True(program.Run(Function() Program.IsOpen(Of Form9)()))
            Assert.NotEqual("", program.Run(Function() My.Forms.Form9.Label2.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Help_says_what_the_controls_do()
        Using program As New Program()
            program.Run(Sub() My.Forms.Form1.Button5.PerformClick())
            ' If Form6 did not open, this returns "" and the checks fail, instead of reading the
            ' text of a fresh default Form6 that My.Forms would create.
            Dim help As String = program.Run(Function() If(Program.IsOpen(Of Form6)(), My.Forms.Form6.TextBox1.Text, ""))
            Assert.Contains("[Custom Link]", help)
            Assert.Contains("Enable Chat", help)
        End Using
    End Sub

    <Fact>
    Public Sub About_shows_the_title_and_version_of_the_assembly()
        Using program As New Program()
            program.Run(Sub() My.Forms.Form1.ToolStripButton1.PerformClick())
            Assert.True(program.Run(Function() Program.IsOpen(Of AboutBox1)()))
            ' The About box's product name must match the player window's caption.
            Assert.Equal(program.Run(Function() My.Forms.Form1.Text), program.Run(Function() My.Forms.AboutBox1.LabelProductName.Text))
            Assert.Equal("Version " & GetType(Form1).Assembly.GetName().Version.ToString(), program.Run(Function() My.Forms.AboutBox1.LabelVersion.Text))

            ' OK must close the About box.
            program.Run(Sub() My.Forms.AboutBox1.OKButton.PerformClick())
            Assert.False(program.Run(Function() Program.IsOpen(Of AboutBox1)()))
        End Using
    End Sub

End Class
