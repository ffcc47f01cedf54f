' Stand-in for the control suite that the parts import: its month view (namespace Dbi.WinControl.Month).
' A plain month grid of ShowDate's month (six weeks) on the grid that the calendar stand-in shares
' (Dbi.WinControl.Calendar.CalendarGridBase): title with month/year buttons, trailing dates, disabled
' weekends and a week-number column.

Imports System.Collections.ObjectModel
Imports System.Drawing.Imaging
Imports Dbi.PIM

Namespace Dbi.WinControl.Month

    Public Enum enumControlStyle
        Standard = 0
        Office2003 = 1
        Office2007 = 2
    End Enum

    Public Enum AppointmentDetail
        Title = 0
        Full = 1
    End Enum

    Public Enum enumTitleType
        FullMonthYear = 0
        SplitMonthYear = 1
        Bold = 2
        Both = 3
    End Enum

    Public Enum enumWeekNumberAlignment
        None = 0
        Left = 1
        Hide = 2
    End Enum

    Public Enum enumArrowIndicator
        Standard = 0
        NextMonth = 1
    End Enum

    Public Enum enumImageType
        Bmp = 0
        Gif = 1
        Jpg = 2
    End Enum

    Public Class DateTimeCollection
        Inherits Collection(Of Date)
    End Class

    Public Class DateEventArgs
        Inherits EventArgs
        Public Sub New(ByVal d As Date)
            Me.Date = d
        End Sub
        Public ReadOnly Property [Date] As Date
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

    Public Class dbiMonth
        Inherits Dbi.WinControl.Calendar.CalendarGridBase

        Private _showDate As Date = Date.Today
        Private _titleType As enumTitleType = enumTitleType.FullMonthYear
        Private _trailing As Boolean = True
        Private _noWeekends As Boolean
        Private _weekAlign As enumWeekNumberAlignment = enumWeekNumberAlignment.Left
        Private _detail As AppointmentDetail = AppointmentDetail.Title
        Private _style As enumControlStyle = enumControlStyle.Standard

        Public Event AppointmentClick(ByVal sender As Object, ByVal e As AppointmentItemEventArgs)
        Public Event ArrowIndicatorClick(ByVal sender As Object, ByVal e As DateEventArgs)
        Public Event WeekSummaryClick(ByVal sender As Object, ByVal e As WeekSummaryClickEventArgs)
        Public Event DateChange(ByVal sender As Object, ByVal e As DateEventArgs)
        Public Event UserDrawnWeekSummary(ByVal sender As Object, ByVal e As UserDrawnWeekSummaryEventArgs)

        Public Sub New()
            MyBase.New()
            AppointmentDialog = False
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

        ''' <summary>A date in the month shown.</summary>
        Public Property ShowDate As Date
            Get
                Return _showDate
            End Get
            Set(ByVal value As Date)
                _showDate = value.Date : Invalidate()
            End Set
        End Property

        Public Property TitleType As enumTitleType
            Get
                Return _titleType
            End Get
            Set(ByVal value As enumTitleType)
                _titleType = value : Invalidate()
            End Set
        End Property

        ''' <summary>Shows the days of the neighbouring months.</summary>
        Public Property TrailingDates As Boolean
            Get
                Return _trailing
            End Get
            Set(ByVal value As Boolean)
                _trailing = value : Invalidate()
            End Set
        End Property

        ''' <summary>Saturdays and Sundays cannot be clicked.</summary>
        Public Property DisableWeekends As Boolean
            Get
                Return _noWeekends
            End Get
            Set(ByVal value As Boolean)
                _noWeekends = value : Invalidate()
            End Set
        End Property

        Public Property WeekNumbersAlign As enumWeekNumberAlignment
            Get
                Return _weekAlign
            End Get
            Set(ByVal value As enumWeekNumberAlignment)
                _weekAlign = value : Invalidate()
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

        Public Property ArrowIndicatorStyle As enumArrowIndicator = enumArrowIndicator.Standard
        Public Property ImageType As enumImageType = enumImageType.Bmp
        Private _textAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property TextAlign As ContentAlignment
            Get
                Return _textAlign
            End Get
            Set(ByVal value As ContentAlignment)
                _textAlign = value : Invalidate()
            End Set
        End Property
        Public Property DateAlign As ContentAlignment = ContentAlignment.TopRight
        Public Property DateBorder As Dbi.enumBorderType = Dbi.enumBorderType.Single
        Public Property DateBorderColor As Color = Color.Gray
        Public Property BorderType As Dbi.enumBorderType = Dbi.enumBorderType.Single
        Public Property ButtonArrow As Dbi.enumArrowType = Dbi.enumArrowType.ArrowDoubleDown
        Public Property ButtonBackColor As Color = SystemColors.Control
        Public Property ButtonBackColorTo As Color = Color.Empty
        Public Property ButtonBorderDown As Dbi.enumBorderType = Dbi.enumBorderType.Inset
        Public Property ButtonBorderType As Dbi.enumBorderType = Dbi.enumBorderType.Raised
        Public Property Culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        Public Property WeekNumbersBackColor As Color = SystemColors.Control
        Public Property WeekNumbersBackColorTo As Color = Color.Empty
        Public Property WeekNumbersFont As Font

        Protected Overrides Function WeekBack() As Color
            Return WeekNumbersBackColor
        End Function
        Protected Overrides Function WeekFont() As Font
            Return If(WeekNumbersFont, Font)
        End Function
        Protected Overrides Function DayFormatTextAlign() As ContentAlignment
            Return TextAlign
        End Function
        Protected Overrides Function ShowTimes() As Boolean
            Return _detail <> AppointmentDetail.Title
        End Function
        Protected Overrides Function ImageFormatOf() As ImageFormat
            Select Case ImageType
                Case enumImageType.Gif : Return ImageFormat.Gif
                Case enumImageType.Jpg : Return ImageFormat.Jpeg
            End Select
            Return ImageFormat.Bmp
        End Function

        Private Function MonthStart() As Date
            Return New Date(_showDate.Year, _showDate.Month, 1)
        End Function

        Protected Overrides Function VisibleRange() As Date()
            Return New Date() {MonthStart(), MonthStart().AddMonths(1).AddDays(-1)}
        End Function

        Protected Overrides Sub BuildLayout(ByVal L As Layout, ByVal area As Rectangle)
            Dim titleH As Integer = 24
            Dim m0 As Date = MonthStart()
            Dim ci As Globalization.CultureInfo = If(Culture, Globalization.CultureInfo.CurrentCulture)
            Dim y As Integer = area.Y + 2, bh As Integer = titleH - 4
            If _titleType = enumTitleType.SplitMonthYear Then
                ' month and year, each with its own buttons
                Dim half As Integer = area.Width \ 2
                L.Titles.Add(New TextBox With {.Rect = New Rectangle(area.X, area.Y, half, titleH), .Text = m0.ToString("MMMM", ci)})
                L.Titles.Add(New TextBox With {.Rect = New Rectangle(area.X + half, area.Y, area.Width - half, titleH), .Text = m0.ToString("yyyy", ci)})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.X + 2, y, 20, bh), .Action = -1, .Text = "<"})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.X + half - 22, y, 20, bh), .Action = 1, .Text = ">"})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.X + half + 2, y, 20, bh), .Action = -12, .Text = "<"})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.Right - 22, y, 20, bh), .Action = 12, .Text = ">"})
            Else
                L.Titles.Add(New TextBox With {.Rect = New Rectangle(area.X, area.Y, area.Width, titleH), .Text = m0.ToString("MMMM yyyy", ci)})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.X + 2, y, 20, bh), .Action = -1, .Text = "<"})
                L.Buttons.Add(New ButtonHit With {.Rect = New Rectangle(area.Right - 22, y, 20, bh), .Action = 1, .Text = ">"})
            End If
            Dim m1 As Date = m0.AddMonths(1).AddDays(-1)
            LayoutGrid(L, New Rectangle(area.X, area.Y + titleH, area.Width, area.Height - titleH), WeekStart(m0), 6, 7,
                       _weekAlign = enumWeekNumberAlignment.Left, 34, Nothing, Function(d) d >= m0 AndAlso d <= m1, Not _trailing, _noWeekends)
        End Sub

        ''' <summary>The title buttons move the month shown by the months in the action.</summary>
        Protected Overrides Sub DoButton(ByVal action As Integer)
            _showDate = MonthStart().AddMonths(action)
        End Sub

        Protected Overrides Sub RaiseAppointmentClick(ByVal item As dbiAppointmentItem, ByVal dbl As Boolean)
            If Not dbl Then RaiseEvent AppointmentClick(Me, New AppointmentItemEventArgs(item))
        End Sub
        Protected Overrides Sub RaiseArrowClick(ByVal d As Date, ByVal bounds As Rectangle)
            RaiseEvent ArrowIndicatorClick(Me, New DateEventArgs(d))
        End Sub
        Protected Overrides Sub RaiseWeekClick(ByVal d1 As Date, ByVal d2 As Date)
            RaiseEvent WeekSummaryClick(Me, New WeekSummaryClickEventArgs(d1, d2))
        End Sub
        Protected Overrides Sub RaiseDateChange(ByVal d As Date)
            RaiseEvent DateChange(Me, New DateEventArgs(d))
        End Sub
        Protected Overrides Sub RaiseUserDrawnWeek(ByVal g As Graphics, ByVal rect As Rectangle, ByVal d As Date, ByRef text As String, ByRef paintBack As Boolean, ByRef paintText As Boolean)
            Dim e As New UserDrawnWeekSummaryEventArgs(g, rect, d, text)
            RaiseEvent UserDrawnWeekSummary(Me, e)
            text = e.Text : paintBack = e.PaintBackground : paintText = e.PaintText
        End Sub

    End Class

End Namespace
