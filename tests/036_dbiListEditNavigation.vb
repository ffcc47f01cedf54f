' Checks keyboard navigation in the list editor. Up and Down move the open edit between rows of
' the same column, and Tab moves either along the row or down the column depending on the form's
' override check box. Keys are fed by raising OnKeyDown on the list's edit text box. AssertEditing
' checks the edited row, the edited column and the selection together.
Imports Dbi.WinControl
Imports dbiListEditNavigation

Public Class P036Tests

    Private Shared Sub Key(ByVal l As Dbi.WinControl.List.dbiList, ByVal k As Keys)
        Raise(l.TextBox, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>
    ''' Selection must follow the edit, so the row being edited has to be the selected one as well.
    ''' </summary>
    Private Shared Sub AssertEditing(ByVal l As Dbi.WinControl.List.dbiList, ByVal row As Integer, ByVal col As Integer)
        Assert.Same(l.Items(row), l.EditNode)
        Assert.Equal(col, l.Columns.IndexOf(l.EditColumn))
        Assert.True(l.Items(row).Selected)
    End Sub

    <Fact>
    Public Sub UpDown_MoveTheEditBetweenRows_KeepingTheText()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        DoubleClickCell(l, 0, 1)
        AssertEditing(l, 0, 1)
        l.TextBox.Text = "typed"
        Key(l, Keys.Down)
        AssertEditing(l, 1, 1)
        ' Leaving row 0 with Down commits the typed text into the cell left behind.
        Assert.Equal("typed", l.Items(0).GetCellText(1))
        ' Trace: Down reaches row 2, then Up returns to row 1. Up again reaches row 0, and one
        ' more Up leaves EditNode as Nothing.
        Key(l, Keys.Down)
        Key(l, Keys.Up)
        AssertEditing(l, 1, 1)
        Key(l, Keys.Up)
        Key(l, Keys.Up) ' nothing above the first row
        Assert.Null(l.EditNode)
        f.Close()
    End Sub

    <Fact>
    Public Sub Tab_WithoutOverride_MovesAlongTheRow()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        DirectCast(Ctl(f, "chkOverride"), CheckBox).Checked = False
        DoubleClickCell(l, 2, 2)
        Key(l, Keys.Tab)
        AssertEditing(l, 2, 3)
        ' Shift+Tab is the Tab key combined with the Shift modifier flag. Two of them from column
        ' 3 step back to column 1.
        Key(l, Keys.Tab Or Keys.Shift)
        Key(l, Keys.Tab Or Keys.Shift)
        AssertEditing(l, 2, 1)
        f.Close()
    End Sub

    <Fact>
    Public Sub Tab_WithOverride_MovesDownAndShiftTabUp()
        Dim f = Open(Of Form1)()
        Dim l As Dbi.WinControl.List.dbiList = Ctl(f, "dbiList1")
        DirectCast(Ctl(f, "chkOverride"), CheckBox).Checked = True
        DoubleClickCell(l, 2, 2)
        ' With the override on, Tab moves down the same column from row 2 to row 3. Two Shift+Tabs
        ' then step up to row 1.
        Key(l, Keys.Tab)
        AssertEditing(l, 3, 2)
        Key(l, Keys.Tab Or Keys.Shift)
        Key(l, Keys.Tab Or Keys.Shift)
        AssertEditing(l, 1, 2)
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = Open(Of Form1)()
        DirectCast(Ctl(f, "button1"), System.Windows.Forms.Button).PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
