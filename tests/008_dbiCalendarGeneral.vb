' Drives the dbiCalendarGeneral demo form through its own controls and simulated mouse input, then
' checks that each setting or click reaches DbiCalendar1, the form's tooltips or its add button.
' Each test opens a fresh FormMain, works on it and closes it, so no test relies on state left by
' another. Dates are offsets from the shared First field, which keeps every assertion inside the
' calendar's opening month whatever day the tests run.
Imports dbiCalendarGeneral
Imports Dbi.WinControl.Calendar

Public Class P008Tests

    ''' <summary>
    ''' First is the first day of the current month: on the 17th, Today.AddDays(1 - 17) steps back
    ''' 16 days to the 1st, with no time part because Today has none. As a Shared ReadOnly field it
    ''' is computed once, when the class is first used.
    ''' </summary>
    Private Shared ReadOnly First As Date = Date.Today.AddDays(1 - Date.Today.Day)

    <Fact>
    Public Shared Sub SampleMonthIsLoadedOnFirstDraw()
        Dim f = Open(Of FormMain)()
        Assert.Equal(First, f.DbiCalendar1.DateStart)
        ' The last day of the month is the first of the next month minus one day, so the month's
        ' length never has to be worked out.
        Assert.Equal(First.AddMonths(1).AddDays(-1), f.DbiCalendar1.DateEnd)
        ' Only a lower bound is checked, so more sample appointments still pass.
        Assert.True(f.DbiCalendar1.Appointments.Count >= 10)
        Assert.Equal(Dbi.enumSelectedMode.Multiple, f.DbiCalendar1.SelectedMode)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub AppointmentAndArrowClicksFillTheTooltips()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        ' The date of the first appointment is used so that the click point lands on an
        ' appointment that is actually drawn.
        Dim d As Date = c.Appointments(0).Start.Date
        Mouse(c, "Down", ApptPoint(c, d))
        Assert.Equal(c.Appointments(0).Text, f.ToolTipAppointmentInfo.ToolTipTitle)
        Mouse(c, "Down", ArrowPoint(c, d))
        ' The expected title is built from ToLongDateString, so it follows the current culture
        ' just as the form's own text does.
        Assert.Equal("All appointments for " & d.ToLongDateString, f.ToolTipArrowClick.ToolTipTitle)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub PresentationControlsReachTheCalendar()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        f.DateTimePickerStartDate.Value = First.AddDays(2)
        Assert.Equal(First.AddDays(2), c.DateStart)
        f.DateTimePickerEndDate.Value = First.AddDays(1)  ' before the start: start moves back 28 days
        ' Per the note above, an end before the start pulls the start back 28 days: First + 1 - 28
        ' is First - 27.
        Assert.Equal(First.AddDays(1 - 28), c.DateStart)
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Office2003
        Assert.Equal(enumControlStyle.Office2003, c.ControlStyle)
        f.RadioButtonViewTypeWeekly.Checked = True
        Assert.Equal(enumViewType.Weekly, c.ViewType)
        ' Choosing the weekly view also changes DateFormat and disables the date-rows spinner.
        Assert.Equal("d M n/Y", c.DateFormat)
        Assert.False(f.NumericUpDownDateRows.Enabled)
        ' The test returns to the monthly view before it sets the number of date rows.
        f.RadioButtonViewTypeMonthly.Checked = True
        f.NumericUpDownDateRows.Value = 3
        Assert.Equal(3, c.DateRows)
        f.CheckBoxWeekSummary.Checked = False
        Assert.False(c.WeekSummary)
        Assert.False(f.CheckBoxSelectWeek.Enabled)
        f.ComboBoxAppointmentDetail.SelectedItem = AppointmentDetail.Preview
        Assert.Equal(AppointmentDetail.Preview, c.AppointmentDetail)
        f.ComboBoxFirstDayOfWeek.SelectedItem = DayOfWeek.Monday
        Assert.Equal(DayOfWeek.Monday, c.FirstDayOfWeek)
        ' Pending messages are processed so the new first day of the week has taken effect before
        ' DateBounds is read.
        Application.DoEvents()
        ' (DayOfWeek + 6) Mod 7 counts the days since Monday. For a Wednesday (3) that is 9 Mod 7
        ' = 2, so mon is two days earlier. For a Sunday (0) it is 6.
        Dim mon As Date = c.DateStart.AddDays(-((CInt(c.DateStart.DayOfWeek) + 6) Mod 7))
        ' Monday and the Sunday six days later share a row, and the next Monday sits lower, which
        ' shows that rows now run Monday to Sunday.
        Assert.Equal(c.DateBounds(mon).Y, c.DateBounds(mon.AddDays(6)).Y)
        Assert.True(c.DateBounds(mon.AddDays(7)).Y > c.DateBounds(mon).Y)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub SelectModesSetTheButtonAndTheClicks()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Single
        Assert.Equal("Add Appointment to Selected Day", f.ButtonAddAppointment.Text)
        Assert.False(f.NumericUpDownMaxSelected.Enabled)
        DragDates(c, First.AddDays(3), First.AddDays(5))
        ' In single mode a drag across three days leaves only one date selected.
        Assert.Equal(1, c.SelectedDates.Count)
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.NoSelection
        ' NoSelection disables the add button, and a click then selects nothing.
        Assert.False(f.ButtonAddAppointment.Enabled)
        ClickDate(c, First.AddDays(3))
        Assert.Equal(0, c.SelectedDates.Count)
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Multiple
        Assert.Equal("Add Appointment to Selected Day(s)", f.ButtonAddAppointment.Text)
        DragDates(c, First.AddDays(3), First.AddDays(5))
        ' In Multiple mode the dragged range is selected in full and in date order.
        Assert.Equal(New Date() {First.AddDays(3), First.AddDays(4), First.AddDays(5)}, c.SelectedDates.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub SelectionOverTheMaximumIsTrimmed()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        f.CheckBoxSelectWeek.Checked = False
        f.NumericUpDownMaxSelected.Value = 3
        ' DismissDialogs returns something with a Stop method. The note on the next line says a
        ' warning appears, so this keeps that warning from blocking the test until Stop is called.
        Dim t = DismissDialogs(f)
        DragDates(c, First.AddDays(7), First.AddDays(12))   ' six dates: warning, then the timer trims
        ' The wait gives the timer that trims the selection time to run.
        Wait(1500)
        t.Stop()
        ' Six dates are dragged with a maximum of 3, and the first three of the drag are kept
        ' (days 8 to 10 of the month).
        Assert.Equal(New Date() {First.AddDays(7), First.AddDays(8), First.AddDays(9)}, c.SelectedDates.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub WeekSummaryClickSelectsTheWeek()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        Dim r As Rectangle = c.DateBounds(First.AddDays(14))
        ' X = 5 lies in the left week-summary margin, and Y is 10 pixels into the row that holds
        ' the 15th. The click selects that whole week, starting on Sunday.
        Mouse(c, "Down", New Point(5, r.Y + 10))
        Assert.Equal(7, c.SelectedDates.Count)
        Assert.Equal(DayOfWeek.Sunday, c.SelectedDates(0).DayOfWeek)
        Assert.Contains(First.AddDays(14), c.SelectedDates)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub AddAppointmentSpansConsecutiveDaysAndSplitsGaps()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        Dim n As Integer = c.Appointments.Count
        DragDates(c, First.AddDays(20), First.AddDays(22))
        f.ButtonAddAppointment.PerformClick()
        Assert.Equal(n + 1, c.Appointments.Count)
        ' A run of consecutive days becomes one appointment, from 08:00 on the first day to 17:00
        ' on the last.
        Assert.Equal(First.AddDays(20).AddHours(8), c.Appointments(n).Start)
        Assert.Equal(First.AddDays(22).AddHours(17), c.Appointments(n).End)
        ' The 2nd and 4th are not consecutive, so two appointments are added (n + 3 in all), and
        ' the later one starts on the 4th at 08:00.
        Dim gap As New DateTimeCollection From {First.AddDays(1), First.AddDays(3)}
        c.SelectDates(gap)
        f.ButtonAddAppointment.PerformClick()
        Assert.Equal(n + 3, c.Appointments.Count)
        Assert.Equal(First.AddDays(3).AddHours(8), c.Appointments(n + 2).Start)
        ClickDate(c, First.AddDays(5))
        f.ButtonAddAppointment.PerformClick()
        ' A single clicked day gives an appointment that ends at 17:00 on that same day.
        Assert.Equal(First.AddDays(5).AddHours(17), c.Appointments(n + 3).End)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub CloseButtonClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
