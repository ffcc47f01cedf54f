' Tests drive the label demo form as a user would. Each test opens Form1, changes a combo, check
' box or colour button, and then checks the demo label's properties and the small swatch labels
' that echo the chosen colours before closing the form. Colour buttons open a modal colour dialog,
' so PickColour passes the button's click to AnswerDialog together with an action that sets the
' dialog's Color. The gradient test renders the label into a bitmap and samples pixels instead of
' reading properties.
Imports Dbi
Imports dbiLabel_General_Demo

Public Class P001Tests

    ''' <summary>Clicks the button and picks the colour in the colour dialog it opens.</summary>
    Private Shared Sub PickColour(ByVal f As Form1, ByVal button As Button, ByVal picked As Color)
        ' The test never sets the label's colour itself, only ColorDialogLabel's. A matching label
        ' colour afterwards therefore shows that the button's handler carried the dialog result
        ' across.
        AnswerDialog(AddressOf button.PerformClick, Sub() f.ColorDialogLabel.Color = picked)
    End Sub

    <Fact>
    Public Sub FillTypeComboSetsTheFill()
        Dim f As Form1 = Open(Of Form1)()
        ' Indexes follow the combo's item order: 3 maps to FillDiagonal and 14 to FillStarBurst.
        ' Reordering or inserting items changes which fill each index gives.
        f.cboFillType.SelectedIndex = 3
        Assert.Equal(enumFillType.FillDiagonal, f.DbiLabelStandard.FillType)
        f.cboFillType.SelectedIndex = 14
        Assert.Equal(enumFillType.FillStarBurst, f.DbiLabelStandard.FillType)
        f.Close()
    End Sub

    <Fact>
    Public Sub BackColourPickersAndTransparentBoxes()
        Dim f As Form1 = Open(Of Form1)()
        ' Ticking Transparent sets BackColor to Color.Transparent and also disables the box, so it
        ' can't be unticked directly. Picking a real colour is what re-enables the box and clears
        ' the tick.
        f.CheckBoxBCTransparent.Checked = True
        Assert.Equal(Color.Transparent, f.DbiLabelStandard.BackColor)
        Assert.False(f.CheckBoxBCTransparent.Enabled)
        PickColour(f, f.ButtonLabelBackColor, Color.Red)
        Assert.Equal(Color.Red, f.DbiLabelStandard.BackColor)
        Assert.Equal(Color.Red, f.LabelBackColor.BackColor)
        Assert.True(f.CheckBoxBCTransparent.Enabled)
        Assert.False(f.CheckBoxBCTransparent.Checked)
        ' The gradient-to box works the same way on BackColorTo. Picking Navy shows on the
        ' LabelColorTo swatch and re-enables the box.
        f.CheckBoxGCTTransparent.Checked = True
        Assert.Equal(Color.Transparent, f.DbiLabelStandard.BackColorTo)
        PickColour(f, f.ButtonLabelGradTo, Color.Navy)
        Assert.Equal(Color.Navy, f.LabelColorTo.BackColor)
        Assert.True(f.CheckBoxGCTTransparent.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub BorderTypeAndColour()
        Dim f As Form1 = Open(Of Form1)()
        ' Index 3 of the border combo is BorderRaised. The border colour also updates the
        ' LabelBorder_Color swatch.
        f.cboBorderType.SelectedIndex = 3
        Assert.Equal(enumBorderType.BorderRaised, f.DbiLabelStandard.BorderType)
        PickColour(f, f.ButtonLabelBorderColor, Color.Green)
        Assert.Equal(Color.Green, f.DbiLabelStandard.BorderColor)
        Assert.Equal(Color.Green, f.LabelBorder_Color.BackColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub ShadowAndOutlineText()
        Dim f As Form1 = Open(Of Form1)()
        f.CheckBoxShadowText.Checked = True
        Assert.True(f.DbiLabelStandard.ShadowText)
        ' The shadow colour is checked only on its swatch. The outline colour is checked on both
        ' the label's OutlineColor and its swatch.
        PickColour(f, f.ButtonShadowColour, Color.Gray)
        Assert.Equal(Color.Gray, f.LabelShadowTextColor.BackColor)
        PickColour(f, f.ButtonOutlineColour, Color.Orange)
        Assert.Equal(Color.Orange, f.DbiLabelStandard.OutlineColor)
        Assert.Equal(Color.Orange, f.LabelOutlineTextColor.BackColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub RefreshRestoresTheBaseline()
        Dim f As Form1 = Open(Of Form1)()
        ' Several settings are moved off the baseline first, including a Transparent back colour
        ' that disables its box. The refresh must undo each of them: fill, border, shadow, both
        ' colours and the box's Enabled state.
        f.cboFillType.SelectedIndex = 0
        f.cboBorderType.SelectedIndex = 2
        f.CheckBoxShadowText.Checked = True
        f.CheckBoxBCTransparent.Checked = True
        f.btnLabelRefresh.PerformClick()
        Assert.Equal(enumFillType.FillHorizontal, f.DbiLabelStandard.FillType)
        Assert.Equal(enumBorderType.BorderRoundedEdge, f.DbiLabelStandard.BorderType)
        Assert.False(f.DbiLabelStandard.ShadowText)
        Assert.Equal(Color.White, f.DbiLabelStandard.BackColor)
        Assert.Equal(Color.Cyan, f.DbiLabelStandard.BackColorTo)
        Assert.True(f.CheckBoxBCTransparent.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub MaskingComboSetsTheMaskColour()
        Dim f As Form1 = Open(Of Form1)()
        Assert.NotNull(f.DbiLabelMasking.Image)
        ' MaskColor starts empty even though the image is already loaded. Combo index 0 then gives
        ' Blue and index 1 gives Black.
        Assert.True(f.DbiLabelMasking.MaskColor.IsEmpty)
        f.cboMasking.SelectedIndex = 0
        Assert.Equal(Color.Blue, f.DbiLabelMasking.MaskColor)
        f.cboMasking.SelectedIndex = 1
        Assert.Equal(Color.Black, f.DbiLabelMasking.MaskColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridEditsTheLabel()
        Dim f As Form1 = Open(Of Form1)()
        ' Same is used rather than Equal because the grid must hold this very label instance, so
        ' grid edits change that label.
        Assert.Same(f.DbiLabelProperty, f.PropertyGridDbiLabel.SelectedObject)
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverAndTabsWriteTheHelpText()
        Dim f As Form1 = Open(Of Form1)()
        ' Raise calls the label's protected mouse handlers by name. The help text starts with the
        ' hovered property's name and goes back to the "Place mouse over" prompt on leave, while
        ' switching to the second tab writes that tab's masking text.
        Raise(f.LabelFillType, "OnMouseEnter")
        Assert.StartsWith("FillType:", f.lblDesc.Text)
        Raise(f.LabelFillType, "OnMouseLeave")
        Assert.StartsWith("Place mouse over", f.lblDesc.Text)
        f.TabControl1.SelectedIndex = 1
        Assert.StartsWith("You can mask", f.lblDesc.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        Dim f As Form1 = Open(Of Form1)()
        ' The close button disposes the form, so no Close call follows.
        f.ButtonClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>A gradient fill paints BackColor at one edge and BackColorTo at the other; Solid paints one colour.</summary>
    <Fact>
    Public Sub GradientFillPaintsBothColours()
        Dim f As Form1 = Open(Of Form1)()
        Dim l = f.DbiLabelStandard
        ' With empty text and no border, only the fill lies under the sampled pixels. The samples
        ' are one pixel in from the left edge and two from the right, halfway down, where Height \
        ' 2 rounds down.
        l.Text = ""
        l.BorderType = enumBorderType.BorderNone
        Using bmp As New Bitmap(l.Width, l.Height)
            l.DrawToBitmap(bmp, New Rectangle(0, 0, l.Width, l.Height))
            ' The thresholds fit a White-to-Cyan gradient, the colours the refresh test restores.
            ' Red falls from 255 at the left edge to 0 at the right.
            Assert.True(bmp.GetPixel(1, l.Height \ 2).R > 240)
            Assert.True(bmp.GetPixel(l.Width - 2, l.Height \ 2).R < 20)
        End Using
        ' Index 0 is the one-colour fill, so even the pixel at the far right is exactly White.
        f.cboFillType.SelectedIndex = 0
        Using bmp As New Bitmap(l.Width, l.Height)
            l.DrawToBitmap(bmp, New Rectangle(0, 0, l.Width, l.Height))
            Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(l.Width - 2, l.Height \ 2).ToArgb())
        End Using
        f.Close()
    End Sub

End Class
