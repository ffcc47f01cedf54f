' Checks the drop-date demo form: a date field and a time field whose display is set by the form's
' combos, check boxes and buttons, an hour list that opens in place of the time field's drop-down,
' and a property grid that follows focus. Each test opens a fresh form, changes one control and
' reads the fields' Text or Date. Expected strings use US-style formats such as "Mar 5, 2024" and
' "01:05 PM".
Imports System.Globalization
Imports dbiDropDateGeneral
Imports Dbi.WinControl.DropDate

Public Class P032Tests

    <Fact>
    Public Sub LoadFillsBothFields()
        Dim f = Open(Of FormMain)()
        Assert.Equal(Date.Today, f.DbiDropDateGetDate.Date)
        ' InvariantCulture keeps the expected long date independent of the machine's culture.
        Assert.Equal(Date.Today.ToString("dddd, MMMM d, yyyy", CultureInfo.InvariantCulture), f.DbiDropDateGetDate.Text)
        ' Only the suffix is checked, because the field shows the current time.
        Assert.EndsWith(If(Date.Now.Hour < 12, "AM", "PM"), f.DbiDropDateGetTime.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TimeFormatTypeIsRefusedWithItsMessage()
        Dim f = Open(Of FormMain)()
        Dim seen As New List(Of String)
        ' Set up before the combo change so the refusal message does not wait for a click. seen
        ' must end with exactly one entry.
        AcceptNextDialog(f, seen)
        f.ComboBoxFormatType.SelectedItem = enumFormatType.ftTime
        Assert.Single(seen)
        ' The field keeps ftDate, and the combo is set back to it.
        Assert.Equal(enumFormatType.ftDate, f.DbiDropDateGetDate.FormatType)
        Assert.Equal(enumFormatType.ftDate, f.ComboBoxFormatType.SelectedItem)
        f.Close()
    End Sub

    <Fact>
    Public Sub MonthFormatAndDaysReformatTheDate()
        Dim f = Open(Of FormMain)()
        f.DbiDropDateGetDate.Date = New Date(2024, 3, 5)
        f.ComboBoxMonthFormat.SelectedItem = enumMonthFormat.mfAbbreviatedMonth
        f.CheckBoxIncludeDays.Checked = False
        ' Without days, the abbreviated month gives "Mar 5, 2024" and the numeric month gives
        ' "03/05/2024". 5 March 2024 is a Tuesday, which the day name shows.
        Assert.Equal("Mar 5, 2024", f.DbiDropDateGetDate.Text)
        f.ComboBoxMonthFormat.SelectedItem = enumMonthFormat.mfNumericMonth
        Assert.Equal("03/05/2024", f.DbiDropDateGetDate.Text)
        f.CheckBoxIncludeDays.Checked = True
        Assert.StartsWith("Tuesday, ", f.DbiDropDateGetDate.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub DropAndSpinButtonsShowAndWork()
        Dim f = Open(Of FormMain)()
        f.CheckBoxDateDropDown.Checked = False
        f.CheckBoxDateSpin.Checked = False
        ' Or combines both flags, so either button still showing fails.
        Assert.False(f.DbiDropDateGetDate.DropVisible Or f.DbiDropDateGetDate.SpinVisible)
        f.CheckBoxTimeSpin.Checked = False
        Assert.False(f.DbiDropDateGetTime.SpinVisible)
        f.CheckBoxDateDropDown.Checked = True
        f.CheckBoxDateSpin.Checked = True
        ' The date starts at today from load, so one step forward gives tomorrow.
        f.DbiDropDateGetDate.Spin(1)
        Assert.Equal(Date.Today.AddDays(1), f.DbiDropDateGetDate.Date)
        f.DbiDropDateGetDate.PerformDrop()
        Assert.True(f.DbiDropDateGetDate.IsDropped)
        f.Close()
    End Sub

    <Fact>
    Public Sub TimeFieldSecondsAmPmAndMilitary()
        Dim f = Open(Of FormMain)()
        ' 13:05:09 first shows as 12-hour time with a suffix and no seconds. The boxes then add
        ' seconds, drop the suffix while keeping "01", and finally switch to "13:05:09".
        f.DbiDropDateGetTime.Date = Date.Today.AddHours(13).AddMinutes(5).AddSeconds(9)
        Assert.Equal("01:05 PM", f.DbiDropDateGetTime.Text)
        f.CheckBoxIncludeSeconds.Checked = True
        Assert.Equal("01:05:09 PM", f.DbiDropDateGetTime.Text)
        f.CheckBoxIncludeAMPM.Checked = False
        Assert.Equal("01:05:09", f.DbiDropDateGetTime.Text)
        f.CheckBoxMilitaryTime.Checked = True
        Assert.Equal("13:05:09", f.DbiDropDateGetTime.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub HourListOpensThroughClickDropAndSetsTheTime()
        Dim f = Open(Of FormMain)()
        Assert.False(f.ListBoxHoursInDay.Visible)
        ' Dropping the time field shows the form's hour list, while the field's own drop-down
        ' stays closed.
        f.DbiDropDateGetTime.PerformDrop()
        Assert.True(f.ListBoxHoursInDay.Visible)
        Assert.False(f.DbiDropDateGetTime.IsDropped)
        ' The list index equals the hour, minutes become zero, and the list hides once a pick is
        ' made.
        f.ListBoxHoursInDay.SelectedIndex = 13
        Assert.False(f.ListBoxHoursInDay.Visible)
        Assert.Equal(13, f.DbiDropDateGetTime.Date.Hour)
        Assert.Equal(0, f.DbiDropDateGetTime.Date.Minute)
        Assert.Equal("01:00 PM", f.DbiDropDateGetTime.Text)
        ' the same hour can be picked again
        f.DbiDropDateGetTime.PerformDrop()
        ' A repeat pick of the same hour must close the list again.
        f.ListBoxHoursInDay.SelectedIndex = 13
        Assert.False(f.ListBoxHoursInDay.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClearButtonsEmptyEitherField()
        Dim f = Open(Of FormMain)()
        f.ButtonSetDateNothing.PerformClick()
        Assert.Equal("", f.DbiDropDateGetDate.Text)
        ' An emptied date reads back as Date.MinValue.
        Assert.Equal(Date.MinValue, f.DbiDropDateGetDate.Date)
        f.ButtonSetTimeToNothing.PerformClick()
        Assert.Equal("", f.DbiDropDateGetTime.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridFollowsTheFocusedField()
        Dim f = Open(Of FormMain)()
        ' Activation and DoEvents let the focus events run, and those events change the grid's
        ' selected object.
        f.Activate()
        f.DbiDropDateGetTime.Select()
        Application.DoEvents()
        Assert.Same(f.DbiDropDateGetTime, f.PropertyGrid1.SelectedObject)
        f.DbiDropDateGetDate.Select()
        Application.DoEvents()
        Assert.Same(f.DbiDropDateGetDate, f.PropertyGrid1.SelectedObject)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedTextSetsTheValue()
        Dim f = Open(Of FormMain)()
        ' "07/04/2025" is read month first, giving 4 July, and lower-case "11:00 pm" gives hour
        ' 23.
        f.DbiDropDateGetDate.Text = "07/04/2025"
        Assert.Equal(New Date(2025, 7, 4), f.DbiDropDateGetDate.Date)
        f.DbiDropDateGetTime.Text = "11:00 pm"
        Assert.Equal(23, f.DbiDropDateGetTime.Date.Hour)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
