''' <summary>
''' Partial class whose other half builds the controls. DbiButtonStandard is the live preview and
''' the single source of truth: the constructor copies its current values into the combo boxes and
''' colour swatches, each option handler writes one choice back onto it, and the MouseEnter and
''' MouseLeave handlers swap the text shown in lblDesc. The swatch labels and the Transparent check
''' boxes are kept in step with the button by hand, so any new colour option needs the same three
''' pieces: a picker, a swatch and a check box.
''' </summary>
Public Class ucDefiningStyles
    ''' <summary>
    ''' Text that lblDesc goes back to whenever the pointer leaves a described label or check box;
    ''' every MouseLeave handler reads it.
    ''' </summary>
    Dim strDescriptionInstructions As String
    Private _myHost As Form1
    ''' <summary>
    ''' InitializeComponent must run first, because every line after it reads or writes controls
    ''' that it creates.
    ''' </summary>
    Public Sub New(ByVal myHostForm As Form1)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _myHost = myHostForm

        ' Each combo box position is taken straight from the button's enum value, so this depends
        ' on the enum's underlying value equalling the item's position in the list. Moving the
        ' index off its starting -1 raises SelectedIndexChanged, and the handler writes the value
        ' back. For direction it also resets ArrowOffset, for example to (100, 0) for Right.
        cboArrowDirection.SelectedIndex = DbiButtonStandard.ArrowDirection
        cboArrowType.SelectedIndex = DbiButtonStandard.ArrowType
        cboFillType.SelectedIndex = DbiButtonStandard.BackFillType
        ' Setting the display style runs its handler, which enables the border combos or resets
        ' and disables them, depending on whether the index is 0.
        cboFlatStyle.SelectedIndex = DbiButtonStandard.FlatStyle
        ' Overrides the fill-type sync just above, so the panel always starts on the first item,
        ' Solid. If this changes the index, the handler sets BackFillType to dbiSolid.
        cboFillType.SelectedIndex = 0
        ' The over-gradient picker starts disabled; only the Standard branch of the display-style
        ' handler turns it back on.
        ButtonOverGradFrom.Enabled = False
        LabelBackColor.BackColor = DbiButtonStandard.BackColor
        ' A colour counts as transparent when its Name is "Transparent", which is true for the
        ' Color.Transparent values set on the button. Ticking the box raises CheckedChanged, and
        ' that handler applies Transparent to the button and the swatch again.
        CheckBoxBCTransparent.Checked = (DbiButtonStandard.BackColor.Name = "Transparent")
        ' The Transparent boxes work one way only: ticking applies Transparent, and the box stays
        ' disabled until a colour is picked for that property, which unticks it and enables it
        ' again.
        CheckBoxBCTransparent.Enabled = False
        LabelColorFrom.BackColor = DbiButtonStandard.BackColorFrom
        CheckBoxGCFTransparent.Checked = (DbiButtonStandard.BackColorFrom.Name = "Transparent")
        CheckBoxGCFTransparent.Enabled = False
        LabelColorTo.BackColor = DbiButtonStandard.BackColorTo
        CheckBoxGCTTransparent.Checked = (DbiButtonStandard.BackColorTo.Name = "Transparent")
        CheckBoxGCTTransparent.Enabled = False
        LabelOverFrom.BackColor = DbiButtonStandard.BackColorOver
        CheckBoxGCOTransparent.Checked = (DbiButtonStandard.BackColorOver.Name = "Transparent")
        CheckBoxGCOTransparent.Enabled = False
        LabelFore.BackColor = DbiButtonStandard.ForeColor
        ' The fore and border colours have swatches but no Transparent box, so only the swatch is
        ' synced.
        LabelBorder_Color.BackColor = DbiButtonStandard.BorderColor
    End Sub


    ''' <summary>
    ''' The case numbers follow the item order Default, None, Regular, Raised, Lowered, Raised Thin,
    ''' Lowered Thin, Round Edge, so reordering the items changes the mapping. Typed text that
    ''' matches no item gives index -1, which matches no case and leaves the border unchanged.
    ''' </summary>
    Private Sub cboBorderType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBorderType.SelectedIndexChanged

        Select Case cboBorderType.SelectedIndex
            Case 0 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiDefault
            Case 1 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiNone
            Case 2 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiRegular
            Case 3 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiRaised
            Case 4 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiLowered
            Case 5 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiRaisedThin
            Case 6 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiLoweredThin
            Case 7 : DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiRoundEdge
        End Select

    End Sub

   
    ''' <summary>
    ''' Unticking passes False, which turns toggle mode off again.
    ''' </summary>
    Private Sub chkToggle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkToggle.CheckedChanged

        DbiButtonStandard.Toggle = chkToggle.Checked

    End Sub

   
    ''' <summary>
    ''' Index 0 is Standard. Any other index, including -1 from text typed into the combo, takes the
    ''' Modern branch.
    ''' </summary>
    Private Sub cboFlatStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFlatStyle.SelectedIndexChanged

        If cboFlatStyle.SelectedIndex = 0 Then
            DbiButtonStandard.FlatStyle = Dbi.WinControl.Button.enumFlatStyle.Standard
            cboBorderType.Enabled = True
            cboBorderDown.Enabled = True
            cboBorderOver.Enabled = True
            ButtonOverGradFrom.Enabled = True
            LabelBorderDisable.Visible = False
        Else
            DbiButtonStandard.FlatStyle = Dbi.WinControl.Button.enumFlatStyle.Modern
            ' The three border combos are set to the last item, Round Edge (index 7, mapped to
            ' dbiRoundEdge), before they are disabled, so the locked combos show Round Edge while
            ' Modern is active.
            cboBorderType.Text = "Round Edge"
            cboBorderDown.Text = "Round Edge"
            cboBorderOver.Text = "Round Edge"
            cboBorderType.Enabled = False
            cboBorderDown.Enabled = False
            cboBorderOver.Enabled = False
            ' The over-gradient picker is disabled under Modern, so BackColorOver keeps whatever
            ' value it had.
            ButtonOverGradFrom.Enabled = False
            LabelBorderDisable.Visible = True
        End If

    End Sub

    
    ''' <summary>
    ''' Each direction also moves the arrow through ArrowOffset: vertical arrows shift by 20 along Y
    ''' and horizontal arrows by 100 along X, with the sign matching the direction. For example,
    ''' Left gives (-100, 0). The designer's starting pair, Right with (100, 0), matches case 3.
    ''' </summary>
    Private Sub cboArrowDirection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboArrowDirection.SelectedIndexChanged

        Select Case cboArrowDirection.SelectedIndex
            Case 0 : DbiButtonStandard.ArrowDirection = Dbi.enumArrowDirection.dbiUp : DbiButtonStandard.ArrowOffset = New Point(0, -20)
            Case 1 : DbiButtonStandard.ArrowDirection = Dbi.enumArrowDirection.dbiDown : DbiButtonStandard.ArrowOffset = New Point(0, 20)
            Case 2 : DbiButtonStandard.ArrowDirection = Dbi.enumArrowDirection.dbiLeft : DbiButtonStandard.ArrowOffset = New Point(-100, 0)
            Case 3 : DbiButtonStandard.ArrowDirection = Dbi.enumArrowDirection.dbiRight : DbiButtonStandard.ArrowOffset = New Point(100, 0)
        End Select

    End Sub

    
    ''' <summary>
    ''' Choosing None disables the direction combo but does not clear its value, so the last
    ''' direction comes back when an arrow type is chosen again.
    ''' </summary>
    Private Sub cboArrowType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboArrowType.SelectedIndexChanged

        Select Case cboArrowType.SelectedIndex
            Case 0 : DbiButtonStandard.ArrowType = Dbi.enumArrowType.dbiNone : cboArrowDirection.Enabled = False
            Case 1 : DbiButtonStandard.ArrowType = Dbi.enumArrowType.dbiSolidArrow : cboArrowDirection.Enabled = True
            Case 2 : DbiButtonStandard.ArrowType = Dbi.enumArrowType.dbiLineTypeOne : cboArrowDirection.Enabled = True
            Case 3 : DbiButtonStandard.ArrowType = Dbi.enumArrowType.dbiLineTypeTwo : cboArrowDirection.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' The cases follow the order of the thirteen items in the combo box, from Solid at 0 to
    ''' Vertical Edge at 12. An unmatched index (-1) leaves the fill unchanged.
    ''' </summary>
    Private Sub cboFillType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFillType.SelectedIndexChanged


        Select Case cboFillType.SelectedIndex
            Case 0 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiSolid
            Case 1 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiHorizontal
            Case 2 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiVertical
            Case 3 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiDiagonal
            Case 4 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiReverseDiagonal
            Case 5 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiHorizontalBump
            Case 6 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiVerticalBump
            Case 7 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiDiamond
            Case 8 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiPyramid
            Case 9 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiCircle
            Case 10 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiEllipse
            Case 11 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiHorizontalEdge
            Case 12 : DbiButtonStandard.BackFillType = Dbi.enumFillType.dbiVerticalEdge
        End Select

    End Sub

   
    ''' <summary>
    ''' One ColorDialog is shared by every picker. It is preset to the property being edited, so it
    ''' opens on that colour, and Cancel changes nothing.
    ''' </summary>
    Private Sub ButtonGradFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGradFrom.Click

        ColorDialogGradColor.Color = DbiButtonStandard.BackColorFrom

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog


        ' Picking a start colour also clears the plain BackColor to Transparent and ticks its box.
        ' Ticking runs that box's handler, which disables the box.
        If drReturn = Windows.Forms.DialogResult.OK Then
            DbiButtonStandard.BackColor = Color.Transparent
            LabelBackColor.BackColor = Color.Transparent
            CheckBoxBCTransparent.Checked = True
            DbiButtonStandard.BackColorFrom = ColorDialogGradColor.Color
            LabelColorFrom.BackColor = DbiButtonStandard.BackColorFrom
            ' The button colour is set before the box is unticked. The CheckedChanged handler acts
            ' only when the box is ticked, so unticking leaves the new colour in place. Enabling
            ' the box afterwards lets the user return to Transparent.
            CheckBoxGCFTransparent.Checked = False
            CheckBoxGCFTransparent.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the start-colour picker, but it leaves BackColor alone.
    ''' </summary>
    Private Sub ButtonGradTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGradTo.Click

        ColorDialogGradColor.Color = DbiButtonStandard.BackColorTo

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog

        If drReturn = Windows.Forms.DialogResult.OK Then
            DbiButtonStandard.BackColorTo = ColorDialogGradColor.Color
            LabelColorTo.BackColor = DbiButtonStandard.BackColorTo
            CheckBoxGCTTransparent.Checked = False
            CheckBoxGCTTransparent.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Reachable only under the Standard display style, because the picker is disabled otherwise.
    ''' </summary>
    Private Sub ButtonOverGradFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOverGradFrom.Click

        ColorDialogGradColor.Color = DbiButtonStandard.BackColorOver

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog

        If drReturn = Windows.Forms.DialogResult.OK Then
            DbiButtonStandard.BackColorOver = ColorDialogGradColor.Color
            LabelOverFrom.BackColor = DbiButtonStandard.BackColorOver
            CheckBoxGCOTransparent.Checked = False
            CheckBoxGCOTransparent.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fore colour has no Transparent option, so only the button and its swatch change.
    ''' </summary>
    Private Sub ButtonForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonForeColor.Click

        ColorDialogGradColor.Color = DbiButtonStandard.ForeColor

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog

        If drReturn = Windows.Forms.DialogResult.OK Then

            DbiButtonStandard.ForeColor = ColorDialogGradColor.Color
            LabelFore.BackColor = DbiButtonStandard.ForeColor

        End If

    End Sub

    ''' <summary>
    ''' The Down colour box starts unticked and enabled. Unlike the other four boxes, the
    ''' constructor does not sync or disable it, so it stays enabled until it is first ticked.
    ''' </summary>
    Private Sub ButtonDownGradFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownGradFrom.Click

        ColorDialogGradColor.Color = DbiButtonStandard.BackColorDown

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog

        If drReturn = Windows.Forms.DialogResult.OK Then

            DbiButtonStandard.BackColorDown = ColorDialogGradColor.Color
            LabelDownFrom.BackColor = DbiButtonStandard.BackColorDown
            CheckBoxGCDTransparent.Checked = False
            CheckBoxGCDTransparent.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' A picked back colour unticks and enables its box, undoing both the constructor's state and
    ''' the transparency forced by the gradient start picker.
    ''' </summary>
    Private Sub ButtonBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColor.Click


        ColorDialogGradColor.Color = DbiButtonStandard.BackColor

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog

        If drReturn = Windows.Forms.DialogResult.OK Then
            DbiButtonStandard.BackColor = ColorDialogGradColor.Color
            LabelBackColor.BackColor = DbiButtonStandard.BackColor
            CheckBoxBCTransparent.Checked = False
            CheckBoxBCTransparent.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Border colour has no Transparent box; only the button and the LabelBorder_Color swatch
    ''' change.
    ''' </summary>
    Private Sub ButtonBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorderColor.Click

        ColorDialogGradColor.Color = DbiButtonStandard.BorderColor

        Dim drReturn As DialogResult = ColorDialogGradColor.ShowDialog

        If drReturn = Windows.Forms.DialogResult.OK Then
            DbiButtonStandard.BorderColor = ColorDialogGradColor.Color
            LabelBorder_Color.BackColor = DbiButtonStandard.BorderColor
        End If


    End Sub

    ''' <summary>
    ''' Uses the same index-to-enum mapping as the border type handler; the case numbers must stay
    ''' in line with this combo's item list.
    ''' </summary>
    Private Sub cboBorderDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBorderDown.SelectedIndexChanged

        Select Case cboBorderDown.SelectedIndex
            Case 0 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiDefault
            Case 1 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiNone
            Case 2 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiRegular
            Case 3 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiRaised
            Case 4 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiLowered
            Case 5 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiRaisedThin
            Case 6 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiLoweredThin
            Case 7 : DbiButtonStandard.BorderDown = Dbi.enumBorderType.dbiRoundEdge
        End Select

    End Sub

    ''' <summary>
    ''' Same mapping again, applied to BorderOver.
    ''' </summary>
    Private Sub cboBorderOver_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBorderOver.SelectedIndexChanged

        Select Case cboBorderOver.SelectedIndex
            Case 0 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiDefault
            Case 1 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiNone
            Case 2 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiRegular
            Case 3 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiRaised
            Case 4 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiLowered
            Case 5 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiRaisedThin
            Case 6 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiLoweredThin
            Case 7 : DbiButtonStandard.BorderOver = Dbi.enumBorderType.dbiRoundEdge
        End Select

    End Sub

    ''' <summary>
    ''' Only ticking does anything. Disabling the box stops the user unticking it, so it is unticked
    ''' only in code, when a colour is picked.
    ''' </summary>
    Private Sub CheckBoxBCTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBCTransparent.CheckedChanged

        If CheckBoxBCTransparent.Checked = True Then

            DbiButtonStandard.BackColor = Color.Transparent
            LabelBackColor.BackColor = Color.Transparent
            CheckBoxBCTransparent.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Transparent start colour for the gradient, which the description text says is used only for
    ''' non-Solid fill types.
    ''' </summary>
    Private Sub CheckBoxGCFTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGCFTransparent.CheckedChanged

        If CheckBoxGCFTransparent.Checked = True Then

            DbiButtonStandard.BackColorFrom = Color.Transparent
            LabelColorFrom.BackColor = Color.Transparent
            CheckBoxGCFTransparent.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Handles the gradient end colour the same way: ticking applies Transparent and locks the box
    ''' until a new colour is picked.
    ''' </summary>
    Private Sub CheckBoxGCTTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGCTTransparent.CheckedChanged

        If CheckBoxGCTTransparent.Checked = True Then

            DbiButtonStandard.BackColorTo = Color.Transparent
            LabelColorTo.BackColor = Color.Transparent
            CheckBoxGCTTransparent.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Applies a transparent mouse-over colour the same way; the picker that unlocks this box is
    ''' available only under Standard.
    ''' </summary>
    Private Sub CheckBoxGCOTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGCOTransparent.CheckedChanged

        If CheckBoxGCOTransparent.Checked = True Then

            DbiButtonStandard.BackColorOver = Color.Transparent
            LabelOverFrom.BackColor = Color.Transparent
            CheckBoxGCOTransparent.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Applies a transparent Down colour the same way: tick, apply Transparent, and lock until a
    ''' colour is picked.
    ''' </summary>
    Private Sub CheckBoxGCDTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGCDTransparent.CheckedChanged

        If CheckBoxGCDTransparent.Checked = True Then

            DbiButtonStandard.BackColorDown = Color.Transparent
            LabelDownFrom.BackColor = Color.Transparent
            CheckBoxGCDTransparent.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Each described control has a MouseEnter and MouseLeave pair. Enter shows that option's
    ''' description in lblDesc, and Leave puts back the shared instruction text, so a new option
    ''' needs both handlers.
    ''' </summary>
    Private Sub chkToggle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkToggle.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub
    Private Sub chkToggle_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkToggle.MouseEnter
        lblDesc.Text = "Toggle: Sets the state of the button to act as a toggle button or a standard button."
    End Sub
    ''' <summary>
    ''' The label is the hover target, not the combo box, so hovering the combo itself leaves
    ''' lblDesc unchanged.
    ''' </summary>
    Private Sub LabelBorderType_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderType.MouseEnter
        lblDesc.Text = "BorderType: Determines the border to place around the control.  NOTE: Only flat borders may be colored independently."
    End Sub

    Private Sub LabelBorderType_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderType.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelBorderColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderColor.MouseEnter
        lblDesc.Text = "BorderColor: Determines the border color of the control.  NOTE: The border color is only valid for BorderOver and BorderDown when the border type is set to a value that is not flat."
    End Sub

    Private Sub LabelBorderColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelBorderDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderDown.MouseEnter
        lblDesc.Text = "BorderDown: Determines the border to place around the control when the button is pressed, or in a down state."
    End Sub

    Private Sub LabelBorderDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderDown.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelBorderOver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderOver.MouseEnter
        lblDesc.Text = "BorderOver: Determines the border to place around the control when the mouse passes over the button."
    End Sub

    Private Sub LabelBorderOver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBorderOver.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub
    Private Sub LabelDisplayStyle_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelDisplayStyle.MouseEnter
        ' The description says Modern presets the button; in this panel that matches the
        ' display-style handler's Else branch, which locks the borders to Round Edge.
        lblDesc.Text = "Display Style: Allows the developer to display a button in the traditional Standard mode or Modern (XP style) Mode.  NOTE: Selecting the Modern style presets the button to act like the default Windows XP style button."
    End Sub

    Private Sub LabelDisplayStyle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelDisplayStyle.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelFillType_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelFillType.MouseEnter
        lblDesc.Text = "FillType: Determines the background pattern of the control. NOTE: A fill type value other than Solid is a gradient fill using the BackColorFrom and BackColorTo values."
    End Sub
    Private Sub LabelFillType_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelFillType.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelBack_Color_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBack_Color.MouseEnter
        lblDesc.Text = "BackColor: Determines the color used for the background of the control."
    End Sub
    Private Sub LabelBack_Color_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBack_Color.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub
    Private Sub LabelGradientColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGradientColor.MouseEnter
        lblDesc.Text = "Gradient Color: BackColorFrom determines the starting color of the gradient fill; BackColorTo determines the ending color of the gradient fill.  NOTE: These values are not used if the FillType is set to Solid."
    End Sub

    Private Sub LabelGradientColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGradientColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelOverGradientColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelOverGradientColor.MouseEnter
        lblDesc.Text = "Over Gradient Color: Detemines the BackColorFrom value to use when the button is in a MouseOver state."
    End Sub

    Private Sub LabelOverGradientColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelOverGradientColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelForeColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelForeColor.MouseEnter
        lblDesc.Text = "ForeColor: The The color of the text displayed in the button."
    End Sub

    Private Sub LabelForeColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelForeColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelDownGradientColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelDownGradientColor.MouseEnter
        lblDesc.Text = "Down Gradient Color: Detemines the BackColorFrom value to use when the button is in a Down state."
    End Sub

    Private Sub LabelDownGradientColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelDownGradientColor.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' The description's rule, that direction is ignored when ArrowType is None, is the same rule
    ''' the arrow type handler applies by disabling the direction combo.
    ''' </summary>
    Private Sub LabelArrowDirection_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelArrowDirection.MouseEnter
        lblDesc.Text = "ArrowDirection: Determines the direction of the arrow.  This property is only valid when the ArrowType is a value other than None."
    End Sub

    Private Sub LabelArrowDirection_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelArrowDirection.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelArrowType_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelArrowType.MouseEnter
        lblDesc.Text = "ArrowType: The type of arrow to display in the button.  The ArrowDirection property is only available when this property is a value other than None."
    End Sub

    Private Sub LabelArrowType_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelArrowType.MouseLeave
        lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' Each click sets DrawFocus to True and FocusColor to black. The values never change
    ''' afterwards, so only the first click has any visible effect.
    ''' </summary>
    Private Sub DbiButtonStandard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbiButtonStandard.Click
        DbiButtonStandard.DrawFocus = True
        DbiButtonStandard.FocusColor = Color.Black
    End Sub

End Class
