' Runs the main window's start-up and keeps its window and volume state in sync with stored
' settings. On load it chooses a profile from profils.txt and redirects the shared path fields to
' that profile's folder. It then applies a dark colour scheme when the theme file asks for one,
' restores size, position and volume from My.Settings, and creates or rewrites small flag files.
' It also reads the topmost and playlist flags from the settings file, and on first run adds the
' program to the per-user Windows autostart list. The move, resize and slider handlers write
' changes straight back to My.Settings, and two click handlers show or hide the volume slider and
' its label together.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: the profile block must run before the theme file is read, because it can
    ''' change théme. My.Settings.Reload must come before Size, Location and volume are read back.
    ''' The settings file has to exist before it is read, which is why it is created just above the
    ''' ReadAllLines call. Any exception from a missing file or a short file ends the handler early
    ''' and skips every step after it.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '########################ouvertur profils####################################################
        Dim ligne As String() = System.IO.File.ReadAllLines(vraitrepertoire & "/profils.txt")
        If ligne(0) = "0" Then

        Else
            ' The chosen profile's default.txt decides whether that profile actually takes over
            ' the paths. A first line of 1 leaves them unchanged; any other value moves them into
            ' the profile folder.
            Dim defaut As String() = System.IO.File.ReadAllLines(vraitrepertoire & "/profils/" & ligne(0) & "/default.txt")
            ' The string is compared with the number 1, so Visual Basic converts the text to a
            ' number first. "1" matches, "0" does not, and non-numeric text throws an
            ' InvalidCastException.
            If defaut(0) = 1 Then


            Else
                ' Forward and back slashes are mixed across these paths. Windows accepts both as
                ' separators, so repertoire and the folders built from it resolve to the same
                ' profile directory.
                repertoire = vraitrepertoire & "\profils\" & ligne(0) & "\"
                théme = repertoire & "\théme.txt"
                radio = repertoire & "\radio\"
                ' Both flags are reset for the new profile. affciherlistplay is set again at the
                ' end of this handler from the settings file, so that later value is the one that
                ' lasts.
                affciherlistplay = 0
                lecteur = 0
                playlistdos = repertoire & "\playlist\"
            End If

        End If
        ' The theme path is either the profile's théme.txt set just above or the value théme
        ' already had. A first line of 2 selects the dark scheme; any other value keeps the
        ' designer colours.
        Dim ligne1 As String() = System.IO.File.ReadAllLines(théme)
        If ligne1(0) = 2 Then
            ' RGB 64,64,64 is the dark grey used for every background in this block, paired with
            ' white text. Menu items take their colours from their own properties rather than from
            ' the form, so each item is set one by one below.
            Me.BackColor = Color.FromArgb(64, 64, 64)
            Me.ForeColor = Color.White
            OuvrirUnePlaylistToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirUnePlaylistToolStripMenuItem.ForeColor = Color.White
            AfficherLaListeDeMusiqueToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            AfficherLaListeDeMusiqueToolStripMenuItem.ForeColor = Color.White
            ' Only the foreground of the labels changes, so they show through on the form's new
            ' dark background.
            Label1.ForeColor = Color.White
            Label2.ForeColor = Color.White
            Label3.ForeColor = Color.White
            Label4.ForeColor = Color.White
            ' The menu strip itself gets only a text colour; its bar background stays as designed
            ' while the dropdown items turn grey.
            MenuStrip1.ForeColor = Color.White
            OuvrirUnDosierToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirUnDosierToolStripMenuItem.ForeColor = Color.White
            OuvrirUnFichierToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirUnFichierToolStripMenuItem.ForeColor = Color.White
            OptionToolStripMenuItem.ForeColor = Color.White
            RadioToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            RadioToolStripMenuItem.ForeColor = Color.White
            ParamètreToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            ParamètreToolStripMenuItem.ForeColor = Color.White
            OuvrirLecteurMédiaToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirLecteurMédiaToolStripMenuItem.ForeColor = Color.White
            QuitterToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            QuitterToolStripMenuItem.ForeColor = Color.White
            MédiaToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            MédiaToolStripMenuItem.ForeColor = Color.White
            VolumeToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            VolumeToolStripMenuItem.ForeColor = Color.White
            PlayToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            PlayToolStripMenuItem.ForeColor = Color.White
            TestToolStripMenuItem.ForeColor = Color.White
            RFMToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            RFMToolStripMenuItem.ForeColor = Color.White
            RMCToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            RMCToolStripMenuItem.ForeColor = Color.White
            ChérieToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            ChérieToolStripMenuItem.ForeColor = Color.White
            NostalgieFranceToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            ' The Nostalgie item's two colours are set on either side of the Stop item's. The
            ' properties are independent, so the order of these lines has no effect.
            StopToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            StopToolStripMenuItem.ForeColor = Color.White
            NostalgieFranceToolStripMenuItem.ForeColor = Color.White
            NRJFranceToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            NRJFranceToolStripMenuItem.ForeColor = Color.White
            RireChansonsToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            RireChansonsToolStripMenuItem.ForeColor = Color.White
            FranceInfoToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            FranceInfoToolStripMenuItem.ForeColor = Color.White
            FunRadioFranceToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            FunRadioFranceToolStripMenuItem.ForeColor = Color.White
            RTLToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            RTLToolStripMenuItem.ForeColor = Color.White
            OuïFMToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuïFMToolStripMenuItem.ForeColor = Color.White
            RadioPersonaliserToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            RadioPersonaliserToolStripMenuItem.ForeColor = Color.White
            Volume0A10ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            Volume0A10ToolStripMenuItem.ForeColor = Color.White
            Volume11A20ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            Volume11A20ToolStripMenuItem.ForeColor = Color.White
            A30ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A30ToolStripMenuItem.ForeColor = Color.White
            A40ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A40ToolStripMenuItem.ForeColor = Color.White
            A50ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A50ToolStripMenuItem.ForeColor = Color.White
            A60ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A60ToolStripMenuItem.ForeColor = Color.White
            A70ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A70ToolStripMenuItem.ForeColor = Color.White
            A801ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A801ToolStripMenuItem.ForeColor = Color.White
            A90ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A90ToolStripMenuItem.ForeColor = Color.White
            A100ToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            A100ToolStripMenuItem.ForeColor = Color.White
            ' The numbered items ToolStripMenuItem2 to ToolStripMenuItem102 all receive the same
            ' pair of colours. A menu item added in the designer will not follow the dark scheme
            ' unless it is given its own two lines here.
            ToolStripMenuItem2.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem2.ForeColor = Color.White
            ToolStripMenuItem3.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem3.ForeColor = Color.White
            ToolStripMenuItem4.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem4.ForeColor = Color.White
            ToolStripMenuItem5.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem5.ForeColor = Color.White
            ToolStripMenuItem6.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem6.ForeColor = Color.White
            ToolStripMenuItem7.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem7.ForeColor = Color.White
            ToolStripMenuItem8.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem8.ForeColor = Color.White
            ToolStripMenuItem9.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem9.ForeColor = Color.White
            ToolStripMenuItem10.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem10.ForeColor = Color.White
            ToolStripMenuItem11.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem11.ForeColor = Color.White
            ToolStripMenuItem12.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem12.ForeColor = Color.White
            ToolStripMenuItem13.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem13.ForeColor = Color.White
            ToolStripMenuItem14.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem14.ForeColor = Color.White
            ToolStripMenuItem15.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem15.ForeColor = Color.White
            ToolStripMenuItem16.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem16.ForeColor = Color.White
            ToolStripMenuItem17.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem17.ForeColor = Color.White
            ToolStripMenuItem18.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem18.ForeColor = Color.White
            ToolStripMenuItem19.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem19.ForeColor = Color.White
            ToolStripMenuItem20.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem20.ForeColor = Color.White
            ToolStripMenuItem21.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem21.ForeColor = Color.White
            ToolStripMenuItem22.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem22.ForeColor = Color.White
            ToolStripMenuItem23.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem23.ForeColor = Color.White
            ToolStripMenuItem24.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem24.ForeColor = Color.White
            ToolStripMenuItem25.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem25.ForeColor = Color.White
            ToolStripMenuItem26.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem26.ForeColor = Color.White
            ToolStripMenuItem27.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem27.ForeColor = Color.White
            ToolStripMenuItem28.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem28.ForeColor = Color.White
            ToolStripMenuItem29.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem29.ForeColor = Color.White
            ToolStripMenuItem30.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem30.ForeColor = Color.White
            ToolStripMenuItem31.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem31.ForeColor = Color.White
            ToolStripMenuItem32.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem32.ForeColor = Color.White
            ToolStripMenuItem33.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem33.ForeColor = Color.White
            ToolStripMenuItem34.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem34.ForeColor = Color.White
            ToolStripMenuItem35.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem35.ForeColor = Color.White
            ToolStripMenuItem36.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem36.ForeColor = Color.White
            ToolStripMenuItem37.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem37.ForeColor = Color.White
            ToolStripMenuItem38.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem38.ForeColor = Color.White
            ToolStripMenuItem39.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem39.ForeColor = Color.White
            ToolStripMenuItem40.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem40.ForeColor = Color.White
            ToolStripMenuItem41.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem41.ForeColor = Color.White
            ToolStripMenuItem42.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem42.ForeColor = Color.White
            ToolStripMenuItem43.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem43.ForeColor = Color.White
            ToolStripMenuItem44.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem44.ForeColor = Color.White
            ToolStripMenuItem45.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem45.ForeColor = Color.White
            ToolStripMenuItem46.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem46.ForeColor = Color.White
            ToolStripMenuItem47.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem47.ForeColor = Color.White
            ToolStripMenuItem48.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem48.ForeColor = Color.White
            ToolStripMenuItem49.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem49.ForeColor = Color.White
            ToolStripMenuItem50.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem50.ForeColor = Color.White
            ToolStripMenuItem51.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem51.ForeColor = Color.White
            ToolStripMenuItem52.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem52.ForeColor = Color.White
            ToolStripMenuItem53.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem53.ForeColor = Color.White
            ToolStripMenuItem54.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem54.ForeColor = Color.White
            ToolStripMenuItem55.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem55.ForeColor = Color.White
            ToolStripMenuItem56.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem56.ForeColor = Color.White
            ToolStripMenuItem57.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem57.ForeColor = Color.White
            ToolStripMenuItem58.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem58.ForeColor = Color.White
            ToolStripMenuItem59.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem59.ForeColor = Color.White
            ToolStripMenuItem60.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem60.ForeColor = Color.White
            ToolStripMenuItem61.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem61.ForeColor = Color.White
            ToolStripMenuItem62.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem62.ForeColor = Color.White
            ToolStripMenuItem63.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem63.ForeColor = Color.White
            ToolStripMenuItem64.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem64.ForeColor = Color.White
            ToolStripMenuItem65.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem65.ForeColor = Color.White
            ToolStripMenuItem66.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem66.ForeColor = Color.White
            ToolStripMenuItem67.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem67.ForeColor = Color.White
            ToolStripMenuItem68.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem68.ForeColor = Color.White
            ToolStripMenuItem69.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem69.ForeColor = Color.White
            ToolStripMenuItem70.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem70.ForeColor = Color.White
            ToolStripMenuItem71.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem71.ForeColor = Color.White
            ToolStripMenuItem72.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem72.ForeColor = Color.White
            ToolStripMenuItem73.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem73.ForeColor = Color.White
            ToolStripMenuItem74.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem74.ForeColor = Color.White
            ToolStripMenuItem75.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem75.ForeColor = Color.White
            ToolStripMenuItem76.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem76.ForeColor = Color.White
            ToolStripMenuItem77.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem77.ForeColor = Color.White
            ToolStripMenuItem78.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem78.ForeColor = Color.White
            ToolStripMenuItem79.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem79.ForeColor = Color.White
            ToolStripMenuItem80.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem80.ForeColor = Color.White
            ToolStripMenuItem81.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem81.ForeColor = Color.White
            ToolStripMenuItem82.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem82.ForeColor = Color.White
            ToolStripMenuItem83.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem83.ForeColor = Color.White
            ToolStripMenuItem84.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem84.ForeColor = Color.White
            ToolStripMenuItem85.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem85.ForeColor = Color.White
            ToolStripMenuItem86.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem86.ForeColor = Color.White
            ToolStripMenuItem87.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem87.ForeColor = Color.White
            ToolStripMenuItem88.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem88.ForeColor = Color.White
            ToolStripMenuItem89.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem89.ForeColor = Color.White
            ToolStripMenuItem90.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem90.ForeColor = Color.White
            ToolStripMenuItem91.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem91.ForeColor = Color.White
            ToolStripMenuItem92.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem92.ForeColor = Color.White
            ToolStripMenuItem93.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem93.ForeColor = Color.White
            ToolStripMenuItem94.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem94.ForeColor = Color.White
            ToolStripMenuItem95.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem95.ForeColor = Color.White
            ToolStripMenuItem96.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem96.ForeColor = Color.White
            ToolStripMenuItem97.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem97.ForeColor = Color.White
            ToolStripMenuItem98.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem98.ForeColor = Color.White
            ToolStripMenuItem99.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem99.ForeColor = Color.White
            ToolStripMenuItem100.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem100.ForeColor = Color.White
            ToolStripMenuItem101.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem101.ForeColor = Color.White
            ToolStripMenuItem102.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem102.ForeColor = Color.White


        Else

        End If
        ' Turning AllowDrop on lets the form raise drag-and-drop events, so files can be dropped
        ' onto the window.
        Me.AllowDrop = True
        ' Stop is hidden at start-up, so the menu opens without that entry.
        StopToolStripMenuItem.Visible = False

        ' Reload discards any unsaved in-memory setting values and re-reads the stored ones.
        ' Assigning Size and Location next raises SizeChanged and LocationChanged, whose handlers
        ' save the same values straight back.
        My.Settings.Reload()
        Me.Size = My.Settings.Size
        Me.Location = My.Settings.Location
        ' Both players are given the one stored volume, so they start at the same level.
        AxWindowsMediaPlayer1.settings.volume = My.Settings.volume
        AxWindowsMediaPlayer2.settings.volume = My.Settings.volume
        ' The volume slider and its label start hidden; PictureBox4 toggles them, and a click on
        ' the form hides them again.
        GunaMetroTrackBar2.Hide()
        Label4.Hide()
        ' The slider is set twice and the second assignment wins. Both players were just given the
        ' same stored volume, so either way it ends up on that value.
        GunaMetroTrackBar2.Value = AxWindowsMediaPlayer1.settings.volume
        GunaMetroTrackBar2.Value = AxWindowsMediaPlayer2.settings.volume
        ' The label shows the volume as a percentage; a stored volume of 40, for example, displays
        ' as "40%".
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
        'créer les dossier de configuration
        If System.IO.Directory.Exists(paramètre) Then

        Else
            System.IO.Directory.CreateDirectory(paramètre)
        End If


        ' Both branches write the same content, and a StreamWriter opened on a path overwrites the
        ' file. The result is that fichierlançer always holds a single line "1" after start-up,
        ' whether or not it existed.
        If System.IO.File.Exists(fichierlançer) Then


            Dim oSW As System.IO.StreamWriter
            oSW = New System.IO.StreamWriter(fichierlançer)
            oSW.WriteLine(1)
            oSW.Close()


        Else

            Dim oSW As System.IO.StreamWriter
            oSW = New System.IO.StreamWriter(fichierlançer)
            oSW.WriteLine(1)
            oSW.Close()

        End If
        'lire fichier ouvrir 1
        If System.IO.File.Exists(fichiersetting) Then


        Else
            Dim oSW As System.IO.StreamWriter
            oSW = New System.IO.StreamWriter(fichiersetting)
            oSW.WriteLine(0)  'afficher au dessus premier plan
            oSW.WriteLine(0)  ' afficher list play
            oSW.Close()
        End If
        ' The code reads indexes 0 and 1 of this file. An existing file with fewer than two lines
        ' throws an IndexOutOfRangeException, either here or at the playlist check further down.
        Dim lignes As String() = System.IO.File.ReadAllLines(fichiersetting)
        ' A first line of "1" keeps this window and the default instances of Form2 and Form3 above
        ' other windows. Any other number turns that off for all three.
        If lignes(0) = 1 Then
            Me.TopMost = True
            Form2.TopMost = True
            Form3.TopMost = True

        Else
            Me.TopMost = False
            Form2.TopMost = False
            Form3.TopMost = False
        End If


        ' fichierstartwin works as a first-run marker. The autostart entry is considered only when
        ' the marker is missing, and the marker is written first, so later starts never touch the
        ' registry again.
        If System.IO.File.Exists(fichierstartwin) Then


        Else


            Dim oSW As System.IO.StreamWriter
            oSW = New System.IO.StreamWriter(fichierstartwin)
            oSW.WriteLine(1)
            oSW.Close()
            Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
            ' The per-user Run key is opened writable. Windows launches every program listed there
            ' when the user logs on.
            Dim keypath As Microsoft.Win32.RegistryKey = key.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            Dim keyvalue As Object = Nothing
            ' keyvalue is 0 when no value named after the product exists and 1 otherwise. An
            ' existing entry is left as it is, even if it points to a different executable.
            If keypath.GetValue(Application.ProductName) Is Nothing Then
                keyvalue = 0
            Else
                keyvalue = 1
            End If
            If keyvalue = 0 Then
                ' The stored data is the executable's path at the moment of this first run, held
                ' as a plain string value named after the product.
                keypath.SetValue(Application.ProductName, Application.ExecutablePath(), Microsoft.Win32.RegistryValueKind.String)
            End If
            keypath.Close()

        End If
        ' A second settings line of "1" turns the playlist display flag on, and any other number
        ' turns it off. This overrides the reset done in the profile block.
        If lignes(1) = 1 Then
            affciherlistplay = 1
        Else
            affciherlistplay = 0
        End If
    End Sub

    ''' <summary>
    ''' Every move is saved at once, including the one caused by restoring Location during Load. The
    ''' last position is therefore kept even if the program ends without a normal close.
    ''' </summary>
    Private Sub Form1_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        My.Settings.Location = Me.Location
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Each size change is saved straight away, in the same way as the window position.
    ''' </summary>
    Private Sub Form1_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        My.Settings.Size = Me.Size
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The slider and its label are toggled as a pair. They are hidden only when both are visible;
    ''' if just one is showing, both are shown.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If (GunaMetroTrackBar2.Visible = True And Label4.Visible = True) Then
            GunaMetroTrackBar2.Hide()
            Label4.Hide()
        Else
            GunaMetroTrackBar2.Show()
            Label4.Show()
        End If
    End Sub

    ''' <summary>
    ''' Each scroll step sends the slider value to both players, refreshes the percentage from the
    ''' first player and saves it. This stored value is the one Load gives both players on the next
    ''' start.
    ''' </summary>
    Private Sub GunaMetroTrackBar2_Scroll(sender As Object, e As ScrollEventArgs) Handles GunaMetroTrackBar2.Scroll
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        Label4.Text = AxWindowsMediaPlayer1.settings.volume & "%"
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()

    End Sub

    Private Sub Form1_CausesValidationChanged(sender As Object, e As EventArgs) Handles Me.CausesValidationChanged
    End Sub

    ''' <summary>
    ''' Clicking bare form background hides the volume controls. Clicks on child controls do not
    ''' raise the form's Click event, so they leave the slider as it is.
    ''' </summary>
    Private Sub Form1_Click(sender As Object, e As EventArgs) Handles Me.Click

        GunaMetroTrackBar2.Hide()
        Label4.Hide()
    End Sub
End Class
