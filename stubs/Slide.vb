' Stand-in for the control suite that the parts import: its slider (namespace Dbi.WinControl.Slide).
' It keeps Value within Minimum..Maximum (an outside value is pulled to the nearest end) and raises
' ValueChanged on a drag with the mouse and on a change from code. It paints plainly: outer border, the
' inner track band (two-colour fill, or TrackImage), ruler ticks or marks, the thumb (or ThumbImage) and,
' while dragging or when the position asks for it, the value tip. The user-drawn thumb, track and
' advanced tip are left to their events.

Imports System.Drawing.Drawing2D

Namespace Dbi.WinControl.Slide

    Public Enum enumOrientation
        Horizontal = 0
        Vertical = 1
    End Enum

    Public Enum enumThumbStyle
        Standard = 0
        Down = 1
        Up = 2
        ThumbPointyBottom = 3
        UserDrawn = 4
    End Enum

    Public Enum enumTrackType
        Ruler = 0
        Marks = 1
        ColorGradient = 2
        UserDrawn = 3
    End Enum

    ''' <summary>Where the value tip shows: ttp* beside the thumb while dragging; ShowAdvanced always;
    ''' ShowDecide while dragging, above (or left of) the thumb.</summary>
    Public Enum enumTipsPosition
        ttpNone = 0
        ttpTop = 1
        ttpLeft = 2
        ttpBottom = 3
        ttpRight = 4
        ShowAdvanced = 5
        ShowDecide = 6
    End Enum

    Public Class UserDrawnThumbEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle)
            Me.Graphics = g : Me.Rect = rect
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rect As Rectangle
    End Class

    Public Class UserDrawnTrackEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle)
            Me.Graphics = g : Me.Rect = rect
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rect As Rectangle
    End Class

    Public Class UserDrawnAdvancedTipEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle, ByVal text As String)
            Me.Graphics = g : Me.Rect = rect : Me.Text = text
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rect As Rectangle
        Public ReadOnly Property Text As String
        Public Property PaintTip As Boolean = True
    End Class

    Public Class BeforeAdvancedTipEventArgs
        Inherits EventArgs
        Public Sub New(ByVal size As Size, ByVal backColor As Color)
            Me.Size = size : Me.BackColor = backColor
        End Sub
        Public Property Size As Size
        Public Property BackColor As Color
    End Class

    Public Class dbiSlide
        Inherits Control

        Public Event ValueChanged As EventHandler
        Public Event UserDrawnThumb(ByVal sender As Object, ByVal e As UserDrawnThumbEventArgs)
        Public Event UserDrawnTrack(ByVal sender As Object, ByVal e As UserDrawnTrackEventArgs)
        Public Event UserDrawnAdvancedTip(ByVal sender As Object, ByVal e As UserDrawnAdvancedTipEventArgs)
        Public Event BeforeAdvancedTip(ByVal sender As Object, ByVal e As BeforeAdvancedTipEventArgs)

        Private _dragging As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Put(Of T)(ByRef field As T, ByVal value As T)
            field = value
            Invalidate()
        End Sub

        Private _value, _minimum As Integer, _maximum As Integer = 100
        ''' <summary>The position; a value outside Minimum..Maximum is pulled to the nearest end.</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal v As Integer)
                v = Math.Max(_minimum, Math.Min(_maximum, v))
                If v = _value Then Return
                _value = v
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(ByVal v As Integer)
                _minimum = v
                If _maximum < v Then _maximum = v
                Value = _value
                Invalidate()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(ByVal v As Integer)
                _maximum = v
                If _minimum > v Then _minimum = v
                Value = _value
                Invalidate()
            End Set
        End Property

        Private _orientation As enumOrientation
        Public Property Orientation As enumOrientation
            Get
                Return _orientation
            End Get
            Set(ByVal v As enumOrientation)
                Put(_orientation, v)
            End Set
        End Property
        Private _thumbStyle As enumThumbStyle = enumThumbStyle.Standard
        Public Property ThumbStyle As enumThumbStyle
            Get
                Return _thumbStyle
            End Get
            Set(ByVal v As enumThumbStyle)
                Put(_thumbStyle, v)
            End Set
        End Property
        Private _thumbOffset As Point
        ''' <summary>Moves the thumb away from its place on the track.</summary>
        Public Property ThumbOffset As Point
            Get
                Return _thumbOffset
            End Get
            Set(ByVal v As Point)
                Put(_thumbOffset, v)
            End Set
        End Property
        Private _thumbImage, _trackImage As Image
        ''' <summary>A picture drawn as the thumb (MaskColor transparent).</summary>
        Public Property ThumbImage As Image
            Get
                Return _thumbImage
            End Get
            Set(ByVal v As Image)
                Put(_thumbImage, v)
            End Set
        End Property
        ''' <summary>A picture drawn as the track (MaskColor transparent).</summary>
        Public Property TrackImage As Image
            Get
                Return _trackImage
            End Get
            Set(ByVal v As Image)
                Put(_trackImage, v)
            End Set
        End Property
        Private _trackType As enumTrackType = enumTrackType.ColorGradient
        Public Property TrackType As enumTrackType
            Get
                Return _trackType
            End Get
            Set(ByVal v As enumTrackType)
                Put(_trackType, v)
            End Set
        End Property
        Private _outerBorder As Dbi.enumBorderType = Dbi.enumBorderType.notset
        Private _innerBorder As Dbi.enumBorderType = Dbi.enumBorderType.regular
        Private _tipBorderType As Dbi.enumBorderType = Dbi.enumBorderType.regular
        Public Property OuterBorder As Dbi.enumBorderType
            Get
                Return _outerBorder
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                Put(_outerBorder, v)
            End Set
        End Property
        Public Property InnerBorder As Dbi.enumBorderType
            Get
                Return _innerBorder
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                Put(_innerBorder, v)
            End Set
        End Property
        Private _innerFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property InnerFillType As Dbi.enumFillType
            Get
                Return _innerFillType
            End Get
            Set(ByVal v As Dbi.enumFillType)
                Put(_innerFillType, v)
            End Set
        End Property
        Private _borderColor As Color = SystemColors.ControlDark, _innerColor As Color = Color.White, _innerColorTo As Color = Color.LightSteelBlue
        Private _barColor As Color = SystemColors.Highlight, _maskColor, _tickLineColor As Color
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal v As Color)
                Put(_borderColor, v)
            End Set
        End Property
        Public Property InnerColor As Color
            Get
                Return _innerColor
            End Get
            Set(ByVal v As Color)
                Put(_innerColor, v)
            End Set
        End Property
        Public Property InnerColorTo As Color
            Get
                Return _innerColorTo
            End Get
            Set(ByVal v As Color)
                Put(_innerColorTo, v)
            End Set
        End Property
        ''' <summary>The colour of the track up to the thumb.</summary>
        Public Property BarColor As Color
            Get
                Return _barColor
            End Get
            Set(ByVal v As Color)
                Put(_barColor, v)
            End Set
        End Property
        Public Property MaskColor As Color
            Get
                Return _maskColor
            End Get
            Set(ByVal v As Color)
                Put(_maskColor, v)
            End Set
        End Property
        Public Property TickLineColor As Color
            Get
                Return _tickLineColor
            End Get
            Set(ByVal v As Color)
                Put(_tickLineColor, v)
            End Set
        End Property
        Private _showDivisions, _showMax As Integer, _showIncrement As Integer = 1
        Public Property ShowDivisions As Integer
            Get
                Return _showDivisions
            End Get
            Set(ByVal v As Integer)
                Put(_showDivisions, v)
            End Set
        End Property
        Public Property ShowMax As Integer
            Get
                Return _showMax
            End Get
            Set(ByVal v As Integer)
                Put(_showMax, v)
            End Set
        End Property
        ''' <summary>The step between the ruler's numbers.</summary>
        Public Property ShowIncrement As Integer
            Get
                Return _showIncrement
            End Get
            Set(ByVal v As Integer)
                Put(_showIncrement, v)
            End Set
        End Property

        Private _tipPosition As enumTipsPosition = enumTipsPosition.ShowDecide
        Private _tipAdvanced As Boolean
        Private _tipBack As Color = SystemColors.Info, _tipBorder As Color = SystemColors.ControlDark, _tipFore As Color = SystemColors.InfoText
        Private _tipFont As Font = Control.DefaultFont
        Private _tipDistance As Integer = 10
        Public Property ToolTipPosition As enumTipsPosition
            Get
                Return _tipPosition
            End Get
            Set(ByVal v As enumTipsPosition)
                Put(_tipPosition, v)
            End Set
        End Property
        ''' <summary>True: the value tip is the advanced one (its own colours, font and border).</summary>
        Public Property ToolTipAdvanced As Boolean
            Get
                Return _tipAdvanced
            End Get
            Set(ByVal v As Boolean)
                Put(_tipAdvanced, v)
            End Set
        End Property
        Public Property ToolTipAdvancedBackColor As Color
            Get
                Return _tipBack
            End Get
            Set(ByVal v As Color)
                Put(_tipBack, v)
            End Set
        End Property
        Public Property ToolTipAdvancedBorderColor As Color
            Get
                Return _tipBorder
            End Get
            Set(ByVal v As Color)
                Put(_tipBorder, v)
            End Set
        End Property
        Public Property ToolTipAdvancedForeColor As Color
            Get
                Return _tipFore
            End Get
            Set(ByVal v As Color)
                Put(_tipFore, v)
            End Set
        End Property
        Public Property ToolTipAdvancedFont As Font
            Get
                Return _tipFont
            End Get
            Set(ByVal v As Font)
                Put(_tipFont, v)
            End Set
        End Property
        Public Property ToolTipAdvancedBorderType As Dbi.enumBorderType
            Get
                Return _tipBorderType
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                Put(_tipBorderType, v)
            End Set
        End Property
        ''' <summary>The gap between the thumb and the value tip.</summary>
        Public Property ToolTipDistance As Integer
            Get
                Return _tipDistance
            End Get
            Set(ByVal v As Integer)
                Put(_tipDistance, v)
            End Set
        End Property

        ' ---- geometry ----
        Private Const EndGap As Integer = 14
        Private ReadOnly Property Vertical As Boolean
            Get
                Return _orientation = enumOrientation.Vertical
            End Get
        End Property

        ''' <summary>The pixel along the track (x, or y when vertical) of a value.</summary>
        Private Function PixelOf(ByVal v As Integer) As Integer
            Dim r As Rectangle = ClientRectangle
            Dim span As Integer = If(Vertical, r.Height, r.Width) - 2 * EndGap
            Dim frac As Double = If(_maximum = _minimum, 0.0, (v - _minimum) / CDbl(_maximum - _minimum))
            If Vertical Then Return r.Bottom - EndGap - CInt(frac * span)
            Return r.X + EndGap + CInt(frac * span)
        End Function

        Private Function ValueAt(ByVal p As Point) As Integer
            Dim r As Rectangle = ClientRectangle
            Dim span As Integer = Math.Max(1, If(Vertical, r.Height, r.Width) - 2 * EndGap)
            Dim frac As Double = If(Vertical, (r.Bottom - EndGap - p.Y) / CDbl(span), (p.X - r.X - EndGap) / CDbl(span))
            Return _minimum + CInt(Math.Round(frac * (_maximum - _minimum)))
        End Function

        ''' <summary>The centre of the thumb (before ThumbOffset).</summary>
        Private Function ThumbCentre() As Point
            Dim r As Rectangle = ClientRectangle
            If Vertical Then Return New Point(r.X + r.Width \ 2, PixelOf(_value))
            Return New Point(PixelOf(_value), r.Y + r.Height \ 2)
        End Function

        ' ---- the user's drag ----
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            _dragging = True
            Capture = True
            Value = ValueAt(e.Location)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _dragging Then Value = ValueAt(e.Location)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not _dragging Then Return
            _dragging = False
            Capture = False
            Invalidate()
        End Sub

        ' ---- painting ----
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim c As Point = ThumbCentre()
            Dim band As Rectangle = If(Vertical, New Rectangle(c.X - 5, r.Y + EndGap, 10, r.Height - 2 * EndGap), New Rectangle(r.X + EndGap, c.Y - 5, r.Width - 2 * EndGap, 10))
            If _trackType = enumTrackType.UserDrawn Then
                Dim area As Rectangle = If(Vertical, New Rectangle(r.X, band.Y, r.Width, band.Height), New Rectangle(band.X, r.Y, band.Width, r.Height))
                RaiseEvent UserDrawnTrack(Me, New UserDrawnTrackEventArgs(g, area))
            ElseIf _trackImage IsNot Nothing Then
                Dim area As Rectangle = If(Vertical, New Rectangle(r.X + 2, band.Y, r.Width - 4, band.Height), New Rectangle(band.X, r.Y + 2, band.Width, r.Height - 4))
                DrawMasked(g, _trackImage, area, _maskColor)
                DrawBorder(g, area, "regular", _borderColor) ' shows where the picture lies
            Else
                Dim fill As String = If(_trackType = enumTrackType.ColorGradient AndAlso _innerFillType = Dbi.enumFillType.Solid, If(Vertical, "vertical", "horizontal"), _innerFillType.ToString())
                FillBack(g, band, _innerColor, _innerColorTo, fill)
                Dim bar As Rectangle = If(Vertical, New Rectangle(band.X + 3, c.Y, 4, band.Bottom - c.Y), New Rectangle(band.X, band.Y + 3, c.X - band.X, 4))
                FillBack(g, bar, _barColor, Color.Empty, "solid")
                DrawBorder(g, band, _innerBorder.ToString(), _borderColor)
                If _trackType = enumTrackType.Ruler OrElse _trackType = enumTrackType.Marks Then PaintTicks(g, band)
            End If
            PaintThumb(g, New Point(c.X + _thumbOffset.X, c.Y + _thumbOffset.Y))
            PaintTip(g, c)
            DrawBorder(g, r, _outerBorder.ToString(), _borderColor)
        End Sub

        Private Sub PaintTicks(ByVal g As Graphics, ByVal band As Rectangle)
            Dim range As Integer = _maximum - _minimum
            If range <= 0 Then Return
            Dim stepBy As Integer = Math.Max(1, _showIncrement)
            While range \ stepBy > 50
                stepBy *= 2
            End While
            Dim lastLabel As Integer = -100000
            Using p As New Pen(If(_tickLineColor.IsEmpty, ForeColor, _tickLineColor)), b As New SolidBrush(ForeColor)
                For v As Integer = _minimum To _maximum Step stepBy
                    Dim at As Integer = PixelOf(v)
                    If Vertical Then
                        g.DrawLine(p, band.Right + 2, at, band.Right + 6, at)
                    Else
                        g.DrawLine(p, at, band.Bottom + 2, at, band.Bottom + 6)
                    End If
                    If _trackType = enumTrackType.Ruler AndAlso Math.Abs(at - lastLabel) >= 22 Then
                        Dim s As String = v.ToString()
                        Dim sz As SizeF = g.MeasureString(s, Font)
                        If Vertical Then
                            g.DrawString(s, Font, b, band.Right + 8, at - sz.Height / 2)
                        Else
                            g.DrawString(s, Font, b, at - sz.Width / 2, band.Bottom + 6)
                        End If
                        lastLabel = at
                    End If
                Next
            End Using
        End Sub

        Private Sub PaintThumb(ByVal g As Graphics, ByVal c As Point)
            If _thumbStyle = enumThumbStyle.UserDrawn Then
                RaiseEvent UserDrawnThumb(Me, New UserDrawnThumbEventArgs(g, New Rectangle(c.X - 5, c.Y - 5, 10, 10)))
                Return
            End If
            If _thumbImage IsNot Nothing Then
                Dim w As Integer = Math.Min(_thumbImage.Width, Width), h As Integer = Math.Min(_thumbImage.Height, Height)
                Dim area As New Rectangle(c.X - w \ 2, c.Y - h \ 2, w, h)
                DrawMasked(g, _thumbImage, area, _maskColor)
                DrawBorder(g, area, "regular", _barColor)
                Return
            End If
            ' along the track the thumb is 12 wide; across it 22 long, pointed at one end for Down/Up
            Dim a As Integer = 6, l As Integer = 11
            Dim pts As Point()
            Dim pointTo As Integer = 0 ' +1 points down (right when vertical), -1 up (left)
            If _thumbStyle = enumThumbStyle.Down OrElse _thumbStyle = enumThumbStyle.ThumbPointyBottom Then pointTo = 1
            If _thumbStyle = enumThumbStyle.Up Then pointTo = -1
            If Vertical Then
                pts = {New Point(c.X - l, c.Y - a), New Point(c.X + l, c.Y - a), New Point(c.X + l, c.Y + a), New Point(c.X - l, c.Y + a)}
                If pointTo = 1 Then pts = {New Point(c.X - l, c.Y - a), New Point(c.X + l - a, c.Y - a), New Point(c.X + l, c.Y), New Point(c.X + l - a, c.Y + a), New Point(c.X - l, c.Y + a)}
                If pointTo = -1 Then pts = {New Point(c.X + l, c.Y - a), New Point(c.X - l + a, c.Y - a), New Point(c.X - l, c.Y), New Point(c.X - l + a, c.Y + a), New Point(c.X + l, c.Y + a)}
            Else
                pts = {New Point(c.X - a, c.Y - l), New Point(c.X + a, c.Y - l), New Point(c.X + a, c.Y + l), New Point(c.X - a, c.Y + l)}
                If pointTo = 1 Then pts = {New Point(c.X - a, c.Y - l), New Point(c.X + a, c.Y - l), New Point(c.X + a, c.Y + l - a), New Point(c.X, c.Y + l), New Point(c.X - a, c.Y + l - a)}
                If pointTo = -1 Then pts = {New Point(c.X - a, c.Y + l), New Point(c.X + a, c.Y + l), New Point(c.X + a, c.Y - l + a), New Point(c.X, c.Y - l), New Point(c.X - a, c.Y - l + a)}
            End If
            Using b As New SolidBrush(SystemColors.ControlLightLight), p As New Pen(_barColor)
                g.FillPolygon(b, pts)
                g.DrawPolygon(p, pts)
            End Using
        End Sub

        ''' <summary>Paints the value tip where the position asks for it (ShowAdvanced always, the others
        ''' while dragging).</summary>
        Private Sub PaintTip(ByVal g As Graphics, ByVal c As Point)
            If _tipPosition = enumTipsPosition.ttpNone Then Return
            If Not (_dragging OrElse _tipPosition = enumTipsPosition.ShowAdvanced) Then Return
            Dim text As String = _value.ToString()
            Dim advanced As Boolean = _tipAdvanced OrElse _tipPosition = enumTipsPosition.ShowAdvanced
            Dim font As Font = If(advanced, _tipFont, Me.Font)
            Dim sz As Size = Size.Ceiling(g.MeasureString(text, font)) + New Size(6, 4)
            Dim back As Color = If(advanced, _tipBack, SystemColors.Info)
            If advanced Then
                Dim before As New BeforeAdvancedTipEventArgs(sz, back)
                RaiseEvent BeforeAdvancedTip(Me, before)
                sz = before.Size : back = before.BackColor
            End If
            Dim d As Integer = Math.Min(_tipDistance, 12)
            Dim at As Point
            Select Case _tipPosition
                Case enumTipsPosition.ttpBottom : at = New Point(c.X - sz.Width \ 2, c.Y + d)
                Case enumTipsPosition.ttpLeft : at = New Point(c.X - d - sz.Width, c.Y - sz.Height \ 2)
                Case enumTipsPosition.ttpRight : at = New Point(c.X + d, c.Y - sz.Height \ 2)
                Case Else : at = If(Vertical, New Point(c.X - d - sz.Width, c.Y - sz.Height \ 2), New Point(c.X - sz.Width \ 2, c.Y - d - sz.Height))
            End Select
            ' kept inside the control
            at.X = Math.Max(0, Math.Min(Width - sz.Width, at.X))
            at.Y = Math.Max(0, Math.Min(Height - sz.Height, at.Y))
            Dim rect As New Rectangle(at, sz)
            If advanced Then
                Dim args As New UserDrawnAdvancedTipEventArgs(g, rect, text)
                RaiseEvent UserDrawnAdvancedTip(Me, args)
                If Not args.PaintTip Then Return
            End If
            FillBack(g, rect, back, Color.Empty, "solid")
            DrawBorder(g, rect, If(advanced, _tipBorderType.ToString(), "regular"), If(advanced, _tipBorder, SystemColors.ControlDark))
            Using b As New SolidBrush(If(advanced, _tipFore, SystemColors.InfoText)), sf As StringFormat = Format(ContentAlignment.MiddleCenter)
                g.DrawString(text, font, b, rect, sf)
            End Using
        End Sub

    End Class

End Namespace
