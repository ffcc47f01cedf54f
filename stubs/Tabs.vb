' Stand-in for the control suite that the parts import: its tab control (namespace Dbi.WinControl.Tabs).
' dbiTabs holds TabPage containers, shows the selected page's controls below (or beside) a plain strip of
' tabs, and raises TabChange whenever the selected page changes, from a click or from code. While the
' style is tsUserDrawn each tab is left to the UserDrawnTab handler. Arrow buttons scroll the strip
' (TabStart) and the close button closes the selected page.

Imports System.ComponentModel

Namespace Dbi.WinControl.Tabs

    Public Enum enumTabStyle
        tsRegular = 0
        tsFlat = 1
        tsIDE = 2
        tsAngled = 3
        tsStudio = 4
        tsUserDrawn = 5
    End Enum

    Public Enum enumTabPosition
        tpTop = 0
        tpBottom = 1
        tpLeft = 2
        tpRight = 3
    End Enum

    Public Enum enumTextAngle
        taAuto = 0
    End Enum

    Public Enum enumPageBorder
        None = 0
    End Enum

    Public Enum enumTabBorder
        Flat = 0
        Raised = 1
    End Enum

    ''' <summary>SameSize: every tab TabWidth long; FillAlwaysTabs: the tabs share the strip's length.</summary>
    Public Enum enumSizeMode
        SameSize = 0
        FillAlwaysTabs = 1
    End Enum

    Public Enum enumSelectedStyle
        ImageOverColor = 0
    End Enum

    ''' <summary>Margins of the page inside the control.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class OffsetRect
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
        Public Sub New()
        End Sub
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Overrides Function ToString() As String
            Return String.Format("{0}, {1}, {2}, {3}", Left, Top, Right, Bottom)
        End Function
    End Class

    Public Class TabChangeEventArgs
        Inherits EventArgs
        ''' <summary>The selected page, counted from 0.</summary>
        Public ReadOnly SelectedTabIndex As Integer
        ''' <summary>The selected page's number, counted from 1 (page 1 is the first page).</summary>
        Public ReadOnly NewValue As Integer
        ''' <summary>The page selected before, counted from 1 (0: none).</summary>
        Public ReadOnly OldValue As Integer
        Public Sub New(ByVal oldIndex As Integer, ByVal newIndex As Integer)
            SelectedTabIndex = newIndex : NewValue = newIndex + 1 : OldValue = oldIndex + 1
        End Sub
    End Class

    Public Class UserDrawnTabEventArgs
        Inherits EventArgs
        Public ReadOnly Graphics As Graphics
        Public ReadOnly Rect As Rectangle
        Public ReadOnly TabPage As TabPage
        Public ReadOnly Selected As Boolean
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle, ByVal page As TabPage, ByVal selected As Boolean)
            Me.Graphics = g : Me.Rect = rect : Me.TabPage = page : Me.Selected = selected
        End Sub
    End Class

    ''' <summary>One page: a container with the look of its tab.</summary>
    <ToolboxItem(False)>
    Public Class TabPage
        Inherits Panel

        Private _title As String = ""
        Private _image As Image
        Private _back, _backTo, _border, _fore As Color
        Private _fill As Dbi.enumFillType = Dbi.enumFillType.eft_None

        Private Sub SetP(Of T)(ByRef field As T, ByVal value As T)
            field = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Public Property Title() As String
            Get
                Return _title
            End Get
            Set(ByVal v As String)
                SetP(_title, v)
            End Set
        End Property
        Public Property TabImage() As Image
            Get
                Return _image
            End Get
            Set(ByVal v As Image)
                SetP(_image, v)
            End Set
        End Property
        Public Property TabBackColor() As Color
            Get
                Return _back
            End Get
            Set(ByVal v As Color)
                SetP(_back, v)
            End Set
        End Property
        Public Property TabBackColorTo() As Color
            Get
                Return _backTo
            End Get
            Set(ByVal v As Color)
                SetP(_backTo, v)
            End Set
        End Property
        Public Property TabBorderColor() As Color
            Get
                Return _border
            End Get
            Set(ByVal v As Color)
                SetP(_border, v)
            End Set
        End Property
        Public Property TabForeColor() As Color
            Get
                Return _fore
            End Get
            Set(ByVal v As Color)
                SetP(_fore, v)
            End Set
        End Property
        Public Property TabFillType() As Dbi.enumFillType
            Get
                Return _fill
            End Get
            Set(ByVal v As Dbi.enumFillType)
                SetP(_fill, v)
            End Set
        End Property
    End Class

    ''' <summary>The pages of a dbiTabs, in tab order.</summary>
    Public Class TabCollection
        Inherits System.Collections.ObjectModel.Collection(Of TabPage)

        Private ReadOnly _owner As dbiTabs
        Friend Sub New(ByVal owner As dbiTabs)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal pages() As TabPage)
            For Each p As TabPage In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabPage)
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim p As TabPage = Me(index)
            MyBase.RemoveItem(index)
            _owner.PageRemoved(p, index)
        End Sub
    End Class

    Public Class dbiTabs
        Inherits Control

        Public Event TabChange(ByVal sender As Object, ByVal e As TabChangeEventArgs)
        Public Event UserDrawnTab(ByVal sender As Object, ByVal e As UserDrawnTabEventArgs)

        Private Const BtnSize As Integer = 18
        Private ReadOnly _tabs As TabCollection
        Private _selected As Integer = -1
        Private _hot As Integer = -1

        Public Sub New()
            _tabs = New TabCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Private Sub SetP(Of T)(ByRef field As T, ByVal value As T)
            field = value
            PerformLayout()
            Invalidate()
        End Sub

#Region "Properties"
        Private _style As enumTabStyle = enumTabStyle.tsRegular
        Private _position As enumTabPosition = enumTabPosition.tpTop
        Private _levels As Integer = 1
        Private _arrows, _close, _hotTrack, _textWrap, _tabStrip As Boolean
        Private _tabWidth As Integer = 80
        Private _tabHeight As Integer = 24
        Private _tabStart As Integer
        Private _textAngle As enumTextAngle = enumTextAngle.taAuto
        Private _imagePosition As ContentAlignment = ContentAlignment.MiddleLeft
        Private _activeColor, _borderColor, _highlightFrom, _highlightTo, _maskColor As Color
        Private _selBack, _selBackTo, _selBorder, _selFore, _shadowDark, _shadowLight, _tabBorderColor As Color
        Private _hotText As Color = Color.Blue
        Private _tabBack As Color = SystemColors.Control
        Private _tabBackTo As Color
        Private _selFont As Font
        Private _pageBorder As enumPageBorder = enumPageBorder.None
        Private _pageOffset As New OffsetRect(0, 0, 0, 0)
        Private _tabBorder As enumTabBorder = enumTabBorder.Flat
        Private _fill As Dbi.enumFillType = Dbi.enumFillType.eft_None
        Private _sizeMode As enumSizeMode = enumSizeMode.SameSize
        Private _selStyle As enumSelectedStyle = enumSelectedStyle.ImageOverColor
        Private _textOffset As Point

        Public Property TabStyle() As enumTabStyle
            Get
                Return _style
            End Get
            Set(ByVal v As enumTabStyle)
                SetP(_style, v)
            End Set
        End Property
        Public Property TabPosition() As enumTabPosition
            Get
                Return _position
            End Get
            Set(ByVal v As enumTabPosition)
                SetP(_position, v)
            End Set
        End Property
        ''' <summary>Rows (or columns) of tabs.</summary>
        Public Property Levels() As Integer
            Get
                Return _levels
            End Get
            Set(ByVal v As Integer)
                SetP(_levels, v)
            End Set
        End Property
        Public Property ArrowButtons() As Boolean
            Get
                Return _arrows
            End Get
            Set(ByVal v As Boolean)
                SetP(_arrows, v)
            End Set
        End Property
        Public Property CloseButton() As Boolean
            Get
                Return _close
            End Get
            Set(ByVal v As Boolean)
                SetP(_close, v)
            End Set
        End Property
        Public Property HotTrack() As Boolean
            Get
                Return _hotTrack
            End Get
            Set(ByVal v As Boolean)
                SetP(_hotTrack, v)
            End Set
        End Property
        Public Property TabWidth() As Integer
            Get
                Return _tabWidth
            End Get
            Set(ByVal v As Integer)
                SetP(_tabWidth, v)
            End Set
        End Property
        Public Property TabHeight() As Integer
            Get
                Return _tabHeight
            End Get
            Set(ByVal v As Integer)
                SetP(_tabHeight, v)
            End Set
        End Property
        ''' <summary>The first tab shown in the strip.</summary>
        Public Property TabStart() As Integer
            Get
                Return _tabStart
            End Get
            Set(ByVal v As Integer)
                SetP(_tabStart, Math.Max(0, Math.Min(v, _tabs.Count - 1)))
            End Set
        End Property
        Public Property TextAngle() As enumTextAngle
            Get
                Return _textAngle
            End Get
            Set(ByVal v As enumTextAngle)
                SetP(_textAngle, v)
            End Set
        End Property
        Public Property ImagePosition() As ContentAlignment
            Get
                Return _imagePosition
            End Get
            Set(ByVal v As ContentAlignment)
                SetP(_imagePosition, v)
            End Set
        End Property
        Public Property TextWrap() As Boolean
            Get
                Return _textWrap
            End Get
            Set(ByVal v As Boolean)
                SetP(_textWrap, v)
            End Set
        End Property
        ''' <summary>Only the strip of tabs is shown, no page.</summary>
        Public Property TabStrip() As Boolean
            Get
                Return _tabStrip
            End Get
            Set(ByVal v As Boolean)
                SetP(_tabStrip, v)
            End Set
        End Property
        ''' <summary>The line under (beside) the selected tab.</summary>
        Public Property ActiveColor() As Color
            Get
                Return _activeColor
            End Get
            Set(ByVal v As Color)
                SetP(_activeColor, v)
            End Set
        End Property
        Public Property BorderColor() As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal v As Color)
                SetP(_borderColor, v)
            End Set
        End Property
        ''' <summary>Back colour of the tab under the mouse while HotTrack is on.</summary>
        Public Property HighlightColorFrom() As Color
            Get
                Return _highlightFrom
            End Get
            Set(ByVal v As Color)
                SetP(_highlightFrom, v)
            End Set
        End Property
        Public Property HighlightColorTo() As Color
            Get
                Return _highlightTo
            End Get
            Set(ByVal v As Color)
                SetP(_highlightTo, v)
            End Set
        End Property
        ''' <summary>Text colour of the tab under the mouse while HotTrack is on.</summary>
        Public Property HotTextColor() As Color
            Get
                Return _hotText
            End Get
            Set(ByVal v As Color)
                SetP(_hotText, v)
            End Set
        End Property
        ''' <summary>The colour of the tab images drawn transparent.</summary>
        Public Property MaskColor() As Color
            Get
                Return _maskColor
            End Get
            Set(ByVal v As Color)
                SetP(_maskColor, v)
            End Set
        End Property
        Public Property PageBorder() As enumPageBorder
            Get
                Return _pageBorder
            End Get
            Set(ByVal v As enumPageBorder)
                SetP(_pageBorder, v)
            End Set
        End Property
        Public Property PageOffset() As OffsetRect
            Get
                Return _pageOffset
            End Get
            Set(ByVal v As OffsetRect)
                SetP(_pageOffset, If(v, New OffsetRect()))
            End Set
        End Property
        Public Property SelectedBackColor() As Color
            Get
                Return _selBack
            End Get
            Set(ByVal v As Color)
                SetP(_selBack, v)
            End Set
        End Property
        Public Property SelectedBackColorTo() As Color
            Get
                Return _selBackTo
            End Get
            Set(ByVal v As Color)
                SetP(_selBackTo, v)
            End Set
        End Property
        Public Property SelectedBorderColor() As Color
            Get
                Return _selBorder
            End Get
            Set(ByVal v As Color)
                SetP(_selBorder, v)
            End Set
        End Property
        Public Property SelectedFont() As Font
            Get
                Return If(_selFont, Font)
            End Get
            Set(ByVal v As Font)
                SetP(_selFont, v)
            End Set
        End Property
        Public Property SelectedForeColor() As Color
            Get
                Return _selFore
            End Get
            Set(ByVal v As Color)
                SetP(_selFore, v)
            End Set
        End Property
        Public Property SelectedStyle() As enumSelectedStyle
            Get
                Return _selStyle
            End Get
            Set(ByVal v As enumSelectedStyle)
                SetP(_selStyle, v)
            End Set
        End Property
        Public Property ShadowColorDark() As Color
            Get
                Return _shadowDark
            End Get
            Set(ByVal v As Color)
                SetP(_shadowDark, v)
            End Set
        End Property
        Public Property ShadowColorLight() As Color
            Get
                Return _shadowLight
            End Get
            Set(ByVal v As Color)
                SetP(_shadowLight, v)
            End Set
        End Property
        Public Property TabBackColor() As Color
            Get
                Return _tabBack
            End Get
            Set(ByVal v As Color)
                SetP(_tabBack, v)
            End Set
        End Property
        Public Property TabBackColorTo() As Color
            Get
                Return _tabBackTo
            End Get
            Set(ByVal v As Color)
                SetP(_tabBackTo, v)
            End Set
        End Property
        ''' <summary>Flat: a line round each tab; Raised: a raised edge.</summary>
        Public Property TabBorder() As enumTabBorder
            Get
                Return _tabBorder
            End Get
            Set(ByVal v As enumTabBorder)
                SetP(_tabBorder, v)
            End Set
        End Property
        Public Property TabBorderColor() As Color
            Get
                Return _tabBorderColor
            End Get
            Set(ByVal v As Color)
                SetP(_tabBorderColor, v)
            End Set
        End Property
        Public Property TabFillType() As Dbi.enumFillType
            Get
                Return _fill
            End Get
            Set(ByVal v As Dbi.enumFillType)
                SetP(_fill, v)
            End Set
        End Property
        Public Property SizeMode() As enumSizeMode
            Get
                Return _sizeMode
            End Get
            Set(ByVal v As enumSizeMode)
                SetP(_sizeMode, v)
            End Set
        End Property
        Public Property TextOffset() As Point
            Get
                Return _textOffset
            End Get
            Set(ByVal v As Point)
                SetP(_textOffset, v)
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Tabs() As TabCollection
            Get
                Return _tabs
            End Get
        End Property

        ''' <summary>The selected page (0-based). Every change raises TabChange.</summary>
        Public Property SelectedTabIndex() As Integer
            Get
                Return _selected
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= _tabs.Count OrElse value = _selected Then Return
                Dim old As Integer = _selected
                _selected = value
                ShowSelectedPage()
                RaiseEvent TabChange(Me, New TabChangeEventArgs(old, value))
            End Set
        End Property
