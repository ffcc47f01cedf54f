' Checks the button demo form, which hosts one page control at a time in PanelPageHost and swaps
' it when a menu button is clicked. Page returns the current page cast to the expected type, and
' Solid makes an 8x8 bitmap of one colour. CentrePixel draws a control into a bitmap and returns
' its middle pixel as ARGB, which lets picture tests tell which image a button is showing. The
' tests cover page switching and reuse, the styles page's starting values, combos, colour buttons
' and check boxes, hover help text, the images page, and the close button.
Imports Dbi.WinControl.Button
Imports dbiButtonDemo

Public Class P039Tests

    ''' <summary>
    ''' Only the host panel's first child is read, so the current page is expected at index 0.
    ''' DirectCast throws InvalidCastException if the page is not of type T.
    ''' </summary>
    Private Shared Function Page(Of T As Control)(ByVal f As Form1) As T
        Return DirectCast(f.PanelPageHost.Controls(0), T)
    End Function

    ''' <summary>
    ''' A small single-colour image is enough here: once the picture is centred on a button, the
    ''' button's middle pixel shows that colour.
    ''' </summary>
    Private Shared Function Solid(ByVal c As Color) As Bitmap
        Dim b As New Bitmap(8, 8)
        Using g As Graphics = Graphics.FromImage(b)
            g.Clear(c)
        End Using
        Return b
    End Function

    ''' <summary>
    ''' Integer division picks the middle pixel, so a 75x23 control is sampled at (37, 11). The
    ''' bitmap is disposed on return and only the ARGB value leaves.
    ''' </summary>
    Private Shared Function CentrePixel(ByVal c As Control) As Integer
        Using bmp As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
            Return bmp.GetPixel(c.Width \ 2, c.Height \ 2).ToArgb()
        End Using
    End Function

    <Fact>
    Public Sub EachPageOpensFromItsButton()
        Dim f As Form1 = Open(Of Form1)()
        Assert.IsType(Of ucDefiningStyles)(f.PanelPageHost.Controls(0))
        f.buttonImagesSounds.PerformClick()
        Assert.IsType(Of ucImagesSounds)(f.PanelPageHost.Controls(0))
        f.buttonMasks.PerformClick()
        Assert.IsType(Of ucIrregularShape)(f.PanelPageHost.Controls(0))
        f.buttonSoundsTransaparency.PerformClick()
        Dim st As ucSoundTransparency = Page(Of ucSoundTransparency)(f)
        ' The sounds page is expected to come with a picture-only button whose hover sound is
        ' Whoosh.wav.
        Assert.True(st.DbiButtonST2.PicOnly)
        Assert.Equal("Whoosh.wav", st.DbiButtonST2.SoundOver)
        f.buttonPropertyGrid.PerformClick()
        Dim pg As ucPropertyGrid = Page(Of ucPropertyGrid)(f)
        Assert.Same(pg.DbiButtonProperties, pg.PropertyGridDBIButton.SelectedObject)
        ' Opening the property-grid page binds its grid to its own sample button and also rewrites
        ' the main description label.
        Assert.StartsWith("dbiButton is written", f.lblDescMain.Text)
        Dim first As Control = Nothing
        f.buttonDefiningStyles.PerformClick()
        first = f.PanelPageHost.Controls(0)
        f.buttonMasks.PerformClick()
        f.buttonDefiningStyles.PerformClick()
        ' Returning to the styles page must give back the same control instance, so pages are kept
        ' rather than rebuilt and their state survives switching.
        Assert.Same(first, f.PanelPageHost.Controls(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub StylesPageStartsFromTheButtonsValues()
        Dim f As Form1 = Open(Of Form1)()
        Dim p As ucDefiningStyles = Page(Of ucDefiningStyles)(f)
        ' Designer: ArrowDirection Right, FlatStyle Modern, colours Transparent.
        Assert.Equal(3, p.cboArrowDirection.SelectedIndex)
        Assert.Equal(1, p.cboFlatStyle.SelectedIndex)
        Assert.Equal(0, p.cboFillType.SelectedIndex)
        ' The arrow-type combo's index is expected to equal the enum's integer value, so its items
        ' follow the enum's order.
        Assert.Equal(CInt(Dbi.enumArrowType.dbiNone), p.cboArrowType.SelectedIndex)
        Assert.True(p.CheckBoxBCTransparent.Checked)
        Assert.Equal("Round Edge", p.cboBorderType.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CombosSetTheSampleButton()
        Dim f As Form1 = Open(Of Form1)()
        Dim p As ucDefiningStyles = Page(Of ucDefiningStyles)(f)
        ' Flat style index 0 is Standard, which enables the border combo. Index 1 disables it
        ' again at the end of this test.
        p.cboFlatStyle.SelectedIndex = 0
        Assert.Equal(enumFlatStyle.Standard, p.DbiButtonStandard.FlatStyle)
        Assert.True(p.cboBorderType.Enabled)
        ' Combo index to value, as asserted below: border 3 is dbiRaised, down 6 is
        ' dbiLoweredThin, over 1 is dbiNone. In the later combos, fill 4 is dbiReverseDiagonal,
        ' arrow type 2 is dbiLineTypeOne and direction 2 is dbiLeft.
        p.cboBorderType.SelectedIndex = 3
        p.cboBorderDown.SelectedIndex = 6
        p.cboBorderOver.SelectedIndex = 1
        Assert.Equal(Dbi.enumBorderType.dbiRaised, p.DbiButtonStandard.BorderType)
        Assert.Equal(Dbi.enumBorderType.dbiLoweredThin, p.DbiButtonStandard.BorderDown)
        Assert.Equal(Dbi.enumBorderType.dbiNone, p.DbiButtonStandard.BorderOver)
        p.cboFillType.SelectedIndex = 4
        Assert.Equal(Dbi.enumFillType.dbiReverseDiagonal, p.DbiButtonStandard.BackFillType)
        p.cboArrowType.SelectedIndex = 2
        Assert.Equal(Dbi.enumArrowType.dbiLineTypeOne, p.DbiButtonStandard.ArrowType)
        Assert.True(p.cboArrowDirection.Enabled)
        p.cboArrowDirection.SelectedIndex = 2
        Assert.Equal(Dbi.enumArrowDirection.dbiLeft, p.DbiButtonStandard.ArrowDirection)
        ' Choosing Left is expected to move the arrow offset to (-100, 0) as well.
        Assert.Equal(New Point(-100, 0), p.DbiButtonStandard.ArrowOffset)
        p.cboFlatStyle.SelectedIndex = 1
        Assert.False(p.cboBorderType.Enabled)
        ' Switching back to Modern disables the border combo and resets the border type to
        ' RoundEdge.
        Assert.Equal(Dbi.enumBorderType.dbiRoundEdge, p.DbiButtonStandard.BorderType)
        f.Close()
    End Sub

    <Fact>
    Public Sub ColourButtonsSetTheColourAndItsSwatch()
        Dim f As Form1 = Open(Of Form1)()
        Dim p As ucDefiningStyles = Page(Of ucDefiningStyles)(f)
        ' The colour is set on the button before the click, so the accepted dialog is expected to
        ' hand back the same red.
        p.DbiButtonStandard.BackColorTo = Color.Red
        AcceptNextDialog(f)
        p.ButtonGradTo.PerformClick()
        Assert.Equal(Color.Red.ToArgb(), p.DbiButtonStandard.BackColorTo.ToArgb())
        Assert.Equal(p.DbiButtonStandard.BackColorTo, p.LabelColorTo.BackColor)
        ' Picking a real colour leaves the matching transparent check box enabled and unticked.
        Assert.True(p.CheckBoxGCTTransparent.Enabled)
        Assert.False(p.CheckBoxGCTTransparent.Checked)
        p.DbiButtonStandard.BackColorFrom = Color.Lime
        AcceptNextDialog(f)
        p.ButtonGradFrom.PerformClick()
        Assert.Equal(Color.Lime.ToArgb(), p.LabelColorFrom.BackColor.ToArgb())
        ' The back colour stays Transparent and is compared by name, because Transparent is a
        ' named colour.
        Assert.Equal("Transparent", p.DbiButtonStandard.BackColor.Name)
        f.Close()
    End Sub

    <Fact>
    Public Sub CheckBoxesSetTheSampleButton()
        Dim f As Form1 = Open(Of Form1)()
        Dim p As ucDefiningStyles = Page(Of ucDefiningStyles)(f)
        Assert.True(p.CheckBoxGCDTransparent.Enabled)
        ' Ticking Transparent for the down colour sets that colour and then disables the check box
        ' itself.
        p.CheckBoxGCDTransparent.Checked = True
        Assert.Equal(Color.Transparent, p.DbiButtonStandard.BackColorDown)
        Assert.False(p.CheckBoxGCDTransparent.Enabled)
        p.chkToggle.Checked = True
        Assert.True(p.DbiButtonStandard.Toggle)
        ' A click on the toggle button is expected to leave focus drawing on, with black as the
        ' focus colour.
        p.DbiButtonStandard.PerformClick()
        Assert.True(p.DbiButtonStandard.DrawFocus)
        Assert.Equal(Color.Black, p.DbiButtonStandard.FocusColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverShowsTheHelpText()
        Dim f As Form1 = Open(Of Form1)()
        Dim p As ucDefiningStyles = Page(Of ucDefiningStyles)(f)
        ' Hover is simulated by raising OnMouseEnter and OnMouseLeave directly. Leaving clears the
        ' page's help text and returns the main label to its prompt.
        Raise(p.LabelFillType, "OnMouseEnter", EventArgs.Empty)
        Assert.StartsWith("FillType:", p.lblDesc.Text)
        Raise(p.LabelFillType, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("", p.lblDesc.Text)
        Assert.StartsWith("Place mouse over", f.lblDescMain.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ImagesPageSetsPictureTextAndPositions()
        Dim f As Form1 = Open(Of Form1)()
        f.buttonImagesSounds.PerformClick()
        Dim p As ucImagesSounds = Page(Of ucImagesSounds)(f)
        p.RadioButtonPrint.Checked = True
        Assert.Equal("Print", p.DbiButtonImage.Text)
        Assert.NotNull(p.DbiButtonImage.Picture)
        p.cboPicPosition.SelectedItem = "MiddleLeft"
        p.cboTextPosition.SelectedItem = "TopRight"
        Assert.Equal(ContentAlignment.MiddleLeft, p.DbiButtonImage.PicPosition)
        Assert.Equal(ContentAlignment.TopRight, p.DbiButtonImage.TextAlign)
        f.Close()
    End Sub

    <Fact>
    Public Sub DisabledAndToggledButtonsShowTheirPictures()
        Dim f As Form1 = Open(Of Form1)()
        f.buttonImagesSounds.PerformClick()
        Dim p As ucImagesSounds = Page(Of ucImagesSounds)(f)
        ' Solid pictures make each state readable from one centre pixel: red when enabled, gray
        ' when disabled.
        p.DbiButtonImages.Picture = Solid(Color.Red)
        p.DbiButtonImages.PictureDisable = Solid(Color.Gray)
        p.DbiButtonImages.PicPosition = ContentAlignment.MiddleCenter
        Assert.Equal(Color.Red.ToArgb(), CentrePixel(p.DbiButtonImages))
        p.CheckBoxDisabled.Checked = True
        Assert.False(p.DbiButtonImages.Enabled)
        Assert.Equal(Color.Gray.ToArgb(), CentrePixel(p.DbiButtonImages))
        ' DbiButton1 is a toggle: a click leaves it down (PictureDown), the next lets it up.
        p.DbiButton1.Picture = Solid(Color.Red)
        p.DbiButton1.PictureDown = Solid(Color.Blue)
        p.DbiButton1.PicPosition = ContentAlignment.MiddleCenter
        p.DbiButton1.PerformClick()
        Assert.Equal(Color.Blue.ToArgb(), CentrePixel(p.DbiButton1))
        p.DbiButton1.PerformClick()
        Assert.Equal(Color.Red.ToArgb(), CentrePixel(p.DbiButton1))
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverShowsPictureOver()
        Dim f As Form1 = Open(Of Form1)()
        f.buttonMasks.PerformClick()
        Dim b As dbiButton = Page(Of ucIrregularShape)(f).DbiButton4
        b.PictureMask = Nothing
        b.Picture = Solid(Color.Red)
        b.PictureOver = Solid(Color.Blue)
        b.PicPosition = ContentAlignment.MiddleCenter
        ' Entering must show PictureOver, which is blue, and leaving must return to Picture, which
        ' is red.
        Raise(b, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(Color.Blue.ToArgb(), CentrePixel(b))
        Raise(b, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.Red.ToArgb(), CentrePixel(b))
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f As Form1 = Open(Of Form1)()
        f.ButtonClose.PerformClick()
        ' Either disposal or hiding is accepted as closed.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
