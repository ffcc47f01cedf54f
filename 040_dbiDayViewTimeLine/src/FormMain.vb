Imports Dbi

''' <summary>
''' Seeds DbiDayView1 with one task, one contact, two locations and two appointments. Each option
''' control on the form then feeds one property of that control through its own change handler. Load
''' binds the two enumeration combo boxes. The control's FirstDraw event adds the sample items,
''' copies the time line's starting appearance into the option controls and stores each starting
''' value in that control's Tag. Those Tags are the state the Reset button reads back, so FirstDraw
''' must have run before Reset can restore anything. All colour buttons share ColorDialog1 and both
''' font buttons share FontDialog1.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' Binds the two enumeration lists that FirstDraw later selects from; its SelectedItem
    ''' assignments only find a match once these lists are bound.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '****************************************************************
        '* The following sub is needed when testing system DPI setting.
        '****************************************************************
        If testDPISetting(Me) = 120 Then hookFormObjects(Me, 1, 2)
        '****************************************************************

        '*****************************************************
        'Place the values of the enumerations in the comboboxes.
        '*****************************************************
        Me.ComboBoxTimeBorder.DataSource = [Enum].GetValues(GetType(dbi.enumBorderType))
        ' Each list holds the enumeration's own members, so a handler's SelectedValue is an enum
        ' value that CInt turns into its number, and SelectedItem can be matched directly against
        ' the control's current enum property.
        Me.ComboBoxTimeFillType.DataSource = [Enum].GetValues(GetType(dbi.enumFillType))
        '*****************************************************

    End Sub

    ''' <summary>
    ''' The appointments below refer to these items only by EntryID string, so "TASK 1", "SMITH 1",
    ''' "AIRPORT 1" and "AIRPORT 2" must stay exactly equal to the TaskID, ContactID and LocationID
    ''' values set on them.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        '*****************************************************************************
        '* A task is used to populate the Avalon Task Items
        '*****************************************************************************
        Dim objTask As Dbi.PIM.dbiTaskItem
        objTask = New dbi.PIM.dbiTaskItem
        objTask.Subject = "Inspect all floor tiles"
        objTask.EntryID = "TASK 1"
        Me.DbiDayView1.Tasks.Add(objTask)
        '*****************************************************************************

        '*****************************************************************************
        '* A contact is used to populate the Avalon Contact Items
        '*****************************************************************************
        Dim objContact As Dbi.PIM.dbiContactItem
        objContact = New dbi.PIM.dbiContactItem
        objContact.FirstName = "Robert"
        objContact.LastName = "Smith"
        objContact.EntryID = "SMITH 1"
        Me.DbiDayView1.Contacts.Add(objContact)
        '*****************************************************************************

        '*****************************************************************************
        '* A Location is used to populate the Avalon Location Items
        '*****************************************************************************
        Dim objLocation1 As Dbi.PIM.dbiLocationItem
        objLocation1 = New dbi.PIM.dbiLocationItem
        objLocation1.Title = "Terminal 1"
        objLocation1.EntryID = "AIRPORT 1"
        Me.DbiDayView1.Locations.Add(objLocation1)
        '*****************************************************************************

        '*****************************************************************************
        '* A Location is used to populate the Avalon Location Items
        '*****************************************************************************
        Dim objLocation2 As Dbi.PIM.dbiLocationItem
        objLocation2 = New dbi.PIM.dbiLocationItem
        objLocation2.Title = "Terminal 2"
        objLocation2.EntryID = "AIRPORT 2"
        Me.DbiDayView1.Locations.Add(objLocation2)
        '*****************************************************************************

        '*****************************************************************************
        '* Change the date in the dbiDayView control
        '*****************************************************************************
        Me.DbiDayView1.Date = Now

        '*****************************************************************************
        'Declare the objects used in creating an Avalon AppoinmentItem.
        '*****************************************************************************
        Dim objAppoitnmentItem As Dbi.PIM.dbiAppointmentItem
        Dim objAppoitnmentItem2 As Dbi.PIM.dbiAppointmentItem
        ' Nothing gives Date its default value; both variables are overwritten below before use.
        Dim StartTime As Date = Nothing
        Dim EndTime As Date = Nothing

        '*****************************************************************************
        '* Calculate the start and end time of the first appointment.
        '*****************************************************************************
        StartTime = Now.AddHours(Now.Hour * -1 + 8).AddMinutes(Now.Minute * -1)
        ' Both appointments are placed relative to StartTime. From the example, the first runs
        ' 08:00:22 to 10:00:22, and the second, at StartTime plus 4 and 6 hours, runs 12:00:22 to
        ' 14:00:22.
        EndTime = StartTime.AddHours(2)

        '*****************************************************************************
        '* Create the first appointment.
        '*****************************************************************************
        objAppoitnmentItem = New dbi.PIM.dbiAppointmentItem(StartTime, EndTime, "Maintenance Schedule 1A - Cleaning services")
        ' Both appointments use the same three image values, only in a different order across the
        ' three slots.
        objAppoitnmentItem.Image1 = -25 'Tradesman
        objAppoitnmentItem.Image2 = -16 'For girls
        objAppoitnmentItem.Image3 = -19 'Radioactive
        ' These IDs tie the first appointment to the task, the contact and the first location
        ' added above; the second appointment uses the second location.
        objAppoitnmentItem.ContactID = "SMITH 1"
        objAppoitnmentItem.LocationID = "AIRPORT 1"
        objAppoitnmentItem.TaskID = "TASK 1"
        objAppoitnmentItem.Location = "Airport"
        ' Only the first appointment is given the control's appointment BackColor, BackColorTo and
        ' FillType, and a TaskBarColor of Nothing; the second appointment sets none of these.
        objAppoitnmentItem.BackColor = Me.DbiDayView1.AppointmentBackColor
        objAppoitnmentItem.BackColorTo = Me.DbiDayView1.AppointmentBackColorTo
        objAppoitnmentItem.FillType = Me.DbiDayView1.AppointmentFillType
        objAppoitnmentItem.TaskBarColor = Nothing
        Me.DbiDayView1.Appointments.Add(objAppoitnmentItem)
        '*****************************************************************************

        '*****************************************************************************
        '* Create the second appointment.
        '*****************************************************************************
        objAppoitnmentItem2 = New dbi.PIM.dbiAppointmentItem(StartTime.AddHours(4), StartTime.AddHours(6), "Maintenance Schedule 1A - Cleaning services")
        objAppoitnmentItem2.Image1 = -16 'For girls
        objAppoitnmentItem2.Image2 = -19 'Radioactive
        objAppoitnmentItem2.Image3 = -25 'Tradesman
        objAppoitnmentItem2.ContactID = "SMITH 1"
        objAppoitnmentItem2.LocationID = "AIRPORT 2"
        objAppoitnmentItem2.TaskID = "TASK 1"
        objAppoitnmentItem2.Location = "Airport"
        Me.DbiDayView1.Appointments.Add(objAppoitnmentItem2)
        '*****************************************************************************

        '*********************************************
        'Set the current values in the appearance group.
        '*********************************************
        PanelBackColor.BackColor = DbiDayView1.TimeBackColor
        ' Each Tag copy is what ButtonResetAppearance_Click writes back, so the starting look is
        ' whatever the control holds when this handler runs.
        PanelBackColor.Tag = DbiDayView1.TimeBackColor
        PanelBackColorTo.BackColor = DbiDayView1.TimeBackColorTo
        PanelBackColorTo.Tag = DbiDayView1.TimeBackColorTo
        ' Assigning SelectedItem raises SelectedIndexChanged when the index changes, and that
        ' handler writes the same value back into the control.
        ComboBoxTimeFillType.SelectedItem = DbiDayView1.TimeFillType
        ComboBoxTimeFillType.Tag = DbiDayView1.TimeFillType
        PanelForeColor.BackColor = DbiDayView1.TimeForeColor
        PanelForeColor.Tag = DbiDayView1.TimeForeColor
        ComboBoxTimeBorder.SelectedItem = DbiDayView1.TimeBorder
        ComboBoxTimeBorder.Tag = DbiDayView1.TimeBorder
        ' The box is checked when TimeBorderStyle equals 1, and its Tag keeps that Boolean so
        ' Reset can restore the check state.
        CheckBoxTimeBorderStyle.Checked = DbiDayView1.TimeBorderStyle = 1
        CheckBoxTimeBorderStyle.Tag = DbiDayView1.TimeBorderStyle = 1
        ' The font buttons' Tags hold the Font objects read here; Reset assigns them back to
        ' TimeFont and HourFont.
        ButtonTimeFont.Tag = DbiDayView1.TimeFont
        ButtonHourFont.Tag = DbiDayView1.HourFont
        '*********************************************

        '*********************************************
        'Set the time increment to 30 by default.
        '*********************************************
        ComboBoxTimeIncrement.SelectedIndex = 12
        '*********************************************

    End Sub

#Region "Appearance Group"

    ''' <summary>
    ''' Apart from the control, the panel next to this button is the only place the chosen back
    ''' colour is kept. The transparent box's handler reads it back when transparency is turned off.
    ''' </summary>
    Private Sub ButtonSelectBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectBackColor.Click
        '****************************************
        'Set the color dialog to empty (transparent) when the transparent checkbox is checked.
        '****************************************
        If Me.CheckBoxBCTransparent.Checked Then
            ' While transparency is on, the panel holds Color.Empty, so the dialog opens on
            ' Color.Empty rather than on the panel's colour.
            Me.ColorDialog1.Color = Color.Empty
        Else
            Me.ColorDialog1.Color = Me.PanelBackColor.BackColor
        End If
        '****************************************

        If Me.ColorDialog1.ShowDialog() = DialogResult.OK Then
            ' Cancel changes nothing. On OK, unchecking the box runs its CheckedChanged else
            ' branch, which re-enables the box and writes the panel colour, already the new one,
            ' into TimeBackColor again.
            Me.PanelBackColor.BackColor = Me.ColorDialog1.Color
            DbiDayView1.TimeBackColor = Me.ColorDialog1.Color
            CheckBoxBCTransparent.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' A checked box disables itself, so the user cannot clear it directly. It is cleared only by
    ''' picking a colour in the dialog or by Reset; both set Checked to False and so run the else
    ''' branch.
    ''' </summary>
    Private Sub CheckBoxBCTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBCTransparent.CheckedChanged
        '****************************************
        'Triggered when the Transparent checkbox is checked/unchecked
        '****************************************
        If Me.CheckBoxBCTransparent.Checked Then
            '****************************************
            'Set the Time Line area to transparent. 
            '****************************************
            DbiDayView1.TimeBackColor = Color.Transparent
            '****************************************
            'Set the backcolor for the panel to empty to give the appearance of transparent. 
            '****************************************
            Me.PanelBackColor.BackColor = Color.Empty
            '****************************************
            'Disable the Transparent checkbox. 
            '****************************************
            Me.CheckBoxBCTransparent.Enabled = False
        Else
            '****************************************
            'Set the Time Line area to the same as the panel in the sample application.
            '****************************************
            DbiDayView1.TimeBackColor = Me.PanelBackColor.BackColor
            '****************************************
            'Enable the Transparent checkbox. 
            '****************************************
            Me.CheckBoxBCTransparent.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Works like the back-colour button but acts on the gradient's second colour: it seeds the
    ''' dialog the same way and unchecks its own transparent box on OK.
    ''' </summary>
    Private Sub ButtonSelectBackColorTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectBackColorTo.Click
        If Me.CheckBoxBCToTransparent.Checked Then
            Me.ColorDialog1.Color = Color.Empty
        Else
            Me.ColorDialog1.Color = Me.PanelBackColorTo.BackColor
        End If
        If Me.ColorDialog1.ShowDialog() = DialogResult.OK Then
            Me.PanelBackColorTo.BackColor = Me.ColorDialog1.Color
            DbiDayView1.TimeBackColorTo = Me.ColorDialog1.Color
            CheckBoxBCToTransparent.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the back-colour box's pattern for TimeBackColorTo. When unchecked it copies
    ''' PanelBackColorTo into the control, so the panel must already hold the colour wanted.
    ''' </summary>
    Private Sub CheckBoxBCToTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBCToTransparent.CheckedChanged
        '****************************************
        'Triggered when the Transparent checkbox is checked/unchecked
        '****************************************
        If Me.CheckBoxBCToTransparent.Checked Then
            '****************************************
            'Set the Time Line area to transparent. 
            '****************************************
            DbiDayView1.TimeBackColorTo = Color.Transparent
            '****************************************
            'Set the backcolor for the panel to empty to give the appearance of transparent. 
            '****************************************
            Me.PanelBackColorTo.BackColor = Color.Empty
            '****************************************
            'Disable the Transparent checkbox. 
            '****************************************
            Me.CheckBoxBCToTransparent.Enabled = False
        Else
            '****************************************
            'Set the Time Line area to the same as the panel in the sample application.
            '****************************************
            DbiDayView1.TimeBackColorTo = Me.PanelBackColorTo.BackColor
            '****************************************
            'Enable the Transparent checkbox. 
            '****************************************
            Me.CheckBoxBCToTransparent.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' SelectedValue is a member of the fill-type enumeration bound in Load; CInt gives its
    ''' underlying number for TimeFillType.
    ''' </summary>
    Private Sub ComboBoxTimeFillType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTimeFillType.SelectedIndexChanged
        '****************************************
        'Triggered when the Time Line FillType combobox value is changed
        '****************************************
        DbiDayView1.TimeFillType = CInt(Me.ComboBoxTimeFillType.SelectedValue)
    End Sub

    ''' <summary>
    ''' ColorDialog1 is not seeded here, so it opens on whatever colour the last colour button left
    ''' in it.
    ''' </summary>
    Private Sub ButtonSelectForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectForeColor.Click
        If Me.ColorDialog1.ShowDialog() = DialogResult.OK Then
            Me.PanelForeColor.BackColor = Me.ColorDialog1.Color
            DbiDayView1.TimeForeColor = Me.ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' SelectedValue is a border-type enumeration member; its number becomes TimeBorder, the same
    ''' value FirstDraw selected from it.
    ''' </summary>
    Private Sub ComboBoxTimeBorder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTimeBorder.SelectedIndexChanged
        '****************************************
        'Triggered when the Time Line border combobox value is changed
        '****************************************
        DbiDayView1.TimeBorder = CInt(Me.ComboBoxTimeBorder.SelectedValue)
    End Sub

    ''' <summary>
    ''' Maps the check state onto two members of the time-border-style enumeration. FirstDraw and
    ''' Reset set Checked, which also runs this handler when the state changes.
    ''' </summary>
    Private Sub CheckBoxTimeBorderStyle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTimeBorderStyle.CheckedChanged
        '****************************************
        'Triggered when the Time Line border style checkbox is checked/unchecked
        '****************************************
        If Me.CheckBoxTimeBorderStyle.Checked Then
            DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.Time
        Else
            DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.None
        End If
    End Sub

    ''' <summary>
    ''' The designer limits this up-down to 40 through 200 and starts it at 52; its Decimal Value is
    ''' converted implicitly for TimeWidth. The multiple-time-zones handler also falls back to this
    ''' value.
    ''' </summary>
    Private Sub NumericUpDownTimeWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTimeWidth.ValueChanged
        '*****************************************************************************
        'Triggered when the width of the Time Line area is changed.
        '*****************************************************************************
        DbiDayView1.TimeWidth = NumericUpDownTimeWidth.Value
    End Sub

    ''' <summary>
    ''' Seeding the dialog with the current font makes it open on that font; Cancel leaves the
    ''' control unchanged.
    ''' </summary>
    Private Sub ButtonTimeFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTimeFont.Click
        '*****************************************************************************
        'Display the FontDialog control to modify the time values font.
        '*****************************************************************************
        Me.FontDialog1.Font = DbiDayView1.TimeFont
        If Me.FontDialog1.ShowDialog() = DialogResult.OK Then
            DbiDayView1.TimeFont = Me.FontDialog1.Font
        End If
        '*****************************************************************************
    End Sub

    ''' <summary>
    ''' Works like the time-font button but acts on HourFont. Because FontDialog1 is shared, it is
    ''' reseeded on each click so it opens on the font being edited.
    ''' </summary>
    Private Sub ButtonHourFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHourFont.Click
        '*****************************************************************************
        'Display the FontDialog control to modify the hour time values font.
        '*****************************************************************************
        Me.FontDialog1.Font = DbiDayView1.HourFont
        If Me.FontDialog1.ShowDialog() = DialogResult.OK Then
            DbiDayView1.HourFont = Me.FontDialog1.Font
        End If
        '*****************************************************************************
    End Sub

    ''' <summary>
    ''' Each panel is restored before its transparent box is unchecked, because unchecking a checked
    ''' box runs the else branch that copies the panel colour into the control. The direct
    ''' assignment after each uncheck covers a box that was already unchecked, where no event fires.
    ''' </summary>
    Private Sub ButtonResetAppearance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetAppearance.Click
        '*****************************************************************************
        'Reset the values back to their original state.
        '*****************************************************************************
        Me.PanelBackColor.BackColor = Me.PanelBackColor.Tag
        Me.CheckBoxBCTransparent.Checked = False
        DbiDayView1.TimeBackColor = Me.PanelBackColor.Tag
        Me.PanelBackColorTo.BackColor = Me.PanelBackColorTo.Tag
        Me.CheckBoxBCToTransparent.Checked = False
        DbiDayView1.TimeBackColorTo = Me.PanelBackColorTo.Tag
        Me.PanelForeColor.BackColor = Me.PanelForeColor.Tag
        DbiDayView1.TimeForeColor = Me.PanelForeColor.Tag
        ' Setting SelectedItem, Checked and Value raises each control's change handler when the
        ' value actually changes, and those handlers push border, fill type, border style and
        ' width into the control. Fore colour and the fonts have no such handler here, so they are
        ' assigned directly.
        Me.ComboBoxTimeBorder.SelectedItem = Me.ComboBoxTimeBorder.Tag
        Me.ComboBoxTimeFillType.SelectedItem = Me.ComboBoxTimeFillType.Tag
        Me.CheckBoxTimeBorderStyle.Checked = Me.CheckBoxTimeBorderStyle.Tag
        ' FirstDraw never records the width. The Tag is the string "52" set in the designer,
        ' converted to Decimal when assigned.
        Me.NumericUpDownTimeWidth.Value = Me.NumericUpDownTimeWidth.Tag
        Me.DbiDayView1.TimeFont = Me.ButtonTimeFont.Tag
        DbiDayView1.HourFont = Me.ButtonHourFont.Tag
        '*****************************************************************************
    End Sub

