' Exercises the gauge demo form. Spinners set three gauges; a polling timer steps those gauges
' through fixed presets and writes each back to the spinners; a property grid edits a fourth
' gauge. Readings and Spinners gather the VU, pressure and RPM values in that order, so a whole
' row can be compared with one assert.
Imports Dbi.WinControl.Gauge
Imports dbiGauge_General_Demo

Public Class P043Tests

    Private Shared Function Readings(ByVal f As Form1) As Integer()
        Return {f.DbiGaugeVU.Value, f.DbiGaugePressure.Value, f.DbiGaugeRPM.Value}
    End Function

    Private Shared Function Spinners(ByVal f As Form1) As Integer()
        ' NumericUpDown values are Decimal and are converted for comparison with the integer
        ' presets.
        Return {CInt(f.NumericUpDownVU.Value), CInt(f.NumericUpDownPressure.Value), CInt(f.NumericUpDownRPM.Value)}
    End Function

    <Fact>
    Public Sub SpinnersSetTheirGauges()
        Dim f = Open(Of Form1)()
        ' The spinners sit on the first tab.
        f.TabControl1.SelectedTab = f.TabPage1
        f.NumericUpDownVU.Value = 120
        f.NumericUpDownPressure.Value = 33
        f.NumericUpDownRPM.Value = 7000
        ' xUnit compares the arrays element by element.
        Assert.Equal({120, 33, 7000}, Readings(f))
        f.Close()
    End Sub

    ''' <summary>The RPM spinner sets 4500 while the gauge still has its default Maximum: the value is kept as set.</summary>
    <Fact>
    Public Sub StartingValuesAreKeptAlsoPastTheDefaultMaximum()
        Dim f = Open(Of Form1)()
        Assert.Equal({40, 55, 4500}, Readings(f))
        ' The Maximum after loading is 8500, above the 4500 start.
        Assert.Equal(8500, f.DbiGaugeRPM.Maximum)
        Assert.Equal(7453, f.DbiGaugeRevenue.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub PollingCyclesThePresetsAndCopiesThemBack()
        Dim f = Open(Of Form1)()
        f.TabControl1.SelectedTab = f.TabPage1
        Application.DoEvents()
        f.ButtonStartPolling.PerformClick()
        Assert.Equal("Stop Polling", f.ButtonStartPolling.Text)
        Assert.True(f.TimerInstrumentation.Enabled)
        ' Each tick sets the next preset row; five rows plus one idle tick make a cycle of six
        ' ticks.
        Dim presets = {({50, 75, 2500}), ({25, 90, 3200}), ({40, 85, 4100}), ({70, 55, 6000}), ({60, 43, 6900})}
        For Each p In presets
            Tick(f.TimerInstrumentation)
            Assert.Equal(p, Readings(f))
            ' The spinners are expected to follow each preset as well, so both controls agree.
            Assert.Equal(p, Spinners(f))
        Next
        Tick(f.TimerInstrumentation) ' the idle tick leaves the readings
        Assert.Equal(presets(4), Readings(f))
        Tick(f.TimerInstrumentation) ' and the cycle starts again
        Assert.Equal(presets(0), Readings(f))
        f.ButtonStartPolling.PerformClick()
        Assert.Equal("Start Polling", f.ButtonStartPolling.Text)
        Assert.False(f.TimerInstrumentation.Enabled)
        f.Close()
    End Sub

    ''' <summary>The grid lists the gauge's properties, and a value entered through it reaches the gauge.</summary>
    <Fact>
    Public Sub PropertyGridEditsTheGauge()
        Dim f = Open(Of Form1)()
        f.TabControl1.SelectedTab = f.TabPage2
        Application.DoEvents()
        Assert.Same(f.DbiGaugeProperties, f.PropertyGrid1.SelectedObject)
        ' SelectedGridItem lies somewhere inside the grid; climbing its Parent chain reaches the
        ' root that holds every category.
        Dim root As GridItem = f.PropertyGrid1.SelectedGridItem
        While root.Parent IsNot Nothing
            root = root.Parent
        End While
        Dim items As New Dictionary(Of String, GridItem)
        ' Collects items by label, recursing only into non-property items such as categories, so
        ' sub-properties of expandable properties are not gathered; a repeated label keeps the
        ' last item found.
        Dim walk As Action(Of GridItem) = Sub(gi)
                                              For Each c As GridItem In gi.GridItems
                                                  If c.PropertyDescriptor IsNot Nothing Then items(c.Label) = c
                                                  If c.GridItemType <> GridItemType.Property Then walk(c)
                                              Next
                                          End Sub
        walk(root)
        Assert.True(items.ContainsKey("NeedleColor") AndAlso items.ContainsKey("AngleStart") AndAlso items.ContainsKey("Value"))
        ' Values are set through the descriptors the grid itself uses for edits.
        items("Value").PropertyDescriptor.SetValue(f.PropertyGrid1.SelectedObject, 66)
        items("NeedleColor").PropertyDescriptor.SetValue(f.PropertyGrid1.SelectedObject, Color.Green)
        f.PropertyGrid1.Refresh()
        Assert.Equal(66, f.DbiGaugeProperties.Value)
        Assert.Equal(Color.Green, f.DbiGaugeProperties.NeedleColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        f.ButtonClose.PerformClick()
        Application.DoEvents()
        ' Either a disposed or a hidden form counts as closed.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
