' Tests of the list search-and-sort form. Its text, number and date search boxes each re-sort the
' list ascending on their own column and select the first row at or past the search value.
' OpenForm copies the XML data next to the program and paints the list once so the rows load.
' Cells and Selected read column text and the single selected row.
Imports System.Reflection
Imports Dbi.WinControl
Imports dbiListSearchSort

Public Class P006Tests

    Private Shared Function Lst(ByVal f As Form1) As Dbi.WinControl.List.dbiList
        Return Ctl(f, "DbiListSearchSort")
    End Function

    Private Shared Function OpenForm() As Form1
        ' The form reads its data beside the program (Application.StartupPath).
        Dim src As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(P006Tests).Assembly.Location), "dbiListSearchSortDB.xml")
        Dim dest As String = IO.Path.Combine(Application.StartupPath, "dbiListSearchSortDB.xml")
        ' The copy is skipped when the file is already there, so data from an earlier run is
        ' reused.
        If Not IO.File.Exists(dest) Then IO.File.Copy(src, dest)
        Dim f = Open(Of Form1)()
        ' Refresh and DoEvents give the list its first paint, which is when the rows are read.
        Lst(f).Refresh()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Cells(ByVal f As Form1, ByVal col As Integer) As List(Of String)
        Dim l As New List(Of String)
        For Each n As dbiNodeItem In Lst(f).Items : l.Add(n.GetCellText(col)) : Next
        Return l
    End Function

    Private Shared Function Selected(ByVal f As Form1) As dbiNodeItem
        ' Fails unless exactly one row is selected, so each search must replace the selection
        ' rather than add to it.
        Assert.Equal(1, Lst(f).SelectedItems.Count)
        Return Lst(f).SelectedItems(0)
    End Function

    <Fact>
    Public Sub FirstPaint_LoadsRowsSortedByDate()
        Dim f = OpenForm()
        ' The 20 rows arrive sorted on column 2 by date value, with the first row selected.
        Assert.Equal(20, Lst(f).Items.Count)
        Assert.Equal(2, Lst(f).SortColumn)
        Dim dates = Cells(f, 2).Select(Function(s) CDate(s)).ToList()
        Assert.Equal(dates.OrderBy(Function(d) d).ToList(), dates)
        Assert.Same(Lst(f).Items(0), Selected(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchByText_SelectsFirstRowAtOrAfter_IgnoringCase()
        Dim f = OpenForm()
        ' A text search sorts on column 0. "ma" selects Mango, the first name at or after it, and
        ' "zz" runs past every name to the last row, index 19.
        Ctl(f, "TextBoxSearchText").Text = "ma"
        Assert.Equal(0, Lst(f).SortColumn)
        Assert.Equal("Mango", Selected(f).GetCellText(0))
        Ctl(f, "TextBoxSearchText").Text = "zz"
        Assert.Same(Lst(f).Items(19), Selected(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchByNumber_SelectsFirstRowAtOrAbove()
        Dim f = OpenForm()
        ' 5000 re-sorts on column 1 and selects the first number of 5000 or more. The row before
        ' it must be under 5000, so this value can't land on the first row. 9999 lands on the last
        ' row.
        Ctl(f, "NumericUpDownSearchNumber").Value = 5000
        Dim nums = Cells(f, 1).Select(Function(s) Val(s)).ToList()
        Assert.Equal(nums.OrderBy(Function(d) d).ToList(), nums)
        Dim i As Integer = Lst(f).Items.IndexOf(Selected(f))
        Assert.True(nums(i) >= 5000 AndAlso nums(i - 1) < 5000)
        Ctl(f, "NumericUpDownSearchNumber").Value = 9999
        Assert.Same(Lst(f).Items(19), Selected(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchByDate_SelectsFirstRowOnOrAfter()
        Dim f = OpenForm()
        ' The text search first moves the sort to column 0, so the date search has to switch it
        ' back to column 2.
        Ctl(f, "TextBoxSearchText").Text = "a"
        Ctl(f, "DateTimePickerSearchDate").Value = New Date(2019, 6, 1, 15, 0, 0)
        Assert.Equal(2, Lst(f).SortColumn)
        Dim i As Integer = Lst(f).Items.IndexOf(Selected(f))
        ' The selected date is on or after 1 June 2019 and the row before it is earlier, even
        ' though the picker holds 15:00.
        Assert.True(CDate(Selected(f).GetCellText(2)) >= #6/1/2019#)
        Assert.True(CDate(Lst(f).Items(i - 1).GetCellText(2)) < #6/1/2019#)
        f.Close()
    End Sub

    <Fact>
    Public Sub HeaderClick_SortsAndToggles_ThenSearchStillFindsAscending()
        Dim f = OpenForm()
        Dim l = Lst(f)
        ' The click lands 5 pixels inside column 1's header. The first click sorts ascending, and
        ' a second click on the same column flips to descending.
        Dim r = l.GetColumnHeaderRect(1)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0)
        Raise(l, "OnMouseDown", click)
        Dim nums = Cells(f, 1).Select(Function(s) Val(s)).ToList()
        Assert.Equal(nums.OrderBy(Function(d) d).ToList(), nums)
        Raise(l, "OnMouseDown", click)
        Assert.Equal(enumSortDirection.Descending, l.SortDirection)
        nums = Cells(f, 1).Select(Function(s) Val(s)).ToList()
        Assert.Equal(nums.OrderByDescending(Function(d) d).ToList(), nums)
        ' a search on the same column turns the list back to ascending before scanning
        Ctl(f, "NumericUpDownSearchNumber").Value = 1
        Assert.Equal(enumSortDirection.Ascending, l.SortDirection)
        ' A search value of 1 selects the first row.
        Assert.Same(l.Items(0), Selected(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sort_ComparesByColumnType()
        Dim f = OpenForm()
        Dim l = Lst(f)
        l.Items.Clear()
        ' Cells are separated by semicolons. Column 1 sorts as numbers (9, 10, 100), where text
        ' order would put "10" first. Column 2 sorts as dates (11/30/2019, 12/01/2019,
        ' 01/02/2020), giving c, b, A, even though "01/02/2020" comes first as text.
        l.Items.Add(New dbiNodeItem("b;10;12/01/2019"))
        l.Items.Add(New dbiNodeItem("A;9;01/02/2020"))
        l.Items.Add(New dbiNodeItem("c;100;11/30/2019"))
        l.Sort(1)
        Assert.Equal({"9", "10", "100"}, Cells(f, 1).ToArray())
        l.Sort(0)
        Assert.Equal({"A", "b", "c"}, Cells(f, 0).ToArray())
        l.Sort(2)
        Assert.Equal({"c", "b", "A"}, Cells(f, 0).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = OpenForm()
        ' The exit button closes the form.
        Ctl(f, "ButtonExit").PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
