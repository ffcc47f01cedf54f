Imports Dbi.WinControl.DayView
Imports Dbi.WinControl
Imports Dbi.PIM.DayView
Imports Dbi.PIM
''' <summary>
''' The other partial part declares the controls. This part seeds DbiDayView1 with sample data on
''' its first draw. Then, on every mouse move over the control, it asks the control's hit-test
''' methods what lies under the pointer and writes the answers into labels and two list boxes.
''' GroupBox2.Tag is the state shared between the detail radio buttons and GetDetails.
''' </summary>
Public Class FormMain
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' AutoScaleMode is None in InitializeComponent, so the framework does not scale the
        ' layout. hookFormObjects runs only when testDPISetting returns 120; any other result
        ' keeps the designed sizes.
        If _96120DPI.testDPISetting(Me) = 120 Then _96120DPI.hookFormObjects(Me, 1, 2)

    End Sub

    ''' <summary>
    ''' Contacts, locations and tasks are built first because the custom areas and appointments
    ''' below refer to them through their EntryID values.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw

        Dim loc As New dbiLocationItem("Warehouse", "Loc 1") With {.City = "Miami", .Country = "USA"}
        Dim loc2 As New dbiLocationItem("Office", "Loc 2") With {.City = "London", .Country = "England"}
        Dim con As New dbiContactItem("Manager", "Con 1") With {.FirstName = "Frank", .LastName = "Stein", .TelephoneNumber = "555-555-5678"}
        Dim con2 As New dbiContactItem("VP Sales", "Con 2") With {.FirstName = "Ann", .LastName = "Gables", .TelephoneNumber = "1-800-555-7823"}
        Dim task As New dbiTaskItem("Shipping", "Task 1") With {.Categories = "New Merchandise", .Owner = "Dana Miller"}
        Dim task2 As New dbiTaskItem("Receiving", "Task 2") With {.Categories = "Furniture", .Owner = "Sam Porter"}

        DbiDayView1.Contacts.Add(con)
        DbiDayView1.Contacts.Add(con2)
        DbiDayView1.Locations.Add(loc)
        DbiDayView1.Locations.Add(loc2)
        DbiDayView1.Tasks.Add(task)
        DbiDayView1.Tasks.Add(task2)

        ' These two values do not last. Checking RadioButtonConByDate at the end of this method
        ' raises its handler, which sets Contact appointments grouped by Date.
        DbiDayView1.AppointmentType = enumAppointmentType.Task
        DbiDayView1.GroupType = enumGroupType.Date

        ' Times are hour offsets from midnight of Today. custom1 spans 1:00–4:00 today, custom2
        ' spans 3:00–6:00 tomorrow, and custom3 spans 3:00–6:00 today with no contact, location or
        ' task ID. custom1 and custom3 overlap from 3:00 to 4:00.
        Dim custom1 As dbiCustomArea = New dbiCustomArea(Today.AddHours(1), Today.AddHours(4), Color.Brown) With {.ContactID = con.EntryID, .LocationID = loc2.EntryID, .TaskID = task.EntryID}
        Dim custom2 As dbiCustomArea = New dbiCustomArea(Today.AddDays(1).AddHours(3), Today.AddDays(1).AddHours(6), Color.CadetBlue) With {.ContactID = con2.EntryID, .LocationID = loc.EntryID, .TaskID = task2.EntryID}
        Dim custom3 As dbiCustomArea = New dbiCustomArea(Today.AddHours(3), Today.AddHours(6), Color.Black)
        ' Added in reverse order, so CustomAreas holds custom3, custom2 and custom1 in that order.
        DbiDayView1.CustomAreas.Add(custom3)
        DbiDayView1.CustomAreas.Add(custom2)
        DbiDayView1.CustomAreas.Add(custom1)

        'create appointments with different start/end times
        Dim app As dbiAppointmentItem = New dbiAppointmentItem(Today.AddHours(1), Today.AddHours(4), "Appointment 1") With {.ContactID = con2.EntryID, .LocationID = loc2.EntryID, .TaskID = task2.EntryID}
        ' Appointments are stored in the order added: app, app2, app3, app4. app (1:00–4:00 today)
        ' and app4 (3:00–7:00 today) overlap each other, and app3 (5:00–8:00 tomorrow) overlaps
        ' custom2 from 5:00 to 6:00.
        DbiDayView1.Appointments.Add(app)

        Dim app2 As dbiAppointmentItem = New dbiAppointmentItem(Today.AddDays(1).AddHours(9), Today.AddDays(1).AddHours(12), "Appointment 2") With {.ContactID = con.EntryID, .LocationID = loc.EntryID, .TaskID = task.EntryID}
        DbiDayView1.Appointments.Add(app2)

        Dim app3 As dbiAppointmentItem = New dbiAppointmentItem(Today.AddDays(1).AddHours(5), Today.AddDays(1).AddHours(8), "Appointment 3") With {.ContactID = con2.EntryID, .LocationID = loc.EntryID, .TaskID = task2.EntryID}
        DbiDayView1.Appointments.Add(app3)

        Dim app4 As dbiAppointmentItem = New dbiAppointmentItem(Today.AddHours(3), Today.AddHours(7), "Appointment 4") With {.ContactID = con.EntryID, .LocationID = loc2.EntryID, .TaskID = task.EntryID}
        DbiDayView1.Appointments.Add(app4)

        'set the view properties
        GroupBox2.Tag = "Appointment"
        ' Replaces the fixed range from InitializeComponent with today through tomorrow. Every
        ' item above is offset from Today by at most one day, so all of them fall inside the shown
        ' dates.
        DbiDayView1.Date = Today
        DbiDayView1.DateEnd = Today.AddDays(1)
        ' Overrides the designed values: 4 columns instead of 5, and a header height of 19 + 10 =
        ' 29.
        DbiDayView1.DisplayColumns = 4
        DbiDayView1.GroupWithDate = False
        DbiDayView1.HeaderHeight += 10
        DbiDayView1.AppointmentShadow = True

        ' InitializeComponent leaves this button unchecked, so setting Checked raises
        ' RadioButtonConByDate_CheckedChanged. Its settings replace the AppointmentType and
        ' GroupType set earlier in this method.
        RadioButtonConByDate.Checked = True
        ' 60 replaces the designed increment of 30.
        DbiDayView1.TimeIncrement = 60 'sets dayview default time increment to 60
    End Sub

    ''' <summary>
    ''' Every mouse move re-runs all hit tests, so the panel always describes the point under the
    ''' current pointer.
    ''' </summary>
    Private Sub DbiDayView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DbiDayView1.MouseMove

        GetDetails()

    End Sub

    Private Sub GetDetails()

        ' Cursor.Position is in screen coordinates, and PointToClient subtracts the control's
        ' screen origin. For example, a cursor at (500, 300) over a client area whose origin is at
        ' (100, 150) gives (400, 150).
        Dim pointAt As Point = DbiDayView1.PointToClient(System.Windows.Forms.Cursor.Position)
        ' DbiDayView1 requires that the Point given to it is in client coordinates

        LabelDateTimeAt.Text = "DateTimeAt: " & DbiDayView1.DateTimeAt(pointAt).ToString
        LabelColumnAt.Text = "ColumnAt: " & DbiDayView1.ColumnAt(pointAt).ToString

        LabelDayViewItemAt.Text = "DayViewItemAt: " & DbiDayView1.DayViewItemAt(pointAt).ToString
        ' Per Label1, these index hit tests return -1 when nothing is at the point and a 0-based
        ' index otherwise.
        LabelAppointmentIndexAt.Text = "AppointmentIndexAt: " & DbiDayView1.AppointmentAt(pointAt).ToString

        LabelContactIndexAt.Text = "ContactIndexAt :" & DbiDayView1.ContactAt(pointAt).ToString
        LabelLocationIndexAt.Text = "LocationIndexAt :" & DbiDayView1.LocationAt(pointAt).ToString
        LabelTaskIndexAt.Text = "TaskIndexAt :" & DbiDayView1.TaskAt(pointAt).ToString

        'custom areas
        ListBox1.Items.Clear()
        ' ListBox1 was emptied first, so it lists only the areas at the current point, one "start
        ' - end" line each. In the 3:00–4:00 hour today it can hold both custom1 and custom3.
        For Each custom As dbiCustomArea In DbiDayView1.CustomAreasAt(pointAt)

            ListBox1.Items.Add(custom.Start.ToString & " - " & custom.End.ToString)
        Next

        'object details
        ListBox2.Items.Clear()
        ' Declared without a type, so obj is Object and members such as Start, Title or City are
        ' bound at run time. Each branch stores a different item type in it.
        Dim obj 'object - GroupBox2.Tag stores the current selected object of the details string
        ' The Tag strings come from the detail radio buttons. The FirstDraw handler sets
        ' "Appointment" to match the button checked in InitializeComponent. A Tag that matches no
        ' Case leaves ListBox2 empty.
        Select Case GroupBox2.Tag
            Case "Appointment"
                obj = DbiDayView1.AppointmentObjectAt(pointAt)
                ' A Nothing result means no object of the chosen kind is under the pointer. Every
                ' Add is guarded, so the list then stays empty instead of failing on late-bound
                ' member access.
                If obj IsNot Nothing Then ListBox2.Items.Add("Start: " & obj.Start.ToString)
                If obj IsNot Nothing Then ListBox2.Items.Add("End: " & obj.End.ToString)
                If obj IsNot Nothing Then ListBox2.Items.Add("Text: " + obj.Text)
            Case "Contact"
                obj = DbiDayView1.ContactObjectAt(pointAt)
                If obj IsNot Nothing Then ListBox2.Items.Add("Title: " + obj.Title)
                If obj IsNot Nothing Then ListBox2.Items.Add("Name: " + obj.FirstName + " " + obj.LastName)
                If obj IsNot Nothing Then ListBox2.Items.Add("Phone: " + obj.TelephoneNumber)
            Case "Location"
                obj = DbiDayView1.LocationObjectAt(pointAt)
                If obj IsNot Nothing Then ListBox2.Items.Add("Title: " + obj.Title)
                If obj IsNot Nothing Then ListBox2.Items.Add("City: " + obj.City)
                If obj IsNot Nothing Then ListBox2.Items.Add("Country: " + obj.Country)
            Case "Task"
                obj = DbiDayView1.TaskObjectAt(pointAt)
                If obj IsNot Nothing Then ListBox2.Items.Add("Subject: " + obj.Subject)
                If obj IsNot Nothing Then ListBox2.Items.Add("Categories: " + obj.Categories)
                If obj IsNot Nothing Then ListBox2.Items.Add("Owner: " + obj.Owner)
        End Select

    End Sub

    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked

        ' PropertyGrid1 sits at the same location as GroupBox1, so BringToFront lays it over the
        ' hit-test panel. Its SelectedObject is DbiDayView1, so edits apply to the live control.
        ' The link text flips to name the next action.
        PropertyGrid1.BringToFront()
        If PropertyGrid1.Visible = True Then
            PropertyGrid1.Visible = False
            LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            PropertyGrid1.Visible = True
            LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If


    End Sub

    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked

        ' Opens the product page through the shell's default handler for web addresses.
        Process.Start("https://www.vendor-site.example/ProductPage_StudioControls.NET.aspx")

    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked

        ' The three parts must stay in this order, because the query starts with "?" for the
        ' subject and later parameters join with "&". The body carries the form's caption.
        Dim _email As String = "mailto:support@vendor-site.example"
        Dim _subject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim _body As String = "&body=" & Me.Text

        Process.Start(_email & _subject & _body)

    End Sub

    ''' <summary>
    ''' Double-clicking the logo opens the site's home page through the shell.
    ''' </summary>
    Private Sub pictureBoxLogo_DoubleClick(sender As Object, e As EventArgs) Handles pictureBoxLogo.DoubleClick

        Process.Start("https://www.vendor-site.example")

    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Shared by the four detail buttons. Their Tags "Appointment", "Contact", "Location" and
    ''' "Task" are exactly the Case labels GetDetails matches. ListBox2 is not refreshed here, so a
    ''' new choice shows on the next mouse move over DbiDayView1.
    ''' </summary>
    Private Sub RadioButtonDetails_CheckedChanged(sender As Object, e As EventArgs) _
     Handles RadioButtonContact.CheckedChanged, _
        RadioButtonAppointment.CheckedChanged, _
        RadioButtonLocation.CheckedChanged, _
        RadioButtonTask.CheckedChanged
        GroupBox2.Tag = sender.tag
    End Sub

    ''' <summary>
    ''' Also runs once from the FirstDraw handler. Contact appointments grouped by date, with
    ''' location and task shown and contact and time hidden.
    ''' </summary>
    Private Sub RadioButtonConByDate_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonConByDate.CheckedChanged

        DbiDayView1.AppointmentType = enumAppointmentType.Contact
        DbiDayView1.GroupType = enumGroupType.Date
        DbiDayView1.DisplayContact = False
        DbiDayView1.DisplayLocation = True
        DbiDayView1.DisplayTask = True
        DbiDayView1.DisplayTime = False

    End Sub

    ''' <summary>
    ''' The Additional appointment type grouped by contact, showing contact and location but not
    ''' task or time.
    ''' </summary>
    Private Sub RadioButtonDateByTask_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDateByTask.CheckedChanged

        DbiDayView1.AppointmentType = enumAppointmentType.Additional
        DbiDayView1.GroupType = enumGroupType.Contact
        DbiDayView1.DisplayContact = True
        DbiDayView1.DisplayLocation = True
        DbiDayView1.DisplayTask = False
        DbiDayView1.DisplayTime = False

    End Sub

    ''' <summary>
    ''' Task appointments grouped by task, showing contact and time only.
    ''' </summary>
    Private Sub RadioButtonTaskByLoc_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonTaskByLoc.CheckedChanged

        DbiDayView1.AppointmentType = enumAppointmentType.Task
        DbiDayView1.GroupType = enumGroupType.Task
        DbiDayView1.DisplayContact = True
        DbiDayView1.DisplayLocation = False
        DbiDayView1.DisplayTask = False
        DbiDayView1.DisplayTime = True

    End Sub

    ''' <summary>
    ''' Location appointments grouped by location, showing task and time only.
    ''' </summary>
    Private Sub RadioButtonLocByCon_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonLocByCon.CheckedChanged

        DbiDayView1.AppointmentType = enumAppointmentType.Location
        DbiDayView1.GroupType = enumGroupType.Location
        DbiDayView1.DisplayContact = False
        DbiDayView1.DisplayLocation = False
        DbiDayView1.DisplayTask = True
        DbiDayView1.DisplayTime = True

    End Sub

End Class
