' Tests the tooltip demo. It changes the form's inputs and checks DbiTips1 properties, or it calls
' protected mouse handlers through Helpers.Raise and inspects the tip windows that ShownTips finds
' by their title. Settings chosen through a colour or font dialog go through AnswerOk, which
' starts a polling timer before it runs the action. That way the modal dialog is answered while
' the action is still waiting on it. The last test calls the form's DPI helper directly and checks
' that the layout scales in proportion.
Imports Dbi.WinControl.Tips
Imports dbiTipsGeneral

Public Class P051Tests

    ''' <summary>Opens the form with the mouse pointer away from it, so only the test's own actions raise tips.</summary>
    Friend Shared Function OpenForm() As FormMain
        Cursor.Position = New Point(0, 0)
        Return Open(Of FormMain)()
    End Function

    <Fact>
    Public Sub ControlStyleReadsBackIntoThePanels()
        Dim f = OpenForm()
        ' Picking Dark is expected to copy the style's colours back into the colour panels and set
        ' the fill combo to Vertical. The body colour panel shows white.
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Dark
        Assert.Equal(enumControlStyle.Dark, f.DbiTips1.ControlStyle)
        Assert.Equal(f.DbiTips1.BackColor, f.PanelBackColor.BackColor)
        Assert.Equal(f.DbiTips1.BackColorTo, f.PanelBackColorTo.BackColor)
        Assert.Equal(Color.White, f.PanelBodyForeColor.BackColor)
        Assert.Equal(f.DbiTips1.HeaderForeColor, f.PanelHeaderForeColor.BackColor)
        Assert.Equal(f.DbiTips1.FooterForeColor, f.PanelFooterForeColor.BackColor)
        Assert.Equal(Dbi.enumFillType.Vertical, f.ComboBoxFillType.SelectedValue)
        ' Classic switches the border combo to BS_Rectangle and clears the shadow box, both in the
        ' check box and on the control.
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Classic
        Assert.Equal(enumBorderStyle.BS_Rectangle, f.ComboBoxBorderStyle.SelectedValue)
        Assert.False(f.CheckBoxShadowbox.Checked)
        Assert.False(f.DbiTips1.ShadowBox)
        Assert.Equal(f.DbiTips1.BorderColor, f.PanelBorderColor.BackColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub GeneralFillBorderAndShadowReachTheTips()
        Dim f = OpenForm()
        Assert.Equal(Dbi.enumFillType.Solid, f.DbiTips1.FillType)
        Assert.Equal(enumBorderStyle.Regular, f.DbiTips1.BorderStyle)
        f.ComboBoxFillType.SelectedItem = Dbi.enumFillType.Diagonal
        Assert.Equal(Dbi.enumFillType.Diagonal, f.DbiTips1.FillType)
        f.ComboBoxBorderStyle.SelectedItem = enumBorderStyle.None
        Assert.Equal(enumBorderStyle.None, f.DbiTips1.BorderStyle)
        f.CheckBoxShadowbox.Checked = False
        Assert.False(f.DbiTips1.ShadowBox)
        f.Close()
    End Sub

    <Fact>
    Public Sub HeaderSettingsReachTheTips()
        Dim f = OpenForm()
        ' The header starts with no image. Choosing image 3 sets one, and choosing None clears it
        ' again.
        Assert.Null(f.DbiTips1.HeaderImage)
        f.CheckBoxHeaderVisible.Checked = False
        Assert.False(f.DbiTips1.HeaderVisible)
        f.TextBoxHeaderText.Text = "New header"
        Assert.Equal("New header", f.DbiTips1.HeaderText)
        f.RadioButtonImage3.Checked = True
        Assert.NotNull(f.DbiTips1.HeaderImage)
        f.RadioButtonImageNone.Checked = True
        Assert.Null(f.DbiTips1.HeaderImage)
        f.Close()
    End Sub

    <Fact>
    Public Sub FooterSettingsReachTheTips()
        Dim f = OpenForm()
        ' The footer test runs the other way round: an image is present at start, None removes it
        ' and image 8 restores one.
        Assert.NotNull(f.DbiTips1.FooterImage)
        f.CheckBoxFooterVisible.Checked = False
        Assert.False(f.DbiTips1.FooterVisible)
        f.TextBoxFooterText.Text = "See the help"
        Assert.Equal("See the help", f.DbiTips1.FooterText)
        f.RadioButtonFImageNone.Checked = True
        Assert.Null(f.DbiTips1.FooterImage)
        f.RadioButtonFImage8.Checked = True
        Assert.NotNull(f.DbiTips1.FooterImage)
        f.Close()
    End Sub

    ''' <summary>Presses OK on the modal dialog that the action opens (the dialog's own window, found once it shows).</summary>
    Friend Shared Sub AnswerOk(ByVal action As Action)
        ' Each tick scans a copy of OpenForms, taken by ToList, so that closing or answering a
        ' window cannot change the collection while it is being enumerated. At 200 ms a tick,
        ' ticks > 50 is about 10 seconds.
        Dim t As New Timer With {.Interval = 200}
        Dim ticks As Integer = 0
        AddHandler t.Tick, Sub()
                               ticks += 1
                               For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim ok = FindButton(w, "OK")
                                   If w.Modal AndAlso ok IsNot Nothing Then t.Stop() : ok.PerformClick() : Return
                                   ' Never leave a test waiting: after 10 s the dialog is closed unanswered.
                                   If w.Modal AndAlso ticks > 50 Then t.Stop() : w.Close() : Return
                               Next
                           End Sub
        t.Start()
        ' The action blocks in the dialog's modal loop, which still runs this timer. The timer is
        ' disposed only once the action returns.
        action()
        t.Dispose()
    End Sub

    <Fact>
    Public Sub ColourAndFontDialogsReachTheTips()
        Dim f = OpenForm()
        ' The panel colour is set first, and OK is pressed without any change. The result must be
        ' red, so the dialog is expected to start from the panel's colour and OK applies it to the
        ' tips.
        f.PanelBackColor.BackColor = Color.Red
        AnswerOk(Sub() f.ButtonBackColorSelect.PerformClick())
        Assert.Equal(Color.Red.ToArgb(), f.DbiTips1.BackColor.ToArgb())
        f.PanelBodyForeColor.BackColor = Color.Green
        AnswerOk(Sub() f.ButtonBodyForeColorSelect.PerformClick())
        Assert.Equal(Color.Green.ToArgb(), f.DbiTips1.BodyForeColor.ToArgb())
        f.DbiTips1.HeaderFont = New Font(FontFamily.GenericSerif, 14.0F)
        AnswerOk(Sub() f.ButtonHeaderFont.PerformClick())
        ' Compared to one decimal place, since the point size is a float. Assert.Same then
        ' requires that the tips hold the dialog's own Font object.
        Assert.Equal(14.0F, f.DbiTips1.HeaderFont.SizeInPoints, 1)
        Assert.Same(f.FontDialog1.Font, f.DbiTips1.HeaderFont)
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverOnTheSampleButtonShowsTheSnapshotTip()
        Dim f = OpenForm()
        ' A hover on the sample button must show exactly one tip. Its Tag carries the
        ' dbiTipsObject, whose body image matches the button's size and whose pop delay is 10
        ' seconds.
        Raise(f.buttonTipObject, "OnMouseHover", EventArgs.Empty)
        Dim tips = ShownTips()
        Assert.Single(tips)
        Dim tip = CType(tips(0).Tag, dbiTipsObject)
        Assert.NotNull(tip.BodyImage)
        Assert.Equal(f.buttonTipObject.Size, tip.BodyImage.Size)
        Assert.StartsWith("This is an example of creating a tooltip", tip.BodyText)
        Assert.Equal(10000, tip.AutoPopDelay)
        Raise(f.buttonTipObject, "OnMouseLeave", EventArgs.Empty)
        Assert.Empty(ShownTips())
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnTipPaintsTheBodyInBlue()
        Dim f = OpenForm()
        f.CheckBoxUserDrawnTip.Checked = True
        Raise(f.buttonTipObject, "OnMouseHover", EventArgs.Empty)
        Dim tips = ShownTips()
        Assert.Single(tips)
        Dim w As Form = tips(0)
        Assert.StartsWith("This is an example of using the User Drawn Body", CType(w.Tag, dbiTipsObject).BodyText)
        Dim blue As Integer = 0
        Using bmp As New Bitmap(w.Width, w.Height)
            w.DrawToBitmap(bmp, New Rectangle(0, 0, w.Width, w.Height))
            For x As Integer = 0 To bmp.Width - 1
                For y As Integer = 0 To bmp.Height - 1
                    Dim c = bmp.GetPixel(x, y)
                    ' Counts strongly blue pixels (B above 200, R and G below 80) over the whole
                    ' tip window. More than 20 are needed to show the user-drawn body was painted.
                    If c.B > 200 AndAlso c.R < 80 AndAlso c.G < 80 Then blue += 1
                Next
            Next
        End Using
        Assert.True(blue > 20, "blue pixels: " & blue)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickShowsTheCodeImageThatOutlivesTheNextLeave()
        Dim f = OpenForm()
        ' A click shows an image-only tip placed 40 and 100 pixels from the form's top-left
        ' corner.
        f.buttonTipObject.PerformClick()
        Dim tips = ShownTips()
        Assert.Single(tips)
        Dim tip = CType(tips(0).Tag, dbiTipsObject)
        Assert.True(tip.ImageOnly)
        Assert.Equal(New Point(f.Location.X + 40, f.Location.Y + 100), tips(0).Location)
        ' The first leave after the click keeps the tip, and only the second leave hides it.
        Raise(f.buttonTipObject, "OnMouseLeave", EventArgs.Empty)
        Assert.Single(ShownTips())
        Raise(f.buttonTipObject, "OnMouseLeave", EventArgs.Empty)
        Assert.Empty(ShownTips())
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverTipOnAControlShowsItsTextAndHidesOnLeave()
        Dim f = OpenForm()
        Raise(f.ButtonExit, "OnMouseEnter", EventArgs.Empty)
        ' No tip is shown right on entry. Waiting the initial delay plus 300 ms lets the tip's
        ' timer fire.
        Assert.Empty(ShownTips())
        Wait(f.DbiTips1.InitialDelay + 300)
        Dim tips = ShownTips()
        Assert.Single(tips)
        Assert.Equal("Click to exit the dbiTips General Demo.", CType(tips(0).Tag, dbiTipsObject).BodyText)
        Raise(f.ButtonExit, "OnMouseLeave", EventArgs.Empty)
        Assert.Empty(ShownTips())
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyInspectorTogglesAndCloseCloses()
        Dim f = OpenForm()
        Dim link = f.LinkLabeldbiTipsProperties
        Assert.False(f.PropertyGrid1.Visible)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Assert.True(f.PropertyGrid1.Visible)
        Assert.Same(f.DbiTips1, f.PropertyGrid1.SelectedObject)
        ' Each link click toggles the grid, and the link text is expected to switch to the hide
        ' wording while the grid is shown.
        Assert.Equal("Hide dbiTips Property Inspector", link.Text)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Assert.False(f.PropertyGrid1.Visible)
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>hookFormObjects (the 120-DPI rule) scales the form and its controls, sizes and locations, by 120/96.</summary>
    <Fact>
    Public Sub HookFormObjectsScalesTheLayoutUp()
        Dim f = OpenForm()
        Dim box As Rectangle = f.TextBoxHeaderText.Bounds
        Dim width As Integer = f.Width
        ' Positions and widths are checked against 1.25 times their old values, with ±1 for
        ' rounding. A 200-pixel-wide box, for example, must end up 249 to 251 wide. The form width
        ' allows ±2.
        dbiTipsGeneral._96120DPI.hookFormObjects(f, 1, 2)
        Assert.InRange(f.TextBoxHeaderText.Left, CInt(box.X * 1.25) - 1, CInt(box.X * 1.25) + 1)
        Assert.InRange(f.TextBoxHeaderText.Width, CInt(box.Width * 1.25) - 1, CInt(box.Width * 1.25) + 1)
        Assert.InRange(f.Width, CInt(width * 1.25) - 2, CInt(width * 1.25) + 2)
        ' testDPISetting is still expected to report 96 after the scaling.
        Assert.Equal(96, dbiTipsGeneral._96120DPI.testDPISetting(f))
        f.Close()
    End Sub

End Class
