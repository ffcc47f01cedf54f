' Stand-in for the control suite that the parts import: the day view (namespace Dbi.WinControl.DayView).
' One plain layout (columns by date, by ColumnTypes or by contact/location/task, rows of TimeIncrement minutes,
' a time column, a header per column, appointments as boxes) serves painting, printing, images and every hit test.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Dbi.PIM

Namespace Dbi.WinControl.DayView

#Region " Enums "
    Public Enum enumAmPmPosition
        None = 0
        Left = 1
        Right = 2
        Both = 3
        TopRight = 4
        BelowLine = 5
        Hours = 6
        Minutes = 7
        CopyLeft = 8
        TextNoArrow = 9
    End Enum

    Public Enum enumArrowPosition
        Left = 0
        Right = 1
        Top = 2
        Bottom = 3
        BottomRight = 4
        Center = 5
        CopyLeft = 6
        TextNoArrow = 7
    End Enum

    Public Enum enumArrowType
        None = 0
        Triangle = 1
        Arrow = 2
        HeaderSquare = 3
        Left_Right = 4
        MonthChange = 5
        Outside = 6
        Solid = 7
        TimeJump = 8
    End Enum

    Public Enum enumAppointmentType
        None = 0
        Contact = 1
        Location = 2
        Task = 3
        Additional = 4
        appGradient = 5
        Collision = 6
    End Enum

    Public Enum enumGroupType
        None = 0
        [Date] = 1
        Contact = 2
        Location = 3
        Task = 4
    End Enum

    Public Enum enumEnterKey
        Appointment = 0
        NewLine = 1
        OpensInsertAppointment = 2
        ToolbarFocus = 3
    End Enum

    Public Enum enumTitlePosition
        MiddleCenter = 0
        Left = 1
        Bottom = 2
        Horizontal = 3
    End Enum

    Public Enum enumTimeBorderStyle
        None = 0
        Time = 1
        HourOnly = 2
        Raised = 3
        Solid = 4
        Square = 5
        style1 = 6
    End Enum

    Public Enum enumTodayDisplayStyle
        [Default] = 0
        Solid = 1
        Header = 2
        Horizontal = 3
        BarGradient = 4
        BackColor = 5
        ColorFill = 6
        Day = 7
        FilledBackgroundGradient = 8
        Style1 = 9
        Time = 10
    End Enum

    Public Enum enumTimeType
        AMPM = 0
        Full = 1
        Split = 2
    End Enum

    Public Enum enumPrintReportType
        AllColumns = 0
        VisibleColumnsOnly = 1
    End Enum

    Public Enum enumImageType
        Bmp = 0
        Gif = 1
        Jpg = 2
    End Enum

    Public Enum enumControlStyle
        [Default] = 0
        StickyNote = 1
    End Enum

    Public Enum enumMinuteFormat
        [Single] = 0
        [Double] = 1
        Colon = 2
        Half = 3
        AlwaysIntervals = 4
        FiveMinute = 5
        Minutes = 6
        Segment = 7
        sixty = 8
        Six_Ten = 9
        TwentyFourHour = 10
        TwoDigit = 11
        ZeroPadded = 12
    End Enum

    Public Enum enumSelectedAppStyle
        Regular = 0
        NoZoom = 1
        Block = 2
        Border = 3
        BorderTop = 4
        Box = 5
        Circle = 6
        CopyDayView = 7
        Dotted = 8
        RoundRect = 9
        Style1 = 10
    End Enum

    Public Enum enumImageOrientation
        Horizontal = 0
        Vertical = 1
    End Enum

    ''' <summary>The part of the day view under a point (DayViewItemAt).</summary>
    Public Enum enumDayViewItem
        None = 0
        Title = 1
        Header = 2
        AllDay = 3
        Time = 4
        Appointment = 5
        Cell = 6
    End Enum
#End Region

#Region " Columns, custom areas "
    Public Class dbiColumnType
        Private _date As Date
        Public Sub New()
        End Sub
        Public Sub New(columnDate As Date)
            _date = columnDate
        End Sub
        Public Property [Date] As Date
            Get
                Return _date
            End Get
            Set(value As Date)
                _date = value
            End Set
        End Property
    End Class

    ''' <summary>A list that raises Changed when it changes.</summary>
    Public Class dbiNotifyList(Of T)
        Inherits Collection(Of T)
        Public Event Changed As EventHandler
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class dbiColumnTypes
        Inherits dbiNotifyList(Of dbiColumnType)
    End Class

    ''' <summary>A coloured block of time, for all columns or for the columns of a contact, location or task.</summary>
    Public Class dbiCustomArea
        Public Sub New()
        End Sub
        Public Sub New(start As Date, [end] As Date, backColor As Color)
            Me.Start = start : Me.End = [end] : Me.BackColor = backColor
        End Sub
        Public Property Start As Date
        Public Property [End] As Date
        Public Property BackColor As Color = Color.LightGray
        Public Property BackColorTo As Color = Color.Empty
        Public Property FillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property ContactID As String = ""
        Public Property LocationID As String = ""
        Public Property TaskID As String = ""
    End Class

    Public Class dbiCustomAreas
        Inherits dbiNotifyList(Of dbiCustomArea)
    End Class
#End Region

#Region " Event arguments "
    Public Class FirstDrawEventArgs
        Inherits EventArgs
    End Class

    Public Class AppointmentEventArgs
        Inherits EventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            Appointment = app : Me.Index = index
        End Sub
        Public Property Appointment As dbiAppointmentItem
        Public Property Index As Integer
    End Class

    Public Class AfterAppointmentAddEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AfterAppointmentChangeEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AfterAppointmentSelectEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AfterAppointmentUnSelectEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AppointmentDoubleClickEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AppointmentLeftClickEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AppointmentRightClickEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class AppointmentTextChangeEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
    End Class

    Public Class BeforeAppointmentAddEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
        Public Property AllowAdd As Boolean = True
    End Class

    Public Class BeforeAppointmentChangeEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer)
            MyBase.New(app, index)
        End Sub
        Public Property AllowChange As Boolean = True
    End Class

    Public Class BeforeAppointmentDragEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, index As Integer, prepare As Boolean)
            MyBase.New(app, index)
            PrepareDrag = prepare
        End Sub
        ''' <summary>True when the drag is about to start; False on the second call, where the handler may start its own drag.</summary>
        Public Property PrepareDrag As Boolean
        ''' <summary>Set True to take the drag over (the control then does not move the appointment itself).</summary>
        Public Property IsDragging As Boolean
    End Class

    Public Class BeforeAppointmentDropEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(app As dbiAppointmentItem, drg As DragEventArgs)
            MyBase.New(app, -1)
            drgevent = drg
        End Sub
        Public Property drgevent As DragEventArgs
        ''' <summary>Set True to add the dropped appointment.</summary>
        Public Property AllowDrop As Boolean
    End Class

    Public Class TimeSelectEventArgs
        Inherits EventArgs
        Public Sub New(start As Integer, [end] As Integer, column As Integer)
            Me.Start = start : Me.End = [end] : Me.Column = column
        End Sub
        ''' <summary>Minutes after midnight.</summary>
        Public Property Start As Integer
        Public Property [End] As Integer
        ''' <summary>1-based column.</summary>
        Public Property Column As Integer
    End Class

    Public Class BeforeTimeSelectEventArgs
        Inherits TimeSelectEventArgs
        Public Sub New(start As Integer, [end] As Integer, column As Integer)
            MyBase.New(start, [end], column)
        End Sub
        Public Property AllowSelect As Boolean = True
    End Class

    Public Class AfterTimeSelectEventArgs
        Inherits TimeSelectEventArgs
        Public Sub New(start As Integer, [end] As Integer, column As Integer)
            MyBase.New(start, [end], column)
        End Sub
    End Class

    Public Class UserDrawnAppointmentEventArgs
        Inherits EventArgs
        Public Sub New(g As Graphics, r As Rectangle, app As dbiAppointmentItem, selected As Boolean)
            Graphics = g : Rect = r : Appointment = app : Me.Selected = selected
        End Sub
        Public Property Graphics As Graphics
        Public Property Rect As Rectangle
        Public Property Appointment As dbiAppointmentItem
        Public Property Selected As Boolean
        Public Property PaintAppointment As Boolean = True
        Public Property PaintText As Boolean = True
    End Class

    Public Class UserDrawnHeaderEventArgs
        Inherits EventArgs
        Public Sub New(g As Graphics, r As Rectangle, d As Date)
            Graphics = g : Rect = r : [Date] = d
        End Sub
        Public Property Graphics As Graphics
        Public Property Rect As Rectangle
        Public Property [Date] As Date
        Public Property PaintBackground As Boolean = True
        Public Property PaintText As Boolean = True
    End Class
