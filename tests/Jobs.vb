Imports WMPLib

''' <summary>One short test for each job of the widget, driven through its menus and pictures.</summary>
Public Class Jobs
    Inherits WidgetTest

    ''' <summary>
    ''' Starts an executable from the data folder under mono as a separate process, with its own
    ''' message loop and shared state, apart from the widget this fixture drives. The path is quoted
    ''' so that a folder with spaces stays one argument, and UseShellExecute False makes
    ''' Process.Start launch mono directly.
    ''' </summary>
    Private Shared Function Child(exe As String, Optional args As String = "") As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Ui.Data, exe) & """ " & args) With {.UseShellExecute = False})
    End Function

    <Test>
    Public Sub J01_StartCreatesTheSettingsFiles()
        ' Removing the settings folder first means that any settings file found afterwards was
        ' written by this start and not left over from an earlier test.
        If Directory.Exists(paramètre) Then Directory.Delete(paramètre, True)
        Dim p = Child("widgets.exe")
        Try
            ' The startwin file is the sign that the child's load has run. It is awaited for up to
            ' 60 seconds, and the other files are read only once it exists.
            Assert.That(Ui.PumpUntil(Function() File.Exists(fichierstartwin), 60000), "Form1_Load did not run")
            Assert.That(File.ReadAllLines(fichierlançer), [Is].EqualTo({"1"}))
            Assert.That(File.ReadAllLines(fichiersetting), [Is].EqualTo({"0", "0"}))
            Assert.That(File.ReadAllLines(fichierstartwin), [Is].EqualTo({"1"}))
        Finally
            ' The child is killed and then awaited in Finally, so it has ended before the next
            ' test touches the same settings files, even when an assertion failed.
            p.Kill()
            p.WaitForExit()
        End Try
    End Sub

    <Test>
    Public Sub J02_OpenAFilePlaysItOnPlayer1()
        ' A single file goes to player 1. The URL, playing state, "pausse" menu text, pause
        ' picture 5 shown over play picture 6 and lecteur 0 are all checked, where a folder in J03
        ' gives lecteur 1 and player 2.
        Dim piste = Ui.Mp3(Musique("titre.mp3"), 3)
        OuvrirFichier(piste)
        Assert.That(W.AxWindowsMediaPlayer1.URL, [Is].EqualTo(piste))
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("pausse"))
        Assert.That(W.PictureBox5.Visible And Not W.PictureBox6.Visible)
        Assert.That(W.TextBox1.Text, [Is].EqualTo(piste))
        Assert.That(lecteur, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub J03_OpenAFolderPlaysEachTrackInTurnAndWraps()
        Dim pistes = OuvrirDossier()
        ' mp3s may hold backslashes, so they become slashes before the comparison with the paths
        ' OuvrirDossier returned. EquivalentTo ignores order, while the list boxes are compared in
        ' exact order.
        Assert.That(W.mp3s.Select(Function(m) m.Replace("\", "/")), [Is].EquivalentTo(pistes))
        Assert.That(W.ListBox1.Items, [Is].EqualTo({"a.mp3", "b.mp3"}))
        Assert.That(F3.ListBox1.Items, [Is].EqualTo({"a.mp3", "b.mp3"}))
        Assert.That(W.AxWindowsMediaPlayer2.URL, [Is].EqualTo(W.mp3s(0)))
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(lecteur, [Is].EqualTo(1))
        ' With two one-second tracks, the end of a.mp3 (index 0) moves on to b.mp3 (index 1), and
        ' the end of b.mp3 wraps back to index 0. Each change gets PumpUntil's 5-second default.
        Assert.That(Ui.PumpUntil(Function() W.AxWindowsMediaPlayer2.URL = W.mp3s(1)), "the next track did not follow")
        Assert.That(W.ListBox1.SelectedIndex, [Is].EqualTo(1))
        Assert.That(Ui.PumpUntil(Function() W.AxWindowsMediaPlayer2.URL = W.mp3s(0)), "the list did not wrap")
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        ' A second folder replaces the first in both lists, so its end wraps within it.
        Dim seule = Ui.Mp3(Path.Combine(Musique("solo"), "c.mp3"), 1)
        ' The answer is queued before the click because the folder dialog is modal, and the answer
        ' comes from a timer that ticks inside its loop.
        Ui.AnswerDialog(Musique("solo"))
        W.OuvrirUnDosierToolStripMenuItem.PerformClick()
        Assert.That(W.ListBox1.Items, [Is].EqualTo({"c.mp3"}))
        Assert.That(F3.ListBox1.Items, [Is].EqualTo({"c.mp3"}))
        ' One and a half seconds outlasts the one-second track, so a playing state afterwards
        ' shows that the one-track list wrapped onto itself and restarted.
        Ui.Pump(1500)
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying), "the one track did not start again")
        Assert.That(W.AxWindowsMediaPlayer2.URL.Replace("\", "/"), [Is].EqualTo(seule))
    End Sub

    <Test>
    Public Sub J04_NextAndPreviousTrack()
        OuvrirDossier()
        ' PictureBox2 steps forward and PictureBox1 steps back. Trace with two tracks: 0 to 1,
        ' past the last wraps to 0, forward to 1, back to 0, then back again stays at 0 because
        ' stepping back does not wrap.
        Assert.That(W.PictureBox1.Visible And W.PictureBox2.Visible)
        Ui.Click(W.PictureBox2)
        Assert.That(W.AxWindowsMediaPlayer2.URL, [Is].EqualTo(W.mp3s(1)))
        Ui.Click(W.PictureBox2)
        Assert.That(W.AxWindowsMediaPlayer2.URL, [Is].EqualTo(W.mp3s(0)), "past the last track")
        Ui.Click(W.PictureBox2)
        Ui.Click(W.PictureBox1)
        Assert.That(W.AxWindowsMediaPlayer2.URL, [Is].EqualTo(W.mp3s(0)))
        Ui.Click(W.PictureBox1)
        Assert.That(W.AxWindowsMediaPlayer2.URL, [Is].EqualTo(W.mp3s(0)), "before the first track")
        Assert.That(W.index, [Is].EqualTo(0))
        Assert.That(W.ListBox1.SelectedIndex, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub J05_OpenAPlaylistPlaysItsTracks()
        ' Album writes a.mp3 and b.mp3 into a playlist folder named soirée. The choice is made
        ' through WhenOpen because Form5 opens from the menu click and the answer must run inside
        ' its loop.
        Dim pistes = Ui.Album(Path.Combine(Ui.Data, "playlist", "soirée"))
        Ui.WhenOpen("Form5", Sub(f) CType(f, Form5).ComboBox1.SelectedItem = "soirée")
        W.OuvrirUnePlaylistToolStripMenuItem.PerformClick()
        Assert.That(F5.Visible, [Is].False)
        Assert.That(W.mp3s.Select(Function(m) m.Replace("\", "/")), [Is].EquivalentTo(pistes))
        Assert.That(W.index, [Is].EqualTo(0))
        Assert.That(W.ListBox1.Items, [Is].EqualTo({"a.mp3", "b.mp3"}))
        Assert.That(F3.ListBox1.Items, [Is].EqualTo({"a.mp3", "b.mp3"}))
        Assert.That(W.AxWindowsMediaPlayer2.URL, [Is].EqualTo(W.mp3s(0)))
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(lecteur, [Is].EqualTo(1))
        ' Once a playlist loads, the menu item that shows the music list becomes available, as it
        ' does after a folder.
        Assert.That(W.AfficherLaListeDeMusiqueToolStripMenuItem.Available)
    End Sub

    <Test>
    Public Sub J06_MusicListWindowShowsMovesAndHides()
        ' The show-list flag is raised only around the folder open and put back in Finally, so a
        ' failure does not leave later tests opening the list with every folder.
        affciherlistplay = 1
        Try
            OuvrirDossier()
        Finally
            affciherlistplay = 0
        End Try
        Assert.That(F3.Visible, "the show-list setting did not open it with the folder")
        Ui.Click(F3.PictureBox1)
        Assert.That(F3.Visible, [Is].False)
        W.AfficherLaListeDeMusiqueToolStripMenuItem.PerformClick()
        Assert.That(F3.Visible)
        Assert.That(F3.ListBox1.Items.Count, [Is].EqualTo(2))
        Dim avant = F3.Location
        ' Drag trace: left button down at (10,10), move to (30,25), release. The offset (20,15) is
        ' added to F3's location, and the new location is also stored in Réglages.Location2.
        Ui.Raise(F3, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Ui.Raise(F3, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
        Ui.Raise(F3, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 30, 25, 0))
        Assert.That(F3.Location, [Is].EqualTo(New Point(avant.X + 20, avant.Y + 15)))
        Assert.That(Réglages.Location2, [Is].EqualTo(F3.Location))
        Ui.Click(F3.PictureBox1)
        Assert.That(F3.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub J07_RadioStationPlaysItsStream()
        W.RFMToolStripMenuItem.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer1.URL, [Is].EqualTo("https://ais-live.cloud-services.paris:8443/rfm.mp3"))
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.Label3.Text, [Is].EqualTo("RFM"))
        Assert.That(W.TextBox1.Text, [Is].EqualTo("RFM"))
        Assert.That(W.Timer2.Enabled And Not W.Timer1.Enabled)
        Assert.That(Ui.PumpUntil(Function() W.Label1.Text <> "00:00" AndAlso W.Label1.Text = W.AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString), "Timer2 does not show the elapsed time")
        ' A stream has no duration: Timer1's refresh, which play2 leaves running, keeps the seek bar in range.
        Ui.PumpUntil(Function() W.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition > 2)
        ' Raise calls OnTick directly, so the tick handler runs even though Timer1 is disabled.
        ' Waiting past two seconds first gives it a nonzero position to map onto the bar.
        Ui.Raise(W.Timer1, "OnTick", EventArgs.Empty)
        Assert.That(W.GunaMetroTrackBar1.Value, [Is].EqualTo(W.GunaMetroTrackBar1.Maximum))
    End Sub

    <Test>
    Public Sub J08_OwnStationPlaysTheAddressOfItsFolder()
        ' An own station is a folder under radio whose flux.txt first line is the address played.
        ' The folder name goes to Label3, while TextBox1 shows "radio" rather than the station
        ' name as in J07.
        Directory.CreateDirectory(Path.Combine(Ui.Data, "radio", "Jazz"))
        File.WriteAllLines(Path.Combine(Ui.Data, "radio", "Jazz", "flux.txt"), {"http://localhost/jazz.mp3"})
        Ui.WhenOpen("Form2", Sub(f) CType(f, Form2).ComboBox1.SelectedItem = "Jazz")
        W.RadioPersonaliserToolStripMenuItem.PerformClick()
        Assert.That(F2.Visible, [Is].False)
        Assert.That(W.AxWindowsMediaPlayer1.URL, [Is].EqualTo("http://localhost/jazz.mp3"))
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.Label3.Text, [Is].EqualTo("Jazz"))
        Assert.That(W.TextBox1.Text, [Is].EqualTo("radio"))
    End Sub

    <Test>
    Public Sub J09_PauseAndPlay()
        OuvrirFichier(Ui.Mp3(Musique("titre.mp3"), 3))
        ' Pausing from picture 5 and resuming from the menu item act on the same player, and both
        ' switch the pictures and the menu text between "play" and "pausse".
        Ui.Click(W.PictureBox5)
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPaused))
        Assert.That(W.PictureBox6.Visible And Not W.PictureBox5.Visible)
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("play"))
        W.PlayToolStripMenuItem.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("pausse"))
    End Sub

    <Test>
    Public Sub J10_StopAFolderResetsTheWidget()
        OuvrirDossier()
        W.AfficherLaListeDeMusiqueToolStripMenuItem.PerformClick()
        Assert.That(W.StopToolStripMenuItem.Available)
        ' Stopping a folder stops player 2, sets lecteur back to 0, hides the list window and both
        ' list-related menu items, and resets the title to "Lecteur média" and the menu text to
        ' "play".
        W.StopToolStripMenuItem.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsStopped))
        Assert.That(lecteur, [Is].EqualTo(0))
        Assert.That(F3.Visible, [Is].False)
        Assert.That(W.AfficherLaListeDeMusiqueToolStripMenuItem.Available Or W.StopToolStripMenuItem.Available, [Is].False)
        Assert.That(W.Label3.Text, [Is].EqualTo("Lecteur média"))
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("play"))
    End Sub

    <Test>
    Public Sub J11_ProgressShowsAndSeekMovesThePlayer()
        Dim piste = Ui.Mp3(Musique("long.mp3"), 60)
        OuvrirFichier(piste)
        ' Mp3 writes enough frames for about 60 seconds, so the duration label reaches 01:00.
        ' Label3 shows the file name without its extension.
        Assert.That(Ui.PumpUntil(Function() W.Label2.Text = "01:00"), "duration not shown")
        Assert.That(W.Label3.Text, [Is].EqualTo("long"))
        Assert.That(W.GunaMetroTrackBar1.Maximum, [Is].EqualTo(61))
        Dim barre = W.GunaMetroTrackBar1
        ' A click at half the bar's width seeks to about half the 60-second track, 30 seconds.
        ' Within(2), and accepting 00:30 or 00:31, allow for rounding and for playback moving on.
        Ui.Raise(barre, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, barre.Width \ 2, 5, 0))
        Ui.Raise(barre, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, barre.Width \ 2, 5, 0))
        Assert.That(W.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition, [Is].EqualTo(30).Within(2))
        Assert.That(Ui.PumpUntil(Function() W.Label1.Text = "00:30" Or W.Label1.Text = "00:31"), "position not shown")
    End Sub

    <Test>
    Public Sub J12_VolumeSliderAndPreset()
        Ui.Click(W.PictureBox4)
        Assert.That(W.GunaMetroTrackBar2.Visible And W.Label4.Visible)
        Dim barre = W.GunaMetroTrackBar2
        ' A click at x = 4, near the left end, gives volume 0. It is applied to both players,
        ' shown as "0%" and saved in Réglages.volume.
        Ui.Raise(barre, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 4, 5, 0))
        Ui.Raise(barre, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 4, 5, 0))
        Assert.That(W.AxWindowsMediaPlayer1.settings.volume, [Is].EqualTo(0))
        Assert.That(W.AxWindowsMediaPlayer2.settings.volume, [Is].EqualTo(0))
        Assert.That(W.Label4.Text, [Is].EqualTo("0%"))
        Assert.That(Réglages.volume, [Is].EqualTo(0))
        ' The preset menu item sets 64 in the same four places as the slider, and clicking the
        ' widget afterwards hides the slider and its label again.
        W.ToolStripMenuItem66.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer1.settings.volume, [Is].EqualTo(64))
        Assert.That(W.AxWindowsMediaPlayer2.settings.volume, [Is].EqualTo(64))
        Assert.That(W.Label4.Text, [Is].EqualTo("64%"))
        Assert.That(Réglages.volume, [Is].EqualTo(64))
        Ui.Click(W)
        Assert.That(W.GunaMetroTrackBar2.Visible Or W.Label4.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub J13_SettingsDialogWritesItsFilesAndApplies()
        Try
            ' Each switch is first set Checked False and then clicked, so whatever the dialog
            ' loaded, the click leaves the same state. The asserted files read "1","1" and "1",
            ' and Button1 applies them.
            Ui.WhenOpen("Form4", Sub(f)
                                     Dim d = CType(f, Form4)
                                     For Each switch In {d.GunaGoogleSwitch1, d.GunaGoogleSwitch2, d.GunaGoogleSwitch3}
                                         switch.Checked = False
                                         Ui.Click(switch)
                                     Next
                                     Ui.Click(d.Button1)
                                 End Sub)
            ' The Run value is removed first, so the final assertion proves the dialog wrote it,
            ' with Application.ExecutablePath as its data.
            If RunKey().GetValue("widgets") IsNot Nothing Then RunKey().DeleteValue("widgets")
            W.ParamètreToolStripMenuItem.PerformClick()
            Assert.That(File.ReadAllLines(fichiersetting), [Is].EqualTo({"1", "1"}))
            Assert.That(File.ReadAllLines(fichierstartwin), [Is].EqualTo({"1"}))
            Assert.That(W.TopMost And F2.TopMost And F3.TopMost)
            Assert.That(affciherlistplay, [Is].EqualTo(1))
            Assert.That(RunKey().GetValue("widgets"), [Is].EqualTo(Application.ExecutablePath))
        Finally
            ' Settings, topmost and the show-list flag are restored even on failure, so later
            ' tests start from the shipped settings.
            File.WriteAllLines(fichiersetting, {"0", "0"})
            W.TopMost = False
            affciherlistplay = 0
        End Try
    End Sub

    <Test>
    Public Sub J14_DarkThemeOnTheNextTick()
        ' The theme file is rewritten while the widget runs. The dark colours arrive on a later
        ' tick with no restart, and writing "1" brings the light ones back.
        File.WriteAllText(théme, "2")
        Assert.That(Ui.PumpUntil(Function() W.BackColor = Color.FromArgb(64, 64, 64)), "dark theme not applied")
        Assert.That(W.RFMToolStripMenuItem.ForeColor, [Is].EqualTo(Color.White))
        File.WriteAllText(théme, "1")
        Assert.That(Ui.PumpUntil(Function() W.BackColor = Color.White), "light theme not applied")
        Assert.That(W.RFMToolStripMenuItem.ForeColor, [Is].EqualTo(Color.Black))
    End Sub

    <Test>
    Public Sub J15_OpenTheMediaPlayerProgram()
        Dim lancé = Path.Combine(Ui.Data, "musique", "lancé")
        Dim programme = Path.Combine(Ui.Data, "musique", "lecteur.sh")
        Directory.CreateDirectory(Path.GetDirectoryName(programme))
        ' The script only touches a marker file. chmod makes it executable, and the settings file
        ' "lecteur média.txt" holds its path for the menu item to launch.
        File.WriteAllText(programme, "#!/bin/sh" & vbLf & "touch '" & lancé & "'" & vbLf)
        Process.Start("chmod", "+x """ & programme & """").WaitForExit()
        Try
            File.WriteAllLines(paramètre & "lecteur média.txt", {programme})
            W.OuvrirLecteurMédiaToolStripMenuItem.PerformClick()
            Assert.That(Ui.PumpUntil(Function() File.Exists(lancé)), "the program was not started")
        Finally
            ' The program path is deleted, so later tests run with no media player program set.
            File.Delete(paramètre & "lecteur média.txt")
        End Try
    End Sub

    <Test>
    Public Sub J16_DropAnMp3PlaysIt()
        Dim piste = Ui.Mp3(Musique("déposé.mp3"), 3)
        Dim données As New DataObject(DataFormats.FileDrop, {piste})
        ' The event args start with Effect None, so All afterwards shows that DragEnter accepted
        ' the mp3 file list.
        Dim entrée As New DragEventArgs(données, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Ui.Raise(W, "OnDragEnter", entrée)
        Assert.That(entrée.Effect, [Is].EqualTo(DragDropEffects.All))
        Ui.Raise(W, "OnDragDrop", New DragEventArgs(données, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        Assert.That(W.AxWindowsMediaPlayer1.URL, [Is].EqualTo(piste))
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.TextBox1.Text, [Is].EqualTo(piste))
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("pausse"))
    End Sub

    <Test>
    Public Sub J17_DragTheWidgetSavesItsPlace()
        Dim avant = W.Location
        ' Drag trace: down at (100,5), move to (112,13), giving an offset of (12,8). Reload
        ' re-reads the stored settings, so the match proves the place was saved and not only kept
        ' in memory.
        Ui.Raise(W, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 5, 0))
        Ui.Raise(W, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 112, 13, 0))
        Ui.Raise(W, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 112, 13, 0))
        Assert.That(W.Location, [Is].EqualTo(New Point(avant.X + 12, avant.Y + 8)))
        Réglages.Reload()
        Assert.That(Réglages.Location, [Is].EqualTo(W.Location))
    End Sub

    <Test>
    Public Sub J18_QuitWritesTheRunningMarkerAndEnds()
        ' tests.exe runs Quitter, which exits with code 3 if quitting did not end the program.
        ' Exit code 0 with fichierlançer reading "0" shows that quitting wrote the marker and
        ' ended the process.
        Dim p = Child("tests.exe")
        Assert.That(p.WaitForExit(60000), "the widget did not end")
        Assert.That(p.ExitCode, [Is].EqualTo(0))
        Assert.That(File.ReadAllLines(fichierlançer), [Is].EqualTo({"0"}))
    End Sub
End Class
