Imports Dbi.WinControl.DayView
Imports System.Drawing.Drawing2D
''' <summary>
''' Drives a demo form built around one dbiDayView. On first draw it fills the control with three
''' contacts, three locations, three tasks and nine appointments spread over three days; the two
''' combo boxes and the check box then set its AppointmentType, GroupType and GroupWithDate. Both
''' combo handlers apply the same rule to DisplayContact, DisplayLocation and DisplayTask: a column
''' kind is hidden whenever either type already names it, so the flags agree whichever combo changed
''' last. Every settings change ends in setTitleText, which rebuilds the control's title from the
''' combo texts and the dates. The other handlers show or hide a property grid bound to the control,
''' open web pages or a feedback mail, and close the form.
''' </summary>
Public Class FormMain


    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '******************************************************************************
        'Set minimum form and control size to ensure correct visual appearance.
        '******************************************************************************
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If

        ' Each combo lists every value of its enum, so SelectedValue is an enum value that the
        ' handlers below cast back with CInt.
        ComboBoxAppointmentType.DataSource = System.Enum.GetValues(GetType(enumAppointmentType))
        ComboBoxGroupType.DataSource = System.Enum.GetValues(GetType(enumGroupType))
    End Sub

    ''' <summary>
    ''' This runs once, before the control first paints, so the sample data and dates are in place
    ''' before anything is drawn.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As System.Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        '********************************************************************************************
        'At first draw, setup sample Appointments, Contacts, Locations, and Tasks data fields.
        '********************************************************************************************

        'Initialize Dates.
        DbiDayView1.Date = Now
        ' The end date is two days after the start, which gives three days in all and matches the
        ' three days of appointments made in LoadAppointments.
        DbiDayView1.DateEnd = Now.AddDays(2)

        'Load Appointments.
        LoadLocations()
        LoadContacts()
        LoadTasks()
        LoadAppointments()

        ' The title reads Date and DateEnd, so it is built only after both are set.
        Call setTitleText()

    End Sub

    ''' <summary>
    ''' A blank ContactID, LocationID or TaskID is filled with the EntryID of the first item in that
    ''' list, so a new appointment always belongs to some resource. This relies on FirstDraw having
    ''' loaded the lists, since an empty collection has no item 0.
    ''' </summary>
    Private Sub DbiDayView1_BeforeAppointmentAdd(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.BeforeAppointmentAddEventArgs) Handles DbiDayView1.BeforeAppointmentAdd
        '**********************************************************************************************
        'Set new appointment data fields to defaults.
        'This is needed to ensure that appointment is added to the resource when it is drawn
        'with a grouping-type specified in the GroupType property.
        '********************************************************************************************
        If e.Appointment.ContactID = "" Then
            e.Appointment.ContactID = Me.DbiDayView1.Contacts(0).EntryID
        End If
        If e.Appointment.LocationID = "" Then
            e.Appointment.LocationID = Me.DbiDayView1.Locations(0).EntryID
        End If
        If e.Appointment.TaskID = "" Then
            e.Appointment.TaskID = Me.DbiDayView1.Tasks(0).EntryID
        End If
    End Sub

    Private Sub ComboBoxAppointmentType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAppointmentType.SelectedIndexChanged
        '********************************************************************************
        'Change displayed Appointment Types
        'By default, checking the DayView.AppointmentType property will suppress display of 
        'column headings for Contacts, Locations, or Tasks if they are specified in the 
        'AppointmentType.  In this way, grouping/filtering using multiple levels (e.g Location
        'and Contact) will not result in duplicate headings. However, a user may want to
        'display redundant columns for specific applications.  Set the DisplayContact, 
        'DisplayLocation, or DisplayTask property manually to insert a column in a multi-level
        'filter/group scenario.
        '**********************************************************************************

        DbiDayView1.AppointmentType = CInt(Me.ComboBoxAppointmentType.SelectedValue)

        ' With no appointment type there is nothing to group by date, so GroupWithDate is cleared
        ' and the check box is unchecked and disabled. Unchecking it also runs its CheckedChanged
        ' handler.
        If DbiDayView1.AppointmentType = enumAppointmentType.None Then
            DbiDayView1.GroupWithDate = False
            CheckBoxGroupWithDate.Checked = False
            CheckBoxGroupWithDate.Enabled = False
        Else
            CheckBoxGroupWithDate.Enabled = True
        End If
        ' Each Display flag is False when its kind is either the AppointmentType or the GroupType,
        ' and True otherwise. For example, AppointmentType Location with GroupType Contact gives
        ' DisplayContact False, DisplayLocation False and DisplayTask True.
        If DbiDayView1.AppointmentType = enumAppointmentType.Contact Then
            DbiDayView1.DisplayContact = False
        Else
            If DbiDayView1.GroupType = enumGroupType.Contact Then
                DbiDayView1.DisplayContact = False
            Else
                DbiDayView1.DisplayContact = True
            End If
        End If
        If DbiDayView1.AppointmentType = enumAppointmentType.Location Then
            DbiDayView1.DisplayLocation = False
        Else
            If DbiDayView1.GroupType = enumGroupType.Location Then
                DbiDayView1.DisplayLocation = False
            Else
                DbiDayView1.DisplayLocation = True
            End If
        End If
        If DbiDayView1.AppointmentType = enumAppointmentType.Task Then
            DbiDayView1.DisplayTask = False
        Else
            If DbiDayView1.GroupType = enumGroupType.Task Then
                DbiDayView1.DisplayTask = False
            Else
                DbiDayView1.DisplayTask = True
            End If
        End If

        Call setTitleText()

    End Sub

    ''' <summary>
    ''' This mirrors the AppointmentType handler, with the two types swapped in the tests. Both
    ''' handlers must keep the same rule, or the flags would depend on which combo was changed last.
    ''' </summary>
    Private Sub ComboBoxGroupType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxGroupType.SelectedIndexChanged
        '********************************************************************************
        'Change displayed Group (Resource) Types
        'By default, checking the DayView.AppointmentType property will suppress display of 
        'column headings for Contacts, Locations, or Tasks if they are specified in the 
        'GroupType.  In this way, grouping/filtering using multiple levels (e.g Location
        'and Contact) will not result in duplicate headings. However, a user may want to
        'display redundant columns for specific appications.  Set the DisplayContact, 
        'DisplayLocation, or DisplayTask property manually to insert a column in a multi-level
        'filter/group scenario.
        '**********************************************************************************

        DbiDayView1.GroupType = CInt(Me.ComboBoxGroupType.SelectedValue)

        If DbiDayView1.GroupType = enumGroupType.Contact Then
            DbiDayView1.DisplayContact = False
        Else
            If DbiDayView1.AppointmentType = enumAppointmentType.Contact Then
                DbiDayView1.DisplayContact = False
            Else
                DbiDayView1.DisplayContact = True
            End If
        End If
        If DbiDayView1.GroupType = enumGroupType.Location Then
            DbiDayView1.DisplayLocation = False
        Else
            If DbiDayView1.AppointmentType = enumAppointmentType.Location Then
                DbiDayView1.DisplayLocation = False
            Else
                DbiDayView1.DisplayLocation = True
            End If
        End If
        If DbiDayView1.GroupType = enumGroupType.Task Then
            DbiDayView1.DisplayTask = False
        Else
            If DbiDayView1.AppointmentType = enumAppointmentType.Task Then
                DbiDayView1.DisplayTask = False
            Else
                DbiDayView1.DisplayTask = True
            End If
        End If

        ' Grouping by date needs a group type, so choosing None unchecks the date box, which also
        ' runs its CheckedChanged handler.
        If DbiDayView1.GroupType = enumGroupType.None Then
            CheckBoxGroupWithDate.Checked = False
        End If

        Call setTitleText()

    End Sub

    ''' <summary>
    ''' The check box state is copied straight into GroupWithDate. The title then shows a single
    ''' date when it is checked, and a date range when it is not.
    ''' </summary>
    Private Sub CheckBoxGroupWithDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGroupWithDate.CheckedChanged
        '***********************************************************************************************
        'If GroupWithDate is True, the control will filter for Appointments that match the 
        'DayView.Date property, and will show only those Appointments and their associated resources.
        'if GroupWithDate is False, all Appointments will be displayed, regardless of date, along with 
        'the specified GroupType of resource.
        '**********************************************************************************************

        DbiDayView1.GroupWithDate = CheckBoxGroupWithDate.Checked
        If DbiDayView1.GroupWithDate = True AndAlso DbiDayView1.GroupType = enumGroupType.None Then
            ' Setting Text on this drop-down list switches the group-type combo to its Contact entry,
            ' which brings its own SelectedIndexChanged handler into play.
            ComboBoxGroupType.Text = "Contact"
        End If

        Call setTitleText()

    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' Each time a tip pops up, its title is replaced with the name of the control it belongs
        ' to, so the title set in the designer is shown only until the first popup.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        ' The grid shares its area with the two group boxes on the right, so it is brought to the
        ' front before it is shown.
        PropertyGrid1.BringToFront()
        ' The link text always names the action the next click will take.
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        ' Process.Start passes the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        ' The subject and body are appended as query parts of a mailto address, and the body
        ' carries the form caption. The shell opens the default mail client with them.
        Dim address As String = "mailto:support@vendor.example"
        Dim subject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim body As String = "&body=" & Me.Text
        System.Diagnostics.Process.Start(address & subject & body)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles pictureBoxLogo.DoubleClick
        ' Opening this page needs a double-click on the logo, as the logo's tooltip says.
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

