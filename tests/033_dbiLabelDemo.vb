' Checks that each control on the label demo form sets the matching dbiLabel property, and that
' border colour and angle change what is painted. Properties are checked directly where possible,
' and pixels where only the drawing shows the effect. Snapshot renders the control to a bitmap,
' SamePixels compares two bitmaps on a sparse grid, and HasRed looks for a strongly red pixel.
Imports dbiLabelDemo
Imports Dbi.WinControl.Label

Public Class P033Tests

    <Fact>
    Public Sub CheckBoxesSetTheLabel()
        Dim f As Form1 = Open(Of Form1)()
        Dim l = Ctl(Of dbiLabel)(f, "dbiLabel1")
        Ctl(Of CheckBox)(f, "checkBorder").Checked = True
        Assert.Equal(Color.Red, l.TextBorderColor)
        Ctl(Of CheckBox)(f, "checkBorder").Checked = False
        ' Clearing the box must leave Color.Empty, not some other colour.
        Assert.True(l.TextBorderColor.IsEmpty)
        ' Each box is toggled from its starting value, so the test holds for either starting
        ' state.
        Ctl(Of CheckBox)(f, "checkShadow").Checked = Not Ctl(Of CheckBox)(f, "checkShadow").Checked
        Assert.Equal(Ctl(Of CheckBox)(f, "checkShadow").Checked, l.ShadowText)
        Ctl(Of CheckBox)(f, "checkWordWrap").Checked = Not Ctl(Of CheckBox)(f, "checkWordWrap").Checked
        Assert.Equal(Ctl(Of CheckBox)(f, "checkWordWrap").Checked, l.WordWrap)
        Ctl(Of CheckBox)(f, "checkEllipsis").Checked = Not Ctl(Of CheckBox)(f, "checkEllipsis").Checked
        Assert.Equal(Ctl(Of CheckBox)(f, "checkEllipsis").Checked, l.AutoEllipsis)
        Ctl(Of CheckBox)(f, "checkMnemonic").Checked = Not Ctl(Of CheckBox)(f, "checkMnemonic").Checked
        Assert.Equal(Ctl(Of CheckBox)(f, "checkMnemonic").Checked, l.UseMnemonic)
        Ctl(Of CheckBox)(f, "checkBrush").Checked = True
        Assert.Equal(enumBrushType.Texture, l.TextBrushType)
        Ctl(Of CheckBox)(f, "checkBrush").Checked = False
        Assert.Equal(enumBrushType.Solid, l.TextBrushType)
        f.Close()
    End Sub

    <Fact>
    Public Sub AlignmentComboSetsTextAlign()
        Dim f As Form1 = Open(Of Form1)()
        Assert.Equal(ContentAlignment.MiddleCenter, Ctl(Of dbiLabel)(f, "dbiLabel1").TextAlign)
        ' Index 0 gives TopLeft and index 8 gives BottomRight, following the combo's item order.
        Ctl(Of ComboBox)(f, "comboAlign").SelectedIndex = 0
        Assert.Equal(ContentAlignment.TopLeft, Ctl(Of dbiLabel)(f, "dbiLabel1").TextAlign)
        Ctl(Of ComboBox)(f, "comboAlign").SelectedIndex = 8
        Assert.Equal(ContentAlignment.BottomRight, Ctl(Of dbiLabel)(f, "dbiLabel1").TextAlign)
        f.Close()
    End Sub

    <Fact>
    Public Sub AngleTrackBarTurnsTheText()
        Dim f As Form1 = Open(Of Form1)()
        Dim l = Ctl(Of dbiLabel)(f, "dbiLabel1")
        Dim before As Bitmap = Snapshot(l)
        Ctl(Of TrackBar)(f, "trackBar1").Value = 90
        ' Setting Value from code does not raise Scroll, so OnScroll is raised by hand to run the
        ' form's handler.
        Raise(Ctl(Of TrackBar)(f, "trackBar1"), "OnScroll")
        Assert.Equal(90, l.TextAngle)
        Dim after As Bitmap = Snapshot(l)
        ' At least one sampled pixel must differ once the text is turned.
        Assert.False(SamePixels(before, after))
        f.Close()
    End Sub

    <Fact>
    Public Sub TextBoxIsCopiedIntoTheLabel()
        Dim f As Form1 = Open(Of Form1)()
        Ctl(Of TextBox)(f, "textBox1").Text = "Hello label"
        Assert.Equal("Hello label", Ctl(Of dbiLabel)(f, "dbiLabel1").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        Dim f As Form1 = Open(Of Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>The text border is painted only while its colour is set: Empty draws no red.</summary>
    <Fact>
    Public Sub TextBorderPaintsOnlyWhenSet()
        Dim f As Form1 = Open(Of Form1)()
        ' Wide letters give the border more pixels to find.
        Ctl(Of TextBox)(f, "textBox1").Text = "WWWW"
        Ctl(Of CheckBox)(f, "checkBorder").Checked = True
        Assert.True(HasRed(Snapshot(Ctl(Of dbiLabel)(f, "dbiLabel1"))))
        Ctl(Of CheckBox)(f, "checkBorder").Checked = False
        Assert.False(HasRed(Snapshot(Ctl(Of dbiLabel)(f, "dbiLabel1"))))
        f.Close()
    End Sub

    Private Shared Function Snapshot(ByVal c As Control) As Bitmap
        Dim bmp As New Bitmap(c.Width, c.Height)
        ' DrawToBitmap has the control paint into the bitmap, so overlapping windows do not affect
        ' the result.
        c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
        Return bmp
    End Function

    Private Shared Function SamePixels(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        ' Every second pixel in each direction is read, with indexes taken from a's size, so b
        ' must be at least that large. Both bitmaps here are snapshots of the same control.
        For x As Integer = 0 To a.Width - 1 Step 2
            For y As Integer = 0 To a.Height - 1 Step 2
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    Private Shared Function HasRed(ByVal bmp As Bitmap) As Boolean
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                Dim p As Color = bmp.GetPixel(x, y)
                ' A strong red such as (255, 0, 0) passes, while black or gray text such as (128,
                ' 128, 128) fails because G is not under 80.
                If p.R > 200 AndAlso p.G < 80 AndAlso p.B < 80 Then Return True
            Next
        Next
        Return False
    End Function

End Class
