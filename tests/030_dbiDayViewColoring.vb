' Checks the colouring demo by reading painted pixels. CellColor scrolls a time into view, finds a
' free cell of a column at that time, and samples one pixel of a snapshot. The tests change
' prime-time, all-day and custom-area colours through the form's check boxes, panels, combos and
' buttons, then compare either the control's colour properties or the painted pixel. Reset results
' are fixed RGB values, so any change in them fails these tests.
Imports Dbi.WinControl.DayView
Imports dbiDayViewColoring

Public Class P030Tests

    ' The colour the control paints in the middle of the cell at that time of the column.
    Private Shared Function CellColor(dv As dbiDayView, col As Integer, t As Date) As Color
        ' The value is counted in increments: with a 30-minute increment, 11:00 is minute 660, 660
        ' \ 30 = 22, and minus 2 gives 20. Math.Max turns the -1 that 00:30 would give into 0.
        dv.VertScrollValue = Math.Max(0, CInt(t.TimeOfDay.TotalMinutes) \ dv.TimeIncrement - 2)
        For y As Integer = 0 To dv.Height - 1 Step 2
            For x As Integer = dv.TimeWidth + 2 To dv.Width - 1 Step 3
                Dim p As New Point(x, y)
                ' The point must also have no appointment over it, so the sample is the cell
                ' background.
                If dv.ColumnAt(p) = col AndAlso dv.DateTimeAt(p) = t AndAlso dv.DayViewItemAt(p) = enumDayViewItem.Cell AndAlso dv.AppointmentAt(p) < 0 Then
                    Using bmp = Snapshot(dv)
                        ' The sample is one pixel right of and six below the first matching point,
                        ' which the top-down scan finds near the slot's top.
                        Dim c = bmp.GetPixel(x + 1, y + 6)
                        ' Color.FromArgb with three values sets alpha to 255, so comparisons see
                        ' only RGB and match expected colours built the same way.
                        Return Color.FromArgb(c.R, c.G, c.B)
                    End Using
                End If
            Next
        Next
        ' Reached when no free cell of that column shows the time.
        Throw New Exception("cell not shown")
    End Function

    <Fact>
    Public Sub PrimeAndNonPrimeColoursTransparentAndReset()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim day = dv.Date.Date
        f.CheckBoxTransparentPrimeTimeColor.Checked = True
        Assert.Equal(Color.Transparent, dv.PrimeTimeColor)
        ' The box stays disabled until the reset button runs.
        Assert.False(f.CheckBoxTransparentPrimeTimeColor.Enabled)
        f.CheckBoxTransparentNonPrimeTimeColor.Checked = True
        Assert.Equal(Color.Transparent, dv.NonPrimeColor)
        f.ButtonResetPrimeColors.PerformClick()
        ' After the reset, 11:00 on the next day paints white and 20:00 paints the light blue
        ' shown, so 11:00 is inside prime time and 20:00 is outside.
        Assert.Equal(Color.FromArgb(255, 255, 255), CellColor(dv, 1, day.AddDays(1).AddHours(11)))
        Assert.Equal(Color.FromArgb(230, 237, 247), CellColor(dv, 1, day.AddDays(1).AddHours(20)))
        Assert.True(f.CheckBoxTransparentPrimeTimeColor.Enabled)
        ' the Transparent box unchecked from code writes the swatch colour back
        f.PanelPrimeTimeColor.BackColor = Color.Red
        f.CheckBoxTransparentPrimeTimeColor.Checked = True
        f.PanelPrimeTimeColor.BackColor = Color.Red
        f.CheckBoxTransparentPrimeTimeColor.Checked = False
        ' The 11:00 cell then paints exactly the swatch red.
        Assert.Equal(Color.Red.ToArgb(), CellColor(dv, 1, day.AddDays(1).AddHours(11)).ToArgb())
        f.Close()
    End Sub

    <Fact>
    Public Sub AllDayColoursFillTypeAndReset()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        f.CheckBoxTransparentAllDayBackColor.Checked = True
        Assert.Equal(Color.Transparent, dv.AllDayBackColor)
        f.ComboBoxAllDayFillType.SelectedIndex = 2
        ' The combo's item order decides the mapping: index 2 gives Vertical and index 4 gives
        ' ReverseDiagonal.
        Assert.Equal(Dbi.enumFillType.Vertical, dv.AllDayFillType)
        f.ComboBoxAllDayFillType.SelectedIndex = 4
        Assert.Equal(Dbi.enumFillType.ReverseDiagonal, dv.AllDayFillType)
        ' Reset restores the colour pair and Solid fill, and it also clears the Transparent box.
        f.ButtonResetAllDayColoring.PerformClick()
        Assert.Equal(Color.FromArgb(165, 191, 225), dv.AllDayBackColor)
        Assert.Equal(Color.White, dv.AllDayBackColorTo)
        Assert.Equal(Dbi.enumFillType.Solid, dv.AllDayFillType)
        Assert.False(f.CheckBoxTransparentAllDayBackColor.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomAreasColourFromTheirStartMinute()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim day = dv.Date.Date
        ' the sample area, from 14:00 and the seconds of the moment the form loaded
        Assert.Equal(f.PanelCustomAreaColorFrom.BackColor.ToArgb(), CellColor(dv, 0, day.AddHours(14)).ToArgb())
        f.PanelCustomAreaColorFrom.BackColor = Color.Orange
        ' Index 0 gives Solid, as the next test confirms on its area, so the pixel equals the
        ' panel colour exactly.
        f.ComboBoxCustomAreaFillType.SelectedIndex = 0
        ' Both times carry 37 seconds. The assertions expect the 12:00 slot to be orange and the
        ' 13:00 slot not, so the seconds neither move the start past 12:00 nor stretch the area
        ' into 13:00.
        f.DateTimePickerCustomAreaFromTime.Value = day.AddHours(12).AddSeconds(37)
        f.DateTimePickerCustomAreaToTime.Value = day.AddHours(13).AddSeconds(37)
        f.ButtonAddCustomArea.PerformClick()
        Assert.Equal(Color.Orange.ToArgb(), CellColor(dv, 0, day.AddHours(12)).ToArgb())
        Assert.NotEqual(Color.Orange.ToArgb(), CellColor(dv, 0, day.AddHours(13)).ToArgb())
        f.Close()
    End Sub

    <Fact>
    Public Sub AddCustomAreaForAContactAndMessageOnWrongTimes()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim day = dv.Date.Date
        Dim count = dv.CustomAreas.Count
        f.PanelCustomAreaColorFrom.BackColor = Color.Orange
        ' The chosen contact's ID goes on the area, and column 0 shows it at 20:00.
        f.ComboBoxCustomAreaScope.Text = "Robert Smith"
        f.ComboBoxCustomAreaFillType.SelectedIndex = 0
        f.DateTimePickerCustomAreaFromTime.Value = day.AddHours(19)
        f.DateTimePickerCustomAreaToTime.Value = day.AddHours(21)
        f.ButtonAddCustomArea.PerformClick()
        Assert.Equal(count + 1, dv.CustomAreas.Count)
        ' New areas are appended, so the one just added sits at the old count.
        Dim area = dv.CustomAreas(count)
        Assert.Equal("SMITH 1", area.ContactID)
        Assert.Equal(day.AddHours(19), area.Start)
        Assert.Equal(Dbi.enumFillType.Solid, area.FillType)
        Assert.Equal(Color.Orange.ToArgb(), CellColor(dv, 0, day.AddHours(20)).ToArgb())
        ' From after To: message, nothing added
        f.DateTimePickerCustomAreaFromTime.Value = day.AddHours(22)
        ' Set up before the click because a modal message would block the click until dismissed.
        ' shown() then tells whether a window appeared.
        Dim shown = CloseNextWindowSoon(DialogResult.OK)
        f.ButtonAddCustomArea.PerformClick()
        Assert.True(shown())
        ' A From time after To adds nothing.
        Assert.Equal(count + 1, dv.CustomAreas.Count)
        ' Clear removes every area, the form's sample area included, so the 20:00 cell loses its
        ' orange.
        f.ButtonClearCustomAreas.PerformClick()
        Assert.Empty(dv.CustomAreas)
        Assert.NotEqual(Color.Orange.ToArgb(), CellColor(dv, 0, day.AddHours(20)).ToArgb())
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
