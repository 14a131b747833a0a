Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the widget as a user does: pumps its message loop, clicks, answers its dialogs and
''' message boxes, and prepares the data files next to widgets.exe (Module1.vraitrepertoire).
''' </summary>
<SetUpFixture>
Public Class Ui
    Public Shared ReadOnly Errors As New List(Of Exception)
    Public Shared ReadOnly Messages As New List(Of String)

    Public Shared ReadOnly Property Data As String
        Get
            Return Module1.vraitrepertoire
        End Get
    End Property

    ''' <summary>The widget's own Form1, the instance Form2 to Form5 reach.</summary>
    Public Shared ReadOnly Property Widget As Form1
        Get
            Return widgets_.My.MyProject.Forms.Form1
        End Get
    End Property

    <OneTimeSetUp>
    Public Sub Start()
        AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".mono/registry/CurrentUser/software/microsoft/windows/currentversion/run"))
        ' Mono's file dialog opens on the desktop folder, and warns in a message box when it is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Shipped()
        Widget.Show()
        Pump(200)
    End Sub

    ''' <summary>Puts the data files back as shipped, and empties the radio and playlist folders.</summary>
    Public Shared Sub Shipped()
        File.WriteAllText(Path.Combine(Data, "profils.txt"), "0" & vbCrLf)
        File.WriteAllText(Path.Combine(Data, "théme.txt"), "1" & vbCrLf)
        For Each dossier In {"profils", "radio", "playlist", "musique"}
            If Directory.Exists(Path.Combine(Data, dossier)) Then Directory.Delete(Path.Combine(Data, dossier), True)
        Next
        Directory.CreateDirectory(Path.Combine(Data, "radio"))
        Directory.CreateDirectory(Path.Combine(Data, "playlist"))
        Messages.Clear()
        Errors.Clear()
    End Sub

    Public Shared Sub Pump(ms As Integer)
        Dim fin = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While DateTime.Now < fin
    End Sub

    Public Shared Function PumpUntil(condition As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim fin = DateTime.Now.AddMilliseconds(ms)
        Do Until condition()
            If DateTime.Now > fin Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Raises a control's protected event method, as the mouse or the system would.</summary>
    Public Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Public Shared Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Runs act on the next form of that type name to open, from inside its modal loop.</summary>
    Public Shared Sub WhenOpen(typeName As String, act As Action(Of Form))
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = typeName AndAlso f.Visible Then
                                       t.Dispose()
                                       act(f)
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Reads the next message box and closes it.</summary>
    Public Shared Sub AnswerMessage()
        WhenOpen("MessageBoxForm", Sub(f)
                                       Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                       f.Close()
                                   End Sub)
    End Sub

    ''' <summary>Answers the next file or folder dialog with that path, or cancels it when Nothing.</summary>
    Public Shared Sub AnswerDialog(chemin As String)
        WhenOpen("DialogForm", Sub(f)
                                   Dim dialog = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                                   If chemin Is Nothing Then
                                       f.DialogResult = DialogResult.Cancel
                                   ElseIf TypeOf dialog Is FolderBrowserDialog Then
                                       CType(dialog, FolderBrowserDialog).SelectedPath = chemin
                                       f.DialogResult = DialogResult.OK
                                   Else
                                       ' Types the path in the file name box and presses Open.
                                       Champ(Of ComboBox)(dialog, "fileNameComboBox").Text = chemin
                                       Champ(Of Button)(dialog, "openSaveButton").PerformClick()
                                   End If
                               End Sub)
    End Sub

    Private Shared Function Champ(Of T)(owner As Object, nom As String) As T
        Return CType(GetType(FileDialog).GetField(nom, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner), T)
    End Function

    ''' <summary>Writes a silent MPEG-1 Layer III file (128 kbit/s, 44.1 kHz) of about that many seconds.</summary>
    Public Shared Function Mp3(chemin As String, seconds As Double) As String
        Directory.CreateDirectory(Path.GetDirectoryName(chemin))
        Dim frame(416) As Byte
        frame(0) = &HFF : frame(1) = &HFB : frame(2) = &H90
        Using f = File.Create(chemin)
            For i = 1 To CInt(Math.Ceiling(seconds * 16000 / 417))
                f.Write(frame, 0, frame.Length)
            Next
        End Using
        Return chemin
    End Function

    ''' <summary>A folder of two short tracks under the data folder.</summary>
    Public Shared Function Album(dossier As String) As String()
        Return {Mp3(Path.Combine(dossier, "a.mp3"), 1), Mp3(Path.Combine(dossier, "b.mp3"), 1)}
    End Function
End Class
