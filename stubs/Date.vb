' Stand-in for the control suite that the parts import: its month calendar (namespace Dbi.WinControl.Date).
' It keeps what is set and paints it plainly: title with the month and the move buttons, day header, weeks with
' their numbers, today, the selection, day formats and the month image. A click on a day selects it (Shift adds a
' range, Ctrl one more date); a click on a move button shows the next or previous month, moved in by the set
' animation; with ExtendedView a click on the title switches to a month, then a year list.

Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Runtime.CompilerServices

Namespace Dbi.WinControl.[Date]

    ''' <summary>
    ''' Implements a month calendar control whose many display settings all go through G and S.
    ''' These read and write a dictionary keyed by the calling property's name: a setting gives its
    ''' default until it is set, and each set repaints. The selection lives in a DateTimeCollection
    ''' that stays sorted through BinarySearch and repaints through its Changed callback. Mouse-up
    ''' routes clicks to the month buttons, the title, the month or year list, or a day. ClickDate
    ''' fills the selection and raises DateClick and DateSelected. MoveMonth paints the old and new
    ''' months into bitmaps, and a timer then advances a position that OnPaint uses to blend the two
    ''' until it reaches the total. Day formats are read by reflection on property names, and the
    ''' Office2007 style saves twelve properties before setting its preset so that Standard can
    ''' restore them.
    ''' </summary>
    Public Enum enumBackImageLayout
        None = 0
        Center = 1
        Stretch = 2
        Tile = 3
    End Enum

    Public Enum enumBackImageArea
        None = 0
        All = 1
        Body = 2
    End Enum

    Public Enum enumButtonAlign
        Both = 0
    End Enum

    Public Enum enumSmoothingMode
        Normal = 0
    End Enum

    Public Enum enumAnimationEffect
        None = 0
        Vertical = 1
        Horizontal = 2
        Zoom = 3
        Fade = 4
    End Enum

    Public Enum enumAnimationType
        Pixels = 0
        Rows = 1
    End Enum

    Public Enum enumAnimationArea
        All = 0
        Body = 1
    End Enum

    Public Enum enumArrowOrientation
        Vertical = 0
        Horizontal = 1
    End Enum

    ''' <summary>Standard keeps the colours as set; Office2007 puts on a blue preset (Standard takes it off again).</summary>
    Public Enum enumControlStyle
        Standard = 0
        Office2007 = 1
    End Enum

    Public Enum enumWeekNumbersPosition
        None = 0
        Header = 1
    End Enum

    ''' <summary>The images painted behind each month (BackImageArea, BackImageLayout).</summary>
    <System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
    Public Class MonthImageList
        Friend ReadOnly Images(11) As Image
        Friend Owner As Control
        Private Sub SetImg(ByVal i As Integer, ByVal v As Image)
            Images(i) = v
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
        Public Property January As Image
            Get
                Return Images(0)
            End Get
            Set(ByVal v As Image)
                SetImg(0, v)
            End Set
        End Property
        Public Property February As Image
            Get
                Return Images(1)
            End Get
            Set(ByVal v As Image)
                SetImg(1, v)
            End Set
        End Property
        Public Property March As Image
            Get
                Return Images(2)
            End Get
            Set(ByVal v As Image)
                SetImg(2, v)
            End Set
        End Property
        Public Property April As Image
            Get
                Return Images(3)
            End Get
            Set(ByVal v As Image)
                SetImg(3, v)
            End Set
        End Property
        Public Property May As Image
            Get
                Return Images(4)
            End Get
            Set(ByVal v As Image)
                SetImg(4, v)
            End Set
        End Property
        Public Property June As Image
            Get
                Return Images(5)
            End Get
            Set(ByVal v As Image)
                SetImg(5, v)
            End Set
        End Property
        Public Property July As Image
            Get
                Return Images(6)
            End Get
            Set(ByVal v As Image)
                SetImg(6, v)
            End Set
        End Property
        Public Property August As Image
            Get
                Return Images(7)
            End Get
            Set(ByVal v As Image)
                SetImg(7, v)
            End Set
        End Property
        Public Property September As Image
            Get
                Return Images(8)
            End Get
            Set(ByVal v As Image)
                SetImg(8, v)
            End Set
        End Property
        Public Property October As Image
            Get
                Return Images(9)
            End Get
            Set(ByVal v As Image)
                SetImg(9, v)
            End Set
        End Property
        Public Property November As Image
            Get
                Return Images(10)
            End Get
            Set(ByVal v As Image)
                SetImg(10, v)
            End Set
        End Property
        Public Property December As Image
            Get
                Return Images(11)
            End Get
            Set(ByVal v As Image)
                SetImg(11, v)
            End Set
        End Property
    End Class

    ''' <summary>Position and size offsets of a move button.</summary>
    <System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
    Public Class MoveButton
        Public Property PosOffset As Point
        Public Property SizeOffset As Size
    End Class

    ''' <summary>Dates kept ascending, each once, at midnight; a change repaints the calendar.</summary>
    Public Class DateTimeCollection
        Implements IEnumerable(Of DateTime)
        Private ReadOnly _list As New List(Of DateTime)
        Friend Changed As Action

        Private Sub Touch()
            If Changed IsNot Nothing Then Changed()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As DateTime
            Get
                Return _list(index)
            End Get
        End Property
        Public Sub Add(ByVal d As DateTime)
            d = d.Date
            Dim i As Integer = _list.BinarySearch(d)
            If i < 0 Then _list.Insert(Not i, d) : Touch()
        End Sub
        Public Function Contains(ByVal d As DateTime) As Boolean
            Return _list.BinarySearch(d.Date) >= 0
        End Function
        Public Sub Remove(ByVal d As DateTime)
            If _list.Remove(d.Date) Then Touch()
        End Sub
        Public Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index) : Touch()
        End Sub
        Public Sub Clear()
            _list.Clear() : Touch()
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of DateTime) Implements IEnumerable(Of DateTime).GetEnumerator
            Return _list.GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    ''' <summary>The day formats: each paints its Start..End dates with its own colours, fill and font.</summary>
    Public Class DayFormatCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Owner As Control
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Object)
            MyBase.InsertItem(index, item) : If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index) : If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class UserDrawnWeekSummaryEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal r As Rectangle, ByVal d As DateTime)
            Graphics = g : Rectangle = r : [Date] = d
        End Sub
        ''' <summary>False leaves out the week number the calendar would draw.</summary>
        Public Property PaintText As Boolean = True
        Public ReadOnly Property [Date] As DateTime
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Rectangle As Rectangle
    End Class

    Public Class dbiDate
        Inherits Control

        Public Event DateClick(ByVal sender As Object, ByVal e As DateRangeEventArgs)
        Public Event DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs)
        Public Event UserDrawnWeekSummary(ByVal sender As Object, ByVal e As UserDrawnWeekSummaryEventArgs)

        Private ReadOnly _v As New Dictionary(Of String, Object)
        Private ReadOnly _selected As New DateTimeCollection()
        Private ReadOnly _dayFormats As New DayFormatCollection()
        Private ReadOnly _monthImages As New MonthImageList()
        Private _view As Integer          ' 0 days, 1 months, 2 years (ExtendedView)
        Private _anchor As DateTime = DateTime.MinValue

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            _selected.Changed = AddressOf Invalidate
            _dayFormats.Owner = Me
            _monthImages.Owner = Me
            MyBase.BackColor = Color.White
        End Sub

        ' ---- kept values (a change repaints) ----
        Private Function G(Of T)(ByVal def As T, <CallerMemberName> Optional ByVal name As String = "") As T
            Dim o As Object = Nothing
            If _v.TryGetValue(name, o) Then Return CType(o, T)
            Return def
        End Function
        Private Sub S(ByVal value As Object, <CallerMemberName> Optional ByVal name As String = "")
            _v(name) = value
            Invalidate()
        End Sub

        Public Property AnimationEffect As enumAnimationEffect
            Get
                Return G(enumAnimationEffect.Horizontal)
            End Get
            Set(ByVal v As enumAnimationEffect)
                S(v)
            End Set
        End Property
        Public Property AnimationType As enumAnimationType
            Get
                Return G(enumAnimationType.Pixels)
            End Get
            Set(ByVal v As enumAnimationType)
                S(v)
            End Set
        End Property
        Public Property AnimationIncrement As Integer
            Get
                Return G(15)
            End Get
            Set(ByVal v As Integer)
                S(v)
            End Set
        End Property
        Public Property AnimationInterval As Integer
            Get
                Return G(2)
            End Get
            Set(ByVal v As Integer)
                S(v)
            End Set
        End Property
        Public Property AnimationInReverse As Boolean
            Get
                Return G(False)
            End Get
            Set(ByVal v As Boolean)
                S(v)
            End Set
        End Property
        Public Property AnimationArea As enumAnimationArea
            Get
                Return G(enumAnimationArea.All)
            End Get
            Set(ByVal v As enumAnimationArea)
                S(v)
            End Set
        End Property
        Public Property ArrowOrientation As enumArrowOrientation
            Get
                Return G(enumArrowOrientation.Horizontal)
            End Get
            Set(ByVal v As enumArrowOrientation)
                S(v)
            End Set
        End Property
        Public Property BackImageArea As enumBackImageArea
            Get
                Return G(enumBackImageArea.None)
            End Get
            Set(ByVal v As enumBackImageArea)
                S(v)
            End Set
        End Property
        Public Property BackImageLayout As enumBackImageLayout
            Get
                Return G(enumBackImageLayout.Stretch)
            End Get
            Set(ByVal v As enumBackImageLayout)
                S(v)
            End Set
        End Property
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
        Public ReadOnly Property MonthImages As MonthImageList
            Get
                Return _monthImages
            End Get
        End Property
        Public Property SelectedImage As Image
            Get
                Return G(Of Image)(Nothing)
            End Get
            Set(ByVal v As Image)
                S(v)
            End Set
        End Property
        Public Property MaskColor As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property BackColorTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property FillType As Dbi.enumFillType
            Get
                Return G(Dbi.enumFillType.FillSolid)
            End Get
            Set(ByVal v As Dbi.enumFillType)
                S(v)
            End Set
        End Property
        Public Property BorderType As Dbi.enumBorderType
            Get
                Return G(Dbi.enumBorderType.Solid)
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                S(v)
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return G(SystemColors.ControlDark)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property DateBorder As Dbi.enumBorderType
            Get
                Return G(Dbi.enumBorderType.none)
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                S(v)
            End Set
        End Property
        Public Property ButtonAlign As enumButtonAlign
            Get
                Return G(enumButtonAlign.Both)
            End Get
            Set(ByVal v As enumButtonAlign)
                S(v)
            End Set
        End Property
        Public Property ButtonArrowColor As Color
            Get
                Return G(Color.Black)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonArrowColorDown As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonArrowColorOver As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBackColor As Color
            Get
                Return G(Color.Transparent)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBackColorTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBackColorDown As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBackColorDownTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBackColorOver As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBackColorOverTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonMaskColor As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property ButtonBorderType As Dbi.enumBorderType
            Get
                Return G(Dbi.enumBorderType.none)
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                S(v)
            End Set
        End Property
        Public Property ButtonBorderDown As Dbi.enumBorderType
            Get
                Return G(Dbi.enumBorderType.none)
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                S(v)
            End Set
        End Property
        Public ReadOnly Property ButtonNext As New MoveButton()
        Public ReadOnly Property ButtonPrev As New MoveButton()
        Public Property ArrowType As Dbi.enumArrowType
            Get
                Return G(Dbi.enumArrowType.Filled)
            End Get
            Set(ByVal v As Dbi.enumArrowType)
                S(v)
            End Set
        End Property
        Public Property TitleAlign As ContentAlignment
            Get
                Return G(ContentAlignment.MiddleCenter)
            End Get
            Set(ByVal v As ContentAlignment)
                S(v)
            End Set
        End Property
        Public Property TitleTextOffset As Point
            Get
                Return G(Point.Empty)
            End Get
            Set(ByVal v As Point)
                S(v)
            End Set
        End Property
        Public Property TitleHeight As Integer
            Get
                Return G(24)
            End Get
            Set(ByVal v As Integer)
                S(v)
            End Set
        End Property
        Public Property TitleFont As Font
            Get
                Return G(Of Font)(Nothing)
            End Get
            Set(ByVal v As Font)
                S(v)
            End Set
        End Property
        Public Property TitleBackColor As Color
            Get
                Return G(SystemColors.ActiveCaption)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property TitleBackColorTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property TitleForeColor As Color
            Get
                Return G(SystemColors.ActiveCaptionText)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property HeaderHeight As Integer
            Get
                Return G(20)
            End Get
            Set(ByVal v As Integer)
                S(v)
            End Set
        End Property
        Public Property HeaderBackColor As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property HeaderBackColorTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property HeaderForeColor As Color
            Get
                Return G(SystemColors.WindowText)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property HeaderLine As Boolean
            Get
                Return G(True)
            End Get
            Set(ByVal v As Boolean)
                S(v)
            End Set
        End Property
        Public Property HeaderLineColor As Color
            Get
                Return G(SystemColors.ControlDark)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property DayHeader As String()
            Get
                Return G(Of String())(Nothing)
            End Get
            Set(ByVal v As String())
                S(v)
            End Set
        End Property
        Public Property TodayCircle As Boolean
            Get
                Return G(True)
            End Get
            Set(ByVal v As Boolean)
                S(v)
            End Set
        End Property
        Public Property TodayColor As Color
            Get
                Return G(Color.Red)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property TodayFormat As Dbi.enumTodayFormat
            Get
                Return G(Dbi.enumTodayFormat.Box)
            End Get
            Set(ByVal v As Dbi.enumTodayFormat)
                S(v)
            End Set
        End Property
        Public Property SelectedBackColor As Color
            Get
                Return G(SystemColors.Highlight)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property SelectedBackColorTo As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property SelectedBorderColor As Color
            Get
                Return G(Color.Empty)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property SelectedForeColor As Color
            Get
                Return G(SystemColors.HighlightText)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property SelectedType As Dbi.enumSelectType
            Get
                Return G(Dbi.enumSelectType.Highlight)
            End Get
            Set(ByVal v As Dbi.enumSelectType)
                S(v)
            End Set
        End Property
        Public Property SelectedMode As Dbi.enumSelectedMode
            Get
                Return G(Dbi.enumSelectedMode.Single)
            End Get
            Set(ByVal v As Dbi.enumSelectedMode)
                S(v)
            End Set
        End Property
        Public Property SmoothingMode As enumSmoothingMode
            Get
                Return G(enumSmoothingMode.Normal)
            End Get
            Set(ByVal v As enumSmoothingMode)
                S(v)
            End Set
        End Property
        Public Property DateFormat As String
            Get
                Return G("MM/dd/yyyy")
            End Get
            Set(ByVal v As String)
                S(v)
            End Set
        End Property
        Public Property ExtendedView As Boolean
            Get
                Return G(False)
            End Get
            Set(ByVal v As Boolean)
                _view = 0 : S(v)
            End Set
        End Property
        Public Property WeekNumbers As enumWeekNumbersPosition
            Get
                Return G(enumWeekNumbersPosition.None)
            End Get
            Set(ByVal v As enumWeekNumbersPosition)
                S(v)
            End Set
        End Property
        Public Property WeekRule As CalendarWeekRule
            Get
                Return G(CalendarWeekRule.FirstDay)
            End Get
            Set(ByVal v As CalendarWeekRule)
                S(v)
            End Set
        End Property
        Public Property WeekLine As Boolean
            Get
                Return G(False)
            End Get
            Set(ByVal v As Boolean)
                S(v)
            End Set
        End Property
        Public Property WeekLineColor As Color
            Get
                Return G(SystemColors.ControlDark)
            End Get
            Set(ByVal v As Color)
                S(v)
            End Set
        End Property
        Public Property WeekFont As Font
            Get
                Return G(Of Font)(Nothing)
            End Get
            Set(ByVal v As Font)
                S(v)
            End Set
        End Property
        ''' <summary>Months across and down.</summary>
        Public Property CalendarDimension As Size
            Get
                Return G(New Size(1, 1))
            End Get
            Set(ByVal v As Size)
                S(New Size(Math.Max(1, v.Width), Math.Max(1, v.Height)))
            End Set
        End Property

        ''' <summary>The current date (also the anchor of a Shift-click range).</summary>
        Public Property [Date] As DateTime
            Get
                Return G(DateTime.Today)
            End Get
            Set(ByVal v As DateTime)
                S(v)
            End Set
        End Property
        ''' <summary>A date in the first month shown.</summary>
        Public Property ShowDate As DateTime
            Get
                Return G(DateTime.Today)
            End Get
            Set(ByVal v As DateTime)
                S(v)
            End Set
        End Property

        ' ---- control style ----
        Private Shared ReadOnly OfficeLook As String() = {"BackColor", "BackColorTo", "FillType", "TitleBackColor", "TitleForeColor", "HeaderForeColor", "HeaderLineColor", "BorderColor", "SelectedBackColor", "SelectedBorderColor", "TodayColor", "ButtonArrowColor"}
        Private _saved As Dictionary(Of String, Object)
        Public Property ControlStyle As enumControlStyle
            Get
                Return G(enumControlStyle.Standard)
            End Get
            Set(ByVal v As enumControlStyle)
                If v = ControlStyle Then Return
                Dim t As Type = GetType(dbiDate)
                If v = enumControlStyle.Office2007 Then
                    _saved = New Dictionary(Of String, Object)
                    For Each n As String In OfficeLook : _saved(n) = t.GetProperty(n).GetValue(Me, Nothing) : Next
                    Dim look As Object() = {Color.White, Color.FromArgb(227, 239, 255), Dbi.enumFillType.Vertical, Color.FromArgb(191, 219, 255), Color.FromArgb(21, 66, 139), Color.FromArgb(21, 66, 139), Color.FromArgb(111, 157, 217), Color.FromArgb(101, 147, 207), Color.FromArgb(255, 213, 140), Color.FromArgb(255, 189, 105), Color.FromArgb(187, 85, 3), Color.FromArgb(21, 66, 139)}
                    For i As Integer = 0 To OfficeLook.Length - 1 : t.GetProperty(OfficeLook(i)).SetValue(Me, look(i), Nothing) : Next
                ElseIf _saved IsNot Nothing Then
                    For Each kv As KeyValuePair(Of String, Object) In _saved : t.GetProperty(kv.Key).SetValue(Me, kv.Value, Nothing) : Next
                    _saved = Nothing
                End If
                S(v)
            End Set
        End Property

        ' ---- selection ----
        Public ReadOnly Property SelectedDates As DateTimeCollection
            Get
                Return _selected
            End Get
        End Property

        ''' <summary>Replaces the selection with the given dates (copied first: it may be SelectedDates itself).</summary>
        Public Sub SelectDates(ByVal dates As DateTimeCollection)
            Dim copy As New List(Of DateTime)(dates)
            _selected.Clear()
            For Each d As DateTime In copy : _selected.Add(d) : Next
            RaiseSelected()
        End Sub

        Public ReadOnly Property DayFormats As DayFormatCollection
            Get
                Return _dayFormats
            End Get
        End Property

        Private Sub RaiseSelected()
            If _selected.Count > 0 Then
                RaiseEvent DateSelected(Me, New DateRangeEventArgs(_selected(0), _selected(_selected.Count - 1)))
            Else
                RaiseEvent DateSelected(Me, New DateRangeEventArgs([Date], [Date]))
            End If
        End Sub

        ''' <summary>The user clicks a day (with Shift or Ctrl held as given).</summary>
        Public Sub ClickDate(ByVal d As DateTime, Optional ByVal modifiers As Keys = Keys.None)
            d = d.Date
            Dim df As Object = DayFormatOf(d)
            If df IsNot Nothing AndAlso False.Equals(Member(df, "Enabled")) Then Return ' a disabled format's dates are not selected
            RaiseEvent DateClick(Me, New DateRangeEventArgs(d, d))
            Select Case SelectedMode
                Case Dbi.enumSelectedMode.None, Dbi.enumSelectedMode.NoSelection
                    Return
                Case Dbi.enumSelectedMode.Multiple
                    If (modifiers And Keys.Shift) = Keys.Shift AndAlso _anchor <> DateTime.MinValue Then
                        Dim a As DateTime = If(_anchor < d, _anchor, d), b As DateTime = If(_anchor < d, d, _anchor)
                        If (modifiers And Keys.Control) <> Keys.Control Then _selected.Clear()
                        Do While a <= b : _selected.Add(a) : a = a.AddDays(1) : Loop
                    ElseIf (modifiers And Keys.Control) = Keys.Control Then
                        If _selected.Contains(d) Then _selected.Remove(d) Else _selected.Add(d)
                        _anchor = d
                    Else
                        _selected.Clear() : _selected.Add(d) : _anchor = d
                    End If
                Case Else
                    _selected.Clear() : _selected.Add(d) : _anchor = d
            End Select
            [Date] = d
            RaiseSelected()
        End Sub

        ' ---- moving between months, with the animation ----
        Private _animTimer As Timer
        Private _animOld, _animNew As Bitmap
        Private _animPos, _animTotal, _animDir As Integer

        ''' <summary>True while a month change is being moved in.</summary>
        Public ReadOnly Property IsAnimating As Boolean
            Get
                Return _animTimer IsNot Nothing AndAlso _animTimer.Enabled
            End Get
        End Property

        ''' <summary>The user clicks the next (+1) or previous (-1) month button.</summary>
        Public Sub MoveMonth(ByVal months As Integer)
            Dim target As DateTime = ShowDate.AddMonths(months)
            If _view = 2 Then target = ShowDate.AddYears(12 * months) Else If _view = 1 Then target = ShowDate.AddYears(months)
            If AnimationEffect = enumAnimationEffect.None OrElse Not IsHandleCreated OrElse Width < 2 OrElse Height < 2 Then
                ShowDate = target : Return
            End If
            StopAnimation()
            _animOld = Snapshot()
            ShowDate = target
            _animNew = Snapshot()
            _animDir = If(months > 0, 1, -1) * If(AnimationInReverse, -1, 1)
            Select Case AnimationEffect
                Case enumAnimationEffect.Vertical : _animTotal = AnimArea().Height
                Case enumAnimationEffect.Horizontal : _animTotal = AnimArea().Width
                Case Else : _animTotal = 100
            End Select
            _animPos = 0
            If _animTimer Is Nothing Then _animTimer = New Timer() : AddHandler _animTimer.Tick, AddressOf AnimTick
            _animTimer.Interval = Math.Max(1, AnimationInterval)
            _animTimer.Start()
        End Sub

        ''' <summary>One animation step: Pixels moves by the increment, Rows by that many rows of a week (1/6 of the area).</summary>
        Private Function AnimStep() As Integer
            If AnimationType = enumAnimationType.Pixels Then Return Math.Max(1, AnimationIncrement)
            Return Math.Max(1, _animTotal * AnimationIncrement \ 60)
        End Function

        Private Sub AnimTick(ByVal sender As Object, ByVal e As EventArgs)
            _animPos += AnimStep()
            If _animPos >= _animTotal Then StopAnimation()
            Invalidate()
        End Sub

        Private Sub StopAnimation()
            If _animTimer IsNot Nothing Then _animTimer.Stop()
            If _animOld IsNot Nothing Then _animOld.Dispose() : _animOld = Nothing
            If _animNew IsNot Nothing Then _animNew.Dispose() : _animNew = Nothing
        End Sub

        Private Function AnimArea() As Rectangle
            If AnimationArea = enumAnimationArea.Body Then
                Dim t As Integer = Math.Min(TitleHeight, ClientSize.Height - 1)
                Return New Rectangle(0, t, ClientSize.Width, ClientSize.Height - t)
            End If
            Return ClientRectangle
        End Function

        Private Function Snapshot() As Bitmap
            Dim bmp As New Bitmap(ClientSize.Width, ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(bmp)
                PaintAll(g)
            End Using
            Return bmp
        End Function

        Private Sub PaintAnimation(ByVal g As Graphics)
            Dim a As Rectangle = AnimArea()
            g.DrawImage(_animNew, 0, 0)
            g.SetClip(a)
            Dim p As Integer = Math.Min(_animPos, _animTotal)
            Select Case AnimationEffect
                Case enumAnimationEffect.Horizontal
                    g.DrawImage(_animOld, -_animDir * p, 0)
                    g.DrawImage(_animNew, _animDir * (_animTotal - p), 0)
                Case enumAnimationEffect.Vertical
                    g.DrawImage(_animOld, 0, -_animDir * p)
                    g.DrawImage(_animNew, 0, _animDir * (_animTotal - p))
                Case enumAnimationEffect.Zoom
                    g.DrawImage(_animOld, 0, 0)
                    Dim w As Integer = a.Width * p \ _animTotal, h As Integer = a.Height * p \ _animTotal
                    Dim src As New Rectangle(a.X, a.Y, a.Width, a.Height)
                    g.DrawImage(_animNew, New Rectangle(a.X + (a.Width - w) \ 2, a.Y + (a.Height - h) \ 2, w, h), src, GraphicsUnit.Pixel)
                Case enumAnimationEffect.Fade
                    g.DrawImage(_animOld, 0, 0)
                    Dim cm As New Imaging.ColorMatrix() With {.Matrix33 = CSng(p / _animTotal)}
                    Using ia As New Imaging.ImageAttributes()
                        ia.SetColorMatrix(cm)
                        g.DrawImage(_animNew, ClientRectangle, 0, 0, _animNew.Width, _animNew.Height, GraphicsUnit.Pixel, ia)
                    End Using
            End Select
            g.ResetClip()
        End Sub

        ' ---- layout ----
        Private Function MonthRect(ByVal col As Integer, ByVal row As Integer) As Rectangle
            Dim dm As Size = CalendarDimension
            Dim w As Integer = Math.Max(1, ClientSize.Width \ dm.Width), h As Integer = Math.Max(1, ClientSize.Height \ dm.Height)
            Return New Rectangle(col * w, row * h, w, h)
        End Function

        Private Function FirstOfMonth(ByVal index As Integer) As DateTime
            Return New DateTime(ShowDate.Year, ShowDate.Month, 1).AddMonths(index)
        End Function

        Private Function WeekColumn() As Integer
            Return If(WeekNumbers = enumWeekNumbersPosition.None, 0, 1)
        End Function

        ''' <summary>The day cells of a month: 7 (+ week column) by 6 below the title and header.</summary>
        Private Function CellRect(ByVal m As Rectangle, ByVal col As Integer, ByVal row As Integer) As Rectangle
            Dim top As Integer = m.Y + TitleHeight + HeaderHeight
            Dim cols As Integer = 7 + WeekColumn()
            Dim cw As Integer = Math.Max(1, m.Width \ cols), ch As Integer = Math.Max(1, (m.Bottom - top) \ 6)
            Return New Rectangle(m.X + col * cw, top + row * ch, cw, ch)
        End Function

        Private Function GridStart(ByVal first As DateTime) As DateTime
            Return first.AddDays(-CInt(first.DayOfWeek))
        End Function

        ''' <summary>The day under a point, or Nothing.</summary>
        Public Function HitTestDate(ByVal pt As Point) As DateTime?
            Dim dm As Size = CalendarDimension
            For r As Integer = 0 To dm.Height - 1
                For c As Integer = 0 To dm.Width - 1
                    Dim m As Rectangle = MonthRect(c, r)
                    If Not m.Contains(pt) Then Continue For
                    Dim first As DateTime = FirstOfMonth(r * dm.Width + c)
                    For wk As Integer = 0 To 5
                        For d As Integer = 0 To 6
                            If CellRect(m, d + WeekColumn(), wk).Contains(pt) Then
                                Dim day As DateTime = GridStart(first).AddDays(wk * 7 + d)
                                If day.Month = first.Month Then Return day
                                Return Nothing
                            End If
                        Next
                    Next
                Next
            Next
            Return Nothing
        End Function

        Private Function PrevButtonRect() As Rectangle
            Dim th As Integer = Math.Max(8, TitleHeight)
            Return New Rectangle(2 + ButtonPrev.PosOffset.X, 2, th - 4 + ButtonPrev.SizeOffset.Width \ 2, th - 4)
        End Function

        Private Function NextButtonRect() As Rectangle
            Dim th As Integer = Math.Max(8, TitleHeight)
            Dim m As Rectangle = MonthRect(CalendarDimension.Width - 1, 0)
            Dim w As Integer = th - 4 + ButtonNext.SizeOffset.Width \ 2
            Return New Rectangle(m.Right - 2 - w - ButtonNext.PosOffset.X, 2, w, th - 4)
        End Function

        ' ---- mouse ----
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Left Then Return
            Focus()
            If PrevButtonRect().Contains(e.Location) Then MoveMonth(-1) : Return
            If NextButtonRect().Contains(e.Location) Then MoveMonth(1) : Return
            If e.Y < TitleHeight AndAlso e.Y >= 0 Then ClickTitle() : Return
            If _view > 0 Then ClickListItem(e.Location) : Return
            Dim d As DateTime? = HitTestDate(e.Location)
            If d.HasValue Then ClickDate(d.Value, ModifierKeys)
        End Sub

        ''' <summary>The user clicks the title: with ExtendedView, days → months → years.</summary>
        Public Sub ClickTitle()
            If ExtendedView AndAlso _view < 2 Then _view += 1 : Invalidate()
        End Sub

        ''' <summary>The view shown: 0 days, 1 months of a year, 2 years.</summary>
        Public ReadOnly Property ViewLevel As Integer
            Get
                Return _view
            End Get
        End Property

        Private Sub ClickListItem(ByVal pt As Point)
            Dim body As New Rectangle(0, TitleHeight, ClientSize.Width, Math.Max(1, ClientSize.Height - TitleHeight))
            Dim c As Integer = Math.Min(3, Math.Max(0, (pt.X - body.X) * 4 \ Math.Max(1, body.Width)))
            Dim r As Integer = Math.Min(2, Math.Max(0, (pt.Y - body.Y) * 3 \ Math.Max(1, body.Height)))
            PickListItem(r * 4 + c)
        End Sub

        ''' <summary>Picks item i (0..11) of the month or year list and goes one level back.</summary>
        Public Sub PickListItem(ByVal i As Integer)
            If _view = 1 Then
                ShowDate = New DateTime(ShowDate.Year, i + 1, 1)
            ElseIf _view = 2 Then
                ShowDate = New DateTime(ShowDate.Year - ShowDate.Year Mod 12 + i, ShowDate.Month, 1)
            End If
            If _view > 0 Then _view -= 1
            Invalidate()
        End Sub

        ' ---- painting ----
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If _animOld IsNot Nothing AndAlso _animNew IsNot Nothing Then PaintAnimation(e.Graphics) : Return
            PaintAll(e.Graphics)
        End Sub

        Private Function MonthImage(ByVal month As Integer) As Image
            Return _monthImages.Images(month - 1)
        End Function

        Private Sub DrawBackImage(ByVal g As Graphics, ByVal img As Image, ByVal r As Rectangle)
            If img Is Nothing OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return
            Select Case BackImageLayout
                Case enumBackImageLayout.None : g.DrawImage(img, r.X, r.Y, img.Width, img.Height)
                Case enumBackImageLayout.Center : g.DrawImage(img, r.X + (r.Width - img.Width) \ 2, r.Y + (r.Height - img.Height) \ 2, img.Width, img.Height)
                Case enumBackImageLayout.Stretch : g.DrawImage(img, r)
                Case enumBackImageLayout.Tile
                    Using tb As New TextureBrush(img)
                        tb.TranslateTransform(r.X, r.Y)
                        g.FillRectangle(tb, r)
                    End Using
            End Select
        End Sub

        Private Sub PaintAll(ByVal g As Graphics)
            Dim all As Rectangle = ClientRectangle
            If all.Width <= 0 OrElse all.Height <= 0 Then Return
            g.Clear(If(BackColor.A = 255, BackColor, Color.White))
            FillBack(g, all, BackColor, BackColorTo, FillType.ToString())
            Dim dm As Size = CalendarDimension
            If _view > 0 Then
                PaintList(g)
            Else
                For r As Integer = 0 To dm.Height - 1
                    For c As Integer = 0 To dm.Width - 1
                        PaintMonth(g, MonthRect(c, r), FirstOfMonth(r * dm.Width + c))
                    Next
                Next
            End If
            PaintButton(g, PrevButtonRect(), False)
            PaintButton(g, NextButtonRect(), True)
            DrawBorder(g, all, BorderType.ToString(), BorderColor)
        End Sub

        Private Sub PaintTitle(ByVal g As Graphics, ByVal m As Rectangle, ByVal text As String)
            Dim tr As New Rectangle(m.X, m.Y, m.Width, Math.Max(1, TitleHeight))
            FillBack(g, tr, TitleBackColor, TitleBackColorTo, "Vertical")
            Dim inner As New Rectangle(tr.X + TitleHeight + TitleTextOffset.X, tr.Y + TitleTextOffset.Y, Math.Max(1, tr.Width - 2 * TitleHeight), tr.Height)
            Using b As New SolidBrush(TitleForeColor), sf As StringFormat = Format(TitleAlign)
                g.DrawString(text, If(TitleFont, Font), b, inner, sf)
            End Using
        End Sub

        Private Sub PaintList(ByVal g As Graphics)
            Dim m As Rectangle = ClientRectangle
            PaintTitle(g, m, If(_view = 1, ShowDate.Year.ToString(), (ShowDate.Year - ShowDate.Year Mod 12).ToString() & " - " & (ShowDate.Year - ShowDate.Year Mod 12 + 11).ToString()))
            Dim body As New Rectangle(0, TitleHeight, m.Width, Math.Max(1, m.Height - TitleHeight))
            Using b As New SolidBrush(ForeColor), sf As StringFormat = Format(ContentAlignment.MiddleCenter)
                For i As Integer = 0 To 11
                    Dim cell As New Rectangle(body.X + (i Mod 4) * body.Width \ 4, body.Y + (i \ 4) * body.Height \ 3, body.Width \ 4, body.Height \ 3)
                    Dim text As String = If(_view = 1, CultureInfo.CurrentCulture.DateTimeFormat.GetAbbreviatedMonthName(i + 1), (ShowDate.Year - ShowDate.Year Mod 12 + i).ToString())
                    g.DrawString(text, Font, b, cell, sf)
                Next
            End Using
        End Sub

        Private Sub PaintMonth(ByVal g As Graphics, ByVal m As Rectangle, ByVal first As DateTime)
            Dim img As Image = MonthImage(first.Month)
            If BackImageArea = enumBackImageArea.All Then DrawBackImage(g, img, m)
            PaintTitle(g, m, first.ToString("MMMM yyyy", CultureInfo.CurrentCulture))
            Dim body As New Rectangle(m.X, m.Y + TitleHeight, m.Width, Math.Max(0, m.Height - TitleHeight))
            If BackImageArea = enumBackImageArea.Body Then DrawBackImage(g, img, body)
            ' day header
            Dim wc As Integer = WeekColumn()
            Dim hr As New Rectangle(m.X, m.Y + TitleHeight, m.Width, HeaderHeight)
            If Not HeaderBackColor.IsEmpty Then FillBack(g, hr, HeaderBackColor, HeaderBackColorTo, "Vertical")
            Dim names As String() = DayHeader
            If names Is Nothing OrElse names.Length < 7 Then names = CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
            Using hb As New SolidBrush(HeaderForeColor), sf As StringFormat = Format(ContentAlignment.MiddleCenter)
                For d As Integer = 0 To 6
                    Dim c As Rectangle = CellRect(m, d + wc, 0)
                    g.DrawString(names(d), Font, hb, New Rectangle(c.X, hr.Y, c.Width, hr.Height), sf)
                Next
            End Using
            If HeaderLine Then
                Using p As New Pen(HeaderLineColor)
                    g.DrawLine(p, m.X + 4, hr.Bottom - 1, m.Right - 4, hr.Bottom - 1)
                End Using
            End If
            ' weeks
            Dim start As DateTime = GridStart(first)
            Dim cal As Global.System.Globalization.Calendar = CultureInfo.CurrentCulture.Calendar
            For wk As Integer = 0 To 5
                Dim weekStart As DateTime = start.AddDays(wk * 7)
                If weekStart > first.AddMonths(1).AddDays(-1) Then Exit For
                If wc = 1 Then
                    Dim wr As Rectangle = CellRect(m, 0, wk)
                    Dim a As New UserDrawnWeekSummaryEventArgs(g, wr, weekStart)
                    RaiseEvent UserDrawnWeekSummary(Me, a)
                    If a.PaintText Then
                        Using wb As New SolidBrush(HeaderForeColor), sf As StringFormat = Format(ContentAlignment.MiddleCenter)
                            g.DrawString(cal.GetWeekOfYear(weekStart, WeekRule, DayOfWeek.Sunday).ToString(), If(WeekFont, Font), wb, wr, sf)
                        End Using
                    End If
                    If WeekLine Then
                        Using p As New Pen(WeekLineColor)
                            g.DrawLine(p, wr.Right - 1, wr.Y, wr.Right - 1, wr.Bottom)
                        End Using
                    End If
                End If
                For d As Integer = 0 To 6
                    Dim day As DateTime = weekStart.AddDays(d)
                    If day.Month <> first.Month Then Continue For
                    PaintDay(g, CellRect(m, d + wc, wk), day)
                Next
            Next
        End Sub

        ''' <summary>The day format covering the date (the last one added wins), or Nothing.</summary>
        Public Function DayFormatOf(ByVal d As DateTime) As Object
            For i As Integer = _dayFormats.Count - 1 To 0 Step -1
                Dim f As Object = _dayFormats(i)
                Dim a As DateTime = CDate(Member(f, "Start", "StartDate", "DateStart")).Date
                Dim b As Object = Member(f, "End", "EndDate", "DateEnd")
                Dim z As DateTime = If(b Is Nothing, a, CDate(b).Date)
                If d.Date >= a AndAlso d.Date <= z Then Return f
            Next
            Return Nothing
        End Function

        Private Shared Function Member(ByVal o As Object, ByVal ParamArray names As String()) As Object
            For Each n As String In names
                Dim p As Reflection.PropertyInfo = o.GetType().GetProperty(n)
                If p IsNot Nothing Then Return p.GetValue(o, Nothing)
            Next
            Return Nothing
        End Function

        Private Sub PaintDay(ByVal g As Graphics, ByVal c As Rectangle, ByVal day As DateTime)
            Dim fore As Color = ForeColor
            Dim f As Font = Font
            Dim df As Object = DayFormatOf(day)
            If df IsNot Nothing Then
                Dim bc As Object = Member(df, "BackColor"), bt As Object = Member(df, "BackColorTo"), ft As Object = Member(df, "FillType")
                FillBack(g, c, If(bc Is Nothing, Color.Empty, CType(bc, Color)), If(bt Is Nothing, Color.Empty, CType(bt, Color)), If(ft Is Nothing, "", ft.ToString()))
                Dim fc As Object = Member(df, "ForeColor")
                If fc IsNot Nothing AndAlso Not CType(fc, Color).IsEmpty Then fore = CType(fc, Color)
                Dim ff As Object = Member(df, "Font")
                If ff IsNot Nothing Then f = CType(ff, Font)
            End If
            Dim sel As Boolean = _selected.Contains(day) OrElse (_selected.Count = 0 AndAlso day = [Date].Date)
            If sel AndAlso SelectedMode <> Dbi.enumSelectedMode.None AndAlso SelectedMode <> Dbi.enumSelectedMode.NoSelection Then
                Dim r As New Rectangle(c.X + 1, c.Y + 1, c.Width - 2, c.Height - 2)
                If SelectedImage IsNot Nothing Then
                    DrawMasked(g, SelectedImage, r, MaskColor)
                Else
                    FillBack(g, r, SelectedBackColor, SelectedBackColorTo, "Vertical")
                End If
                DrawBorder(g, r, DateBorder.ToString(), SelectedBorderColor)
                fore = SelectedForeColor
            End If
            Dim isToday As Boolean = (day = DateTime.Today)
            If isToday Then
                Select Case TodayFormat
                    Case Dbi.enumTodayFormat.Box
                        Using p As New Pen(TodayColor, 2)
                            g.DrawRectangle(p, c.X + 2, c.Y + 2, c.Width - 5, c.Height - 5)
                        End Using
                    Case Dbi.enumTodayFormat.tfBoldLineCircle
                        Using p As New Pen(TodayColor, 2)
                            g.DrawEllipse(p, c.X + 2, c.Y + 2, c.Width - 5, c.Height - 5)
                        End Using
                    Case Else
                        fore = TodayColor
                End Select
                If TodayCircle Then
                    Using p As New Pen(TodayColor)
                        g.DrawEllipse(p, c.X + 1, c.Y + 1, c.Width - 3, c.Height - 3)
                    End Using
                End If
            End If
            Using b As New SolidBrush(fore), sf As StringFormat = Format(ContentAlignment.MiddleCenter)
                If isToday AndAlso TodayFormat = Dbi.enumTodayFormat.Text Then
                    Using bold As New Font(f, FontStyle.Bold)
                        g.DrawString(day.Day.ToString(), bold, b, c, sf)
                    End Using
                Else
                    g.DrawString(day.Day.ToString(), f, b, c, sf)
                End If
            End Using
        End Sub

        Private Sub PaintButton(ByVal g As Graphics, ByVal r As Rectangle, ByVal isNext As Boolean)
            If r.Width <= 2 OrElse r.Height <= 2 Then Return
            FillBack(g, r, ButtonBackColor, ButtonBackColorTo, "Vertical")
            DrawBorder(g, r, ButtonBorderType.ToString(), ButtonArrowColor)
            Dim cx As Integer = r.X + r.Width \ 2, cy As Integer = r.Y + r.Height \ 2, s As Integer = Math.Max(2, Math.Min(r.Width, r.Height) \ 4)
            Dim pts As Point()
            If ArrowOrientation = enumArrowOrientation.Vertical Then
                pts = If(isNext, {New Point(cx - s, cy - s \ 2), New Point(cx + s, cy - s \ 2), New Point(cx, cy + s)}, {New Point(cx - s, cy + s \ 2), New Point(cx + s, cy + s \ 2), New Point(cx, cy - s)})
            Else
                pts = If(isNext, {New Point(cx - s \ 2, cy - s), New Point(cx - s \ 2, cy + s), New Point(cx + s, cy)}, {New Point(cx + s \ 2, cy - s), New Point(cx + s \ 2, cy + s), New Point(cx - s, cy)})
            End If
            Using b As New SolidBrush(ButtonArrowColor)
                g.FillPolygon(b, pts)
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                StopAnimation()
                If _animTimer IsNot Nothing Then _animTimer.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
