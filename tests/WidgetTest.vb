''' <summary>Each test starts from the shipped data with both players stopped.</summary>
Public MustInherit Class WidgetTest
    ''' <summary>
    ''' W fetches the main form from Ui on every access, so it always follows whatever instance Ui
    ''' currently holds.
    ''' </summary>
    Protected ReadOnly Property W As Form1
        Get
            Return Ui.Widget
        End Get
    End Property

    Protected ReadOnly Property F2 As Form2
        Get
            ' These are the project's VB default form instances, created on first access and
            ' reused afterwards.
            Return widgets_.My.MyProject.Forms.Form2
        End Get
    End Property

    Protected ReadOnly Property F3 As Form3
        Get
            Return widgets_.My.MyProject.Forms.Form3
        End Get
    End Property

    Protected ReadOnly Property F5 As Form5
        Get
            Return widgets_.My.MyProject.Forms.Form5
        End Get
    End Property

    Friend ReadOnly Property Réglages As widgets_.My.MySettings
        Get
            Return widgets_.My.MySettings.Default
        End Get
    End Property

    <SetUp>
    Public Sub Avant()
        Ui.Shipped()
        ' The click is guarded by Available so that a player left running by an earlier test is
        ' stopped only when Stop can be reached.
        If W.StopToolStripMenuItem.Available Then W.StopToolStripMenuItem.PerformClick()
        Ui.Pump(20)
    End Sub

    <TearDown>
    Public Sub Après()
        ' A test fails here if any handler exception was collected during it, even when its own
        ' asserts passed.
        Assert.That(Ui.Errors, [Is].Empty, "exceptions raised inside the widget's handlers")
    End Sub

    ''' <summary>The HKCU Run key, where the widget registers itself to start with Windows.</summary>
    Protected Shared Function RunKey() As Microsoft.Win32.RegistryKey
        ' The key is opened writable so that tests can change or remove the entry, and OpenSubKey
        ' returns Nothing if the key is missing.
        Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
    End Function

    Protected Function Musique(nom As String) As String
        ' For example, Musique("album") gives Data\musique\album.
        Return Path.Combine(Ui.Data, "musique", nom)
    End Function

    ''' <summary>Opens a folder of two tracks through ouvrir > ouvrir un dosier.</summary>
    Protected Function OuvrirDossier() As String()
        ' The expected track list is read before the menu click, so callers can compare it with
        ' what the widget loads.
        Dim pistes = Ui.Album(Musique("album"))
        Ui.AnswerDialog(Musique("album"))
        W.OuvrirUnDosierToolStripMenuItem.PerformClick()
        Return pistes
    End Function

    Protected Sub OuvrirFichier(chemin As String)
        ' The dialog answer is queued before the click that shows the dialog.
        Ui.AnswerDialog(chemin)
        W.OuvrirUnFichierToolStripMenuItem.PerformClick()
    End Sub
End Class
