' Tests of the meter-circles form, where a track bar's scroll handler copies its value to three
' meters and the form decides what text each meter draws. DrawnText captures that text by
' listening to UserDrawnText during a forced repaint, and returns Nothing when no text event
' fires.
Imports dbiMeterCircles
Imports Dbi.WinControl.Meter

Public Class P003Tests

    ' The text each meter draws, after the form's UserDrawnText handler (Nothing: no text drawn).
    Private Shared Function DrawnText(ByVal m As dbiMeter) As String
        Dim seen As String = Nothing
        ' The handler is removed again after the paint, so repeated calls don't leave handlers
        ' stacked on the meter.
        Dim h As dbiMeter.UserDrawnTextEventHandler = Sub(s, e) seen = e.Text
        AddHandler m.UserDrawnText, h
        m.Refresh()
        ' Refresh paints at once, and DoEvents lets any queued paint run before the handler comes
        ' off.
        Application.DoEvents()
        RemoveHandler m.UserDrawnText, h
        Return seen
    End Function

    <Fact>
    Public Sub TrackBarScrollSetsTheThreeMeters()
        Dim f = Open(Of Form1)()
        Dim tb = Ctl(Of TrackBar)(f, "trackBar1")
        tb.Value = 80
        ' Setting Value doesn't raise Scroll, so OnScroll is raised to run the form's handler.
        Raise(tb, "OnScroll", EventArgs.Empty)
        For Each n In {"dbiMeter1", "dbiMeter2", "dbiMeter3"}
            Assert.Equal(80, Ctl(Of dbiMeter)(f, n).Value)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ThirdMeterShowsItsPercentWithoutTheSign()
        Dim f = Open(Of Form1)()
        Dim tb = Ctl(Of TrackBar)(f, "trackBar1")
        tb.Value = 30
        Raise(tb, "OnScroll", EventArgs.Empty)
        ' At a value of 30, meter 3 draws "30" and meter 1 draws "30%".
        Assert.Equal("30", DrawnText(Ctl(Of dbiMeter)(f, "dbiMeter3")))
        Assert.Equal("30%", DrawnText(Ctl(Of dbiMeter)(f, "dbiMeter1")))
        f.Close()
    End Sub

    <Fact>
    Public Sub SecondMeterDrawsNoTextAndLoadStylesTheArcs()
        Dim f = Open(Of Form1)()
        Dim m2 = Ctl(Of dbiMeter)(f, "dbiMeter2")
        Assert.Null(DrawnText(m2))
        ' Loading gives meter 2 a half-transparent back colour (alpha 128) and meter 1 an arc from
        ' 300 to 240 degrees.
        Assert.Equal(128, m2.CircleBackColor.A)
        Dim m1 = Ctl(Of dbiMeter)(f, "dbiMeter1")
        Assert.Equal(300, m1.AngleStart)
        Assert.Equal(240, m1.AngleEnd)
        Assert.True(Ctl(Of dbiMeter)(f, "dbiMeter3").OpenArcPath)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
