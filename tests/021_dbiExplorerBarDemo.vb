' Tests the explorer-bar demo, whose tabs each hold a bar. ShowTab selects a tab and repaints its
' bar before any lists are read. Hit points come from bar geometry: seven 28-px list bars at the
' bottom in Outlook style, and ListMargin plus ListHeight per header in Explorer style. Drag
' events are built by Drop with screen coordinates, and the ItemOver event reports which list bar
' or item lies under the mouse.
Imports Dbi.WinControl.ExplorerBar
Imports dbiExplorerBarDemo

Public Class P021Tests

    Private Shared Function Mouse(ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    ''' <summary>Shows a tab of the form and lets its bar paint (FirstDraw).</summary>
    Private Shared Sub ShowTab(ByVal f As Form1, ByVal index As Integer, ByVal bar As Control)
        f.TabControl1.SelectedIndex = index
        ' DoEvents lets the tab page become visible before Refresh paints its bar.
        Application.DoEvents()
        bar.Refresh()
    End Sub

    Private Shared Function Drop(ByVal target As Control, ByVal data As Object, ByVal pt As Point) As DragEventArgs
        ' DragEventArgs takes screen coordinates, so the client point is converted. The key state
        ' is 0, Copy is allowed, and the starting effect is None.
        Dim s As Point = target.PointToScreen(pt)
        Return New DragEventArgs(New DataObject(data), 0, s.X, s.Y, DragDropEffects.Copy, DragDropEffects.None)
    End Function

    <Fact>
    Public Sub OutlookListChangeSwapsIconSets()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarIntroOL
        bar.Refresh()
        ' The two image indexes are read before the switch so their shifts can be checked.
        Dim mail As Integer = f.DbiExplorerListMail.ImageIndex, cal As Integer = f.DbiExplorerListCalendar.ImageSmallIndex
        ' Seven bars of 28 at the bottom; Calendar is the second.
        Raise(bar, "OnMouseDown", Mouse(50, bar.ClientSize.Height - 7 * 28 + 28 + 14))
        Assert.Equal(1, bar.ListIndex)
        ' Switching to Calendar raises its small image index by 7 and lowers Mail's large index by
        ' 7.
        Assert.Equal(cal + 7, f.DbiExplorerListCalendar.ImageSmallIndex)
        Assert.Equal(mail - 7, f.DbiExplorerListMail.ImageIndex)
        Assert.True(f.DbiExplorerListCalendar.Visible)
        Assert.False(f.DbiExplorerListMail.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub TooltipNamesTheListBarUnderTheMouse()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarIntroOL
        Dim bars As New List(Of Integer)
        AddHandler bar.ItemOver, Sub(s, e) bars.Add(e.ListBarIndex)
        ' The point H-70 lies 126 px below the first bar's top, and 126/28 = 4.5 falls in bar
        ' index 4. The form's tipAt must then be (70, 450).
        Raise(bar, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, bar.ClientSize.Height - 3 * 28 + 14, 0))
        Assert.Equal(4, bars.Last())
        Assert.Equal(New Point(70, 450), Ctl(f, "tipAt"))
        Raise(bar, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 100, 0))
        ' A move at y 100, above the list bars, reports -1.
        Assert.Equal(-1, bars.Last())
        f.Close()
    End Sub

    <Fact>
    Public Sub StylesPageAppliesTheFiveStyles()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarStyles
        ShowTab(f, 1, bar)
        Assert.Equal(3, bar.Lists.Count)
        Assert.Equal("DateTimePicker", bar.Lists(1).Items(4).Text)
        Assert.True(f.optExpBlue.Checked)
        Assert.Equal(enumControlStyle.Explorer, bar.ControlStyle)
        f.optExpOlice.Checked = True
        Assert.Equal(enumControlStyle.Outlook, bar.ControlStyle)
        f.optExplTool.Checked = True
        Assert.Equal(enumControlStyle.Toolbar, bar.ControlStyle)
        ' Toolbar style also swaps in imgEmpty for the list images, and Navigator style swaps in
        ' the large item images.
        Assert.Same(f.imgEmpty, bar.ListImages)
        f.optExplNav.Checked = True
        Assert.Equal(enumControlStyle.Navigator, bar.ControlStyle)
        Assert.Same(f.imgItemsLarge, bar.ItemImages)
        Dim h As Integer = bar.ListHeight
        f.optExpSidebar.Checked = True
        Assert.Equal(enumControlStyle.Sidebar, bar.ControlStyle)
        ' Sidebar style makes the list header 2 px taller than in Navigator style.
        Assert.Equal(h + 2, bar.ListHeight)
        Assert.Same(bar, f.PropertyGridExplorerBar.SelectedObject)
        bar.Refresh()
        f.Close()
    End Sub

    <Fact>
    Public Sub HeaderClickOpensAndClosesAList()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarStyles
        ShowTab(f, 1, bar)
        ' Explorer style: Items (open, 5 items) then Toolbox (closed).
        Dim y As Integer = bar.ListMargin + bar.ListHeight \ 2
        Raise(bar, "OnMouseDown", Mouse(40, y))
        Assert.Equal(dbiExplorerList.enumState.Collapsed, bar.Lists(0).State)
        Raise(bar, "OnMouseDown", Mouse(40, bar.ListMargin * 2 + bar.ListHeight + y))
        Assert.Equal(dbiExplorerList.enumState.Expanded, bar.Lists(1).State)
        f.Close()
    End Sub

    <Fact>
    Public Sub DraggedItemLandsInTheListBox()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarMCDO
        ShowTab(f, 3, bar)
        Assert.Equal(2, bar.Lists.Count)
        Dim itm As dbiExplorerItem = bar.Lists(0).Items(2)
        Raise(f.ListBox1, "OnDragEnter", Drop(f.ListBox1, itm, Point.Empty))
        ' Entering the drag tints the box with the Info colour, and the drop appends the item's
        ' text and restores the Window colour.
        Assert.Equal(SystemColors.Info, f.ListBox1.BackColor)
        Raise(f.ListBox1, "OnDragDrop", Drop(f.ListBox1, itm, Point.Empty))
        Assert.Equal("Document Object", f.ListBox1.Items(f.ListBox1.Items.Count - 1))
        Assert.Equal(SystemColors.Window, f.ListBox1.BackColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub DroppedPictureIsInsertedWhereTheItemOverSays()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarMCDO
        ShowTab(f, 3, bar)
        ' Find a point over the second item of the open list (below its 24-high header).
        Dim lastItem As Integer = -1, pt As Point
        AddHandler bar.ItemOver, Sub(s, e) lastItem = e.ItemIndex
        ' Scans down at x 40 until ItemOver reports item 1, keeping that point; if none is found,
        ' the assertion below fails.
        For y As Integer = 26 To 120
            Raise(bar, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 40, y, 0))
            If lastItem = 1 Then pt = New Point(40, y) : Exit For
        Next
        Assert.Equal(1, lastItem)
        ' An item without CtrlID 1 (one dragged out of the bar) is not inserted.
        Raise(bar, "OnDragDrop", Drop(bar, New dbiExplorerItem("Other"), pt))
        Assert.Equal(7, bar.Lists(0).Items.Count)
        ' An item with CtrlID 1 gets the Copy effect on entry and is inserted at the hovered
        ' index, so "Decision" moves from index 1 to 2.
        Dim itm As New dbiExplorerItem("Component Toolbox") With {.ImageIndex = 10, .CtrlID = 1}
        Dim enter As DragEventArgs = Drop(bar, itm, pt)
        Raise(bar, "OnDragEnter", enter)
        Assert.Equal(DragDropEffects.Copy, enter.Effect)
        Raise(bar, "OnDragDrop", Drop(bar, itm, pt))
        Assert.Equal(8, bar.Lists(0).Items.Count)
        Assert.Equal("Component Toolbox", bar.Lists(0).Items(1).Text)
        Assert.Equal("Decision", bar.Lists(0).Items(2).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub MaskingPageBuildsItsListsAndItems()
        Dim f As Form1 = Open(Of Form1)()
        Dim bar As dbiExplorerBar = f.DbiExplorerBarMasking
        ShowTab(f, 4, bar)
        Assert.Equal(3, bar.Lists.Count)
        Assert.Equal(4, bar.Lists(0).Items.Count)
        Assert.Equal("How do I?", bar.Lists(2).Items(0).Text)
        ' The second list's second item uses the picture from picPiece2 as its background.
        Assert.Same(f.picPiece2.Image, bar.Lists(1).Items(1).BackgroundImage)
        Assert.NotNull(bar.Lists(2).Image)
        Assert.Equal(dbiExplorerList.enumState.Expanded, bar.Lists(0).State)
        Assert.Equal(Color.Magenta, bar.MaskColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f As Form1 = Open(Of Form1)()
        ' Closing may dispose or only hide the form, so either passes.
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
