' Tests the animated gauge demo, whose gauge stacks twelve layers, with the main meter (tagged
' "Gauge1") at index 5 and a sub meter at index 10. Setting a layer's Value changes the target at
' once, while the needle moves towards it over later paints. Each test therefore pumps messages
' with Pump until the Seen recorder has caught the end value. It then reads the path the needle
' took from the UserDrawnText events Seen logged. Start opens the form and attaches the recorder
' after the form's own text handler.
Imports Dbi.WinControl.Gauge

Public Class P026Tests

    ''' <summary>
    ''' Runs messages in 5 ms steps until done returns True or 15 seconds pass. On timeout it
    ''' returns silently and leaves the asserts that follow to report the failure.
    ''' </summary>
    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        Dim sw = Stopwatch.StartNew()
        While Not done() AndAlso sw.ElapsedMilliseconds < 15000
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Records each value text the gauge draws, after the form's own handler had its say.</summary>
    Private Class Seen
        Public Main As New List(Of UserDrawnTextEventArgs)
        Public Subs As New List(Of UserDrawnTextEventArgs)
        Public Sub OnText(ByVal sender As Object, ByVal e As UserDrawnTextEventArgs)
            ' Events from the layer tagged "Gauge1" go to Main; events from every other layer go
            ' to Subs.
            If Object.Equals(e.Gauge.Tag, "Gauge1") Then Main.Add(e) Else Subs.Add(e)
        End Sub
        Public Function Last(ByVal l As List(Of UserDrawnTextEventArgs)) As Integer
            ' Value of the latest event, or -1 while none has been recorded, which matches no
            ' target the tests wait for.
            Return If(l.Count = 0, -1, l(l.Count - 1).Value)
        End Function
    End Class

    Private Shared Function Start(ByRef g As dbiGauge, ByRef s As Seen) As Form
        Dim f = Open(Of dbiGaugeAnimate.Form1)()
        g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        s = New Seen()
        ' Added after the form's handler, so the recorded args already carry the colour and text
        ' the form set.
        AddHandler g.UserDrawnText, AddressOf s.OnText
        Return f
    End Function

    <Fact>
    Public Sub IncreaseAnimatesBothMetersAndSwapsTheButtons()
        Dim g As dbiGauge = Nothing, s As Seen = Nothing
        Dim f = Start(g, s)
        Dim inc = Ctl(Of Button)(f, "btnIncrease"), dec = Ctl(Of Button)(f, "btnDecrease")
        Assert.False(dec.Enabled)
        inc.PerformClick()
        Assert.False(inc.Enabled)
        Assert.True(dec.Enabled)
        Assert.Equal(100, g.Gauges(5).Value)
        Assert.Equal(60, g.Gauges(10).Value)
        ' Both conditions must hold at once, so the wait ends only when both needles have arrived.
        Pump(Function() s.Last(s.Main) = 100 AndAlso s.Last(s.Subs) = 60)
        Assert.Equal(100, s.Last(s.Main))
        Assert.Equal(60, s.Last(s.Subs))
        ' animated: the needle passed through steps of 5 (the main meter's AnimationChange) on its way up
        Assert.True(s.Main.Select(Function(e) e.Value).Distinct().Count() > 5)
        Assert.All(s.Main, Sub(e) Assert.Equal(0, e.Value Mod 5))
        Assert.True(s.Subs.Select(Function(e) e.Value).Distinct().Count() > 5)
        f.Close()
    End Sub

    <Fact>
    Public Sub DecreaseAnimatesBackToZero()
        Dim g As dbiGauge = Nothing, s As Seen = Nothing
        Dim f = Start(g, s)
        Ctl(Of Button)(f, "btnIncrease").PerformClick()
        Pump(Function() s.Last(s.Main) = 100 AndAlso s.Last(s.Subs) = 60)
        ' Clears the upward path so the checks below see only the way down.
        s.Main.Clear() : s.Subs.Clear()
        Ctl(Of Button)(f, "btnDecrease").PerformClick()
        ' Decrease swaps the buttons back: Increase enabled, Decrease disabled.
        Assert.True(Ctl(Of Button)(f, "btnIncrease").Enabled)
        Assert.False(Ctl(Of Button)(f, "btnDecrease").Enabled)
        Pump(Function() s.Last(s.Main) = 0 AndAlso s.Last(s.Subs) = 0)
        Assert.Equal(0, s.Last(s.Main))
        Assert.Equal(0, s.Last(s.Subs))
        Assert.True(s.Main.Select(Function(e) e.Value).Distinct().Count() > 5)
        f.Close()
    End Sub

    ''' <summary>The main meter's text: blue at 0, 40 and 80, navy "End" at 100, its own dark red elsewhere; the sub meter's text is untouched.</summary>
    <Fact>
    Public Sub ValueTextIsRecolouredAndEndAtHundred()
        Dim g As dbiGauge = Nothing, s As Seen = Nothing
        Dim f = Start(g, s)
        Ctl(Of Button)(f, "btnIncrease").PerformClick()
        Pump(Function() s.Last(s.Main) = 100 AndAlso s.Last(s.Subs) = 60)
        ' Checks every value the main needle passed through on the way up, not just the end value.
        For Each e In s.Main
            Select Case e.Value
                Case 0, 40, 80
                    Assert.Equal(Color.FromArgb(0, 0, 255), e.ForeColor) : Assert.Equal(e.Value.ToString(), e.Text)
                Case 100
                    Assert.Equal(Color.FromArgb(0, 0, 128), e.ForeColor) : Assert.Equal("End", e.Text)
                Case Else
                    Assert.Equal(Color.FromArgb(128, 0, 0), e.ForeColor) : Assert.Equal(e.Value.ToString(), e.Text)
            End Select
        Next
        g.Gauges(5).Value = 40 ' the needle settles on 40: blue text
        Pump(Function() s.Last(s.Main) = 40)
        Assert.Equal(Color.FromArgb(0, 0, 255), s.Main.Last().ForeColor)
        Assert.Equal("40", s.Main.Last().Text)
        Assert.All(s.Subs, Sub(e)
                               Assert.Equal(Color.FromArgb(136, 94, 30), e.ForeColor)
                               Assert.Equal(e.Value.ToString(), e.Text)
                           End Sub)
        f.Close()
    End Sub

    ''' <summary>Twelve layers in Add order, painted in that order: the white cover pin lies on the grey pin of the sub meter.</summary>
    <Fact>
    Public Sub LayersPaintInTheOrderAdded()
        Dim g As dbiGauge = Nothing, s As Seen = Nothing
        Dim f = Start(g, s)
        Assert.Equal(12, g.Gauges.Count)
        Assert.Equal(enumGaugeType.GaugeMeter, g.Gauges(5).GaugeType)
        Using b As New Bitmap(g.Width, g.Height)
            g.DrawToBitmap(b, New Rectangle(0, 0, g.Width, g.Height))
            ' (Width - 20) \ 2 + 10 is the horizontal middle, for example 150 for a width of 300.
            ' The sampled point lies 70 pixels left of and below the middle. That pixel must be
            ' near white, and 5 pixels further right its R and G must both be 192.
            Dim c = b.GetPixel((g.Width - 20) \ 2 + 10 - 70, (g.Height - 20) \ 2 + 10 + 70)
            Assert.True(c.R > 240 AndAlso c.G > 240 AndAlso c.B > 240, c.ToString())
            Dim edge = b.GetPixel((g.Width - 20) \ 2 + 10 - 70 + 5, (g.Height - 20) \ 2 + 10 + 70)
            Assert.True(edge.R = 192 AndAlso edge.G = 192, edge.ToString())
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of dbiGaugeAnimate.Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        Application.DoEvents()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
