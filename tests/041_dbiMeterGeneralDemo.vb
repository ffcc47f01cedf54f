' Drives the meter demo form through its own controls and timers, then checks what each meter
' reports. The process button toggles TimerSimulateProcess, whose ticks advance the thermometer
' and the staged progress meter together. TimerStyles advances the three style meters on the
' second tab, which the radios, the text-type combo and the animate button configure. The expected
' values imply a step of 5 per tick, so a count of ticks maps straight onto a reading. Each test
' opens its own form and closes it, and a test that starts a timer with its button clicks it again
' before closing.
Imports System.ComponentModel
Imports dbiMeter_General_Demo
Imports Dbi.WinControl.Meter

Public Class P041Tests

    ' One tick of a timer, as its interval elapsing gives it.
    <Fact>
    Public Sub StartProcessButtonStartsAndStopsTheMonitor()
        Dim f = Open(Of Form1)()
        f.ButtonStartProcess.PerformClick()
        Assert.Equal("Stop Process", f.ButtonStartProcess.Text)
        Assert.True(f.TimerSimulateProcess.Enabled)
        ' Four ticks move the progress meter off zero, so the zero asserted after the restart
        ' shows that a new start resets it rather than carrying on.
        Tick(f.TimerSimulateProcess, 4)
        f.ButtonStartProcess.PerformClick()
        Assert.Equal("Start Process", f.ButtonStartProcess.Text)
        Assert.False(f.TimerSimulateProcess.Enabled)
        ' A new start begins the progress meter again with stage 1
        f.ButtonStartProcess.PerformClick()
        Assert.Equal(0, f.DbiMeter1.Value)
        ' Stops the timer again so it is not left enabled when the form closes.
        f.ButtonStartProcess.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub ThermometerClimbsAndBouncesBackAtItsMaximum()
        Dim f = Open(Of Form1)()
        f.ButtonStartProcess.PerformClick()
        Tick(f.TimerSimulateProcess)
        ' One tick from the start gives 5; the meter text carries the unit as "Deg F" while the
        ' label below it shows only "F".
        Assert.Equal(5, f.DbiMeterThermometer.Value)
        Assert.Equal("5 Deg F", f.DbiMeterThermometer.Text)
        Assert.Equal("5 F", f.LabelThermoBottom.Text)
        ' Twenty more ticks make 21 in all: at 5 per tick the reading reaches 100, its maximum, on
        ' the 20th, and the 21st turns it back down to 95.
        Tick(f.TimerSimulateProcess, 20)
        Assert.Equal(95, f.DbiMeterThermometer.Value)
        f.ButtonStartProcess.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub ProgressMeterShowsTheStagesAndWrapsPastItsMaximum()
        Dim f = Open(Of Form1)()
        f.ButtonStartProcess.PerformClick()
        ' The first tick gives 5, which already counts as stage 1.
        Tick(f.TimerSimulateProcess)
        Assert.Equal("Process Stage 1", f.DbiMeter1.Text)
        ' Three more ticks make 4 in all, a reading of 20, which is expected to show stage 2.
        Tick(f.TimerSimulateProcess, 3)
        Assert.Equal("Process Stage 2", f.DbiMeter1.Text)
        ' Sixteen more make 20 ticks and a reading of exactly 100, the last stage; at this point
        ' the meter holds its maximum without wrapping.
        Tick(f.TimerSimulateProcess, 16)
        Assert.Equal(100, f.DbiMeter1.Value)
        Assert.Equal("Process Stage 5", f.DbiMeter1.Text)
        ' 105 is held past Maximum, so the form sees it and starts over
        Tick(f.TimerSimulateProcess)
        Assert.Equal(0, f.DbiMeter1.Value)
        Assert.Equal("Process Complete!", f.DbiMeter1.Text)
        f.ButtonStartProcess.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub CheckBoxShowsAndHidesTheThermometerText()
        Dim f = Open(Of Form1)()
        ' The designer starts the thermometer with its text shown, so unchecking the box is the
        ' change under test.
        Assert.True(f.DbiMeterThermometer.DisplayText)
        f.CheckBox1.Checked = False
        Assert.False(f.DbiMeterThermometer.DisplayText)
        f.Close()
    End Sub

    <Fact>
    Public Sub OrientationRadiosShowOneMeter()
        Dim f = Open(Of Form1)()
        ' The orientation radios sit on the second tab, and a control's Visible reads false while
        ' its page is hidden. Selecting the tab and pumping messages lets the page show before
        ' visibility is checked.
        f.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        f.RadioButtonVertical.Checked = True
        Assert.True(f.DbiMeterStylesVertical.Visible)
        Assert.False(f.DbiMeterStylesHorizontal.Visible)
        ' The image meter replaces the vertical one, and the style group is disabled while it
        ' shows; going back to horizontal enables the group again.
        f.RadioButtonImages.Checked = True
        Assert.True(f.DbiMeterStylesImages.Visible)
        Assert.False(f.DbiMeterStylesVertical.Visible)
        Assert.False(f.GroupBoxStyle.Enabled)
        f.RadioButtonHorizontal.Checked = True
        Assert.True(f.DbiMeterStylesHorizontal.Visible)
        Assert.True(f.GroupBoxStyle.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub StyleRadiosSetTheDisplayStyle()
        Dim f = Open(Of Form1)()
        ' DisplayStyle is a plain property rather than visibility, so these radios work without
        ' showing their tab; Blocks goes to both the horizontal and vertical meters.
        f.RadioButtonBlocks.Checked = True
        Assert.Equal(enumDisplayStyle.Blocks, f.DbiMeterStylesHorizontal.DisplayStyle)
        Assert.Equal(enumDisplayStyle.Blocks, f.DbiMeterStylesVertical.DisplayStyle)
        f.RadioButtonBarRegular.Checked = True
        Assert.Equal(enumDisplayStyle.Regular, f.DbiMeterStylesHorizontal.DisplayStyle)
        f.RadioButtonBar.Checked = True
        Assert.Equal(enumDisplayStyle.Bar, f.DbiMeterStylesVertical.DisplayStyle)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnimateButtonRunsTheStyleMeters()
        Dim f = Open(Of Form1)()
        f.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        ' One tick moves the style meters from their starting 50 to 55; the horizontal meter shows
        ' the bare number and the image meter appends its unit.
        f.ButtonAnimateMeters.PerformClick()
        Assert.Equal("Stop", f.ButtonAnimateMeters.Text)
        Assert.True(f.TimerStyles.Enabled)
        Tick(f.TimerStyles)
        Assert.Equal(55, f.DbiMeterStylesVertical.Value)
        Assert.Equal("55", f.DbiMeterStylesHorizontal.Text)
        Assert.Equal("55 feet", f.DbiMeterStylesImages.Text)
        f.ButtonAnimateMeters.PerformClick()
        Assert.Equal("Start", f.ButtonAnimateMeters.Text)
        Assert.False(f.TimerStyles.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub StyleMetersStartOverOncePastTheirMaximum()
        Dim f = Open(Of Form1)()
        ' The timer is ticked without starting it: 14 ticks at 5 each take the meters from 50 to
        ' 120, their maximum, and the 15th goes past it so they start over at 0.
        Tick(f.TimerStyles, 14)
        Assert.Equal(120, f.DbiMeterStylesImages.Value)
        Tick(f.TimerStyles)
        Assert.Equal(0, f.DbiMeterStylesHorizontal.Value)
        Assert.Equal("0 feet", f.DbiMeterStylesImages.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TextTypeComboSetsTextTypeAndDisplayText()
        Dim f = Open(Of Form1)()
        ' Index 2 selects Text, index 1 Percentage and index 0 None; None is expected to turn
        ' DisplayText off, Text to turn it on.
        f.ComboBoxTextType.SelectedIndex = 2
        ' All three style meters take the same setting from the one combo.
        For Each m In {f.DbiMeterStylesHorizontal, f.DbiMeterStylesVertical, f.DbiMeterStylesImages}
            Assert.Equal(enumTextType.Text, m.TextType)
            Assert.True(m.DisplayText)
        Next
        f.ComboBoxTextType.SelectedIndex = 1
        Assert.Equal(enumTextType.Percentage, f.DbiMeterStylesImages.TextType)
        f.ComboBoxTextType.SelectedIndex = 0
        Assert.Equal(enumTextType.None, f.DbiMeterStylesVertical.TextType)
        Assert.False(f.DbiMeterStylesVertical.DisplayText)
        f.Close()
    End Sub

    <Fact>
    Public Sub MeterShowsTheTextTheTypeNames()
        Dim f = Open(Of Form1)()
        Dim m = f.DbiMeterStylesHorizontal
        Dim seen As String = Nothing
        ' UserDrawnText hands over the text the meter is about to draw, so capturing it reads the
        ' displayed string without inspecting pixels.
        AddHandler m.UserDrawnText, Sub(s, e) seen = e.Text
        f.TabControl1.SelectedIndex = 1
        ' Percentage turns the starting 50 on its scale into 41.67, which is expected to be shown
        ' cut, not rounded.
        f.ComboBoxTextType.SelectedIndex = 1
        ' Refresh paints at once, so the event has fired before the assert.
        m.Refresh()
        Assert.Equal("41%", seen) ' 50 of 0..120
        ' With Text selected the meter draws its Text property as it stands.
        f.ComboBoxTextType.SelectedIndex = 2
        m.Refresh()
        Assert.Equal("Value: ", seen)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridEditsTheMeter()
        Dim f = Open(Of Form1)()
        f.TabControl1.SelectedIndex = 2
        Application.DoEvents()
        ' Showing the third tab is expected to have bound the grid to the properties meter.
        Assert.Same(f.DbiMeterProperties, f.PropertyGridDBIMeter.SelectedObject)
        ' the absent style file is kept by name, without error
        Assert.Equal("Styles\propertiesDefault.xml", f.DbiMeterProperties.StyleFile)
        ' Setting Value through its PropertyDescriptor takes the same route an edit in the grid
        ' takes.
        TypeDescriptor.GetProperties(f.DbiMeterProperties)("Value").SetValue(f.DbiMeterProperties, 70)
        Assert.Equal(70, f.DbiMeterProperties.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        ' The form is expected to be disposed as soon as the click returns.
        f.ButtonClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
