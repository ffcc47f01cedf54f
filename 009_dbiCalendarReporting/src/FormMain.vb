Imports Dbi.WinControl.Calendar
Imports Dbi.PIM

''' <summary>
''' The handlers below all drive the one dbiCalendar: the print-range pickers feed
''' PrintDateStart/PrintDateEnd, the view radios set ViewType, the image panel feeds CreateImage,
''' and the two appointment tooltips are shown and cleared from several places so that at most one
''' is on screen.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' Counter behind the "New Appt. n" captions in AddNewAppointment; it starts at 1 and is bumped
    ''' after each add, so the first new appointment reads "New Appt. 1".
    ''' </summary>
    Private newAppointmentCount As Integer = 1
    ''' <summary>
    ''' One Font instance is assigned to every appointment created in this form, so all of them
    ''' share it rather than each getting a copy.
    ''' </summary>
    Private appointmentFont As New System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point)

    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' hookFormObjects is only called, with 1 and 2, when testDPISetting reports 120 for this
        ' form.
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If
        ' Binding to the enum's values makes each combo item a boxed enumImageType, which
        ' ButtonCreateImage_Click reads back through SelectedItem.
        ComboBoxImageType.DataSource = System.Enum.GetValues(GetType(enumImageType))
    End Sub

    Private Sub DbiCalendar1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalendar1.FirstDraw
        ' Subtracting Day-1 days gives the first of the current month, e.g. 17 March minus 16 days
        ' is 1 March.
        DbiCalendar1.DateStart = Today.AddDays(-Today.Day + 1)
        ' Adds one month and then the current month's length minus one; from 1 March that is 1
        ' April plus 30 days, giving 1 May.
        DbiCalendar1.DateEnd = DbiCalendar1.DateStart.AddMonths(1).AddDays(DateTime.DaysInMonth(Today.Year, Today.Month) - 1)
        ' Assigning the pickers raises their ValueChanged handlers, which copy the dates into
        ' PrintDateStart and PrintDateEnd, so the print range starts out equal to the displayed
        ' range.
        DateTimePickerStartDate.Value = DbiCalendar1.DateStart
        DateTimePickerEndDate.Value = DbiCalendar1.DateEnd
        ' Contacts, locations and tasks go in before the appointments because LoadAppointments
        ' refers to their EntryIDs; all of it runs after DateStart is set because the sample dates
        ' are computed from DateStart.
        Call LoadContacts()
        Call LoadLocations()
        Call LoadTasks()
        Call LoadAppointments()
    End Sub

    Private Sub DbiCalendar1_AppointmentClick(ByVal sender As Object, ByVal e As AppointmentItemEventArgs) Handles DbiCalendar1.AppointmentClick
        ' Both tooltips are cleared and hidden first so an earlier appointment or day summary does
        ' not stay up beside the new one.
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)

        ToolTipAppointmentInfo.ToolTipTitle = e.AppointmentItem.Text
        ' The format yields text such as "Tuesday March 10 - 08:30 AM".
        Dim message As String = "From: " & e.AppointmentItem.Start.ToString("dddd MMMM d - hh:mm tt")
        message &= vbCrLf & "To: " & e.AppointmentItem.End.ToString("dddd MMMM d - hh:mm tt")
        ToolTipAppointmentInfo.Show(message, DbiCalendar1)
    End Sub

    ''' <summary>
    ''' Builds one tooltip listing every appointment that touches the clicked day, scanning the
    ''' calendar's whole Appointments collection.
    ''' </summary>
    Private Sub DbiCalendar1_ArrowIndicatorClick(ByVal sender As Object, ByVal e As ArrowIndicatorClickEventArgs) Handles DbiCalendar1.ArrowIndicatorClick
        Dim message As String = ""
        ' Despite its name, this ends up True for any appointment that covers e.Date: starting on
        ' it, ending on it, or spanning across it.
        Dim thisAppointmentFirstDate As Boolean
        ' True only when the appointment both starts and ends on e.Date, which selects the short
        ' time-only format below.
        Dim thisAppointmentLastDay As Boolean
        ' Separator flag: the first match sets it, and every later match is preceded by a blank
        ' line.
        Dim multipleAppointments As Boolean = False

        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)

        Dim subRecord As dbiAppointmentItem
        For Each subRecord In DbiCalendar1.Appointments
            thisAppointmentFirstDate = False
            thisAppointmentLastDay = False
            If subRecord.Start.Date = e.Date Then
                thisAppointmentFirstDate = True
                If subRecord.End.Date = e.Date Then
                    thisAppointmentLastDay = True
                Else
                    thisAppointmentLastDay = False
                End If
            Else
                If subRecord.End.Date = e.Date Then
                    thisAppointmentFirstDate = True
                    thisAppointmentLastDay = False
                Else
                    ' Covers appointments that start before and end after the day; e.g. a stay
                    ' from the 10th to the 16th is listed when the 12th is clicked, while clicking
                    ' the 16th is caught by the end-date test above.
                    If subRecord.Start.Date < e.Date And subRecord.End.Date > e.Date Then
                        thisAppointmentFirstDate = True
                        thisAppointmentLastDay = False
                    End If
                End If
            End If

            If thisAppointmentFirstDate = True Then
                If multipleAppointments = True Then
                    ' If nothing matches, message stays empty and the tooltip is still shown with
                    ' just its title.
                    message &= vbCrLf & vbCrLf
                Else
                    multipleAppointments = True
                End If
                If thisAppointmentLastDay = True Then
                    message &= "From: " & subRecord.Start.ToString("hh:mm tt")
                    message &= " To: " & subRecord.End.ToString("hh:mm tt")
                Else
                    ' Appointments not wholly inside the day show full dates so their span across
                    ' days is visible.
                    message &= "From: " & subRecord.Start.ToString("dddd MMMM d - hh:mm tt")
                    message &= " To: " & subRecord.End.ToString("dddd MMMM d - hh:mm tt")
                End If
                message &= " ... " & subRecord.Text
            End If
        Next

        ToolTipArrowClick.ToolTipTitle = "All appointments for " & e.Date.ToLongDateString
        ToolTipArrowClick.Show(message, DbiCalendar1)
    End Sub

    Private Sub DateTimePickerStartDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerStartDate.ValueChanged
        ' If the start reaches or passes the end, the end is pushed 28 days past the start; e.g.
        ' end 10 March and start set to 12 March gives end 9 April. That assignment re-enters the
        ' end handler, which finds end after start and only updates PrintDateEnd, so the two
        ' handlers do not loop.
        If DateTimePickerStartDate.Value.Date >= DateTimePickerEndDate.Value.Date Then
            DateTimePickerEndDate.Value = DateTimePickerStartDate.Value.AddDays(28)
        End If
        ' Date drops the picker's time of day so the print range begins at midnight.
        DbiCalendar1.PrintDateStart = DateTimePickerStartDate.Value.Date
    End Sub

    Private Sub DateTimePickerEndDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerEndDate.ValueChanged
        ' Mirror of the start handler: an end on or before the start pulls the start back 28 days,
        ' e.g. start 20 March and end set to 15 March gives start 15 February; the start handler
        ' then sees start before end and only sets PrintDateStart.
        If DateTimePickerEndDate.Value.Date <= DateTimePickerStartDate.Value.Date Then
            DateTimePickerStartDate.Value = DateTimePickerEndDate.Value.AddDays(-28)
        End If
        DbiCalendar1.PrintDateEnd = DateTimePickerEndDate.Value.Date
    End Sub

    Private Sub RadioButtonViewTypeMonthly_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonViewTypeMonthly.CheckedChanged
        ' CheckedChanged fires on both the button being unchecked and the one being checked, so
        ' each handler acts only for the button that became checked.
        If RadioButtonViewTypeMonthly.Checked = True Then
            DbiCalendar1.ViewType = enumViewType.Monthly
            DbiCalendar1.DateFormat = "M n/Y"
        End If
    End Sub

    Private Sub RadioButtonViewTypeWeekly_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonViewTypeWeekly.CheckedChanged
        If RadioButtonViewTypeWeekly.Checked = True Then
            DbiCalendar1.ViewType = enumViewType.Weekly
            DbiCalendar1.DateFormat = "d M n/Y"
        End If
    End Sub

    ''' <summary>
    ''' Shared by Preview and Print; sender tells them apart, and the title text is refreshed first
    ''' so the output carries the current picker range.
    ''' </summary>
    Private Sub ButtonPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPreview.Click, ButtonPrint.Click
        ' A freshly constructed PrinterSettings refers to the system default printer; it is passed
        ' only when the checkbox is ticked, otherwise the parameterless overload is called.
        Dim printSettings As New System.Drawing.Printing.PrinterSettings
        Call setPrintTitleText()
        If sender Is ButtonPrint Then
            If CheckBoxUseDefaultPrinter.Checked Then
                DbiCalendar1.Print(printSettings)
            Else
                DbiCalendar1.Print()
            End If
        Else
            If CheckBoxUseDefaultPrinter.Checked Then
                DbiCalendar1.PrintPreview(printSettings)
            Else
                DbiCalendar1.PrintPreview()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The width and height spinners are enabled only for the fixed-size option, the only case that
    ''' reads them.
    ''' </summary>
    Private Sub RadioButtonActualSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonActualSizeImage.CheckedChanged
        NumericUpDownImageHeight.Enabled = False
        NumericUpDownImageWidth.Enabled = False
    End Sub

    Private Sub RadioButtonFullSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFullSizeImage.CheckedChanged
        NumericUpDownImageHeight.Enabled = False
        NumericUpDownImageWidth.Enabled = False
    End Sub

    Private Sub RadioButtonFixedSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFixedSizeImage.CheckedChanged
        NumericUpDownImageHeight.Enabled = True
        NumericUpDownImageWidth.Enabled = True
    End Sub

    Private Sub ButtonCreateImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateImage.Click
        Dim fn As String = "dbiCalendarImage"
        ' SelectedItem is a boxed enumImageType from the combo's data source; the extension is
        ' chosen from it, and any value other than the three listed leaves the file name with no
        ' extension.
        DbiCalendar1.ImageType = ComboBoxImageType.SelectedItem
        Select Case DbiCalendar1.ImageType
            Case enumImageType.BMP
                fn &= ".Bmp"
            Case enumImageType.GIF
                fn &= ".Gif"
            Case enumImageType.JPG
                fn &= ".Jpg"
        End Select

        ' Select Case True runs the first branch whose radio is checked; the spinners are bounded
        ' 100 to 2000 in the designer, so the integer conversion always fits.
        Select Case True
            Case RadioButtonActualSizeImage.Checked
                ' The relative file name means the image is written to, and looked for in, the
                ' process's current directory.
                DbiCalendar1.CreateImage(fn, 0, 0)
            Case RadioButtonFullSizeImage.Checked
                DbiCalendar1.CreateImage(fn, -1, -1)
            Case RadioButtonFixedSizeImage.Checked
                DbiCalendar1.CreateImage(fn, Convert.ToInt32(NumericUpDownImageWidth.Value), Convert.ToInt32(NumericUpDownImageHeight.Value))
        End Select
        If fn <> "" Then
            ' The image is opened with the shell's default program for its extension, and only if
            ' the file was actually written.
            If IO.File.Exists(fn) Then
                System.Diagnostics.Process.Start(fn)
            End If
        End If
    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' The tooltip title is the hovered control's Name, falling back to its parent's Name when
        ' the control has none.
        If e.AssociatedControl.Name = "" Then
            ToolTip1.ToolTipTitle = e.AssociatedControl.Parent.Name
        Else
            ToolTip1.ToolTipTitle = e.AssociatedControl.Name
        End If
    End Sub

    ''' <summary>
    ''' Moving the pointer onto any of the side group boxes removes and hides both calendar
    ''' tooltips, so they do not linger once the pointer leaves the calendar; the four handlers
    ''' below repeat this for the other boxes.
    ''' </summary>
    Private Sub GroupBoxCreateImage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxCreateImage.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)
    End Sub

    Private Sub GroupBoxPrintandPreview_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxPrintandPreview.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)
    End Sub

    Private Sub GroupBoxImageSize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxImageSize.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)
    End Sub

    Private Sub GroupBoxPrintRange_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxPrintRange.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)
    End Sub

    Private Sub GroupBoxViewType_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxViewType.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiCalendar1)
    End Sub

    Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyInspector.LinkClicked
        ' The grid occupies the same area as the print and image group boxes, so it is brought to
        ' the front before it is shown; the link text is swapped to match the new state.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiCalendar Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiCalendar Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked
        ' Passing a URL to Process.Start opens it with the shell's default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim mailToLink1 As String = "mailto:support@vendor.example"
        Dim mailToLink2 As String = "?subject=Feedback Submission - VB.NET Sample Application"
        ' The three parts form a single mailto URI whose body is the form's caption; Process.Start
        ' hands it to the default mail handler.
        Dim mailToLink3 As String = "&body=" & Me.Text
        System.Diagnostics.Process.Start(mailToLink1 & mailToLink2 & mailToLink3)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each EntryID is the key that appointments refer to through ContactID; the same pairing holds
    ''' for locations through LocationID and tasks through TaskID.
    ''' </summary>
    Private Sub LoadContacts()
        Dim subContact As New dbiContactItem
        subContact.FirstName = "Robert"
        subContact.LastName = "Smith"
        subContact.EntryID = "SMITH1"
        subContact.Title = "Smith, Robert"
        DbiCalendar1.Contacts.Add(subContact)

        subContact = New dbiContactItem
        subContact.FirstName = "Heather"
        subContact.LastName = "Johnson"
        subContact.EntryID = "JOHNSON1"
        subContact.Title = "Johnson, Heather"
        DbiCalendar1.Contacts.Add(subContact)

        subContact = New dbiContactItem
        subContact.FirstName = "David"
        subContact.LastName = "Chang"
        subContact.EntryID = "CHANG1"
        subContact.Title = "Chang, David"
        DbiCalendar1.Contacts.Add(subContact)
    End Sub

    Private Sub LoadLocations()
        Dim subLocation As dbiLocationItem
        subLocation = New dbiLocationItem
        subLocation.Title = "Mtng Rm A"
        subLocation.EntryID = "MEETINGA"
        DbiCalendar1.Locations.Add(subLocation)

        subLocation = New dbiLocationItem
        subLocation.Title = "Mtng Rm B"
        subLocation.EntryID = "MEETINGB"
        DbiCalendar1.Locations.Add(subLocation)

        subLocation = New dbiLocationItem
        subLocation.Title = "Mtng Rm C"
        subLocation.EntryID = "MEETINGC"
        DbiCalendar1.Locations.Add(subLocation)
    End Sub

    Private Sub LoadTasks()
        Dim subTask As dbiTaskItem
        subTask = New dbiTaskItem
        subTask.Subject = "Dept. Meeting"
        subTask.EntryID = "DEPTMTG"
        DbiCalendar1.Tasks.Add(subTask)

        subTask = New dbiTaskItem
        subTask.Subject = "Mgt. Meeting"
        subTask.EntryID = "MGMTMTG"
        DbiCalendar1.Tasks.Add(subTask)

        subTask = New dbiTaskItem
        subTask.Subject = "Proj. Meeting"
        subTask.EntryID = "PROJMTG"
        DbiCalendar1.Tasks.Add(subTask)
    End Sub

    ''' <summary>
    ''' Adds nine meetings over three consecutive days starting a week after DateStart, one per
    ''' contact, location and task per day, then a multi-day entry.
    ''' </summary>
    Private Sub LoadAppointments()
        Dim subAppointment As dbiAppointmentItem
        Dim subAppointment2 As dbiAppointmentItem
        Dim subAppointment3 As dbiAppointmentItem

        Dim multipleAppointment As New dbiAppointmentItem
        ' Declared outside the loop so its last value, from the third day, is still available for
        ' the multi-day entry after the loop.
        Dim startDate1 As New DateTime
        Dim endDate1 As New DateTime
        For i As Integer = 0 To 2
            ' Day i is DateStart plus 7+i days at 08:30; with DateStart on 1 March the days are 8,
            ' 9 and 10 March.
            startDate1 = DbiCalendar1.DateStart.Date.AddDays(7 + i).AddHours(8).AddMinutes(30)
            endDate1 = startDate1.AddHours(2)
            Select Case i
                Case 0
                    ' On the first day this runs 08:30 to 10:30; the second and third meetings
                    ' that day run 14:30 to 16:30 and 11:00 to 13:30.
                    subAppointment = New dbiAppointmentItem(startDate1, endDate1, "3rd Quarter Projections")
                Case 1
                    subAppointment = New dbiAppointmentItem(startDate1.AddHours(3), startDate1.AddHours(8), "Acme Co. Integration")
                Case 2
                    subAppointment = New dbiAppointmentItem(startDate1.AddHours(3), startDate1.AddHours(5), "Year End Forecast")
                Case Else
                    subAppointment = New dbiAppointmentItem(startDate1, endDate1, "3rd Quarter Projections")
            End Select
            subAppointment.ContactID = "SMITH1"
            subAppointment.LocationID = "MEETINGA"
            subAppointment.TaskID = "PROJMTG"
            subAppointment.Font = appointmentFont
            DbiCalendar1.Appointments.Add(subAppointment)
            Select Case i
                Case 0
                    subAppointment2 = New dbiAppointmentItem(startDate1.AddHours(6), startDate1.AddHours(8), "Weekly")
                Case 1
                    subAppointment2 = New dbiAppointmentItem(startDate1.AddHours(5), startDate1.AddHours(8), "Staffing Projections")
                Case 2
                    subAppointment2 = New dbiAppointmentItem(startDate1.AddHours(1), startDate1.AddHours(3), "Budget Review")
                Case Else
                    subAppointment2 = New dbiAppointmentItem(startDate1.AddHours(4), startDate1.AddHours(6), "Weekly")
            End Select
            subAppointment2.ContactID = "JOHNSON1"
            subAppointment2.LocationID = "MEETINGB"
            subAppointment2.TaskID = "MGMTMTG"
            subAppointment2.Font = appointmentFont
            DbiCalendar1.Appointments.Add(subAppointment2)
            Select Case i
                Case 0
                    ' endDate1 is startDate1 plus two hours, so adding 3 hours to it ends this
                    ' meeting at 13:30.
                    subAppointment3 = New dbiAppointmentItem(startDate1.AddHours(2).AddMinutes(30), endDate1.AddHours(3), "Accounting")
                Case 1
                    subAppointment3 = New dbiAppointmentItem(startDate1.AddHours(0).AddMinutes(30), endDate1.AddHours(1), "R and D")
                Case 2
                    subAppointment3 = New dbiAppointmentItem(startDate1.AddHours(6).AddMinutes(30), endDate1.AddHours(7), "Human Resources")
                Case Else
                    subAppointment3 = New dbiAppointmentItem(startDate1.AddHours(2).AddMinutes(30), endDate1.AddHours(3), "Accounting")
            End Select
            subAppointment3.ContactID = "CHANG1"
            subAppointment3.LocationID = "MEETINGC"
            subAppointment3.TaskID = "DEPTMTG"
            subAppointment3.Font = appointmentFont
            DbiCalendar1.Appointments.Add(subAppointment3)
        Next

        multipleAppointment.Text = "Vacation"
        ' After the loop startDate1 holds the third day at 08:30, so this entry runs from midnight
        ' of the next day for six days; with DateStart on 1 March that is 11 March to 17 March at
        ' midnight.
        multipleAppointment.Start = startDate1.Date.AddDays(1)
        multipleAppointment.End = startDate1.Date.AddDays(7)
        ' This entry gets no contact, location or task ID, unlike the loop's meetings.
        multipleAppointment.Font = appointmentFont
        DbiCalendar1.Appointments.Add(multipleAppointment)
    End Sub

    ''' <summary>
    ''' Appends an appointment for the given span, captioned from newAppointmentCount, which is then
    ''' advanced so the next caption differs.
    ''' </summary>
    Private Sub AddNewAppointment(ByVal appointmentStart As DateTime, ByVal appointmentEnd As DateTime)
        Dim newAppointment As New dbiAppointmentItem
        newAppointment.Start = appointmentStart
        newAppointment.End = appointmentEnd
        newAppointment.Text = "New Appt. " & newAppointmentCount
        newAppointment.Font = appointmentFont
        DbiCalendar1.Appointments.Add(newAppointment)
        newAppointmentCount += 1
    End Sub

    Private Sub setPrintTitleText()
        Dim printTitle As String = "dbiCalendar Reporting Demo"
        ' The subtitle uses the picker values in long date form, e.g. "Report From Sunday, March
        ' 1, 2015 to Friday, May 1, 2015".
        Dim printSubTitle As String = "Report From " & DateTimePickerStartDate.Value.ToLongDateString & " to " & DateTimePickerEndDate.Value.ToLongDateString
        DbiCalendar1.PrintPageTitleText = printTitle
        DbiCalendar1.PrintPageSubTitleText = printSubTitle
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the same product page as the website link label, through the default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
End Class
