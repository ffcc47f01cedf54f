Imports System.Reflection
Imports Dbi.WinControl
Imports dbiListConditionalEditing

Public Class P013Tests

    Private Shared Sub UserDo(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Private Shared Function Lst(ByVal f As Form1) As Dbi.WinControl.List.dbiList
        Return f.GetType().GetProperty("dbiList1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f, Nothing)
    End Function

    ''' <summary>Double-clicks a cell as the user would.</summary>
    Private Shared Sub DoubleClickCell(ByVal l As Dbi.WinControl.List.dbiList, ByVal row As Integer, ByVal col As Integer)
        Dim r = l.GetCellRect(l.Items(row), col)
        UserDo(l, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, r.X + 5, r.Y + 5, 0))
    End Sub

    ''' <summary>Runs the action and closes (recording the title of) any message box it shows.</summary>
    Private Shared Function DialogsShownBy(ByVal act As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim main = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not main.Contains(frm) Then seen.Add(frm.Text) : frm.Close()
                               Next
                           End Sub
        t.Start()
        act()
        t.Stop() : t.Dispose()
        Return seen
    End Function

    <Fact>
    Public Sub CheckClick_SwitchesWhichCellIsEditable()
        Dim f = Open(Of Form1)()
        Dim l = Lst(f)
        Dim n = l.Items(0)
        Dim r = l.GetCellRect(n, 1)
        UserDo(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Assert.False(n.GetCellChecked(1))
        Assert.Equal("3", n.GetCellText(2))
        Assert.Equal("Skip Me", n.GetCellText(3))
        UserDo(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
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
        Assert.Equal(l.GetCellRect(l.Items(0), 3).Y + 13, l.TextBox.Top)
        l.TextBox.Text = "42"
        Dim seen = DialogsShownBy(Sub() UserDo(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter)))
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
        UserDo(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        ' column 1 is the check box, column 2 is editable on an unchecked row
        Assert.Same(l.Items(1), l.EditNode)
        Assert.Equal(2, l.Columns.IndexOf(l.EditColumn))
        UserDo(l.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Equal(4, l.Columns.IndexOf(l.EditColumn))
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = Open(Of Form1)()
        DirectCast(f.GetType().GetProperty("button1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f, Nothing), System.Windows.Forms.Button).PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
