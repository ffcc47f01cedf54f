Imports System.Globalization

''' <summary>
''' Each handler below copies one setting from its input control into DbiDate1 as soon as the user
''' changes it. The colour panels keep the current choice and seed the colour dialogs; ButtonFont
''' previews the chosen font, and the font dialog is seeded from DbiDate1.
''' DbiDate1's own properties are the only other state.
''' </summary>
Public Class FormMain

    'setup initial values in combo boxes
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '***************************************************************
        'IMPORTANT!
        'DPI Awareness Hook - Can be deleted if not supporting 120 DPI
        '***************************************************************
        If testDPISetting(Me) = 120 Then
            ' The hook runs only when testDPISetting returns 120. The designer sets AutoScaleMode
            ' to None, so Windows Forms does not rescale this layout by itself at any DPI.
            hookFormObjects(Me, 1, 2)
        End If

        'Setup intial property combo boxes
        Me.ComboBoxControlStyle.Items.Add(New Dbi.WinControl.Date.enumControlStyle)
        ' New on an enum gives its zero value, whichever member that is. The list therefore holds
        ' that default plus Office2007, added as items rather than bound.
        Me.ComboBoxControlStyle.Items.Add(Dbi.WinControl.Date.enumControlStyle.Office2007)
        ' Selecting the default value raises SelectedIndexChanged, and the handler writes it into
        ' DbiDate1.ControlStyle during Load.
        Me.ComboBoxControlStyle.SelectedItem = New Dbi.WinControl.Date.enumControlStyle

        ' Binding the enum values selects the first one and raises SelectedIndexChanged, so
        ' DbiDate1.BorderType is written once here. It is written again below if the chosen value
        ' differs.
        Me.ComboBoxBorderStyle.DataSource = [Enum].GetValues(GetType(Dbi.enumBorderType))
        ' Outset matches the designer's BorderType, so the start-up look here is unchanged. For
        ' the other combo boxes, the value chosen in this method is the one that wins over the
        ' designer value.
        Me.ComboBoxBorderStyle.SelectedItem = Dbi.enumBorderType.Outset

        Me.ComboBoxTodayStyle.DataSource = [Enum].GetValues(GetType(Dbi.enumTodayFormat))
        ' Raises ComboBoxTodayStyle's handler, so DbiDate1.TodayFormat starts as Box.
        Me.ComboBoxTodayStyle.SelectedItem = Dbi.enumTodayFormat.Box

        Me.ComboBoxFillType.DataSource = [Enum].GetValues(GetType(Dbi.enumFillType))
        ' Raises ComboBoxFillType's handler, so DbiDate1.FillType starts as GradientLinear, which
        ' uses both BackColor and BackColorTo.
        Me.ComboBoxFillType.SelectedItem = Dbi.enumFillType.GradientLinear

        Me.ComboBoxDateBorder.DataSource = [Enum].GetValues(GetType(Dbi.enumBorderType))
        ' Raises ComboBoxDateBorder's handler, so DbiDate1.DateBorder starts as Flat.
        Me.ComboBoxDateBorder.SelectedItem = Dbi.enumBorderType.Flat

        ' Binding raises ComboBoxWeekNumbers_SelectedIndexChanged. That handler enables or
        ' disables the week rule and week line controls from the value DbiDate1 then holds.
        Me.ComboBoxWeekNumbers.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.Date.enumWeekNumbersPosition))
        ' Selects the enum's zero value as the starting week number position.
        Me.ComboBoxWeekNumbers.SelectedItem = New Dbi.WinControl.Date.enumWeekNumbersPosition

        Me.ComboBoxWeekRule.DataSource = [Enum].GetValues(GetType(Globalization.CalendarWeekRule))
        ' FirstFourDayWeek counts week 1 as the first week with at least four days in the new
        ' year.
        Me.ComboBoxWeekRule.SelectedItem = Globalization.CalendarWeekRule.FirstFourDayWeek
        ' This runs after the week numbers handler, so it overrides whatever that handler set. The
        ' control stays disabled until the week numbers selection changes again.
        Me.ComboBoxWeekRule.Enabled = False

        ' The designer leaves this box unchecked, so this assignment raises no CheckedChanged, and
        ' DbiDate1.WeekLine is not written here.
        Me.CheckBoxWeekLine.Checked = False
        Me.CheckBoxWeekLine.Enabled = False

        'Set colors on selection boxes
        Me.PanelBackColor.BackColor = Me.DbiDate1.BackColor
        ' The designer gave the panels their own colours, such as DarkOrange for PanelForeColor.
        ' Copying from DbiDate1 here makes the panels, and so the colour dialogs, start from the
        ' control's real colours.
        Me.PanelBackColorTo.BackColor = Me.DbiDate1.BackColorTo
        Me.PanelForeColor.BackColor = Me.DbiDate1.ForeColor

        'Set dates in control
        Me.DbiDate1.ShowDate = Today
        ' Replaces the fixed dates set in the designer, so the calendar opens with today both
        ' shown and selected.
        Me.DbiDate1.Date = Today

    End Sub