#End Region

    ''' <summary>The day view: columns of days or resources against rows of time, with appointments as boxes.</summary>
    Public Class dbiDayView
        Inherits Control

#Region " Layout classes "
        Friend Class ColInfo
            Public HasDate As Boolean
            Public Day As Date
            Public Contact As dbiContactItem
            Public Location As dbiLocationItem
            Public Task As dbiTaskItem
            Public Header As String = ""
            Public Number As Integer   ' 1-based among all columns
            Public X As Integer
            Public W As Integer
        End Class

        Friend Class AppBox
            Public Index As Integer
            Public Col As ColInfo
            Public Rect As Rectangle
            Public Lane As Integer
            Public S As Integer  ' minutes from the column day
            Public E As Integer
        End Class

        Friend Class DVLayout
            Public Bounds As Rectangle
            Public TitleRect As Rectangle
            Public HeaderRect As Rectangle
            Public AllDayRect As Rectangle
            Public GridRect As Rectangle
            Public TimeRect As Rectangle
            Public Cols As New List(Of ColInfo)
            Public FromMin As Integer
            Public ToMin As Integer
            Public FirstRow As Integer
            Public RowH As Integer
            Public Inc As Integer
            Public Boxes As New List(Of AppBox)

            Public Function MinuteToY(m As Double) As Integer
                Return GridRect.Top + CInt((m - FromMin) / Inc * RowH) - FirstRow * RowH
            End Function

            Public Function YToMinute(y As Integer) As Integer
                Dim row As Integer = CInt(Math.Floor((y - GridRect.Top) / CDbl(RowH))) + FirstRow
                Return FromMin + row * Inc
            End Function

            Public Function ColAtX(x As Integer) As ColInfo
                For Each c In Cols
                    If x >= c.X AndAlso x < c.X + c.W Then Return c
                Next
                Return Nothing
            End Function
        End Class
#End Region

#Region " Fields "
        Private ReadOnly _appointments As New dbiAppointmentItems()
        Private ReadOnly _contacts As New dbiContactItems()
        Private ReadOnly _locations As New dbiLocationItems()
        Private ReadOnly _tasks As New dbiTaskItems()
        Private ReadOnly _columnTypes As New dbiColumnTypes()
        Private ReadOnly _customAreas As New dbiCustomAreas()
        Private _layout As DVLayout
        Private _firstDrawn As Boolean
        Private _selIndex As Integer = -1
        Private _hasSel As Boolean
        Private _selColNumber As Integer
        Private _selStart As Integer
        Private _selEnd As Integer
        Private _selAnchor As Integer
        Private ReadOnly _vscroll As New VScrollBar()
        Private ReadOnly _hscroll As New HScrollBar()
        Private _colOffset As Integer
        Private ReadOnly _editor As New TextBox()
        Private _editIndex As Integer = -1
        Private ReadOnly _editTimer As New Timer()
        Private _pendingEdit As Integer = -1
        Private _suppressUp As Boolean
        ' mouse
        Private Enum MouseMode
            None
            SelectTime
            Pending
            MoveApp
            ResizeStart
            ResizeEnd
        End Enum
        Private _mode As MouseMode
        Private _downPt As Point
        Private _dragIndex As Integer = -1
        Private _dragOrigStart As Date
        Private _dragOrigEnd As Date
        Private _dragOffsetMin As Integer
        Private _dragPreview As Rectangle
        Private _dragCol As ColInfo
        Private _dragMin As Integer
        Private _printDoc As PrintDocument
        Private _printPages As List(Of List(Of ColInfo))
        Private _printPage As Integer
#End Region

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            MyBase.BackColor = Color.White
            AddHandler _appointments.Changed, AddressOf DataChanged
            AddHandler _contacts.Changed, AddressOf DataChanged
            AddHandler _locations.Changed, AddressOf DataChanged
            AddHandler _tasks.Changed, AddressOf DataChanged
            AddHandler _columnTypes.Changed, AddressOf DataChanged
            AddHandler _customAreas.Changed, AddressOf DataChanged
            _vscroll.Dock = DockStyle.Right
            _vscroll.SmallChange = 1
            AddHandler _vscroll.Scroll, Sub(s, e)
                                            _vertScroll = _vscroll.Value : Relayout()
                                        End Sub
            _hscroll.Dock = DockStyle.Bottom
            _hscroll.Visible = False
            AddHandler _hscroll.Scroll, Sub(s, e)
                                            _colOffset = _hscroll.Value : Relayout()
                                        End Sub
            Controls.Add(_vscroll)
            Controls.Add(_hscroll)
            _editor.Visible = False
            _editor.BorderStyle = BorderStyle.None
            AddHandler _editor.KeyDown, AddressOf EditorKeyDown
            AddHandler _editor.LostFocus, Sub(s, e) EndEdit(True)
            Controls.Add(_editor)
            _editTimer.Interval = Math.Max(200, SystemInformation.DoubleClickTime)
            AddHandler _editTimer.Tick, AddressOf EditTimerTick
            Size = New Size(400, 400)
        End Sub

        Private Sub DataChanged(sender As Object, e As EventArgs)
            If _selIndex >= _appointments.Count Then _selIndex = -1
            Relayout()
        End Sub

        Private Sub Relayout()
            _layout = Nothing
            Invalidate()
        End Sub

        Private Sub Prop(Of T)(ByRef field As T, value As T)
            field = value
            Relayout()
        End Sub

#Region " Events "
        Public Event FirstDraw(sender As Object, e As FirstDrawEventArgs)
        Public Event AfterAppointmentAdd(sender As Object, e As AfterAppointmentAddEventArgs)
        Public Event AfterAppointmentChange(sender As Object, e As AfterAppointmentChangeEventArgs)
        Public Event AfterAppointmentSelect(sender As Object, e As AfterAppointmentSelectEventArgs)
        Public Event AfterAppointmentUnSelect(sender As Object, e As AfterAppointmentUnSelectEventArgs)
        Public Event AfterTimeSelect(sender As Object, e As AfterTimeSelectEventArgs)
        Public Event AppointmentDoubleClick(sender As Object, e As AppointmentDoubleClickEventArgs)
        Public Event AppointmentLeftClick(sender As Object, e As AppointmentLeftClickEventArgs)
        Public Event AppointmentRightClick(sender As Object, e As AppointmentRightClickEventArgs)
        Public Event AppointmentTextChange(sender As Object, e As AppointmentTextChangeEventArgs)
        Public Event BeforeAppointmentAdd(sender As Object, e As BeforeAppointmentAddEventArgs)
        Public Event BeforeAppointmentChange(sender As Object, e As BeforeAppointmentChangeEventArgs)
        Public Event BeforeAppointmentDrag(sender As Object, e As BeforeAppointmentDragEventArgs)
        Public Event BeforeAppointmentDrop(sender As Object, e As BeforeAppointmentDropEventArgs)
        Public Event BeforeTimeSelect(sender As Object, e As BeforeTimeSelectEventArgs)
        Public Event UserDrawnAppointment(sender As Object, e As UserDrawnAppointmentEventArgs)
        Public Event UserDrawnHeader(sender As Object, e As UserDrawnHeaderEventArgs)
#End Region

#Region " Collections "
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Appointments As dbiAppointmentItems
            Get
                Return _appointments
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Contacts As dbiContactItems
            Get
                Return _contacts
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Locations As dbiLocationItems
            Get
                Return _locations
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Tasks As dbiTaskItems
            Get
                Return _tasks
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property ColumnTypes As dbiColumnTypes
            Get
                Return _columnTypes
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property CustomAreas As dbiCustomAreas
            Get
                Return _customAreas
            End Get
        End Property
#End Region

#Region " Properties that shape the view "
        Private _date As Date = Date.Today
        Private _dateEnd As Date = Date.Today
        Private _displayColumns As Integer = 3
        Private _days As Integer = 1
        Private _timeIncrement As Integer = 30
        Private _timeStart As Integer = 0
        Private _timeEnd As Integer = 1440
        Private _vertScroll As Integer = 0
        Private _appType As enumAppointmentType = enumAppointmentType.None
        Private _groupType As enumGroupType = enumGroupType.None
        Private _groupWithDate As Boolean = True
        Private _titleText As String = ""
        Private _titleHeight As Integer
        Private _headerHeight As Integer = 25
        Private _allDayHeight As Integer = 20
        Private _displayAllDay As Boolean = True
        Private _displayHeader As Boolean = True
        Private _timeWidth As Integer = 52

        Public Property [Date] As Date
            Get
                Return _date
            End Get
            Set(value As Date)
                _colOffset = 0 : Prop(_date, value)
            End Set
        End Property
        Public Property DateEnd As Date
            Get
                Return _dateEnd
            End Get
            Set(value As Date)
                Prop(_dateEnd, value)
            End Set
        End Property
        Public Property DisplayColumns As Integer
            Get
                Return _displayColumns
            End Get
            Set(value As Integer)
                Prop(_displayColumns, Math.Max(1, value))
            End Set
        End Property
        Public Property Days As Integer
            Get
                Return _days
            End Get
            Set(value As Integer)
                Prop(_days, value)
            End Set
        End Property
        ''' <summary>Minutes per time row.</summary>
        Public Property TimeIncrement As Integer
            Get
                Return _timeIncrement
            End Get
            Set(value As Integer)
                Prop(_timeIncrement, Math.Max(1, value))
            End Set
        End Property
        ''' <summary>First minute after midnight the view shows.</summary>
        Public Property TimeStart As Integer
            Get
                Return _timeStart
            End Get
            Set(value As Integer)
                Prop(_timeStart, value)
            End Set
        End Property
        Public Property TimeEnd As Integer
            Get
                Return _timeEnd
            End Get
            Set(value As Integer)
                Prop(_timeEnd, value)
            End Set
        End Property
        ''' <summary>The time row shown at the top.</summary>
        Public Property VertScrollValue As Integer
            Get
                Return _vertScroll
            End Get
            Set(value As Integer)
                Prop(_vertScroll, Math.Max(0, value))
            End Set
        End Property
        Public Property AppointmentType As enumAppointmentType
            Get
                Return _appType
            End Get
            Set(value As enumAppointmentType)
                _colOffset = 0 : Prop(_appType, value)
            End Set
        End Property
        Public Property GroupType As enumGroupType
            Get
                Return _groupType
            End Get
            Set(value As enumGroupType)
                _colOffset = 0 : Prop(_groupType, value)
            End Set
        End Property
        Public Property GroupWithDate As Boolean
            Get
                Return _groupWithDate
            End Get
            Set(value As Boolean)
                Prop(_groupWithDate, value)
            End Set
        End Property
        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(value As String)
                Prop(_titleText, If(value, ""))
            End Set
        End Property
        Public Property TitleHeight As Integer
            Get
                Return _titleHeight
            End Get
            Set(value As Integer)
                Prop(_titleHeight, value)
            End Set
        End Property
        Public Property HeaderHeight As Integer
            Get
                Return _headerHeight
            End Get
            Set(value As Integer)
                Prop(_headerHeight, value)
            End Set
        End Property
        Public Property AllDayHeight As Integer
            Get
                Return _allDayHeight
            End Get
            Set(value As Integer)
                Prop(_allDayHeight, value)
            End Set
        End Property
        Public Property DisplayAllDay As Boolean
            Get
                Return _displayAllDay
            End Get
            Set(value As Boolean)
                Prop(_displayAllDay, value)
            End Set
        End Property
        Public Property DisplayHeader As Boolean
            Get
                Return _displayHeader
            End Get
            Set(value As Boolean)
                Prop(_displayHeader, value)
            End Set
        End Property
        Public Property TimeWidth As Integer
            Get
                Return _timeWidth
            End Get
            Set(value As Integer)
                Prop(_timeWidth, Math.Max(0, value))
            End Set
        End Property
#End Region

