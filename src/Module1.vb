''' <summary>
''' Shared values of every window: the data folders and files, and which player is active.
''' Their first values are those the profile code gives for "no profile".
''' </summary>
Public Module Module1
    Public vraitrepertoire As String = My.Application.Info.DirectoryPath
    Public repertoire As String = vraitrepertoire
    Public théme As String = repertoire & "\théme.txt"
    Public radio As String = repertoire & "\radio\"
    Public playlistdos As String = repertoire & "\playlist\"
    Public paramètre As String = vraitrepertoire & "\paramètre\"
    Public fichiersetting As String = paramètre & "setting.txt"
    Public fichierlançer As String = paramètre & "lancer.txt"
    Public fichierstartwin As String = paramètre & "startwin.txt"
    Public lecteur As Integer = 0
    Public affciherlistplay As Integer = 0
End Module
