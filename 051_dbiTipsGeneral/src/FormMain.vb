Imports Dbi.WinControl.Tips

''' <summary>
''' A settings screen for a tooltip component: the controls in the General, Header, Body and Footer
''' groups each write one property of DbiTips1, and colour swatch panels mirror the chosen colours.
''' Choosing a control style reads its preset values back into the swatches and lists, so those
''' controls and DbiTips1 stay in step. A second component, DbiTips2, shows a tip whose body
''' UserDrawnBody paints itself. The sourceCodeDisplayed flag is shared by the click, hover and
''' leave handlers of buttonTipObject, so a clicked code image outlives the next mouse-leave. Link
''' labels and buttons open web pages, a mail client or a property grid bound to DbiTips1.
''' </summary>
Public Class FormMain

    'Handles the changing of the control style combo box.
    'Control styles preset many tips settings.
    Private Sub ComboBoxControlStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxControlStyle.SelectedIndexChanged
        ' Change the control style and background colors
        DbiTips1.ControlStyle = ComboBoxControlStyle.SelectedValue
        ' The style has just reset many DbiTips1 properties, so each is read back to refresh the
        ' editing controls; without this, the swatches and lists would show stale values.
        PanelBackColor.BackColor = DbiTips1.BackColor
        PanelBackColorTo.BackColor = DbiTips1.BackColorTo
        ' Assigning Text selects the matching list item, which can raise the fill-type handler and
        ' write the same value back to DbiTips1.
        ComboBoxFillType.Text = DbiTips1.FillType.ToString
        ComboBoxBorderStyle.Text = DbiTips1.BorderStyle.ToString
        PanelBorderColor.BackColor = DbiTips1.BorderColor
        ' Setting Checked raises CheckedChanged when the state changes, which copies the same
        ' value back into ShadowBox.
        CheckBoxShadowbox.Checked = DbiTips1.ShadowBox

        ' The foreground swatches are refreshed too, because the style also changes the body,
        ' header and footer text colours.
        PanelBodyForeColor.BackColor = DbiTips1.BodyForeColor
        PanelHeaderForeColor.BackColor = DbiTips1.HeaderForeColor
        PanelFooterForeColor.BackColor = DbiTips1.FooterForeColor
    End Sub

    ' Sets the background color for the tips control
    Private Sub ButtonBackColorSelect_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorSelect.Click
        ' set initial color for editing in the dialog to the existing color
        ColorDialog1.Color = PanelBackColor.BackColor
        ' Let the user select a new background color
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new color on the panel and dbiTips control
            PanelBackColor.BackColor = ColorDialog1.Color
            ' The panel and the component get the same colour, so the swatch stays the seed for
            ' the next dialog and matches the tip.
            DbiTips1.BackColor = ColorDialog1.Color
        End If
    End Sub

    ' Sets the background color to property of the tips control
    Private Sub ButtonBackColorToSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorToSelect.Click
        ' set initial color for editing in the dialog to the existing color
        ColorDialog1.Color = PanelBackColorTo.BackColor
        ' Let the user select a new background color
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new color on the panel and dbiTips control
            PanelBackColorTo.BackColor = ColorDialog1.Color
            ' BackColorTo is kept apart from BackColor; the fill type decides how the two are
            ' combined.
            DbiTips1.BackColorTo = ColorDialog1.Color
        End If
    End Sub

    ' Handles the changing of the Fill type combo box
    Private Sub ComboBoxFillType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFillType.SelectedIndexChanged
        ' The list's DataSource is the enum's values, so SelectedValue is the boxed enum member
        ' and is converted as it is assigned.
        DbiTips1.FillType = ComboBoxFillType.SelectedValue
    End Sub

    ' Handles the changing of the Border style combo box
    Private Sub ComboBoxBorderStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBorderStyle.SelectedIndexChanged
        ' Same pattern as the fill type: SelectedValue holds an enumBorderStyle member from the
        ' list bound in FormMain_Load.
        DbiTips1.BorderStyle = ComboBoxBorderStyle.SelectedValue
    End Sub

    ' Sets the border color for the tips control
    Private Sub ButtonBorderColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorderColorSelect.Click
        ' set initial color for editing in the dialog to the existing color
        ColorDialog1.Color = PanelBorderColor.BackColor
        ' Let the user select a new border color
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new color on the panel and dbiTips control
            PanelBorderColor.BackColor = ColorDialog1.Color
            ' Only an OK result applies the colour; a cancelled dialog leaves the panel and the
            ' border unchanged.
            DbiTips1.BorderColor = ColorDialog1.Color
        End If
    End Sub

    ' Sets the shadowbox property of the tips control
    Private Sub CheckBoxShadowbox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxShadowbox.CheckedChanged
        ' ShadowBox follows the check box directly, including when the style handler sets Checked
        ' from a preset.
        DbiTips1.ShadowBox = CheckBoxShadowbox.Checked
    End Sub
    ''' <summary>
    ''' Set when the code image is shown, so the MouseLeave that follows the click does not hide it;
    ''' that MouseLeave then clears it.
    ''' </summary>
    Public sourceCodeDisplayed As Boolean
    'Create a tip object and pass to the control with the show tips method
    Private Sub buttonTipObject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonTipObject.Click
        ' The user-drawn tip may still be open from the hover, so it is hidden first to keep it
        ' from overlapping the code image.
        DbiTips2.Hide()
        Dim tip As New dbiTipsObject()

        'Notice that the body text is nothing and the body image is actually an image representing the code used to create the tip.
        tip.BodyImage = My.Resources.dbiTipsCode75B
        ' The tip carries only an image; ImageOnly keeps body text out of the layout.
        tip.AutoPopDelay = 0
        tip.ImageOnly = True
        ' The position is taken from the form's top-left corner, so the image opens at a fixed
        ' offset inside the window wherever the form is.
        DbiTips1.Show(tip, Me.Location.X + 40, Me.Location.Y + 100)
        ' Must come after Show so the next MouseLeave sees the flag and leaves the image open.
        sourceCodeDisplayed = True
    End Sub

    ''' <summary>
    ''' The check box chooses between the two components: DbiTips2 with drawn text, or DbiTips1 with
    ''' a snapshot of the button.
    ''' </summary>
    Private Sub buttonTipObject_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonTipObject.MouseHover
        If CheckBoxUserDrawnTip.Checked Then
            Dim bodyText As String = "This is an example of using the User Drawn Body event of the control to customize the tips presentation." & vbNewLine & "Please review the project source to inspect the code used."
            Dim tip As New dbiTipsObject(bodyText)
            ' Every colour is transparent and the border and shadow are turned off, so only the
            ' text that DbiTips2_UserDrawnBody draws is visible.
            tip.BackColor = Color.Transparent
            tip.BorderColor = Color.Transparent
            tip.BorderStyle = enumBorderStyle.None
            tip.FillType = Dbi.enumFillType.Solid
            tip.ShadowBox = False
            tip.AutoPopDelay = 0
            ' No position is given here, unlike the click handler.
            DbiTips2.Show(tip)

        Else
            Dim bodyText As String = "This is an example of creating a tooltip at runtime using the DbiTips.ShowTips method in the button's MouseHover event." & vbNewLine & "Please click on this button to view the code that was required to create a custom tip including an image of the control."
            ' The 10000 passed here becomes the tip's AutoPopDelay through createControlToolTip.
            DbiTips1.Show(createControlToolTip(buttonTipObject, bodyText, 10000))
        End If
    End Sub

    Private Sub buttonTipObject_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonTipObject.MouseLeave
        ' In the normal case both components are hidden, because either one may be showing. Right
        ' after a click the flag keeps the code image open once and is then reset.
        If Not sourceCodeDisplayed Then
            DbiTips1.Hide()
            DbiTips2.Hide()
        Else
            sourceCodeDisplayed = False
        End If
    End Sub

    'Creates a dbitipsobject that contains the image of the control as well as custom body text.
    Public Function createControlToolTip(ByVal control2ToolTip As Control, ByVal toolTipText As String, ByVal ms2Display As Integer) As dbiTipsObject
        Dim thisTip = New dbiTipsObject()
        ' Create a bitmap to add to the tip.
        Dim tipImage As New Bitmap(control2ToolTip.Width, control2ToolTip.Height)
        ' Draw the control to the image
        control2ToolTip.DrawToBitmap(tipImage, New Rectangle(0, 0, control2ToolTip.Width, control2ToolTip.Height))
        ' Assign the image to the tip
        thisTip.BodyImage = tipImage
        ' Assign the tip text to the tip
        thisTip.BodyText = toolTipText
        ' Set the AutoPopDelay
        thisTip.AutoPopDelay = ms2Display
        ' False lets the body text show beside the image, unlike the image-only tip in the click
        ' handler.
        thisTip.ImageOnly = False
        'Return the dbiTipsObject back to the caller.
        Return thisTip
    End Function

    ''' <summary>
    ''' Runs for every tip DbiTips2 draws, but it only takes over the drawing while the check box is
    ''' set; otherwise the event args are left as they came.
    ''' </summary>
    Private Sub DbiTips2_UserDrawnBody(sender As Object, e As UserDrawnBodyEventArgs) Handles DbiTips2.UserDrawnBody

        If Me.CheckBoxUserDrawnTip.Checked Then
            ' PaintBody is cleared before the handler draws the body itself.
            e.PaintBody = False
            ' The rectangle is copied from e.Rect and used for both the clip and the text origin.
            Dim r As New Rectangle(e.Rect.X, e.Rect.Y, e.Rect.Width, e.Rect.Height)
            ' Clipping to the body rectangle keeps the fill and the text inside the tip's area.
            e.Graphics.Clip = New Region(r)
            ' A fill with the transparent brush leaves the clipped area unchanged.
            e.Graphics.FillRegion(Brushes.Transparent, e.Graphics.Clip)

            'This code is available as an example of customizing the font and/or drawing on the background/canvas of the tips object.
            e.Graphics.DrawString(e.ToolTips.BodyText, Me.DbiTips1.BodyFont, Brushes.Blue, r.X, r.Y)
        End If

    End Sub

#Region "FormMain Core Methods and Event Handlers"

    ''' <summary>
    ''' The DPI call runs only when testDPISetting returns 120.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If

        ' Binding the enum values lists every control style. The fill and border lists are bound
        ' after it, and their Text assignments then select Solid and Regular, so those two lists
        ' start there.
        ComboBoxControlStyle.DataSource = [Enum].GetValues(GetType(enumControlStyle))

        ComboBoxFillType.DataSource = [Enum].GetValues(GetType(Dbi.enumFillType))
        ' Setting Text selects the matching enum member and raises the handler, so FillType
        ' becomes Solid at load.
        ComboBoxFillType.Text = "Solid"

        ComboBoxBorderStyle.DataSource = [Enum].GetValues(GetType(enumBorderStyle))
        ComboBoxBorderStyle.Text = "Regular"

        ' The flag starts cleared, so the first MouseLeave over buttonTipObject hides the tips.
        sourceCodeDisplayed = False
        ' Sets ToolTip for the GroupBox
        DbiTips1.SetdbiTipsText(GroupBoxGeneral, "Define the general settings for the tooltip presentation." + vbCrLf + vbCrLf + "NOTE:  The Control Style presets many of the dbiTips properties.")
    End Sub

    Private Sub pictureBoxLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Process.Start with a web address opens it in the default browser through the shell.
        System.Diagnostics.Process.Start("https://www.vendor.example")
    End Sub

    ''' <summary>
    ''' The pieces are joined in order: address, "?subject=…", then "&amp;body=" plus the form
    ''' caption. With the designer caption the body reads "dbiTips General Demo". The result is a
    ''' mailto link handed to the shell.
    ''' </summary>
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, _
 ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
 Handles LinkLabelSendFeedBack.LinkClicked

        'this code opens the default mail client and passes parameters through a mailto link

        Dim lpszAddress As String = "mailto:support@vendor.example"
        'lpszSubject: The text which appears in the subject field
        'of the AutoFilled form.
        'NOTE : If not specified in the mailto link the Subject field will be BLANK.
        Dim lpszSubject As String = "?subject=Feedback Submission -dbiTips VB.NET 2019 Sample Application"
        'lpszBody: The text which appears in the Large text area
        'of the AutoFilled form.
        'NOTE : If not specified in the mailto link the Body text area will appear BLANK.
        Dim lpszBody As String = "&body=" + Me.Text
        'The AutoFill form request is built from the complete "mailto:" link and
        'and is nothing more than what would appear in the Address bar of a WebBrowser
        'if you actually typed in the address - this is why it actually works.
        Dim lpszAddressRequest As String = String.Concat(lpszAddress, lpszSubject, lpszBody)
        ' The shell passes the mailto link to the default mail client; the message is filled in
        ' there and not sent from here.
        System.Diagnostics.Process.Start(lpszAddressRequest)

    End Sub

    Private Sub LinkLabeldbiTipsProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
        Handles LinkLabeldbiTipsProperties.LinkClicked
        ' The grid takes up the same area as the Header, Body and Footer groups, so it is brought
        ' to the front to be seen over them.
        Me.PropertyGrid1.BringToFront()

        ' Each click flips the grid's visibility, and the link text is changed to name the next
        ' action. The grid's SelectedObject is DbiTips1, so edits there change the same component
        ' as the form's controls, but the swatches are not refreshed.
        If Me.PropertyGrid1.Visible Then
            Me.PropertyGrid1.Visible = False
            Me.LinkLabeldbiTipsProperties.Text = "Show dbiTips Property Inspector"
        Else
            Me.PropertyGrid1.Visible = True
            Me.LinkLabeldbiTipsProperties.Text = "Hide dbiTips Property Inspector"
        End If

    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
     Handles LinkLabelCTNETWebsite.LinkClicked

        ' Opens the product page in the default browser, the same page as the logo click.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    'Exits the demo program
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        ' Closing the form lets the designer Dispose release the components container.
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The logo picture links to the same product page as the website link label.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")

    End Sub


