' Stand-in for the control suite that the parts import: its drop-down date or time field (namespace
' Dbi.WinControl.DropDate). A text box shows the value formatted by the settings; typed text sets the value;
' an empty value shows an empty field. The drop button raises ClickDrop and, with AutoDrop, opens a month
' calendar; the spin buttons step the value (a day, or a minute for a time field).

Imports System.Globalization

Namespace Dbi.WinControl

    Public Enum enumVisualStyle
        vsXP = 0
    End Enum

End Namespace

Namespace Dbi.WinControl.DropDate

    Public Enum enumFormatType
        ftDate = 0
        ftTime = 1
    End Enum

    ''' <summary>How the month is written in a date: full name, short name or number.</summary>
    Public Enum enumMonthFormat
        mfCompleteMonth = 0
        mfAbbreviatedMonth = 1
        mfNumericMonth = 2
    End Enum

    ''' <summary>Look of a button of the field or of its calendar.</summary>
    <System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
    Public Class ButtonSettings
        Friend Owner As Control
        Private _back As Color = SystemColors.Control
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(ByVal v As Color)
                _back = v
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
        Public Property BackColorTo As Color
        Public Property OverColor As Color
        Public Property OverColorTo As Color
        Public Property ForeColor As Color = SystemColors.ControlText
        Public Property Font As Font
        Public Property ArrowType As Dbi.enumArrowType = Dbi.enumArrowType.arDown
        Public Property FillType As Dbi.enumFillType = Dbi.enumFillType.FillSolid
        Public Property VisualStyle As Dbi.WinControl.enumVisualStyle
        Public Property BorderType As Dbi.enumBorderType = Dbi.enumBorderType.btNone
        Public Property BorderDown As Dbi.enumBorderType = Dbi.enumBorderType.btNone
    End Class

    ''' <summary>Look of the drop-down calendar.</summary>
    <System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
    Public Class CalendarSettings
        Public Property BorderColor As Color
        Public Property HeaderLineColor As Color
        Public Property SelectedBackColor As Color = SystemColors.Highlight
        Public Property TitleBackColor As Color = SystemColors.ActiveCaption
        Public Property TitleHeight As Integer = 18
        Public Property TodayColor As Color = Color.Red
        Public Property TodayFormat As Dbi.enumTodayFormat
        Public Property WeekendColor As Color
        Public ReadOnly Property Button As New ButtonSettings()
    End Class

    Public Class dbiDropDate
        Inherits Control

        ''' <summary>Raised when the drop button is clicked.</summary>
        Public Event ClickDrop(ByVal sender As Object, ByVal e As EventArgs)

        Private ReadOnly _edit As New TextBox()
        Private _value As DateTime = DateTime.MinValue
        Private _popup As ToolStripDropDown

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            SetStyle(ControlStyles.Selectable, True)
            _edit.BorderStyle = Windows.Forms.BorderStyle.None
            Controls.Add(_edit)
            DropButton.Owner = Me
            SpinButton.Owner = Me
            AddHandler _edit.GotFocus, Sub(s, e) OnGotFocus(e)
            AddHandler _edit.Enter, Sub(s, e) If SelectOnFocus Then BeginInvokeSelectAll()
            AddHandler _edit.Validating, Sub(s, e) ApplyText(_edit.Text)
            AddHandler _edit.KeyDown, AddressOf EditKeyDown
            BackColor = SystemColors.Window
        End Sub

        Private Sub BeginInvokeSelectAll()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf _edit.SelectAll))
        End Sub

        Private Sub EditKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Enter : ApplyText(_edit.Text) : e.Handled = True
                Case Keys.Up : Spin(1) : e.Handled = True
                Case Keys.Down : Spin(-1) : e.Handled = True
            End Select
        End Sub

        ' ---- settings ----
        Public ReadOnly Property Calendar As New CalendarSettings()
        Public ReadOnly Property DropButton As New ButtonSettings()
        Public ReadOnly Property SpinButton As New ButtonSettings()
        Public Property AutoDrop As Boolean = True
        Public Property SelectOnFocus As Boolean

        Private _borderType As Dbi.enumBorderType = Dbi.enumBorderType.Solid
        Public Property BorderType As Dbi.enumBorderType
            Get
                Return _borderType
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                _borderType = v : Invalidate()
            End Set
        End Property
        Private _borderColor As Color = SystemColors.ControlDark
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal v As Color)
                _borderColor = v : Invalidate()
            End Set
        End Property

        Private _formatType As enumFormatType = enumFormatType.ftDate
        Public Property FormatType As enumFormatType
            Get
                Return _formatType
            End Get
            Set(ByVal v As enumFormatType)
                _formatType = v : ShowValue()
            End Set
        End Property
        Private _monthFormat As enumMonthFormat = enumMonthFormat.mfCompleteMonth
        Public Property MonthFormat As enumMonthFormat
            Get
                Return _monthFormat
            End Get
            Set(ByVal v As enumMonthFormat)
                _monthFormat = v : ShowValue()
            End Set
        End Property
        Private _includeDays, _includeSeconds, _includeAmPm, _militaryTime As Boolean
        Public Property IncludeDays As Boolean
            Get
                Return _includeDays
            End Get
            Set(ByVal v As Boolean)
                _includeDays = v : ShowValue()
            End Set
        End Property
        Public Property IncludeSeconds As Boolean
            Get
                Return _includeSeconds
            End Get
            Set(ByVal v As Boolean)
                _includeSeconds = v : ShowValue()
            End Set
        End Property
        Public Property IncludeAmPm As Boolean
            Get
                Return _includeAmPm
            End Get
            Set(ByVal v As Boolean)
                _includeAmPm = v : ShowValue()
            End Set
        End Property
        Public Property MilitaryTime As Boolean
            Get
                Return _militaryTime
            End Get
            Set(ByVal v As Boolean)
                _militaryTime = v : ShowValue()
            End Set
        End Property
        Private _dropVisible As Boolean = True, _spinVisible As Boolean = False
        Public Property DropVisible As Boolean
            Get
                Return _dropVisible
            End Get
            Set(ByVal v As Boolean)
                _dropVisible = v : LayoutEdit() : Invalidate()
            End Set
        End Property
        Public Property SpinVisible As Boolean
            Get
                Return _spinVisible
            End Get
            Set(ByVal v As Boolean)
                _spinVisible = v : LayoutEdit() : Invalidate()
            End Set
        End Property

        ''' <summary>The value; DateTime.MinValue (Nothing) leaves the field empty.</summary>
        Public Property [Date] As DateTime
            Get
                Return _value
            End Get
            Set(ByVal v As DateTime)
                _value = v : ShowValue()
            End Set
        End Property

        ''' <summary>The text shown; setting it parses the text into the value (a time keeps the date).</summary>
        <System.ComponentModel.Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return _edit.Text
            End Get
            Set(ByVal v As String)
                ApplyText(v)
            End Set
        End Property

        ''' <summary>The format string the settings give.</summary>
        Public Function FormatString() As String
            If FormatType = enumFormatType.ftTime Then
                Dim f As String = If(MilitaryTime, "HH:mm", "hh:mm")
                If IncludeSeconds Then f &= ":ss"
                If IncludeAmPm AndAlso Not MilitaryTime Then f &= " tt"
                Return f
            End If
            Dim m As String = If(MonthFormat = enumMonthFormat.mfNumericMonth, "MM/dd/yyyy", If(MonthFormat = enumMonthFormat.mfAbbreviatedMonth, "MMM d, yyyy", "MMMM d, yyyy"))
            Return If(IncludeDays, "dddd, " & m, m)
        End Function

        Private Sub ShowValue()
            _edit.Text = If(_value = DateTime.MinValue, "", _value.ToString(FormatString(), CultureInfo.InvariantCulture))
            MyBase.Text = _edit.Text
        End Sub

        Private Sub ApplyText(ByVal t As String)
            Dim d As DateTime
            If String.IsNullOrEmpty(t) OrElse t.Trim() = "" Then
                _value = DateTime.MinValue
            ElseIf DateTime.TryParse(t, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault, d) OrElse DateTime.TryParse(t, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault, d) Then
                If FormatType = enumFormatType.ftTime Then
                    Dim day As DateTime = If(_value = DateTime.MinValue, DateTime.Today, _value.Date)
                    _value = day.Add(d.TimeOfDay)
                Else
                    _value = d.Date.Add(If(_value = DateTime.MinValue, TimeSpan.Zero, _value.TimeOfDay))
                End If
            End If
            ShowValue()
        End Sub

        ''' <summary>The user clicks a spin button: up (+1) or down (-1).</summary>
        Public Sub Spin(ByVal direction As Integer)
            Dim v As DateTime = If(_value = DateTime.MinValue, If(FormatType = enumFormatType.ftTime, DateTime.Now, DateTime.Today), _value)
            [Date] = If(FormatType = enumFormatType.ftTime, v.AddMinutes(direction), v.AddDays(direction))
        End Sub

        ''' <summary>The user clicks the drop button.</summary>
        Public Sub PerformDrop()
            RaiseEvent ClickDrop(Me, EventArgs.Empty)
            If Not AutoDrop OrElse FormatType = enumFormatType.ftTime Then Return
            Dim cal As New MonthCalendar() With {.MaxSelectionCount = 1}
            If _value <> DateTime.MinValue Then cal.SetDate(_value)
            _popup = New ToolStripDropDown() With {.Padding = Padding.Empty}
            _popup.Items.Add(New ToolStripControlHost(cal) With {.Padding = Padding.Empty, .Margin = Padding.Empty})
            AddHandler cal.DateSelected, Sub(s, e)
                                             [Date] = e.Start.Date.Add(If(_value = DateTime.MinValue, TimeSpan.Zero, _value.TimeOfDay))
                                             _popup.Close()
                                         End Sub
            _popup.Show(Me, New Point(0, Height))
        End Sub

        ''' <summary>True while the month calendar of AutoDrop is open.</summary>
        Public ReadOnly Property IsDropped As Boolean
            Get
                Return _popup IsNot Nothing AndAlso _popup.Visible
            End Get
        End Property

        ' ---- layout, mouse and painting ----
        Private Function ButtonWidth() As Integer
            Return Math.Max(12, Height - 4)
        End Function
        Private Function DropRect() As Rectangle
            If Not DropVisible Then Return Rectangle.Empty
            Return New Rectangle(Width - 2 - ButtonWidth(), 2, ButtonWidth(), Height - 4)
        End Function
        Private Function SpinRect() As Rectangle
            If Not SpinVisible Then Return Rectangle.Empty
            Dim right As Integer = If(DropVisible, DropRect().X, Width - 2)
            Return New Rectangle(right - ButtonWidth() + 2, 2, ButtonWidth() - 2, Height - 4)
        End Function

        Private Sub LayoutEdit()
            Dim right As Integer = Width - 3
            If DropVisible Then right = DropRect().X - 1
            If SpinVisible Then right = SpinRect().X - 1
            _edit.Font = Font
            _edit.SetBounds(4, Math.Max(2, (Height - _edit.PreferredHeight) \ 2), Math.Max(4, right - 4), _edit.PreferredHeight)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e) : LayoutEdit()
        End Sub
        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e) : LayoutEdit()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If DropRect().Contains(e.Location) Then
                PerformDrop()
            ElseIf SpinRect().Contains(e.Location) Then
                Dim r As Rectangle = SpinRect()
                Spin(If(e.X < r.X + r.Width \ 2, -1, 1))
            Else
                _edit.Focus()
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            If Not _edit.Focused AndAlso _edit.CanFocus Then _edit.Focus() : Return
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            If DropVisible Then PaintButton(g, DropRect(), DropButton, 0)
            If SpinVisible Then
                Dim r As Rectangle = SpinRect()
                PaintButton(g, New Rectangle(r.X, r.Y, r.Width \ 2, r.Height), SpinButton, -1)
                PaintButton(g, New Rectangle(r.X + r.Width \ 2, r.Y, r.Width - r.Width \ 2, r.Height), SpinButton, 1)
            End If
            DrawBorder(g, ClientRectangle, BorderType.ToString(), BorderColor)
        End Sub

        Private Sub PaintButton(ByVal g As Graphics, ByVal r As Rectangle, ByVal b As ButtonSettings, ByVal dir As Integer)
            If r.Width <= 2 OrElse r.Height <= 2 Then Return
            FillBack(g, r, b.BackColor, b.BackColorTo, "Vertical")
            Dim cx As Integer = r.X + r.Width \ 2, cy As Integer = r.Y + r.Height \ 2, s As Integer = Math.Max(2, Math.Min(r.Width, r.Height) \ 4)
            Dim pts As Point()
            Select Case dir
                Case 0 : pts = {New Point(cx - s, cy - s \ 2), New Point(cx + s, cy - s \ 2), New Point(cx, cy + s \ 2 + 1)}
                Case -1 : pts = {New Point(cx + s \ 2, cy - s), New Point(cx + s \ 2, cy + s), New Point(cx - s \ 2, cy)}
                Case Else : pts = {New Point(cx - s \ 2, cy - s), New Point(cx - s \ 2, cy + s), New Point(cx + s \ 2, cy)}
            End Select
            Using br As New SolidBrush(b.ForeColor)
                g.FillPolygon(br, pts)
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _popup IsNot Nothing Then _popup.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
