' Drives the dbiMonthGeneralDemo form the same way as the calendar demo tests: sample appointments
' and tooltips, presentation settings, selection modes and their limits, and adding appointments.
' Every check is made on DbiMonth1 or on the form's controls. Dates are offsets from First, the
' first day of the current month.
Imports dbiMonthGeneralDemo
Imports Dbi.WinControl.Month

Public Class P015Tests

    Private Shared ReadOnly First As Date = Date.Today.AddDays(1 - Date.Today.Day)

    <Fact>
    Public Shared Sub SampleAppointmentsAndTooltips()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        Assert.Equal(13, c.Appointments.Count)
        Assert.Equal(enumControlStyle.Office2003, c.ControlStyle)
        Assert.Equal(AppointmentDetail.Title, c.AppointmentDetail)
        ' The 7th is used because the first sample appointment is expected on that day, as the
        ' tooltip check below shows.
        Dim d As Date = First.AddDays(6)
        Mouse(c, "Down", ApptPoint(c, d))
        Assert.Equal(c.Appointments(0).Text, f.ToolTipAppointmentInfo.ToolTipTitle)
        Mouse(c, "Down", ArrowPoint(c, d))
        Assert.Equal("All appointments for " & d.ToLongDateString, f.ToolTipArrowClick.ToolTipTitle)
        ' The title is cleared so the next check can show that, once the double-click dialog is
        ' on, a single click no longer sets it.
        f.ToolTipAppointmentInfo.ToolTipTitle = ""
        f.CheckBoxDoubleClickDetail.Checked = True
        Assert.True(c.AppointmentDialog)
        Mouse(c, "Down", ApptPoint(c, d))
        Assert.Equal("", f.ToolTipAppointmentInfo.ToolTipTitle)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub PresentationControlsReachTheMonth()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        f.RadioButtonFullTitle.Checked = True
        Assert.Equal(enumTitleType.FullMonthYear, c.TitleType)
        f.RadioButtonSplitTitle.Checked = True
        Assert.Equal(enumTitleType.SplitMonthYear, c.TitleType)
        f.CheckBoxTrailingDates.Checked = False
        Assert.False(c.TrailingDates)
        ' With trailing dates off, the previous month's last day is not drawn, so its bounds are
        ' empty.
        Assert.Equal(Rectangle.Empty, c.DateBounds(First.AddDays(-1)))
        ' Choosing the Standard style turns trailing dates back on, both on the check box and on
        ' the control.
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Standard
        Assert.True(f.CheckBoxTrailingDates.Checked)
        Assert.True(c.TrailingDates)
        f.CheckBoxDisableWeekends.Checked = True
        ' (6 - DayOfWeek + 7) Mod 7 gives the days to the first Saturday. If the 1st is a Tuesday
        ' (2), that is 11 Mod 7 = 4, which gives the 5th.
        Dim sat As Date = First.AddDays((6 - CInt(First.DayOfWeek) + 7) Mod 7)
        ClickDate(c, sat)
        Assert.DoesNotContain(sat, c.SelectedDates)
        f.CheckBoxWeekSummary.Checked = False
        ' The week-summary box controls the week numbers, hiding them when cleared and putting
        ' them on the left when set.
        Assert.Equal(enumWeekNumberAlignment.Hide, c.WeekNumbersAlign)
        Assert.False(f.CheckBoxSelectWeek.Enabled)
        f.CheckBoxWeekSummary.Checked = True
        Assert.Equal(enumWeekNumberAlignment.Left, c.WeekNumbersAlign)
        ' Repaints reports whether the given change caused the control to repaint.
        Assert.True(Repaints(c, Sub() f.ComboBoxFirstDayOfWeek.SelectedItem = DayOfWeek.Monday))
        Assert.Equal(DayOfWeek.Monday, c.FirstDayOfWeek)
        f.ComboBoxAppointmentDetail.SelectedItem = AppointmentDetail.Full
        Assert.Equal(AppointmentDetail.Full, c.AppointmentDetail)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub SelectModesMaximumAndWeekSelect()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Day
        Assert.Equal("Add Appointment to Selected Day", f.ButtonAddAppointment.Text)
        DragDates(c, First.AddDays(3), First.AddDays(5))
        ' In Day mode a three-day drag leaves one date selected.
        Assert.Equal(1, c.SelectedDates.Count)
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.None
        Assert.False(f.ButtonAddAppointment.Enabled)
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Multiple
        Dim r As Rectangle = c.DateBounds(First.AddDays(14))
        ' A click in the left margin at the height of the 15th selects that whole week.
        Mouse(c, "Down", New Point(5, r.Y + 10))
        Assert.Equal(7, c.SelectedDates.Count)
        f.CheckBoxSelectWeek.Checked = False
        f.NumericUpDownMaxSelected.Value = 3
        Dim t = DismissDialogs(f)
        DragDates(c, First.AddDays(7), First.AddDays(12))
        Wait(1500)
        t.Stop()
        ' Six dragged dates with a maximum of 3 are trimmed to the first three, once the warning
        ' is dismissed and the wait has passed.
        Assert.Equal(New Date() {First.AddDays(7), First.AddDays(8), First.AddDays(9)}, c.SelectedDates.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub AddAppointmentSpansConsecutiveDays()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        Dim n As Integer = c.Appointments.Count
        DragDates(c, First.AddDays(20), First.AddDays(22))
        f.ButtonAddAppointment.PerformClick()
        Assert.Equal(n + 1, c.Appointments.Count)
        ' Only the start and end dates are compared here, not the times.
        Assert.Equal(First.AddDays(20).Date, c.Appointments(n).Start.Date)
        Assert.Equal(First.AddDays(22).Date, c.Appointments(n).End.Date)
        c.SelectDates(New DateTimeCollection From {First.AddDays(1), First.AddDays(3)})
        f.ButtonAddAppointment.PerformClick()
        ' Two days that are not consecutive add two separate appointments.
        Assert.Equal(n + 3, c.Appointments.Count)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub CloseButtonClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
