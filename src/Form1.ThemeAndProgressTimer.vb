Imports System.IO
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick and reads the profile and theme files from disk each time, so a profile
    ''' or theme change saved by another window shows up on the next tick without a restart. The
    ''' order matters: the profile is resolved first because the theme path depends on it, and the
    ''' player display is refreshed last. Any exception from a file read or conversion ends the
    ''' handler early, so the theme and the progress display are then not updated for that tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Timer1 raises Tick with plain EventArgs, so this is the Windows Forms timer: the handler
        ' runs on the UI thread, which lets it set control properties directly, and each file read
        ' below holds up the form while it runs. ReadAllLines strips line endings and decodes as
        ' UTF-8 unless the file starts with a byte-order mark, so a profile name with accents
        ' saved in another encoding reads back as different characters and its folder is not
        ' found. An empty profils.txt gives a zero-length array, and profils(0) then throws
        ' IndexOutOfRangeException.
        Dim profils() = IO.File.ReadAllLines(vraitrepertoire & "/profils.txt")

        ' A first line of "0", compared as text, means no profile is selected. The folder
        ' variables then keep whatever values they already had, so théme must have been set before
        ' this point for the read below to work.
        If profils(0) = "0" Then
        Else
            ' The profile name is used as a folder name here, so the profile folder must exist and
            ' must hold a default.txt with at least one line. Windows accepts both "/" and "\" as
            ' separators, so the mixed separators in these paths resolve to the same folder.
            Dim defaults() = IO.File.ReadAllLines(vraitrepertoire & "/profils/" & profils(0) & "/default.txt")

            ' Text is compared with a number, so the first line is converted to a number before
            ' the comparison. Text that cannot be converted throws InvalidCastException. A value
            ' of 1 points the profile at the root folder instead of its own folder.
            If defaults(0) = 1 Then
                ' A profile flagged as default reads and writes the same theme, radio and playlist
                ' files as the root folder, so any change made under it is visible from the root
                ' and from every other default profile.
                repertoire = vraitrepertoire
                ' The text-to-number tests in this handler compile only with Option Strict Off.
                ' Visual Basic converts the line to a Double before comparing it, so "1" and "01"
                ' both select this branch, while an empty line throws InvalidCastException. Here
                ' repertoire is vraitrepertoire unchanged, with no trailing separator, so théme
                ' gets a single separator unless vraitrepertoire already ends with one.
                théme = repertoire & "\théme.txt"
                ' radio and playlistdos end with a separator so a file name can be appended
                ' directly.
                radio = repertoire & "\radio\"
                ' radio and playlistdos are not read anywhere in this handler. They are refreshed
                ' here only so that code reading them later sees the folders of the profile in
                ' force on the latest tick. A profile change saved between two ticks is not
                ' reflected in these fields until the next tick runs.
                playlistdos = repertoire & "\playlist\"
            Else
                ' For a profile named P1, repertoire becomes vraitrepertoire & "\profils\P1\". The
                ' trailing separator plus the leading one in "\théme.txt" gives
                ' "...\P1\\théme.txt". When the path is opened, Windows collapses the doubled
                ' separator.
                repertoire = vraitrepertoire & "\profils\" & profils(0) & "\"
                ' In this branch repertoire keeps a trailing separator, while in the default
                ' branch it has none. Code that appends a name to repertoire therefore gets a
                ' differently shaped path depending on the profile's default.txt.
                théme = repertoire & "\théme.txt"
                ' For a profile named P1 this gives "...\profils\P1\\radio\". Windows collapses
                ' the doubled separator when the folder is opened, but as text it does not equal
                ' the same path built with single separators, so a string comparison between the
                ' two fails.
                radio = repertoire & "\radio\"
                ' For P1 this is "...\profils\P1\\playlist\". If P1's default.txt is later changed
                ' to 1, the next tick points playlistdos back at the root playlist folder without
                ' any other action.
                playlistdos = repertoire & "\playlist\"
            End If

        End If

        ' This reads whichever théme path the profile step left in place. Only the first line is
        ' used.
        Dim themes() = IO.File.ReadAllLines(théme)
        ' A first line equal to 2, compared as a number, selects the dark colours. Any other
        ' number selects the light colours. Non-numeric text throws before any colour is applied.
        If themes(0) = 2 Then
            ' 64, 64, 64 is the dark grey background used for the form and for every menu item in
            ' this branch.
            Me.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            ' BackColor and ForeColor on a form are ambient in Windows Forms, so child controls
            ' that never set their own colours follow these two values. Controls that are given
            ' explicit colours below do not follow them.
            Me.ForeColor = Drawing.Color.White
            ' Each menu item is coloured one by one, and both branches list the same items. An
            ' item added to the menus must be added to both branches. Otherwise, after a theme
            ' switch it keeps the colours of the theme applied before.
            Me.OuvrirUnePlaylistToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            ' Colours set on a ToolStripMenuItem apply to that item only and are not passed down
            ' to the items it opens. Each item therefore has to be named separately here.
            Me.OuvrirUnePlaylistToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.AfficherLaListeDeMusiqueToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            ' An item whose menu is closed still takes the new colours, so it already matches the
            ' theme when its menu is next opened.
            Me.AfficherLaListeDeMusiqueToolStripMenuItem.ForeColor = Drawing.Color.White
            ' Labels get only a foreground colour, so their background stays whatever the designer
            ' or the form gives them.
            Me.Label1.ForeColor = Drawing.Color.White
            ' Label1 and Label2 also receive text from the player refresh at the end of this
            ' handler. Colour and text are separate properties, so the order of the two steps does
            ' not matter.
            Me.Label2.ForeColor = Drawing.Color.White
            Me.Label3.ForeColor = Drawing.Color.White
            ' Label4 is coloured here, but this handler never writes its text.
            Me.Label4.ForeColor = Drawing.Color.White
            ' The menu strip and the top-level items Option and Test get only a foreground colour
            ' here. Their background is not changed by this handler.
            Me.MenuStrip1.ForeColor = Drawing.Color.White
            Me.OuvrirUnDosierToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.OuvrirUnDosierToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.OuvrirUnFichierToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.OuvrirUnFichierToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.OptionToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.RadioToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.RadioToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.ParamètreToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ParamètreToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.OuvrirLecteurMédiaToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.OuvrirLecteurMédiaToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.QuitterToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.QuitterToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.MédiaToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.MédiaToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.VolumeToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.VolumeToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.PlayToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.PlayToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.TestToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.RFMToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.RFMToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.RMCToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.RMCToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.ChérieToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ChérieToolStripMenuItem.ForeColor = Drawing.Color.White
            ' The two colour properties of each item are independent, so the order of these
            ' assignments does not change the result.
            Me.NostalgieFranceToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.StopToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.StopToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.NostalgieFranceToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.NRJFranceToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.NRJFranceToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.RireChansonsToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.RireChansonsToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.FranceInfoToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.FranceInfoToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.FunRadioFranceToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.FunRadioFranceToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.RTLToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.RTLToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.OuïFMToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.OuïFMToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.RadioPersonaliserToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.RadioPersonaliserToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.Volume0A10ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.Volume0A10ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.Volume11A20ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.Volume11A20ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A30ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A30ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A40ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A40ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A50ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A50ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A60ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A60ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A70ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A70ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A801ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A801ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A90ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A90ToolStripMenuItem.ForeColor = Drawing.Color.White
            Me.A100ToolStripMenuItem.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.A100ToolStripMenuItem.ForeColor = Drawing.Color.White
            ' The numbered items are covered one by one up to ToolStripMenuItem102. Any numbered
            ' item outside this list is not themed.
            Me.ToolStripMenuItem2.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            ' Each name used here must exist as a field of the form for the file to compile.
            ' Removing an item in the designer therefore breaks the build at this handler until
            ' its lines are dropped from both branches.
            Me.ToolStripMenuItem2.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem3.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem3.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem4.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem4.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem5.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem5.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem6.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem6.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem7.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem7.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem8.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem8.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem9.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem9.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem10.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem10.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem11.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem11.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem12.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem12.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem13.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem13.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem14.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem14.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem15.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem15.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem16.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem16.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem17.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem17.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem18.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem18.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem19.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem19.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem20.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem20.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem21.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem21.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem22.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem22.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem23.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem23.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem24.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem24.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem25.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem25.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem26.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem26.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem27.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem27.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem28.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem28.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem29.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem29.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem30.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem30.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem31.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem31.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem32.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem32.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem33.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem33.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem34.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem34.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem35.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem35.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem36.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem36.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem37.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem37.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem38.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem38.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem39.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem39.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem40.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem40.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem41.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem41.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem42.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem42.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem43.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem43.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem44.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem44.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem45.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem45.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem46.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem46.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem47.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem47.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem48.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem48.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem49.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem49.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem50.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem50.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem51.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem51.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem52.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem52.ForeColor = Drawing.Color.White
            ' Both colours are written again on every tick, even when the theme has not changed. A
            ' colour that other code sets at run time on any of these items is overwritten within
            ' one tick.
            Me.ToolStripMenuItem53.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem53.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem54.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem54.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem55.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem55.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem56.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem56.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem57.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem57.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem58.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem58.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem59.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem59.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem60.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem60.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem61.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem61.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem62.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem62.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem63.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem63.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem64.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem64.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem65.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem65.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem66.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem66.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem67.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem67.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem68.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem68.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem69.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem69.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem70.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem70.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem71.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem71.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem72.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem72.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem73.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem73.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem74.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem74.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem75.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem75.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem76.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem76.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem77.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem77.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem78.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem78.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem79.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem79.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem80.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem80.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem81.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem81.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem82.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem82.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem83.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem83.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem84.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem84.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem85.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem85.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem86.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem86.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem87.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem87.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem88.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem88.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem89.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem89.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem90.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem90.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem91.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem91.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem92.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem92.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem93.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem93.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem94.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem94.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem95.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem95.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem96.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem96.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem97.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem97.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem98.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem98.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem99.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem99.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem100.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem100.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem101.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            Me.ToolStripMenuItem101.ForeColor = Drawing.Color.White
            Me.ToolStripMenuItem102.BackColor = Drawing.Color.FromArgb(64, 64, 64)
            ' This is the last dark assignment. Apart from the four labels, MenuStrip1, Option and
            ' Test, which get only a foreground colour, every item named in this branch now has
            ' both colours set.
            Me.ToolStripMenuItem102.ForeColor = Drawing.Color.White
        Else
            ' Light theme, applied for every first-line value other than 2. This block must cover
            ' the same items as the dark block above.
            Me.BackColor = Drawing.Color.White
            ' Color.White is pure white, not the system control colour the designer gives a form
            ' by default, so switching back to light does not restore the designer's look.
            ' Color.White is also a named colour, so comparing it with = against FromArgb(255,
            ' 255, 255) gives False even though both draw the same.
            Me.ForeColor = Drawing.Color.Black
            Me.OuvrirUnePlaylistToolStripMenuItem.BackColor = Drawing.Color.White
            Me.OuvrirUnePlaylistToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.AfficherLaListeDeMusiqueToolStripMenuItem.BackColor = Drawing.Color.White
            Me.AfficherLaListeDeMusiqueToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.Label1.ForeColor = Drawing.Color.Black
            Me.Label2.ForeColor = Drawing.Color.Black
            Me.Label3.ForeColor = Drawing.Color.Black
            Me.Label4.ForeColor = Drawing.Color.Black
            ' As in the dark branch, the menu strip gets only a foreground colour.
            Me.MenuStrip1.ForeColor = Drawing.Color.Black
            Me.OuvrirUnDosierToolStripMenuItem.BackColor = Drawing.Color.White
            Me.OuvrirUnDosierToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.OuvrirUnFichierToolStripMenuItem.BackColor = Drawing.Color.White
            Me.OuvrirUnFichierToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.OptionToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.RadioToolStripMenuItem.BackColor = Drawing.Color.White
            Me.RadioToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.ParamètreToolStripMenuItem.BackColor = Drawing.Color.White
            Me.ParamètreToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.OuvrirLecteurMédiaToolStripMenuItem.BackColor = Drawing.Color.White
            Me.OuvrirLecteurMédiaToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.QuitterToolStripMenuItem.BackColor = Drawing.Color.White
            Me.QuitterToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.MédiaToolStripMenuItem.BackColor = Drawing.Color.White
            Me.MédiaToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.VolumeToolStripMenuItem.BackColor = Drawing.Color.White
            Me.VolumeToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.PlayToolStripMenuItem.BackColor = Drawing.Color.White
            Me.PlayToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.TestToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.RFMToolStripMenuItem.BackColor = Drawing.Color.White
            Me.RFMToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.RMCToolStripMenuItem.BackColor = Drawing.Color.White
            Me.RMCToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.ChérieToolStripMenuItem.BackColor = Drawing.Color.White
            Me.ChérieToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.NostalgieFranceToolStripMenuItem.BackColor = Drawing.Color.White
            Me.StopToolStripMenuItem.BackColor = Drawing.Color.White
            Me.StopToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.NostalgieFranceToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.NRJFranceToolStripMenuItem.BackColor = Drawing.Color.White
            Me.NRJFranceToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.RireChansonsToolStripMenuItem.BackColor = Drawing.Color.White
            Me.RireChansonsToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.FranceInfoToolStripMenuItem.BackColor = Drawing.Color.White
            Me.FranceInfoToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.FunRadioFranceToolStripMenuItem.BackColor = Drawing.Color.White
            Me.FunRadioFranceToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.RTLToolStripMenuItem.BackColor = Drawing.Color.White
            Me.RTLToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.OuïFMToolStripMenuItem.BackColor = Drawing.Color.White
            Me.OuïFMToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.RadioPersonaliserToolStripMenuItem.BackColor = Drawing.Color.White
            Me.RadioPersonaliserToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.Volume0A10ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.Volume0A10ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.Volume11A20ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.Volume11A20ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A30ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A30ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A40ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A40ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A50ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A50ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A60ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A60ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A70ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A70ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A801ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A801ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A90ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A90ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.A100ToolStripMenuItem.BackColor = Drawing.Color.White
            Me.A100ToolStripMenuItem.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem2.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem2.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem3.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem3.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem4.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem4.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem5.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem5.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem6.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem6.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem7.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem7.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem8.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem8.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem9.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem9.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem10.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem10.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem11.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem11.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem12.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem12.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem13.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem13.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem14.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem14.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem15.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem15.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem16.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem16.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem17.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem17.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem18.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem18.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem19.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem19.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem20.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem20.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem21.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem21.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem22.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem22.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem23.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem23.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem24.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem24.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem25.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem25.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem26.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem26.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem27.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem27.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem28.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem28.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem29.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem29.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem30.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem30.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem31.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem31.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem32.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem32.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem33.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem33.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem34.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem34.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem35.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem35.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem36.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem36.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem37.BackColor = Drawing.Color.White
            ' As in the dark branch, these assignments repeat on every tick. A light-theme colour
            ' changed elsewhere at run time is reset here on the next tick.
            Me.ToolStripMenuItem37.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem38.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem38.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem39.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem39.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem40.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem40.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem41.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem41.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem42.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem42.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem43.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem43.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem44.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem44.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem45.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem45.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem46.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem46.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem47.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem47.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem48.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem48.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem49.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem49.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem50.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem50.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem51.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem51.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem52.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem52.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem53.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem53.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem54.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem54.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem55.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem55.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem56.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem56.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem57.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem57.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem58.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem58.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem59.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem59.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem60.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem60.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem61.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem61.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem62.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem62.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem63.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem63.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem64.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem64.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem65.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem65.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem66.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem66.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem67.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem67.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem68.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem68.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem69.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem69.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem70.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem70.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem71.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem71.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem72.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem72.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem73.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem73.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem74.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem74.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem75.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem75.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem76.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem76.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem77.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem77.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem78.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem78.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem79.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem79.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem80.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem80.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem81.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem81.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem82.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem82.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem83.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem83.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem84.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem84.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem85.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem85.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem86.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem86.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem87.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem87.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem88.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem88.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem89.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem89.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem90.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem90.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem91.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem91.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem92.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem92.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem93.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem93.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem94.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem94.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem95.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem95.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem96.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem96.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem97.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem97.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem98.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem98.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem99.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem99.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem100.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem100.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem101.BackColor = Drawing.Color.White
            Me.ToolStripMenuItem101.ForeColor = Drawing.Color.Black
            Me.ToolStripMenuItem102.BackColor = Drawing.Color.White
            ' Setting these colour properties invalidates the affected controls, so they redraw
            ' with the new colours when the message loop next paints, after this handler returns.
            Me.ToolStripMenuItem102.ForeColor = Drawing.Color.Black

        End If
        ' lecteur selects which player drives the shared progress bar and labels. With 0 it is
        ' AxWindowsMediaPlayer1, and any other value uses AxWindowsMediaPlayer2. Both branches do
        ' the same work, so a change to one must be mirrored in the other.
        If lecteur = 0 Then
            ' The display is updated only while the selected player is playing or paused. Every
            ' other state, such as stopped, buffering or ready, falls to the reset below. Or
            ' evaluates both comparisons; each one reads playState separately.
            If Me.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPlaying Or Me.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPaused Then

                ' Maximum is set before Value so the new position is never checked against the
                ' previous track's Maximum. The extra 1 keeps the last position of the track
                ' within range. For example, a duration of 215.4 seconds gives 216.4, which
                ' becomes 216 when it is converted to the bar's whole-number range. A media item
                ' whose duration is still 0, such as a radio stream, gives a Maximum of 1.
                Me.GunaMetroTrackBar1.Maximum = Me.AxWindowsMediaPlayer1.currentMedia.duration + 1
                ' currentPosition is in seconds as a Double and is converted the same way, so the
                ' bar moves in whole-second steps. It is held at Maximum, which a stream passes.
                Me.GunaMetroTrackBar1.Value = Math.Min(Me.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition, Me.GunaMetroTrackBar1.Maximum)

                ' durationString and currentPositionString are the player's own formatted texts,
                ' so the labels show whatever format Windows Media Player produces.
                Me.Label2.Text = Me.AxWindowsMediaPlayer1.currentMedia.durationString
                ' The position label and the bar read the player's position in separate calls, so
                ' on a given tick they can reflect slightly different moments of playback.
                Me.Label1.Text = Me.AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString

                ' Label3 shows the name the player reports for the current media item. It is
                ' updated only in the playing or paused state.
                Me.Label3.Text = Me.AxWindowsMediaPlayer1.currentMedia.name
            Else

                ' Only the bar position is reset. Maximum and the three labels keep the values
                ' from the last track shown until another item plays.
                Me.GunaMetroTrackBar1.Value = 0

            End If
        Else
            ' Same refresh as above, driven by the second player. It must stay in step with the
            ' first branch.
            If Me.AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsPlaying Or Me.AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsPaused Then

                ' Maximum comes before Value for the same reason as with the first player: the
                ' position must fit the new track's range.
                Me.GunaMetroTrackBar1.Maximum = Me.AxWindowsMediaPlayer2.currentMedia.duration + 1
                ' Math.Min takes two Doubles here, with Maximum widened back to Double. For a
                ' stream whose duration is 0, Maximum is 1, and a position of 37.6 gives a minimum
                ' of 1, so the bar sits at its end. When the result is converted to a whole
                ' number, Visual Basic rounds halves to even, so 12.5 gives 12 and 13.5 gives 14.
                Me.GunaMetroTrackBar1.Value = Math.Min(Me.AxWindowsMediaPlayer2.Ctlcontrols.currentPosition, Me.GunaMetroTrackBar1.Maximum)

                ' Label2 and Label1 are shared with the first player, so whichever player lecteur
                ' selects overwrites them on each tick.
                Me.Label2.Text = Me.AxWindowsMediaPlayer2.currentMedia.durationString
                ' The reset branch does not clear the labels. After lecteur changes to a player
                ' that is stopped, the labels keep showing the times of the player that was
                ' selected before.
                Me.Label1.Text = Me.AxWindowsMediaPlayer2.Ctlcontrols.currentPositionString

                ' While lecteur is not 0, the first player's state is never read here. That player
                ' can keep playing without this handler showing its progress.
                Me.Label3.Text = Me.AxWindowsMediaPlayer2.currentMedia.name
            Else

                ' As with the first player, only the position is reset, and the labels keep their
                ' last text.
                Me.GunaMetroTrackBar1.Value = 0

            End If
        End If
    End Sub
End Class
