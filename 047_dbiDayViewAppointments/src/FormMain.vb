''' <summary>
''' Every handler that styles a single appointment works on Appointments(0), the first sample
''' appointment created in the FirstDraw handler. The text-content, shadow, icon and right-click
''' options instead set control-wide properties on DbiDayView1. The colour panels mirror the first
''' appointment's current colours and are read back when a Transparent or No Task Bar box is
''' cleared, so panel and appointment must be kept in step. Most handlers check Appointments.Count
''' first because the list is empty until FirstDraw has run.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' The designer sets AutoScaleMode to None, so this is the only scaling the form gets. Any
    ''' result other than exactly 120, such as 96 or 144, leaves the designed layout untouched.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Scale up form if user has display DPI set to 120
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If
    End Sub
    ''' <summary>
    ''' Seeds the sample data on the control's first paint: one task, one contact and two locations,
    ''' each with an EntryID, then two appointments that link to them. The ContactID, LocationID and
    ''' TaskID strings on the appointments must match the EntryID values given here, or the
    ''' appointments cannot be tied to these items.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        'Create Controls
        Dim newTask As New Dbi.PIM.dbiTaskItem()
        newTask.Subject = "Inspect all floor tiles"
        newTask.EntryID = "TASK 1"
        DbiDayView1.Tasks.Add(newTask)

        Dim newContact As New Dbi.PIM.dbiContactItem
        newContact.FirstName = "Robert"
        newContact.LastName = "Smith"
        newContact.EntryID = "SMITH 1"
        DbiDayView1.Contacts.Add(newContact)

        Dim newLocations As New Dbi.PIM.dbiLocationItem
        newLocations.Title = "Terminal 1"
        newLocations.EntryID = "AIRPORT 1"
        DbiDayView1.Locations.Add(newLocations)

        Dim newLocation2 As New Dbi.PIM.dbiLocationItem
        newLocation2.Title = "Terminal 2"
        newLocation2.EntryID = "AIRPORT 2"
        DbiDayView1.Locations.Add(newLocation2)

        'Set Date
        DbiDayView1.Date = Now

        'Create Appointments
        Dim Appointment1 As Dbi.PIM.dbiAppointmentItem
        Dim Appointment2 As Dbi.PIM.dbiAppointmentItem
        Dim dtBegin As Date = New Date
        Dim dtNEnd As Date = New Date

        Dim dt As Date = Now
        ' Worked example: at 14:37 Now.Hour is 14, so dt moves by -14 + 8 = -6 hours to 8:37. The
        ' next line subtracts 37 minutes to give 8:00, and the end time becomes 10:00. The seconds
        ' and fractions of Now are not removed by these steps.
        dt = dt.AddHours((Now.Hour * -1) + 8)       'Set start to 8 am
        dtBegin = dt.AddMinutes((Now.Minute * -1))  'Set to top of the hour
        dtNEnd = dtBegin.AddHours(2)                'Create appointment 2 hrs duration

        ' Only the first appointment gets colours and fill type copied explicitly from the
        ' control's defaults. The rest of the form edits this item through Appointments(0) and
        ' resets it back to these same defaults.
        Appointment1 = New Dbi.PIM.dbiAppointmentItem(dtBegin, dtNEnd, "Maintenance Schedule 1A - Cleaning services")
        Appointment1.Image1 = -25
        Appointment1.Image2 = -16
        Appointment1.Image3 = -19
        Appointment1.ContactID = "SMITH 1"
        Appointment1.LocationID = "AIRPORT 1"
        Appointment1.TaskID = "TASK 1"
        Appointment1.Location = "Airport"
        Appointment1.BackColor = DbiDayView1.AppointmentBackColor
        Appointment1.BackColorTo = DbiDayView1.AppointmentBackColorTo
        Appointment1.FillType = DbiDayView1.AppointmentFillType
        Appointment1.TaskBarColor = Color.Empty
        DbiDayView1.Appointments.Add(Appointment1)

        ' The second appointment runs from four to six hours after dtBegin, 12:00 to 14:00 in the
        ' example above. It keeps whatever colours the control gives it, so it stays an unedited
        ' comparison.
        Appointment2 = New Dbi.PIM.dbiAppointmentItem(dtBegin.AddHours(4), dtBegin.AddHours(6), "Maintenance Schedule 1A - Cleaning services")
        Appointment2.Image1 = -16
        Appointment2.Image2 = -19
        Appointment2.Image3 = -25
        Appointment2.ContactID = "SMITH 1"
        Appointment2.LocationID = "AIRPORT 2"
        Appointment2.TaskID = "TASK 1"
        Appointment2.Location = "Airport"
        DbiDayView1.Appointments.Add(Appointment2)

        'Set control defaults
        ComboBoxFillType.Text = "Vertical"
        ' Setting Checked raises CheckedChanged, which clears the first appointment's task bar
        ' colour and the panel and disables this box. The Text assignment above selects item 2 and
        ' so runs the fill-type handler. Together they bring the form's controls in line with the
        ' new appointment.
        CheckBoxNoTaskBar.Checked = True
    End Sub
    ''' <summary>
    ''' The colour dialog starts from the panel colour, or from Color.Empty when Transparent is
    ''' ticked, because that box has already blanked the panel. On OK the panel is updated before
    ''' the Transparent box is cleared. Clearing it runs its CheckedChanged handler, which copies
    ''' the panel colour onto the appointment and re-enables the box, so the panel must already hold
    ''' the new colour.
    ''' </summary>
    Private Sub ButtonBackColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorSelect.Click
        If DbiDayView1.Appointments.Count > 0 Then
            If CheckBoxBackColorTransparent.Checked = True Then
                ColorDialog1.Color = Color.Empty
            Else
                ColorDialog1.Color = PanelBackColor.BackColor
            End If

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PanelBackColor.BackColor = ColorDialog1.Color
                DbiDayView1.Appointments(0).BackColor = ColorDialog1.Color
                CheckBoxBackColorTransparent.Checked = False
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the appointment BackColor property.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as the Back Color button, but for the gradient's second colour, using
    ''' PanelBackColorTo and its own Transparent box.
    ''' </summary>
    Private Sub ButtonBackColorToSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorToSelect.Click
        If DbiDayView1.Appointments.Count > 0 Then
            If CheckBoxBackColorToTransparent.Checked = True Then
                ColorDialog1.Color = Color.Empty
            Else
                ColorDialog1.Color = PanelBackColorTo.BackColor
            End If

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PanelBackColorTo.BackColor = ColorDialog1.Color
                DbiDayView1.Appointments(0).BackColorTo = ColorDialog1.Color
                CheckBoxBackColorToTransparent.Checked = False
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the appointment BackColorTo property.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' There is no transparent option here. The dialog opens on the panel colour, and on OK it
    ''' writes ForeColor to the first appointment only.
    ''' </summary>
    Private Sub ButtonForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonForeColorSelect.Click
        If DbiDayView1.Appointments.Count > 0 Then
            ColorDialog1.Color = PanelForeColor.BackColor
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PanelForeColor.BackColor = ColorDialog1.Color
                DbiDayView1.Appointments(0).ForeColor = ColorDialog1.Color
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the appointment fore color.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Ticking sets the appointment to Color.Transparent, blanks the panel and disables the box, so
    ''' the user cannot untick it directly. It is unticked only from code, by a colour choice or by
    ''' Reset Colors. The else branch then reapplies the panel colour and re-enables the box.
    ''' </summary>
    Private Sub CheckBoxBackColorTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBackColorTransparent.CheckedChanged
        If DbiDayView1.Appointments.Count > 0 Then
            If CheckBoxBackColorTransparent.Checked = True Then
                DbiDayView1.Appointments(0).BackColor = Color.Transparent
                PanelBackColor.BackColor = Color.Empty
                CheckBoxBackColorTransparent.Enabled = False
            Else
                DbiDayView1.Appointments(0).BackColor = PanelBackColor.BackColor
                CheckBoxBackColorTransparent.Enabled = True
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the color settings.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as the Back Color Transparent handler, but for BackColorTo and
    ''' PanelBackColorTo.
    ''' </summary>
    Private Sub CheckBoxBackColorToTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBackColorToTransparent.CheckedChanged
        If DbiDayView1.Appointments.Count > 0 Then
            If CheckBoxBackColorToTransparent.Checked = True Then
                DbiDayView1.Appointments(0).BackColorTo = Color.Transparent
                PanelBackColorTo.BackColor = Color.Empty
                CheckBoxBackColorToTransparent.Enabled = False
            Else
                DbiDayView1.Appointments(0).BackColorTo = PanelBackColorTo.BackColor
                CheckBoxBackColorToTransparent.Enabled = True
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the color settings.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' The cases rely on the combo items keeping the order set in the designer, from Solid at index
    ''' 0 to VerticalEdge at index 12. Reordering or adding items without changing these cases would
    ''' map a name to the wrong fill. A SelectedIndex of -1 matches no case and leaves the fill
    ''' unchanged.
    ''' </summary>
    Private Sub ComboBoxFillType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFillType.SelectedIndexChanged
        If DbiDayView1.Appointments.Count > 0 Then
            Dim oAppts As Dbi.PIM.dbiAppointmentItem
            oAppts = DbiDayView1.Appointments(0)

            Select Case ComboBoxFillType.SelectedIndex
                Case 0
                    oAppts.FillType = Dbi.enumFillType.Solid
                Case 1
                    oAppts.FillType = Dbi.enumFillType.Horizontal
                Case 2
                    oAppts.FillType = Dbi.enumFillType.Vertical
                Case 3
                    oAppts.FillType = Dbi.enumFillType.Diagonal
                Case 4
                    oAppts.FillType = Dbi.enumFillType.DiagonalReverse
                Case 5
                    oAppts.FillType = Dbi.enumFillType.HorizontalBump
                Case 6
                    oAppts.FillType = Dbi.enumFillType.VerticalBump
                Case 7
                    oAppts.FillType = Dbi.enumFillType.Diamond
                Case 8
                    oAppts.FillType = Dbi.enumFillType.Pyramid
                Case 9
                    oAppts.FillType = Dbi.enumFillType.Circle
                Case 10
                    oAppts.FillType = Dbi.enumFillType.Ellipse
                Case 11
                    oAppts.FillType = Dbi.enumFillType.HorizontalEdge
                Case 12
                    oAppts.FillType = Dbi.enumFillType.VerticalEdge
            End Select
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the appointment fill type.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Picking a colour also unticks No Task Bar, and this is the only path that enables that box.
    ''' Its CheckedChanged handler then reapplies the panel colour stored just above.
    ''' </summary>
    Private Sub ButtonTaskBarColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTaskBarColorSelect.Click
        If DbiDayView1.Appointments.Count > 0 Then
            ColorDialog1.Color = PanelTaskBarColor.BackColor
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PanelTaskBarColor.BackColor = ColorDialog1.Color
                DbiDayView1.Appointments(0).TaskBarColor = ColorDialog1.Color
                CheckBoxNoTaskBar.Checked = False
                CheckBoxNoTaskBar.Enabled = True
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the task bar color for the appointment.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Restores the first appointment and the panels to the control-wide defaults, then resets the
    ''' checkboxes. Each checkbox assignment runs its CheckedChanged handler only when the value
    ''' actually changes. Unlike the other buttons, it shows no message when there are no
    ''' appointments.
    ''' </summary>
    Private Sub ButtonResetColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetColors.Click
        If DbiDayView1.Appointments.Count > 0 Then
            DbiDayView1.Appointments(0).BackColor = DbiDayView1.AppointmentBackColor
            DbiDayView1.Appointments(0).BackColorTo = DbiDayView1.AppointmentBackColorTo
            DbiDayView1.Appointments(0).FillType = DbiDayView1.AppointmentFillType
            DbiDayView1.Appointments(0).TaskBarColor = DbiDayView1.TaskBarColor
            DbiDayView1.Appointments(0).ForeColor = DbiDayView1.AppointmentForeColor

            PanelBackColor.BackColor = DbiDayView1.AppointmentBackColor
            PanelBackColorTo.BackColor = DbiDayView1.AppointmentBackColorTo
            PanelForeColor.BackColor = DbiDayView1.AppointmentForeColor
            PanelTaskBarColor.BackColor = DbiDayView1.TaskBarColor

            CheckBoxBackColorTransparent.Checked = False
            CheckBoxBackColorTransparent.Enabled = True
            CheckBoxBackColorToTransparent.Checked = False
            CheckBoxBackColorToTransparent.Enabled = True
            ' If the box was unticked, ticking it runs its handler, which sets the task bar colour
            ' back to Color.Empty and disables the box again.
            CheckBoxNoTaskBar.Checked = True
            CheckBoxNoTaskBar.Enabled = False
            ' Selecting Vertical by text runs the fill-type handler only if another item was
            ' selected. Otherwise the FillType copied above stands.
            ComboBoxFillType.Text = "Vertical"
            DbiDayView1.AppointmentShadow = True
            CheckBoxAppointmentShadow.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Ticked: clears the task bar colour on the appointment and the panel, and disables the box
    ''' until a colour is picked again. Unticked: reapplies the panel colour, which the task bar
    ''' button sets before it unticks the box.
    ''' </summary>
    Private Sub CheckBoxNoTaskBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNoTaskBar.CheckedChanged
        If DbiDayView1.Appointments.Count > 0 Then
            If CheckBoxNoTaskBar.Checked = True Then
                DbiDayView1.Appointments(0).TaskBarColor = Color.Empty
                PanelTaskBarColor.BackColor = Color.Empty
                CheckBoxNoTaskBar.Enabled = False
            Else
                DbiDayView1.Appointments(0).TaskBarColor = PanelTaskBarColor.BackColor
                CheckBoxNoTaskBar.Enabled = True
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the color settings.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Unlike the colour options above, this is a control-wide setting that affects every
    ''' appointment and needs no appointment check.
    ''' </summary>
    Private Sub CheckBoxAppointmentShadow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAppointmentShadow.CheckedChanged
        DbiDayView1.AppointmentShadow = CheckBoxAppointmentShadow.Checked
    End Sub
    ''' <summary>
    ''' This and the display options below set control-wide properties straight from the checkbox
    ''' state, with no appointment-count guard.
    ''' </summary>
    Private Sub CheckBoxMergeInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMergeInfo.CheckedChanged
        DbiDayView1.MergeInfoLine = CheckBoxMergeInfo.Checked
    End Sub
    Private Sub CheckBoxAppTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAppTime.CheckedChanged
        DbiDayView1.DisplayTime = CheckBoxAppTime.Checked
    End Sub
    Private Sub CheckBoxContactInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxContactInfo.CheckedChanged
        DbiDayView1.DisplayContact = CheckBoxContactInfo.Checked
    End Sub
    Private Sub CheckBoxLocationInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLocationInfo.CheckedChanged
        DbiDayView1.DisplayLocation = CheckBoxLocationInfo.Checked
    End Sub
    Private Sub CheckBoxTaskInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTaskInfo.CheckedChanged
        DbiDayView1.DisplayTask = CheckBoxTaskInfo.Checked
    End Sub
    ''' <summary>
    ''' Toggles the text by rewriting the first appointment's Location string. "Airport" must match
    ''' the value FirstDraw assigned, or the restored text will differ. With no appointments it does
    ''' nothing and shows no message.
    ''' </summary>
    Private Sub CheckBoxLocationText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLocationText.CheckedChanged
        If DbiDayView1.Appointments.Count > 0 Then
            If CheckBoxLocationText.Checked = True Then
                DbiDayView1.Appointments(0).Location = "Airport"
            Else
                DbiDayView1.Appointments(0).Location = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' The dialog opens on the appointment's current font, so Cancel leaves it unchanged. Only the
    ''' first appointment is restyled.
    ''' </summary>
    Private Sub ButtonMainFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMainFont.Click
        If DbiDayView1.Appointments.Count > 0 Then
            FontDialog1.Font = DbiDayView1.Appointments(0).Font
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                DbiDayView1.Appointments.Item(0).Font = FontDialog1.Font
            End If
        Else
            MsgBox("Please add at least one appointment to the control before selecting to change the appointment main font.", , Text)
        End If
    End Sub
    ''' <summary>
    ''' Hands the work to the first appointment's own ResetFonts method. With no appointments it
    ''' does nothing.
    ''' </summary>
    Private Sub ButtonResetFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetFonts.Click
        If DbiDayView1.Appointments.Count > 0 Then
            DbiDayView1.Appointments.Item(0).ResetFonts()
        End If
    End Sub
    ''' <summary>
    ''' Works like Main Font but for InfoFont. With no appointments it does nothing and shows no
    ''' message.
    ''' </summary>
    Private Sub ButtonInfoFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInfoFont.Click
        If DbiDayView1.Appointments.Count > 0 Then
            FontDialog1.Font = DbiDayView1.Appointments(0).InfoFont
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                DbiDayView1.Appointments.Item(0).InfoFont = FontDialog1.Font
            End If
        End If
    End Sub
    ''' <summary>
    ''' When the choice switches, CheckedChanged fires on both radio buttons, including the one
    ''' losing its check. Each handler therefore acts only when its own button becomes checked.
    ''' </summary>
    Private Sub RadioButtonHorizontalIcons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHorizontalIcons.CheckedChanged
        If RadioButtonHorizontalIcons.Checked Then
            DbiDayView1.ImageOrientation = Dbi.WinControl.DayView.enumImageOrientation.Horizontal
        End If
    End Sub
    Private Sub RadioButtonVerticalIcons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonVerticalIcons.CheckedChanged
        If RadioButtonVerticalIcons.Checked Then
            DbiDayView1.ImageOrientation = Dbi.WinControl.DayView.enumImageOrientation.Vertical
        End If
    End Sub
    ''' <summary>
    ''' Only the On button is handled. Checking Off unchecks On, which raises this event with False
    ''' and turns the option off.
    ''' </summary>
    Private Sub RadioButtonRightSelectOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRightSelectOn.CheckedChanged
        DbiDayView1.SelectOnRightClick = RadioButtonRightSelectOn.Checked
    End Sub
    ''' <summary>
    ''' On every popup this replaces the tooltip title with the Name of the control being described,
    ''' so the fixed title set in the designer is never shown.
    ''' </summary>
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub
    ''' <summary>
    ''' The property grid lies over the right-hand group boxes and was added to the form last, which
    ''' puts it at the back of the z-order. BringToFront is needed before showing it, or it stays
    ''' hidden behind them. The link text changes to describe what the next click will do.
    ''' </summary>
    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        If PropertyGrid1.Visible Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.BringToFront()
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub
    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        ' Process.Start with a web address passes it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        ' The mailto string is built from three pieces in this order: the address, a subject
        ' introduced by a question mark, and a body introduced by an ampersand that holds the
        ' form's title. The shell passes the result to the default mail client.
        Dim emailAddress As String = "mailto:support@controls-vendor.example"
        Dim emailSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim body As String = "&body=" & Me.Text
        System.Diagnostics.Process.Start(emailAddress & emailSubject & body)
    End Sub
    ''' <summary>
    ''' Double-clicking the logo opens the home page in the default browser, as its tooltip says.
    ''' </summary>
    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles pictureBoxLogo.DoubleClick
        System.Diagnostics.Process.Start("http://www.controls-vendor.example")
    End Sub
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
End Class
