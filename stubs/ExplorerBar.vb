' Stand-in for the control suite that the parts import: its explorer bar (namespace Dbi.WinControl.ExplorerBar).
' dbiExplorerBar holds lists (dbiExplorerList) of items (dbiExplorerItem) and paints them plainly.
' Explorer, Toolbar and Sidebar styles stack every list's header with its items (or its panel of
' controls) below when open; a click on a header opens or closes it. Outlook and Navigator styles, and
' a bar given a ControlType, show one list at a time: its header and content on top, a bar per list
' below; a click on a bar selects that list (ListChange). The mouse raises ItemOver on every change of
' the bar, list or item under it, FirstDraw comes with the first paint, and dragging an item raises
' DragOut. After a drop onto the bar the item under the drop point is reported by ItemOver.

Imports System.ComponentModel

Namespace Dbi.WinControl.ExplorerBar

    Public Enum enumArrowStyle
        Flat = 0
    End Enum

    Public Enum enumControlType
        ExplorerPJ = 0
        OutlookCP = 1
    End Enum

    Public Enum enumControlStyle
        Explorer = 0
        Outlook = 1
        Toolbar = 2
        Navigator = 3
        Sidebar = 4
    End Enum

    Public Enum enumHighlightType
        Full = 0
    End Enum

    Public Class FirstDrawEventArgs
        Inherits EventArgs
    End Class

    Public Class ItemOverEventArgs
        Inherits EventArgs
        ''' <summary>The list whose bar (header) is under the mouse, or -1.</summary>
        Public ReadOnly ListBarIndex As Integer
        ''' <summary>The list under the mouse; the selected list when none is.</summary>
        Public ReadOnly ListIndex As Integer
        ''' <summary>The item under the mouse, or -1.</summary>
        Public ReadOnly ItemIndex As Integer
        Public Sub New(ByVal listBarIndex As Integer, ByVal listIndex As Integer, ByVal itemIndex As Integer)
            Me.ListBarIndex = listBarIndex : Me.ListIndex = listIndex : Me.ItemIndex = itemIndex
        End Sub
    End Class

    Public Class ListChangeEventArgs
        Inherits EventArgs
        Public ReadOnly ListIndex As Integer
        Public Sub New(ByVal listIndex As Integer)
            Me.ListIndex = listIndex
        End Sub
    End Class

    Public Class DragOutEventArgs
        Inherits EventArgs
        Public ReadOnly ListIndex As Integer
        Public ReadOnly ItemIndex As Integer
        Public Sub New(ByVal listIndex As Integer, ByVal itemIndex As Integer)
            Me.ListIndex = listIndex : Me.ItemIndex = itemIndex
        End Sub
    End Class

    ''' <summary>One entry of a list.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class dbiExplorerItem
        Public Property Text As String = ""
        Public Property ImageIndex As Integer = -1
        ''' <summary>A number the program gives the item (0 unless set).</summary>
        Public Property CtrlID As Integer
        Public Property BackgroundImage As Image
        Public Property BackColor As Color
        Public Property BackColorTo As Color
        Public Property ForeColor As Color
        Public Property ForeColorOver As Color
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class ItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of dbiExplorerItem)
        Private ReadOnly _owner As dbiExplorerList
        Friend Sub New(ByVal owner As dbiExplorerList)
            _owner = owner
        End Sub
        Public Overloads Function Add(ByVal text As String) As dbiExplorerItem
            Return Add(text, -1)
        End Function
        Public Overloads Function Add(ByVal text As String, ByVal imageIndex As Integer) As dbiExplorerItem
            Dim itm As New dbiExplorerItem(text) With {.ImageIndex = imageIndex}
            Add(itm)
            Return itm
        End Function
        Public Overloads Function Insert(ByVal index As Integer, ByVal text As String, ByVal imageIndex As Integer) As dbiExplorerItem
            Dim itm As New dbiExplorerItem(text) With {.ImageIndex = imageIndex}
            Insert(index, itm)
            Return itm
        End Function
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As dbiExplorerItem)
            MyBase.InsertItem(index, item)
            _owner.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _owner.Changed()
        End Sub
    End Class

    ''' <summary>A list: a header with items, or (Panel) with its own controls.</summary>
    <ToolboxItem(False)>
    Public Class dbiExplorerList
        Inherits System.Windows.Forms.Panel

        Public Enum enumState
            Expanded = 0
            Collapsed = 1
            cpsMinimum = 2
            cpsOpen = 3
        End Enum

        Private ReadOnly _items As ItemCollection
        Private _title As String = ""
        Private _imageIndex As Integer = -1
        Private _imageSmallIndex As Integer = -1
        Private _state As enumState = enumState.Expanded
        Private _image As Image

        Public Sub New()
            _items = New ItemCollection(Me)
        End Sub

        Friend Sub Changed()
            If Parent IsNot Nothing Then Parent.PerformLayout() : Parent.Invalidate()
        End Sub

        Public Property Title() As String
            Get
                Return _title
            End Get
            Set(ByVal v As String)
                _title = v : Changed()
            End Set
        End Property
        ''' <summary>Index of the header image in the bar's ListImages.</summary>
        Public Property ImageIndex() As Integer
            Get
                Return _imageIndex
            End Get
            Set(ByVal v As Integer)
                _imageIndex = v : Changed()
            End Set
        End Property
        ''' <summary>Index of the bar image in the bar's ListSmallImages.</summary>
        Public Property ImageSmallIndex() As Integer
            Get
                Return _imageSmallIndex
            End Get
            Set(ByVal v As Integer)
                _imageSmallIndex = v : Changed()
            End Set
        End Property
        ''' <summary>Expanded and cpsOpen show the list's content below its header.</summary>
        Public Property State() As enumState
            Get
                Return _state
            End Get
            Set(ByVal v As enumState)
                _state = v : Changed()
            End Set
        End Property
        ''' <summary>The header image (used instead of ImageIndex when set).</summary>
        Public Property Image() As Image
            Get
                Return _image
            End Get
            Set(ByVal v As Image)
                _image = v : Changed()
            End Set
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Items() As ItemCollection
            Get
                Return _items
            End Get
        End Property
        ''' <summary>The list shows its own controls instead of items.</summary>
        Public Property Panel As Boolean
        Public Property PanelHeight As Integer = 120
        Public Property FillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property FontOver As Font
        Public Property ForeColorOver As Color
        Public Property BackColorTo As Color

        Friend ReadOnly Property IsOpen() As Boolean
            Get
                Return _state = enumState.Expanded OrElse _state = enumState.cpsOpen
            End Get
        End Property
    End Class

    Public Class ListCollection
        Inherits System.Collections.ObjectModel.Collection(Of dbiExplorerList)
        Private ReadOnly _owner As dbiExplorerBar
        Friend Sub New(ByVal owner As dbiExplorerBar)
            _owner = owner
        End Sub
        Public Overloads Function Add(ByVal title As String) As dbiExplorerList
            Return Add(title, -1)
        End Function
        Public Overloads Function Add(ByVal title As String, ByVal imageIndex As Integer) As dbiExplorerList
            Dim lst As New dbiExplorerList() With {.Title = title, .ImageIndex = imageIndex, .ImageSmallIndex = imageIndex}
            Add(lst)
            Return lst
        End Function
        Public Sub AddRange(ByVal lists() As dbiExplorerList)
            For Each l As dbiExplorerList In lists
                Add(l)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As dbiExplorerList)
            MyBase.InsertItem(index, item)
            _owner.ListsChanged(item)
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim l As dbiExplorerList = Me(index)
            MyBase.RemoveItem(index)
            _owner.Controls.Remove(l)
            _owner.ListsChanged(Nothing)
        End Sub
    End Class

    Public Class dbiExplorerBar
        Inherits Control

        Public Event FirstDraw(ByVal sender As Object, ByVal e As FirstDrawEventArgs)
        Public Event ItemOver(ByVal sender As Object, ByVal e As ItemOverEventArgs)
        Public Event ListChange(ByVal sender As Object, ByVal e As ListChangeEventArgs)
        Public Event DragOut(ByVal sender As Object, ByVal e As DragOutEventArgs)

        Private ReadOnly _lists As ListCollection
        Private _firstDrawn As Boolean
        Private _hover As New Hit(-2, -2, -2)
        Private _downHit As Hit
        Private _downAt As Point

        Public Sub New()
            _lists = New ListCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Changed()
            PerformLayout()
            Invalidate()
        End Sub

#Region "Properties"
        Private _style As enumControlStyle = enumControlStyle.Explorer
        Private _controlType As enumControlType
        Private _controlTypeSet As Boolean
        Private _itemImages, _listImages, _listSmallImages As ImageList
        Private _listIndex As Integer
        Private _listHeight As Integer = 26

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Lists() As ListCollection
            Get
                Return _lists
            End Get
        End Property
        Public Property ControlStyle() As enumControlStyle
            Get
                Return _style
            End Get
            Set(ByVal v As enumControlStyle)
                _style = v : _controlTypeSet = False : Changed()
            End Set
        End Property
        ''' <summary>Either type shows one list at a time with a bar per list.</summary>
        Public Property ControlType() As enumControlType
            Get
                Return _controlType
            End Get
            Set(ByVal v As enumControlType)
                _controlType = v : _controlTypeSet = True : Changed()
            End Set
        End Property
        Public Property ItemImages() As ImageList
            Get
                Return _itemImages
            End Get
            Set(ByVal v As ImageList)
                _itemImages = v : Changed()
            End Set
        End Property
        Public Property ListImages() As ImageList
            Get
                Return _listImages
            End Get
            Set(ByVal v As ImageList)
                _listImages = v : Changed()
            End Set
        End Property
        Public Property ListSmallImages() As ImageList
            Get
                Return _listSmallImages
            End Get
            Set(ByVal v As ImageList)
                _listSmallImages = v : Changed()
            End Set
        End Property
        ''' <summary>The selected list. Set in code it raises no ListChange.</summary>
        Public Property ListIndex() As Integer
            Get
                Return _listIndex
            End Get
            Set(ByVal v As Integer)
                _listIndex = v : Changed()
            End Set
        End Property
        ''' <summary>Height of each list header and list bar.</summary>
        Public Property ListHeight() As Integer
            Get
                Return _listHeight
            End Get
            Set(ByVal v As Integer)
                _listHeight = Math.Max(8, v) : Changed()
            End Set
        End Property
        ''' <summary>Bars that never get a tip (the program reads it).</summary>
        Public Property FixedBars As Integer
        Public Property ItemSmallImages As ImageList
        Public Property SmoothScroll As Boolean
        Public Property ArrowColor As Color = Color.Black
        Public Property ArrowOffset As Point
        Public Property ArrowAlign As ContentAlignment = ContentAlignment.MiddleRight
        Public Property ArrowStyle As enumArrowStyle
        Public Property ArrowUp As Image
        Public Property ArrowDown As Image
        Public Property BackColorTo As Color
        Public Property BackFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property BorderType As Dbi.enumBorderType = Dbi.enumBorderType.Line
        Public Property HighlightType As enumHighlightType
        Public Property MaskColor As Color
        Public Property ListBackColor As Color = SystemColors.ControlLight
        Public Property ListBackColorTo As Color
        Public Property ListBackColorOver As Color
        Public Property ListBackColorOverTo As Color
        Public Property ListBackColorSelect As Color
        Public Property ListBackColorSelectTo As Color
        Public Property ListBorderColor As Color
        Public Property ListBorderType As Dbi.enumBorderType = Dbi.enumBorderType.Line
        Public Property ListFillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property ListFont As Font
        Public Property ListFontOver As Font
        Public Property ListForeColor As Color = SystemColors.ControlText
        Public Property ListForeColorOver As Color
        Public Property ListForeColorSelect As Color
        Public Property ListHeaderImage As Image
        Public Property ListFooterImage As Image
        Public Property ListImageOffset As Point
        Public Property ListMargin As Integer
        Public Property ListOutline As Boolean
        Public Property ListOutlineColor As Color
        Public Property ListTextIndent As Integer
        Public Property ListLeftNotch As Integer
        Public Property ListRightNotch As Integer
        Public Property ItemBackColor As Color
        Public Property ItemBackColorTo As Color
        Public Property ItemBackColorOver As Color
        Public Property ItemBackColorSelect As Color
        Public Property ItemBorderColor As Color
        Public Property ItemBorderColorSelect As Color
        Public Property ItemFont As Font
        Public Property ItemFontOver As Font
        Public Property ItemForeColor As Color = SystemColors.ControlText
        Public Property ItemForeColorOver As Color
        Public Property ItemForeColorSelect As Color
        Public Property ItemTextAlign As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property ItemHeightOffset As Integer
        Public Property NavButtonBackColor As Color
        Public Property NavButtonBackColorTo As Color
        Public Property NavButtonBorderColor As Color
        Public Property NavButtonBorderType As Dbi.enumBorderType
        Public Property NavButtonFillType As Dbi.enumFillType
        Public Property NavButtonSize As Integer
        Public Property SplitterBackColor As Color
        Public Property SplitterBackColorTo As Color
        Public Property SplitterBarHeight As Integer
        Public Property SplitterBarLocked As Boolean
        Public Property ScrollSpeed As Integer
        Public Property ScrollBreaks As Integer
        Public Property MultiColumns As Boolean
        Public Property WordWrap As Boolean
#End Region

#Region "Layout"
        ''' <summary>What lies under a point: list bar (header), list, item; -1 for none.</summary>
        Private Structure Hit
            Public Bar, List, Item As Integer
            Public Sub New(ByVal bar As Integer, ByVal list As Integer, ByVal item As Integer)
                Me.Bar = bar : Me.List = list : Me.Item = item
            End Sub
        End Structure

        ''' <summary>One list at a time (Outlook, Navigator, or a bar given a ControlType).</summary>
        Private ReadOnly Property OneList() As Boolean
            Get
                Return _controlTypeSet OrElse _style = enumControlStyle.Outlook OrElse _style = enumControlStyle.Navigator
            End Get
        End Property

        Private ReadOnly Property ItemHeight() As Integer
            Get
                Dim h As Integer = If(ItemFont, Font).Height + 8 + ItemHeightOffset
                If _itemImages IsNot Nothing Then h = Math.Max(h, _itemImages.ImageSize.Height + 6)
                Return h
            End Get
        End Property

        Private Function Selected() As Integer
            If _lists.Count = 0 Then Return -1
            Return Math.Max(0, Math.Min(_listIndex, _lists.Count - 1))
        End Function

        ''' <summary>Rectangles of the headers (bars), of the lists' content, and of each item.</summary>
        Private Sub Measure(ByRef headers As Rectangle(), ByRef contents As Rectangle(), ByRef items As List(Of Rectangle)())
            Dim n As Integer = _lists.Count
            headers = New Rectangle(n - 1) {}
            contents = New Rectangle(n - 1) {}
            items = New List(Of Rectangle)(n - 1) {}
            Dim w As Integer = ClientSize.Width, m As Integer = ListMargin
            If OneList Then
                Dim sel As Integer = Selected()
                Dim barsTop As Integer = ClientSize.Height - n * _listHeight
                For i As Integer = 0 To n - 1
                    headers(i) = New Rectangle(0, barsTop + i * _listHeight, w, _listHeight)
                    items(i) = New List(Of Rectangle)
                Next
                If sel >= 0 Then
                    contents(sel) = New Rectangle(0, 0, w, Math.Max(0, barsTop))
                    Dim y As Integer = _listHeight + 2
                    For k As Integer = 0 To _lists(sel).Items.Count - 1
                        items(sel).Add(New Rectangle(4, y, w - 8, ItemHeight))
                        y += ItemHeight
                    Next
                End If
            Else
                Dim y As Integer = m
                For i As Integer = 0 To n - 1
                    Dim l As dbiExplorerList = _lists(i)
                    headers(i) = New Rectangle(m, y, w - 2 * m, _listHeight)
                    y += _listHeight
                    items(i) = New List(Of Rectangle)
                    If l.IsOpen Then
                        Dim h As Integer
                        If l.Panel Then
                            h = l.PanelHeight
                        Else
                            For k As Integer = 0 To l.Items.Count - 1
                                items(i).Add(New Rectangle(m + 4, y + 2 + k * ItemHeight, w - 2 * m - 8, ItemHeight))
                            Next
                            h = l.Items.Count * ItemHeight + 4
                        End If
                        contents(i) = New Rectangle(m, y, w - 2 * m, h)
                        y += h
                    End If
                    y += m
                Next
            End If
        End Sub

        Private Function HitAt(ByVal pt As Point) As Hit
            Dim headers() As Rectangle = Nothing, contents() As Rectangle = Nothing, items() As List(Of Rectangle) = Nothing
            Measure(headers, contents, items)
            For i As Integer = 0 To headers.Length - 1
                If headers(i).Contains(pt) Then Return New Hit(i, i, -1)
                If contents(i).Contains(pt) Then
                    For k As Integer = 0 To items(i).Count - 1
                        If items(i)(k).Contains(pt) Then Return New Hit(-1, i, k)
                    Next
                    Return New Hit(-1, i, -1)
                End If
            Next
            Return New Hit(-1, Selected(), -1)
        End Function

        Friend Sub ListsChanged(ByVal added As dbiExplorerList)
            If added IsNot Nothing AndAlso Not Controls.Contains(added) Then Controls.Add(added)
            Changed()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim headers() As Rectangle = Nothing, contents() As Rectangle = Nothing, items() As List(Of Rectangle) = Nothing
            Measure(headers, contents, items)
            ' A list shows as a control only while it is a panel with its content open; lists that
            ' are not in Lists stay hidden.
            For Each c As Control In Controls
                Dim l As dbiExplorerList = TryCast(c, dbiExplorerList)
                If l Is Nothing Then Continue For
                Dim i As Integer = _lists.IndexOf(l)
                Dim show As Boolean = i >= 0 AndAlso l.Panel AndAlso contents(i).Height > 0
                If show Then
                    Dim r As Rectangle = contents(i)
                    If OneList Then r = Rectangle.FromLTRB(r.Left, r.Top + _listHeight, r.Right, r.Bottom)
                    If l.Bounds <> r Then l.Bounds = r
                End If
                ' (A tiny scrolling panel upsets Mono's scroll bars when it is shown or hidden.)
                If Not show AndAlso (l.Width < 40 OrElse l.Height < 40) Then l.Size = New Size(Math.Max(40, ClientSize.Width), 100)
                If l.Visible <> show Then l.Visible = show
            Next
        End Sub
