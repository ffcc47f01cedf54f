' Checks the dbiGaugeCompass demo: moving trackBar1 must set the main gauge and both of its
' sub-gauges to the same value. Pixel probes of an offscreen rendering show the red needle moving
' from the top to the left for a quarter turn.
Imports Dbi.WinControl.Gauge

Public Class P011Tests

    ''' <summary>Moves the slider as the user does: new value, then its Scroll event.</summary>
    Private Shared Sub Slide(ByVal tb As TrackBar, ByVal v As Integer)
        ' The call is qualified with Helpers so it doesn't resolve to this Slide, which has the
        ' same signature and would call itself.
        Helpers.Slide(tb, v)
        ' Pending messages are processed so the gauge repaints with the new value before any
        ' snapshot is taken.
        Application.DoEvents()
    End Sub

    Private Shared Function Shot(ByVal c As Control) As Bitmap
        ' The control is rendered into a bitmap of its own size, which the caller must dispose.
        Dim b As New Bitmap(c.Width, c.Height)
        c.DrawToBitmap(b, New Rectangle(0, 0, c.Width, c.Height))
        Return b
    End Function

    Private Shared Function IsRed(ByVal c As Color) As Boolean
        ' Any strongly red pixel counts, which allows for antialiasing at the needle's edges.
        Return c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80
    End Function

    <Fact>
    Public Sub TrackBarTurnsTheThreeNeedlesTogether()
        Dim f = Open(Of dbiGaugeCompass.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Assert.Equal(2, g.Gauges.Count)
        Slide(Ctl(Of TrackBar)(f, "trackBar1"), 200)
        Assert.Equal(200, g.Value)
        Assert.Equal(200, g.Gauges(0).Value)
        Assert.Equal(200, g.Gauges(1).Value)
        f.Close()
    End Sub

    ''' <summary>The red needle starts at the top (AngleStart 90) and a quarter turn (90 of 360) takes it to the left.</summary>
    <Fact>
    Public Sub TheDrawnNeedleFollowsTheValue()
        Dim f = Open(Of dbiGaugeCompass.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        ' The probe centre is the middle of the control moved 5 pixels right and 4 pixels up.
        ' Probes are taken 60 pixels above it and 60 pixels to its left.
        Dim cx As Integer = g.Width \ 2 + 5, cy As Integer = g.Height \ 2 - 4
        Using b = Shot(g)
            ' At the starting value the needle points up, so red is found above the centre and not
            ' to its left.
            Assert.True(IsRed(b.GetPixel(cx, cy - 60)))
            Assert.False(IsRed(b.GetPixel(cx - 60, cy)))
        End Using
        Slide(Ctl(Of TrackBar)(f, "trackBar1"), 90)
        Using b = Shot(g)
            Assert.True(IsRed(b.GetPixel(cx - 60, cy)))
            Assert.False(IsRed(b.GetPixel(cx, cy - 60)))
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of dbiGaugeCompass.Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        Application.DoEvents()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
