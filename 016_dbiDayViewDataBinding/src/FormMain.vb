Imports System.ComponentModel
Imports System.IO
Imports Dbi.WinControl.DayView
Imports Dbi.PIM

''' <summary>
''' Main window of the demo. It keeps the dbiDayView control and the DayViewDemoDB dataset in step.
''' Each appointment item carries its DataRow in Tag and the row's AppointmentID as EntryID, and the
''' event handlers below use that link to write control changes back to the row.
''' </summary>
Public Class FormMain
    ''' <summary>
    ''' Set to True by the New and Edit menu paths while their dialog is open. It tells
    ''' AfterAppointmentChange to skip writing start, end and all-day values into the row.
    ''' </summary>
    Public editMode As Boolean
    ''' <summary>
    ''' Start of the last time selection. NewToolStripMenuItem_Click adds it as minutes to the
    ''' chosen day. A value of -1 means nothing is selected, and the context menu's Opening handler
    ''' relies on that.
    ''' </summary>
    Public selectedTimeStart As Integer
    ''' <summary>
    ''' End of the last time selection, added as minutes to the same day as the start. Reset to -1
    ''' together with the start.
    ''' </summary>
    Public selectedTimeEnd As Integer
    ''' <summary>
    ''' Column of the last time selection. New treats it as 1-based from DbiDayView1.Date: column 1
    ''' is that date, and column 3 is two days later.
    ''' </summary>
    Public selectedTimeColumn As Integer
    ''' <summary>
    ''' Set once in FirstDraw. FormClosing writes to the same path, so the read and the save always
    ''' use the same file.
    ''' </summary>
    Public xmlFilePath As String

    ''' <summary>
    ''' After the initial drawing of the control, call the custom routines to Set the Databinding
    ''' booleans to true and load contacts, locations and appointments
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        'Load the DayViewDemoDB dataset with the xml file containing the appointments and
        'enable databinding using the dbiDayView.
        xmlFilePath = Application.StartupPath & "\" & "dbiDayViewDataBindingDB.xml"
        ' When the file is missing the dataset stays empty. MakeAppointmentsCurrent leaves the
        ' dates alone when there is no System row.
        If File.Exists(xmlFilePath) Then
            ' Must run before MakeAppointmentsCurrent and the Load routines, since they all read
            ' the tables filled here.
            DayViewDemoDB.ReadXml(xmlFilePath)
        End If
        'UPDATE DatabaseDate and Appointments and All Appointments to Current
        MakeAppointmentsCurrent()
        'Set dbiDayView's date range so it is only set once.
        'Set the first day of the week to monday
        DbiDayView1.Date = getFirstMonday(Today.Date)
        ' DateEnd is the upper bound that LoadAppointments uses to filter appointment rows below.
        DbiDayView1.DateEnd = Today.AddDays(6)
        ' These settings repeat the values set in the designer file, so they take effect again
        ' when the control first draws.
        DbiDayView1.Days = 7
        DbiDayView1.DisplayColumns = 5
        DbiDayView1.DisplayContact = True
        DbiDayView1.DisplayLocation = True
        DbiDayView1.DisplayTime = True
        'Load contacts and locations (data binding)
        LoadContacts()
        ' Contacts and locations are filled before appointments, and the appointment dialog binds
        ' its combo boxes to these two collections.
        LoadLocations()
        'Load appointments data into dbiDayView
        LoadAppointments(DbiDayView1.Date, DbiDayView1.DateEnd)
        'Initialize private variables
        selectedTimeStart = -1
        ' Every selection field starts at -1, so the context menu stays closed until the user
        ' selects a time or right-clicks an appointment.
        selectedTimeEnd = -1
        selectedTimeColumn = -1
        editMode = False
    End Sub

    ''' <summary>
    ''' When a user double clicks on an appointment, call a custom routine to edit the appointment. If the
    ''' user clicks OK, read the value of the dialog and update the repository and the appopintment's proeprties
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_AppointmentDoubleClick(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AppointmentDoubleClickEventArgs) Handles DbiDayView1.AppointmentDoubleClick
        ' Locks the item while it is edited. EditAppointment sets ReadOnly back to False once the
        ' dialog closes.
        e.Appointment.ReadOnly = True
        ' The time selection is cleared so the context menu's Opening logic treats this as an
        ' appointment action, not a time selection.
        selectedTimeStart = -1
        selectedTimeEnd = -1
        selectedTimeColumn = -1
        DbiDayView1.SelectTime(-1, -1, -1)
        ' This path leaves editMode False, unlike the Edit menu item, so AfterAppointmentChange
        ' keeps writing to the row during this edit.
        EditAppointment(e.Appointment)
    End Sub

    ''' <summary>
    ''' When the text of an appointment changes update the repository
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_AppointmentTextChange(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AppointmentTextChangeEventArgs) Handles DbiDayView1.AppointmentTextChange
        ' A Tag is set for every item added by LoadAppointments or by BeforeAppointmentAdd, so
        ' Nothing means the item has no linked row.
        If e.Appointment.Tag Is Nothing Then
            MsgBox("No record exists in the tag of the appointment!")
        Else
            ' The Tag holds the DataRow itself, which is why the cast to the typed AppointmentsRow
            ' succeeds. A DataRowView here would fail the cast.
            Dim row As DayViewDemo.AppointmentsRow = CType(e.Appointment.Tag, DayViewDemo.AppointmentsRow)
            row.Item("AppointmentText") = e.Appointment.Text
        End If
    End Sub

    ''' <summary>
    ''' When the appointment is changed or moved update the source datatable in the dataset with the 
    ''' new properties of the appointment.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_AfterAppointmentChange(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AfterAppointmentChangeEventArgs) Handles DbiDayView1.AfterAppointmentChange
        ' While a New or Edit dialog is open the row is left alone. At all other times moves and
        ' resizes in the control are copied straight into the linked row.
        If Not editMode Then
            ' The Tag is cast without a Nothing check, so every item the control can change must
            ' carry its row.
            Dim row As DayViewDemo.AppointmentsRow = CType(e.Appointment.Tag, DayViewDemo.AppointmentsRow)
            row("StartDateTime") = e.Appointment.Start
            row("EndDateTime") = e.Appointment.End
            row("AllDayEvent") = e.Appointment.AllDayEvent
        End If
    End Sub

    ''' <summary>
    ''' called when adding an appointment to the control. Before the appointment is added to the 
    ''' control, this routine gets called and the appointment's properties are loaded into a new
    ''' data row in the data table and then the row it associated with the appointments tag 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_BeforeAppointmentAdd(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentAddEventArgs) Handles DbiDayView1.BeforeAppointmentAdd
        'Create a new repository record
        Dim row As DataRow = DayViewDemoDB.Appointments.NewRow
        ' A fresh Guid becomes the key of the row. Its string form goes into EntryID on the next
        ' line, so the item and the row share one identity.
        row("AppointmentID") = System.Guid.NewGuid
        'Set appointment's EntryID to point to newly created row
        e.Appointment.EntryID = row("AppointmentID").ToString
        row("StartDateTime") = e.Appointment.Start
        row("EndDateTime") = e.Appointment.End
        row("AllDayEvent") = e.Appointment.AllDayEvent
        ' ContactID and LocationID come from the item, and are 0 when it holds none.
        row("ContactID") = CInt(Val(e.Appointment.ContactID))
        row("LocationID") = CInt(Val(e.Appointment.LocationID))
        row("AppointmentText") = e.Appointment.Text
        ' The row is added to the table before it is stored in Tag. Handlers that later read the
        ' Tag therefore always find a row that belongs to the table.
        DayViewDemoDB.Appointments.Rows.Add(row)
        'Set appointment's Tag with the associated row datarow
        e.Appointment.Tag = row
    End Sub

#Region "OTHER EVENT HANDLERS"
    ''' <summary>
    ''' When the user right clicks on an appointment set the context menu which will popup this form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_AppointmentRightClick(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AppointmentRightClickEventArgs) Handles DbiDayView1.AppointmentRightClick
        ' ReadOnly is set for the time the menu is up. The menu's Closed handler restores it.
        e.Appointment.ReadOnly = True
        DbiDayView1.SelectTime(-1, -1, -1)
        selectedTimeStart = -1
        selectedTimeEnd = -1
        selectedTimeColumn = -1
        ' The menu's Tag carries the clicked item to the Edit and Delete handlers, which cast it
        ' back to dbiAppointmentItem.
        appointmentContextMenuStrip.Tag = e.Appointment
        SetContextMenu("AppointmentSelected")
        ' appointmentContextMenuStrip_Opening compares this index with the appointment under the
        ' mouse before it lets the menu open.
        DbiDayView1.SelectedAppointment = e.Index
    End Sub

    ''' <summary>
    ''' When the dbiDayView time range is selected save this information as a class private varible
    ''' so that the user can create a new appointment in the range
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DbiDayView1_AfterTimeSelect(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AfterTimeSelectEventArgs) Handles DbiDayView1.AfterTimeSelect
        ' These values are kept for NewToolStripMenuItem_Click, which turns them into dialog
        ' dates.
        selectedTimeStart = e.Start
        selectedTimeEnd = e.End
        selectedTimeColumn = e.Column
        ' The menu's Tag is cleared so no stale appointment is left behind. In this mode only New
        ' is shown.
        appointmentContextMenuStrip.Tag = Nothing
        SetContextMenu("TimeSelected")
    End Sub
