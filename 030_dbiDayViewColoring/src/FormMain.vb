Imports Dbi
Imports Dbi.WinControl.DayView
Imports Dbi.PIM

''' <summary>
''' Drives a demo form built around one day-view control. The FirstDraw handler seeds contacts,
''' locations, tasks, appointments and one sample custom area, and also fills the contact selector
''' and time pickers used later. Each color button preloads the shared ColorDialog1 from a swatch
''' panel, then writes the chosen color to both the panel and the matching control property, so the
''' panels hold the form's record of the last opaque color picked. Transparency check boxes push
''' Color.Transparent to the control and blank the swatch, and clearing them restores the control
''' from the swatch. Fill-type combo boxes map through getFillType, and each Add click builds a
''' fresh custom area from the pickers, panels and contact selector.
''' </summary>
Public Class FormMain

#Region " Code related to dbiDayView events "

    ''' <summary>
    ''' The designer sets AutoScaleMode to None, so the form does no scaling of its own, and any
    ''' result other than exactly 120 leaves the designer layout untouched.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only needed when the display is set to 120 DPI.
        If testDPISetting(Me) = 120 Then hookFormObjects(Me, 1, 2)

    End Sub

#Region " Add some dummy data in the FirstDraw event. "

    ''' <summary>
    ''' Every EntryID assigned here is a key that appointments and custom areas use to refer back to
    ''' these items, so renaming one means renaming each use, including the Select Case in
    ''' ButtonAddCustomArea_Click.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw

        ' We will add sample data here for the control to utilize.

        ' Add some Contacts
        Dim contact1 As New dbiContactItem
        contact1.FirstName = "Robert"
        contact1.LastName = "Smith"
        ' Appointment and custom-area ContactID values are matched against this EntryID, and the
        ' first and last names play no part in that link.
        contact1.EntryID = "SMITH 1"
        DbiDayView1.Contacts.Add(contact1)

        Dim contact2 As New dbiContactItem
        contact2.FirstName = "Jennifer"
        contact2.LastName = "Carson"
        contact2.EntryID = "CARSON 1"
        DbiDayView1.Contacts.Add(contact2)

        Dim contact3 As New dbiContactItem
        contact3.FirstName = "Mary"
        contact3.LastName = "Stanford"
        contact3.EntryID = "STANFORD 1"
        DbiDayView1.Contacts.Add(contact3)

        Dim contact4 As New dbiContactItem
        contact4.FirstName = "Donald"
        contact4.LastName = "Jefferson"
        contact4.EntryID = "JEFFERSON 1"
        DbiDayView1.Contacts.Add(contact4)

        ' Add some Locations
        Dim location1 As New dbiLocationItem
        location1.Title = "Terminal 1"
        ' Locations are keyed the same way, through LocationID on the appointments below.
        location1.EntryID = "AIRPORT 1"
        DbiDayView1.Locations.Add(location1)

        Dim location2 As New dbiLocationItem
        location2.Title = "Terminal 2"
        location2.EntryID = "AIRPORT 2"
        DbiDayView1.Locations.Add(location2)

        Dim location3 As New dbiLocationItem
        location3.Title = "Terminal 3"
        location3.EntryID = "AIRPORT 3"
        DbiDayView1.Locations.Add(location3)

        ' Add some Tasks
        Dim task1 As New dbiTaskItem
        task1.Subject = "Inspect all floor tiles"
        task1.EntryID = "TASK 1"
        DbiDayView1.Tasks.Add(task1)

        Dim task2 As New dbiTaskItem
        task2.Subject = "Clean windows"
        task2.EntryID = "TASK 2"
        DbiDayView1.Tasks.Add(task2)

        DbiDayView1.Date = Now
        DbiDayView1.GroupType = enumGroupType.Date
        DbiDayView1.DisplayColumns = 4

        ' Add some Appointments
        Dim start As New Date
        Dim [end] As New Date
        start = Now
        ' Worked example: at 14:37 this adds -14 + 8 = -6 hours, giving 08:37, and the next line
        ' subtracts 37 minutes, giving 08:00 on today's date; seconds and milliseconds from Now
        ' are kept.
        start = start.AddHours(Now.Hour * -1 + 8)
        start = start.AddMinutes(Now.Minute * -1)
        ' With start at 08:00 the first slot runs 08:00 to 10:00.
        [end] = start.AddHours(2)

        ' Apppointment number 1
        Dim appointment1 As New dbiAppointmentItem(start, [end], "Maintenance Schedule 1A - Cleaning services")
        appointment1.ContactID = "SMITH 1"
        appointment1.LocationID = "AIRPORT 1"
        appointment1.Location = "Airport"
        appointment1.TaskID = "TASK 1"
        DbiDayView1.Appointments.Add(appointment1)

        ' Apppointment number 2
        Dim appointment2 As New dbiAppointmentItem(start.AddHours(5), start.AddHours(7), "Maintenance Schedule 1A - Cleaning services")
        ' With start at 08:00 this appointment runs 13:00 to 15:00 for the same contact as
        ' appointment 1.
        appointment2.ContactID = "SMITH 1"
        appointment2.LocationID = "AIRPORT 2"
        appointment2.Location = "Airport"
        appointment2.TaskID = "TASK 1"
        DbiDayView1.Appointments.Add(appointment2)

        ' Apppointment number 3
        Dim appointment3 As New dbiAppointmentItem(start, [end], "Maintenance Schedule 1A - Cleaning services")
        ' Same 08:00 to 10:00 slot as appointment 1 but for a different contact.
        appointment3.ContactID = "STANFORD 1"
        appointment3.LocationID = "AIRPORT 2"
        appointment3.Location = "Airport"
        appointment3.TaskID = "TASK 2"
        DbiDayView1.Appointments.Add(appointment3)

        ' Apppointment number 4
        Dim appointment4 As New dbiAppointmentItem(start.AddHours(4), start.AddHours(6), "Maintenance Schedule 1A - Cleaning services")
        ' With start at 08:00 this runs 12:00 to 14:00.
        appointment4.ContactID = "STANFORD 1"
        appointment4.LocationID = "AIRPORT 2"
        appointment4.Location = "Airport"
        appointment4.TaskID = "TASK 2"
        DbiDayView1.Appointments.Add(appointment4)

        ' Setup the contact selector combobox used to scope custom areas.
        ComboBoxCustomAreaScope.Items.Add("Robert Smith")
        ComboBoxCustomAreaScope.Items.Add("Jennifer Carson")
        ComboBoxCustomAreaScope.Items.Add("Mary Stanford")
        ComboBoxCustomAreaScope.Items.Add("Donald Jefferson")

        ' Create start and end times for a sample custom area.
        DateTimePickerCustomAreaFromTime.Value = Now.AddHours(Now.Hour * -1 + 12).AddMinutes(Now.Minute * -1)
        DateTimePickerCustomAreaToTime.Value = DateTimePickerCustomAreaFromTime.Value.AddHours(1)

        ' Add a new custom area for illustration
        Dim cellArea As New dbiCustomArea()
        ' The sample area starts two hours after the From picker, 14:00 in the example, and runs
        ' to 16:00. ContactID is left unset.
        cellArea.Start = DateTimePickerCustomAreaFromTime.Value.AddHours(2)
        cellArea.[End] = cellArea.Start.AddHours(2)
        cellArea.BackColor = PanelCustomAreaColorFrom.BackColor
        cellArea.BackColorTo = PanelCustomAreaColorTo.BackColor
        cellArea.FillType = enumFillType.Solid
        DbiDayView1.CustomAreas.Add(cellArea)

    End Sub

#End Region

#End Region

#Region " Code for Coloring group control location "

#Region " Prime/Non-Prime Time Coloring "

    Private Sub ButtonChangePrimeTimeColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonChangePrimeTimeColor.Click
        ' Choose new color for dbiDayView PrimeTimeColor property setting.

        ' Preload the color dialog with the current color.
        If CheckBoxTransparentPrimeTimeColor.Checked Then
            ' A checked box means the swatch was set to Color.Empty, so the dialog is preloaded
            ' with Empty rather than the swatch's inherited color.
            ColorDialog1.Color = Color.Empty
        Else
            ColorDialog1.Color = PanelPrimeTimeColor.BackColor
        End If
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            ' The swatch is updated before the box is cleared. If the box was checked, its
            ' CheckedChanged handler then reapplies this new color. If it was already clear, no
            ' event fires and the line below sets the control directly.
            PanelPrimeTimeColor.BackColor = ColorDialog1.Color
            DbiDayView1.PrimeTimeColor = ColorDialog1.Color
            CheckBoxTransparentPrimeTimeColor.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Follows the same preload, swatch-then-uncheck order as the prime-time handler, writing
    ''' NonPrimeColor instead.
    ''' </summary>
    Private Sub ButtonChangeNonPrimeTimeColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonChangeNonPrimeTimeColor.Click
        ' Choose new color for dbiDayView NonPrimeColor property setting.

        ' Preload the color dialog with the current color.
        If CheckBoxTransparentNonPrimeTimeColor.Checked Then
            ColorDialog1.Color = Color.Empty
        Else
            ColorDialog1.Color = PanelNonPrimeTimeColor.BackColor
        End If
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PanelNonPrimeTimeColor.BackColor = ColorDialog1.Color
            DbiDayView1.NonPrimeColor = ColorDialog1.Color
            CheckBoxTransparentNonPrimeTimeColor.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Once checked, the box is disabled, so the user cannot untick it. It becomes unchecked only
    ''' from code, when a color is picked or a reset runs, and the Else branch then re-enables it.
    ''' </summary>
    Private Sub CheckBoxTransparentPrimeTimeColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTransparentPrimeTimeColor.CheckedChanged
        ' Apply or remove transparency for the Prime Time color.

        If CheckBoxTransparentPrimeTimeColor.Checked Then
            DbiDayView1.PrimeTimeColor = Color.Transparent
            ' An Empty BackColor makes the panel show its parent's background, so the previous
            ' swatch color is discarded. This is why every path that unchecks the box assigns the
            ' swatch first.
            PanelPrimeTimeColor.BackColor = Color.Empty
            CheckBoxTransparentPrimeTimeColor.Enabled = False
        Else
            DbiDayView1.PrimeTimeColor = PanelPrimeTimeColor.BackColor
            CheckBoxTransparentPrimeTimeColor.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same rules as the prime-time check box, applied to NonPrimeColor and its swatch.
    ''' </summary>
    Private Sub CheckBoxTransparentNonPrimeTimeColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTransparentNonPrimeTimeColor.CheckedChanged
        ' Apply or remove transparency for the Non-Prime Time color.

        If CheckBoxTransparentNonPrimeTimeColor.Checked Then
            DbiDayView1.NonPrimeColor = Color.Transparent
            PanelNonPrimeTimeColor.BackColor = Color.Empty
            CheckBoxTransparentNonPrimeTimeColor.Enabled = False
        Else
            DbiDayView1.NonPrimeColor = PanelNonPrimeTimeColor.BackColor
            CheckBoxTransparentNonPrimeTimeColor.Enabled = True
        End If

    End Sub

    Private Sub ButtonResetPrimeColors_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonResetPrimeColors.Click
        ' Return control property values for prime and non-prime time coloring back to original default values.

        DbiDayView1.PrimeTimeColor = Color.White
        PanelPrimeTimeColor.BackColor = Color.White
        ' The swatch was set to White just above, so if this clears a checked box, the handler
        ' reapplies White rather than Empty.
        CheckBoxTransparentPrimeTimeColor.Checked = False
        ' Enabled is set explicitly because, when the box was already clear, setting Checked to
        ' False raises no event.
        CheckBoxTransparentPrimeTimeColor.Enabled = True
        ' This value equals the NonPrimeColor the designer assigns to the control.
        DbiDayView1.NonPrimeColor = Color.FromArgb(230, 237, 247)
        PanelNonPrimeTimeColor.BackColor = Color.FromArgb(230, 237, 247)
        CheckBoxTransparentNonPrimeTimeColor.Checked = False
        CheckBoxTransparentNonPrimeTimeColor.Enabled = True

    End Sub

