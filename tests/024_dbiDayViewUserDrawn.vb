Imports System.Reflection
Imports Dbi.WinControl.DayView
Imports dbiDayViewUserDrawn

Public Class P024Tests

    Private Shared Function OpenDrawn() As FormMain
        Dim f = Open(Of FormMain)()
        f.DbiDayView1.Refresh()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Raise(c As Control, name As String, arg As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {arg})
    End Sub

    Private Shared Sub Click(dv As dbiDayView, p As Point, Optional b As MouseButtons = MouseButtons.Left)
        Raise(dv, "OnMouseDown", New MouseEventArgs(b, 1, p.X, p.Y, 0))
        Raise(dv, "OnMouseUp", New MouseEventArgs(b, 1, p.X, p.Y, 0))
        Raise(dv, "OnMouseClick", New MouseEventArgs(b, 1, p.X, p.Y, 0))
    End Sub

    ' A point inside appointment i, away from its edges.
    Private Shared Function PointOf(dv As dbiDayView, i As Integer) As Point
        For y As Integer = 0 To dv.Height - 1 Step 2
            For x As Integer = 0 To dv.Width - 1 Step 4
                If dv.AppointmentAt(x, y) = i AndAlso dv.AppointmentAt(x, y + 8) = i Then Return New Point(x + 4, y + 8)
            Next
        Next
        Throw New Exception("appointment not shown")
    End Function

    Private Shared Function Style(dv As dbiDayView, i As Integer) As String
        Return CType(dv.Appointments(i).Tag, FormMain.ObjStickyNote).AppType
    End Function

    <Fact>
    Public Sub NotesAndPaperAreUserDrawnAndHeadersArePies()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Assert.Equal(10, dv.Appointments.Count)
        Assert.Equal("paper", Style(dv, 0))
        Assert.Equal(75, dv.HeaderHeight)
        Dim ownDrawn As New List(Of String), pieDays As New List(Of Date)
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
        Assert.Equal(30, dv.HeaderHeight)
        f.Close()
    End Sub

    <Fact>
    Public Sub StyleRadiosFollowAndRestyleTheSelectedAppointment()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Click(dv, PointOf(dv, 1))
        Assert.Equal(1, dv.SelectedAppointment)
        Assert.True(f.RadioButtonYellow.Checked)
        f.RadioButtonBlue.Checked = True
        Assert.Equal("blue", Style(dv, 1))
        ' a right click selects too, and the radios follow
        Click(dv, PointOf(dv, 0), MouseButtons.Right)
        Assert.Equal(0, dv.SelectedAppointment)
        Assert.True(f.RadioButtonPaper.Checked)
        Assert.Equal("blue", Style(dv, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReadOnlyKeepsTheSelectedAppointmentUserDrawn()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        Click(dv, PointOf(dv, 1))
        Dim selectedOwnDrawn As Boolean? = Nothing
        AddHandler dv.UserDrawnAppointment, Sub(s, e) If e.Selected Then selectedOwnDrawn = Not e.PaintAppointment
        dv.Refresh()
        Assert.False(selectedOwnDrawn)
        f.CheckBoxAppReadOnly.Checked = True
        Assert.True(dv.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem).All(Function(a) a.ReadOnly))
        dv.Refresh()
        Assert.True(selectedOwnDrawn)
        f.Close()
    End Sub

    <Fact>
    Public Sub NewAppointmentGetsTheDefaultStyle()
        Dim f = OpenDrawn()
        Dim dv = f.DbiDayView1
        f.CheckBoxAppReadOnly.Checked = True
        Dim p As Point
        For y As Integer = dv.Height - 40 To 0 Step -4
            p = New Point(dv.TimeWidth + 10, y)
            If dv.AppointmentAt(p) < 0 Then Exit For
        Next
        Click(dv, p)
        Raise(dv, "OnKeyPress", New KeyPressEventArgs("A"c))
        Assert.Equal(11, dv.Appointments.Count)
        Assert.Equal("default", Style(dv, 10))
        Assert.True(dv.Appointments(10).ReadOnly)
        Assert.True(f.RadioButtonDefault.Checked)
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
