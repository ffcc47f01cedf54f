' Tests a mail list whose rows show body text under their cells, with each row's HeightOffset
' holding that extra height. The form's check boxes and numeric up-downs set the list's properties
' and resize rows, and a dragged row bottom grows by the drag distance. Clicking a column header
' reorders the rows.
Imports Dbi.WinControl
Imports dbiListBodyText

Public Class P020Tests

    Private Shared Function OpenForm() As Form1
        Dim f = Open(Of Form1)()
        ' The rows are added on first paint, so Refresh and DoEvents run before any test reads
        ' Items.
        f.DbiList1.Refresh()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Offsets(ByVal f As Form1) As Integer()
        ' Returns one HeightOffset per top-level row, in list order.
        Return f.DbiList1.Items.Cast(Of dbiNodeItem).Select(Function(n) n.HeightOffset).ToArray()
    End Function

    <Fact>
    Public Sub FirstPaint_AddsMailRowsWithBodiesShown()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        Assert.Equal(8, l.Columns.Count)
        Assert.Equal(5, l.Items.Count)
        Assert.Equal(enumDataType.Image, l.Columns(0).DataType)
        Assert.Equal("Frank Miller", l.Items(0).GetCellText(3))
        Assert.Equal("2", l.Items(2).GetCellText(7))
        ' The first four rows have body text and so extra height; the fifth has none and stays at
        ' 0.
        Assert.True(Offsets(f).Take(4).All(Function(h) h > 0))
        Assert.Equal(0, l.Items(4).HeightOffset) ' no body text
        Assert.Equal(l.BodyColumnStart, CInt(f.NumericUpDownBodyColumnStart.Value))
        f.Close()
    End Sub

    <Fact>
    Public Sub ShowBodyText_HidesAndShowsBodies()
        Dim f = OpenForm()
        f.CheckBox1.Checked = False
        ' Unchecking removes every row's extra height; checking again restores it.
        Assert.True(Offsets(f).All(Function(h) h = 0))
        f.CheckBox1.Checked = True
        Assert.True(f.DbiList1.Items(0).HeightOffset > 0)
        f.Close()
    End Sub

    <Fact>
    Public Sub AllowResizing_LetsTheMouseDragARowTaller()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        f.CheckBoxLockLineHeight.Checked = False
        ' The check box works in reverse: checked allows resizing, which means LockLineHeight is
        ' False.
        Assert.True(l.LockLineHeight)
        f.CheckBoxLockLineHeight.Checked = True
        Assert.False(l.LockLineHeight)
        Dim n = l.Items(1)
        Dim before = n.HeightOffset
        Dim r = l.GetCellRect(n, 3)
        ' This is the last pixel of the row including its body. For example, a top of 40, a height
        ' of 18 and an offset of 30 give 87.
        Dim bottom = r.Y + r.Height + n.HeightOffset - 1
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, bottom, 0))
        Raise(l, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, r.X + 5, bottom + 20, 0))
        Raise(l, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, bottom + 20, 0))
        ' Dragging 20 px down from the bottom edge adds exactly 20 to the row's extra height.
        Assert.Equal(before + 20, n.HeightOffset)
        f.Close()
    End Sub

    <Fact>
    Public Sub BodyStartAndIndent_ReachTheListAndResizeRows()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        Dim before = l.Items(0).HeightOffset
        f.NumericUpDownBodyColumnStart.Value = 0
        Assert.Equal(0, l.BodyColumnStart)
        ' Starting the body at column 0 makes it wider, so it wraps into fewer lines.
        Assert.True(l.Items(0).HeightOffset < before) ' a wider body needs fewer lines
        f.NumericUpDownBodyTextIndent.Value = 50
        Assert.Equal(50, l.BodyIndent)
        f.Close()
    End Sub

    <Fact>
    Public Sub HeaderClick_SortsByFromAndByReceivedDate()
        Dim f = OpenForm()
        Dim l = f.DbiList1
        Dim r = l.GetColumnHeaderRect(3)
        ' A click on the From header puts "Frank Miller" first and the test account last. The
        ' received-date header then reverses those ends.
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0))
        Assert.Equal("Frank Miller", l.Items(0).GetCellText(3))
        Assert.Equal("testAccount@mailtest.example", l.Items(4).GetCellText(3))
        r = l.GetColumnHeaderRect(5)
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0))
        Assert.Equal("testAccount@mailtest.example", l.Items(0).GetCellText(3))
        Assert.Equal("Frank Miller", l.Items(4).GetCellText(3))
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = OpenForm()
        Ctl(Of System.Windows.Forms.Button)(f, "button1").PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
