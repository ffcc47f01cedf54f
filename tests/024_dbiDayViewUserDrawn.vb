' Checks the user-drawn day view demo, where each appointment's Tag holds a sticky-note object
' whose AppType names its drawing style. Radio buttons and check boxes on the form switch styles
' and owner drawing. Tests attach their own UserDrawnAppointment and UserDrawnHeader handlers
' after the form's, so they see the paint flags the form left, then force a repaint. Clicks go
' through the local Click helper so the selection logic sees press, release and click in that
' order.
Imports Dbi.WinControl.DayView
Imports dbiDayViewUserDrawn

Public Class P024Tests

    ' A whole click: press, release and the click itself.
    Private Shared Sub Click(dv As dbiDayView, p As Point, Optional b As MouseButtons = MouseButtons.Left)
        MouseDownUp(dv, p, b) : Mouse(dv, "Click", p, b)
    End Sub

    Private Shared Function Style(dv As dbiDayView, i As Integer) As String
        ' Throws InvalidCastException if an appointment's Tag is not a sticky note.
        Return CType(dv.Appointments(i).Tag, FormMain.ObjStickyNote).AppType
    End Function

    <Fact>
    Public Sub NotesAndPaperAreUserDrawnAndHeadersArePies()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Assert.Equal(10, dv.Appointments.Count)
        Assert.Equal("paper", Style(dv, 0))
        Assert.Equal(75, dv.HeaderHeight)
        Dim ownDrawn As New List(Of String), pieDays As New List(Of Date)
        ' An appointment counts as owner drawn when the form cleared both PaintAppointment and
        ' PaintText; a header counts when it cleared PaintBackground and PaintText.
        AddHandler dv.UserDrawnAppointment, Sub(s, e) If Not e.PaintAppointment AndAlso Not e.PaintText Then ownDrawn.Add(e.Appointment.Text)
        AddHandler dv.UserDrawnHeader, Sub(s, e) If Not e.PaintBackground AndAlso Not e.PaintText Then pieDays.Add(e.Date)
        dv.Refresh()
        Assert.Contains(dv.Appointments(0).Text, ownDrawn)
        Assert.Contains(dv.Appointments(1).Text, ownDrawn)
        Assert.Contains(Today, pieDays)
        ' unchecked: the control draws them itself
        f.CheckBoxUDAppointments.Checked = False
        f.CheckBoxUDHeaders.Checked = False
        ownDrawn.Clear() : pieDays.Clear()
        dv.Refresh()
        Assert.Empty(ownDrawn)
        Assert.Empty(pieDays)
        ' Turning header drawing off shrinks the header from 75 back to 30 pixels.
        Assert.Equal(30, dv.HeaderHeight)
        f.Close()
    End Sub

    <Fact>
    Public Sub StyleRadiosFollowAndRestyleTheSelectedAppointment()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Click(dv, PointInAppointment(dv, 1))
        Assert.Equal(1, dv.SelectedAppointment)
        Assert.True(f.RadioButtonYellow.Checked)
        f.RadioButtonBlue.Checked = True
        Assert.Equal("blue", Style(dv, 1))
        ' a right click selects too, and the radios follow
        Click(dv, PointInAppointment(dv, 0), MouseButtons.Right)
        Assert.Equal(0, dv.SelectedAppointment)
        Assert.True(f.RadioButtonPaper.Checked)
        ' Selecting another appointment moves the radios but leaves the restyled appointment blue.
        Assert.Equal("blue", Style(dv, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReadOnlyKeepsTheSelectedAppointmentUserDrawn()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        Click(dv, PointInAppointment(dv, 1))
        Dim selectedOwnDrawn As Boolean? = Nothing
        AddHandler dv.UserDrawnAppointment, Sub(s, e) If e.Selected Then selectedOwnDrawn = Not e.PaintAppointment
        dv.Refresh()
        ' While appointments are editable, the selected one is painted by the control because
        ' PaintAppointment stays set.
        Assert.False(selectedOwnDrawn)
        f.CheckBoxAppReadOnly.Checked = True
        Assert.True(dv.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem).All(Function(a) a.ReadOnly))
        dv.Refresh()
        Assert.True(selectedOwnDrawn)
        f.Close()
    End Sub

    <Fact>
    Public Sub NewAppointmentGetsTheDefaultStyle()
        Dim f = OpenDrawn(Of FormMain)()
        Dim dv = f.DbiDayView1
        f.CheckBoxAppReadOnly.Checked = True
        Click(dv, EmptyCellPoint(dv))
        Raise(dv, "OnKeyPress", New KeyPressEventArgs("A"c))
        ' Typing on an empty cell adds an eleventh appointment at index 10. It takes the default
        ' style and the read-only setting already in force.
        Assert.Equal(11, dv.Appointments.Count)
        Assert.Equal("default", Style(dv, 10))
        Assert.True(dv.Appointments(10).ReadOnly)
        Assert.True(f.RadioButtonDefault.Checked)
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
