Imports Dbi.WinControl.Month
Imports Dbi.PIM

Public Class FormMain

    ''' <summary>
    ''' Holds the date from the most recent DateChange, or the last day of a week picked through the
    ''' week summary. It stays at the Date default (what Nothing means for Date) until one of those
    ''' fires, and TimerRedrawCalendar_Tick treats that default as "no click recorded".
    ''' </summary>
    Dim _lastDateClicked As Date = Nothing
    ''' <summary>
    ''' Numbers the titles of appointments made by AddNewAppointment, so they read "New Appt. 1",
    ''' "New Appt. 2" and so on for the life of the form.
    ''' </summary>
    Dim newAppointmentCount As Integer = 1
    ''' <summary>
    ''' A single font instance is assigned to every appointment, both the sample ones and the ones
    ''' the user adds.
    ''' </summary>
    Dim appointmentFont As Font = New Font(FontFamily.GenericSansSerif, 7, FontStyle.Regular, GraphicsUnit.Point)

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Ensure proper scaling of child controls for display resolution
        If (testDPISetting(Me) = 120) Then hookFormObjects(Me, 1, 2)

        'Populate combo boxes
        ComboBoxControlStyle.DataSource = System.Enum.GetValues(GetType(Dbi.WinControl.Month.enumControlStyle))
        ' Binding the enum values as DataSource lists the DayOfWeek members in value order, so
        ' Sunday comes first.
        ComboBoxFirstDayOfWeek.DataSource = System.Enum.GetValues(GetType(System.DayOfWeek))
        ' Setting the selection lets ComboBoxFirstDayOfWeek_SelectedIndexChanged push the choice
        ' onto the calendar.
        ComboBoxFirstDayOfWeek.SelectedItem = DayOfWeek.Sunday
        ComboBoxAppointmentDetail.DataSource = System.Enum.GetValues(GetType(Dbi.WinControl.Month.AppointmentDetail))
        ComboBoxSelectMode.DataSource = System.Enum.GetValues(GetType(Dbi.enumSelectedMode))
        ' Selecting Multiple runs ComboBoxSelectMode_SelectedIndexChanged, which sets the add
        ' button's text and which selection controls are enabled.
        ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Multiple
    End Sub

    ''' <summary>
    ''' ShowDate must be set to Today before LoadAppointments runs, because LoadAppointments places
    ''' every sample appointment relative to ShowDate.
    ''' </summary>
    Private Sub DbiMonth1_FirstDraw(sender As Object, e As EventArgs) Handles DbiMonth1.FirstDraw

        ComboBoxControlStyle.SelectedItem = Dbi.WinControl.Month.enumControlStyle.Office2003
        ComboBoxAppointmentDetail.SelectedItem = Dbi.WinControl.Month.AppointmentDetail.Title
        DbiMonth1.ShowDate = Today
        LoadAppointments()
    End Sub

#Region "Events, ToolTips and Custom Appointment Drawing"

    ''' <summary>
    ''' When the double-click detail dialog is on, this handler does nothing. Otherwise both popups
    ''' are hidden first, so only one tooltip shows at a time, and then the clicked appointment's
    ''' span is shown.
    ''' </summary>
    Private Sub DbiMonth1_AppointmentClick(sender As Object, e As AppointmentItemEventArgs) Handles DbiMonth1.AppointmentClick

        If (Not CheckBoxDoubleClickDetail.Checked) Then
            ToolTipArrowClick.RemoveAll()
            ToolTipArrowClick.Hide(DbiMonth1)
            ToolTipAppointmentInfo.RemoveAll()
            ToolTipAppointmentInfo.Hide(DbiMonth1)

            ToolTipAppointmentInfo.ToolTipTitle = e.AppointmentItem.Text

            ' With an English culture this gives text such as "From: Monday June 30 - 08:30 AM".
            ' The hh pattern makes it a 12-hour clock with two digits.
            Dim strAppointmentInfo As String = "From: " & e.AppointmentItem.Start.ToString("dddd MMMM d - hh:mm tt")
            strAppointmentInfo += vbCrLf & "To: " & e.AppointmentItem.End.ToString("dddd MMMM d - hh:mm tt")

            ToolTipAppointmentInfo.Show(strAppointmentInfo, DbiMonth1)
        End If
    End Sub

    ''' <summary>
    ''' Walks every appointment in the calendar and collects the ones that touch the clicked date
    ''' into one text block, which is shown in the arrow tooltip.
    ''' </summary>
    Private Sub DbiMonth1_ArrowIndicatorClick(sender As Object, e As DateEventArgs) Handles DbiMonth1.ArrowIndicatorClick

        Dim strAppointmentInfo As String = ""
        Dim bTrailing, bMultiDay As Boolean
        ' Stays False until the first entry is written; each later entry is preceded by a blank
        ' line.
        Dim string_un_printed As Boolean = False
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiMonth1)
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiMonth1)

        For Each Appointment As dbiAppointmentItem In DbiMonth1.Appointments

            bTrailing = False
            bMultiDay = False

            'Determine appointment visibility
            If (Appointment.Start.Date = e.Date) Then
                ' The appointment starts on the clicked date.
                bTrailing = True

                ' When it also ends that day, only the times are printed. For example, 08:30 to
                ' 10:30 on the same day prints "From: 08:30 AM To: 10:30 AM".
                If (Appointment.End.Date = e.Date) Then
                    bMultiDay = True
                Else
                    bMultiDay = False
                End If

            Else
                ' Started on an earlier day and ends on the clicked date.
                If (Appointment.End.Date = e.Date) Then
                    bTrailing = True
                    bMultiDay = False
                Else
                    ' Covers the clicked date without starting or ending on it. For example, Jun 3
                    ' to Jun 5 matches a click on Jun 4 and is printed with full dates.
                    If (Appointment.Start.Date < e.Date And Appointment.End.Date > e.Date) Then
                        bTrailing = True
                        bMultiDay = False
                    End If
                End If
            End If

            'Display Appointment
            If (bTrailing) Then
                If (string_un_printed = True) Then
                    strAppointmentInfo += vbCrLf & vbCrLf
                Else
                    string_un_printed = True
                End If

                If (bMultiDay = True) Then
                    strAppointmentInfo += "From: " & Appointment.Start.ToString("hh:mm tt")
                    strAppointmentInfo += " To: " & Appointment.End.ToString("hh:mm tt")
                Else
                    strAppointmentInfo += "From: " & Appointment.Start.ToString("dddd MMMM d - hh:mm tt")
                    strAppointmentInfo += " To: " & Appointment.End.ToString("dddd MMMM d - hh:mm tt")
                End If

                strAppointmentInfo += " ... " & Appointment.Text
            End If

        Next

        ToolTipArrowClick.ToolTipTitle = "All appointments for " & e.Date.ToLongDateString
        ToolTipArrowClick.Show(strAppointmentInfo, DbiMonth1)

    End Sub

    ''' <summary>
    ''' Replaces the selection with every day of the clicked week. This happens only when week
    ''' selection is ticked and the calendar is in Multiple mode.
    ''' </summary>
    Private Sub DbiMonth1_WeekSummaryClick(sender As Object, e As WeekSummaryClickEventArgs) Handles DbiMonth1.WeekSummaryClick

        If (CheckBoxSelectWeek.Checked) Then

            If (DbiMonth1.SelectedMode = Dbi.enumSelectedMode.Multiple) Then 'Only allow multi-select

                'Redraw and clear all selections
                Dim dtArray As DateTimeCollection = DbiMonth1.SelectedDates
                ' Empties the collection got from SelectedDates and refills it, instead of adding
                ' to the current selection.
                dtArray.Clear()

                Dim dtCounter As Date = e.DateStart

                ' Comparing against the day after DateEnd makes the range inclusive. DateStart Jun
                ' 1 with DateEnd Jun 7 adds seven dates.
                Do While dtCounter < e.DateEnd.AddDays(1)
                    dtArray.Add(dtCounter)
                    dtCounter = dtCounter.AddDays(1)
                Loop

                DbiMonth1.SelectDates(dtArray)

                'Set last clicked value
                _lastDateClicked = e.DateEnd
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the date for the trimming step. It does not shrink the selection here; it warns the
    ''' user and starts TimerRedrawCalendar, so the trim runs after this handler has returned.
    ''' </summary>
    Private Sub DbiMonth1_DateChange(sender As Object, e As Dbi.WinControl.Month.DateEventArgs) Handles DbiMonth1.DateChange

        'Set last clicked value
        _lastDateClicked = e.Date

        If (NumericUpDownMaxSelected.Value > 0) Then
            ' With a cap of 5, choosing a sixth date makes the count 6 and triggers the warning.
            If (DbiMonth1.SelectedDates.Count > NumericUpDownMaxSelected.Value) Then
                MessageBox.Show("Maximum selected dates reached.", "dbiMonth Warning Maximum Selected Dates", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TimerRedrawCalendar.Enabled = True
            End If
        End If

    End Sub

#End Region

#Region "Calendar Configuration"

    Private Sub ComboBoxControlStyle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxControlStyle.SelectedIndexChanged
        ' SelectedValue is an Object assigned to an enum property, which relies on implicit
        ' late-bound conversion at run time.
        DbiMonth1.ControlStyle = ComboBoxControlStyle.SelectedValue
        ' Ticks Trailing Dates again whenever the style changes. The box's own handler then copies
        ' the ticked state to the calendar.
        CheckBoxTrailingDates.Checked = True
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both radio buttons when the choice moves, so only the one that
    ''' became checked sets TitleType.
    ''' </summary>
    Private Sub RadioButtonSplitTitle_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonSplitTitle.CheckedChanged

        If (RadioButtonSplitTitle.Checked = True) Then
            DbiMonth1.TitleType = enumTitleType.SplitMonthYear
        End If

    End Sub


    Private Sub RadioButtonFullTitle_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonFullTitle.CheckedChanged

        If (RadioButtonFullTitle.Checked = True) Then
            DbiMonth1.TitleType = enumTitleType.FullMonthYear
        End If

    End Sub

    Private Sub CheckBoxTrailingDates_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTrailingDates.CheckedChanged

        DbiMonth1.TrailingDates = CheckBoxTrailingDates.Checked

    End Sub

    Private Sub CheckBoxDisableWeekends_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxDisableWeekends.CheckedChanged

        DbiMonth1.DisableWeekends = CheckBoxDisableWeekends.Checked

    End Sub

    ''' <summary>
    ''' Select Week is enabled only when week summaries are visible and the mode is Multiple.
    ''' ComboBoxSelectMode_SelectedIndexChanged keeps the same rule.
    ''' </summary>
    Private Sub CheckBoxWeekSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxWeekSummary.CheckedChanged

        If (CheckBoxWeekSummary.Checked = True) Then

            DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.Left

            If (DbiMonth1.SelectedMode = Dbi.enumSelectedMode.Multiple) Then
                CheckBoxSelectWeek.Enabled = True
            End If

        Else
            DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.Hide
            CheckBoxSelectWeek.Enabled = False
        End If
    End Sub

    Private Sub ComboBoxFirstDayOfWeek_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxFirstDayOfWeek.SelectedIndexChanged
        ' SelectedItem is an Object holding a DayOfWeek, converted implicitly when it is assigned.
        DbiMonth1.FirstDayOfWeek = ComboBoxFirstDayOfWeek.SelectedItem
    End Sub

    Private Sub CheckBoxDoubleClickDetail_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxDoubleClickDetail.CheckedChanged
        ' When this is on, DbiMonth1_AppointmentClick skips its tooltip.
        DbiMonth1.AppointmentDialog = CheckBoxDoubleClickDetail.Checked
    End Sub

    Private Sub ComboBoxAppointmentDetail_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAppointmentDetail.SelectedIndexChanged
        DbiMonth1.AppointmentDetail = ComboBoxAppointmentDetail.SelectedValue
    End Sub

    ''' <summary>
    ''' Applies the chosen mode, then enables only the controls that make sense for it. Week
    ''' selection and the cap need Multiple; the add button is off only in None.
    ''' </summary>
    Private Sub ComboBoxSelectMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSelectMode.SelectedIndexChanged

        DbiMonth1.SelectedMode = ComboBoxSelectMode.SelectedValue

        Select Case DbiMonth1.SelectedMode
            Case Dbi.enumSelectedMode.Multiple

                ButtonAddAppointment.Text = "Add Appointment to Selected Day(s)"
                ButtonAddAppointment.Enabled = True
                NumericUpDownMaxSelected.Enabled = True

                If (CheckBoxWeekSummary.Checked = True) Then
                    CheckBoxSelectWeek.Enabled = True
                End If

            Case Dbi.enumSelectedMode.Day

                ButtonAddAppointment.Text = "Add Appointment to Selected Day"
                ButtonAddAppointment.Enabled = True
                CheckBoxSelectWeek.Enabled = False
                NumericUpDownMaxSelected.Enabled = False

            ' With no selection possible the button has no dates to use, so it is disabled.
            Case Dbi.enumSelectedMode.None
                ButtonAddAppointment.Enabled = False
                CheckBoxSelectWeek.Enabled = False
                NumericUpDownMaxSelected.Enabled = False

        End Select

    End Sub

#End Region

#Region "Button Click Events"

    ''' <summary>
    ''' With several selected dates, a consecutive run becomes one appointment from 08:00 on the
    ''' first day to 17:00 on the last. Any other set gets one 08:00–17:00 appointment per date. For
    ''' example, Jun 2, 3 and 4 give one appointment, while Jun 2 and Jun 4 give two.
    ''' </summary>
    Private Sub ButtonAddAppointment_Click(sender As Object, e As EventArgs) Handles ButtonAddAppointment.Click

        If (DbiMonth1.SelectedDates.Count > 1) Then
            Dim sdStart As Date = DbiMonth1.SelectedDates(0)
            Dim sdEnd As Date = DbiMonth1.SelectedDates(DbiMonth1.SelectedDates.Count - 1)

            Dim bContinuous As Boolean = True

            Dim sd As Date = sdStart

            'Test all dates are linear
            For Each selectedDate As Date In DbiMonth1.SelectedDates
                ' Compares each date with the expected next day, starting from the first element.
                ' Any gap, repeat or out-of-order date ends the test and leads to one appointment
                ' per date.
                If (selectedDate <> sd) Then
                    bContinuous = False
                    Exit For
                Else
                    sd = sd.AddDays(1)
                End If
            Next

            If (bContinuous = True) Then
                'Add Appointment
                AddNewAppointment(sdStart.AddHours(8), sdEnd.AddHours(17))
            Else
                For Each selectedDate As Date In DbiMonth1.SelectedDates
                    'Add New Appointment
                    AddNewAppointment(selectedDate.AddHours(8), selectedDate.AddHours(17))
                Next
            End If
        Else
            ' With zero or one selected date, DbiMonth1.Date is used instead of SelectedDates.
            AddNewAppointment(DbiMonth1.Date.AddHours(8), DbiMonth1.Date.AddHours(17))
        End If

    End Sub

#End Region

#Region "Mouse Enter Events"

    ''' <summary>
    ''' Entering either side panel dismisses both appointment popups, so they don't linger over the
    ''' calendar.
    ''' </summary>
    Private Sub GroupBoxPresentation_MouseEnter(sender As Object, e As EventArgs) Handles GroupBoxPresentation.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiMonth1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiMonth1)
    End Sub

    Private Sub GroupBoxSelectMode_MouseEnter(sender As Object, e As EventArgs) Handles GroupBoxSelectMode.MouseEnter
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiMonth1)
        ToolTipArrowClick.RemoveAll()
        ToolTipArrowClick.Hide(DbiMonth1)
    End Sub

#End Region

#Region "Timer Control for Maximum Selection"

    ''' <summary>
    ''' Runs once per overflow because it disables itself first. It then cuts the selection back to
    ''' the cap in one of three ways and reapplies it.
    ''' </summary>
    Private Sub TimerRedrawCalendar_Tick(sender As Object, e As EventArgs) Handles TimerRedrawCalendar.Tick

        TimerRedrawCalendar.Enabled = False
        Dim previousDates As New DateTimeCollection

        ' The newly created collection is replaced here, so the removals below act on whatever
        ' SelectedDates returned.
        previousDates = DbiMonth1.SelectedDates

        ' Exactly one over the cap: the date just clicked is removed, undoing the overflowing
        ' click. If no click was recorded, the last element is removed instead. With a cap of 5
        ' and Jun 10 just clicked among six dates, Jun 10 is dropped.
        If DbiMonth1.SelectedDates.Count = NumericUpDownMaxSelected.Value + 1 Then

            Dim dateToRemove As Date
            If _lastDateClicked = Nothing Then
                dateToRemove = DbiMonth1.SelectedDates(DbiMonth1.SelectedDates.Count - 1)
            Else
                dateToRemove = _lastDateClicked
            End If
            previousDates.Remove(dateToRemove)

        Else
            ' If the last click matches the first element, dates are dropped from the front. With
            ' eight dates and a cap of 5, the first three go.
            If _lastDateClicked = previousDates(0) Then

                Dim firstDate As Date = previousDates(0)

                ' Re-reads element 0 after each removal, so every pass removes the current first
                ' date.
                Do While previousDates.Count > NumericUpDownMaxSelected.Value
                    previousDates.Remove(firstDate)
                    firstDate = previousDates(0)
                Loop

            Else

                ' Loop through all list items and remove items one by one until specifed limit is reached
                Dim i As Integer = previousDates.Count - 1
                ' Otherwise dates are dropped from the end. With eight dates and a cap of 5,
                ' indices 7, 6 and 5 are removed in turn.
                Do While previousDates.Count > NumericUpDownMaxSelected.Value
                    previousDates.RemoveAt(i)
                    i = i - 1
                Loop

            End If
        End If

        DbiMonth1.SelectDates(previousDates)

    End Sub

#End Region

#Region "Link Labels"

    Private Sub LinkLabelShowPropertyInspector_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyInspector.LinkClicked

        ' The grid sits at the same position as the presentation panel, so it is raised above it
        ' before its visibility is toggled.
        PropertyGrid1.BringToFront()

        If (PropertyGrid1.Visible = True) Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiMonth Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiMonth Property Inspector"
        End If

    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked

        ' Passing a web address to Process.Start opens it in the shell's default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/productpage_StudioControls.Net.aspx")

    End Sub

    ''' <summary>
    ''' Builds a mailto address with a subject, and uses the form caption as the message body.
    ''' </summary>
    Private Sub LinkLabelSendFeedBack_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked

        Dim strMailTo As String = "mailto:support@vendor.example"
        Dim strSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim strBody As String = "&body=" & Me.Text

        System.Diagnostics.Process.Start(strMailTo & strSubject & strBody)

    End Sub

#End Region

    Private Sub ToolTip1_Popup(sender As Object, e As PopupEventArgs) Handles ToolTip1.Popup
        ' Replaces the fixed designer title with the name of the control being hovered.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(sender As Object, e As EventArgs) Handles pictureBoxLogo.DoubleClick
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        System.Diagnostics.Process.Start("https://www.vendor.example/ComponentPage_dbiMonth.aspx")
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

#Region "Subroutines"

    ''' <summary>
    ''' Adds three days of samples, each with four appointments placed from the same base start,
    ''' then one long Vacation item after the loop.
    ''' </summary>
    Private Sub LoadAppointments()

        Dim NullAppointment As New dbiAppointmentItem
        ' Declared outside the loop so that the Vacation item after the loop can use the start
        ' from the final pass.
        Dim apptStart As Date = Nothing
        Dim apptEnd As Date = Nothing

        Dim i As Integer = 0

        Do
            apptStart = DbiMonth1.ShowDate
            ' Subtracting Today.Day from ShowDate lands on the last day of the previous month, so
            ' adding 7 plus i gives the 7th, 8th and 9th. Today on June 15 gives June 7 at 08:30
            ' on the first pass.
            apptStart = apptStart.AddDays(-Today.Day + 7 + i).AddHours(8)
            apptStart = apptStart.AddMinutes(30)
            apptEnd = apptStart.AddHours(2)

            Dim blackAppointment As dbiAppointmentItem

            Select Case i
                Case 0
                    blackAppointment = New dbiAppointmentItem(apptStart, apptEnd, "3rd Quarter Projections")
                Case 1
                    blackAppointment = New dbiAppointmentItem(apptStart.AddHours(3), apptStart.AddHours(8), "Acme Co. Integration")
                Case 2
                    blackAppointment = New dbiAppointmentItem(apptStart.AddHours(3), apptStart.AddHours(5), "Year End Forecast")
                Case Else
                    blackAppointment = New dbiAppointmentItem(apptStart, apptEnd, "3rd Quarter Projections")
            End Select

            blackAppointment.Font = appointmentFont
            DbiMonth1.Appointments.Add(blackAppointment)

            Dim greenAppointment As dbiAppointmentItem

            Select Case i
                Case 0
                    greenAppointment = New dbiAppointmentItem(apptStart.AddHours(6), apptStart.AddHours(8), "Weekly")
                Case 1
                    greenAppointment = New dbiAppointmentItem(apptStart.AddHours(5), apptStart.AddHours(8), "Staffing Projections")
                Case 2
                    greenAppointment = New dbiAppointmentItem(apptStart.AddHours(1), apptStart.AddHours(3), "Budget Review")
                Case Else
                    greenAppointment = New dbiAppointmentItem(apptStart.AddHours(4), apptStart.AddHours(6), "Weekly")
            End Select

            greenAppointment.Font = appointmentFont
            DbiMonth1.Appointments.Add(greenAppointment)

            Dim orangeAppointment As dbiAppointmentItem

            Select Case i
                Case 0
                    orangeAppointment = New dbiAppointmentItem((apptStart.AddHours(2)).AddMinutes(30), apptStart.AddHours(5), "Accounting")
                Case 1
                    orangeAppointment = New dbiAppointmentItem((apptStart.AddHours(0)).AddMinutes(30), apptStart.AddHours(3), "R and D")
                Case 2
                    orangeAppointment = New dbiAppointmentItem((apptStart.AddHours(6)).AddMinutes(30), apptStart.AddHours(9), "Human Resources")
                Case Else
                    orangeAppointment = New dbiAppointmentItem((apptStart.AddHours(2)).AddMinutes(30), apptStart.AddHours(5), "Accounting")
            End Select

            orangeAppointment.Font = appointmentFont
            DbiMonth1.Appointments.Add(orangeAppointment)

            ' Each day's fourth item starts 8 hours after the base start, at 16:30, and lasts one
            ' hour.
            Dim purpleAppointment As New dbiAppointmentItem

            purpleAppointment.Start = apptStart.AddHours(8)
            purpleAppointment.End = purpleAppointment.Start.AddHours(1)
            purpleAppointment.Text = "Fourth Appointment"
            purpleAppointment.Font = appointmentFont
            DbiMonth1.Appointments.Add(purpleAppointment)

            i = i + 1
        Loop Until i > 2

        NullAppointment.Text = "Vacation"
        ' Uses the base date of the last pass (the 9th), so Vacation runs from 08:00 on the 10th
        ' to midnight at the start of the 17th.
        NullAppointment.Start = apptStart.Date.AddDays(1).AddHours(8)
        NullAppointment.End = apptStart.Date.AddDays(7).AddHours(24)
        NullAppointment.Font = appointmentFont

        DbiMonth1.Appointments.Add(NullAppointment)

    End Sub

    ''' <summary>
    ''' Every call adds one appointment and advances the shared title counter, so three
    ''' non-consecutive days get three consecutive numbers.
    ''' </summary>
    Private Sub AddNewAppointment(appointmentStart As Date, appointmentEnd As Date)
        Dim NewAppointment As New dbiAppointmentItem

        NewAppointment.Start = appointmentStart
        NewAppointment.End = appointmentEnd
        NewAppointment.Text = "New Appt. " & newAppointmentCount
        NewAppointment.Font = appointmentFont
        DbiMonth1.Appointments.Add(NewAppointment)

        newAppointmentCount += 1
    End Sub

#End Region

End Class