#End Region

#Region "MENU ITEMS"
    ''' <summary>
    ''' When the user clicks on this this item in the context menu, this routine is called to Open a dialog
    ''' and add a new appointment to the dbiDayView and the repository (DB)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' The dialog receives the whole dataset. A null Tag tells it to build a new appointment.
        Dim appointmentDialog As dlgAppointmentDetail = New dlgAppointmentDetail(DayViewDemoDB)
        Dim newAppointment As dbiAppointmentItem
        appointmentDialog.Tag = Nothing
        'Set date
        appointmentDialog.DateTimePickerStartDate.Value = DbiDayView1.Date.AddDays(selectedTimeColumn - 1).Date
        ' The selection start is added as minutes to that midnight, so a start of 540 gives 9:00.
        appointmentDialog.DateTimePickerStartTime.Value = appointmentDialog.DateTimePickerStartDate.Value.AddMinutes(selectedTimeStart)
        ' The end date is always the same day as the start, so a selection never spans days here.
        appointmentDialog.DateTimePickerEndDate.Value = appointmentDialog.DateTimePickerStartDate.Value
        ' Same calculation as the start time: an end of 600 gives 10:00 on that day.
        appointmentDialog.DateTimePickerEndTime.Value = appointmentDialog.DateTimePickerEndDate.Value.AddMinutes(selectedTimeEnd)
        'Set the contacts and locations as datasources (data binding)
        appointmentDialog.ComboBoxContact.DataSource = DbiDayView1.Contacts
        ' RecordID and Title are the fields LoadContacts filled, so the combo box shows "LastName,
        ' FirstName" and returns ContactID.
        appointmentDialog.ComboBoxContact.ValueMember = "RecordID"
        appointmentDialog.ComboBoxContact.DisplayMember = "Title"
        appointmentDialog.ComboBoxLocations.DataSource = DbiDayView1.Locations
        appointmentDialog.ComboBoxLocations.ValueMember = "RecordID"
        appointmentDialog.ComboBoxLocations.DisplayMember = "Title"
        ' Set before the dialog opens so AfterAppointmentChange leaves rows alone while the new
        ' item is being built.
        editMode = True
        ' Modal call. On return, a non-null Tag carries the item the dialog built, and Nothing
        ' means no item is added.
        appointmentDialog.ShowDialog()
        'Add new appointment to dbiDayView
        If Not appointmentDialog.Tag Is Nothing Then
            ' Only a dbiAppointmentItem may be left in the dialog's Tag. Any other type would fail
            ' this cast.
            newAppointment = CType(appointmentDialog.Tag, dbiAppointmentItem)
            'BeforeAppointmentAdd event is raised adding a datarow in the datatable
            'and the dbiappointmentItem's tag is set to point the the new datarow - see event handler
            DbiDayView1.Appointments.Add(newAppointment)
        End If
        ' The dialog is disposed and the local reference dropped.
        appointmentDialog.Dispose()
        appointmentDialog = Nothing
        'Initialize private variables
        DbiDayView1.SelectTime(-1, -1, -1)
        selectedTimeStart = -1
        selectedTimeEnd = -1
        selectedTimeColumn = -1
        editMode = False
    End Sub

    ''' <summary>
    ''' When the user clicks on this menu this routine calls a dialog the title of which is set to
    ''' "Edit Appointment" - this routine is also called when the user double clicks on the dbiDayView
    ''' appointment
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EditToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        ' editMode brackets the whole dialog, so changes made through it are not also written by
        ' AfterAppointmentChange.
        editMode = True
        ' The appointment comes from the menu's Tag, set by the right-click handler. The Edit item
        ' is only visible in that mode, so the Tag holds an item there.
        EditAppointment(CType(appointmentContextMenuStrip.Tag, dbiAppointmentItem))
        editMode = False
    End Sub

    ''' <summary>
    ''' when the user clicks on this item this routine is called to delete the appointment from
    ''' the dbiDayView control and the repository
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click

        ' Delete is only visible after a right-click, so the menu's Tag holds the clicked item
        ' here.
        Dim selectedAppointment As dbiAppointmentItem = CType(appointmentContextMenuStrip.Tag, dbiAppointmentItem)
        Dim associatedrow As DataRow = CType(selectedAppointment.Tag, DataRow)
        ' The row is only marked Deleted, or dropped if it was added in this session. Either way
        ' it is left out when WriteXml saves the current data on close.
        associatedrow.Delete()
        ' The row is handled before the item is removed from the control, while the item and its
        ' Tag are still reachable.
        DbiDayView1.Appointments.Remove(selectedAppointment)
    End Sub

