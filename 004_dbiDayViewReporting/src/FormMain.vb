Public Class FormMain

#Region " Form Load and Initialization "


    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _96120DPI.testDPISetting(Me) = 120 Then
            'fix all fonts on form:
            Call _96120DPI.hookFormObjects(Me, 1, 2)
        End If
        'set image type combo-box list:
        Me.ComboBoxImageType.DataSource = [Enum].GetValues(GetType(Dbi.WinControl.DayView.enumImageType))
    End Sub


    ''' <summary>
    ''' This runs when the control first draws, not when the form loads. It sets the range to today
    ''' through two days later and loads the sample data. Locations, contacts and tasks are loaded
    ''' first because the appointments refer to their EntryID values.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        'set control to show data for current days and the next.
        Me.DbiDayView1.Date = Now
        Me.DbiDayView1.DateEnd = Now.AddDays(2)
        'load sample locations, contacts, tasks and appointments into the control:
        Call LoadLocations()
        Call LoadContacts()
        Call LoadTasks()
        Call LoadAppointments()
        'load default print settings:
        Me.NumericUpDownPrintColumns.Value = Me.DbiDayView1.DisplayColumns
        Me.NumericUpDownImageHeight.Value = Me.DbiDayView1.Size.Height
        Me.NumericUpDownImageWidth.Value = Me.DbiDayView1.Size.Width
    End Sub

    Private Sub DbiDayView1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiDayView1.SizeChanged
        ' The day view is anchored on all sides, so a minimized form can shrink it below the
        ' spinners' 100-pixel minimum, and assigning a Value outside a NumericUpDown's range
        ' throws.
        If (Me.WindowState = FormWindowState.Minimized) Then Exit Sub
        Me.NumericUpDownImageWidth.Value = Me.DbiDayView1.Size.Width
        Me.NumericUpDownImageHeight.Value = Me.DbiDayView1.Size.Height
    End Sub

#End Region


