' Drives the grouping demo's form through its appointment-type combo, group-type combo and
' group-with-date check box, then checks the day view's settings, title text and hit-test results.
' Each test opens a drawn form, so the column and appointment hit tests have laid-out geometry to
' work on, and closes the form at the end. ColPoint turns a column index into a point inside that
' column with no appointment under it. Both the grouping checks and the typed new appointment rely
' on that point.
Imports Dbi.WinControl.DayView
Imports dbiDayViewGrouping

Public Class P022Tests

    ''' <summary>
    ''' Scans a row 40 pixels above the bottom edge, left to right in steps of 4 from the end of the
    ''' time ruler. It returns the first point that lies in column col and hits no appointment
    ''' (AppointmentAt below zero). If the column is never found it throws, so a layout change fails
    ''' the test loudly.
    ''' </summary>
    Private Shared Function ColPoint(dv As dbiDayView, col As Integer) As Point
        For x As Integer = dv.TimeWidth To dv.Width - 1 Step 4
            Dim p As New Point(x, dv.Height - 40)
            If dv.ColumnAt(p) = col AndAlso dv.AppointmentAt(p) < 0 Then Return p
        Next
        Throw New Exception("no column " & col)
    End Function

    <Fact>
    Public Sub AppointmentTypeLocationGivesLocationColumnsFlagsAndTitle()
        Dim f = OpenDrawn(Of FormMain)()
        f.ComboBoxAppointmentType.SelectedItem = enumAppointmentType.Location
        Dim dv = f.DbiDayView1
        Assert.Equal(enumAppointmentType.Location, dv.AppointmentType)
        ' With Location as the appointment type, column 1 belongs to the second location.
        Assert.Same(dv.Locations(1), dv.LocationObjectAt(ColPoint(dv, 1)))
        Assert.False(dv.DisplayLocation)
        Assert.True(dv.DisplayContact)
        Assert.True(f.CheckBoxGroupWithDate.Enabled)
        Assert.StartsWith("Meeting Schedule:  Filter by Appointment Type = Location and Group Type = None", dv.TitleText)
        f.Close()
    End Sub

    <Fact>
    Public Sub GroupTypeContactNestsContactsUnderLocations()
        Dim f = OpenDrawn(Of FormMain)()
        f.ComboBoxAppointmentType.SelectedItem = enumAppointmentType.Location
        f.ComboBoxGroupType.SelectedItem = enumGroupType.Contact
        Dim dv = f.DbiDayView1
        Assert.Equal(enumGroupType.Contact, dv.GroupType)
        Dim p = ColPoint(dv, 1)
        ' Grouping by contact nests contacts under locations, so column 1 still lies under the
        ' first location while it shows the second contact.
        Assert.Same(dv.Locations(0), dv.LocationObjectAt(p))
        Assert.Same(dv.Contacts(1), dv.ContactObjectAt(p))
        Assert.False(dv.DisplayContact)
        Assert.True(dv.DisplayTask)
        Assert.Contains("Group Type = Contact", dv.TitleText)
        f.Close()
    End Sub

    <Fact>
    Public Sub GroupWithDateShowsOnlyTheStartDate()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        f.ComboBoxAppointmentType.SelectedItem = enumAppointmentType.Contact
        f.CheckBoxGroupWithDate.Checked = True
        Assert.True(dv.GroupWithDate)
        Assert.EndsWith("for " & dv.Date.ToLongDateString, dv.TitleText)
        ' "Weekly" (day 0, Johnson) is shown, "Budget Review" (day 2, Johnson) is not
        Dim shown As New List(Of String)
        ' Samples the whole control every 6 pixels across and 3 down and collects each appointment
        ' text once.
        For y As Integer = 0 To dv.Height - 1 Step 3
            For x As Integer = 0 To dv.Width - 1 Step 6
                Dim a = dv.AppointmentObjectAt(New Point(x, y))
                If a IsNot Nothing AndAlso Not shown.Contains(a.Text) Then shown.Add(a.Text)
            Next
        Next
        Assert.DoesNotContain("Budget Review", shown)
        f.CheckBoxGroupWithDate.Checked = False
        Assert.Contains(" to " & dv.DateEnd.ToLongDateString, dv.TitleText)
        ' a group type that is already chosen stays, and so does the date grouping
        f.ComboBoxGroupType.SelectedItem = enumGroupType.Location
        f.CheckBoxGroupWithDate.Checked = True
        Assert.True(dv.GroupWithDate)
        Assert.Equal(enumGroupType.Location, dv.GroupType)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedNewAppointmentGetsTheFirstContactLocationAndTask()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Dim p = ColPoint(dv, 0)
        MouseDownUp(dv, p)
        ' The click places the cursor in column 0, and typing a character there starts a new
        ' appointment. It takes index 9, after the nine loaded ones.
        Raise(dv, "OnKeyPress", New KeyPressEventArgs("N"c))
        Assert.Equal(10, dv.Appointments.Count)
        Dim a = dv.Appointments(9)
        Assert.Equal(dv.Contacts(0).EntryID, a.ContactID)
        Assert.Equal(dv.Locations(0).EntryID, a.LocationID)
        Assert.Equal(dv.Tasks(0).EntryID, a.TaskID)
        Assert.Equal(dv.DateTimeAt(p), a.Start)
        Assert.Equal(9, dv.SelectedAppointment)
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
