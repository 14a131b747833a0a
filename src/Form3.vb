Imports System.IO

Public Class Form3
    ' Ces variables auront leur valeur modifiée lorsque l'utilisateur cliquera et déplacera la souris. (On initialise qd même le bouléen à False)
    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer


    Private Sub Form3_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        ' On regadre quel bouton de la souris a été préssé par l'utilisateur
        If e.Button = MouseButtons.Left Then
            ' Si le bouton gauche est pressé, le déplacement est activé : le bouléen "IsFormBeingDragged" prend la valeur True
            IsFormBeingDragged = True

            ' On clicque sur la Form et on devrait avoir sa postion sur la Form. Ces variables devraient avoir des valeurs différentes de zéro.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub


    Private Sub Form3_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        ' Si le bouton gauche de la souris est relâché, alors le déplacement de la souris a été désatctivé. 
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub


    Private Sub Form3_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        ' Si le bouléen "IsFormeBeingDagged" a pour valeur true, alors cela signifie que le déplacement est activé.
        If IsFormBeingDragged Then
            Dim pt As Point = New Point
            ' The press point stays under the cursor, so the form shifts by how far the mouse
            ' moved from it: pressed at (10,5), now at (14,8), the form moves 4 right and 3 down.
            pt.X = Me.Location.X + (e.X - MouseDownX)
            pt.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = pt
        End If
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim infos() As String = IO.File.ReadAllLines(Module1.théme)
        ' The theme file must have at least one line; a first line of 2 selects the dark look.
        If infos(0) = 2 Then
            Me.BackColor = Color.FromArgb(64, 64, 64)
            ListBox1.BackColor = Color.FromArgb(64, 64, 64)
            ListBox1.ForeColor = Color.White
        Else

        End If

        'Récupère la position de la fenêtre depuis settings
        My.Settings.Reload()
        ' This takes effect because StartPosition is Manual, and it raises LocationChanged, which
        ' saves again.
        Me.Location() = My.Settings.Location2
        ListBox1.Cursor = Cursors.No
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Hide()
    End Sub

    Private Sub Form3_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        'Localisation
        My.Settings.Location2 = Me.Location
        ' Runs on every move during a drag, so each step is written to settings.
        My.Settings.Save()
    End Sub
End Class
