Imports WMPLib

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class Rules
    Inherits WidgetTest

    ''' <summary>
    ''' The dark theme is recognised by this 64,64,64 background, the same colour J14 waits for.
    ''' </summary>
    Private Shared Function Sombre(f As Control) As Boolean
        Return f.BackColor = Color.FromArgb(64, 64, 64)
    End Function

    <Test>
    Public Sub ProfilesPointTheFilesAtTheProfileOrTheRoot()
        Dim profil = Path.Combine(Ui.Data, "profils", "p1")
        Directory.CreateDirectory(Path.Combine(profil, "radio", "Blues"))
        File.WriteAllLines(Path.Combine(profil, "radio", "Blues", "flux.txt"), {"http://localhost/blues"})
        File.WriteAllText(Path.Combine(profil, "théme.txt"), "2")
        File.WriteAllText(Path.Combine(profil, "default.txt"), "0")
        ' profils.txt names profile p1. With default.txt "0", the widget takes that profile's own
        ' dark theme and its single Blues station.
        File.WriteAllText(Path.Combine(Ui.Data, "profils.txt"), "p1")
        Try
            Assert.That(Ui.PumpUntil(Function() Sombre(W)), "the profile's own theme is not applied")
            F2.Show()
            Assert.That(F2.ComboBox1.Items, [Is].EqualTo({"Blues"}), "the profile's own stations")
            F2.Close()
            ' With default.txt "1", the widget falls back to the root files, whose light theme and
            ' empty radio folder come from Shipped.
            File.WriteAllText(Path.Combine(profil, "default.txt"), "1")
            Assert.That(Ui.PumpUntil(Function() Not Sombre(W)), "a default profile does not use the root theme")
            F2.Show()
            Assert.That(F2.ComboBox1.Items, [Is].Empty, "a default profile does not use the root stations")
            F2.Close()
        Finally
            ' The root is pointed back at no profile, so later tests read the root files again.
            File.WriteAllText(Path.Combine(Ui.Data, "profils.txt"), "0")
            File.WriteAllText(Path.Combine(profil, "default.txt"), "1")
        End Try
    End Sub

    <Test>
    Public Sub TheOtherWindowsTakeTheDarkThemeWhenTheyLoad()
        File.WriteAllText(théme, "2")
        Dim vus As New List(Of Boolean)
        ' F2, F3 and F5 pick up the dark theme when shown. Form4 is opened by the menu and checked
        ' from inside its loop through WhenOpen, giving four results in that order.
        For Each f As Form In {F2, F3, F5}
            f.Show()
            vus.Add(Sombre(f))
            f.Close()
        Next
        Ui.WhenOpen("Form4", Sub(f)
                                 vus.Add(Sombre(f))
                                 f.Close()
                             End Sub)
        W.ParamètreToolStripMenuItem.PerformClick()
        Assert.That(vus, [Is].EqualTo({True, True, True, True}))
    End Sub

    <Test>
    Public Sub TheOtherWindowsMoveByDragging()
        Dim déplacés As New List(Of Boolean)
        ' Drag trace: down at (5,5), move to (12,9), giving an offset of (7,4). F3 is left out
        ' here since J06 covers it.
        Dim glisser = Sub(f As Form)
                          Dim avant = f.Location
                          Ui.Raise(f, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                          Ui.Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 12, 9, 0))
                          Ui.Raise(f, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 12, 9, 0))
                          déplacés.Add(f.Location = New Point(avant.X + 7, avant.Y + 4))
                      End Sub
        For Each f As Form In {F2, F5}
            f.Show()
            glisser(f)
            f.Close()
        Next
        Ui.WhenOpen("Form4", Sub(f)
                                 glisser(f)
                                 f.Close()
                             End Sub)
        W.ParamètreToolStripMenuItem.PerformClick()
        Assert.That(déplacés, [Is].EqualTo({True, True, True}))
    End Sub

    <Test>
    Public Sub Timer3ReappliesTheDarkThemeWhileARadioStopsTimer1()
        ' The radio leaves Timer1 disabled. The theme written afterwards is not applied within 50
        ' ms, but a Timer3 tick applies it.
        W.RFMToolStripMenuItem.PerformClick()
        Assert.That(W.Timer1.Enabled, [Is].False)
        File.WriteAllText(théme, "2")
        Ui.Pump(50)
        Assert.That(Sombre(W), [Is].False)
        Ui.Raise(W.Timer3, "OnTick", EventArgs.Empty)
        Assert.That(Sombre(W))
        File.WriteAllText(théme, "1")
        ' Timer1 is restarted so the light theme returns and the widget is left ticking for later
        ' tests.
        W.Timer1.Start()
        Assert.That(Ui.PumpUntil(Function() Not Sombre(W)))
    End Sub

    <Test>
    Public Sub AStartReadsTheSettingsAndRegistersTheRunValueOnlyOnce()
        ' New Form1 instances read the settings at start. With startwin deleted, the first start
        ' registers the Run value. The second start, after the file has been written back, leaves
        ' the Run value absent.
        File.WriteAllLines(fichiersetting, {"1", "1"})
        File.WriteAllText(théme, "2")
        File.Delete(fichierstartwin)
        If RunKey().GetValue("widgets") IsNot Nothing Then RunKey().DeleteValue("widgets")
        Dim premier As New Form1
        Dim second As Form1 = Nothing
        Try
            premier.Show()
            Assert.That(Sombre(premier), "the theme is not applied at start")
            Assert.That(premier.TopMost And F2.TopMost And F3.TopMost)
            Assert.That(affciherlistplay, [Is].EqualTo(1))
            Assert.That(RunKey().GetValue("widgets"), [Is].EqualTo(Application.ExecutablePath))
            RunKey().DeleteValue("widgets")
            second = New Form1
            second.Show()
            Assert.That(RunKey().GetValue("widgets"), [Is].Null, "the Run value comes back on a later start")
        Finally
            File.WriteAllLines(fichiersetting, {"0", "0"})
            affciherlistplay = 0
            ' The extra forms have their timers stopped and are hidden, so they stop reacting to
            ' the files later tests write.
            For Each f In {premier, second}
                If f IsNot Nothing Then f.Timer1.Stop() : f.Timer3.Stop() : f.Hide()
            Next
        End Try
    End Sub

    <Test>
    Public Sub StartWithWindowsOffRemovesTheRunValue()
        RunKey().SetValue("widgets", "widgets.exe")
        File.WriteAllLines(fichierstartwin, {"1"})
        Ui.WhenOpen("Form4", Sub(f)
                                 Ui.Click(CType(f, Form4).GunaGoogleSwitch3)
                                 Ui.Click(CType(f, Form4).PictureBox1)
                             End Sub)
        W.ParamètreToolStripMenuItem.PerformClick()
        Assert.That(RunKey().GetValue("widgets"), [Is].Null)
        Assert.That(File.ReadAllLines(fichierstartwin), [Is].EqualTo({"0"}))
        File.WriteAllLines(fichierstartwin, {"1"})
    End Sub

    <Test>
    Public Sub PlayRestartsWhatPlayer1LastHad()
        ' After the radio is stopped, the play picture restarts the same stream and its name
        ' returns to Label3.
        W.RFMToolStripMenuItem.PerformClick()
        W.StopToolStripMenuItem.PerformClick()
        Assert.That(W.Label3.Text, [Is].EqualTo("Lecteur média"))
        Ui.Click(W.PictureBox6)
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.Label3.Text, [Is].EqualTo("RFM"))
        Assert.That(W.Timer2.Enabled And W.PictureBox5.Visible)
        W.StopToolStripMenuItem.PerformClick()

        ' When a one-second file ends, the display resets to "play" and picture 6, and a click on
        ' it plays the file again.
        OuvrirFichier(Ui.Mp3(Musique("court.mp3"), 1))
        Assert.That(Ui.PumpUntil(Function() W.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsMediaEnded), "the file did not end")
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("play"), "the end does not reset the display")
        Assert.That(W.PictureBox6.Visible)
        Ui.Click(W.PictureBox6)
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("pausse"))
    End Sub

    <Test>
    Public Sub PauseAndPlayOnTheFolderPlayer()
        OuvrirDossier()
        ' Pausing on a folder hides the next and previous pictures, and playing again brings them
        ' back.
        W.PlayToolStripMenuItem.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsPaused))
        Assert.That(W.PictureBox1.Visible Or W.PictureBox2.Visible, [Is].False)
        W.PlayToolStripMenuItem.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer2.playState, [Is].EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.PictureBox1.Visible And W.PictureBox2.Visible)
    End Sub

    <Test>
    Public Sub TheSeekBarSnapsBackWhenNothingPlays()
        Dim barre = W.GunaMetroTrackBar1
        ' With nothing loaded, a seek click leaves the bar back at 0.
        Ui.Raise(barre, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, barre.Width \ 2, 5, 0))
        Ui.Raise(barre, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, barre.Width \ 2, 5, 0))
        Assert.That(barre.Value, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub AFolderOrPlaylistWithoutMp3GivesTheMessage()
        ' A folder plays first, so that the failed opens can be seen to leave it in place. An
        ' answer is queued before each action, giving two messages.
        Dim pistes = OuvrirDossier()
        Directory.CreateDirectory(Musique("vide"))
        Directory.CreateDirectory(Path.Combine(Ui.Data, "playlist", "vide"))
        Ui.AnswerDialog(Musique("vide"))
        Ui.AnswerMessage()
        W.OuvrirUnDosierToolStripMenuItem.PerformClick()
        Ui.WhenOpen("Form5", Sub(f)
                                 Ui.AnswerMessage()
                                 CType(f, Form5).ComboBox1.SelectedItem = "vide"
                             End Sub)
        W.OuvrirUnePlaylistToolStripMenuItem.PerformClick()
        Assert.That(Ui.Messages.Count, [Is].EqualTo(2))
        Assert.That(Ui.Messages, [Has].All.StartsWith("il y a pas de musique dans ce dossier"))
        ' The folder that plays stays, so the next picture takes its next track.
        Dim suivante = pistes((W.index + 1) Mod pistes.Length)
        Ui.Click(W.PictureBox2)
        Assert.That(W.AxWindowsMediaPlayer2.URL.Replace("\", "/"), [Is].EqualTo(suivante))
    End Sub

    <Test>
    Public Sub CancellingTheFileDialogChangesNothing()
        Dim avant = W.AxWindowsMediaPlayer1.URL
        ' Nothing makes the answer a Cancel, so the URL, the stopped state and the "play" text
        ' stay as they were.
        Ui.AnswerDialog(Nothing)
        W.OuvrirUnFichierToolStripMenuItem.PerformClick()
        Assert.That(W.AxWindowsMediaPlayer1.URL, [Is].EqualTo(avant))
        Assert.That(W.AxWindowsMediaPlayer1.playState, [Is].Not.EqualTo(WMPPlayState.wmppsPlaying))
        Assert.That(W.PlayToolStripMenuItem.Text, [Is].EqualTo("play"))
    End Sub

    <Test>
    Public Sub TheDropAcceptsOnlyMp3AndRefusesHash()
        ' A .wav file is refused at DragEnter. An mp3 whose path holds '#' gives the message and
        ' is not played, and Pump lets the queued answer close the message box.
        Dim wav As New DragEventArgs(New DataObject(DataFormats.FileDrop, {Musique("son.wav")}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
        Ui.Raise(W, "OnDragEnter", wav)
        Assert.That(wav.Effect, [Is].EqualTo(DragDropEffects.None))
        Dim dièse = Ui.Mp3(Musique("n#1.mp3"), 1)
        Ui.AnswerMessage()
        Ui.Raise(W, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {dièse}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        Ui.Pump(200)
        Assert.That(Ui.Messages, [Is].EqualTo({"le caractère: # est interdit"}))
        Assert.That(W.AxWindowsMediaPlayer1.URL, [Is].Not.EqualTo(dièse))
    End Sub

    <Test>
    Public Sub WithoutAMediaPlayerProgramTheMessageShows()
        ' The program path file is absent here, so the menu item shows this message.
        Ui.AnswerMessage()
        W.OuvrirLecteurMédiaToolStripMenuItem.PerformClick()
        Assert.That(Ui.Messages, [Is].EqualTo({"le lecteur média est déja lancer"}))
    End Sub
End Class
