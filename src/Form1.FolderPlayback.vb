' Lets the user pick a folder and plays its .mp3 files in order on AxWindowsMediaPlayer2, while
' play2 drives AxWindowsMediaPlayer1 for the stations named in TextBox1 or for a single .mp3.
' ouvrirdossier fills the shared mp3s array and the two list boxes, whose positions line up, and
' sets index to 0. The end-of-media handler and the next/previous picture boxes then move index
' and keep both list selections on the same entry. Timer4 polls player 2 and calls play whenever
' it reports Ready, so a newly assigned URL gets started. The remaining menu handlers open other
' forms or launch an external program.
Imports System.IO
Imports Guna.UI
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only an OK result reaches ouvrirdossier, so cancelling the dialog leaves the current list
    ''' and playback untouched.
    ''' </summary>
    Private Sub OuvrirUnDosierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirUnDosierToolStripMenuItem.Click
        Dim frmBrowser As New FolderBrowserDialog

        If frmBrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ouvrirdossier(frmBrowser.SelectedPath)
        End If
    End Sub

    ''' <summary>
    ''' Plays every .mp3 of a folder on player 2, for the folder menu and for a playlist (Form5).
    ''' </summary>
    Public Sub ouvrirdossier(dossier As String)
            ' Only the top folder is searched, so .mp3 files in subfolders are not listed. An
            ' empty result shows a message and leaves mp3s, index and both lists as they were.
            Dim fichiers As String() = Directory.GetFiles(dossier, "*.mp3")
            If fichiers.Length = 0 Then
                MsgBox("il y a pas de musique dans ce dossier" & vbCrLf & "merci dans selectioner un autre", vbExclamation + vbOKOnly)
            Else
                ' mp3s is the shared playlist that the end-of-media and next/previous handlers
                ' index into. It is filled before the lists so that positions in the lists match
                ' positions in the array.
                mp3s = fichiers

                Dim fic As FileInfo
                ' Both list boxes are cleared and refilled with file names only, without the path.
                ' The names are added in the same order as mp3s, so list entry i names mp3s(i).
                ListBox1.Items.Clear()
                Form3.ListBox1.Items.Clear()
                For Each file As String In mp3s
                    fic = New FileInfo(file)
                    ListBox1.Items.Add(fic.Name)
                    Form3.ListBox1.Items.Add(fic.Name)
                    ' When affciherlistplay is 1 the list window appears on its own. Any other
                    ' value leaves it hidden until the menu item made visible below is used.
                    If affciherlistplay = 1 Then
                        Form3.Show()
                    Else

                    End If

                    ' Playback restarts at the first file: index is 0, player 2 points at mp3s(0),
                    ' and both lists select entry 0 so the highlight matches the track.
                    index = 0
                    AxWindowsMediaPlayer2.URL = mp3s(0)
                    ListBox1.SetSelected(0, True)
                    Form3.ListBox1.SetSelected(0, True)
                    ' Timer4 starts the track once player 2 is Ready. The play menu item switches
                    ' to its pause look because music is now playing.
                    Timer4.Start()
                    StopToolStripMenuItem.Visible = True

                    PlayToolStripMenuItem.Text = "pausse"
                    PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
                    Timer1.Start()

                    PictureBox3.Image = My.Resources.cropped_note_radomisol_musique
                    PictureBox6.Hide()
                    PictureBox5.Show()

                    PictureBox1.Show()
                    PictureBox2.Show()
                    ' Player 1 is cleared and stopped so the station or single-file player does
                    ' not sound over the folder playback.
                    AxWindowsMediaPlayer1.URL = ""
                    AxWindowsMediaPlayer1.Ctlcontrols.stop()
                    lecteur = 1

                    AfficherLaListeDeMusiqueToolStripMenuItem.Visible = True
                Next
            End If

    End Sub

    ''' <summary>
    ''' Advances to the next track when player 2 finishes one, and wraps after the last. With 3
    ''' files and index 2, Count - 1 = 2 equals index, so index goes back to 0 and mp3s(0) is
    ''' loaded; with index 1 it becomes 2. Other play states are ignored. The check uses ListBox1's
    ''' count, which ouvrirdossier fills with one entry per element of mp3s.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer2_PlayStateChange(sender As Object, e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles AxWindowsMediaPlayer2.PlayStateChange
        If AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsMediaEnded Then
            If ListBox1.Items.Count - 1 = index Then
                index = 0
                AxWindowsMediaPlayer2.URL = mp3s(0)
                ListBox1.SetSelected(0, True)
                Form3.ListBox1.SetSelected(0, True)
            Else
                index = index + 1
                AxWindowsMediaPlayer2.URL = mp3s(index)
                ListBox1.SetSelected(index, True) 'on obtient l'élément a l'index x de la liste
                Form3.ListBox1.SetSelected(index, True)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Polls player 2. Once a newly assigned URL leaves it in the Ready state, play is called;
    ''' while it is playing, paused or stopped the tick does nothing.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        If AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsReady Then
            AxWindowsMediaPlayer2.Ctlcontrols.play()
        End If
    End Sub

    ''' <summary>
    ''' Resumes or starts player 1 depending on its state. When paused, whatever is loaded resumes.
    ''' When stopped, TextBox1.Text chooses the branch: each named station and the generic "radio"
    ''' entry start Timer2, set GunaMetroTrackBar1 to 1, put the name in Label3 and a logo in
    ''' PictureBox3, then play. Text ending in .mp3, in any letter case, only sets the music note
    ''' image and plays, without Timer2. Any other text does nothing. Each branch that plays
    ''' switches the menu item to its pause look and shows PictureBox5 in place of PictureBox6.
    ''' </summary>
    Public Sub play2()
        If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPaused Then
            StopToolStripMenuItem.Visible = True
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            PictureBox6.Hide()
            PictureBox5.Show()
            PlayToolStripMenuItem.Text = "pausse"
            PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
        ElseIf AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
            If TextBox1.Text = "RFM" Then
                Timer2.Start()
                GunaMetroTrackBar1.Value = 1
                Label3.Text = "RFM"
                PictureBox3.Image = My.Resources.RFM
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "RMC" Then
                Timer2.Start()
                Label3.Text = "RMC"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.rrr
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "Chérie" Then
                Timer2.Start()
                Label3.Text = "Chérie"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.Chérie
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "Nostalgie France" Then
                Timer2.Start()
                Label3.Text = "Nostalgie France"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.Nostalgie_France
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "NRJ France" Then
                Timer2.Start()
                Label3.Text = "NRJ France"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.NRJ_France
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "Rire & Chansons" Then
                Timer2.Start()
                Label3.Text = "Rire & Chansons"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.Rire___Chansons
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "France Info" Then
                Timer2.Start()
                Label3.Text = "France Info"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.France_Info
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "Fun Radio France" Then
                Timer2.Start()
                Label3.Text = "Fun Radio France"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.Fun_Radio_France
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "RTL" Then
                Timer2.Start()
                Label3.Text = "RTL"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.RTL
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "Ouï FM" Then
                Timer2.Start()
                Label3.Text = "Ouï FM"
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.Ouï_FM
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text = "radio" Then
                ' The generic entry takes its label from the item selected in Form2's ComboBox1
                ' instead of a fixed name, and uses a shared logo.
                Timer2.Start()
                Label3.Text = Form2.ComboBox1.SelectedItem
                GunaMetroTrackBar1.Value = 1
                PictureBox3.Image = My.Resources.bndfodi
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            ElseIf TextBox1.Text.EndsWith(".mp3", StringComparison.OrdinalIgnoreCase) Then
                PictureBox3.Image = My.Resources.cropped_note_radomisol_musique
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause

            End If
        ElseIf AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsMediaEnded Then
            ' After a single .mp3 has ended, play is called on player 1 again. Station names get
            ' no branch in this state, so nothing happens for them.
            If TextBox1.Text.EndsWith(".mp3", StringComparison.OrdinalIgnoreCase) Then
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox3.Image = My.Resources.cropped_note_radomisol_musique
                StopToolStripMenuItem.Visible = True
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                PictureBox6.Hide()
                PictureBox5.Show()
                PlayToolStripMenuItem.Text = "pausse"
                PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause

            End If
        End If

    End Sub
    ''' <summary>
    ''' Next-track button. Stepping past the last entry makes mp3s(index) throw, and the catch wraps
    ''' to the first track. With 3 files and index 2, index becomes 3, the lookup fails, and index
    ''' is reset to 0.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Try
            index = index + 1
            AxWindowsMediaPlayer2.URL = mp3s(index)
            ListBox1.SetSelected(index, True)
            Form3.ListBox1.SetSelected(index, True)
        Catch ex As Exception
            index = 0
            AxWindowsMediaPlayer2.URL = mp3s(index)
            ListBox1.SetSelected(index, True)
            Form3.ListBox1.SetSelected(index, True)
        End Try

    End Sub

    ''' <summary>
    ''' Previous-track button. From the first track, index becomes -1, the lookup throws, and the
    ''' catch goes to entry 0 instead of wrapping to the last track. Pressing it on track 0
    ''' therefore reloads track 0.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try
            index = index - 1
            AxWindowsMediaPlayer2.URL = mp3s(index)
            ListBox1.SetSelected(index, True)
            Form3.ListBox1.SetSelected(index, True)
        Catch ex As Exception
            index = 0
            AxWindowsMediaPlayer2.URL = mp3s(index)
            ListBox1.SetSelected(index, True)
            Form3.ListBox1.SetSelected(index, True)
        End Try
    End Sub


    ''' <summary>
    ''' Shows the list window that ouvrirdossier fills in step with ListBox1.
    ''' </summary>
    Private Sub AfficherLaListeDeMusiqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherLaListeDeMusiqueToolStripMenuItem.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Form4 opens modally, so this handler waits until it is closed.
    ''' </summary>
    Private Sub ParamètreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParamètreToolStripMenuItem.Click
        Form4.ShowDialog()

    End Sub

    Private Sub OuvrirLecteurMédiaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirLecteurMédiaToolStripMenuItem.Click
        Try
            ' The first line of a text file in the paramètre folder names the program to launch. A
            ' missing file, an empty file (text(0) fails) or a failed start all fall through to
            ' the catch.
            Dim text As String() = System.IO.File.ReadAllLines(paramètre & "lecteur média.txt")
            Process.Start(text(0))
        Catch ex As Exception
            Try
                ' Fallback: an executable in the application's startup folder. If starting it also
                ' fails, only a message box is shown.
                Process.Start(Application.StartupPath & "\lecteur média.exe")
            Catch x As Exception
                MsgBox("le lecteur média est déja lancer", vbCritical)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Form5 is shown modally, so this handler returns only after it closes.
    ''' </summary>
    Private Sub OuvrirUnePlaylistToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirUnePlaylistToolStripMenuItem.Click
        Form5.ShowDialog()

    End Sub


End Class
