Imports Dbi
Imports Dbi.WinControl.Calendar
Imports Dbi.PIM

''' <summary>
''' Builds day formats from the picker controls on the right and adds them to
''' DbiCalendar1.DayFormats. The colour, font and image handlers only store their choice on a panel,
''' button or group tag. AddDayFormat reads those values when a format is added, so changing them
''' later leaves existing formats as they were.
''' </summary>
Public Class FormMain
    Private Sub FormMain_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The form is hooked with the two large font sizes only when the test returns 120; any
        ' other result leaves the designer layout untouched.
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, _96120DPI.LargeFontSize.font10 _
                                             , _96120DPI.LargeFontSize.font12)
        End If
    End Sub


    Private Sub DbiCalendar1_FirstDraw(sender As Object, e As System.EventArgs) Handles DbiCalendar1.FirstDraw
        ' Moves back to the first of the current month: on the 17th, AddDays(-17 + 1) steps back
        ' 16 days to the 1st.
        DbiCalendar1.DateStart = Today.AddDays(-Today.Day + 1)

        ' In a 30-day month this is the 1st plus 29 days, so DateEnd is the 30th and the range
        ' covers the whole month.
        DbiCalendar1.DateEnd = DbiCalendar1.DateStart. _
           AddDays(Date.DaysInMonth(Today.Year, Today.Month) - 1)

        'Set Fill Type ComboBox
        ComboBoxFillType.DataSource = [Enum].GetValues(GetType(enumFillType))
        ' The DataSource line above replaces the designer's string items with real enum values, so
        ' AddDayFormat can cast SelectedValue straight to enumFillType.
        ComboBoxFillType.SelectedItem = enumFillType.Horizontal
        'Set ContentAlignment Combos
        ComboBoxTextAlignment.DataSource = [Enum].GetValues(GetType(ContentAlignment))
        ' Changing the selection raises SelectedIndexChanged, and that handler copies MiddleLeft
        ' into the calendar's TextPosition; ImageAlign gets TopLeft the same way below.
        ComboBoxTextAlignment.SelectedItem = ContentAlignment.MiddleLeft
        ComboBoxImageAlignment.DataSource = [Enum].GetValues(GetType(ContentAlignment))
        ComboBoxImageAlignment.SelectedItem = ContentAlignment.TopLeft
        ' Checking this radio makes its CheckedChanged handler store tag "7" in
        ' GroupBoxDayFormatImage.Tag, so it must come before the seeding calls that read that tag.
        RadioButtonImage7.Checked = True
        ' With DateStart on the 1st, start is the 8th, and the three seeded single-day formats
        ' land on the 8th, 16th and 24th.
        Dim start As Date = DbiCalendar1.DateStart.AddDays(7)
        AddDayFormat(start, start)
        AddDayFormat(start.AddDays(8), start.AddDays(8))
        AddDayFormat(start.AddDays(16), start.AddDays(16))
        ' Indexes 0 to 2 are the three formats just added only if the collection was empty before;
        ' each text becomes the full weekday name plus " Text".
        DbiCalendar1.DayFormats(0).Text = Format(DbiCalendar1.DayFormats(0).Start, "dddd") + " Text"
        DbiCalendar1.DayFormats(1).Text = Format(DbiCalendar1.DayFormats(1).Start, "dddd") + " Text"
        DbiCalendar1.DayFormats(2).Text = Format(DbiCalendar1.DayFormats(2).Start, "dddd") + " Text"
    End Sub

    Private Sub DbiCalendar1_UserDrawnWeekSummary(sender As Object, e As UserDrawnWeekSummaryEventArgs) Handles DbiCalendar1.UserDrawnWeekSummary
        If RadioButtonWeekHeaderUserDrawn.Checked Then
            ' Weeks whose first date has an even day number get a 16x16 note icon at the top-left
            ' of the cell, with no background. Four leading spaces move the text past the icon,
            ' e.g. "    Sep 14-20". Odd weeks get plain text such as "Sep 15-21". Only the end day
            ' is printed, so a week from Sep 29 reads "Sep 29-05".
            If e.Date.Day Mod 2 = 0 Then
                e.Text = "    " + e.Date.ToString("MMM dd") + "-" + e.Date.AddDays(6).ToString("dd")
                e.PaintBackground = False
                Using icon As Image = ImageListWeekSummaryIcons.Images(0)
                    e.Graphics.DrawImage(icon, e.Rectangle.X, e.Rectangle.Y, 16, 16)
                End Using
            Else
                e.Text = e.Date.ToString("MMM dd") + "-" + e.Date.AddDays(6).ToString("dd")
            End If
            e.PaintText = True
        End If
    End Sub

    Private Sub ButtonBackColorSelect_Click(sender As System.Object, e As System.EventArgs) _
    Handles ButtonBackColorSelect.Click
        ' The dialog starts on the panel's current colour, so Cancel leaves the panel and any
        ' later format unchanged.
        ColorDialog1.Color = Me.PanelBackColor.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PanelBackColor.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonBackColorToSelect_Click(sender As System.Object, e As System.EventArgs) _
    Handles ButtonBackColorToSelect.Click
        ColorDialog1.Color = Me.PanelBackColorTo.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PanelBackColorTo.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonForeColorSelect_Click(sender As System.Object, e As System.EventArgs) _
    Handles ButtonForeColorSelect.Click
        ColorDialog1.Color = Me.PanelForeColor.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PanelForeColor.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonDayFormatFont_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDayFormatFont.Click
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen font is kept on the button itself, which previews it, and AddDayFormat
            ' copies it from there.
            ButtonDayFormatFont.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub RadioButtonImage_CheckedChanged(sender As System.Object, e As System.EventArgs) _
    Handles RadioButtonImage1.CheckedChanged, RadioButtonImage7.CheckedChanged _
          , RadioButtonImage6.CheckedChanged, RadioButtonImage5.CheckedChanged _
          , RadioButtonImage4.CheckedChanged, RadioButtonImage3.CheckedChanged _
          , RadioButtonImage2.CheckedChanged, RadioButtonImage0.CheckedChanged _
          , RadioButtonImageNone.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        ' Unchecking a radio also raises this event, so only the newly checked button writes its
        ' tag: "0" to "7", or "-1" for No Image.
        If rb.Checked Then
            GroupBoxDayFormatImage.Tag = rb.Tag
        End If
    End Sub

    Private Sub ButtonAddToDayFormats_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddToDayFormats.Click
        Dim start As Date
        Dim [end] As Date
        Dim isSelectedRange As Boolean = True
        Dim current As Date
        ' With several dates selected, it walks them day by day. Selections 3, 4, 5 match each
        ' step and give one format from 3 to 5. Selections 3, 5 fail at 5 and give two one-day
        ' formats instead.
        If DbiCalendar1.SelectedDates.Count > 1 Then
            'Add consecutive date range.
            start = DbiCalendar1.SelectedDates(0)
            [end] = DbiCalendar1.SelectedDates(DbiCalendar1.SelectedDates.Count - 1)
            current = start
            For Each date1 As Date In DbiCalendar1.SelectedDates
                If date1 <> current Then
                    isSelectedRange = False
                    Exit For
                Else
                    current = current.AddDays(1)
                End If
            Next
            If isSelectedRange Then
                AddDayFormat(start, [end])
            Else
                'Add individual days for selected dates.
                For Each date1 As Date In DbiCalendar1.SelectedDates
                    AddDayFormat(date1, date1)
                Next
            End If
        Else
            ' With zero or one selected date, the calendar's current Date is formatted alone.
            [end] = DbiCalendar1.Date
            AddDayFormat(DbiCalendar1.Date, DbiCalendar1.Date)
        End If
        ' The calendar moves to the day after the last formatted date, ready for the next entry.
        DbiCalendar1.Date = [end].AddDays(1)
    End Sub

    Private Sub ButtonClearDayFormats_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClearDayFormats.Click
        ' Everything is removed, including the three formats seeded at first draw.
        DbiCalendar1.DayFormats.Clear()
    End Sub

    Private Sub ComboBoxTextAlignment_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
    Handles ComboBoxTextAlignment.SelectedIndexChanged
        DbiCalendar1.TextPosition = CType(ComboBoxTextAlignment.SelectedValue, ContentAlignment)
    End Sub

    Private Sub ComboBoxImageAlignment_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
    Handles ComboBoxImageAlignment.SelectedIndexChanged
        ' Because the DataSource is an enum array, SelectedItem and SelectedValue both yield the
        ' ContentAlignment value.
        DbiCalendar1.ImageAlign = CType(ComboBoxImageAlignment.SelectedItem, ContentAlignment)
    End Sub

    Private Sub RadioButtonViewTypeMonthly_CheckedChanged(sender As System.Object, e As System.EventArgs) _
    Handles RadioButtonViewTypeMonthly.CheckedChanged
        If RadioButtonViewTypeMonthly.Checked Then
            DbiCalendar1.ViewType = enumViewType.Monthly
            DbiCalendar1.DateFormat = "M n/Y"
        End If
    End Sub

    Private Sub RadioButtonViewTypeWeekly_CheckedChanged(sender As System.Object, e As System.EventArgs) _
    Handles RadioButtonViewTypeWeekly.CheckedChanged
        If RadioButtonViewTypeWeekly.Checked Then
            DbiCalendar1.ViewType = enumViewType.Weekly
            DbiCalendar1.DateFormat = "d M n/Y"
        End If
    End Sub
    Private Sub RadioButtonWeekHeaderOff_CheckedChanged(sender As System.Object, e As System.EventArgs) _
    Handles RadioButtonWeekHeaderOff.CheckedChanged
        If RadioButtonWeekHeaderOff.Checked Then
            DbiCalendar1.WeekSummary = False
        End If
    End Sub

    Private Sub RadioButtonWeekHeaderOn_CheckedChanged(sender As System.Object, e As System.EventArgs) _
    Handles RadioButtonWeekHeaderOn.CheckedChanged
        If RadioButtonWeekHeaderOn.Checked Then
            ' Setting WeekSummary off and then on changes the property even when it was already
            ' True, for example when switching from User Drawn. The UserDrawnWeekSummary handler
            ' checks the radio buttons to choose which style to paint.
            DbiCalendar1.WeekSummary = False
            DbiCalendar1.WeekSummary = True
        End If
    End Sub
    Private Sub RadioButtonWeekHeaderUserDrawn_CheckedChanged(sender As System.Object, e As System.EventArgs) _
    Handles RadioButtonWeekHeaderUserDrawn.CheckedChanged
        If RadioButtonWeekHeaderUserDrawn.Checked Then
            DbiCalendar1.WeekSummary = False
            DbiCalendar1.WeekSummary = True
        End If
    End Sub

    Private Sub ToolTip1_Popup(sender As System.Object, _
                               e As System.Windows.Forms.PopupEventArgs) _
    Handles ToolTip1.Popup
        ' Each popup replaces the designer's fixed title with the Name of the control under the
        ' pointer.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub LinkLabelShowPropertyInspector_LinkClicked(sender As System.Object, e As LinkLabelLinkClickedEventArgs) _
    Handles LinkLabelShowPropertyInspector.LinkClicked
        ' The grid sits at the same location as GroupBoxDayFormats, so it is brought to the front
        ' before its visibility and the link text are toggled.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiCalendar Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiCalendar Property Inspector"
        End If
    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(sender As System.Object, e As LinkLabelLinkClickedEventArgs) _
    Handles LinkLabelCTNETWebsite.LinkClicked
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
    Private Sub LinkLabelSendFeedBack_LinkClicked(sender As System.Object, e As LinkLabelLinkClickedEventArgs) _
    Handles LinkLabelSendFeedBack.LinkClicked

        Dim eMail As String = "mailto:support@vendor.example"
        ' The subject and body are appended as mailto query parameters, and the body is the form's
        ' caption. Neither is encoded before the link is started.
        Dim subject As String = "?subject=" & "Feedback Submission - VB.NET Sample Application"
        Dim body As String = "&body=" & Me.Text

        Dim MyString As String = eMail & subject & body
        'Start the link reference using system.Diagnostics
        'references the eMail address and pops up the default mail client with those recipients 
        'and the subject and body predefined from above.

        System.Diagnostics.Process.Start(MyString)

    End Sub

    Private Sub pictureBoxLogo_DoubleClick(sender As Object,
                                      e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub AddDayFormat(date2Start As Date, date2End As Date)
        ' The format is built from the current picker values. CInt turns the group tag into the
        ' image index, with -1 meaning no image. The FillType cast depends on the enum DataSource
        ' being bound at first draw.
        Dim df As New dbiDayFormat(date2Start, date2End)
        df.BackColor = PanelBackColor.BackColor
        df.BackColorTo = PanelBackColorTo.BackColor
        df.FillType = CType(ComboBoxFillType.SelectedValue, enumFillType)
        df.Text = TextBoxFormatText.Text
        df.ForeColor = PanelForeColor.BackColor
        df.Font = ButtonDayFormatFont.Font
        df.Image = CInt(GroupBoxDayFormatImage.Tag)
        df.Enabled = CheckBoxDayFormatEnabled.Checked
        DbiCalendar1.DayFormats.Add(df)
    End Sub

End Class