#End Region

#Region "Pages"
        Friend Sub PageAdded(ByVal p As TabPage)
            If Not Controls.Contains(p) Then Controls.Add(p)
            ' The first page becomes the selected one without an event: nothing changed for the user.
            If _selected < 0 Then _selected = 0
            ShowSelectedPage()
        End Sub

        Friend Sub PageRemoved(ByVal p As TabPage, ByVal index As Integer)
            Controls.Remove(p)
            If _tabStart >= _tabs.Count Then _tabStart = Math.Max(0, _tabs.Count - 1)
            If _tabs.Count = 0 Then
                _selected = -1
            ElseIf index <= _selected Then
                Dim old As Integer = _selected
                _selected = Math.Max(0, Math.Min(_selected - 1, _tabs.Count - 1))
                If index = old OrElse old <> _selected Then
                    ShowSelectedPage()
                    RaiseEvent TabChange(Me, New TabChangeEventArgs(old, _selected))
                    Return
                End If
            End If
            ShowSelectedPage()
        End Sub

        Private Sub ShowSelectedPage()
            For i As Integer = 0 To _tabs.Count - 1
                _tabs(i).Visible = (i = _selected AndAlso Not _tabStrip)
            Next
            PerformLayout()
            Invalidate()
        End Sub
#End Region

