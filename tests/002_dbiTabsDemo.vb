' Tests of the tabs demo form, whose radio buttons and property grid set properties on DbiTabs1.
' The tests check those properties, the resulting layout through HitTest and page positions, and
' that the radios follow changes made on the control itself. Clicks go through ClickAt, which
' raises the control's own OnMouseDown, so the control's hit testing decides what was clicked.
' Coordinates such as x 75 or 4 * 150 + 75 aim at the horizontal centres of 150-wide tabs.
Imports System.ComponentModel
Imports Dbi.WinControl.Tabs
Imports dbiTabsDemo

Public Class P002Tests

    ''' <summary>A left click at a point of the control, through its own mouse handling.</summary>
    Private Shared Sub ClickAt(ByVal c As Control, ByVal x As Integer, ByVal y As Integer)
        ' The click count is 1 and the wheel delta 0; only the button and the position matter
        ' here.
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    <Fact>
    Public Sub TabStyleRadiosSetTheStyle()
        Dim f As Form1 = Open(Of Form1)()
        f.optFlat.Checked = True
        Assert.Equal(enumTabStyle.tsFlat, f.DbiTabs1.TabStyle)
        f.optStudio.Checked = True
        Assert.Equal(enumTabStyle.tsStudio, f.DbiTabs1.TabStyle)
        ' Choosing Studio also sets TabWidth to 200 and switches the control area on, as the
        ' optControlAreaOn radio shows.
        Assert.Equal(200, f.DbiTabs1.TabWidth)
        Assert.True(f.optControlAreaOn.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub LeftPositionPutsTheTabsBesideThePage()
        Dim f As Form1 = Open(Of Form1)()
        f.optLeft.Checked = True
        Assert.Equal(enumTabPosition.tpLeft, f.DbiTabs1.TabPosition)
        ' In the left position each tab is 84 wide and 150 high, and TabPage1 starts at x 84, just
        ' right of the tab column. y 75 is the middle of the first tab (0 to 150) and y 225 the
        ' middle of the second (150 to 300).
        Assert.Equal(84, f.DbiTabs1.TabWidth)
        Assert.Equal(150, f.DbiTabs1.TabHeight)
        Assert.Equal(ContentAlignment.TopCenter, f.DbiTabs1.ImagePosition)
        Assert.Equal(84, f.TabPage1.Left)
        Assert.Equal(0, f.DbiTabs1.HitTest(New Point(40, 75)))
        Assert.Equal(1, f.DbiTabs1.HitTest(New Point(40, 225)))
        ' Right after Top gives the same vertical tabs
        f.optTop.Checked = True
        f.optRight.Checked = True
        Assert.Equal(84, f.DbiTabs1.TabWidth)
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoLevelsLayTheTabsInTwoRows()
        Dim f As Form1 = Open(Of Form1)()
        f.optLevel2.Checked = True
        Assert.Equal(2, f.DbiTabs1.Levels)
        ' With two levels the page starts at 88. At the same x, y 66 falls in the inner row and y
        ' 22 in the outer row.
        Assert.Equal(88, f.TabPage1.Top)
        ' The first row (nearest the page) holds tabs 1-3, the outer row tabs 4-6.
        Assert.Equal(0, f.DbiTabs1.HitTest(New Point(75, 66)))
        Assert.Equal(3, f.DbiTabs1.HitTest(New Point(75, 22)))
        f.Close()
    End Sub

    <Fact>
    Public Sub SelectedTabRadiosAndTabsFollowEachOther()
        Dim f As Form1 = Open(Of Form1)()
        ' Selecting by radio sets the index and shows only the chosen page.
        f.optSelTab3.Checked = True
        Assert.Equal(2, f.DbiTabs1.SelectedTabIndex)
        Assert.True(f.TabPage3.Visible)
        Assert.False(f.TabPage1.Visible)
        ' x is 4 * 150 + 75 = 675, the centre of the fifth tab, which selects index 4 and ticks
        ' its radio. Setting SelectedTabIndex in code ticks the matching radio as well.
        ClickAt(f.DbiTabs1, 4 * 150 + 75, 22)
        Assert.Equal(4, f.DbiTabs1.SelectedTabIndex)
        Assert.True(f.optSelTab5.Checked)
        f.DbiTabs1.SelectedTabIndex = 5
        Assert.True(f.optSelTab6.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub ControlAreaButtonsScrollAndClose()
        Dim f As Form1 = Open(Of Form1)()
        f.optControlAreaOn.Checked = True
        Assert.True(f.DbiTabs1.CloseButton)
        Assert.True(f.DbiTabs1.ArrowButtons)
        ' Buttons sit at the strip's right end: left arrow, right arrow, close (18 wide each).
        Dim w As Integer = f.DbiTabs1.ClientSize.Width
        ' With client width w, the three 18-wide buttons start at w - 56. Adding 18 + 9 hits the
        ' centre of the middle button, the right arrow, which scrolls by one tab so the first slot
        ' now holds index 1.
        ClickAt(f.DbiTabs1, w - 3 * 18 - 2 + 18 + 9, 22)
        Assert.Equal(1, f.DbiTabs1.TabStart)
        Assert.Equal(1, f.DbiTabs1.HitTest(New Point(75, 22)))
        f.optSelTab2.Checked = True
        ' w - 18 - 2 + 9 is the centre of the close button. It removes the selected second tab,
        ' leaving 5, and selection falls back to the first tab and its radio.
        ClickAt(f.DbiTabs1, w - 18 - 2 + 9, 22)
        Assert.Equal(5, f.DbiTabs1.Tabs.Count)
        Assert.Equal(0, f.DbiTabs1.SelectedTabIndex)
        Assert.True(f.optSelTab1.Checked)
        ' Turning the control area off also resets the scroll to TabStart 0.
        f.optControlAreaOff.Checked = True
        Assert.False(f.DbiTabs1.CloseButton)
        Assert.Equal(0, f.DbiTabs1.TabStart)
        f.Close()
    End Sub

    <Fact>
    Public Sub ColourTabsOnAndOff()
        Dim f As Form1 = Open(Of Form1)()
        f.optColorTabOn.Checked = True
        ' The colour option affects TabPage4, giving it a Cyan Studio fill. Turning it off
        ' restores an empty colour and no fill.
        Assert.Equal(Color.Cyan, f.TabPage4.TabBackColor)
        Assert.Equal(Dbi.enumFillType.eft_Studio, f.TabPage4.TabFillType)
        f.optColorTabOff.Checked = True
        Assert.True(f.TabPage4.TabBackColor.IsEmpty)
        Assert.Equal(Dbi.enumFillType.eft_None, f.TabPage4.TabFillType)
        f.Close()
    End Sub

    <Fact>
    Public Sub HotTrackingOn()
        Dim f As Form1 = Open(Of Form1)()
        f.optHotTrackingOn.Checked = True
        Assert.True(f.DbiTabs1.HotTrack)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridChangeShowsInTheRadiosOnReturn()
        Dim f As Form1 = Open(Of Form1)()
        Assert.Same(f.DbiTabs1, f.PropertyGrid1.SelectedObject)
        ' DbiTabs2 is moved to another page and back around the edit. The radios don't show the
        ' grid change at once, so optIDE stays unticked, but they match once DbiTabs2 returns to
        ' its first page.
        f.DbiTabs2.SelectedTabIndex = 1
        ' What the grid does when the user picks a value.
        TypeDescriptor.GetProperties(f.DbiTabs1)("TabStyle").SetValue(f.DbiTabs1, enumTabStyle.tsIDE)
        TypeDescriptor.GetProperties(f.DbiTabs1)("HotTrack").SetValue(f.DbiTabs1, True)
        Assert.False(f.optIDE.Checked)
        f.DbiTabs2.SelectedTabIndex = 0
        Assert.True(f.optIDE.Checked)
        Assert.True(f.optHotTrackingOn.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnTabsArePaintedByTheForm()
        Dim f As Form1 = Open(Of Form1)()
        f.optUserDrawn.Checked = True
        Assert.Equal(enumTabStyle.tsUserDrawn, f.DbiTabs1.TabStyle)
        Using bmp As New Bitmap(f.DbiTabs1.Width, f.DbiTabs1.Height)
            f.DbiTabs1.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
            ' Point (170, 22) lies in the tab strip, and the test expects it to be pure Blue in
            ' the user-drawn style.
            Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(170, 22).ToArgb())
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f As Form1 = Open(Of Form1)()
        f.Button1.PerformClick()
        ' The form counts as closed if it is either disposed or hidden.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