#End Region

    ''' <summary>
    ''' Only open the context menu if the user has right clicked on an appointment
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub appointmentContextMenuStrip_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles appointmentContextMenuStrip.Opening
        ' The menu opens only if there is a time selection or a selected appointment. Both are -1
        ' after a dialog closes, so a right-click on empty space stays quiet until a time is
        ' selected.
        If selectedTimeStart = -1 And DbiDayView1.SelectedAppointment = -1 Then
            e.Cancel = True
        Else
            ' A time selection alone skips this block and leaves the menu as AfterTimeSelect
            ' configured it.
            If DbiDayView1.SelectedAppointment > -1 Then
                'ensures the appointment index has not changed since the right click
                Dim appointmentIndex As Integer = DbiDayView1.AppointmentAt(DbiDayView1.PointToClient(MousePosition).X, DbiDayView1.PointToClient(MousePosition).Y)
                ' Example: right-click an appointment, then open the menu over another one. The
                ' indexes differ, so the selection is cleared and the menu is cancelled.
                If appointmentIndex = DbiDayView1.SelectedAppointment Then
                    SetContextMenu("AppointmentSelected")
                Else
                    ' Clearing the index also keeps the first test cancelling later openings until
                    ' the user right-clicks an appointment again.
                    DbiDayView1.SelectedAppointment = -1
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the context menu closes, unlock the appointment that was right-clicked
    ''' </summary>
    Private Sub appointmentContextMenuStrip_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles appointmentContextMenuStrip.Closed
        If TypeOf appointmentContextMenuStrip.Tag Is dbiAppointmentItem Then
            CType(appointmentContextMenuStrip.Tag, dbiAppointmentItem).ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' change the title of the tooltips to the name of the control over which the mouse is hovering
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' Every tooltip on the form shows the Name of its control as the title, which replaces the
        ' title set in the designer.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

#Region "EXITING/CLOSING ROUTINES"
    ''' <summary>
    ''' when the user clicks on this link the property grid is either visible or invisible
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        ' The grid sits at the same place as the group boxes on the right. BringToFront keeps it
        ' on top when it is shown.
        PropertyGrid1.BringToFront()
        ' Visibility flips on each click, and the link text flips with it to name the next action.
        If PropertyGrid1.Visible Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub

    ''' <summary>
    ''' Go to the website selecte link
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        ' Process.Start hands the address to the system's default handler, normally the browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    ''' <summary>
    ''' when the user clicks on thoe link, start the users default mail client and address it to the
    ''' support group
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim uriMailTo As String
        ' The subject and body are joined as query parts of a mailto URI. The body is the form's
        ' caption.
        Dim strSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim strBody As String = "&body=" & Me.Text
        uriMailTo = "mailto:support@vendor.example" & strSubject & strBody
        ' Process.Start with a mailto URI opens the default mail client with the fields filled in.
        System.Diagnostics.Process.Start(uriMailTo)
    End Sub

    ''' <summary>
    ''' close this application
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        ' Closing raises FormClosing, which saves the dataset, so exiting by this button also
        ' saves.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Write out the new database to an XML file
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The whole dataset is written to the same path, replacing the file. The shifted dates and
        ' the new DatabaseDate from MakeAppointmentsCurrent are saved too, so the next launch
        ' measures from that date.
        DayViewDemoDB.WriteXml(xmlFilePath)
    End Sub

