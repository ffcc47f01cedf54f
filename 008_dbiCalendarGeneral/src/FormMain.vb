''' <summary>
''' Demo window that ties the side panels to DbiCalendar1. Panel controls write settings into the
''' calendar, calendar clicks fill two tooltips, and a one-shot timer trims the selection back to
''' the maximum after DateChange reports too many dates.
''' </summary>
Public Class FormMain

    ' General declarations
    Private _lastDateClicked As Date = Nothing
    ''' <summary>
    ''' Numeric suffix for the captions of user-added appointments; it starts at 1 and only
    ''' AddNewAppointment changes it.
    ''' </summary>
    Private newAppointmentCount As Integer = 1
    ''' <summary>
    ''' One 9-point font object that every appointment created by this form shares.
    ''' </summary>
    Private appointmentFont As New Font(FontFamily.GenericSansSerif, _
                                        9, _
                                        FontStyle.Regular, _
                                        GraphicsUnit.Point)

    ' Form load handler
    Private Sub FormMain_Load(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles MyBase.Load

        ' When testDPISetting reports 120 for this form, the form is passed to hookFormObjects;
        ' any other result leaves the designer layout as it is.
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If

        ' Populate the enum-bound comboboxes from enumeration values.

        ComboBoxControlStyle.DataSource = [Enum].GetValues( _
           GetType(Dbi.WinControl.Calendar.enumControlStyle))

        ' Each DataSource is the array from Enum.GetValues, which is sorted by underlying value. A
        ' combobox's SelectedIndex is therefore a position in that order, and its SelectedItem or
        ' SelectedValue is a boxed enum value that the handlers convert back.
        ComboBoxAppointmentDetail.DataSource = [Enum].GetValues( _
            GetType(Dbi.WinControl.Calendar.AppointmentDetail))

        ComboBoxSelectMode.DataSource = [Enum].GetValues( _
            GetType(Dbi.enumSelectedMode))

        ' Setting SelectedItem after DataSource raises SelectedIndexChanged when the index
        ' changes, so the select-mode handler runs now and sets the calendar's mode and the
        ' panel's enabled states.
        ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Multiple

        ComboBoxFirstDayOfWeek.DataSource = [Enum].GetValues( _
            GetType(System.DayOfWeek))
        ' DayOfWeek values run from Sunday = 0 to Saturday = 6, and the handler passes that
        ' integer to FirstDayOfWeek.
        ComboBoxFirstDayOfWeek.SelectedItem = _
            System.DayOfWeek.Sunday

    End Sub

    ''' <summary>
    ''' Sets the visible range to the current month, loads the sample data and brings the panel into
    ''' step. Example: on the 17th, Today.AddDays(-17 + 1) lands on the 1st.
    ''' </summary>
    Private Sub DbiCalendar1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles DbiCalendar1.FirstDraw


        ' The dbiCalendar control is still being initialized
        ' when the form load event handler runs.  Since the code
        ' below makes use of DbiCalendar1.DateStart and DateEnd, 
        ' these statements are run in the FirstDraw Event instead
        ' of the form Load event.

        DbiCalendar1.DateStart = [Date].Today.AddDays(-[Date].Today.Day + 1)     ' First of this month
        ' Adding DaysInMonth - 1 days to the 1st gives the month's last day; for a 30-day month,
        ' the 1st + 29 is the 30th.
        DbiCalendar1.DateEnd = DbiCalendar1.DateStart.AddDays(Date.DaysInMonth([Date].Today.Year, _
                                                                               [Date].Today.Month) - 1)
        ' Assigning the pickers raises their ValueChanged handlers. They write the dates back into
        ' DateStart and DateEnd and, if the start is not before the end, shift the other picker by
        ' 28 days.
        DateTimePickerStartDate.Value = DbiCalendar1.DateStart
        DateTimePickerEndDate.Value = DbiCalendar1.DateEnd

        ' Populate DbiCalendar control with contacts, locations and tasks;
        ' then use these records to create appointment items.

        LoadContacts()              ' Convenience routines to create sample data. 
        LoadLocations()
        LoadTasks()
        ' The appointments refer to the EntryIDs added by the three calls above (SMITH1, MEETINGA,
        ' PROJMTG and so on). They are placed relative to DateStart, so DateStart has to be set
        ' before this call.
        LoadAppointments()

        ' Selecting the control's current value raises SelectedValueChanged, which writes the same
        ' value back to AppointmentDetail.
        ComboBoxAppointmentDetail.SelectedItem = DbiCalendar1.AppointmentDetail    ' Initialize combobox selected item

        ' Set up DbiCalendar control selection mode. 

        DbiCalendar1.SelectedMode = Dbi.enumSelectedMode.Multiple
        ' Keeps the combobox in step with the mode just set on the control; if it already shows
        ' Multiple, no change event fires.
        ComboBoxSelectMode.SelectedItem = Dbi.enumSelectedMode.Multiple

    End Sub

    ''' <summary>
    ''' Clears both tooltips so only one popup shows at a time, then shows the clicked appointment's
    ''' start and end in ToolTipAppointmentInfo.
    ''' </summary>
    Private Sub DbiCalendar1_AppointmentClick(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.AppointmentItemEventArgs) _
   Handles DbiCalendar1.AppointmentClick

        ' Reset tooltip/guts to new appt.
        ToolTipAppointmentInfo.RemoveAll()                     ' Clear tooltip
        ToolTipAppointmentInfo.Hide(DbiCalendar1)              ' Can also use “Hide( )” instead of "RemoveAll( )"
        ToolTipArrowClick.RemoveAll()                          ' Clear tooltip
        ToolTipArrowClick.Hide(DbiCalendar1)                   ' Can also use “Hide( )” instead of "RemoveAll( )"
        ' Access information about the clicked appointment.
        ToolTipAppointmentInfo.ToolTipTitle = e.AppointmentItem.Text

        ' This custom format gives full weekday and month names, an unpadded day and a 12-hour
        ' time, e.g. "Tuesday March 5 - 02:30 PM" in an English culture.
        Dim msg As String = "From: " & _
             e.AppointmentItem.Start.ToString("dddd MMMM d - hh:mm tt")

        msg &= vbNewLine & "To: " & _
             e.AppointmentItem.End.ToString("dddd MMMM d - hh:mm tt")

        ToolTipAppointmentInfo.Show(msg, DbiCalendar1)         ' Show tooltip for new appt.

    End Sub


    ''' <summary>
    ''' Builds one tooltip that lists every appointment touching the clicked date, scanning the
    ''' whole Appointments collection on each click.
    ''' </summary>
    Private Sub DbiCalendar1_ArrowIndicatorClick1(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.ArrowIndicatorClickEventArgs) _
    Handles DbiCalendar1.ArrowIndicatorClick

        ' The Date property specifies the date that received
        ' the click, while the Bounds property returns a 
        ' rectangle to use as the source parameter in a drag
        ' and drop operation.

        ' Access information about the clicked appointment.

        ' Relevant appointments are held in a collection
        '(dbiAppointmentItems) and must be looped through.

        Dim sText As String = ""
        ' addItem and startEndSameDate are reset at the top of every iteration, so no decision
        ' carries over from the previous appointment.
        Dim addItem As Boolean
        Dim startEndSameDate As Boolean
        Dim firstItem As Boolean = False             ' Flagg for the first itm to add
        ToolTipAppointmentInfo.RemoveAll()
        ToolTipAppointmentInfo.Hide(DbiCalendar1)    ' reset tooltip / guts to new appt.
        ToolTipArrowClick.RemoveAll()                    ' Clear tooltip
        ToolTipArrowClick.Hide(DbiCalendar1)             ' Can also use “Hide( )” instead of "RemoveAll( )"

        ' An appointment is added if it starts on e.Date, ends on e.Date, or starts before it and
        ' ends after it. Only one that both starts and ends on e.Date counts as same-day. e.Date
        ' is compared with date parts alone, so a match needs e.Date to carry no time of day.
        For Each myAppt As Dbi.PIM.dbiAppointmentItem In DbiCalendar1.Appointments
            addItem = False
            startEndSameDate = False
            If myAppt.Start.Date = e.Date Then ' Appt.start date equals the desired date
                addItem = True
                If myAppt.End.Date = e.Date Then ' Appt. end date is also the same as the desired date
                    startEndSameDate = True
                Else
                    startEndSameDate = False ' Start date is the same, end date is not = treat as multi-day
                End If
            Else
                ' Offset means the appt. has multiple days (two or more rows minimum)                           
                If myAppt.End.Date = e.Date Then
                    addItem = True
                    startEndSameDate = False ' End date is the same, start date is not = treat as multi-day
                Else
                    ' So far, start and end dates are different (both different in appt, multiple row appt len > 3)
                    ' and start and end dates are not this row, determine if the start is less than this row date
                    ' and end is after this row date indicating it is - Row, End here - appt.
                    If myAppt.Start.Date < e.Date And myAppt.End.Date > e.Date Then
                        ' Example: an appointment from Monday 09:00 to Wednesday 17:00, clicked on
                        ' Tuesday, matches only here and is listed with full dates.
                        addItem = True
                        startEndSameDate = False
                    End If
                End If
            End If

            If addItem Then
                ' firstItem turns True after the first match, so a blank line goes before each
                ' later entry but never before the first.
                If firstItem Then
                    ' Separate this item from the previous one
                    sText &= vbNewLine & vbNewLine
                Else
                    ' First item starts it off
                    firstItem = True
                End If

                ' Same-day entries show times only, e.g. "From: 08:30 AM To: 10:30 AM ... Weekly",
                ' because the title already holds the date.
                If startEndSameDate Then
                    ' Collect the start/end times only sience we have the date in the header
                    sText &= ("From: " & myAppt.Start.ToString("hh:mm tt"))
                    sText &= (" To: " & myAppt.End.ToString("hh:mm tt"))
                Else
                    ' Use a full date/time for the display if the start/end is for multi-days
                    sText &= ("From: " & myAppt.Start.ToString("dddd MMMM d - hh:mm tt"))
                    sText &= (" To: " & myAppt.End.ToString("dddd MMMM d - hh:mm tt"))
                End If
                sText &= " ... " & myAppt.Text
            End If


        Next myAppt
        ' The title holds e.Date in the culture's long date form, which is why same-day entries
        ' can leave their date out.
        ToolTipArrowClick.ToolTipTitle = "All appointments for " & e.Date.ToLongDateString
        ToolTipArrowClick.Show(sText, DbiCalendar1)         ' Show tooltip for new appt.


    End Sub

    ''' <summary>
    ''' When the select-week box is checked and the mode is Multiple, clicking a week summary
    ''' replaces the selection with every day from DateStart through DateEnd inclusive.
    ''' </summary>
    Private Sub DbiCalendar1_WeekSummaryClick(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.WeekSummaryClickEventArgs) _
    Handles DbiCalendar1.WeekSummaryClick
        If CheckBoxSelectWeek.Checked Then
            If DbiCalendar1.SelectedMode = Dbi.enumSelectedMode.Multiple Then
                Dim drpDates As Dbi.WinControl.Calendar.DateTimeCollection = DbiCalendar1.SelectedDates
                drpDates.Clear()
                Dim I As Date = e.DateStart
                ' Comparing against DateEnd plus one day keeps DateEnd itself in the selection; a
                ' Sunday-to-Saturday week adds seven dates.
                While I < e.DateEnd.AddDays(1)
                    drpDates.Add(I)
                    I = I.AddDays(1)
                End While
                DbiCalendar1.SelectDates(drpDates)
                ' Recording DateEnd as the last click makes a later timer trim treat the week's
                ' last day as the newest pick.
                _lastDateClicked = e.DateEnd

            End If
        End If

    End Sub

    ''' <summary>
    ''' Records the clicked date for the timer. When the selection exceeds the maximum, it warns and
    ''' starts TimerRedrawCalendar, so the trim happens on the tick, after this handler returns.
    ''' </summary>
    Private Sub DbiCalendar1_DateChange(ByVal sender As Object, ByVal e As Dbi.WinControl.Calendar.DateEventArgs) _
    Handles DbiCalendar1.DateChange
        _lastDateClicked = e.Date
        ' Count is compared with the NumericUpDown's Decimal value; with a maximum of 5, the sixth
        ' selected date raises the warning.
        If DbiCalendar1.SelectedDates.Count > NumericUpDownMaxSelected.Value Then
            MessageBox.Show("Maximum selected dates reached.", _
                            "dbiCalendar Warning Maximum Selected Dates", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation)
            TimerRedrawCalendar.Enabled = True
        End If
    End Sub

    Private Sub ComboBoxControlStyle_SelectedIndexChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles ComboBoxControlStyle.SelectedIndexChanged

        ' SelectedValue is a boxed enumControlStyle, and assigning it to ControlStyle relies on
        ' VB's implicit conversion.
        DbiCalendar1.ControlStyle = ComboBoxControlStyle.SelectedValue
    End Sub


    Private Sub DateTimePickerStartDate_ValueChanged(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles DateTimePickerStartDate.ValueChanged

        ' Moving the start to or past the end pushes the end to 28 days after the new start; a
        ' start set to 12 March with the end on 10 March makes the end 9 April. That assignment
        ' raises the end handler, so DateEnd is written before DateStart.
        If DateTimePickerStartDate.Value.Date >= DateTimePickerEndDate.Value.Date Then
            DateTimePickerEndDate.Value = DateTimePickerStartDate.Value.AddDays(28)
        End If
        DbiCalendar1.DateStart = _
            (DateTimePickerStartDate.Value).Date
    End Sub

    Private Sub DateTimePickerEndDate_ValueChanged(ByVal sender As Object, _
                                                   ByVal e As System.EventArgs) _
                                                   Handles DateTimePickerEndDate.ValueChanged

        ' The mirror rule: an end on or before the start pulls the start back 28 days, so an end
        ' set to 9 April with the start on 12 April makes the start 12 March.
        If DateTimePickerEndDate.Value.Date <= DateTimePickerStartDate.Value.Date Then
            DateTimePickerStartDate.Value = DateTimePickerEndDate.Value.AddDays(-28)
        End If
        DbiCalendar1.DateEnd = _
            (DateTimePickerEndDate.Value).Date

    End Sub


    Private Sub RadioButtonViewTypeMonthly_CheckedChanged(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles RadioButtonViewTypeMonthly.CheckedChanged

        ' CheckedChanged also fires when the button is unchecked, and this test keeps that case
        ' from applying monthly settings. Select-week is re-enabled only at SelectedIndex 2 (the
        ' third enumSelectedMode value in GetValues order) and only while week summaries are on.
        If RadioButtonViewTypeMonthly.Checked Then
            DbiCalendar1.ViewType = Dbi.WinControl.Calendar.enumViewType.Monthly
            DbiCalendar1.DateFormat = "M n/Y"
            CheckBoxWeekSummary.Enabled = True
            NumericUpDownDateRows.Enabled = True
            If ComboBoxSelectMode.SelectedIndex = 2 And CheckBoxWeekSummary.Checked Then
                CheckBoxSelectWeek.Enabled = True
            End If

        End If
    End Sub

    Private Sub RadioButtonViewTypeWeekly_CheckedChanged(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles RadioButtonViewTypeWeekly.CheckedChanged

        If RadioButtonViewTypeWeekly.Checked Then
            DbiCalendar1.ViewType = Dbi.WinControl.Calendar.enumViewType.Weekly
            ' Weekly view disables the three monthly-only options but leaves their values as they
            ' are, and the monthly handler enables them again.
            DbiCalendar1.DateFormat = "d M n/Y"
            CheckBoxWeekSummary.Enabled = False
            NumericUpDownDateRows.Enabled = False
            CheckBoxSelectWeek.Enabled = False
        End If
    End Sub

    Private Sub NumericUpDownDateRows_ValueChanged(ByVal sender As Object, _
                                                   ByVal e As System.EventArgs) _
                                                   Handles NumericUpDownDateRows.ValueChanged
        ' The designer limits this value to the range 1 to 8, so CInt always gets a small whole
        ' number.
        DbiCalendar1.DateRows = CInt(NumericUpDownDateRows.Value)

    End Sub


    Private Sub CheckBoxWeekSummary_CheckedChanged(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles CheckBoxWeekSummary.CheckedChanged

        DbiCalendar1.WeekSummary = CheckBoxWeekSummary.Checked

        ' Only in the mode at index 2 does select-week follow the week-summary box, since a week
        ' click needs the summary column to exist.
        If ComboBoxSelectMode.SelectedIndex = 2 Then
            CheckBoxSelectWeek.Enabled = CheckBoxWeekSummary.Checked
        End If

    End Sub

    Private Sub ComboBoxAppointmentDetail_SelectedValueChanged(ByVal sender As System.Object, _
                                                    ByVal e As System.EventArgs) _
                                                    Handles ComboBoxAppointmentDetail.SelectedValueChanged

        DbiCalendar1.AppointmentDetail = ComboBoxAppointmentDetail.SelectedValue

    End Sub

    Private Sub ComboBoxFirstDayOfWeek_SelectedIndexChanged(ByVal sender As Object, _
                                                            ByVal e As System.EventArgs) _
                                                            Handles ComboBoxFirstDayOfWeek.SelectedIndexChanged
        ' CInt turns the DayOfWeek value into 0 to 6, with Sunday as 0.
        DbiCalendar1.FirstDayOfWeek = CInt(ComboBoxFirstDayOfWeek.SelectedItem)
    End Sub


    Private Sub ComboBoxSelectMode_SelectedIndexChanged(ByVal sender As System.Object, _
                                                        ByVal e As System.EventArgs) _
                                                        Handles ComboBoxSelectMode.SelectedIndexChanged

        ' The selected enum is stored as its integer value, and the Select Case below reads it
        ' back from the control.
        DbiCalendar1.SelectedMode = CInt(ComboBoxSelectMode.SelectedItem)


        ' Multiple enables the add button and the maximum-selected limit, and enables select-week
        ' only in monthly view. Single keeps the button but disables both multi-day options.
        ' NoSelection also disables the button, since there is no selection to add to.
        Select Case DbiCalendar1.SelectedMode
            Case Dbi.enumSelectedMode.Multiple
                ButtonAddAppointment.Text = "Add Appointment to Selected Day(s)"
                ButtonAddAppointment.Enabled = True
                NumericUpDownMaxSelected.Enabled = True
                If RadioButtonViewTypeMonthly.Checked Then
                    CheckBoxSelectWeek.Enabled = True
                End If

            Case Dbi.enumSelectedMode.Single
                ButtonAddAppointment.Text = "Add Appointment to Selected Day"
                ButtonAddAppointment.Enabled = True
                CheckBoxSelectWeek.Enabled = False
                NumericUpDownMaxSelected.Enabled = False

            Case Dbi.enumSelectedMode.NoSelection
                ButtonAddAppointment.Enabled = False
                CheckBoxSelectWeek.Enabled = False
                NumericUpDownMaxSelected.Enabled = False
        End Select

    End Sub

    Private Sub CheckBoxSelectWeek_CheckedChanged(ByVal sender As Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles CheckBoxSelectWeek.CheckedChanged

        ' A week click selects seven dates, so the limit is raised to at least 7; otherwise a week
        ' selection would exceed the limit that DateChange and the timer enforce.
        If CheckBoxSelectWeek.Checked Then
            If NumericUpDownMaxSelected.Value < 7 Then
                NumericUpDownMaxSelected.Value = 7
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds 08:00 to 17:00 appointments for the selection. Consecutive selected days get one
    ''' appointment spanning all of them; if there is any gap, each date gets its own. With one date
    ''' or none, the control's Date is used.
    ''' </summary>
    Private Sub ButtonAddAppointment_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles ButtonAddAppointment.Click

        Dim IsSingleDay As Boolean = True
        Dim startDate As Date
        Dim endDate As Date
        Dim previousDate As Date

        ' The walk expects SelectedDates in ascending order with each entry at midnight.
        ' previousDate moves forward a day per match, so 3, 4, 5 stays consecutive, while 3, 5
        ' fails at 5 because previousDate is 4.
        If DbiCalendar1.SelectedDates.Count > 1 Then
            startDate = DbiCalendar1.SelectedDates(0)
            endDate = DbiCalendar1.SelectedDates(DbiCalendar1.SelectedDates.Count - 1)
            previousDate = startDate
            For Each selectedDate As Date In DbiCalendar1.SelectedDates
                If selectedDate <> previousDate Then
                    IsSingleDay = False
                    Exit For
                Else
                    previousDate = previousDate.AddDays(1)
                End If
            Next
            ' IsSingleDay stays True when no gap was found; selecting the 3rd to the 5th gives one
            ' appointment from the 3rd at 08:00 to the 5th at 17:00.
            If IsSingleDay Then
                AddNewAppointment(startDate.AddHours(8), endDate.AddHours(17))
            Else
                For Each selectedDate As Date In DbiCalendar1.SelectedDates
                    AddNewAppointment(selectedDate.AddHours(8), selectedDate.AddHours(17))
                Next
            End If
        Else
            ' With a single selection or none, DbiCalendar1.Date supplies the day.
            AddNewAppointment(DbiCalendar1.[Date].AddHours(8), DbiCalendar1.[Date].AddHours(17))
        End If
    End Sub

    ''' <summary>
    ''' Disabling the timer first makes it run once. It then trims the selection to
    ''' NumericUpDownMaxSelected and reapplies it with SelectDates.
    ''' </summary>
    Private Sub TimerRedrawCalendar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRedrawCalendar.Tick
        TimerRedrawCalendar.Enabled = False
        Dim newDrp As New Dbi.WinControl.Calendar.DateTimeCollection
        newDrp = DbiCalendar1.SelectedDates

        ' When the selection is exactly one over the limit, the date last clicked is dropped. If
        ' nothing has been clicked yet, _lastDateClicked is still Nothing (Date.MinValue) and the
        ' last entry is dropped instead.
        If DbiCalendar1.SelectedDates.Count = NumericUpDownMaxSelected.Value + 1 Then
            Dim removeDate As Date
            If _lastDateClicked = Nothing Then
                removeDate = DbiCalendar1.SelectedDates(DbiCalendar1.SelectedDates.Count - 1)
            Else
                removeDate = _lastDateClicked
            End If
            newDrp.Remove(removeDate)
        Else
            ' When the selection is more than one over the limit and the last click was the first
            ' date, dates are removed from the front; otherwise they are removed from the end.
            ' Example: limit 5, eight dates, last click not first, so indices 7, 6 and 5 go,
            ' leaving five.
            If _lastDateClicked = newDrp(0) Then
                Dim removeDate As Date = newDrp(0)
                ' Each pass removes the current first date and reads the new first one, until
                ' Count is within the limit.
                While newDrp.Count > NumericUpDownMaxSelected.Value
                    newDrp.Remove(removeDate)
                    removeDate = newDrp(0)
                End While
            Else
                Dim I As Integer = newDrp.Count - 1
                While newDrp.Count > NumericUpDownMaxSelected.Value
                    newDrp.RemoveAt(I)
                    I = I - 1
                End While

            End If
        End If
        DbiCalendar1.SelectDates(newDrp)
    End Sub

    ''' <summary>
    ''' ToolTip1 titles each popup with the hovered control's Name, or with its parent's Name when
    ''' that Name is empty.
    ''' </summary>
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        If e.AssociatedControl.Name = "" Then
            ToolTip1.ToolTipTitle = e.AssociatedControl.Parent.Name
        Else
            ToolTip1.ToolTipTitle = e.AssociatedControl.Name
        End If
    End Sub

    Private Sub GroupBoxPresentation_MouseEnter(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles GroupBoxPresentation.MouseEnter

        ' When mouse enters a control outside of dbiCalendar either clear
        ' the tooltip guts when the numeric up or down leave this control area.
        ToolTipAppointmentInfo.RemoveAll()                     ' Clear tooltip
        ToolTipAppointmentInfo.Hide(DbiCalendar1)              ' Can also use “Hide( )” instead of "RemoveAll( )"
        ToolTipArrowClick.RemoveAll()                          ' Clear tooltip
        ToolTipArrowClick.Hide(DbiCalendar1)                   ' Can also use “Hide( )” instead of "RemoveAll( )"


    End Sub

    Private Sub GroupBoxSelectMode_MouseEnter(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles GroupBoxSelectMode.MouseEnter

        ' When mouse enters a control outside of dbiCalendar either clear
        ' the tooltip guts when the numeric up or down leave this control area.
        ToolTipAppointmentInfo.RemoveAll()                     ' Clear tooltip
        ToolTipAppointmentInfo.Hide(DbiCalendar1)              ' Can also use “Hide( )” instead of "RemoveAll( )"
        ToolTipArrowClick.RemoveAll()                          ' Clear tooltip
        ToolTipArrowClick.Hide(DbiCalendar1)                   ' Can also use “Hide( )” instead of "RemoveAll( )"


    End Sub

    ''' <summary>
    ''' PropertyGrid1 sits at the same location as GroupBoxPresentation, so it is brought to the
    ''' front before being toggled. The designer makes DbiCalendar1 its SelectedObject.
    ''' </summary>
    Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, _
                                           ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                           Handles LinkLabelShowPropertyInspector.LinkClicked

        ' Bring property inspector to the front
        PropertyGrid1.BringToFront()

        ' Change text and visibility based on visible state of property grid
        If PropertyGrid1.Visible Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiCalendar Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiCalendar Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As Object, _
                                                  ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                                  Handles LinkLabelCTNETWebsite.LinkClicked

        ' Process.Start with a web address hands it to the shell, which opens it with the default
        ' handler.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")

    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As Object, _
                         ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                         Handles LinkLabelSendFeedBack.LinkClicked
        ' The mailto string is the address, then "?subject=...", then "&body=" followed by the
        ' form caption, and it is handed to the default mail program.
        Dim userProgramAddress As String = "mailto:support@vendor.example"
        Dim userProgramSubject As String = "?" & _
            "subject=Feedback Submission - VB.NET Sample Application"
        Dim userProgramBody As String = "&body=" & Me.Text

        System.Diagnostics.Process.Start(userProgramAddress & _
                                         userProgramSubject & _
                                         userProgramBody)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, _
                      ByVal e As System.EventArgs)

        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles ButtonExit.Click
        Close()
    End Sub
    ''' <summary>
    ''' The EntryIDs set here are the keys that LoadAppointments assigns as ContactID.
    ''' </summary>
    Private Sub LoadContacts()

        ' Add several contacts to use in the appointments.

        Dim cont1 As New Dbi.PIM.dbiContactItem
        cont1.FirstName = "Robert"
        cont1.LastName = "Smith"
        cont1.EntryID = "SMITH1"
        DbiCalendar1.Contacts.Add(cont1)
        Dim cont2 As New Dbi.PIM.dbiContactItem
        cont2.FirstName = "Heather"
        cont2.LastName = "Johnson"
        cont2.EntryID = "JOHNSON1"
        DbiCalendar1.Contacts.Add(cont2)
        Dim cont3 As New Dbi.PIM.dbiContactItem
        cont3.FirstName = "David"
        cont3.LastName = "Chang"
        cont3.EntryID = "CHANG1"
        DbiCalendar1.Contacts.Add(cont3)
    End Sub
    ''' <summary>
    ''' The EntryIDs set here are the keys that LoadAppointments assigns as LocationID.
    ''' </summary>
    Private Sub LoadLocations()

        ' Add several locations to use in the appointments.

        Dim loc1 As New Dbi.PIM.dbiLocationItem
        loc1.Title = "Mtng Rm A"
        loc1.EntryID = "MEETINGA"
        DbiCalendar1.Locations.Add(loc1)
        Dim loc2 As New Dbi.PIM.dbiLocationItem
        loc2.Title = "Mtng Rm B"
        loc2.EntryID = "MEETINGB"
        DbiCalendar1.Locations.Add(loc2)
        Dim loc3 As New Dbi.PIM.dbiLocationItem
        loc3.Title = "Mtng Rm C"
        loc3.EntryID = "MEETINGC"
        DbiCalendar1.Locations.Add(loc3)
    End Sub
    ''' <summary>
    ''' The EntryIDs set here are the keys that LoadAppointments assigns as TaskID.
    ''' </summary>
    Private Sub LoadTasks()

        ' Add several tasks to use in the appointments.

        Dim task1 As New Dbi.PIM.dbiTaskItem
        task1.Subject = "Dept. Meeting"
        task1.EntryID = "DEPTMTG"
        DbiCalendar1.Tasks.Add(task1)
        Dim task2 As New Dbi.PIM.dbiTaskItem
        task2.Subject = "Mgt. Meeting"
        task2.EntryID = "MGMTMTG"
        DbiCalendar1.Tasks.Add(task2)
        Dim task3 As New Dbi.PIM.dbiTaskItem
        task3.Subject = "Proj. Meeting"
        task3.EntryID = "PROJMTG"
        DbiCalendar1.Tasks.Add(task3)
    End Sub
    ''' <summary>
    ''' Adds nine appointments over three consecutive days, starting seven days after DateStart,
    ''' plus one multi-day appointment. Times are offsets from apptStart, which is 08:30 on each
    ''' loop day.
    ''' </summary>
    Private Sub LoadAppointments()

        ' Add appointments.  Three appointments will be added on
        ' each of three days, starting a week after the current Start Date.

        Dim allDayAppt As New Dbi.PIM.dbiAppointmentItem
        Dim apptStart As Date
        Dim apptEnd As Date

        ' Add several appointments to the calendar.
        For cnt As Integer = 0 To 2

            ' Set appointment start date based on the date range + 7 days + i
            Dim apptDate As Date = _
                DbiCalendar1.DateStart.Date.AddDays(7 + cnt).AddHours(8)

            ' Set start and end dates for three appointments to be added
            apptStart = apptDate.AddMinutes(30)
            ' With DateStart on 1 March, cnt 0 gives apptStart 8 March 08:30 and apptEnd 10:30;
            ' cnt 1 and cnt 2 fall on the 9th and the 10th.
            apptEnd = apptStart.AddHours(2)

            ' The first appointment of the day runs 08:30 to 10:30 for cnt 0 and 11:30 to 16:30
            ' for cnt 1.
            Dim Appointment1 As Dbi.PIM.dbiAppointmentItem
            Select Case cnt
                Case 0 : Appointment1 = New Dbi.PIM.dbiAppointmentItem(apptStart, apptEnd, "3rd Quarter Projections")
                Case 1 : Appointment1 = New Dbi.PIM.dbiAppointmentItem(apptStart.AddHours(3), apptStart.AddHours(8), "Acme Co. Integration")
                Case 2 : Appointment1 = New Dbi.PIM.dbiAppointmentItem(apptStart.AddHours(3), apptStart.AddHours(5), "Year End Forecast")
                Case Else : Appointment1 = New Dbi.PIM.dbiAppointmentItem(apptStart, apptEnd, "3rd Quarter Projections")
            End Select
            Appointment1.ContactID = "SMITH1"
            Appointment1.LocationID = "MEETINGA"
            Appointment1.TaskID = "PROJMTG"
            ' All appointments share the single appointmentFont instance.
            Appointment1.Font = appointmentFont
            DbiCalendar1.Appointments.Add(Appointment1)

            Dim Appointment2 As Dbi.PIM.dbiAppointmentItem
            Select Case cnt
                ' The second appointment runs 14:30 to 16:30 for cnt 0, 13:30 to 16:30 for cnt 1
                ' and 09:30 to 11:30 for cnt 2.
                Case 0 : Appointment2 = New Dbi.PIM.dbiAppointmentItem(apptStart.AddHours(6), apptStart.AddHours(8), "Weekly")
                Case 1 : Appointment2 = New Dbi.PIM.dbiAppointmentItem(apptStart.AddHours(5), _
                                                                      apptStart.AddHours(8), _
                                                                      "Staffing Projections")
                Case 2 : Appointment2 = New Dbi.PIM.dbiAppointmentItem(apptStart.AddHours(1), apptStart.AddHours(3), "Budget Review")
                Case Else : Appointment2 = New Dbi.PIM.dbiAppointmentItem(apptStart.AddHours(4), apptStart.AddHours(6), "Weekly")
            End Select
            Appointment2.ContactID = "JOHNSON1"
            Appointment2.LocationID = "MEETINGB"
            Appointment2.TaskID = "MGMTMTG"
            Appointment2.Font = appointmentFont
            DbiCalendar1.Appointments.Add(Appointment2)

            ' The third appointment reuses apptDate as its base: cnt 0 runs 11:00 to 13:30, cnt 1
            ' runs 09:00 to 11:30 and cnt 2 runs 15:00 to 17:30.
            Dim Appointment3 As Dbi.PIM.dbiAppointmentItem
            Select Case cnt
                Case 0 : apptDate = apptStart.AddHours(2)
                    Appointment3 = New Dbi.PIM.dbiAppointmentItem(apptDate.AddMinutes(30), apptStart.AddHours(5), "Accounting")
                Case 1 : apptDate = apptStart.AddHours(0)
                    Appointment3 = New Dbi.PIM.dbiAppointmentItem(apptDate.AddMinutes(30), apptStart.AddHours(3), "R and D")
                Case 2 : apptDate = apptStart.AddHours(6)
                    Appointment3 = New Dbi.PIM.dbiAppointmentItem(apptDate.AddMinutes(30), apptStart.AddHours(9), "Human Resources")
                Case Else : apptDate = apptStart.AddHours(2)
                    Appointment3 = New Dbi.PIM.dbiAppointmentItem(apptDate.AddMinutes(30), apptStart.AddHours(5), "Accounting")
            End Select
            Appointment3.ContactID = "CHANG1"
            Appointment3.LocationID = "MEETINGC"
            Appointment3.TaskID = "DEPTMTG"
            Appointment3.Font = appointmentFont
            DbiCalendar1.Appointments.Add(Appointment3)

        Next

        ' Add an all-day appointment
        allDayAppt.Text = "Vacation"
        ' apptStart still holds the last loop day, so the vacation runs from midnight of the next
        ' day to midnight six days later; with DateStart on 1 March, that is 11 March 00:00 to 17
        ' March 00:00.
        allDayAppt.Start = apptStart.Date.AddDays(1)
        allDayAppt.End = apptStart.Date.AddDays(7)
        allDayAppt.Font = appointmentFont
        DbiCalendar1.Appointments.Add(allDayAppt)

    End Sub
    ''' <summary>
    ''' Builds an appointment with the given bounds and a numbered caption, e.g. "New Appt. 1" and
    ''' then "New Appt. 2" on the next call.
    ''' </summary>
    Private Sub AddNewAppointment(ByVal appointmentStart As Date, ByVal appointmentEnd As Date)

        Dim appt As New Dbi.PIM.dbiAppointmentItem

        ' Add new appointment to appointment collection (dbiAppointmentItems class).
        With appt
            .Start = appointmentStart
            .End = appointmentEnd
            .Text = "New Appt. " & newAppointmentCount
            .Font = appointmentFont
        End With
        DbiCalendar1.Appointments.Add(appt)

        ' The counter is incremented after each add, so numbering starts at the field's initial 1
        ' and no number is reused within a run.
        newAppointmentCount += 1

    End Sub

End Class
