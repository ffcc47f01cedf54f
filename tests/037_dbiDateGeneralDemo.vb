' Checks that the general date demo form passes its options on to the calendar control. Combos and
' check boxes set style, week-number and view properties, the colour and font buttons copy their
' choices, the link shows a property grid, and loading selects today. Each test opens a fresh
' form, changes one group of inputs, reads the matching calendar properties and closes the form.
' AcceptNextDialog is called before each click that opens a dialog.
Imports System.Globalization
Imports dbiDateGeneralDemo
Imports Dbi.WinControl.Date

Public Class P037Tests

    <Fact>
    Public Sub StyleAndEnumCombosReachTheCalendar()
        Dim f = Open(Of FormMain)()
        f.ComboBoxBorderStyle.SelectedItem = Dbi.enumBorderType.Double3D
        f.ComboBoxTodayStyle.SelectedItem = Dbi.enumTodayFormat.Text
        f.ComboBoxFillType.SelectedItem = Dbi.enumFillType.Diagonal
        f.ComboBoxDateBorder.SelectedItem = Dbi.enumBorderType.Solid
        Assert.Equal(Dbi.enumBorderType.Double3D, f.DbiDate1.BorderType)
        Assert.Equal(Dbi.enumTodayFormat.Text, f.DbiDate1.TodayFormat)
        Assert.Equal(Dbi.enumFillType.Diagonal, f.DbiDate1.FillType)
        Assert.Equal(Dbi.enumBorderType.Solid, f.DbiDate1.DateBorder)
        f.Close()
    End Sub

    <Fact>
    Public Sub ControlStyleOffice2007PutsOnItsLookAndStandardTakesItOff()
        Dim f = Open(Of FormMain)()
        Assert.Equal(2, f.ComboBoxControlStyle.Items.Count)
        Dim title = f.DbiDate1.TitleBackColor
        ' The title colour is set to red by hand first. That lets the test see Office2007 replace
        ' it and Standard bring the red back.
        f.DbiDate1.TitleBackColor = Color.Red
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Office2007
        Assert.Equal(enumControlStyle.Office2007, f.DbiDate1.ControlStyle)
        Assert.NotEqual(Color.Red, f.DbiDate1.TitleBackColor)
        f.ComboBoxControlStyle.SelectedItem = enumControlStyle.Standard
        Assert.Equal(Color.Red, f.DbiDate1.TitleBackColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub ColourButtonSetsTheCalendarColourFromItsPanel()
        Dim f = Open(Of FormMain)()
        ' The back-colour swatch starts out matching the calendar. The fore-colour button is
        ' expected to give the calendar the colour of its panel, compared by ARGB because Color
        ' equality also compares names.
        Assert.Equal(f.DbiDate1.BackColor, f.PanelBackColor.BackColor)
        f.PanelForeColor.BackColor = Color.Maroon
        AcceptNextDialog(f)
        f.ButtonForeColorSelect.PerformClick()
        Assert.Equal(Color.Maroon.ToArgb(), f.DbiDate1.ForeColor.ToArgb())
        f.Close()
    End Sub

    <Fact>
    Public Sub FontButtonSetsTheCalendarFont()
        Dim f = Open(Of FormMain)()
        Dim before = f.DbiDate1.Font
        AcceptNextDialog(f)
        f.ButtonFont.PerformClick()
        ' The font is checked on both the calendar and the button, and against the earlier font to
        ' prove it actually changed.
        Assert.Equal(f.FontDialog1.Font, f.DbiDate1.Font)
        Assert.Equal(f.FontDialog1.Font, f.ButtonFont.Font)
        Assert.NotEqual(before, f.DbiDate1.Font)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExtendedViewTitleClicksGoToMonthsThenYears()
        Dim f = Open(Of FormMain)()
        Assert.True(f.DbiDate1.ExtendedView)
        ' With the extended view on, two title clicks climb to level 2. Picking item 0 and then
        ' item 2 comes back down to level 0 with month 3 shown.
        f.DbiDate1.ClickTitle()
        f.DbiDate1.ClickTitle()
        Assert.Equal(2, f.DbiDate1.ViewLevel)
        f.DbiDate1.PickListItem(0)
        f.DbiDate1.PickListItem(2)
        Assert.Equal(0, f.DbiDate1.ViewLevel)
        Assert.Equal(3, f.DbiDate1.ShowDate.Month)
        ' Once the extended view is off, its label hides and a title click must leave the level at
        ' 0.
        f.CheckBoxExtendedView.Checked = False
        Assert.False(f.LabelExtendedView.Visible)
        f.DbiDate1.ClickTitle()
        Assert.Equal(0, f.DbiDate1.ViewLevel)
        f.Close()
    End Sub

    <Fact>
    Public Sub WeekNumbersEnableRuleAndLine()
        Dim f = Open(Of FormMain)()
        ' The rule combo and the line check box stay disabled until week numbers have a position
        ' other than None, and they are disabled again when None is chosen.
        Assert.False(f.ComboBoxWeekRule.Enabled)
        f.ComboBoxWeekNumbers.SelectedItem = enumWeekNumbersPosition.Header
        Assert.Equal(enumWeekNumbersPosition.Header, f.DbiDate1.WeekNumbers)
        Assert.True(f.ComboBoxWeekRule.Enabled And f.CheckBoxWeekLine.Enabled)
        f.ComboBoxWeekRule.SelectedItem = CalendarWeekRule.FirstFullWeek
        Assert.Equal(CalendarWeekRule.FirstFullWeek, f.DbiDate1.WeekRule)
        f.CheckBoxWeekLine.Checked = True
        Assert.True(f.DbiDate1.WeekLine)
        ' Turning the week line on is expected to give it the header line's colour.
        Assert.Equal(f.DbiDate1.HeaderLineColor, f.DbiDate1.WeekLineColor)
        f.ComboBoxWeekNumbers.SelectedItem = enumWeekNumbersPosition.None
        Assert.False(f.ComboBoxWeekRule.Enabled Or f.CheckBoxWeekLine.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyInspectorLinkTogglesTheGrid()
        Dim f = Open(Of FormMain)()
        Dim was = f.PropertyGrid1.Visible
        f.PropertyGrid1.Visible = False
        ' The link's handler is a non-public instance method, so it is found and invoked by
        ' reflection, with Nothing passed as the clicked link.
        Dim m = GetType(FormMain).GetMethod("LinkLabelShowPropertyInspector_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(f, {f.LinkLabelShowPropertyInspector, New LinkLabelLinkClickedEventArgs(Nothing)})
        Assert.True(f.PropertyGrid1.Visible)
        Assert.Same(f.DbiDate1, f.PropertyGrid1.SelectedObject)
        ' Once the grid is shown it must be bound to the calendar, and the link caption must
        ' switch to a Hide wording.
        Assert.StartsWith("Hide", f.LinkLabelShowPropertyInspector.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub LoadShowsAndSelectsToday()
        Dim f = Open(Of FormMain)()
        Assert.Equal(Date.Today, f.DbiDate1.Date)
        Assert.Equal(Date.Today, f.DbiDate1.ShowDate)
        f.Close()
    End Sub

End Class