#Region "Layout"
        Private ReadOnly Property Vertical() As Boolean
            Get
                Return _position = enumTabPosition.tpLeft OrElse _position = enumTabPosition.tpRight
            End Get
        End Property

        Private ReadOnly Property Rows() As Integer
            Get
                Return Math.Max(1, _levels)
            End Get
        End Property

        ''' <summary>The band holding the tabs and the control area.</summary>
        Private Function StripRect() As Rectangle
            If _tabStrip Then Return ClientRectangle
            Dim w As Integer = ClientSize.Width, h As Integer = ClientSize.Height
            Select Case _position
                Case enumTabPosition.tpBottom : Return New Rectangle(0, h - _tabHeight * Rows, w, _tabHeight * Rows)
                Case enumTabPosition.tpLeft : Return New Rectangle(0, 0, _tabWidth * Rows, h)
                Case enumTabPosition.tpRight : Return New Rectangle(w - _tabWidth * Rows, 0, _tabWidth * Rows, h)
                Case Else : Return New Rectangle(0, 0, w, _tabHeight * Rows)
            End Select
        End Function

        Private Function PageRect() As Rectangle
            Dim s As Rectangle = StripRect(), c As Rectangle = ClientRectangle
            Select Case _position
                Case enumTabPosition.tpBottom : c.Height -= s.Height
                Case enumTabPosition.tpLeft : c.X = s.Right : c.Width -= s.Width
                Case enumTabPosition.tpRight : c.Width -= s.Width
                Case Else : c.Y = s.Bottom : c.Height -= s.Height
            End Select
            Return New Rectangle(c.X + _pageOffset.Left, c.Y + _pageOffset.Top, c.Width - _pageOffset.Left - _pageOffset.Right, c.Height - _pageOffset.Top - _pageOffset.Bottom)
        End Function

        ''' <summary>The control-area buttons at the end of the strip: 0 left arrow, 1 right arrow, 2 close.</summary>
        Private Function ButtonRects() As Dictionary(Of Integer, Rectangle)
            Dim d As New Dictionary(Of Integer, Rectangle)
            Dim s As Rectangle = StripRect()
            Dim ids As New List(Of Integer)
            If _arrows Then ids.Add(0) : ids.Add(1)
            If _close Then ids.Add(2)
            For k As Integer = 0 To ids.Count - 1
                Dim back As Integer = (ids.Count - k) * BtnSize + 2
                If Vertical Then
                    d(ids(k)) = New Rectangle(s.X + (s.Width - BtnSize) \ 2, s.Bottom - back, BtnSize, BtnSize)
                Else
                    d(ids(k)) = New Rectangle(s.Right - back, s.Y + (Math.Min(s.Height, _tabHeight) - BtnSize) \ 2, BtnSize, BtnSize)
                End If
            Next
            Return d
        End Function

        ''' <summary>Where each shown tab lies (index, rectangle), from TabStart on, in Levels rows.</summary>
        Friend Function TabRects() As List(Of KeyValuePair(Of Integer, Rectangle))
            Dim list As New List(Of KeyValuePair(Of Integer, Rectangle))
            Dim shown As Integer = _tabs.Count - _tabStart
            If shown <= 0 Then Return list
            Dim s As Rectangle = StripRect()
            Dim reserve As Integer = ButtonRects().Count * BtnSize + If(_arrows OrElse _close, 4, 0)
            Dim perRow As Integer = CInt(Math.Ceiling(shown / Rows))
            Dim length As Integer = If(Vertical, s.Height, s.Width) - reserve
            Dim thick As Integer = If(Vertical, s.Width, s.Height) \ Rows
            Dim tabLen As Integer = If(Vertical, _tabHeight, _tabWidth)
            If _sizeMode = enumSizeMode.FillAlwaysTabs Then tabLen = Math.Max(1, length \ perRow)
            For n As Integer = 0 To shown - 1
                Dim row As Integer = n \ perRow, col As Integer = n Mod perRow
                ' The row nearest the page holds the first tabs.
                Dim band As Integer = If(_position = enumTabPosition.tpTop OrElse _position = enumTabPosition.tpLeft, Rows - 1 - row, row)
                If _tabStrip Then band = row
                Dim r As Rectangle
                If Vertical Then
                    r = New Rectangle(s.X + band * thick, s.Y + col * tabLen, thick, tabLen)
                Else
                    r = New Rectangle(s.X + col * tabLen, s.Y + band * thick, tabLen, thick)
                End If
                If (Vertical AndAlso r.Bottom > s.Y + length) OrElse (Not Vertical AndAlso r.Right > s.X + length) Then Continue For
                list.Add(New KeyValuePair(Of Integer, Rectangle)(_tabStart + n, r))
            Next
            Return list
        End Function

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _tabStrip Then Return
            Dim p As Rectangle = PageRect()
            For Each page As TabPage In _tabs
                If page.Bounds <> p Then page.Bounds = p
            Next
        End Sub
#End Region

#Region "Mouse"
        ''' <summary>The tab at a point of the control, or -1.</summary>
        Public Function HitTest(ByVal pt As Point) As Integer
            For Each kv As KeyValuePair(Of Integer, Rectangle) In TabRects()
                If kv.Value.Contains(pt) Then Return kv.Key
            Next
            Return -1
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            For Each kv As KeyValuePair(Of Integer, Rectangle) In ButtonRects()
                If kv.Value.Contains(e.Location) Then
                    Select Case kv.Key
                        Case 0 : TabStart = _tabStart - 1
                        Case 1 : TabStart = _tabStart + 1
                        Case 2 : If _selected >= 0 Then _tabs.RemoveAt(_selected)
                    End Select
                    Return
                End If
            Next
            Dim i As Integer = HitTest(e.Location)
            If i >= 0 Then SelectedTabIndex = i
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim i As Integer = HitTest(e.Location)
            If i <> _hot Then _hot = i : Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            If _hot <> -1 Then _hot = -1 : Invalidate()
        End Sub
