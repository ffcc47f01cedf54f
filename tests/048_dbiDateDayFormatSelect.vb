' Exercises the date-selection demo form by driving its DbiDate1 calendar and input controls and
' then checking the control's state. Each test opens a new FormMain through Helpers.Open and
' closes it at the end. Every date is built from Day1, so the expected dates move with the month
' the tests run in. Where a click would go over the maximum selection, the test arms
' AcceptNextDialog before that click. It then polls with WaitFor, because the message is answered
' from a timer tick and not at once.
Imports dbiDateDayFormatSelect
Imports Dbi.WinControl.Date

Public Class P048Tests

    ''' <summary>
    ''' Ctl looks up a property first and then a field with this exact name, public or not, on the
    ''' form.
    ''' </summary>
    Private Shared Function DayFormatsGroup(ByVal f As FormMain) As GroupBox
        Return Ctl(Of GroupBox)(f, "GroupBoxDayFormats")
    End Function

    ''' <summary>
    ''' Pumps messages between checks so that the timer AcceptNextDialog started can fire. It gives
    ''' up silently after about 5 seconds, so a condition that never holds is reported only by the
    ''' assertion that follows.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim t = Date.Now
        Do Until cond() OrElse (Date.Now - t).TotalSeconds > 5
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Goes back Today.Day - 1 days. On the 17th, AddDays(1 - 17) lands on the 1st. It is shared
    ''' and read-only, so it is computed once per test run.
    ''' </summary>
    Private Shared ReadOnly Day1 As Date = Date.Today.AddDays(1 - Date.Today.Day)

    <Fact>
    Public Sub SelectModeSetsModeAndMaximumInput()
        Dim f = Open(Of FormMain)()
        Assert.Equal(Dbi.enumSelectedMode.Multiple, f.DbiDate1.SelectedMode)
        ' Choosing Single must both switch the control and disable the maximum input, because that
        ' input only has meaning for multiple selection.
        f.ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Single
        Assert.Equal(Dbi.enumSelectedMode.Single, f.DbiDate1.SelectedMode)
        Assert.False(f.NumericUpDownMaxSelected.Enabled)
        f.DbiDate1.ClickDate(Day1)
        ' In single mode, holding Control does not add a date: the second click replaces the
        ' first, which leaves only day 3 (Day1 + 2).
        f.DbiDate1.ClickDate(Day1.AddDays(2), Keys.Control)
        Assert.Equal({Day1.AddDays(2)}, f.DbiDate1.SelectedDates.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub ShiftAndCtrlClicksListTheDatesAscending()
        Dim f = Open(Of FormMain)()
        f.DbiDate1.ClickDate(Day1.AddDays(5))
        ' Shift extends from the last click (day 6) back to day 4, which fills the days between
        ' them.
        f.DbiDate1.ClickDate(Day1.AddDays(3), Keys.Shift)
        f.DbiDate1.ClickDate(Day1.AddDays(9), Keys.Control)
        ' The dates came in click order 6, 4, 10, but the list is expected in ascending order: 4,
        ' 5, 6, 10.
        Assert.Equal({Day1.AddDays(3), Day1.AddDays(4), Day1.AddDays(5), Day1.AddDays(9)}, f.DbiDate1.SelectedDates.ToArray())
        Assert.Equal(4, f.ListBoxSelectedDates.Items.Count)
        Assert.Equal(Day1.AddDays(3).ToLongDateString(), f.ListBoxSelectedDates.Items(0))
        Assert.True(DayFormatsGroup(f).Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub OneOverTheMaximumDropsTheLastClickedDate()
        Dim f = Open(Of FormMain)()
        ' With a maximum of 3, the Shift range from day 2 to day 4 just fits. The Control click on
        ' day 11 would make four dates, one too many.
        f.NumericUpDownMaxSelected.Value = 3
        f.DbiDate1.ClickDate(Day1.AddDays(1))
        f.DbiDate1.ClickDate(Day1.AddDays(3), Keys.Shift)
        ' Arms the OK press before the click that brings up the over-limit message.
        AcceptNextDialog(f)
        f.DbiDate1.ClickDate(Day1.AddDays(10), Keys.Control)
        WaitFor(Function() f.DbiDate1.SelectedDates.Count = 3)
        Assert.Equal({Day1.AddDays(1), Day1.AddDays(2), Day1.AddDays(3)}, f.DbiDate1.SelectedDates.ToArray())
        Assert.Equal(3, f.ListBoxSelectedDates.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ARangeOverTheMaximumIsTrimmedFromTheFarEnd()
        Dim f = Open(Of FormMain)()
        f.NumericUpDownMaxSelected.Value = 3
        f.DbiDate1.ClickDate(Day1.AddDays(1))
        AcceptNextDialog(f)
        ' The Shift range from day 2 to day 8 is seven dates, four over the maximum. The far end
        ' is cut, which keeps days 2 to 4.
        f.DbiDate1.ClickDate(Day1.AddDays(7), Keys.Shift)
        WaitFor(Function() f.DbiDate1.SelectedDates.Count = 3)
        Assert.Equal({Day1.AddDays(1), Day1.AddDays(2), Day1.AddDays(3)}, f.DbiDate1.SelectedDates.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub CalendarWidthAndHeightSetDimensionAndSize()
        Dim f = Open(Of FormMain)()
        f.NumericUpDownCalendarWidth.Value = 2
        f.NumericUpDownCalendarHeight.Value = 1
        Assert.Equal(New Size(2, 1), f.DbiDate1.CalendarDimension)
        ' The width scales with the column count, so two columns give 378 by 152. The location is
        ' expected at (175, 309).
        Assert.Equal(New Size(2 * 189, 152), f.DbiDate1.Size)
        Assert.Equal(New Point(15 + 2 * 80, 114 + 3 * 65), f.DbiDate1.Location)
        f.Close()
    End Sub

    <Fact>
    Public Sub WeekHeaderOffOnAndUserDrawn()
        Dim f = Open(Of FormMain)()
        Dim drawn As Integer = 0, paintText As Boolean = True
        ' The handler ANDs e.PaintText over every call, so a single call with PaintText False is
        ' enough to make the later assertion pass.
        AddHandler f.DbiDate1.UserDrawnWeekSummary, Sub(s, e)
                                                        drawn += 1
                                                        paintText = paintText And e.PaintText
                                                    End Sub
        f.RadioButtonWeekHeaderOff.Checked = True
        Assert.Equal(enumWeekNumbersPosition.None, f.DbiDate1.WeekNumbers)
        f.RadioButtonWeekHeaderUserDrawn.Checked = True
        Assert.Equal(enumWeekNumbersPosition.Header, f.DbiDate1.WeekNumbers)
        ' Refresh paints synchronously, so the handler has already run when the counts are
        ' checked.
        f.DbiDate1.Refresh()
        Assert.True(drawn > 0)
        Assert.False(paintText)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddToDayFormatsFormatsTheSelectionAndClearRemovesAll()
        Dim f = Open(Of FormMain)()
        Assert.Equal(3, f.DbiDate1.DayFormats.Count)
        ' The 21st of the month two months ahead, which leaves room after it for the +12 days used
        ' below.
        Dim a = Day1.AddMonths(2).AddDays(20)
        f.DbiDate1.ClickDate(a)
        f.DbiDate1.ClickDate(a.AddDays(2), Keys.Shift)
        ' A contiguous range from a to a+2 becomes one format (3 becomes 4). The selection is
        ' cleared and Date moves to the day after the range.
        f.ButtonAddToDayFormats.PerformClick()
        Assert.Equal(4, f.DbiDate1.DayFormats.Count)
        Assert.NotNull(f.DbiDate1.DayFormatOf(a.AddDays(1)))
        Assert.Equal(0, f.DbiDate1.SelectedDates.Count)
        Assert.Equal(a.AddDays(3), f.DbiDate1.Date)
        f.DbiDate1.ClickDate(a.AddDays(10))
        f.DbiDate1.ClickDate(a.AddDays(12), Keys.Control)
        ' Two dates with a gap give two formats (4 becomes 6), and the gap day a+11 stays
        ' unformatted.
        f.ButtonAddToDayFormats.PerformClick()
        Assert.Equal(6, f.DbiDate1.DayFormats.Count)
        Assert.Null(f.DbiDate1.DayFormatOf(a.AddDays(11)))
        f.ButtonClearDayFormats.PerformClick()
        Assert.Equal(0, f.DbiDate1.DayFormats.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DisabledDayFormatIsPaintedAndItsDatesAreNotSelected()
        Dim f = Open(Of FormMain)()
        ' The sum runs month by month. From the 1st of June it gives the 8th of July, then the 8th
        ' of December, then the 15th of December. The day after that date is expected to lie in a
        ' disabled format.
        Dim second = Day1.AddMonths(1).AddDays(7).AddMonths(5).AddDays(7)
        Assert.False(CBool(f.DbiDate1.DayFormatOf(second.AddDays(1)).Enabled))
        f.DbiDate1.ClickDate(Day1.AddDays(3))
        ' A click on a disabled date leaves both the selection and Date where the previous click
        ' put them.
        f.DbiDate1.ClickDate(second.AddDays(1))
        Assert.Equal({Day1.AddDays(3)}, f.DbiDate1.SelectedDates.ToArray())
        Assert.Equal(Day1.AddDays(3), f.DbiDate1.Date)
        f.DbiDate1.ClickDate(Day1.AddMonths(1).AddDays(8))
        Assert.Equal({Day1.AddMonths(1).AddDays(8)}, f.DbiDate1.SelectedDates.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyInspectorAndExit()
        Dim f = Open(Of FormMain)()
        f.PropertyGrid1.Visible = False
        ' The handler is private, so it is fetched by reflection and invoked with a LinkLabel.Link
        ' of Nothing.
        Dim m = GetType(FormMain).GetMethod("LinkLabelShowPropertyInspector_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(f, {f.LinkLabelShowPropertyInspector, New LinkLabelLinkClickedEventArgs(Nothing)})
        Assert.True(f.PropertyGrid1.Visible)
        Assert.Same(f.DbiDate1, f.PropertyGrid1.SelectedObject)
        f.ButtonExit.PerformClick()
        ' The form passes if it is either disposed or just hidden after Exit.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