#Region " Appearance properties (kept and painted) "
        Private _v As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private Function GetV(Of T)(name As String, def As T) As T
            Dim o As Object = Nothing
            If _v.TryGetValue(name, o) Then Return CType(o, T)
            Return def
        End Function
        Private Sub SetV(name As String, value As Object)
            _v(name) = value
            Relayout()
        End Sub

        Public Property AllDayBackColor As Color
            Get
                Return GetV("AllDayBackColor", Color.FromArgb(165, 191, 225))
            End Get
            Set(value As Color)
                SetV("AllDayBackColor", value)
            End Set
        End Property
        Public Property AllDayBackColorTo As Color
            Get
                Return GetV("AllDayBackColorTo", Color.White)
            End Get
            Set(value As Color)
                SetV("AllDayBackColorTo", value)
            End Set
        End Property
        Public Property AllDayFillType As Dbi.enumFillType
            Get
                Return GetV("AllDayFillType", Dbi.enumFillType.Solid)
            End Get
            Set(value As Dbi.enumFillType)
                SetV("AllDayFillType", value)
            End Set
        End Property
        Public Property AppointmentBackColor As Color
            Get
                Return GetV("AppointmentBackColor", Color.White)
            End Get
            Set(value As Color)
                SetV("AppointmentBackColor", value)
            End Set
        End Property
        Public Property AppointmentBackColorTo As Color
            Get
                Return GetV("AppointmentBackColorTo", Color.FromArgb(193, 211, 234))
            End Get
            Set(value As Color)
                SetV("AppointmentBackColorTo", value)
            End Set
        End Property
        Public Property AppointmentFillType As Dbi.enumFillType
            Get
                Return GetV("AppointmentFillType", Dbi.enumFillType.Gradient)
            End Get
            Set(value As Dbi.enumFillType)
                SetV("AppointmentFillType", value)
            End Set
        End Property
        Public Property AppointmentForeColor As Color
            Get
                Return GetV("AppointmentForeColor", SystemColors.ControlText)
            End Get
            Set(value As Color)
                SetV("AppointmentForeColor", value)
            End Set
        End Property
        Public Property AppointmentBorderColor As Color
            Get
                Return GetV("AppointmentBorderColor", Color.FromArgb(93, 140, 201))
            End Get
            Set(value As Color)
                SetV("AppointmentBorderColor", value)
            End Set
        End Property
        Public Property AppointmentShadow As Boolean
            Get
                Return GetV("AppointmentShadow", False)
            End Get
            Set(value As Boolean)
                SetV("AppointmentShadow", value)
            End Set
        End Property
        Public Property AppointmentDialog As Boolean
            Get
                Return GetV("AppointmentDialog", False)
            End Get
            Set(value As Boolean)
                SetV("AppointmentDialog", value)
            End Set
        End Property
        Public Property TaskBarColor As Color
            Get
                Return GetV("TaskBarColor", Color.FromArgb(93, 140, 201))
            End Get
            Set(value As Color)
                SetV("TaskBarColor", value)
            End Set
        End Property
        Public Property TaskBarBorder As Boolean
            Get
                Return GetV("TaskBarBorder", False)
            End Get
            Set(value As Boolean)
                SetV("TaskBarBorder", value)
            End Set
        End Property
        Public Property ArrowBackColor As Color
            Get
                Return GetV("ArrowBackColor", Color.White)
            End Get
            Set(value As Color)
                SetV("ArrowBackColor", value)
            End Set
        End Property
        Public Property ArrowForeColor As Color
            Get
                Return GetV("ArrowForeColor", Color.Gray)
            End Get
            Set(value As Color)
                SetV("ArrowForeColor", value)
            End Set
        End Property
        Public Property ArrowPosition As enumArrowPosition
            Get
                Return GetV("ArrowPosition", enumArrowPosition.Left)
            End Get
            Set(value As enumArrowPosition)
                SetV("ArrowPosition", value)
            End Set
        End Property
        Public Property ArrowType As enumArrowType
            Get
                Return GetV("ArrowType", enumArrowType.Triangle)
            End Get
            Set(value As enumArrowType)
                SetV("ArrowType", value)
            End Set
        End Property
        Public Property BarBottomColor As Color
            Get
                Return GetV("BarBottomColor", Color.White)
            End Get
            Set(value As Color)
                SetV("BarBottomColor", value)
            End Set
        End Property
        Public Property BarTopColor As Color
            Get
                Return GetV("BarTopColor", Color.White)
            End Get
            Set(value As Color)
                SetV("BarTopColor", value)
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return GetV("BorderColor", Color.FromArgb(93, 140, 201))
            End Get
            Set(value As Color)
                SetV("BorderColor", value)
            End Set
        End Property
        Public Property ColumnBuffer As Integer
            Get
                Return GetV("ColumnBuffer", 9)
            End Get
            Set(value As Integer)
                SetV("ColumnBuffer", value)
            End Set
        End Property
        Public Property ColumnLineWide As Boolean
            Get
                Return GetV("ColumnLineWide", False)
            End Get
            Set(value As Boolean)
                SetV("ColumnLineWide", value)
            End Set
        End Property
        Public Property ColumnSepColor As Color
            Get
                Return GetV("ColumnSepColor", Color.FromArgb(93, 140, 201))
            End Get
            Set(value As Color)
                SetV("ColumnSepColor", value)
            End Set
        End Property
        Public Property ColumnSepColorTo As Color
            Get
                Return GetV("ColumnSepColorTo", Color.White)
            End Get
            Set(value As Color)
                SetV("ColumnSepColorTo", value)
            End Set
        End Property
        Public Property ColumnSepWidth As Integer
            Get
                Return GetV("ColumnSepWidth", 1)
            End Get
            Set(value As Integer)
                SetV("ColumnSepWidth", value)
            End Set
        End Property
        Public Property ControlStyle As enumControlStyle
            Get
                Return GetV("ControlStyle", enumControlStyle.Default)
            End Get
            Set(value As enumControlStyle)
                SetV("ControlStyle", value)
            End Set
        End Property
        Public Property CurrentShadowColor As Color
            Get
                Return GetV("CurrentShadowColor", Color.Transparent)
            End Get
            Set(value As Color)
                SetV("CurrentShadowColor", value)
            End Set
        End Property
        Public Property CurrentTimeColor As Color
            Get
                Return GetV("CurrentTimeColor", Color.OrangeRed)
            End Get
            Set(value As Color)
                SetV("CurrentTimeColor", value)
            End Set
        End Property
        Public Property DateFormat As String
            Get
                Return GetV("DateFormat", "")
            End Get
            Set(value As String)
                SetV("DateFormat", value)
            End Set
        End Property
        Public Property DayNames As String()
            Get
                Return GetV(Of String())("DayNames", Nothing)
            End Get
            Set(value As String())
                SetV("DayNames", value)
            End Set
        End Property
        Public Property MonthNames As String()
            Get
                Return GetV(Of String())("MonthNames", Nothing)
            End Get
            Set(value As String())
                SetV("MonthNames", value)
            End Set
        End Property
        Public Property DisplayContact As Boolean
            Get
                Return GetV("DisplayContact", False)
            End Get
            Set(value As Boolean)
                SetV("DisplayContact", value)
            End Set
        End Property
        Public Property DisplayLocation As Boolean
            Get
                Return GetV("DisplayLocation", False)
            End Get
            Set(value As Boolean)
                SetV("DisplayLocation", value)
            End Set
        End Property
        Public Property DisplayTask As Boolean
            Get
                Return GetV("DisplayTask", False)
            End Get
            Set(value As Boolean)
                SetV("DisplayTask", value)
            End Set
        End Property
        Public Property DisplayTime As Boolean
            Get
                Return GetV("DisplayTime", False)
            End Get
            Set(value As Boolean)
                SetV("DisplayTime", value)
            End Set
        End Property
        Public Property DisplayCurrentDate As Boolean
            Get
                Return GetV("DisplayCurrentDate", True)
            End Get
            Set(value As Boolean)
                SetV("DisplayCurrentDate", value)
            End Set
        End Property
        Public Property DisplayCurrentTime As Boolean
            Get
                Return GetV("DisplayCurrentTime", False)
            End Get
            Set(value As Boolean)
                SetV("DisplayCurrentTime", value)
            End Set
        End Property
        Public Property DisplayImages As Boolean
            Get
                Return GetV("DisplayImages", True)
            End Get
            Set(value As Boolean)
                SetV("DisplayImages", value)
            End Set
        End Property
        Public Property DragLineColor As Color
            Get
                Return GetV("DragLineColor", Color.Black)
            End Get
            Set(value As Color)
                SetV("DragLineColor", value)
            End Set
        End Property
        Public Property EnterKey As enumEnterKey
            Get
                Return GetV("EnterKey", enumEnterKey.Appointment)
            End Get
            Set(value As enumEnterKey)
                SetV("EnterKey", value)
            End Set
        End Property
        Public Property HeaderAlign As ContentAlignment
            Get
                Return GetV("HeaderAlign", ContentAlignment.MiddleCenter)
            End Get
            Set(value As ContentAlignment)
                SetV("HeaderAlign", value)
            End Set
        End Property
        Public Property HeaderBackColor As Color
            Get
                Return GetV("HeaderBackColor", Color.FromArgb(228, 236, 246))
            End Get
            Set(value As Color)
                SetV("HeaderBackColor", value)
            End Set
        End Property
        Public Property HeaderBackColorTo As Color
            Get
                Return GetV("HeaderBackColorTo", Color.FromArgb(194, 212, 235))
            End Get
            Set(value As Color)
                SetV("HeaderBackColorTo", value)
            End Set
        End Property
        Public Property HeaderBorderColor As Color
            Get
                Return GetV("HeaderBorderColor", Color.FromArgb(141, 174, 217))
            End Get
            Set(value As Color)
                SetV("HeaderBorderColor", value)
            End Set
        End Property
        Public Property HeaderBorderType As Dbi.enumBorderType
            Get
                Return GetV("HeaderBorderType", Dbi.enumBorderType.Flat)
            End Get
            Set(value As Dbi.enumBorderType)
                SetV("HeaderBorderType", value)
            End Set
        End Property
        Public Property HeaderFillType As Dbi.enumFillType
            Get
                Return GetV("HeaderFillType", Dbi.enumFillType.Vertical)
            End Get
            Set(value As Dbi.enumFillType)
                SetV("HeaderFillType", value)
            End Set
        End Property
        Public Property HeaderFont As Font
            Get
                Return GetV(Of Font)("HeaderFont", Font)
            End Get
            Set(value As Font)
                SetV("HeaderFont", value)
            End Set
        End Property
        Public Property HeaderForeColor As Color
            Get
                Return GetV("HeaderForeColor", SystemColors.ControlText)
            End Get
            Set(value As Color)
                SetV("HeaderForeColor", value)
            End Set
        End Property
        Public Property HeaderWordWrap As Boolean
            Get
                Return GetV("HeaderWordWrap", True)
            End Get
            Set(value As Boolean)
                SetV("HeaderWordWrap", value)
            End Set
        End Property
        Public Property HeightOffset As Integer
            Get
                Return GetV("HeightOffset", 6)
            End Get
            Set(value As Integer)
                SetV("HeightOffset", value)
            End Set
        End Property
        Public Property HotTrack As Boolean
            Get
                Return GetV("HotTrack", False)
            End Get
            Set(value As Boolean)
                SetV("HotTrack", value)
            End Set
        End Property
        Public Property HourFont As Font
            Get
                Return GetV(Of Font)("HourFont", New Font(Font.FontFamily, 14.0F))
            End Get
            Set(value As Font)
                SetV("HourFont", value)
            End Set
        End Property
        Public Property HourLineColor As Color
            Get
                Return GetV("HourLineColor", Color.FromArgb(165, 191, 225))
            End Get
            Set(value As Color)
                SetV("HourLineColor", value)
            End Set
        End Property
        Public Property ImageColumnWidth As Integer
            Get
                Return GetV("ImageColumnWidth", 150)
            End Get
            Set(value As Integer)
                SetV("ImageColumnWidth", value)
            End Set
        End Property
        Public Property ImageList As ImageList
            Get
                Return GetV(Of ImageList)("ImageList", Nothing)
            End Get
            Set(value As ImageList)
                SetV("ImageList", value)
            End Set
        End Property
        Public Property ImageOrientation As enumImageOrientation
            Get
                Return GetV("ImageOrientation", enumImageOrientation.Horizontal)
            End Get
            Set(value As enumImageOrientation)
                SetV("ImageOrientation", value)
            End Set
        End Property
        Public Property ImageType As enumImageType
            Get
                Return GetV("ImageType", enumImageType.Bmp)
            End Get
            Set(value As enumImageType)
                SetV("ImageType", value)
            End Set
        End Property
        Public Property InfoLinePriority As Boolean
            Get
                Return GetV("InfoLinePriority", False)
            End Get
            Set(value As Boolean)
                SetV("InfoLinePriority", value)
            End Set
        End Property
        Public Property MergeInfoLine As Boolean
            Get
                Return GetV("MergeInfoLine", False)
            End Get
            Set(value As Boolean)
                SetV("MergeInfoLine", value)
            End Set
        End Property
        Public Property MilitaryTime As Boolean
            Get
                Return GetV("MilitaryTime", False)
            End Get
            Set(value As Boolean)
                SetV("MilitaryTime", value)
            End Set
        End Property
        Public Property MinuteFormat As enumMinuteFormat
            Get
                Return GetV("MinuteFormat", enumMinuteFormat.Double)
            End Get
            Set(value As enumMinuteFormat)
                SetV("MinuteFormat", value)
            End Set
        End Property
        Public Property MinuteLineColor As Color
            Get
                Return GetV("MinuteLineColor", Color.FromArgb(213, 225, 241))
            End Get
            Set(value As Color)
                SetV("MinuteLineColor", value)
            End Set
        End Property
        Public Property MinuteLines As Boolean
            Get
                Return GetV("MinuteLines", True)
            End Get
            Set(value As Boolean)
                SetV("MinuteLines", value)
            End Set
        End Property
        Public Property MultipleZones As Boolean
            Get
                Return GetV("MultipleZones", False)
            End Get
            Set(value As Boolean)
                SetV("MultipleZones", value)
            End Set
        End Property
        ''' <summary>Hours between the second time scale and the first.</summary>
        Public Property ZoneOffset As Integer
            Get
                Return GetV("ZoneOffset", 0)
            End Get
            Set(value As Integer)
                SetV("ZoneOffset", value)
            End Set
        End Property
        Public Property NonPrimeColor As Color
            Get
                Return GetV("NonPrimeColor", Color.FromArgb(230, 237, 247))
            End Get
            Set(value As Color)
                SetV("NonPrimeColor", value)
            End Set
        End Property
        Public Property PrimeTimeColor As Color
            Get
                Return GetV("PrimeTimeColor", Color.White)
            End Get
            Set(value As Color)
                SetV("PrimeTimeColor", value)
            End Set
        End Property
        ''' <summary>Minutes after midnight where prime (working) time starts.</summary>
        Public Property PrimeTimeStart As Integer
            Get
                Return GetV("PrimeTimeStart", 480)
            End Get
            Set(value As Integer)
                SetV("PrimeTimeStart", value)
            End Set
        End Property
        Public Property PrimeTimeEnd As Integer
            Get
                Return GetV("PrimeTimeEnd", 1020)
            End Get
            Set(value As Integer)
                SetV("PrimeTimeEnd", value)
            End Set
        End Property
        Public Property SelectedAppStyle As enumSelectedAppStyle
            Get
                Return GetV("SelectedAppStyle", enumSelectedAppStyle.Regular)
            End Get
            Set(value As enumSelectedAppStyle)
                SetV("SelectedAppStyle", value)
            End Set
        End Property
        Public Property SelectedBackColor As Color
            Get
                Return GetV("SelectedBackColor", Color.FromArgb(41, 76, 121))
            End Get
            Set(value As Color)
                SetV("SelectedBackColor", value)
            End Set
        End Property
        Public Property SelectedForeColor As Color
            Get
                Return GetV("SelectedForeColor", Color.FromArgb(93, 140, 201))
            End Get
            Set(value As Color)
                SetV("SelectedForeColor", value)
            End Set
        End Property
        Public Property SelectedTimeColor As Color
            Get
                Return GetV("SelectedTimeColor", Color.FromArgb(169, 169, 169))
            End Get
            Set(value As Color)
                SetV("SelectedTimeColor", value)
            End Set
        End Property
        Public Property SelectLineInTime As Boolean
            Get
                Return GetV("SelectLineInTime", False)
            End Get
            Set(value As Boolean)
                SetV("SelectLineInTime", value)
            End Set
        End Property
        Public Property SelectOnRightClick As Boolean
            Get
                Return GetV("SelectOnRightClick", True)
            End Get
            Set(value As Boolean)
                SetV("SelectOnRightClick", value)
            End Set
        End Property
        Public Property TimeBackColor As Color
            Get
                Return GetV("TimeBackColor", Color.FromArgb(227, 239, 255))
            End Get
            Set(value As Color)
                SetV("TimeBackColor", value)
            End Set
        End Property
        Public Property TimeBackColorTo As Color
            Get
                Return GetV("TimeBackColorTo", Color.White)
            End Get
            Set(value As Color)
                SetV("TimeBackColorTo", value)
            End Set
        End Property
        Public Property TimeFillType As Dbi.enumFillType
            Get
                Return GetV("TimeFillType", Dbi.enumFillType.Solid)
            End Get
            Set(value As Dbi.enumFillType)
                SetV("TimeFillType", value)
            End Set
        End Property
        Public Property TimeBorder As Dbi.enumBorderType
            Get
                Return GetV("TimeBorder", Dbi.enumBorderType.Flat)
            End Get
            Set(value As Dbi.enumBorderType)
                SetV("TimeBorder", value)
            End Set
        End Property
        Public Property TimeBorderStyle As enumTimeBorderStyle
            Get
                Return GetV("TimeBorderStyle", enumTimeBorderStyle.Time)
            End Get
            Set(value As enumTimeBorderStyle)
                SetV("TimeBorderStyle", value)
            End Set
        End Property
        Public Property TimeBreakLine As Boolean
            Get
                Return GetV("TimeBreakLine", True)
            End Get
            Set(value As Boolean)
                SetV("TimeBreakLine", value)
            End Set
        End Property
        Public Property TimeFont As Font
            Get
                Return GetV(Of Font)("TimeFont", Font)
            End Get
            Set(value As Font)
                SetV("TimeFont", value)
            End Set
        End Property
        Public Property TimeForeColor As Color
            Get
                Return GetV("TimeForeColor", Color.FromArgb(93, 140, 201))
            End Get
            Set(value As Color)
                SetV("TimeForeColor", value)
            End Set
        End Property
        Public Property TimeGuideOnMove As Boolean
            Get
                Return GetV("TimeGuideOnMove", False)
            End Get
            Set(value As Boolean)
                SetV("TimeGuideOnMove", value)
            End Set
        End Property
        Public Property TimeGuideOnSelect As Boolean
            Get
                Return GetV("TimeGuideOnSelect", False)
            End Get
            Set(value As Boolean)
                SetV("TimeGuideOnSelect", value)
            End Set
        End Property
        ''' <summary>Shows each row's end time beside its start time.</summary>
        Public Property TimeShowAll As Boolean
            Get
                Return GetV("TimeShowAll", False)
            End Get
            Set(value As Boolean)
                SetV("TimeShowAll", value)
            End Set
        End Property
        Public Property TimeType As enumTimeType
            Get
                Return GetV("TimeType", enumTimeType.Split)
            End Get
            Set(value As enumTimeType)
                SetV("TimeType", value)
            End Set
        End Property
        Public Property AmPmPosition As enumAmPmPosition
            Get
                Return GetV("AmPmPosition", enumAmPmPosition.Left)
            End Get
            Set(value As enumAmPmPosition)
                SetV("AmPmPosition", value)
            End Set
        End Property
        Public Property TitleBackColor As Color
            Get
                Return GetV("TitleBackColor", Color.FromArgb(227, 239, 255))
            End Get
            Set(value As Color)
                SetV("TitleBackColor", value)
            End Set
        End Property
        Public Property TitleBackColorTo As Color
            Get
                Return GetV("TitleBackColorTo", Color.Empty)
            End Get
            Set(value As Color)
                SetV("TitleBackColorTo", value)
            End Set
        End Property
        Public Property TitleBorder As Dbi.enumBorderType
            Get
                Return GetV("TitleBorder", Dbi.enumBorderType.Flat)
            End Get
            Set(value As Dbi.enumBorderType)
                SetV("TitleBorder", value)
            End Set
        End Property
        Public Property TitleFont As Font
            Get
                Return GetV(Of Font)("TitleFont", Font)
            End Get
            Set(value As Font)
                SetV("TitleFont", value)
            End Set
        End Property
        Public Property TitleForeColor As Color
            Get
                Return GetV("TitleForeColor", SystemColors.ControlText)
            End Get
            Set(value As Color)
                SetV("TitleForeColor", value)
            End Set
        End Property
        Public Property TitlePosition As enumTitlePosition
            Get
                Return GetV("TitlePosition", enumTitlePosition.MiddleCenter)
            End Get
            Set(value As enumTitlePosition)
                SetV("TitlePosition", value)
            End Set
        End Property
        Public Property TodayBackColor As Color
            Get
                Return GetV("TodayBackColor", Color.FromArgb(251, 230, 148))
            End Get
            Set(value As Color)
                SetV("TodayBackColor", value)
            End Set
        End Property
        Public Property TodayBackColorTo As Color
            Get
                Return GetV("TodayBackColorTo", Color.FromArgb(238, 147, 17))
            End Get
            Set(value As Color)
                SetV("TodayBackColorTo", value)
            End Set
        End Property
        Public Property TodayDisplayStyle As enumTodayDisplayStyle
            Get
                Return GetV("TodayDisplayStyle", enumTodayDisplayStyle.Solid)
            End Get
            Set(value As enumTodayDisplayStyle)
                SetV("TodayDisplayStyle", value)
            End Set
        End Property
        Public Property TodayFillType As Dbi.enumFillType
            Get
                Return GetV("TodayFillType", Dbi.enumFillType.Vertical)
            End Get
            Set(value As Dbi.enumFillType)
                SetV("TodayFillType", value)
            End Set
        End Property
        Public Property ViewBackColor As Color
            Get
                Return GetV("ViewBackColor", Color.Empty)
            End Get
            Set(value As Color)
                SetV("ViewBackColor", value)
            End Set
        End Property
        Public Property PrintFont As Font
            Get
                Return GetV(Of Font)("PrintFont", Font)
            End Get
            Set(value As Font)
                SetV("PrintFont", value)
            End Set
        End Property
        Public Property PrintReportType As enumPrintReportType
            Get
                Return GetV("PrintReportType", enumPrintReportType.VisibleColumnsOnly)
            End Get
            Set(value As enumPrintReportType)
                SetV("PrintReportType", value)
            End Set
        End Property
        ''' <summary>Columns per printed page (0: DisplayColumns).</summary>
        Public Property PrintDisplayColumns As Integer
            Get
                Return GetV("PrintDisplayColumns", 0)
            End Get
            Set(value As Integer)
                SetV("PrintDisplayColumns", value)
            End Set
        End Property
        ''' <summary>First printed minute after midnight (with PrintTimeEnd 0: TimeStart).</summary>
        Public Property PrintTimeStart As Integer
            Get
                Return GetV("PrintTimeStart", 0)
            End Get
            Set(value As Integer)
                SetV("PrintTimeStart", value)
            End Set
        End Property
        Public Property PrintTimeEnd As Integer
            Get
                Return GetV("PrintTimeEnd", 0)
            End Get
            Set(value As Integer)
                SetV("PrintTimeEnd", value)
            End Set
        End Property
        Public Property PrintTitle As String
            Get
                Return GetV("PrintTitle", "")
            End Get
            Set(value As String)
                SetV("PrintTitle", value)
            End Set
        End Property
        Public Property PrintSubTitle As String
            Get
                Return GetV("PrintSubTitle", "")
            End Get
            Set(value As String)
                SetV("PrintSubTitle", value)
            End Set
        End Property
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e) : Relayout()
        End Sub
        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e) : Relayout()
        End Sub
#End Region

#Region " Selection "
        ''' <summary>Index of the selected appointment; -1 for none.</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedAppointment As Integer
            Get
                Return _selIndex
            End Get
            Set(value As Integer)
                If value >= _appointments.Count Then value = -1
                If value < -1 Then value = -1
                If value = _selIndex Then Return
                Dim old As Integer = _selIndex
                _selIndex = value
                If value >= 0 Then _hasSel = False
                If old >= 0 AndAlso old < _appointments.Count Then
                    RaiseEvent AfterAppointmentUnSelect(Me, New AfterAppointmentUnSelectEventArgs(_appointments(old), old))
                End If
                Invalidate()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property SelectedAppointmentItem As dbiAppointmentItem
            Get
                If _selIndex >= 0 AndAlso _selIndex < _appointments.Count Then Return _appointments(_selIndex)
                Return Nothing
            End Get
        End Property

        ''' <summary>Selects minutes start..end in the 1-based column; (-1,-1,-1) clears the time selection.</summary>
        Public Sub SelectTime(column As Integer, start As Integer, [end] As Integer)
            If column < 0 OrElse start < 0 Then
                _hasSel = False
            Else
                _hasSel = True : _selColNumber = Math.Max(1, column) : _selStart = start : _selEnd = Math.Max([end], start)
                SelectedAppointment = -1
            End If
            Invalidate()
        End Sub

        Private Sub SelectByUser(index As Integer)
            If index = _selIndex Then Return
            SelectedAppointment = index
            If index >= 0 Then RaiseEvent AfterAppointmentSelect(Me, New AfterAppointmentSelectEventArgs(_appointments(index), index))
        End Sub
#End Region

#Region " Columns and layout "
        Private Function ResKind(t As enumAppointmentType) As String
            Select Case t
                Case enumAppointmentType.Contact : Return "C"
                Case enumAppointmentType.Location, enumAppointmentType.Collision : Return "L"
                Case enumAppointmentType.Task : Return "T"
            End Select
            Return ""
        End Function

        Private Function ResList(kind As String) As IList
            Select Case kind
                Case "C" : Return _contacts
                Case "L" : Return _locations
                Case "T" : Return _tasks
            End Select
            Return New ArrayList()
        End Function

        Private Shared Sub SetRes(c As ColInfo, r As Object)
            If TypeOf r Is dbiContactItem Then c.Contact = DirectCast(r, dbiContactItem)
            If TypeOf r Is dbiLocationItem Then c.Location = DirectCast(r, dbiLocationItem)
            If TypeOf r Is dbiTaskItem Then c.Task = DirectCast(r, dbiTaskItem)
        End Sub

        Private Function DayHeader(d As Date) As String
            Dim dn() As String = DayNames
            Dim dayName As String = If(dn IsNot Nothing AndAlso dn.Length = 7, dn(d.DayOfWeek).Trim(), d.ToString("ddd"))
            Return dayName & " " & d.ToString("d MMM yyyy")
        End Function

        ''' <summary>Every column in order: by ColumnTypes, by resources (AppointmentType, then GroupType) or by date.</summary>
        Friend Function AllColumns() As List(Of ColInfo)
            Dim cols As New List(Of ColInfo)
            If _columnTypes.Count > 0 Then
                For Each ct In _columnTypes
                    cols.Add(New ColInfo With {.HasDate = True, .Day = ct.Date.Date, .Header = DayHeader(ct.Date.Date)})
                Next
            Else
                Dim k1 As String = ResKind(_appType)
                Dim k2 As String = ""
                Select Case _groupType
                    Case enumGroupType.Contact : k2 = "C"
                    Case enumGroupType.Location : k2 = "L"
                    Case enumGroupType.Task : k2 = "T"
                    Case enumGroupType.Date : k2 = "D"
                End Select
                If k2 = k1 Then k2 = ""
                If k1 = "" AndAlso k2 <> "D" Then k1 = k2 : k2 = ""
                If k1 <> "" AndAlso ResList(k1).Count = 0 Then k1 = ""
                If k2 <> "" AndAlso k2 <> "D" AndAlso ResList(k2).Count = 0 Then k2 = ""
                Dim span As Integer = Math.Max(0, CInt((_dateEnd.Date - _date.Date).TotalDays)) + 1
                If k1 = "" Then
                    For i As Integer = 0 To Math.Max(_displayColumns, span) - 1
                        Dim d As Date = _date.Date.AddDays(i)
                        cols.Add(New ColInfo With {.HasDate = True, .Day = d, .Header = DayHeader(d)})
                    Next
                ElseIf k2 = "D" Then
                    For i As Integer = 0 To span - 1
                        Dim d As Date = _date.Date.AddDays(i)
                        For Each r In ResList(k1)
                            Dim c As New ColInfo With {.HasDate = True, .Day = d, .Header = r.ToString() & vbCrLf & DayHeader(d)}
                            SetRes(c, r) : cols.Add(c)
                        Next
                    Next
                Else
                    For Each r In ResList(k1)
                        If k2 = "" Then
                            Dim c As New ColInfo With {.Day = _date.Date, .Header = r.ToString()}
                            SetRes(c, r) : cols.Add(c)
                        Else
                            For Each r2 In ResList(k2)
                                Dim c As New ColInfo With {.Day = _date.Date, .Header = r.ToString() & vbCrLf & r2.ToString()}
                                SetRes(c, r) : SetRes(c, r2) : cols.Add(c)
                            Next
                        End If
                    Next
                End If
            End If
            For i As Integer = 0 To cols.Count - 1
                cols(i).Number = i + 1
            Next
            Return cols
        End Function

        Private Function VisibleColumns(all As List(Of ColInfo)) As List(Of ColInfo)
            Dim n As Integer = Math.Min(Math.Max(1, _displayColumns), all.Count)
            _colOffset = Math.Max(0, Math.Min(_colOffset, all.Count - n))
            Return all.GetRange(_colOffset, n)
        End Function

        Private Function ScreenBounds() As Rectangle
            Dim r As Rectangle = ClientRectangle
            r.Width -= If(_vscroll.Visible, _vscroll.Width, 0)
            r.Height -= If(_hscroll.Visible, _hscroll.Height, 0)
            Return r
        End Function

        Private Function RowHeight() As Integer
            Return Math.Max(20, TimeFont.Height + 6)
        End Function

        ''' <summary>The screen layout (built once per change).</summary>
        Friend Function Layout() As DVLayout
            If _layout Is Nothing Then
                Dim all = AllColumns()
                Dim vis = VisibleColumns(all)
                Dim showH As Boolean = all.Count > vis.Count
                If _hscroll.Visible <> showH Then _hscroll.Visible = showH
                If showH Then
                    _hscroll.Minimum = 0 : _hscroll.LargeChange = vis.Count
                    _hscroll.Maximum = all.Count - 1 : _hscroll.Value = _colOffset
                End If
                Dim rows As Integer = Math.Max(1, CInt(Math.Ceiling((_timeEnd - _timeStart) / CDbl(_timeIncrement))))
                Dim L = BuildLayout(ScreenBounds(), vis, _timeStart, _timeEnd, 0, RowHeight())
                Dim visRows As Integer = Math.Max(1, L.GridRect.Height \ L.RowH)
                _vertScroll = Math.Max(0, Math.Min(_vertScroll, rows - visRows))
                L = BuildLayout(ScreenBounds(), vis, _timeStart, _timeEnd, _vertScroll, RowHeight())
                _vscroll.Minimum = 0 : _vscroll.LargeChange = visRows
                _vscroll.Maximum = Math.Max(0, rows - 1) : _vscroll.Value = Math.Min(_vertScroll, _vscroll.Maximum)
                _layout = L
            End If
            Return _layout
        End Function

        Private Function TitleLines() As Integer
            Return _titleText.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None).Length
        End Function

        Friend Function BuildLayout(bounds As Rectangle, cols As List(Of ColInfo), fromMin As Integer, toMin As Integer,
                                    firstRow As Integer, rowH As Integer) As DVLayout
            Dim L As New DVLayout With {.Bounds = bounds, .FromMin = fromMin, .ToMin = Math.Max(toMin, fromMin + _timeIncrement),
                .FirstRow = firstRow, .RowH = rowH, .Inc = _timeIncrement}
            Dim y As Integer = bounds.Top
            If _titleText <> "" Then
                Dim th As Integer = If(_titleHeight > 0, _titleHeight, TitleFont.Height * TitleLines() + 6)
                L.TitleRect = New Rectangle(bounds.Left, y, bounds.Width, th) : y += th
            End If
            Dim hh As Integer = If(_displayHeader, Math.Max(_headerHeight, 0), 0)
            L.HeaderRect = New Rectangle(bounds.Left + _timeWidth, y, bounds.Width - _timeWidth, hh) : y += hh
            Dim ah As Integer = If(_displayAllDay, Math.Max(_allDayHeight, 0), 0)
            L.AllDayRect = New Rectangle(bounds.Left + _timeWidth, y, bounds.Width - _timeWidth, ah) : y += ah
            L.GridRect = New Rectangle(bounds.Left + _timeWidth, y, Math.Max(1, bounds.Width - _timeWidth), Math.Max(1, bounds.Bottom - y))
            L.TimeRect = New Rectangle(bounds.Left, y, _timeWidth, L.GridRect.Height)
            Dim n As Integer = Math.Max(1, cols.Count)
            Dim w As Integer = L.GridRect.Width \ n
            For i As Integer = 0 To cols.Count - 1
                Dim c As New ColInfo With {.HasDate = cols(i).HasDate, .Day = cols(i).Day, .Contact = cols(i).Contact,
                    .Location = cols(i).Location, .Task = cols(i).Task, .Header = cols(i).Header, .Number = cols(i).Number,
                    .X = L.GridRect.Left + i * w, .W = If(i = cols.Count - 1, L.GridRect.Right - (L.GridRect.Left + i * w), w)}
                L.Cols.Add(c)
            Next
            ' appointments
            Dim allDayCount As New Dictionary(Of ColInfo, Integer)
            For Each c In L.Cols
                Dim boxes As New List(Of AppBox)
                For i As Integer = 0 To _appointments.Count - 1
                    Dim a = _appointments(i)
                    If a Is Nothing OrElse Not Matches(a, c) Then Continue For
                    Dim s As Date = If(a.End < a.Start, a.End, a.Start)
                    Dim e As Date = If(a.End < a.Start, a.Start, a.End)
                    Dim baseDay As Date = If(c.HasDate, c.Day, s.Date)
                    If a.AllDayEvent Then
                        Dim k As Integer = 0
                        allDayCount.TryGetValue(c, k)
                        allDayCount(c) = k + 1
                        Dim hgt As Integer = Math.Max(12, Math.Min(18, L.AllDayRect.Height - 2))
                        L.Boxes.Add(New AppBox With {.Index = i, .Col = c, .Rect = New Rectangle(c.X + 2, L.AllDayRect.Top + 1 + k * hgt, c.W - 4, hgt - 1), .S = 0, .E = 1440})
                        Continue For
                    End If
                    Dim sm As Integer = CInt(Math.Max(0, (s - baseDay).TotalMinutes))
                    Dim em As Integer = CInt(Math.Min(1440, (e - baseDay).TotalMinutes))
                    If em <= sm Then em = sm + Math.Max(1, _timeIncrement \ 2)
                    boxes.Add(New AppBox With {.Index = i, .Col = c, .S = sm, .E = em})
                Next
                boxes.Sort(Function(p, q) If(p.S <> q.S, p.S.CompareTo(q.S), p.Index.CompareTo(q.Index)))
                Dim laneEnds As New List(Of Integer)
                For Each b In boxes
                    Dim lane As Integer = laneEnds.FindIndex(Function(x) x <= b.S)
                    If lane < 0 Then laneEnds.Add(b.E) : lane = laneEnds.Count - 1 Else laneEnds(lane) = b.E
                    b.Lane = lane
                Next
                Dim lanes As Integer = Math.Max(1, laneEnds.Count)
                Dim lw As Integer = Math.Max(8, (c.W - 12) \ lanes)
                For Each b In boxes
                    Dim y1 As Integer = L.MinuteToY(b.S)
                    Dim y2 As Integer = L.MinuteToY(b.E)
                    b.Rect = New Rectangle(c.X + 6 + b.Lane * lw, y1 + 1, lw - 2, Math.Max(6, y2 - y1 - 2))
                    L.Boxes.Add(b)
                Next
            Next
            Return L
        End Function

        ''' <summary>Whether the appointment belongs in the column (its date, contact, location and task).</summary>
        Friend Function Matches(a As dbiAppointmentItem, c As ColInfo) As Boolean
            Dim s As Date = If(a.End < a.Start, a.End, a.Start)
            Dim e As Date = If(a.End < a.Start, a.Start, a.End)
            If c.HasDate Then
                If Not (s < c.Day.AddDays(1) AndAlso (e > c.Day OrElse s >= c.Day)) Then Return False
            Else
                Dim last As Date = If(_groupWithDate, _date.Date, If(_dateEnd.Date > _date.Date, _dateEnd.Date, _date.Date))
                If s.Date < _date.Date OrElse s.Date > last Then Return False
            End If
            If c.Contact IsNot Nothing AndAlso Not SameID(a.ContactID, c.Contact.EntryID) Then Return False
            If c.Location IsNot Nothing AndAlso Not SameID(a.LocationID, c.Location.EntryID) Then Return False
            If c.Task IsNot Nothing AndAlso Not SameID(a.TaskID, c.Task.EntryID) Then Return False
            Return True
        End Function

        Private Shared Function SameID(a As String, b As String) As Boolean
            Return String.Equals(If(a, ""), If(b, ""), StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function AreaMatches(ar As dbiCustomArea, c As ColInfo, minute As Integer) As Boolean
            Dim day As Date = If(c.HasDate, c.Day, _date.Date)
            Dim t As Date = day.AddMinutes(minute)
            ' the grid works in whole minutes: an area's start and end count to the minute
            Dim areaStart As New Date(ar.Start.Ticks - ar.Start.Ticks Mod TimeSpan.TicksPerMinute), areaEnd As New Date(ar.End.Ticks - ar.End.Ticks Mod TimeSpan.TicksPerMinute)
            If Not (t >= areaStart AndAlso t < areaEnd) Then Return False
            If c.Contact IsNot Nothing AndAlso Not String.IsNullOrEmpty(ar.ContactID) AndAlso Not SameID(ar.ContactID, c.Contact.EntryID) Then Return False
            If c.Location IsNot Nothing AndAlso Not String.IsNullOrEmpty(ar.LocationID) AndAlso Not SameID(ar.LocationID, c.Location.EntryID) Then Return False
            If c.Task IsNot Nothing AndAlso Not String.IsNullOrEmpty(ar.TaskID) AndAlso Not SameID(ar.TaskID, c.Task.EntryID) Then Return False
            Return True
        End Function

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Relayout()
        End Sub
#End Region

#Region " Hit tests "
        Private Function BoxAt(p As Point) As AppBox
            Dim L = Layout()
            If Not (L.GridRect.Contains(p) OrElse L.AllDayRect.Contains(p)) Then Return Nothing
            For i As Integer = L.Boxes.Count - 1 To 0 Step -1
                If L.Boxes(i).Rect.Contains(p) Then Return L.Boxes(i)
            Next
            Return Nothing
        End Function

        Public Function AppointmentAt(p As Point) As Integer
            Dim b = BoxAt(p)
            Return If(b Is Nothing, -1, b.Index)
        End Function

        Public Function AppointmentAt(x As Integer, y As Integer) As Integer
            Return AppointmentAt(New Point(x, y))
        End Function

        Public Function AppointmentObjectAt(p As Point) As dbiAppointmentItem
            Dim i = AppointmentAt(p)
            Return If(i >= 0, _appointments(i), Nothing)
        End Function

        ''' <summary>0-based index among all columns, or -1.</summary>
        Public Function ColumnAt(p As Point) As Integer
            Dim L = Layout()
            If p.Y < L.HeaderRect.Top OrElse p.Y >= L.GridRect.Bottom Then Return -1
            Dim c = L.ColAtX(p.X)
            Return If(c Is Nothing, -1, c.Number - 1)
        End Function

        Public Function DateTimeAt(p As Point) As Date
            Dim L = Layout()
            Dim c = L.ColAtX(p.X)
            If c Is Nothing Then Return Date.MinValue
            Dim day As Date = If(c.HasDate, c.Day, _date.Date)
            If p.Y < L.GridRect.Top Then Return day
            Return day.AddMinutes(L.YToMinute(p.Y))
        End Function

        Public Function DayViewItemAt(p As Point) As enumDayViewItem
            Dim L = Layout()
            If L.TitleRect.Contains(p) Then Return enumDayViewItem.Title
            If L.HeaderRect.Contains(p) Then Return enumDayViewItem.Header
            If BoxAt(p) IsNot Nothing Then Return enumDayViewItem.Appointment
            If L.AllDayRect.Contains(p) Then Return enumDayViewItem.AllDay
            If L.TimeRect.Contains(p) Then Return enumDayViewItem.Time
            If L.GridRect.Contains(p) Then Return enumDayViewItem.Cell
            Return enumDayViewItem.None
        End Function

        Private Function ResourceAt(p As Point, kind As String) As Object
            Dim b = BoxAt(p)
            If b IsNot Nothing Then
                Dim a = _appointments(b.Index)
                Select Case kind
                    Case "C" : Return _contacts.FindByEntryID(a.ContactID)
                    Case "L" : Return _locations.FindByEntryID(a.LocationID)
                    Case "T" : Return _tasks.FindByEntryID(a.TaskID)
                End Select
            End If
            Dim L = Layout()
            If p.Y < L.HeaderRect.Top OrElse p.Y >= L.GridRect.Bottom Then Return Nothing
            Dim c = L.ColAtX(p.X)
            If c Is Nothing Then Return Nothing
            Select Case kind
                Case "C" : Return c.Contact
                Case "L" : Return c.Location
                Case "T" : Return c.Task
            End Select
            Return Nothing
        End Function

        Public Function ContactObjectAt(p As Point) As dbiContactItem
            Return CType(ResourceAt(p, "C"), dbiContactItem)
        End Function
        Public Function LocationObjectAt(p As Point) As dbiLocationItem
            Return CType(ResourceAt(p, "L"), dbiLocationItem)
        End Function
        Public Function TaskObjectAt(p As Point) As dbiTaskItem
            Return CType(ResourceAt(p, "T"), dbiTaskItem)
        End Function
        Public Function ContactAt(p As Point) As Integer
            Return _contacts.IndexOf(ContactObjectAt(p))
        End Function
        Public Function LocationAt(p As Point) As Integer
            Return _locations.IndexOf(LocationObjectAt(p))
        End Function
        Public Function TaskAt(p As Point) As Integer
            Return _tasks.IndexOf(TaskObjectAt(p))
        End Function

        ''' <summary>The custom areas covering the point's time in its column.</summary>
        Public Function CustomAreasAt(p As Point) As List(Of dbiCustomArea)
            Dim res As New List(Of dbiCustomArea)
            Dim L = Layout()
            If Not L.GridRect.Contains(p) Then Return res
            Dim c = L.ColAtX(p.X)
            If c Is Nothing Then Return res
            Dim m As Integer = L.YToMinute(p.Y)
            For Each ar In _customAreas
                If AreaMatches(ar, c, m) Then res.Add(ar)
            Next
            Return res
        End Function

        ''' <summary>Index of the first other appointment overlapping the item (same location only when asked), or -1.</summary>
        Public Function AppointmentConflict(item As dbiAppointmentItem, sameLocation As Boolean) As Integer
            If item Is Nothing Then Return -1
            For i As Integer = 0 To _appointments.Count - 1
                Dim o = _appointments(i)
                If o Is Nothing OrElse o Is item Then Continue For
                If sameLocation AndAlso Not SameID(o.LocationID, item.LocationID) Then Continue For
                If o.Start < item.End AndAlso item.Start < o.End Then Return i
            Next
            Return -1
        End Function

        Public Function FindFirstConflict(index As Integer, sameLocation As Boolean) As Integer
            If index < 0 OrElse index >= _appointments.Count Then Return -1
            Return AppointmentConflict(_appointments(index), sameLocation)
        End Function
#End Region

#Region " Painting "
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Not _firstDrawn Then
                _firstDrawn = True
                RaiseEvent FirstDraw(Me, New FirstDrawEventArgs())
            End If
            Render(e.Graphics, Layout(), True)
        End Sub

        Private Shared Function Blank(c As Color) As Boolean
            Return c.IsEmpty OrElse c.A = 0
        End Function

        Private Sub Fill(g As Graphics, r As Rectangle, c1 As Color, c2 As Color, ft As Dbi.enumFillType)
            If Blank(c1) Then Return
            FillBack(g, r, c1, c2, ft.ToString())
        End Sub

        Private Function TimeLabel(m As Integer, hourRow As Boolean) As String
            Dim h As Integer = (m \ 60) Mod 24
            Dim mi As Integer = m Mod 60
            Dim mil As Boolean = MilitaryTime OrElse MinuteFormat = enumMinuteFormat.TwentyFourHour
            Dim hh As Integer = If(mil, h, If(h Mod 12 = 0, 12, h Mod 12))
            Dim ap As String = If(mil OrElse AmPmPosition = enumAmPmPosition.None, "", If(h < 12, "am", "pm"))
            Dim mm As String
            Select Case MinuteFormat
                Case enumMinuteFormat.Single : mm = mi.ToString()
                Case enumMinuteFormat.Colon : mm = ":" & mi.ToString("00")
                Case Else : mm = mi.ToString("00")
            End Select
            Select Case TimeType
                Case enumTimeType.Full
                    Return hh.ToString() & ":" & mi.ToString("00") & If(ap = "", "", " " & ap)
                Case Else
                    If hourRow Then
                        If AmPmPosition = enumAmPmPosition.Minutes Then Return hh.ToString() & " " & mm & ap
                        Return hh.ToString() & " " & mm & If(ap = "", "", " " & ap)
                    End If
                    If AmPmPosition = enumAmPmPosition.Minutes Then Return mm & ap
                    Return mm
            End Select
        End Function

        Friend Sub Render(g As Graphics, L As DVLayout, screen As Boolean)
            Dim b As Rectangle = L.Bounds
            Using br As New SolidBrush(If(Blank(ViewBackColor), BackColor, ViewBackColor))
                g.FillRectangle(br, b)
            End Using
            ' title
            If L.TitleRect.Height > 0 Then
                Fill(g, L.TitleRect, TitleBackColor, TitleBackColorTo, Dbi.enumFillType.Vertical)
                Using br As New SolidBrush(TitleForeColor)
                    Dim sf As StringFormat = Dbi.StandInPaint.Format(If(TitlePosition = enumTitlePosition.Left, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter))
                    g.DrawString(_titleText, TitleFont, br, L.TitleRect, sf)
                End Using
                DrawBorder(g, L.TitleRect, TitleBorder.ToString(), BorderColor)
            End If
            ' headers
            For Each c In L.Cols
                Dim hr As New Rectangle(c.X, L.HeaderRect.Top, c.W, L.HeaderRect.Height)
                If hr.Height <= 0 Then Exit For
                Dim ue As New UserDrawnHeaderEventArgs(g, hr, If(c.HasDate, c.Day, _date.Date))
                If screen Then RaiseEvent UserDrawnHeader(Me, ue)
                Dim today As Boolean = DisplayCurrentDate AndAlso c.HasDate AndAlso c.Day = Date.Today
                If ue.PaintBackground Then
                    If today Then
                        Fill(g, hr, TodayBackColor, TodayBackColorTo, TodayFillType)
                    Else
                        Fill(g, hr, HeaderBackColor, HeaderBackColorTo, HeaderFillType)
                    End If
                    DrawBorder(g, hr, HeaderBorderType.ToString(), HeaderBorderColor)
                End If
                If ue.PaintText Then
                    Using br As New SolidBrush(HeaderForeColor)
                        Dim sf As StringFormat = Dbi.StandInPaint.Format(HeaderAlign)
                        If Not HeaderWordWrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
                        g.DrawString(c.Header, HeaderFont, br, hr, sf)
                    End Using
                End If
            Next
            ' all-day band
            If L.AllDayRect.Height > 0 Then Fill(g, L.AllDayRect, AllDayBackColor, AllDayBackColorTo, AllDayFillType)
            ' cells
            Dim st As GraphicsState = g.Save()
            g.SetClip(L.GridRect)
            Dim rows As Integer = CInt(Math.Ceiling((L.ToMin - L.FromMin) / CDbl(L.Inc)))
            For r As Integer = L.FirstRow To rows - 1
                Dim m As Integer = L.FromMin + r * L.Inc
                Dim y As Integer = L.MinuteToY(m)
                If y > L.GridRect.Bottom Then Exit For
                For Each c In L.Cols
                    Dim cell As New Rectangle(c.X, y, c.W, L.RowH)
                    Dim prime As Boolean = m >= PrimeTimeStart AndAlso m < PrimeTimeEnd
                    Dim cc As Color = If(prime, PrimeTimeColor, NonPrimeColor)
                    If Not Blank(cc) Then
                        Using br As New SolidBrush(cc)
                            g.FillRectangle(br, cell)
                        End Using
                    End If
                    For Each ar In _customAreas
                        If AreaMatches(ar, c, m) Then Fill(g, cell, ar.BackColor, ar.BackColorTo, ar.FillType)
                    Next
                    If _hasSel AndAlso c.Number = _selColNumber AndAlso m >= _selStart AndAlso m < _selEnd AndAlso screen Then
                        Using br As New SolidBrush(SelectedTimeColor)
                            g.FillRectangle(br, cell)
                        End Using
                    End If
                Next
                Dim lineC As Color = If(m Mod 60 = 0, HourLineColor, MinuteLineColor)
                If (m Mod 60 = 0 OrElse MinuteLines) AndAlso Not Blank(lineC) Then
                    Using p As New Pen(lineC)
                        g.DrawLine(p, L.GridRect.Left, y, L.GridRect.Right, y)
                    End Using
                End If
            Next
            Using p As New Pen(If(Blank(ColumnSepColor), Color.Gray, ColumnSepColor), Math.Max(1, ColumnSepWidth))
                For Each c In L.Cols
                    g.DrawLine(p, c.X, L.GridRect.Top, c.X, L.GridRect.Bottom)
                Next
            End Using
            If DisplayCurrentTime Then
                Dim ny As Integer = L.MinuteToY(CInt(Now.TimeOfDay.TotalMinutes))
                Using p As New Pen(CurrentTimeColor, 2)
                    g.DrawLine(p, L.GridRect.Left, ny, L.GridRect.Right, ny)
                End Using
            End If
            g.Restore(st)
            ' time column
            RenderTime(g, L)
            ' appointments
            For Each bx In L.Boxes
                Dim st2 As GraphicsState = g.Save()
                g.SetClip(If(bx.Rect.Top >= L.AllDayRect.Top AndAlso bx.Rect.Bottom <= L.AllDayRect.Bottom AndAlso L.AllDayRect.Height > 0, L.AllDayRect, L.GridRect))
                RenderAppointment(g, bx, screen AndAlso bx.Index = _selIndex, screen)
                g.Restore(st2)
            Next
            If screen AndAlso _mode = MouseMode.MoveApp OrElse _mode = MouseMode.ResizeEnd OrElse _mode = MouseMode.ResizeStart Then
                If screen AndAlso Not _dragPreview.IsEmpty Then
                    Using p As New Pen(If(Blank(DragLineColor), Color.Black, DragLineColor), 2)
                        p.DashStyle = DashStyle.Dash
                        g.DrawRectangle(p, _dragPreview)
                    End Using
                    If TimeGuideOnMove Then
                        Using p As New Pen(Color.Red)
                            g.DrawLine(p, L.TimeRect.Left, _dragPreview.Top, L.GridRect.Right, _dragPreview.Top)
                        End Using
                    End If
                End If
            End If
            If screen AndAlso _hasSel AndAlso TimeGuideOnSelect AndAlso _mode = MouseMode.SelectTime Then
                Using p As New Pen(Color.Red)
                    g.DrawLine(p, L.TimeRect.Left, L.MinuteToY(_selStart), L.GridRect.Right, L.MinuteToY(_selStart))
                End Using
            End If
            Using p As New Pen(If(Blank(BorderColor), Color.Gray, BorderColor))
                g.DrawRectangle(p, b.X, b.Y, b.Width - 1, b.Height - 1)
            End Using
        End Sub

        Private Sub RenderTime(g As Graphics, L As DVLayout)
            Dim tr As Rectangle = L.TimeRect
            If tr.Width <= 0 Then Return
            Fill(g, tr, TimeBackColor, TimeBackColorTo, TimeFillType)
            Dim st As GraphicsState = g.Save()
            g.SetClip(tr)
            Dim zones As Boolean = MultipleZones
            Dim zw As Integer = If(zones, tr.Width \ 2, 0)
            Dim rows As Integer = CInt(Math.Ceiling((L.ToMin - L.FromMin) / CDbl(L.Inc)))
            Using br As New SolidBrush(TimeForeColor), p As New Pen(TimeForeColor)
                For r As Integer = L.FirstRow To rows - 1
                    Dim m As Integer = L.FromMin + r * L.Inc
                    Dim y As Integer = L.MinuteToY(m)
                    If y > tr.Bottom Then Exit For
                    Dim hourRow As Boolean = (m Mod 60 = 0) OrElse r = L.FirstRow OrElse L.Inc >= 60
                    Dim txt As String = TimeLabel(m, hourRow)
                    If TimeShowAll Then txt &= "-" & TimeLabel(m + L.Inc, True)
                    Dim f As Font = If(hourRow AndAlso TimeType = enumTimeType.Split AndAlso L.RowH >= HourFont.Height, HourFont, TimeFont)
                    Dim cell As New Rectangle(tr.Left + zw, y, tr.Width - zw - 2, L.RowH)
                    g.DrawString(txt, f, br, cell, Dbi.StandInPaint.Format(ContentAlignment.TopRight))
                    If zones Then
                        Dim zm As Integer = ((m + ZoneOffset * 60) Mod 1440 + 1440) Mod 1440
                        g.DrawString(TimeLabel(zm, True), TimeFont, br, New Rectangle(tr.Left, y, zw - 2, L.RowH), Dbi.StandInPaint.Format(ContentAlignment.TopRight))
                    End If
                    If TimeBorderStyle <> enumTimeBorderStyle.None AndAlso (TimeBorderStyle <> enumTimeBorderStyle.HourOnly OrElse m Mod 60 = 0) Then
                        g.DrawLine(p, tr.Left + 4, y, tr.Right - 4, y)
                    End If
                Next
            End Using
            g.Restore(st)
            DrawBorder(g, tr, TimeBorder.ToString(), BorderColor)
        End Sub

        Private Function InfoLine(a As dbiAppointmentItem) As String
            Dim parts As New List(Of String)
            If DisplayTime Then parts.Add(a.Start.ToString("t") & " - " & a.End.ToString("t"))
            If DisplayContact Then
                Dim c = _contacts.FindByEntryID(a.ContactID)
                If c IsNot Nothing Then parts.Add((c.FirstName & " " & c.LastName).Trim())
            End If
            If DisplayLocation Then
                Dim l = _locations.FindByEntryID(a.LocationID)
                If Not String.IsNullOrEmpty(a.Location) Then
                    parts.Add(a.Location)
                ElseIf l IsNot Nothing Then
                    parts.Add(l.Title)
                End If
            End If
            If DisplayTask Then
                Dim t = _tasks.FindByEntryID(a.TaskID)
                If t IsNot Nothing Then parts.Add(t.Subject)
            End If
            Return String.Join("; ", parts.Where(Function(s) Not String.IsNullOrEmpty(s)))
        End Function

        Private Sub RenderAppointment(g As Graphics, bx As AppBox, selected As Boolean, screen As Boolean)
            Dim a = _appointments(bx.Index)
            Dim r As Rectangle = bx.Rect
            Dim ue As New UserDrawnAppointmentEventArgs(g, r, a, selected)
            RaiseEvent UserDrawnAppointment(Me, ue)
            If ue.PaintAppointment Then
                If AppointmentShadow Then
                    Using br As New SolidBrush(Color.FromArgb(90, Color.Black))
                        g.FillRectangle(br, New Rectangle(r.X + 3, r.Y + 3, r.Width, r.Height))
                    End Using
                End If
                Dim c1 As Color = If(a.BackColor.IsEmpty, AppointmentBackColor, a.BackColor)
                Dim c2 As Color = If(a.BackColorTo.IsEmpty, AppointmentBackColorTo, a.BackColorTo)
                Dim ft As Dbi.enumFillType = If(a.FillTypeSet, a.FillType, AppointmentFillType)
                If ControlStyle = enumControlStyle.StickyNote AndAlso c1 = Color.White Then c1 = Color.LightYellow
                Fill(g, r, c1, c2, ft)
                Dim tb As Color = If(a.TaskBarColorSet, a.TaskBarColor, TaskBarColor)
                If Not Blank(tb) Then
                    Using br As New SolidBrush(tb)
                        g.FillRectangle(br, r.X, r.Y, 5, r.Height)
                    End Using
                End If
                Using p As New Pen(If(selected, SelectedBackColor, If(Blank(AppointmentBorderColor), Color.Gray, AppointmentBorderColor)), If(selected, 2, 1))
                    g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
            End If
            Dim textLeft As Integer = r.X + 7
            Dim textTop As Integer = r.Y + 2
            ' images
            If DisplayImages Then
                Dim imgs As New List(Of Integer)
                For Each n In {a.Image1, a.Image2, a.Image3}
                    If n <> 0 OrElse (ImageList IsNot Nothing AndAlso n = 0 AndAlso Object.ReferenceEquals(n, Nothing)) Then imgs.Add(n)
                Next
                If ImageList IsNot Nothing AndAlso a.Image1 >= 0 AndAlso a.Image1 < ImageList.Images.Count AndAlso Not imgs.Contains(a.Image1) Then imgs.Insert(0, a.Image1)
                Dim k As Integer = 0
                For Each n In imgs
                    Dim ir As Rectangle
                    If ImageOrientation = enumImageOrientation.Vertical Then
                        ir = New Rectangle(r.X + 7, r.Y + 2 + k * 18, 16, 16)
                    Else
                        ir = New Rectangle(r.X + 7 + k * 18, r.Y + 2, 16, 16)
                    End If
                    If n >= 0 AndAlso ImageList IsNot Nothing AndAlso n < ImageList.Images.Count Then
                        g.DrawImage(ImageList.Images(n), ir)
                    Else
                        ' a built-in icon: a plain numbered badge
                        Using br As New SolidBrush(Color.SteelBlue), f As New Font(FontFamily.GenericSansSerif, 6.0F)
                            g.FillEllipse(br, ir)
                            g.DrawString(Math.Abs(n).ToString(), f, Brushes.White, ir, Dbi.StandInPaint.Format(ContentAlignment.MiddleCenter))
                        End Using
                    End If
                    k += 1
                Next
                If k > 0 Then
                    If ImageOrientation = enumImageOrientation.Vertical Then textLeft += 20 Else textTop += 18
                End If
            End If
            If ue.PaintText AndAlso (_editIndex <> bx.Index OrElse Not screen) Then
                Dim fnt As Font = If(a.Font, Font)
                Dim info As String = InfoLine(a)
                Dim main As String = If(a.Text, "")
                If MergeInfoLine AndAlso info <> "" Then main &= " (" & info & ")" : info = ""
                Dim fc As Color = If(a.ForeColor.IsEmpty, AppointmentForeColor, a.ForeColor)
                Using br As New SolidBrush(fc)
                    Dim tr As New Rectangle(textLeft, textTop, r.Right - textLeft - 2, r.Bottom - textTop - 1)
                    g.DrawString(main, fnt, br, tr)
                    If info <> "" Then
                        Dim h As Integer = CInt(g.MeasureString(main, fnt, Math.Max(1, tr.Width)).Height)
                        Dim inf As Font = If(a.InfoFont, fnt)
                        g.DrawString(info, inf, br, New Rectangle(tr.X, tr.Y + h, tr.Width, Math.Max(0, tr.Height - h)))
                    End If
                End Using
            End If
        End Sub
#End Region

#Region " Mouse and keyboard "
        Private Function SlotAt(L As DVLayout, p As Point, ByRef col As ColInfo, ByRef minute As Integer) As Boolean
            col = L.ColAtX(p.X)
            If col Is Nothing OrElse Not L.GridRect.Contains(p) Then Return False
            minute = L.YToMinute(p.Y)
            Return True
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not Focused Then Focus()
            EndEdit(True)
            Dim L = Layout()
            _downPt = e.Location
            Dim bx = BoxAt(e.Location)
            If e.Button = MouseButtons.Right Then
                If Not SelectOnRightClick Then Return
                If bx IsNot Nothing Then
                    RaiseEvent AppointmentRightClick(Me, New AppointmentRightClickEventArgs(_appointments(bx.Index), bx.Index))
                    SelectByUser(bx.Index)
                Else
                    Dim c As ColInfo = Nothing, m As Integer
                    If SlotAt(L, e.Location, c, m) Then
                        If Not (_hasSel AndAlso c.Number = _selColNumber AndAlso m >= _selStart AndAlso m < _selEnd) Then
                            TrySelectTime(c.Number, m, m + _timeIncrement, True)
                        End If
                        RaiseAfterTimeSelect()
                    End If
                End If
                Return
            End If
            If e.Button <> MouseButtons.Left Then Return
            If bx IsNot Nothing Then
                RaiseEvent AppointmentLeftClick(Me, New AppointmentLeftClickEventArgs(_appointments(bx.Index), bx.Index))
                If bx.Index >= _appointments.Count Then Return
                SelectByUser(bx.Index)
                _dragIndex = bx.Index
                _dragCol = bx.Col
                Dim a = _appointments(bx.Index)
                _dragOrigStart = a.Start : _dragOrigEnd = a.End
                _dragOffsetMin = L.YToMinute(e.Y) - bx.S
                If Not a.AllDayEvent AndAlso e.Y >= bx.Rect.Bottom - 4 Then
                    _mode = MouseMode.ResizeEnd
                ElseIf Not a.AllDayEvent AndAlso e.Y <= bx.Rect.Top + 3 Then
                    _mode = MouseMode.ResizeStart
                Else
                    _mode = MouseMode.Pending
                End If
                _dragPreview = Rectangle.Empty
                Capture = True
                Return
            End If
            Dim col As ColInfo = Nothing, mm As Integer
            If SlotAt(L, e.Location, col, mm) Then
                _mode = MouseMode.SelectTime
                _selAnchor = mm
                TrySelectTime(col.Number, mm, mm + _timeIncrement, True)
                Capture = True
            End If
        End Sub

        ''' <summary>Asks BeforeTimeSelect; keeps the new span only when allowed.</summary>
        Private Function TrySelectTime(colNumber As Integer, s As Integer, en As Integer, fresh As Boolean) As Boolean
            Dim be As New BeforeTimeSelectEventArgs(s, en, colNumber)
            RaiseEvent BeforeTimeSelect(Me, be)
            If Not be.AllowSelect Then
                If fresh Then _hasSel = False : Invalidate()
                Return False
            End If
            SelectedAppointment = -1
            _hasSel = True : _selColNumber = colNumber : _selStart = s : _selEnd = en
            Invalidate()
            Return True
        End Function

        Private Sub RaiseAfterTimeSelect()
            If _hasSel Then RaiseEvent AfterTimeSelect(Me, New AfterTimeSelectEventArgs(_selStart, _selEnd, _selColNumber))
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _mode = MouseMode.None Then Return
            Dim L = Layout()
            Select Case _mode
                Case MouseMode.SelectTime
                    If Not _hasSel Then Return
                    Dim m As Integer = Math.Max(L.FromMin, Math.Min(L.ToMin - _timeIncrement, L.YToMinute(e.Y)))
                    Dim s As Integer = Math.Min(_selAnchor, m)
                    Dim en As Integer = Math.Max(_selAnchor, m) + _timeIncrement
                    If s <> _selStart OrElse en <> _selEnd Then TrySelectTime(_selColNumber, s, en, False)
                Case MouseMode.Pending
                    If Math.Abs(e.X - _downPt.X) + Math.Abs(e.Y - _downPt.Y) < 5 Then Return
                    If _appointments(_dragIndex).ReadOnly Then _mode = MouseMode.None : Return
                    Dim de As New BeforeAppointmentDragEventArgs(_appointments(_dragIndex), _dragIndex, True)
                    RaiseEvent BeforeAppointmentDrag(Me, de)
                    If de.IsDragging Then
                        _mode = MouseMode.None
                        Capture = False
                        Dim de2 As New BeforeAppointmentDragEventArgs(_appointments(_dragIndex), _dragIndex, False) With {.IsDragging = True}
                        RaiseEvent BeforeAppointmentDrag(Me, de2)
                        Return
                    End If
                    _mode = MouseMode.MoveApp
                    UpdateDrag(L, e.Location)
                Case Else
                    UpdateDrag(L, e.Location)
            End Select
        End Sub

        Private Sub UpdateDrag(L As DVLayout, p As Point)
            If _dragIndex < 0 OrElse _dragIndex >= _appointments.Count Then Return
            Dim a = _appointments(_dragIndex)
            If a.ReadOnly Then Return
            Dim c = L.ColAtX(Math.Max(L.GridRect.Left, Math.Min(L.GridRect.Right - 1, p.X)))
            If c Is Nothing Then Return
            Dim m As Integer = L.YToMinute(p.Y)
            Dim durMin As Integer = CInt(Math.Abs((_dragOrigEnd - _dragOrigStart).TotalMinutes))
            Dim baseDay As Date = If(_dragCol.HasDate, _dragCol.Day, _dragOrigStart.Date)
            Dim origS As Integer = CInt((_dragOrigStart - baseDay).TotalMinutes)
            Dim origE As Integer = origS + durMin
            Dim s As Integer, en As Integer
            Select Case _mode
                Case MouseMode.MoveApp
                    s = m - (_dragOffsetMin - (_dragOffsetMin Mod _timeIncrement)) : en = s + durMin : _dragCol = _dragCol : _dragMin = s
                Case MouseMode.ResizeEnd
                    s = origS : en = Math.Max(origS + _timeIncrement, m + _timeIncrement) : c = _dragCol
                Case Else
                    s = Math.Min(m, origE - _timeIncrement) : en = origE : c = _dragCol
            End Select
            _dragMin = s
            _dragTarget = c
            _dragNewS = s : _dragNewE = en
            _dragPreview = New Rectangle(c.X + 4, L.MinuteToY(s), c.W - 8, Math.Max(4, L.MinuteToY(en) - L.MinuteToY(s)))
            Invalidate()
        End Sub
        Private _dragTarget As ColInfo
        Private _dragNewS As Integer
        Private _dragNewE As Integer

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Capture = False
            Dim mode = _mode
            _mode = MouseMode.None
            Select Case mode
                Case MouseMode.SelectTime
                    RaiseAfterTimeSelect()
                Case MouseMode.Pending
                    If _suppressUp Then
                        _suppressUp = False
                    ElseIf _dragIndex >= 0 AndAlso _dragIndex < _appointments.Count AndAlso Not _appointments(_dragIndex).ReadOnly Then
                        _pendingEdit = _dragIndex
                        _editTimer.Stop() : _editTimer.Start()
                    End If
                Case MouseMode.MoveApp, MouseMode.ResizeEnd, MouseMode.ResizeStart
                    If _dragTarget IsNot Nothing AndAlso Not _dragPreview.IsEmpty Then CommitDrag()
            End Select
            _dragPreview = Rectangle.Empty
            _dragTarget = Nothing
            Invalidate()
        End Sub

        Private Sub CommitDrag()
            Dim a = _appointments(_dragIndex)
            Dim day As Date = If(_dragTarget.HasDate, _dragTarget.Day, _dragOrigStart.Date)
            Dim oldS = a.Start, oldE = a.End, oldC = a.ContactID, oldL = a.LocationID, oldT = a.TaskID
            a.Start = day.AddMinutes(_dragNewS)
            a.End = day.AddMinutes(_dragNewE)
            If _dragTarget.Contact IsNot Nothing Then a.ContactID = _dragTarget.Contact.EntryID
            If _dragTarget.Location IsNot Nothing Then a.LocationID = _dragTarget.Location.EntryID
            If _dragTarget.Task IsNot Nothing Then a.TaskID = _dragTarget.Task.EntryID
            Dim be As New BeforeAppointmentChangeEventArgs(a, _dragIndex)
            RaiseEvent BeforeAppointmentChange(Me, be)
            If Not be.AllowChange Then
                a.Start = oldS : a.End = oldE : a.ContactID = oldC : a.LocationID = oldL : a.TaskID = oldT
                Return
            End If
            RaiseEvent AfterAppointmentChange(Me, New AfterAppointmentChangeEventArgs(a, _dragIndex))
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim i As Integer = AppointmentAt(e.Location)
            If i < 0 Then Return
            _editTimer.Stop() : _pendingEdit = -1
            _suppressUp = True
            EndEdit(False)
            RaiseEvent AppointmentDoubleClick(Me, New AppointmentDoubleClickEventArgs(_appointments(i), i))
        End Sub

        Private Sub EditTimerTick(sender As Object, e As EventArgs)
            _editTimer.Stop()
            Dim i As Integer = _pendingEdit
            _pendingEdit = -1
            If i >= 0 AndAlso i < _appointments.Count AndAlso i = _selIndex AndAlso Not _appointments(i).ReadOnly Then BeginEdit(i, Nothing)
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If keyData = Keys.Delete OrElse keyData = Keys.Enter Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            If _selIndex >= 0 Then
                If Not _appointments(_selIndex).ReadOnly Then BeginEdit(_selIndex, e.KeyChar.ToString())
                Return
            End If
            If Not _hasSel Then Return
            Dim col = AllColumns().Find(Function(c) c.Number = _selColNumber)
            If col Is Nothing Then Return
            Dim day As Date = If(col.HasDate, col.Day, _date.Date)
            Dim a As New dbiAppointmentItem(day.AddMinutes(_selStart), day.AddMinutes(_selEnd), e.KeyChar.ToString())
            If col.Contact IsNot Nothing Then a.ContactID = col.Contact.EntryID
            If col.Location IsNot Nothing Then a.LocationID = col.Location.EntryID
            If col.Task IsNot Nothing Then a.TaskID = col.Task.EntryID
            a.Image1 = -1
            Dim be As New BeforeAppointmentAddEventArgs(a, _appointments.Count)
            RaiseEvent BeforeAppointmentAdd(Me, be)
            If Not be.AllowAdd Then Return
            _appointments.Add(a)
            Dim idx As Integer = _appointments.IndexOf(a)
            _hasSel = False
            SelectByUser(idx)
            RaiseEvent AfterAppointmentAdd(Me, New AfterAppointmentAddEventArgs(a, idx))
            e.Handled = True
            BeginEdit(idx, a.Text)
        End Sub
#End Region

#Region " In-place text edit "
        Private Sub BeginEdit(index As Integer, text As String)
            Dim L = Layout()
            Dim bx = L.Boxes.Find(Function(b) b.Index = index)
            If bx Is Nothing Then Return
            _editIndex = index
            Dim r = Rectangle.Intersect(bx.Rect, If(bx.Rect.Top >= L.GridRect.Top, L.GridRect, L.AllDayRect))
            _editor.Font = If(_appointments(index).Font, Font)
            _editor.Bounds = New Rectangle(r.X + 6, r.Y + 1, Math.Max(20, r.Width - 8), Math.Max(_editor.PreferredHeight, 16))
            _editor.Text = If(text, _appointments(index).Text)
            _editor.Visible = True
            _editor.Focus()
            _editor.SelectionStart = _editor.Text.Length
            Invalidate()
        End Sub

        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then
                e.Handled = True : e.SuppressKeyPress = True : EndEdit(True) : Focus()
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True : e.SuppressKeyPress = True : EndEdit(False) : Focus()
            End If
        End Sub

        ''' <summary>Ends the in-place edit; on commit asks BeforeAppointmentChange and reports AppointmentTextChange.</summary>
        Private Sub EndEdit(commit As Boolean)
            If _editIndex < 0 Then Return
            Dim i As Integer = _editIndex
            _editIndex = -1
            _editor.Visible = False
            If commit AndAlso i < _appointments.Count Then
                Dim a = _appointments(i)
                If a.Text <> _editor.Text Then
                    Dim old As String = a.Text
                    a.Text = _editor.Text
                    Dim be As New BeforeAppointmentChangeEventArgs(a, i)
                    RaiseEvent BeforeAppointmentChange(Me, be)
                    If Not be.AllowChange Then
                        a.Text = old
                    Else
                        RaiseEvent AppointmentTextChange(Me, New AppointmentTextChangeEventArgs(a, i))
                    End If
                End If
            End If
            Invalidate()
        End Sub
#End Region

#Region " Drag and drop from outside "
        Protected Overrides Sub OnDragOver(e As DragEventArgs)
            MyBase.OnDragOver(e)
            If e.Data IsNot Nothing AndAlso e.Data.GetDataPresent(GetType(dbiAppointmentItem)) Then
                e.Effect = If((e.AllowedEffect And DragDropEffects.Move) <> 0, DragDropEffects.Move, e.AllowedEffect)
                If e.AllowedEffect = DragDropEffects.All Then e.Effect = DragDropEffects.All
            End If
        End Sub

        Protected Overrides Sub OnDragEnter(e As DragEventArgs)
            MyBase.OnDragEnter(e)
            OnDragOver(e)
        End Sub

        ''' <summary>A drop creates an appointment at the slot under the point; BeforeAppointmentDrop decides whether it is added.</summary>
        Protected Overrides Sub OnDragDrop(e As DragEventArgs)
            MyBase.OnDragDrop(e)
            Dim L = Layout()
            Dim p As Point = PointToClient(New Point(e.X, e.Y))
            Dim c As ColInfo = Nothing, m As Integer
            If Not SlotAt(L, p, c, m) Then
                c = If(L.Cols.Count > 0, L.Cols(0), Nothing)
                m = L.YToMinute(Math.Max(L.GridRect.Top, Math.Min(L.GridRect.Bottom - 1, p.Y)))
                If c Is Nothing Then Return
            End If
            Dim day As Date = If(c.HasDate, c.Day, _date.Date)
            Dim a As New dbiAppointmentItem(day.AddMinutes(m), day.AddMinutes(m + _timeIncrement * 2), "")
            If c.Contact IsNot Nothing Then
                a.ContactID = c.Contact.EntryID
            ElseIf _contacts.Count > 0 Then
                a.ContactID = _contacts(0).EntryID
            End If
            If c.Location IsNot Nothing Then a.LocationID = c.Location.EntryID
            If c.Task IsNot Nothing Then a.TaskID = c.Task.EntryID
            Dim be As New BeforeAppointmentDropEventArgs(a, e)
            RaiseEvent BeforeAppointmentDrop(Me, be)
            If be.AllowDrop Then
                _appointments.Add(a)
                SelectByUser(_appointments.IndexOf(a))
            End If
        End Sub
#End Region

#Region " Printing and images "
        ''' <summary>The document Print and PrintPreview use.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property PrintDocument As PrintDocument
            Get
                If _printDoc Is Nothing Then
                    _printDoc = New PrintDocument()
                    AddHandler _printDoc.BeginPrint, AddressOf PrintBegin
                    AddHandler _printDoc.PrintPage, AddressOf PrintPageHandler
                End If
                Return _printDoc
            End Get
        End Property

        Private Sub PrintBegin(sender As Object, e As PrintEventArgs)
            _printPages = New List(Of List(Of ColInfo))
            _printPage = 0
            Dim all = AllColumns()
            If PrintReportType = enumPrintReportType.VisibleColumnsOnly Then
                _printPages.Add(VisibleColumns(all))
            Else
                Dim per As Integer = If(PrintDisplayColumns > 0, PrintDisplayColumns, _displayColumns)
                For i As Integer = 0 To all.Count - 1 Step per
                    _printPages.Add(all.GetRange(i, Math.Min(per, all.Count - i)))
                Next
            End If
        End Sub

        Private Sub PrintTimes(ByRef fromMin As Integer, ByRef toMin As Integer)
            If PrintReportType = enumPrintReportType.VisibleColumnsOnly Then
                Dim L = Layout()
                fromMin = L.FromMin + L.FirstRow * L.Inc
                toMin = Math.Min(L.ToMin, fromMin + (L.GridRect.Height \ L.RowH) * L.Inc)
            ElseIf PrintTimeEnd > PrintTimeStart Then
                fromMin = PrintTimeStart : toMin = PrintTimeEnd
            Else
                fromMin = _timeStart : toMin = _timeEnd
            End If
        End Sub

        Private Sub PrintPageHandler(sender As Object, e As PrintPageEventArgs)
            Dim g = e.Graphics
            Dbi.StandInPaint.PrintUnits(sender, g)
            Dim mb As Rectangle = e.MarginBounds
            Dim pf As Font = PrintFont
            Using tf As New Font(TitleFont.FontFamily, TitleFont.Size + 2, FontStyle.Bold)
                Dim th As Integer = CInt(Math.Max(tf.GetHeight(g), pf.GetHeight(g))) + 4
                g.DrawString(PrintTitle, tf, Brushes.Black, New Rectangle(mb.Left, mb.Top, mb.Width, th), Dbi.StandInPaint.Format(ContentAlignment.TopCenter))
                g.DrawString(PrintSubTitle, pf, Brushes.Black, New Rectangle(mb.Left, mb.Top, mb.Width, th), Dbi.StandInPaint.Format(ContentAlignment.TopRight))
                Dim fromMin, toMin As Integer
                PrintTimes(fromMin, toMin)
                Dim cols = _printPages(_printPage)
                Dim rows As Integer = Math.Max(1, CInt(Math.Ceiling((toMin - fromMin) / CDbl(_timeIncrement))))
                Dim gridBounds As New Rectangle(mb.Left, mb.Top + th, mb.Width, mb.Height - th)
                Dim top As Integer = If(_titleText <> "", If(_titleHeight > 0, _titleHeight, TitleFont.Height * TitleLines() + 6), 0) +
                                     If(_displayHeader, _headerHeight, 0) + If(_displayAllDay, _allDayHeight, 0)
                Dim rowH As Integer = Math.Max(6, (gridBounds.Height - top) \ rows)
                Dim L = BuildLayout(gridBounds, cols, fromMin, toMin, 0, rowH)
                Render(g, L, False)
            End Using
            _printPage += 1
            e.HasMorePages = _printPage < _printPages.Count
        End Sub

        ''' <summary>Prints after the print dialog.</summary>
        Public Sub Print()
            Using dlg As New PrintDialog()
                dlg.Document = PrintDocument
                dlg.UseEXDialog = True
                If dlg.ShowDialog(Me) = DialogResult.OK Then PrintDocument.Print()
            End Using
        End Sub

        ''' <summary>Prints on the given printer without asking.</summary>
        Public Sub Print(settings As PrinterSettings)
            If settings IsNot Nothing Then PrintDocument.PrinterSettings = settings
            PrintDocument.Print()
        End Sub

        Public Sub PrintPreview()
            PrintPreview(Nothing)
        End Sub

        Public Sub PrintPreview(settings As PrinterSettings)
            If settings IsNot Nothing Then PrintDocument.PrinterSettings = settings
            Dim controller As PrintController = PrintDocument.PrintController
            Using dlg As New PrintPreviewDialog()
                dlg.Document = PrintDocument
                dlg.Width = 900 : dlg.Height = 700
                dlg.ShowDialog(Me)
            End Using
            ' the preview leaves its own controller on the document; the next Print goes to the printer
            PrintDocument.PrintController = controller
        End Sub

        ''' <summary>Writes the view as a picture: (0,0) as drawn, (-1,-1) all columns and times, else the given size.</summary>
        Public Sub CreateImage(fileName As String, width As Integer, height As Integer)
            Dim L As DVLayout
            Dim cur = Layout()
            If width = -1 AndAlso height = -1 Then
                Dim all = AllColumns()
                Dim colW As Integer = Math.Max(60, If(cur.Cols.Count > 0, cur.Cols(0).W, 100))
                Dim top As Integer = cur.GridRect.Top - cur.Bounds.Top
                Dim rows As Integer = CInt(Math.Ceiling((_timeEnd - _timeStart) / CDbl(_timeIncrement)))
                width = _timeWidth + colW * all.Count
                height = top + rows * cur.RowH + 1
                L = BuildLayout(New Rectangle(0, 0, width, height), all, _timeStart, _timeEnd, 0, cur.RowH)
            Else
                If width <= 0 OrElse height <= 0 Then width = ScreenBounds().Width : height = ScreenBounds().Height
                L = BuildLayout(New Rectangle(0, 0, width, height), VisibleColumns(AllColumns()), _timeStart, _timeEnd, _vertScroll, cur.RowH)
            End If
            Using bmp As New Bitmap(Math.Max(1, width), Math.Max(1, height))
                Using g = Graphics.FromImage(bmp)
                    Render(g, L, True)
                End Using
                Dim fmt As ImageFormat = ImageFormat.Bmp
                Select Case ImageType
                    Case enumImageType.Gif : fmt = ImageFormat.Gif
                    Case enumImageType.Jpg : fmt = ImageFormat.Jpeg
                End Select
                bmp.Save(fileName, fmt)
            End Using
        End Sub
#End Region

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                _editTimer.Dispose()
                If _printDoc IsNot Nothing Then _printDoc.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
