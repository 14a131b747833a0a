' Plays internet radio streams and controls playback for two embedded media players, switching
' between them with the shared field lecteur: 0 selects AxWindowsMediaPlayer1, and any other value
' selects AxWindowsMediaPlayer2. Each station menu handler first checks connectivity with a ping.
' It then sets lecteur to 0, stops the second player, loads a stream URL into the first, and
' switches the menu, labels and PictureBox5/PictureBox6 into the playing state. The play and pause
' helpers, the seek bar, Timer2 and the status-change handler all branch on lecteur, so they act
' on whichever player was selected last. A row of menu items sets a fixed volume on both players,
' saves it to settings and shows it in Label4. Closing the form writes 0 to the file named by
' fichierlançer and then ends the process.
Imports WMPLib
Imports System.ComponentModel
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever AxWindowsMediaPlayer1 changes state, and resets the UI to its idle look for
    ''' only two states: media ended and stopped. Buffering, playing and paused fall through and
    ''' change nothing here.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_StatusChange(sender As Object, e As EventArgs) Handles AxWindowsMediaPlayer1.StatusChange
        ' When a track ends, the menu shows "play", the stop item is hidden, and the play button
        ' (PictureBox6) replaces the pause button (PictureBox5). The seek bar is left where it
        ' was.
        If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsMediaEnded Then
            PlayToolStripMenuItem.Text = "play"
            PlayToolStripMenuItem.Image = My.Resources.orange_play_md
            StopToolStripMenuItem.Visible = False
            PictureBox3.Image = My.Resources._39837401b03c65e8417ad48feae80b66_icon
            Label3.Text = ("lecteur média")
            Label1.Text = "00:00"
            Label2.Text = "00:00"
            PictureBox6.Show()
            PictureBox5.Hide()

        ElseIf AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
            ' On an explicit stop the UI is reset the same way as on media end, except that the
            ' seek bar is also returned to 0 and Label1 is made visible again.
            PictureBox3.Image = My.Resources._39837401b03c65e8417ad48feae80b66_icon
            ' Resetting the seek bar here means the next Scroll event starts from the beginning,
            ' not from the last position played.
            GunaMetroTrackBar1.Value = 0
            Label1.Show()
            PictureBox6.Show()
            PictureBox5.Hide()
            PlayToolStripMenuItem.Text = "play"
            PlayToolStripMenuItem.Image = My.Resources.orange_play_md
            StopToolStripMenuItem.Visible = False
            Label3.Text = ("Lecteur média")
            Label1.Text = "00:00"
            Label2.Text = "00:00"
        End If
    End Sub

    ''' <summary>
    ''' Seeks the active player to the seek bar's value, read as seconds. It only acts while that
    ''' player is playing or paused, and otherwise snaps the bar back to 0.
    ''' </summary>
    Private Sub GunaMetroTrackBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles GunaMetroTrackBar1.Scroll
        ' lecteur picks which player the seek applies to, so the bar always follows the player
        ' most recently started by this form.
        If lecteur = 0 Then
            If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPlaying Or AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPaused Then
                ' currentPosition is in seconds, so the bar's value maps one to one onto seconds
                ' into the media.
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = GunaMetroTrackBar1.Value
                ' The maximum is refreshed after each seek from the media's duration plus one. For
                ' example, a duration of 183.6 gives 184.6, which CInt rounds to 185, so the bar
                ' can reach the very end of the track.
                GunaMetroTrackBar1.Maximum = CInt(AxWindowsMediaPlayer1.currentMedia.duration + 1)
            Else
                ' With no media playing or paused there is nothing to seek, so the bar is forced
                ' back to its start.
                GunaMetroTrackBar1.Value = 0
            End If
        Else
            ' Same seek logic as above, applied to AxWindowsMediaPlayer2 when lecteur is not 0.
            If AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsPlaying Or AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsPaused Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = GunaMetroTrackBar1.Value
                GunaMetroTrackBar1.Maximum = CInt(AxWindowsMediaPlayer2.currentMedia.duration + 1)
            Else
                GunaMetroTrackBar1.Value = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' PictureBox6 is the play button. It is shown whenever playback is stopped, ended or paused.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click

        play()
    End Sub
    ''' <summary>
    ''' Resumes playback on the player chosen by lecteur. For the first player the work is handed to
    ''' play2.
    ''' </summary>
    Sub play()
        If lecteur = 0 Then
            ' With lecteur at 0, nothing in this routine touches AxWindowsMediaPlayer1 directly;
            ' play2 handles it.
            play2()
        Else
            ' For the second player, this routine only resumes from pause. A stopped or ended
            ' second player is left untouched.
            If AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsPaused Then

                ' PictureBox1 and PictureBox2 are shown only while the second player is active.
                ' pausse and every station handler hide them again.
                PictureBox1.Show()
                PictureBox2.Show()
                StopToolStripMenuItem.Visible = True
                PictureBox6.Hide()
                PictureBox5.Show()

                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                ' The UI is switched to the playing state before play is called, so the pause
                ' button and "pausse" menu text appear even if the control takes time to start.
                AxWindowsMediaPlayer2.Ctlcontrols.play()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Pauses the player chosen by lecteur and puts the play button and "play" menu text back. It
    ''' is called from the pause button.
    ''' </summary>
    Sub pausse()

        If lecteur = 0 Then
            ' Pausing keeps the current position, so a later call to play resumes from the same
            ' point.
            AxWindowsMediaPlayer1.Ctlcontrols.pause()


            PictureBox6.Show()
            PictureBox5.Hide()
            PlayToolStripMenuItem.Text = "play"
            PlayToolStripMenuItem.Image = My.Resources.orange_play_md
        Else
            ' Hides the two extra picture boxes that play shows for the second player, so both
            ' routines keep them in step with that player's state.
            PictureBox1.Hide()
            PictureBox2.Hide()
            AxWindowsMediaPlayer2.Ctlcontrols.pause()
            PictureBox6.Show()
            PictureBox5.Hide()
            PlayToolStripMenuItem.Text = "play"
            PlayToolStripMenuItem.Image = My.Resources.orange_play_md
        End If

    End Sub
    ''' <summary>
    ''' PictureBox5 is the pause button, visible only while something is playing.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        pausse()

    End Sub

    ''' <summary>
    ''' Starts a live station on AxWindowsMediaPlayer1. Every station handler below follows this
    ''' same sequence and differs only in the URL, the logo and the display name.
    ''' </summary>
    Private Sub RFMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RFMToolStripMenuItem.Click
        Try


            ' If the ping returns False, or raises an exception, such as when no network is
            ' available, the handler shows the same message and plays nothing.
            If My.Computer.Network.Ping("www.google.com") Then
                ' Setting lecteur to 0 makes play, pausse, the seek bar and Timer2 all act on the
                ' first player from this point on.
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                ' The second player is stopped before the first is given a new URL, so the two
                ' sources never play at the same time.
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                ' Assigning URL is the only step here that starts the stream. No play call
                ' follows, so playback relies on the control's autoStart setting.
                AxWindowsMediaPlayer1.URL = "https://ais-live.cloud-services.paris:8443/rfm.mp3"
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                PictureBox3.Image = My.Resources.RFM
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                ' Timer2 copies the first player's elapsed-time string into Label1 on each tick
                ' while the station plays.
                Timer2.Start()
                Label3.Text = "RFM"
                PictureBox6.Hide()
                PictureBox5.Show()
                ' TextBox1 receives the same station name shown in Label3.
                TextBox1.Text = "RFM"

            Else
                ' Reached when the ping completes but reports the host unreachable.
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the elapsed time of the player selected by lecteur, using the control's own formatted
    ''' position string, for example "01:05" after sixty-five seconds.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If lecteur = 0 Then
            Label1.Text = (AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString)
        Else
            Label1.Text = (AxWindowsMediaPlayer2.Ctlcontrols.currentPositionString)
        End If
    End Sub

    ''' <summary>
    ''' Same connectivity check and switch-over sequence as the first station handler, with its own
    ''' stream and logo.
    ''' </summary>
    Private Sub RMCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RMCToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                ' Loading a new URL replaces whatever the first player was playing, so switching
                ' stations needs no separate stop call.
                AxWindowsMediaPlayer1.URL = "http://chai5she.cdn.dvmr.fr/rmcinfo"
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                PictureBox3.Image = My.Resources.rrr
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "RMC"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "RMC"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            ' Any exception raised by the ping or the setup above leads to the same message, so a
            ' failure partway through can leave some UI changes already applied.
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try

    End Sub

    ''' <summary>
    ''' Same station sequence. The name written to Label3 and TextBox1 carries an accented
    ''' character, so both controls show it exactly as written.
    ''' </summary>
    Private Sub ChérieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChérieToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://cdn.nrjaudio.fm/audio1/fr/30201/mp3_128.mp3?origine=fluxradios"
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                PictureBox3.Image = My.Resources.Chérie
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "Chérie"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "Chérie"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try

    End Sub

    ''' <summary>
    ''' Same station sequence as above. The only differences are the URL, the logo resource and the
    ''' display name.
    ''' </summary>
    Private Sub NostalgieFranceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NostalgieFranceToolStripMenuItem.Click
        Try
            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://cdn.nrjaudio.fm/audio1/fr/30601/mp3_128.mp3?origine=fluxradios"
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                PictureBox3.Image = My.Resources.Nostalgie_France
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "Nostalgie France"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "Nostalgie France"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try

    End Sub

    ''' <summary>
    ''' Same station sequence. Here the logo is set before the stop item and menu text, an order
    ''' that does not change the final UI state.
    ''' </summary>
    Private Sub NRJFranceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NRJFranceToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://cdn.nrjaudio.fm/audio1/fr/30001/mp3_128.mp3?origine=fluxradios"
                PictureBox3.Image = My.Resources.NRJ_France
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "NRJ France"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "NRJ France"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Same station sequence, setting the logo early as in the previous handler.
    ''' </summary>
    Private Sub RireChansonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RireChansonsToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://cdn.nrjaudio.fm/audio1/fr/30401/mp3_128.mp3?origine=fluxradios"
                PictureBox3.Image = My.Resources.Rire___Chansons
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "Rire & Chansons"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "Rire & Chansons"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Same station sequence with its own stream, logo and name.
    ''' </summary>
    Private Sub FranceInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FranceInfoToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://direct.franceinfo.fr/live/franceinfo-midfi.mp3"
                PictureBox3.Image = My.Resources.France_Info
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "France Info"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "France Info"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Same station sequence. The stream URL carries a query string, which is passed to the player
    ''' unchanged.
    ''' </summary>
    Private Sub FunRadioFranceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FunRadioFranceToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://streamer-04.rtl.fr/fun-1-44-128?listen=webCwsBCggNCQgLDQUGBAcGBg"
                PictureBox3.Image = My.Resources.Fun_Radio_France
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "Fun Radio France"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "Fun Radio France"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try

    End Sub

    ''' <summary>
    ''' Same station sequence, again with a query string in the stream URL.
    ''' </summary>
    Private Sub RTLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTLToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://icecast.rtl.fr/rtl-1-44-128?listen=webCwsBCggNCQgLDQUGBAcGBg"

                PictureBox3.Image = My.Resources.RTL
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "RTL"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "RTL"
            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Same station sequence. This is the last station handler; the volume presets follow after the
    ''' close handler.
    ''' </summary>
    Private Sub OuïFMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuïFMToolStripMenuItem.Click
        Try


            If My.Computer.Network.Ping("www.google.com") Then
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
                Form3.Hide()
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                PictureBox1.Hide()
                PictureBox2.Hide()
                AxWindowsMediaPlayer1.URL = "http://stream.ouifm.fr/ouifm-high.mp3"

                PictureBox3.Image = My.Resources.Ouï_FM
                StopToolStripMenuItem.Visible = True
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Stop()
                GunaMetroTrackBar1.Value = 1
                Timer2.Start()
                Label3.Text = "Ouï FM"
                PictureBox6.Hide()
                PictureBox5.Show()
                TextBox1.Text = "Ouï FM"

            Else
                MsgBox("vous étre pas connecter a internet", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' On closing, the marker file named by fichierlançer is overwritten with a single line
    ''' containing 0.
    ''' </summary>
    Private Sub Form1_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' StreamWriter opened with only a path replaces the file's contents rather than appending,
        ' so the file holds just the new value.
        Dim ecrit As New StreamWriter(fichierlançer)
        ecrit.WriteLine(0)
        ' Close flushes the line to disk before the End statement that follows, which stops the
        ' whole process at once without running any further form events.
        ecrit.Close()
        End
    End Sub

    ''' <summary>
    ''' Each volume menu item repeats the same steps with a fixed level: set the volume bar, copy
    ''' its value to both players, persist it, and show it as a percentage. Here the level is 0,
    ''' which mutes both players.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' The bar is set first because both players read their volume from its value.
        GunaMetroTrackBar2.Value = 0
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        ' The saved setting is read back from the first player, so it stores whatever volume the
        ' control actually accepted.
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        ' For example, a level of 0 shows "0%" in Label4.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 1: both players are set to 1, and Label4 shows "1%".
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        GunaMetroTrackBar2.Value = 1
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 2: both players are set to 2, and the setting saves 2.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        GunaMetroTrackBar2.Value = 2
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 3: the bar, both players and the saved setting all become 3.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        GunaMetroTrackBar2.Value = 3
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 4, following the same four steps as the first preset.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        GunaMetroTrackBar2.Value = 4
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 5: Label4 shows "5%".
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        GunaMetroTrackBar2.Value = 5
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 6, even though the menu item is numbered 8; each item's level is two less than the
    ''' number in its name.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        GunaMetroTrackBar2.Value = 6
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 7, from ToolStripMenuItem9.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        GunaMetroTrackBar2.Value = 7
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 8, from ToolStripMenuItem10.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        GunaMetroTrackBar2.Value = 8
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 9: both players are set to 9, and the setting saves 9.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        GunaMetroTrackBar2.Value = 9
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 10: Label4 shows "10%".
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        GunaMetroTrackBar2.Value = 10
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 11, from ToolStripMenuItem13.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        GunaMetroTrackBar2.Value = 11
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 12, from ToolStripMenuItem14.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        GunaMetroTrackBar2.Value = 12
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub

    ''' <summary>
    ''' Level 13, the highest value among these presets, applied to both players and saved.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        GunaMetroTrackBar2.Value = 13
        AxWindowsMediaPlayer1.settings.volume = (GunaMetroTrackBar2.Value)
        AxWindowsMediaPlayer2.settings.volume = (GunaMetroTrackBar2.Value)
        My.Settings.volume = (AxWindowsMediaPlayer1.settings.volume)
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume & "%")
    End Sub
End Class
