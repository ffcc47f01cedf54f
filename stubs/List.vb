' Stand-in for the control suite that the parts import: its list control (namespace Dbi.WinControl.List).
' It paints plainly (title, header, rows of cell text, tree indent, check boxes, images, body text, selection),
' sorts by a column's data type, edits cells with its own text box / combo box or the form's own control,
' drags rows out and takes drops, and prints its rows as plain pages through System.Drawing.Printing.

Imports System.Drawing.Printing
Imports Dbi.WinControl

Namespace Dbi.WinControl.List

    Public Class dbiPageSettings
        Public Property Color() As Boolean
        Public Property Landscape() As Boolean
        Public Property Margins() As Margins = New Margins(50, 50, 50, 50)
        Public Property PaperKind() As PaperKind = PaperKind.Letter
        Public Property PaperName() As String = "Letter"
        Public Property PaperSize() As Size = New Size(850, 1100)
    End Class

    Public Class DragOutEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
    End Class

    Public Class dbiList
        Inherits Control

        Public Event FirstDraw As EventHandler
        Public Event NodeClick(ByVal sender As Object, ByVal e As NodeClickEventArgs)
        Public Event NodeDoubleClick(ByVal sender As Object, ByVal e As NodeDoubleClickEventArgs)
        Public Event InitializeCellEdit(ByVal sender As Object, ByVal e As InitializeCellEditEventArgs)
        Public Event BeforeCellEdit(ByVal sender As Object, ByVal e As BeforeCellEditEventArgs)
        Public Event AfterCellEdit(ByVal sender As Object, ByVal e As AfterCellEditEventArgs)
        Public Event CheckClick(ByVal sender As Object, ByVal e As CheckEventArgs)
        Public Event DisplayUserControl(ByVal sender As Object, ByVal e As DisplayUserControlEventArgs)
        Public Event RemoveUserControls(ByVal sender As Object, ByVal e As RemoveUserControlsEventArgs)
        Public Event EditKeyPress(ByVal sender As Object, ByVal e As EditKeyPressEventArgs)
        Public Event EditInputKey(ByVal sender As Object, ByVal e As EditInputKeyEventArgs)
        Public Event DragOut(ByVal sender As Object, ByVal e As DragOutEventArgs)
        Public Event DropList(ByVal sender As Object, ByVal e As DropListEventArgs)
        Public Event BeforePaint(ByVal sender As Object, ByVal e As BeforePaintEventArgs)
        Public Event UserDrawnNode(ByVal sender As Object, ByVal e As UserDrawnNodeEventArgs)
        Public Event UserDrawnCell(ByVal sender As Object, ByVal e As UserDrawnCellEventArgs)
        Public Event UserDrawnColumnHeader(ByVal sender As Object, ByVal e As UserDrawnColumnHeaderEventArgs)
        Public Event UserDrawnTitle(ByVal sender As Object, ByVal e As UserDrawnTitleEventArgs)
        Public Event BeforeNodeSelect(ByVal sender As Object, ByVal e As BeforeNodeSelectEventArgs)

        Private ReadOnly _items As dbiNodeCollection
        Private ReadOnly _columns As New dbiColumnCollection()
        Private ReadOnly _selected As New List(Of dbiNodeItem)
        Private ReadOnly _vbar As New VScrollBar()
        Private ReadOnly _hbar As New HScrollBar()
        Private ReadOnly _textBox As New EditTextBox()
        Private ReadOnly _comboBox As New ComboBox()
        Private _firstDrawDone As Boolean
        Private _top As Integer          ' first row shown (index into VisibleNodes)
        Private _scrollX As Integer      ' horizontal scroll in pixels

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            _items = New dbiNodeCollection(Me, Nothing)
            _columns.ListOwner = Me
            BackColor = Color.White
            _vbar.Dock = DockStyle.Right : _vbar.Visible = False
            _hbar.Dock = DockStyle.Bottom : _hbar.Visible = False
            _textBox.Visible = False : _textBox.Owner = Me : _textBox.AutoSize = False
            _comboBox.Visible = False
            Controls.Add(_vbar) : Controls.Add(_hbar) : Controls.Add(_textBox) : Controls.Add(_comboBox)
            AddHandler _vbar.ValueChanged, Sub()
                                               _top = _vbar.Value : Invalidate()
                                           End Sub
            AddHandler _hbar.ValueChanged, Sub()
                                               _scrollX = _hbar.Value : Invalidate()
                                           End Sub
            AddHandler _textBox.KeyPress, AddressOf Editor_KeyPress
            AddHandler _comboBox.KeyPress, AddressOf Editor_KeyPress
            AddHandler _comboBox.KeyDown, Sub(s, e)
                                              If EditorKey(e.KeyData) Then e.Handled = True : e.SuppressKeyPress = True
                                          End Sub
            AddHandler _textBox.Leave, AddressOf Editor_Leave
            AddHandler _comboBox.Leave, AddressOf Editor_Leave
        End Sub

