' Tests the drag-and-drop demo: two lists of media types with their items, a picture box per media
' type whose Tag is the drag payload, and a delete label. No real drag loop runs. DropOn replays
' the target's DragEnter and, if that accepts, its DragDrop at a row's screen point. RowPoint
' works that point out from the list's own row heights. Before a list is dropped as data, its
' source row is selected with a MouseDown.
Imports Dbi.WinControl
Imports Dbi.WinControl.List
Imports dbiListDragDrop

Public Class P025Tests

    ''' <summary>
    ''' Refreshes both lists and runs pending messages, so the first paint, where the lists fill and
    ''' expand their nodes, has happened before any lookup.
    ''' </summary>
    Private Shared Function OpenForm() As Form1
        Dim f = Open(Of Form1)()
        f.DbiList1.Refresh() : f.DbiList2.Refresh()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Node(ByVal l As dbiList, ByVal text As String) As dbiNodeItem
        ' Throws if no visible node has that text, for example one under a collapsed parent.
        Return l.VisibleNodes().First(Function(n) n.Text = text)
    End Function

    ''' <summary>Drops the data on the row as the user's drag would end (DragEnter, DragDrop at the row's screen point).</summary>
    Private Shared Function DropOn(ByVal target As Control, ByVal data As Object, ByVal at As Point) As DragDropEffects
        ' DragEventArgs carry screen coordinates, hence PointToScreen.
        Dim p = target.PointToScreen(at)
        Dim enter As New DragEventArgs(New DataObject(data), 0, p.X, p.Y, DragDropEffects.Copy Or DragDropEffects.Move, DragDropEffects.None)
        Raise(target, "OnDragEnter", enter)
        ' DragDrop is raised only if DragEnter set an effect, as with a real drop; Copy and Move
        ' are offered as allowed effects.
        If enter.Effect <> DragDropEffects.None Then
            Raise(target, "OnDragDrop", New DragEventArgs(New DataObject(data), 0, p.X, p.Y, DragDropEffects.Copy Or DragDropEffects.Move, enter.Effect))
        End If
        Return enter.Effect
    End Function

    Private Shared Function RowPoint(ByVal l As dbiList, ByVal n As dbiNodeItem) As Point
        Dim rows = l.VisibleNodes()
        Dim y = l.RowsArea.Top
        ' Sums the heights of all rows above n, starting at the top of the rows area. Rows of 20
        ' and 24 above put n at Top + 44, and the point returned is 5 pixels into it at x = 40. If
        ' n is not visible, IndexOf gives -1 and the loop adds nothing.
        For i As Integer = 0 To rows.IndexOf(n) - 1 : y += l.RowHeight(rows(i)) : Next
        Return New Point(40, y + 5)
    End Function

    <Fact>
    Public Sub FirstPaint_ExpandsTheMediaWithEachItemOnce()
        Dim f = OpenForm()
        Assert.Equal(3, Node(f.DbiList1, "Books").Items.Count)
        Assert.Equal(2, Node(f.DbiList2, "Books").Items.Count)
        Assert.Equal(2, Node(f.DbiList1, "Book 2").Level)
        Assert.Equal(10, f.DbiList1.VisibleNodes().Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DraggingThePicture_AddsOrInsertsANode()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        Dim books = Node(l, "Books")
        ' Dropping on the media node appends after its 3 items. Dropping on an item (Book 2 at
        ' index 1) inserts at that item's place, so Book 5 lands at index 1.
        Assert.Equal(DragDropEffects.Copy, DropOn(l, f.PictureBoxBookDrag.Tag, RowPoint(l, books)))
        Assert.Equal("Book 4", books.Items(3).Text)
        Assert.Same(books, books.Items(3).Parent)
        Assert.Equal(l.ItemHeightOffset, books.Items(3).HeightOffset)
        DropOn(l, f.PictureBoxBookDrag.Tag, RowPoint(l, Node(l, "Book 2")))
        Assert.Equal("Book 5", books.Items(1).Text)
        Dim music = Node(f.DbiList2, "Music")
        DropOn(f.DbiList2, f.PictureBoxMusicDrag.Tag, RowPoint(f.DbiList2, music))
        Assert.Equal("Music 3", music.Items(2).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub DisallowedDrops_Warn()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        ' A book dropped on Movies is refused with a message box, and Movies keeps its 2 items.
        Dim seen = DialogsShownBy(Sub() DropOn(l, f.PictureBoxBookDrag.Tag, RowPoint(l, Node(l, "Movies"))))
        Assert.Equal({"Invalid drag operation"}, seen.ToArray())
        Assert.Equal(2, Node(l, "Movies").Items.Count)
        ' moving a media type between lists
        Raise(f.DbiList2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, RowPoint(f.DbiList2, Node(f.DbiList2, "Music")).Y, 0))
        seen = DialogsShownBy(Sub() DropOn(l, f.DbiList2, RowPoint(l, Node(l, "Music"))))
        Assert.Equal({"Invalid drag operation"}, seen.ToArray())
        ' The refused move leaves the target list's Tag unset.
        Assert.Equal(Nothing, l.Tag)
        f.Close()
    End Sub

    <Fact>
    Public Sub DraggingANodeToTheOtherList_MovesIt()
        Dim f = OpenForm()
        Dim movie1 = Node(f.DbiList2, "Movie 1")
        Raise(f.DbiList2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, RowPoint(f.DbiList2, movie1).Y, 0))
        Assert.Same(movie1, f.DbiList2.SelectedItems(0))
        Assert.Equal(DragDropEffects.Move, DropOn(f.DbiList1, f.DbiList2, RowPoint(f.DbiList1, Node(f.DbiList1, "Movies"))))
        ' The moved node gets a prefix and is appended after the target Movies' 2 items, while the
        ' source Movies drops to 1 item.
        Assert.Equal("Moved ... Movie 1", Node(f.DbiList1, "Movies").Items(2).Text)
        Assert.Equal(1, Node(f.DbiList2, "Movies").Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DroppingOnTheLabel_DeletesTheSelectedItem_NotAMediaType()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, RowPoint(l, Node(l, "Book 1")).Y, 0))
        Assert.Equal(DragDropEffects.Move, DropOn(f.LabelDeleteNode, l, New Point(5, 5)))
        Assert.Equal(2, Node(l, "Books").Items.Count)
        Assert.DoesNotContain(l.VisibleNodes(), Function(n) n.Text = "Book 1")
        ' The label accepts only a list as data; the picture's payload gets no effect, so no drop
        ' is raised.
        Assert.Equal(DragDropEffects.None, DropOn(f.LabelDeleteNode, f.PictureBoxBookDrag.Tag, New Point(5, 5)))
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, RowPoint(l, Node(l, "Books")).Y, 0))
        ' With a media type selected, the delete is refused.
        Dim seen = DialogsShownBy(Sub() DropOn(f.LabelDeleteNode, l, New Point(5, 5)))
        Assert.Equal({"Invalid drag operation"}, seen.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = OpenForm()
        Ctl(Of System.Windows.Forms.Button)(f, "button1").PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
