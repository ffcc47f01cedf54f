''' <summary>
''' Drives a demo form built around one calendar control. When the control raises FirstDraw, the
''' handler sets a date range, fills the control's locations, contacts, tasks and appointments with
''' fixed sample data, and binds three combo boxes to the library's enums. After that, each option
''' control writes straight through to one calendar property. The group type handler also resets the
''' other option controls, whose own handlers then fire in a chain. Clicks on an appointment or on a
''' day's arrow indicator build text for two separate tooltips, and every click, and every
''' mouse-over of the option panels, hides both first, so at most one of them shows.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' Created once in the constructor and assigned to every sample appointment, so all of them
    ''' share this one 6.5 point sans-serif Font object.
    ''' </summary>
    Private appointmentFont As Font

    Sub New()
        appointmentFont = New Font(FontFamily.GenericSansSerif, 6.5, FontStyle.Regular, GraphicsUnit.Point)

        InitializeComponent()
    End Sub

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only when testDPISetting reports 120 is hookFormObjects called, with the arguments 1 and
        ' 2; for any other result the designer layout is left as it is.
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If

    End Sub

    ''' <summary>
    ''' The date range comes first because LoadAppointments places its items relative to DateStart,
    ''' and the four lists are loaded before the combo boxes are bound, since binding and selecting
    ''' values fire the handlers that reconfigure the calendar.
    ''' </summary>
    Private Sub DbiCalendar1_FirstDraw(sender As Object, e As EventArgs) Handles DbiCalendar1.FirstDraw
        ' Subtracting one less than the day number lands on the 1st of the month and keeps the
        ' current time of day, e.g. on the 17th AddDays(-16) gives the 1st; DateEnd is 31 days
        ' after now, not after the start.
        Dim dateStartValue As DateTime = Now.AddDays(-Now.Day + 1) 'set to first of current month
        DbiCalendar1.DateStart = dateStartValue
        DbiCalendar1.DateEnd = Now.AddDays(31)

        ' Locations, contacts and tasks go in before appointments, whose ContactID, LocationID and
        ' TaskID values refer to the EntryID strings these methods assign.
        LoadLocations()
        LoadContacts()
        LoadTasks()
        LoadAppointments()

        'set the calendar control properties to props on the form
        ComboBoxGroupType.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.Calendar.enumGroupType))
        ' Binding to Enum.GetValues makes each list item a boxed enum value, which the handlers
        ' below turn into a number with CInt.
        ComboBoxAppointmentDetail.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.Calendar.AppointmentDetail))
        ComboBoxNavigationStyle.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.Calendar.enumNavigationStyle))

        'set initial values for control as set in properties (by default 'automatically' set)
        NumericUpDownDisplayCalendars.Value = 1
        ' Order matters: the navigation handler reads DisplayCalendars, so the count of one is set
        ' first, and the designer's value of 3 makes that a real change, so ValueChanged pushes 1
        ' to the control.
        ComboBoxNavigationStyle.SelectedItem = Dbi.WinControl.Calendar.enumNavigationStyle.Auto
        ComboBoxGroupType.SelectedItem = Dbi.WinControl.Calendar.enumGroupType.None

    End Sub

    Private Sub DbiCalendar1_AppointmentClick(sender As System.Object, e As Dbi.WinControl.Calendar.AppointmentItemEventArgs) Handles DbiCalendar1.AppointmentClick
        'display appointment data in tooltip when appointment is clicked

        ToolTipAppointmentInfo.RemoveAll()
        ' Both tooltips are cleared before this one is shown, so a day summary from an earlier
        ' arrow click never stays beside the appointment detail.
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)

        ToolTipAppointmentInfo.ToolTipTitle = e.AppointmentItem.Text
        ' The format gives weekday, month name, day and a 12-hour time with AM or PM, used for
        ' both the start and the end.
        Dim appointmentData As String = "From: " & e.AppointmentItem.Start.ToString("dddd MMMM d - hh:mm tt")
        appointmentData &= vbCrLf & "To: " & e.AppointmentItem.End.ToString("dddd MMMM d - hh:mm tt")
        ToolTipAppointmentInfo.Show(appointmentData, DbiCalendar1)
    End Sub

    ''' <summary>
    ''' Builds one text listing every item in the Appointments collection that touches the clicked
    ''' date, whatever GroupType is set, and shows it in the second tooltip.
    ''' </summary>
    Private Sub DbiCalendar1_ArrowIndicatorClick(sender As Object, e As Dbi.WinControl.Calendar.ArrowIndicatorClickEventArgs) Handles DbiCalendar1.ArrowIndicatorClick
        Dim appt As Dbi.PIM.dbiAppointmentItem

        Dim appointmentData As String = ""

        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)

        For Each appt In DbiCalendar1.Appointments
            'get all appointments for the selected date
            Dim isApptOnDate As Boolean = False
            Dim isAllDayInst As Boolean = False
            ' The branches sort each item by whether it starts on, ends on, or spans across
            ' e.Date; isAllDayInst is True only when both start and end fall on that date, and
            ' items lying wholly before or after it are skipped.
            If appt.Start.Date = e.Date Then
                isApptOnDate = True
                If appt.End.Date = e.Date Then
                    isAllDayInst = True
                Else
                    isAllDayInst = False
                End If
            Else
                If appt.End.Date = e.Date Then
                    isApptOnDate = True
                    isAllDayInst = False
                Else
                    ' Example: the sample vacation runs from midnight of day D+1 to midnight of
                    ' D+7, so clicking D+3 matches here; clicking D+7 also lists it through the
                    ' End.Date test above, because its end at midnight carries that date.
                    If appt.Start.Date < e.Date And appt.End.Date > e.Date Then
                        isApptOnDate = True
                        isAllDayInst = False
                    End If
                End If
            End If

            If isApptOnDate Then
                ' Same-day items show only times, e.g. "From: 08:30 AM To: 10:30 AM ... 3rd
                ' Quarter Projections", while items crossing a day boundary show weekday and date
                ' as well, so their real start and end can be read.
                If isAllDayInst Then
                    appointmentData &= "From: " & appt.Start.ToString("hh:mm tt")
                    appointmentData &= " To: " & appt.End.ToString("hh:mm tt")
                Else
                    appointmentData &= "From: " & appt.Start.ToString("dddd MMMM d - hh:mm tt")
                    appointmentData &= " To: " & appt.End.ToString("dddd MMMM d - hh:mm tt")
                End If
                ' Each entry ends with a blank line; when nothing matches, the tooltip is shown
                ' with empty text under its dated title.
                appointmentData &= " ... " & appt.Text & vbCrLf & vbCrLf
            End If
        Next

        ToolTipArrowClick.ToolTipTitle = "All appointments for " & e.Date.ToLongDateString
        ToolTipArrowClick.Show(appointmentData, DbiCalendar1)

    End Sub

    Private Sub ComboBoxGroupType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxGroupType.SelectedIndexChanged
        'grouptype determines how multiple calendars are displayed when DisplayCalendars > 1

        DbiCalendar1.GroupType = CInt(ComboBoxGroupType.SelectedValue)

        ' Setting these controls fires their own handlers in turn. For None, the count goes to 1,
        ' then Auto meets DisplayCalendars = 1 and the navigation box is disabled too. For any
        ' group, the count goes to 2, and Arrows makes the navigation handler set 2 again, which
        ' raises no second ValueChanged because the value does not change.
        If DbiCalendar1.GroupType = Dbi.WinControl.Calendar.enumGroupType.None Then
            NumericUpDownDisplayCalendars.Value = 1
            NumericUpDownDisplayCalendars.Enabled = False
            ComboBoxAppointmentDetail.SelectedItem = Dbi.WinControl.Calendar.AppointmentDetail.Full
            ComboBoxNavigationStyle.SelectedItem = Dbi.WinControl.Calendar.enumNavigationStyle.Auto
        Else
            NumericUpDownDisplayCalendars.Value = 2
            NumericUpDownDisplayCalendars.Enabled = True
            ComboBoxAppointmentDetail.SelectedItem = Dbi.WinControl.Calendar.AppointmentDetail.Preview
            ComboBoxNavigationStyle.SelectedItem = Dbi.WinControl.Calendar.enumNavigationStyle.Arrows
        End If

    End Sub

    Private Sub NumericUpDownDisplayCalendars_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownDisplayCalendars.ValueChanged
        ' The designer limits the spinner to 1 through 3, so DisplayCalendars only receives those
        ' values from here.
        DbiCalendar1.DisplayCalendars = Convert.ToInt32(NumericUpDownDisplayCalendars.Value)
    End Sub

    Private Sub ComboBoxAppointmentDetail_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxAppointmentDetail.SelectedIndexChanged
        ' CInt turns the bound enum item into its underlying number before it reaches the
        ' control's property.
        DbiCalendar1.AppointmentDetail = CInt(ComboBoxAppointmentDetail.SelectedItem)
    End Sub

    Private Sub ComboBoxNavigationStyle_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxNavigationStyle.SelectedIndexChanged

        ' Navigation style and calendar count are tied: only Auto together with a single calendar
        ' disables this box; any other style, or Auto while several calendars show, re-enables it
        ' and sets the count to 2, which also lowers a count of 3.
        DbiCalendar1.NavigationStyle = CInt(ComboBoxNavigationStyle.SelectedItem)
        If DbiCalendar1.NavigationStyle = Dbi.WinControl.Calendar.enumNavigationStyle.Auto And DbiCalendar1.DisplayCalendars = 1 Then
            ComboBoxNavigationStyle.Enabled = False
        Else
            ComboBoxNavigationStyle.Enabled = True
            NumericUpDownDisplayCalendars.Value = 2
        End If

    End Sub

    ''' <summary>
    ''' Both radio buttons sit in GroupBox1, so one change raises CheckedChanged on both; the
    ''' Checked test lets only the newly selected one set ViewType.
    ''' </summary>
    Private Sub RadioButtonViewTypeMonthly_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonViewTypeMonthly.CheckedChanged
        If RadioButtonViewTypeMonthly.Checked Then
            DbiCalendar1.ViewType = Dbi.WinControl.Calendar.enumViewType.Monthly
        End If
    End Sub

    Private Sub RadioButtonViewTypeWeekly_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonViewTypeWeekly.CheckedChanged
        If RadioButtonViewTypeWeekly.Checked Then
            DbiCalendar1.ViewType = Dbi.WinControl.Calendar.enumViewType.Weekly
        End If
    End Sub

    ''' <summary>
    ''' Replaces the designer's fixed title on every popup with the hovered control's Name, falling
    ''' back to its parent's Name when the control has none, so each hint is headed by the option it
    ''' describes.
    ''' </summary>
    Private Sub ToolTip1_Popup(sender As System.Object, e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        If e.AssociatedControl.Name = "" Then
            ToolTip1.ToolTipTitle = e.AssociatedControl.Parent.Name
        Else
            ToolTip1.ToolTipTitle = e.AssociatedControl.Name
        End If
    End Sub

    ''' <summary>
    ''' Moving onto an option panel clears both appointment tooltips, so a detail or day summary
    ''' opened by a click does not linger while the user changes options.
    ''' </summary>
    Private Sub GroupBoxDisplay_MouseEnter(sender As Object, e As System.EventArgs) Handles GroupBoxDisplay.MouseEnter

        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)

    End Sub

    ''' <summary>
    ''' The same clearing as for the Display panel, applied to the group type panel.
    ''' </summary>
    Private Sub GroupBoxGroupType_MouseEnter(sender As System.Object, e As System.EventArgs) Handles GroupBoxGroupType.MouseEnter

        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)

    End Sub

    Private Sub LinkLabelShowPropertyGrid_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyGrid.LinkClicked
        ' The grid lies over both option panels, so it is raised above them before each toggle;
        ' the link text always names the action that the next click will take.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyGrid.Text = "Show dbiCalendar Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyGrid.Text = "Hide dbiCalendar Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked
        System.Diagnostics.Process.Start("https://www.fabrikam.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        ' Joins a mailto address, a subject and a body holding the form's caption into one URI and
        ' hands it to the shell, which opens the default mail handler.
        Dim To2 As String = "mailto:support@fabrikam.example"
        Dim Subject2 As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim Body2 As String = "&body=" & Me.Text
        System.Diagnostics.Process.Start(To2 & Subject2 & Body2)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(sender As Object, e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.fabrikam.example")
    End Sub
    Private Sub ButtonExit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    'these subs load sample contacts, locations, tasks and appointments into the control
    Private Sub LoadContacts()
        ' Each EntryID is the key that LoadAppointments writes into ContactID, so renaming one
        ' here means changing the matching appointments too.
        Dim myContactItem As New Dbi.PIM.dbiContactItem
        myContactItem.FirstName = "Robert"
        myContactItem.LastName = "Smith"
        myContactItem.Title = "Smith, Robert"
        myContactItem.EntryID = "SMITH1"
        Me.DbiCalendar1.Contacts.Add(myContactItem)

        Dim myContactItem2 As New Dbi.PIM.dbiContactItem
        myContactItem2.FirstName = "Heather"
        myContactItem2.LastName = "Johnson"
        myContactItem2.Title = "Johnson, Heather"
        myContactItem2.EntryID = "JOHNSON1"
        Me.DbiCalendar1.Contacts.Add(myContactItem2)

        Dim myContactItem3 As New Dbi.PIM.dbiContactItem
        myContactItem3.FirstName = "David"
        myContactItem3.LastName = "Chang"
        myContactItem3.Title = "Chang, David"
        myContactItem3.EntryID = "CHANG1"
        Me.DbiCalendar1.Contacts.Add(myContactItem3)
    End Sub

    Private Sub LoadLocations()
        ' The EntryID values MEETINGA to MEETINGC are the LocationID strings set on the three
        ' appointment series.
        Dim myLocationItem As New Dbi.PIM.dbiLocationItem
        myLocationItem.Title = "Mtng Rm A"
        myLocationItem.EntryID = "MEETINGA"
        Me.DbiCalendar1.Locations.Add(myLocationItem)

        Dim myLocationItem2 As New Dbi.PIM.dbiLocationItem
        myLocationItem2.Title = "Mtng Rm B"
        myLocationItem2.EntryID = "MEETINGB"
        Me.DbiCalendar1.Locations.Add(myLocationItem2)

        Dim myLocationItem3 As New Dbi.PIM.dbiLocationItem
        myLocationItem3.Title = "Mtng Rm C"
        myLocationItem3.EntryID = "MEETINGC"
        Me.DbiCalendar1.Locations.Add(myLocationItem3)
    End Sub

    Private Sub LoadTasks()
        ' The EntryID values here are the TaskID strings set on the three appointment series.
        Dim myTaskItem As New Dbi.PIM.dbiTaskItem
        myTaskItem.Subject = "Dept. Meeting"
        myTaskItem.EntryID = "DEPTMTG"
        Me.DbiCalendar1.Tasks.Add(myTaskItem)

        Dim myTaskItem2 As New Dbi.PIM.dbiTaskItem
        myTaskItem2.Subject = "Mgt. Meeting"
        myTaskItem2.EntryID = "MGMTMTG"
        Me.DbiCalendar1.Tasks.Add(myTaskItem2)

        Dim myTaskItem3 As New Dbi.PIM.dbiTaskItem
        myTaskItem3.Subject = "Proj. Meeting"
        myTaskItem3.EntryID = "PROJMTG"
        Me.DbiCalendar1.Tasks.Add(myTaskItem3)
    End Sub

    Private Sub LoadAppointments()
        Dim dayIndex As Integer
        Dim myTimeSpanItem As New Dbi.PIM.dbiAppointmentItem

        Dim myDate1 As New Date
        Dim myDate2 As New Date
        For dayIndex = 0 To 2
            ' Each pass anchors at 08:30 on the day 7 + dayIndex after DateStart's date, so with
            ' DateStart on the 1st the passes fall on the 8th, 9th and 10th; myDate2 is two hours
            ' later.
            myDate1 = Me.DbiCalendar1.DateStart.Date.AddDays(7 + dayIndex).AddHours(8).AddMinutes(30) '+7 indicates start of 2nd week of month
            myDate2 = myDate1.AddHours(2)

            'Add an appointment
            '-------------------
            Dim appt1 As Dbi.PIM.dbiAppointmentItem
            ' Every item is an offset from myDate1: on pass 0, appt1 runs 08:30 to 10:30, appt2
            ' 14:30 to 16:30 and appt3 11:00 to 13:30; on pass 1, appt1 (11:30 to 16:30) and appt2
            ' (13:30 to 16:30) overlap.
            Select Case dayIndex
                Case 0
                    appt1 = New Dbi.PIM.dbiAppointmentItem(myDate1, myDate2, "3rd Quarter Projections")
                Case 1
                    appt1 = New Dbi.PIM.dbiAppointmentItem(myDate1.AddHours(3), myDate1.AddHours(8), "Acme Co. Integration")
                Case 2
                    appt1 = New Dbi.PIM.dbiAppointmentItem(myDate1.AddHours(3), myDate1.AddHours(5), "Year End Forecast")
                Case Else
                    appt1 = New Dbi.PIM.dbiAppointmentItem(myDate1, myDate2, "3rd Quarter Projections")
            End Select
            ' Each of the three series gets one contact, one location and one task key, all
            ' matching entries loaded earlier.
            appt1.ContactID = "SMITH1"
            appt1.LocationID = "MEETINGA"
            appt1.TaskID = "PROJMTG"
            appt1.Font = appointmentFont
            Me.DbiCalendar1.Appointments.Add(appt1)

            Dim appt2 As Dbi.PIM.dbiAppointmentItem
            Select Case dayIndex
                Case 0
                    appt2 = New Dbi.PIM.dbiAppointmentItem(myDate1.AddHours(6), myDate1.AddHours(8), "Weekly")
                Case 1
                    appt2 = New Dbi.PIM.dbiAppointmentItem(myDate1.AddHours(5), myDate1.AddHours(8), "Staffing Projections")
                Case 2
                    appt2 = New Dbi.PIM.dbiAppointmentItem(myDate1.AddHours(1), myDate1.AddHours(3), "Budget Review")
                Case Else
                    appt2 = New Dbi.PIM.dbiAppointmentItem(myDate1.AddHours(4), myDate1.AddHours(6), "Weekly")
            End Select
            appt2.ContactID = "JOHNSON1"
            appt2.LocationID = "MEETINGB"
            appt2.TaskID = "MGMTMTG"
            appt2.Font = appointmentFont
            Me.DbiCalendar1.Appointments.Add(appt2)

            Dim appt3 As Dbi.PIM.dbiAppointmentItem
            Select Case dayIndex
                Case 0
                    ' overlapTime1 is the whole-hour offset before the extra 30 minutes, e.g. on
                    ' pass 0, 08:30 plus 2 hours is 10:30, and the added 30 minutes give an 11:00
                    ' start.
                    Dim overlapTime1 As Date = myDate1.AddHours(2)
                    appt3 = New Dbi.PIM.dbiAppointmentItem(overlapTime1.AddMinutes(30), myDate1.AddHours(5), "Accounting")
                Case 1
                    Dim overlapTime1 As Date = myDate1.AddHours(0)
                    appt3 = New Dbi.PIM.dbiAppointmentItem(overlapTime1.AddMinutes(30), myDate1.AddHours(3), "R and D")
                Case 2
                    Dim overlapTime1 As Date = myDate1.AddHours(6)
                    appt3 = New Dbi.PIM.dbiAppointmentItem(overlapTime1.AddMinutes(30), myDate1.AddHours(9), "Human Resources")
                Case Else
                    Dim overlapTime1 As Date = myDate1.AddHours(2)
                    appt3 = New Dbi.PIM.dbiAppointmentItem(overlapTime1.AddMinutes(30), myDate1.AddHours(5), "Accounting")
            End Select
            appt3.ContactID = "CHANG1"
            appt3.LocationID = "MEETINGC"
            appt3.TaskID = "DEPTMTG"
            appt3.Font = appointmentFont
            Me.DbiCalendar1.Appointments.Add(appt3)
        Next
        ' After the loop, myDate1 still holds the last pass's anchor, so the vacation runs from
        ' midnight of the next day to midnight six days later, e.g. from the 11th to the 17th with
        ' DateStart on the 1st; it carries only a ContactID.
        myTimeSpanItem.Text = "Vacation - David Chang"
        myTimeSpanItem.ContactID = "CHANG1"
        myTimeSpanItem.Start = myDate1.Date.AddDays(1)
        myTimeSpanItem.End = myDate1.Date.AddDays(7)
        myTimeSpanItem.Font = appointmentFont
        Me.DbiCalendar1.Appointments.Add(myTimeSpanItem)

    End Sub

    ''' <summary>
    ''' Opens the product page in the default browser through the shell.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://www.fabrikam.example/ProductPage_StudioControls.NET.aspx")
    End Sub
End Class