#End Region

#Region "Header Methods and Event Handlers"

    ' Handles the CheckChanged events of the header visible check box
    Private Sub CheckBoxHeaderVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxHeaderVisible.CheckedChanged
        ' HeaderVisible follows the check box, which starts checked in the designer.
        DbiTips1.HeaderVisible = CheckBoxHeaderVisible.Checked
    End Sub

    ' Handles the TextChanged event of the header text box
    Private Sub TextBoxHeaderText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHeaderText.TextChanged
        ' TextChanged fires on every keystroke, so the header text changes as the user types.
        DbiTips1.HeaderText = TextBoxHeaderText.Text
    End Sub

    ' Handles the Click event of the header foreground color button
    Private Sub ButtonHeaderForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHeaderForeColorSelect.Click
        ' set initial color for editing in the dialog to the existing color
        ColorDialog1.Color = PanelHeaderForeColor.BackColor
        ' Let the user select a new fore color
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new color on the panel and dbiTips control
            PanelHeaderForeColor.BackColor = ColorDialog1.Color
            ' The swatch keeps the chosen colour so the dialog opens on it the next time.
            DbiTips1.HeaderForeColor = ColorDialog1.Color
        End If
    End Sub

    ' Handles the Click events of the header font button
    Private Sub ButtonHeaderFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHeaderFont.Click
        ' set initial font for editing in the dialog to the existing font
        FontDialog1.Font = DbiTips1.HeaderFont
        ' Let the user select a new font
        If (FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new font on the dbiTips control
            DbiTips1.HeaderFont = FontDialog1.Font
        End If
    End Sub

    ' Handles the CheckedChanged event of the header image radio buttons
    Private Sub RadioButtonImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButtonImage7.CheckedChanged, RadioButtonImage6.CheckedChanged, RadioButtonImage5.CheckedChanged, _
        RadioButtonImageNone.CheckedChanged, RadioButtonImage4.CheckedChanged, RadioButtonImage3.CheckedChanged, _
        RadioButtonImage2.CheckedChanged, RadioButtonImage1.CheckedChanged, RadioButtonImage0.CheckedChanged
        ' One handler serves all nine header radio buttons. A change of choice raises
        ' CheckedChanged on both the old and the new button, so only the newly checked one is
        ' acted on.
        Dim radioButtonCheckChanged As RadioButton = CType(sender, RadioButton)
        If (radioButtonCheckChanged.Checked = True) Then
            ' The image is the one the button shows from ImageList1 through its ImageIndex. The
            ' "No Image" button has none, so the header image is cleared.
            DbiTips1.HeaderImage = radioButtonCheckChanged.Image
        End If
    End Sub

#End Region

#Region "Footer Methods and Event Handlers"

    ' Handles the CheckChanged events of the footer visible check box
    Private Sub CheckBoxFooterVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxFooterVisible.CheckedChanged
        ' Same as the header check box, but for the footer area.
        DbiTips1.FooterVisible = CheckBoxFooterVisible.Checked
    End Sub

    ' Handles the TextChanged event of the footer text box
    Private Sub TextBoxFooterText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFooterText.TextChanged
        ' Updates on every keystroke, like the header text.
        DbiTips1.FooterText = TextBoxFooterText.Text
    End Sub

    ' Handles the Click event of the footer foreground color button
    Private Sub ButtonFooterForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFooterForeColorSelect.Click
        ' set initial color for editing in the dialog to the existing color
        ColorDialog1.Color = PanelFooterForeColor.BackColor
        ' Let the user select a new fore color
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new color on the panel and dbiTips control
            PanelFooterForeColor.BackColor = ColorDialog1.Color
            ' The swatch and FooterForeColor are set together so they stay in step.
            DbiTips1.FooterForeColor = ColorDialog1.Color
        End If
    End Sub

    ' Handles the Click events of the footer font button
    Private Sub ButtonFooterFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFooterFont.Click
        ' set initial font for editing in the dialog to the existing font
        FontDialog1.Font = DbiTips1.FooterFont
        ' Let the user select a new font
        If (FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new font on the dbiTips control
            DbiTips1.FooterFont = FontDialog1.Font
        End If
    End Sub

    ' Handles the CheckedChanged event of the footer image radio buttons
    Private Sub RadioButtonFImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButtonFImage7.CheckedChanged, RadioButtonFImage6.CheckedChanged, RadioButtonFImage5.CheckedChanged, _
        RadioButtonFImageNone.CheckedChanged, RadioButtonFImage4.CheckedChanged, RadioButtonFImage3.CheckedChanged, _
        RadioButtonFImage2.CheckedChanged, RadioButtonFImage0.CheckedChanged, RadioButtonFImage8.CheckedChanged
        ' Same filter as the header handler: only the button that is now checked sets the footer
        ' image, taken from the image it shows.
        Dim radioButtonCheckChanged As RadioButton = CType(sender, RadioButton)
        If (radioButtonCheckChanged.Checked = True) Then
            DbiTips1.FooterImage = radioButtonCheckChanged.Image
        End If
    End Sub

#End Region

#Region "Body Methods and Event Handlers"

    ' Handles the Click event of the body foreground color button
    Private Sub ButtonBodyForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBodyForeColorSelect.Click
        ' set initial color for editing in the dialog to the existing color
        ColorDialog1.Color = PanelBodyForeColor.BackColor
        ' Let the user select a new fore color
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new color on the panel and dbiTips control
            PanelBodyForeColor.BackColor = ColorDialog1.Color
            ' The body colour applies to DbiTips1 only; the user-drawn tip paints its text in a
            ' fixed blue.
            DbiTips1.BodyForeColor = ColorDialog1.Color
        End If
    End Sub

    ' Handles the Click events of the body font button
    Private Sub ButtonBodyFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBodyFont.Click
        ' set initial font for editing in the dialog to the existing font
        FontDialog1.Font = DbiTips1.BodyFont
        ' Let the user select a new font
        If (FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Set the new font on the dbiTips control
            DbiTips1.BodyFont = FontDialog1.Font
        End If
    End Sub

#End Region


    Private Sub btnFeatures_Click(sender As Object, e As EventArgs) Handles btnFeatures.Click
        ' Opens the component's page in the default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ComponentPage_dbiTips.aspx")

    End Sub


End Class
