' Stand-in for the control suite that the parts import: its meter (namespace Dbi.WinControl.Meter).
' It keeps what is set (Value also past Maximum) and paints it plainly: a circular arc meter for the
' Percent style, or a bar (Regular, Blocks, Bar) across or up the control, or the "after" image drawn over
' the "before" image up to the value; then the text (percent or Text), which UserDrawnText may replace.

Imports System.ComponentModel

Namespace Dbi.WinControl.Meter

    ''' <summary>
    ''' Every property setter goes through Put, which stores the value and invalidates the control,
    ''' so any change leads to a full repaint built from the fields alone. OnPaint picks the circle
    ''' or the bar-and-image path by DisplayStyle, and both scale the filled part by Percent clamped
    ''' to 0..1 through Fraction. It then raises UserDrawnText with the computed text and draws
    ''' whatever text the handler leaves, drawing nothing when that is empty. Text sits centred in
    ''' the centre disc for the Percent style, and in the whole client area with TextAlign
    ''' otherwise.
    ''' </summary>
    Public Enum enumDisplayStyle
        Regular = 0
        Blocks = 1
        Bar = 2
        Percent = 3
    End Enum

    Public Enum enumTextType
        None = 0
        Percentage = 1
        Text = 2
    End Enum

    Public Enum enumOrientation
        Horizontal = 0
        Vertical = 1
    End Enum

    Public Enum enumCircleSize
        Small = 0
        Medium = 1
        Large = 2
    End Enum

    Public Enum enumBrushType
        Solid = 0
        Shape = 1
    End Enum

    ''' <summary>Raised before the meter draws its text: Text may be replaced.</summary>
    Public Class UserDrawnTextEventArgs
        Inherits EventArgs
        Public Sub New(ByVal percent As Integer, ByVal text As String)
            Me.Percent = percent : Me.Text = text
        End Sub
        Public ReadOnly Property Percent As Integer
        Public Property Text As String
    End Class

    Public Class dbiMeter
        Inherits Control

        Public Event UserDrawnText(ByVal sender As Object, ByVal e As UserDrawnTextEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Put(Of T)(ByRef field As T, ByVal value As T)
            field = value
            Invalidate()
        End Sub

        Private _value, _minimum As Integer, _maximum As Integer = 100
        ''' <summary>The value as set; it may lie past Maximum (the bar then shows full).</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal v As Integer)
                Put(_value, v)
            End Set
        End Property
        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(ByVal v As Integer)
                Put(_minimum, v)
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(ByVal v As Integer)
                Put(_maximum, v)
            End Set
        End Property

        ''' <summary>Where the value lies in Minimum..Maximum, in whole percent (not limited to 0..100).</summary>
        Private ReadOnly Property Percent As Integer
            Get
                If _maximum = _minimum Then Return 0
                Return CInt(Math.Floor((_value - _minimum) * 100.0 / (_maximum - _minimum)))
            End Get
        End Property

        Private _style As enumDisplayStyle = enumDisplayStyle.Regular
        Public Property DisplayStyle As enumDisplayStyle
            Get
                Return _style
            End Get
            Set(ByVal v As enumDisplayStyle)
                Put(_style, v)
            End Set
        End Property
        Private _textType As enumTextType = enumTextType.Percentage
        Public Property TextType As enumTextType
            Get
                Return _textType
            End Get
            Set(ByVal v As enumTextType)
                Put(_textType, v)
            End Set
        End Property
        Private _displayText As Boolean = True
        Public Property DisplayText As Boolean
            Get
                Return _displayText
            End Get
            Set(ByVal v As Boolean)
                Put(_displayText, v)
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
        Private _textAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property TextAlign As ContentAlignment
            Get
                Return _textAlign
            End Get
            Set(ByVal v As ContentAlignment)
                Put(_textAlign, v)
            End Set
        End Property
        Private _borderType As Dbi.enumBorderType = Dbi.enumBorderType.Rectangle
        Public Property BorderType As Dbi.enumBorderType
            Get
                Return _borderType
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                Put(_borderType, v)
            End Set
        End Property
        Private _fillType, _blockFillType, _changeFillType As Dbi.enumFillType
        Public Property FillType As Dbi.enumFillType
            Get
                Return _fillType
            End Get
            Set(ByVal v As Dbi.enumFillType)
                Put(_fillType, v)
            End Set
        End Property
        Public Property BlockFillType As Dbi.enumFillType
            Get
                Return _blockFillType
            End Get
            Set(ByVal v As Dbi.enumFillType)
                Put(_blockFillType, v)
            End Set
        End Property
        Public Property ChangeFillType As Dbi.enumFillType
            Get
                Return _changeFillType
            End Get
            Set(ByVal v As Dbi.enumFillType)
                Put(_changeFillType, v)
            End Set
        End Property
        Private _changeValue As Integer
        ''' <summary>From this value on the bar takes ChangeColor (0: never).</summary>
        Public Property ChangeValue As Integer
            Get
                Return _changeValue
            End Get
            Set(ByVal v As Integer)
                Put(_changeValue, v)
            End Set
        End Property

        Private _backColorFrom, _backColorTo, _borderColor, _maskColor, _changeColor, _changeColorTo As Color
        Private _blockColor As Color = SystemColors.Highlight, _blockColorTo As Color = Color.Empty
        Public Property BackColorFrom As Color
            Get
                Return _backColorFrom
            End Get
            Set(ByVal v As Color)
                Put(_backColorFrom, v)
            End Set
        End Property
        Public Property BackColorTo As Color
            Get
                Return _backColorTo
            End Get
            Set(ByVal v As Color)
                Put(_backColorTo, v)
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal v As Color)
                Put(_borderColor, v)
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
        Public Property BlockColor As Color
            Get
                Return _blockColor
            End Get
            Set(ByVal v As Color)
                Put(_blockColor, v)
            End Set
        End Property
        Public Property BlockColorTo As Color
            Get
                Return _blockColorTo
            End Get
            Set(ByVal v As Color)
                Put(_blockColorTo, v)
            End Set
        End Property
        Public Property ChangeColor As Color
            Get
                Return _changeColor
            End Get
            Set(ByVal v As Color)
                Put(_changeColor, v)
            End Set
        End Property
        Public Property ChangeColorTo As Color
            Get
                Return _changeColorTo
            End Get
            Set(ByVal v As Color)
                Put(_changeColorTo, v)
            End Set
        End Property

        Private _imageBefore, _imageAfter, _centerBackImage As Image
        ''' <summary>The empty meter's picture; ImageAfter is drawn over it up to the value.</summary>
        Public Property ImageBefore As Image
            Get
                Return _imageBefore
            End Get
            Set(ByVal v As Image)
                Put(_imageBefore, v)
            End Set
        End Property
        Public Property ImageAfter As Image
            Get
                Return _imageAfter
            End Get
            Set(ByVal v As Image)
                Put(_imageAfter, v)
            End Set
        End Property

        Private _styleFile As String = ""
        ''' <summary>The name of a style file; it is kept, and an absent file is no error.</summary>
        Public Property StyleFile As String
            Get
                Return _styleFile
            End Get
            Set(ByVal v As String)
                Put(_styleFile, If(v, ""))
            End Set
        End Property

        ' ---- the circular meter (DisplayStyle Percent) ----
        Private _angleStart As Integer = 135, _angleEnd As Integer = 45, _circleMeterWidth As Integer = 10
        Private _circleBackColor As Color = SystemColors.Highlight
        Private _circleBorderColor, _centerBackColor, _centerBackColorTo, _centerBorderColor, _pathBackColor, _pathBorderColor As Color
        Private _centerCircleSize As enumCircleSize = enumCircleSize.Medium
        Private _centerBrushType As enumBrushType
        Private _centerRadialOffset As Point
        Private _openArcPath As Boolean
        Private _centerBorderWidth As Integer

        ''' <summary>Where the arc starts, in degrees clockwise from three o'clock.</summary>
        Public Property AngleStart As Integer
            Get
                Return _angleStart
            End Get
            Set(ByVal v As Integer)
                Put(_angleStart, v)
            End Set
        End Property
        ''' <summary>Where the arc ends; equal to AngleStart it is a full circle.</summary>
        Public Property AngleEnd As Integer
            Get
                Return _angleEnd
            End Get
            Set(ByVal v As Integer)
                Put(_angleEnd, v)
            End Set
        End Property
        Public Property CircleMeterWidth As Integer
            Get
                Return _circleMeterWidth
            End Get
            Set(ByVal v As Integer)
                Put(_circleMeterWidth, v)
            End Set
        End Property
        ''' <summary>The colour of the arc up to the value (its alpha is honoured).</summary>
        Public Property CircleBackColor As Color
            Get
                Return _circleBackColor
            End Get
            Set(ByVal v As Color)
                Put(_circleBackColor, v)
            End Set
        End Property
        Public Property CircleBorderColor As Color
            Get
                Return _circleBorderColor
            End Get
            Set(ByVal v As Color)
                Put(_circleBorderColor, v)
            End Set
        End Property
        Public Property CenterBackColor As Color
            Get
                Return _centerBackColor
            End Get
            Set(ByVal v As Color)
                Put(_centerBackColor, v)
            End Set
        End Property
        Public Property CenterBackColorTo As Color
            Get
                Return _centerBackColorTo
            End Get
            Set(ByVal v As Color)
                Put(_centerBackColorTo, v)
            End Set
        End Property
        Public Property CenterBorderColor As Color
            Get
                Return _centerBorderColor
            End Get
            Set(ByVal v As Color)
                Put(_centerBorderColor, v)
            End Set
        End Property
        Public Property CenterBorderWidth As Integer
            Get
                Return _centerBorderWidth
            End Get
            Set(ByVal v As Integer)
                Put(_centerBorderWidth, v)
            End Set
        End Property
        Public Property CenterCircleSize As enumCircleSize
            Get
                Return _centerCircleSize
            End Get
            Set(ByVal v As enumCircleSize)
                Put(_centerCircleSize, v)
            End Set
        End Property
        Public Property CenterBrushType As enumBrushType
            Get
                Return _centerBrushType
            End Get
            Set(ByVal v As enumBrushType)
                Put(_centerBrushType, v)
            End Set
        End Property
        Public Property CenterRadialOffset As Point
            Get
                Return _centerRadialOffset
            End Get
            Set(ByVal v As Point)
                Put(_centerRadialOffset, v)
            End Set
        End Property
        Public Property CenterBackImage As Image
            Get
                Return _centerBackImage
            End Get
            Set(ByVal v As Image)
                Put(_centerBackImage, v)
            End Set
        End Property
        ''' <summary>True: the path is drawn only along the arc, not round the whole circle.</summary>
        Public Property OpenArcPath As Boolean
            Get
                Return _openArcPath
            End Get
            Set(ByVal v As Boolean)
                Put(_openArcPath, v)
            End Set
        End Property
        Public Property PathBackColor As Color
            Get
                Return _pathBackColor
            End Get
            Set(ByVal v As Color)
                Put(_pathBackColor, v)
            End Set
        End Property
        Public Property PathBorderColor As Color
            Get
                Return _pathBorderColor
            End Get
            Set(ByVal v As Color)
                Put(_pathBorderColor, v)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        ''' <summary>The fraction of the meter that is full, 0 to 1.</summary>
        Private Function Fraction() As Double
            Return Math.Max(0.0, Math.Min(1.0, Percent / 100.0))
        End Function

        ''' <summary>The text the meter shows now (before UserDrawnText), or Nothing when it shows none.</summary>
        Private Function MeterText() As String
            If Not _displayText Then Return Nothing
            Select Case _textType
                Case enumTextType.Percentage : Return Percent.ToString() & "%"
                Case enumTextType.Text : Return Text
            End Select
            Return Nothing
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim textBounds As Rectangle = r
            If _style = enumDisplayStyle.Percent Then
                textBounds = PaintCircle(g, r)
            Else
                FillBack(g, r, If(_backColorFrom.IsEmpty, BackColor, _backColorFrom), _backColorTo, _fillType.ToString())
                Dim inner As Rectangle = Rectangle.Inflate(r, -3, -3)
                If _imageBefore IsNot Nothing OrElse _imageAfter IsNot Nothing Then
                    PaintImages(g, inner)
                Else
                    PaintBar(g, inner)
                End If
                DrawBorder(g, r, _borderType.ToString(), _borderColor)
            End If
            Dim s As String = MeterText()
            If s IsNot Nothing Then
                Dim args As New UserDrawnTextEventArgs(Percent, s)
                RaiseEvent UserDrawnText(Me, args)
                If Not String.IsNullOrEmpty(args.Text) Then
                    Using b As New SolidBrush(ForeColor), sf As StringFormat = Format(If(_style = enumDisplayStyle.Percent, ContentAlignment.MiddleCenter, _textAlign))
                        g.DrawString(args.Text, Font, b, textBounds, sf)
                    End Using
                End If
            End If
        End Sub

        Private Sub PaintBar(ByVal g As Graphics, ByVal inner As Rectangle)
            Dim vertical As Boolean = _orientation = enumOrientation.Vertical
            Dim track As Rectangle = inner
            If _style = enumDisplayStyle.Bar Then
                ' a narrower bar along the middle
                If vertical Then track = New Rectangle(inner.X + inner.Width \ 4, inner.Y, inner.Width \ 2, inner.Height) Else track = New Rectangle(inner.X, inner.Y + inner.Height \ 4, inner.Width, inner.Height \ 2)
            End If
            Dim full As Rectangle = FilledPart(track, vertical)
            Dim changed As Boolean = _changeValue > 0 AndAlso _value >= _changeValue AndAlso Not _changeColor.IsEmpty
            Dim c1 As Color = If(changed, _changeColor, _blockColor), c2 As Color = If(changed, _changeColorTo, _blockColorTo)
            Dim fill As String = If(changed, _changeFillType, _blockFillType).ToString()
            If _style = enumDisplayStyle.Blocks Then
                ' blocks of a fixed size with a gap between them
                Dim size As Integer = Math.Max(4, If(vertical, track.Width, track.Height) \ 2)
                Dim pos As Integer = 0, length As Integer = If(vertical, full.Height, full.Width)
                While pos + 2 < length
                    Dim n As Integer = Math.Min(size, length - pos)
                    Dim blk As Rectangle = If(vertical, New Rectangle(track.X, track.Bottom - pos - n, track.Width, n), New Rectangle(track.X + pos, track.Y, n, track.Height))
                    FillBack(g, blk, c1, c2, fill)
                    pos += size + 2
                End While
            Else
                FillBack(g, full, c1, c2, fill)
            End If
        End Sub

        Private Function FilledPart(ByVal track As Rectangle, ByVal vertical As Boolean) As Rectangle
            If vertical Then
                Dim h As Integer = CInt(track.Height * Fraction())
                Return New Rectangle(track.X, track.Bottom - h, track.Width, h)
            End If
            Return New Rectangle(track.X, track.Y, CInt(track.Width * Fraction()), track.Height)
        End Function

        Private Sub PaintImages(ByVal g As Graphics, ByVal inner As Rectangle)
            DrawMasked(g, _imageBefore, inner, _maskColor)
            If _imageAfter Is Nothing Then Return
            Dim full As Rectangle = FilledPart(inner, _orientation = enumOrientation.Vertical)
            Dim state = g.Save()
            g.SetClip(full)
            DrawMasked(g, _imageAfter, inner, _maskColor)
            g.Restore(state)
            ' the full part framed, so the value shows whatever the pictures are
            If full.Width > 1 AndAlso full.Height > 1 Then DrawBorder(g, full, "regular", _blockColor)
        End Sub

        ''' <summary>Paints the circular meter; returns the centre's bounds for the text.</summary>
        Private Function PaintCircle(ByVal g As Graphics, ByVal r As Rectangle) As Rectangle
            If Not _backColorFrom.IsEmpty Then FillBack(g, r, _backColorFrom, _backColorTo, _fillType.ToString())
            Dim side As Integer = Math.Min(r.Width, r.Height) - 8
            Dim w As Integer = Math.Max(1, _circleMeterWidth)
            Dim ring As New Rectangle(r.X + (r.Width - side) \ 2 + w \ 2, r.Y + (r.Height - side) \ 2 + w \ 2, side - w, side - w)
            Dim sweep As Single = CSng(((_angleEnd - _angleStart) Mod 360 + 360) Mod 360)
            If sweep = 0 Then sweep = 360
            Dim pathColor As Color = If(_pathBackColor.IsEmpty, Color.Gainsboro, _pathBackColor)
            Using p As New Pen(pathColor, w)
                If _openArcPath OrElse sweep = 360 Then g.DrawArc(p, ring, _angleStart, sweep) Else g.DrawEllipse(p, ring)
            End Using
            If Not _pathBorderColor.IsEmpty Then
                Using p As New Pen(_pathBorderColor)
                    g.DrawArc(p, Rectangle.Inflate(ring, w \ 2, w \ 2), _angleStart, sweep)
                    g.DrawArc(p, Rectangle.Inflate(ring, -w \ 2, -w \ 2), _angleStart, sweep)
                End Using
            End If
            Dim part As Single = CSng(sweep * Fraction())
            If part > 0 Then
                Using p As New Pen(_circleBackColor, w)
                    g.DrawArc(p, ring, _angleStart, part)
                End Using
            End If
            If Not _circleBorderColor.IsEmpty Then
                Using p As New Pen(_circleBorderColor)
                    g.DrawEllipse(p, Rectangle.Inflate(ring, w \ 2, w \ 2))
                End Using
            End If
            ' the centre disc
            Dim scale As Double = If(_centerCircleSize = enumCircleSize.Small, 0.55, If(_centerCircleSize = enumCircleSize.Large, 0.85, 0.7))
            Dim cs As Integer = CInt((side - 2 * w) * scale)
            Dim centre As New Rectangle(r.X + (r.Width - cs) \ 2, r.Y + (r.Height - cs) \ 2, cs, cs)
            If cs > 0 Then
                If Not _centerBackColor.IsEmpty Then
                    Using path As New Drawing2D.GraphicsPath()
                        path.AddEllipse(centre)
                        Dim st = g.Save()
                        g.SetClip(path)
                        FillBack(g, centre, _centerBackColor, _centerBackColorTo, If(_centerBrushType = enumBrushType.Solid, "solid", "vertical"))
                        g.Restore(st)
                    End Using
                End If
                If _centerBackImage IsNot Nothing Then DrawMasked(g, _centerBackImage, Rectangle.Inflate(centre, -cs \ 6, -cs \ 6), MaskColor)
                If Not _centerBorderColor.IsEmpty AndAlso _centerBorderWidth > 0 Then
                    Using p As New Pen(_centerBorderColor, _centerBorderWidth)
                        g.DrawEllipse(p, centre)
                    End Using
                End If
            End If
            Return centre
        End Function

    End Class

End Namespace
