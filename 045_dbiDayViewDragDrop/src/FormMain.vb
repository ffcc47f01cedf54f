Imports Dbi
Imports Dbi.WinControl.DayView

''' <summary>
''' Every drag in this form starts with the form's own DoDragDrop and carries a dbiAppointmentItem.
''' Its Tag tells the receivers what it is: a PictureBox for a new appointment from an icon, or the
''' source dbiDayView for an existing one. The views' BeforeAppointmentDrop handlers, the trash and
''' the inspector all branch on that Tag. Image1 (0 task, 1 meeting, 2 personal) ties each
''' appointment to its icon in both image lists.
''' </summary>
Public Class FormMain
    ''' <summary>
    ''' Built from the dragged appointment's 32-pixel icon just before each DoDragDrop; GiveFeedback
    ''' shows it while the current target reports All.
    ''' </summary>
    Dim dragCursor As Cursor
    ''' <summary>
    ''' Appointment last selected in either view; the unselect handlers clear it only when the
    ''' unselected item is this same instance.
    ''' </summary>
    Dim appointmentInEdit As Dbi.PIM.dbiAppointmentItem = Nothing
    ''' <summary>
    ''' View that holds the current selection. Selecting in the other view compares against this,
    ''' clears the old view through deSelectDV1 or deSelectDV2, then switches it, so only one view
    ''' shows a selection. It starts as Nothing, so the first selection in either view also clears
    ''' the other.
    ''' </summary>
    Dim dayViewControlInEdit As Dbi.WinControl.DayView.dbiDayView = Nothing

    '-----------------------------------------------------------------------------------------
    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a result of 120 triggers the hook call; any other result leaves the designed layout
        ' as it is.
        If _96120DPI.testDPISetting(Me) = 120 Then _96120DPI.hookFormObjects(Me, 1, 2)
        Dim TaskAppointment As Dbi.PIM.dbiAppointmentItem = New Dbi.PIM.dbiAppointmentItem
        TaskAppointment.Text = "Task Appointment"
        PictureBoxTask.Tag = TaskAppointment

        Dim MeetingAppointment As Dbi.PIM.dbiAppointmentItem = New Dbi.PIM.dbiAppointmentItem
        MeetingAppointment.Text = "Meeting Appointment"
        PictureBoxMeeting.Tag = MeetingAppointment

        Dim PersonalAppointment As Dbi.PIM.dbiAppointmentItem = New Dbi.PIM.dbiAppointmentItem
        PersonalAppointment.Text = "Personal Appointment"
        PictureBoxPersonal.Tag = PersonalAppointment

        ' The icons are looked up by key, so these keys must match the names set on
        ' ImageListAppointments32 in the designer; an unknown key yields no image, and the
        ' MouseDown handlers need a Bitmap here to build the drag cursor. Positions 0, 1 and 2 in
        ' that list are the Image1 values for task, meeting and personal.
        PictureBoxTask.Image = ImageListAppointments32.Images("task_icon10.ico")
        PictureBoxMeeting.Image = ImageListAppointments32.Images("Meeting10-32.ico")
        PictureBoxPersonal.Image = ImageListAppointments32.Images("Personal10-32.ico")
        ' PictureBox hides AllowDrop from the designer, so it is switched on here; without it
        ' PictureBoxTrash never gets DragOver or DragDrop, while the inspector label has it set in
        ' the designer.
        PictureBoxTrash.AllowDrop = True
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    'This event handler is called while dragging.
    Private Sub FormMain_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles MyBase.GiveFeedback
        ' Every DoDragDrop here runs on the form, so the form is the drag source and receives this
        ' event. The trash and inspector report All when they accept, and then the icon cursor
        ' replaces the system one; any other effect, such as None over a refusing target, falls
        ' back to the default cursors.
        If (e.Effect = DragDropEffects.All) Then
            e.UseDefaultCursors = False
            System.Windows.Forms.Cursor.Current = dragCursor
        Else
            e.UseDefaultCursors = True
        End If
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_FirstDraw(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        'Create a contact with contact info
        Dim firstContact As New Dbi.PIM.dbiContactItem
        firstContact.FirstName = "Robert"
        firstContact.LastName = "Smith"
        ' Seeded appointments put this EntryID in ContactID to bind themselves to this contact.
        firstContact.EntryID = "SMITH 1"
        DbiDayView1.Contacts.Add(firstContact)

        'Set the dbiDayView date
        DbiDayView1.Date = Today.Date

        'Set the title (included the name and date)
        DbiDayView1.TitleText = firstContact.FirstName & " " & firstContact.LastName & vbCrLf & DbiDayView1.Date.ToLongDateString()

        ' Must run before the appointments below read Locations(0) and Locations(1), which fail on
        ' an empty collection. It fills both views, so DbiDayView2 gets its locations only when
        ' DbiDayView1 first draws.
        addLocations2Dayviews()

        'Add Appointments
        Dim MaintenanceSchedule1A As Dbi.PIM.dbiAppointmentItem
        Dim MaintenanceSchedule2A As Dbi.PIM.dbiAppointmentItem

        Dim start, [end] As DateTime
        Dim todayTime As DateTime
        start = New DateTime
        [end] = New DateTime
        todayTime = Now
        ' Moves the current time to 8 o'clock of the same day by adding 8 minus the current hour;
        ' e.g. at 14:37:20 it adds -6 hours, giving 08:37:20.
        todayTime = todayTime.AddHours((Now.Hour * -1) + 8)
        ' Strips the minutes: 08:37:20 becomes 08:00:20, so the current seconds and fractions
        ' remain, and the first slot runs to 10:00:20.
        start = todayTime.AddMinutes((Now.Minute * -1))
        [end] = start.AddHours(2)
        MaintenanceSchedule1A = New Dbi.PIM.dbiAppointmentItem(start, [end], "Maintenance Schedule 1A - Cleaning services")
        ' Image1 0 marks it as a task, so its icons come from index 0 of each image list.
        MaintenanceSchedule1A.Image1 = 0
        MaintenanceSchedule1A.ContactID = "SMITH 1"
        ' Matches the EntryID of the location added first in addLocations2Dayviews, whose Title is
        ' copied into Location below.
        MaintenanceSchedule1A.LocationID = "AIRPORT 1"
        MaintenanceSchedule1A.Location = DbiDayView1.Locations(0).Title
        DbiDayView1.Appointments.Add(MaintenanceSchedule1A)

        ' Second slot runs from four to six hours after start, e.g. 12:00:20 to 14:00:20, with the
        ' same text as the first.
        MaintenanceSchedule2A = New Dbi.PIM.dbiAppointmentItem(start.AddHours(4), start.AddHours(6), "Maintenance Schedule 1A - Cleaning services")
        MaintenanceSchedule2A.Image1 = 0
        MaintenanceSchedule2A.ContactID = "SMITH 1"
        ' Points at the second location, index 1, whose EntryID is this same value.
        MaintenanceSchedule2A.LocationID = "AIRPORT 2"
        MaintenanceSchedule2A.Location = DbiDayView1.Locations(1).Title
        DbiDayView1.Appointments.Add(MaintenanceSchedule2A)
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_AfterAppointmentUnSelect(sender As Object, e As AfterAppointmentUnSelectEventArgs) Handles DbiDayView1.AfterAppointmentUnSelect
        'Forget the selected appointment if it is unselected.
        If e.Appointment Is appointmentInEdit Then appointmentInEdit = Nothing
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_AfterAppointmentSelect(sender As Object, e As AfterAppointmentSelectEventArgs) Handles DbiDayView1.AfterAppointmentSelect
        ' Reference comparison with the field means only a selection coming from the other view
        ' clears DbiDayView2; reselecting within DbiDayView1 leaves it alone.
        If dayViewControlInEdit IsNot DbiDayView1 Then
            deSelectDV2()
        End If
        'Remember the newly selected appointment.
        dayViewControlInEdit = DbiDayView1
        appointmentInEdit = e.Appointment
        DbiDayView1.SelectedAppointment = e.Index
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_AfterTimeSelect(sender As Object, e As AfterTimeSelectEventArgs) Handles DbiDayView1.AfterTimeSelect
        ' A time range picked here also clears any selection in DbiDayView2, but appointmentInEdit
        ' keeps whatever it held.
        If dayViewControlInEdit IsNot DbiDayView1 Then
            deSelectDV2()
            dayViewControlInEdit = DbiDayView1
        End If
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_BeforeAppointmentAdd(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentAddEventArgs) Handles DbiDayView1.BeforeAppointmentAdd
        ' Image1 indexes both image lists, where a negative value fails; e.g. -1 becomes 0, so the
        ' item shows and drags as a task.
        If e.Appointment.Image1 < 0 Then e.Appointment.Image1 = 0
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_BeforeAppointmentDrag(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentDragEventArgs) Handles DbiDayView1.BeforeAppointmentDrag
        Dim the_size As Size
        ' Two phases told apart by PrepareDrag. While preparing, the source view stops accepting
        ' drops and the other view starts, so an appointment dragged out can land only on the
        ' other calendar, the trash or the inspector; IsDragging True lets the drag go on.
        If e.PrepareDrag = True Then
            DbiDayView1.AllowDrop = False
            DbiDayView2.AllowDrop = True
            e.IsDragging = True
        Else
            the_size.Width = 32
            the_size.Height = 32
            ' Builds a 32 by 32 icon from the appointment's entry in ImageListAppointments32, so
            ' Image1 must be 0 to 2 and that entry a Bitmap.
            Dim small_icon As System.Drawing.Icon = New System.Drawing.Icon(Icon.FromHandle(CType(ImageListAppointments32.Images(e.Appointment.Image1), Bitmap).GetHicon()), the_size)
            dragCursor = New Cursor(small_icon.Handle)
            ' Tagging with the source view marks the item as an existing appointment for every
            ' drop handler and tells the trash which view to remove it from.
            e.Appointment.Tag = DbiDayView1
            ' DoDragDrop returns only when the drag ends, after the target's drop handler has run.
            DoDragDrop(e.Appointment, DragDropEffects.All)
            dragCursor.Dispose()
            small_icon.Dispose()
        End If

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_BeforeAppointmentDrop(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentDropEventArgs) Handles DbiDayView1.BeforeAppointmentDrop
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        ' Fetches by type the item passed to DoDragDrop; its Tag tells an icon drag from a move.
        dragged = CType(e.drgevent.Data.GetData(GetType(Dbi.PIM.dbiAppointmentItem)), Dbi.PIM.dbiAppointmentItem)
        ' A PictureBox Tag means a new appointment from an icon; otherwise the item is moving from
        ' DbiDayView2 and its Tag is that view.
        If dragged.Tag.GetType Is GetType(PictureBox) Then
            'Creating a new Appointment from Dragging a picture box. 
            e.Appointment.Text = dragged.Text
            Dim pictureBoxClicked As PictureBox
            pictureBoxClicked = CType(dragged.Tag, PictureBox)
            ' Set the image1 index based on which icon was clicked.
            Select Case pictureBoxClicked.Name
                Case "PictureBoxTask"
                    e.Appointment.Image1 = 0
                Case "PictureBoxMeeting"
                    e.Appointment.Image1 = 1
                Case "PictureBoxPersonal"
                    e.Appointment.Image1 = 2
            End Select

            ' New personal appointments are accepted; the personal rule below applies only to
            ' moves.
            e.AllowDrop = True

        Else
            'Dragging an existing appointment between dbiDayView controls.
            If dragged.Image1 = 2 Then
                'You should never be able to move personal appointments to other contacts' calendars.
                e.AllowDrop = False
                ' Reached only when an existing personal appointment (Image1 2) is dropped; the
                ' drop is refused, so it stays in DbiDayView2.
                MsgBox("Personal appointments cannot be moved between contacts!", MsgBoxStyle.Exclamation, Me.Text)
            Else
                'If the appointment drop was allowed, need to set the properties on the appointment that was dropped.
                e.Appointment.Text = dragged.Text
                ' Keeps the original length while the start comes from the drop point; e.g. 08:00
                ' to 10:00 is 120 minutes, so dropped at 13:30 it ends at 15:30.
                e.Appointment.End = e.Appointment.Start.AddMinutes(dragged.End.Subtract(dragged.Start).TotalMinutes)
                e.Appointment.Image1 = dragged.Image1
                e.Appointment.Location = dragged.Location
                e.Appointment.LocationID = dragged.LocationID
                ' Accepting the copy and then removing the original from DbiDayView2 turns it into
                ' a move; DbiDayView2 is the only possible source because DbiDayView1 refuses
                ' drops while it is the source.
                e.AllowDrop = True

                'Also, need to remove the appointment from the dbiDayView control that the appointment was dragged from.
                DbiDayView2.Appointments.Remove(dragged)
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView1_GotFocus(sender As Object, e As EventArgs) Handles DbiDayView1.GotFocus
        'Used to show the control's property inspector.
        PropertyGrid1.SelectedObject = Me.DbiDayView1
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_FirstDraw(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView2.FirstDraw
        PropertyGrid1.Text = "This is a test"

        Dim secondContact As New Dbi.PIM.dbiContactItem
        secondContact.FirstName = "Janet"
        secondContact.LastName = "Thompson"
        ' No seeded appointment uses this ContactID, so this view starts with the contact and no
        ' appointments.
        secondContact.EntryID = "THOMPSON 1"
        DbiDayView2.Contacts.Add(secondContact)

        ' Set the dbiDayView date
        DbiDayView2.Date = Now

        'Set the title (included the name and date)
        DbiDayView2.TitleText = secondContact.FirstName & " " & secondContact.LastName & vbCrLf & DbiDayView2.Date.ToLongDateString()
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_AfterAppointmentUnSelect(sender As Object, e As AfterAppointmentUnSelectEventArgs) Handles DbiDayView2.AfterAppointmentUnSelect
        'Forget the selected appointment if it is unselected.
        If e.Appointment Is appointmentInEdit Then appointmentInEdit = Nothing
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_AfterAppointmentSelect(sender As Object, e As AfterAppointmentSelectEventArgs) Handles DbiDayView2.AfterAppointmentSelect
        ' Mirror of the DbiDayView1 handler: a selection arriving from the left view clears the
        ' left view first.
        If dayViewControlInEdit IsNot DbiDayView2 Then
            deSelectDV1()
        End If
        'Remember the newly selected appointment.
        dayViewControlInEdit = DbiDayView2
        appointmentInEdit = e.Appointment
        DbiDayView2.SelectedAppointment = e.Index
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_AfterTimeSelect(sender As Object, e As AfterTimeSelectEventArgs) Handles DbiDayView2.AfterTimeSelect
        ' Picking time here clears DbiDayView1 only when the selection moves over from it.
        If dayViewControlInEdit IsNot DbiDayView2 Then
            deSelectDV1()
            dayViewControlInEdit = DbiDayView2
        End If
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_BeforeAppointmentAdd(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentAddEventArgs) Handles DbiDayView2.BeforeAppointmentAdd
        ' Same clamp as in DbiDayView1, since drags from this view also index the image lists with
        ' Image1.
        If e.Appointment.Image1 < 0 Then e.Appointment.Image1 = 0
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_BeforeAppointmentDrag(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentDragEventArgs) Handles DbiDayView2.BeforeAppointmentDrag
        Dim the_size As Size
        ' Same two phases as in DbiDayView1 with the roles swapped: while dragging out of this
        ' view, only DbiDayView1 accepts the drop.
        If e.PrepareDrag = True Then
            DbiDayView2.AllowDrop = False
            DbiDayView1.AllowDrop = True
            e.IsDragging = True
        Else
            the_size.Width = 32
            the_size.Height = 32
            Dim small_icon As System.Drawing.Icon = New System.Drawing.Icon(Icon.FromHandle(CType(ImageListAppointments32.Images(e.Appointment.Image1), Bitmap).GetHicon()), the_size)
            dragCursor = New Cursor(small_icon.Handle)
            ' Marks the item as existing and names this view as the one the trash or DbiDayView1
            ' must remove it from.
            e.Appointment.Tag = DbiDayView2
            DoDragDrop(e.Appointment, DragDropEffects.All)
            dragCursor.Dispose()
            small_icon.Dispose()
        End If

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_BeforeAppointmentDrop(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentDropEventArgs) Handles DbiDayView2.BeforeAppointmentDrop
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged = CType(e.drgevent.Data.GetData(GetType(Dbi.PIM.dbiAppointmentItem)), Dbi.PIM.dbiAppointmentItem)
        ' Same branching as DbiDayView1_BeforeAppointmentDrop, with the two views swapped.
        If dragged.Tag.GetType Is GetType(PictureBox) Then
            e.Appointment.Text = dragged.Text
            Dim pictureBoxClicked As PictureBox
            pictureBoxClicked = CType(dragged.Tag, PictureBox)
            ' Set the image1 index based on which icon was clicked. 
            Select Case pictureBoxClicked.Name
                Case "PictureBoxTask"
                    e.Appointment.Image1 = 0
                Case "PictureBoxMeeting"
                    e.Appointment.Image1 = 1
                Case "PictureBoxPersonal"
                    e.Appointment.Image1 = 2
            End Select

            ' Any icon, personal included, can create a new appointment here.
            e.AllowDrop = True
        Else
            'Dragging an existing appointment between dbiDayView controls.
            If dragged.Image1 = 2 Then
                'You should never be able to move personal appointments to other contacts calendars.
                e.AllowDrop = False
                ' The refused personal appointment stays in DbiDayView1.
                MsgBox("Personal appointments cannot be moved between contacts!", MsgBoxStyle.Exclamation, Me.Text)
            Else
                'If the appointment drop was allowed, need to set the properties on the appointment that was dropped.
                e.Appointment.Text = dragged.Text
                ' Same duration rule: the end is the new start plus the original length in
                ' minutes.
                e.Appointment.End = e.Appointment.Start.AddMinutes(dragged.End.Subtract(dragged.Start).TotalMinutes)
                e.Appointment.Image1 = dragged.Image1
                e.Appointment.Location = dragged.Location
                e.Appointment.LocationID = dragged.LocationID
                ' The original is then removed from DbiDayView1, the only other view that can
                ' start a move.
                e.AllowDrop = True
                'Need  to remove the appointment from the dbiDayView control that the appointment was dragged from.
                DbiDayView1.Appointments.Remove(dragged)
            End If
        End If

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub DbiDayView2_GotFocus(sender As Object, e As EventArgs) Handles DbiDayView2.GotFocus
        'Used to show the control's property inspector.
        PropertyGrid1.SelectedObject = Me.DbiDayView2
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub PictureBoxTask_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxTask.MouseDown
        ' Clears selections in both views before the drag starts; each call also leaves both views
        ' enabled.
        deSelectDV1()
        deSelectDV2()

        ' Unlike a move, a new appointment may land on either view, so both accept drops; this
        ' also undoes the AllowDrop False left on a view by its last appointment drag.
        DbiDayView1.AllowDrop = True
        DbiDayView2.AllowDrop = True

        Dim the_size As Size
        the_size.Width = 32
        the_size.Height = 32
        ' The cursor comes from the icon's own image, so PictureBoxTask.Image must be a Bitmap, as
        ' set in FormMain_Load.
        Dim small_icon As System.Drawing.Icon = New System.Drawing.Icon(Icon.FromHandle(CType(PictureBoxTask.Image, Bitmap).GetHicon()), the_size)
        dragCursor = New Cursor(small_icon.Handle)
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged.Text = "New Task ... "
        ' The PictureBox Tag marks the item as new: the views build an appointment from it, and
        ' the trash and inspector refuse it.
        dragged.Tag = PictureBoxTask
        ' If the drag ends outside a view, nothing keeps this item.
        DoDragDrop(dragged, DragDropEffects.All)
        dragCursor.Dispose()
        small_icon.Dispose()
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub PictureBoxMeeting_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxMeeting.MouseDown
        deSelectDV1()
        deSelectDV2()

        ' Both views accept the new meeting, as for tasks.
        DbiDayView1.AllowDrop = True
        DbiDayView2.AllowDrop = True

        Dim the_size As Size
        the_size.Width = 32
        the_size.Height = 32
        Dim small_icon As System.Drawing.Icon = New System.Drawing.Icon(Icon.FromHandle(CType(PictureBoxMeeting.Image, Bitmap).GetHicon()), the_size)
        dragCursor = New Cursor(small_icon.Handle)
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged.Text = "New Meeting ... "
        ' The PictureBox Tag makes the drop handlers choose Image1 1 for this item.
        dragged.Tag = PictureBoxMeeting
        DoDragDrop(dragged, DragDropEffects.All)
        dragCursor.Dispose()
        small_icon.Dispose()
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub PictureBoxPersonal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxPersonal.MouseDown
        deSelectDV1()
        deSelectDV2()

        ' Both views accept the new personal item; the no-move rule applies only once it is in a
        ' calendar.
        DbiDayView1.AllowDrop = True
        DbiDayView2.AllowDrop = True

        Dim the_size As Size
        the_size.Width = 32
        the_size.Height = 32
        Dim small_icon As System.Drawing.Icon = New System.Drawing.Icon(Icon.FromHandle(CType(PictureBoxPersonal.Image, Bitmap).GetHicon()), the_size)
        dragCursor = New Cursor(small_icon.Handle)
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged.Text = "New Personal Appointment ... "
        ' The PictureBox Tag makes the drop handlers choose Image1 2 for this item.
        dragged.Tag = PictureBoxPersonal
        DoDragDrop(dragged, DragDropEffects.All)
        dragCursor.Dispose()
        small_icon.Dispose()
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub PictureBoxTrash_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBoxTrash.DragOver
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged = CType(e.Data.GetData(GetType(Dbi.PIM.dbiAppointmentItem)), Dbi.PIM.dbiAppointmentItem)
        ' Refuses data that is not a dbiAppointmentItem (GetData gives Nothing), items without a
        ' Tag and new items from the icons; only existing appointments, tagged with their source
        ' view, are accepted.
        If dragged Is Nothing OrElse dragged.Tag Is Nothing OrElse dragged.Tag.GetType Is GetType(PictureBox) Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.All
        End If

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub PictureBoxTrash_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBoxTrash.DragDrop
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged = CType(e.Data.GetData(GetType(Dbi.PIM.dbiAppointmentItem)), Dbi.PIM.dbiAppointmentItem)
        Dim dbiDayViewControl As Dbi.WinControl.DayView.dbiDayView
        ' The cast holds because DragDrop follows only an accepting DragOver, and the only
        ' non-PictureBox Tag this form sets is the source dbiDayView.
        dbiDayViewControl = CType(dragged.Tag, Dbi.WinControl.DayView.dbiDayView)
        'Remove the appointment from the dbiDayView control that the appointment was dragged from.
        dbiDayViewControl.Appointments.Remove(dragged)

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub LabelAppointmentInspector_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LabelAppointmentInspector.DragOver
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged = CType(e.Data.GetData(GetType(Dbi.PIM.dbiAppointmentItem)), Dbi.PIM.dbiAppointmentItem)
        ' Same acceptance rule as the trash: only existing appointments can be inspected.
        If dragged Is Nothing OrElse dragged.Tag Is Nothing OrElse dragged.Tag.GetType Is GetType(PictureBox) Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.All
        End If
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub LabelAppointmentInspector_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LabelAppointmentInspector.DragDrop
        Dim dragged As New Dbi.PIM.dbiAppointmentItem
        dragged = CType(e.Data.GetData(GetType(Dbi.PIM.dbiAppointmentItem)), Dbi.PIM.dbiAppointmentItem)
        ' Rebuilds the label on each drop instead of appending to earlier results.
        LabelAppointmentInspector.Text = "ContactID: " & dragged.ContactID
        ' e.g. the first seeded appointment shows Main Terminal ... AIRPORT 1.
        LabelAppointmentInspector.Text = LabelAppointmentInspector.Text & vbCrLf & "Location: " & dragged.Location & " ... " & dragged.LocationID
        ' Only the time of day is shown, since each view displays a single day.
        LabelAppointmentInspector.Text = LabelAppointmentInspector.Text & vbCrLf & "Start: " & dragged.Start.ToShortTimeString & " End: " & dragged.End.ToShortTimeString
        LabelAppointmentInspector.Text = LabelAppointmentInspector.Text & vbCrLf & "Text: " & dragged.Text
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        'Show or hide Property Grid for dbiDayView Control.
        PropertyGrid1.BringToFront()
        ' BringToFront runs first because the grid sits at the same position as GroupBoxOne; the
        ' link text always names what the next click will do.
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        ' Process.Start hands the web address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        ' Send User feedback on this sample to Support.
        Dim MailtoString As String = "mailto:support@controls-vendor.example"
        Dim subjectString As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim bodyString As String = "&body=" & Text
        ' The mailto string is address, then ?subject=, then &body= with the form's caption from
        ' Text; the shell passes it to the default mail program.
        System.Diagnostics.Process.Start(MailtoString & subjectString & bodyString)
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        ' Open the website in an internet browser.
        System.Diagnostics.Process.Start("http://www.controls-vendor.example")
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' Replaces the designer's fixed title with the hovered control's Name, e.g.
        ' PictureBoxTrash, before each tooltip shows.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub ButtonExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub addLocations2Dayviews()
        ' Add two locations, one main terminal and one tower lounge.
        Dim mainTerminalLocation As New Dbi.PIM.dbiLocationItem
        mainTerminalLocation.Title = "Main Terminal"
        ' Appointments store this EntryID in LocationID to point at this location.
        mainTerminalLocation.EntryID = "AIRPORT 1"

        Dim privateLoungeLocation As New Dbi.PIM.dbiLocationItem
        privateLoungeLocation.Title = "Tower Lounge"
        privateLoungeLocation.EntryID = "AIRPORT 2"

        ' Add the new locations to the locations collection.
        DbiDayView1.Locations.Add(mainTerminalLocation)
        DbiDayView1.Locations.Add(privateLoungeLocation)
        ' Both views get the same two item instances in the same order, so index 0 is Main
        ' Terminal and index 1 Tower Lounge in each, and a moved appointment's LocationID still
        ' matches an entry in its new view.
        DbiDayView2.Locations.Add(mainTerminalLocation)
        DbiDayView2.Locations.Add(privateLoungeLocation)

    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub deSelectDV1()

        DbiDayView1.Enabled = False

        ' -1 in SelectedAppointment and in all three SelectTime arguments clears both the
        ' appointment and the time selection; appointmentInEdit and dayViewControlInEdit are left
        ' for the caller.
        DbiDayView1.SelectedAppointment = -1
        DbiDayView1.SelectTime(-1, -1, -1)

        DbiDayView1.Enabled = True
        ' Ends with both views enabled, whatever state either was in before.
        DbiDayView2.Enabled = True
    End Sub
    '-----------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------
    Private Sub deSelectDV2()

        DbiDayView2.Enabled = False

        ' Same clearing as deSelectDV1, applied to DbiDayView2.
        DbiDayView2.SelectedAppointment = -1
        DbiDayView2.SelectTime(-1, -1, -1)

        DbiDayView2.Enabled = True
        ' Also re-enables DbiDayView1, so after either helper both views accept input.
        DbiDayView1.Enabled = True
    End Sub
    '-----------------------------------------------------------------------------------------

End Class
