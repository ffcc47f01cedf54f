''' <summary>
''' Demonstrates two date-entry fields on one form, one set up for dates and one for times. Load
''' fills the two combo boxes from the control's enums, then sets the starting values of both
''' fields. After that, each checkbox, combo box and button handler copies its own state straight
''' onto one of the two fields. The time field's drop button opens a ListBox of hours that writes
''' back into the field. A shared focus handler keeps the property grid pointed at whichever field
''' was focused last.
''' </summary>
Public Class FormMain

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If testDPISetting(Me) = 120 Then
            hookFormObjects(Me, 1, 2)
        End If

        'initialize combobox
        ComboBoxFormatType.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.DropDate.enumFormatType))
        ' Setting DataSource and SelectedItem both raise SelectedIndexChanged, so the handlers
        ' below already push values onto DbiDropDateGetDate while Load is still running.
        ComboBoxFormatType.SelectedItem = Dbi.WinControl.DropDate.enumFormatType.ftDate

        'initialize combobox
        ComboBoxMonthFormat.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.DropDate.enumMonthFormat))
        ComboBoxMonthFormat.SelectedItem = Dbi.WinControl.DropDate.enumMonthFormat.mfCompleteMonth

        ' The explicit assignments after the combo setup make the starting state hold no matter
        ' what the combo events did.
        DbiDropDateGetDate.Date = Today
        DbiDropDateGetDate.FormatType = Dbi.WinControl.DropDate.enumFormatType.ftDate
        DbiDropDateGetDate.IncludeDays = True

        DbiDropDateGetTime.IncludeAmPm = True
        DbiDropDateGetTime.Date = Now

    End Sub

    Private Sub ComboBoxFormatType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFormatType.SelectedIndexChanged
        ' SelectedItem is an Object, so this comparison and the assignments below depend on
        ' late-bound conversion to the enum. ftTime is refused for the date field: the combo is
        ' set back to the field's current FormatType. That raises this event again, which then
        ' takes the Else branch and rewrites the same value.
        If ComboBoxFormatType.SelectedItem = Dbi.WinControl.DropDate.enumFormatType.ftTime Then
            MsgBox("Please refer to the Masked Edit For Time Entry instance to view the Time format", MsgBoxStyle.Information, Me.Text)
            ComboBoxFormatType.SelectedItem = DbiDropDateGetDate.FormatType
        Else
            DbiDropDateGetDate.FormatType = ComboBoxFormatType.SelectedItem
        End If
    End Sub

    Private Sub ComboBoxMonthFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMonthFormat.SelectedIndexChanged
        ' Every enumMonthFormat value from the bound list is passed to the field unchanged;
        ' nothing is filtered out.
        DbiDropDateGetDate.MonthFormat = ComboBoxMonthFormat.SelectedItem
    End Sub

    Private Sub CheckBoxIncludeDays_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIncludeDays.CheckedChanged
        DbiDropDateGetDate.IncludeDays = CheckBoxIncludeDays.Checked
    End Sub

    Private Sub CheckBoxDateDropDown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDateDropDown.CheckedChanged
        DbiDropDateGetDate.DropVisible = CheckBoxDateDropDown.Checked
    End Sub

    Private Sub CheckBoxDateSpin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDateSpin.CheckedChanged
        DbiDropDateGetDate.SpinVisible = CheckBoxDateSpin.Checked
    End Sub

    Private Sub ButtonSetDateNothing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetDateNothing.Click
        DbiDropDateGetDate.Date = Nothing
    End Sub

    Private Sub DbiDropDateGetTime_ClickDrop(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiDropDateGetTime.ClickDrop
        ' The list is placed just below the time field and has the same width (136), so it looks
        ' like the field's own drop-down; each drop click shows or hides it.
        ListBoxHoursInDay.Visible = Not ListBoxHoursInDay.Visible
    End Sub

    Private Sub CheckBoxIncludeSeconds_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIncludeSeconds.CheckedChanged
        DbiDropDateGetTime.IncludeSeconds = CheckBoxIncludeSeconds.Checked
    End Sub

    Private Sub CheckBoxIncludeAMPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIncludeAMPM.CheckedChanged
        DbiDropDateGetTime.IncludeAmPm = CheckBoxIncludeAMPM.Checked
    End Sub

    Private Sub CheckBoxMilitaryTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMilitaryTime.CheckedChanged
        DbiDropDateGetTime.MilitaryTime = CheckBoxMilitaryTime.Checked
    End Sub

    Private Sub CheckBoxTimeDropDown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTimeDropDown.CheckedChanged
        DbiDropDateGetTime.DropVisible = CheckBoxTimeDropDown.Checked
    End Sub

    Private Sub CheckBoxTimeSpin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTimeSpin.CheckedChanged
        DbiDropDateGetTime.SpinVisible = CheckBoxTimeSpin.Checked
    End Sub

    Private Sub ListBoxHoursInDay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxHoursInDay.SelectedIndexChanged
        ' Writes the picked hour text, such as "01:00 pm", into the field as typed text. The
        ' field's own mask then parses it, so how it reads under MilitaryTime or without am/pm is
        ' up to the control.
        If ListBoxHoursInDay.SelectedIndex < 0 Then Exit Sub
        DbiDropDateGetTime.Text = ListBoxHoursInDay.Items.Item(ListBoxHoursInDay.SelectedIndex).ToString
        ListBoxHoursInDay.SelectedIndex = -1
        ListBoxHoursInDay.Visible = False
        ' Hides the list and gives focus back to the time field so editing can go on there.
        DbiDropDateGetTime.Select()
    End Sub

    Private Sub ButtonSetTimeToNothing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetTimeToNothing.Click
        DbiDropDateGetTime.Date = Nothing
    End Sub

    ''' <summary>
    ''' Both fields share this handler, so the grid shows whichever field got focus last; at startup
    ''' it shows the date field, as set in the designer.
    ''' </summary>
    Private Sub DbiDropDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiDropDateGetDate.GotFocus, DbiDropDateGetTime.GotFocus
        PropertyGrid1.SelectedObject = sender
    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ' The tooltip title is replaced on every popup with the hovered control's Name.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyInspector.LinkClicked
        ' The grid sits at the same spot as GroupBoxOne and overlaps both option boxes, so it is
        ' brought to the front before being shown.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiDropDate Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiDropDate Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked
        Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim mailto As String = "mailto:support@controls-vendor.example"
        Dim subject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        ' The body is the window caption, added without URL encoding; Process.Start passes the
        ' whole mailto string to the shell's default mail handler.
        Dim message As String = "&body=" + Me.Text
        Process.Start(mailto + subject + message)
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        Process.Start("https://www.controls-vendor.example")
    End Sub


End Class