#End Region

#Region " All Day "

    ''' <summary>
    ''' Same preload and swatch-then-uncheck pattern as the prime-time button, targeting
    ''' AllDayBackColor.
    ''' </summary>
    Private Sub ButtonChangeAllDayBackColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonChangeAllDayBackColor.Click
        ' Choose new color for dbiDayView AllDayBackColor property setting.

        ' Preload the color dialog with the current color.
        If CheckBoxTransparentAllDayBackColor.Checked Then
            ColorDialog1.Color = Color.Empty
        Else
            ColorDialog1.Color = PanelAllDayBackColor.BackColor
        End If
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PanelAllDayBackColor.BackColor = ColorDialog1.Color
            DbiDayView1.AllDayBackColor = ColorDialog1.Color
            CheckBoxTransparentAllDayBackColor.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same pattern again, targeting AllDayBackColorTo.
    ''' </summary>
    Private Sub ButtonChangeAllDayBackColorTo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonChangeAllDayBackColorTo.Click
        ' Choose new color for dbiDayView AllDayBackColorTo property setting.

        ' Preload the color dialog with the current color.
        If CheckBoxTransparentAllDayBackColorTo.Checked Then
            ColorDialog1.Color = Color.Empty
        Else
            ColorDialog1.Color = PanelAllDayBackColorTo.BackColor
        End If
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PanelAllDayBackColorTo.BackColor = ColorDialog1.Color
            DbiDayView1.AllDayBackColorTo = ColorDialog1.Color
            CheckBoxTransparentAllDayBackColorTo.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same disable-on-check rule as the prime-time box. Only a color pick or the all-day reset can
    ''' clear it.
    ''' </summary>
    Private Sub CheckBoxTransparentAllDayBackColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTransparentAllDayBackColor.CheckedChanged
        ' Apply or remove transparency for the AllDayBackColor.

        If CheckBoxTransparentAllDayBackColor.Checked Then
            DbiDayView1.AllDayBackColor = Color.Transparent
            PanelAllDayBackColor.BackColor = Color.Empty
            CheckBoxTransparentAllDayBackColor.Enabled = False
        Else
            DbiDayView1.AllDayBackColor = PanelAllDayBackColor.BackColor
            CheckBoxTransparentAllDayBackColor.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the BackColorTo box and its swatch.
    ''' </summary>
    Private Sub CheckBoxTransparentAllDayBackColorTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTransparentAllDayBackColorTo.CheckedChanged
        ' Apply or remove transparency for the AllDayBackColorTo.

        If CheckBoxTransparentAllDayBackColorTo.Checked Then
            DbiDayView1.AllDayBackColorTo = Color.Transparent
            PanelAllDayBackColorTo.BackColor = Color.Empty
            CheckBoxTransparentAllDayBackColorTo.Enabled = False
        Else
            DbiDayView1.AllDayBackColorTo = PanelAllDayBackColorTo.BackColor
            CheckBoxTransparentAllDayBackColorTo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The fill type is chosen by list position, so this relies on the combo's item order matching
    ''' the Case numbers in getFillType.
    ''' </summary>
    Private Sub ComboBoxAllDayFillType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxAllDayFillType.SelectedIndexChanged
        ' Determine and set the dbiDayView AllDayFillType property setting.

        DbiDayView1.AllDayFillType = getFillType(ComboBoxAllDayFillType.SelectedIndex)

    End Sub

    Private Sub ButtonResetAllDayColoring_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonResetAllDayColoring.Click
        ' Return control property values for AllDay coloring back to original default values.

        DbiDayView1.AllDayBackColor = Color.FromArgb(165, 191, 225)
        ' The swatch copies the value back from the control, so the two cannot differ after a
        ' reset.
        PanelAllDayBackColor.BackColor = DbiDayView1.AllDayBackColor
        ' Unchecking a checked box runs its handler, which re-enables the box and reapplies the
        ' swatch assigned just above.
        CheckBoxTransparentAllDayBackColor.Checked = False
        DbiDayView1.AllDayBackColorTo = Color.White
        PanelAllDayBackColorTo.BackColor = Color.White
        CheckBoxTransparentAllDayBackColorTo.Checked = False
        DbiDayView1.AllDayFillType = enumFillType.Solid
        ' Only the displayed text is reset here. The control's fill type was already set directly
        ' on the line above.
        ComboBoxAllDayFillType.Text = "Solid"

    End Sub