#Region "Presentation"

    '*************************************************************************************
    ';ComboBoxControlStyle_SelectedIndexChanged
    'Purpose:   User changed the selected control style.  Apply change to dbiDate Control
    '           by setting ControlStyle property
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ComboBoxControlStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxControlStyle.SelectedIndexChanged

        'Set the control style if user has selected an option
        Me.DbiDate1.ControlStyle = Me.ComboBoxControlStyle.SelectedItem

    End Sub

    '*************************************************************************************
    ';ComboBoxBorderStyle_SelectedIndexChanged
    'Purpose:   User changed the selected border style.  Apply change to dbiDate Control
    '           by setting BorderType property to selected option
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ComboBoxBorderStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBorderStyle.SelectedIndexChanged

        'Set the border style if user has selected an option
        Me.DbiDate1.BorderType = Me.ComboBoxBorderStyle.SelectedItem

    End Sub

    '*************************************************************************************
    ';ComboBoxTodayStyle_SelectedIndexChanged
    'Purpose:   User changed the selected today style.  Apply change to dbiDate Control
    '           by setting TodayFormat property
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ComboBoxTodayStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTodayStyle.SelectedIndexChanged

        'Set the today style if user has selected an option
        Me.DbiDate1.TodayFormat = Me.ComboBoxTodayStyle.SelectedItem

    End Sub

    '*************************************************************************************
    ';ButtonBackColorSelect_Click
    'Purpose:   User requested to select new back color.  Open color dialog, get color,
    '           show color on control.  Change BackColor property of date control.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ButtonBackColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorSelect.Click

        'Set initial color to value in panel
        Me.ColorDialog1.Color = Me.PanelBackColor.BackColor

        ' On Cancel nothing changes. The panel keeps the old colour and stays the record that
        ' seeds the dialog next time.
        If Me.ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Set panel color with user selection
            Me.PanelBackColor.BackColor = Me.ColorDialog1.Color

            'Set control color
            Me.DbiDate1.BackColor = Me.ColorDialog1.Color
        End If

    End Sub

    '*************************************************************************************
    ';ButtonBackColorToSelect_Click
    'Purpose:   User requested to select new backcolorto. Open color dialog, get color,
    '           show color on control.  Change BackColorTo property of date control.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ButtonBackColorToSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorToSelect.Click

        'Set initial color to value in panel
        Me.ColorDialog1.Color = Me.PanelBackColorTo.BackColor

        ' Same pattern as the back colour. The designer tooltip states this colour is ignored when
        ' Fill Type is Solid.
        If Me.ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Set panel color with user selection
            Me.PanelBackColorTo.BackColor = Me.ColorDialog1.Color

            'Set control color to
            Me.DbiDate1.BackColorTo = Me.ColorDialog1.Color
        End If


    End Sub

    '*************************************************************************************
    ';ComboBoxFillType_SelectedIndexChanged
    'Purpose:   User requested to select new fill type.  Set FillType
    '           property of date control.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ComboBoxFillType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFillType.SelectedIndexChanged

        'Set the fill type if user has selected an option
        Me.DbiDate1.FillType = Me.ComboBoxFillType.SelectedItem

    End Sub

    '*************************************************************************************
    ';ButtonForeColorSelect_Click
    'Purpose:   User requested to select new forecolor. Open color dialog, get color, 
    '           show color on control. Change ForeColor property of date control.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ButtonForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonForeColorSelect.Click

        'Set initial color to value in panel
        Me.ColorDialog1.Color = Me.PanelForeColor.BackColor

        ' The panel is updated only on OK, so it always shows the colour last applied to
        ' DbiDate1.ForeColor.
        If Me.ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Set panel color with user selection
            Me.PanelForeColor.BackColor = Me.ColorDialog1.Color

            'Set control color
            Me.DbiDate1.ForeColor = Me.ColorDialog1.Color
        End If

    End Sub

    '*************************************************************************************
    ';ButtonFont_Click
    'Purpose:   User requested to change font for date control.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ButtonFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFont.Click

        'Set initial font to value in control
        Me.FontDialog1.Font = Me.DbiDate1.Font

        ' The dialog is seeded from DbiDate1, so it opens on the control's current font.
        If Me.FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The control receives the chosen font only when the user presses OK.
            Me.DbiDate1.Font = Me.FontDialog1.Font
            ' The button takes the same font so its caption previews the choice.
            Me.ButtonFont.Font = Me.FontDialog1.Font
        End If

    End Sub

    '*************************************************************************************
    ';ComboBoxDateBorder_SelectedIndexChanged
    'Purpose:   User requested to select new dateborder.  Set DateBorder
    '           property of date control.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ComboBoxDateBorder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDateBorder.SelectedIndexChanged

        'Set the date border if user has selected an option
        Me.DbiDate1.DateBorder = Me.ComboBoxDateBorder.SelectedItem

    End Sub

    '*************************************************************************************
    ';CheckBoxExtendedView_CheckedChanged
    'Purpose:   Check for checked status of checkbox and set ExtendedView property of 
    '           date control accordingly.  Also set label visibility according to checkbox.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub CheckBoxExtendedView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxExtendedView.CheckedChanged
        'Set ExendedView property of date control to the checked state of the checkbox
        Me.DbiDate1.ExtendedView = Me.CheckBoxExtendedView.Checked

        'Show label for extended view if checkbox is checked, otherwise, hide it.
        Me.LabelExtendedView.Visible = Me.CheckBoxExtendedView.Checked
    End Sub

    ''' <summary>
    ''' With an enum array as DataSource and no ValueMember, SelectedValue is the enum value itself,
    ''' the same as SelectedItem. The Select below reads back DbiDate1.WeekNumbers, so enabling
    ''' follows what the control actually holds.
    ''' </summary>
    Private Sub ComboBoxWeekNumbers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxWeekNumbers.SelectedIndexChanged

        'Set the week numbers position if user has selected an option
        Me.DbiDate1.WeekNumbers = Me.ComboBoxWeekNumbers.SelectedValue

        'Disable the week line and week rule if week numbers are turned off
        Select Case Me.DbiDate1.WeekNumbers
            ' With week numbers off, the week rule and week line inputs have no effect, so they
            ' are disabled.
            Case Dbi.WinControl.Date.enumWeekNumbersPosition.None
                ' Disabling does not reset DbiDate1.WeekRule or WeekLine. Their last values stay
                ' on the control.
                Me.ComboBoxWeekRule.Enabled = False
                Me.CheckBoxWeekLine.Enabled = False
            ' Any position other than None, for example the one chosen after None, enables both
            ' inputs again.
            Case Else
                Me.ComboBoxWeekRule.Enabled = True
                Me.CheckBoxWeekLine.Enabled = True
        End Select

    End Sub

    Private Sub ComboBoxWeekRule_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxWeekRule.SelectedIndexChanged

        'Set the week numbers rule if user has selected an option
        Me.DbiDate1.WeekRule = Me.ComboBoxWeekRule.SelectedValue

    End Sub

    ''' <summary>
    ''' Fires only on a real change of the checked state, so it does not run during Load.
    ''' </summary>
    Private Sub CheckBoxWeekLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWeekLine.CheckedChanged

        'Set the week line color and turn the week line on or off
        Me.DbiDate1.WeekLineColor = Me.DbiDate1.HeaderLineColor
        ' The colour is set before the line is turned on, so the line appears in HeaderLineColor.
        ' A later change to HeaderLineColor, for example in the property grid, takes effect only
        ' the next time this box is toggled.
        Me.DbiDate1.WeekLine = Me.CheckBoxWeekLine.Checked

    End Sub

