' Checks the needle demo form by finding its controls by name and driving the radios, check boxes
' and track bars that configure one gauge. The needle-type radios decide which of the marker and
' border boxes are enabled, and those boxes then set the marker image and the needle border
' colour. The track bars set needle size, extension and value, and echo the numbers in labels. One
' test renders the gauge to a bitmap and checks pixel colours around its centre.
Imports Dbi.WinControl.Gauge

Public Class P042Tests

    <Fact>
    Public Sub NeedleTypeRadiosSetTypeAndEnableTheBoxes()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Dim mark = Ctl(Of CheckBox)(f, "chkMarker"), brd = Ctl(Of CheckBox)(f, "chkBorder")
        Assert.Equal(enumNeedleType.line, g.NeedleType)
        Assert.False(mark.Enabled) : Assert.False(brd.Enabled)
        ' Each row pairs a radio name with the needle type it should select; every arrow type and
        ' the radial type enable the border box but not the marker box.
        For Each r In {({"optArrow1", enumNeedleType.arrow1}), ({"optArrow2", enumNeedleType.arrow2}), ({"optArrow3", enumNeedleType.arrow3}), ({"optRadial", enumNeedleType.radial})}
            Ctl(Of RadioButton)(f, CStr(r(0))).Checked = True
            Assert.Equal(r(1), g.NeedleType)
            Assert.False(mark.Enabled) : Assert.True(brd.Enabled)
        Next
        ' The marker type is expected to enable both boxes.
        Ctl(Of RadioButton)(f, "optMarker").Checked = True
        Assert.Equal(enumNeedleType.marker, g.NeedleType)
        Assert.True(mark.Enabled) : Assert.True(brd.Enabled)
        ' Going back to line disables both boxes again, as at start.
        Ctl(Of RadioButton)(f, "optLine").Checked = True
        Assert.Equal(enumNeedleType.line, g.NeedleType)
        Assert.False(mark.Enabled) : Assert.False(brd.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub PinBoxShowsAndHidesThePin()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Ctl(Of CheckBox)(f, "chkPin").Checked = True
        Assert.Equal(enumPinPosition.ON, g.PinPosition)
        Ctl(Of CheckBox)(f, "chkPin").Checked = False
        Assert.Equal(enumPinPosition.OFF, g.PinPosition)
        f.Close()
    End Sub

    <Fact>
    Public Sub MarkerBoxSetsTheMarkerImage()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        ' The marker box is enabled only under the marker type, so that radio is chosen first.
        Ctl(Of RadioButton)(f, "optMarker").Checked = True
        Ctl(Of CheckBox)(f, "chkMarker").Checked = True
        Assert.NotNull(g.MarkerImage)
        ' The gauge is expected to hold the very image object the picture box shows.
        Assert.Same(Ctl(Of PictureBox)(f, "pictureBox1").Image, g.MarkerImage)
        Ctl(Of CheckBox)(f, "chkMarker").Checked = False
        Assert.Null(g.MarkerImage)
        f.Close()
    End Sub

    <Fact>
    Public Sub BorderBoxSetsTheNeedleBorderColour()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        ' An arrow type enables the border box; checking it gives a black border and unchecking it
        ' clears the colour to Empty.
        Ctl(Of RadioButton)(f, "optArrow1").Checked = True
        Ctl(Of CheckBox)(f, "chkBorder").Checked = True
        Assert.Equal(Color.Black, g.NeedleBorderColor)
        Ctl(Of CheckBox)(f, "chkBorder").Checked = False
        Assert.Equal(Color.Empty, g.NeedleBorderColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub SlidersSetNeedleSizeExtensionAndValue()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Slide(Ctl(Of TrackBar)(f, "trackHeight"), 80)
        Slide(Ctl(Of TrackBar)(f, "trackWidth"), 12)
        ' The extension may be negative, and its label shows the sign.
        Slide(Ctl(Of TrackBar)(f, "trackExtend"), -30)
        ' The angle track bar drives the gauge's Value.
        Slide(Ctl(Of TrackBar)(f, "trackAngle"), 75)
        Assert.Equal(80, g.NeedleHeight) : Assert.Equal("80", Ctl(Of Label)(f, "lblHeight").Text)
        Assert.Equal(12, g.NeedleWidth) : Assert.Equal("12", Ctl(Of Label)(f, "lblWidth").Text)
        Assert.Equal(-30, g.NeedleExtension) : Assert.Equal("-30", Ctl(Of Label)(f, "lblExtend").Text)
        Assert.Equal(75, g.Value)
        f.Close()
    End Sub

    ''' <summary>On the full circle from 0, value 25 of 100 points the red needle up and a positive extension draws a blue tail down.</summary>
    <Fact>
    Public Sub NeedleAndExtensionAreDrawnAtTheValue()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        ' A needle 6 wide is broad enough that a probe on its axis lands on it.
        Slide(Ctl(Of TrackBar)(f, "trackWidth"), 6)
        Slide(Ctl(Of TrackBar)(f, "trackExtend"), 40)
        Slide(Ctl(Of TrackBar)(f, "trackAngle"), 25)
        ' DrawToBitmap renders the gauge at its own size into the bitmap, so pixels are read
        ' without depending on what covers the form on screen.
        Using b As New Bitmap(g.Width, g.Height)
            g.DrawToBitmap(b, New Rectangle(0, 0, g.Width, g.Height))
            Dim cx As Integer = g.Width \ 2, cy As Integer = g.Height \ 2
            ' The three probes sit 30 pixels above, below and to the right of the centre: on the
            ' needle, on its tail, and on a spot neither should cover.
            Dim up = b.GetPixel(cx, cy - 30), down = b.GetPixel(cx, cy + 30), side = b.GetPixel(cx + 30, cy)
            Assert.True(up.R > 200 AndAlso up.B < 80, up.ToString())
            Assert.True(down.B > 200 AndAlso down.R < 80, down.ToString())
            ' High red and green together means a light pixel, away from both the red needle and
            ' the blue tail.
            Assert.True(side.R > 200 AndAlso side.G > 200, side.ToString())
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of dbiGaugeNeedles.Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        Application.DoEvents()
        ' Either outcome is accepted, since the click may hide the form instead of disposing it.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
