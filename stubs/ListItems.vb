' Stand-in for the control suite that the parts import: the list's rows, columns, enums and event data
' (namespace Dbi.WinControl). A row's Text holds its cells joined by ";"; a row may hold child rows (a tree).

Imports System.Collections.ObjectModel

Namespace Dbi.WinControl

    ''' <summary>
    ''' Models a list's rows as a tree of dbiNodeItem objects held in dbiNodeCollection, with each
    ''' row's cells kept as its Text split on ";" (SetCellText swaps any ";" in a value for ",").
    ''' Inserting a row skips nulls and rows already held, detaches a row from a different parent
    ''' and points it at the new owner. Only top rows keep the list directly, and deeper rows find
    ''' it by walking up their parents. Edits, expansion and insertions or removals through the
    ''' collection call the owning list's ItemsChanged, and selecting an attached row goes through
    ''' the list's SetSelected. Column and event-argument classes only carry values.
    ''' </summary>
    Public Enum enumAlignment
        MiddleLeft = 0
        MiddleCenter = 1
        MiddleRight = 2
        TopRight = 3
    End Enum

    Public Enum enumStyle
        Flat = 0
        Gradient = 1
        ThreeD = 2
    End Enum

    Public Enum enumDataType
        Primitive = 0
        Number = 1
        [Date] = 2
        DateTime = 3
        [Boolean] = 4
        Checker = 5
        Image = 6
        Note = 7
        [Long] = 8
    End Enum

    ''' <summary>How a cell is edited; 0 is the list's own text box.</summary>
    Public Enum enumEditType
        [Date] = 1
        Wheel = 2
        Choice = 3
        ComboBox = 4
        CustomControl = 5
    End Enum

    Public Enum enumListType
        dbiListStd = 0
        XmlStandard = 1
        Details = 2
        Grid = 3
        ListGrid = 4
        ListView = 5
        PropertyList = 6
        LT_NoIcon = 7
        mediumBusinessList = 8
    End Enum

    Public Enum enumSortDirection
        Ascending = 0
        Descending = 1
    End Enum

    ''' <summary>What Print renders, by the position 007's combo gives: 0 the rows in view, 1 the first page, 2 all pages.</summary>
    Public Enum enumPrintReportType
        selectedReport = 0
        ActivePage = 1
        PrintItemsUnderlined = 3
        SelectedItemsOnly = 4
    End Enum

    Public Enum enumPrintListFormat
        Bordered = 0
        PoweredByDBI = 1
    End Enum

    Public Enum enumPlusMinusStyle
        Both = 0
        TriangleExtended = 1
    End Enum

    Public Enum enumItemHeightType
        MultiLine = 1
    End Enum

    ''' <summary>The rows of a list or the children of a row. A row already held is not added twice.</summary>
    Public Class dbiNodeCollection
        Inherits Collection(Of dbiNodeItem)

        Friend ListOwner As Dbi.WinControl.List.dbiList
        Friend NodeOwner As dbiNodeItem

        Friend Sub New(ByVal list As Dbi.WinControl.List.dbiList, ByVal node As dbiNodeItem)
            ListOwner = list : NodeOwner = node
        End Sub

        ''' <summary>Adds a row from its ";"-joined text.</summary>
        Public Overloads Function Add(ByVal text As String) As dbiNodeItem
            Dim n As New dbiNodeItem(text)
            Add(n)
            Return n
        End Function

        Public Sub AddRange(ByVal nodes As dbiNodeItem())
            For Each n As dbiNodeItem In nodes
                Add(n)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As dbiNodeItem)
            If item Is Nothing OrElse Contains(item) Then Return
            If item.Parent IsNot Nothing AndAlso item.Parent IsNot NodeOwner Then item.Parent.Items.Remove(item)
            item.Parent = NodeOwner
            item.OwnList = If(NodeOwner Is Nothing, ListOwner, Nothing)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As dbiNodeItem = Me(index)
            Dim list = Owner()
            If list IsNot Nothing Then list.Forget(item)
            MyBase.RemoveItem(index)
            item.Parent = Nothing : item.OwnList = Nothing
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            Dim list = Owner()
            For Each item As dbiNodeItem In Me
                If list IsNot Nothing Then list.Forget(item)
                item.Parent = Nothing : item.OwnList = Nothing
            Next
            MyBase.ClearItems()
            Changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As dbiNodeItem)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub

        Friend Function Owner() As Dbi.WinControl.List.dbiList
            If NodeOwner IsNot Nothing Then Return NodeOwner.List
            Return ListOwner
        End Function

        Private Sub Changed()
            Dim list = Owner()
            If list IsNot Nothing Then list.ItemsChanged()
        End Sub

        Friend Sub SortBy(ByVal cmp As Comparison(Of dbiNodeItem))
            Dim l As New List(Of dbiNodeItem)(Me)
            ' stable: ties keep their order
            Dim idx As New Dictionary(Of dbiNodeItem, Integer)
            For i As Integer = 0 To l.Count - 1 : idx(l(i)) = i : Next
            l.Sort(Function(a, b)
                       Dim c As Integer = cmp(a, b)
                       Return If(c <> 0, c, idx(a).CompareTo(idx(b)))
                   End Function)
            Items.Clear()
            For Each n In l
                Items.Add(n)
                n.Items.SortBy(cmp)
            Next
        End Sub
    End Class

    ''' <summary>One row: its cells (Text split on ";"), child rows, body text and look.</summary>
    Public Class dbiNodeItem
        Private _text As String = ""
        Private _items As dbiNodeCollection
        Friend OwnList As Dbi.WinControl.List.dbiList
        Private _parent As dbiNodeItem

        Public Sub New()
            _items = New dbiNodeCollection(Nothing, Me)
        End Sub

        Public Sub New(ByVal text As String)
            Me.New()
            _text = If(text, "")
        End Sub

        Public Sub New(ByVal children As dbiNodeItem())
            Me.New()
            _items.AddRange(children)
        End Sub

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "") : Repaint()
            End Set
        End Property

        Public ReadOnly Property Items() As dbiNodeCollection
            Get
                Return _items
            End Get
        End Property

        Public Property Parent() As dbiNodeItem
            Get
                Return _parent
            End Get
            Friend Set(ByVal value As dbiNodeItem)
                _parent = value
            End Set
        End Property

        ''' <summary>The list holding the row (through its parents).</summary>
        Public ReadOnly Property List() As Dbi.WinControl.List.dbiList
            Get
                If _parent IsNot Nothing Then Return _parent.List
                Return OwnList
            End Get
        End Property

        ''' <summary>1 for a top row, 2 for its children, and so on.</summary>
        Public ReadOnly Property Level() As Integer
            Get
                Return If(_parent Is Nothing, 1, _parent.Level + 1)
            End Get
        End Property

        Public Property Tag() As Object
        Public Property Data() As Integer
        Public Property Body() As String = ""
        Public Property BodyVisible() As Boolean
        Public Property Header() As Boolean
        Public Property Font() As Font
        Public Property BackColor() As Color = Color.Empty
        Public Property ForeColor() As Color = Color.Empty
        Public Property FillType() As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property ImageIndex() As Integer = -1
        Public Property ImageAlign() As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property HorzGridWidth() As Integer = 1

        Private _heightOffset As Integer
        ''' <summary>Extra height below the cells, where the body text shows.</summary>
        Public Property HeightOffset() As Integer
            Get
                Return _heightOffset
            End Get
            Set(ByVal value As Integer)
                _heightOffset = Math.Max(0, value) : Repaint()
            End Set
        End Property

        Private _expanded As Boolean
        Public ReadOnly Property Expanded() As Boolean
            Get
                Return _expanded
            End Get
        End Property

        Public Sub Expand()
            _expanded = True : Repaint()
        End Sub

        Public Sub Collapse()
            _expanded = False : Repaint()
        End Sub

        Public Sub ExpandAll()
            _expanded = True
            For Each n As dbiNodeItem In _items : n.ExpandAll() : Next
            Repaint()
        End Sub

        Private _selected As Boolean
        ''' <summary>Selecting a row in a list moves the list's single selection to it.</summary>
        Public Property Selected() As Boolean
            Get
                Return _selected
            End Get
            Set(ByVal value As Boolean)
                Dim l = List
                If l IsNot Nothing Then
                    l.SetSelected(Me, value)
                Else
                    _selected = value
                End If
            End Set
        End Property

        Friend Sub SetSelectedFlag(ByVal value As Boolean)
            _selected = value
        End Sub

        Public Function GetCellText(ByVal column As Integer) As String
            Dim cells() As String = _text.Split(";"c)
            If column < 0 OrElse column >= cells.Length Then Return ""
            Return cells(column)
        End Function

        Public Sub SetCellText(ByVal column As Integer, ByVal value As String)
            If column < 0 Then Return
            Dim cells As New List(Of String)(_text.Split(";"c))
            While cells.Count <= column : cells.Add("") : End While
            cells(column) = If(value, "").Replace(";", ",")
            Text = String.Join(";", cells)
        End Sub

        ''' <summary>A check cell reads checked for True, Yes, Y or 1 (any case).</summary>
        Public Function GetCellChecked(ByVal column As Integer) As Boolean
            Select Case GetCellText(column).Trim().ToLowerInvariant()
                Case "true", "yes", "y", "1", "-1" : Return True
                Case Else : Return False
            End Select
        End Function

        Public Sub SetCellChecked(ByVal column As Integer, ByVal value As Boolean)
            SetCellText(column, If(value, "True", "False"))
        End Sub

        ''' <summary>The row shown above this one in its list, or Nothing.</summary>
        Public Function PrevVisibleNode() As dbiNodeItem
            Dim l = List
            If l Is Nothing Then Return Nothing
            Dim rows = l.VisibleNodes()
            Dim i As Integer = rows.IndexOf(Me)
            Return If(i > 0, rows(i - 1), Nothing)
        End Function

        ''' <summary>The row shown below this one in its list, or Nothing.</summary>
        Public Function NextVisibleNode() As dbiNodeItem
            Dim l = List
            If l Is Nothing Then Return Nothing
            Dim rows = l.VisibleNodes()
            Dim i As Integer = rows.IndexOf(Me)
            Return If(i >= 0 AndAlso i < rows.Count - 1, rows(i + 1), Nothing)
        End Function

        Private Sub Repaint()
            Dim l = List
            If l IsNot Nothing Then l.ItemsChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return _text
        End Function
    End Class

    Public Class dbiColumnFormat
        Public Property BackColor() As Color = Color.Empty
        Public Property BackColorTo() As Color = Color.Empty
        Public Property ForeColor() As Color = Color.Empty
        Public Property TextAlign() As enumAlignment = enumAlignment.MiddleLeft
        Public Property CheckBox() As Dbi.enumCheckBox = Dbi.enumCheckBox.Square
        Public Property WordWrap() As Boolean
    End Class

    ''' <summary>One column: its header text, width, data type (for sorting and drawing) and edit type.</summary>
    Public Class dbiColumnItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub

        Public Sub New(ByVal text As String, ByVal width As Integer)
            Me.Text = text : Me.Width = width
        End Sub

        Public Property Text() As String = ""
        Public Property Width() As Integer = 100
        Public Property DataType() As enumDataType = enumDataType.Primitive
        Public Property EditType() As enumEditType
        Public Property Sortable() As Boolean
        Public Property TextAlign() As enumAlignment = enumAlignment.MiddleLeft
        Public Property ImageAlign() As enumAlignment = enumAlignment.MiddleLeft
        Public Property ImageIndex() As Integer = -1
        Public Property LockWidth() As Boolean
        Public Property Visible() As Boolean = True
        Public Property [ReadOnly]() As Boolean
        Public Property BackColor() As Color = Color.Empty
        Public Property BackColorTo() As Color = Color.Empty
        Public Property ForeColor() As Color = Color.Empty
        Public ReadOnly Property Format() As New dbiColumnFormat()
        ''' <summary>The choices of a combo-box or choice column.</summary>
        Public ReadOnly Property Items() As New List(Of String)

        Friend ReadOnly Property IsCheck() As Boolean
            Get
                Return DataType = enumDataType.Checker OrElse DataType = enumDataType.Boolean
            End Get
        End Property
    End Class

    Public Class dbiColumnCollection
        Inherits Collection(Of dbiColumnItem)
        Friend ListOwner As Dbi.WinControl.List.dbiList

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As dbiColumnItem)
            MyBase.InsertItem(index, item)
            If ListOwner IsNot Nothing Then ListOwner.ItemsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If ListOwner IsNot Nothing Then ListOwner.ItemsChanged()
        End Sub
    End Class

    ' ---------------- event data ----------------

    Public Class NodeClickEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnItem() As dbiColumnItem
        Public Property Button() As MouseButtons = MouseButtons.Left
        Public Property X() As Integer
        Public Property Y() As Integer
        Public Property Handled() As Boolean
        ''' <summary>0-based index of the clicked column (-1 when none).</summary>
        Public Property Column() As Integer = -1
        Public ReadOnly Property Item() As dbiNodeItem
            Get
                Return NodeItem
            End Get
        End Property
    End Class

    Public Class NodeDoubleClickEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnItem() As dbiColumnItem
    End Class

    Public Class InitializeCellEditEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnIndex() As Integer
        Public Property AllowEdit() As Boolean = True
    End Class

    ''' <summary>Raised before an edit opens; X, Y, Width and Height place the editor (list-client coordinates).</summary>
    Public Class BeforeCellEditEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnItem() As dbiColumnItem
        Public Property ColumnIndex() As Integer
        Public Property AllowEdit() As Boolean = True
        Public Property Text() As String
        Public Property X() As Integer
        Public Property Y() As Integer
        Public Property Width() As Integer
        Public Property Height() As Integer
        Public Property TextBox() As TextBox
        Public Property ComboBox() As ComboBox
    End Class

    Public Class AfterCellEditEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnItem() As dbiColumnItem
        Public Property ColumnIndex() As Integer
        Public Property Text() As String
        ''' <summary>The key that ended the edit (Keys.None when it ended otherwise).</summary>
        Public Property Key() As Keys
    End Class

    Public Class CheckEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnIndex() As Integer
    End Class

    Public Class DisplayUserControlEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnIndex() As Integer
        Public Property X() As Integer
        Public Property Y() As Integer
        Public Property Width() As Integer
        Public Property Height() As Integer
    End Class

    Public Class RemoveUserControlsEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnIndex() As Integer
    End Class

    Public Class EditKeyPressEventArgs
        Inherits EventArgs
        Public Property ColumnIndex() As Integer
        Public Property KeyPressEvents() As KeyPressEventArgs
    End Class

    Public Class EditInputKeyEventArgs
        Inherits EventArgs
        Public Property KeyData() As Keys
        Public Property Handled() As Boolean
    End Class

    Public Class DropListEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
    End Class

    Public Class BeforePaintEventArgs
        Inherits EventArgs
        Public Property Graphics() As Graphics
    End Class

    Public Class UserDrawnNodeEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property Graphics() As Graphics
        Public Property Rect() As Rectangle
        Public Property PaintNode() As Boolean = True
        Public ReadOnly Property Item() As dbiNodeItem
            Get
                Return NodeItem
            End Get
        End Property
    End Class

    Public Class UserDrawnCellEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property ColumnIndex() As Integer
        Public Property Graphics() As Graphics
        Public Property Rect() As Rectangle
        Public Property PaintCell() As Boolean = True
    End Class

    Public Class UserDrawnColumnHeaderEventArgs
        Inherits EventArgs
        Public Property ColumnItem() As dbiColumnItem
        Public Property ColumnIndex() As Integer
        Public Property Graphics() As Graphics
        Public Property Rect() As Rectangle
        Public Property PaintHeader() As Boolean = True
    End Class

    Public Class UserDrawnTitleEventArgs
        Inherits EventArgs
        Public Property Graphics() As Graphics
        Public Property Rect() As Rectangle
        Public Property PaintTitle() As Boolean = True
    End Class

    Public Class BeforeNodeSelectEventArgs
        Inherits EventArgs
        Public Property NodeItem() As dbiNodeItem
        Public Property X() As Integer
        Public Property Y() As Integer
        Public Property AllowSelect() As Boolean = True
    End Class

End Namespace
