' Stand-in for the control suite that the parts import: its calculator (namespace Dbi.WinControl.Calc).
' A display over a grid of buttons that computes: digits, + - * /, =, sqrt, %, 1/x, +/-, back space, clear,
' and up to two function keys whose work the form does (Function1/Function2). Each button press raises
' BeforeButtonProcessed first; painting raises UserDrawnButton and UserDrawnDisplayArea.

Imports System.Globalization

Namespace Dbi.WinControl.Calc

    Public Enum enumFunctionKeys
        None = 0
        One = 1
        Two = 2
        ''' <summary>Two function keys, as Two.</summary>
        Keys2 = 3
    End Enum

    Public Enum enumCalcButton
        d0 = 0
        d1 = 1
        d2 = 2
        d3 = 3
        d4 = 4
        d5 = 5
        d6 = 6
        d7 = 7
        d8 = 8
        d9 = 9
        [Decimal] = 10
        PlusMinus = 11
        Add = 12
        Subtract = 13
        Multiply = 14
        Divide = 15
        Equals = 16
        Clear = 17
        BackSpace = 18
        Sqrt = 19
        Percent = 20
        Inverse = 21
        Function1 = 22
        Function2 = 23
    End Enum

    Public Class BeforeButtonProcessedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal button As enumCalcButton, ByVal value As Double)
            CalculatorButton = button : Me.Value = value
        End Sub
        Public ReadOnly Property CalculatorButton As enumCalcButton
        ''' <summary>The value in the display before the button is processed.</summary>
        Public ReadOnly Property Value As Double
    End Class

    Public Class UserDrawnButtonEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal r As Rectangle, ByVal button As enumCalcButton)
            Graphics = g : Rect = r : CalculatorButton = button
        End Sub
        ''' <summary>False leaves out the calculator's own painting of the button.</summary>
        Public Property PaintButton As Boolean = True
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rect As Rectangle
        Public ReadOnly Property CalculatorButton As enumCalcButton
    End Class

    Public Class UserDrawnDisplayAreaEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal r As Rectangle, ByVal text As String)
            Graphics = g : Rect = r : Me.Text = text
        End Sub
        ''' <summary>False leaves out the calculator's own painting of the display.</summary>
        Public Property PaintDisplayArea As Boolean = True
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rect As Rectangle
        Public ReadOnly Property Text As String
    End Class

    Public Class dbiCalc
        Inherits Control

        Public Event FEquals(ByVal sender As Object, ByVal e As EventArgs)
        Public Event Function1(ByVal sender As Object, ByVal e As EventArgs)
        Public Event Function2(ByVal sender As Object, ByVal e As EventArgs)
        Public Event BeforeButtonProcessed(ByVal sender As Object, ByVal e As BeforeButtonProcessedEventArgs)
        Public Event UserDrawnButton(ByVal sender As Object, ByVal e As UserDrawnButtonEventArgs)
        Public Event UserDrawnDisplayArea(ByVal sender As Object, ByVal e As UserDrawnDisplayAreaEventArgs)

        Private _display As String = "0"
        Private _acc As Double
        Private _pending As enumCalcButton? = Nothing
        Private _newEntry As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
        End Sub

        ' ---- look (kept as set) ----
        Public Property BackColorFrom As Color
        Public Property BackColorTo As Color
        Public Property FillType As Dbi.enumFillType = Dbi.enumFillType.FillSolid
        Public Property BorderType As Dbi.enumBorderType = Dbi.enumBorderType.Solid
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property ButtonColor As Color = SystemColors.Control
        Public Property ButtonColorTo As Color
        Public Property ButtonFillType As Dbi.enumFillType = Dbi.enumFillType.FillSolid
        Public Property ButtonBorderColor As Color = SystemColors.ControlDark
        Public Property NumberColor As Color = Color.Blue
        Public Property ClearColor As Color = Color.Red
        Public Property DisplayBackColor As Color = Color.White
        Public Property DisplayTextColor As Color = Color.Black
        Public Property DisplayFont As Font

        Private _fk As enumFunctionKeys = enumFunctionKeys.None
        Public Property FunctionKeys As enumFunctionKeys
            Get
                Return _fk
            End Get
            Set(ByVal v As enumFunctionKeys)
                _fk = v : Invalidate()
            End Set
        End Property
        Private _fk1 As String = "F1", _fk2 As String = "F2"
        Public Property FncKeyText1 As String
            Get
                Return _fk1
            End Get
            Set(ByVal v As String)
                _fk1 = v : Invalidate()
            End Set
        End Property
        Public Property FncKeyText2 As String
            Get
                Return _fk2
            End Get
            Set(ByVal v As String)
                _fk2 = v : Invalidate()
            End Set
        End Property

        ''' <summary>How many function keys show (0, 1 or 2).</summary>
        Public ReadOnly Property FunctionKeyCount As Integer
            Get
                Select Case _fk
                    Case enumFunctionKeys.One : Return 1
                    Case enumFunctionKeys.Two, enumFunctionKeys.Keys2 : Return 2
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>The number in the display.</summary>
        Public Property Value As Double
            Get
                Dim d As Double
                Double.TryParse(_display, NumberStyles.Float, CultureInfo.InvariantCulture, d)
                Return d
            End Get
            Set(ByVal v As Double)
                ShowNumber(v) : _newEntry = True
            End Set
        End Property

        ''' <summary>The text in the display.</summary>
        Public ReadOnly Property DisplayText As String
            Get
                Return _display
            End Get
        End Property

        Private Sub ShowNumber(ByVal v As Double)
            If Double.IsNaN(v) OrElse Double.IsInfinity(v) Then
                _display = "E"
            Else
                _display = v.ToString("R", CultureInfo.InvariantCulture)
            End If
            Invalidate()
        End Sub

        ' ---- computing ----
        Private Shared Function Apply(ByVal op As enumCalcButton, ByVal a As Double, ByVal b As Double) As Double
            Select Case op
                Case enumCalcButton.Add : Return a + b
                Case enumCalcButton.Subtract : Return a - b
                Case enumCalcButton.Multiply : Return a * b
                Case enumCalcButton.Divide : Return a / b
            End Select
            Return b
        End Function

        ''' <summary>The user presses a calculator button.</summary>
        Public Sub PressButton(ByVal b As enumCalcButton)
            RaiseEvent BeforeButtonProcessed(Me, New BeforeButtonProcessedEventArgs(b, Value))
            Select Case b
                Case enumCalcButton.d0 To enumCalcButton.d9
                    Dim digit As String = CInt(b).ToString()
                    If _newEntry OrElse _display = "0" OrElse _display = "E" Then _display = digit Else _display &= digit
                    _newEntry = False
                Case enumCalcButton.Decimal
                    If _newEntry OrElse _display = "E" Then _display = "0" : _newEntry = False
                    If Not _display.Contains(".") Then _display &= "."
                Case enumCalcButton.PlusMinus
                    If _display <> "0" AndAlso _display <> "E" Then _display = If(_display.StartsWith("-"), _display.Substring(1), "-" & _display)
                Case enumCalcButton.BackSpace
                    If Not _newEntry Then
                        _display = If(_display.Length > 1, _display.Substring(0, _display.Length - 1), "0")
                        If _display = "-" Then _display = "0"
                    End If
                Case enumCalcButton.Clear
                    _display = "0" : _acc = 0 : _pending = Nothing : _newEntry = True
                Case enumCalcButton.Add, enumCalcButton.Subtract, enumCalcButton.Multiply, enumCalcButton.Divide
                    If _pending.HasValue AndAlso Not _newEntry Then
                        _acc = Apply(_pending.Value, _acc, Value) : ShowNumber(_acc)
                    Else
                        _acc = Value
                    End If
                    _pending = b : _newEntry = True
                Case enumCalcButton.Equals
                    If _pending.HasValue Then ShowNumber(Apply(_pending.Value, _acc, Value))
                    _pending = Nothing : _newEntry = True
                    Invalidate()
                    RaiseEvent FEquals(Me, EventArgs.Empty)
                    Return
                Case enumCalcButton.Sqrt
                    ShowNumber(Math.Sqrt(Value)) : _newEntry = True
                Case enumCalcButton.Inverse
                    ShowNumber(1 / Value) : _newEntry = True
                Case enumCalcButton.Percent
                    ShowNumber(If(_pending.HasValue, _acc * Value / 100, Value / 100)) : _newEntry = True
                Case enumCalcButton.Function1
                    _newEntry = True
                    RaiseEvent Function1(Me, EventArgs.Empty)
                Case enumCalcButton.Function2
                    _newEntry = True
                    RaiseEvent Function2(Me, EventArgs.Empty)
            End Select
            Invalidate()
        End Sub

        ' ---- layout ----
        Private Shared ReadOnly Grid As enumCalcButton(,) = {
            {enumCalcButton.d7, enumCalcButton.d8, enumCalcButton.d9, enumCalcButton.Divide, enumCalcButton.Sqrt},
            {enumCalcButton.d4, enumCalcButton.d5, enumCalcButton.d6, enumCalcButton.Multiply, enumCalcButton.Percent},
            {enumCalcButton.d1, enumCalcButton.d2, enumCalcButton.d3, enumCalcButton.Subtract, enumCalcButton.Inverse},
            {enumCalcButton.d0, enumCalcButton.PlusMinus, enumCalcButton.Decimal, enumCalcButton.Add, enumCalcButton.Equals}}

        Private Function DisplayRect() As Rectangle
            Return New Rectangle(6, 6, Math.Max(1, Width - 12), Math.Max(16, Height \ 7))
        End Function

        ''' <summary>Each button shown with its rectangle: a top row (back space, clear, function keys), then the grid.</summary>
        Public Function ButtonRects() As List(Of KeyValuePair(Of enumCalcButton, Rectangle))
            Dim list As New List(Of KeyValuePair(Of enumCalcButton, Rectangle))
            Dim d As Rectangle = DisplayRect()
            Dim top As Integer = d.Bottom + 6
            Dim rowH As Integer = Math.Max(8, (Height - top - 6) \ 5)
            Dim colW As Integer = Math.Max(8, (Width - 12) \ 5)
            Dim first As New List(Of enumCalcButton) From {enumCalcButton.BackSpace, enumCalcButton.Clear}
            If FunctionKeyCount >= 1 Then first.Add(enumCalcButton.Function1)
            If FunctionKeyCount >= 2 Then first.Add(enumCalcButton.Function2)
            Dim w0 As Integer = (Width - 12) \ first.Count
            For i As Integer = 0 To first.Count - 1
                list.Add(New KeyValuePair(Of enumCalcButton, Rectangle)(first(i), New Rectangle(6 + i * w0 + 2, top + 2, w0 - 4, rowH - 4)))
            Next
            For r As Integer = 0 To 3
                For c As Integer = 0 To 4
                    list.Add(New KeyValuePair(Of enumCalcButton, Rectangle)(Grid(r, c), New Rectangle(6 + c * colW + 2, top + (r + 1) * rowH + 2, colW - 4, rowH - 4)))
                Next
            Next
            Return list
        End Function

        Private Function Caption(ByVal b As enumCalcButton) As String
            Select Case b
                Case enumCalcButton.d0 To enumCalcButton.d9 : Return CInt(b).ToString()
                Case enumCalcButton.Decimal : Return "."
                Case enumCalcButton.PlusMinus : Return "+/-"
                Case enumCalcButton.Add : Return "+"
                Case enumCalcButton.Subtract : Return "-"
                Case enumCalcButton.Multiply : Return "*"
                Case enumCalcButton.Divide : Return "/"
                Case enumCalcButton.Equals : Return "="
                Case enumCalcButton.Clear : Return "C"
                Case enumCalcButton.BackSpace : Return "Back"
                Case enumCalcButton.Sqrt : Return "sqrt"
                Case enumCalcButton.Percent : Return "%"
                Case enumCalcButton.Inverse : Return "1/x"
                Case enumCalcButton.Function1 : Return FncKeyText1
                Case enumCalcButton.Function2 : Return FncKeyText2
            End Select
            Return ""
        End Function

        ' ---- mouse and keys ----
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Left Then Return
            Focus()
            For Each kv As KeyValuePair(Of enumCalcButton, Rectangle) In ButtonRects()
                If kv.Value.Contains(e.Location) Then PressButton(kv.Key) : Return
            Next
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Return keyData = Keys.Enter OrElse keyData = Keys.Back OrElse keyData = Keys.Escape OrElse MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim c As Char = e.KeyChar
            If c >= "0"c AndAlso c <= "9"c Then
                PressButton(CType(AscW(c) - AscW("0"c), enumCalcButton))
            Else
                Select Case c
                    Case "+"c : PressButton(enumCalcButton.Add)
                    Case "-"c : PressButton(enumCalcButton.Subtract)
                    Case "*"c : PressButton(enumCalcButton.Multiply)
                    Case "/"c : PressButton(enumCalcButton.Divide)
                    Case "."c : PressButton(enumCalcButton.Decimal)
                    Case "%"c : PressButton(enumCalcButton.Percent)
                    Case "="c, ChrW(13) : PressButton(enumCalcButton.Equals)
                    Case ChrW(8) : PressButton(enumCalcButton.BackSpace)
                    Case ChrW(27) : PressButton(enumCalcButton.Clear)
                    Case Else : Return
                End Select
            End If
            e.Handled = True
        End Sub

        ' ---- painting ----
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(If(BackColor.A = 255, BackColor, SystemColors.Control))
            FillBack(g, ClientRectangle, If(BackColorFrom.IsEmpty, BackColor, BackColorFrom), BackColorTo, FillType.ToString())
            Dim d As Rectangle = DisplayRect()
            Dim da As New UserDrawnDisplayAreaEventArgs(g, d, _display)
            RaiseEvent UserDrawnDisplayArea(Me, da)
            If da.PaintDisplayArea Then
                FillBack(g, d, DisplayBackColor, Color.Empty, "Solid")
                DrawBorder(g, d, "Solid", BorderColor)
                Using b As New SolidBrush(DisplayTextColor), sf As StringFormat = Format(ContentAlignment.MiddleRight)
                    g.DrawString(_display, If(DisplayFont, Font), b, d, sf)
                End Using
            End If
            For Each kv As KeyValuePair(Of enumCalcButton, Rectangle) In ButtonRects()
                Dim a As New UserDrawnButtonEventArgs(g, kv.Value, kv.Key)
                RaiseEvent UserDrawnButton(Me, a)
                If Not a.PaintButton Then Continue For
                FillBack(g, kv.Value, ButtonColor, ButtonColorTo, ButtonFillType.ToString())
                DrawBorder(g, kv.Value, "Solid", ButtonBorderColor)
                Dim fore As Color = If(kv.Key <= enumCalcButton.d9, NumberColor, If(kv.Key = enumCalcButton.Clear OrElse kv.Key = enumCalcButton.BackSpace, ClearColor, ForeColor))
                Using b As New SolidBrush(fore), sf As StringFormat = Format(ContentAlignment.MiddleCenter)
                    g.DrawString(Caption(kv.Key), Font, b, kv.Value, sf)
                End Using
            Next
            DrawBorder(g, ClientRectangle, BorderType.ToString(), BorderColor)
        End Sub

    End Class

End Namespace
