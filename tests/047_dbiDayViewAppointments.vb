' Checks that the appointment demo's controls change how the first appointment is painted, by
' reading pixels from snapshots of the day view. Box finds where appointment 0 lies by hit-testing
' every point, and Pixel reads one colour from a fresh snapshot, so each check sees the view as it
' is after the last change. The controls set task bar colour, transparency, fill type, shadow,
' text lines and icon orientation, and a reset button returns the appointment and the view's
' shadow to their defaults.
Imports Dbi.WinControl.DayView
Imports dbiDayViewAppointments

Public Class P047Tests

    ' The box of appointment i as painted.
    Private Shared Function Box(dv As dbiDayView, i As Integer) As Rectangle
        ' Grows a bounding box over every point that hit-tests to appointment i, scanning every
        ' second column; it stays Empty if there is none.
        Dim r As Rectangle = Rectangle.Empty
        For y As Integer = 0 To dv.Height - 1
            For x As Integer = 0 To dv.Width - 1 Step 2
                If dv.AppointmentAt(x, y) = i Then r = If(r.IsEmpty, New Rectangle(x, y, 1, 1), Rectangle.Union(r, New Rectangle(x, y, 1, 1)))
            Next
        Next
        Return r
    End Function

    Private Shared Function Pixel(dv As dbiDayView, p As Point) As Integer
        Using b = Snapshot(dv)
            ' Setting the alpha bits makes the value opaque, so it compares with
            ' Color.Red.ToArgb() whatever alpha the snapshot holds.
            Return b.GetPixel(p.X, p.Y).ToArgb() Or &HFF000000
        End Using
    End Function

    <Fact>
    Public Sub FirstAppointmentColoursFillTaskBarAndReset()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim a = dv.Appointments(0)
        Dim r = Box(dv, 0)
        Assert.Equal(Dbi.enumFillType.Vertical, a.FillType)
        ' no task bar at first: the left strip has the body colour
        Dim inBar As New Point(r.Left + 2, r.Top + r.Height \ 2)
        Assert.Equal(Color.Empty, a.TaskBarColor)
        ' The panel colour is set before the bar is enabled, so the bar takes red from that panel.
        f.PanelTaskBarColor.BackColor = Color.Red
        f.CheckBoxNoTaskBar.Checked = False
        Assert.Equal(Color.Red.ToArgb(), Pixel(dv, inBar))
        ' transparent back colour: the cell shows through
        f.ComboBoxFillType.SelectedIndex = 0
        ' The shadow is turned off so it does not alter the cell beside the box used in the
        ' comparison below.
        f.CheckBoxAppointmentShadow.Checked = False
        f.CheckBoxBackColorTransparent.Checked = True
        Assert.Equal(Color.Transparent, a.BackColor)
        ' Choosing transparent disables its own box until the reset.
        Assert.False(f.CheckBoxBackColorTransparent.Enabled)
        Dim body As New Point(r.Right - 8, r.Bottom - 6)
        ' With a transparent body, a point inside the box matches a point 12 pixels right of the
        ' box on the same row.
        Assert.Equal(Pixel(dv, New Point(r.Right + 12, r.Bottom - 6)), Pixel(dv, body))
        ' Fill index 4 is DiagonalReverse.
        f.ComboBoxFillType.SelectedIndex = 4
        Assert.Equal(Dbi.enumFillType.DiagonalReverse, a.FillType)
        ' The reset restores the view's default colours and vertical fill, clears the task bar,
        ' turns the shadow back on and enables the transparent box.
        f.ButtonResetColors.PerformClick()
        Assert.Equal(dv.AppointmentBackColor, a.BackColor)
        Assert.Equal(dv.AppointmentForeColor, a.ForeColor)
        Assert.Equal(Dbi.enumFillType.Vertical, a.FillType)
        Assert.Equal(Color.Empty, a.TaskBarColor)
        Assert.True(dv.AppointmentShadow)
        Assert.True(f.CheckBoxBackColorTransparent.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub MessageWhenThereIsNoAppointment()
        Dim f = OpenDrawn(Of FormMain)()
        f.DbiDayView1.Appointments.Clear()
        Dim shown = CloseNextWindowSoon()
        ' With no appointment, any fill change is expected to show a message.
        f.ComboBoxFillType.SelectedIndex = 1
        Assert.True(shown())
        f.Close()
    End Sub

    <Fact>
    Public Sub ShadowAndTextDisplayBoxesRepaintTheAppointment()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim r = Box(dv, 0)
        ' One pixel beyond the bottom-right corner is where the shadow falls.
        Dim shadowAt As New Point(r.Right + 1, r.Bottom + 1)
        f.CheckBoxAppointmentShadow.Checked = True
        Dim withShadow = Pixel(dv, shadowAt)
        f.CheckBoxAppointmentShadow.Checked = False
        Assert.False(dv.AppointmentShadow)
        Assert.NotEqual(withShadow, Pixel(dv, shadowAt))
        ' Each toggle must give an appointment image never seen before, so every box visibly
        ' changes the painting.
        Dim seen As New List(Of String) From {PixelsIn(dv, r)}
        For Each cb In {f.CheckBoxMergeInfo, f.CheckBoxAppTime, f.CheckBoxContactInfo, f.CheckBoxLocationInfo, f.CheckBoxTaskInfo}
            cb.Checked = Not cb.Checked
            Dim img = PixelsIn(dv, r)
            Assert.False(seen.Contains(img), cb.Name & " left the appointment as it was")
            seen.Add(img)
        Next
        Assert.Equal(f.CheckBoxAppTime.Checked, dv.DisplayTime)
        Assert.Equal(f.CheckBoxContactInfo.Checked, dv.DisplayContact)
        Assert.Equal(f.CheckBoxLocationInfo.Checked, dv.DisplayLocation)
        Assert.Equal(f.CheckBoxTaskInfo.Checked, dv.DisplayTask)
        Assert.Equal(f.CheckBoxMergeInfo.Checked, dv.MergeInfoLine)
        ' The vertical icons radio sets the view's ImageOrientation.
        f.RadioButtonVerticalIcons.Checked = True
        Assert.Equal(enumImageOrientation.Vertical, dv.ImageOrientation)
        f.ButtonExit.PerformClick()
        ' Exit hides the form, so it is disposed by hand.
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
