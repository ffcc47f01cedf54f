Imports Dbi.WinControl.Calendar
Imports Dbi.PIM
Imports System
Imports System.Data
Imports System.Drawing
Imports System.ComponentModel
Imports System.Diagnostics

''' <summary>
''' Wires the calendar control to the typed dataset. FirstDraw loads the XML file, shifts the dates
''' and fills the control. Mouse events record which button was pressed and which appointment is
''' under the cursor, and the context menu uses both to choose between New and Edit/Delete.
''' FormClosing writes the dataset back to the same file.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' Set once in FirstDraw and read again in FormClosing, so the file that was read is the file
    ''' that gets overwritten.
    ''' </summary>
    Public xmlFilePath As String
    ''' <summary>
    ''' Index into DbiCalendar1.Appointments from AppointmentAt, or -1 when the pointer is over no
    ''' appointment. It is refreshed on every DateOver and read when the context menu opens.
    ''' </summary>
    Public appointmentOver As Integer
    ''' <summary>
    ''' Holds the button from the latest MouseDown so DateClick, whose arguments carry no button,
    ''' can tell a right click from a left click.
    ''' </summary>
    Public mouseButtonClicked As Windows.Forms.MouseButtons = Windows.Forms.MouseButtons.None
    ''' <summary>
    ''' One shared font instance given to both loaded and newly created appointments, so all of them
    ''' render alike.
    ''' </summary>
    Private appointmentFont As Font = New System.Drawing.Font("Segoe UI", 8.0)

    ''' <summary>
    ''' The order matters. The file is read before the dates are shifted, and the dates are shifted
    ''' before the visible range is filtered. Contacts and locations are loaded before appointments
    ''' and before any dialog binds its combo boxes to those collections.
    ''' </summary>
    Private Sub DbiCalendar1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalendar1.FirstDraw

        '
        ' First Draw fires once dbiCalendar is first drawn, making it the easiest place to implement a time consuming process.

        '
        ' Load the simulated database (xml) data file...
        xmlFilePath = System.Windows.Forms.Application.StartupPath + "\dbiCalendarDataBindingDB.xml"
        ' With no file the dataset stays as the designer built it, and nothing is read.
        If System.IO.File.Exists(xmlFilePath) Then
            calendarDemoDB.ReadXml(xmlFilePath)
        End If

        '
        ' Make appointment dates the next occuring months where they occured in this calendar month.  For example, if
        ' you desgin an appointment today (Nov. 15) and then open the program five months later, you will see the 
        ' appointment displays on Nov. 15 of the next year...even though it was created five months ago May 15.
        MakeAppointmentsCurrent()

        '
        ' Set the date to the first of the current month as default.
        DbiCalendar1.DateStart = Today.Date.AddDays(-1 * (Today.Day) + 1)
        ' The range runs from the first of the current month to 31 days later. For example, with
        ' today 15 Nov, DateStart is 15 - 15 + 1 = 1 Nov and DateEnd is 2 Dec.
        DbiCalendar1.DateEnd = DbiCalendar1.DateStart.AddDays(31)
        DbiCalendar1.Date = Today.Date

        ' 
        ' Now load the Calendar control with appointment information from our database using our practice data access layer.
        LoadContacts()
        LoadLocations()
        ' Only rows whose start falls inside the range just set are added to the control.
        LoadAppointments(DbiCalendar1.DateStart, DbiCalendar1.DateEnd)

    End Sub

    ''' <summary>
    ''' Acts only when the last MouseDown was the right button, so left clicks just select a date.
    ''' Setting Date first gives the New handler the clicked day.
    ''' </summary>
    Private Sub DbiCalendar1_DateClick(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.DateEventArgs) Handles DbiCalendar1.DateClick

        ' Observe a right mouse button click on a date (for an available time) or overtop of an appointtment.
        If mouseButtonClicked = Windows.Forms.MouseButtons.Right Then
            ' New appointment...bring up the new appointment form.
            DbiCalendar1.Date = e.Date
            ' Cursor.Position is in screen coordinates, so it is converted to the calendar's
            ' client coordinates before the menu is placed relative to DbiCalendar1.
            appointmentContextMenuStrip.Show(DbiCalendar1, DbiCalendar1.PointToClient(Cursor.Position))
        End If

    End Sub

    ''' <summary>
    ''' Runs as the pointer moves over dates. The menu later opens at the same spot, so the index
    ''' captured here is the appointment the user right-clicked.
    ''' </summary>
    Private Sub DbiCalendar1_DateOver(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.DateEventArgs) Handles DbiCalendar1.DateOver
        ' Determine if mouse if over an existing appoinment.  This code is intended to work with the context menu.  Since the context menu
        ' moves the mouse to the main form, the appointmentover value must be caputred when the mouseover fires.   The variable "appointmentOver"
        ' contains the index to the appointment mouse is over - if not over appointment, value is -1.


        Dim LocationOnForm As Point = DbiCalendar1.PointToClient(Cursor.Position)

        ' The converted point is relative to the calendar control, which is the space that
        ' AppointmentAt is given here.
        appointmentOver = DbiCalendar1.AppointmentAt(LocationOnForm.X, LocationOnForm.Y)

    End Sub

    ''' <summary>
    ''' MouseDown fires before DateClick, and that order is what lets DateClick read the button
    ''' stored here.
    ''' </summary>
    Private Sub DbiCalendar1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DbiCalendar1.MouseDown

        ' We want to observe both right and left click mouse down to determine what is being clicked (with what button).

        mouseButtonClicked = e.Button

    End Sub

    ''' <summary>
    ''' Skips the context menu and opens the same edit path that the Edit menu item uses.
    ''' </summary>
    Private Sub DbiCalendar1_AppointmentDoubleClick(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.AppointmentItemEventArgs) Handles DbiCalendar1.AppointmentDoubleClick

        ' A dbcCalendar appointment already exists, edit appointment.
        EditAppointment(e.AppointmentItem)

    End Sub

    ''' <summary>
    ''' Opens the detail dialog with an empty Tag. After the dialog closes, a non-Nothing Tag is
    ''' taken as the new dbiAppointmentItem and added to the calendar; otherwise nothing changes.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, _
                                           ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click

        Dim appointmentDialog As New dlgAppointmentDetail(calendarDemoDB)

        ' Activate appointment dialog to create or edit an appoiontment.
        '
        ' Open to add new appointment.
        '
        appointmentDialog.Tag = Nothing

        ' The draft date time selected is passed.
        appointmentDialog.DateTimePickerStartDate.Value = DbiCalendar1.Date
        ' The default start is 08:00 on the chosen day. With DbiCalendar1.Date at midnight on 3
        ' Mar, the start time becomes 3 Mar 08:00.
        appointmentDialog.DateTimePickerStartTime.Value = appointmentDialog.DateTimePickerStartDate.Value.AddHours(8)
        appointmentDialog.DateTimePickerEndDate.Value = appointmentDialog.DateTimePickerStartDate.Value
        ' End date and time start equal to the start values, so a new appointment begins with zero
        ' length until the user changes it.
        appointmentDialog.DateTimePickerEndTime.Value = appointmentDialog.DateTimePickerStartTime.Value

        ' Bind contact and location comboboxes to the lookup data from the lookup arrays from calendar.
        ' For better data management, a centralized database or web server in the real world should
        ' provide pickups from the calendar control.  This really is up to the user.  For this example,
        ' we'll just use the calendar control as structured.
        appointmentDialog.ComboBoxContact.DataSource = DbiCalendar1.Contacts
        ' RecordID matches the integer ContactID that LoadContacts stored, and Title is the "Last,
        ' First" text it built.
        appointmentDialog.ComboBoxContact.ValueMember = "RecordID"
        appointmentDialog.ComboBoxContact.DisplayMember = "Title"
        appointmentDialog.ComboBoxLocations.DataSource = DbiCalendar1.Locations
        ' Same pairing for locations: RecordID is LocationID and Title is LocationTitle.
        appointmentDialog.ComboBoxLocations.ValueMember = "RecordID"
        appointmentDialog.ComboBoxLocations.DisplayMember = "Title"

        ' Show the dialog.
        appointmentDialog.ShowDialog()

        ' Tag was cleared before ShowDialog, so it is non-Nothing only if the dialog set it while
        ' open.
        If appointmentDialog.Tag IsNot Nothing Then

            Dim newAppointment As dbiAppointmentItem = CType(appointmentDialog.Tag, dbiAppointmentItem)
            newAppointment.Font = appointmentFont
            ' Only the calendar collection is changed here; this handler touches no dataset row.
            DbiCalendar1.Appointments.Add(newAppointment)

        End If

        appointmentDialog.Dispose()
        appointmentDialog = Nothing

    End Sub

    ''' <summary>
    ''' The Tag was set in the Opening handler. Edit is shown only in that case, so the cast finds
    ''' an appointment.
    ''' </summary>
    Private Sub EditToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        ' Open the appointment stored in the context menu's Tag for editing.
        EditAppointment(DirectCast(appointmentContextMenuStrip.Tag, dbiAppointmentItem))
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click

        ' The appointment captured when the menu opened, not the one under the cursor now.
        Dim currentAppointment As dbiAppointmentItem = CType(appointmentContextMenuStrip.Tag, dbiAppointmentItem)

        ' delete the appointment from the dataset...the original table row is referenced in the .tag of the appointment object.
        ' the dataset record will now be immediately deleted and removed from your database when your database event is called.
        ' with this demo, everyting is managed through the XML file with the xml dataset (simulating te remote database).
        ' based on a user's database technology, the deletion could occur when your database event is called or, if you are working
        ' with your dataset live, changes are automatically updated to the database when using a data adapter etc.
        '

        ' dbiCalendar makes a clone of the original object and so is not directly bound to the calendar.
        ' when appointments are added, it is to the cloned object that the .tag is set.
        Dim dataBoundDataRow As DataRow = CType(currentAppointment.Tag, DataRow)

        ' The row is deleted before the calendar item is removed. If Delete throws, the catch runs
        ' and the appointment stays on screen.
        Try

            ' DataRow.Delete marks an existing row as Deleted, and the next WriteXml omits it. A
            ' row added since loading is removed from the table outright.
            dataBoundDataRow.Delete()
            DbiCalendar1.Appointments.Remove(currentAppointment)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Tag is updated only when the pointer is over an appointment. When it is not, an older Tag
    ''' may remain, but Edit and Delete are hidden, so nothing reads it.
    ''' </summary>
    Private Sub appointmentContextMenuStrip_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles appointmentContextMenuStrip.Opening

        ' Basesd on the appointmentOver object set when mousing over dbiCalendar, either set the menu items for no selectecd
        ' appointment or a selected appointment.

        If appointmentOver > -1 Then
            ' Set the taf equal to the appointment you are over.
            appointmentContextMenuStrip.Tag = DbiCalendar1.Appointments(appointmentOver)
            ' The mode strings must match the ones that SetContextMenu compares against.
            SetContextMenu("AppointmentSelected")
        Else
            SetContextMenu("AppointmentNotSelected")
        End If

    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup

        ' Replaces the designer's title with the Name of the hovered control each time a tooltip
        ' pops up.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name

    End Sub

    Private Sub LinkLabelShowdbiControlProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiControlProperties.LinkClicked

        ' The grid sits at the same position as GroupBoxOne and overlaps GroupBox1. It is brought
        ' forward so that, once visible, it covers them.
        PropertyGrid1.BringToFront()

        ' Toggles visibility and keeps the link text naming the next action.
        If PropertyGrid1.Visible Then

            PropertyGrid1.Visible = False

            LinkLabelShowdbiControlProperties.Text = "Show dbiCalendar Property Inspector"

        Else

            PropertyGrid1.Visible = True

            LinkLabelShowdbiControlProperties.Text = "Hide dbiCalendar Property Inspector"

        End If


    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked

        ' Opens the product page through the shell's default handler.
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")

    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked

        Dim url As String
        Dim subject As String
        Dim body As String

        ' Builds a mailto URI with subject and body query parts, which the shell hands to the
        ' default mail client.
        url = "mailto:support@controls-vendor.example"

        subject = "?subject=Feedback Submission - dbiCalendar VB.NET Sample Application"

        ' Text here is the form's caption, so the caption becomes the mail body.
        body = "&body=" + Text

        Process.Start(url + subject + body)

    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes every table back to the file that was read, including the shifted dates, the new
    ''' last-update date and any deletions.
    ''' </summary>
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'Update the XML file with the changes.
        calendarDemoDB.WriteXml(xmlFilePath)

    End Sub

