' Exercises the user-drawn list demo. Loading builds header rows with averaged child values, the
' check boxes switch the custom-drawing events on and off, and clicks on painted spots toggle row
' buttons or start text editing. OpenForm forces a paint so that anything the form collects while
' drawing exists before a test inspects it. HotSpots reads that collection by field name.
Imports Dbi.WinControl
Imports dbiListUserDrawn

Public Class P029Tests

    Private Shared Function OpenForm(ByRef l As Dbi.WinControl.List.dbiList) As Form1
        Dim f = Open(Of Form1)()
        ' The list is fetched by its designer field name.
        l = Ctl(f, "dbiList1")
        l.Refresh()
        Return f
    End Function

    ''' <summary>The hot spots the form recorded while painting.</summary>
    Private Shared Function HotSpots(ByVal f As Form1) As Integer
        ' Only Count is needed, so the cast to ICollection works for any collection type the form
        ' uses.
        Return DirectCast(Ctl(f, "m_arrMyItems"), ICollection).Count
    End Function

    <Fact>
    Public Sub Load_BuildsHeaderRowsWithChildrenAveraged()
        Dim l As Dbi.WinControl.List.dbiList = Nothing
        Dim f = OpenForm(l)
        ' The form's load creates 20 top-level rows.
        Assert.Equal(20, l.Items.Count)
        Dim child = l.Items(0).Items(0)
        ' Val parses the leading number of a cell, so "40%" gives 40. Children at 40 and 60 make
        ' the expected parent text "50%".
        Dim avg = (Val(child.Items(0).GetCellText(1)) + Val(child.Items(1).GetCellText(1))) / 2
        Assert.Equal(avg.ToString() & "%", child.GetCellText(1))
        Assert.True(l.Items(0).Header)
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnModes_FollowTheirCheckBoxes()
        Dim l As Dbi.WinControl.List.dbiList = Nothing
        Dim f = OpenForm(l)
        Assert.True(HotSpots(f) > 0)
        Dim cells = 0, headers = 0, titles = 0, nodes = 0
        ' Each handler counts only events whose Paint flag is False, and cells are counted only
        ' for column 1.
        AddHandler l.UserDrawnCell, Sub(s, e) If e.ColumnIndex = 1 AndAlso Not e.PaintCell Then cells += 1
        AddHandler l.UserDrawnColumnHeader, Sub(s, e) If Not e.PaintHeader Then headers += 1
        AddHandler l.UserDrawnTitle, Sub(s, e) If Not e.PaintTitle Then titles += 1
        AddHandler l.UserDrawnNode, Sub(s, e) If Not e.PaintNode Then nodes += 1
        l.Refresh()
        ' One column-header event and one title event are expected per paint, against any number
        ' of cells and nodes.
        Assert.True(cells > 0 AndAlso headers = 1 AndAlso titles = 1 AndAlso nodes > 0)
        ' With all four boxes cleared, no counter may rise and the form must record no hot spots.
        For Each n In {"checkBoxUDNodes", "checkBoxUDCells", "checkBoxUDColumnHeaders", "checkBoxUDTitle"}
            DirectCast(Ctl(f, n), CheckBox).Checked = False
        Next
        ' Counters are reset so only the second paint is measured.
        cells = 0 : headers = 0 : titles = 0 : nodes = 0
        l.Refresh()
        Assert.Equal(0, cells + headers + titles + nodes)
        Assert.Equal(0, HotSpots(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub MAndWButtons_ToggleWithoutSelectingTheRow()
        Dim l As Dbi.WinControl.List.dbiList = Nothing
        Dim f = OpenForm(l)
        Dim n = l.Items(0)
        ' 8 pixels below the row top lands inside the first row, and x 45 and x 70 hit the two
        ' buttons painted on it.
        Dim y = RowY(l, n) + 8
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 45, y, 0))
        ' Data behaves as bits in this trace: the first button sets 1, the second adds 2 to make
        ' 3, and the first again clears 1, leaving 2.
        Assert.Equal(1, n.Data)
        ' A click on a row button does not select the row.
        Assert.False(n.Selected)
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 70, y, 0))
        Assert.Equal(3, n.Data)
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 45, y, 0))
        Assert.Equal(2, n.Data)
        f.Close()
    End Sub

    <Fact>
    Public Sub HeaderTextBox_ClickEditsTheRowText()
        Dim l As Dbi.WinControl.List.dbiList = Nothing
        Dim f = OpenForm(l)
        Dim n = l.Items(1)
        ' x 120 lies in the text box painted on header rows, so this click starts editing n.
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 120, RowY(l, n) + 10, 0))
        Assert.Same(n, l.EditNode)
        ' The left of 92 and the 11-point font pin the editor's placement and font.
        Assert.Equal(92, l.TextBox.Left)
        Assert.Equal(11.0!, l.TextBox.Font.Size)
        l.TextBox.Text = "Renamed node"
        ' Enter commits the editor text into the node.
        Raise(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("Renamed node", n.Text)
        ' a child row has no text box: no edit
        l.EditCell(n.Items(0))
        Assert.Null(l.EditNode)
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim l As Dbi.WinControl.List.dbiList = Nothing
        Dim f = OpenForm(l)
        DirectCast(Ctl(f, "button1"), System.Windows.Forms.Button).PerformClick()
        ' Either closing or hiding counts as a pass.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