#End Region

#Region "CUSTOM ROUTINES"
    ''' <summary>
    ''' When the user first opens this application, the Appointments must have a StartDateTime of the current
    ''' week. Appointments are loadded into a database array.  Each time this is run the dataset which started
    ''' on the DatabaseDate, is compared with the current system date. Each day which is beyond 6 days greater
    ''' than the Databasedate, then the dataset appointments are looped through and the appointments moved ahead
    ''' by the number days of the number of weeks which the database needs to be moved the change date:
    ''' So if the databasedate is 9/13/2007 and the system date is anytime during the week of 
    '''     Monday 9/17/2007 - Sunday 9/23/2007 then the databasedate would remain 9/17
    ''' if however the system date is anything during the week of:
    '''     Monday 9/24/2007 - Sunday 9/30/2007 then the databasedate would be move ahead one week to 9/24,
    ''' a date a week away would mean the databasedate would move ahead two weeks to 10/1/2007
    ''' this is for convience to make this demo app work any time. Obviously if the start date move past the
    ''' end date then you would want to reset the database to a start scenario
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeAppointmentsCurrent()
        ' The period is measured in whole days between today and the stored DatabaseDate, with
        ' times stripped from both.
        Dim tsPeriod As New TimeSpan
        Dim dtDatabasedate As Date
        tsPeriod = Nothing
        'Check if the current date is 6 days greater than the start of the database, if it is
        'then need to move all dates by the number of weeks the system data is beyond the Database date
        If DayViewDemoDB.System.Rows.Count = 0 Then Exit Sub
        dtDatabasedate = CDate(DayViewDemoDB.System.Rows(0).Item("DataBaseDate"))
        tsPeriod = Date.Today.Date - dtDatabasedate.Date
        ' Up to six days apart, nothing moves. Example: 16 days apart gives 16 - (16 Mod 7) = 14,
        ' so every appointment moves two whole weeks.
        If tsPeriod.Days > 6 Then
            Dim intNumberofDay2Move As Integer
            ' The shift is always a multiple of 7, so every appointment stays on the same weekday
            ' and time of day.
            intNumberofDay2Move = tsPeriod.Days - (tsPeriod.Days Mod 7)
            'MOVE APPOINTMENTS INTO LATEST WEEK
            For Each appointmentRow As DayViewDemo.AppointmentsRow In DayViewDemoDB.Appointments.Rows
                Dim dtStart As Date = CDate(appointmentRow.Item("StartDateTime"))
                Dim dtEnd As Date = CDate(appointmentRow.Item("EndDateTime"))
                dtStart = dtStart.AddDays(intNumberofDay2Move)
                dtEnd = dtEnd.AddDays(intNumberofDay2Move)
                appointmentRow.Item("StartDateTime") = dtStart
                appointmentRow.Item("EndDateTime") = dtEnd
            Next appointmentRow
            'Now ensure the database date contains the current week but is the first monday of the week
            DayViewDemoDB.System.Rows(0).Item("DatabaseDate") = getFirstMonday(dtDatabasedate.AddDays(intNumberofDay2Move))
        End If
    End Sub

    ''' <summary>
    ''' Loads the contacts into dbiDayView by first populating the repositories's contact table then
    ''' defining the dbiDayView Contacts property as a datatable datasource (Databinding) - See FirstDraw event sub.
    ''' </summary>
    ''' <remarks>Contacts are stored in a datatable in the repository. When the control DisplayContact
    '''property  is set to true, then the control automatically sets the Contacts collection property 
    ''' datasource to the datatable - important catch is that this is done in code so it is best to set the 
    ''' DisplayContacts to true in the FirstDraw event</remarks>
    Private Sub LoadContacts()
        'Set contacts datasources to point to datatable
        DbiDayView1.Contacts.Clear()
        ' The collection is cleared first, so calling this again does not duplicate entries. CStr
        ' needs non-null name and ID columns in each row.
        For Each row As DataRow In DayViewDemoDB.Contacts.Rows
            Dim contact As New dbiContactItem
            'Set contacts title to Lastname, Firstname - remember that Title property is set as readonly
            contact.LastName = CStr(row("LastName"))
            contact.FirstName = CStr(row("FirstName"))
            ' This Title is the DisplayMember of the contact combo boxes in the appointment
            ' dialog.
            contact.Title = CStr(row("LastName") & ", " & row("FirstName"))
            ' RecordID is the ValueMember of the combo boxes, and EntryID holds the same ID as
            ' text.
            contact.RecordID = CInt(row("ContactID"))
            contact.EntryID = CStr(row("ContactID"))
            DbiDayView1.Contacts.Add(contact)
        Next
    End Sub

    ''' <summary>
    ''' Loads the locations into dbiDayView by first populating the repositories's contact table then
    ''' defining the dbiDayView Location property as a datatable datasource (Databinding) - See FirstDraw event sub.
    ''' </summary>
    ''' <remarks>Locations are stored in a datatable in the repository. When the control DisplayLocations
    '''property  is set to true, then the control automatically sets the Locations collection property 
    ''' datasource to the datatable - important catch is that this is done in code so it is best to set the 
    ''' DisplayLocations to true in the FirstDraw event</remarks>
    Private Sub LoadLocations()
        'Set locations datasource to point to datatable
        DbiDayView1.Locations.Clear()
        ' Same pattern as LoadContacts: clear, then one item per row, with RecordID and Title
        ' feeding the dialog's location combo box.
        For Each row As DataRow In DayViewDemoDB.Locations.Rows
            Dim location As New dbiLocationItem
            location.Title = CStr(row("LocationTitle"))
            location.RecordID = CInt(row("LocationID"))
            location.EntryID = CStr(row("LocationID"))
            DbiDayView1.Locations.Add(location)
        Next
    End Sub

    ''' <summary>
    ''' Loads the appointments into dbiDayView by setting each dbiAppointmentItem's tag property to point
    ''' to the correct row in the repository (BD)
    ''' </summary>
    ''' <remarks>Appointments in this sample are stored in the repository (DB), but to increas efficiency
    ''' - only the appointments which are visible in the dbiDayView are loaded into the control.
    ''' The appointment is set with start, end, visible... (standard dbi records) and with Tag properies
    ''' which are are used to create datalinks.  In other words, the dbiAppointmentItem properties are bound 
    ''' to the records in the repository.  When a user changes the appointment properties and lcicks on the
    ''' Ok buttom these changes are updated in the repository.  Also if a user clicks on the apps. text,
    ''' then the repository apps. text field is updated. Likewise when adding and deleting and appointment,
    ''' the same actions are performed on the database
    ''' 
    ''' Important: because a Tag object is set with the linked record of the repository then the associated
    ''' DataRowView must be cast to a DayViewDemo.AppointmentRow, not just an object)</remarks>
    Private Sub LoadAppointments(ByVal dtDate2LoadStart As Date, ByVal dtDate2LoadEnd As Date)
        ' Any failure while filtering or converting is shown in a message box instead of being
        ' raised. Items added before the failure stay in the control.
        Try
            ''Create a collectionview which contains the appointments within the diisplay range - this will 
            ''improve efficiency by only adding appointments to the dbiDayView which are visible in the dbiDayView
            Dim appointmentSource As System.Data.DataRow()
            Dim filter As String
            'Build filter string
            filter = "StartDateTime >= '" & dtDate2LoadStart.ToShortDateString & "' "
            ' The end bound is the midnight after the date part of dtDate2LoadEnd.
            filter += "AND StartDateTime < '" & dtDate2LoadEnd.Date.AddDays(1).ToShortDateString & "'"
            appointmentSource = DayViewDemoDB.Appointments.Select(filter)
            For Each row As DataRow In appointmentSource
                'THINGS TO REMEMBER: the AppointmentItem.Tag property points to the 
                'row associated with the same table as the appointments collectionview
                'this is a pointer in memory and thus is quick
                Dim newapointment As New dbiAppointmentItem
                newapointment.Start = CDate(row.Item("StartDateTime"))
                newapointment.End = CDate(row.Item("EndDateTime"))
                newapointment.AllDayEvent = CType(row.Item("AllDayEvent"), Boolean)
                ' A DBNull text becomes an empty string. The other columns are converted directly,
                ' so they must hold values.
                newapointment.Text = CStr(IIf(IsDBNull(row.Item("AppointmentText")), "", row.Item("AppointmentText")))
                ' Contact and location IDs are passed as their string forms.
                newapointment.ContactID = row.Item("ContactID").ToString
                newapointment.LocationID = row.Item("LocationID").ToString
                newapointment.EntryID = row.Item("AppointmentID").ToString
                ' The handlers above depend on this exact object to write changes back.
                newapointment.Tag = row   'NOTE it is important to set to row! and not a rowview
                DbiDayView1.Appointments.Add(newapointment)
            Next
        Catch ex As Exception
            ' ex.ToString includes the stack trace in the message.
            MessageBox.Show("Error: " & ex.ToString, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' This routine is called by clicking on the new or edit button. The routine will create a dialog
    ''' box which contains the dbiDayView contact and location databound collections for combo boxes in the 
    ''' dialog. The dialog receives the appointment (select) as the tag of the control.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EditAppointment(ByVal appointment2Edit As dbiAppointmentItem)
        Dim appointmentDialog As dlgAppointmentDetail = New dlgAppointmentDetail(DayViewDemoDB)
        ' The item to edit travels to the dialog in its Tag.
        appointmentDialog.Tag = appointment2Edit
        'Bind contact and location databound collections to thwe combo boxes in the dailog
        appointmentDialog.ComboBoxContact.DataSource = DbiDayView1.Contacts
        appointmentDialog.ComboBoxContact.ValueMember = "RecordID"
        appointmentDialog.ComboBoxContact.DisplayMember = "Title"
        appointmentDialog.ComboBoxLocations.DataSource = DbiDayView1.Locations
        appointmentDialog.ComboBoxLocations.ValueMember = "RecordID"
        appointmentDialog.ComboBoxLocations.DisplayMember = "Title"
        'Show dialog and if user clicks OK, update dbiDayView appointment and repository
        appointmentDialog.ShowDialog()
        appointmentDialog.Dispose()
        appointmentDialog = Nothing
        'Initialize private variables
        DbiDayView1.SelectedAppointment = -1
        ' Undoes the ReadOnly set by the double-click and right-click handlers.
        appointment2Edit.ReadOnly = False
    End Sub

    ''' <summary>
    ''' When the user has clicked in eithers a time range or an appointment isplay the available 
    ''' context menu items for that object
    ''' </summary>
    ''' <param name="mode4Setting"></param>
    Private Sub SetContextMenu(ByVal mode4Setting As String)
        ' Every item in the strip is cast to ToolStripMenuItem, so the strip must hold only menu
        ' items.
        For Each item As ToolStripMenuItem In appointmentContextMenuStrip.Items
            ' Items are matched by their visible Text, so the cases must stay equal to the
            ' designer's "New", "Edit" and "Delete".
            Select Case item.Text
                Case "New"
                    ' Any mode other than the two used here hides all three items.
                    item.Visible = mode4Setting = "TimeSelected"
                Case "Edit"
                    item.Visible = mode4Setting = "AppointmentSelected"
                Case "Delete"
                    item.Visible = mode4Setting = "AppointmentSelected"
            End Select
        Next
    End Sub

    ''' <summary>
    ''' this routine sets the first day of the week to either the current monday or the preceeding monday
    ''' this is important when setting the daterange of the control since it sets the first day of its week
    ''' at 7 days offset from the current daterange
    ''' </summary>
    ''' <param name="dateInWeek"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getFirstMonday(ByVal dateInWeek As DateTime) As DateTime
        ' The time of day is kept. FirstDraw passes Today.Date, so its result is midnight.
        Dim NewDate As DateTime = dateInWeek

        ' Set beggining of week to today
        Select Case NewDate.DayOfWeek
            ' Sunday is treated as the last day of the week, so it goes back six days to the
            ' Monday before.
            Case DayOfWeek.Sunday
                NewDate = dateInWeek.AddDays(-6)
            Case DayOfWeek.Monday
                'do nothing
            Case Else 'tue-sat
                ' Example: a Thursday steps back three days to Monday. Saturday steps back five.
                While NewDate.DayOfWeek <> DayOfWeek.Monday
                    'find monday of this week
                    NewDate = NewDate.AddDays(-1)
                End While
        End Select
        ' A Monday input comes back unchanged.
        Return NewDate
    End Function

#End Region

End Class
