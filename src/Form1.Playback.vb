' Plays an intro sound loop at startup and lets the user pick remote playlists from menus, which
' load into the embedded media player. Load shows Form7 and Shown starts the intro loop. Each menu
' handler only assigns the player's URL. The player's MediaChange event then stops the intro,
' copies the title into TextBox1 and runs a short progress animation. TextBox1_TextChanged keeps
' the box pinned to the current title. The other buttons open further forms, the about box or a
' web page.
Imports System.Threading
Imports System.Timers
Imports System.Media
Imports System.IO.StringReader


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Show on the project's default Form5 instance reuses that one form while it stays open,
    ''' rather than creating a new one per click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Form5.Show()


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

       
        ' Form7 is shown during Load, so it is already visible by the time Shown runs below.
        Form7.Show()
        ' Stops any sound the audio player may still be playing before the intro decision is made
        ' in Shown.
        My.Computer.Audio.Stop()


    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown


        ' Because Load has just shown Form7, the intro starts here only if Form7 has already
        ' hidden or closed itself by the time Form1 is first displayed.
        If Form7.Visible = False Then
            ' BackgroundLoop returns at once and repeats the sound until Audio.Stop is called,
            ' which MediaChange does when a stream loads.
            My.Computer.Audio.Play(My.Resources.intro, AudioPlayMode.BackgroundLoop)
        End If

    End Sub

    Private Sub Link1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290004_gbigm/Immortal%20Technique%20-%203rd%20World%20%5BPS%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256923_l20ce/Immortal_Technique_-_3rd_World_%28Bonus%20Track%29_%282008%29.m3u"
    End Sub

    ''' <summary>
    ''' Assigning URL replaces whatever the player holds and makes it load the playlist, which
    ''' raises MediaChange. Every menu handler below follows this same one-line pattern and differs
    ''' only in the address.
    ''' </summary>
    Private Sub Link1ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290004_gbigm/Immortal%20Technique%20-%203rd%20World%20%5BPS%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256923_l20ce/Immortal_Technique_-_3rd_World_%28Bonus%20Track%29_%282008%29.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem3.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290006_7z6y8/Diabolic%20-%20Liar%20%26%20A%20Thief%20%282010%29%20%5BPS%5D.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem4.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290313_2plxu/Vinnie%20Paz%20-%20Season%20of%20The%20Assassin%20%5BPS%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem3.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256852_vsxeq/Diabolical_-_Liar_%26_A_Thief_%28Bonus_Edition%29_%282010%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem6.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256856_vl8rh/Jedi_Mind_Tricks_-_A_History_Of%20Violence_%282008%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem5.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256857_peuco/Jedi_Mind_Tricks_-_Servants_In_Heaven_Kings_In_Hell_%282006%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem4.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/288671_yu1w7/Vinnie_Paz_-_Season_Of_The_Assassin_%282010%29.m3u"
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/267491_7qycy/Haze_-_Once_Upon_A_Time_In_London_%282007%29.m3u"
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/277184_lg0il/Da_Circle_-_360_Deal_%282011%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem10.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/274538_qkujw/Mohammed_Yahya_-_Luvolution_%282009%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem11.Click
        ' This entry points at an .asx playlist rather than .m3u; the player control accepts both
        ' through the same URL property.
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290765_ez5xq/Talib_Kweli_-_Eardrum_%282007%29.asx"
    End Sub

    Private Sub Link2ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem12.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290768_jrjfa/Jedi_Mind_Tricks_-_Visions_Of_Gandhi_%282003%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem1.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290769_mmyya/Immortal_Technique_Volume%20_I_%282001%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem2.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/290770_tpvzp/Immortal_Technique_Volume%20_II_%282003%29.m3u"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Like Button2, this uses the default form instance, so repeated clicks reuse one Form6.
        Form6.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Shows the about box modelessly, so the main form stays usable while it is open.
        AboutBox1.Show()
    End Sub

    Private Sub Link2ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem27.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291762_hztxf/Zwei_-_Pretty_Queen.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem28.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291763_ytjvc/Zwei_-_Z_%28Zeta%29.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem29.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291760_dicco/Zwei_-_Distance.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem30.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291761_1oxun/Zwei_-_Koyubi_No_Paradox.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem14.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291823_riybq/Ayumi%20Hamasaki_-_My_Story%5BUM%5D.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem15.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291821_desnw/Ayumi%20Hamasaki_-_Crossroad%20%5BUM%5D.m3u"
    End Sub

    Private Sub Link1ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem16.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/291822_xgdov/Ayumi%20Hamasaki_-_Love_Songs%5BUM%5D.m3u"
    End Sub

    Private Sub Link2ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Link2ToolStripMenuItem19.Click
        AxWindowsMediaPlayer1.URL = "http://www.upload-mp3.com/files/256851_zkzla/Akir_Legacy_%282006%29.m3u"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Passing a web address to Process.Start hands it to the shell, which opens the donation
        ' page in the default browser.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=YOUR_PAYPAL_ID&lc=US&item_name=1337%20Str33mz&item_number=Prog&currency_code=USD&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHosted")
    End Sub

    Private Sub AxWindowsMediaPlayer1_MediaChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaChangeEvent) Handles AxWindowsMediaPlayer1.MediaChange


        ' Any new media ends the looping intro, so it never plays over a stream.
        My.Computer.Audio.Stop()

        ' The title is only copied while the box is visible. Setting Text also raises TextChanged,
        ' which reads the same title again.
        If TextBox1.Visible = True Then


            TextBox1.Text = AxWindowsMediaPlayer1.currentMedia.getItemInfo("Title")

        End If

        ' Timer1 is started under the same visibility condition as the title update. Starting a
        ' timer that is already running leaves it running.
        If TextBox1.Visible = True Then

            Timer1.Start()

        End If

        ' Together with the next check, the bar is shown exactly when ToolStripButton4 is hidden.
        If (ToolStripButton4.Visible = True) Then
            ProgressBar2.Visible = False
        End If

        If (ToolStripButton4.Visible = False) Then
            ProgressBar2.Visible = True
        End If

        ' Range and step are reset on every media change, so the loop below always walks the same
        ' eleven values.
        With ProgressBar2

            .Minimum = 0
            .Maximum = 50
            .Step = 5
        End With

        Dim i As Integer
        ' With 0 to 50 in steps of 5, Value takes 0, 5, …, 50. That is 11 steps of 35 ms, about
        ' 385 ms, all on the UI thread. The form cannot handle input during that time, and this
        ' handler can run more than once per item.
        For i = ProgressBar2.Minimum To ProgressBar2.Maximum Step ProgressBar2.Step



            ' Every value stays within Minimum..Maximum, so setting Value here never goes out of
            ' range.
            ProgressBar2.Value = i
            Thread.Sleep(35)

        Next i

        ' The loop always ends with Value at Maximum, so the bar is always hidden here.
        If (ProgressBar2.Value = ProgressBar2.Maximum) Then
            ProgressBar2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Any edit to the box, by the user or by code, is replaced with the current media title, once
    ''' media is loaded.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Before any media has been loaded, currentMedia is Nothing. Text typed or set then is
        ' left as it is instead of failing on getItemInfo.
        If AxWindowsMediaPlayer1.currentMedia IsNot Nothing Then


            TextBox1.Text = AxWindowsMediaPlayer1.currentMedia.getItemInfo("Title")

        End If
    End Sub

   
    
End Class
