' Tests editing in a dbiList where column 2 is edited with the form's own DateTimePicker laid over
' the cell, while column 0 uses the list's in-place TextBox. A double click opens the editor. Tab,
' Shift+Tab and Enter write the picked date back as a long date string and move the edit column.
' Escape restores the cell, and a mouse press on another row also commits the picked date.
Imports Dbi.WinControl
Imports dbiListCustomControls

Public Class P017Tests

    <Fact>
    Public Sub DateCell_EditedWithPickerOverTheCell_TabWritesBackAndMoves()
        Dim f = Open(Of Form1)()
        Dim l = f.DbiList1
        DoubleClickCell(l, 0, 2)
        Dim r = l.GetCellRect(l.Items(0), 2)
        Assert.True(f.dateTimePicker1.Visible)
        ' The picker sits at the cell's left edge, 13 px below its top.
        Assert.Equal(New Point(r.X, r.Y + 13), f.dateTimePicker1.Location)
        ' The picker opens on the cell's date, so the cell text must parse with CDate.
        Assert.Equal(CDate(l.Items(0).GetCellText(2)), f.dateTimePicker1.Value.Date)
        Dim picked As New Date(2030, 3, 4)
        f.dateTimePicker1.Value = picked
        Raise(f.dateTimePicker1, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Equal(picked.ToLongDateString(), l.Items(0).GetCellText(2))
        Assert.False(f.dateTimePicker1.Visible)
        ' Tab carries editing on to column 3, which uses the list's TextBox.
        Assert.Equal(3, l.Columns.IndexOf(l.EditColumn))
        Assert.True(l.TextBox.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub DatePicker_ShiftTabAndEnter_WriteBackAndMove()
        Dim f = Open(Of Form1)()
        Dim l = f.DbiList1
        DoubleClickCell(l, 1, 2)
        f.dateTimePicker1.Value = New Date(2031, 1, 2)
        Raise(f.dateTimePicker1, "OnKeyDown", New KeyEventArgs(Keys.Tab Or Keys.Shift))
        Assert.Equal(New Date(2031, 1, 2).ToLongDateString(), l.Items(1).GetCellText(2))
        ' Shift+Tab moves editing back to column 1.
        Assert.Equal(1, l.Columns.IndexOf(l.EditColumn))
        DoubleClickCell(l, 2, 2)
        f.dateTimePicker1.Value = New Date(2032, 5, 6)
        Raise(f.dateTimePicker1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal(New Date(2032, 5, 6).ToLongDateString(), l.Items(2).GetCellText(2))
        ' Enter moves editing forward to column 3, as Tab does.
        Assert.Equal(3, l.Columns.IndexOf(l.EditColumn))
        f.Close()
    End Sub

    <Fact>
    Public Sub DatePicker_EscapeRestoresTheCell()
        Dim f = Open(Of Form1)()
        Dim l = f.DbiList1
        Dim before = l.Items(3).GetCellText(2)
        DoubleClickCell(l, 3, 2)
        f.dateTimePicker1.Value = New Date(2033, 7, 8)
        Raise(f.dateTimePicker1, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.Equal(before, l.Items(3).GetCellText(2))
        Assert.False(f.dateTimePicker1.Visible)
        ' After Escape no node is being edited.
        Assert.Null(l.EditNode)
        f.Close()
    End Sub

    <Fact>
    Public Sub TextCell_EditedInPlace_AndLeavingDateCellByClickWritesBack()
        Dim f = Open(Of Form1)()
        Dim l = f.DbiList1
        DoubleClickCell(l, 4, 0)
        l.TextBox.Text = "Renamed"
        Raise(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Equal("Renamed", l.Items(4).GetCellText(0))
        DoubleClickCell(l, 5, 2)
        f.dateTimePicker1.Value = New Date(2034, 9, 10)
        Dim r = l.GetCellRect(l.Items(6), 0)
        ' Pressing the mouse on another row while the picker is open commits the picked date
        ' before focus moves.
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0))
        Assert.Equal(New Date(2034, 9, 10).ToLongDateString(), l.Items(5).GetCellText(2))
        Assert.False(f.dateTimePicker1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = Open(Of Form1)()
        Ctl(Of System.Windows.Forms.Button)(f, "button1").PerformClick()
        ' Closing may dispose the form or only hide it, so either outcome passes.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
