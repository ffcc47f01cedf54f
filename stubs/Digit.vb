' Stand-in for the control suite that the parts import: its digital display (namespace Dbi.WinControl.Digit).
' It shows its Text as seven-segment digits (with '-', '.' and ':') on a plain background and border.
' Each paint raises UserDrawnCharacter per character, UserDrawnLineSegment per lit segment and
' UserDrawnSymbolSegment per dot; a handler that clears the Paint flag draws that piece itself.

Namespace Dbi.WinControl.Digit

    ''' <summary>The seven segments of a digit.</summary>
    Public Enum enumLineSegment
        Top = 0
        TopRight = 1
        BottomRight = 2
        Bottom = 3
        BottomLeft = 4
        TopLeft = 5
        Middle = 6
    End Enum

    ''' <summary>The dots of the symbols: the two of a colon and the decimal point.</summary>
    Public Enum enumSymbolSegment
        Colon1 = 0
        Colon2 = 1
        DecimalPoint = 2
    End Enum

    Public Class UserDrawnCharacterEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle, ByVal character As Char)
            Me.Graphics = g : Me.Rect = rect : Me.Character = character
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rect As Rectangle
        Public ReadOnly Property Character As Char
        Public Property PaintCharacter As Boolean = True
    End Class

    Public Class UserDrawnLineSegmentEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal segment As enumLineSegment, ByVal startPoint As Point, ByVal endPoint As Point)
            Me.Graphics = g : Me.LineSegment = segment : Me.StartPoint = startPoint : Me.EndPoint = endPoint
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property LineSegment As enumLineSegment
        Public ReadOnly Property StartPoint As Point
        Public ReadOnly Property EndPoint As Point
        Public Property PaintLineSegment As Boolean = True
    End Class

    Public Class UserDrawnSymbolSegmentEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal segment As enumSymbolSegment, ByVal rect As Rectangle)
            Me.Graphics = g : Me.SymbolSegment = segment : Me.Rect = rect
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property SymbolSegment As enumSymbolSegment
        Public ReadOnly Property Rect As Rectangle
        Public Property PaintSymbolSegment As Boolean = True
    End Class

    Public Class dbiDigit
        Inherits Control

        Public Event UserDrawnCharacter(ByVal sender As Object, ByVal e As UserDrawnCharacterEventArgs)
        Public Event UserDrawnLineSegment(ByVal sender As Object, ByVal e As UserDrawnLineSegmentEventArgs)
        Public Event UserDrawnSymbolSegment(ByVal sender As Object, ByVal e As UserDrawnSymbolSegmentEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Put(Of T)(ByRef field As T, ByVal value As T)
            field = value
            Invalidate()
        End Sub

        Private _digitWidth As Integer = 30, _lineWidth As Integer = 2
        ''' <summary>The width of one digit cell in pixels.</summary>
        Public Property DigitWidth As Integer
            Get
                Return _digitWidth
            End Get
            Set(ByVal v As Integer)
                Put(_digitWidth, Math.Max(4, v))
            End Set
        End Property
        ''' <summary>The thickness of the segments in pixels.</summary>
        Public Property LineWidth As Integer
            Get
                Return _lineWidth
            End Get
            Set(ByVal v As Integer)
                Put(_lineWidth, Math.Max(1, v))
            End Set
        End Property
        Private _backColorFrom, _backColorTo, _borderColor As Color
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
        Private _borderType As Dbi.enumBorderType = Dbi.enumBorderType.Rectangle
        Public Property BorderType As Dbi.enumBorderType
            Get
                Return _borderType
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                Put(_borderType, v)
            End Set
        End Property
        Private _textAlignment As HorizontalAlignment = HorizontalAlignment.Left
        Public Property TextAlignment As HorizontalAlignment
            Get
                Return _textAlignment
            End Get
            Set(ByVal v As HorizontalAlignment)
                Put(_textAlignment, v)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Private Function CellWidth(ByVal c As Char) As Integer
            Return If(c = ":"c OrElse c = "."c, Math.Max(6, _digitWidth \ 3), _digitWidth)
        End Function

        ' The lit segments of each digit: a bit per enumLineSegment (Top = bit 0 ... Middle = bit 6).
        Private Shared ReadOnly DigitSegments As Integer() = {&H3F, &H6, &H5B, &H4F, &H66, &H6D, &H7D, &H7, &H7F, &H6F}

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            Dim back As Color = If(_backColorFrom.IsEmpty, BackColor, _backColorFrom)
            FillBack(g, r, back, _backColorTo, If(_backColorTo.IsEmpty, "solid", "vertical"))
            Dim txt As String = If(Text, "")
            Dim total As Integer = 0
            For Each c As Char In txt
                total += CellWidth(c)
            Next
            Dim x As Integer = r.X + 6
            If _textAlignment = HorizontalAlignment.Right Then x = r.Right - 6 - total
            If _textAlignment = HorizontalAlignment.Center Then x = r.X + (r.Width - total) \ 2
            Dim cellTop As Integer = r.Y + 5, cellHeight As Integer = Math.Max(8, r.Height - 10)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each c As Char In txt
                Dim cell As New Rectangle(x, cellTop, CellWidth(c), cellHeight)
                Dim args As New UserDrawnCharacterEventArgs(g, cell, c)
                RaiseEvent UserDrawnCharacter(Me, args)
                If args.PaintCharacter Then PaintCharacter(g, cell, c)
                x += cell.Width
            Next
            DrawBorder(g, r, _borderType.ToString(), If(_borderColor.IsEmpty, ForeColor, _borderColor))
        End Sub

        Private Sub PaintCharacter(ByVal g As Graphics, ByVal cell As Rectangle, ByVal c As Char)
            If c = ":"c Then
                Dim d As Integer = Math.Max(2, _lineWidth + 1)
                Dim cx As Integer = cell.X + (cell.Width - d) \ 2
                PaintSymbol(g, enumSymbolSegment.Colon1, New Rectangle(cx, cell.Y + cell.Height \ 3 - d \ 2, d, d))
                PaintSymbol(g, enumSymbolSegment.Colon2, New Rectangle(cx, cell.Y + 2 * cell.Height \ 3 - d \ 2, d, d))
                Return
            End If
            If c = "."c Then
                Dim d As Integer = Math.Max(2, _lineWidth + 1)
                PaintSymbol(g, enumSymbolSegment.DecimalPoint, New Rectangle(cell.X + (cell.Width - d) \ 2, cell.Bottom - d, d, d))
                Return
            End If
            Dim bits As Integer = 0
            If Char.IsDigit(c) Then bits = DigitSegments(AscW(c) - AscW("0"c))
            If c = "-"c Then bits = 1 << enumLineSegment.Middle
            ' the corners of the digit inside its cell
            Dim pad As Integer = Math.Max(3, _lineWidth)
            Dim l As Integer = cell.X + pad, rt As Integer = cell.Right - pad
            Dim t As Integer = cell.Y + 1, b As Integer = cell.Bottom - 1, m As Integer = cell.Y + cell.Height \ 2
            Dim ends As Point()() = {
                New Point() {New Point(l, t), New Point(rt, t)},
                New Point() {New Point(rt, t), New Point(rt, m)},
                New Point() {New Point(rt, m), New Point(rt, b)},
                New Point() {New Point(l, b), New Point(rt, b)},
                New Point() {New Point(l, m), New Point(l, b)},
                New Point() {New Point(l, t), New Point(l, m)},
                New Point() {New Point(l, m), New Point(rt, m)}}
            Using p As New Pen(ForeColor, _lineWidth)
                For i As Integer = 0 To 6
                    If (bits And (1 << i)) = 0 Then Continue For
                    Dim args As New UserDrawnLineSegmentEventArgs(g, CType(i, enumLineSegment), ends(i)(0), ends(i)(1))
                    RaiseEvent UserDrawnLineSegment(Me, args)
                    If args.PaintLineSegment Then g.DrawLine(p, args.StartPoint, args.EndPoint)
                Next
            End Using
        End Sub

        Private Sub PaintSymbol(ByVal g As Graphics, ByVal segment As enumSymbolSegment, ByVal rect As Rectangle)
            Dim args As New UserDrawnSymbolSegmentEventArgs(g, segment, rect)
            RaiseEvent UserDrawnSymbolSegment(Me, args)
            If args.PaintSymbolSegment Then
                Using b As New SolidBrush(ForeColor)
                    g.FillRectangle(b, rect)
                End Using
            End If
        End Sub

    End Class

End Namespace
