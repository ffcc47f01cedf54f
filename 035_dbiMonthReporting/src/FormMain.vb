Imports System.IO

Partial Public Class FormMain

    ''' <summary>
    ''' One font instance assigned to every sample appointment in LoadAppointments, so all
    ''' appointments share the same 7-point regular sans-serif font object held by the form.
    ''' </summary>
    Dim appointmentFont As System.Drawing.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 7, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

    ' Form load code to demonstrate hookFormObjects functionality for run-time DPI resolution.
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Test the DPI resolution and re-draw the form if necessary.
        If testDPISetting(Me) = 120 Then
            ' hookFormObjects runs only when testDPISetting reports 120; any other result leaves
            ' the designer layout as it is. This check happens before the image type combo box is
            ' bound.
            hookFormObjects(Me, 1, 2)
        End If

        ' Bind image type combo box to ImageType enumeration.
        ComboBoxImageType.DataSource = System.Enum.GetValues(GetType(Dbi.WinControl.Month.enumImageType))

    End Sub

    ' Method called when the dbiMonth object draws itself for the 1st time, see properties window.
    Private Sub dbiMonth1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiMonth1.FirstDraw

        'Set control to realistic dates to view the appointments that were created.
        DbiMonth1.ShowDate = Today
        ' Subtracting the day number and adding one gives the first of the shown month: with
        ' ShowDate on day 20, AddDays(-20 + 1) gives day 1. Setting Value raises
        ' DateTimePickerStartDate_ValueChanged, which copies the date into PrintDateStart. If the
        ' end picker is still on or before this day, that handler first moves the end 28 days
        ' later.
        DateTimePickerStartDate.Value = DbiMonth1.ShowDate.AddDays(DbiMonth1.ShowDate.Day * -1 + 1)
        ' Going one month forward and one day back gives the last day of the start month, so day 1
        ' of a 31-day month becomes day 31. This replaces any 28-day adjustment made by the start
        ' handler and, through the end handler, sets PrintDateEnd.
        DateTimePickerEndDate.Value = DateTimePickerStartDate.Value.AddMonths(1).AddDays(-1)

        ' Load months with appointments for demo.
        LoadAppointments()

    End Sub

    ''' <summary>
    ''' Shows one clicked appointment in ToolTipAppointmentInfo, titled with its text and listing
    ''' its start and end with weekday, month, day and 12-hour time.
    ''' </summary>
    Private Sub dbiMonth1_AppointmentClick(ByVal sender As Object, ByVal e As Dbi.WinControl.Month.AppointmentItemEventArgs) Handles DbiMonth1.AppointmentClick

        ' Show Appointment detail in Tooltip
        ' clear the tooltip and make sure it's hidden.
        Me.ToolTipAppointmentInfo.RemoveAll()
        ' Both tooltips are cleared and hidden first, so a day summary from an earlier arrow click
        ' never stays on screen beside the new detail.
        Me.ToolTipAppointmentInfo.Hide(DbiMonth1)

        Me.ToolTipArrowClick.RemoveAll()
        Me.ToolTipArrowClick.Hide(DbiMonth1)

        ' Create the tooltip text
        Me.ToolTipAppointmentInfo.ToolTipTitle = e.AppointmentItem.Text
        ' The format gives text such as "Monday March 7 - 08:30 AM", using the current culture's
        ' day and month names. The End part follows a CRLF, so the tooltip shows two lines.
        Dim tempAppointmentDetail As String = "From: " & e.AppointmentItem.Start.ToString("dddd MMMM d - hh:mm tt")
        tempAppointmentDetail &= vbCrLf & "To: " & e.AppointmentItem.End.ToString("dddd MMMM d - hh:mm tt")

        ' Show the tooltip.
        Me.ToolTipAppointmentInfo.Show(tempAppointmentDetail, DbiMonth1)

    End Sub


    ''' <summary>
    ''' Builds a summary of every appointment that touches the clicked date e.Date by scanning the
    ''' whole Appointments collection. It then shows the summary in ToolTipArrowClick, titled with
    ''' the long date.
    ''' </summary>
    Private Sub DbiMonth1_ArrowIndicatorClick1(ByVal sender As Object, ByVal e As Dbi.WinControl.Month.DateEventArgs) Handles DbiMonth1.ArrowIndicatorClick

        ' Collects the tooltip body; it stays empty when no appointment touches the date.
        Dim tempAllAppointmentsThisDate As String = ""
        ' determine if today is the start date, end date or in between start and end dates of this appointment.
        Dim hasAppointmentToday As Boolean
        ' True only when the appointment both starts and ends on e.Date. In that case only clock
        ' times are written; otherwise full dates are needed because the range spans several days.
        Dim isStartOrEnd As Boolean
        ' Records whether an entry has already been written, so separators go only between entries
        ' and never before the first one.
        Dim hasShownAppointment As Boolean = False

        ' clear the tooltips and make sure it's hidden.
        Me.ToolTipArrowClick.RemoveAll()
        Me.ToolTipArrowClick.Hide(DbiMonth1)

        Me.ToolTipAppointmentInfo.RemoveAll()
        Me.ToolTipAppointmentInfo.Hide(DbiMonth1)


        ' View background appointment info in the tooltip; this method is executed when the background appointment view info button is clicked
        Dim tempAppointment As Dbi.PIM.dbiAppointmentItem

        ' Each appointment is classified by comparing the Date parts of Start and End with e.Date,
        ' so times of day are ignored.
        For Each tempAppointment In DbiMonth1.Appointments
            ' Both flags are reset on every pass; without this, a match from an earlier
            ' appointment would carry over into the next one.
            hasAppointmentToday = False
            isStartOrEnd = False

            ' establish which appointments fall within the selected Date.
            If tempAppointment.Start.Date = e.Date Then
                hasAppointmentToday = True
                ' The appointment starts on the date, and an end on the same date makes it a
                ' single-day entry.
                If tempAppointment.End.Date = e.Date Then
                    isStartOrEnd = True
                Else
                    isStartOrEnd = False
                End If
            Else
                ' The appointment starts earlier but ends on the date, so it still appears, shown
                ' with full dates.
                If tempAppointment.End.Date = e.Date Then
                    hasAppointmentToday = True
                    isStartOrEnd = False
                Else
                    ' Both comparisons are strict, so this catches a multi-day appointment that
                    ' covers the date in its middle, such as any inner day of the vacation item.
                    If tempAppointment.Start.Date < e.Date And tempAppointment.End.Date > e.Date Then
                        hasAppointmentToday = True
                        isStartOrEnd = False
                    End If
                End If
            End If

            ' create the tooltip text if event occurs in selected date
            If hasAppointmentToday Then

                ' Add separations between appointments
                If hasShownAppointment Then
                    ' A blank line (two CRLFs) separates this entry from the previous one.
                    tempAllAppointmentsThisDate &= vbCrLf & vbCrLf
                Else
                    hasShownAppointment = True
                End If

                '  Appointment summary for 1 date.
                If isStartOrEnd Then
                    ' A same-day entry reads like "From: 08:30 AM To: 10:30 AM ... 3rd Quarter
                    ' Projections" once the subject is appended.
                    tempAllAppointmentsThisDate &= "From: " & tempAppointment.Start.ToString("hh:mm tt")
                    tempAllAppointmentsThisDate &= " To: " & tempAppointment.End.ToString("hh:mm tt")
                Else
                    ' A multi-day entry includes weekday, month and day at both ends, so the
                    ' reader can see the whole span.
                    tempAllAppointmentsThisDate &= "From: " & tempAppointment.Start.ToString("dddd MMMM d - hh:mm tt")
                    tempAllAppointmentsThisDate &= " To: " & tempAppointment.End.ToString("dddd MMMM d - hh:mm tt")
                End If
                tempAllAppointmentsThisDate &= " ... " & tempAppointment.Text
            End If

        Next

        ' Show the tooltip.
        Me.ToolTipArrowClick.ToolTipTitle = "All appointments for " & e.Date.ToLongDateString
        ' The title is set just before Show, so it always names the date that was clicked.
        Me.ToolTipArrowClick.Show(tempAllAppointmentsThisDate, DbiMonth1)

    End Sub

    ''' <summary>
    ''' Keeps the start before the end and passes the start date, with its time removed, to the
    ''' control's PrintDateStart.
    ''' </summary>
    Private Sub DateTimePickerStartDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerStartDate.ValueChanged

        ' When the start reaches or passes the end, the end moves to 28 days after the start.
        ' Setting it raises the end handler, whose own check then fails because the end is now
        ' later, so the two handlers do not keep triggering each other.
        If DateTimePickerStartDate.Value.Date >= DateTimePickerEndDate.Value.Date Then
            DateTimePickerEndDate.Value = DateTimePickerStartDate.Value.AddDays(28)
        End If

        DbiMonth1.PrintDateStart = DateTimePickerStartDate.Value.Date

    End Sub


    Private Sub DateTimePickerEndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerEndDate.ValueChanged

        ' Mirrors the start rule: an end on or before the start moves the start 28 days earlier.
        ' The start handler then finds start before end, changes nothing and updates
        ' PrintDateStart, and afterwards this handler sets PrintDateEnd.
        If DateTimePickerEndDate.Value.Date <= DateTimePickerStartDate.Value.Date Then
            DateTimePickerStartDate.Value = DateTimePickerEndDate.Value.AddDays(-28)
        End If

        DbiMonth1.PrintDateEnd = DateTimePickerEndDate.Value.Date

    End Sub

#Region "Print and Preview Objects"

    ''' <summary>
    ''' One handler serves both Print and Preview. The sender decides which operation runs, and
    ''' CheckBoxUseDefaultPrinter decides whether settings are passed or the control prompts for a
    ''' printer.
    ''' </summary>
    Private Sub ButtonPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click, ButtonPreview.Click

        ' A new PrinterSettings refers to the system default printer, so passing it skips the
        ' printer prompt.
        Dim settings As New System.Drawing.Printing.PrinterSettings

        ' Set the print page titles info.
        setPrintTitleText()

        ' The titles were refreshed just above, so print and preview both carry the current picker
        ' range in their subtitle.
        If sender Is ButtonPrint Then
            If CheckBoxUseDefaultPrinter.Checked Then
                ' Print directly to the default printer.
                DbiMonth1.Print(settings)
            Else
                ' Prompt to select a printer then print.
                DbiMonth1.Print()
            End If
        Else 'This is a Print Preview Operation
            If CheckBoxUseDefaultPrinter.Checked Then
                ' Preview the report on the default printer.
                DbiMonth1.PrintPreview(settings)
            Else
                ' Prompt to choose a printer for the Preview.
                DbiMonth1.PrintPreview()
            End If
        End If

    End Sub

