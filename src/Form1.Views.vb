' Switches a media-player form between three layouts: a large video view, a compact control bar
' and a collapsed mini window. Each switch resizes and moves the player control and shows or hides
' the toolbar buttons, pictures and buttons, so that the toolbar buttons for the other layouts
' become available. Mouse handlers on PictureBox1 act as a drawn title bar by hit-testing fixed
' rectangles to close, minimize or drag the window. They share the drag flag and the mousex and
' mousey cursor offsets with PictureBox3's handlers, which drag from anywhere on that picture.
' Most menu items load one fixed playlist address into the player. Button3 copies the current
' item's title, album and artist into three text boxes and starts Timer1, which later hides the
' title box again.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enters the large layout: the player grows to 475 by 354 at (14, 61), ToolStripButton4
    ''' becomes the way back to the compact bar, and Button1, Button2 and Button5 are hidden because
    ''' the video covers their area.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        AxWindowsMediaPlayer1.Size = New Size(475, 354)
        AxWindowsMediaPlayer1.Location = New Point(14, 61)
        ToolStripButton8.Visible = True
        ToolStripButton2.Visible = False
        ToolStripButton4.Visible = True
        ' ToolStripButton8 has just been made visible, so with its toolstrip on screen during the
        ' click these checks pass: Timer1 stops and TextBox1 hides, and a title shown by Button3
        ' cannot linger over the video.
        If ToolStripButton8.Visible = True Then
            Timer1.Stop()
        End If
        If ToolStripButton8.Visible = True Then
            TextBox1.Visible = False
        End If
        TextBox1.Hide()
        ' Hiding ToolStripButton5 keeps the mini layout out of reach while the large view is open;
        ' it returns when ToolStripButton4 restores the compact bar.
        If ToolStripButton4.Visible = True Then
            ToolStripButton5.Visible = False
        End If
        PictureBox3.Visible = True
        Button5.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        If ToolStripButton4.Visible = True Then
            ProgressBar2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns to the compact bar: the player shrinks to a 386 by 64 strip at (14, 351), below the
    ''' area the large view used, and the buttons hidden by the large layout come back.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        AxWindowsMediaPlayer1.Location = New Point(14, 351)
        AxWindowsMediaPlayer1.Size = New Size(386, 64)

        ToolStripButton8.Visible = False
        ToolStripButton2.Visible = True
        ToolStripButton4.Visible = False
        Button1.Visible = True
        Button2.Visible = True
        Button5.Visible = True
        ToolStripButton5.Visible = True
        ' PictureBox3 is hidden here, so dragging in this layout only works through the title zone
        ' of PictureBox1.
        PictureBox3.Visible = False
        If ToolStripButton4.Visible = True Then
            ProgressBar2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Collapses to the mini window: the form becomes 494 by 171 and the player a 403 by 64 strip
    ''' at (10, 78), with Button1 and Button2 moved to x = 414 so they sit just right of the player
    ''' (10 + 403 = 413).
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ToolStripButton5.Visible = False
        ToolStripButton2.Visible = False
        ToolStripButton7.Visible = True
        PictureBox3.Visible = True
        ' ToolStripButton5 was hidden above, so ToolStripButton6 appears as the way back. That in
        ' turn keeps ToolStripButton2 hidden, which means the large layout cannot be entered
        ' straight from the mini window.
        If ToolStripButton5.Visible = False Then
            ToolStripButton6.Visible = True
        End If
        If ToolStripButton6.Visible = True Then
            ToolStripButton2.Visible = False
        End If
        If ToolStripButton5.Visible = True Then
            ToolStripButton2.Visible = True
        End If
        AxWindowsMediaPlayer1.Size = New Size(403, 64)
        AxWindowsMediaPlayer1.Location = New Point(10, 78)
        Me.Size = New Size(494, 171)
        PictureBox5.Visible = True
        Button1.Location = New Point(414, 91)
        Button2.Location = New Point(414, 119)
        ' PictureBox1 carries the close, minimize and title zones, whose coordinates assume the
        ' full-size form. It is hidden here, and PictureBox3 (shown above) takes over dragging.
        If ToolStripButton5.Visible = False Then
            PictureBox1.Visible = False

        End If


    End Sub
    ''' <summary>
    ''' Undoes the mini window by restoring the 502 by 430 form and the same player size and
    ''' position that ToolStripButton4 uses. The compact layout therefore looks the same whichever
    ''' route leads back to it.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        PictureBox3.Visible = False
        ToolStripButton6.Visible = False
        ToolStripButton2.Visible = True
        ToolStripButton7.Visible = False
        If ToolStripButton6.Visible = False Then
            ' ToolStripButton6 was just hidden, so ToolStripButton5 is offered again for
            ' collapsing later.
            ToolStripButton5.Visible = True
        End If
        AxWindowsMediaPlayer1.Size = New Size(386, 64)
        AxWindowsMediaPlayer1.Location = New Point(14, 351)
        Me.Size = New Size(502, 430)
        PictureBox5.Visible = False
        Button1.Location = New Point(414, 354)
        Button2.Location = New Point(414, 390)
        ' Showing PictureBox1 again restores its close, minimize and title-drag zones.
        PictureBox1.Show()

    End Sub

    ''' <summary>
    ''' Close zone in PictureBox1 client coordinates. Rectangle.Contains includes the left and top
    ''' edges and excludes the right and bottom ones, so x runs from 463 to 498 and y from 16 to 35;
    ''' a press at (470, 20) closes the form, while one at (499, 20) does nothing.
    ''' </summary>
    Private Sub CloseBox_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        Dim target As New Rectangle(463, 16, 36, 20)
        If target.Contains(e.X, e.Y) Then
            Me.Close()
        End If
    End Sub

    Private Sub CloseBox_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick
        Dim target As New Rectangle(463, 16, 36, 20)
        If target.Contains(e.X, e.Y) Then
            PictureBox2.Visible.Equals(True)
        End If
    End Sub

    Private Sub CloseBox_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Dim target As New Rectangle(463, 16, 36, 20)

    End Sub

    ''' <summary>
    ''' PictureBox1.MouseDown has three handlers. The title zone covers x 39 to 416, minimize covers
    ''' 423 to 458 and close covers 463 to 498. These ranges do not overlap, so one press triggers
    ''' at most one of the three actions.
    ''' </summary>
    Private Sub MinimizeBox_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        Dim target As New Rectangle(423, 16, 36, 20)
        If target.Contains(e.X, e.Y) Then
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub
    Private Sub MinimizeBox_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Dim target As New Rectangle(423, 16, 36, 20)

    End Sub

    ''' <summary>
    ''' Records where the cursor sits relative to the form's top-left corner, in screen coordinates.
    ''' Example: with Left = 100 and the cursor at screen X 250, mousex becomes 150.
    ''' </summary>
    Private Sub TitleStrip_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        Dim target As New Rectangle(39, 16, 378, 20)
        If target.Contains(e.X, e.Y) Then
            drag = True
            mousex = Cursor.Position.X - Me.Left
            mousey = Cursor.Position.Y - Me.Top
        Else
        End If
    End Sub

    ''' <summary>
    ''' Clears the flag on any release over PictureBox1, not only inside the title zone, so a drag
    ''' cannot stay armed after the button is let go.
    ''' </summary>
    Private Sub TitleStrip_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Keeps the grab point under the cursor: continuing the example, a cursor at X 300 sets Left
    ''' to 300 - 150 = 150. Cursor.Position is used rather than e.X because e is relative to the
    ''' picture box, which moves with the form.
    ''' </summary>
    Private Sub TitleStrip_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Unlike the title strip, any point on PictureBox3 starts a drag. The shared drag, mousex and
    ''' mousey state means the move logic works the same way from either picture.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox3.MouseDown

        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub PictureBox3_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox3.MouseUp
        drag = False
    End Sub

    Private Sub PictureBox3_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox3.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' A double-click inside the title zone minimizes the window, just as the minimize zone does;
    ''' it does not maximize.
    ''' </summary>
    Private Sub TitleStrip_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDoubleClick
        Dim target As New Rectangle(39, 16, 378, 20)
        If target.Contains(e.X, e.Y) Then
            Me.WindowState = FormWindowState.Minimized

        End If
    End Sub
    Private Sub TitleStrip_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Dim target As New Rectangle(39, 16, 378, 20)
    End Sub

    ''' <summary>
    ''' 10 - 10 is 0, so this moves the form to the screen's top-left corner and shrinks it to 90 by
    ''' 25.
    ''' </summary>
    Private Sub CustomControl11_Click(sender As Object, e As EventArgs)
        Me.Location = New Point(10 - 10, 10 - 10)
        Me.Size = New Size(90, 25)
    End Sub

    Private Sub CustomControl11_MouseHover(sender As Object, e As EventArgs)
        Me.Opacity.Equals(65.0)
        Me.Visible.Equals(True)
    End Sub

    ''' <summary>
    ''' Closes the form directly, with no hit-testing, unlike the close zone on PictureBox1.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub

    Private Sub Detail_MouseMove(Button As Integer, Shift As Integer, X As Single, Y As Single)
        PictureBox2.Visible = False
    End Sub

    Private Sub Text2_MouseMove(Button As Integer, Shift As Integer, X As Single, Y As Single)
        PictureBox2.Visible = True
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub AyumiHamasakiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AyumiHamasakiToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Assigning URL replaces whatever the player has loaded with this playlist address; the player
    ''' then starts it if its autoStart setting is on. Each handler below follows the same pattern
    ''' with its own fixed address.
    ''' </summary>
    Private Sub PremiumLink1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293971_pqkxu/Immortal%20Technique%20-%20Bin%20Laden%5BK6%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem21.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293970_2uocf/Ayumi%20Hamasaki%20-%20Secret%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem15.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293969_lze51/Ayumi%20Hamasaki%20-%20Rock%20n%5C%27%20Roll%20Circus%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem18.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293968_evx1x/Ayumi%20Hamasaki%20-%20Next%20Level%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem17.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293967_psrv1/Ayumi%20Hamasaki%20-%20Love%20Songs%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem20.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293966_1f4hg/Ayumi%20Hamasaki%20-%20Guilty%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem14.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293965_kogwh/Ayumi%20Hamasaki%20-%20A%20Complete%20Singles%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem22.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293964_srhog/Ayumi%20Hamasaki%20-%20%28miss%29understood%5BFD%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem16.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/293983_bdic2/Ayumi%20Hamasaki%20-%20Crossroads%5BFD%5D.m3u"
    End Sub


    ''' <summary>
    ''' ToolStripButton10 replaces ToolStripButton9. Form8 is shown through its Visual Basic default
    ''' instance, so the same window is reused until it is closed.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        ToolStripButton10.Visible = True
        ToolStripButton9.Visible = False
        Form8.Show()
    End Sub

    Private Sub BindingNavigator1_RefreshItems(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Timer1 is started by Button3, so the title box stays on screen for one Timer1 interval after
    ''' a click, and then the timer stops itself so that it does not fire again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TextBox1.Visible = False

        If TextBox1.Visible = False Then
            Timer1.Stop()

        End If
    End Sub

    ''' <summary>
    ''' Hides the title box and stops this timer.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
            TextBox1.Visible = False
            If TextBox1.Visible = False Then
                Timer2.Stop()
            End If
            ' Timer2 was stopped just above, so Enabled is false at this point and Timer1 is
            ' stopped as well. This cancels a title hide that is still waiting.
            If Timer2.Enabled = False Then
                Timer1.Stop()
            End If

    End Sub

    ''' <summary>
    ''' Only TextBox1 is hidden later by Timer1; the album and artist boxes stay visible until
    ''' another layout change or handler hides them.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Timer1.Start()

        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        ' The fields are read from whatever item is playing at the moment of the click. They are
        ' not refreshed when the track changes. Before any media is loaded they stay as they are.
        If AxWindowsMediaPlayer1.currentMedia IsNot Nothing Then
            TextBox1.Text = AxWindowsMediaPlayer1.currentMedia.getItemInfo("Title")
            TextBox2.Text = AxWindowsMediaPlayer1.currentMedia.getItemInfo("Album")
            TextBox3.Text = AxWindowsMediaPlayer1.currentMedia.getItemInfo("Artist")
        End If
    End Sub

    ''' <summary>
    ''' This group of handlers loads addresses from a second host in the same way. The player
    ''' accepts the .m3u and .asx playlist forms used here.
    ''' </summary>
    Private Sub PremiumLink1ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem2.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/lovkbp3n8c/do_as_infinity_eight_k6.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem6.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/5nq47ak8dv/jedi_mind_tricks_servants_in_heaven_kings_in_hell_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem12.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/xvdb28jc78/jedi_mind_tricks_visions_of_gandhi_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem5.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/hija87j6nq/jedi_mind_tricks_a_history_of_violence_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem23.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/uvx5191v2v/koda_kumi_third_best_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem24.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/suw4s308um/koda_kumi_universe_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem25.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290005_dsfcu/Koda_Kumi_-_Dejavu_%282011%29%20%5BPS%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem24.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/274539_bjowq/Koda_Kumi_-_Dejavu_%282011%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem25.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256855_ejmvt/Koda_Kumi_-_UNIVERSE_%282010%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem26.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256858_asfih/Koda_Kumi_-_BEST_Third_%282010%29.m3u"
    End Sub

    Private Sub PremiumLinkToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PremiumLinkToolStripMenuItem1.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/08e7zxz0r9/mika_nakashima_true_k6.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem3.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/q8t13ws14y/ayumi_hamasaki_i_am_k6.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem5.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/8ix1c7kd21/yui_from_me_to_you.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem4.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/5xto37nn0r/namie_amuro_pastfuture.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem7.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/v558r573e2/yui_can_t_buy_my_love_k6.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem8.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/6lpm5723nk/yui_i_loved_yesterday_k6.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem6.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/i4nysv7k95/yui_holidays_in_the_sun_k6.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem9.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/hsmfw98114/mohammed_yahya_beyond_conflict_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem10.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/ha9y90nok5/mohammed_yahya_luvolution_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem11.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/e0hn8tx204/talib_kweli_eardrum_fd.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem9.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/ncxgww0xz4/talib_kweli_gutter_rainbows_k6.m3u"
    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/k2927q41dp/da_circle_360_deal_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem1.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/8l4y1f504h/immortal_technique_revolutionary_volume_i_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem2.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/6akuiq4k1u/immortal_technique_revolutionary_volume_ii_fd.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem8.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/4f0rn8t62p/reflection_eternal_revolutions_per_minute_fd.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem8.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290767_opsz9/Reflection_Eternal_-_Revolution_Per_Minute_%282010%29.asx"
    End Sub

    Private Sub Link1ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles Link1ToolStripMenuItem19.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/2s2pmfy4x4/akir_legacy_fd.m3u"
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/pe2i29u5g5/haze_once_upon_a_time_in_london_fd.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles Link2ToolStripMenuItem31.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/91gri3dvg9/gackt_tsuki_no_uta_um.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem11.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/x1j3wqc4oc/kalafina_seventh_heaven_k6.m3u"
    End Sub

    Private Sub PremiumLink1ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles PremiumLink1ToolStripMenuItem12.Click
        AxWindowsMediaPlayer1.URL = "http://k002.kiwi6.com/hotlink/mit28lh2sr/kalafina_red_moon_k6.m3u"
    End Sub

    ''' <summary>
    ''' Both custom-link menu items share this handler. It shows Form9's default instance, gives it
    ''' focus and sets TopLevel, so it stays a separate top-level window rather than being embedded.
    ''' </summary>
    Private Sub CustomLinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomLinkToolStripMenuItem.Click, CustomLinkToolStripMenuItem1.Click
        Form9.Show()
        Form9.Select()
        Form9.TopLevel = True

    End Sub

    Private Sub PictureBox6_VisibleChanged(sender As Object, e As EventArgs) Handles PictureBox6.VisibleChanged

    End Sub


End Class
