' Handles the main player window's menu and drag-and-drop actions: a run of menu items that each
' set the volume to a fixed level, a connectivity-checked entry that opens Form2, a play/pause
' toggle, a stop command, and dropping MP3 files onto the window. The volume handlers keep the
' trackbar, both AxWindowsMediaPlayer controls, the saved setting and Label4 in agreement. The
' play menu item's Text also serves as the playback state: dropping a file sets it to "pausse",
' stopping sets it back to "play", and the toggle handler branches on that text. The lecteur field
' chooses which player Stop shuts down, and both DragDrop and Stop leave it at 0, so a dropped
' file always goes to AxWindowsMediaPlayer1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every volume handler from here through ToolStripMenuItem102 runs the same sequence with a
    ''' different constant, and the volume is always two less than the item's number:
    ''' ToolStripMenuItem65 gives 63 and ToolStripMenuItem102 gives 100. To change a level, edit
    ''' only the constant and keep the order of the following lines.
    ''' </summary>
    Private Sub ToolStripMenuItem65_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem65.Click
        ' The trackbar is set first and both players copy its value, so after the click the
        ' slider, player 1 and player 2 all hold the same level.
        GunaMetroTrackBar2.Value = 63
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        ' The saved value is read back from player 1 rather than taken from the constant, so it
        ' stores what the player actually accepted. Windows Media Player volume runs from 0 to
        ' 100, and every constant in this file lies inside that range.
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        ' Save writes the user settings at once on every click, so the chosen level persists
        ' without waiting for the application to shut down normally.
        My.Settings.Save()
        ' Concatenating the Integer volume with "%" produces text such as "63%". The label also
        ' reads player 1, so it always matches the stored value.
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    ''' <summary>
    ''' Same sequence as ToolStripMenuItem65_Click, one step higher: item 66 minus 2 gives 64.
    ''' </summary>
    Private Sub ToolStripMenuItem66_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem66.Click
        GunaMetroTrackBar2.Value = 64
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem67_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem67.Click
        GunaMetroTrackBar2.Value = 65
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem68_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem68.Click
        GunaMetroTrackBar2.Value = 66
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem69_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem69.Click
        GunaMetroTrackBar2.Value = 67
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    ''' <summary>
    ''' Item 70 maps to 68. The steps are one percent apart, so every level from 63 to 100 has its
    ''' own item.
    ''' </summary>
    Private Sub ToolStripMenuItem70_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem70.Click
        GunaMetroTrackBar2.Value = 68
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem71_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem71.Click
        GunaMetroTrackBar2.Value = 69
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem72_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem72.Click
        GunaMetroTrackBar2.Value = 70
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem73_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem73.Click
        GunaMetroTrackBar2.Value = 71
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem74_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem74.Click
        GunaMetroTrackBar2.Value = 72
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem75_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem75.Click
        GunaMetroTrackBar2.Value = 73
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem76_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem76.Click
        GunaMetroTrackBar2.Value = 74
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem77_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem77.Click
        GunaMetroTrackBar2.Value = 75
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem78_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem78.Click
        GunaMetroTrackBar2.Value = 76
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem79_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem79.Click
        GunaMetroTrackBar2.Value = 77
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem80_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem80.Click
        GunaMetroTrackBar2.Value = 78
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem81_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem81.Click
        GunaMetroTrackBar2.Value = 79
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    ''' <summary>
    ''' Item 82 gives 80. Because each handler saves immediately, picking several levels in a row
    ''' performs one settings write per pick.
    ''' </summary>
    Private Sub ToolStripMenuItem82_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem82.Click
        GunaMetroTrackBar2.Value = 80
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem83_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem83.Click
        GunaMetroTrackBar2.Value = 81
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem84_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem84.Click
        GunaMetroTrackBar2.Value = 82
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem85_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem85.Click
        GunaMetroTrackBar2.Value = 83
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem86_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem86.Click
        GunaMetroTrackBar2.Value = 84
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem87_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem87.Click
        GunaMetroTrackBar2.Value = 85
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem88_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem88.Click
        GunaMetroTrackBar2.Value = 86
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    ''' <summary>
    ''' Item 89 gives 87. As in every handler here, player 2 is set even if only player 1 is
    ''' playing, so whichever player is used next already has this level.
    ''' </summary>
    Private Sub ToolStripMenuItem89_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem89.Click
        GunaMetroTrackBar2.Value = 87
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem90_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem90.Click
        GunaMetroTrackBar2.Value = 88
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem91_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem91.Click
        GunaMetroTrackBar2.Value = 89
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem92_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem92.Click
        GunaMetroTrackBar2.Value = 90
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem93_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem93.Click
        GunaMetroTrackBar2.Value = 91
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem94_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem94.Click
        GunaMetroTrackBar2.Value = 92
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem95_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem95.Click
        GunaMetroTrackBar2.Value = 93
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem96_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem96.Click
        GunaMetroTrackBar2.Value = 94
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem97_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem97.Click
        GunaMetroTrackBar2.Value = 95
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem98_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem98.Click
        GunaMetroTrackBar2.Value = 96
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem99_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem99.Click
        GunaMetroTrackBar2.Value = 97
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem100_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem100.Click
        GunaMetroTrackBar2.Value = 98
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    Private Sub ToolStripMenuItem101_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem101.Click
        GunaMetroTrackBar2.Value = 99
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
    End Sub

    ''' <summary>
    ''' Last of the run: item 102 sets 100, the top of the player's volume range, so this file
    ''' offers no higher fixed level.
    ''' </summary>
    Private Sub ToolStripMenuItem102_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem102.Click
        GunaMetroTrackBar2.Value = 100
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"

    End Sub

    ''' <summary>
    ''' Opens Form2 only after a ping to a public host succeeds, so the dialog never appears while
    ''' the connectivity check fails.
    ''' </summary>
    Private Sub RadioPersonaliserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioPersonaliserToolStripMenuItem.Click
        Try
            ' If the host name cannot be resolved or the network is down, Ping throws, and the
            ' Catch shows the offline message. If Ping returns False instead, the same message is
            ' shown and the window does not open.
            Dim pico = My.Computer.Network.Ping("www.google.com")
            If pico = True Then
                ' ShowDialog is modal, so this handler and input to Form1 wait until Form2 is
                ' closed.
                Form2.ShowDialog()
            Else
                MsgBox("vous étre pas connecter a internet", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox("vous étre pas connecter a internet", MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' The menu item's Text is the play/pause state: DragDrop sets it to "pausse" when a file is
    ''' loaded, and Stop resets it to "play". The comparison is exact and case-sensitive, so
    ''' changing that caption anywhere also means changing this test.
    ''' </summary>
    Private Sub PlayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayToolStripMenuItem.Click
        If PlayToolStripMenuItem.Text = "pausse" Then
            pausse()
        Else
            play()
        End If
    End Sub

    ''' <summary>
    ''' Resets the window to its idle look. Which player it stops depends on lecteur, but both
    ''' branches end with the same captions, images and visibility.
    ''' </summary>
    Private Sub StopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StopToolStripMenuItem.Click

        ' Both playlists are cleared before the branch, so even the player that is not stopped
        ' below loses its queued media.
        AxWindowsMediaPlayer1.currentPlaylist.clear()
        AxWindowsMediaPlayer2.currentPlaylist.clear()
        ' A lecteur of 0 is the state DragDrop leaves, with AxWindowsMediaPlayer1 holding the
        ' dropped file.
        If lecteur = 0 Then
            Timer2.Stop()
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            ' Restores the idle artwork; DragDrop swaps in the music note image when a file is
            ' loaded.
            PictureBox3.Image = My.Resources._39837401b03c65e8417ad48feae80b66_icon
            ' Moving the position trackbar back to 0 while Label1 and Label2 read "00:00" shows an
            ' empty timeline.
            GunaMetroTrackBar1.Value = 0
            ' This is the reverse of DragDrop, which hides PictureBox6 and shows PictureBox5.
            PictureBox6.Show()
            PictureBox5.Hide()
            ' Resetting the caption to "play" means the next click on PlayToolStripMenuItem calls
            ' play() rather than pausse().
            PlayToolStripMenuItem.Text = "play"
            PlayToolStripMenuItem.Image = My.Resources.orange_play_md
            ' Stop hides its own menu entry, and DragDrop makes it visible again when a new file
            ' arrives.
            StopToolStripMenuItem.Visible = False
            Label3.Text = "Lecteur média"
            Label1.Text = "00:00"
            Label2.Text = "00:00"
            Label1.Show()
        Else
            ' This branch handles any nonzero lecteur. Besides stopping player 2, it also stops
            ' Timer4 and hides the music list entry, PictureBox1 and PictureBox2, the same items
            ' DragDrop hides when it loads a file.
            AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
            Timer2.Stop()
            PictureBox1.Hide()
            PictureBox2.Hide()
            AxWindowsMediaPlayer2.Ctlcontrols.stop()
            Timer4.Stop()
            PictureBox3.Image = My.Resources._39837401b03c65e8417ad48feae80b66_icon
            GunaMetroTrackBar1.Value = 0
            Label3.Text = "Lecteur média"
            Label1.Text = "00:00"
            Label2.Text = "00:00"
            PictureBox6.Show()
            PictureBox5.Hide()
            PlayToolStripMenuItem.Text = "play"
            PlayToolStripMenuItem.Image = My.Resources.orange_play_md
            StopToolStripMenuItem.Visible = False
            ' Form3 is closed here just as DragDrop closes it before loading a file, so stopping
            ' and dropping leave the same set of open windows.
            Form3.Close()
            ' Returning lecteur to 0 means a second Stop click takes the first branch and treats
            ' player 1 as the active one.
            lecteur = 0
        End If

    End Sub

    ''' <summary>
    ''' Only decides the drag effect. When Effect is None the drop is refused and Form1_DragDrop is
    ''' not raised, which is why that handler does not check the extension again.
    ''' </summary>
    Private Sub Form1_DragEnter(sender As Object, e As DragEventArgs) Handles Me.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' FileDrop data is a String array of full paths, and the late-bound (0) takes only the
            ' first. Dragging several files is therefore judged, and later played, by the first
            ' path alone: dropping a.mp3 and b.wav together is accepted because a.mp3 comes first.
            Dim files As String = e.Data.GetData(DataFormats.FileDrop)(0)
            ' EndsWith ignores case here, so a file named "SONG.MP3" is accepted too. If the data
            ' is not a file drop, Effect is left at its incoming value.
            If files.EndsWith(".mp3", StringComparison.OrdinalIgnoreCase) Then
                e.Effect = DragDropEffects.All
            Else
                ' A path such as clip.wav lands here and gets the no-drop cursor.
                e.Effect = DragDropEffects.None
            End If
        End If
    End Sub


    ''' <summary>
    ''' Loads the first dropped path into player 1 and switches the window to its playing look, the
    ''' mirror image of the lecteur = 0 branch of Stop.
    ''' </summary>
    Private Sub Form1_DragDrop(sender As Object, e As DragEventArgs) Handles Me.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim file As String = e.Data.GetData(DataFormats.FileDrop)(0)
            ' A path containing "#" anywhere, in a folder name as well as in the file name, is
            ' rejected before any player state changes, so current playback continues untouched.
            If file.Contains("#") Then
                MsgBox("le caractère: # est interdit", MsgBoxStyle.Critical)
            Else
                ' Player 2 is stopped and Form3 closed before the new URL is assigned, so the
                ' previous source goes quiet before player 1 takes over.
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                My.Forms.Form3.Close()
                ' Assigning URL hands the dropped path to player 1. Nothing here waits for the
                ' file to open before the controls switch to the playing state.
                AxWindowsMediaPlayer1.URL = file
                StopToolStripMenuItem.Visible = True
                ' Setting the caption to "pausse" makes the next PlayToolStripMenuItem click call
                ' pausse(), and it is this value that Stop later resets to "play".
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                Timer1.Start()
                PictureBox3.Image = My.Resources.cropped_note_radomisol_musique
                PictureBox6.Hide()
                PictureBox5.Show()
                ' TextBox1 keeps the full path of the file now loaded into player 1.
                TextBox1.Text = file
                ' Setting lecteur to 0 sends a later Stop click to the branch that stops
                ' AxWindowsMediaPlayer1.
                lecteur = 0
                PictureBox1.Hide()
                PictureBox2.Hide()
                ' The music list menu entry is hidden here, matching what the nonzero branch of
                ' Stop does.
                AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False

            End If
        End If
    End Sub


End Class
