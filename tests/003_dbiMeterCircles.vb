Imports System.Reflection
Imports dbiMeterCircles
Imports Dbi.WinControl.Meter

Public Class P003Tests

    ' The designer's controls are Private here: found by name.
    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ' Calls a control's protected On... method, as the user's action does.
    Private Shared Sub Fire(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' The text each meter draws, after the form's UserDrawnText handler (Nothing: no text drawn).
    Private Shared Function DrawnText(ByVal m As dbiMeter) As String
        Dim seen As String = Nothing
        Dim h As dbiMeter.UserDrawnTextEventHandler = Sub(s, e) seen = e.Text
        AddHandler m.UserDrawnText, h
        m.Refresh()
        Application.DoEvents()
        RemoveHandler m.UserDrawnText, h
        Return seen
    End Function

    <Fact>
    Public Sub TrackBarScrollSetsTheThreeMeters()
        Dim f = Open(Of Form1)()
        Dim tb = Find(Of TrackBar)(f, "trackBar1")
        tb.Value = 80
        Fire(tb, "OnScroll", EventArgs.Empty)
        For Each n In {"dbiMeter1", "dbiMeter2", "dbiMeter3"}
            Assert.Equal(80, Find(Of dbiMeter)(f, n).Value)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ThirdMeterShowsItsPercentWithoutTheSign()
        Dim f = Open(Of Form1)()
        Dim tb = Find(Of TrackBar)(f, "trackBar1")
        tb.Value = 30
        Fire(tb, "OnScroll", EventArgs.Empty)
        Assert.Equal("30", DrawnText(Find(Of dbiMeter)(f, "dbiMeter3")))
        Assert.Equal("30%", DrawnText(Find(Of dbiMeter)(f, "dbiMeter1")))
        f.Close()
    End Sub

    <Fact>
    Public Sub SecondMeterDrawsNoTextAndLoadStylesTheArcs()
        Dim f = Open(Of Form1)()
        Dim m2 = Find(Of dbiMeter)(f, "dbiMeter2")
        Assert.Null(DrawnText(m2))
        Assert.Equal(128, m2.CircleBackColor.A)
        Dim m1 = Find(Of dbiMeter)(f, "dbiMeter1")
        Assert.Equal(300, m1.AngleStart)
        Assert.Equal(240, m1.AngleEnd)
        Assert.True(Find(Of dbiMeter)(f, "dbiMeter3").OpenArcPath)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        Find(Of Button)(f, "button1").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
