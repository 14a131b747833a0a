''' <summary>
''' A movable window that lists the subfolders of the folder held in radio as stations and, once one
''' is picked, sends its stream to Form1 and closes. The mouse handlers move the window: MouseDown
''' records the press point, MouseMove shifts the form while the left button is held, and MouseUp
''' ends the drag. Load applies the theme and fills the list before any pick can fire.
''' </summary>
Public Class Form2
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private Sub Form2_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            ' The press point is kept in form coordinates, so it stays fixed under the cursor
            ' while the form moves.
            MouseDownX = e.X
            MouseDownY = e.Y

        End If
    End Sub

    Private Sub Form2_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub Form2_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point
            temp = Me.Location
            ' Adding the cursor's drift from the press point moves the form with it; pressed at
            ' (10,10) and now at (15,12), the form shifts 5 right and 2 down.
            temp.X += (e.X - MouseDownX)
            temp.Y += (e.Y - MouseDownY)
            Me.Location = temp
            temp = Nothing
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        Me.Close()
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim theme() As String = IO.File.ReadAllLines(théme)
        ' Only a first line equal to 2 turns on the dark palette; any other value keeps the
        ' designer colours.
        If theme(0) = 2 Then
            Me.BackColor = Color.FromArgb(64, 64, 64)
            ComboBox1.BackColor = Color.FromArgb(64, 64, 64)
            ComboBox1.ForeColor = Color.White
            Label1.ForeColor = Color.White
        Else

        End If
        ComboBox1.Items.Clear()
        Dim dossierinfo As String
        For Each dossierinfo In IO.Directory.GetDirectories(radio)


            ' FileInfo.Name gives the last path segment, so each station shows as its bare folder
            ' name.
            Dim ee As New System.IO.FileInfo(dossierinfo)
            ComboBox1.Items.Add(ee.Name)

        Next
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        lecteur = 0
        Form1.AxWindowsMediaPlayer2.Ctlcontrols.stop
        Form1.PictureBox1.Hide()
        Form1.PictureBox2.Hide()
        ' The path is joined by plain concatenation, so radio must end with a separator to reach
        ' the station folder.
        Dim namefile As String = radio & ComboBox1.SelectedItem & "\flux.txt"
        Dim nam() As String = IO.File.ReadAllLines(namefile)

        ' Only the first line of flux.txt is used as the stream address.
        Form1.AxWindowsMediaPlayer1.URL = nam(0)
        Form1.StopToolStripMenuItem.Visible = True
        Form1.PlayToolStripMenuItem.Text = "pausse"
        Form1.PlayToolStripMenuItem.Image = My.Resources._500PX_BPJR_pause
        Form1.Timer1.Stop()
        Form1.GunaMetroTrackBar1.Value = 1
        Form1.Timer2.Start()
        Form1.Label3.Text = ComboBox1.SelectedItem
        Form1.PictureBox6.Hide()
        Form1.PictureBox5.Show()
        Form1.PictureBox3.Image = My.Resources.bndfodi
        Form1.TextBox1.Text = "radio"
        lecteur = 0
        Form1.PictureBox1.Hide()
        Form1.PictureBox2.Hide()
        Form1.AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
        Form3.Hide()
        Me.Close()
    End Sub
End Class
