' Tests the month-view day-format demo by driving DbiMonth1 through the form's inputs and through
' the Drag and Repaints helpers. It checks the sample formats, the composed formats, the
' alignments and the week-summary modes. Every date is an offset from M0, so the expectations
' follow the month the tests run in.
Imports dbiMonthDayFormats
Imports Dbi.WinControl.Month

Public Class P050Tests

    ''' <summary>
    ''' Goes back Today.Day days. On the 17th, AddDays(-17) gives the last day of the previous
    ''' month, so M0.AddDays(1) is this month's 1st.
    ''' </summary>
    Private Shared ReadOnly M0 As Date = Date.Today.AddDays(-Date.Today.Day)

    <Fact>
    Public Sub FirstDrawAddsThreeSampleFormats()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        Assert.Equal(3, c.DayFormats.Count)
        Assert.Equal(M0.AddDays(7), c.DayFormats(0).Start)
        ' The second sample format's text is expected to be its start's weekday name followed by "
        ' Text".
        Assert.Equal(c.DayFormats(1).Start.ToString("dddd") & " Text", c.DayFormats(1).Text)
        Assert.Equal(7, c.DayFormats(2).Image)
        Assert.Equal(Dbi.enumFillType.Diagonal, c.DayFormats(0).FillType)
        Assert.Equal(ContentAlignment.MiddleLeft, c.TextAlign)
        f.Close()
    End Sub

    <Fact>
    Public Sub ComposedFormatGoesOnTheSelectedDatesThenClears()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        ' These inputs are all read by the add button, so they must be set before the drag and the
        ' click.
        f.PanelBackColor.BackColor = Color.Red
        f.ComboBoxFillType.SelectedItem = Dbi.enumFillType.Diagonal
        f.TextBoxFormatText.Text = "Trip"
        f.CheckBoxDayFormatEnabled.Checked = False
        f.RadioButtonImage3.Checked = True
        Drag(c, M0.AddDays(1), M0.AddDays(3))
        ' Dragging from the 1st to the 3rd yields one format, at index 3 after the three samples.
        ' It carries both ends of the range and each input, and Date moves on to the 4th.
        f.ButtonAddToDayFormats.PerformClick()
        Dim df As Dbi.dbiDayFormat = c.DayFormats(3)
        Assert.Equal(M0.AddDays(1), df.Start)
        Assert.Equal(M0.AddDays(3), df.End)
        Assert.Equal(Color.Red, df.BackColor)
        Assert.Equal(Dbi.enumFillType.Diagonal, df.FillType)
        Assert.Equal("Trip", df.Text)
        Assert.Equal(3, df.Image)
        Assert.False(df.Enabled)
        Assert.Equal(M0.AddDays(4), c.Date)
        ' a gap gives one format per date
        c.SelectDates(New DateTimeCollection From {M0.AddDays(10), M0.AddDays(12)})
        f.ButtonAddToDayFormats.PerformClick()
        Assert.Equal(6, c.DayFormats.Count)
        ' Two more formats make 6 in all, and the last one starts and ends on the same day.
        Assert.Equal(c.DayFormats(5).Start, c.DayFormats(5).End)
        ' a disabled date cannot be clicked
        Drag(c, M0.AddDays(2), M0.AddDays(2))
        Assert.DoesNotContain(M0.AddDays(2), c.SelectedDates)
        f.ButtonClearDayFormats.PerformClick()
        Assert.Equal(0, c.DayFormats.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub AlignmentViewAndWeekSummaryOptions()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        ' Repaints waits 100 ms, hooks Paint, runs the action and waits 100 ms again. It is true
        ' only if the control painted itself during that window.
        Assert.True(Repaints(c, Sub() f.ComboBoxTextAlignment.SelectedItem = ContentAlignment.BottomRight))
        Assert.Equal(ContentAlignment.BottomRight, c.TextAlign)
        f.ComboBoxImageAlignment.SelectedItem = ContentAlignment.MiddleCenter
        Assert.Equal(ContentAlignment.MiddleCenter, c.ImageAlign)
        f.RadioButtonWeekHeaderOff.Checked = True
        Assert.Equal(enumWeekNumberAlignment.None, c.WeekNumbersAlign)
        Dim texts As New List(Of String)
        ' Records each week summary's text while the user-drawn mode is on.
        AddHandler c.UserDrawnWeekSummary, Sub(s, e) texts.Add(e.Text)
        f.RadioButtonWeekHeaderUserDrawn.Checked = True
        Assert.Equal(enumWeekNumberAlignment.Left, c.WeekNumbersAlign)
        c.Refresh()
        Assert.NotEmpty(texts)
        ' Each text must look like "Jan 05-Jan 11", optionally led by spaces: a month abbreviation
        ' and a two-digit day, twice, joined by a dash.
        Assert.All(texts, Sub(t) Assert.Matches("^ *[A-Z][a-z]{2} \d\d-[A-Z][a-z]{2} \d\d$", t))
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        ' Unlike some other forms' exit checks, this one requires the form to be disposed, not
        ' merely hidden.
        Assert.True(f.IsDisposed)
    End Sub

End Class
