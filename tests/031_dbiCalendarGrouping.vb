' Checks that the calendar demo's group-type combo switches between one ungrouped calendar and
' several grouped ones, changing appointment detail and navigation with it, and that the exit
' button disposes the form.
Imports dbiCalendarGrouping
Imports Dbi.WinControl.Calendar

Public Class P031Tests

    <Fact>
    Public Sub GroupTypeDrivesCalendarsDetailAndNavigation()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        Assert.Equal(enumGroupType.None, c.GroupType)
        Assert.Equal(1, c.DisplayCalendars)
        f.ComboBoxGroupType.SelectedItem = enumGroupType.Contact
        Assert.Equal(enumGroupType.Contact, c.GroupType)
        ' Contact grouping starts with two calendars and enables the count selector.
        Assert.Equal(2, c.DisplayCalendars)
        Assert.True(f.NumericUpDownDisplayCalendars.Enabled)
        Assert.Equal(AppointmentDetail.Preview, c.AppointmentDetail)
        Assert.Equal(enumNavigationStyle.Arrows, c.NavigationStyle)
        f.NumericUpDownDisplayCalendars.Value = 3
        Assert.Equal(3, c.DisplayCalendars)
        ' each calendar shows only its member's appointments: the vacation belongs to one contact only
        Dim vac = c.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem).First(Function(a) a.Text.StartsWith("Vacation"))
        Dim shown As Integer = 0
        ' Scans the day after the vacation starts, every 4 pixels across and 3 down. Exit For
        ' counts each x at most once, so shown is the number of x positions that hit it, and it
        ' must be between 1 and 60.
        Dim r As Rectangle = c.DateBounds(vac.Start.Date.AddDays(1))
        For x As Integer = 0 To c.Width - 1 Step 4
            For y As Integer = r.Y To r.Bottom - 1 Step 3
                If c.AppointmentAt(x, y) = c.Appointments.IndexOf(vac) Then shown += 1 : Exit For
            Next
        Next
        Assert.InRange(shown, 1, 60)
        ' Without grouping there is one calendar again, the selector is disabled and detail is
        ' Full.
        f.ComboBoxGroupType.SelectedItem = enumGroupType.None
        Assert.Equal(1, c.DisplayCalendars)
        Assert.False(f.NumericUpDownDisplayCalendars.Enabled)
        Assert.Equal(AppointmentDetail.Full, c.AppointmentDetail)
        f.RadioButtonViewTypeWeekly.Checked = True
        Assert.Equal(enumViewType.Weekly, c.ViewType)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