#Region " Report Printing "

    ''' <summary>
    ''' CheckedChanged also fires when this button is cleared, so the If limits the work to the
    ''' moment it becomes checked; the time and column inputs are greyed out because in this mode
    ''' the report covers only what is visible on one page.
    ''' </summary>
    Private Sub RadioButtonVisibleOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonVisibleOnly.CheckedChanged
        If (Me.RadioButtonVisibleOnly.Checked) Then
            Me.DbiDayView1.PrintReportType = Dbi.WinControl.DayView.enumPrintReportType.VisibleColumnsOnly
            Me.DateTimePickerTimeStart.Enabled = False
            Me.DateTimePickerTimeEnd.Enabled = False
            Me.NumericUpDownPrintColumns.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the visible-only handler: checking Full switches the report to all columns and
    ''' re-enables the time range and columns-per-page inputs that the print handler reads.
    ''' </summary>
    Private Sub RadioButtonFull_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFull.CheckedChanged
        If (Me.RadioButtonFull.Checked) Then
            Me.DbiDayView1.PrintReportType = Dbi.WinControl.DayView.enumPrintReportType.AllColumns
            Me.DateTimePickerTimeStart.Enabled = True
            Me.DateTimePickerTimeEnd.Enabled = True
            Me.NumericUpDownPrintColumns.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Both pickers hold a full Date, so the comparison also includes the date part. The designer
    ''' gives both pickers the same date, so in practice only the times differ. When this handler
    ''' moves the end picker, that raises the end picker's own ValueChanged, which then finds end
    ''' &gt; start and exits at once.
    ''' </summary>
    Private Sub DateTimePickerTimeStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerTimeStart.ValueChanged
        If DateTimePickerTimeEnd.Value > DateTimePickerTimeStart.Value Then Exit Sub
        'adjust the value if the time-start is later than time-end:
        If Me.DateTimePickerTimeEnd.Value.TimeOfDay.TotalHours < 23.0 Then
            ' For example, if start is moved to 6:30 PM while end is 6:00 PM, end becomes 7:30 PM.
            Me.DateTimePickerTimeEnd.Value = Me.DateTimePickerTimeStart.Value.AddHours(1.0)
        Else
            ' When end is already 11:00 PM or later, pushing it forward would run past the day, so
            ' start is pulled back instead. For example, with end at 11:30 PM and start moved to
            ' 11:45 PM, start becomes 10:30 PM.
            MsgBox("Start Time cannot be equal to or greater than the End Time!", MsgBoxStyle.Exclamation, Me.Text)
            Me.DateTimePickerTimeStart.Value = Me.DateTimePickerTimeEnd.Value.AddHours(-1.0)
        End If
    End Sub

    ''' <summary>
    ''' This is the reverse of the start handler. For example, moving end to 5:00 AM with start at
    ''' 6:00 AM pulls start back to 4:00 AM. Only a start at or before 1:00 AM forces the message,
    ''' and in that case end is pushed to start plus one hour.
    ''' </summary>
    Private Sub DateTimePickerTimeEnd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerTimeEnd.ValueChanged
        If DateTimePickerTimeEnd.Value > DateTimePickerTimeStart.Value Then Exit Sub
        'adjust the value if the time-end is earlier than time-start:
        If Me.DateTimePickerTimeStart.Value.TimeOfDay.TotalHours > 1.0 Then
            Me.DateTimePickerTimeStart.Value = Me.DateTimePickerTimeEnd.Value.AddHours(-1.0)
        Else
            MsgBox("End Time cannot be equal to or less than the Start Time!", MsgBoxStyle.Exclamation, Me.Text)
            Me.DateTimePickerTimeEnd.Value = Me.DateTimePickerTimeStart.Value.AddHours(1.0)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both the Print and Preview buttons, and sender decides which action runs.
    ''' The scope properties and titles are written to the control first, so both actions use the
    ''' current UI values.
    ''' </summary>
    Private Sub ButtonPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click, ButtonPreview.Click
        Dim PrinterSets As New System.Drawing.Printing.PrinterSettings
        'set print properties for scope of report:
        'no. of columns:
        Me.DbiDayView1.PrintDisplayColumns = CInt(NumericUpDownPrintColumns.Value)
        'set print start/end times:
        Me.DbiDayView1.PrintTimeStart = CInt(Me.DateTimePickerTimeStart.Value.TimeOfDay.TotalMinutes)
        Me.DbiDayView1.PrintTimeEnd = CInt(Me.DateTimePickerTimeEnd.Value.TimeOfDay.TotalMinutes)
        'set print title text objects:
        Call setPrintTitleText()
        If sender Is Me.ButtonPrint Then
            'use default printer? just fire a Print:
            If CheckBoxUseDefaultPrinter.Checked Then
                ' A newly created PrinterSettings already points at the default printer, so this
                ' overload prints there; the parameterless call is used when the box is unchecked.
                Me.DbiDayView1.Print(PrinterSets)
            Else
                Me.DbiDayView1.Print()
            End If
        Else
            'use default printer? just fire a PrintPreview: 
            If CheckBoxUseDefaultPrinter.Checked Then
                Me.DbiDayView1.PrintPreview(PrinterSets)
            Else
                Me.DbiDayView1.PrintPreview()
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is cleared. Width and height
    ''' are only passed to CreateImage in fixed-size mode.
    ''' </summary>
    Private Sub RadioButtonActualSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonActualSizeImage.CheckedChanged
        Me.NumericUpDownImageHeight.Enabled = False
        Me.NumericUpDownImageWidth.Enabled = False
    End Sub

    Private Sub RadioButtonFullSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFullSizeImage.CheckedChanged
        Me.NumericUpDownImageHeight.Enabled = False
        Me.NumericUpDownImageWidth.Enabled = False
    End Sub

    Private Sub RadioButtonFixedSizeImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFixedSizeImage.CheckedChanged
        Me.NumericUpDownImageHeight.Enabled = True
        Me.NumericUpDownImageWidth.Enabled = True
    End Sub

    ''' <summary>
    ''' The file name has no folder, so CreateImage is given a relative path, and File.Exists
    ''' resolves it against the process's current working directory. Each run reuses the same name
    ''' for a given format.
    ''' </summary>
    Private Sub ButtonCreateImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateImage.Click
        Dim ImageFileName As String = "dbiDayViewImage"
        'set the image type:
        Me.DbiDayView1.ImageType = CInt(Me.ComboBoxImageType.SelectedItem)
        'set a file name suffix: 
        Select Case Me.DbiDayView1.ImageType
            Case Dbi.WinControl.DayView.enumImageType.Bmp
                ImageFileName &= ".Bmp"
            Case Dbi.WinControl.DayView.enumImageType.Gif
                ImageFileName &= ".Gif"
            Case Dbi.WinControl.DayView.enumImageType.Jpg
                ImageFileName &= ".Jpg"
        End Select
        'create the image for the selected size:
        Select Case True
            Case Me.RadioButtonActualSizeImage.Checked
                ' The two size arguments pick the mode: 0, 0 for the actual-size choice, -1, -1
                ' for the full-size choice, and the spinner values for fixed size. The designer
                ' tooltips describe these as control-sized and all columns with all time.
                Me.DbiDayView1.CreateImage(ImageFileName, 0, 0)

            Case Me.RadioButtonFullSizeImage.Checked
                Me.DbiDayView1.CreateImage(ImageFileName, -1, -1)

            Case Me.RadioButtonFixedSizeImage.Checked
                Me.DbiDayView1.CreateImage(ImageFileName, CInt(Me.NumericUpDownImageWidth.Value), CInt(Me.NumericUpDownImageHeight.Value))
        End Select

        'start the image file
        If ImageFileName <> "" Then
            If System.IO.File.Exists(ImageFileName) Then
                ' Process.Start on a file path opens it in the application associated with its
                ' extension.
                System.Diagnostics.Process.Start(ImageFileName)
            End If
        End If
    End Sub

