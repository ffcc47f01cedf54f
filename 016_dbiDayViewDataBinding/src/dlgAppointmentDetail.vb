Imports Dbi.PIM

''' <summary>
''' The caller passes an appointment in through Tag, or Nothing for a new one, and reads the saved
''' appointment back from Tag after the dialog closes with OK.
''' </summary>
Public Class dlgAppointmentDetail
    Inherits Form

    ''' <summary>
    ''' Its Appointments table receives the row created for a new appointment.
    ''' </summary>
    Private m_myDayViewDemoDB As DayViewDemo

    Sub New(ByVal myDayViewDemoDB As DayViewDemo)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add your initialization code here.
        m_myDayViewDemoDB = myDayViewDemoDB
    End Sub

    ''' <summary>
    ''' When Tag is Nothing, the pickers and the all-day box keep their initial values. Otherwise
    ''' every control is filled from the appointment in Tag.
    ''' </summary>
    Private Sub dlgAppointmentDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim mAppointment As New dbiAppointmentItem

        ' if  Tag Is empty, init default values
        If Me.Tag Is Nothing Then
            Me.Text = "New Appointment"
            Me.ComboBoxContact.SelectedIndex = -1
            Me.ComboBoxLocations.SelectedIndex = -1
        Else    ' bind to existing appointment
            mAppointment = CType(Me.Tag, dbiAppointmentItem)
            Me.Text = mAppointment.Text

            ' Setting the start date raises DateTimePickerStartDate_ValueChanged, which copies it
            ' into the end date, so the end date must be assigned after this line.
            Me.DateTimePickerStartDate.Value = mAppointment.Start.Date
            ' The time pickers take the full date and time, but their hh:mm tt format shows only
            ' the clock part.
            Me.DateTimePickerStartTime.Value = mAppointment.Start
            Me.DateTimePickerEndDate.Value = mAppointment.End.Date
            Me.DateTimePickerEndTime.Value = mAppointment.End
            Me.CheckBoxAllDay.Checked = mAppointment.AllDayEvent
            Me.TextBoxSubject.Text = mAppointment.Text

            ' An empty ID leaves nothing selected. Otherwise the string is converted to an integer
            ' to match the integer LocationID values, and CInt throws if the text is not numeric.
            If mAppointment.LocationID.Length < 1 Then
                Me.ComboBoxLocations.SelectedIndex = -1
            Else
                Me.ComboBoxLocations.SelectedValue = CInt(mAppointment.LocationID)
            End If
            If mAppointment.ContactID.Length < 1 Then
                Me.ComboBoxContact.SelectedIndex = -1
            Else
                Me.ComboBoxContact.SelectedValue = CInt(mAppointment.ContactID)
            End If

        End If

    End Sub

    Private Sub buttonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSave.Click
        Dim sErrorList As String

        ' validateData
        sErrorList = Me.validateData()

        ' An empty string from validateData means every check passed.
        If sErrorList = "" Then
            Dim mAppointment As New dbiAppointmentItem
            Dim mDataRow As DataRow

            ' if  Tag is nothing, create  new Appointment
            If Me.Tag Is Nothing Then
                ' A new row gets a fresh Guid key and is added to the table at once. The
                ' appointment keeps the row in its Tag, and the appointment becomes Me.Tag so the
                ' caller can read it.
                mDataRow = Me.m_myDayViewDemoDB.Appointments.NewAppointmentsRow()
                mDataRow.Item("AppointmentID") = System.Guid.NewGuid
                mAppointment.EntryID = mDataRow.Item("AppointmentID").ToString
                m_myDayViewDemoDB.Appointments.Rows.Add(mDataRow)
                mAppointment.Tag = mDataRow
                Me.Tag = mAppointment
            Else
                mAppointment = CType(Me.Tag, dbiAppointmentItem)
            End If
            ' The time is added as minutes to midnight of the chosen date. For example, a start
            ' time of 14:30 gives TimeOfDay.TotalMinutes of 870.
            mAppointment.Start = Me.DateTimePickerStartDate.Value.Date.AddMinutes(Me.DateTimePickerStartTime.Value.TimeOfDay.TotalMinutes)
            mAppointment.End = Me.DateTimePickerEndDate.Value.Date.AddMinutes(Me.DateTimePickerEndTime.Value.TimeOfDay.TotalMinutes)
            mAppointment.AllDayEvent = Me.CheckBoxAllDay.Checked
            ' With no contact selected, the string "-1" is stored.
            If Me.ComboBoxContact.SelectedValue Is Nothing Then
                mAppointment.ContactID = "-1"
            Else
                mAppointment.ContactID = CStr(Me.ComboBoxContact.SelectedValue)
            End If

            If Me.ComboBoxLocations.SelectedValue Is Nothing Then
                mAppointment.LocationID = "-1"
            Else
                mAppointment.LocationID = CStr(Me.ComboBoxLocations.SelectedValue)
            End If

            mAppointment.Text = Me.TextBoxSubject.Text

            ' Update DataRow
            mDataRow = CType(mAppointment.Tag, DataRow)

            mDataRow.Item("StartDateTime") = mAppointment.Start
            mDataRow.Item("EndDateTime") = mAppointment.End
            mDataRow.Item("AllDayEvent") = mAppointment.AllDayEvent
            mDataRow.Item("ContactID") = mAppointment.ContactID
            mDataRow.Item("LocationID") = mAppointment.LocationID
            mDataRow.Item("AppointmentText") = mAppointment.Text

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("Data errors exist ... " & vbNewLine & vbNewLine & sErrorList, MsgBoxStyle.Information, "dbiDayView Databinding Demo")
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCancel.Click
        ' Tag is cleared even for an edited appointment, so the caller finds no appointment after
        ' a cancel.
        Me.Tag = Nothing
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DateTimePickerStartDate_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePickerStartDate.ValueChanged
        ' This overwrites any end date chosen earlier, so changing the start date later resets the
        ' end date.
        Me.DateTimePickerEndDate.Value = Me.DateTimePickerStartDate.Value
    End Sub

    Private Function validateData() As String
        Dim sReturnString As String
        sReturnString = ""
        ' Each chosen date plus the clock part of its time picker is compared, as it is saved.
        If Me.DateTimePickerEndDate.Value.Date.AddMinutes(Me.DateTimePickerEndTime.Value.TimeOfDay.TotalMinutes) <= Me.DateTimePickerStartDate.Value.Date.AddMinutes(Me.DateTimePickerStartTime.Value.TimeOfDay.TotalMinutes) Then
            sReturnString = "End Time must be after Start Time!  "
        End If
        ' Trim makes a whitespace-only subject fail. Both messages are appended so that the user
        ' sees every error at once.
        If Me.TextBoxSubject.Text.Trim = "" Then
            sReturnString &= "Appointment must have subject text!"
        End If

        Return sReturnString
    End Function
End Class