#End Region

#Region "Painting"
        Private Shared Function Pick(ByVal ParamArray colors() As Color) As Color
            For Each c As Color In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim s As Rectangle = StripRect()
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, ClientRectangle)
            End Using
            For Each kv As KeyValuePair(Of Integer, Rectangle) In TabRects()
                Dim page As TabPage = _tabs(kv.Key)
                Dim sel As Boolean = (kv.Key = _selected)
                If _style = enumTabStyle.tsUserDrawn Then
                    RaiseEvent UserDrawnTab(Me, New UserDrawnTabEventArgs(g, kv.Value, page, sel))
                Else
                    PaintTab(g, kv.Value, page, sel, _hotTrack AndAlso kv.Key = _hot)
                End If
            Next
            For Each kv As KeyValuePair(Of Integer, Rectangle) In ButtonRects()
                ControlPaint.DrawButton(g, kv.Value, ButtonState.Flat)
                Dim mark As String = If(kv.Key = 0, If(Vertical, "^", "<"), If(kv.Key = 1, If(Vertical, "v", ">"), "x"))
                TextRenderer.DrawText(g, mark, Font, kv.Value, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            If Not _tabStrip Then Dbi.StandInPaint.DrawBorder(g, PageRect(), "line", Pick(_borderColor, SystemColors.ControlDark))
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintTab(ByVal g As Graphics, ByVal r As Rectangle, ByVal page As TabPage, ByVal sel As Boolean, ByVal hot As Boolean)
            Dim back As Color, backTo As Color, fill As String
            If Not page.TabBackColor.IsEmpty Then
                back = page.TabBackColor : backTo = page.TabBackColorTo : fill = page.TabFillType.ToString()
            Else
                back = _tabBack : backTo = _tabBackTo : fill = _fill.ToString()
            End If
            If sel AndAlso Not _selBack.IsEmpty Then back = _selBack : backTo = _selBackTo
            If hot AndAlso Not _highlightFrom.IsEmpty Then back = _highlightFrom : backTo = _highlightTo
            Dim inner As Rectangle = r
            inner.Inflate(-1, -1)
            Dim line As Color = Pick(If(sel, _selBorder, Color.Empty), page.TabBorderColor, _tabBorderColor, _borderColor, SystemColors.ControlDark)
            Select Case _style
                Case enumTabStyle.tsAngled
                    ' A slanted outline: the tab narrows towards its outer edge.
                    Dim k As Integer = Math.Min(12, If(Vertical, r.Width, r.Height) \ 3)
                    Dim pts() As Point
                    If Vertical Then
                        pts = {New Point(inner.Left, inner.Top + k), New Point(inner.Right, inner.Top), New Point(inner.Right, inner.Bottom), New Point(inner.Left, inner.Bottom - k)}
                        If _position = enumTabPosition.tpRight Then pts = {New Point(inner.Left, inner.Top), New Point(inner.Right, inner.Top + k), New Point(inner.Right, inner.Bottom - k), New Point(inner.Left, inner.Bottom)}
                    Else
                        pts = {New Point(inner.Left, inner.Bottom), New Point(inner.Left + k, inner.Top), New Point(inner.Right - k, inner.Top), New Point(inner.Right, inner.Bottom)}
                        If _position = enumTabPosition.tpBottom Then pts = {New Point(inner.Left, inner.Top), New Point(inner.Left + k, inner.Bottom), New Point(inner.Right - k, inner.Bottom), New Point(inner.Right, inner.Top)}
                    End If
                    Dbi.StandInPaint.FillBack(g, inner, back, backTo, fill)
                    Using p As New Pen(line)
                        g.DrawPolygon(p, pts)
                    End Using
                Case enumTabStyle.tsStudio
                    Dbi.StandInPaint.FillBack(g, inner, back, backTo, fill)
                    Dbi.StandInPaint.DrawBorder(g, inner, "rounded", line)
                Case enumTabStyle.tsIDE
                    ' Only the selected tab is a box; the others are split by a line.
                    If sel Then
                        Dbi.StandInPaint.FillBack(g, inner, back, backTo, fill)
                        Dbi.StandInPaint.DrawBorder(g, inner, "line", line)
                    Else
                        Using p As New Pen(line)
                            If Vertical Then g.DrawLine(p, inner.Left + 3, inner.Bottom, inner.Right - 3, inner.Bottom) Else g.DrawLine(p, inner.Right, inner.Top + 3, inner.Right, inner.Bottom - 3)
                        End Using
                    End If
                Case enumTabStyle.tsFlat
                    Dbi.StandInPaint.FillBack(g, inner, back, backTo, fill)
                    Dbi.StandInPaint.DrawBorder(g, inner, "line", line)
                Case Else
                    Dbi.StandInPaint.FillBack(g, inner, back, backTo, fill)
                    Dbi.StandInPaint.DrawBorder(g, inner, If(_tabBorder = enumTabBorder.Raised OrElse Not sel, "raised", "line"), line)
            End Select
            If sel AndAlso Not _activeColor.IsEmpty Then
                Using b As New SolidBrush(_activeColor)
                    Select Case _position
                        Case enumTabPosition.tpBottom : g.FillRectangle(b, inner.X, inner.Y, inner.Width, 3)
                        Case enumTabPosition.tpLeft : g.FillRectangle(b, inner.Right - 3, inner.Y, 3, inner.Height)
                        Case enumTabPosition.tpRight : g.FillRectangle(b, inner.X, inner.Y, 3, inner.Height)
                        Case Else : g.FillRectangle(b, inner.X, inner.Bottom - 3, inner.Width, 3)
                    End Select
                End Using
            End If
            ' Image at ImagePosition, title in the rest.
            Dim textRect As Rectangle = inner
            textRect.Inflate(-3, -2)
            textRect.Offset(_textOffset)
            If page.TabImage IsNot Nothing Then
                Dim iw As Integer = Math.Min(page.TabImage.Width, inner.Width - 4), ih As Integer = Math.Min(page.TabImage.Height, inner.Height - 4)
                Dim ir As Rectangle = Dbi.StandInPaint.Align(Rectangle.Inflate(inner, -3, -2), iw, ih, _imagePosition)
                Dbi.StandInPaint.DrawMasked(g, page.TabImage, ir, _maskColor)
                Select Case _imagePosition
                    Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                        textRect = Rectangle.FromLTRB(textRect.Left, ir.Bottom + 2, textRect.Right, textRect.Bottom)
                    Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                        textRect = Rectangle.FromLTRB(textRect.Left, textRect.Top, textRect.Right, ir.Top - 2)
                    Case ContentAlignment.MiddleLeft
                        textRect = Rectangle.FromLTRB(ir.Right + 3, textRect.Top, textRect.Right, textRect.Bottom)
                    Case ContentAlignment.MiddleRight
                        textRect = Rectangle.FromLTRB(textRect.Left, textRect.Top, ir.Left - 3, textRect.Bottom)
                End Select
            End If
            Dim fore As Color = Pick(If(hot, _hotText, Color.Empty), If(sel, _selFore, Color.Empty), page.TabForeColor, ForeColor)
            Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
            If _textWrap Then flags = flags Or TextFormatFlags.WordBreak
            TextRenderer.DrawText(g, page.Title, If(sel, SelectedFont, Font), textRect, fore, flags)
        End Sub
#End Region

    End Class

End Namespace
