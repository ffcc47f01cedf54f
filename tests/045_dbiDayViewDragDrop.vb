' Exercises the drag-and-drop demo, where appointments are dragged from icons, between two day
' views, onto a trash picture and onto an inspector label. Drop raises the target's drag-over and
' drag-drop handlers directly, as the end of a real drag would, so each test checks what the
' form's handlers do with a dropped item. In these tests the item's Tag carries the source: a
' picture box for a new item from an icon, or a day view for an existing appointment.
Imports Dbi.PIM
Imports Dbi.WinControl.DayView
Imports dbiDayViewDragDrop

Public Class P045Tests

    Private Shared Function OpenDrawn() As FormMain
        Dim f = Helpers.OpenDrawn(Of FormMain)()
        ' The second view is painted and messages are pumped, so hit-testing against its cells
        ' works before the first drop.
        f.DbiDayView2.Refresh()
        Application.DoEvents()
        Return f
    End Function

    ' Drops the item on the control at the client point, as the end of a drag does.
    Private Shared Sub Drop(c As Control, item As dbiAppointmentItem, p As Point)
        ' DragEventArgs carries screen coordinates, so the client point is converted first.
        Dim s = c.PointToScreen(p)
        Dim e As New DragEventArgs(New DataObject(item), 0, s.X, s.Y, DragDropEffects.All, DragDropEffects.All)
        Raise(c, "OnDragOver", e)
        ' The drop only follows if drag-over left an effect, the way a refused drag ends without a
        ' drop.
        If e.Effect <> DragDropEffects.None Then Raise(c, "OnDragDrop", e)
    End Sub

    ' An empty cell of the first column at the given hour.
    Private Shared Function Slot(dv As dbiDayView, hour As Integer) As Point
        For y As Integer = 0 To dv.Height - 1 Step 2
            ' Ten pixels past the time column lands in the first column.
            Dim p As New Point(dv.TimeWidth + 10, y)
            ' Three pixels down keeps the point inside the cell rather than on its top edge.
            If dv.DayViewItemAt(p) = enumDayViewItem.Cell AndAlso dv.DateTimeAt(p) = Today.AddHours(hour) Then Return New Point(p.X, p.Y + 3)
        Next
        ' When the hour is not in view, the view is scrolled toward it and the search runs again.
        dv.VertScrollValue = hour * 2
        Return Slot(dv, hour)
    End Function

    <Fact>
    Public Sub NewTaskFromItsIconLandsAtTheDropTimeInEitherView()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView2
        ' what the task icon's MouseDown drags
        Dim dragged As New dbiAppointmentItem With {.Text = "New Task ... ", .Tag = f.PictureBoxTask}
        Drop(dv, dragged, Slot(dv, 9))
        Assert.Equal(1, dv.Appointments.Count)
        Dim a = dv.Appointments(0)
        Assert.Equal("New Task ... ", a.Text)
        ' The icon decides the image, 0 for the task icon and 1 for the meeting icon, while the
        ' contact comes from the view dropped on.
        Assert.Equal(0, a.Image1)
        Assert.Equal(Today.AddHours(9), a.Start)
        Assert.Equal("THOMPSON 1", a.ContactID)
        Drop(f.DbiDayView1, New dbiAppointmentItem With {.Text = "Meeting", .Tag = f.PictureBoxMeeting}, Slot(f.DbiDayView1, 11))
        ' The first view already holds two appointments, so the drop becomes the third.
        Assert.Equal(3, f.DbiDayView1.Appointments.Count)
        Assert.Equal(1, f.DbiDayView1.Appointments(2).Image1)
        Assert.Equal("SMITH 1", f.DbiDayView1.Appointments(2).ContactID)
        f.Close()
    End Sub

    <Fact>
    Public Sub MovingBetweenViewsChangesTheContactAndRefusesPersonal()
        Dim f = OpenDrawn()
        Dim src = f.DbiDayView1, dst = f.DbiDayView2
        Dim a = src.Appointments(0)
        ' The duration is kept: only the start moves to the drop time.
        Dim duration = a.End - a.Start
        a.Tag = src ' as the drag handler sets before its DoDragDrop
        Drop(dst, a, Slot(dst, 14))
        Assert.Equal(1, src.Appointments.Count)
        Assert.Equal(1, dst.Appointments.Count)
        Dim moved = dst.Appointments(0)
        Assert.Equal(a.Text, moved.Text)
        Assert.Equal("THOMPSON 1", moved.ContactID)
        Assert.Equal(Today.AddHours(14), moved.Start)
        Assert.Equal(duration, moved.End - moved.Start)
        Assert.Equal(a.LocationID, moved.LocationID)
        ' a personal appointment is refused with a message
        Dim personal = src.Appointments(0)
        ' Image 2 marks the appointment as personal, which a move between views refuses.
        personal.Image1 = 2 : personal.Tag = src
        Dim shown = CloseNextWindowSoon()
        Drop(dst, personal, Slot(dst, 16))
        Assert.True(shown())
        Assert.Equal(1, src.Appointments.Count)
        Assert.Equal(1, dst.Appointments.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DroppingOnTheTrashDeletesAndTheInspectorShowsDetails()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Dim a = dv.Appointments(1)
        a.Tag = dv
        ' Dropping on the inspector only shows the details; the appointment stays in its view.
        Drop(f.LabelAppointmentInspector, a, New Point(5, 5))
        Assert.Contains("ContactID: SMITH 1", f.LabelAppointmentInspector.Text)
        Assert.Contains("Text: " & a.Text, f.LabelAppointmentInspector.Text)
        ' a new item from an icon is not accepted by the trash
        Drop(f.PictureBoxTrash, New dbiAppointmentItem With {.Tag = f.PictureBoxTask}, New Point(5, 5))
        Assert.Equal(2, dv.Appointments.Count)
        Drop(f.PictureBoxTrash, a, New Point(5, 5))
        Assert.Equal(1, dv.Appointments.Count)
        Assert.DoesNotContain(a, dv.Appointments)
        f.ButtonExit.PerformClick()
        ' Exit hides the form without disposing it, so the test disposes it.
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
