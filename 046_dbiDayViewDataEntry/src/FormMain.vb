Imports Dbi.PIM
Imports Dbi.WinControl.DayView

''' -----------------------------------------------------------------------------
''' <summary>
''' This application demos the Data Entry capabilities of the dbiDayView control,
''' where you can enter, edit, and delete an appointment in place without 
''' leaving the interface.
''' This application shows how to:<br/>
'''     1) Determine if there is only one appointment within a certain time range. <br/>
'''     2) Programmatically determine when to allow or not allow an in-place add or edit to an appointment.<br/>
'''     3) Change the edit behavior from one click edit to two click edit<br/>
''' </summary>
''' -----------------------------------------------------------------------------
Public Class FormMain
    ''' <summary>
    ''' The appointment most recently cut or copied. Paste reads only its Text, so a cut item still
    ''' works after it leaves the collection. This is a reference, not a snapshot, so edits made to
    ''' a copied booking before pasting appear in the pasted text. While it is Nothing, the Paste
    ''' menu item is disabled.
    ''' </summary>
    Public pasteAppointment As dbiAppointmentItem
    ''' <summary>
    ''' Start of the last selected time slot in minutes after midnight, taken from AfterTimeSelect
    ''' (8:14 AM gives 494). Paste treats 0 as "no slot chosen yet".
    ''' </summary>
    Public pasteTime As Integer
    ''' <summary>
    ''' Column of the last selected slot. New and Paste turn it into a string and use it as the
    ''' LocationID, so it must line up with the location EntryIDs for a booking to appear under a
    ''' course.
    ''' </summary>
    Public pasteColumn As Integer

    ''' <summary>
    ''' Layout is adjusted only when testDPISetting reports 120; at any other value the designer
    ''' layout is used unchanged.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Ensure the Form Layout is consistent with runtime DPI setting
        If testDPISetting(Me) = 120 Then
            hookFormObjects(Me, 1, 2)
        End If
    End Sub


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Setup three locations and 3 appointments
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        ' Set the three courses:
        '   1) The Desert
        '   2) The Oaks
        '   3) The Pines
        'Throughout the application the default view (no busienss logic) is to display location as columns.
        ' Add three locations
        Dim loc1 As New dbiLocationItem()
        ' Each title is shown as the header of one column, since locations are displayed as
        ' columns.
        loc1.Title = "The Desert"
        loc1.EntryID = "1" ' Location Entry id will match the Pim storage
        DbiDayView1.Locations.Add(loc1)

        Dim loc2 As New dbiLocationItem()
        loc2.Title = "The Oaks"
        loc2.EntryID = "2" ' Location Entry id will match the Pim storage
        DbiDayView1.Locations.Add(loc2)

        Dim loc3 As New dbiLocationItem()
        loc3.Title = "The Pines"
        loc3.EntryID = "3" ' Location Entry id will match the Pim storage
        DbiDayView1.Locations.Add(loc3)

        ' Add Appointments
        DbiDayView1.Date = Now()

        ' Create three appointments, 14 minutes apart.  The reason for these to be 6 minutes is that 
        ' we want to show that the tee times can only be scheduled on 7 minute increments.
        DbiDayView1.TitleText = "Royal Links Golf Course Tee Times" & ControlChars.NewLine & Now().ToLongDateString()
        Dim start As DateTime = New DateTime()
        Dim endDate As DateTime = New DateTime()
        ' Moves to 8 o'clock of the current day by adding (8 - current hour) hours. For example,
        ' 14:37:12 plus -6 hours gives 8:37:12.
        start = Now().AddHours((Now().Hour * -1) + 8)
        ' Removing the current minutes gives 8:00:12 in that example. Seconds and milliseconds are
        ' kept.
        start = start.AddMinutes(Now().Minute * -1)
        ' A 6-minute span stays under the 7-minute limit that BeforeAppointmentChange enforces.
        endDate = start.AddMinutes(6)
        ' The text follows the "name: number of players" form that the New menu item asks for.
        Dim newAppt1 As New dbiAppointmentItem(start, endDate, "David Kingston: 4")
        ' LocationID must equal a location's EntryID for the booking to show in that course's
        ' column.
        newAppt1.LocationID = "1"
        DbiDayView1.Appointments.Add(newAppt1)

        ' Runs from 8:14 to 8:20 at location "2".
        Dim newAppt2 As New dbiAppointmentItem(start.AddMinutes(14), start.AddMinutes(20), "John Smith: 3")
        newAppt2.LocationID = "2"
        DbiDayView1.Appointments.Add(newAppt2)

        ' Runs from 8:28 to 8:34, also at location "2". It does not overlap the 8:14–8:20 booking
        ' because 8:20 is before 8:28.
        Dim newAppt3 As New dbiAppointmentItem(start.AddMinutes(28), start.AddMinutes(34), "Cathy Jones: 2")
        newAppt3.LocationID = "2"
        DbiDayView1.Appointments.Add(newAppt3)

        ' Starts with an empty clipboard and no chosen slot, so Paste is disabled and asks for a
        ' slot. pasteColumn is not reset here.
        Me.pasteAppointment = Nothing
        Me.pasteTime = 0
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' We do not want the user to select more than one appoinment (7 minutes).
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_BeforeTimeSelect(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.BeforeTimeSelectEventArgs) Handles DbiDayView1.BeforeTimeSelect
        ' Start and End are minute counts, so their difference is the length of the selection.
        ' With 7-minute slots, one slot gives 7 and is allowed; dragging across two gives 14 and
        ' is refused.
        If e.End - e.Start > 7 Then
            e.AllowSelect = False
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' This event is used to capture the location(column) and time(start) info 
    '''  in order to paste into the calendar when the user requests it.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_AfterTimeSelect(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AfterTimeSelectEventArgs) Handles DbiDayView1.AfterTimeSelect
        ' In click-again mode, choosing an empty slot switches the context menu to New/Paste. In
        ' click-to-edit mode the menu stays hidden.
        If Not CheckBoxEditAppointmentOnClick.Checked Then setContextMenuOptions("No Appointment")
        ' Both values are kept for a later New or Paste, which place the booking at this start
        ' time and in this column.
        Me.pasteTime = e.Start
        Me.pasteColumn = e.Column
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' If Editing is not on single click editing (click again to edit), then
    '''     1) the appointment that is already selected gets ReadOnly = false
    '''     2) any other clicked appointment gets ReadOnly = true.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Sub DbiDayView1_AppointmentLeftClick(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AppointmentLeftClickEventArgs) Handles DbiDayView1.AppointmentLeftClick
        ' The ReadOnly toggling applies only in click-again mode. In click-to-edit mode the
        ' checkbox handler has already cleared ReadOnly on every booking.
        If Not CheckBoxEditAppointmentOnClick.Checked Then
            ' The index is compared with the selection as it stands when the event fires. A first
            ' click on another booking locks it so that click only selects it; a click on the
            ' booking already selected unlocks it for in-place typing.
            If DbiDayView1.SelectedAppointment = e.Index Then
                DbiDayView1.Appointments(e.Index).ReadOnly = False
            Else
                DbiDayView1.Appointments(e.Index).ReadOnly = True
            End If
        End If
    End Sub
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' If Editing is not on single click editing, the right clicked appointment is
    ''' selected (ReadOnly) and the appointment menu options are shown.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_AppointmentRightClick(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AppointmentRightClickEventArgs) Handles DbiDayView1.AppointmentRightClick
        If Not CheckBoxEditAppointmentOnClick.Checked Then
            ' A right-click on the current selection leaves its ReadOnly state alone, so a booking
            ' already unlocked stays editable.
            If e.Index = DbiDayView1.SelectedAppointment Then
                setContextMenuOptions("Appointment")
            Else
                ' A newly right-clicked booking is locked and made the selection, so Cut, Copy and
                ' Delete act on it because they read SelectedAppointmentItem.
                e.Appointment.ReadOnly = True
                DbiDayView1.SelectedAppointment = e.Index
                setContextMenuOptions("Appointment")
            End If
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' You can prevent the user from editing an appointment in place unless it has 
    ''' the correct data such as the business rule to only have a tee time on 7 minute 
    ''' increments you achieve here and restricting conflicts.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_BeforeAppointmentChange(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentChangeEventArgs) Handles DbiDayView1.BeforeAppointmentChange
        ' Because the Control allows the user to resize the appoinment past 7 minutes as well as allowing 
        '  to overlap appointments, we analyze the end time here.

        ' If the appt is longer than 7 minutes then don't allow to save.
        Dim spnMinutes As TimeSpan = e.Appointment.End.Subtract(e.Appointment.Start)

        ' Only spans longer than 7 minutes are refused: 8:00–8:07 passes, 8:00–8:14 (14 minutes)
        ' does not. The conflict test below still runs, but neither check ever sets AllowChange
        ' back to True, so a refusal from either one holds.
        If spnMinutes.TotalMinutes > 7 Then e.AllowChange = False

        ' Then check to see if the control has a conflict.  The dbiDayView control has a convenient method
        ' FindFirstConflict that you can call to see if the appointment will conflict with an other appoinment.
        If DbiDayView1.FindFirstConflict(e.Index, True) > -1 Then
            Beep()
            e.AllowChange = False
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' This event restricts new appointments that would conflict with
    '''  an other appointment.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_BeforeAppointmentAdd(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentAddEventArgs) Handles DbiDayView1.BeforeAppointmentAdd
        ' Determine if the appointment that that user wants to add conflicts with any other appoinment.
        ' The use the AppointmentConflict() command.  In the dbiDayView if there is no conflict then
        ' AppointmentConflict will return -1.  If there is a conflict then you can capture the index to 
        ' the conflict appoinment by looking at the return value.
        Dim apptIndex As Integer = DbiDayView1.AppointmentConflict(e.Appointment, True)
        ' If apptIndex will always be -1 if there is no conflict.  If there is a conflict then,
        ' then set the AllowAdd to false
        If apptIndex > -1 Then
            ' Only overlap is checked when adding; length is not tested here. New and Paste build
            ' their bookings at exactly 7 minutes.
            e.AllowAdd = False
            Beep()
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' If the user presses the delete key then we want to remove the appointment.  
    ''' We get the appoinment (dbiappointmentItem) and then use the Remove method to 
    ''' accomplish.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub DbiDayView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DbiDayView1.KeyDown
        ' The Delete key acts only when a booking is selected. Every other key is ignored by this
        ' handler.
        If DbiDayView1.SelectedAppointmentItem IsNot Nothing Then
            If e.KeyCode = Keys.Delete Then
                DbiDayView1.Appointments.Remove(DbiDayView1.SelectedAppointmentItem)
            End If
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The next events relate to the context menu buttons.  In these operations,
    '''  we cut or copy the selected appoinment and then store the appoinment in a 
    '''  module level variable.  The the paste function the calendar will be able to
    '''  paste the appointment if the pasteAppoinment variable has an appointment 
    '''  in it.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub CutAppointmentMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutAppointmentMenuItem.Click
        ' The reference is taken before Remove, so the booking can still be pasted after it is
        ' gone from the collection.
        Me.pasteAppointment = DbiDayView1.SelectedAppointmentItem
        DbiDayView1.Appointments.Remove(DbiDayView1.SelectedAppointmentItem)
        ' With nothing selected, the slot menu is shown. Paste is now enabled because
        ' pasteAppointment is set.
        setContextMenuOptions("No Appointment")
    End Sub

    Private Sub CopyAppointmentMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAppointmentMenuItem.Click
        ' Unlike Cut, the booking stays in place. Only the reference is stored.
        Me.pasteAppointment = DbiDayView1.SelectedAppointmentItem
    End Sub

    Private Sub DeleteAppointmentMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAppointmentMenuItem.Click
        ' The clipboard reference is not touched, so a deleted booking that was copied earlier can
        ' still be pasted.
        DbiDayView1.Appointments.Remove(DbiDayView1.SelectedAppointmentItem)
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' If the user does a paste operation, then use the pasteAppoinment, pasteTime, 
    '''  pasteColumn to format a new appointment that matches the current column and time.
    '''  Make sure you check to see if it will conflict with an existing appointment and if
    '''  it passes the conflict test for the column, or location, then you are good to go.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub PasteAppointmentMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteAppointmentMenuItem.Click
        ' 0 is the value set at first draw, so Paste refuses until a slot has been chosen through
        ' AfterTimeSelect.
        If Me.pasteTime = 0 Then
            MsgBox("Please select a time slot for the Paste operation.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        ' The menu item is disabled in this state; this exit covers any other way the handler
        ' might run.
        If Me.pasteAppointment Is Nothing Then
            Exit Sub
        End If

        Dim apt As New Dbi.PIM.dbiAppointmentItem
        ' Today is midnight of the current date, so a pasteTime of 494 gives 8:14 AM.
        apt.Start = Today.AddMinutes(Me.pasteTime)
        ' The length is always 7 minutes, whatever the copied booking spanned.
        apt.End = apt.Start.AddMinutes(7)
        apt.Text = Me.pasteAppointment.Text
        apt.LocationID = Me.pasteColumn.ToString()


        ' -1 means the slot is free at that location. Any other value is the index of a clashing
        ' booking, and nothing is added.
        If DbiDayView1.AppointmentConflict(apt, True) = -1 Then
            DbiDayView1.Appointments.Add(apt)
            ' The booking is locked after adding so it arrives selected but not open for typing,
            ' matching the click-again flow.
            apt.ReadOnly = True
            ' SelectedAppointment takes an index, so the new item's position is looked up with
            ' IndexOf.
            DbiDayView1.SelectedAppointment = DbiDayView1.Appointments.IndexOf(apt)
        Else
            MsgBox("Tee time has already been booked.  Please selected another time slot.", MsgBoxStyle.Information, Me.Text)
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Create a new Appointment
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub NewAppointmentMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewAppointmentMenuItem.Click
        Dim apt As New Dbi.PIM.dbiAppointmentItem
        ' No pasteTime check is made here. If no slot has been chosen yet, 0 places the booking at
        ' midnight of today.
        apt.Start = Today.AddMinutes(Me.pasteTime)
        apt.End = apt.Start.AddMinutes(7)
        ' The placeholder text tells the user to type the name and number of players in place.
        apt.Text = "Enter Name and # of Players"
        apt.LocationID = Me.pasteColumn.ToString()

        ' This is the same free-slot test as Paste; on a clash nothing is added and a message is
        ' shown.
        If DbiDayView1.AppointmentConflict(apt, True) = -1 Then
            DbiDayView1.Appointments.Add(apt)
            DbiDayView1.SelectedAppointment = DbiDayView1.Appointments.IndexOf(apt)
        Else
            MsgBox("Tee time has already been booked.  Please selected another time slot.", MsgBoxStyle.Information, Me.Text)
        End If

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Set the proper settings for menu items. We only want some items enabled/visible
    ''' when a certain object is select.  One menu for an appointment and another for 
    ''' any random time block.
    ''' </summary>
    ''' <param name="menuMode">"Appointment", "No Appointment" or "Invisible"</param>
    ''' -----------------------------------------------------------------------------
    Private Sub setContextMenuOptions(ByVal menuMode As String)
        ' Any mode other than "Appointment" or "Invisible" produces the empty-slot menu.
        Dim isAppointment = False
        If menuMode = "Appointment" Then isAppointment = True

        Dim tsi As System.Windows.Forms.ToolStripMenuItem
        For Each tsi In ContextMenuStripDayView.Items
            If menuMode = "Invisible" Then
                tsi.Visible = False
            Else
                ' Items are matched by their caption text. Renaming a menu item in the designer
                ' stops its visibility from being switched.
                Select Case tsi.Text
                    Case "Cut"
                        tsi.Visible = isAppointment
                    Case "Copy"
                        tsi.Visible = isAppointment
                    Case "Delete"
                        tsi.Visible = isAppointment
                    Case "New"
                        tsi.Visible = Not isAppointment
                    Case "Paste"
                        tsi.Visible = Not isAppointment
                        'This one can have two toggle states
                        If Me.pasteAppointment Is Nothing Then
                            tsi.Enabled = False
                        Else
                            tsi.Enabled = True
                        End If
                End Select
            End If
        Next
    End Sub


    Private Sub CheckBoxEditAppointmentOnClick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEditAppointmentOnClick.CheckedChanged
        ' Switching mode first unlocks every booking, so no lock from click-again mode carries
        ' into click-to-edit mode. In click-again mode, locks are applied again by the next left
        ' or right click.
        For Each apt As Dbi.PIM.dbiAppointmentItem In DbiDayView1.Appointments
            apt.ReadOnly = False
        Next

        If CheckBoxEditAppointmentOnClick.Checked Then
            setContextMenuOptions("Invisible")
            LabelDeleteInstructions.Visible = False
        Else
            ' The menu starts in the appointment set even if nothing is selected. The next slot
            ' selection or right-click sets it correctly.
            setContextMenuOptions("Appointment")
            LabelDeleteInstructions.Visible = True
        End If
    End Sub

    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        ' The grid shares screen space with the instruction group boxes, so it is brought to the
        ' front before being shown.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        ' The mailto string is built from the address, a subject, and a body holding the form
        ' title, then passed to the shell, which opens the default mail handler.
        Dim sMail As String = "mailto:" & "support@vendor.example"
        Dim sSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim sBody As String = "&body=" & Me.Text
        Process.Start(sMail & sSubject & sBody)
    End Sub
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        If e.AssociatedControl.Name = "dbiDayView1" Then
            If DbiDayView1.SelectedAppointment > -1 Then
                ToolTip1.SetToolTip(e.AssociatedControl, "Test")
            End If
        Else
            ' ToolTipTitle is shared by every tooltip on the form, so the last control's name
            ' stays as the title until it is set again.
            ToolTip1.ToolTipTitle = e.AssociatedControl.Name
        End If
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        ' Closing the main form ends the demo.
        Me.Close()
    End Sub
End Class
