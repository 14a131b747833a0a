' Moves the form by dragging it with the left mouse button, closes it from a menu, and opens a
' media file picked in a dialog. A left press records the grab point, mouse moves shift the form
' while the drag flag is set, and release clears the flag. Opening a file stops the second player,
' updates pictures and menu items, starts Timer1, and loads the file into the first player.
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only between a left-button press and its release, and mouse moves reposition the form
    ''' only while it is set.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    Public index As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True

            ' Stores the press point relative to the form, which the move handler uses as the grab
            ' offset.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim p As Point
            p = New Point()
            ' The mouse position here is relative to the form, so the form shifts by the cursor's
            ' drift from the grab point. For example, at Location.X 100, pressed at X 10, a move
            ' to X 15 gives 105.
            p.X = Me.Location.X + (e.X - MouseDownX)
            p.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = p
            p = Nothing
        End If
    End Sub

    Private Sub TestToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Me.BackgroundImage() = My.Resources._121302
    End Sub

    Private Sub DéplacerToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.BackgroundImage() = My.Resources.HD_transparent_picture
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OuvrirUnFichierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirUnFichierToolStripMenuItem.Click
        ' Cancelling the dialog leaves both players and the menu unchanged.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Stops the second player before the chosen file is loaded into the first.
            AxWindowsMediaPlayer2.Ctlcontrols.stop()
            PictureBox1.Hide()
            PictureBox2.Hide()
            lecteur = 0
            StopToolStripMenuItem.Visible = True
            PlayToolStripMenuItem.Text = "pausse"
            PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
            Timer1.Start()
            AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName
            PictureBox3.Image = My.Resources.cropped_note_radomisol_musique
            PictureBox6.Hide()
            PictureBox5.Show()
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

End Class
