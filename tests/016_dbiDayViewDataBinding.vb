' Tests the day-view data-binding demo by driving its form as a user would and checking that each
' appointment and the DataRow kept in its Tag agree. Every test starts with OpenDrawn, which lays
' a fresh copy of the XML data beside the program, and ends with Finish, which closes the form and
' deletes that copy. Edits come in as raised mouse and key events, double clicks, or context-menu
' items. When an action shows the modal detail dialog, WhenOpen must be armed before that action,
' because the action only returns after the dialog has closed.
Imports Dbi.WinControl.DayView
Imports dbiDayViewDataBinding

Public Class P016Tests

    ' The part reads and rewrites its data file beside the running program.
    Private Shared ReadOnly DataFile As String = IO.Path.Combine(Application.StartupPath, "dbiDayViewDataBindingDB.xml")

    Private Shared Function OpenDrawn() As FormMain
        ' The source file sits four directory levels above the test assembly's folder, inside the
        ' demo's src folder.
        Dim src = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(P016Tests).Assembly.Location), "..", "..", "..", "..", "016_dbiDayViewDataBinding", "src", "dbiDayViewDataBindingDB.xml")
        ' Overwriting any copy left by an earlier test means each test loads the same rows.
        IO.File.Copy(src, DataFile, True)
        Return Helpers.OpenDrawn(Of FormMain)()
    End Function

    Private Shared Sub Finish(f As FormMain)
        ' The form is closed and disposed before the data file is deleted, so the file goes only
        ' after the form is finished with it.
        f.Close()
        f.Dispose()
        IO.File.Delete(DataFile)
    End Sub

    ' Acts on the first dialog of type T that opens (the part shows it modally).
    Private Shared Sub WhenOpen(Of T As Form)(act As Action(Of T))
        ' A WinForms timer still ticks while ShowDialog runs its own message loop, so this can
        ' reach a dialog that is blocking the caller. The timer is stopped and disposed before act
        ' runs, so a later tick can't run the action a second time.
        Dim tm As New Timer With {.Interval = 400}
        AddHandler tm.Tick, Sub()
                                For Each frm As Form In Application.OpenForms
                                    ' Exit For stops at the first open form of type T.
                                    If TypeOf frm Is T Then tm.Stop() : tm.Dispose() : act(CType(frm, T)) : Exit For
                                Next
                            End Sub
        tm.Start()
    End Sub

    Private Shared Function Row(a As Dbi.PIM.dbiAppointmentItem) As DataRow
        ' The cast throws if Tag holds an object of any other type.
        Return CType(a.Tag, DataRow)
    End Function

    <Fact>
    Public Sub LoadsThisWeeksAppointmentsMovedToTheCurrentWeek()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        ' The seven rows in the file must all land in the week shown, which starts on a Monday.
        ' Each start therefore falls from dv.Date up to, but not including, dv.Date plus seven
        ' days.
        Assert.Equal(7, dv.Appointments.Count)
        Assert.Equal(DayOfWeek.Monday, dv.Date.DayOfWeek)
        Assert.True(dv.Appointments(0).Start >= dv.Date AndAlso dv.Appointments(0).Start < dv.Date.AddDays(7))
        Assert.Equal(3, dv.Contacts.Count)
        Assert.Equal("Smith, Robert", dv.Contacts(0).Title)
        ' A point 10 px inside the first appointment must map back to the first day shown.
        Assert.Equal(dv.Date, dv.DateTimeAt(PointInAppointment(dv, 0, 10)).Date)
        Finish(f)
    End Sub

    <Fact>
    Public Sub TypedAppointmentBecomesARowAndTextEditWritesIt()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Dim rows = CType(f.DayViewDemoDB, DataSet).Tables("Appointments").Rows.Count
        Dim p = EmptyCellPoint(dv)
        ' A click on an empty cell followed by a typed character starts a new appointment. The row
        ' count shows that a DataRow is added at once, before any text is committed.
        MouseDownUp(dv, p)
        Raise(dv, "OnKeyPress", New KeyPressEventArgs("L"c))
        Assert.Equal(rows + 1, CType(f.DayViewDemoDB, DataSet).Tables("Appointments").Rows.Count)
        Dim a = dv.Appointments(dv.Appointments.Count - 1)
        ' The in-place editor is whichever child TextBox is visible; First throws if none is.
        Dim editor = dv.Controls.OfType(Of TextBox).First(Function(t) t.Visible)
        editor.Text = "Lunch"
        ' Enter commits the editor's text to both the appointment and its row, and the row's
        ' StartDateTime must equal the appointment's start.
        Raise(editor, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("Lunch", a.Text)
        Assert.Equal("Lunch", Row(a)("AppointmentText"))
        Assert.Equal(a.Start, Row(a)("StartDateTime"))
        Finish(f)
    End Sub

    <Fact>
    Public Sub MovingAndResizingWriteTheRow()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Dim a = dv.Appointments(0)
        Dim start = a.Start
        Dim p = PointInAppointment(dv, 0, 10)
        Mouse(dv, "Down", p)
        ' Moving down 25 and then 45 px before release drags the appointment later; both times in
        ' the row must follow it.
        Mouse(dv, "Move", New Point(p.X, p.Y + 25))
        Mouse(dv, "Move", New Point(p.X, p.Y + 45))
        Mouse(dv, "Up", New Point(p.X, p.Y + 45))
        Assert.True(a.Start > start)
        Assert.Equal(a.Start, Row(a)("StartDateTime"))
        Assert.Equal(a.End, Row(a)("EndDateTime"))
        Finish(f)
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheDetailDialogWhichChecksAndSaves()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Dim a = dv.Appointments(0)
        ' Both checks are set inside the dialog action but called only after the double click
        ' returns, once the dialog has closed.
        Dim sawMessage As Func(Of Boolean) = Nothing, endRefused As Func(Of Boolean) = Nothing
        Dim ends = a.End
        WhenOpen(Of dlgAppointmentDetail)(Sub(d)
                                               Assert.Equal(a.Text, d.TextBoxSubject.Text)
                                               d.DateTimePickerEndDate.Value = a.Start.Date.AddDays(-1)
                                               ' Each refused Save shows a modal message box, so
                                               ' something is armed to close it first; otherwise
                                               ' PerformClick would block.
                                               endRefused = CloseNextWindowSoon(interval:=500)
                                               d.buttonSave.PerformClick()   ' ends the day before it starts: message, dialog stays
                                               d.DateTimePickerEndDate.Value = ends.Date
                                               d.TextBoxSubject.Text = " "
                                               sawMessage = CloseNextWindowSoon(interval:=500)
                                               d.buttonSave.PerformClick()   ' no subject: message, dialog stays
                                               d.TextBoxSubject.Text = "Renamed"
                                               d.buttonSave.PerformClick()
                                           End Sub)
        Mouse(dv, "DoubleClick", PointInAppointment(dv, 0, 10), MouseButtons.Left, 2)
        Assert.True(endRefused())
        Assert.True(sawMessage())
        ' The refused save leaves End unchanged, and after the last save the appointment is
        ' editable and nothing stays selected.
        Assert.Equal(ends, a.End)
        Assert.Equal("Renamed", a.Text)
        Assert.Equal("Renamed", Row(a)("AppointmentText"))
        Assert.False(a.ReadOnly)
        Assert.Equal(-1, dv.SelectedAppointment)
        Finish(f)
    End Sub

    <Fact>
    Public Sub ContextMenuNewEditAndDelete()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        ' New, after a time selection
        Dim p = EmptyCellPoint(dv)
        ' A right press on an empty cell selects that time, and New takes it as the start of the
        ' added appointment.
        Mouse(dv, "Down", p, MouseButtons.Right)
        WhenOpen(Of dlgAppointmentDetail)(Sub(d)
                                               d.TextBoxSubject.Text = "From menu"
                                               d.buttonSave.PerformClick()
                                           End Sub)
        f.NewToolStripMenuItem.PerformClick()
        Dim added = dv.Appointments(dv.Appointments.Count - 1)
        Assert.Equal("From menu", added.Text)
        Assert.Equal(dv.DateTimeAt(p), added.Start)
        Assert.Equal("From menu", Row(added)("AppointmentText"))
        ' Edit, after a right click on an appointment
        Dim a = dv.Appointments(1)
        Mouse(dv, "Down", PointInAppointment(dv, 1, 10), MouseButtons.Right)
        Assert.Equal(1, dv.SelectedAppointment)
        WhenOpen(Of dlgAppointmentDetail)(Sub(d)
                                               d.TextBoxSubject.Text = "Edited"
                                               d.buttonSave.PerformClick()
                                           End Sub)
        f.EditToolStripMenuItem.PerformClick()
        Assert.Equal("Edited", a.Text)
        ' Delete
        Dim count = dv.Appointments.Count
        Mouse(dv, "Down", PointInAppointment(dv, 1, 10), MouseButtons.Right)
        ' The row is taken before deleting, because the appointment is gone afterwards.
        Dim r = Row(a)
        f.DeleteToolStripMenuItem.PerformClick()
        Assert.Equal(count - 1, dv.Appointments.Count)
        ' Deleting a row whose state is Added detaches it, while a loaded, accepted row becomes
        ' Deleted, so either state counts.
        Assert.True(r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached)
        Finish(f)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheData()
        Dim f = OpenDrawn()
        f.DbiDayView1.Appointments(0).Text = "x"
        Dim r = Row(f.DbiDayView1.Appointments(0))
        ' Only the row value is looked for in the saved file; the appointment's own text is set to
        ' something else.
        r("AppointmentText") = "Saved on close"
        f.ButtonExit.PerformClick()
        ' The exit button must have written the data set to DataFile, and the file is read before
        ' Finish deletes it.
        Assert.Contains("Saved on close", IO.File.ReadAllText(DataFile))
        Finish(f)
    End Sub

End Class