#Region "SampleData"

    ''' <summary>
    ''' These EntryIDs are the ones LoadAppointments assigns, and the first one added becomes the
    ''' default contact for new appointments.
    ''' </summary>
    Private Sub LoadContacts()
        'Enter sample Contact names.
        Dim contact As New Dbi.PIM.dbiContactItem
        contact.FirstName = "Robert"
        contact.LastName = "Smith"
        contact.EntryID = "SMITH1"
        Me.DbiDayView1.Contacts.Add(contact)

        contact = New Dbi.PIM.dbiContactItem
        contact.FirstName = "Heather"
        contact.LastName = "Johnson"
        contact.EntryID = "JOHNSON1"
        Me.DbiDayView1.Contacts.Add(contact)

        contact = New Dbi.PIM.dbiContactItem
        contact.FirstName = "David"
        contact.LastName = "Chang"
        contact.EntryID = "CHANG1"
        Me.DbiDayView1.Contacts.Add(contact)
    End Sub

    ''' <summary>
    ''' The titles added here are the labels shown when the view is grouped or filtered by location;
    ''' the EntryIDs are what the appointments refer to.
    ''' </summary>
    Private Sub LoadLocations()
        'Enter sample Locations.
        Dim location As New Dbi.PIM.dbiLocationItem
        location.Title = "Mtng Rm A"
        location.EntryID = "MEETINGA"
        Me.DbiDayView1.Locations.Add(location)

        location = New Dbi.PIM.dbiLocationItem
        location.Title = "Mtng Rm B"
        location.EntryID = "MEETINGB"
        Me.DbiDayView1.Locations.Add(location)

        location = New Dbi.PIM.dbiLocationItem
        location.Title = "Mtng Rm C"
        location.EntryID = "MEETINGC"
        Me.DbiDayView1.Locations.Add(location)
    End Sub

    ''' <summary>
    ''' The first task added, DEPTMTG, becomes the default task for new appointments.
    ''' </summary>
    Private Sub LoadTasks()
        'Enter sample Tasks.
        Dim Task As New Dbi.PIM.dbiTaskItem
        Task.Subject = "Dept. Meeting"
        Task.EntryID = "DEPTMTG"
        Me.DbiDayView1.Tasks.Add(Task)

        Task = New Dbi.PIM.dbiTaskItem
        Task.Subject = "Mgt. Meeting"
        Task.EntryID = "MGMTMTG"
        Me.DbiDayView1.Tasks.Add(Task)

        Task = New Dbi.PIM.dbiTaskItem
        Task.Subject = "Proj. Meeting"
        Task.EntryID = "PROJMTG"
        Me.DbiDayView1.Tasks.Add(Task)
    End Sub

    ''' <summary>
    ''' For each of three days (i = 0 to 2), three appointments are built, one per
    ''' contact/location/task triple, all offset from 08:30 that day. For example, when i = 1 and
    ''' the base is tomorrow at 08:30, appointment1 runs 11:30 to 16:30, appointment2 13:30 to 16:30
    ''' and appointment3 09:00 to 11:30.
    ''' </summary>
    Private Sub LoadAppointments()
        Dim startDate As DateTime = New DateTime
        Dim endDate As DateTime = New DateTime
        Dim i As Integer

        For i = 0 To 2
            ' Now.Date drops the time of day, so every start is counted from midnight of today
            ' plus i days.
            startDate = (Now.Date.AddDays(i)).AddHours(8)
            startDate = startDate.AddMinutes(30)
            ' endDate, two hours after the base time, is used only by appointment1 on the first
            ' day (08:30 to 10:30).
            endDate = startDate.AddHours(2)

            Dim appointment1 As Dbi.PIM.dbiAppointmentItem
            Select Case i
                Case 0
                    appointment1 = New Dbi.PIM.dbiAppointmentItem(startDate, endDate, "3rd Quarter Projections")
                Case 1
                    appointment1 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(3), startDate.AddHours(8), "Acme Co. Integration")
                Case 2
                    appointment1 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(3), startDate.AddHours(5), "Year End Forecast")
                Case Else
                    appointment1 = New Dbi.PIM.dbiAppointmentItem(startDate, endDate, "3rd Quarter Projections")
            End Select
            ' The resource IDs are fixed per appointment slot. Grouping by any one resource type
            ' therefore puts each day's three appointments in three different columns.
            appointment1.ContactID = "SMITH1"
            appointment1.LocationID = "MEETINGA"
            appointment1.TaskID = "PROJMTG"
            Me.DbiDayView1.Appointments.Add(appointment1)

            Dim appointment2 As Dbi.PIM.dbiAppointmentItem
            Select Case i
                Case 0
                    appointment2 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(6), startDate.AddHours(8), "Weekly")
                Case 1
                    appointment2 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(5), startDate.AddHours(8), "Staffing Projections")
                Case 2
                    appointment2 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(1), startDate.AddHours(3), "Budget Review")
                Case Else
                    appointment2 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(4), startDate.AddHours(6), "Weekly")
            End Select
            appointment2.ContactID = "JOHNSON1"
            appointment2.LocationID = "MEETINGB"
            appointment2.TaskID = "MGMTMTG"
            Me.DbiDayView1.Appointments.Add(appointment2)

            Dim appointment3 As Dbi.PIM.dbiAppointmentItem
            Select Case i
                Case 0
                    appointment3 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(2).AddMinutes(30), startDate.AddHours(5), "Accounting")
                Case 1
                    appointment3 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(0).AddMinutes(30), startDate.AddHours(3), "R and D")
                Case 2
                    appointment3 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(6).AddMinutes(30), startDate.AddHours(9), "Human Resources")
                Case Else
                    appointment3 = New Dbi.PIM.dbiAppointmentItem(startDate.AddHours(2).AddMinutes(30), startDate.AddHours(5), "Accounting")
            End Select
            appointment3.ContactID = "CHANG1"
            appointment3.LocationID = "MEETINGC"
            appointment3.TaskID = "DEPTMTG"
            Me.DbiDayView1.Appointments.Add(appointment3)

        Next

    End Sub

#End Region

    ''' <summary>
    ''' The combo texts are the display names of the selected enum values. For example,
    ''' AppointmentType Location with GroupType None and the box unchecked gives "...Appointment
    ''' Type = Location and Group Type = None", followed by a line break and "for" the long start
    ''' date "to" the long end date.
    ''' </summary>
    Private Sub setTitleText()
        'Set the Title to indicate the type of display

        Dim titleText As String = "Meeting Schedule:  Filter by Appointment Type = "
        titleText = titleText & (Me.ComboBoxAppointmentType.Text)
        titleText = titleText & " and Group Type = " & (Me.ComboBoxGroupType.Text) & vbCrLf
        ' When grouping by date, only Date is shown, because only appointments on that date are
        ' displayed.
        If DbiDayView1.GroupWithDate = True Then
            titleText = titleText & "for " & DbiDayView1.Date.ToLongDateString
        Else
            titleText = titleText & "for " & DbiDayView1.Date.ToLongDateString & " to " & DbiDayView1.DateEnd.ToLongDateString
        End If
        DbiDayView1.TitleText = titleText

    End Sub


End Class
