' Stand-in for the Guna UI controls (Guna.UI.WinForms), which can't be had here: a seek/volume
' slider and an on/off switch, with the members the widget's forms use.
Namespace Guna.UI.WinForms

    ''' <summary>A track with a thumb that the mouse drags; Scroll is raised when the user moves it.</summary>
    Public Class GunaMetroTrackBar
        Inherits Control

        Private _value As Integer
        Private _maximum As Integer = 100
        Private pressed As Boolean
        Private hover As Boolean

        Public Event Scroll As ScrollEventHandler

        Public Property TrackColor As Color = Color.RoyalBlue
        Public Property TrackHoverColor As Color = Color.RoyalBlue
        Public Property TrackIdleColor As Color = Color.Black
        Public Property TrackPressedColor As Color = Color.RoyalBlue

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(v As Integer)
                _maximum = Math.Max(v, 0)
                _value = Math.Min(_value, _maximum)
                Invalidate()
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                ' Like a track bar, a value outside 0 to Maximum is refused.
                If v < 0 OrElse v > _maximum Then Throw New ArgumentOutOfRangeException(NameOf(Value), v, "Value must lie between 0 and Maximum.")
                _value = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim y = Height \ 2
            Dim x = If(_maximum = 0, 0, CInt((Width - 8) * _value / _maximum)) + 4
            Using idle As New Pen(TrackIdleColor, 2), done As New Pen(TrackColor, 2)
                e.Graphics.DrawLine(idle, 4, y, Width - 4, y)
                e.Graphics.DrawLine(done, 4, y, x, y)
            End Using
            Using thumb As New SolidBrush(If(pressed, TrackPressedColor, If(hover, TrackHoverColor, TrackColor)))
                e.Graphics.FillEllipse(thumb, x - 4, y - 4, 8, 8)
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            pressed = True
            MoveTo(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If pressed Then MoveTo(e.X)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            pressed = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            hover = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            hover = False
            Invalidate()
        End Sub

        Private Sub MoveTo(x As Integer)
            Value = Math.Min(Math.Max(CInt(Math.Round((x - 4) * _maximum / Math.Max(Width - 8, 1))), 0), _maximum)
            RaiseEvent Scroll(Me, New ScrollEventArgs(ScrollEventType.ThumbTrack, _value))
        End Sub
    End Class

    ''' <summary>An on/off switch: a click toggles Checked, and every change raises CheckedChanged.</summary>
    Public Class GunaGoogleSwitch
        Inherits Control

        Private _checked As Boolean

        Public Event CheckedChanged As EventHandler

        Public Property BaseColor As Color = Color.White
        Public Property CheckedOnColor As Color = Color.RoyalBlue
        Public Property CheckedOffColor As Color = Color.Gray
        Public Property FillColor As Color = Color.White

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(v As Boolean)
                If v = _checked Then Return
                _checked = v
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Checked = Not Checked
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim h = Height - 1
            Using track As New SolidBrush(If(_checked, CheckedOnColor, CheckedOffColor)), border As New Pen(BaseColor), knob As New SolidBrush(FillColor)
                e.Graphics.FillRectangle(track, 0, 0, Width - 1, h)
                e.Graphics.DrawRectangle(border, 0, 0, Width - 1, h)
                e.Graphics.FillEllipse(knob, If(_checked, Width - h - 1, 0), 0, h, h)
            End Using
        End Sub
    End Class
End Namespace