#End Region

#Region " Custom Areas "

    Private Sub ButtonSelectCustomAreaColorFrom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSelectCustomAreaColorFrom.Click
        ' Choose new color for custom area backcolor property setting.

        ColorDialog1.Color = PanelCustomAreaColorFrom.BackColor
        ' Only the swatch changes. The color reaches the control when Add Custom Area builds a new
        ' area from it, and areas already added keep their old colors.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then PanelCustomAreaColorFrom.BackColor = ColorDialog1.Color

    End Sub

    Private Sub ButtonSelectCustomAreaColorTo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSelectCustomAreaColorTo.Click
        ' Choose new color for custom area backcolorto property setting.

        ColorDialog1.Color = PanelCustomAreaColorTo.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then PanelCustomAreaColorTo.BackColor = ColorDialog1.Color

    End Sub

    Private Sub ButtonAddCustomArea_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddCustomArea.Click
        ' Add a New custom area for illustration

        Dim additionalCellArea As New dbiCustomArea()
        ' The comparison uses the full date and time values. A From of 12:00 and a To of 13:00
        ' adds an area, while equal times or a reversed order fall to the message below.
        If DateTimePickerCustomAreaFromTime.Value < DateTimePickerCustomAreaToTime.Value Then
            additionalCellArea.Start = DateTimePickerCustomAreaFromTime.Value
            additionalCellArea.[End] = DateTimePickerCustomAreaToTime.Value
            additionalCellArea.BackColor = PanelCustomAreaColorFrom.BackColor
            additionalCellArea.BackColorTo = PanelCustomAreaColorTo.BackColor
            ' The fill type follows the custom-area combo's list position through getFillType,
            ' just as the all-day combo does.
            additionalCellArea.FillType = getFillType(ComboBoxCustomAreaFillType.SelectedIndex)
            ' Any text without a matching Case, including "All", leaves ContactID unset on the new
            ' area.
            Select Case ComboBoxCustomAreaScope.Text
                Case "Robert Smith"
                    additionalCellArea.ContactID = "SMITH 1"
                Case "Jennifer Carson"
                    additionalCellArea.ContactID = "CARSON 1"
                Case "Mary Stanford"
                    additionalCellArea.ContactID = "STANFORD 1"
                Case "Donald Jefferson"
                    additionalCellArea.ContactID = "JEFFERSON 1"
            End Select

            ' Each click adds a separate new area, and earlier ones remain until the collection is
            ' cleared.
            DbiDayView1.CustomAreas.Add(additionalCellArea)

        Else
            MsgBox("Please set the Custom Area From Time to a value less than the Custom Area To Time.", MsgBoxStyle.Information, "Custom Areas Coloring")
        End If

    End Sub

    ''' <summary>
    ''' Clearing removes every area in the collection, including the sample added in FirstDraw.
    ''' </summary>
    Private Sub ButtonClearCustomAreas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClearCustomAreas.Click
        ' Clear out the dbiDayView control custom areas collection.

        DbiDayView1.CustomAreas.Clear()

    End Sub

#End Region

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' Runs on every popup and replaces the title set in the designer with the hovered
        ' control's Name.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

#End Region

#Region " Link labels to display some extra controls. Used to show relevent control property settings. "

    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        ' Displays and hides property inspector to show current values.

        If PropertyGrid1.Visible Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            ' The grid shares its location with the group boxes and was added last to Controls,
            ' which places it behind them, so it must be brought to the front before it is shown.
            PropertyGrid1.BringToFront()
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If

    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it through the system's default handler.
    ''' </summary>
    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        ' Launch the Studio Controls.NET product page in the default browser.

        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")

    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim mailStr As String = "mailto:support@vendor.example"
        Dim subjectStr As String = "?subject=Feedback Submission - VB.NET Sample Application"
        ' The message body is the form's own caption, taken from Me.Text.
        Dim bodyStr As String = "&body=" & Text

        ' The combined mailto string is handed to the system's default mail handler.
        System.Diagnostics.Process.Start(mailStr & subjectStr & bodyStr)
    End Sub

