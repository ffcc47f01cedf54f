' Stand-in for the control suite that the parts import: its dial (namespace Dbi.WinControl.Dial).
' A round knob whose marker shows Value between Minimum and Maximum; the user turns it with the mouse
' (press or drag), code may set Value, and each change raises DialChange. It paints plainly: face (or
' DialPicture), ticks, the marker line and the value text. Angles are degrees, 0 at three o'clock and
' counter-clockwise; the value grows clockwise from AngleStart to AngleEnd.

Imports System.ComponentModel

Namespace Dbi.WinControl.Dial

    Public Class dbiDial
        Inherits Control

        Public Event DialChange(ByVal sender As Object, ByVal e As EventArgs, ByVal nValue As Integer)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private _value As Integer = 0
        Public Property Value() As Integer
            Get
                Return _value
            End Get
            Set(ByVal v As Integer)
                If v = _value Then Return
                _value = v
                Invalidate()
                RaiseEvent DialChange(Me, EventArgs.Empty, _value)
            End Set
        End Property

        Private _minimum As Integer = 0
        Public Property Minimum() As Integer
            Get
                Return _minimum
            End Get
            Set(ByVal v As Integer)
                _minimum = v : Invalidate()
            End Set
        End Property

        Private _maximum As Integer = 100
        Public Property Maximum() As Integer
            Get
                Return _maximum
            End Get
            Set(ByVal v As Integer)
                _maximum = v : Invalidate()
            End Set
        End Property

        Private _angleStart As Integer = 225
        Public Property AngleStart() As Integer
            Get
                Return _angleStart
            End Get
            Set(ByVal v As Integer)
                _angleStart = v : Invalidate()
            End Set
        End Property

        Private _angleEnd As Integer = 315
        Public Property AngleEnd() As Integer
            Get
                Return _angleEnd
            End Get
            Set(ByVal v As Integer)
                _angleEnd = v : Invalidate()
            End Set
        End Property

        Private _dialColor As Color = Color.Empty
        Public Property DialColor() As Color
            Get
                Return _dialColor
            End Get
            Set(ByVal v As Color)
                _dialColor = v : Invalidate()
            End Set
        End Property

        Private _dialPicture As Image
        Public Property DialPicture() As Image
            Get
                Return _dialPicture
            End Get
            Set(ByVal v As Image)
                _dialPicture = v : Invalidate()
            End Set
        End Property

        Private _markerUp As Image
        ''' <summary>The marker picture while the mouse button is up.</summary>
        Public Property MarkerPictureUp() As Image
            Get
                Return _markerUp
            End Get
            Set(ByVal v As Image)
                _markerUp = v : Invalidate()
            End Set
        End Property

        Private _markerDown As Image
        ''' <summary>The marker picture while the user turns the dial.</summary>
        Public Property MarkerPictureDown() As Image
            Get
                Return _markerDown
            End Get
            Set(ByVal v As Image)
                _markerDown = v : Invalidate()
            End Set
        End Property

        Private _markerOffset As Integer = 6
        ''' <summary>How far in from the edge the marker sits.</summary>
        Public Property MarkerOffset() As Integer
            Get
                Return _markerOffset
            End Get
            Set(ByVal v As Integer)
                _markerOffset = v : Invalidate()
            End Set
        End Property

        Private _markerSize As Integer = 3
        Public Property MarkerSize() As Integer
            Get
                Return _markerSize
            End Get
            Set(ByVal v As Integer)
                _markerSize = v : Invalidate()
            End Set
        End Property

        Private _surfaceShine As Boolean = True
        Public Property SurfaceShine() As Boolean
            Get
                Return _surfaceShine
            End Get
            Set(ByVal v As Boolean)
                _surfaceShine = v : Invalidate()
            End Set
        End Property

        Private _turning As Boolean

        Private Function Sweep() As Integer
            Dim s As Integer = ((_angleStart - _angleEnd) Mod 360 + 360) Mod 360
            Return If(s = 0, 360, s)
        End Function

        Private Function AngleOf(ByVal v As Integer) As Double
            Dim span As Double = _maximum - _minimum
            Dim f As Double = If(span = 0, 0, (v - _minimum) / span)
            Return _angleStart - Math.Max(0, Math.Min(1, f)) * Sweep()
        End Function

        ''' <summary>The value at a point of the control: its angle about the centre, clockwise from AngleStart, snapped to the nearer end outside the sweep.</summary>
        Private Function ValueAt(ByVal pt As Point) As Integer
            Dim dx As Double = pt.X - Width / 2, dy As Double = Height / 2 - pt.Y
            Dim a As Double = Math.Atan2(dy, dx) * 180 / Math.PI
            Dim d As Double = ((_angleStart - a) Mod 360 + 360) Mod 360
            If d > Sweep() Then d = If(d - Sweep() < 360 - d, Sweep(), 0)
            Return CInt(Math.Round(_minimum + d / Sweep() * (_maximum - _minimum)))
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            _turning = True
            Value = ValueAt(e.Location)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _turning Then Value = ValueAt(e.Location)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _turning = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim d As Integer = Math.Max(4, Math.Min(Width, Height) - 4)
            Dim face As New Rectangle((Width - d) \ 2, (Height - d) \ 2, d, d)
            Dim c As New PointF(Width / 2.0F, Height / 2.0F)
            Using b As New SolidBrush(If(_dialColor.IsEmpty, Color.Gainsboro, _dialColor))
                g.FillEllipse(b, face)
            End Using
            If _dialPicture IsNot Nothing Then DrawMasked(g, _dialPicture, face, Color.Empty)
            g.DrawEllipse(Pens.DimGray, face)
            Dim r As Single = d / 2.0F
            For i As Integer = 0 To 10
                Dim a As Double = (_angleStart - i * Sweep() / 10.0) * Math.PI / 180
                g.DrawLine(Pens.DimGray, CSng(c.X + (r - 3) * Math.Cos(a)), CSng(c.Y - (r - 3) * Math.Sin(a)), CSng(c.X + r * Math.Cos(a)), CSng(c.Y - r * Math.Sin(a)))
            Next
            Dim va As Double = AngleOf(_value) * Math.PI / 180
            Dim mr As Single = Math.Max(2, r - _markerOffset)
            Dim tip As New PointF(CSng(c.X + mr * Math.Cos(va)), CSng(c.Y - mr * Math.Sin(va)))
            Using p As New Pen(If(_turning, Color.Red, Color.Black), 2)
                g.DrawLine(p, c, tip)
            End Using
            Dim marker As Image = If(_turning AndAlso _markerDown IsNot Nothing, _markerDown, _markerUp)
            Dim ms As Integer = Math.Max(2, _markerSize)
            If marker IsNot Nothing Then DrawMasked(g, marker, New Rectangle(CInt(tip.X) - ms, CInt(tip.Y) - ms, 2 * ms, 2 * ms), Color.Empty)
            Dim txt As String = _value.ToString()
            Dim sz As SizeF = g.MeasureString(txt, Font)
            Using b As New SolidBrush(ForeColor)
                g.DrawString(txt, Font, b, c.X - sz.Width / 2, c.Y - sz.Height / 2)
            End Using
            MyBase.OnPaint(e)
        End Sub

    End Class

End Namespace
