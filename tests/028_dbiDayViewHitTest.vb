' Drives the hit-test demo form by moving the pointer over its day view and checking that the
' form's labels and list boxes report what lies under it. Hover places the cursor and raises a
' mouse move, and At searches the control for a pixel that maps to a given column and time. Each
' test finds a point first, hovers, and then reads the form's output. The expected values come
' from the form's loaded data: appointment 0, custom areas in the early morning, and the contact,
' location and task collections.
Imports Dbi.WinControl.DayView
Imports dbiDayViewHitTest

Public Class P028Tests

    ' Puts the pointer on the point and raises the control's own mouse move.
    Private Shared Sub Hover(dv As dbiDayView, p As Point)
        ' The real cursor is moved too, and DoEvents runs the messages that move queues before the
        ' synthetic move is raised, so the form's last update comes from this point.
        Cursor.Position = dv.PointToScreen(p)
        Application.DoEvents()
        Mouse(dv, "Move", p, MouseButtons.None, 0)
    End Sub

    ' A point in the column at the given time of day.
    Private Shared Function At(dv As dbiDayView, col As Integer, t As Date) As Point
        ' Scans every second row and every fourth column to the right of the time gutter and
        ' returns the first point that matches, so a slot thinner than the step could be missed.
        For y As Integer = 0 To dv.Height - 1 Step 2
            For x As Integer = dv.TimeWidth To dv.Width - 1 Step 4
                Dim p As New Point(x, y)
                ' DateTimeAt must equal t exactly, so t has to be a time the control reports for a
                ' cell, such as a whole hour. Requiring Cell keeps the point off appointments and
                ' headers.
                If dv.ColumnAt(p) = col AndAlso dv.DateTimeAt(p) = t AndAlso dv.DayViewItemAt(p) = enumDayViewItem.Cell Then Return p
            Next
        Next
        ' Reached when the time is scrolled out of view or the column does not exist, so the test
        ' fails here instead of hovering somewhere wrong.
        Throw New Exception("time not shown")
    End Function

    <Fact>
    Public Sub HitTestLabelsAndDetailsFollowTheMouseOverAnAppointment()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim a = dv.Appointments(0)
        Hover(dv, PointInAppointment(dv, 0, 6))
        Assert.Equal("AppointmentIndexAt: 0", f.LabelAppointmentIndexAt.Text)
        Assert.Equal("DayViewItemAt: Appointment", f.LabelDayViewItemAt.Text)
        ' The expected indexes are derived from the appointment's own ContactID, LocationID and
        ' TaskID through FindByEntryID, so they hold for whatever the data assigns. The label
        ' format puts the space before the colon.
        Assert.Equal("ContactIndexAt :" & dv.Contacts.IndexOf(dv.Contacts.FindByEntryID(a.ContactID)), f.LabelContactIndexAt.Text)
        Assert.Equal("LocationIndexAt :" & dv.Locations.IndexOf(dv.Locations.FindByEntryID(a.LocationID)), f.LabelLocationIndexAt.Text)
        Assert.Equal("TaskIndexAt :" & dv.Tasks.IndexOf(dv.Tasks.FindByEntryID(a.TaskID)), f.LabelTaskIndexAt.Text)
        ' Only the first five characters of the date string are compared, because the label shows
        ' the time under the pointer and not the appointment's start time. With a month/day
        ' culture, "03/05/2024 ..." gives "03/05".
        Assert.StartsWith("DateTimeAt: " & a.Start.Date.ToString().Substring(0, 5), f.LabelDateTimeAt.Text)
        ' Detail lines take the form "Field: value", and only their presence is checked, not their
        ' order.
        Assert.Contains("Text: " & a.Text, f.ListBox2.Items.Cast(Of String))
        Assert.Contains("Start: " & a.Start.ToString, f.ListBox2.Items.Cast(Of String))
        ' over an empty cell of the second column
        Hover(dv, At(dv, 1, Today.AddHours(20)))
        ' -1 means no appointment is under the pointer. ContactIndexAt still reads 1 because
        ' column 1 belongs to the second contact.
        Assert.Equal("AppointmentIndexAt: -1", f.LabelAppointmentIndexAt.Text)
        Assert.Equal("ColumnAt: 1", f.LabelColumnAt.Text)
        Assert.Equal("DayViewItemAt: Cell", f.LabelDayViewItemAt.Text)
        Assert.Equal("DateTimeAt: " & Today.AddHours(20).ToString, f.LabelDateTimeAt.Text)
        Assert.Equal("ContactIndexAt :1", f.LabelContactIndexAt.Text)
        ' With the form's initial detail choice, a free cell leaves the detail list empty. In the
        ' radio test below, the contact choice lists details even over a free cell.
        Assert.Empty(f.ListBox2.Items)
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomAreaListShowsTheAreasUnderThePointer()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        ' today 3:00-4:00 in the first contact's column: custom1 (that contact) and custom3 (all)
        Hover(dv, At(dv, 0, Today.AddHours(3)))
        ' Two areas overlap 3:00 here, and one of them spans 1:00 to 4:00, which is checked
        ' through its "start - end" text.
        Assert.Equal(2, f.ListBox1.Items.Count)
        Assert.Contains(Today.AddHours(1).ToString & " - " & Today.AddHours(4).ToString, f.ListBox1.Items.Cast(Of String))
        ' the second contact's column has only custom3
        Hover(dv, At(dv, 1, Today.AddHours(3)))
        Assert.Equal(1, f.ListBox1.Items.Count)
        ' No area covers 7:00, so the list is emptied and does not keep items from the previous
        ' hover.
        Hover(dv, At(dv, 1, Today.AddHours(7)))
        Assert.Empty(f.ListBox1.Items)
        f.Close()
    End Sub

    <Fact>
    Public Sub DetailRadiosShowContactLocationAndTaskDetails()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        ' The point is found once, while it is a free cell in column 0 at 20:00.
        Dim p = At(dv, 0, Today.AddHours(20))
        f.RadioButtonContact.Checked = True
        Hover(dv, p)
        ' Compared as an array, so the contact lines must come in title, name, phone order.
        Assert.Equal({"Title: Manager", "Name: Frank Stein", "Phone: 555-555-5678"}, f.ListBox2.Items.Cast(Of String).ToArray())
        f.RadioButtonLocation.Checked = True
        Hover(dv, PointInAppointment(dv, 0, 6))
        ' Location and task details are checked only by a field prefix in the joined text, because
        ' their values come from the form's records.
        Assert.Contains("City: ", String.Join("|", f.ListBox2.Items.Cast(Of String)))
        f.RadioButtonTask.Checked = True
        ' A fresh hover after each radio change is what refreshes the list in this test.
        Hover(dv, PointInAppointment(dv, 0, 6))
        Assert.Contains("Owner: ", String.Join("|", f.ListBox2.Items.Cast(Of String)))
        f.Close()
    End Sub

    <Fact>
    Public Sub ViewRadiosRegroupTheColumns()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        ' Location-by-contact grouping switches to location appointments and turns on the time
        ' column. Column 1 then reports location 1 and no contact (-1).
        f.RadioButtonLocByCon.Checked = True
        Assert.Equal(enumAppointmentType.Location, dv.AppointmentType)
        Assert.True(dv.DisplayTime)
        Hover(dv, At(dv, 1, Today.AddHours(20)))
        Assert.Equal("LocationIndexAt :1", f.LabelLocationIndexAt.Text)
        Assert.Equal("ContactIndexAt :-1", f.LabelContactIndexAt.Text)
        f.RadioButtonTaskByLoc.Checked = True
        Hover(dv, At(dv, 0, Today.AddHours(20)))
        Assert.Equal("TaskIndexAt :0", f.LabelTaskIndexAt.Text)
        f.RadioButtonDateByTask.Checked = True
        ' After the date-by-task choice, GroupType reads Contact, so column 1 resolves to contact
        ' 1 again.
        Assert.Equal(enumGroupType.Contact, dv.GroupType)
        Hover(dv, At(dv, 1, Today.AddHours(20)))
        Assert.Equal("ContactIndexAt :1", f.LabelContactIndexAt.Text)
        f.RadioButtonConByDate.Checked = True
        Assert.False(dv.DisplayContact)
        ' Exit is only required to hide the form, so the test disposes it itself.
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
