' Applies a dark color scheme to the main window each time Timer3 fires, reading the profile and
' theme settings from disk again on every pass. The tick handler first works out which folder
' supplies the theme, radio and playlist paths, using profils.txt and the chosen profile's
' default.txt. It stores them in the form-level fields repertoire, théme, radio and playlistdos,
' which keep their values between ticks. It then reads the theme file and, when its first line is
' 2, paints the form, its labels and a fixed list of menu items dark gray with white text. The
' file also holds the form's Dispose override.
Imports System.IO
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole profile-then-theme check on each tick, so a change written to profils.txt,
    ''' default.txt or the theme file shows up on a later tick without restarting the form. Nothing
    ''' is cached between passes except the path fields this method assigns.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' Stopping first and calling Start only at the end means the next interval is counted from
        ' the end of this pass, not from when it began. If any file read below throws, Start is
        ' never reached and the timer stays stopped.
        Timer3.Stop()


        '//////////////////////////////////////////////////////////////////////// LECTURE DES PROFILS

        'test affichage profil
        Dim fichierprofils() As String = IO.File.ReadAllLines(vraitrepertoire & "/profils.txt")
        ' Only assigned and read inside the Else branch below, so it holds nothing when the
        ' profile line is "0".
        Dim fichierdéfault() As String

        ' Only the first line of profils.txt is read, as the selected profile's folder name or
        ' "0". An empty file has no element 0 and raises IndexOutOfRangeException here. With "0",
        ' the path fields keep whatever they held before this tick, so théme must already point at
        ' a readable file for the theme read below to succeed.
        If fichierprofils(0) = "0" Then
            'rien (signifie profil inexistant)
        Else
            ' The profile name from profils.txt becomes a folder under profils, mixing "/"
            ' separators with the "\" used elsewhere, which Windows file APIs accept. Example:
            ' vraitrepertoire "C:\App" and profile "p1" read "C:\App/profils/p1/default.txt".
            fichierdéfault = IO.File.ReadAllLines(vraitrepertoire & "/profils/" & fichierprofils(0) & "/default.txt")

            ' The text line is compared with the number 1, so VB converts it to a number first.
            ' "1" and "1.0" both match, any other number falls to the Else branch, and non-numeric
            ' text raises InvalidCastException.
            If fichierdéfault(0) = 1 Then
                ' A value of 1 makes the profile use the shared files in the program's root
                ' folder. With vraitrepertoire "C:\App" the theme file becomes "C:\App\théme.txt"
                ' and the radio folder "C:\App\radio\".
                repertoire = vraitrepertoire
                théme = repertoire & "\théme.txt"
                radio = repertoire & "\radio\"
                playlistdos = repertoire & "\playlist\"
            Else
                ' Any other value gives the profile its own folder under profils. This base path
                ' already ends with "\", and the lines below add another one in front of each file
                ' or folder name.
                repertoire = vraitrepertoire & "\" & "profils\" & fichierprofils(0) & "\"
                ' All four fields are set in both branches, so after this If they always refer to
                ' the same folder as each other.
                théme = repertoire & "\théme.txt"
                radio = repertoire & "\radio\"
                playlistdos = repertoire & "\playlist\"
            End If

        End If

        '//////////////////////////////////////////////////////////////////////////////// LECTURE DU THEME POUR TEST


        Dim fichiertest() As String = IO.File.ReadAllLines(théme)
        If fichiertest(0) = 2 Then
            ' FromArgb with three arguments gives an opaque color with red, green and blue each 64
            ' out of 255, about a quarter of full brightness. The same value is reused for every
            ' background below.
            Me.BackColor = Color.FromArgb(64, 64, 64)
            Me.ForeColor = Color.White

            ' Each menu item gets its own BackColor and ForeColor because the items do not take
            ' these colors from the form.
            OuvrirUnePlaylistToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirUnePlaylistToolStripMenuItem.ForeColor = Color.White

            AfficherLaListeDeMusiqueToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            AfficherLaListeDeMusiqueToolStripMenuItem.ForeColor = Color.White

            ' Only the text color of the labels is changed. A label whose own BackColor was never
            ' set shows its parent's background, so here it sits on the new form color.
            Label1.ForeColor = Color.White
            Label2.ForeColor = Color.White
            Label3.ForeColor = Color.White
            Label4.ForeColor = Color.White

            ' Only the strip's text color is set, so the strip keeps the background it already
            ' had.
            MenuStrip1.ForeColor = Color.White

            OuvrirUnDosierToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirUnDosierToolStripMenuItem.ForeColor = Color.White

            OuvrirUnFichierToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)
            OuvrirUnFichierToolStripMenuItem.ForeColor = Color.White

            ' Like MenuStrip1 and TestToolStripMenuItem below, this item gets only a new text
            ' color, so its background stays as it was.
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


            ' The items from here through A100ToolStripMenuItem get the same pair of assignments.
            ' Each pair is independent, so their order does not matter.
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

            ' The background for this item is set here and its text color a few lines further
            ' down. Because each property is assigned once, splitting them around
            ' StopToolStripMenuItem changes nothing.
            NostalgieFranceToolStripMenuItem.BackColor = Color.FromArgb(64, 64, 64)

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

            ' The volume-range items follow the same pattern, each receiving the dark background
            ' and white text.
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


            ' The numbered items from ToolStripMenuItem2 through ToolStripMenuItem102 are each
            ' given the same dark background and white text. Any numbered item missing from this
            ' run keeps its current colors.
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


            ' This run continues the same assignment for the next numbered items, with nothing
            ' item-specific.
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


            ' Each item in this run still gets its own explicit pair of assignments. Adding a new
            ' menu item to the form therefore needs a matching pair here, or that item stays in
            ' its previous colors when the dark scheme is active.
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

            ' This is the last item covered. Because there is no loop over the menu, only the
            ' items named in this block change.
            ToolStripMenuItem102.BackColor = Color.FromArgb(64, 64, 64)
            ToolStripMenuItem102.ForeColor = Color.White

        Else
        End If

        '////////////////////////////////////////////////////////////////////////////////


        Timer3.Start()


        '//////////////////////////////////////////////////////////////////////////////
    End Sub

    ''' <summary>
    ''' Releases the form's components container when called with disposing true, then always runs
    ''' the base form's Dispose, because it sits in Finally, even if releasing the container throws.
    ''' When disposing is false, only the base call runs. The attribute tells the debugger to step
    ''' over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The null check covers a form on which the components container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
