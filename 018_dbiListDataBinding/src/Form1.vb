Imports System.IO
Imports Dbi

''' <summary>
''' Main window. The contacts tree on the left fills the details grid on the right. The grid's date
''' and time cells are edited with two shared pickers that float over the cell. Every detail node
''' carries its DataRow, so edits go straight into the dataset, which is saved to XML when the form
''' closes.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set on the first draw of the contacts tree. FormClosing writes to the same path, so the data
    ''' is read from and saved to one file beside the executable.
    ''' </summary>
    Private xmlFilePath As String
    Private sortedContacts As DataTable
    Private sortedCompany As DataTable
    ''' <summary>
    ''' One picker is shared by every row. It is parented to dbiListDetails and stays hidden until
    ''' DisplayUserControl moves it over the date cell being edited.
    ''' </summary>
    Private datePicker As DateTimePicker
    Private timePicker As DateTimePicker

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        datePicker = New DateTimePicker
        datePicker.Format = DateTimePickerFormat.Custom
        ' Uses the same pattern as the Date cell text and dbiListDetails.DateFormat, so
        ' BeforeCellEdit and WriteDateTimeBack can pass values between cell and picker without a
        ' culture mismatch.
        datePicker.CustomFormat = "MM/dd/yyyy"

        timePicker = New DateTimePicker
        timePicker.Format = DateTimePickerFormat.Time
        timePicker.ShowUpDown = True

        ' Tab would normally move focus away from the picker. PreviewKeyDown marks it as an input
        ' key so that DateTimePicker_KeyDown receives it and can commit the edit.
        AddHandler datePicker.PreviewKeyDown, AddressOf DateTimePicker_PreviewKeyDown
        AddHandler datePicker.KeyDown, AddressOf DateTimePicker_KeyDown

        AddHandler timePicker.PreviewKeyDown, AddressOf DateTimePicker_PreviewKeyDown
        AddHandler timePicker.KeyDown, AddressOf DateTimePicker_KeyDown

        datePicker.Parent = dbiListDetails
        datePicker.Visible = False

        timePicker.Parent = dbiListDetails
        timePicker.Visible = False

    End Sub

    Private Sub dbiListContacts_FirstDraw(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbiListContacts.FirstDraw

        ' If the file is missing, the dataset keeps whatever the designer-created instance holds.
        xmlFilePath = Application.StartupPath + "\dbiListDataBindingDB.xml"
        If File.Exists(xmlFilePath) Then
            dataBindingDB.ReadXml(xmlFilePath)
        End If

        ' resort2 and resort return sorted copies, for example "LastName ASC, FirstName ASC". The
        ' company loop below iterates the sorted copy.
        sortedContacts = resort2(dataBindingDB.Contacts, "LastName", "ASC", "FirstName", "ASC")
        sortedCompany = resort(dataBindingDB.ContactCompany, "Company Name", "ASC")

        For Each drCompany As DataRow In sortedCompany.Rows
            Dim nodeCompany As New Wincontrol.dbiNodeItem(drCompany("Company Name").ToString)
            ' The list Tag of a company node holds a CompanyID. When a company is clicked,
            ' dbiListDetails_NodeClick copies this Tag to dbiListDetails.Tag.
            nodeCompany.Tag = drCompany("ID").ToString  'THIS IS CompanyID
            dbiListContacts.Items.Add(nodeCompany)
            Dim strFilter As String = "CompanyID = '" & drCompany("ID").ToString & "'"
            Dim drContacts As DataRow() = sortedContacts.Select(strFilter, "LastName ASC, FirstName ASC")
            For Each drContact As DataRow In drContacts
                Dim nodeContact As New Wincontrol.dbiNodeItem(drContact("LastName").ToString() + ", " + drContact("FirstName").ToString)
                ' ContactID becomes the filter value in dbiListDetails_NodeClick and the ContactID
                ' of new details.
                nodeContact.Tag = drContact("ContactID")
                nodeCompany.Items.Add(nodeContact)
            Next drContact
        Next drCompany
        ' Requires the first company to have at least one contact, because Items(0).Items(0) is
        ' indexed directly.
        If dbiListContacts.Items.Count > 0 Then
            dbiListContacts.Items(0).Expand()
            dbiListContacts.Items(0).Items(0).Selected = True
            ' The click handler is invoked directly with a constructed event, so the first contact's
            ' details are shown at startup.
            Dim ee As New WinControl.NodeClickEventArgs
            ee.NodeItem = dbiListContacts.Items(0).Items(0)
            dbiListContacts_NodeClick(dbiListContacts, ee)
        End If
    End Sub

    Private Sub dbiListDetails_FirstDraw(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbiListDetails.FirstDraw
        ' Column 3 is the Type column, whose designer EditType is Choice. These strings are the
        ' values offered when that cell is edited.
        With dbiListDetails.Columns(3)
            .Items.Add("Email")
            .Items.Add("Fax")
            .Items.Add("In Person")
            .Items.Add("Go To Meeting")
            .Items.Add("Telephone")
        End With
    End Sub
    
    Private Sub dbiListContacts_NodeClick(ByVal sender As Object, ByVal e As Wincontrol.NodeClickEventArgs) Handles dbiListContacts.NodeClick
        If Not e.NodeItem Is Nothing Then
            dbiListDetails.Items.Clear()
            ' For a contact node this is a ContactID, which "New Detail" later stores on new rows.
            ' For a company node it is a CompanyID, and the grid is disabled.
            dbiListDetails.Tag = e.NodeItem.Tag
            ' Level 2 nodes are the contacts added under companies in dbiListContacts_FirstDraw.
            If e.NodeItem.Level = 2 Then
                Dim drDetails As DataRow() = dataBindingDB.ContactDetail.Select("ContactID = " & e.NodeItem.Tag.ToString)
                For Each drDetail As DataRow In drDetails
                    Dim tzDate As Date = CDate(drDetail("ContactDateTime"))
                    Dim strDate As String = tzDate.ToString("MM/dd/yyyy")
                    ' The semicolon-separated text fills cells in column order: subject, date,
                    ' time, type, follow-up and sort (both empty here), and "0" for Notes.
                    Dim nodeDetail As New Wincontrol.dbiNodeItem(drDetail("Subject").ToString + ";" + strDate + ";" + tzDate.ToShortTimeString + ";" + drDetail("Type").ToString + ";;;" + "0")
                    nodeDetail.SetCellChecked(4, CBool(drDetail("FollowUp")))
                    ' The hidden, sortable Long "Sort" column gets the ticks so that Sort(5)
                    ' orders rows in time order. Sorting by the date text would put "01/05/2012"
                    ' before "12/01/2011".
                    nodeDetail.SetCellText(5, tzDate.Ticks.ToString)
                    ' The node keeps the DataRow itself. AfterCellEdit, CheckClick,
                    ' WriteDateTimeBack, the Notes form and DeleteSelectedDetail all read it back
                    ' from Tag.
                    nodeDetail.Tag = drDetail
                    dbiListDetails.Items.Add(nodeDetail)
                Next drDetail
                dbiListDetails.Sort(5)
                dbiListDetails.enabled = True
            Else
                dbiListDetails.enabled = False
            End If
        End If
    End Sub


    Private Sub dbiListDetails_BeforeCellEdit(ByVal sender As System.Object, ByVal e As WinControl.BeforeCellEditEventArgs) Handles dbiListDetails.BeforeCellEdit
        ' The cell text is parsed with en-US rules, so "03/04/2012" means March 4 whatever the
        ' system culture is.
        Dim us As New System.Globalization.CultureInfo("en-US")
        Dim tDate As Date
        ' While the context menu is open, edits are refused. For this reason "New Detail" hides
        ' the menu before calling EditCell.
        If ContextMenuContactDetails.Visible = False Then
            If e.ColumnIndex = 1 Then
                tDate = System.Convert.ToDateTime(e.Text, us)
                datePicker.Value = tDate
            ElseIf e.ColumnIndex = 2 Then
                ' Seeds the picker from the cell before DisplayUserControl shows it.
                timePicker.Value = Date.Today.Add(CDate(e.Text).TimeOfDay)
            End If
        Else
            e.AllowEdit = False
        End If

    End Sub

    Private Sub DateTimePicker_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Tab Then
            e.IsInputKey = True
        End If
    End Sub

    Private Sub DateTimePicker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim dtp As DateTimePicker
        dtp = CType(sender, DateTimePicker)

        If Not dbiListDetails.EditNode Is Nothing And Not dbiListDetails.EditColumn Is Nothing Then
            ' Escape restores the cell text and leaves the row untouched. Tab and Enter commit
            ' through WriteDateTimeBack. All three keys hide the picker before editing moves to
            ' another cell.
            If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Escape Then
                    dbiListDetails.RestoreCell()
                Else
                    ' The row is taken from the first selected item, so the edited row must also
                    ' be the selected one.
                    WriteDateTimeBack(dbiListDetails.Columns.IndexOf(dbiListDetails.EditColumn), dbiListDetails.SelectedItems(0).Tag)
                End If
                dtp.Visible = False
            End If
            If e.KeyCode = Keys.Enter Then
                dbiListDetails.EditNextCell()
            End If
            If e.KeyCode = Keys.Tab Then
                If e.Shift Then
                    dbiListDetails.EditPrevCell()
                Else
                    dbiListDetails.EditNextCell()
                End If
            End If
        End If
    End Sub

    Private Sub dbiListDetails_RemoveUserControls(ByVal sender As System.Object, ByVal e As WinControl.RemoveUserControlsEventArgs) Handles dbiListDetails.RemoveUserControls
        ' Only columns 1 and 2 use the pickers. Both pickers are hidden regardless of column,
        ' because only one can be showing.
        If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
            WriteDateTimeBack(e.ColumnIndex, e.NodeItem.Tag)
        End If
        datePicker.Visible = False
        timePicker.Visible = False
    End Sub


    ''' <summary>
    ''' Merges one picker's part into the stored date-time and keeps the other part. Editing the
    ''' date of 03/15/2012 1:30 PM to 04/02/2012 gives 04/02/2012 1:30 PM and the cell text
    ''' "04/02/2012". Editing the time to 9:00 AM instead gives 03/15/2012 9:00 AM.
    ''' </summary>
    Private Sub WriteDateTimeBack(ByVal nColumn As Integer, ByVal record2Update As DataRow)
        Dim rDate As String = ""
        ' For any other column, rDate stays empty and tDate stays today at midnight.
        Dim tDate As New Date(Date.Today.Year, Date.Today.Month, Date.Today.Day)

        If nColumn = 1 Then
            tDate = datePicker.Value.Date
            ' The late-bound TimeOfDay on the Object field needs Option Strict Off.
            Dim tOfD As TimeSpan = record2Update("ContactDateTime").TimeOfDay
            tDate = tDate.Add(tOfD)
            rDate = datePicker.Value.ToString("MM/dd/yyyy")
        ElseIf nColumn = 2 Then
            tDate = CDate(record2Update("ContactDateTime").Date)
            tDate = tDate.Add(timePicker.Value.TimeOfDay)
            rDate = timePicker.Value.ToShortTimeString
        End If

        ' Nothing is written unless an edit is still active, so a second call after the edit ends
        ' changes nothing.
        If Not dbiListDetails.EditNode Is Nothing And Not dbiListDetails.EditColumn Is Nothing Then
            dbiListDetails.EditNode.SetCellText(nColumn, rDate)
            record2Update("ContactDateTime") = tDate
        End If

    End Sub

    Private Sub dbiListDetails_AfterCellEdit(ByVal sender As System.Object, ByVal e As WinControl.AfterCellEditEventArgs) Handles dbiListDetails.AfterCellEdit

        Dim nRow As DataRow
        nRow = e.NodeItem.Tag

        ' Dispatches on the column header text, so renaming a column in the designer stops its
        ' edits from reaching the row.
        Select Case e.ColumnItem.Text
            Case "Subject"
                nRow("Subject") = e.Text
            Case "Date/Time"
                WriteDateTimeBack(dbiListDetails.Columns.IndexOf(e.ColumnItem), nRow)
            Case "Type"
                nRow("Type") = e.Text
        End Select
    End Sub

    Private Sub dbiListDetails_CheckClick(ByVal sender As Object, ByVal e As WinControl.CheckEventArgs) Handles dbiListDetails.CheckClick
        Dim nRow As DataRow
        nRow = e.NodeItem.Tag
        ' Reads the check state from the node after the click and stores it as the FollowUp value.
        nRow("FollowUp") = e.NodeItem.GetCellChecked(4)
    End Sub

    Private Sub dbiListDetails_DisplayUserControl(ByVal sender As System.Object, ByVal e As WinControl.DisplayUserControlEventArgs) Handles dbiListDetails.DisplayUserControl

        If e.ColumnIndex = 1 Then
            datePicker.SuspendLayout()
            datePicker.Visible = False
            ' e gives the cell rectangle. The picker takes the cell's position and width so it
            ' covers the cell exactly.
            datePicker.Location = New System.Drawing.Point(e.X, e.Y)
            datePicker.Width = e.Width
            datePicker.Visible = True
            datePicker.ResumeLayout()
            ' Focus sends keystrokes to the picker, where DateTimePicker_KeyDown handles Tab,
            ' Enter and Escape.
            datePicker.Focus()
        End If

        If e.ColumnIndex = 2 Then
            timePicker.SuspendLayout()
            timePicker.Visible = False
            timePicker.Location = New System.Drawing.Point(e.X, e.Y)
            timePicker.Width = e.Width
            timePicker.Visible = True
            timePicker.ResumeLayout()
            timePicker.Focus()
        End If

    End Sub

    Private Sub dbiListDetails_NodeClick(ByVal sender As Object, ByVal e As Wincontrol.NodeClickEventArgs) Handles dbiListDetails.NodeClick
        If e.Button = MouseButtons.Right Then
            If Not e.NodeItem Is Nothing Then
                e.NodeItem.Selected = True
                ContextMenuContactDetails.Tag = e.NodeItem.Tag
                ' Items(1) is "Delete Detail" in the designer order. It is enabled only when the
                ' right-click landed on a row, and that row is selected first so that
                ' DeleteSelectedDetail acts on it.
                ContextMenuContactDetails.Items(1).Enabled = True
            Else
                ContextMenuContactDetails.Items(1).Enabled = False
            End If
            ContextMenuContactDetails.Show(dbiListDetails, e.X, e.Y)
        Else

            If Not e.ColumnItem Is Nothing Then
                If e.ColumnItem.Text = "Notes" Then
                    ' The form opens modally, with the row in its Tag and the current notes
                    ' preloaded.
                    Dim notesForm As New FormNotes
                    notesForm.Tag = e.NodeItem.Tag
                    Dim row As DataRow = e.NodeItem.Tag
                    notesForm.textBoxNotes.Text = row("Notes").ToString
                    notesForm.ShowDialog()
                End If
            End If
        End If
    End Sub


    Private Sub dbiListDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dbiListDetails.KeyDown
        If e.KeyCode = Keys.Delete And dbiListDetails.SelectedItems.Count > 0 Then
            DeleteSelectedDetail()
        End If
    End Sub

    Private Sub ContextMenuContactDetails_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuContactDetails.ItemClicked

        If e.ClickedItem.Text = "New Detail" Then
            Dim rightNow As String = Today.Date.ToString("MM/dd/yyyy")
            ' Today at midnight fills both the date and time cells. Its ticks fill the hidden Sort
            ' cell, matching how dbiListContacts_NodeClick builds rows.
            Dim nodeDetail As New Wincontrol.dbiNodeItem(";" + rightNow + ";" + System.DateTime.Today.Date.ToShortTimeString + ";;false;" + System.DateTime.Today.Ticks.ToString + ";0")
            Dim nRow As DataRow = dataBindingDB.ContactDetail.NewRow
            nRow("ContactID") = dbiListDetails.Tag
            nRow("Subject") = ""
            nRow("ContactDateTime") = Date.Today
            nRow("Type") = ""
            nRow("FollowUp") = False
            nRow("Notes") = ""
            ' The row joins the dataset at once, so it is saved on close even if its fields stay
            ' blank.
            dataBindingDB.ContactDetail.Rows.Add(nRow)
            nodeDetail.Tag = nRow
            dbiListDetails.Items.Add(nodeDetail)
            nodeDetail.Selected = True
            dbiListDetails.Focus()
            ContextMenuContactDetails.Visible = False
            ' Starts editing the Subject cell of the new row.
            dbiListDetails.EditCell(nodeDetail, 0)
        End If

        If e.ClickedItem.Text = "Delete Detail" Then
            If dbiListDetails.SelectedItems.Count > 0 Then
                ContextMenuContactDetails.Visible = False
                DeleteSelectedDetail()
            End If
        End If
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' DataSet.WriteXml writes the current rows, so rows marked by DataRow.Delete are left out
        ' of the file.
        dataBindingDB.WriteXml(xmlFilePath)
    End Sub

    Private Sub DeleteSelectedDetail()
        If MessageBox.Show("Delete Selected Contact Detail?", "Confirm Delete", MessageBoxButtons.OKCancel) = DialogResult.OK Then
            ' Acts on the first selected item only. The caller ensures that at least one item is
            ' selected.
            With dbiListDetails.SelectedItems(0)
                Dim nRow As DataRow = .Tag
                nRow.Delete()
                dbiListDetails.Items.Remove(dbiListDetails.SelectedItems(0))
            End With
        End If

    End Sub

    ''' <summary>
    ''' Sets the Sort of the passed table's DefaultView, then returns a new table built from that
    ''' view in sorted order.
    ''' </summary>
    Function resort(ByVal dt As DataTable, ByVal colName As String, ByVal direction As String) As DataTable
        'sort a datatable based on colum name and direction (ASC or DESC)
        dt.DefaultView.Sort = colName + " " + direction
        dt = dt.DefaultView.ToTable
        Return dt
    End Function

    Function resort2(ByVal dt As DataTable, ByVal colName As String, ByVal direction As String, ByVal colName2 As String, ByVal direction2 As String) As DataTable
        'dt is a datatable
        'colName is a column name
        'direction is ASC or DESC
        'sort a datatable based on TWO column names and directions (ASC or DESC)
        dt.DefaultView.Sort = colName + " " + direction + ", " + colName2 + " " + direction2
        dt = dt.DefaultView.ToTable
        Return dt
    End Function
    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        ' Opens the address with the shell, which uses the default browser.
        System.Diagnostics.Process.Start("https://www.dbi-tech.com/ComponentPage_dbiList.aspx")
    End Sub
End Class
