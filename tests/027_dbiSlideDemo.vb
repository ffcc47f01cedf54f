' Tests the slide demo, whose host form swaps cached user-control pages into PanelPageHost and
' shows help text in lblDesc. The Options page keeps a horizontal slider, a vertical slider and a
' value spinner in step with one another. Its combos, radios and colour buttons set the same
' property on both sliders. The user-drawn page switches the thumb, track and advanced tip to
' owner drawing, and the property grid page edits a slider through the component model. Colour
' buttons open a modal ColorDialog, so ClickAndPick answers it from a timer that keeps ticking
' inside the dialog's own message loop.
Imports System.ComponentModel
Imports dbiSlideDemo
Imports Dbi.WinControl.Slide

Public Class P027Tests

    ' Calls a control's protected On... method, as the user's action does.
    Private Shared Function Page(Of T As UserControl)(ByVal f As Form1) As T
        Application.DoEvents()
        Return CType(f.PanelPageHost.Controls(0), T)
    End Function

    ' Picks the colour in the colour dialog the click opens and presses its OK (after 5 s with no OK
    ' found, closes the dialog, so the test fails rather than waits).
    Private Shared Sub ClickAndPick(ByVal b As Button, ByVal dlg As ColorDialog, ByVal c As Color)
        ' A Windows Forms timer ticks through the message loop, so its ticks keep arriving while
        ' the modal dialog blocks the click below.
        Dim t As New Timer() With {.Interval = 200}
        Dim ticks = 0
        AddHandler t.Tick, Sub()
                               ticks += 1
                               For Each frm As Form In Application.OpenForms
                                   Dim ok = frm.Controls.Cast(Of Control)().OfType(Of Button)().FirstOrDefault(Function(x) x.Text = "OK")
                                   ' Past 25 ticks of 200 ms, about 5 s, any open modal form is
                                   ' closed so the blocked click returns.
                                   If frm.Modal AndAlso ticks > 25 Then frm.Close()
                                   If frm.Modal AndAlso ok IsNot Nothing Then
                                       t.Stop()
                                       ' Sets the colour on the dialog object before pressing OK,
                                       ' so the button's handler reads c from it once the dialog
                                       ' returns.
                                       dlg.Color = c
                                       ok.PerformClick()
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
        ' Blocks until the dialog closes; the timer is disposed only after that.
        b.PerformClick()
        t.Dispose()
    End Sub

    <Fact>
    Public Sub PageButtonsIncludingImagesShowTheirPages()
        Dim f = Open(Of Form1)()
        Dim options = Page(Of ucOptions)(f)
        f.buttonImages.PerformClick()
        Dim images = Page(Of ucImages)(f)
        Assert.StartsWith("You can use images", f.lblDesc.Text)
        Assert.NotNull(images.DbiSlideCar.ThumbImage)
        Assert.NotNull(images.DbiSlidePlane.TrackImage)
        f.buttonUserDrawn.PerformClick()
        Assert.IsType(Of ucUserDrawn)(f.PanelPageHost.Controls(0))
        f.buttonPropertyGrid.PerformClick()
        Assert.IsType(Of ucPropertyGrid)(f.PanelPageHost.Controls(0))
        f.buttonImages.PerformClick()
        ' Coming back to a page gives the same instance, so pages are cached rather than rebuilt.
        Assert.Same(images, f.PanelPageHost.Controls(0))
        f.buttonOptions.PerformClick()
        Assert.Same(options, f.PanelPageHost.Controls(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub OrientationSwapCarriesTheValueOver()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        ' Switching to vertical shows the vertical slider with the value 5 carried over. It also
        ' raises the spinner's maximum to 25 and relabels the bottom-thumb radio Right.
        p.RadVertical.Checked = True
        Assert.True(p.DbiSlideStandardVert.Visible)
        Assert.False(p.DbiSlideStandardHorz.Visible)
        Assert.Equal(5, p.DbiSlideStandardVert.Value)
        Assert.Equal(25D, p.NumericUpDownSliderValue.Maximum)
        Assert.Equal("Vertical", p.NumericUpDownSliderValue.Tag)
        Assert.Equal("Right", p.radBotThumb.Text)
        p.NumericUpDownSliderValue.Value = 8
        ' Back to horizontal, the spinner's 8 moves to the horizontal slider and the maximum drops
        ' to 10.
        p.RadHorizontal.Checked = True
        Assert.True(p.DbiSlideStandardHorz.Visible)
        Assert.Equal(8, p.DbiSlideStandardHorz.Value)
        Assert.Equal(10D, p.NumericUpDownSliderValue.Maximum)
        Assert.Equal("Bottom", p.radBotThumb.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ValueAboveTheHorizontalRangeIsHeldAtItsEnd()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        p.RadVertical.Checked = True
        p.NumericUpDownSliderValue.Value = 20
        Assert.Equal(20, p.DbiSlideStandardVert.Value)
        ' 20 is above the horizontal maximum of 10, so both the slider and the spinner are held at
        ' 10.
        p.RadHorizontal.Checked = True
        Assert.Equal(10, p.DbiSlideStandardHorz.Value)
        Assert.Equal(10D, p.NumericUpDownSliderValue.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub SpinnerAndSliderKeepInStep()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        p.NumericUpDownSliderValue.Value = 7
        Assert.Equal(7, p.DbiSlideStandardHorz.Value)
        ' the user presses on the track's left end: the slider goes to 0 and the spinner follows
        Dim s = p.DbiSlideStandardHorz
        ' Press and release at x = 2, halfway down the slider; the slider's own mouse handling
        ' sets 0 and the spinner follows.
        Raise(s, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, s.Height \ 2, 0))
        Raise(s, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, s.Height \ 2, 0))
        Assert.Equal(0, s.Value)
        Assert.Equal(0D, p.NumericUpDownSliderValue.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub ThumbStyleRadiosSetStyleAndOffset()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        p.radBotThumb.Checked = True
        Assert.Equal(enumThumbStyle.Down, p.DbiSlideStandardHorz.ThumbStyle)
        ' The offset moves the thumb 15 pixels off the track: up for the horizontal slider, left
        ' for the vertical one. The top style flips the sign.
        Assert.Equal(New Point(0, -15), p.DbiSlideStandardHorz.ThumbOffset)
        Assert.Equal(New Point(-15, 0), p.DbiSlideStandardVert.ThumbOffset)
        p.radTopThumb.Checked = True
        Assert.Equal(enumThumbStyle.Up, p.DbiSlideStandardVert.ThumbStyle)
        Assert.Equal(New Point(15, 0), p.DbiSlideStandardVert.ThumbOffset)
        p.radRegThumb.Checked = True
        Assert.Equal(enumThumbStyle.Standard, p.DbiSlideStandardHorz.ThumbStyle)
        ' The standard style clears the offset back to Point.Empty.
        Assert.Equal(Point.Empty, p.DbiSlideStandardHorz.ThumbOffset)
        f.Close()
    End Sub

    <Fact>
    Public Sub BorderAndFillCombosSetBothSliders()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        Assert.Equal(Dbi.enumBorderType.none, p.DbiSlideStandardHorz.OuterBorder) ' from Load
        ' Indices follow the order of items in each combo: 3 gives raised, 7 gives roundEdge and 9
        ' gives CircleAboutCenter, each on both sliders.
        p.cboBorderType.SelectedIndex = 3
        Assert.Equal(Dbi.enumBorderType.raised, p.DbiSlideStandardVert.OuterBorder)
        p.cboInnerBorderType.SelectedIndex = 7
        Assert.Equal(Dbi.enumBorderType.roundEdge, p.DbiSlideStandardVert.InnerBorder)
        p.cboInnerFillType.SelectedIndex = 9
        Assert.Equal(Dbi.enumFillType.CircleAboutCenter, p.DbiSlideStandardVert.InnerFillType)
        f.Close()
    End Sub

    <Fact>
    Public Sub ToolTipPositionAndTypeAndTrackType()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        ' Index 3 of the position combo is ttpBottom, applied to both sliders.
        p.cboToolTipPosition.SelectedIndex = 3
        Assert.Equal(enumTipsPosition.ttpBottom, p.DbiSlideStandardHorz.ToolTipPosition)
        Assert.Equal(enumTipsPosition.ttpBottom, p.DbiSlideStandardVert.ToolTipPosition)
        p.RadAdvanced.Checked = True
        Assert.True(p.DbiSlideStandardVert.ToolTipAdvanced)
        p.RadRegular.Checked = True
        Assert.False(p.DbiSlideStandardHorz.ToolTipAdvanced)
        p.RadioButtonTTMarks.Checked = True
        Assert.Equal(enumTrackType.Marks, p.DbiSlideStandardHorz.TrackType)
        p.RadioButtonTTRuler.Checked = True
        Assert.Equal(enumTrackType.Ruler, p.DbiSlideStandardVert.TrackType)
        f.Close()
    End Sub

    <Fact>
    Public Sub ColourButtonSetsTheColourAndReopensTransparent()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        Assert.False(p.CheckBoxOuterBackTrans.Enabled) ' ticked by Load
        ClickAndPick(p.ButtonOuterBackColor, p.ColorDialogSlide, Color.Red)
        ' Both the slider and the sample label take the picked colour. Comparing ToArgb ignores
        ' whether the Color is a named one.
        Assert.Equal(Color.Red.ToArgb(), p.DbiSlideStandardVert.BackColor.ToArgb())
        Assert.Equal(Color.Red.ToArgb(), p.Label_OuterBackColor.BackColor.ToArgb())
        ' A real colour unticks the transparent box and enables it again.
        Assert.False(p.CheckBoxOuterBackTrans.Checked)
        Assert.True(p.CheckBoxOuterBackTrans.Enabled)
        ClickAndPick(p.ButtonSlideForeColor, p.ColorDialogSlide, Color.Green)
        Assert.Equal(Color.Green.ToArgb(), p.DbiSlideStandardHorz.ForeColor.ToArgb())
        f.Close()
    End Sub

    <Fact>
    Public Sub TransparentBoxesClearTheColourAndLock()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        p.CheckBoxICTransparent.Checked = True
        Assert.Equal(Color.Transparent, p.DbiSlideStandardHorz.InnerColor)
        Assert.Equal(Color.Transparent, p.DbiSlideStandardVert.InnerColor)
        ' Ticking a transparent box disables it, so it stays ticked until a colour button enables
        ' it again.
        Assert.False(p.CheckBoxICTransparent.Enabled)
        p.CheckBoxGCTTransparent.Checked = True
        Assert.Equal(Color.Transparent, p.DbiSlideStandardVert.InnerColorTo)
        Assert.Equal(Color.Transparent, p.DbiSlideStandardHorz.BackColor) ' from Load
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverShowsHelpAndLeavingRestoresTheInstructions()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucOptions)(f)
        Dim instructions = f.lblDesc.Text
        ' Raised directly because no real cursor moves. Entering a label replaces the
        ' instructions, and leaving puts them back.
        Raise(p.LabelFillType, "OnMouseEnter", EventArgs.Empty)
        Assert.StartsWith("FillType:", f.lblDesc.Text)
        Raise(p.LabelFillType, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(instructions, f.lblDesc.Text)
        p.RadVertical.Checked = True
        Raise(p.radTopThumb, "OnMouseEnter", EventArgs.Empty)
        ' In vertical mode, the help for the top-thumb radio describes the left side of the track.
        Assert.Contains("to the left of the track", f.lblDesc.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnThumbAndTrackAreLeftToTheHandlers()
        Dim f = Open(Of Form1)()
        f.buttonUserDrawn.PerformClick()
        Dim p = Page(Of ucUserDrawn)(f)
        Dim thumbs = 0, tracks = 0
        AddHandler p.DbiSlideUserDrawn.UserDrawnThumb, Sub(s, e) thumbs += 1
        AddHandler p.DbiSlideUserDrawn.UserDrawnTrack, Sub(s, e) tracks += 1
        p.DbiSlideUserDrawn.Refresh()
        ' In the page's default styles, neither user-drawn event is raised.
        Assert.Equal(0, thumbs + tracks)
        p.CheckBoxUserDrawnThumb.Checked = True
        p.CheckBoxUserDrawnTrack.Checked = True
        Assert.Equal(enumThumbStyle.UserDrawn, p.DbiSlideUserDrawn.ThumbStyle)
        Assert.Equal(enumTrackType.UserDrawn, p.DbiSlideUserDrawn.TrackType)
        p.DbiSlideUserDrawn.Refresh()
        Assert.True(thumbs > 0 AndAlso tracks > 0)
        p.CheckBoxUserDrawnThumb.Checked = False
        p.CheckBoxUserDrawnTrack.Checked = False
        ' Unticking restores ThumbPointyBottom and ColorGradient, not the Standard styles.
        Assert.Equal(enumThumbStyle.ThumbPointyBottom, p.DbiSlideUserDrawn.ThumbStyle)
        Assert.Equal(enumTrackType.ColorGradient, p.DbiSlideUserDrawn.TrackType)
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnAdvancedTipIsSizedAndPaintedByThePage()
        Dim f = Open(Of Form1)()
        f.buttonUserDrawn.PerformClick()
        Dim p = Page(Of ucUserDrawn)(f)
        Dim tip As UserDrawnAdvancedTipEventArgs = Nothing
        AddHandler p.DbiSlideUserDrawn.UserDrawnAdvancedTip, Sub(s, e) tip = e
        p.DbiSlideUserDrawn.Refresh()
        Assert.Null(tip) ' ShowDecide: no tip until a drag
        p.CheckBoxUserDrawnAdvancedTip.Checked = True
        Assert.Equal(enumTipsPosition.ShowAdvanced, p.DbiSlideUserDrawn.ToolTipPosition)
        p.DbiSlideUserDrawn.Refresh()
        ' The page sizes the tip 40 by 40. The tip carries the slider value 5 as text, and the
        ' page clears PaintTip so it can draw the tip itself.
        Assert.Equal(New Size(40, 40), tip.Rect.Size)
        Assert.Equal("5", tip.Text)
        Assert.False(tip.PaintTip)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridEditsTheSlider()
        Dim f = Open(Of Form1)()
        f.buttonPropertyGrid.PerformClick()
        Dim p = Page(Of ucPropertyGrid)(f)
        Assert.Same(p.DbiSlideProperty, p.PropertyGrid1.SelectedObject)
        ' Sets Value through the component model, as an edit in the grid would.
        TypeDescriptor.GetProperties(p.DbiSlideProperty)("Value").SetValue(p.DbiSlideProperty, 30)
        Assert.Equal(30, p.DbiSlideProperty.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        f.btnClose.PerformClick()
        ' Closing a shown non-modal form disposes it.
        Assert.True(f.IsDisposed)
    End Sub

End Class
