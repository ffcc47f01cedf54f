' Exercises the conditional-editing list. Row 0 starts checked, since the first click unchecks it,
' and the check box in column 1 decides which of columns 2 and 3 is blocked, shown as "Skip Me". A
' double-click on a blocked cell is refused with an "Invalid Cell" message, while Enter and Tab
' step past blocked cells without one.
Imports Dbi.WinControl
Imports dbiListConditionalEditing

Public Class P013Tests

    Private Shared Function Lst(ByVal f As Form1) As Dbi.WinControl.List.dbiList
        Return Ctl(f, "dbiList1")
    End Function

    <Fact>
    Public Sub CheckClick_SwitchesWhichCellIsEditable()
        Dim f = Open(Of Form1)()
        Dim l = Lst(f)
        Dim n = l.Items(0)
        Dim r = l.GetCellRect(n, 1)
        ' A click at the centre of the check cell toggles it. Unchecked, column 2 shows "3" and
        ' column 3 is blocked. Checked again, column 2 is blocked and column 3 shows "4".
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Assert.False(n.GetCellChecked(1))
        Assert.Equal("3", n.GetCellText(2))
        Assert.Equal("Skip Me", n.GetCellText(3))
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Assert.True(n.GetCellChecked(1))
        Assert.Equal("Skip Me", n.GetCellText(2))
        Assert.Equal("4", n.GetCellText(3))
        f.Close()
    End Sub

    <Fact>
    Public Sub BlockedCell_IsRefusedWithInvalidCellMessage()
        Dim f = Open(Of Form1)()
        Dim l = Lst(f)
        Dim seen = DialogsShownBy(Sub() DoubleClickCell(l, 0, 2))
        ' Exactly one dialog, "Invalid Cell", is shown, and no editor opens.
        Assert.Equal({"Invalid Cell"}, seen.ToArray())
        Assert.Null(l.EditNode)
        seen = DialogsShownBy(Sub() DoubleClickCell(l, 1, 3))
        Assert.Equal({"Invalid Cell"}, seen.ToArray())
        Assert.Null(l.EditNode)
        f.Close()
    End Sub

    <Fact>
    Public Sub AllowedCell_IsEdited_AndEnterSkipsBlockedCellSilently()
        Dim f = Open(Of Form1)()
        Dim l = Lst(f)
        DoubleClickCell(l, 0, 3)
        Assert.Same(l.Items(0), l.EditNode)
        Assert.True(l.TextBox.Visible)
        ' The edit box sits 13 pixels below the top of the cell being edited.
        Assert.Equal(l.GetCellRect(l.Items(0), 3).Y + 13, l.TextBox.Top)
        l.TextBox.Text = "42"
        ' Enter commits "42" with no dialog. Because the next cell, row 1's column 3, is blocked,
        ' editing ends there.
        Dim seen = DialogsShownBy(Sub() Raise(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter)))
        Assert.Empty(seen)
        Assert.Equal("42", l.Items(0).GetCellText(3))
        Assert.Null(l.EditNode) ' row 1's column 3 is blocked
        f.Close()
    End Sub

    <Fact>
    Public Sub Tab_MovesToNextAllowedCell()
        Dim f = Open(Of Form1)()
        Dim l = Lst(f)
        DoubleClickCell(l, 1, 0)
        Raise(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        ' column 1 is the check box, column 2 is editable on an unchecked row
        Assert.Same(l.Items(1), l.EditNode)
        Assert.Equal(2, l.Columns.IndexOf(l.EditColumn))
        ' The second Tab skips the blocked column 3 and lands on column 4.
        Raise(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Equal(4, l.Columns.IndexOf(l.EditColumn))
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = Open(Of Form1)()
        Ctl(Of System.Windows.Forms.Button)(f, "button1").PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
