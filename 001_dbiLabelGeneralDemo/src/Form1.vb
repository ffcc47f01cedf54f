Imports Dbi
Imports Dbi.WinControl.Label

''' <summary>
''' Code half of the demo window; the controls are WithEvents fields declared in the designer half,
''' and every handler here is wired by its Handles clause, so renaming a control in the designer
''' breaks the matching clause. Everything on the first tab drives DbiLabelStandard, while
''' DbiLabelMasking is driven only by cboMasking and DbiLabelProperty only by the property grid.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Default hint text for lblDesc, restored by every MouseLeave handler and by switching back to
    ''' the first tab; it stays unset until Form1_Load runs.
    ''' </summary>
    Private strDescriptionInstructions As String

    ''' <summary>
    ''' Runs once before the form is shown, so the hint string is ready before any hover event can
    ''' read it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strDescriptionInstructions = "Place mouse over border, label or text option item to see a description of the property ... "
        ' Sets the baseline styling; its combo index changes also raise the fill and border
        ' handlers below.
        LabelRefresh()
        ' Raises cboMasking_SelectedIndexChanged, which loads the image with Color.Empty as mask,
        ' the "UnMasked Image" entry. lblDesc keeps its designer text "Description" until a tab
        ' change or a hover replaces it.
        cboMasking.SelectedIndex = 2
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ComponentPage_dbiLabel.aspx")
    End Sub
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub CheckBoxShadowText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxShadowText.CheckedChanged
        ' Only the shadow on/off state is applied here; the shadow colour comes from
        ' ButtonShadowColour.
        DbiLabelStandard.ShadowText = CheckBoxShadowText.Checked
    End Sub

    ''' <summary>
    ''' ColorDialogLabel is shared by all five colour pickers, so each handler seeds it with the
    ''' current value first; otherwise the dialog would open on whichever colour was picked last.
    ''' </summary>
    Private Sub ButtonShadowColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShadowColour.Click
        ColorDialogLabel.Color = DbiLabelStandard.ShadowColor
        Dim strReturn As DialogResult
        strReturn = ColorDialogLabel.ShowDialog()
        ' Cancel leaves both the label and its swatch unchanged.
        If strReturn = Windows.Forms.DialogResult.OK Then
            DbiLabelStandard.ShadowColor = ColorDialogLabel.Color
            ' The swatch reads the colour back from the label rather than from the dialog, so it
            ' shows what the label actually holds.
            LabelShadowTextColor.BackColor = DbiLabelStandard.ShadowColor
        End If
    End Sub

    ''' <summary>
    ''' Same seed, show, apply-on-OK pattern as the shadow picker, applied to the text outline
    ''' colour.
    ''' </summary>
    Private Sub ButtonOutlineColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutlineColour.Click
        ColorDialogLabel.Color = DbiLabelStandard.OutlineColor
        Dim strReturn As DialogResult
        strReturn = ColorDialogLabel.ShowDialog()
        If strReturn = Windows.Forms.DialogResult.OK Then
            DbiLabelStandard.OutlineColor = ColorDialogLabel.Color
            LabelOutlineTextColor.BackColor = DbiLabelStandard.OutlineColor
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the border colour; the swatch LabelBorder_Color mirrors the result.
    ''' </summary>
    Private Sub ButtonLabelBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLabelBorderColor.Click
        ColorDialogLabel.Color = DbiLabelStandard.BorderColor
        Dim strReturn As DialogResult
        strReturn = ColorDialogLabel.ShowDialog()
        If strReturn = Windows.Forms.DialogResult.OK Then
            DbiLabelStandard.BorderColor = ColorDialogLabel.Color
            LabelBorder_Color.BackColor = DbiLabelStandard.BorderColor
        End If
    End Sub

    Private Sub cboBorderType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBorderType.SelectedIndexChanged
        ' Indexes must follow the item order in the designer's combo list: "Default" is 0 and
        ' "Round Edge" is 7. An index of -1 or one past 7 matches no case and leaves the border
        ' unchanged.
        Select Case cboBorderType.SelectedIndex
            Case 0
                DbiLabelStandard.BorderType = enumBorderType.BorderDefault
            Case 1
                DbiLabelStandard.BorderType = enumBorderType.BorderNone
            Case 2
                DbiLabelStandard.BorderType = enumBorderType.BorderRegular
            Case 3
                DbiLabelStandard.BorderType = enumBorderType.BorderRaised
            Case 4
                DbiLabelStandard.BorderType = enumBorderType.BorderLowered
            Case 5
                DbiLabelStandard.BorderType = enumBorderType.BorderRaisedThin
            Case 6
                DbiLabelStandard.BorderType = enumBorderType.BorderLoweredThin
            Case 7
                DbiLabelStandard.BorderType = enumBorderType.BorderRoundedEdge
        End Select
    End Sub

    Private Sub cboFillType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFillType.SelectedIndexChanged
        ' Indexes follow the 15 items of the designer's fill list, 0 "Solid" through 14
        ' "StarBurst". For example, LabelRefresh selects 1, which gives FillHorizontal. Any other
        ' index leaves FillType unchanged.
        Select Case cboFillType.SelectedIndex
            Case 0
                DbiLabelStandard.FillType = enumFillType.FillSolid
            Case 1
                DbiLabelStandard.FillType = enumFillType.FillHorizontal
            Case 2
                DbiLabelStandard.FillType = enumFillType.FillVertical
            Case 3
                DbiLabelStandard.FillType = enumFillType.FillDiagonal
            Case 4
                DbiLabelStandard.FillType = enumFillType.FillReverseDiagonal
            Case 5
                DbiLabelStandard.FillType = enumFillType.FillHorizontalBump
            Case 6
                DbiLabelStandard.FillType = enumFillType.FillVerticalBump
            Case 7
                DbiLabelStandard.FillType = enumFillType.FillDiamond
            Case 8
                DbiLabelStandard.FillType = enumFillType.FillPyramid
            Case 9
                DbiLabelStandard.FillType = enumFillType.FillCircle
            Case 10
                DbiLabelStandard.FillType = enumFillType.FillEllipse
            Case 11
                DbiLabelStandard.FillType = enumFillType.FillHorizontalEdge
            Case 12
                DbiLabelStandard.FillType = enumFillType.FillVerticalEdge
            Case 13
                DbiLabelStandard.FillType = enumFillType.FillVerticalEdge2
            Case 14
                DbiLabelStandard.FillType = enumFillType.FillStarBurst
        End Select
    End Sub

    ''' <summary>
    ''' Besides applying the colour, this picker resets the Transparent check box.
    ''' </summary>
    Private Sub ButtonLabelBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLabelBackColor.Click
        ColorDialogLabel.Color = DbiLabelStandard.BackColor
        Dim strReturn As DialogResult
        strReturn = ColorDialogLabel.ShowDialog()
        If strReturn = Windows.Forms.DialogResult.OK Then
            DbiLabelStandard.BackColor = ColorDialogLabel.Color
            LabelBackColor.BackColor = DbiLabelStandard.BackColor
            ' Unchecking raises CheckBoxBCTransparent_CheckedChanged, which does nothing when
            ' unchecked. Re-enabling is needed because checking the box disables it, so a picked
            ' colour is the only way back from transparent besides LabelRefresh.
            CheckBoxBCTransparent.Checked = False
            CheckBoxBCTransparent.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the back colour picker for BackColorTo, with its own swatch and Transparent box.
    ''' </summary>
    Private Sub ButtonLabelGradTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLabelGradTo.Click
        ColorDialogLabel.Color = DbiLabelStandard.BackColorTo
        Dim strReturn As DialogResult
        strReturn = ColorDialogLabel.ShowDialog()
        If strReturn = Windows.Forms.DialogResult.OK Then
            DbiLabelStandard.BackColorTo = ColorDialogLabel.Color
            LabelColorTo.BackColor = DbiLabelStandard.BackColorTo
            CheckBoxGCTTransparent.Checked = False
            CheckBoxGCTTransparent.Enabled = True
        End If
    End Sub

    Private Sub CheckBoxBCTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBCTransparent.CheckedChanged
        ' All three colon-joined statements belong to the single-line If, so they run only when
        ' the box becomes checked. Disabling the box means the user cannot uncheck it; the earlier
        ' colour is not kept anywhere.
        If CheckBoxBCTransparent.Checked Then DbiLabelStandard.BackColor = Color.Transparent : LabelBackColor.BackColor = Color.Transparent : CheckBoxBCTransparent.Enabled = False
    End Sub

    Private Sub CheckBoxGCTTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGCTTransparent.CheckedChanged
        ' Same as the back colour version: it applies only on checking and disables the box until
        ' a colour is picked or the label is refreshed.
        If CheckBoxGCTTransparent.Checked Then DbiLabelStandard.BackColorTo = Color.Transparent : LabelColorTo.BackColor = Color.Transparent : CheckBoxGCTTransparent.Enabled = False
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Fires only when the tab actually changes. Indexes match the designer's tab order:
        ' styles, image masking, property grid. Any other index blanks the text.
        Select Case TabControl1.SelectedIndex
            Case 0
                lblDesc.Text = strDescriptionInstructions
            Case 1
                lblDesc.Text = "You can mask the colors of an image in your label to have it appear either embedded in the label or to allow another color to come through and emphaize a specific part of the image."
            Case 2
                lblDesc.Text = "dbiLabel is written in Visual Studio (C#) to ensure tight integration with and adherence to the specifications of the Visual Studio development platform.  Change property values in runtime to view the effects of manipulating the control on its presentation."
            Case Else
                lblDesc.Text = ""

        End Select

    End Sub

    ''' <summary>
    ''' The MouseEnter and MouseLeave pairs below share lblDesc with the tab handler. Leaving always
    ''' restores the first-tab hint, which fits because all hovered controls sit on that tab.
    ''' </summary>
    Private Sub LabelFillType_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFillType.MouseEnter
        lblDesc.Text = "FillType: Determines the background pattern of the control. NOTE: A fill type value other than Solid is a gradient fill using the BackColorFrom and BackColorTo values."
    End Sub

    Private Sub LabelFillType_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFillType.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    Private Sub LabelBack_Color_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBack_Color.MouseEnter
        lblDesc.Text = "BackColor: Determines the color used for the background of the control."
    End Sub

    Private Sub LabelBack_Color_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBack_Color.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    Private Sub LabelGradientColor_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGradientColor.MouseEnter
        lblDesc.Text = "BackColorTo: Determines the secondary color of the background of the control.  NOTE: This value is not used if the FillType is set to Solid."
    End Sub

    Private Sub LabelGradientColor_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGradientColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    Private Sub CheckBoxShadowText_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxShadowText.MouseEnter
        lblDesc.Text = "Shadow Text: Adds a shadow to the label's text, you can modify the color of the shadow as well as the offset of the X and Y axis'."
    End Sub

    Private Sub CheckBoxShadowText_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxShadowText.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    Private Sub LabelOutlineText_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelOutlineText.MouseEnter
        lblDesc.Text = "Outline Text: Adds an outline to the label's text, you can modify the color of the outline as well as the width of the outline."
    End Sub

    Private Sub LabelOutlineText_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelOutlineText.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    Private Sub LabelBorderType_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBorderType.MouseEnter
        lblDesc.Text = "BorderType: Determines the border to place around the control.  NOTE: Only flat borders may be colored independently."
    End Sub

    Private Sub LabelBorderType_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBorderType.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    Private Sub LabelBorderColor_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBorderColor.MouseEnter
        lblDesc.Text = "BorderColor: Determines the border color of the control.  NOTE: The border color is only valid for BorderOver and BorderDown when the border type is set to a value that is not flat."
    End Sub

    Private Sub LabelBorderColor_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBorderColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions

    End Sub

    ''' <summary>
    ''' Restores DbiLabelStandard and all first-tab swatches and check boxes to one baseline, from
    ''' both Form1_Load and btnLabelRefresh. It is declared without a return type, so it returns
    ''' Object; both callers ignore the True.
    ''' </summary>
    Private Function LabelRefresh()
        ' Set directly because setting cboBorderType.SelectedIndex to 7 later raises no event when
        ' 7 is already selected.
        DbiLabelStandard.BorderType = enumBorderType.BorderRoundedEdge
        DbiLabelStandard.BorderColor = Color.Transparent
        ' Each swatch is updated after its label property so it mirrors the value the label
        ' stores.
        LabelBorder_Color.BackColor = DbiLabelStandard.BorderColor
        DbiLabelStandard.ShadowColor = Color.Transparent
        LabelShadowTextColor.BackColor = DbiLabelStandard.ShadowColor
        ' Raises CheckBoxShadowText_CheckedChanged only if the box was checked, which then turns
        ' ShadowText off. On load the box starts unchecked, so no event fires.
        CheckBoxShadowText.Checked = False
        DbiLabelStandard.OutlineColor = Color.Transparent
        DbiLabelStandard.OutlineSize = 31
        LabelOutlineTextColor.BackColor = DbiLabelStandard.OutlineColor
        DbiLabelStandard.BackColor = Color.White
        DbiLabelStandard.BackColorTo = Color.Cyan

        ' FillType is not set directly here; it relies on the handler. That holds because the
        ' combo index always matches the last fill this form applied, so an unchanged index means
        ' the fill is already horizontal.
        cboFillType.SelectedIndex = 1
        cboBorderType.SelectedIndex = 7
        LabelBackColor.BackColor = DbiLabelStandard.BackColor
        ' Unchecking raises the check-box handler, which ignores the unchecked state. The next
        ' line re-enables the box, restoring the rule that it is enabled exactly when it is
        ' unchecked.
        CheckBoxBCTransparent.Checked = False
        CheckBoxBCTransparent.Enabled = True
        LabelColorTo.BackColor = DbiLabelStandard.BackColorTo
        CheckBoxGCTTransparent.Checked = False
        CheckBoxGCTTransparent.Enabled = True
        Return True
    End Function

    Private Sub cboMasking_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMasking.SelectedIndexChanged
        ' Every case reloads the same resource image; only MaskColor differs. Indexes follow the
        ' designer list: "Masked Blue", "Masked Black", "UnMasked Image". The list is
        ' DropDownList, so no typed text can produce another index.
        Select Case cboMasking.SelectedIndex
            Case 0
                DbiLabelMasking.Image = My.Resources.Click_Hi
                DbiLabelMasking.MaskColor = Color.Blue
            Case 1
                DbiLabelMasking.Image = My.Resources.Click_Hi
                DbiLabelMasking.MaskColor = Color.Black
            Case 2
                DbiLabelMasking.Image = My.Resources.Click_Hi
                ' Color.Empty is used for the "UnMasked Image" entry.
                DbiLabelMasking.MaskColor = Color.Empty

        End Select


    End Sub

    Private Sub btnLabelRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLabelRefresh.Click
        ' Resets only the first tab; DbiLabelMasking and the property grid's DbiLabelProperty keep
        ' their current settings.
        LabelRefresh()

    End Sub
End Class