#Region "Properties the forms set"
        Public ReadOnly Property Items() As dbiNodeCollection
            Get
                Return _items
            End Get
        End Property
        Public ReadOnly Property Columns() As dbiColumnCollection
            Get
                Return _columns
            End Get
        End Property
        Public ReadOnly Property TextBox() As TextBox
            Get
                Return _textBox
            End Get
        End Property
        Public ReadOnly Property ComboBox() As ComboBox
            Get
                Return _comboBox
            End Get
        End Property

        Private _titleText As String = ""
        Public Property TitleText() As String
            Get
                Return _titleText
            End Get
            Set(ByVal value As String)
                _titleText = value : Invalidate()
            End Set
        End Property
        Public Property DisplayTitle() As Boolean = True
        Public Property DisplayHeader() As Boolean = True
        Public Property TitleHeight() As Integer = 26
        Public Property HeaderHeight() As Integer = 22
        Public Property TitleFont() As Font = New Font("Microsoft Sans Serif", 11.0!, FontStyle.Bold)
        Public Property TitleForeColor() As Color = Color.Black
        Public Property TitleBackColor() As Color = SystemColors.Control
        Public Property TitleBackColorTo() As Color = Color.Empty
        Public Property TitleBackColorMiddle() As Color = Color.Empty
        Public Property TitleAlign() As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property TitleBorder() As Dbi.enumBorderType = Dbi.enumBorderType.None
        Public Property HeaderFont() As Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
        Public Property HeaderForeColor() As Color = Color.Black
        Public Property HeaderBackColor() As Color = SystemColors.Control
        Public Property HeaderBackColorTo() As Color = Color.Empty
        Public Property HeaderBackColorMiddle() As Color = Color.Empty
        Public Property HeaderBorder() As Dbi.enumBorderType = Dbi.enumBorderType.Flat
        Public Property HeaderStyle() As enumStyle = enumStyle.Flat
        Public Property HeaderDownColor() As Color = Color.Empty
        Public Property HeaderOverColor() As Color = Color.Empty
        Public Property HeaderTextImageRelation() As TextImageRelation = TextImageRelation.ImageBeforeText
        Public Property BodyFont() As Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic)
        Public Property BodyForeColor() As Color = Color.DimGray
        Public Property BodyIndent() As Integer
        Private _bodyStart As Integer
        Public Property BodyColumnStart() As Integer
            Get
                Return _bodyStart
            End Get
            Set(ByVal value As Integer)
                _bodyStart = value : Invalidate()
            End Set
        End Property
        Public Property BodyColumnEnd() As Integer = -1
        Public Property BorderColor() As Color = Color.Gray
        Public Property BorderType() As Dbi.enumBorderType = Dbi.enumBorderType.Flat
        Public Property ItemBorder() As Dbi.enumBorderType = Dbi.enumBorderType.None
        Public Property SelectedBackColor() As Color = SystemColors.Highlight
        Public Property SelectedBackColorTo() As Color = Color.Empty
        Public Property SelectedForeColor() As Color = SystemColors.HighlightText
        Public Property SelectedFont() As Font
        Public Property ItemHeaderBackColor() As Color = Color.Gainsboro
        Public Property ItemHeaderForeColor() As Color = Color.Black
        Public Property AltColorEven() As Color = Color.Empty
        Public Property AltColorOdd() As Color = Color.Empty
        Public Property AlternateColor() As Boolean
        Public Property HorzGridColor() As Color = Color.Gainsboro
        Public Property VertGridColor() As Color = Color.Gainsboro
        Public Property VertGridLines() As Boolean
        Public Property LineColor() As Color = Color.Gray
        Public Property FocusColor() As Color = Color.Empty
        Public Property FocusBorder() As Boolean = True
        Public Property InactiveBackColor() As Color = Color.Empty
        Public Property InactiveForeColor() As Color = Color.Empty
        Public Property ItemDragColor() As Color = Color.Empty
        Public Property PreColumnBackColor() As Color = Color.Empty
        Public Property PreColumnBackColorTo() As Color = Color.Empty
        Public Property PreColumnBorder() As Dbi.enumBorderType = Dbi.enumBorderType.None
        Public Property PreColumnFillType() As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property PreColumnFont() As Font
        Public Property PreColumnForeColor() As Color = Color.Empty
        Public Property PreSelectBackColor() As Color = Color.Empty
        Public Property PreSelectBorder() As Dbi.enumBorderType = Dbi.enumBorderType.None
        Public Property PreSelectForeColor() As Color = Color.Empty
        Public Property ArrowOffset() As Point
        Public Property Culture() As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        Public Property DateFormat() As String = ""
        Public Property EditAutoSize() As Boolean = True
        Public Property EditAutoNavigate() As Boolean
        Public Property LabelEdit() As Boolean
        Public Property FillList() As Boolean
        Public Property ImageList() As ImageList
        Private _itemHeightOffset As Integer
        Public Property ItemHeightOffset() As Integer
            Get
                Return _itemHeightOffset
            End Get
            Set(ByVal value As Integer)
                _itemHeightOffset = value : Invalidate()
            End Set
        End Property
        Public Property ItemHeightType() As enumItemHeightType
        Public Property ListType() As enumListType = enumListType.dbiListStd
        ''' <summary>False lets the user drag a row's lower edge to change its height.</summary>
        Public Property LockLineHeight() As Boolean = True
        Public Property PlusMinusStyle() As enumPlusMinusStyle
        Public Property TextAntiAlias() As Boolean
        Public Property TreeLevelIndent() As Integer = 16
        Public Property VertThumbTrack() As Boolean
#End Region

#Region "Rows, selection, sorting"
        Public ReadOnly Property SelectedItems() As dbiSelectedItems
            Get
                Return New dbiSelectedItems(Me, _selected)
            End Get
        End Property

        Friend Sub SetSelected(ByVal node As dbiNodeItem, ByVal value As Boolean)
            If value Then
                For Each n In _selected : n.SetSelectedFlag(False) : Next
                _selected.Clear()
                _selected.Add(node)
                node.SetSelectedFlag(True)
            Else
                _selected.Remove(node)
                node.SetSelectedFlag(False)
            End If
            Invalidate()
        End Sub

        Friend Sub ClearSelection()
            For Each n In _selected : n.SetSelectedFlag(False) : Next
            _selected.Clear()
            Invalidate()
        End Sub

        ''' <summary>A row (and its children) left the list: drop it from the selection and any edit.</summary>
        Friend Sub Forget(ByVal node As dbiNodeItem)
            If _editNode Is node Then EndEdit(False, Keys.None)
            If _selected.Remove(node) Then node.SetSelectedFlag(False)
            For Each c As dbiNodeItem In node.Items : Forget(c) : Next
        End Sub

        Friend Sub ItemsChanged()
            If IsHandleCreated Then UpdateScroll()
            Invalidate()
        End Sub

        ''' <summary>The rows as shown, top to bottom: each row, then its children when it is expanded.</summary>
        Public Function VisibleNodes() As List(Of dbiNodeItem)
            Dim rows As New List(Of dbiNodeItem)
            AddVisible(_items, rows)
            Return rows
        End Function

        Private Sub AddVisible(ByVal col As dbiNodeCollection, ByVal rows As List(Of dbiNodeItem))
            For Each n As dbiNodeItem In col
                rows.Add(n)
                If n.Expanded Then AddVisible(n.Items, rows)
            Next
        End Sub

        Public Property SortColumn() As Integer = -1
        Private _sortDirection As enumSortDirection = enumSortDirection.Ascending
        ''' <summary>Changing the direction re-sorts the list on its sort column.</summary>
        Public Property SortDirection() As enumSortDirection
            Get
                Return _sortDirection
            End Get
            Set(ByVal value As enumSortDirection)
                If value = _sortDirection Then Return
                _sortDirection = value
                If SortColumn >= 0 Then Sort(SortColumn)
            End Set
        End Property

        ''' <summary>Reorders Items (and each row's children) by the column, in SortDirection, comparing by the column's data type.</summary>
        Public Sub Sort(ByVal column As Integer)
            SortColumn = column
            Dim type As enumDataType = If(column >= 0 AndAlso column < _columns.Count, _columns(column).DataType, enumDataType.Primitive)
            Dim sign As Integer = If(_sortDirection = enumSortDirection.Descending, -1, 1)
            _items.SortBy(Function(a, b) sign * CompareCells(a.GetCellText(column), b.GetCellText(column), type))
            Invalidate()
        End Sub

        Friend Shared Function CompareCells(ByVal a As String, ByVal b As String, ByVal type As enumDataType) As Integer
            Select Case type
                Case enumDataType.Number, enumDataType.Long
                    Return Val(a).CompareTo(Val(b))
                Case enumDataType.Date, enumDataType.DateTime
                    Dim da, db As DateTime
                    Dim okA As Boolean = DateTime.TryParse(a, da), okB As Boolean = DateTime.TryParse(b, db)
                    If okA AndAlso okB Then Return da.CompareTo(db)
                    Return okA.CompareTo(okB)
                Case Else
                    Return String.CompareOrdinal(a.ToUpperInvariant(), b.ToUpperInvariant())
            End Select
        End Function

        ''' <summary>Scrolls so the row shows (expanding its parents).</summary>
        Public Sub EnsureVisible(ByVal node As dbiNodeItem)
            If node Is Nothing Then Return
            Dim p = node.Parent
            While p IsNot Nothing
                If Not p.Expanded Then p.Expand()
                p = p.Parent
            End While
            Dim rows = VisibleNodes()
            Dim i As Integer = rows.IndexOf(node)
            If i < 0 Then Return
            If i < _top Then
                _top = i
            Else
                While _top < i AndAlso RowTop(rows, i) + RowHeight(node) > RowsArea.Bottom
                    _top += 1
                End While
            End If
            UpdateScroll()
            Invalidate()
        End Sub

        Public Sub ScrollToNode(ByVal node As dbiNodeItem)
            EnsureVisible(node)
        End Sub

        ''' <summary>Scrolls so the cell shows, horizontally as well.</summary>
        Public Sub ScrollToCell(ByVal node As dbiNodeItem, ByVal column As dbiColumnItem)
            EnsureVisible(node)
            Dim i As Integer = _columns.IndexOf(column)
            If i < 0 Then Return
            Dim x As Integer = ColumnLeft(i)
            Dim area = RowsArea
            If x < _scrollX Then
                _scrollX = x
            ElseIf x + column.Width - _scrollX > area.Width Then
                _scrollX = x + column.Width - area.Width
            End If
            _scrollX = Math.Max(0, _scrollX)
            UpdateScroll()
            Invalidate()
        End Sub

        ''' <summary>Makes the row tall enough to show its body text under the cells.</summary>
        Public Sub AutoSetNodeHeight(ByVal node As dbiNodeItem)
            If node Is Nothing Then Return
            If String.IsNullOrEmpty(node.Body) OrElse Not node.BodyVisible Then
                node.HeightOffset = 0
                Return
            End If
            Dim w As Integer = Math.Max(20, BodyRect(New Rectangle(0, 0, 0, 0)).Width)
            Using g As Graphics = CreateGraphics()
                node.HeightOffset = CInt(Math.Ceiling(g.MeasureString(node.Body, BodyFont, w).Height)) + 4
            End Using
        End Sub

        ''' <summary>Reads a column layout written as &lt;dbiList TitleText="..."&gt;&lt;Column Text=".." Width=".." DataType=".." TextAlign=".."/&gt;...&lt;/dbiList&gt;.</summary>
        Public Sub ReadXMLFile(ByVal path As String)
            Dim file As String = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(file) Then file = IO.Path.Combine(Application.StartupPath, file)
            If Not IO.File.Exists(file) Then Return
            Dim doc As New Xml.XmlDocument()
            doc.Load(file)
            Dim root = doc.DocumentElement
            If root.HasAttribute("TitleText") Then TitleText = root.GetAttribute("TitleText")
            _columns.Clear()
            For Each el As Xml.XmlElement In root.GetElementsByTagName("Column")
                Dim c As New dbiColumnItem(el.GetAttribute("Text"))
                If el.HasAttribute("Width") Then c.Width = CInt(el.GetAttribute("Width"))
                If el.HasAttribute("DataType") Then c.DataType = CType([Enum].Parse(GetType(enumDataType), el.GetAttribute("DataType"), True), enumDataType)
                If el.HasAttribute("TextAlign") Then c.TextAlign = CType([Enum].Parse(GetType(enumAlignment), el.GetAttribute("TextAlign"), True), enumAlignment)
                c.Format.TextAlign = c.TextAlign
                _columns.Add(c)
            Next
            Invalidate()
        End Sub
#End Region

#Region "Layout"
        Private ReadOnly Property TitleRect() As Rectangle
            Get
                Return New Rectangle(0, 0, RowsAreaWidth(), If(DisplayTitle, TitleHeight, 0))
            End Get
        End Property

        Private ReadOnly Property HeaderRect() As Rectangle
            Get
                Dim t = TitleRect
                Return New Rectangle(0, t.Bottom, RowsAreaWidth(), If(DisplayHeader, HeaderHeight, 0))
            End Get
        End Property

        Private Function RowsAreaWidth() As Integer
            Return ClientSize.Width - If(_vbar.Visible, _vbar.Width, 0)
        End Function

        Public ReadOnly Property RowsArea() As Rectangle
            Get
                Dim h = HeaderRect
                Return New Rectangle(0, h.Bottom, RowsAreaWidth(), Math.Max(0, ClientSize.Height - h.Bottom - If(_hbar.Visible, _hbar.Height, 0)))
            End Get
        End Property

        Private Function BaseRowHeight() As Integer
            Return Font.Height + 6 + _itemHeightOffset
        End Function

        Public Function RowHeight(ByVal node As dbiNodeItem) As Integer
            Return BaseRowHeight() + node.HeightOffset
        End Function

        Private Function RowTop(ByVal rows As List(Of dbiNodeItem), ByVal index As Integer) As Integer
            Dim y As Integer = RowsArea.Top
            For i As Integer = _top To index - 1
                y += RowHeight(rows(i))
            Next
            Return y
        End Function

        Private Function ColumnLeft(ByVal index As Integer) As Integer
            Dim x As Integer = 0
            For i As Integer = 0 To index - 1
                If _columns(i).Visible Then x += _columns(i).Width
            Next
            Return x
        End Function

        Private Function TotalColumnsWidth() As Integer
            Return ColumnLeft(_columns.Count)
        End Function

        ''' <summary>The rectangle of a cell in client coordinates (the row's height without its body).</summary>
        Public Function GetCellRect(ByVal node As dbiNodeItem, ByVal column As Integer) As Rectangle
            Dim rows = VisibleNodes()
            Dim i As Integer = rows.IndexOf(node)
            If i < _top OrElse column < 0 OrElse column >= _columns.Count Then Return Rectangle.Empty
            Return New Rectangle(ColumnLeft(column) - _scrollX, RowTop(rows, i), _columns(column).Width, BaseRowHeight())
        End Function

        ''' <summary>The rectangle of a column's header in client coordinates.</summary>
        Public Function GetColumnHeaderRect(ByVal column As Integer) As Rectangle
            Dim h = HeaderRect
            If column < 0 OrElse column >= _columns.Count Then Return Rectangle.Empty
            Return New Rectangle(ColumnLeft(column) - _scrollX, h.Y, _columns(column).Width, h.Height)
        End Function

        ''' <summary>The area under a row's cells where its body text goes.</summary>
        Private Function BodyRect(ByVal row As Rectangle) As Rectangle
            Dim startCol As Integer = Math.Max(0, Math.Min(_bodyStart, Math.Max(0, _columns.Count - 1)))
            Dim x As Integer = ColumnLeft(startCol) - _scrollX + BodyIndent
            Dim right As Integer = RowsAreaWidth()
            If BodyColumnEnd >= startCol AndAlso BodyColumnEnd < _columns.Count AndAlso BodyColumnEnd > 0 Then right = Math.Min(right, ColumnLeft(BodyColumnEnd + 1) - _scrollX)
            Return New Rectangle(x, row.Y + BaseRowHeight(), Math.Max(20, right - x), Math.Max(0, row.Height - BaseRowHeight()))
        End Function

        Friend Enum HitArea
            None
            Title
            Header
            Row
            PlusMinus
            Check
        End Enum

        ''' <summary>What is under a client point: the row, the column index and the part of it.</summary>
        Friend Function HitTest(ByVal pt As Point, ByRef node As dbiNodeItem, ByRef column As Integer) As HitArea
            node = Nothing : column = -1
            Dim x As Integer = pt.X + _scrollX
            For i As Integer = 0 To _columns.Count - 1
                If _columns(i).Visible AndAlso x >= ColumnLeft(i) AndAlso x < ColumnLeft(i) + _columns(i).Width Then column = i : Exit For
            Next
            If DisplayTitle AndAlso TitleRect.Contains(pt) Then Return HitArea.Title
            If DisplayHeader AndAlso HeaderRect.Contains(pt) Then Return HitArea.Header
            Dim area = RowsArea
            If Not area.Contains(pt) Then Return HitArea.None
            Dim rows = VisibleNodes()
            Dim y As Integer = area.Top
            For i As Integer = _top To rows.Count - 1
                Dim h As Integer = RowHeight(rows(i))
                If pt.Y >= y AndAlso pt.Y < y + h Then
                    node = rows(i)
                    If node.Items.Count > 0 AndAlso column <= 0 Then
                        Dim indent As Integer = (node.Level - 1) * TreeLevelIndent - _scrollX
                        If pt.X >= indent AndAlso pt.X < indent + 14 Then Return HitArea.PlusMinus
                    End If
                    If column >= 0 AndAlso Not node.Header AndAlso _columns(column).IsCheck AndAlso pt.Y < y + BaseRowHeight() Then Return HitArea.Check
                    Return HitArea.Row
                End If
                y += h
                If y > area.Bottom Then Exit For
            Next
            Return HitArea.None
        End Function

        ''' <summary>The row under a client point, or Nothing.</summary>
        Public Function GetNodeAt(ByVal pt As Point) As dbiNodeItem
            Dim n As dbiNodeItem = Nothing, c As Integer
            HitTest(pt, n, c)
            Return n
        End Function

        Private Sub UpdateScroll()
            Dim rows = VisibleNodes()
            Dim area = RowsArea
            Dim needV As Boolean = False
            Dim total As Integer = 0
            For Each r In rows : total += RowHeight(r) : Next
            needV = total > area.Height AndAlso rows.Count > 1
            If _vbar.Visible <> needV Then _vbar.Visible = needV
            _top = Math.Max(0, Math.Min(_top, Math.Max(0, rows.Count - 1)))
            If needV Then
                _vbar.Minimum = 0 : _vbar.Maximum = Math.Max(0, rows.Count - 1) : _vbar.LargeChange = 1 : _vbar.SmallChange = 1
                If _vbar.Value <> _top Then _vbar.Value = _top
            ElseIf _top <> 0 Then
                _top = 0
            End If
            Dim needH As Boolean = TotalColumnsWidth() > RowsAreaWidth()
            If _hbar.Visible <> needH Then _hbar.Visible = needH
            If needH Then
                _hbar.Minimum = 0 : _hbar.Maximum = TotalColumnsWidth() : _hbar.LargeChange = Math.Max(1, RowsAreaWidth())
                _scrollX = Math.Min(_scrollX, Math.Max(0, TotalColumnsWidth() - RowsAreaWidth()))
                If _hbar.Value <> _scrollX Then _hbar.Value = _scrollX
            Else
                _scrollX = 0
            End If
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            If IsHandleCreated Then UpdateScroll()
        End Sub
#End Region

#Region "Painting"
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Not _firstDrawDone Then
                _firstDrawDone = True
                RaiseEvent FirstDraw(Me, EventArgs.Empty)
                UpdateScroll()
            End If
            Dim g = e.Graphics
            g.Clear(BackColor)
            RaiseEvent BeforePaint(Me, New BeforePaintEventArgs With {.Graphics = g})
            PaintRows(g)
            PaintHeader(g)
            PaintTitle(g)
            DrawBorder(g, New Rectangle(0, 0, Width, Height), BorderType.ToString(), BorderColor)
            If FocusBorder AndAlso Focused Then ControlPaint.DrawFocusRectangle(g, New Rectangle(1, 1, RowsAreaWidth() - 2, ClientSize.Height - 2))
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintTitle(ByVal g As Graphics)
            If Not DisplayTitle Then Return
            Dim r = TitleRect
            FillBack(g, r, TitleBackColor, TitleBackColorTo, "Vertical")
            Dim ue As New UserDrawnTitleEventArgs With {.Graphics = g, .Rect = r}
            RaiseEvent UserDrawnTitle(Me, ue)
            If ue.PaintTitle Then
                Using b As New SolidBrush(TitleForeColor), sf = Format(TitleAlign)
                    g.DrawString(_titleText, TitleFont, b, New Rectangle(r.X + 4, r.Y, r.Width - 8, r.Height), sf)
                End Using
            End If
            DrawBorder(g, r, TitleBorder.ToString(), BorderColor)
        End Sub

        Private Sub PaintHeader(ByVal g As Graphics)
            If Not DisplayHeader Then Return
            Dim r = HeaderRect
            FillBack(g, r, HeaderBackColor, HeaderBackColorTo, "Vertical")
            For i As Integer = 0 To _columns.Count - 1
                Dim c = _columns(i)
                If Not c.Visible Then Continue For
                Dim cr As New Rectangle(ColumnLeft(i) - _scrollX, r.Y, c.Width, r.Height)
                If cr.Right < 0 OrElse cr.X > r.Right Then Continue For
                Dim ue As New UserDrawnColumnHeaderEventArgs With {.Graphics = g, .Rect = cr, .ColumnIndex = i, .ColumnItem = c}
                RaiseEvent UserDrawnColumnHeader(Me, ue)
                If ue.PaintHeader Then
                    Dim tr As New Rectangle(cr.X + 3, cr.Y, cr.Width - 6, cr.Height)
                    If c.ImageIndex >= 0 AndAlso ImageList IsNot Nothing AndAlso c.ImageIndex < ImageList.Images.Count Then
                        Dim img = ImageList.Images(c.ImageIndex)
                        g.DrawImage(img, Align(cr, img.Width, img.Height, ContentAlignment.MiddleCenter))
                    End If
                    Dim text As String = c.Text
                    If i = SortColumn AndAlso c.Sortable Then text &= If(_sortDirection = enumSortDirection.Ascending, " ▲", " ▼")
                    Using b As New SolidBrush(HeaderForeColor), sf = Format(ToContent(c.TextAlign))
                        sf.Trimming = StringTrimming.EllipsisCharacter
                        g.DrawString(text, HeaderFont, b, tr, sf)
                    End Using
                End If
                Using p As New Pen(If(HeaderBorder = Dbi.enumBorderType.None, HeaderBackColor, BorderColor))
                    g.DrawLine(p, cr.Right - 1, cr.Y + 2, cr.Right - 1, cr.Bottom - 3)
                End Using
            Next
            DrawBorder(g, r, HeaderBorder.ToString(), BorderColor)
        End Sub

        Private Sub PaintRows(ByVal g As Graphics)
            Dim area = RowsArea
            Dim rows = VisibleNodes()
            Dim y As Integer = area.Top
            Dim fullWidth As Integer = Math.Max(area.Width, TotalColumnsWidth() - _scrollX)
            g.SetClip(area)
            For i As Integer = _top To rows.Count - 1
                If y > area.Bottom Then Exit For
                Dim n = rows(i)
                Dim rr As New Rectangle(0, y, fullWidth, RowHeight(n))
                Dim ue As New UserDrawnNodeEventArgs With {.NodeItem = n, .Graphics = g, .Rect = rr}
                RaiseEvent UserDrawnNode(Me, ue)
                If ue.PaintNode Then PaintRow(g, n, rr, i)
                y += rr.Height
            Next
            g.ResetClip()
        End Sub

        Private Sub PaintRow(ByVal g As Graphics, ByVal n As dbiNodeItem, ByVal rr As Rectangle, ByVal index As Integer)
            Dim fore As Color = If(n.ForeColor.IsEmpty, ForeColor, n.ForeColor)
            Dim back As Color = n.BackColor
            If n.Header Then
                back = If(n.BackColor.IsEmpty, ItemHeaderBackColor, n.BackColor)
                fore = If(n.ForeColor.IsEmpty, ItemHeaderForeColor, n.ForeColor)
            ElseIf back.IsEmpty AndAlso AlternateColor Then
                back = If(index Mod 2 = 0, AltColorEven, AltColorOdd)
            End If
            If n.Selected Then
                back = SelectedBackColor : fore = SelectedForeColor
            End If
            If Not back.IsEmpty Then FillBack(g, rr, back, Color.Empty, "")
            Dim font As Font = If(n.Font, Me.Font)
            If n.Selected AndAlso SelectedFont IsNot Nothing Then font = SelectedFont
            Dim baseH As Integer = BaseRowHeight()
            Dim indent As Integer = (n.Level - 1) * TreeLevelIndent
            If n.Items.Count > 0 OrElse n.Level > 1 OrElse HasTree() Then indent += 16
            If n.Items.Count > 0 Then
                Dim pm As New Rectangle(indent - 14 - _scrollX, rr.Y + (baseH - 9) \ 2, 9, 9)
                g.FillRectangle(Brushes.White, pm)
                g.DrawRectangle(Pens.Gray, pm)
                g.DrawLine(Pens.Black, pm.X + 2, pm.Y + 4, pm.Right - 2, pm.Y + 4)
                If Not n.Expanded Then g.DrawLine(Pens.Black, pm.X + 4, pm.Y + 2, pm.X + 4, pm.Bottom - 2)
            End If
            If n.Header OrElse _columns.Count = 0 Then
                ' A header row (and a row of a list without columns) shows its text across the row.
                Dim tx As Integer = indent + 4 - _scrollX
                If Not n.Header AndAlso n.ImageIndex >= 0 AndAlso ImageList IsNot Nothing AndAlso n.ImageIndex < ImageList.Images.Count Then
                    Dim img = ImageList.Images(n.ImageIndex)
                    g.DrawImage(img, tx, rr.Y + (baseH - img.Height) \ 2, img.Width, img.Height)
                    tx += img.Width + 3
                End If
                Using b As New SolidBrush(fore), sf = Format(ContentAlignment.MiddleLeft)
                    g.DrawString(n.GetCellText(0), font, b, New Rectangle(tx, rr.Y, rr.Width - tx, baseH), sf)
                End Using
            Else
                Dim firstImage As Boolean = n.ImageIndex >= 0 AndAlso ImageList IsNot Nothing AndAlso n.ImageIndex < ImageList.Images.Count
                For c As Integer = 0 To _columns.Count - 1
                    Dim col = _columns(c)
                    If Not col.Visible Then Continue For
                    Dim cr As New Rectangle(ColumnLeft(c) - _scrollX, rr.Y, col.Width, baseH)
                    If cr.Right < 0 OrElse cr.X > rr.Right Then Continue For
                    Dim ce As New UserDrawnCellEventArgs With {.NodeItem = n, .ColumnIndex = c, .Graphics = g, .Rect = cr}
                    RaiseEvent UserDrawnCell(Me, ce)
                    If Not ce.PaintCell Then Continue For
                    If Not col.Format.BackColor.IsEmpty AndAlso Not n.Selected Then FillBack(g, cr, col.Format.BackColor, Color.Empty, "")
                    Dim tr As New Rectangle(cr.X + 3, cr.Y, cr.Width - 6, cr.Height)
                    If c = 0 Then
                        tr.X += indent : tr.Width -= indent
                        If firstImage Then
                            Dim img = ImageList.Images(n.ImageIndex)
                            g.DrawImage(img, tr.X, cr.Y + (baseH - img.Height) \ 2, img.Width, img.Height)
                            tr.X += img.Width + 3 : tr.Width -= img.Width + 3
                        End If
                    End If
                    Dim text As String = n.GetCellText(c)
                    If col.IsCheck Then
                        Dim box As New Rectangle(cr.X + (cr.Width - 13) \ 2, cr.Y + (baseH - 13) \ 2, 13, 13)
                        ControlPaint.DrawCheckBox(g, box, If(n.GetCellChecked(c), ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                    ElseIf col.DataType = enumDataType.Image OrElse col.DataType = enumDataType.Note Then
                        Dim k As Integer
                        If Integer.TryParse(text, k) AndAlso ImageList IsNot Nothing AndAlso k >= 0 AndAlso k < ImageList.Images.Count Then
                            Dim img = ImageList.Images(k)
                            g.DrawImage(img, Align(cr, img.Width, img.Height, ToContent(col.ImageAlign)))
                        End If
                    Else
                        Using b As New SolidBrush(If(col.Format.ForeColor.IsEmpty OrElse n.Selected, fore, col.Format.ForeColor)), sf = Format(ToContent(col.Format.TextAlign))
                            sf.Trimming = StringTrimming.EllipsisCharacter
                            If Not col.Format.WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                            g.DrawString(text, font, b, tr, sf)
                        End Using
                    End If
                    If VertGridLines Then
                        Using p As New Pen(VertGridColor)
                            g.DrawLine(p, cr.Right - 1, cr.Y, cr.Right - 1, rr.Bottom - 1)
                        End Using
                    End If
                Next
            End If
            If n.BodyVisible AndAlso n.HeightOffset > 0 AndAlso Not String.IsNullOrEmpty(n.Body) Then
                Using b As New SolidBrush(If(n.Selected, SelectedForeColor, BodyForeColor))
                    g.DrawString(n.Body, BodyFont, b, BodyRect(rr))
                End Using
            End If
            Using p As New Pen(HorzGridColor)
                g.DrawLine(p, rr.X, rr.Bottom - 1, rr.Right, rr.Bottom - 1)
            End Using
        End Sub

        Private Function HasTree() As Boolean
            For Each n As dbiNodeItem In _items
                If n.Items.Count > 0 Then Return True
            Next
            Return False
        End Function

        Private Shared Function ToContent(ByVal a As enumAlignment) As ContentAlignment
            Select Case a
                Case enumAlignment.MiddleCenter : Return ContentAlignment.MiddleCenter
                Case enumAlignment.MiddleRight : Return ContentAlignment.MiddleRight
                Case enumAlignment.TopRight : Return ContentAlignment.TopRight
                Case Else : Return ContentAlignment.MiddleLeft
            End Select
        End Function
#End Region

#Region "Mouse and keyboard"
        Private _downNode As dbiNodeItem
        Private _dragOutRaised As Boolean
        Private _resizeNode As dbiNodeItem
        Private _resizeStartY As Integer
        Private _resizeStartOffset As Integer
        Private _editRequested As Boolean

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not Focused Then Focus()
            If _editNode IsNot Nothing Then EndEdit(True, Keys.None)
            _downNode = Nothing : _dragOutRaised = False
            Dim node As dbiNodeItem = Nothing, col As Integer
            Dim area = HitTest(e.Location, node, col)
            Select Case area
                Case HitArea.Header
                    If e.Button = MouseButtons.Left AndAlso col >= 0 AndAlso _columns(col).Sortable Then
                        If SortColumn = col Then
                            _sortDirection = If(_sortDirection = enumSortDirection.Ascending, enumSortDirection.Descending, enumSortDirection.Ascending)
                        Else
                            _sortDirection = enumSortDirection.Ascending
                        End If
                        Sort(col)
                    End If
                    Return
                Case HitArea.PlusMinus
                    If node.Expanded Then node.Collapse() Else node.Expand()
                    UpdateScroll()
                    Return
            End Select
            If node IsNot Nothing AndAlso Not LockLineHeight AndAlso e.Button = MouseButtons.Left Then
                Dim rows = VisibleNodes()
                Dim bottom As Integer = RowTop(rows, rows.IndexOf(node)) + RowHeight(node)
                If e.Y >= bottom - 3 Then
                    _resizeNode = node : _resizeStartY = e.Y : _resizeStartOffset = node.HeightOffset
                    Return
                End If
            End If
            If node IsNot Nothing Then
                Dim be As New BeforeNodeSelectEventArgs With {.NodeItem = node, .X = e.X, .Y = e.Y}
                RaiseEvent BeforeNodeSelect(Me, be)
                If be.AllowSelect Then node.Selected = True
                _downNode = node
                If area = HitArea.Check AndAlso e.Button = MouseButtons.Left AndAlso Not _columns(col).ReadOnly Then
                    node.SetCellChecked(col, Not node.GetCellChecked(col))
                    RaiseEvent CheckClick(Me, New CheckEventArgs With {.NodeItem = node, .ColumnIndex = col})
                End If
            End If
            Dim ce As New NodeClickEventArgs With {.NodeItem = node, .ColumnItem = If(node IsNot Nothing AndAlso col >= 0, _columns(col), Nothing),
                                                   .Column = col, .Button = e.Button, .X = e.X, .Y = e.Y}
            RaiseEvent NodeClick(Me, ce)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _resizeNode IsNot Nothing Then
                _resizeNode.HeightOffset = _resizeStartOffset + e.Y - _resizeStartY
                Return
            End If
            If Not LockLineHeight AndAlso e.Button = MouseButtons.None Then
                Dim node = GetNodeAt(e.Location)
                Dim onEdge As Boolean = False
                If node IsNot Nothing Then
                    Dim rows = VisibleNodes()
                    onEdge = e.Y >= RowTop(rows, rows.IndexOf(node)) + RowHeight(node) - 3
                End If
                Cursor = If(onEdge, Cursors.HSplit, Cursors.Default)
            End If
            If e.Button = MouseButtons.Left AndAlso _downNode IsNot Nothing AndAlso Not _dragOutRaised AndAlso Not ClientRectangle.Contains(e.Location) Then
                _dragOutRaised = True
                RaiseEvent DragOut(Me, New DragOutEventArgs With {.NodeItem = _downNode})
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _resizeNode = Nothing
            _downNode = Nothing
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim node As dbiNodeItem = Nothing, col As Integer
            Dim area = HitTest(e.Location, node, col)
            If node Is Nothing OrElse (area <> HitArea.Row) Then Return
            _editRequested = False
            RaiseEvent NodeDoubleClick(Me, New NodeDoubleClickEventArgs With {.NodeItem = node, .ColumnItem = If(col >= 0, _columns(col), Nothing)})
            ' With LabelEdit on, the list opens the editor itself unless the form already asked for one.
            If LabelEdit AndAlso Not _editRequested AndAlso col >= 0 Then EditCell(node, col)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim rows = VisibleNodes()
            _top = Math.Max(0, Math.Min(rows.Count - 1, _top - Math.Sign(e.Delta) * 3))
            UpdateScroll()
            Invalidate()
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.PageUp, Keys.PageDown
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Dim rows = VisibleNodes()
            If rows.Count = 0 Then Return
            Dim cur As Integer = If(_selected.Count > 0, rows.IndexOf(_selected(0)), -1)
            Dim nxt As Integer = cur
            Select Case e.KeyCode
                Case Keys.Up : nxt = Math.Max(0, cur - 1)
                Case Keys.Down : nxt = Math.Min(rows.Count - 1, cur + 1)
                Case Keys.Home : nxt = 0
                Case Keys.End : nxt = rows.Count - 1
                Case Keys.Right : If cur >= 0 Then rows(cur).Expand()
                Case Keys.Left : If cur >= 0 Then rows(cur).Collapse()
                Case Keys.F2 : If LabelEdit AndAlso cur >= 0 Then EditCell(rows(cur), 0)
            End Select
            If nxt <> cur AndAlso nxt >= 0 Then
                rows(nxt).Selected = True
                EnsureVisible(rows(nxt))
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e) : Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e) : Invalidate()
        End Sub
#End Region

#Region "Drag and drop"
        ''' <summary>Takes a dragged row (copy) or a dragged list (move); nothing else.</summary>
        Protected Overrides Sub OnDragEnter(ByVal e As DragEventArgs)
            MyBase.OnDragEnter(e)
            SetDropEffect(e)
        End Sub

        Protected Overrides Sub OnDragOver(ByVal e As DragEventArgs)
            MyBase.OnDragOver(e)
            SetDropEffect(e)
        End Sub

        Private Shared Sub SetDropEffect(ByVal e As DragEventArgs)
            If e.Data.GetDataPresent(GetType(dbiList).FullName, True) Then
                e.Effect = DragDropEffects.Move And e.AllowedEffect
            ElseIf e.Data.GetDataPresent(GetType(dbiNodeItem).FullName, True) Then
                e.Effect = DragDropEffects.Copy And e.AllowedEffect
            Else
                e.Effect = DragDropEffects.None
            End If
        End Sub

        ''' <summary>Raises DragDrop, then DropList with the row under the drop point.</summary>
        Protected Overrides Sub OnDragDrop(ByVal e As DragEventArgs)
            MyBase.OnDragDrop(e)
            Dim node = GetNodeAt(PointToClient(New Point(e.X, e.Y)))
            RaiseEvent DropList(Me, New DropListEventArgs With {.NodeItem = node})
            UpdateScroll()
            Invalidate()
        End Sub
#End Region

#Region "Editing"
        Private _editNode As dbiNodeItem
        Private _editColumn As dbiColumnItem
        Private _editIndex As Integer = -1
        Private _editOrig As String
        Private _editKind As Integer   ' 1 text box, 2 combo box, 3 the form's own control

        ''' <summary>The row being edited, or Nothing.</summary>
        Public ReadOnly Property EditNode() As dbiNodeItem
            Get
                Return _editNode
            End Get
        End Property

        ''' <summary>The column being edited, or Nothing.</summary>
        Public ReadOnly Property EditColumn() As dbiColumnItem
            Get
                Return _editColumn
            End Get
        End Property

        Public Sub EditCell(ByVal node As dbiNodeItem)
            EditCell(node, 0)
        End Sub

        Public Sub EditCell(ByVal node As dbiNodeItem, ByVal column As dbiColumnItem)
            EditCell(node, _columns.IndexOf(column))
        End Sub

        ''' <summary>Opens the cell's editor: InitializeCellEdit, then BeforeCellEdit (which may refuse), then the editor.</summary>
        Public Sub EditCell(ByVal node As dbiNodeItem, ByVal column As Integer)
            _editRequested = True
            BeginEdit(node, column, False)
        End Sub

        Private Function BeginEdit(ByVal node As dbiNodeItem, ByVal column As Integer, ByVal navigating As Boolean) As Boolean
            If _editNode IsNot Nothing Then EndEdit(True, Keys.None)
            If node Is Nothing OrElse column < 0 OrElse column >= _columns.Count Then Return False
            Dim col = _columns(column)
            If col.ReadOnly OrElse col.IsCheck OrElse col.DataType = enumDataType.Image OrElse col.DataType = enumDataType.Note Then Return False
            Dim ie As New InitializeCellEditEventArgs With {.NodeItem = node, .ColumnIndex = column}
            RaiseEvent InitializeCellEdit(Me, ie)
            If navigating AndAlso Not ie.AllowEdit Then Return False
            EnsureVisible(node)
            ScrollToCell(node, col)
            Dim r = GetCellRect(node, column)
            If col.EditType = enumEditType.ComboBox OrElse col.EditType = enumEditType.Choice Then
                _comboBox.Items.Clear()
                For Each s In col.Items : _comboBox.Items.Add(s) : Next
            End If
            Dim be As New BeforeCellEditEventArgs With {.NodeItem = node, .ColumnItem = col, .ColumnIndex = column, .AllowEdit = ie.AllowEdit,
                .Text = node.GetCellText(column), .X = r.X, .Y = r.Y, .Width = r.Width, .Height = r.Height, .TextBox = _textBox, .ComboBox = _comboBox}
            RaiseEvent BeforeCellEdit(Me, be)
            If Not be.AllowEdit Then Return False
            _editNode = node : _editColumn = col : _editIndex = column : _editOrig = node.GetCellText(column)
            If Not node.Selected Then node.Selected = True
            If col.EditType = enumEditType.CustomControl OrElse col.EditType = enumEditType.Wheel Then
                _editKind = 3
                RaiseEvent DisplayUserControl(Me, New DisplayUserControlEventArgs With {.NodeItem = node, .ColumnIndex = column, .X = be.X, .Y = be.Y, .Width = be.Width, .Height = be.Height})
            ElseIf col.EditType = enumEditType.ComboBox OrElse col.EditType = enumEditType.Choice Then
                _editKind = 2
                _comboBox.SetBounds(be.X, be.Y, be.Width, be.Height)
                _comboBox.Text = _editOrig
                _comboBox.Visible = True
                _comboBox.BringToFront()
                _comboBox.Focus()
            Else
                _editKind = 1
                _textBox.SetBounds(be.X, be.Y, be.Width, be.Height)
                _textBox.Text = _editOrig
                _textBox.Visible = True
                _textBox.BringToFront()
                _textBox.Focus()
                _textBox.SelectAll()
            End If
            Return True
        End Function

        ''' <summary>Closes the editor: RemoveUserControls while EditNode still points at the cell (on a cancel, with EditNode
        ''' cleared), writes the text back (or restores the old text), then raises AfterCellEdit with the key that ended it.</summary>
        Friend Sub EndEdit(ByVal commit As Boolean, ByVal key As Keys)
            If _editNode Is Nothing Then Return
            Dim node = _editNode, col = _editColumn, idx = _editIndex, kind = _editKind
            Dim hadFocus As Boolean = _textBox.Focused OrElse _comboBox.Focused
            If Not commit Then _editNode = Nothing
            RaiseEvent RemoveUserControls(Me, New RemoveUserControlsEventArgs With {.NodeItem = node, .ColumnIndex = idx})
            If commit Then
                If kind = 1 Then node.SetCellText(idx, _textBox.Text)
                If kind = 2 Then node.SetCellText(idx, _comboBox.Text)
            Else
                node.SetCellText(idx, _editOrig)
            End If
            _editNode = Nothing : _editColumn = Nothing : _editIndex = -1 : _editKind = 0
            _textBox.Visible = False : _comboBox.Visible = False
            If hadFocus Then Focus()
            Invalidate()
            RaiseEvent AfterCellEdit(Me, New AfterCellEditEventArgs With {.NodeItem = node, .ColumnItem = col, .ColumnIndex = idx, .Text = node.GetCellText(idx), .Key = key})
        End Sub

        ''' <summary>Ends the edit and puts back the text the cell had before it.</summary>
        Public Sub RestoreCell()
            EndEdit(False, Keys.Escape)
        End Sub

        ''' <summary>Ends the edit and edits the next editable cell (to the right, then the next row).</summary>
        Public Sub EditNextCell()
            MoveEdit(1, Keys.None)
        End Sub

        Public Sub EditPrevCell()
            MoveEdit(-1, Keys.None)
        End Sub

        Private Sub MoveEdit(ByVal dirn As Integer, ByVal key As Keys)
            Dim node = _editNode, idx = _editIndex
            If node Is Nothing Then Return
            EndEdit(True, key)
            If _editNode IsNot Nothing Then Return ' the form opened another edit in AfterCellEdit
            Dim rows = VisibleNodes()
            Dim r As Integer = rows.IndexOf(node)
            Dim c As Integer = idx
            Do
                c += dirn
                If c >= _columns.Count Then c = 0 : r += 1
                If c < 0 Then c = _columns.Count - 1 : r -= 1
                If r < 0 OrElse r >= rows.Count Then Return
                If rows(r).Header OrElse Not _columns(c).Visible Then Continue Do
                ' a cell that is read-only or refused (InitializeCellEdit) is passed over
                If BeginEdit(rows(r), c, True) Then Return
            Loop
        End Sub

        ''' <summary>Keys in the editor: Tab, Shift+Tab, Up, Down, Enter and Escape. Returns True when taken.</summary>
        Friend Function EditorKey(ByVal keyData As Keys) As Boolean
            If _editNode Is Nothing Then Return False
            Dim code As Keys = keyData And Keys.KeyCode
            Select Case code
                Case Keys.Tab, Keys.Up, Keys.Down, Keys.Enter
                    Dim ke As New EditInputKeyEventArgs With {.KeyData = keyData}
                    RaiseEvent EditInputKey(Me, ke)
                    If ke.Handled Then
                        EndEdit(True, keyData)
                    ElseIf code = Keys.Tab Then
                        If EditAutoNavigate Then MoveEdit(If((keyData And Keys.Shift) = Keys.Shift, -1, 1), keyData) Else EndEdit(True, keyData)
                    ElseIf code = Keys.Enter Then
                        Dim node = _editNode, idx = _editIndex
                        EndEdit(True, keyData)
                        If EditAutoNavigate AndAlso _editNode Is Nothing Then
                            Dim nxt = node.NextVisibleNode()
                            If nxt IsNot Nothing Then nxt.Selected = True : BeginEdit(nxt, idx, True)
                        End If
                    Else
                        Dim node = _editNode, idx = _editIndex
                        EndEdit(True, keyData)
                        Dim nxt = If(code = Keys.Up, node.PrevVisibleNode(), node.NextVisibleNode())
                        If _editNode Is Nothing AndAlso nxt IsNot Nothing Then nxt.Selected = True : BeginEdit(nxt, idx, True)
                    End If
                    Return True
                Case Keys.Escape
                    RestoreCell()
                    Return True
            End Select
            Return False
        End Function

        Private Sub Editor_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            If _editNode Is Nothing Then Return
            If e.KeyChar = ControlChars.Cr OrElse e.KeyChar = ControlChars.Tab OrElse e.KeyChar = ChrW(27) Then e.Handled = True : Return
            RaiseEvent EditKeyPress(Me, New EditKeyPressEventArgs With {.ColumnIndex = _editIndex, .KeyPressEvents = e})
        End Sub

        Private Sub Editor_Leave(ByVal sender As Object, ByVal e As EventArgs)
            If _editNode IsNot Nothing AndAlso _editKind <> 3 Then EndEdit(True, Keys.None)
        End Sub

        ''' <summary>The list's own cell editor: it hands Tab, arrows, Enter and Escape to the list.</summary>
        Private Class EditTextBox
            Inherits TextBox
            Friend Owner As dbiList

            Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
                Select Case keyData And Keys.KeyCode
                    Case Keys.Tab, Keys.Up, Keys.Down, Keys.Enter, Keys.Escape : Return True
                End Select
                Return MyBase.IsInputKey(keyData)
            End Function

            Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
                If Owner IsNot Nothing AndAlso Owner.EditorKey(e.KeyData) Then
                    e.Handled = True : e.SuppressKeyPress = True
                    Return
                End If
                MyBase.OnKeyDown(e)
            End Sub
        End Class
#End Region

#Region "Printing"
        Private _pageSettings As New dbiPageSettings()
        Public Property PrintPageSettings() As dbiPageSettings
            Get
                Return _pageSettings
            End Get
            Set(ByVal value As dbiPageSettings)
                _pageSettings = If(value, New dbiPageSettings())
            End Set
        End Property
        ''' <summary>Page border by its position in 007's list: Default, None, Regular, Raised, Lowered, Raised Thin, Lowered Thin, Rounded Edge.</summary>
        Public Property PrintPageBorder() As Dbi.enumBorderType
        Public Property PrintReportType() As enumPrintReportType = CType(2, enumPrintReportType)
        ''' <summary>True prints in the list's colours, False in the Print* colours.</summary>
        Public Property PrintPageControl() As Boolean = True
        Public Property PrintListFormat() As enumPrintListFormat
        Public Property PrintPageTitle() As Boolean = True
        Public Property PrintPageSubTitle() As Boolean
        Public Property PrintPageTitleFont() As Font = New Font("Microsoft Sans Serif", 14.0!, FontStyle.Bold)
        Public Property PrintPageSubTitleFont() As Font = New Font("Microsoft Sans Serif", 10.0!)
        Public Property PrintPageFooterFont() As Font = New Font("Microsoft Sans Serif", 8.0!)
        Public Property PrintHeaderBackColor() As Color = Color.LightGray
        Public Property PrintHeaderForeColor() As Color = Color.Black
        Public Property PrintItemBackColor() As Color = Color.White
        Public Property PrintItemForeColor() As Color = Color.Black
        Public Property PrintTitleBackColor() As Color = Color.White
        Public Property PrintTitleForeColor() As Color = Color.Black

        ''' <summary>Pages rendered by the last Print or PrintPreview.</summary>
        Public ReadOnly Property PrintedPages() As Integer
            Get
                Return _pagesDone
            End Get
        End Property

        Private _printRows As List(Of dbiNodeItem)
        Private _printPos As Integer
        Private _pagesDone As Integer

        ''' <summary>A document that renders the rows as plain text pages with the title, margins and page border set.</summary>
        Public Function CreatePrintDocument() As PrintDocument
            Dim doc As New PrintDocument()
            doc.DocumentName = If(_titleText = "", Name, _titleText)
            doc.DefaultPageSettings.Margins = New Margins(_pageSettings.Margins.Left, _pageSettings.Margins.Right, _pageSettings.Margins.Top, _pageSettings.Margins.Bottom)
            doc.DefaultPageSettings.Landscape = _pageSettings.Landscape
            AddHandler doc.BeginPrint, Sub()
                                           _printPos = 0 : _pagesDone = 0
                                           _printRows = VisibleNodes()
                                           If CInt(PrintReportType) = 0 Then
                                               _printRows = _printRows.GetRange(Math.Min(_top, _printRows.Count), Math.Max(0, _printRows.Count - _top))
                                           ElseIf PrintReportType = enumPrintReportType.SelectedItemsOnly Then
                                               _printRows = New List(Of dbiNodeItem)(_selected)
                                           End If
                                       End Sub
            AddHandler doc.PrintPage, AddressOf PrintPage
            Return doc
        End Function

        Public Sub Print()
            Using doc = CreatePrintDocument()
                doc.Print()
            End Using
        End Sub

        Public Sub PrintPreview()
            Using doc = CreatePrintDocument(), dlg As New PrintPreviewDialog()
                dlg.Document = doc
                dlg.Width = 800 : dlg.Height = 700
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim g = e.Graphics
            PrintUnits(sender, g)
            Dim m = e.MarginBounds
            Dim useList As Boolean = PrintPageControl
            Dim y As Integer = m.Top
            ' page border, by position
            Select Case CInt(PrintPageBorder)
                Case 1
                Case 3, 5 : ControlPaint.DrawBorder3D(g, m, If(CInt(PrintPageBorder) = 3, Border3DStyle.Raised, Border3DStyle.RaisedInner))
                Case 4, 6 : ControlPaint.DrawBorder3D(g, m, If(CInt(PrintPageBorder) = 4, Border3DStyle.Sunken, Border3DStyle.SunkenOuter))
                Case 7
                    Using path = RoundRect(m, 12)
                        g.DrawPath(Pens.Black, path)
                    End Using
                Case Else : g.DrawRectangle(Pens.Black, m)
            End Select
            Dim inner As Rectangle = Rectangle.Inflate(m, -6, -6)
            y = inner.Top
            If PrintPageTitle OrElse _titleText <> "" Then
                Dim th As Integer = CInt(g.MeasureString(_titleText, PrintPageTitleFont).Height) + 4
                Using bb As New SolidBrush(If(useList, TitleBackColor, PrintTitleBackColor)), fb As New SolidBrush(If(useList, TitleForeColor, PrintTitleForeColor))
                    g.FillRectangle(bb, inner.X, y, inner.Width, th)
                    g.DrawString(_titleText, PrintPageTitleFont, fb, inner.X, y + 2)
                End Using
                y += th + 4
            End If
            Dim total As Integer = Math.Max(1, TotalColumnsWidth())
            Dim scale As Single = Math.Min(1.0!, CSng(inner.Width / total))
            Dim colX As New List(Of Integer), colW As New List(Of Integer)
            Dim x0 As Integer = inner.X
            For Each c As dbiColumnItem In _columns
                colX.Add(x0) : colW.Add(If(c.Visible, CInt(c.Width * scale), 0)) : x0 += colW(colW.Count - 1)
            Next
            Dim font As Font = Me.Font
            Dim lineH As Integer = CInt(font.GetHeight(g)) + 4
            Using hb As New SolidBrush(If(useList, HeaderBackColor, PrintHeaderBackColor)), hf As New SolidBrush(If(useList, HeaderForeColor, PrintHeaderForeColor))
                g.FillRectangle(hb, inner.X, y, inner.Width, lineH)
                For i As Integer = 0 To _columns.Count - 1
                    If colW(i) > 0 Then g.DrawString(_columns(i).Text, HeaderFont, hf, New RectangleF(colX(i) + 2, y + 2, colW(i) - 4, lineH - 2))
                Next
            End Using
            y += lineH + 2
            Using ib As New SolidBrush(If(useList, ForeColor, PrintItemForeColor)), bodyB As New SolidBrush(BodyForeColor)
                While _printPos < _printRows.Count
                    Dim n = _printRows(_printPos)
                    Dim bodyH As Integer = 0
                    If n.BodyVisible AndAlso n.HeightOffset > 0 AndAlso Not String.IsNullOrEmpty(n.Body) Then
                        bodyH = CInt(g.MeasureString(n.Body, BodyFont, inner.Width - 20).Height) + 2
                    End If
                    If y + lineH + bodyH > inner.Bottom AndAlso y > inner.Top + 3 * lineH Then Exit While
                    Dim nf As Font = If(n.Font, font)
                    If n.Header Then
                        Using hb As New SolidBrush(If(useList, If(n.BackColor.IsEmpty, ItemHeaderBackColor, n.BackColor), PrintHeaderBackColor))
                            g.FillRectangle(hb, inner.X, y, inner.Width, lineH)
                        End Using
                        g.DrawString(n.GetCellText(0), nf, ib, inner.X + 2 + (n.Level - 1) * 12, y + 2)
                    Else
                        If useList AndAlso Not n.BackColor.IsEmpty Then
                            Using bb As New SolidBrush(n.BackColor)
                                g.FillRectangle(bb, inner.X, y, inner.Width, lineH)
                            End Using
                        End If
                        For i As Integer = 0 To _columns.Count - 1
                            If colW(i) <= 0 OrElse _columns(i).DataType = enumDataType.Image Then Continue For
                            Dim ind As Integer = If(i = 0, (n.Level - 1) * 12, 0)
                            g.DrawString(n.GetCellText(i), nf, ib, New RectangleF(colX(i) + 2 + ind, y + 2, colW(i) - 4 - ind, lineH - 2))
                        Next
                    End If
                    y += lineH
                    If bodyH > 0 Then
                        g.DrawString(n.Body, BodyFont, bodyB, New RectangleF(inner.X + 20, y, inner.Width - 20, bodyH))
                        y += bodyH
                    End If
                    If PrintReportType = enumPrintReportType.PrintItemsUnderlined Then g.DrawLine(Pens.Gray, inner.X, y - 1, inner.Right, y - 1)
                    _printPos += 1
                End While
            End Using
            _pagesDone += 1
            g.DrawString("Page " & _pagesDone, PrintPageFooterFont, Brushes.Black, inner.X, inner.Bottom - 12)
            e.HasMorePages = _printPos < _printRows.Count AndAlso PrintReportType <> enumPrintReportType.ActivePage
        End Sub
#End Region

    End Class

    ''' <summary>The selected rows, in the order selected.</summary>
    Public Class dbiSelectedItems
        Implements IEnumerable
        Private ReadOnly _list As dbiList
        Private ReadOnly _rows As List(Of dbiNodeItem)

        Friend Sub New(ByVal list As dbiList, ByVal rows As List(Of dbiNodeItem))
            _list = list : _rows = rows
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As dbiNodeItem
            Get
                Return _rows(index)
            End Get
        End Property

        Public Sub Clear()
            _list.ClearSelection()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return New List(Of dbiNodeItem)(_rows).GetEnumerator()
        End Function
    End Class

End Namespace
