' Tests a master-detail demo with two lists. One is a company tree of contacts; the other shows
' the selected contact's details, each node keeping its DataRow in Tag. OpenForm copies fresh XML
' beside the program and forces a paint, because the lists fill on first paint. Edits go through
' the in-place TextBox and ComboBox, the floating date and time pickers, the context menu and the
' Delete key. Saving on close is checked by reading DataFile after the form closes.
Imports System.Reflection
Imports Dbi.WinControl
Imports Dbi.WinControl.List
Imports dbiListDataBinding

Public Class P018Tests

    Private Shared ReadOnly DataFile As String = IO.Path.Combine(Application.StartupPath, "dbiListDataBindingDB.xml")

    ''' <summary>Puts a fresh copy of the data beside the program (Application.StartupPath) and opens the form.</summary>
    Private Shared Function OpenForm(ByRef contacts As dbiList, ByRef details As dbiList) As Form1
        ' Copying over the same path each time gives every test the same starting rows.
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(P018Tests).Assembly.Location), "dbiListDataBindingDB.xml"), DataFile, True)
        Dim f = Open(Of Form1)()
        contacts = Ctl(f, "dbiListContacts") : details = Ctl(f, "dbiListDetails")
        ' Refresh and DoEvents let the first paint run, so Items is filled before any test reads
        ' it.
        contacts.Refresh() : details.Refresh()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub ClickCell(ByVal l As dbiList, ByVal n As dbiNodeItem, ByVal col As Integer, Optional ByVal double_ As Boolean = False)
        ' A negative col gets column 0's rectangle only to satisfy GetCellRect. It is then
        ' replaced by a 10 px square at x 40 on the node's row, so the click lands at x 45, away
        ' from any cell.
        Dim r = l.GetCellRect(n, Math.Max(col, 0))
        If col < 0 Then r = New Rectangle(40, RowY(l, n), 10, 10)
        ' A double click raises OnMouseDoubleClick with a click count of 2; a single click raises
        ' OnMouseDown with 1.
        Raise(l, If(double_, "OnMouseDoubleClick", "OnMouseDown"), New MouseEventArgs(MouseButtons.Left, If(double_, 2, 1), r.X + 5, r.Y + 5, 0))
    End Sub

    <Fact>
    Public Sub FirstPaint_ShowsCompanyTree_AndFirstContactsDetailsSorted()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        Assert.Equal({"Contoso Ltd.", "Fabrikam Inc.", "Northwind Traders"}, c.Items.Cast(Of dbiNodeItem).Select(Function(n) n.Text).ToArray())
        Dim first = c.Items(0).Items(0)
        Assert.Equal("Clark, Nina", first.Text)
        ' Level 2 is a contact under a top-level company node.
        Assert.Equal(2, first.Level)
        Assert.True(first.Selected AndAlso c.Items(0).Expanded)
        Assert.Equal(3, d.Items.Count)
        ' Column 5 holds tick counts, and the details must already be in ascending order.
        Dim ticks = d.Items.Cast(Of dbiNodeItem).Select(Function(n) CLng(n.GetCellText(5))).ToList()
        Assert.Equal(ticks.OrderBy(Function(x) x).ToList(), ticks)
        Assert.True(d.Enabled)
        ' The Type column offers five choices, the same five that appear later in the ComboBox.
        Assert.Equal(5, d.Columns(3).Items.Count)
        ' a company clears and disables the details; a contact fills them
        ClickCell(c, c.Items(1), -1)
        Assert.Equal(0, d.Items.Count)
        Assert.False(d.Enabled)
        ClickCell(c, c.Items(0).Items(1), -1)
        Assert.Equal(3, d.Items.Count)
        Assert.Equal(4, CInt(DirectCast(d.Items(0).Tag, DataRow)("ContactID")))
        f.Close()
    End Sub

    <Fact>
    Public Sub SubjectAndType_EditedIntoTheRow()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        Dim n = d.Items(0)
        ClickCell(d, n, 0, True)
        d.TextBox.Text = "New subject"
        Raise(d.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("New subject", DirectCast(n.Tag, DataRow)("Subject"))
        ' The new ComboBox text is committed only when another row is clicked.
        ClickCell(d, n, 3, True)
        Assert.True(d.ComboBox.Visible)
        Assert.Equal(5, d.ComboBox.Items.Count)
        d.ComboBox.Text = "Telephone"
        ClickCell(d, d.Items(1), 0)
        Assert.Equal("Telephone", DirectCast(n.Tag, DataRow)("Type"))
        f.Close()
    End Sub

    <Fact>
    Public Sub DateAndTime_EditedWithTheFloatingPickers()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        Dim n = d.Items(0)
        Dim row As DataRow = n.Tag
        ' The time of day is kept because a date edit replaces only the date part. For example,
        ' 09:30 on the old date becomes 2021-02-03 09:30.
        Dim time = CDate(row("ContactDateTime")).TimeOfDay
        ClickCell(d, n, 1, True)
        Dim dp As DateTimePicker = Ctl(f, "datePicker")
        Assert.True(dp.Visible)
        dp.Value = New Date(2021, 2, 3)
        Raise(dp, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Equal(New Date(2021, 2, 3).Add(time), CDate(row("ContactDateTime")))
        Assert.Equal("02/03/2021", n.GetCellText(1))
        Dim tp As DateTimePicker = Ctl(f, "timePicker")
        Assert.True(tp.Visible) ' Tab moved on to the time cell
        ' The time picker's date part is ignored; only 16:45 is joined to the already saved
        ' 2021-02-03.
        tp.Value = New Date(2000, 1, 1, 16, 45, 0)
        Raise(tp, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal(New Date(2021, 2, 3, 16, 45, 0), CDate(row("ContactDateTime")))
        f.Close()
    End Sub

    <Fact>
    Public Sub DateAndTime_EscapeKeepsTheSavedDateAndTime()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        Dim n = d.Items(0)
        Dim was = CDate(DirectCast(n.Tag, DataRow)("ContactDateTime"))
        ClickCell(d, n, 1, True)
        Dim dp As DateTimePicker = Ctl(f, "datePicker")
        dp.Value = New Date(2021, 2, 3)
        Raise(dp, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        ClickCell(d, n, 2, True)
        Dim tp As DateTimePicker = Ctl(f, "timePicker")
        tp.Value = New Date(2000, 1, 1, 16, 45, 0)
        Raise(tp, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.False(dp.Visible OrElse tp.Visible)
        Assert.Equal(was, CDate(DirectCast(n.Tag, DataRow)("ContactDateTime")))
        f.Close()
        Dim saved = IO.File.ReadAllText(DataFile)
        ' The saved XML must contain neither the picked date nor the picked time in its date-time
        ' form.
        Assert.DoesNotContain("2021-02-03", saved)
        Assert.DoesNotContain("T16:45:00", saved)
    End Sub

    <Fact>
    Public Sub FollowUpCheck_AndNotesForm()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        Dim n = d.Items(0)
        Dim row As DataRow = n.Tag
        Dim was = CBool(row("FollowUp"))
        ' A single click on column 4 toggles FollowUp, with no double click needed.
        ClickCell(d, n, 4)
        Assert.Equal(Not was, CBool(row("FollowUp")))
        ' Clicking column 6 shows exactly one dialog, titled Notes, which is answered OK.
        Dim seen = DialogsShownBy(Sub() ClickCell(d, n, 6), DialogResult.OK)
        Assert.Equal({"Notes"}, seen.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub NewAndDeleteDetail_ThenSavedOnClose()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        Dim menu As ContextMenuStrip = Ctl(f, "ContextMenuContactDetails")
        Dim r = d.GetCellRect(d.Items(0), 0)
        ' A right press on a detail opens the context menu with its second item enabled.
        Raise(d, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, r.X + 5, r.Y + 5, 0))
        Assert.True(menu.Visible AndAlso menu.Items(1).Enabled)
        ' The first menu item adds a fourth detail and starts editing it at once.
        Raise(menu, "OnItemClicked", New ToolStripItemClickedEventArgs(menu.Items(0)))
        Assert.Equal(4, d.Items.Count)
        Dim added = d.Items(3)
        Assert.Same(added, d.EditNode)
        d.TextBox.Text = "Added by test"
        Raise(d.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' Delete key on the first row, answered OK
        ClickCell(d, d.Items(0), 0)
        Dim gone As DataRow = d.Items(0).Tag
        Dim subject = gone("Subject").ToString()
        DialogsShownBy(Sub() Raise(d, "OnKeyDown", New KeyEventArgs(Keys.Delete)), DialogResult.OK)
        Assert.Equal(3, d.Items.Count)
        Assert.True(gone.RowState = DataRowState.Deleted OrElse gone.RowState = DataRowState.Detached)
        f.Close()
        Dim saved = IO.File.ReadAllText(DataFile)
        Assert.Contains("Added by test", saved)
        ' 15 details: one added, one deleted
        Assert.Equal(15, (saved.Length - saved.Replace("<ContactDetail>", "").Length) \ "<ContactDetail>".Length)
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim c As dbiList = Nothing, d As dbiList = Nothing
        Dim f = OpenForm(c, d)
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