#End Region

#Region "Create Image Objects"

    ''' <summary>
    ''' The width and height inputs matter only for a fixed-size image, so the actual-size and
    ''' full-size choices disable them.
    ''' </summary>
    Private Sub RadioButtonActualSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonActualSizeImage.CheckedChanged
        NumericUpDownImageHeight.Enabled = False
        NumericUpDownImageWidth.Enabled = False
    End Sub
    Private Sub RadioButtonFullSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFullSizeImage.CheckedChanged
        NumericUpDownImageHeight.Enabled = False
        NumericUpDownImageWidth.Enabled = False
    End Sub
    ''' <summary>
    ''' Enables the two inputs that the fixed-size CreateImage call reads.
    ''' </summary>
    Private Sub RadioButtonFixedSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFixedSizeImage.CheckedChanged
        NumericUpDownImageHeight.Enabled = True
        NumericUpDownImageWidth.Enabled = True
    End Sub
    ' Create the image 
    Private Sub ButtonCreateImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateImage.Click

        ' A relative name, so the image is written to, and later opened from, the process's
        ' current directory.
        Dim tempFilename As String = "dbiMonthImage"

        ' set the print image type.
        DbiMonth1.ImageType = ComboBoxImageType.SelectedItem

        ' Change the image file name to the same extension as the print type.
        Select Case DbiMonth1.ImageType

            ' The extension follows the chosen format; any other enum value leaves the name
            ' without an extension.
            Case Dbi.WinControl.Month.enumImageType.Bmp : tempFilename &= ".Bmp"

            Case Dbi.WinControl.Month.enumImageType.Gif : tempFilename &= ".Gif"

            Case Dbi.WinControl.Month.enumImageType.Jpg : tempFilename &= ".Jpg"

        End Select

        ' Select Case True runs the branch of the first checked radio button. The buttons share
        ' one group box and Actual Size starts checked, so exactly one branch runs.
        Select Case True
            ' Draw the image the same size as the dbiMonth.
            Case RadioButtonActualSizeImage.Checked
                ' Passing 0, 0 asks for an image the size of the control as drawn on the form.
                DbiMonth1.CreateImage(tempFilename, 0, 0)

                ' Draw an image that includes all of the dates available for printing in the control (based on startdate and enddate).
            Case RadioButtonFullSizeImage.Checked
                ' Passing -1, -1 asks for an image that covers every printable date between
                ' PrintDateStart and PrintDateEnd.
                DbiMonth1.CreateImage(tempFilename, -1, -1)

                ' Draw the image the start at 0,0 and end at the selected width, height.
            Case RadioButtonFixedSizeImage.Checked
                ' NumericUpDown values are Decimal, and the designer limits both to 100–2000
                ' pixels, so Convert.ToInt32 cannot overflow.
                DbiMonth1.CreateImage(tempFilename, Convert.ToInt32(NumericUpDownImageWidth.Value), Convert.ToInt32(NumericUpDownImageHeight.Value))

        End Select

        ' Show the image if created.
        If tempFilename <> "" Then
            ' Only an existing file is opened. Process.Start with a file name hands it to the
            ' application the shell associates with its extension.
            If File.Exists(tempFilename) Then
                System.Diagnostics.Process.Start(tempFilename)
            End If
        End If

    End Sub
#End Region


    ''' <summary>
    ''' Supplies ToolTip1's title when the tooltip pops up: the hovered control's Name, or its
    ''' parent's Name when the control has none.
    ''' </summary>
    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup

        ' use AssociatedControl.Name for the ToolTip title.
        If e.AssociatedControl.Name = "" Then
            ToolTip1.ToolTipTitle = e.AssociatedControl.Parent.Name
        Else
            ToolTip1.ToolTipTitle = e.AssociatedControl.Name
        End If

    End Sub
    ' Hide the appointment info tooltips when entering the create image groupbox.
    Private Sub GroupBoxCreateImage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxCreateImage.MouseEnter

        ' Appointment Info tooltips only appear when dbiMonth appointments are clicked.
        Me.ToolTipAppointmentInfo.RemoveAll()
        ' Entering any of the side group boxes hides both appointment tooltips, so they do not
        ' cover the print and image controls.
        Me.ToolTipAppointmentInfo.Hide(DbiMonth1)

        ' All Appointments Info tooltips only appear when a dbiMonth arrow indicator is clicked.
        Me.ToolTipArrowClick.RemoveAll()
        Me.ToolTipArrowClick.Hide(DbiMonth1)

    End Sub
    ' Hide the appointment info tooltips when entering the Print/Preview groupbox.
    Private Sub GroupBoxPrintandPreview_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxPrintandPreview.MouseEnter


        ' Appointment Info tooltips only appear when dbiMonth appointments are clicked.
        Me.ToolTipAppointmentInfo.RemoveAll()
        Me.ToolTipAppointmentInfo.Hide(DbiMonth1)

        ' All Appointments Info tooltips only appear when a dbiMonth arrow indicator is clicked.
        Me.ToolTipArrowClick.RemoveAll()
        Me.ToolTipArrowClick.Hide(DbiMonth1)

    End Sub
    ' Hide the appointment info tooltips when entering the Image Size groupbox.
    Private Sub GroupBoxImageSize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxImageSize.MouseEnter


        ' Appointment Info tooltips only appear when dbiMonth appointments are clicked.
        Me.ToolTipAppointmentInfo.RemoveAll()
        Me.ToolTipAppointmentInfo.Hide(DbiMonth1)

        ' All Appointments Info tooltips only appear when a dbiMonth arrow indicator is clicked.
        Me.ToolTipArrowClick.RemoveAll()
        Me.ToolTipArrowClick.Hide(DbiMonth1)

    End Sub

    ' Hide the appointment info tooltips when entering the Print Range groupbox.
    Private Sub GroupBoxPrintRange_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxPrintRange.MouseEnter

        ' Appointment Info tooltips only appear when dbiMonth appointments are clicked.
        Me.ToolTipAppointmentInfo.RemoveAll()
        Me.ToolTipAppointmentInfo.Hide(DbiMonth1)

        ' All Appointments Info tooltips only appear when a dbiMonth arrow indicator is clicked.
        Me.ToolTipArrowClick.RemoveAll()
        Me.ToolTipArrowClick.Hide(DbiMonth1)

    End Sub

    ' Display the PropertyGrid1 for the dbiMonth object.
    Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyInspector.LinkClicked

        'put this property grid in front.
        PropertyGrid1.BringToFront()

        ' See if the propertyGrid is visible and hide it if it is.
        If PropertyGrid1.Visible Then
            ' PropertyGrid1 sits at the same position as the Print/Preview box, and BringToFront
            ' draws it over that box. The link text changes to name the next action.
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiMonth Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiMonth Property Inspector"
        End If

    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked
        ' Opens the product page through the shell in the default browser.
        System.Diagnostics.Process.Start("http://www.northwind.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    ''' <summary>
    ''' Builds a mailto URI from the address, "?subject=..." and "&amp;body=" followed by the form
    ''' caption. The mail client then opens a draft whose body is the caption.
    ''' </summary>
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        ' setup the email information
        Dim tempEmailAddress As String = "mailto:support@northwind.example"

        ' Add the subject message to the email address.
        Dim tempSubject As String = "?subject=Feedback Submission - VB.NET 2008 Sample Application"

        ' Add the body message info to the email address.
        Dim tempBody As String = "&body=" & "" & Me.Text

        ' Send this to the mail address.
        System.Diagnostics.Process.Start(tempEmailAddress & tempSubject & tempBody)
    End Sub

    ' Browse to the website when the logo is double clicked.
    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        System.Diagnostics.Process.Start("http://www.northwind.example")
    End Sub

#Region "Form Buttons"

    ' Go to the component page on the website to show features.
    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        System.Diagnostics.Process.Start("https://www.northwind.example/ComponentPage_dbiMonth.aspx")
    End Sub

    ' Close the application.
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

#End Region

#Region "dbiMonth Demo Tools"

    ' Create some appointment info
    Private Sub LoadAppointments()

        ' Counts the three consecutive days. Each pass adds four appointments, twelve in all,
        ' before the single vacation entry.
        Dim appointmentCount As Integer

        'Create new appointment items.
        Dim dbiAppointmentItem0 As Dbi.PIM.dbiAppointmentItem
        Dim dbiAppointmentItem1 As Dbi.PIM.dbiAppointmentItem
        Dim dbiAppointmentItem3 As Dbi.PIM.dbiAppointmentItem
        Dim dbiAppointmentItem4 As Dbi.PIM.dbiAppointmentItem
        ' Created once, outside the loop, because only one vacation item is added after the loop.
        Dim dbiAppointmentItem5 As New Dbi.PIM.dbiAppointmentItem ' This is a full day appointment

        ' Keeps its value after the loop ends; the vacation item is placed using the last day's
        ' start time.
        Dim tempStartTime As New Date
        Dim tempEndTime As New Date

        ' Create 4 appointments for each of 3 days.  
        For appointmentCount = 0 To 2
            ' Set the appointment times for 3 consecutive days. Then add appointments for each of those days.
            tempStartTime = DbiMonth1.ShowDate.AddDays(((Today.Day - 7 + 7) * -1) + 7 + appointmentCount).AddHours(8).AddMinutes(30)
            ' The end of this appointment is 2 hours from its start.
            tempEndTime = tempStartTime.AddHours(2)
            ' Create a new first appointment for every day.
            Select Case appointmentCount
                ' The start day works out to ShowDate + 7 + appointmentCount − Today.Day.
                ' FirstDraw sets ShowDate to Today before calling this method, so the passes fall
                ' on days 7, 8 and 9 of the current month at 08:30. This case runs from 08:30 to
                ' 10:30.
                Case 0
                    dbiAppointmentItem0 = New Dbi.PIM.dbiAppointmentItem(tempStartTime, tempEndTime, "3rd Quarter Projections")
                Case 1
                    ' Day 8, from 11:30 to 16:30.
                    dbiAppointmentItem0 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(3), tempStartTime.AddHours(8), "Acme Co. Integration")
                Case 2
                    dbiAppointmentItem0 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(3), tempStartTime.AddHours(5), "Year End Forecast")
                Case Else
                    dbiAppointmentItem0 = New Dbi.PIM.dbiAppointmentItem(tempStartTime, tempEndTime, "3rd Quarter Projections")

            End Select

            ' Each item gets the shared font before it is added to the control's collection.
            dbiAppointmentItem0.Font = appointmentFont
            DbiMonth1.Appointments.Add(dbiAppointmentItem0)

            ' Create a new second appointment for every day.  
            Select Case appointmentCount
                Case 0
                    ' Offsets count from the 08:30 start: 14:30 to 16:30 on day 7.
                    dbiAppointmentItem1 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(6), tempStartTime.AddHours(8), "Weekly")
                Case 1
                    ' Day 8, from 13:30 to 16:30.
                    dbiAppointmentItem1 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(5), tempStartTime.AddHours(8), "Staffing Projections")
                Case 2
                    ' Day 9, from 09:30 to 11:30.
                    dbiAppointmentItem1 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(1), tempStartTime.AddHours(3), "Budget Review")
                Case Else
                    dbiAppointmentItem1 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(4), tempStartTime.AddHours(6), "Weekly")
            End Select

            ' Set this new appointment's font.
            dbiAppointmentItem1.Font = appointmentFont
            DbiMonth1.Appointments.Add(dbiAppointmentItem1)

            ' Create a new third appointment for every day.  
            Select Case appointmentCount
                Case 0
                    ' Day 7, from 11:00 to 13:30.
                    dbiAppointmentItem3 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(2).AddMinutes(30), tempStartTime.AddHours(5), "Accounting")
                Case 1
                    ' Day 8, from 09:00 to 11:30.
                    dbiAppointmentItem3 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(0).AddMinutes(30), tempStartTime.AddHours(3), "R and D")
                Case 2
                    ' Day 9, from 15:00 to 17:30.
                    dbiAppointmentItem3 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(6).AddMinutes(30), tempStartTime.AddHours(9), "Human Resources")
                Case Else
                    dbiAppointmentItem3 = New Dbi.PIM.dbiAppointmentItem(tempStartTime.AddHours(2).AddMinutes(30), tempStartTime.AddHours(5), "Accounting")
            End Select

            ' Set this new appointment's font.
            dbiAppointmentItem3.Font = appointmentFont
            DbiMonth1.Appointments.Add(dbiAppointmentItem3)

            ' Create a 4th appointment ( subject = "Fourth Appointment")
            dbiAppointmentItem4 = New Dbi.PIM.dbiAppointmentItem
            ' Start must be set first because End is derived from it, giving 16:30 to 17:30 each
            ' day.
            dbiAppointmentItem4.Start = tempStartTime.AddHours(8)
            dbiAppointmentItem4.End = dbiAppointmentItem4.Start.AddHours(1)
            dbiAppointmentItem4.Text = "Fourth Appointment"
            dbiAppointmentItem4.Font = appointmentFont
            DbiMonth1.Appointments.Add(dbiAppointmentItem4)

        Next

        ' Create a full day vacation for 1 week, starting the day after the last appointments.
        dbiAppointmentItem5.Text = "Vacation"
        ' The last pass left the start on day 9 at 08:30. Date removes the time, so the vacation
        ' starts at 08:00 on day 10.
        dbiAppointmentItem5.Start = tempStartTime.Date.AddDays(1).AddHours(8)
        ' Day 9 plus 7 days plus 24 hours is midnight at the start of day 17, so the entry covers
        ' days 10 through 16.
        dbiAppointmentItem5.End = tempStartTime.Date.AddDays(7).AddHours(24)
        dbiAppointmentItem5.Font = appointmentFont

        DbiMonth1.Appointments.Add(dbiAppointmentItem5)

    End Sub

    ''' <summary>
    ''' Builds the report titles from the pickers. It must run before Print or PrintPreview so the
    ''' pages show the current range.
    ''' </summary>
    Private Sub setPrintTitleText()

        ' Set the print page titles info.
        Dim titleString As String = "dbiMonth Reporting Demo"
        ' ToLongDateString follows the current culture, so the subtitle's date wording changes
        ' with regional settings.
        Dim subTitleString As String = "Report From " & DateTimePickerStartDate.Value.ToLongDateString & " to " & DateTimePickerEndDate.Value.ToLongDateString
        DbiMonth1.PrintPageTitleText = titleString
        DbiMonth1.PrintPageSubTitleText = subTitleString

    End Sub

#End Region


End Class
