' Drives the list-editing demo form through its list control to check its cell editing: which
' cells open an editor, what kind of editor opens, what the editor accepts, and how the form's
' buttons scroll and close. Each test opens a fresh form and finds the list by its designer name.
' It then acts through double-clicks, raised events or button clicks, reads the list's edit state
' and closes the form. The local DoubleClickCell scrolls the target cell into view before
' clicking, so the click lands on a cell that is actually on screen.
Imports Dbi.WinControl
Imports dbiListEditing

Public Class P034Tests

    ''' <summary>
    ''' Row and column are indexes into Items and Columns, and the same indexes go on to the click.
    ''' Scrolling first lets a cell outside the visible area still receive the double-click.
    ''' </summary>
    Private Shared Sub DoubleClickCell(ByVal l As Dbi.WinControl.List.dbiList, ByVal row As Integer, ByVal col As Integer)
        l.ScrollToCell(l.Items(row), l.Columns(col))
        Helpers.DoubleClickCell(l, row, col)
    End Sub

    <Fact>
    Public Sub HeaderRow_IsRefused()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        ' Row 0 is treated as the header item. The test expects exactly one dialog, recorded as
        ' "Header Item", and no edit left open afterwards.
        Dim seen = DialogsShownBy(Sub() DoubleClickCell(l, 0, 0))
        Assert.Equal({"Header Item"}, seen.ToArray())
        Assert.Null(l.EditNode)
        f.Close()
    End Sub

    <Fact>
    Public Sub NumberColumn_TakesDigitsOnly_InGreen()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        DoubleClickCell(l, 1, 1)
        Assert.Equal(1, l.Columns.IndexOf(l.EditColumn))
        ' Colours are compared by ARGB value because Color equality also compares names, so a
        ' named colour and an unnamed colour of the same value would not match.
        Assert.Equal(Color.FromArgb(33, 115, 70).ToArgb(), l.TextBox.BackColor.ToArgb())
        Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("7"c)
        ' A KeyPress handler discards a key by setting Handled to True, so the letter must come
        ' back handled and the digit unhandled.
        Raise(l.TextBox, "OnKeyPress", letter)
        Raise(l.TextBox, "OnKeyPress", digit)
        Assert.True(letter.Handled)
        Assert.False(digit.Handled)
        f.Close()
    End Sub

    <Fact>
    Public Sub ComboColumn_OffersItsItemsPlusTheAddedTwo_EachTime()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        DoubleClickCell(l, 1, 2)
        Assert.True(l.ComboBox.Visible)
        Assert.Equal(7, l.ComboBox.Items.Count)
        Assert.Equal("New Item #7", l.ComboBox.Items(6))
        l.ComboBox.Text = "New Item #6"
        ' Opening another cell of the same column commits the combo's typed text into row 1, the
        ' row being left. The count is then checked again so the two added entries are not
        ' appended a second time.
        DoubleClickCell(l, 2, 2)
        Assert.Equal("New Item #6", l.Items(1).GetCellText(2))
        Assert.Equal(7, l.ComboBox.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub BooleanColumnToggles_ReadOnlyColumnIsNotEdited()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        Dim n = l.Items(1)
        Assert.True(n.GetCellChecked(3))
        Dim r = l.GetCellRect(n, 3)
        ' The press goes to the integer-halved centre of the cell rectangle, so it lands inside
        ' the cell whatever the cell's size. It should flip the checked state from True to False.
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Assert.False(n.GetCellChecked(3))
        ' Column 4 is expected to open no editor at all, so EditNode stays Nothing.
        DoubleClickCell(l, 1, 4)
        Assert.Null(l.EditNode)
        f.Close()
    End Sub

    <Fact>
    Public Sub LabelEditOff_DoubleClickStillEdits()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        ' LabelEdit is turned off through the form's check box, but a double-click on row 2,
        ' column 5 must still start an edit there.
        DirectCast(Ctl(f, "chkLabelEdit"), CheckBox).Checked = False
        Assert.False(l.LabelEdit)
        DoubleClickCell(l, 2, 5)
        Assert.Same(l.Items(2), l.EditNode)
        Assert.Equal(5, l.Columns.IndexOf(l.EditColumn))
        f.Close()
    End Sub

    <Fact>
    Public Sub ScrollButtons_ShowFirstAndLastCell()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        DirectCast(Ctl(f, "button2"), System.Windows.Forms.Button).PerformClick()
        Dim last = l.Items(l.Items.Count - 1)
        Dim r = l.GetCellRect(last, 5)
        Assert.False(r.IsEmpty)
        ' button2 must bring the last row's column 5 fully inside the client area. button1 must
        ' then put the first cell back at the left edge, x = 0.
        Assert.True(r.Right <= l.ClientSize.Width AndAlso r.Bottom <= l.ClientSize.Height)
        DirectCast(Ctl(f, "button1"), System.Windows.Forms.Button).PerformClick()
        r = l.GetCellRect(l.Items(0), 0)
        Assert.Equal(0, r.X)
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = Open(Of Form1)()
        DirectCast(Ctl(f, "button3"), System.Windows.Forms.Button).PerformClick()
        ' Either disposal or hiding is accepted as closed.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
