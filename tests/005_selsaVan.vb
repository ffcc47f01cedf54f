' Tests of the van schedule form, which lists DbiDayView1's date columns in a list box and bolds
' them on MonthCalendar1. Buttons add, remove or clear columns, and each change must reach the
' control, the list and the calendar. The first shown column is found through the control's
' DateTimeAt hit test rather than its properties.
Imports Dbi.WinControl.DayView
Imports selsaVan

Public Class P005Tests

    Private Shared Function Monday() As Date
        Dim d = Today
        ' Steps back one day at a time; when Today is a Monday, it is returned unchanged.
        While d.DayOfWeek <> DayOfWeek.Monday : d = d.AddDays(-1) : End While
        Return d
    End Function

    ' The date of the first shown column, from the control's own hit test.
    Private Shared Function FirstColumnDate(dv As dbiDayView) As Date
        ' x = TimeWidth + 5 is just right of the time column, and 30 pixels above the bottom stays
        ' inside the grid. The point therefore falls in the first shown column.
        Return dv.DateTimeAt(New Point(dv.TimeWidth + 5, dv.Height - 30)).Date
    End Function

    <Fact>
    Public Sub FirstDrawListsAndBoldsTenWeekdayColumns()
        Dim f = OpenDrawn(Of FormMain)()
        ' Ten columns are two working weeks: indexes 0 to 4 run from this Monday to Friday, and
        ' index 5 is next Monday.
        Assert.Equal(10, f.DbiDayView1.ColumnTypes.Count)
        Assert.Equal(10, f.ListBoxColumns.Items.Count)
        Assert.Equal(10, f.MonthCalendar1.BoldedDates.Length)
        Assert.Equal(10, f.DbiDayView1.DisplayColumns)
        Assert.Equal("Date: " & Monday().ToLongDateString(), f.ListBoxColumns.Items(0))
        Assert.Equal(Monday(), FirstColumnDate(f.DbiDayView1))
        Assert.Equal(Monday().AddDays(7), f.DbiDayView1.ColumnTypes(5).Date)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddColumnsFromCalendarInDateOrderWithoutDuplicates()
        Dim f = OpenDrawn(Of FormMain)()
        Dim m = Monday()
        ' the Saturday and Sunday before, plus the Monday already listed
        f.MonthCalendar1.SelectionStart = m.AddDays(-2)
        f.MonthCalendar1.SelectionEnd = m
        f.ButtonAddColumn.PerformClick()
        Assert.Equal(12, f.DbiDayView1.ColumnTypes.Count)
        Assert.Equal(m.AddDays(-2), f.DbiDayView1.ColumnTypes(0).Date)
        Assert.Equal(m, f.DbiDayView1.ColumnTypes(2).Date)
        Assert.Equal("Date: " & m.AddDays(-2).ToLongDateString(), f.ListBoxColumns.Items(0))
        Assert.Equal(m.AddDays(-2), FirstColumnDate(f.DbiDayView1))
        f.Close()
    End Sub

    <Fact>
    Public Sub RemoveSelectedColumnAndMessageWhenNoneIsSelected()
        Dim f = OpenDrawn(Of FormMain)()
        ' Removing the first column (Monday) leaves 9, moves the first shown column to Tuesday and
        ' unbolds Monday.
        f.ListBoxColumns.SelectedIndex = 0
        f.ButtonRemoveColumn.PerformClick()
        Assert.Equal(9, f.DbiDayView1.ColumnTypes.Count)
        Assert.Equal(9, f.ListBoxColumns.Items.Count)
        Assert.Equal(Monday().AddDays(1), FirstColumnDate(f.DbiDayView1))
        Assert.DoesNotContain(Monday(), f.MonthCalendar1.BoldedDates)
        f.ListBoxColumns.SelectedIndex = -1
        ' With nothing selected, the remove button shows a message window and removes nothing. The
        ' returned function reports whether a window appeared.
        Dim shown = CloseNextWindowSoon()
        f.ButtonRemoveColumn.PerformClick()
        Assert.True(shown())
        Assert.Equal(9, f.DbiDayView1.ColumnTypes.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClearColumnsFallsBackToTheStartDate()
        Dim f = OpenDrawn(Of FormMain)()
        ' With no columns left, the view falls back to three columns starting today.
        f.ButtonClearColumns.PerformClick()
        Assert.Equal(0, f.DbiDayView1.ColumnTypes.Count)
        Assert.Empty(f.MonthCalendar1.BoldedDates)
        Assert.Equal(3, f.DbiDayView1.DisplayColumns)
        Assert.Equal(Today, FirstColumnDate(f.DbiDayView1))
        f.Close()
    End Sub

    <Fact>
    Public Sub TimeGuideBoxesSetTheGuides()
        Dim f = OpenDrawn(Of FormMain)()
        ' Both boxes are unticked first, so the later True checks reflect turning them back on.
        f.CheckBoxTimeGuideOnMove.Checked = False
        f.CheckBoxTimeGuideOnSelect.Checked = False
        Assert.False(f.DbiDayView1.TimeGuideOnMove)
        Assert.False(f.DbiDayView1.TimeGuideOnSelect)
        f.CheckBoxTimeGuideOnMove.Checked = True
        f.CheckBoxTimeGuideOnSelect.Checked = True
        Assert.True(f.DbiDayView1.TimeGuideOnMove)
        Assert.True(f.DbiDayView1.TimeGuideOnSelect)
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
