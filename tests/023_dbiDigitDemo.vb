' Exercises the digit demo, where a host form swaps user-control pages into PanelPageHost and each
' page wires its controls to one or more digit displays. Tests open the form and fetch the current
' page with Page, which first lets pending messages run. They then drive spinners, buttons, check
' boxes and timers and read back the digits' text, colours and sizes. The Paint helper attaches
' counting handlers to the three user-drawn events, forces one synchronous repaint and detaches
' them again, so each count covers a single paint. Property edits through TypeDescriptor stand in
' for the property grid's own editing.
Imports System.ComponentModel
Imports dbiDigitDemo
Imports Dbi.WinControl.Digit

Public Class P023Tests

    ''' <summary>
    ''' Runs pending messages first so a page swapped in by a click is in place, then casts the host
    ''' panel's first child. A cast to the wrong page type throws InvalidCastException.
    ''' </summary>
    Private Shared Function Page(Of T As UserControl)(ByVal f As Form1) As T
        Application.DoEvents()
        Return CType(f.PanelPageHost.Controls(0), T)
    End Function

    <Fact>
    Public Sub PageButtonsShowTheirCachedPages()
        Dim f = Open(Of Form1)()
        Dim general = Page(Of ucGeneral)(f)
        f.buttonDigitalClockTimer.PerformClick()
        Assert.IsType(Of ucClockTimer)(f.PanelPageHost.Controls(0))
        f.ButtonUserDrawn.PerformClick()
        Assert.IsType(Of ucUserDrawn)(f.PanelPageHost.Controls(0))
        f.buttonPropertyGrid.PerformClick()
        Assert.IsType(Of ucPropertyGrid)(f.PanelPageHost.Controls(0))
        f.buttonGeneral.PerformClick()
        ' Going back to General yields the instance captured at load, and the host still holds
        ' exactly one child, so pages are swapped rather than stacked.
        Assert.Same(general, f.PanelPageHost.Controls(0))
        Assert.Equal(1, f.PanelPageHost.Controls.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DigitSourceSpinnerShowsTheValueRedBelowZero()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucGeneral)(f)
        ' at load the 0 already shows green (the digit's own text was not "0")
        Assert.Equal("0", p.DbiDigit1.Text)
        Assert.Equal(Color.Green, p.DbiDigit1.BorderColor)
        ' A negative value turns both text and border red; 12.6 below turns the text green again.
        p.NumericUpDownDigitSource.Value = -3.4D
        Assert.Equal("-3.4", p.DbiDigit1.Text)
        Assert.Equal(Color.Red, p.DbiDigit1.ForeColor)
        Assert.Equal(Color.Red, p.DbiDigit1.BorderColor)
        p.NumericUpDownDigitSource.Value = 12.6D
        Assert.Equal(Color.Green, p.DbiDigit1.ForeColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub PollingButtonStartsAndStopsRandomReadings()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucGeneral)(f)
        p.ButtonStartPolling.PerformClick()
        Assert.Equal("Stop Polling", p.ButtonStartPolling.Text)
        Assert.True(p.TimerPolling.Enabled)
        ' Raises a single tick at once, so the reading is set without waiting for the timer
        ' interval.
        Tick(p.TimerPolling)
        Dim n = Integer.Parse(p.DbiDigitPolling.Text)
        Assert.InRange(n, 0, 19999)
        p.ButtonStartPolling.PerformClick()
        Assert.False(p.TimerPolling.Enabled)
        ' Stopping polling resets the display to 0.
        Assert.Equal("0", p.DbiDigitPolling.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub LineWidthAboveFourWidensAndHeightensTheDigits()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucGeneral)(f)
        Dim h = p.DbiDigitPolling.Height
        ' Width 5 crosses the threshold above 4: digit width goes from 30 to 40 and height grows
        ' by half, so a 50-pixel-high digit becomes 75.
        p.NumericUpDownLineWidth.Value = 5
        Assert.Equal(5, p.DbiDigitPolling.LineWidth)
        Assert.Equal(40, p.DbiDigitPolling.DigitWidth)
        Assert.Equal(CInt(h * 1.5), p.DbiDigitPolling.Height)
        p.NumericUpDownLineWidth.Value = 6 ' no second growth
        Assert.Equal(CInt(h * 1.5), p.DbiDigitPolling.Height)
        ' Dropping back to 4 restores both the original digit width and the original height.
        p.NumericUpDownLineWidth.Value = 4
        Assert.Equal(30, p.DbiDigitPolling.DigitWidth)
        Assert.Equal(h, p.DbiDigitPolling.Height)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeOfDay()
        Dim f = Open(Of Form1)()
        f.buttonDigitalClockTimer.PerformClick()
        Dim p = Page(Of ucClockTimer)(f)
        Assert.True(p.TimerClock.Enabled)
        Tick(p.TimerClock)
        Dim shown = TimeSpan.Parse(p.DbiDigitClock.Text)
        ' Allows up to 2 seconds between the tick and the assertion.
        Assert.InRange(Math.Abs((Now.TimeOfDay - shown).TotalSeconds), 0, 2)
        f.Close()
    End Sub

    <Fact>
    Public Sub TimerButtonStartsAndStopsTheElapsedTime()
        Dim f = Open(Of Form1)()
        f.buttonDigitalClockTimer.PerformClick()
        Dim p = Page(Of ucClockTimer)(f)
        p.ButtonStartTimer.PerformClick()
        Assert.Equal("Stop Timer", p.ButtonStartTimer.Text)
        Assert.True(p.TimerTimer.Enabled)
        Tick(p.TimerTimer)
        ' Right after starting, the elapsed time shows zero hours and minutes and at most 2
        ' seconds.
        Assert.Matches("^00:00:0[0-2]$", p.DbiDigitTimer.Text)
        p.ButtonStartTimer.PerformClick()
        Assert.Equal("Start Timer", p.ButtonStartTimer.Text)
        Assert.False(p.TimerTimer.Enabled)
        f.Close()
    End Sub

    ' What the digit was left to paint itself after the page's handlers, per kind of piece.
    Private Class Painted
        ''' <summary>
        ''' Characters, Segments and Symbols count every raised event. The ByControl fields count
        ''' only the events where the handlers left the Paint flag set, that is, pieces the control
        ''' still draws itself.
        ''' </summary>
        Public Characters, Segments, Symbols As Integer
        Public CharactersByControl, SegmentsByControl, SymbolsByControl As Integer
        Public Colons As Integer
    End Class

    ''' <summary>
    ''' Adds the counting handlers after the page's own, so they see the flags the page set. Refresh
    ''' paints at once, so every event of that paint has been counted before the handlers are
    ''' removed.
    ''' </summary>
    Private Shared Function Paint(ByVal d As dbiDigit) As Painted
        Dim r As New Painted()
        Dim hc As dbiDigit.UserDrawnCharacterEventHandler = Sub(s, e)
                                                                 r.Characters += 1
                                                                 If e.PaintCharacter Then r.CharactersByControl += 1
                                                             End Sub
        Dim hl As dbiDigit.UserDrawnLineSegmentEventHandler = Sub(s, e)
                                                                  r.Segments += 1
                                                                  If e.PaintLineSegment Then r.SegmentsByControl += 1
                                                              End Sub
        Dim hs As dbiDigit.UserDrawnSymbolSegmentEventHandler = Sub(s, e)
                                                                    r.Symbols += 1
                                                                    If e.PaintSymbolSegment Then r.SymbolsByControl += 1
                                                                    ' Colon1 and Colon2 are counted as separate events,
                                                                    ' so each colon character adds two.
                                                                    If e.SymbolSegment = enumSymbolSegment.Colon1 OrElse e.SymbolSegment = enumSymbolSegment.Colon2 Then r.Colons += 1
                                                                End Sub
        AddHandler d.UserDrawnCharacter, hc
        AddHandler d.UserDrawnLineSegment, hl
        AddHandler d.UserDrawnSymbolSegment, hs
        d.Refresh()
        RemoveHandler d.UserDrawnCharacter, hc
        RemoveHandler d.UserDrawnLineSegment, hl
        RemoveHandler d.UserDrawnSymbolSegment, hs
        Return r
    End Function

    <Fact>
    Public Sub UserDrawnCharacterModeDrawsEveryCharacter()
        Dim f = Open(Of Form1)()
        f.ButtonUserDrawn.PerformClick()
        Dim p = Page(Of ucUserDrawn)(f)
        p.DbiDigitUserDrawn.Text = "12:34:56"
        Dim before = Paint(p.DbiDigitUserDrawn)
        ' Before the box is ticked, the control still paints all 8 characters of "12:34:56"
        ' itself.
        Assert.Equal(8, before.CharactersByControl)
        p.CheckBoxUserDrawnCharacter.Checked = True
        Dim r = Paint(p.DbiDigitUserDrawn)
        Assert.Equal(8, r.Characters)
        Assert.Equal(0, r.CharactersByControl)
        Assert.Equal(0, r.Segments) ' nothing left for the control to draw
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnLineSegmentModeDrawsTheSegments()
        Dim f = Open(Of Form1)()
        f.ButtonUserDrawn.PerformClick()
        Dim p = Page(Of ucUserDrawn)(f)
        p.CheckBoxUserDrawnCharacter.Checked = True
        p.CheckBoxUserDrawnLineSegment.Checked = True
        ' The two modes exclude each other: ticking line-segment mode unticks character mode.
        Assert.False(p.CheckBoxUserDrawnCharacter.Checked)
        p.DbiDigitUserDrawn.Text = "88"
        Dim r = Paint(p.DbiDigitUserDrawn)
        Assert.Equal(14, r.Segments) ' seven lit segments per 8
        Assert.Equal(0, r.SegmentsByControl)
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnSymbolModeDrawsTheColonDots()
        Dim f = Open(Of Form1)()
        f.ButtonUserDrawn.PerformClick()
        Dim p = Page(Of ucUserDrawn)(f)
        p.CheckBoxUserDrawnSymbol.Checked = True
        p.DbiDigitUserDrawn.Text = "00:01:02"
        Dim r = Paint(p.DbiDigitUserDrawn)
        ' Two colons, each raising a Colon1 and a Colon2 event, give 4.
        Assert.Equal(4, r.Colons)
        Assert.Equal(0, r.SymbolsByControl)
        Assert.True(r.SegmentsByControl > 0) ' the digits stay the control's
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridEditsTheDigit()
        Dim f = Open(Of Form1)()
        f.buttonPropertyGrid.PerformClick()
        Dim p = Page(Of ucPropertyGrid)(f)
        Assert.Same(p.DbiDigitProperties, p.PropertyGriddbiDigit.SelectedObject)
        ' Sets DigitWidth through the component model, as an edit in the grid would.
        TypeDescriptor.GetProperties(p.DbiDigitProperties)("DigitWidth").SetValue(p.DbiDigitProperties, 24)
        Assert.Equal(24, p.DbiDigitProperties.DigitWidth)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        f.ButtonClose.PerformClick()
        ' Closing a shown non-modal form disposes it, which is what IsDisposed checks.
        Assert.True(f.IsDisposed)
    End Sub

End Class
