' Stand-in for the Windows Media Player ActiveX control (AxWMPLib, WMPLib), which can't be had
' here: there is no COM. It renders no sound, but keeps a player's state for real: the loaded
' media, play/pause/stop, the position running with the clock, the volume, and the events.
' A local file's duration and name are read from the file with TagLibSharp.
Imports System.IO

Namespace WMPLib

    ''' <summary>
    ''' Only six states of the real enum are here; the real control also reports scanning,
    ''' buffering, waiting, transitioning and reconnecting (values 4 to 7, 9 and 11), which this
    ''' stub never raises.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsMediaEnded = 8
        wmppsReady = 10
    End Enum

    Public Class WMPSettings
        Private _volume As Integer = 50

        Public Property volume As Integer
            Get
                Return _volume
            End Get
            Set(v As Integer)
                _volume = Math.Min(Math.Max(v, 0), 100)
            End Set
        End Property
    End Class

    Public Class WMPMedia
        Public ReadOnly Property duration As Double
        Public ReadOnly Property name As String

        Friend Sub New(url As String)
            name = Path.GetFileNameWithoutExtension(url)
            If Not File.Exists(url) Then Return
            Try
                Using f = TagLib.File.Create(url)
                    duration = f.Properties.Duration.TotalSeconds
                    If Not String.IsNullOrEmpty(f.Tag.Title) Then name = f.Tag.Title
                End Using
            Catch ex As Exception
                ' Not a readable media file: it has no duration.
            End Try
        End Sub

        Public ReadOnly Property durationString As String
            Get
                Return Clock(duration)
            End Get
        End Property

        Friend Shared Function Clock(seconds As Double) As String
            Dim s = CInt(Math.Floor(seconds))
            Return String.Format("{0:00}:{1:00}", s \ 60, s Mod 60)
        End Function
    End Class

    Public Class WMPPlaylist
        Friend ReadOnly items As New List(Of String)

        Public Sub clear()
            items.Clear()
        End Sub
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Private startPosition As Double
        Private ReadOnly clockTime As New Diagnostics.Stopwatch

        Friend Sub New(player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Property currentPosition As Double
            Get
                Return startPosition + clockTime.Elapsed.TotalSeconds
            End Get
            Set(v As Double)
                startPosition = Math.Max(v, 0)
                If clockTime.IsRunning Then clockTime.Restart() Else clockTime.Reset()
            End Set
        End Property

        Public ReadOnly Property currentPositionString As String
            Get
                Return WMPMedia.Clock(currentPosition)
            End Get
        End Property

        Public Sub play()
            If player.currentMedia Is Nothing OrElse player.playState = WMPPlayState.wmppsPlaying Then Return
            If player.playState <> WMPPlayState.wmppsPaused Then currentPosition = 0
            clockTime.Start()
            player.SetState(WMPPlayState.wmppsPlaying)
        End Sub

        Public Sub pause()
            If player.playState <> WMPPlayState.wmppsPlaying Then Return
            Halt(currentPosition)
            player.SetState(WMPPlayState.wmppsPaused)
        End Sub

        Public Sub [stop]()
            If player.currentMedia Is Nothing OrElse player.playState = WMPPlayState.wmppsStopped Then Return
            Halt(0)
            player.SetState(WMPPlayState.wmppsStopped)
        End Sub

        Friend Sub Halt(position As Double)
            clockTime.Reset()
            startPosition = position
        End Sub
    End Class
End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer

        Public Sub New(newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Private _url As String = ""
        Private WithEvents clockCheck As New Timer With {.Interval = 100, .Enabled = True}

        Public Event PlayStateChange As EventHandler(Of _WMPOCXEvents_PlayStateChangeEvent)
        Public Event StatusChange As EventHandler

        ''' <summary>
        ''' Here this is only stored and nothing reads it, whereas on the real AxHost it carries the
        ''' ActiveX control's saved state to the control.
        ''' </summary>
        Public Property OcxState As AxHost.State
        Public ReadOnly Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Public ReadOnly Property settings As New WMPLib.WMPSettings
        Public ReadOnly Property currentPlaylist As New WMPLib.WMPPlaylist
        Public ReadOnly Property currentMedia As WMPLib.WMPMedia
        Public ReadOnly Property Ctlcontrols As WMPLib.WMPControls

        Public Sub New()
            Ctlcontrols = New WMPLib.WMPControls(Me)
        End Sub

        ''' <summary>Setting a media address loads it and starts it (autoStart); "" unloads it.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(v As String)
                _url = If(v, "")
                Ctlcontrols.Halt(0)
                If _url = "" Then
                    _currentMedia = Nothing
                    SetState(WMPLib.WMPPlayState.wmppsUndefined)
                Else
                    _currentMedia = New WMPLib.WMPMedia(_url)
                    currentPlaylist.items.Add(_url)
                    _playState = WMPLib.WMPPlayState.wmppsReady
                    Ctlcontrols.play()
                End If
            End Set
        End Property

        Friend Sub SetState(state As WMPLib.WMPPlayState)
            _playState = state
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(state))
            RaiseEvent StatusChange(Me, EventArgs.Empty)
        End Sub

        ' A local file ends when its position reaches its duration; a stream (duration 0) never does.
        Private Sub clockCheck_Tick(sender As Object, e As EventArgs) Handles clockCheck.Tick
            If _playState = WMPLib.WMPPlayState.wmppsPlaying AndAlso _currentMedia.duration > 0 AndAlso Ctlcontrols.currentPosition >= _currentMedia.duration Then
                Ctlcontrols.Halt(_currentMedia.duration)
                SetState(WMPLib.WMPPlayState.wmppsMediaEnded)
            End If
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub; on the real AxHost they bracket the
        ''' designer's initialization of the ActiveX control.
        ''' </summary>
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
