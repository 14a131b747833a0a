''' <summary>
''' Lists the playlist folders in a small window and hands the chosen one to the main window's
''' player. A left-button press on the form records the press point in the shared fields, and moving
''' the mouse then drags the window. On load, a first theme line of 2 gives dark colours, and each
''' subfolder of playlistdos becomes a combo box item. Picking an item opens that folder through
''' Form1.ouvrirdossier and closes the window, as does a click on the picture box.
''' </summary>
Public Class Form5
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private Sub Form5_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Form5_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub Form5_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point = Me.Location
            ' e.X is measured from the form, which moves too, so the form is shifted by the
            ' cursor's distance from the press point: pressed at X 10 and now at 25, the form
            ' moves 15 pixels right.
            temp.X += (e.X - MouseDownX)
            temp.Y += (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim theme() As String = IO.File.ReadAllLines(théme)
        If theme(0) = 2 Then
            Me.BackColor = Color.FromArgb(64, 64, 64)
            ComboBox1.BackColor = Color.FromArgb(64, 64, 64)
            ComboBox1.ForeColor = Color.White
            Label1.ForeColor = Color.White
        End If
        ' Each playlist is a folder under playlistdos holding its .mp3 files.
        ComboBox1.Items.Clear()
        For Each dossier As String In IO.Directory.GetDirectories(playlistdos)
            ' Only the bare folder name is shown; the selection handler rebuilds the path by
            ' prefixing playlistdos, which already ends in a backslash.
            ComboBox1.Items.Add(New IO.DirectoryInfo(dossier).Name)
        Next
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        ' The playlist plays as a folder opened with "ouvrir un dosier" does.
        Form1.ouvrirdossier(playlistdos & ComboBox1.SelectedItem)
        Me.Close()
    End Sub
End Class
