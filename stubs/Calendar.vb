' Stand-in for the control suite that the parts import: its calendar (namespace Dbi.WinControl.Calendar),
' the day format (namespace Dbi) and the plain month/week grid that the calendar and the month control share
' (CalendarGridBase): layout, painting, hit testing, selection, printing and image files.
' The grid is plain: a title strip, weekday headers, an optional week column, day cells with their date,
' day format, selection and the appointments listed one a line, and an arrow on days that hold appointments.

Imports System.Collections.ObjectModel
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports Dbi.PIM

Namespace Dbi

    ''' <summary>A look (colours, font, text, image, enabled) given to the dates from Start to End.</summary>
    Public Class dbiDayFormat
        Public Sub New()
        End Sub
        Public Sub New(ByVal start As Date, ByVal [end] As Date)
            Me.Start = start : Me.End = [end]
        End Sub
        Public Property Start As Date
        Public Property [End] As Date
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorTo As Color = Color.Empty
        Public Property ForeColor As Color = Color.Black
        Public Property FillType As enumFillType = enumFillType.Solid
        Public Property Text As String = ""
        Public Property Font As Font
        ''' <summary>Index into the control's ImageList; -1 for none.</summary>
        Public Property Image As Integer = -1
        ''' <summary>False: the dates cannot be clicked.</summary>
        Public Property Enabled As Boolean = True
        Friend Function Covers(ByVal d As Date) As Boolean
            Return d.Date >= Start.Date AndAlso d.Date <= [End].Date
        End Function
    End Class

End Namespace

Namespace Dbi.WinControl.Calendar

    Public Enum enumControlStyle
        Standard = 0
        Office2003 = 1
        Office2007 = 2
        Custom = 3
    End Enum

    Public Enum AppointmentDetail
        Full = 0
        Preview = 1
    End Enum

    Public Enum enumViewType
        Monthly = 0
        Weekly = 1
    End Enum

    Public Enum enumArrowIndicator
        [Default] = 0
        Triangle = 1
        DailySummaryAppointments = 2
        All = 3
    End Enum

    Public Enum enumSelectedType
        [Date] = 0
        Day = 1
        TimeSpan = 2
    End Enum

    Public Enum enumGroupType
        None = 0
        Contact = 1
        Location = 2
        Task = 3
    End Enum

    Public Enum enumNavigationStyle
        Auto = 0
        Arrows = 1
    End Enum

    Public Enum enumImageType
        BMP = 0
        GIF = 1
        JPG = 2
    End Enum

    Public Class DateTimeCollection
        Inherits Collection(Of Date)
    End Class

    Public Class DayFormatCollection
        Inherits Collection(Of dbiDayFormat)
        Friend Owner As Control
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As dbiDayFormat)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class DateEventArgs
        Inherits EventArgs
        Public Sub New(ByVal d As Date)
            Me.Date = d
        End Sub
        Public ReadOnly Property [Date] As Date
    End Class

    Public Class ArrowIndicatorClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal d As Date, ByVal bounds As Rectangle)
            Me.Date = d : Me.Bounds = bounds
        End Sub
        Public ReadOnly Property [Date] As Date
        Public ReadOnly Property Bounds As Rectangle
    End Class

    Public Class AppointmentItemEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As dbiAppointmentItem)
            AppointmentItem = item
        End Sub
        Public ReadOnly Property AppointmentItem As dbiAppointmentItem
    End Class

    Public Class WeekSummaryClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal dateStart As Date, ByVal dateEnd As Date)
            Me.DateStart = dateStart : Me.DateEnd = dateEnd
        End Sub
        Public ReadOnly Property DateStart As Date
        Public ReadOnly Property DateEnd As Date
    End Class

    Public Class UserDrawnWeekSummaryEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle, ByVal d As Date, ByVal text As String)
            Graphics = g : Rectangle = rect : Me.Date = d : Me.Text = text
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rectangle As Rectangle
        ''' <summary>The first date of the week.</summary>
        Public ReadOnly Property [Date] As Date
        Public Property Text As String
        Public Property PaintBackground As Boolean = True
        Public Property PaintText As Boolean = True
    End Class

    ''' <summary>The plain grid shared by dbiCalendar and dbiMonth (layout, paint, hit test, selection, print).</summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public MustInherit Class CalendarGridBase
        Inherits Control

        ' ---- layout records ----
        Protected Class Cell
            Public Rect As Rectangle, D As Date, Enabled As Boolean = True, InRange As Boolean = True, Blank As Boolean
        End Class
        Protected Class ApptHit
            Public Rect As Rectangle, Item As dbiAppointmentItem, D As Date
        End Class
        Protected Class WeekHit
            Public Rect As Rectangle, D1 As Date, D2 As Date
        End Class
        Protected Class ButtonHit
            Public Rect As Rectangle, Action As Integer, Text As String
        End Class
        Protected Class TextBox
            Public Rect As Rectangle, Text As String, Bold As Boolean
        End Class
        Protected Class Layout
            Public Cells As New List(Of Cell), Appts As New List(Of ApptHit), Arrows As New List(Of Cell)
            Public Weeks As New List(Of WeekHit), Buttons As New List(Of ButtonHit), Titles As New List(Of TextBox)
            Public Headers As New List(Of TextBox)
        End Class

        Private ReadOnly _appts As New dbiAppointmentItems
        Private ReadOnly _dayFormats As New DayFormatCollection
        Protected ReadOnly Sel As Collection(Of Date)
        Private _date As Date = Date.Today
        Private _mode As Dbi.enumSelectedMode = Dbi.enumSelectedMode.Multiple
        Private _firstDraw As Boolean
        Private _layout As Layout
        Private _dragAnchor As Date, _dragging As Boolean, _dragChanged As Boolean, _lastOver As Date

        Public Event FirstDraw As EventHandler

        ''' <summary>The colour presets both controls' ControlStyle sets: 0 Standard, 1 Office2003, 2 Office2007; any other changes nothing.</summary>
        Protected Sub ApplyStylePreset(ByVal style As Integer)
            Select Case style
                Case 1
                    TitleBackColor = Color.FromArgb(158, 190, 245) : HeaderBackColor = Color.FromArgb(221, 236, 254) : SelectedBackColor = Color.FromArgb(255, 213, 140) : TodayBackColor = Color.FromArgb(251, 200, 79)
                Case 2
                    TitleBackColor = Color.FromArgb(191, 219, 255) : HeaderBackColor = Color.FromArgb(227, 239, 255) : SelectedBackColor = Color.FromArgb(255, 231, 162) : TodayBackColor = Color.FromArgb(255, 189, 105)
                Case 0
                    TitleBackColor = SystemColors.ControlLight : HeaderBackColor = SystemColors.Control : SelectedBackColor = Color.LightSteelBlue : TodayBackColor = Color.Orange
            End Select
            Invalidate()
        End Sub

        Protected MustOverride Function CreateDates() As Collection(Of Date)
        Protected MustOverride Sub BuildLayout(ByVal L As Layout, ByVal area As Rectangle)
        Protected MustOverride Sub RaiseAppointmentClick(ByVal item As dbiAppointmentItem, ByVal dbl As Boolean)
        Protected MustOverride Sub RaiseArrowClick(ByVal d As Date, ByVal bounds As Rectangle)
        Protected MustOverride Sub RaiseWeekClick(ByVal d1 As Date, ByVal d2 As Date)
        Protected MustOverride Sub RaiseDateChange(ByVal d As Date)
        Protected Overridable Sub RaiseDateClick(ByVal d As Date, ByVal button As MouseButtons)
        End Sub
        Protected Overridable Sub RaiseDateOver(ByVal d As Date)
        End Sub
        Protected MustOverride Sub RaiseUserDrawnWeek(ByVal g As Graphics, ByVal rect As Rectangle, ByVal d As Date, ByRef text As String, ByRef paintBack As Boolean, ByRef paintText As Boolean)
        Protected Overridable Sub DoButton(ByVal action As Integer)
        End Sub
        ''' <summary>The visible range, used for printing when the print range is unset.</summary>
        Protected MustOverride Function VisibleRange() As Date()
        Protected MustOverride Function ImageFormatOf() As ImageFormat
        Protected MustOverride Function DayFormatTextAlign() As ContentAlignment
        Protected Overridable Function ShowTimes() As Boolean
            Return True
        End Function

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            Sel = CreateDates()
            _dayFormats.Owner = Me
            AddHandler _appts.Changed, Sub() Invalidate()
            BackColor = Color.White
        End Sub

        ' ---- data ----
        Public ReadOnly Property Appointments As dbiAppointmentItems
            Get
                Return _appts
            End Get
        End Property

        Public ReadOnly Property DayFormats As DayFormatCollection
            Get
                Return _dayFormats
            End Get
        End Property

        ''' <summary>The current date; setting it selects it (unless selection is off).</summary>
        Public Property [Date] As Date
            Get
                Return _date
            End Get
            Set(ByVal value As Date)
                _date = value.Date
                If IsSelecting() Then SetSelection(New Date() {_date})
                Invalidate()
            End Set
        End Property

        Public Property SelectedMode As Dbi.enumSelectedMode
            Get
                Return _mode
            End Get
            Set(ByVal value As Dbi.enumSelectedMode)
                _mode = value
                If Not IsSelecting() Then
                    Sel.Clear()
                ElseIf Not IsMultiple() AndAlso Sel.Count > 1 Then
                    SetSelection(New Date() {_date})
                End If
                Invalidate()
            End Set
        End Property

        Protected Function IsSelecting() As Boolean
            Return _mode <> Dbi.enumSelectedMode.NoSelection AndAlso _mode <> Dbi.enumSelectedMode.None
        End Function
        Protected Function IsMultiple() As Boolean
            Return _mode = Dbi.enumSelectedMode.Multiple
        End Function

        ''' <summary>Replaces the selection with the dates (copied first, so the argument may be SelectedDates itself).</summary>
        Protected Sub SetSelection(ByVal dates As IEnumerable(Of Date))
            Dim copy As New List(Of Date)
            If dates IsNot Nothing Then
                For Each d As Date In dates
                    If Not copy.Contains(d.Date) Then copy.Add(d.Date)
                Next
            End If
            copy.Sort()
            Sel.Clear()
            If IsSelecting() Then
                For Each d As Date In copy
                    Sel.Add(d)
                Next
            End If
            Invalidate()
        End Sub

        Private _firstDay As DayOfWeek = DayOfWeek.Sunday
        Public Property FirstDayOfWeek As DayOfWeek
            Get
                Return _firstDay
            End Get
            Set(ByVal value As DayOfWeek)
                _firstDay = value : Invalidate()
            End Set
        End Property
        Public Property AppointmentDialog As Boolean = True
        Public Property ImageList As ImageList
        Public Property ImageAlign As ContentAlignment = ContentAlignment.TopLeft

        ' ---- looks (kept and used by the plain painting) ----
        Public Property AppointmentBackColor As Color = Color.LightYellow
        Public Property AppointmentBackColorTo As Color = Color.Empty
        Public Property AppointmentBorderColor As Color = Color.Gray
        Public Property AppointmentBorderType As Dbi.enumBorderType = Dbi.enumBorderType.Single
        Public Property AppointmentFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property AppointmentForeColor As Color = Color.Black
        Public Property AppointmentHeight As Integer = 18
        Public Property AppointmentMargin As Padding = New Padding(2, 0, 2, 1)
        Public Property BorderColor As Color = Color.Gray
        Public Property BackColorTo As Color = Color.Empty
        Public Property DateFont As Font
        Public Property DisabledColor As Color = Color.Gainsboro
        Public Property HeaderBackColor As Color = SystemColors.Control
        Public Property HeaderBackColorTo As Color = Color.Empty
        Public Property HeaderBorder As Dbi.enumBorderType = Dbi.enumBorderType.Single
        Public Property HeaderFont As Font
        Public Property HeaderForeColor As Color = Color.Black
        Public Property HeaderHeight As Integer = 20
        Public Property MonthEvenColor As Color = Color.White
        Public Property MonthOddColor As Color = Color.White
        Public Property SelectedBackColor As Color = Color.LightSteelBlue
        Public Property SelectedBackColorTo As Color = Color.Empty
        Public Property SelectedBorder As Dbi.enumBorderType = Dbi.enumBorderType.Single
        Public Property SelectedForeColor As Color = Color.Black
        Public Property TitleBackColor As Color = SystemColors.ControlLight
        Public Property TitleBackColorTo As Color = Color.Empty
        Public Property TitleBorder As Dbi.enumBorderType = Dbi.enumBorderType.Single
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
        Public Property TodayBackColor As Color = Color.Orange
        Public Property TodayBackColorTo As Color = Color.Empty
        Public Property TodayFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property TodayForeColor As Color = Color.Black
        Public Property TodayBorderColor As Color = Color.Orange
        Public Property PrintDateStart As Date = Date.Today
        Public Property PrintDateEnd As Date = Date.Today
        Public Property PrintPageTitleText As String = ""
        Public Property PrintPageSubTitleText As String = ""
        Public Property PrintPageTitleFont As Font = New Font("Arial", 14, FontStyle.Bold)
        Public Property PrintPageSubTitleFont As Font = New Font("Arial", 10)
        Public Property PrintPageFooterFont As Font = New Font("Arial", 8)

        Protected Overridable Function DateHeaderPx() As Integer
            Return 18
        End Function
        Protected Overridable Function WeekBack() As Color
            Return HeaderBackColor
        End Function
        Protected Overridable Function WeekFont() As Font
            Return Font
        End Function
        Protected Overridable Function WeekFore() As Color
            Return HeaderForeColor
        End Function

        ' ---- helpers for the derived layouts ----
        Protected Function WeekStart(ByVal d As Date) As Date
            Dim diff As Integer = (CInt(d.DayOfWeek) - CInt(FirstDayOfWeek) + 7) Mod 7
            Return d.Date.AddDays(-diff)
        End Function

        Protected Shared Function WeekNumber(ByVal d As Date) As Integer
            Return Globalization.CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, Globalization.CalendarWeekRule.FirstDay, DayOfWeek.Sunday)
        End Function

        Protected Function FormatAt(ByVal d As Date) As dbiDayFormat
            Dim found As dbiDayFormat = Nothing
            For Each f As dbiDayFormat In _dayFormats
                If f IsNot Nothing AndAlso f.Covers(d) Then found = f
            Next
            Return found
        End Function

        ''' <summary>Lays out a grid of rows x cols dates from firstDate in the area: weekday headers, optional week column, cells, appointment lines and arrows.</summary>
        Protected Sub LayoutGrid(ByVal L As Layout, ByVal area As Rectangle, ByVal firstDate As Date, ByVal rows As Integer, ByVal cols As Integer,
                                 ByVal showWeek As Boolean, ByVal weekWidth As Integer, ByVal filter As Func(Of dbiAppointmentItem, Boolean),
                                 ByVal inRange As Func(Of Date, Boolean), ByVal blankOutside As Boolean, ByVal disableWeekends As Boolean)
            rows = Math.Max(1, rows) : cols = Math.Max(1, cols)
            Dim hh As Integer = Math.Max(14, HeaderHeight)
            Dim wx As Integer = If(showWeek, weekWidth, 0)
            Dim cw As Double = (area.Width - wx) / cols
            Dim rh As Double = (area.Height - hh) / rows
            For c As Integer = 0 To cols - 1
                Dim r As New Rectangle(area.X + wx + CInt(c * cw), area.Y, CInt((c + 1) * cw) - CInt(c * cw), hh)
                L.Headers.Add(New TextBox With {.Rect = r, .Text = firstDate.AddDays(c).ToString("ddd")})
            Next
            Dim lineH As Integer = Math.Max(12, Math.Min(AppointmentHeight, 24))
            For r As Integer = 0 To rows - 1
                Dim y0 As Integer = area.Y + hh + CInt(r * rh), y1 As Integer = area.Y + hh + CInt((r + 1) * rh)
                Dim rowFirst As Date = firstDate.AddDays(r * cols)
                If showWeek Then L.Weeks.Add(New WeekHit With {.Rect = New Rectangle(area.X, y0, wx, y1 - y0), .D1 = rowFirst, .D2 = rowFirst.AddDays(cols - 1)})
                For c As Integer = 0 To cols - 1
                    Dim d As Date = rowFirst.AddDays(c)
                    Dim x0 As Integer = area.X + wx + CInt(c * cw), x1 As Integer = area.X + wx + CInt((c + 1) * cw)
                    Dim cell As New Cell With {.Rect = New Rectangle(x0, y0, x1 - x0, y1 - y0), .D = d, .InRange = inRange(d)}
                    cell.Blank = blankOutside AndAlso Not cell.InRange
                    Dim f As dbiDayFormat = FormatAt(d)
                    cell.Enabled = Not cell.Blank AndAlso (f Is Nothing OrElse f.Enabled) AndAlso
                        Not (disableWeekends AndAlso (d.DayOfWeek = DayOfWeek.Saturday OrElse d.DayOfWeek = DayOfWeek.Sunday))
                    L.Cells.Add(cell)
                    If cell.Blank Then Continue For
                    Dim items As New List(Of dbiAppointmentItem)
                    For Each a As dbiAppointmentItem In _appts
                        If a Is Nothing Then Continue For
                        If a.Start.Date <= d AndAlso (a.End.Date >= d OrElse a.Start.Date = d) AndAlso (filter Is Nothing OrElse filter(a)) Then items.Add(a)
                    Next
                    items.Sort(Function(p, q) p.Start.CompareTo(q.Start))
                    Dim top As Integer = cell.Rect.Y + Math.Max(DateHeaderPx(), AppointmentMargin.Top)
                    For Each a As dbiAppointmentItem In items
                        If top + lineH > cell.Rect.Bottom - AppointmentMargin.Bottom Then Exit For
                        L.Appts.Add(New ApptHit With {.Rect = New Rectangle(cell.Rect.X + AppointmentMargin.Left, top, cell.Rect.Width - AppointmentMargin.Horizontal - 12, lineH), .Item = a, .D = d})
                        top += lineH + 1
                    Next
                    If items.Count > 0 Then L.Arrows.Add(New Cell With {.Rect = New Rectangle(cell.Rect.Right - 12, cell.Rect.Bottom - 10, 10, 8), .D = d})
                Next
            Next
        End Sub

        Protected Function CurrentLayout() As Layout
            If _layout Is Nothing Then
                _layout = New Layout()
                BuildLayout(_layout, New Rectangle(0, 0, Math.Max(1, ClientSize.Width), Math.Max(1, ClientSize.Height)))
            End If
            Return _layout
        End Function

        Protected Overrides Sub OnInvalidated(ByVal e As InvalidateEventArgs)
            _layout = Nothing
            MyBase.OnInvalidated(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            _layout = Nothing
            MyBase.OnResize(e)
        End Sub

        ' ---- painting ----
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Not _firstDraw Then
                _firstDraw = True
                RaiseEvent FirstDraw(Me, EventArgs.Empty)
                _layout = Nothing
            End If
            _layout = Nothing
            PaintLayout(e.Graphics, CurrentLayout(), ClientRectangle, True)
            MyBase.OnPaint(e)
        End Sub

        Protected Sub PaintLayout(ByVal g As Graphics, ByVal L As Layout, ByVal bounds As Rectangle, ByVal live As Boolean)
            StandInPaint.FillBack(g, bounds, BackColor, BackColorTo, "Vertical")
            Dim f As Font = If(DateFont, Font)
            For Each t As TextBox In L.Titles
                StandInPaint.FillBack(g, t.Rect, TitleBackColor, TitleBackColorTo, "Vertical")
                StandInPaint.DrawBorder(g, t.Rect, TitleBorder.ToString(), BorderColor)
                Using tf As New Font(If(TitleFont, Font), FontStyle.Bold), b As New SolidBrush(TitleForeColor), sf As StringFormat = StandInPaint.Format(ContentAlignment.MiddleCenter)
                    g.DrawString(t.Text, tf, b, t.Rect, sf)
                End Using
            Next
            For Each bt As ButtonHit In L.Buttons
                Using b As New SolidBrush(TitleForeColor), sf As StringFormat = StandInPaint.Format(ContentAlignment.MiddleCenter)
                    g.DrawString(bt.Text, Font, b, bt.Rect, sf)
                End Using
            Next
            For Each h As TextBox In L.Headers
                StandInPaint.FillBack(g, h.Rect, HeaderBackColor, HeaderBackColorTo, "Vertical")
                StandInPaint.DrawBorder(g, h.Rect, HeaderBorder.ToString(), BorderColor)
                Using b As New SolidBrush(HeaderForeColor), sf As StringFormat = StandInPaint.Format(ContentAlignment.MiddleCenter)
                    g.DrawString(h.Text, If(HeaderFont, Font), b, h.Rect, sf)
                End Using
            Next
            For Each w As WeekHit In L.Weeks
                Dim text As String = CStr(WeekNumber(w.D1))
                Dim pb As Boolean = True, pt As Boolean = True
                If live Then RaiseUserDrawnWeek(g, w.Rect, w.D1, text, pb, pt)
                If pb Then StandInPaint.FillBack(g, w.Rect, WeekBack(), Color.Empty, "")
                If pt Then
                    Using b As New SolidBrush(WeekFore()), sf As StringFormat = StandInPaint.Format(ContentAlignment.TopLeft)
                        g.DrawString(text, WeekFont(), b, w.Rect, sf)
                    End Using
                End If
                StandInPaint.DrawBorder(g, w.Rect, "Single", BorderColor)
            Next
            For Each c As Cell In L.Cells
                If c.Blank Then
                    Using p As New Pen(BorderColor)
                        g.DrawRectangle(p, c.Rect.X, c.Rect.Y, c.Rect.Width - 1, c.Rect.Height - 1)
                    End Using
                    Continue For
                End If
                Dim back As Color = If(c.D.Month Mod 2 = 0, MonthEvenColor, MonthOddColor)
                If Not c.InRange OrElse Not c.Enabled Then back = DisabledColor
                StandInPaint.FillBack(g, c.Rect, back, Color.Empty, "")
                Dim fmt As dbiDayFormat = FormatAt(c.D)
                If fmt IsNot Nothing Then
                    StandInPaint.FillBack(g, c.Rect, fmt.BackColor, fmt.BackColorTo, fmt.FillType.ToString())
                    If fmt.Image >= 0 AndAlso ImageList IsNot Nothing AndAlso fmt.Image < ImageList.Images.Count Then
                        Dim ir As Rectangle = StandInPaint.Align(c.Rect, ImageList.ImageSize.Width, ImageList.ImageSize.Height, ImageAlign)
                        g.DrawImage(ImageList.Images(fmt.Image), ir)
                    End If
                    If Not String.IsNullOrEmpty(fmt.Text) Then
                        Using b As New SolidBrush(If(fmt.ForeColor.IsEmpty, ForeColor, fmt.ForeColor)), sf As StringFormat = StandInPaint.Format(DayFormatTextAlign())
                            g.DrawString(fmt.Text, If(fmt.Font, Font), b, c.Rect, sf)
                        End Using
                    End If
                End If
                If Sel.Contains(c.D) Then
                    If fmt Is Nothing Then StandInPaint.FillBack(g, c.Rect, SelectedBackColor, SelectedBackColorTo, "Vertical")
                    Using p As New Pen(SystemColors.Highlight, 2)
                        g.DrawRectangle(p, c.Rect.X + 1, c.Rect.Y + 1, c.Rect.Width - 3, c.Rect.Height - 3)
                    End Using
                End If
                Dim hdr As New Rectangle(c.Rect.X, c.Rect.Y, c.Rect.Width, Math.Min(DateHeaderPx(), c.Rect.Height))
                If c.D = Date.Today Then StandInPaint.FillBack(g, hdr, TodayBackColor, TodayBackColorTo, TodayFillType.ToString())
                Dim dtext As String = If(c.D.Day = 1, c.D.ToString("MMM d"), c.D.Day.ToString())
                Using b As New SolidBrush(If(c.D = Date.Today, TodayForeColor, ForeColor)), sf As StringFormat = StandInPaint.Format(ContentAlignment.MiddleRight)
                    g.DrawString(dtext, f, b, hdr, sf)
                End Using
                Using p As New Pen(BorderColor)
                    g.DrawRectangle(p, c.Rect.X, c.Rect.Y, c.Rect.Width - 1, c.Rect.Height - 1)
                End Using
            Next
            For Each a As ApptHit In L.Appts
                Dim back As Color = If(a.Item.BackColor.IsEmpty, AppointmentBackColor, a.Item.BackColor)
                StandInPaint.FillBack(g, a.Rect, back, AppointmentBackColorTo, AppointmentFillType.ToString())
                StandInPaint.DrawBorder(g, a.Rect, AppointmentBorderType.ToString(), AppointmentBorderColor)
                Dim txt As String = a.Item.Text
                If ShowTimes() AndAlso Not a.Item.AllDayEvent AndAlso a.Item.Start.Date = a.D Then txt = a.Item.Start.ToString("h:mm") & " " & txt
                Using b As New SolidBrush(If(a.Item.ForeColor.IsEmpty, AppointmentForeColor, a.Item.ForeColor)), sf As StringFormat = StandInPaint.Format(ContentAlignment.MiddleLeft)
                    sf.FormatFlags = StringFormatFlags.NoWrap : sf.Trimming = StringTrimming.EllipsisCharacter
                    g.DrawString(txt, If(a.Item.Font, Font), b, a.Rect, sf)
                End Using
            Next
            For Each ar As Cell In L.Arrows
                Dim r As Rectangle = ar.Rect
                g.FillPolygon(Brushes.DimGray, New Point() {New Point(r.X, r.Y), New Point(r.Right, r.Y), New Point(r.X + r.Width \ 2, r.Bottom)})
            Next
            StandInPaint.DrawBorder(g, bounds, "Single", BorderColor)
        End Sub

        ' ---- mouse ----
        Private Function CellAt(ByVal L As Layout, ByVal p As Point) As Cell
            For Each c As Cell In L.Cells
                If c.Rect.Contains(p) AndAlso Not c.Blank Then Return c
            Next
            Return Nothing
        End Function

        Private Function ApptAt(ByVal L As Layout, ByVal p As Point) As ApptHit
            For Each a As ApptHit In L.Appts
                If a.Rect.Contains(p) Then Return a
            Next
            Return Nothing
        End Function

        ''' <summary>The index into Appointments of the appointment drawn at the client point, or -1.</summary>
        Public Function AppointmentAt(ByVal x As Integer, ByVal y As Integer) As Integer
            Dim a As ApptHit = ApptAt(CurrentLayout(), New Point(x, y))
            If a Is Nothing Then Return -1
            Return _appts.IndexOf(a.Item)
        End Function

        ''' <summary>The client rectangle of the date's cell as last laid out (Empty when not shown).</summary>
        Public Function DateBounds(ByVal d As Date) As Rectangle
            For Each c As Cell In CurrentLayout().Cells
                If c.D = d.Date AndAlso Not c.Blank Then Return c.Rect
            Next
            Return Rectangle.Empty
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If CanFocus Then Focus()
            Dim L As Layout = CurrentLayout()
            Dim p As New Point(e.X, e.Y)
            For Each b As ButtonHit In L.Buttons
                If b.Rect.Contains(p) Then DoButton(b.Action) : Invalidate() : Return
            Next
            For Each w As WeekHit In L.Weeks
                If w.Rect.Contains(p) Then RaiseWeekClick(w.D1, w.D2) : Return
            Next
            For Each ar As Cell In L.Arrows
                If ar.Rect.Contains(p) Then RaiseArrowClick(ar.D, ar.Rect) : Return
            Next
            Dim a As ApptHit = ApptAt(L, p)
            If a IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                If e.Clicks >= 2 Then
                    RaiseAppointmentClick(a.Item, True)
                    If AppointmentDialog Then ShowAppointmentDialog(a.Item)
                    Return
                End If
                RaiseAppointmentClick(a.Item, False)
            End If
            Dim c As Cell = CellAt(L, p)
            If c Is Nothing OrElse Not c.Enabled Then Return
            If e.Button = MouseButtons.Left Then
                Dim mods As Keys = Control.ModifierKeys
                _date = c.D
                If IsMultiple() AndAlso (mods And Keys.Control) = Keys.Control Then
                    Dim l2 As New List(Of Date)(Sel)
                    If l2.Contains(c.D) Then l2.Remove(c.D) Else l2.Add(c.D)
                    SetSelection(l2)
                ElseIf IsMultiple() AndAlso (mods And Keys.Shift) = Keys.Shift AndAlso Sel.Count > 0 Then
                    SetSelection(Range(_dragAnchor, c.D))
                Else
                    SetSelection(New Date() {c.D})
                    _dragAnchor = c.D
                End If
                _dragging = IsMultiple() : _dragChanged = False : _lastOver = c.D
                RaiseDateChange(c.D)
            End If
            RaiseDateClick(c.D, e.Button)
        End Sub

        Private Shared Function Range(ByVal d1 As Date, ByVal d2 As Date) As List(Of Date)
            Dim l As New List(Of Date)
            Dim a As Date = If(d1 < d2, d1, d2), b As Date = If(d1 < d2, d2, d1)
            While a <= b
                l.Add(a) : a = a.AddDays(1)
            End While
            Return l
        End Function

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim c As Cell = CellAt(CurrentLayout(), New Point(e.X, e.Y))
            If c Is Nothing Then Return
            If _dragging AndAlso e.Button = MouseButtons.Left AndAlso c.Enabled AndAlso c.D <> _lastOver Then
                SetSelection(Range(_dragAnchor, c.D))
                _date = c.D : _dragChanged = True
            End If
            _lastOver = c.D
            RaiseDateOver(c.D)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If _dragging AndAlso _dragChanged Then
                _dragging = False : _dragChanged = False
                RaiseDateChange(_date)
            End If
            _dragging = False
        End Sub

        ''' <summary>The built-in detail window for a double-clicked appointment (AppointmentDialog = True).</summary>
        Protected Sub ShowAppointmentDialog(ByVal item As dbiAppointmentItem)
            Using f As New Form()
                f.Text = item.Text : f.FormBorderStyle = FormBorderStyle.FixedDialog : f.StartPosition = FormStartPosition.CenterParent
                f.ClientSize = New Size(320, 110) : f.MinimizeBox = False : f.MaximizeBox = False
                Dim lbl As New System.Windows.Forms.Label With {.Dock = DockStyle.Top, .Height = 70, .Padding = New Padding(8),
                    .Text = item.Text & vbCrLf & "From: " & item.Start.ToString("g") & vbCrLf & "To: " & item.End.ToString("g")}
                Dim ok As New System.Windows.Forms.Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(230, 78)}
                f.Controls.Add(ok) : f.Controls.Add(lbl) : f.AcceptButton = ok
                f.ShowDialog(Me)
            End Using
        End Sub

        ' ---- printing and image files ----
        Private Function PrintRange() As Date()
            Dim a As Date = PrintDateStart.Date, b As Date = PrintDateEnd.Date
            If a.Year < 1900 OrElse b.Year > 3000 OrElse b < a OrElse (b - a).TotalDays > 400 Then Return VisibleRange()
            Return New Date() {a, b}
        End Function

        ''' <summary>The grid of the printable dates, weeks from the print range, in the bounds (title and subtitle above when asked).</summary>
        Private Sub PaintRange(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal first As Date, ByVal last As Date, ByVal titles As Boolean, ByVal page As Integer)
            Dim top As Integer = bounds.Y
            If titles Then
                g.DrawString(PrintPageTitleText, PrintPageTitleFont, Brushes.Black, bounds.X, top)
                top += CInt(PrintPageTitleFont.GetHeight(g)) + 4
                g.DrawString(PrintPageSubTitleText, PrintPageSubTitleFont, Brushes.Black, bounds.X, top)
                top += CInt(PrintPageSubTitleFont.GetHeight(g)) + 8
                Dim fh As Integer = CInt(PrintPageFooterFont.GetHeight(g))
                g.DrawString("Page " & page & "   " & Date.Now.ToString("g"), PrintPageFooterFont, Brushes.Black, bounds.X, bounds.Bottom - fh)
                bounds = New Rectangle(bounds.X, top, bounds.Width, bounds.Bottom - fh - 4 - top)
            End If
            Dim ws As Date = WeekStart(first)
            Dim rows As Integer = CInt(Math.Ceiling(((last - ws).TotalDays + 1) / 7))
            Dim L As New Layout()
            Dim a0 As Date = first, a1 As Date = last
            LayoutGrid(L, bounds, ws, rows, 7, False, 0, Nothing, Function(d) d >= a0 AndAlso d <= a1, False, False)
            PaintLayout(g, L, bounds, False)
        End Sub

        Private Function MakeDocument() As PrintDocument
            Dim doc As New PrintDocument()
            Dim r As Date() = PrintRange()
            Dim pageStart As Date = r(0), pageNo As Integer = 0
            doc.DocumentName = If(PrintPageTitleText, "Calendar")
            AddHandler doc.BeginPrint, Sub()
                                           pageStart = r(0) : pageNo = 0
                                       End Sub
            AddHandler doc.PrintPage,
                Sub(s As Object, e As PrintPageEventArgs)
                    pageNo += 1
                    StandInPaint.PrintUnits(s, e.Graphics)
                    ' six weeks a page
                    Dim pageEnd As Date = WeekStart(pageStart).AddDays(41)
                    If pageEnd > r(1) Then pageEnd = r(1)
                    PaintRange(e.Graphics, e.MarginBounds, pageStart, pageEnd, True, pageNo)
                    pageStart = pageEnd.AddDays(1)
                    e.HasMorePages = pageStart <= r(1)
                End Sub
            Return doc
        End Function

        ''' <summary>Asks for a printer, then prints the print range.</summary>
        Public Sub Print()
            Using doc As PrintDocument = MakeDocument(), dlg As New PrintDialog()
                dlg.Document = doc : dlg.UseEXDialog = True
                If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
            End Using
        End Sub

        ''' <summary>Prints the print range on the printer the settings name.</summary>
        Public Sub Print(ByVal settings As PrinterSettings)
            Using doc As PrintDocument = MakeDocument()
                If settings IsNot Nothing Then doc.PrinterSettings = settings
                doc.Print()
            End Using
        End Sub

        ''' <summary>Asks for a printer, then shows the print preview.</summary>
        Public Sub PrintPreview()
            Using doc As PrintDocument = MakeDocument(), dlg As New PrintDialog()
                dlg.Document = doc : dlg.UseEXDialog = True
                If dlg.ShowDialog(Me) = DialogResult.OK Then ShowPreview(doc)
            End Using
        End Sub

        ''' <summary>Shows the print preview for the printer the settings name.</summary>
        Public Sub PrintPreview(ByVal settings As PrinterSettings)
            Using doc As PrintDocument = MakeDocument()
                If settings IsNot Nothing Then doc.PrinterSettings = settings
                ShowPreview(doc)
            End Using
        End Sub

        Private Sub ShowPreview(ByVal doc As PrintDocument)
            Using pv As New PrintPreviewDialog()
                pv.Document = doc : pv.Width = 800 : pv.Height = 600
                pv.ShowDialog(Me)
            End Using
        End Sub

        ''' <summary>Writes the calendar as an image file: 0,0 as shown; -1,-1 every printable date; else the top-left of it as shown, the size given.</summary>
        Public Sub CreateImage(ByVal fileName As String, ByVal width As Integer, ByVal height As Integer)
            Dim w As Integer = width, h As Integer = height
            Dim all As Boolean = width < 0 OrElse height < 0
            Dim r As Date() = PrintRange()
            If width = 0 OrElse height = 0 Then w = Math.Max(1, Me.Width) : h = Math.Max(1, Me.Height)
            If all Then
                w = Math.Max(200, Me.Width)
                h = Math.Max(1, HeaderHeight) + CInt(Math.Ceiling(((r(1) - WeekStart(r(0))).TotalDays + 1) / 7)) * 100
            End If
            Using bmp As New Bitmap(w, h), g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                If all Then
                    PaintRange(g, New Rectangle(0, 0, w, h), r(0), r(1), False, 1)
                Else
                    Dim L As New Layout(), shown As New Rectangle(0, 0, Math.Max(1, Me.Width), Math.Max(1, Me.Height))
                    BuildLayout(L, shown)
                    PaintLayout(g, L, shown, False)
                End If
                bmp.Save(fileName, ImageFormatOf())
            End Using
        End Sub

    End Class

    ''' <summary>The calendar: a month grid (DateRows weeks from DateStart to DateEnd) or a week, grouped by contact, location or task when asked.</summary>
    Public Class dbiCalendar
        Inherits CalendarGridBase

        Private _dateStart As Date = Date.Today.AddDays(1 - Date.Today.Day)
        Private _dateEnd As Date = _dateStart.AddMonths(1).AddDays(-1)
        Private _rows As Integer
        Private _view As enumViewType = enumViewType.Monthly
        Private _weekSummary As Boolean
        Private _group As enumGroupType = enumGroupType.None
        Private _calendars As Integer = 1
        Private _nav As enumNavigationStyle = enumNavigationStyle.Auto
        Private _groupOffset As Integer
        Private _detail As AppointmentDetail = AppointmentDetail.Full
        Private _style As enumControlStyle = enumControlStyle.Standard
        Private ReadOnly _contacts As New dbiContactItems
        Private ReadOnly _locations As New dbiLocationItems
        Private ReadOnly _tasks As New dbiTaskItems

        Public Event AppointmentClick(ByVal sender As Object, ByVal e As AppointmentItemEventArgs)
        Public Event AppointmentDoubleClick(ByVal sender As Object, ByVal e As AppointmentItemEventArgs)
        Public Event ArrowIndicatorClick(ByVal sender As Object, ByVal e As ArrowIndicatorClickEventArgs)
        Public Event WeekSummaryClick(ByVal sender As Object, ByVal e As WeekSummaryClickEventArgs)
        Public Event DateChange(ByVal sender As Object, ByVal e As DateEventArgs)
        Public Event DateClick(ByVal sender As Object, ByVal e As DateEventArgs)
        Public Event DateOver(ByVal sender As Object, ByVal e As DateEventArgs)
        Public Event UserDrawnWeekSummary(ByVal sender As Object, ByVal e As UserDrawnWeekSummaryEventArgs)

        Public Sub New()
            MyBase.New()
            AddHandler _contacts.Changed, Sub() Invalidate()
            AddHandler _locations.Changed, Sub() Invalidate()
            AddHandler _tasks.Changed, Sub() Invalidate()
        End Sub

        Protected Overrides Function CreateDates() As Collection(Of Date)
            Return New DateTimeCollection()
        End Function

        Public ReadOnly Property SelectedDates As DateTimeCollection
            Get
                Return DirectCast(Sel, DateTimeCollection)
            End Get
        End Property

        ''' <summary>Selects exactly the given dates (DateChange is not raised).</summary>
        Public Sub SelectDates(ByVal dates As DateTimeCollection)
            SetSelection(dates)
        End Sub

        Public ReadOnly Property Contacts As dbiContactItems
            Get
                Return _contacts
            End Get
        End Property
        Public ReadOnly Property Locations As dbiLocationItems
            Get
                Return _locations
            End Get
        End Property
        Public ReadOnly Property Tasks As dbiTaskItems
            Get
                Return _tasks
            End Get
        End Property

        Public Property DateStart As Date
            Get
                Return _dateStart
            End Get
            Set(ByVal value As Date)
                _dateStart = value : Invalidate()
            End Set
        End Property

        Public Property DateEnd As Date
            Get
                Return _dateEnd
            End Get
            Set(ByVal value As Date)
                _dateEnd = value : Invalidate()
            End Set
        End Property

        ''' <summary>Weeks shown in the monthly view; 0 (default) shows the weeks from DateStart to DateEnd.</summary>
        Public Property DateRows As Integer
            Get
                If _rows > 0 Then Return _rows
                Return RangeRows()
            End Get
            Set(ByVal value As Integer)
                _rows = Math.Max(0, value) : Invalidate()
            End Set
        End Property

        Private Function RangeRows() As Integer
            Dim last As Date = If(_dateEnd.Date < _dateStart.Date, _dateStart.Date, _dateEnd.Date)
            Return Math.Max(1, CInt(Math.Ceiling(((last - WeekStart(_dateStart.Date)).TotalDays + 1) / 7)))
        End Function

        Public Property ViewType As enumViewType
            Get
                Return _view
            End Get
            Set(ByVal value As enumViewType)
                _view = value : Invalidate()
            End Set
        End Property

        ''' <summary>The title's date pattern: d = day, M = month name, n = month number, Y = year.</summary>
        Public Property DateFormat As String = "M n/Y"

        Public Property WeekSummary As Boolean
            Get
                Return _weekSummary
            End Get
            Set(ByVal value As Boolean)
                _weekSummary = value : Invalidate()
            End Set
        End Property

        Public Property GroupType As enumGroupType
            Get
                Return _group
            End Get
            Set(ByVal value As enumGroupType)
                _group = value : _groupOffset = 0 : Invalidate()
            End Set
        End Property

        Public Property DisplayCalendars As Integer
            Get
                Return _calendars
            End Get
            Set(ByVal value As Integer)
                _calendars = Math.Max(1, value) : Invalidate()
            End Set
        End Property

        Public Property NavigationStyle As enumNavigationStyle
            Get
                Return _nav
            End Get
            Set(ByVal value As enumNavigationStyle)
                _nav = value : Invalidate()
            End Set
        End Property

        Public Property AppointmentDetail As AppointmentDetail
            Get
                Return _detail
            End Get
            Set(ByVal value As AppointmentDetail)
                _detail = value : Invalidate()
            End Set
        End Property

        ''' <summary>Preset colours for the title, headers, selection and today.</summary>
        Public Property ControlStyle As enumControlStyle
            Get
                Return _style
            End Get
            Set(ByVal value As enumControlStyle)
                _style = value
                ApplyStylePreset(CInt(value))
            End Set
        End Property

        Public Property ArrowIndicatorStyle As enumArrowIndicator = enumArrowIndicator.Default
        Public Property SelectedType As enumSelectedType = enumSelectedType.Day
        Public Property ImageType As enumImageType = enumImageType.BMP
        Public Property TextPosition As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property DisplayTitle As Boolean = True
        Public Property GroupWeekends As Boolean
        Public Property DateBottomLineColor As Color = Color.Gray
        Public Property DateBottomLineWidth As Integer = 1
        Public Property DateHeader As Boolean = True
        Public Property DateHeaderAlign As ContentAlignment = ContentAlignment.MiddleRight
        Public Property DateHeaderBackColor As Color = Color.Empty
        Public Property DateHeaderBackColorTo As Color = Color.Empty
        Public Property DateHeaderBorderColor As Color = Color.Gray
        Public Property DateHeaderFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property DateHeaderFont As Font
        Public Property DateHeaderForeColor As Color = Color.Black
        Public Property DateHeaderHeight As Integer = 18
        Public Property HeaderVertLineColor As Color = Color.Gray
        Public Property TodayHeaderBorderColor As Color = Color.Orange
        Public Property WeekSummaryBackColor As Color = SystemColors.Control
        Public Property WeekSummaryBackColorTo As Color = Color.Empty
        Public Property WeekSummaryBorderColor As Color = Color.Gray
        Public Property WeekSummaryFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property WeekSummaryFont As Font
        Public Property WeekSummaryForeColor As Color = Color.Black
        Public Property WeekSummaryWidth As Integer = 30

        Protected Overrides Function DateHeaderPx() As Integer
            Return Math.Max(14, Math.Min(DateHeaderHeight, 30))
        End Function
        Protected Overrides Function WeekBack() As Color
            Return WeekSummaryBackColor
        End Function
        Protected Overrides Function WeekFont() As Font
            Return If(WeekSummaryFont, Font)
        End Function
        Protected Overrides Function WeekFore() As Color
            Return WeekSummaryForeColor
        End Function
        Protected Overrides Function DayFormatTextAlign() As ContentAlignment
            Return TextPosition
        End Function
        Protected Overrides Function ShowTimes() As Boolean
            Return _detail = AppointmentDetail.Full
        End Function
        Protected Overrides Function ImageFormatOf() As ImageFormat
            Select Case ImageType
                Case enumImageType.GIF : Return ImageFormat.Gif
                Case enumImageType.JPG : Return ImageFormat.Jpeg
            End Select
            Return ImageFormat.Bmp
        End Function
        Protected Overrides Function VisibleRange() As Date()
            Return New Date() {_dateStart.Date, If(_dateEnd.Date < _dateStart.Date, _dateStart.Date, _dateEnd.Date)}
        End Function

        ''' <summary>The title text from DateFormat: d day, M month name, n month number, Y year (first and last date shown).</summary>
        Private Function TitleText(ByVal a As Date, ByVal b As Date) As String
            Dim fmt As Func(Of Date, String) =
                Function(d As Date)
                    Dim s As New System.Text.StringBuilder()
                    For Each ch As Char In If(DateFormat, "")
                        Select Case ch
                            Case "d"c : s.Append(d.Day)
                            Case "M"c : s.Append(d.ToString("MMMM"))
                            Case "n"c : s.Append(d.Month)
                            Case "Y"c : s.Append(d.Year)
                            Case Else : s.Append(ch)
                        End Select
                    Next
                    Return s.ToString()
                End Function
            Return fmt(a) & " - " & fmt(b)
        End Function

        ''' <summary>The group members (title and EntryID) for the group type.</summary>
        Private Function Members() As List(Of KeyValuePair(Of String, String))
            Dim l As New List(Of KeyValuePair(Of String, String))
            Select Case _group
                Case enumGroupType.Contact
                    For Each c As dbiContactItem In _contacts
                        Dim t As String = If(String.IsNullOrEmpty(c.Title), (c.FirstName & " " & c.LastName).Trim(), c.Title)
                        l.Add(New KeyValuePair(Of String, String)(t, c.EntryID))
                    Next
                Case enumGroupType.Location
                    For Each c As dbiLocationItem In _locations
                        l.Add(New KeyValuePair(Of String, String)(c.Title, c.EntryID))
                    Next
                Case enumGroupType.Task
                    For Each c As dbiTaskItem In _tasks
                        l.Add(New KeyValuePair(Of String, String)(c.Subject, c.EntryID))
                    Next
            End Select
            Return l
        End Function

        Private Function Matches(ByVal a As dbiAppointmentItem, ByVal id As String) As Boolean
            Select Case _group
                Case enumGroupType.Contact : Return String.Equals(a.ContactID, id, StringComparison.OrdinalIgnoreCase)
                Case enumGroupType.Location : Return String.Equals(a.LocationID, id, StringComparison.OrdinalIgnoreCase)
                Case enumGroupType.Task : Return String.Equals(a.TaskID, id, StringComparison.OrdinalIgnoreCase)
            End Select
            Return True
        End Function

        Protected Overrides Sub BuildLayout(ByVal L As Layout, ByVal area As Rectangle)
            Dim first As Date, rows As Integer, cols As Integer = 7
            Dim showWeek As Boolean = _weekSummary AndAlso _view = enumViewType.Monthly
            If _view = enumViewType.Weekly Then
                Dim focus As Date = If(Me.Date >= _dateStart.Date AndAlso Me.Date <= _dateEnd.Date, Me.Date, _dateStart.Date)
                first = WeekStart(focus) : rows = 1
            Else
                first = WeekStart(_dateStart.Date) : rows = DateRows
            End If
            Dim r0 As Date = _dateStart.Date, r1 As Date = _dateEnd.Date
            Dim inRange As Func(Of Date, Boolean) = Function(d) d >= r0 AndAlso d <= r1
            Dim titleH As Integer = 22
            If _group = enumGroupType.None Then
                Dim last As Date = first.AddDays(rows * cols - 1)
                L.Titles.Add(New TextBox With {.Rect = New Rectangle(area.X, area.Y, area.Width, titleH), .Text = TitleText(r0, r1)})
                LayoutGrid(L, New Rectangle(area.X, area.Y + titleH, area.Width, area.Height - titleH), first, rows, cols, showWeek, WeekSummaryWidth, Nothing, inRange, False, False)
                Return
            End If
            Dim m As List(Of KeyValuePair(Of String, String)) = Members()
            Dim n As Integer = Math.Max(1, _calendars)
            If _groupOffset > Math.Max(0, m.Count - n) Then _groupOffset = Math.Max(0, m.Count - n)
            Dim w As Double = area.Width / n
            For i As Integer = 0 To n - 1
                Dim idx As Integer = _groupOffset + i
                Dim sub0 As New Rectangle(area.X + CInt(i * w), area.Y, CInt((i + 1) * w) - CInt(i * w), area.Height)
                Dim title As String = If(idx < m.Count, m(idx).Key, "")
                Dim id As String = If(idx < m.Count, m(idx).Value, ChrW(0))
                L.Titles.Add(New TextBox With {.Rect = New Rectangle(sub0.X, sub0.Y, sub0.Width, titleH), .Text = title})
                LayoutGrid(L, New Rectangle(sub0.X, sub0.Y + titleH, sub0.Width, sub0.Height - titleH), first, rows, cols, showWeek AndAlso i = 0, WeekSummaryWidth, Function(a) Matches(a, id), inRange, False, False)
            Next
            If _nav = enumNavigationStyle.Arrows OrElse m.Count > n Then
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.X + 2, area.Y + 2, 18, titleH - 4), .Action = -1, .Text = "<"})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.Right - 20, area.Y + 2, 18, titleH - 4), .Action = 1, .Text = ">"})
            End If
        End Sub

        ''' <summary>The group navigation arrows move through the members one at a time.</summary>
        Protected Overrides Sub DoButton(ByVal action As Integer)
            _groupOffset = Math.Max(0, Math.Min(Members().Count - Math.Max(1, _calendars), _groupOffset + action))
        End Sub

        ''' <summary>The first group member shown (moved by the navigation arrows).</summary>
        Public ReadOnly Property GroupOffset As Integer
            Get
                Return _groupOffset
            End Get
        End Property

        Protected Overrides Sub RaiseAppointmentClick(ByVal item As dbiAppointmentItem, ByVal dbl As Boolean)
            If dbl Then
                RaiseEvent AppointmentDoubleClick(Me, New AppointmentItemEventArgs(item))
            Else
                RaiseEvent AppointmentClick(Me, New AppointmentItemEventArgs(item))
            End If
        End Sub
        Protected Overrides Sub RaiseArrowClick(ByVal d As Date, ByVal bounds As Rectangle)
            RaiseEvent ArrowIndicatorClick(Me, New ArrowIndicatorClickEventArgs(d, bounds))
        End Sub
        Protected Overrides Sub RaiseWeekClick(ByVal d1 As Date, ByVal d2 As Date)
            RaiseEvent WeekSummaryClick(Me, New WeekSummaryClickEventArgs(d1, d2))
        End Sub
        Protected Overrides Sub RaiseDateChange(ByVal d As Date)
            RaiseEvent DateChange(Me, New DateEventArgs(d))
        End Sub
        Protected Overrides Sub RaiseDateClick(ByVal d As Date, ByVal button As MouseButtons)
            RaiseEvent DateClick(Me, New DateEventArgs(d))
        End Sub
        Protected Overrides Sub RaiseDateOver(ByVal d As Date)
            RaiseEvent DateOver(Me, New DateEventArgs(d))
        End Sub
        Protected Overrides Sub RaiseUserDrawnWeek(ByVal g As Graphics, ByVal rect As Rectangle, ByVal d As Date, ByRef text As String, ByRef paintBack As Boolean, ByRef paintText As Boolean)
            Dim e As New UserDrawnWeekSummaryEventArgs(g, rect, d, text)
            RaiseEvent UserDrawnWeekSummary(Me, e)
            text = e.Text : paintBack = e.PaintBackground : paintText = e.PaintText
        End Sub

    End Class

End Namespace