#End Region


#Region " Browse To Links "

#Region " dbiDayView Properties "

    ''' <summary>
    ''' The popup title is reset on every show, so each tooltip is headed by the name of the control
    ''' it belongs to, replacing the fixed title set in the designer.
    ''' </summary>
    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        'set the ToolTip title:
        ToolTip1.ToolTipTitle = e.AssociatedControl.Name
    End Sub

    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        ' The property grid sits at the same location as the print group box, so it is brought to
        ' the front to make sure it covers that group box when shown. The link text is switched to
        ' match the new state.
        Me.PropertyGrid1.BringToFront()
        If Me.PropertyGrid1.Visible Then
            'hide it:
            Me.PropertyGrid1.Visible = False
            Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            'show it:
            Me.PropertyGrid1.Visible = True
            Me.LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If

    End Sub

#End Region

#Region " Browse to Website "

    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        'browse to SCNet web-page:
        System.Diagnostics.Process.Start("https://www.contoso.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        'set address parts:
        Dim emailAddress As String = "mailto:support@contoso.example"
        Dim emailSubject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        ' The form caption becomes the message body. The three parts are joined into one mailto
        ' string and handed to the shell.
        Dim emailBody As String = "&body=" & Me.Text
        'email the sample app:
        Dim sString As String = emailAddress & emailSubject & emailBody
        System.Diagnostics.Process.Start(sString)
    End Sub

    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        System.Diagnostics.Process.Start("https://www.contoso.example")
    End Sub

#End Region

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

#End Region


#Region " Initialize Control Content "

    ''' <summary>
    ''' Each EntryID is the key that appointments use in ContactID, so these strings must match the
    ''' ones used in LoadAppointments.
    ''' </summary>
    Private Sub LoadContacts()
        Dim c1, c2, c3 As Dbi.PIM.dbiContactItem
        'add sample contacts:
        c1 = New Dbi.PIM.dbiContactItem
        c1.FirstName = "Robert"
        c1.LastName = "Smith"
        c1.EntryID = "SMITH1"
        Me.DbiDayView1.Contacts.Add(c1)
        '
        c2 = New Dbi.PIM.dbiContactItem
        c2.FirstName = "Heather"
        c2.LastName = "Johnson"
        c2.EntryID = "JOHNSON1"
        Me.DbiDayView1.Contacts.Add(c2)
        '
        c3 = New Dbi.PIM.dbiContactItem
        c3.FirstName = "David"
        c3.LastName = "Chang"
        c3.EntryID = "CHANG1"
        Me.DbiDayView1.Contacts.Add(c3)
    End Sub

    ''' <summary>
    ''' Appointments refer to these EntryIDs through LocationID.
    ''' </summary>
    Private Sub LoadLocations()
        Dim l1, l2, l3 As Dbi.PIM.dbiLocationItem
        'add sample locations:
        l1 = New Dbi.PIM.dbiLocationItem
        l1.Title = "Mtng Rm A"
        l1.EntryID = "MEETINGA"
        Me.DbiDayView1.Locations.Add(l1)
        '
        l2 = New Dbi.PIM.dbiLocationItem
        l2.Title = "Mtng Rm B"
        l2.EntryID = "MEETINGB"
        Me.DbiDayView1.Locations.Add(l2)
        '
        l3 = New Dbi.PIM.dbiLocationItem
        l3.Title = "Mtng Rm C"
        l3.EntryID = "MEETINGC"
        Me.DbiDayView1.Locations.Add(l3)
    End Sub

    ''' <summary>
    ''' Appointments refer to these EntryIDs through TaskID.
    ''' </summary>
    Private Sub LoadTasks()
        Dim t1, t2, t3 As Dbi.PIM.dbiTaskItem
        'add sample tasks:
        t1 = New Dbi.PIM.dbiTaskItem
        t1.Subject = "Dept. Meeting"
        t1.EntryID = "DEPTMTG"
        Me.DbiDayView1.Tasks.Add(t1)
        '
        t2 = New Dbi.PIM.dbiTaskItem
        t2.Subject = "Mgt. Meeting"
        t2.EntryID = "MGMTMTG"
        Me.DbiDayView1.Tasks.Add(t2)
        '
        t3 = New Dbi.PIM.dbiTaskItem
        t3.Subject = "Proj. Meeting"
        t3.EntryID = "PROJMTG"
        Me.DbiDayView1.Tasks.Add(t3)
    End Sub

    ''' <summary>
    ''' Each pass of the loop adds three appointments for one day, today plus i, which makes nine in
    ''' all. Every time is an offset from 8:30 AM that day. For i = 0: a1 runs 8:30 to 10:30, a2
    ''' runs 2:30 to 4:30 PM, and a3 runs 11:00 to 1:30 PM. a1, a2 and a3 are always linked to the
    ''' same contact, location and task on every day.
    ''' </summary>
    Private Sub LoadAppointments()
        Dim dStart, dEnd As Date
        dStart = Nothing : dEnd = Nothing
        Dim a1, a2, a3 As Dbi.PIM.dbiAppointmentItem
        Dim i As Integer
        For i = 0 To 2
            'setup for current date(s):
            dStart = Now.Date.AddDays(i).AddHours(8).AddMinutes(30)
            dEnd = dStart.AddHours(2)
            Select Case i
                Case 0
                    a1 = New Dbi.PIM.dbiAppointmentItem(dStart, dEnd, "3rd Quarter Projections")
                Case 1
                    a1 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(3), dStart.AddHours(8), "Acme Co. Integration")
                Case 2
                    a1 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(3), dStart.AddHours(5), "Year End Forecast")
                Case Else
                    a1 = New Dbi.PIM.dbiAppointmentItem(dStart, dEnd, "3rd Quarter Projections")
            End Select
            a1.ContactID = "SMITH1"
            a1.LocationID = "MEETINGA"
            a1.TaskID = "PROJMTG"
            a1.Image1 = -2
            Me.DbiDayView1.Appointments.Add(a1)

            Select Case i
                Case 0
                    a2 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(6), dStart.AddHours(8), "Weekly")
                Case 1
                    ' For i = 1, a2 runs 1:30 PM to 4:30 PM.
                    a2 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(5), dStart.AddHours(8), "Staffing Projections")
                Case 2
                    a2 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(1), dStart.AddHours(3), "Budget Review")
                Case Else
                    a2 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(4), dStart.AddHours(6), "Weekly")
            End Select
            a2.ContactID = "JOHNSON1"
            a2.LocationID = "MEETINGB"
            a2.TaskID = "MGMTMTG"
            a2.Image1 = -19
            Me.DbiDayView1.Appointments.Add(a2)

            Select Case i
                Case 0
                    a3 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(2).AddMinutes(30), dStart.AddHours(5), "Accounting")
                Case 1
                    ' For i = 1, a3 runs 9:00 AM to 11:30 AM.
                    a3 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(0).AddMinutes(30), dStart.AddHours(3), "R and D")
                Case 2
                    a3 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(6).AddMinutes(30), dStart.AddHours(9), "Human Resources")
                Case Else
                    a3 = New Dbi.PIM.dbiAppointmentItem(dStart.AddHours(2).AddMinutes(30), dStart.AddHours(5), "Accounting")
            End Select
            a3.ContactID = "CHANG1"
            a3.LocationID = "MEETINGC"
            a3.TaskID = "DEPTMTG"
            Me.DbiDayView1.Appointments.Add(a3)
        Next
    End Sub

    ''' <summary>
    ''' This builds the two title strings from the scope radio buttons and pickers and writes them
    ''' to the control's print title properties. With the designer defaults, the subtitle reads
    ''' "Scope: Full - From" followed by 6:00 AM and 6:00 PM in the current culture's long time
    ''' format.
    ''' </summary>
    Private Sub setPrintTitleText()
        'variable for text:
        Dim sTitle, sSubTitle As String
        'set title text, top-center:
        sTitle = "dbiDayView Reporting Demo"
        'set subtitle text, top-right:
        sSubTitle = "Scope: "
        If Me.RadioButtonFull.Checked Then
            sSubTitle &= "Full - From " & DateTimePickerTimeStart.Value.ToLongTimeString & " to " & DateTimePickerTimeEnd.Value.ToLongTimeString
        Else
            sSubTitle &= "Visible - One Page Only"
        End If

        'set properties for title text:
        Me.DbiDayView1.PrintTitle = sTitle
        'set properties for sub-title text:
        Me.DbiDayView1.PrintSubTitle = sSubTitle
    End Sub

#End Region

End Class
