''' <summary>
''' Drives the player window Form1 through a Program on its own UI thread and checks what a user
''' sees: the loading cover at start, the menu links, the layout buttons, and the drag, minimise and
''' close spots of the title strip. Every test starts its own Program, so no window state carries
''' over from one test to the next. Controls are read and set only through Run, and WaitFor is used
''' where the effect shows up only after the current call returns.
''' </summary>
Public Class PlayerTests

    <Fact>
    Public Sub Start_opens_the_player_and_the_loading_window_uncovers_it()
        Using program As New Program()
            ' Form1 must be the first open form, which makes it the program's main form.
            Assert.True(program.Run(Function() My.Application.OpenForms(0) Is My.Forms.Form1 AndAlso My.Forms.Form1.Visible))
            ' Just after start, Form7 is open and PictureBox6 still covers the player.
            Assert.True(program.Run(Function() Program.IsOpen(Of Form7)() AndAlso My.Forms.Form1.PictureBox6.Visible))

            ' The cover is lifted only when Form7's timer ticks, so this polls instead of reading
            ' once.
            Assert.True(program.WaitFor(Function() Not Program.IsOpen(Of Form7)()))
            Assert.False(program.Run(Function() My.Forms.Form1.PictureBox6.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub A_link_of_each_menu_loads_its_album_and_runs_the_media_change()
        Using program As New Program()
            ' Rap menu: Immortal Technique, The 3rd World, Link1.
            program.Run(Sub() My.Forms.Form1.Link1ToolStripMenuItem.PerformClick())
            ' Setting URL on the player raises MediaChange, which is what runs Form1's handler
            ' checked next.
            Assert.Equal("http://www.upload-mp3.com/files/290004_gbigm/Immortal%20Technique%20-%203rd%20World%20%5BPS%5D.m3u",
                         program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.URL))
            ' The media change ran Form1's handler: the progress bar stepped to its end, then hid.
            Assert.Equal(50, program.Run(Function() My.Forms.Form1.ProgressBar2.Value))
            Assert.False(program.Run(Function() My.Forms.Form1.ProgressBar2.Visible))

            ' JPop menu: Zwei, Pretty Queen, Link2.
            program.Run(Sub() My.Forms.Form1.ProgressBar2.Value = 0)
            ' The reset just before this click means the 50 below can only come from this second
            ' media change.
            program.Run(Sub() My.Forms.Form1.Link2ToolStripMenuItem27.PerformClick())
            ' Per the player's getItemInfo, the title is the file name of the link's address
            ' without its extension, unescaped. Underscores are kept as they stand.
            Assert.Equal("Zwei_-_Pretty_Queen", program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.currentMedia.getItemInfo("Title")))
            Assert.Equal(50, program.Run(Function() My.Forms.Form1.ProgressBar2.Value))
        End Using
    End Sub

    <Fact>
    Public Sub Before_any_media_the_info_button_and_the_title_box_keep_their_text_and_then_show_the_title()
        Using program As New Program()
            ' Button3 is hidden, so its click is raised as a real one would be.
            program.Run(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                  .Invoke(My.Forms.Form1.Button3, New Object() {EventArgs.Empty}))
            program.Run(Sub() My.Forms.Form1.TextBox1.Text = "typed")
            ' With no media loaded, neither the Button3 click nor the edit replaces the box's
            ' text.
            Assert.Equal("typed", program.Run(Function() My.Forms.Form1.TextBox1.Text))

            program.Run(Sub() My.Forms.Form1.Link1ToolStripMenuItem.PerformClick())
            program.Run(Sub() My.Forms.Form1.TextBox1.Text = "typed")
            ' Link1's address ends in "Immortal%20Technique%20-%203rd%20World%20%5BPS%5D.m3u".
            ' Cutting after the last "/", dropping ".m3u" and unescaping %20 to a space and %5B
            ' and %5D to brackets gives this title, which now replaces the typed text.
            Assert.Equal("Immortal Technique - 3rd World [PS]", program.Run(Function() My.Forms.Form1.TextBox1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Full_view_fills_the_window_and_no_screen_brings_the_player_back()
        Using program As New Program()
            program.Run(Sub() My.Forms.Form1.ToolStripButton2.PerformClick())
            ' Full view keeps the player's bottom edge where it was: 61 + 354 = 415, the same as
            ' 351 + 64 for the normal layout below. The player is also wider, 475 instead of 386.
            Assert.Equal(New Rectangle(14, 61, 475, 354), program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.Bounds))
            ' Or makes the check fail if either of the two is still shown.
            Assert.False(program.Run(Function() My.Forms.Form1.Button2.Visible Or My.Forms.Form1.ToolStripButton2.Visible))

            program.Run(Sub() My.Forms.Form1.ToolStripButton4.PerformClick())
            ' ToolStripButton4 brings back exactly the normal bounds the player had before full
            ' view.
            Assert.Equal(New Rectangle(14, 351, 386, 64), program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.Bounds))
            Assert.True(program.Run(Function() My.Forms.Form1.Button2.Visible And My.Forms.Form1.ToolStripButton2.Visible And Not My.Forms.Form1.ToolStripButton4.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub Compress_shrinks_to_the_mini_player_and_expand_brings_the_window_back()
        Using program As New Program()
            program.Run(Sub() My.Forms.Form1.ToolStripButton5.PerformClick())
            ' The mini player is 171 pixels high against the 430 restored below.
            Assert.Equal(171, program.Run(Function() My.Forms.Form1.Height))
            Assert.Equal(New Rectangle(10, 78, 403, 64), program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.Bounds))
            ' Button2 keeps x 414 and moves up 390 - 119 = 271 pixels, next to the player's new
            ' row at y 78.
            Assert.Equal(New Point(414, 119), program.Run(Function() My.Forms.Form1.Button2.Location))

            program.Run(Sub() My.Forms.Form1.ToolStripButton6.PerformClick())
            Assert.Equal(430, program.Run(Function() My.Forms.Form1.Height))
            Assert.Equal(New Rectangle(14, 351, 386, 64), program.Run(Function() My.Forms.Form1.AxWindowsMediaPlayer1.Bounds))
            ' Expanding restores the same height, bounds and button place as before the mini
            ' player.
            Assert.Equal(New Point(414, 390), program.Run(Function() My.Forms.Form1.Button2.Location))
        End Using
    End Sub

    <Fact>
    Public Sub The_title_strip_and_PictureBox3_drag_the_window()
        Using program As New Program()
            For Each grip As String In {"PictureBox1", "PictureBox3"}
                Dim start As Point = program.Run(
                    Function()
                        Dim form = My.Forms.Form1
                        Dim box = form.Controls(grip)
                        ' The cursor is moved together with the events, so the screen step and the
                        ' change in client coordinates agree: (100,20) to (140,45) is the same
                        ' (40,25) as the Cursor.Position step.
                        Cursor.Position = form.Location + New Size(100, 20)
                        Program.Mouse(box, "OnMouseDown", 100, 20)
                        Cursor.Position += New Size(40, 25)
                        Program.Mouse(box, "OnMouseMove", 140, 45)
                        Program.Mouse(box, "OnMouseUp", 140, 45)
                        Return form.Location - New Size(40, 25)
                    End Function)
                Assert.Equal(start + New Size(40, 25), program.Run(Function() My.Forms.Form1.Location))
                ' Released: moving on no longer drags.
                program.Run(Sub()
                                ' The cursor and the client point move 30 pixels further after the
                                ' release, and the location must not follow.
                                Cursor.Position += New Size(30, 30)
                                Program.Mouse(My.Forms.Form1.Controls(grip), "OnMouseMove", 170, 75)
                            End Sub)
                Assert.Equal(start + New Size(40, 25), program.Run(Function() My.Forms.Form1.Location))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub The_minimise_area_and_a_double_click_on_the_title_strip_minimise_and_nothing_between_them()
        Using program As New Program()
            Dim location As Point = program.Run(Function() My.Forms.Form1.Location)
            program.Run(Sub()
                            ' x 420 lies between the drag part of the strip and the spots at 430
                            ' (minimise) and 470 (close) used below. A press, move and release
                            ' there changes neither state nor location.
                            Program.Mouse(My.Forms.Form1.PictureBox1, "OnMouseDown", 420, 20)
                            Program.Mouse(My.Forms.Form1.PictureBox1, "OnMouseMove", 480, 60)
                            Program.Mouse(My.Forms.Form1.PictureBox1, "OnMouseUp", 480, 60)
                        End Sub)
            Assert.Equal(FormWindowState.Normal, program.Run(Function() My.Forms.Form1.WindowState))
            Assert.Equal(location, program.Run(Function() My.Forms.Form1.Location))

            program.Run(Sub() Program.Mouse(My.Forms.Form1.PictureBox1, "OnMouseDown", 430, 20))
            Assert.True(program.WaitFor(Function() My.Forms.Form1.WindowState = FormWindowState.Minimized))

            ' The window is restored first, so the double click below has a minimise of its own to
            ' show.
            program.Run(Sub() My.Forms.Form1.WindowState = FormWindowState.Normal)
            Assert.True(program.WaitFor(Function() My.Forms.Form1.WindowState = FormWindowState.Normal))
            ' clicks = 2 in the MouseEventArgs, as a real double click carries.
            program.Run(Sub() Program.Mouse(My.Forms.Form1.PictureBox1, "OnMouseDoubleClick", 100, 20, 2))
            Assert.True(program.WaitFor(Function() My.Forms.Form1.WindowState = FormWindowState.Minimized))
        End Using
    End Sub

    <Fact>
    Public Sub The_close_area_closes_the_player_and_ends_the_program()
        Using program As New Program()
            program.Run(Sub() Program.Mouse(My.Forms.Form1.PictureBox1, "OnMouseDown", 470, 20))
            ' Ended waits up to 10 seconds for the UI thread. True means My.Application.Run
            ' returned, so closing the player ended the program.
            Assert.True(program.Ended())
        End Using
    End Sub

End Class