#End Region

#Region "Time Format Group"

    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being set. Each handler
    ''' acts only when its own button is checked, so only the newly chosen position reaches the
    ''' control.
    ''' </summary>
    Private Sub RadioButtonAMPMInvisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAMPMInvisible.CheckedChanged
        If Me.RadioButtonAMPMInvisible.Checked Then
            DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.None
        End If
    End Sub

    ''' <summary>
    ''' The method name says under minutes, but its Handles clause wires it to
    ''' RadioButtonAMPMInMinutes, and the Handles clause decides which button it serves.
    ''' </summary>
    Private Sub RadioButtonAMPMUnderMinutes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAMPMInMinutes.CheckedChanged
        If Me.RadioButtonAMPMInMinutes.Checked Then
            DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Minutes
        End If
    End Sub

    Private Sub RadioButtonAMPMUnderHours_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAMPMUnderHours.CheckedChanged
        If Me.RadioButtonAMPMUnderHours.Checked Then
            DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Hours
        End If
    End Sub

    ''' <summary>
    ''' Uses the same checked-only guard for the three minute formats; Double starts checked in the
    ''' designer.
    ''' </summary>
    Private Sub RadioButtonMinuteSingle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMinuteSingle.CheckedChanged
        If Me.RadioButtonMinuteSingle.Checked Then
            DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Single
        End If
    End Sub

    Private Sub RadioButtonMinuteDouble_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMinuteDouble.CheckedChanged
        If Me.RadioButtonMinuteDouble.Checked Then
            DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Double
        End If
    End Sub

    Private Sub RadioButtonMinuteColon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMinuteColon.CheckedChanged
        If Me.RadioButtonMinuteColon.Checked Then
            DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Colon
        End If
    End Sub

    ''' <summary>
    ''' Time type uses the same guard; Split starts checked in the designer.
    ''' </summary>
    Private Sub RadioButtonTimeTypeFull_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTimeTypeFull.CheckedChanged
        If Me.RadioButtonTimeTypeFull.Checked Then
            DbiDayView1.TimeType = Dbi.WinControl.DayView.enumTimeType.Full
        End If
    End Sub

    Private Sub RadioButtonTimeTypeSplit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTimeTypeSplit.CheckedChanged
        If Me.RadioButtonTimeTypeSplit.Checked Then
            DbiDayView1.TimeType = Dbi.WinControl.DayView.enumTimeType.Split
        End If
    End Sub

    Private Sub ComboBoxTimeIncrement_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTimeIncrement.SelectedIndexChanged
        ' Reads the first two characters of the item text: "30 Minutes" gives "30", so
        ' TimeIncrement becomes 30, and "60 Minutes" gives 60. Any new list item must keep its
        ' number at the start of the text.
        DbiDayView1.TimeIncrement = CInt(Me.ComboBoxTimeIncrement.Text.Substring(0, 2))
    End Sub

    ''' <summary>
    ''' Turning zones on sets ZoneOffset to 6 and widens the time line by 50 from its current width,
    ''' so 52 becomes 102. Turning them off reloads the width from the up-down instead of
    ''' subtracting 50; the checked branch never touches the up-down, so 102 returns to 52.
    ''' ZoneOffset stays 6 after unchecking.
    ''' </summary>
    Private Sub CheckBoxMultipleTimeZones_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMultipleTimeZones.CheckedChanged
        '*********************************************************************
        'Triggered when the Multiple Zones checkbox is checked/unchecked
        '*********************************************************************
        DbiDayView1.MultipleZones = CheckBoxMultipleTimeZones.Checked
        '*********************************************************************
        If DbiDayView1.MultipleZones Then
            '*********************************************************************
            'Automatically set to the central zone in the sample application
            '*********************************************************************
            DbiDayView1.ZoneOffset = 6
            '*********************************************************************
            'Automatically set the width of the time line area to the value of 102
            'pixels. Add 50 to the current width. 
            '*********************************************************************
            DbiDayView1.TimeWidth = DbiDayView1.TimeWidth + 50
            '*********************************************************************
        Else
            '*********************************************************************
            'Automatically set the width of the time line area to the sates default 
            'values.
            '*********************************************************************
            DbiDayView1.TimeWidth = NumericUpDownTimeWidth.Value
            '*********************************************************************
        End If
    End Sub

    ''' <summary>
    ''' The designer starts this box checked; its state is copied straight into DisplayCurrentTime.
    ''' </summary>
    Private Sub CheckBoxDisplayCurrentTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisplayCurrentTime.CheckedChanged
        '*****************************************************************************
        'Triggered when the current time indicator checkbox is checked/unchecked
        '*****************************************************************************
        DbiDayView1.DisplayCurrentTime = CheckBoxDisplayCurrentTime.Checked
    End Sub

    ''' <summary>
    ''' Copies the check state into MilitaryTime; the box starts unchecked in the designer.
    ''' </summary>
    Private Sub CheckBoxMilitaryTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMilitaryTime.CheckedChanged
        '*****************************************************************************
        'Triggered when the Military Time checkbox is checked/unchecked
        '*****************************************************************************
        DbiDayView1.MilitaryTime = CheckBoxMilitaryTime.Checked
    End Sub

    ''' <summary>
    ''' Copies the check state into TimeShowAll; the designer also sets TimeShowAll to False,
    ''' matching the box's unchecked start.
    ''' </summary>
    Private Sub CheckBoxTimeShowAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTimeShowAll.CheckedChanged
        '*****************************************************************************
        'Triggered when the Time Show All checkbox is checked/unchecked
        '*****************************************************************************
        DbiDayView1.TimeShowAll = CheckBoxTimeShowAll.Checked
    End Sub

#End Region

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' Replaces the tooltip title with the Name of the control being hovered, for example
        ' "ButtonResetAppearance", so the designer's title is overwritten on the first popup.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        ' The grid shares the appearance group's location and starts hidden, so BringToFront lets
        ' it cover the option groups. Its SelectedObject is DbiDayView1, so edits made in it
        ' bypass the form's panels, combo boxes and Tags.
        Me.PropertyGrid1.BringToFront()
        ' Toggles on the grid's current visibility; the link text is set to name the next action.
        If Me.PropertyGrid1.Visible Then
            Me.PropertyGrid1.Visible = False
            Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            Me.PropertyGrid1.Visible = True
            Me.LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        ' Process.Start passes the web address to the system's default handler.
        Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim srtMailToString As String = "mailto:support@vendor.example"
        Dim strSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        ' Builds the mail URI by plain concatenation: the address, then "?subject=" with its text,
        ' then "&body=" followed by the form's caption.
        Dim strBody As String = "&body=" + Me.Text
        Process.Start(srtMailToString + strSubject + strBody)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        ' Double-clicking the logo opens the site through the default handler, as the website link
        ' does.
        Process.Start("https://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

End Class