#End Region 'Presentation

#Region "Form UI"

    '*************************************************************************************
    ';ToolTip1_Popup
    'Purpose:   Value for tooltip title is set to the name of the control that
    '           contains the tooltip.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub ToolTip1_Popup(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup

        ' A control with an empty Name borrows its parent's name for the title, so the designer's
        ' default ToolTipTitle is replaced for every popup.
        If e.AssociatedControl.Name = "" Then
            Me.ToolTip1.ToolTipTitle = _
                e.AssociatedControl.Parent.Name
        Else
            ' For named controls the title becomes the control's Name, for example
            ' "ComboBoxWeekNumbers".
            Me.ToolTip1.ToolTipTitle = _
                e.AssociatedControl.Name
        End If

    End Sub

    '*************************************************************************************
    ';LinkLabelShowPropertyInspector_LinkClicked
    'Purpose:   Shows or hides the property grid for the dbiDate control
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyInspector.LinkClicked

        'Bring the property grid to the front
        Me.PropertyGrid1.BringToFront()

        ' The grid has the same location and size as GroupBoxOne (565,129 and 451×518). After
        ' BringToFront, showing it covers the presentation panel completely.
        If Me.PropertyGrid1.Visible Then
            Me.PropertyGrid1.Visible = False
            ' The link text always names the action the next click will take.
            Me.LinkLabelShowPropertyInspector.Text = "Show dbiDate Property Inspector"
        Else
            ' The grid edits DbiDate1 directly through SelectedObject. Changes made there are not
            ' copied back to the combo boxes, colour panels or ButtonFont.
            Me.PropertyGrid1.Visible = True
            Me.LinkLabelShowPropertyInspector.Text = "Hide dbiDate Property Inspector"
        End If

    End Sub

    '*************************************************************************************
    ';LinkLabelCTNETWebsite_LinkClicked
    'Purpose:   Click event for LinkLabel to open the browser to the products page.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked

        ' On .NET Framework, Process.Start with a web address opens it in the user's default
        ' browser.
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")

    End Sub

    '*************************************************************************************
    ';LinkLabelSendFeedBack_LinkClicked
    'Purpose:   Click event for LinkLabel to send email with pre-filled subject and
    '           pre-filled body of the form Text property.
    'Inputs:    none
    'Outputs:   none
    'Revision:  none
    '*************************************************************************************
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked

        'Setup URI Mailto string content
        Dim uriMailto As String = "mailto:support@controls-vendor.example"
        ' The subject starts the query with "?", which is why the body below is appended with "&".
        Dim uriAddSubject As String = "?subject=Feedback Submission - VB.NET 2008 Sample Application"
        ' The body is the form's caption, "dbiDate General Functionality" from the designer.
        Dim uriBody As String = "&body=" & Me.Text

        ' The combined mailto string is passed to the shell, which opens the default mail program
        ' with the address, subject and body filled in.
        System.Diagnostics.Process.Start(uriMailto & uriAddSubject & uriBody)

    End Sub


    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        System.Diagnostics.Process.Start("http://www.controls-vendor.example")

    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click

        ' Closing the form also disposes it, which runs Dispose in the designer file. That
        ' disposes the components container and ToolTip1 with it.
        Me.Close()

    End Sub

#End Region

End Class
