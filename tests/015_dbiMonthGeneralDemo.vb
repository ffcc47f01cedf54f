Imports Tests.P015Mouse
Imports System.Reflection
Imports dbiMonthGeneralDemo
Imports Dbi.WinControl.Month

Friend NotInheritable Class P015Mouse
    Public Shared Sub Mouse(ByVal c As Control, ByVal kind As String, ByVal p As Point, Optional ByVal b As MouseButtons = MouseButtons.Left, Optional ByVal clicks As Integer = 1)
        GetType(Control).GetMethod("OnMouse" & kind, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New MouseEventArgs(b, clicks, p.X, p.Y, 0)})
    End Sub
    ''' <summary>A point in the date's header strip (above its appointments).</summary>
    Public Shared Function DatePoint(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date) As Point
        Dim r As Rectangle = c.DateBounds(d)
        Return New Point(r.X + r.Width \ 2, r.Y + 4)
    End Function
    Public Shared Sub ClickDate(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date, Optional ByVal b As MouseButtons = MouseButtons.Left)
        Mouse(c, "Down", DatePoint(c, d), b) : Mouse(c, "Up", DatePoint(c, d), b)
    End Sub
    Public Shared Sub DragDates(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d1 As Date, ByVal d2 As Date)
        Mouse(c, "Down", DatePoint(c, d1)) : Mouse(c, "Move", DatePoint(c, d2)) : Mouse(c, "Up", DatePoint(c, d2))
    End Sub
    ''' <summary>The point of the first appointment drawn in the date's cell.</summary>
    Public Shared Function ApptPoint(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date) As Point
        Dim r As Rectangle = c.DateBounds(d)
        For y As Integer = r.Y To r.Bottom - 1
            If c.AppointmentAt(r.X + 10, y) >= 0 Then Return New Point(r.X + 10, y + 2)
        Next
        Return Point.Empty
    End Function
    Public Shared Function ArrowPoint(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date) As Point
        Dim r As Rectangle = c.DateBounds(d)
        Return New Point(r.Right - 7, r.Bottom - 7)
    End Function
    ''' <summary>Closes every modal window but the main form while the code waits (MessageBox and the like).</summary>
    Public Shared Function DismissDialogs(ByVal main As Form) As Timer
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f IsNot main AndAlso f.Modal Then f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
    Public Shared Sub Pump(ByVal ms As Integer)
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents() : Threading.Thread.Sleep(10)
        End While
    End Sub
End Class

Public Class P015Tests

    Private Shared ReadOnly First As Date = Date.Today.AddDays(1 - Date.Today.Day)

    <Fact>
    Public Shared Sub SampleAppointmentsAndTooltips()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        Assert.Equal(13, c.Appointments.Count)
        Assert.Equal(enumControlStyle.Office2003, c.ControlStyle)
        Assert.Equal(AppointmentDetail.Title, c.AppointmentDetail)
        Dim d As Date = First.AddDays(6)
        Mouse(c, "Down", ApptPoint(c, d))
        Assert.Equal(c.Appointments(0).Text, f.ToolTipAppointmentInfo.ToolTipTitle)
        Mouse(c, "Down", ArrowPoint(c, d))
        Assert.Equal("All appointments for " & d.ToLongDateString, f.ToolTipArrowClick.ToolTipTitle)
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
        Assert.Equal(Rectangle.Empty, c.DateBounds(First.AddDays(-1)))
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Standard
        Assert.True(f.CheckBoxTrailingDates.Checked)
        Assert.True(c.TrailingDates)
        f.CheckBoxDisableWeekends.Checked = True
        Dim sat As Date = First.AddDays((6 - CInt(First.DayOfWeek) + 7) Mod 7)
        ClickDate(c, sat)
        Assert.DoesNotContain(sat, c.SelectedDates)
        f.CheckBoxWeekSummary.Checked = False
        Assert.Equal(enumWeekNumberAlignment.Hide, c.WeekNumbersAlign)
        Assert.False(f.CheckBoxSelectWeek.Enabled)
        f.CheckBoxWeekSummary.Checked = True
        Assert.Equal(enumWeekNumberAlignment.Left, c.WeekNumbersAlign)
        f.ComboBoxFirstDayOfWeek.SelectedItem = DayOfWeek.Monday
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
        Assert.Equal(1, c.SelectedDates.Count)
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.None
        Assert.False(f.ButtonAddAppointment.Enabled)
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Multiple
        Dim r As Rectangle = c.DateBounds(First.AddDays(14))
        Mouse(c, "Down", New Point(5, r.Y + 10))
        Assert.Equal(7, c.SelectedDates.Count)
        f.CheckBoxSelectWeek.Checked = False
        f.NumericUpDownMaxSelected.Value = 3
        Dim t = DismissDialogs(f)
        DragDates(c, First.AddDays(7), First.AddDays(12))
        Pump(1500)
        t.Stop()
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
        Assert.Equal(First.AddDays(20).Date, c.Appointments(n).Start.Date)
        Assert.Equal(First.AddDays(22).Date, c.Appointments(n).End.Date)
        c.SelectDates(New DateTimeCollection From {First.AddDays(1), First.AddDays(3)})
        f.ButtonAddAppointment.PerformClick()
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