#End Region

#Region " Double Click image to launch the vendor web site "

    ''' <summary>
    ''' Double-clicking the logo opens the web address through the default browser, as the link
    ''' label does.
    ''' </summary>
    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        ' Launch the vendor web site in the default browser.

        System.Diagnostics.Process.Start("http://www.vendor.example")

    End Sub

#End Region

    Private Sub ButtonExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps a combo box list index to a fill type. Both fill-type combo boxes list their items in
    ''' this same order, so adding or reordering an item means updating these cases.
    ''' </summary>
    Private Function getFillType(ByVal listItemSelected As Integer) As enumFillType
        ' Used to return the proper fillType enumeration for the corresponding combobox listitem selected.

        Dim tmpEnum As enumFillType
        ' Index 0 is "Solid" and index 12 is "VerticalEdge", following the items' positions in the
        ' combo lists.
        Select Case listItemSelected
            Case 0
                tmpEnum = enumFillType.Solid
            Case 1
                tmpEnum = enumFillType.Horizontal
            Case 2
                tmpEnum = enumFillType.Vertical
            Case 3
                tmpEnum = enumFillType.Diagonal
            Case 4
                tmpEnum = enumFillType.ReverseDiagonal
            Case 5
                tmpEnum = enumFillType.HorizontalBump
            Case 6
                tmpEnum = enumFillType.VerticalBump
            Case 7
                tmpEnum = enumFillType.Diamond
            Case 8
                tmpEnum = enumFillType.Pyramid
            Case 9
                tmpEnum = enumFillType.Circle
            Case 10
                tmpEnum = enumFillType.Ellipse
            Case 11
                tmpEnum = enumFillType.HorizontalEdge
            Case 12
                tmpEnum = enumFillType.VerticalEdge
        End Select
        ' Any index without a Case, such as -1 when nothing is selected, returns the enumeration's
        ' default value, because tmpEnum is never assigned.
        Return tmpEnum

    End Function

End Class
