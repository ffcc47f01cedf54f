Option Explicit On

Imports Dbi.WinControl.DayView
Imports System.ComponentModel

''' <summary>
''' The ColumnTypes collection, the list box items and the calendar's bolded dates are kept in step:
''' the list box index i names column i, and every column date is bolded.
''' </summary>
Public Class FormMain
    ''' <summary>
    ''' hookFormObjects runs only when testDPISetting reports 120. At any other value the designer
    ''' layout stays, since the form's AutoScaleMode is None.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If
    End Sub

    ''' <summary>
    ''' Builds ten date columns: Monday to Friday of this week, then of next week. For example, on a
    ''' Wednesday getMonday steps back two days. Pass 1 adds Monday to Friday, then jumps seven days
    ''' ahead. Pass 2 adds the next five days and the loop ends.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw

        Dim intCount As Integer = 0
        Dim intPass As Integer = 1

        'Change the DayView1 date to today ...
        DbiDayView1.Date = Today

        'Get the Monday of this week
        Dim myStartDate = getMonday(Now).Date

        'Add 5 days starting with the date above ...
        Do Until intCount > 4

            AddNewColumn(myStartDate.AddDays(intCount))

            'Add day to bolded dates collection ...
            MonthCalendar1.AddBoldedDate(myStartDate.AddDays(intCount))

            intCount += 1

            ' The reset fires only on pass 1, so when intCount reaches 5 on pass 2 the loop ends
            ' after exactly ten dates.
            If intCount = 5 And intPass = 1 Then
                intCount = 0
                intPass = 2
                myStartDate = myStartDate.AddDays(7)
            End If

        Loop

        ' AddBoldedDate only changes the list, so the calendar is redrawn once after the whole
        ' batch.
        MonthCalendar1.UpdateBoldedDates()

    End Sub

    ''' <summary>
    ''' Bolded dates serve as the record of chosen dates. The selection is merged into them, and
    ''' then every column is rebuilt from them so the columns run in date order.
    ''' </summary>
    Private Sub ButtonAddColumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddColumn.Click
        Dim myStartDate = MonthCalendar1.SelectionStart.Date

        ' The designer sets MaxSelectionCount to 5, so this walks at most five days, inclusive of
        ' SelectionEnd.
        Do Until myStartDate > MonthCalendar1.SelectionEnd

            'Add day to bolded dates collection ...
            If Array.IndexOf(MonthCalendar1.BoldedDates, myStartDate.Date) < 0 Then
                MonthCalendar1.AddBoldedDate(myStartDate.Date)
            End If

            myStartDate = myStartDate.AddDays(1)

        Loop

        'Sort the dates collection ...
        Dim myDates() As Date = MonthCalendar1.BoldedDates
        ' BoldedDates keeps the order dates were added in, so sorting here is what puts the
        ' rebuilt columns in chronological order.
        Array.Sort(myDates)
        MonthCalendar1.BoldedDates = myDates

        'Update the bolded dates ...
        MonthCalendar1.UpdateBoldedDates()

        'Clear the columns and the listbox ...
        DbiDayView1.ColumnTypes.Clear()
        ' Both are cleared together so list index i still matches ColumnTypes index i after the
        ' rebuild.
        Me.ListBoxColumns.Items.Clear()

        'Add columns to the day view ...
        Dim myDate As Date
        For Each myDate In MonthCalendar1.BoldedDates
            AddNewColumn(myDate)
        Next

        'Reset the selection back to the start date ...
        MonthCalendar1.SelectionEnd = MonthCalendar1.SelectionStart

    End Sub

    ''' <summary>
    ''' Relies on the list and ColumnTypes sharing indexes. The bolded date is removed first because
    ''' it is read from the column before that column is deleted.
    ''' </summary>
    Private Sub ButtonRemoveColumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemoveColumn.Click
        'Remove the column from the dayview and the listbox ...
        If Me.ListBoxColumns.SelectedIndex > -1 Then

            'Remove the bolded date ...
            MonthCalendar1.RemoveBoldedDate(DbiDayView1.ColumnTypes(Me.ListBoxColumns.SelectedIndex).Date)
            'Update the bolded dates ...
            MonthCalendar1.UpdateBoldedDates()

            'Remove the column from the day view and the listbox ...
            DbiDayView1.ColumnTypes.RemoveAt(Me.ListBoxColumns.SelectedIndex)
            Me.ListBoxColumns.Items.RemoveAt(Me.ListBoxColumns.SelectedIndex)

        Else
            MsgBox("Please select a column from the list of custom columns above ...", MsgBoxStyle.Information, Me.Text)
        End If
    End Sub


    ''' <summary>
    ''' DisplayColumns falls to 3 and the bolded dates are cleared too, so the calendar no longer
    ''' marks dates that have no column.
    ''' </summary>
    Private Sub ButtonClearColumns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearColumns.Click
        DbiDayView1.ColumnTypes.Clear()
        Me.ListBoxColumns.Items.Clear()
        DbiDayView1.DisplayColumns = 3
        'Remove all the bolded dates ...
        MonthCalendar1.RemoveAllBoldedDates()
        'Update the bolded dates ...
        MonthCalendar1.UpdateBoldedDates()
    End Sub

    Private Sub CheckBoxTimeGuideOnMove_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTimeGuideOnMove.CheckedChanged
        'Show or hide the time guide while moving an appointment ...
        DbiDayView1.TimeGuideOnMove = CheckBoxTimeGuideOnMove.Checked
    End Sub

    Private Sub CheckBoxBackColorToTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTimeGuideOnSelect.CheckedChanged
        'Show or hide the time guide while selecting a time period ...
        DbiDayView1.TimeGuideOnSelect = CheckBoxTimeGuideOnSelect.Checked
    End Sub

#Region "Tool Tip 1 Description"
    ''' <summary>
    ''' The title set in the designer is replaced on each popup by the Name of the control under the
    ''' pointer.
    ''' </summary>
    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    ''' <summary>
    ''' The property grid sits at the same location as GroupBoxOne, so BringToFront is needed to
    ''' draw it on top. The link text always names the next action.
    ''' </summary>
    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        'Display the properties grid for the dbiDayView control ...
        PropertyGrid1.BringToFront()
        If (PropertyGrid1.Visible = True) Then
            PropertyGrid1.Visible = False
            Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.Visible = True
            Me.LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub
#End Region

#Region "Procedures and Functions"
    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        'Launch the product page for the Studio Controls for .NET ...
        Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    ''' <summary>
    ''' Builds a mailto link with the form caption as the body, and Process.Start hands it to the
    ''' system's default mail handler.
    ''' </summary>
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim SendTo As String = "mailto:support@vendor.example"
        Dim SendSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim SendBody As String = "&body=" & Me.Text
        Process.Start(SendTo & SendSubject & SendBody)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        'Launch the website ...
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Steps back one day at a time, at most six steps; a Sunday goes back six days. The time of
    ''' day is kept, so callers take .Date.
    ''' </summary>
    Private Function getMonday(ByVal dateInWeek As DateTime) As DateTime
        While dateInWeek.DayOfWeek <> DayOfWeek.Monday
            dateInWeek = dateInWeek.AddDays(-1)
        End While
        Return dateInWeek
    End Function

    ''' <summary>
    ''' Adds a column only if its date is new, appending to ColumnTypes and the list box in the same
    ''' order. DisplayColumns follows the count up to 10 and then stays at 10.
    ''' </summary>
    Private Sub AddNewColumn(ByVal columnDate As Date)
        'Declare a new column variable ...
        Dim myColumn As New dbiColumnType(columnDate.Date)

        'First check if the column exists ...
        If columnExists(myColumn) = False Then
            'Add to the columns collection in the dayview ...
            DbiDayView1.ColumnTypes.Add(myColumn)
            'Add column to the listbox ...
            Me.ListBoxColumns.Items.Add("Date: " & myColumn.Date.ToLongDateString)

            'Only grow the control if the column collection contains no more than ten items ...
            If DbiDayView1.ColumnTypes.Count <= 10 Then
                'Expand the dayview to show the number of columns in the collection ...
                DbiDayView1.DisplayColumns = DbiDayView1.ColumnTypes.Count
            End If
        End If

    End Sub

    ''' <summary>
    ''' A linear scan comparing date parts only. The argument's date is already at midnight because
    ''' AddNewColumn builds it from columnDate.Date. An empty collection returns False.
    ''' </summary>
    Private Function columnExists(ByVal column2Check As Dbi.WinControl.DayView.dbiColumnType) As Boolean

        Dim myColumn As Dbi.WinControl.DayView.dbiColumnType
        Dim blnExists As Boolean = False

        For Each myColumn In DbiDayView1.ColumnTypes
            If myColumn.Date.Date = column2Check.Date Then
                blnExists = True
                Exit For
            End If
        Next

        Return blnExists

    End Function
#End Region

End Class
