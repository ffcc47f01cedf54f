''' <summary>
''' Drives two slider controls, one horizontal and one vertical, from a panel of option controls.
''' Each handler writes the chosen setting to the horizontal slider and then copies it to the
''' vertical one, so whichever slider is visible shows the same look. Only one slider is visible at
''' a time. The orientation radios swap them, copy the position across, and re-range the shared
''' NumericUpDown, whose Tag names the slider it drives. Two flags coordinate the events:
''' _controlLoading silences most handlers until Load has set the starting state, and
''' _setNumericUpDown stops a slider-to-spinner copy from echoing back. Hovering over labels and
''' radios writes help text into the host form's lblDesc and restores it on leave, so a host must be
''' passed to the constructor.
''' </summary>
Public Class ucOptions
    ''' <summary>
    ''' Text written back to the host's lblDesc each time the pointer leaves a control that shows
    ''' help; every MouseLeave handler below shares it.
    ''' </summary>
    Private strDescriptionInstructions As String = "Place mouse over outer, thumb style, orientation or inner option item to see a description of the property ... "
    ''' <summary>
    ''' Host form whose lblDesc receives help text. Every MouseEnter and MouseLeave handler
    ''' dereferences it, so a Nothing host would make them throw NullReferenceException.
    ''' </summary>
    Private _myHost As Form1
    ''' <summary>
    ''' True only while a slider handler is copying its value into NumericUpDownSliderValue.
    ''' NumericUpDownSliderValue_ValueChanged checks it so that copy is not written back into a
    ''' slider.
    ''' </summary>
    Private _setNumericUpDown As Boolean = False
    ''' <summary>
    ''' Starts True and is cleared as the last step of Load; guarded handlers do nothing while it is
    ''' set. The combo, checkbox and track-type handlers do not check it, so they do run during
    ''' Load.
    ''' </summary>
    Private _controlLoading As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first because it creates every control the handlers touch; the
    ''' host is stored afterwards and is only read by the help-text handlers.
    ''' </summary>
    Public Sub New(ByVal myHost As Form1)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _myHost = myHost

    End Sub

    ''' <summary>
    ''' Selecting combo indexes here fires their SelectedIndexChanged handlers at once. Those
    ''' handlers are not gated by _controlLoading, so both sliders get no outer border (index 1), a
    ''' regular inner border (index 2) and a solid fill (index 0). Radio assignments, by contrast,
    ''' reach guarded handlers and are ignored.
    ''' </summary>
    Private Sub ucOptions_Load(sender As Object, e As EventArgs) Handles Me.Load
        '======================================================================================
        '   note that many properties are set in the Designer...only those changed by the 
        '   helper controls are performed here
        '======================================================================================
        radRegThumb.Checked = True
        cboBorderType.SelectedIndex = 1
        cboInnerBorderType.SelectedIndex = 2
        cboInnerFillType.SelectedIndex = 0
        ' Ticking CheckBoxOuterBackTrans below repeats this Transparent assignment through its
        ' handler, which also clears the swatch and disables the box; the box is enabled again
        ' only after a colour is picked.
        DbiSlideStandardHorz.BackColor = Color.Transparent
        DbiSlideStandardVert.BackColor = Color.Transparent
        CheckBoxOuterBackTrans.Checked = True
        DbiSlideStandardHorz.InnerColor = Color.White
        DbiSlideStandardVert.InnerColor = Color.White
        ' Each swatch label is read back from the horizontal slider after it is set, so the swatch
        ' shows what the slider actually holds.
        LabelSlideInnerBackColor.BackColor = DbiSlideStandardHorz.InnerColor
        DbiSlideStandardHorz.InnerColorTo = Color.Blue
        DbiSlideStandardVert.InnerColorTo = Color.Blue
        LabelInnerColorTo.BackColor = DbiSlideStandardHorz.InnerColorTo
        ' The fore colour keeps its designer value, so only the swatch needs setting.
        LabelFore.BackColor = DbiSlideStandardHorz.ForeColor
        ' RadHorizontal is already checked by the designer and _controlLoading is still True, so
        ' no sliders are swapped; the spinner keeps the range and the Tag of Horizontal it had
        ' from the designer.
        RadHorizontal.Checked = True

        ' Must stay last: a guarded handler fired by any assignment above would otherwise act on a
        ' half-configured panel.
        _controlLoading = False

    End Sub

    ''' <summary>
    ''' Mirrors the horizontal slider's value into the spinner. The flag makes
    ''' NumericUpDownSliderValue_ValueChanged skip, so moving the slider to 7 sets the spinner to 7
    ''' without writing 7 back. Because it is also wired to RadHorizontal.CheckedChanged, it runs
    ''' whenever that radio gains or loses its check.
    ''' </summary>
    Private Sub DbiSlideStandardHorz_ValueChanged(sender As Object, e As EventArgs) Handles DbiSlideStandardHorz.ValueChanged, RadHorizontal.CheckedChanged
        If Not _controlLoading Then
            _setNumericUpDown = True
            ' NumericUpDown.Value throws ArgumentOutOfRangeException for a value outside the
            ' spinner's current Minimum to Maximum, so the spinner's range must cover this
            ' slider's range.
            NumericUpDownSliderValue.Value = DbiSlideStandardHorz.Value
            ' Clearing the flag matters: left True, every later edit typed into the spinner would
            ' be ignored.
            _setNumericUpDown = False
        End If

    End Sub

    ''' <summary>
    ''' Same copy-with-guard for the vertical slider; both sliders share the one spinner.
    ''' </summary>
    Private Sub DbiSlideStandardVert_ValueChanged(sender As Object, e As EventArgs) Handles DbiSlideStandardVert.ValueChanged
        If Not _controlLoading Then
            _setNumericUpDown = True
            NumericUpDownSliderValue.Value = DbiSlideStandardVert.Value
            _setNumericUpDown = False
        End If

    End Sub

    ''' <summary>
    ''' Regular thumb: style Standard with no offset on either slider. CheckedChanged fires for the
    ''' radio losing the check as well as the one gaining it, so the Checked test lets only the
    ''' newly selected style apply.
    ''' </summary>
    Private Sub radRegThumb_CheckedChanged(sender As Object, e As EventArgs) Handles radRegThumb.CheckedChanged
        Dim pt1, pt2 As Point

        If Not _controlLoading Then
            If radRegThumb.Checked = True Then
                pt1.X = 0
                pt1.Y = 0
                pt2.X = 0
                pt2.Y = 0
                DbiSlideStandardHorz.ThumbStyle = Dbi.WinControl.Slide.enumThumbStyle.Standard
                DbiSlideStandardVert.ThumbStyle = Dbi.WinControl.Slide.enumThumbStyle.Standard
                DbiSlideStandardHorz.ThumbOffset = pt1
                DbiSlideStandardVert.ThumbOffset = pt2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bottom thumb: style Down. The horizontal slider shifts the thumb -15 along Y and the
    ''' vertical slider shifts it -15 along X, so the same shift lands across each track. Both
    ''' sliders are set so the style survives an orientation switch.
    ''' </summary>
    Private Sub radBotThumb_CheckedChanged(sender As Object, e As EventArgs) Handles radBotThumb.CheckedChanged
        Dim pt1, pt2 As Point

        If Not _controlLoading Then
            If radBotThumb.Checked = True Then
                pt1.X = 0
                pt1.Y = -15
                pt2.X = -15
                pt2.Y = 0
                DbiSlideStandardHorz.ThumbStyle = Dbi.WinControl.Slide.enumThumbStyle.Down
                DbiSlideStandardVert.ThumbStyle = Dbi.WinControl.Slide.enumThumbStyle.Down
                DbiSlideStandardHorz.ThumbOffset = pt1
                DbiSlideStandardVert.ThumbOffset = pt2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Top thumb: style Up with +15 offsets, the mirror of the Bottom case: (0, 15) for the
    ''' horizontal slider and (15, 0) for the vertical one.
    ''' </summary>
    Private Sub radTopThumb_CheckedChanged(sender As Object, e As EventArgs) Handles radTopThumb.CheckedChanged
        Dim pt1, pt2 As Point

        If Not _controlLoading Then
            If radTopThumb.Checked = True Then
                pt1.X = 0
                pt1.Y = 15
                pt2.X = 15
                pt2.Y = 0
                DbiSlideStandardHorz.ThumbStyle = Dbi.WinControl.Slide.enumThumbStyle.Up
                DbiSlideStandardVert.ThumbStyle = Dbi.WinControl.Slide.enumThumbStyle.Up
                DbiSlideStandardHorz.ThumbOffset = pt1
                DbiSlideStandardVert.ThumbOffset = pt2
            End If
        End If
    End Sub
 
    ''' <summary>
    ''' Maps the combo index to a border type in the order of the designer's item list, from index 0
    ''' 'Default' (notset) to 7 'Round Edge' (roundEdge). Adding, removing or reordering items there
    ''' needs a matching change here and in the inner-border handler.
    ''' </summary>
    Private Sub cboBorderType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBorderType.SelectedIndexChanged
        Select Case cboBorderType.SelectedIndex
            Case 0
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.notset
            Case 1
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.none
            Case 2
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.regular
            Case 3
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.raised
            Case 4
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.lowered
            Case 5
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.raisedThin
            Case 6
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.loweredThin
            Case 7
                DbiSlideStandardHorz.OuterBorder = Dbi.enumBorderType.roundEdge
        End Select

        ' The vertical slider copies whatever the horizontal slider now holds. An index with no
        ' case, such as -1 when nothing is selected, leaves the horizontal border unchanged, so
        ' both keep the previous border.
        DbiSlideStandardVert.OuterBorder = DbiSlideStandardHorz.OuterBorder

    End Sub

    ''' <summary>
    ''' Same index-to-border mapping as the outer combo, applied to InnerBorder; the two item lists
    ''' must stay in step with their Select Case blocks.
    ''' </summary>
    Private Sub cboInnerBorderType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboInnerBorderType.SelectedIndexChanged
        Select Case cboInnerBorderType.SelectedIndex
            Case 0
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.notset
            Case 1
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.none
            Case 2
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.regular
            Case 3
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.raised
            Case 4
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.lowered
            Case 5
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.raisedThin
            Case 6
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.loweredThin
            Case 7
                DbiSlideStandardHorz.InnerBorder = Dbi.enumBorderType.roundEdge
        End Select

        DbiSlideStandardVert.InnerBorder = DbiSlideStandardHorz.InnerBorder
    End Sub

    ''' <summary>
    ''' Maps the thirteen fill items to fill types by index. For example, index 2 ('Vertical ')
    ''' gives VerticalCenter and index 9 ('Circle') gives CircleAboutCenter.
    ''' </summary>
    Private Sub cboFillType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboInnerFillType.SelectedIndexChanged
        Select Case cboInnerFillType.SelectedIndex
            Case 0
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.Solid
            Case 1
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.HorizontalCenter
            Case 2
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.VerticalCenter
            Case 3
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.DiagonalLeftToRight
            Case 4
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.DiagonalRightToLeft
            Case 5
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.HorizontalLeftRightBump
            Case 6
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.VerticalAboutCenterBump
            Case 7
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.DiamondCenter
            Case 8
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.PyramidCenter
            Case 9
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.CircleAboutCenter
            Case 10
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.EllipseAboutCenter
            Case 11
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.HorizontalEdge
            Case 12
                DbiSlideStandardHorz.InnerFillType = Dbi.enumFillType.VerticalEdge
        End Select
        ' The vertical slider copies the horizontal result, so both sliders always share one fill
        ' type.
        DbiSlideStandardVert.InnerFillType = DbiSlideStandardHorz.InnerFillType

    End Sub

    ''' <summary>
    ''' Presets the shared colour dialog to the current border colour. Only OK applies the choice;
    ''' on Cancel the sliders and the swatch are untouched. The vertical slider and the swatch are
    ''' copied from the horizontal slider so all three agree.
    ''' </summary>
    Private Sub ButtonSlideOuterBorderColor_Click(sender As Object, e As EventArgs) Handles ButtonSlideOuterBorderColor.Click
        Dim rc As DialogResult

        ColorDialogSlide.Color = DbiSlideStandardHorz.BorderColor
        rc = ColorDialogSlide.ShowDialog()
        If rc = DialogResult.OK Then
            DbiSlideStandardHorz.BorderColor = ColorDialogSlide.Color
            DbiSlideStandardVert.BorderColor = DbiSlideStandardHorz.BorderColor
            LabelOuterBorder_Color.BackColor = DbiSlideStandardHorz.BorderColor
        End If

    End Sub

    ''' <summary>
    ''' A picked outer back colour replaces transparency. Unchecking CheckBoxOuterBackTrans fires
    ''' its handler, which acts only when the box is checked, so the uncheck has no other effect;
    ''' re-enabling the box lets the user return to Transparent. Example: pick red, the sliders and
    ''' swatch turn red and the box is cleared and clickable; tick it and all go Transparent while
    ''' the box greys out again.
    ''' </summary>
    Private Sub ButtonOuterBackColor_Click(sender As Object, e As EventArgs) Handles ButtonOuterBackColor.Click
        Dim rc As DialogResult

        ColorDialogSlide.Color = DbiSlideStandardHorz.BackColor
        rc = ColorDialogSlide.ShowDialog()
        If rc = DialogResult.OK Then
            DbiSlideStandardHorz.BackColor = ColorDialogSlide.Color
            DbiSlideStandardVert.BackColor = DbiSlideStandardHorz.BackColor
            Label_OuterBackColor.BackColor = DbiSlideStandardHorz.BackColor
            CheckBoxOuterBackTrans.Checked = False
            CheckBoxOuterBackTrans.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for the inner colour: a pick clears and re-enables CheckBoxICTransparent.
    ''' </summary>
    Private Sub ButtonSlideInnerBackColor_Click(sender As Object, e As EventArgs) Handles ButtonSlideInnerBackColor.Click
        Dim rc As DialogResult

        ColorDialogSlide.Color = DbiSlideStandardHorz.InnerColor
        rc = ColorDialogSlide.ShowDialog()
        If rc = DialogResult.OK Then
            DbiSlideStandardHorz.InnerColor = ColorDialogSlide.Color
            DbiSlideStandardVert.InnerColor = DbiSlideStandardHorz.InnerColor
            LabelSlideInnerBackColor.BackColor = DbiSlideStandardHorz.InnerColor
            CheckBoxICTransparent.Checked = False
            CheckBoxICTransparent.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for InnerColorTo: a pick clears and re-enables CheckBoxGCTTransparent.
    ''' </summary>
    Private Sub ButtonSlideInnerGradTo_Click(sender As Object, e As EventArgs) Handles ButtonSlideInnerGradTo.Click
        Dim rc As DialogResult

        ColorDialogSlide.Color = DbiSlideStandardHorz.InnerColorTo
        rc = ColorDialogSlide.ShowDialog()
        If rc = DialogResult.OK Then
            DbiSlideStandardHorz.InnerColorTo = ColorDialogSlide.Color
            DbiSlideStandardVert.InnerColorTo = DbiSlideStandardHorz.InnerColorTo
            LabelInnerColorTo.BackColor = DbiSlideStandardHorz.InnerColorTo
            CheckBoxGCTTransparent.Checked = False
            CheckBoxGCTTransparent.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fore colour has no Transparent option, so only the sliders and the LabelFore swatch change;
    ''' both sliders take the dialog colour directly.
    ''' </summary>
    Private Sub ButtonSlideForeColor_Click(sender As Object, e As EventArgs) Handles ButtonSlideForeColor.Click
        Dim rc As DialogResult

        ColorDialogSlide.Color = DbiSlideStandardHorz.ForeColor
        rc = ColorDialogSlide.ShowDialog()
        If rc = DialogResult.OK Then
            DbiSlideStandardHorz.ForeColor = ColorDialogSlide.Color
            DbiSlideStandardVert.ForeColor = ColorDialogSlide.Color
            LabelFore.BackColor = DbiSlideStandardHorz.ForeColor

        End If
    End Sub

    ''' <summary>
    ''' Acts only when ticked. It makes both sliders and the swatch Transparent and disables the
    ''' box, so the user cannot untick it. The only way back is ButtonOuterBackColor_Click, which
    ''' clears and re-enables the box; unticking never restores a colour.
    ''' </summary>
    Private Sub CheckBoxOuterBackTrans_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxOuterBackTrans.CheckedChanged
        If CheckBoxOuterBackTrans.Checked = True Then
            DbiSlideStandardHorz.BackColor = Color.Transparent
            DbiSlideStandardVert.BackColor = Color.Transparent
            Label_OuterBackColor.BackColor = Color.Transparent
            CheckBoxOuterBackTrans.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same one-way switch for the inner colour; ButtonSlideInnerBackColor_Click is the only path
    ''' that re-enables it.
    ''' </summary>
    Private Sub CheckBoxICTransparent_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxICTransparent.CheckedChanged
        If CheckBoxICTransparent.Checked = True Then
            DbiSlideStandardHorz.InnerColor = Color.Transparent
            DbiSlideStandardVert.InnerColor = Color.Transparent
            LabelSlideInnerBackColor.BackColor = Color.Transparent
            CheckBoxICTransparent.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same one-way switch for InnerColorTo; ButtonSlideInnerGradTo_Click re-enables it.
    ''' </summary>
    Private Sub CheckBoxGCTTransparent_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGCTTransparent.CheckedChanged
        If CheckBoxGCTTransparent.Checked = True Then
            DbiSlideStandardHorz.InnerColorTo = Color.Transparent
            DbiSlideStandardVert.InnerColorTo = Color.Transparent
            LabelInnerColorTo.BackColor = Color.Transparent
            CheckBoxGCTTransparent.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Swaps to the horizontal slider. The value copy must come before SetNumericUpDown, which
    ''' reads the horizontal slider to set the spinner. The thumb radios are renamed Bottom and Top
    ''' and moved back to Left 85 and 160, their designer positions.
    ''' </summary>
    Private Sub RadHorizontal_CheckedChanged(sender As Object, e As EventArgs) Handles RadHorizontal.CheckedChanged
        If Not _controlLoading Then
            If RadHorizontal.Checked = True Then
                DbiSlideStandardHorz.Visible = True
                DbiSlideStandardVert.Visible = False
                DbiSlideStandardHorz.Value = DbiSlideStandardVert.Value
                SetNumericUpDown("Horizontal")
                radBotThumb.Text = "Bottom"
                radTopThumb.Text = "Top"
                radBotThumb.Left = 85
                radTopThumb.Left = 160
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the horizontal case: the vertical slider takes the horizontal value, and the
    ''' spinner is re-ranged to the vertical slider's limits. The thumb radios read Right and Left
    ''' at Left 79 and 140.
    ''' </summary>
    Private Sub RadVertical_CheckedChanged(sender As Object, e As EventArgs) Handles RadVertical.CheckedChanged
        If Not _controlLoading Then
            If RadVertical.Checked = True Then
                DbiSlideStandardVert.Visible = True
                DbiSlideStandardHorz.Visible = False
                DbiSlideStandardVert.Value = DbiSlideStandardHorz.Value
                SetNumericUpDown("Vertical")
                radBotThumb.Text = "Right"
                radTopThumb.Text = "Left"
                radBotThumb.Left = 79
                radTopThumb.Left = 140
            End If
        End If
    End Sub

    ''' <summary>
    ''' The track-type handlers are not gated by _controlLoading; each acts only for the radio being
    ''' checked and sets both sliders.
    ''' </summary>
    Private Sub RadioButtonTTRuler_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonTTRuler.CheckedChanged
        If RadioButtonTTRuler.Checked = True Then
            DbiSlideStandardHorz.TrackType = Dbi.WinControl.Slide.enumTrackType.Ruler
            DbiSlideStandardVert.TrackType = Dbi.WinControl.Slide.enumTrackType.Ruler
        End If
    End Sub

    Private Sub RadioButtonTTMarks_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonTTMarks.CheckedChanged
        If RadioButtonTTMarks.Checked = True Then
            DbiSlideStandardHorz.TrackType = Dbi.WinControl.Slide.enumTrackType.Marks
            DbiSlideStandardVert.TrackType = Dbi.WinControl.Slide.enumTrackType.Marks
        End If
    End Sub

    ''' <summary>
    ''' Re-ranges the spinner to the named slider's Minimum and Maximum, loads that slider's value,
    ''' then records the orientation in Tag. NumericUpDownSliderValue_ValueChanged uses Tag to pick
    ''' the slider to drive. A string other than Horizontal or Vertical matches no case but is still
    ''' stored, after which spinner edits reach neither slider.
    ''' </summary>
    Public Sub SetNumericUpDown(orientation As String)

        If Not _controlLoading Then
            Select Case orientation
                Case "Horizontal"
                    NumericUpDownSliderValue.Minimum = DbiSlideStandardHorz.Minimum
                    NumericUpDownSliderValue.Maximum = DbiSlideStandardHorz.Maximum
                    ' _setNumericUpDown is not raised here, and Tag still names the previous
                    ' orientation, so a ValueChanged raised by this assignment is written into the
                    ' previously shown slider. Callers copy the value across first, so that write
                    ' carries the same number.
                    NumericUpDownSliderValue.Value = DbiSlideStandardHorz.Value
                Case "Vertical"
                    NumericUpDownSliderValue.Minimum = DbiSlideStandardVert.Minimum
                    NumericUpDownSliderValue.Maximum = DbiSlideStandardVert.Maximum
                    NumericUpDownSliderValue.Value = DbiSlideStandardVert.Value
            End Select

            NumericUpDownSliderValue.Tag = orientation
        End If

    End Sub

    ''' <summary>
    ''' Drives the slider named by Tag from the spinner, except while loading or while a slider
    ''' handler is copying into the spinner. Example: with Tag Vertical, typing 20 sets the vertical
    ''' slider to 20. The slider's ValueChanged then sets the spinner to 20 under the guard, so the
    ''' exchange stops there.
    ''' </summary>
    Private Sub NumericUpDownSliderValue_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownSliderValue.ValueChanged
        If Not _controlLoading Then
            If Not _setNumericUpDown Then
                Select Case NumericUpDownSliderValue.Tag
                    Case "Horizontal"
                        DbiSlideStandardHorz.Value = NumericUpDownSliderValue.Value
                    Case "Vertical"
                        DbiSlideStandardVert.Value = NumericUpDownSliderValue.Value
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index order matches the designer list None, Top, Left, Bottom, Right; index 0 sets ttpNone
    ''' on both sliders. The combo starts with the text Top and both sliders start at ttpTop, so
    ''' Load makes no call here.
    ''' </summary>
    Private Sub cboToolTipPosition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToolTipPosition.SelectedIndexChanged
        Select Case cboToolTipPosition.SelectedIndex
            Case 0
                DbiSlideStandardHorz.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpNone
                DbiSlideStandardVert.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpNone
            Case 1
                DbiSlideStandardHorz.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpTop
                DbiSlideStandardVert.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpTop
            Case 2
                DbiSlideStandardHorz.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpLeft
                DbiSlideStandardVert.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpLeft
            Case 3
                DbiSlideStandardHorz.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpBottom
                DbiSlideStandardVert.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpBottom
            Case 4
                DbiSlideStandardHorz.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpRight
                DbiSlideStandardVert.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpRight
        End Select

    End Sub

    ''' <summary>
    ''' Help-text pattern used to the end of the class: each MouseEnter writes a description into
    ''' the host's lblDesc and the paired MouseLeave puts strDescriptionInstructions back.
    ''' </summary>
    Private Sub LabelFillType_MouseEnter(sender As Object, e As EventArgs) Handles LabelFillType.MouseEnter
        _myHost.lblDesc.Text = "FillType: Determines the background pattern of the control. NOTE: A fill type value other than Solid is a gradient fill using the BackColorFrom and BackColorTo values."
    End Sub

    Private Sub LabelFillType_MouseLeave(sender As Object, e As EventArgs) Handles LabelFillType.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' Wired to LabelOuter_BackColor, the outer Back Color caption.
    ''' </summary>
    Private Sub LabelBack_Color_MouseEnter(sender As Object, e As EventArgs) Handles LabelOuter_BackColor.MouseEnter
        _myHost.lblDesc.Text = "BackColor: Determines the color used for the background of the control."
    End Sub

    Private Sub LabelBack_Color_MouseLeave(sender As Object, e As EventArgs) Handles LabelOuter_BackColor.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelGradientColor_MouseEnter(sender As Object, e As EventArgs) Handles LabelGradientColor.MouseEnter
        _myHost.lblDesc.Text = "Gradient Color: Back Color determines the starting color of the gradient fill; BackColorTo determines the ending color of the gradient fill.  NOTE: BackColorTo is not used if the FillType is set to Solid."
    End Sub

    Private Sub LabelGradientColor_MouseLeave(sender As Object, e As EventArgs) Handles LabelGradientColor.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelBorderType_MouseEnter(sender As Object, e As EventArgs) Handles LabelBorderType.MouseEnter
        _myHost.lblDesc.Text = "BorderType: Determines the border to place around the control.  NOTE: Only flat borders may be colored independently."
    End Sub

    Private Sub LabelBorderType_MouseLeave(sender As Object, e As EventArgs) Handles LabelBorderType.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelBorderColor_MouseEnter(sender As Object, e As EventArgs) Handles LabelBorderColor.MouseEnter
        _myHost.lblDesc.Text = "BorderColor: Determines the border color of the control."
    End Sub

    Private Sub LabelBorderColor_MouseLeave(sender As Object, e As EventArgs) Handles LabelBorderColor.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelInnerBorderType_MouseEnter(sender As Object, e As EventArgs) Handles LabelInnerBorderType.MouseEnter
        _myHost.lblDesc.Text = "BorderType: Determines the border to place around the track area inside the control.  NOTE: Only flat borders may be colored independently."
    End Sub

    Private Sub LabelInnerBorderType_MouseLeave(sender As Object, e As EventArgs) Handles LabelInnerBorderType.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelForeColor_MouseEnter(sender As Object, e As EventArgs) Handles LabelForeColor.MouseEnter
        _myHost.lblDesc.Text = "Fore Color: Sets the color of the numbers in the ruler of the control.  NOTE: Numbers are only visible in the ruler when the TrackType is set to Ruler."
    End Sub

    Private Sub LabelForeColor_MouseLeave(sender As Object, e As EventArgs) Handles LabelForeColor.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelTrackType_MouseEnter(sender As Object, e As EventArgs) Handles LabelTrackType.MouseEnter
        _myHost.lblDesc.Text = "Track Type: Determines the appearance for the track area in the control. NOTE: This can be overridden by supplying a custom TrackImage picture for a custom track display."
    End Sub

    Private Sub LabelTrackType_MouseLeave(sender As Object, e As EventArgs) Handles LabelTrackType.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' One handler pair serves both orientation radios.
    ''' </summary>
    Private Sub RadOrientation_MouseEnter(sender As Object, e As EventArgs) Handles RadVertical.MouseEnter, RadHorizontal.MouseEnter
        _myHost.lblDesc.Text = "Slide Orientation: Adjust the orientation of the control to display horizontally or vertically."
    End Sub

    Private Sub RadOrientation_MouseLeave(sender As Object, e As EventArgs) Handles RadVertical.MouseLeave, RadHorizontal.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub radRegThumb_MouseEnter(sender As Object, e As EventArgs) Handles radRegThumb.MouseEnter
        _myHost.lblDesc.Text = "Thumb Style: Set the thumb to built-in Regular style.  NOTE: The thumb style can be overidden with a developer supplied custom image."
    End Sub

    Private Sub radRegThumb_MouseLeave(sender As Object, e As EventArgs) Handles radRegThumb.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' The text follows the current orientation, so it matches the caption the orientation handlers
    ''' gave this radio: Bottom when horizontal, Right when vertical.
    ''' </summary>
    Private Sub radBotThumb_MouseEnter(sender As Object, e As EventArgs) Handles radBotThumb.MouseEnter
        If RadHorizontal.Checked Then
            _myHost.lblDesc.Text = "Thumb Style: Set the thumb to point downwards towards the track.  NOTE: The thumb style can be overidden with a developer supplied custom image."
        Else
            _myHost.lblDesc.Text = "Thumb Style: Set the thumb to display to the right of the track.  NOTE: The thumb style can be overidden with a developer supplied custom image."
        End If
    End Sub

    Private Sub radBotThumb_MouseLeave(sender As Object, e As EventArgs) Handles radBotThumb.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' Top when horizontal, Left when vertical, matching the caption set on each orientation
    ''' change.
    ''' </summary>
    Private Sub radTopThumb_MouseEnter(sender As Object, e As EventArgs) Handles radTopThumb.MouseEnter
        If RadHorizontal.Checked Then
            _myHost.lblDesc.Text = "Thumb Style: Set the thumb to point upwards towards the track.  NOTE: The thumb style can be overidden with a developer supplied custom image."
        Else
            _myHost.lblDesc.Text = "Thumb Style: Set the thumb to display to the left of the track.  NOTE: The thumb style can be overidden with a developer supplied custom image."

        End If
    End Sub

    Private Sub radTopThumb_MouseLeave(sender As Object, e As EventArgs) Handles radTopThumb.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    Private Sub LabelToolTipPosition_MouseEnter(sender As Object, e As EventArgs) Handles LabelToolTipPosition.MouseEnter
        _myHost.lblDesc.Text = "Tool Tip Position: Sets the position of the tool tip displaying the value of the control.  NOTE: Selecting None turns off the tool tip."
    End Sub

    Private Sub LabelToolTipPosition_MouseLeave(sender As Object, e As EventArgs) Handles LabelToolTipPosition.MouseLeave
        _myHost.lblDesc.Text = strDescriptionInstructions
    End Sub

    ''' <summary>
    ''' Turns ToolTipAdvanced off on both sliders. It is gated by _controlLoading and by the Checked
    ''' test, because the radio losing its check also raises CheckedChanged.
    ''' </summary>
    Private Sub RadRegular_CheckedChanged(sender As Object, e As EventArgs) Handles RadRegular.CheckedChanged
        If Not _controlLoading Then
            If RadRegular.Checked Then
                DbiSlideStandardHorz.ToolTipAdvanced = False
                DbiSlideStandardVert.ToolTipAdvanced = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns ToolTipAdvanced on for both sliders; the designer gives each slider the advanced
    ''' tool-tip colours and font.
    ''' </summary>
    Private Sub RadAdvanced_CheckedChanged(sender As Object, e As EventArgs) Handles RadAdvanced.CheckedChanged
        If Not _controlLoading Then
            If RadAdvanced.Checked Then
                DbiSlideStandardHorz.ToolTipAdvanced = True
                DbiSlideStandardVert.ToolTipAdvanced = True
            End If
        End If
    End Sub
End Class
