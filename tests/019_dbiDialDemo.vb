' Tests the dial demo, whose main form shows one page at a time in PanelPageHost and reuses the
' same page instance when its button is pressed again. On the general page, each dial and its text
' box follow each other. A typed value outside a dial's range shows a Warning dialog and is
' clamped.
Imports dbiDialDemo
Imports Dbi.WinControl.Dial

Public Class P019Tests

    ''' <summary>Presses the left button on the dial at a point, as the user does to turn it.</summary>
    Private Shared Sub Turn(ByVal d As dbiDial, ByVal x As Integer, ByVal y As Integer)
        ' The same arguments are used for press and release, so both happen at one point.
        Dim a As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        For Each m In {"OnMouseDown", "OnMouseUp"}
            Raise(d, m, a)
        Next
    End Sub

    <Fact>
    Public Sub PageButtonsShowTheCachedPages()
        Dim f = Open(Of frmMain)()
        Dim general = f.PanelPageHost.Controls(0)
        Assert.IsType(Of ucGeneral)(general)
        f.buttonPropertyGrid.PerformClick()
        Assert.IsType(Of ucPropertyGrid)(f.PanelPageHost.Controls(0))
        f.buttonGeneralDemo.PerformClick()
        ' Switching back shows the same general page instance, and the host holds only one page.
        Assert.Same(general, f.PanelPageHost.Controls(0))
        Assert.Equal(1, f.PanelPageHost.Controls.Count)
        f.Close()
    End Sub

    ''' <summary>A press at the top of the 0-180 dial (sweep 225 to 315 clockwise) turns it to the middle, 90; the box follows.</summary>
    <Fact>
    Public Sub TurningADialCopiesItsValueToItsBox()
        Dim f = Open(Of frmMain)()
        Dim p = CType(f.PanelPageHost.Controls(0), ucGeneral)
        Assert.Equal("45", p.TextBoxDial1.Text)
        Turn(p.DbiDial1, p.DbiDial1.Width \ 2, 1)
        Assert.Equal(90, p.DbiDial1.Value)
        Assert.Equal("90", p.TextBoxDial1.Text)
        ' A press on the left edge of Dial3 must move it off 60, and its box must show the new
        ' value.
        Turn(p.DbiDial3, 1, p.DbiDial3.Height \ 2)
        Assert.Equal(p.DbiDial3.Value.ToString(), p.TextBoxDial3.Text)
        Assert.NotEqual(60, p.DbiDial3.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingAValueSetsTheDial()
        Dim f = Open(Of frmMain)()
        Dim p = CType(f.PanelPageHost.Controls(0), ucGeneral)
        p.TextBoxDial2.Text = "33"
        Assert.Equal(33, p.DbiDial2.Value)
        p.TextBoxDial4.Text = "12.5"
        ' "12.5" gives the value 12, and the box is rewritten to "12" to match.
        Assert.Equal(12, p.DbiDial4.Value)
        Assert.Equal("12", p.TextBoxDial4.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub OutOfRangeValueWarnsAndClamps()
        Dim f = Open(Of frmMain)()
        Dim p = CType(f.PanelPageHost.Controls(0), ucGeneral)
        ' 200 is above Dial1's maximum of 180, so exactly one Warning is shown and the value and
        ' box end at 180. Likewise, -5 on Dial2 ends at 0.
        Dim shown = DialogsShownBy(Sub() p.TextBoxDial1.Text = "200")
        Assert.Equal({"Warning"}, shown)
        Assert.Equal(180, p.DbiDial1.Value)
        Assert.Equal("180", p.TextBoxDial1.Text)
        shown = DialogsShownBy(Sub() p.TextBoxDial2.Text = "-5")
        Assert.Equal({"Warning"}, shown)
        Assert.Equal(0, p.DbiDial2.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridPageShowsTheDialValue()
        Dim f = Open(Of frmMain)()
        f.buttonPropertyGrid.PerformClick()
        Dim p = CType(f.PanelPageHost.Controls(0), ucPropertyGrid)
        Assert.Same(p.DbiDialProperties, p.PropertyGrid1.SelectedObject)
        ' A press at the top centre of this dial gives 50, and the label shows it after a line
        ' break.
        Turn(p.DbiDialProperties, p.DbiDialProperties.Width \ 2, 1)
        Assert.Equal(50, p.DbiDialProperties.Value)
        Assert.Equal("Dial Value:" & vbCrLf & "50", p.lblValue.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of frmMain)()
        f.ButtonClose.PerformClick()
        ' DoEvents lets the close finish before the form's state is checked.
        Application.DoEvents()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