#Region " Private / Utility Functions "

    '
    ' This function is written specificly for this data set which includes schedule and calendar items only.
    ' It moves every appointment forward by the number of whole months that have passed since the
    ' last update, then sets the last update date to today.

    Private Sub MakeAppointmentsCurrent()

        Dim dateLastUpdate As Date
        Dim monthDeltaSinceUpdate As Integer = 0

        ' The last update date is read from the System table of the database (xml file).  One would add code 
        ' to populate the database with a current date upon the first successful save and then update that date with each save.
        If calendarDemoDB.System.Rows.Count = 0 Then Exit Sub
        dateLastUpdate = CDate(calendarDemoDB.System.Rows(0).Item("DataBaseDate"))
        ' DateDiff with DateInterval.Month counts calendar month boundaries crossed, not elapsed
        ' days. For example, last update 20 Jan and today 5 Mar gives 2, and 31 Jan to 1 Feb gives
        ' 1.
        monthDeltaSinceUpdate = DateDiff(DateInterval.Month, dateLastUpdate.Date, Today.Date)
        ' A zero or negative difference leaves every row and the last-update date unchanged, so
        ' running twice in one month shifts nothing.
        If monthDeltaSinceUpdate > 0 Then
            Dim datCurrentAppt As Date
            Dim datEndDate As Date
            Dim drCurrentAppt As DataRow
            ' Walks every appointment row, not only those in the visible range.
            For Each drCurrentAppt In calendarDemoDB.Appointments.Rows
                datCurrentAppt = CDate(drCurrentAppt.Item("StartDateTime"))
                datEndDate = CDate(drCurrentAppt.Item("EndDateTime"))
                ' AddMonths clamps to the last valid day, and start and end are shifted
                ' separately. For example, a 31 Jan to 1 Feb appointment moved by 1 becomes 28 Feb
                ' (29 in a leap year) to 1 Mar, which changes its length.
                datCurrentAppt = datCurrentAppt.AddMonths(monthDeltaSinceUpdate)
                datEndDate = datEndDate.AddMonths(monthDeltaSinceUpdate)
                drCurrentAppt.Item("StartDateTime") = datCurrentAppt
                drCurrentAppt.Item("EndDateTime") = datEndDate
            Next
            'set last update date to today
            calendarDemoDB.System.Rows(0).Item("DatabaseDate") = Date.Today
        End If

    End Sub


    ''' <summary>
    ''' Rebuilds the calendar's contact list from the Contacts table. Clearing first means a repeat
    ''' call does not duplicate entries.
    ''' </summary>
    Private Sub LoadContacts()
        ' Clear any previously loaded data.
        DbiCalendar1.Contacts.Clear()

        ' Load the contact collection by looping though each row in our table
        ' adding a item to the collection for each row.
        Dim dataBaseRowContact As DataRow
        For Each dataBaseRowContact In calendarDemoDB.Contacts.Rows
            Dim contactItem As New dbiContactItem
            contactItem.LastName = CStr(dataBaseRowContact.Item("LastName"))
            contactItem.FirstName = CStr(dataBaseRowContact.Item("FirstName"))
            'For Title we provide the full name.
            contactItem.Title = CStr(dataBaseRowContact.Item("LastName") & ", " & dataBaseRowContact.Item("FirstName"))
            ' The same ContactID is stored twice, as an integer RecordID for the combo box value
            ' and as a string EntryID.
            contactItem.RecordID = CInt(dataBaseRowContact.Item("ContactID"))
            contactItem.EntryID = CStr(dataBaseRowContact.Item("ContactID"))
            DbiCalendar1.Contacts.Add(contactItem)
        Next

    End Sub

    ''' <summary>
    ''' Mirrors LoadContacts for the Locations table: it clears first, then takes Title from
    ''' LocationTitle and both IDs from LocationID.
    ''' </summary>
    Private Sub LoadLocations()
        ' Clear any previously loaded data.
        DbiCalendar1.Locations.Clear()

        ' Load the locations
        Dim dataRowLocation As DataRow
        For Each dataRowLocation In calendarDemoDB.Locations.Rows
            Dim locationItem As New dbiLocationItem
            locationItem.Title = CStr(dataRowLocation.Item("LocationTitle"))
            locationItem.RecordID = CInt(dataRowLocation.Item("LocationID"))
            locationItem.EntryID = CStr(dataRowLocation.Item("LocationID"))
            DbiCalendar1.Locations.Add(locationItem)
        Next

    End Sub

    ''' <summary>
    ''' Selects rows by start date only, so an appointment that begins before the range but ends
    ''' inside it is not loaded.
    ''' </summary>
    Private Sub LoadAppointments(ByVal dtDate2LoadStart As Date, ByVal dtDate2LoadEnd As Date)
        '
        ' This function is called when the calendar is first drawn.
        ' It populates the dbiCalendar with the appointments in the given date range.

        Try

            ' Create a filter for the appointments based on the visible dates.
            Dim dataBaseFilter As String
            ' The upper bound is the end date at midnight. With DateEnd 2 Dec, an appointment
            ' starting 2 Dec 10:00 is not selected.
            dataBaseFilter = "StartDateTime >= '" & dtDate2LoadStart.ToShortDateString & "' "
            dataBaseFilter = dataBaseFilter & "AND " & _
                "StartDateTime <= '" & dtDate2LoadEnd.Date.ToShortDateString & "'"
            Dim drAppointmentsInRange() As DataRow
            drAppointmentsInRange = calendarDemoDB.Appointments.Select(dataBaseFilter)
            Dim drAppointment As DataRow
            For Each drAppointment In drAppointmentsInRange

                Dim noteDay As New dbiAppointmentItem
                noteDay.Start = CDate(drAppointment.Item("StartDateTime"))
                noteDay.End = CDate(drAppointment.Item("EndDateTime"))
                noteDay.AllDayEvent = CBool(drAppointment.Item("AllDayEvent"))
                ' A DBNull text becomes an empty string. The other columns are cast directly and
                ' assume values are present.
                noteDay.Text = CStr(IIf(IsDBNull(drAppointment.Item("AppointmentText")), "", drAppointment.Item("AppointmentText")))
                noteDay.ContactID = drAppointment.Item("ContactID").ToString
                noteDay.LocationID = drAppointment.Item("LocationID").ToString
                noteDay.EntryID = drAppointment.Item("AppointmentID").ToString
                ' Keeping the source DataRow in Tag is what lets Delete and the edit dialog reach
                ' the dataset row from a calendar item.
                noteDay.Tag = drAppointment
                noteDay.Font = appointmentFont
                DbiCalendar1.Appointments.Add(noteDay)

            Next

        Catch ex As Exception
            ' Any failure while building items stops the loop. Items added before the failure
            ' remain in the calendar.
            MessageBox.Show("Error: " & ex.ToString, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Hands the dialog the dataset and the appointment through its Tag. This method does nothing
    ''' after ShowDialog, so any change to the item or its row is up to the dialog.
    ''' </summary>
    Private Sub EditAppointment(ByVal appointment2Edit As dbiAppointmentItem)

        Dim appointmentDialog As New dlgAppointmentDetail(calendarDemoDB)

        ' Activate appointment dialog to create or edit an appoiontment.
        '
        ' Open to edit the appointment...pass the dbiAppointmentItem in the Tag of the dialog. 
        ' The dialog will use the DataRowView.EndEdit and cancel to make changes.
        ' the original data row is referenced in the .tag of the calendar's appointment object.
        ' dbiCalendar makes a clone of the original object and so is not directly bound to the calendar.
        ' when appointments are added, it is to the cloned object that the .tag is set.
        appointmentDialog.Tag = appointment2Edit

        ' Bind contact and location comboboxes to the lookup data from the lookup arrays from calendar.
        ' For better data management, a centralized database or web server in the real world should
        ' provide pickups from the calendar control.  This really is up to the user.  For this example,
        ' we'll just use the calendar control as structured.
        appointmentDialog.ComboBoxContact.DataSource = DbiCalendar1.Contacts
        appointmentDialog.ComboBoxContact.ValueMember = "RecordID"
        appointmentDialog.ComboBoxContact.DisplayMember = "Title"
        appointmentDialog.ComboBoxLocations.DataSource = DbiCalendar1.Locations
        appointmentDialog.ComboBoxLocations.ValueMember = "RecordID"
        appointmentDialog.ComboBoxLocations.DisplayMember = "Title"

        ' Show the dialog.
        appointmentDialog.ShowDialog()

        appointmentDialog.Dispose()
        appointmentDialog = Nothing

    End Sub


    ''' <summary>
    ''' Matches items by their Text, so renaming "New", "Edit" or "Delete" in the designer would
    ''' leave that item's visibility unchanged. New and Edit/Delete are mutually exclusive for a
    ''' given mode.
    ''' </summary>
    Private Sub SetContextMenu(ByVal mode4Setting As String)

        ' Show or hide options.
        '
        Dim menuItem As ToolStripMenuItem
        For Each menuItem In appointmentContextMenuStrip.Items
            Select Case menuItem.Text
                Case "New"
                    menuItem.Visible = (mode4Setting = "AppointmentNotSelected")
                Case "Edit"
                    menuItem.Visible = (mode4Setting = "AppointmentSelected")
                Case "Delete"
                    menuItem.Visible = (mode4Setting = "AppointmentSelected")
            End Select
        Next

    End Sub

#End Region

    ''' <summary>
    ''' Opens the component page in the default browser.
    ''' </summary>
    Private Sub btnFeatures_Click(sender As Object, e As EventArgs) Handles btnFeatures.Click
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ComponentPage_dbiCalendar.aspx")
    End Sub

    ''' <summary>
    ''' Clicking the logo opens the same product page as the website link.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
End Class
