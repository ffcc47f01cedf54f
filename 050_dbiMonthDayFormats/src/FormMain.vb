Imports System
Imports Dbi
Imports Dbi.PIM
Imports Dbi.WinControl.Month

''' <summary>
''' Lets the user build day formats for a dbiMonth calendar from the form's own controls and add
''' them to its DayFormats collection. The colour panels, the font button, the fill-type combo, the
''' text box, the Enabled check box and the image group's Tag hold the pending settings. The picker
''' handlers only update those controls, and AddDayFormat reads all of them at the moment a format
''' is created. FirstDraw binds the combos and selects Diagonal and image 7 before it adds three
''' sample formats, so the samples pick up those choices. The week-number radio buttons switch
''' WeekNumbersAlign, and UserDrawnWeekSummary supplies custom labels only while the user-drawn
''' option is checked.
''' </summary>
Public Class FormMain
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' hookFormObjects runs only when testDPISetting returns 120; any other result leaves the
        ' form as designed.
        If testDPISetting(Me) = 120 Then hookFormObjects(Me, 1, 2)

    End Sub
    Private Sub DbiMonth1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiMonth1.FirstDraw

        DbiMonth1.Date = Today
        DbiMonth1.ShowDate = Today
        ' Binding to the enum values replaces the string items the designer put in these combos,
        ' so SelectedItem and SelectedValue become enum values.
        ComboBoxFillType.DataSource = [Enum].GetValues(GetType(enumFillType))
        ComboBoxFillType.SelectedItem = enumFillType.Diagonal     'Diagonal
        ComboBoxTextAlignment.DataSource = [Enum].GetValues(GetType(ContentAlignment))
        ComboBoxTextAlignment.SelectedItem = Drawing.ContentAlignment.MiddleLeft
        ComboBoxImageAlignment.DataSource = [Enum].GetValues(GetType(ContentAlignment))
        ComboBoxImageAlignment.SelectedItem = Drawing.ContentAlignment.TopLeft
        ' Checking this button raises RadioButtonImage_CheckedChanged, which copies its Tag "7"
        ' into GroupBoxDayFormatImage.Tag, so the sample formats get image 7.
        RadioButtonImage7.Checked = True
        Dim currentDate As Date
        ' Date was just set to Today, so subtracting the day number and adding 7 always lands on
        ' the 7th of the current month; on the 20th, AddDays(-13) gives the 7th.
        currentDate = DbiMonth1.Date.AddDays((Today.Date.Day * -1) + 7)
        ' Three single-day samples follow, on the 7th, 15th and 23rd, each using the current
        ' picker settings.
        AddDayFormat(currentDate, currentDate)
        AddDayFormat(currentDate.AddDays(8), currentDate.AddDays(8))
        AddDayFormat(currentDate.AddDays(16), currentDate.AddDays(16))
        ' Indexes 0 to 2 are the samples just added only if DayFormats was empty before; each text
        ' becomes the weekday name plus " Text", such as "Monday Text".
        DbiMonth1.DayFormats.Item(0).Text = Format(DbiMonth1.DayFormats.Item(0).Start, "dddd") & " Text"
        DbiMonth1.DayFormats.Item(1).Text = Format(DbiMonth1.DayFormats.Item(1).Start, "dddd") & " Text"
        DbiMonth1.DayFormats.Item(2).Text = Format(DbiMonth1.DayFormats.Item(2).Start, "dddd") & " Text"

    End Sub

    Private Sub DbiMonth1_UserDrawnWeekSummary(ByVal sender As Object, ByVal e As Dbi.WinControl.Month.UserDrawnWeekSummaryEventArgs) Handles DbiMonth1.UserDrawnWeekSummary
        If RadioButtonWeekHeaderUserDrawn.Checked Then
            ' A week starting on an even day, such as Jul 06, gets "    Jul 06-Jul 12" with the
            ' 16x16 icon drawn at the rectangle's top-left, and the leading spaces keep the text
            ' clear of the icon; Jul 13 gets plain "Jul 13-Jul 19".
            If e.Date.Day Mod 2 = 0 Then
                e.Text = "    " & e.Date.ToString("MMM dd") & "-" & e.Date.AddDays(6).ToString("MMM dd")
                Using icon As Image = ImageListWeekSummaryIcons.Images(0)
                    e.Graphics.DrawImage(icon, e.Rectangle.X, e.Rectangle.Y, 16, 16)
                End Using
            Else
                e.Text = e.Date.ToString("MMM dd") & "-" & e.Date.AddDays(6).ToString("MMM dd")
            End If
            ' PaintText is set only in user-drawn mode; in the other modes the event args are left
            ' as the control supplied them.
            e.PaintText = True
        End If
    End Sub

    Private Sub ButtonBackColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonBackColorSelect.Click
        ' Each colour is stored as the BackColor of its preview panel, and AddDayFormat reads it
        ' from there; Cancel leaves the stored colour unchanged.
        ColorDialog1.Color = PanelBackColor.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PanelBackColor.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonBackColorToSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonBackColorToSelect.Click
        ColorDialog1.Color = PanelBackColorTo.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PanelBackColorTo.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonForeColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonForeColorSelect.Click
        ColorDialog1.Color = PanelForeColor.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PanelForeColor.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonDayFormatFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonDayFormatFont.Click
        ' The chosen font is kept on the button itself, so the button previews it and AddDayFormat
        ' reads it.
        FontDialog1.Font = ButtonDayFormatFont.Font
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ButtonDayFormatFont.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub RadioButtonImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonImage0.CheckedChanged, RadioButtonImageNone.CheckedChanged, _
            RadioButtonImage1.CheckedChanged, RadioButtonImage2.CheckedChanged, RadioButtonImage3.CheckedChanged, _
            RadioButtonImage4.CheckedChanged, RadioButtonImage5.CheckedChanged, RadioButtonImage6.CheckedChanged, _
            RadioButtonImage7.CheckedChanged
        Dim rb As RadioButton
        rb = CType(sender, RadioButton)
        ' Unchecking also raises CheckedChanged, so only the newly checked button writes its Tag,
        ' an image index string, or "-1" for No Image.
        If rb.Checked Then GroupBoxDayFormatImage.Tag = rb.Tag
    End Sub

    Private Sub ButtonAddToDayFormats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonAddToDayFormats.Click
        Dim date2Start As Date
        Dim date2End As Date
        Dim date2Add As Date
        Dim consecutiveDays As Boolean = True
        Dim checkdate As Date

        'Test to see it multiple day formats should be created.
        'If consecutive days select then one (1) dayFormact should be added for the "range of days".
        'If discontinuous days selected then unique dayFormats needs to be added for each day.
        If DbiMonth1.SelectedDates.Count > 1 Then
            date2Start = DbiMonth1.SelectedDates.Item(0)
            date2End = DbiMonth1.SelectedDates.Item(DbiMonth1.SelectedDates.Count - 1)
            checkdate = date2Start
            ' checkdate walks forward one day per item, so dates 3, 4, 5 yield one format for 3–5,
            ' while 3, 4, 6 break at 6 and yield three formats; a selection that is not in
            ' ascending order is treated as discontinuous.
            For Each date2Add In DbiMonth1.SelectedDates
                If date2Add <> checkdate Then
                    consecutiveDays = False
                    Exit For
                End If
                checkdate = checkdate.AddDays(1)
            Next
            If consecutiveDays Then
                AddDayFormat(date2Start, date2End)
            Else
                For Each date2Add In DbiMonth1.SelectedDates
                    AddDayFormat(date2Add, date2Add)
                Next
            End If
        Else
            ' With one date or no date selected, the control's current Date is the one formatted.
            date2End = DbiMonth1.Date
            AddDayFormat(DbiMonth1.Date, DbiMonth1.Date)
        End If
        ' The current date moves to the day after the last item formatted; after 3–5 it is the
        ' 6th.
        DbiMonth1.Date = date2End.AddDays(1)
    End Sub

    Private Sub ButtonClearDayFormats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonClearDayFormats.Click
        DbiMonth1.DayFormats.Clear()
    End Sub

    Private Sub ComboBoxTextAlignment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ComboBoxTextAlignment.SelectedIndexChanged
        DbiMonth1.TextAlign = CType(ComboBoxTextAlignment.SelectedValue, ContentAlignment)
    End Sub

    Private Sub ComboBoxImageAlignment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ComboBoxImageAlignment.SelectedIndexChanged
        ' Refresh repaints at once so the new image position shows.
        DbiMonth1.ImageAlign = CType(ComboBoxImageAlignment.SelectedItem, ContentAlignment)
        DbiMonth1.Refresh()
    End Sub

    'Application code for handling the Week Header format radio buttons.
    Private Sub RadioButtonWeekHeaderOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonWeekHeaderOff.CheckedChanged
        ' Acts only on check, not uncheck, because both raise CheckedChanged.
        If RadioButtonWeekHeaderOff.Checked Then DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.None
    End Sub

    Private Sub RadioButtonWeekHeaderOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonWeekHeaderOn.CheckedChanged
        If RadioButtonWeekHeaderOn.Checked Then
            DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.None       'Set to a blank value to flush rendering array
            DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.Left       'Last set to return to visible status.
        End If
    End Sub

    Private Sub RadioButtonWeekHeaderUserDrawn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonWeekHeaderUserDrawn.CheckedChanged
        ' Unlike the On handler, this one has no Checked test, so it cycles None then Left when
        ' the button is checked and again when it is unchecked.
        DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.None       'Set to a blank value to flush rendering array
        DbiMonth1.WeekNumbersAlign = enumWeekNumberAlignment.Left       'Last set to return to visible status.
    End Sub
    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) _
            Handles ToolTip1.Popup
        ' Replaces the designer's fixed title with the Name of the control that shows the tip.
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub LinkLabelShowPropertyInspector_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
            Handles LinkLabelShowPropertyInspector.LinkClicked
        ' The grid sits at nearly the same location as the Day Formats group, so it is brought to
        ' the front before its visibility is toggled and the link text flipped.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible Then
            PropertyGrid1.Visible = False
            LinkLabelShowPropertyInspector.Text = "Show dbiMonth Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowPropertyInspector.Text = "Hide dbiMonth Property Inspector"
        End If
    End Sub
    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
            Handles LinkLabelCTNETWebsite.LinkClicked
        ' The link is opened through the shell, so the default browser handles it.
        System.Diagnostics.Process.Start("http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
            Handles LinkLabelSendFeedBack.LinkClicked
        Dim eMail As String
        Dim subject As String
        Dim body As String
        eMail = "mailto:support@controls-vendor.example"
        subject = "?subject=Feedback Submission - VB.NET Sample Application"
        ' Builds a mailto URI from the address, the subject and the form caption as the body, and
        ' the default mail handler opens it.
        body = "&body=" & Me.Text
        System.Diagnostics.Process.Start(eMail & subject & body)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        System.Diagnostics.Process.Start("http://www.controls-vendor.example")
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ComponentPage_dbiMonth.aspx")

    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

#Region "Private Methods"

    ''' <summary>
    ''' Add a new dayFormat to the dbiMonth
    ''' </summary>
    ''' <param name="date2Start">Specifies the date the dayFormat begins</param>
    ''' <param name="date2End">Specifies the date the dayFormat ends.  For a single day
    ''' the date2Start and and2End should be the same</param>
    ''' <remarks></remarks>
    Private Sub AddDayFormat(ByVal date2Start As Date, ByVal date2End As Date)
        ' All settings are read from the picker controls at call time, so FirstDraw and the Add
        ' button share this single path.
        Dim newDayFormat As New dbiDayFormat(date2Start, date2End)
        newDayFormat.BackColor = PanelBackColor.BackColor
        newDayFormat.BackColorTo = PanelBackColorTo.BackColor
        newDayFormat.FillType = CType(ComboBoxFillType.SelectedValue, enumFillType)
        newDayFormat.Text = TextBoxFormatText.Text
        newDayFormat.ForeColor = PanelForeColor.BackColor
        newDayFormat.Font = ButtonDayFormatFont.Font
        ' The Tag string converts to -1 for No Image, or otherwise to an index into ImageList1,
        ' which the designer assigns to the control.
        newDayFormat.Image = CInt(GroupBoxDayFormatImage.Tag)
        newDayFormat.Enabled = CheckBoxDayFormatEnabled.Checked
        DbiMonth1.DayFormats.Add(newDayFormat)
    End Sub
#End Region
End Class
