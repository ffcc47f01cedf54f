' Tests the tee-time booking demo. A day view has one column per location and fixed-length slots,
' and the form refuses any selection, booking or change that spans more than one slot or overlaps
' another booking. SlotAt finds an empty slot by column and minute of the day, and WaitForEditor
' waits for the in-place editor to appear. Tests act through raised mouse and key handlers and the
' form's context menu, then check the view's appointment list.
Imports Dbi.WinControl.DayView
Imports dbiDayViewDataEntry

Public Class P046Tests

    ' A point at the left edge of the location column (0-based) in the row starting at that minute.
    Private Shared Function SlotAt(dv As dbiDayView, col As Integer, minute As Integer) As Point
        ' Scans every row and every second column right of the time ruler; the probe sits 3 pixels
        ' below the row so it falls inside a cell.
        For y As Integer = 0 To dv.Height - 1
            For x As Integer = dv.TimeWidth To dv.Width - 1 Step 2
                Dim p As New Point(x, y + 3)
                ' A match needs the right column, no appointment under the point, a plain cell and
                ' a start at exactly that minute.
                If dv.ColumnAt(p) = col AndAlso dv.AppointmentAt(p) < 0 AndAlso dv.DayViewItemAt(p) = enumDayViewItem.Cell AndAlso
                   CInt(dv.DateTimeAt(p).TimeOfDay.TotalMinutes) = minute Then Return p
            Next
        Next
        ' Fails when no such slot is in view, for example when it is scrolled away or already
        ' booked.
        Throw New Exception("slot not shown")
    End Function

    Private Shared Function WaitForEditor(dv As dbiDayView) As TextBox
        ' The editor may appear only after the click returns, so messages are pumped for up to 1.5
        ' seconds until a visible TextBox child shows.
        Dim until = Now.AddMilliseconds(1500)
        While Now < until
            Application.DoEvents()
            Dim ed = dv.Controls.OfType(Of TextBox).FirstOrDefault(Function(t) t.Visible)
            If ed IsNot Nothing Then Return ed
            Threading.Thread.Sleep(20)
        End While
        ' Nothing means no editor appeared, which one test expects.
        Return Nothing
    End Function

    <Fact>
    Public Sub BookingsAreInTheirCoursesAndSelectionIsOneSlot()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Assert.Equal(3, dv.Appointments.Count)
        ' Appointment 2 is in the second location.
        Assert.Same(dv.Locations(1), dv.LocationObjectAt(PointInAppointment(dv, 2)))
        Dim times As New List(Of Integer)
        ' AfterTimeSelect reports the selected span; one slot is expected to come out as 7, the
        ' step used in the minute arguments.
        AddHandler dv.AfterTimeSelect, Sub(s, e) times.Add(e.End - e.Start)
        ' Minute 570 is 6:00 plus 30 steps of 7, the 9:30 slot in column 2.
        Dim p = SlotAt(dv, 2, 360 + 7 * 30)
        Mouse(dv, "Down", p)
        Mouse(dv, "Move", New Point(p.X, p.Y + 60)) ' three slots: refused, stays one
        Mouse(dv, "Up", New Point(p.X, p.Y + 60))
        ' The single 7 shows the event fired once, for one slot only.
        Assert.Equal({7}, times.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedBookingIsAddedAndRefusedOnConflict()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        MouseDownUp(dv, SlotAt(dv, 2, 360 + 7 * 30))
        ' A key press on a selected empty slot starts a booking there; column 2 is the location
        ' with ID 3.
        Raise(dv, "OnKeyPress", New KeyPressEventArgs("A"c))
        Assert.Equal(4, dv.Appointments.Count)
        Assert.Equal("3", dv.Appointments(3).LocationID)
        ' the slot beside John Smith's 8:14 booking at The Oaks overlaps it
        MouseDownUp(dv, SlotAt(dv, 1, 493))
        Raise(dv, "OnKeyPress", New KeyPressEventArgs("B"c))
        ' The overlap refuses the booking, so the count stays at 4.
        Assert.Equal(4, dv.Appointments.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangesAreRefusedWhenTooLongOrConflicting()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim john = dv.Appointments(1)
        Dim s = john.Start, e = john.End
        ' moving John Smith onto Cathy Jones
        Dim p = PointInAppointment(dv, 1)
        Mouse(dv, "Down", p)
        ' Two moves of 20 pixels drag the booking down onto the next one.
        Mouse(dv, "Move", New Point(p.X, p.Y + 20))
        Mouse(dv, "Move", New Point(p.X, p.Y + 40))
        Mouse(dv, "Up", New Point(p.X, p.Y + 40))
        ' The overlapping move is refused and the start is unchanged.
        Assert.Equal(s, john.Start)
        ' an edited text that keeps one slot is accepted
        Dim cathy = dv.Appointments(2)
        MouseDownUp(dv, PointInAppointment(dv, 2))
        Dim ed = WaitForEditor(dv)
        Assert.NotNull(ed)
        ed.Text = "Cathy Jones: 3"
        ' Enter commits the edit.
        Raise(ed, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("Cathy Jones: 3", cathy.Text)
        ' a booking longer than one slot refuses any change
        cathy.End = cathy.Start.AddMinutes(20)
        MouseDownUp(dv, PointInAppointment(dv, 2))
        ed = WaitForEditor(dv)
        ed.Text = "Cathy Jones: 4"
        Raise(ed, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' The second edit is refused, and the text from the first remains.
        Assert.Equal("Cathy Jones: 3", cathy.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickToEditOrClickAgain()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        MouseDownUp(dv, PointInAppointment(dv, 0))
        Assert.NotNull(WaitForEditor(dv))
        ' Escape cancels the edit, so the next clicks start with no editor open.
        Raise(dv.Controls.OfType(Of TextBox).First(Function(t) t.Visible), "OnKeyDown", New KeyEventArgs(Keys.Escape))
        f.CheckBoxEditAppointmentOnClick.Checked = False
        ' Turning off edit-on-click shows the delete instructions.
        Assert.True(f.LabelDeleteInstructions.Visible)
        MouseDownUp(dv, PointInAppointment(dv, 1))
        ' With edit-on-click off, the first click only selects and leaves the booking read-only; a
        ' second click opens the editor.
        Assert.Null(WaitForEditor(dv))
        Assert.True(dv.Appointments(1).ReadOnly)
        MouseDownUp(dv, PointInAppointment(dv, 1))
        Assert.NotNull(WaitForEditor(dv))
        f.Close()
    End Sub

    <Fact>
    Public Sub ContextMenuCutCopyPasteNewDeleteAndDeleteKey()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        f.CheckBoxEditAppointmentOnClick.Checked = False
        ' copy David Kingston and paste into The Pines at 9:30
        MouseDownUp(dv, PointInAppointment(dv, 0), MouseButtons.Right)
        f.CopyAppointmentMenuItem.PerformClick()
        MouseDownUp(dv, SlotAt(dv, 2, 360 + 7 * 30), MouseButtons.Right)
        ' Paste is expected enabled once something has been copied.
        Assert.True(f.PasteAppointmentMenuItem.Enabled)
        f.PasteAppointmentMenuItem.PerformClick()
        Assert.Equal(4, dv.Appointments.Count)
        ' The pasted copy keeps the copied text and takes the location and start of the slot:
        ' location ID 3 at 9:30.
        Assert.Equal("David Kingston: 4", dv.Appointments(3).Text)
        Assert.Equal("3", dv.Appointments(3).LocationID)
        Assert.Equal(Today.AddMinutes(360 + 7 * 30), dv.Appointments(3).Start)
        ' pasting again onto the same tee time: already booked
        Dim shown = CloseNextWindowSoon()
        ' The slot is the one the first paste filled, so this paste is refused and a window comes
        ' up.
        f.PasteAppointmentMenuItem.PerformClick()
        Assert.True(shown())
        Assert.Equal(4, dv.Appointments.Count)
        ' new
        MouseDownUp(dv, SlotAt(dv, 0, 360 + 7 * 25), MouseButtons.Right)
        ' Minute 535 is 6:00 plus 25 steps of 7; column 0 gives location ID 1, and the new booking
        ' carries placeholder text.
        f.NewAppointmentMenuItem.PerformClick()
        Assert.Equal("Enter Name and # of Players", dv.Appointments(4).Text)
        Assert.Equal("1", dv.Appointments(4).LocationID)
        ' cut and delete
        Dim john = dv.Appointments(1)
        MouseDownUp(dv, PointInAppointment(dv, 1), MouseButtons.Right)
        f.CutAppointmentMenuItem.PerformClick()
        Assert.DoesNotContain(john, dv.Appointments)
        ' After the cut, index 1 holds a different booking, captured before it is deleted.
        MouseDownUp(dv, PointInAppointment(dv, 1), MouseButtons.Right)
        Dim victim = dv.SelectedAppointmentItem
        f.DeleteAppointmentMenuItem.PerformClick()
        Assert.DoesNotContain(victim, dv.Appointments)
        ' the Delete key
        Dim count = dv.Appointments.Count
        MouseDownUp(dv, PointInAppointment(dv, 0))
        ' Delete removes the booking selected by the left click.
        Raise(dv, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(count - 1, dv.Appointments.Count)
        f.ButtonExit.PerformClick()
        ' Exit hides the form, so it is disposed by hand.
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