#End Region

#Region "Mouse"
        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left AndAlso _downHit.Item >= 0 AndAlso
               (Math.Abs(e.X - _downAt.X) > SystemInformation.DragSize.Width OrElse Math.Abs(e.Y - _downAt.Y) > SystemInformation.DragSize.Height) Then
                Dim h As Hit = _downHit
                _downHit = New Hit(-1, -1, -1)
                RaiseEvent DragOut(Me, New DragOutEventArgs(h.List, h.Item))
                Return
            End If
            ReportHover(HitAt(e.Location))
        End Sub

        Private Sub ReportHover(ByVal h As Hit)
            If h.Bar = _hover.Bar AndAlso h.List = _hover.List AndAlso h.Item = _hover.Item Then Return
            _hover = h
            Invalidate()
            RaiseEvent ItemOver(Me, New ItemOverEventArgs(h.Bar, h.List, h.Item))
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hover = New Hit(-2, -2, -2)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim h As Hit = HitAt(e.Location)
            _downHit = h : _downAt = e.Location
            If h.Bar < 0 Then Return
            Dim l As dbiExplorerList = _lists(h.Bar)
            If Not OneList Then l.State = If(l.IsOpen, dbiExplorerList.enumState.Collapsed, dbiExplorerList.enumState.Expanded)
            If h.Bar <> _listIndex Then
                _listIndex = h.Bar
                Changed()
                RaiseEvent ListChange(Me, New ListChangeEventArgs(h.Bar))
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _downHit = New Hit(-1, -1, -1)
        End Sub

        Protected Overrides Sub OnDragDrop(ByVal e As DragEventArgs)
            MyBase.OnDragDrop(e)
            ' The pointer rests where the drop was: report what lies there.
            _hover = New Hit(-2, -2, -2)
            ReportHover(HitAt(PointToClient(New Point(e.X, e.Y))))
        End Sub
