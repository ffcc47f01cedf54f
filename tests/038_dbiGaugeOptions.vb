' Checks the gauge options form. The angle radio buttons set the gauge's start and end angles, the
' trackbars set size and tick properties and echo their values in labels, the major tick count
' enables or disables the minor controls, and ticks are actually painted. Controls are found by
' designer name through Ctl, and trackbars are moved with Slide. Tests that touch minor or text
' settings first set more than one major tick, because those controls stay disabled otherwise.
Imports Dbi.WinControl.Gauge

Public Class P038Tests

    <Fact>
    Public Sub AngleRadiosSetStartAndEnd()
        Dim f = Open(Of dbiGaugeOptions.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Assert.Equal(90, g.AngleStart) : Assert.Equal(90, g.AngleEnd)
        Ctl(Of RadioButton)(f, "radioButton3").Checked = True
        Ctl(Of RadioButton)(f, "radioButton8").Checked = True
        Assert.Equal(180, g.AngleStart) : Assert.Equal(270, g.AngleEnd)
        Ctl(Of RadioButton)(f, "radioButton1").Checked = True
        Ctl(Of RadioButton)(f, "radioButton5").Checked = True
        Assert.Equal(0, g.AngleStart) : Assert.Equal(0, g.AngleEnd)
        f.Close()
    End Sub

    ''' <summary>Each of the eleven sliders sets its gauge property and echoes its value in its label.</summary>
    <Fact>
    Public Sub SlidersSetTheGaugeAndEchoTheirValues()
        Dim f = Open(Of dbiGaugeOptions.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Slide(Ctl(Of TrackBar)(f, "trackMajorTicks"), 5) ' enables the minor and text sliders
        ' Each row holds a trackbar name, a label name, a gauge property name and a target value.
        ' Because the row elements mix strings and integers, each element is converted with CStr
        ' or CInt. Offsets and text height use negative targets such as -40, so those trackbars
        ' must accept values below zero.
        Dim rows = {({"trackHeight", "lblHeight", "GaugeHeight", 140}), ({"trackWidth", "lblWidth", "GaugeWidth", 8}),
                    ({"trackMajorTicks", "lblMajorTicks", "MajorTicks", 6}), ({"trackMajorHeight", "lblMajorHeight", "MajorTickHeight", 12}),
                    ({"trackMajorWidth", "lblMajorWidth", "MajorTickWidth", 3}), ({"trackMajorOffset", "lblMajorOffset", "MajorTickOffset", -40}),
                    ({"trackMinorTicks", "lblMinorTicks", "MinorTicks", 4}), ({"trackMinorHeight", "lblMinorHeight", "MinorTickHeight", 9}),
                    ({"trackMinorWidth", "lblMinorWidth", "MinorTickWidth", 2}), ({"trackMinorOffset", "lblMinorOffset", "MinorTickOffset", -25}),
                    ({"trackTextHeight", "lblTextHeight", "GaugeTextHeight", -30})}
        For Each r In rows
            Slide(Ctl(Of TrackBar)(f, CStr(r(0))), CInt(r(3)))
            ' CallByName reads the gauge property by name at run time, which lets one loop cover
            ' all eleven properties.
            Assert.Equal(CInt(r(3)), CInt(CallByName(g, CStr(r(2)), CallType.Get)))
            Assert.Equal(CInt(r(3)).ToString(), Ctl(Of Label)(f, CStr(r(1))).Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub DisplayTextBoxShowsTheGaugeText()
        Dim f = Open(Of dbiGaugeOptions.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        Dim texts As New List(Of String)
        ' Text drawn by the gauge is captured through UserDrawnText, so the labels can be checked
        ' without reading pixels.
        AddHandler g.UserDrawnText, Sub(s, e) texts.Add(e.Text)
        Slide(Ctl(Of TrackBar)(f, "trackMajorTicks"), 3)
        Dim chk = Ctl(Of CheckBox)(f, "chkDisplayText")
        chk.Checked = True
        Assert.True(g.DisplayGaugeText)
        ' Refresh repaints synchronously, so the handler has already recorded the drawn texts when
        ' the check for "0" runs.
        g.Refresh()
        Assert.Contains("0", texts)
        chk.Checked = False
        Assert.False(g.DisplayGaugeText)
        f.Close()
    End Sub

    ''' <summary>More than one major tick unlocks the minor tick and text controls; one or none locks them again.</summary>
    <Fact>
    Public Sub MajorTickCountGatesTheMinorControls()
        Dim f = Open(Of dbiGaugeOptions.Form1)()
        Dim names = {"trackMinorTicks", "trackMinorHeight", "trackMinorWidth", "trackMinorOffset", "chkDisplayText", "trackTextHeight"}
        ' Assert.All checks every name in the list, so all six controls are tested in one step.
        Assert.All(names, Sub(n) Assert.False(Ctl(Of Control)(f, n).Enabled))
        Slide(Ctl(Of TrackBar)(f, "trackMajorTicks"), 2)
        Assert.All(names, Sub(n) Assert.True(Ctl(Of Control)(f, n).Enabled))
        Slide(Ctl(Of TrackBar)(f, "trackMajorTicks"), 1)
        Assert.All(names, Sub(n) Assert.False(Ctl(Of Control)(f, n).Enabled))
        f.Close()
    End Sub

    ''' <summary>Ticks are drawn in their colours: red major ticks appear on the ring once there are some.</summary>
    <Fact>
    Public Sub MajorTicksAreDrawnOnTheRing()
        Dim f = Open(Of dbiGaugeOptions.Form1)()
        Dim g = Ctl(Of dbiGauge)(f, "dbiGauge1")
        ' Counts strongly red pixels (R above 200, G and B below 60) in a drawn copy of the gauge.
        ' Only every second column and row is sampled, a quarter of the pixels.
        Dim redCount = Function()
                           Using b As New Bitmap(g.Width, g.Height)
                               g.DrawToBitmap(b, New Rectangle(0, 0, g.Width, g.Height))
                               Dim n As Integer = 0
                               For x As Integer = 0 To b.Width - 1 Step 2
                                   For y As Integer = 0 To b.Height - 1 Step 2
                                       Dim c = b.GetPixel(x, y)
                                       If c.R > 200 AndAlso c.G < 60 AndAlso c.B < 60 Then n += 1
                                   Next
                               Next
                               Return n
                           End Using
                       End Function
        ' The needle is painted black so it adds nothing to the red count, which makes zero the
        ' expected count before any ticks exist.
        g.NeedleColor = Color.Black
        Assert.Equal(0, redCount())
        Slide(Ctl(Of TrackBar)(f, "trackMajorTicks"), 4)
        Slide(Ctl(Of TrackBar)(f, "trackMajorWidth"), 3)
        Assert.True(redCount() > 4)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of dbiGaugeOptions.Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        ' DoEvents processes pending window messages before the form's state is read.
        Application.DoEvents()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
