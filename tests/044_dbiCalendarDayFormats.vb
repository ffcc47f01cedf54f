' Checks the day-format demo form, where a set of controls composes one format that a button adds
' to the calendar's selected dates. The controls set back colour, fill, text, image and enabled
' state. The add button turns the current selection into formats, and the clear button removes
' them all, including the three samples present after the form opens. Other controls set text and
' image alignment, the view type and how the week summary is drawn, and two tests look at the
' painted calendar for the summary text.
Imports dbiCalendarDayFormats
Imports Dbi.WinControl.Calendar

Public Class P044Tests

    <Fact>
    Public Sub FirstDrawAddsThreeSampleFormats()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        Assert.Equal(3, c.DayFormats.Count)
        ' The first sample starts a week after the first shown date, the second's text is its
        ' weekday name plus " Text", and the third uses image 7.
        Assert.Equal(c.DateStart.AddDays(7), c.DayFormats(0).Start)
        Assert.Equal(c.DayFormats(1).Start.ToString("dddd") & " Text", c.DayFormats(1).Text)
        Assert.Equal(7, c.DayFormats(2).Image)
        Assert.Equal(ContentAlignment.MiddleLeft, c.TextPosition)
        f.Close()
    End Sub

    <Fact>
    Public Sub ComposedFormatGoesOnTheSelectedDatesThenClears()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        f.PanelBackColor.BackColor = Color.Red
        f.ComboBoxFillType.SelectedItem = Dbi.enumFillType.Diagonal
        f.TextBoxFormatText.Text = "Trip"
        f.CheckBoxDayFormatEnabled.Checked = False
        f.RadioButtonImage3.Checked = True
        ' Selecting days 1 to 3 gives one contiguous range.
        Drag(c, c.DateStart.AddDays(1), c.DateStart.AddDays(3))
        f.ButtonAddToDayFormats.PerformClick()
        ' The three samples take indexes 0 to 2, so the new format sits at 3, spanning the whole
        ' range with every composed setting.
        Dim df As Dbi.dbiDayFormat = c.DayFormats(3)
        Assert.Equal(c.DateStart.AddDays(1), df.Start)
        Assert.Equal(c.DateStart.AddDays(3), df.End)
        Assert.Equal(Color.Red, df.BackColor)
        Assert.Equal(Dbi.enumFillType.Diagonal, df.FillType)
        Assert.Equal("Trip", df.Text)
        Assert.Equal(3, df.Image)
        Assert.False(df.Enabled)
        ' After adding, the current date is expected on the day after the range's end, day 4 here.
        Assert.Equal(c.DateStart.AddDays(4), c.Date)
        ' a gap gives one format per date
        c.SelectDates(New DateTimeCollection From {c.DateStart.AddDays(10), c.DateStart.AddDays(12)})
        f.ButtonAddToDayFormats.PerformClick()
        ' Days 10 and 12 are not adjacent, so they give two formats, taking the count from 4 to 6,
        ' each starting and ending on its own date.
        Assert.Equal(6, c.DayFormats.Count)
        Assert.Equal(c.DayFormats(5).Start, c.DayFormats(5).End)
        ' a disabled date cannot be clicked
        Drag(c, c.DateStart.AddDays(2), c.DateStart.AddDays(2))
        ' Day 2 lies in the format that was added with Enabled off, so the drag does not select
        ' it.
        Assert.DoesNotContain(c.DateStart.AddDays(2), c.SelectedDates)
        f.ButtonClearDayFormats.PerformClick()
        ' Clearing removes the samples as well.
        Assert.Equal(0, c.DayFormats.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub AlignmentViewAndWeekSummaryOptions()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        f.ComboBoxTextAlignment.SelectedItem = ContentAlignment.BottomRight
        Assert.Equal(ContentAlignment.BottomRight, c.TextPosition)
        f.ComboBoxImageAlignment.SelectedItem = ContentAlignment.MiddleCenter
        Assert.Equal(ContentAlignment.MiddleCenter, c.ImageAlign)
        ' Weekly view is checked, then monthly is restored before the week summary radios are
        ' tried.
        f.RadioButtonViewTypeWeekly.Checked = True
        Assert.Equal(enumViewType.Weekly, c.ViewType)
        f.RadioButtonViewTypeMonthly.Checked = True
        f.RadioButtonWeekHeaderOff.Checked = True
        Assert.False(c.WeekSummary)
        Dim texts As New List(Of String)
        ' UserDrawnWeekSummary hands out each summary's text as it is drawn.
        AddHandler c.UserDrawnWeekSummary, Sub(s, e) texts.Add(e.Text)
        f.RadioButtonWeekHeaderUserDrawn.Checked = True
        Assert.True(c.WeekSummary)
        c.Refresh()
        Assert.NotEmpty(texts)
        ' Each text must be optional leading spaces, a capitalised three-letter word, a space and
        ' two two-digit numbers joined by a dash, such as " Mar 03-09".
        Assert.All(texts, Sub(t) Assert.Matches("^ *[A-Z][a-z]{2} \d\d-\d\d$", t))
        f.Close()
    End Sub

    <Fact>
    Public Sub WeekSummaryTextShowsInItsForeColour()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiCalendar1
        For Each weekSummary In {f.RadioButtonWeekHeaderOn, f.RadioButtonWeekHeaderUserDrawn}
            ' Each round starts with the summary off, so the first count is a baseline without
            ' summary text.
            f.RadioButtonWeekHeaderOff.Checked = True
            Dim before As Integer = NavyPixels(c)
            weekSummary.Checked = True
            ' More than 20 extra navy pixels shows that the summary text was painted in its
            ' colour.
            Assert.True(NavyPixels(c) > before + 20)
        Next
        f.Close()
    End Sub

    ''' <summary>The pixels of the calendar's painting near Navy, the designer's WeekSummaryForeColor.</summary>
    Private Shared Function NavyPixels(ByVal c As Control) As Integer
        Using b = Snapshot(c)
            Dim n As Integer = 0
            For y As Integer = 0 To b.Height - 1
                For x As Integer = 0 To b.Width - 1
                    Dim p = b.GetPixel(x, y)
                    ' Navy is 0,0,128; the bounds leave room for the blended colours at the edges
                    ' of drawn text.
                    If p.R < 60 AndAlso p.G < 60 AndAlso p.B > 90 AndAlso p.B < 170 Then n += 1
                Next
            Next
            Return n
        End Using
    End Function

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        ' The form is expected to be disposed right after the click.
        Assert.True(f.IsDisposed)
    End Sub

End Class