#End Region

#Region "Painting"
        Private Shared Function Pick(ByVal ParamArray colors() As Color) As Color
            For Each c As Color In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        Private Shared Function ImageAt(ByVal list As ImageList, ByVal index As Integer) As Image
            If list Is Nothing OrElse index < 0 OrElse index >= list.Images.Count Then Return Nothing
            Return list.Images(index)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Not _firstDrawn Then
                _firstDrawn = True
                RaiseEvent FirstDraw(Me, New FirstDrawEventArgs())
            End If
            Dim g As Graphics = e.Graphics
            Dbi.StandInPaint.FillBack(g, ClientRectangle, BackColor, BackColorTo, BackFillType.ToString())
            If BackgroundImage IsNot Nothing Then g.DrawImage(BackgroundImage, ClientRectangle)
            Dim headers() As Rectangle = Nothing, contents() As Rectangle = Nothing, items() As List(Of Rectangle) = Nothing
            Measure(headers, contents, items)
            Dim sel As Integer = Selected()
            For i As Integer = 0 To _lists.Count - 1
                Dim l As dbiExplorerList = _lists(i)
                If OneList AndAlso i = sel Then
                    ' The selected list's title heads its content.
                    PaintHeader(g, New Rectangle(0, 0, ClientSize.Width, _listHeight), l, False, True, ImageAt(_listImages, l.ImageIndex))
                End If
                PaintHeader(g, headers(i), l, _hover.Bar = i, OneList AndAlso i = sel, If(OneList, ImageAt(_listSmallImages, l.ImageSmallIndex), ImageAt(_listImages, l.ImageIndex)))
                If Not l.Panel AndAlso contents(i).Height > 0 Then
                    Dim r As Rectangle = contents(i)
                    If Not OneList Then Dbi.StandInPaint.FillBack(g, r, Pick(l.BackColor, ItemBackColor, BackColor), Pick(l.BackColorTo, ItemBackColorTo), "ver")
                    For k As Integer = 0 To items(i).Count - 1
                        PaintItem(g, items(i)(k), l.Items(k), _hover.List = i AndAlso _hover.Item = k)
                    Next
                    If ListFooterImage IsNot Nothing AndAlso Not OneList Then g.DrawImage(ListFooterImage, New Rectangle(r.X, r.Bottom - 4, r.Width, 4))
                End If
            Next
            Dbi.StandInPaint.DrawBorder(g, ClientRectangle, BorderType.ToString(), BorderColor)
        End Sub

        Private Sub PaintHeader(ByVal g As Graphics, ByVal r As Rectangle, ByVal l As dbiExplorerList, ByVal over As Boolean, ByVal sel As Boolean, ByVal img As Image)
            If r.Height <= 0 Then Return
            Dim back As Color = ListBackColor, backTo As Color = ListBackColorTo
            If sel AndAlso Not ListBackColorSelect.IsEmpty Then back = ListBackColorSelect : backTo = ListBackColorSelectTo
            If over AndAlso Not ListBackColorOver.IsEmpty Then back = ListBackColorOver : backTo = ListBackColorOverTo
            Dbi.StandInPaint.FillBack(g, r, back, backTo, ListFillType.ToString())
            If ListHeaderImage IsNot Nothing AndAlso Not OneList Then Dbi.StandInPaint.DrawMasked(g, ListHeaderImage, r, MaskColor)
            Dbi.StandInPaint.DrawBorder(g, r, If(ListOutline OrElse Not ListBorderColor.IsEmpty, ListBorderType.ToString(), "none"), Pick(ListOutlineColor, ListBorderColor))
            If l.Image IsNot Nothing Then img = l.Image
            Dim x As Integer = r.X + 4 + ListImageOffset.X
            If img IsNot Nothing Then
                Dim s As Integer = Math.Min(img.Height, r.Height - 2)
                Dbi.StandInPaint.DrawMasked(g, img, New Rectangle(x, r.Y + (r.Height - s) \ 2 + ListImageOffset.Y, s, s), MaskColor)
                x += s + 4
            End If
            x = Math.Max(x, r.X + ListTextIndent)
            Dim fore As Color = Pick(If(over, ListForeColorOver, Color.Empty), If(sel, ListForeColorSelect, Color.Empty), ListForeColor)
            Dim f As Font = If(over AndAlso ListFontOver IsNot Nothing, ListFontOver, If(ListFont, Font))
            TextRenderer.DrawText(g, l.Title, f, New Rectangle(x, r.Y, r.Right - x - 16, r.Height), fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            If Not OneList Then
                ' Open or closed mark at the header's end.
                TextRenderer.DrawText(g, If(l.IsOpen, "^", "v"), f, New Rectangle(r.Right - 18 + ArrowOffset.X, r.Y + ArrowOffset.Y, 16, r.Height), ArrowColor, TextFormatFlags.VerticalCenter)
            End If
        End Sub

        Private Sub PaintItem(ByVal g As Graphics, ByVal r As Rectangle, ByVal itm As dbiExplorerItem, ByVal over As Boolean)
            Dim back As Color = Pick(itm.BackColor, If(over, ItemBackColorOver, Color.Empty))
            If Not back.IsEmpty Then Dbi.StandInPaint.FillBack(g, r, back, itm.BackColorTo, "ver")
            If itm.BackgroundImage IsNot Nothing Then Dbi.StandInPaint.DrawMasked(g, itm.BackgroundImage, r, MaskColor)
            If Not ItemBorderColor.IsEmpty Then Dbi.StandInPaint.DrawBorder(g, r, "line", ItemBorderColor)
            Dim x As Integer = r.X + 4
            Dim img As Image = ImageAt(_itemImages, itm.ImageIndex)
            If img IsNot Nothing Then
                Dim s As Integer = Math.Min(img.Height, r.Height - 2)
                Dbi.StandInPaint.DrawMasked(g, img, New Rectangle(x, r.Y + (r.Height - s) \ 2, s, s), MaskColor)
                x += s + 4
            End If
            Dim fore As Color = Pick(If(over, Pick(itm.ForeColorOver, ItemForeColorOver), Color.Empty), itm.ForeColor, ItemForeColor)
            Dim f As Font = If(over AndAlso ItemFontOver IsNot Nothing, ItemFontOver, If(ItemFont, Font))
            If over AndAlso ItemFontOver Is Nothing Then f = New Font(f, FontStyle.Underline)
            TextRenderer.DrawText(g, itm.Text, f, New Rectangle(x, r.Y, r.Right - x, r.Height), fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
#End Region

    End Class

End Namespace
