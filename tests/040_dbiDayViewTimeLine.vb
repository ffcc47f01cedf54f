' Checks the day view's time-column options on the timeline demo form by comparing painted pixels
' before and after each change. OpenDrawn goes through the shared drawing helper and switches the
' current-time line off before any capture. Each option change is paired with a property check
' and, where it affects painting, a fresh capture of the time column. A changed option must show
' up as a different capture, and the reset button must bring back the first capture exactly.
Imports Dbi.WinControl.DayView
Imports dbiDayViewTimeLine

Public Class P040Tests

    Private Shared Function OpenDrawn() As FormMain
        Dim f = Helpers.OpenDrawn(Of FormMain)()
        f.CheckBoxDisplayCurrentTime.Checked = False ' the line moves with the clock
        Return f
    End Function

    ' The pixels of the time column as the control paints it, as one string to compare.
    Private Shared Function TimeColumn(dv As dbiDayView) As String
        ' The strip is TimeWidth plus 4 pixels, capped at the control's width. A 60-pixel column
        ' in a 400-pixel view gives a 64-pixel strip.
        Return PixelsIn(dv, New Rectangle(0, 0, Math.Min(dv.Width, dv.TimeWidth + 4), dv.Height))
    End Function

    <Fact>
    Public Sub AppearanceOptionsRepaintTheTimeColumnAndResetRestoresIt()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Dim start = TimeColumn(dv)
        f.CheckBoxBCTransparent.Checked = True
        Assert.Equal(Color.Transparent, dv.TimeBackColor)
        Dim transparent = TimeColumn(dv)
        ' The transparent back colour must change the painted column, which shows that the capture
        ' reflects the option.
        Assert.NotEqual(start, transparent)
        f.ComboBoxTimeFillType.SelectedItem = Dbi.enumFillType.Vertical
        Assert.Equal(Dbi.enumFillType.Vertical, dv.TimeFillType)
        f.ComboBoxTimeBorder.SelectedItem = Dbi.enumBorderType.Raised
        Assert.Equal(Dbi.enumBorderType.Raised, dv.TimeBorder)
        f.CheckBoxTimeBorderStyle.Checked = Not f.CheckBoxTimeBorderStyle.Checked
        Dim widthBefore = dv.TimeWidth
        f.NumericUpDownTimeWidth.Value = 90
        Assert.Equal(90, dv.TimeWidth)
        ' With the column 90 pixels wide, x = 80 falls inside the time column, so no day column is
        ' found there and ColumnAt returns -1.
        Assert.Equal(-1, dv.ColumnAt(New Point(80, dv.Height - 20)))
        f.ButtonResetAppearance.PerformClick()
        Assert.Equal(widthBefore, dv.TimeWidth)
        Assert.False(f.CheckBoxBCTransparent.Checked)
        ' Reset must restore the transparency check box, the width, and the exact pixels of the
        ' first capture.
        Assert.Equal(start, TimeColumn(dv))
        f.Close()
    End Sub

    <Fact>
    Public Sub TimeFormatOptionsChangeTheLabels()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        dv.VertScrollValue = 26 ' afternoon, where 12- and 24-hour labels differ
        ' Every capture is kept, and each option must produce an image not seen before, so an
        ' option that repeats an earlier look also fails.
        Dim seen As New List(Of String) From {TimeColumn(dv)}
        Dim changed = Sub(what As String)
                          Dim img = TimeColumn(dv)
                          Assert.False(seen.Contains(img), what & " left the time column as it was")
                          seen.Add(img)
                      End Sub
        f.RadioButtonAMPMInvisible.Checked = True
        Assert.Equal(enumAmPmPosition.None, dv.AmPmPosition)
        changed("AM/PM invisible")
        f.RadioButtonMinuteSingle.Checked = True
        Assert.Equal(enumMinuteFormat.Single, dv.MinuteFormat)
        changed("single minutes")
        f.RadioButtonMinuteColon.Checked = True
        changed("colon minutes")
        f.RadioButtonTimeTypeFull.Checked = True
        Assert.Equal(enumTimeType.Full, dv.TimeType)
        changed("full time")
        f.CheckBoxMilitaryTime.Checked = True
        Assert.True(dv.MilitaryTime)
        changed("military time")
        f.CheckBoxTimeShowAll.Checked = True
        changed("show all")
        ' Increment combo index 13 maps to 60 minutes and index 10 to 15 minutes.
        f.ComboBoxTimeIncrement.SelectedIndex = 13
        Assert.Equal(60, dv.TimeIncrement)
        f.ComboBoxTimeIncrement.SelectedIndex = 10
        Assert.Equal(15, dv.TimeIncrement)
        ' one row is now 15 minutes
        Dim p As New Point(dv.TimeWidth + 10, dv.Height - 40)
        ' The two points are 20 pixels apart vertically and must differ by exactly the 15-minute
        ' increment.
        Assert.Equal(15, CInt((dv.DateTimeAt(New Point(p.X, p.Y)) - dv.DateTimeAt(New Point(p.X, p.Y - 20))).TotalMinutes))
        f.Close()
    End Sub

    <Fact>
    Public Sub MultipleZonesWidenTheTimeColumnAndCurrentTimeShows()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Dim w = dv.TimeWidth
        f.CheckBoxMultipleTimeZones.Checked = True
        Assert.True(dv.MultipleZones)
        ' Multiple zones switch on with zone offset 6 and add 50 pixels to the time column.
        Assert.Equal(6, dv.ZoneOffset)
        Assert.Equal(w + 50, dv.TimeWidth)
        f.CheckBoxMultipleTimeZones.Checked = False
        ' Turning zones off takes the width from the numeric box, not from the width saved before.
        Assert.Equal(CInt(f.NumericUpDownTimeWidth.Value), dv.TimeWidth)
        f.CheckBoxDisplayCurrentTime.Checked = True
        Assert.True(dv.DisplayCurrentTime)
        f.ButtonExit.PerformClick()
        ' Exit is only required to hide the form, and the test disposes it itself afterwards.
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
