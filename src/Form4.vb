' A draggable settings dialog that reads three on/off flags from the theme, settings and
' start-with-Windows text files and shows them in three switches and their labels. Switch changes
' update the plans, afficher and startwin fields. The Closing handler reads those fields and the
' switch states. It rewrites both flag files, sets TopMost on Form1, Form2 and Form3, sets
' affciherlistplay, and adds or removes a per-user Run registry entry for the executable. Load
' must run first, so the fields match the files before Closing writes them back.
Imports System.IO
Imports Microsoft.Win32
Imports Guna
Public Class Form4
    ''' <summary>
    ''' True only between a left-button press and its release on the form, and MouseMove moves the
    ''' window only while it is set.
    ''' </summary>
    Private IsFormBeingDragged As Boolean = False
    ''' <summary>
    ''' Press position in form coordinates, and later cursor positions are measured against it to
    ''' get the drag offset.
    ''' </summary>
    Private MouseDownX As Integer
    Private MouseDownY As Integer
    ''' <summary>
    ''' plans, afficher and startwin hold 1 for on and 0 for off, mirroring switches 1, 2 and 3, and
    ''' they are the values Closing writes out.
    ''' </summary>
    Private plans As Integer = 0
    Private afficher As Integer = 0
    Private startwin As Integer = 0

    Private Sub Form4_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Form4_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub Form4_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim MoveLocation As Point
            ' e.X is relative to the form, so adding the difference keeps the grabbed point under
            ' the cursor: a press at x 10 with the cursor now at 15 moves the form 5 pixels right.
            MoveLocation.X = Me.Location.X + (e.X - MouseDownX)
            MoveLocation.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = MoveLocation
        End If
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The first line is compared with 2 through Visual Basic's implicit string-to-number
        ' conversion, and any other value keeps the designer colors, while an empty file makes
        ' lines(0) throw.
        Dim lines = File.ReadAllLines(théme)
        If lines(0) = 2 Then
            Me.BackColor = Color.FromArgb(64, 64, 64)
            Me.Button1.BackColor = Color.FromArgb(64, 64, 64)
            Me.Button1.ForeColor = Color.White
            Me.Label1.ForeColor = Color.White
            Me.Label2.ForeColor = Color.White
            Me.Label3.ForeColor = Color.White
            Me.Label4.ForeColor = Color.White
            Me.Label5.ForeColor = Color.White
            Me.Label6.ForeColor = Color.White
            Me.Label7.ForeColor = Color.White
            Me.GunaGoogleSwitch1.BackColor = Color.FromArgb(64, 64, 64)
            Me.GunaGoogleSwitch1.FillColor = Color.White
            Me.GunaGoogleSwitch1.CheckedOffColor = Color.FromArgb(64, 64, 64)
            Me.GunaGoogleSwitch1.CheckedOnColor = Color.White
            Me.GunaGoogleSwitch2.BackColor = Color.FromArgb(64, 64, 64)
            Me.GunaGoogleSwitch2.FillColor = Color.White
            Me.GunaGoogleSwitch2.CheckedOffColor = Color.FromArgb(64, 64, 64)
            Me.GunaGoogleSwitch2.CheckedOnColor = Color.White
            Me.GunaGoogleSwitch3.CheckedOffColor = Color.FromArgb(64, 64, 64)
            Me.GunaGoogleSwitch3.CheckedOnColor = Color.White
            Me.GunaGoogleSwitch3.FillColor = Color.White

        End If


        ' The settings file has two lines in this order: the switch-1 flag, then the switch-2
        ' flag, where "1" means on and any other number means off.
        Dim lines1 = File.ReadAllLines(fichiersetting)
        If lines1(0) = 1 Then
            plans = 1
            ' Setting Checked can raise CheckedChanged, which assigns the same field and label
            ' text, so the outcome is identical either way.
            Me.GunaGoogleSwitch1.Checked = True
            Me.Label3.Text = "activé"
        Else
            plans = 0
            Me.GunaGoogleSwitch1.Checked = False
            Me.Label3.Text = "désactivé"

        End If
        If lines1(1) = 1 Then
            Me.GunaGoogleSwitch2.Checked = True
            Me.Label5.Text = "activé"
            afficher = 1
        Else
            Me.Label5.Text = "désactivé"
            Me.GunaGoogleSwitch2.Checked = False
            afficher = 0
        End If
        ' The start-with-Windows file holds a single flag line.
        Dim lines2 = File.ReadAllLines(fichierstartwin)
        If lines2(0) = 1 Then
            Me.Label7.Text = "activé"
            Me.GunaGoogleSwitch3.Checked = True
            startwin = 1
        Else
            Me.Label7.Text = "désactivé"
            Me.GunaGoogleSwitch3.Checked = False
            startwin = 0
        End If


    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub GunaGoogleSwitch1_CheckedChanged(sender As Object, e As EventArgs) Handles GunaGoogleSwitch1.CheckedChanged
        If GunaGoogleSwitch1.Checked = True Then
            plans = 1
            Me.Label3.Text = "activé"
        Else
            Me.Label3.Text = "désactivé"
            plans = 0
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form4_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' A StreamWriter opened on a path replaces the file, and the two lines go out in the same
        ' order Load reads them back.
        Dim writer As New StreamWriter(fichiersetting)
        writer.WriteLine(plans)
        writer.WriteLine(afficher)
        writer.Close()
        ' TopMost follows the switch itself rather than plans, and the two always agree because
        ' the switch handler sets plans.
        If GunaGoogleSwitch1.Checked = True Then
            Form1.TopMost = True
            Form2.TopMost = True
            Form3.TopMost = True
        Else
            Form1.TopMost = False
            Form2.TopMost = False
            Form3.TopMost = False
        End If
        If GunaGoogleSwitch2.Checked = True Then
            affciherlistplay = 1
        Else
            affciherlistplay = 0
        End If


        ' Only the Run value named after Application.ProductName is affected: when on, it is added
        ' with the executable path only if absent, and when off, it is deleted only if present.
        If startwin = 1 Then
            Dim rkey As Microsoft.Win32.RegistryKey
            Dim objAppKey As Microsoft.Win32.RegistryKey
            Dim objCurAppKey As Object
            rkey = Microsoft.Win32.Registry.CurrentUser
            ' Writable access under HKEY_CURRENT_USER means the entry affects only the current
            ' user, and a missing key returns Nothing, which makes the next line throw.
            objAppKey = rkey.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            objCurAppKey = Nothing
            If objAppKey.GetValue(Application.ProductName) Is Nothing Then
                objCurAppKey = 0
            Else
                objCurAppKey = 1
            End If
            If objCurAppKey = 0 Then
                objAppKey.SetValue(Application.ProductName, Application.ExecutablePath, RegistryValueKind.String)
            End If
            objAppKey.Close()
            ' The flag file is rewritten after the registry change, so the switch that Load shows
            ' next time matches the registry state.
            Dim writer1 As New StreamWriter(fichierstartwin)
            writer1.WriteLine(1)
            writer1.Close()
        Else
            Dim rkey As Microsoft.Win32.RegistryKey
            Dim objAppKey As Microsoft.Win32.RegistryKey
            Dim objCurAppKey As Object
            rkey = Microsoft.Win32.Registry.CurrentUser
            objAppKey = rkey.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            objCurAppKey = Nothing
            If objAppKey.GetValue(Application.ProductName) Is Nothing Then
                objCurAppKey = 0
            Else
                objCurAppKey = 1
            End If
            If objCurAppKey = 1 Then
                objAppKey.DeleteValue(Application.ProductName)
            End If
            objAppKey.Close()
            ' Writing 0 here keeps the file in step with the deleted Run value, so the next Load
            ' shows this switch off.
            Dim writer1 As New StreamWriter(fichierstartwin)
            writer1.WriteLine(0)
            writer1.Close()
        End If

    End Sub

    Private Sub GunaGoogleSwitch2_CheckedChanged(sender As Object, e As EventArgs) Handles GunaGoogleSwitch2.CheckedChanged
        If GunaGoogleSwitch2.Checked = True Then
            afficher = 1
            Me.Label5.Text = "activé"
        Else
            Me.Label5.Text = "désactivé"
            afficher = 0
        End If

    End Sub

    Private Sub GunaGoogleSwitch3_CheckedChanged(sender As Object, e As EventArgs) Handles GunaGoogleSwitch3.CheckedChanged
        If GunaGoogleSwitch3.Checked = True Then
            startwin = 1
            Me.Label7.Text = "activé"
        Else
            Me.Label7.Text = "désactivé"
            startwin = 0
        End If

    End Sub
End Class
