Imports Dbi
Imports Dbi.PIM
Imports Dbi.WinControl.[Date]

Public Class FormMain

#Region "  Private Variables  "
  ''' <summary>
  ''' Holds the date from the most recent DateClick. A default DateTime stands for "no click yet".
  ''' TimerRedrawCalendar_Tick reads it to decide which end of an over-long selection to trim.
  ''' </summary>
  Private _lastDateClicked As DateTime = New DateTime
#End Region


#Region "  Control Events  "

  ''' <summary>
  ''' Each AddDayFormat call reads the colour panels, the fill type combo and the Enabled checkbox
  ''' at the moment it runs. So the combos must be filled before the calls, and toggling the
  ''' checkbox between calls sets each format's Enabled.
  ''' </summary>
  Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '// Adjust font sizes and controls sizes/locations if DPI is set to 120
    If _96120DPI.testDPISetting(Me) = 120 Then
      _96120DPI.hookFormObjects(Me, 1, 2)
    End If

    ComboBoxSelectMode.DataSource = [Enum].GetValues(GetType(enumSelectedMode))
    ComboBoxFillType.DataSource = [Enum].GetValues(GetType(enumFillType))
    ComboBoxFillType.SelectedItem = enumFillType.Diagonal

    DbiDate1.ShowDate = Today.Date
    DbiDate1.Date = Today.Date.AddDays(1)

    '// Add 2 gradient fill DayFormats
    Dim date2add As DateTime
    ' Worked case on the 15th of a month: AddDays(-15 + 1) lands on the 1st, AddMonths(1) gives
    ' the 1st of next month, and AddDays(7) gives the 8th. The first range is the 8th to the 21st.
    date2add = Today.Date.AddDays(Today.Day * -1 + 1).AddMonths(1).AddDays(7)
    AddDayFormat(date2add, date2add.AddDays(13))
    ' The first format was added with the checkbox still checked from the designer. Unchecking it
    ' here makes only the second format disabled.
    CheckBoxDayFormatEnabled.Checked = False

    ' From the 8th, five months on, then seven days gives the 15th. This range is the 15th to the
    ' 28th.
    date2add = date2add.AddMonths(5).AddDays(7)
    AddDayFormat(date2add, date2add.AddDays(13))
    ' Re-checking the box restores the default, so the third format is enabled.
    CheckBoxDayFormatEnabled.Checked = True

    '// Add another DayFormat, but in a later month... thus not visible.
    date2add = date2add.AddMonths(3)
    AddDayFormat(date2add, date2add.AddDays(6))

    ' Selecting an item fires ComboBoxSelectMode_SelectedIndexChanged when the index changes. That
    ' handler pushes the mode to the calendar and sets the max-selected controls.
    ComboBoxSelectMode.SelectedItem = enumSelectedMode.Multiple
  End Sub

  Private Sub DbiDate1_DateClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles DbiDate1.DateClick
    _lastDateClicked = e.Start
  End Sub

  ''' <summary>
  ''' Any count above the limit triggers trimming. The trimming is not done here: enabling the timer
  ''' defers it to TimerRedrawCalendar_Tick after this handler returns. The list box is refreshed
  ''' only when the count is within the limit.
  ''' </summary>
  Private Sub DbiDate1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles DbiDate1.DateSelected
    '// Limit the number of selected dates when user clicks with SHIFT or CTRL keys.
    If DbiDate1.SelectedDates.Count > NumericUpDownMaxSelected.Value Then
      MessageBox.Show("Maximum selected dates reached.", "dbiDate Warning Maximum Selected Dates", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      TimerRedrawCalendar.Enabled = True
    Else
      ListSelectedDates()
    End If
  End Sub

  ''' <summary>
  ''' In User Drawn mode the default text is suppressed. The first image is drawn at 16x16, 7 px in
  ''' from the summary's left edge, only for even day numbers. For example, day 14 gets the icon and
  ''' day 15 stays blank.
  ''' </summary>
  Private Sub DbiDate1_UserDrawnWeekSummary(sender As System.Object, e As Dbi.WinControl.Date.UserDrawnWeekSummaryEventArgs) Handles DbiDate1.UserDrawnWeekSummary
    If RadioButtonWeekHeaderUserDrawn.Checked Then
      e.PaintText = False
      If (e.Date.Day Mod 2) = 0 Then
        Using icon As Image = ImageListWeekSummaryIcons.Images(0)
          e.Graphics.DrawImage(icon, e.Rectangle.X + 7, e.Rectangle.Y, 16, 16)
        End Using
      End If
    Else
      '// Take defaults
    End If
  End Sub

  ''' <summary>
  ''' Size is a structure, so the copy taken from CalendarDimension is edited and then assigned
  ''' back. The calendar is moved and resized from both up-downs before the new dimension is
  ''' applied.
  ''' </summary>
  Private Sub NumericUpDownCalendarWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles NumericUpDownCalendarWidth.ValueChanged
    Dim size As Size
    size = New Size
    size = DbiDate1.CalendarDimension
    size.Width = Convert.ToInt32(NumericUpDownCalendarWidth.Value)
    size.Height = DbiDate1.CalendarDimension.Height

    SetDateSizeLocation(Convert.ToInt32(NumericUpDownCalendarWidth.Value), Convert.ToInt32(NumericUpDownCalendarHeight.Value))
    DbiDate1.CalendarDimension = size
  End Sub

  ''' <summary>
  ''' Mirrors the width handler: it keeps the current width, takes the height from its own up-down,
  ''' and repositions before applying.
  ''' </summary>
  Private Sub NumericUpDownCalendarHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles NumericUpDownCalendarHeight.ValueChanged
    Dim size As Size
    size = New Size
    size = DbiDate1.CalendarDimension
    size.Width = DbiDate1.CalendarDimension.Width
    size.Height = Convert.ToInt32(NumericUpDownCalendarHeight.Value)

    SetDateSizeLocation(Convert.ToInt32(NumericUpDownCalendarWidth.Value), Convert.ToInt32(NumericUpDownCalendarHeight.Value))
    DbiDate1.CalendarDimension = size
  End Sub

  Private Sub RadioButtonWeekHeaderOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWeekHeaderOff.CheckedChanged
    If RadioButtonWeekHeaderOff.Checked Then
      DbiDate1.WeekNumbers = enumWeekNumbersPosition.None
    End If
  End Sub

  ''' <summary>
  ''' Assigning None first makes the value actually change, even when it was already Header, as when
  ''' moving from User Drawn to On. The choice between drawn and default summaries is made later in
  ''' DbiDate1_UserDrawnWeekSummary.
  ''' </summary>
  Private Sub RadioButtonWeekHeaderOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWeekHeaderOn.CheckedChanged
    If RadioButtonWeekHeaderOn.Checked Then
      DbiDate1.WeekNumbers = enumWeekNumbersPosition.None
      DbiDate1.WeekNumbers = enumWeekNumbersPosition.Header
    End If
  End Sub

  Private Sub RadioButtonWeekHeaderUserDrawn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWeekHeaderUserDrawn.CheckedChanged
    If RadioButtonWeekHeaderUserDrawn.Checked Then
      DbiDate1.WeekNumbers = enumWeekNumbersPosition.None
      DbiDate1.WeekNumbers = enumWeekNumbersPosition.Header
    End If
  End Sub

  ''' <summary>
  ''' SelectedItem is an Object holding an enumSelectedMode value from the DataSource and is
  ''' assigned to the enum property directly. Changing mode always empties the selection and the
  ''' list box.
  ''' </summary>
  Private Sub ComboBoxSelectMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles ComboBoxSelectMode.SelectedIndexChanged
    DbiDate1.SelectedMode = ComboBoxSelectMode.SelectedItem
    DbiDate1.SelectedDates.Clear()
    ListSelectedDates()

    If DbiDate1.SelectedDates.Count = 0 Then
      GroupBoxDayFormats.Enabled = False
    Else
      GroupBoxDayFormats.Enabled = True
    End If

    ' The maximum applies only in Multiple mode, so its up-down and label are enabled only then.
    If DbiDate1.SelectedMode = enumSelectedMode.Multiple Then
      NumericUpDownMaxSelected.Enabled = True
      LabelMaxSelected.Enabled = True
    Else
      NumericUpDownMaxSelected.Enabled = False
      LabelMaxSelected.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' The panel's BackColor is the stored choice that AddDayFormat reads. Cancelling the dialog
  ''' leaves it unchanged.
  ''' </summary>
  Private Sub ButtonBackColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorSelect.Click
    ColorDialog1.Color = PanelBackColor.BackColor
    If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then PanelBackColor.BackColor = ColorDialog1.Color
  End Sub

  Private Sub ButtonBackColorToSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColorToSelect.Click
    ColorDialog1.Color = PanelBackColorTo.BackColor
    If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then PanelBackColorTo.BackColor = ColorDialog1.Color
  End Sub

  Private Sub ButtonForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonForeColorSelect.Click
    ColorDialog1.Color = PanelForeColor.BackColor
    If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then PanelForeColor.BackColor = ColorDialog1.Color
  End Sub

  ''' <summary>
  ''' The chosen font is stored on the button itself, which AddDayFormat later copies into the new
  ''' format.
  ''' </summary>
  Private Sub ButtonDayFormatFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDayFormatFont.Click
    FontDialog1.Font = ButtonDayFormatFont.Font
    If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then ButtonDayFormatFont.Font = FontDialog1.Font
  End Sub

  ''' <summary>
  ''' A set of dates is contiguous when each entry equals the first date plus its index in days. For
  ''' example, 3, 4, 5 gives one format from 3 to 5. With 3 and 5, the second entry expected 4, so
  ''' each date gets its own one-day format. The walk relies on SelectedDates being in ascending
  ''' order.
  ''' </summary>
  Private Sub ButtonAddToDayFormats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddToDayFormats.Click
    Dim bContiguous As Boolean = True
    Dim dateStart As DateTime
    Dim dateEnd As DateTime
    If DbiDate1.SelectedDates.Count > 1 Then
      '// Determine if selected dates are contiguous
      dateStart = DbiDate1.SelectedDates(0)
      dateEnd = DbiDate1.SelectedDates(DbiDate1.SelectedDates.Count - 1)
      Dim dateTemp As DateTime
      dateTemp = dateStart
      For Each date4check As DateTime In DbiDate1.SelectedDates
        If date4check <> dateTemp Then
          bContiguous = False
          Exit For
        End If
        dateTemp = dateTemp.AddDays(1)
      Next

      If bContiguous Then
        '// Create 1 DayFormat if the selected dates are contiguous
        AddDayFormat(dateStart, dateEnd)
      Else
        '// Create DayFormats for each on date selected
        For Each selectedDate As DateTime In DbiDate1.SelectedDates
          AddDayFormat(selectedDate, selectedDate)
        Next
      End If
    Else
      '// Create a DayFormat for 1 day
      dateEnd = DbiDate1.Date
      ' With zero or one selected date, the control's current Date is formatted instead. It also
      ' becomes dateEnd for the step that follows.
      AddDayFormat(DbiDate1.Date, DbiDate1.Date)
    End If

    '// Clear the selected dates
    ListBoxSelectedDates.Items.Clear()
    DbiDate1.SelectedDates.Clear()
    ' Moves the current date to the day after the formatted range, or after the last selected date
    ' when the dates were not contiguous.
    DbiDate1.Date = dateEnd.AddDays(1)
  End Sub

  Private Sub ButtonClearDayFormats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearDayFormats.Click
    DbiDate1.DayFormats.Clear()
  End Sub

  ''' <summary>
  ''' Disabling first makes each DateSelected overflow cause exactly one trim pass.
  ''' </summary>
  Private Sub TimerRedrawCalendar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRedrawCalendar.Tick
    TimerRedrawCalendar.Enabled = False
    Dim list4Selection As DateTimeCollection = New DateTimeCollection
    list4Selection = DbiDate1.SelectedDates
    ' Exactly one over the limit means a single click added one date. That date is removed, or the
    ' last entry when no click has been recorded.
    If DbiDate1.SelectedDates.Count = (NumericUpDownMaxSelected.Value + 1) Then
      '// Filter from the side clicked
      Dim dateRemove As DateTime
      If _lastDateClicked = New DateTime Then
        dateRemove = DbiDate1.SelectedDates(DbiDate1.SelectedDates.Count - 1)
      Else
        dateRemove = _lastDateClicked
      End If
      list4Selection.Remove(dateRemove)
    Else
      ' More than one over comes from a range selection. If the clicked date heads the list, dates
      ' are dropped from the front; otherwise from the back. For example, with a maximum of 5 and
      ' eight dates whose first entry is not the clicked date, the last three are removed.
      If _lastDateClicked = list4Selection(0) Then
        Dim dateRemove As DateTime = list4Selection(0)
        Do While list4Selection.Count > NumericUpDownMaxSelected.Value
          list4Selection.Remove(dateRemove)
          dateRemove = list4Selection(0)
        Loop
      Else
        Dim indexRemove As Integer = list4Selection.Count - 1
        Do While list4Selection.Count > NumericUpDownMaxSelected.Value
          list4Selection.RemoveAt(indexRemove)
          indexRemove -= 1
        Loop
      End If
    End If
    ' Hands the trimmed list back to the calendar as its selection.
    DbiDate1.SelectDates(list4Selection)
  End Sub

  ''' <summary>
  ''' The title shows the hovered control's name, or its parent's name when the control has none.
  ''' </summary>
  Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
    '// A control without a name shows the name of its parent
    If e.AssociatedControl.Name = "" Then
      ToolTip1.ToolTipTitle = e.AssociatedControl.Parent.Name
    Else
      ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End If

  End Sub
#End Region

#Region "  DbiDate Control Events  "

  Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowPropertyInspector.LinkClicked
    ' The grid sits at the same location as GroupBoxCalendarDisplay, so it is raised above it
    ' before being shown. The link text always names the next action.
    PropertyGrid1.BringToFront()
    If PropertyGrid1.Visible Then
      PropertyGrid1.Visible = False
      LinkLabelShowPropertyInspector.Text = "Show dbiDate Property Inspector"
    Else
      PropertyGrid1.Visible = True
      LinkLabelShowPropertyInspector.Text = "Hide dbiDate Property Inspector"
    End If
  End Sub

  Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked
    System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
  End Sub

  ''' <summary>
  ''' The subject starts the mailto query with "?" and the body, which is the form's title, follows
  ''' with "&amp;".
  ''' </summary>
  Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
    Dim address = "support@vendor.example"
    Dim subject As String = "?subject=Feedback Submission - VB.NET Sample Application"
    Dim body As String = "&body=" + Me.Text
    System.Diagnostics.Process.Start("mailto:" + address + subject + body)
  End Sub

  Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    System.Diagnostics.Process.Start("http://www.vendor.example")
  End Sub

  Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
  End Sub
#End Region

#Region "  Buttons Events  "

  Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
    Me.Close()
  End Sub
#End Region

#Region "  Private Methods  "

  ''' <summary>
  ''' Positions assume a grid of at most 4 by 4 months, with each month 80 px wide and 65 px tall
  ''' for offsets, and 189 by 152 px for size. Note that iHeight goes to Width and iWidth to Height.
  ''' For 4x4 the result is (15,114) and 756x608. For width 2 and height 3 it is (175,179) and
  ''' 378x456.
  ''' </summary>
  Private Sub SetDateSizeLocation(ByVal calendarWidth As Integer, ByVal calendarHeight As Integer)
    Dim pointCalendar As Point = New Point
    Dim sizeCalendar As Size = New Size
    Dim iY As Integer = 114 + ((4 - calendarHeight) * 65)
    Dim iX As Integer = 15 + ((4 - calendarWidth) * 80)
    Dim iHeight As Integer = calendarWidth * 189
    Dim iWidth As Integer = calendarHeight * 152

    pointCalendar.X = iX
    pointCalendar.Y = iY
    sizeCalendar.Width = iHeight
    sizeCalendar.Height = iWidth
    DbiDate1.Location = pointCalendar
    DbiDate1.Size = sizeCalendar
  End Sub

  ''' <summary>
  ''' Rebuilds the list box from scratch in collection order, using the current culture's long date
  ''' format.
  ''' </summary>
  Private Sub ListSelectedDates()
    ListBoxSelectedDates.Items.Clear()
    Dim selectDate As DateTime
    For Each selectDate In DbiDate1.SelectedDates
      ListBoxSelectedDates.Items.Add(selectDate.ToLongDateString)
    Next
    If DbiDate1.SelectedDates.Count > 0 Then GroupBoxDayFormats.Enabled = True
  End Sub

  ''' <summary>
  ''' Takes a snapshot of the current UI choices. Later changes to the panels, combo, font or
  ''' checkbox do not affect formats already added. With the enum array as DataSource, SelectedValue
  ''' is the enumFillType value itself.
  ''' </summary>
  Private Sub AddDayFormat(ByVal date2Start As DateTime, ByVal date2End As DateTime)
    Dim dayDateFormat As dbiDayFormat = New dbiDayFormat(date2Start, date2End)

    dayDateFormat.BackColor = PanelBackColor.BackColor
    dayDateFormat.BackColorTo = PanelBackColorTo.BackColor
    dayDateFormat.FillType = ComboBoxFillType.SelectedValue
    dayDateFormat.ForeColor = PanelForeColor.BackColor
    dayDateFormat.Font = ButtonDayFormatFont.Font
    dayDateFormat.Enabled = CheckBoxDayFormatEnabled.Checked
    DbiDate1.DayFormats.Add(dayDateFormat)
  End Sub
#End Region

End Class
