Imports System.Drawing.Drawing2D
Public Class FormMain

#Region "Global Variables and UD Object"
    ''' <summary>
    ''' Per-appointment style record stored in each appointment's Tag. The draw, header and
    ''' selection handlers read it back, and SetColors is the only code that fills it from a style
    ''' name.
    ''' </summary>
    Public Class ObjStickyNote
        ''' <summary>
        ''' Defaults leave every colour empty (transparent), the text black and AppType "0". That
        ''' key matches no style in the draw or selection handlers, so an unconfigured note is drawn
        ''' as a sticky note with transparent fills.
        ''' </summary>
        Public Sub New()
            l_HeaderColor = Color.Empty
            l_BodyColorFrom = Color.Empty
            l_BodyColorTo = Color.Empty
            l_TextBrush = Brushes.Black
            l_AppType = "0"
        End Sub
        ''' <summary>
        ''' Flat colour of the 29-pixel band along the top of a sticky note.
        ''' </summary>
        Private l_HeaderColor As System.Drawing.Color
        Public Property HeaderColor() As System.Drawing.Color
            Get
                Return l_HeaderColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                l_HeaderColor = value
            End Set
        End Property
        ''' <summary>
        ''' Start colour of the vertical body gradient below the header band; BodyColorTo holds its
        ''' end colour.
        ''' </summary>
        Private l_BodyColorFrom As System.Drawing.Color
        Public Property BodyColorFrom() As System.Drawing.Color
            Get
                Return l_BodyColorFrom
            End Get
            Set(ByVal value As System.Drawing.Color)
                l_BodyColorFrom = value
            End Set
        End Property
        Private l_BodyColorTo As System.Drawing.Color
        Public Property BodyColorTo() As System.Drawing.Color
            Get
                Return l_BodyColorTo
            End Get
            Set(ByVal value As System.Drawing.Color)
                l_BodyColorTo = value
            End Set
        End Property
        ''' <summary>
        ''' Brush for sticky-note text. It is also the grouping key and slice colour of the header
        ''' pie chart, so two styles sharing one brush would merge into one slice.
        ''' </summary>
        Private l_TextBrush As System.Drawing.Brush
        Public Property TextBrush() As System.Drawing.Brush
            Get
                Return l_TextBrush
            End Get
            Set(ByVal value As System.Drawing.Brush)
                l_TextBrush = value
            End Set
        End Property
        ''' <summary>
        ''' Style name as passed to SetColors. "paper" selects the lined-paper drawing; any other
        ''' value selects the sticky-note drawing.
        ''' </summary>
        Private l_AppType As String
        Public Property AppType() As String
            Get
                Return l_AppType
            End Get
            Set(ByVal value As String)
                l_AppType = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' True only while AfterAppointmentSelect or AfterAppointmentAdd sets the radio buttons in code.
    ''' This stops the CheckedChanged events they trigger from calling SetColors and replacing the
    ''' selected appointment's note.
    ''' </summary>
    Private wasSelected As Boolean

#End Region
#Region "Form Events"
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'If running in 120 dpi, hook in the form resize event
        If _96120DPI.testDPISetting(Me) = 120 Then
            'Hook setting and form elements.
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If
    End Sub
    ''' <summary>
    ''' Sets the visible range, font, increment and column count, and switches both custom-drawing
    ''' boxes on. It then adds the sample appointments, each styled through SetColors before Add, so
    ''' AfterAppointmentAdd finds a Tag and leaves them unchanged.
    ''' </summary>
    Private Sub DbiDayView1_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.FirstDrawEventArgs) Handles DbiDayView1.FirstDraw
        Dim oNote As ObjStickyNote
        Dim tmpAppointment As Dbi.PIM.dbiAppointmentItem

        ' Date starts at today and DateEnd is two days later; every sample time below is an offset
        ' from Date.
        Me.DbiDayView1.Date = Today
        Me.DbiDayView1.DateEnd = Today.AddDays(2)
        Me.DbiDayView1.ControlStyle = Dbi.WinControl.DayView.enumControlStyle.StickyNote
        ' Keeps the current family, style and unit and changes only the size to 12. The paper
        ' style sizes its ruled text rows from this font.
        Me.DbiDayView1.Font = New System.Drawing.Font(Me.DbiDayView1.Font.FontFamily, 12, Me.DbiDayView1.Font.Style, Me.DbiDayView1.Font.Unit)
        Me.DbiDayView1.HeaderFillType = Dbi.enumFillType.Gradient
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.DisplayColumns = 3
        Me.DbiDayView1.Size = New System.Drawing.Size(Me.DbiDayView1.Width + 10, Me.DbiDayView1.Height)
        ' Both boxes start unchecked in the designer, so these assignments raise their
        ' CheckedChanged handlers. The headers handler then sets HeaderHeight to 75.
        Me.CheckBoxUDAppointments.Checked = True
        Me.CheckBoxUDHeaders.Checked = True

        'Sheet o Paper
        oNote = New ObjStickyNote

        ' Runs from 00:00 to 02:00 on Date; with the 30-minute increment, the paper drawing splits
        ' it into four ruled rows.
        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date, Me.DbiDayView1.Date.AddHours(2))
        ' Placeholder only; SetColors below replaces the Tag with a fully styled note.
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "Sheet of Paper style" & vbCrLf & "1. First Appointment" & vbCrLf & "2. Text appears on multiple lines"
        Me.SetColors(tmpAppointment, "paper")
        DbiDayView1.Appointments.Add(tmpAppointment)

        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddHours(3).AddMinutes(30), Me.DbiDayView1.Date.AddHours(6))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Yellow"
        Me.SetColors(tmpAppointment, "yellow")
        DbiDayView1.Appointments.Add(tmpAppointment)


        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddHours(2).AddMinutes(30), Me.DbiDayView1.Date.AddHours(4).AddMinutes(30))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Purple"
        Me.SetColors(tmpAppointment, "purple")
        DbiDayView1.Appointments.Add(tmpAppointment)


        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddDays(2).AddHours(4), Me.DbiDayView1.Date.AddDays(2).AddHours(6))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Green"
        Me.SetColors(tmpAppointment, "green")
        DbiDayView1.Appointments.Add(tmpAppointment)


        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddDays(2), Me.DbiDayView1.Date.AddDays(2).AddHours(2))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Red"
        Me.SetColors(tmpAppointment, "red")
        DbiDayView1.Appointments.Add(tmpAppointment)

        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddDays(1).AddHours(2), Me.DbiDayView1.Date.AddDays(1).AddHours(4))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Blue"
        Me.SetColors(tmpAppointment, "blue")
        DbiDayView1.Appointments.Add(tmpAppointment)

        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddDays(1).AddHours(5), Me.DbiDayView1.Date.AddDays(1).AddHours(7))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style White"
        Me.SetColors(tmpAppointment, "white")
        DbiDayView1.Appointments.Add(tmpAppointment)

        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddDays(1).AddHours(7).AddMinutes(30), Me.DbiDayView1.Date.AddDays(1).AddHours(9).AddMinutes(30))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style White"
        Me.SetColors(tmpAppointment, "white")
        DbiDayView1.Appointments.Add(tmpAppointment)


        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddHours(6), Me.DbiDayView1.Date.AddHours(8))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Pink"
        Me.SetColors(tmpAppointment, "pink")
        DbiDayView1.Appointments.Add(tmpAppointment)

        tmpAppointment = New Dbi.PIM.dbiAppointmentItem(Me.DbiDayView1.Date.AddDays(2).AddHours(5), Me.DbiDayView1.Date.AddDays(2).AddHours(8))
        oNote = New ObjStickyNote
        tmpAppointment.Tag = oNote
        tmpAppointment.Text = "StickyNote Note style Default"
        Me.SetColors(tmpAppointment, "default")
        DbiDayView1.Appointments.Add(tmpAppointment)

    End Sub
    ''' <summary>
    ''' Gives an appointment that arrives with no Tag the default style and the current read-only
    ''' setting. Appointments that already carry a Tag pass through unchanged.
    ''' </summary>
    Private Sub DbiDayView1_AfterAppointmentAdd(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AfterAppointmentAddEventArgs) Handles DbiDayView1.AfterAppointmentAdd
        If e.Appointment.Tag Is Nothing Then
            Dim tmpObjStickyNote As ObjStickyNote = New ObjStickyNote()
            tmpObjStickyNote = New ObjStickyNote()
            tmpObjStickyNote.AppType = "default"
            'Set Appointment Object Colors
            e.Appointment.Tag = tmpObjStickyNote

            'Set Appointment ReadOnly Value
            e.Appointment.ReadOnly = CheckBoxAppReadOnly.Checked

            'Mark that radiobuttondefault is checked.
            wasSelected = True
            Me.RadioButtonDefault.Checked = True
            wasSelected = False
            ' SetColors discards the note built above and stores a new note with the default style
            ' in its place.
            Me.SetColors(e.Appointment, "default")

        End If
    End Sub
    ''' <summary>
    ''' Custom-draws only when the appointments box is checked. Each branch sets PaintAppointment
    ''' and PaintText to False so the control skips its own painting; every other path leaves them
    ''' set, and the control draws the appointment itself.
    ''' </summary>
    Private Sub DbiDayView1_UserDrawnAppointment(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.UserDrawnAppointmentEventArgs) Handles DbiDayView1.UserDrawnAppointment
        Dim bodyTextPen As Pen = New Pen(Color.Red)
        Dim bodySolidBrush As SolidBrush = New SolidBrush(Color.FromArgb(66, 0, 0, 255))
        ' Left margin in pixels. The paper style draws its red margin line at this offset, and the
        ' sticky note shifts its fills right by it.
        Dim BorderWidth As Integer = 5

        '#######################################################################
        If Me.CheckBoxUDAppointments.Checked Then
            ' Selected appointments that are still editable fall through to the control's own
            ' drawing. Read-only ones keep the custom look even while selected, and untagged
            ' appointments are never custom drawn.
            If (e.Selected = False Or (e.Selected = True And e.Appointment.ReadOnly)) And Not e.Appointment.Tag Is Nothing Then

                ' Tag is typed Object, so AppType is resolved late-bound at run time. The literal
                ' is lowercase, matching the names that callers pass to SetColors.
                If e.Appointment.Tag.AppType = "paper" Then
                    e.PaintAppointment = False
                    e.PaintText = False

                    'Paper style
                    Dim bodyRect As Rectangle
                    Dim borderRect As Rectangle

                    ' The body starts to the right of the margin strip, and the red line drawn
                    ' next marks the margin edge.
                    bodyRect = New Rectangle(e.Rect.X + BorderWidth, e.Rect.Y, e.Rect.Width, e.Rect.Height)
                    borderRect = New Rectangle(e.Rect.X, e.Rect.Y, BorderWidth, e.Rect.Height)

                    e.Graphics.FillRectangle(Brushes.LightGoldenrodYellow, bodyRect)
                    e.Graphics.DrawLine(Pens.Red, e.Rect.X + BorderWidth, e.Rect.Y, e.Rect.X + BorderWidth, e.Rect.Y + e.Rect.Height)


                    ' totalRows counts ruled rows, one per TimeIncrement slot the appointment
                    ' covers; an all-day event gets a single row.
                    Dim totalRows As Long
                    Dim RowHeight As Long

                    If e.Appointment.AllDayEvent Then
                        totalRows = 1
                    Else
                        ' Assigning the Double quotient to a Long rounds it (to even on a .5 tie),
                        ' and the check below adds one whenever rounding went down, which yields
                        ' the ceiling. For example, 75 minutes / 30 = 2.5 rounds to 2, and since
                        ' 2.5 > 2 the result is 3 rows; 120 minutes gives exactly 4.
                        totalRows = DateDiff(DateInterval.Minute, e.Appointment.Start, e.Appointment.End) / Me.DbiDayView1.TimeIncrement
                        Dim tmpPartialCell As Double = DateDiff(DateInterval.Minute, e.Appointment.Start, e.Appointment.End) / Me.DbiDayView1.TimeIncrement
                        If tmpPartialCell > totalRows Then
                            totalRows += 1
                        End If
                    End If
                    ' A white binder hole goes on every second row from row 0, 15 pixels below the
                    ' row top. With an odd count, the last row gets a half-circle arc instead: 4
                    ' rows give holes on rows 0 and 2, while 3 rows give a hole on row 0 and an
                    ' arc on row 2.
                    If totalRows Mod 2 = 0 Then
                        RowHeight = e.Rect.Height / totalRows
                        For i As Integer = 0 To totalRows - 1
                            If i Mod 2 = 0 Then
                                e.Graphics.FillEllipse(Brushes.White, e.Rect.X + BorderWidth + 2, e.Rect.Y + 15 + (i * RowHeight), 10, 10)
                                e.Graphics.DrawEllipse(Pens.Black, e.Rect.X + BorderWidth + 2, e.Rect.Y + 15 + (i * RowHeight), 10, 10)
                            End If
                        Next
                    Else
                        Dim i As Integer
                        RowHeight = e.Rect.Height / totalRows

                        For i = 0 To totalRows - 2
                            If i Mod 2 = 0 Then
                                e.Graphics.FillEllipse(Brushes.White, e.Rect.X + BorderWidth + 2, e.Rect.Y + 15 + (i * RowHeight), 10, 10)
                                e.Graphics.DrawEllipse(Pens.Black, e.Rect.X + BorderWidth + 2, e.Rect.Y + 15 + (i * RowHeight), 10, 10)
                            End If
                        Next
                        i = totalRows - 1
                        Dim myDrw As System.Drawing.Drawing2D.GraphicsPath
                        myDrw = New Drawing2D.GraphicsPath
                        myDrw.AddArc(e.Rect.X + BorderWidth + 2, e.Rect.Y + 15 + (i * RowHeight), 10, 5, 0, -180)
                        e.Graphics.FillPath(Brushes.White, myDrw)
                        e.Graphics.DrawPath(Pens.Black, myDrw)
                        myDrw.Dispose()
                    End If

                    ' Each row is RowHeight pixels tall. For example, a 120-pixel rectangle with 4
                    ' rows gets 30-pixel rows and ruled lines at 30, 60, 90 and 120.
                    RowHeight = e.Rect.Height / totalRows
                    Dim txt As String = e.Appointment.Text
                    Dim txtlen As Long = 1
                    ' A single row of text is limited to the width minus 20 and one and a half
                    ' font heights, so MeasureString reports how many characters fit on one ruled
                    ' line.
                    Dim layout As SizeF = New SizeF(e.Rect.Width - 20, Me.DbiDayView1.Font.Height * 1.5)
                    Dim format As StringFormat = StringFormat.GenericTypographic
                    Dim cTotal As Integer = 0
                    ' For each row, this draws the ruled line at the row's bottom and measures how
                    ' much of the remaining text fits the layout, returned through txtlen. It then
                    ' draws that slice just above the line and advances cTotal, so the next row
                    ' continues where this one stopped.
                    For i As Long = 1 To totalRows
                        e.Graphics.DrawLine(Pens.Black, CSng(e.Rect.X + BorderWidth + 15), CSng(e.Rect.Y + (i * RowHeight)), CSng(e.Rect.X + BorderWidth + 15 + e.Rect.Width - 15), CSng(e.Rect.Y + (i * RowHeight)))
                        'txtlen
                        e.Graphics.MeasureString(Trim(txt.Substring(cTotal)), Me.DbiDayView1.Font, layout, format, txtlen, Nothing)
                        e.Graphics.DrawString(Trim(txt.Substring(cTotal, txtlen)), Me.DbiDayView1.Font, Brushes.Black, New RectangleF(e.Rect.X + BorderWidth + 15, CSng(e.Rect.Y + (i * RowHeight)) - (Me.DbiDayView1.Font.Size * 1.5), e.Rect.Width, layout.Height))
                        cTotal += txtlen
                    Next


                Else

                    ' Compares the full run-time type name, including namespace and nesting.
                    ' Renaming the namespace, the form or the note class makes this test fail, and
                    ' the control then draws the appointment itself.
                    If e.Appointment.Tag.GetType.ToString = "dbiDayViewUserDrawn.FormMain+ObjStickyNote" Then
                        '####################################################################
                        Dim curSticky As ObjStickyNote = CType(e.Appointment.Tag, ObjStickyNote)
                        e.PaintAppointment = False
                        e.PaintText = False
                        Dim newFont As System.Drawing.Font
                        newFont = New System.Drawing.Font("Segoe Print", 11, FontStyle.Regular, GraphicsUnit.Point)

                        'Header Params
                        Dim bodyGradientWidth As Long = 29

                        ' The top 29 pixels form the header band. The body gradient runs
                        ' vertically from BodyColorFrom to BodyColorTo over the rest of the
                        ' rectangle, and both fills are shifted right by BorderWidth.
                        Dim bodyGradientBrush As LinearGradientBrush = New LinearGradientBrush( _
                        New Rectangle(e.Rect.X + BorderWidth, e.Rect.Y + bodyGradientWidth, e.Rect.Width, e.Rect.Height - bodyGradientWidth), curSticky.BodyColorFrom, _
                        curSticky.BodyColorTo, LinearGradientMode.Vertical)


                        ' Both gradient stops use HeaderColor, so the header band comes out as one
                        ' flat colour.
                        Dim headerGradientBrush As LinearGradientBrush = New LinearGradientBrush(e.Rect, _
                                                                                                 curSticky.HeaderColor, _
                                                                                                 curSticky.HeaderColor, _
                                                                                                 LinearGradientMode.Vertical)

                        e.Graphics.FillRectangle(bodyGradientBrush, e.Rect.X + BorderWidth, e.Rect.Y + bodyGradientWidth, e.Rect.Width, e.Rect.Height - bodyGradientWidth)
                        e.Graphics.FillRectangle(headerGradientBrush, e.Rect.X + BorderWidth, e.Rect.Y, e.Rect.Width, bodyGradientWidth)


                        Dim txtlen As Long = 1

                        Dim layout As SizeF = New SizeF(e.Rect.Width + BorderWidth, e.Rect.Height - bodyGradientWidth)
                        Dim format As StringFormat = StringFormat.GenericTypographic
                        ' Drawing into a rectangle wraps the text inside the body area below the
                        ' header band, using the note's own brush.
                        e.Graphics.DrawString(e.Appointment.Text, newFont, curSticky.TextBrush, _
                                               New Rectangle(e.Rect.X + BorderWidth, e.Rect.Y + bodyGradientWidth, e.Rect.Width, e.Rect.Height - bodyGradientWidth))
                        newFont.Dispose()
                        bodyGradientBrush.Dispose()
                        headerGradientBrush.Dispose()

                        '####################################################################
                    End If
                End If
            End If
        End If
        bodyTextPen.Dispose()
        bodySolidBrush.Dispose()
    End Sub
    ''' <summary>
    ''' When the headers box is checked, this replaces a day header with a pie chart of that day's
    ''' appointments per text brush, plus the date and total. When the box is unchecked, the control
    ''' draws the header itself.
    ''' </summary>
    Private Sub DbiDayView1_UserDrawnHeader(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.UserDrawnHeaderEventArgs) Handles DbiDayView1.UserDrawnHeader
        ' The pie is a square whose side is this inset rectangle's height, placed at its left
        ' edge. The header text starts Rect.Height pixels in, to the right of the pie.
        Dim pieClock As Rectangle = New Rectangle(e.Rect.X + 5, e.Rect.Y + 5, e.Rect.Width - 10, e.Rect.Height - 10)

        If Me.CheckBoxUDHeaders.Checked Then
            Try
                Dim PieOfTime As Double = 0
                Dim IncrementDegree As Double = 0
                Dim MyAppts As Generic.List(Of Dbi.PIM.dbiAppointmentItem)
                MyAppts = New Generic.List(Of Dbi.PIM.dbiAppointmentItem)

                ' Selects appointments that touch the header's day through DateLambda and groups
                ' them by their note's TextBrush. The query is deferred and runs each time it is
                ' enumerated, first in the Sum below. A Tag that is Nothing, or is not a note,
                ' throws there before anything is painted; the empty Catch then leaves the
                ' control's own header.
                Dim typeData = _
                                From Appt As Dbi.PIM.dbiAppointmentItem In Me.DbiDayView1.Appointments _
                                Where DateLambda(Appt, e.Date) _
                                Group Appt By TextBrush = CType(Appt.Tag, ObjStickyNote).TextBrush Into Count() _
                                Select TextBrush, TotalAppts = Count

                'Get total appointments in group
                Dim SumAppts As Integer = (From ApptGroups In typeData Select curItem = ApptGroups.TotalAppts).Sum

                ' On a day with no appointments, SumAppts is 0 and this Double division gives
                ' infinity rather than an error. The Count check then skips all drawing, and the
                ' loop below has no groups to draw. For example, two yellow notes and one paper
                ' note give 120 degrees per appointment.
                IncrementDegree = 360 / (SumAppts)
                If (typeData.Count > 0) Then
                    e.PaintBackground = False
                    e.PaintText = False
                    ' Paints a fixed vertical gradient, because the control's own background was
                    ' switched off just above.
                    Using headerBrush As LinearGradientBrush = New LinearGradientBrush(e.Rect, Color.FromArgb(226, 235, 245), Color.FromArgb(196, 213, 235), LinearGradientMode.Vertical)
                        e.Graphics.FillRectangle(headerBrush, e.Rect)
                    End Using
                    'Body Text
                    Dim Orientation As Long = 1
                    Dim strFormat As StringFormat = StringFormat.GenericTypographic
                    Dim cTotal As Integer = 0
                    ' Draws the date line, a blank line and the total, placed to the right of the
                    ' pie and 20 pixels below the top.
                    e.Graphics.DrawString(Format(e.Date, "ddd. MMM. dd, yyyy") & vbCrLf & vbCrLf & "Total Appts: " & SumAppts.ToString, DbiDayView1.HeaderFont, Brushes.Black, _
                                                    New Rectangle(e.Rect.X + e.Rect.Height, e.Rect.Y + 20, e.Rect.Width - e.Rect.Height, e.Rect.Height - 20))
                End If
                ' Slices are laid end to end from 0 degrees, each sweeping IncrementDegree times
                ' its count, so together they total 360. For example, two yellow and one paper
                ' give 0 to 240 in the yellow brush, then 240 to 360 in Azure.
                For Each ApptGroup In typeData
                    e.Graphics.FillPie(ApptGroup.TextBrush, New Rectangle(pieClock.X, pieClock.Y, pieClock.Height, pieClock.Height), CSng(PieOfTime), CSng(IncrementDegree * ApptGroup.TotalAppts))
                    PieOfTime += IncrementDegree * ApptGroup.TotalAppts
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' A right click selects the appointment under the pointer, while clicks on empty space change
    ''' nothing. SelectedAppointment takes a collection index, hence the IndexOf lookup.
    ''' </summary>
    Private Sub DbiDayView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DbiDayView1.MouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim tmpAppt As Dbi.PIM.dbiAppointmentItem = Me.DbiDayView1.AppointmentObjectAt(e.Location)
            If Not tmpAppt Is Nothing Then
                Me.DbiDayView1.SelectedAppointment = Me.DbiDayView1.Appointments.IndexOf(tmpAppt)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the selected appointment's AppType in the style radio buttons. The comparison is
    ''' case-insensitive, and an unmatched key such as the constructor's "0" leaves the buttons as
    ''' they were.
    ''' </summary>
    Private Sub DbiDayView1_AfterAppointmentSelect(ByVal sender As Object, ByVal e As Dbi.WinControl.DayView.AfterAppointmentSelectEventArgs) Handles DbiDayView1.AfterAppointmentSelect
        Dim tmpObjStickyNote As ObjStickyNote = New ObjStickyNote()
        ' Set before a button is checked so that the CheckedChanged it raises is ignored. It is
        ' cleared afterwards so later user clicks restyle the appointment again.
        wasSelected = True
        If Not Me.DbiDayView1.Appointments(Me.DbiDayView1.SelectedAppointment).Tag Is Nothing Then
            tmpObjStickyNote = CType(Me.DbiDayView1.Appointments(Me.DbiDayView1.SelectedAppointment).Tag, ObjStickyNote)
            Select Case tmpObjStickyNote.AppType.ToLower
                Case "paper"
                    Me.RadioButtonPaper.Checked = True
                Case "blue"
                    Me.RadioButtonBlue.Checked = True
                Case "purple"
                    Me.RadioButtonPurple.Checked = True
                Case "yellow"
                    Me.RadioButtonYellow.Checked = True
                Case "green"
                    Me.RadioButtonGreen.Checked = True
                Case "red"
                    Me.RadioButtonRed.Checked = True
                Case "pink"
                    Me.RadioButtonPink.Checked = True
                Case "white"
                    Me.RadioButtonWhite.Checked = True
                Case "default"
                    Me.RadioButtonDefault.Checked = True
            End Select
        End If
        wasSelected = False
    End Sub
    ''' <summary>
    ''' The grid occupies the same place as the style group box, so BringToFront puts it on top.
    ''' Each click toggles its visibility and the link caption.
    ''' </summary>
    Private Sub LinkLabelShowdbiDayViewProperties_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelShowdbiDayViewProperties.LinkClicked
        Me.PropertyGrid1.BringToFront()
        If Me.PropertyGrid1.Visible Then
            Me.PropertyGrid1.Visible = False
            Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Else
            Me.PropertyGrid1.Visible = True
            Me.LinkLabelShowdbiDayViewProperties.Text = "Hide dbiDayView Property Inspector"
        End If
    End Sub
    ''' <summary>
    ''' Process.Start hands the link to the shell, which opens it with the default handler.
    ''' </summary>
    Private Sub LinkLabelSCNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSCNETWebsite.LinkClicked
        Process.Start("https://www.samplevendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
    ''' <summary>
    ''' Builds a mailto link whose body is the form caption and passes it to the default mail
    ''' handler.
    ''' </summary>
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim emailaddress As String = "mailto:support@samplevendor.example"
        Dim subject As String = "?subject=Feedback Submission - VB.NET Sample Application"
        Dim body As String = "&body=" & Me.Text

        Process.Start(emailaddress & subject & body)

    End Sub
    Private Sub pictureBoxLogo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureBoxLogo.DoubleClick
        Process.Start("https://www.samplevendor.example")
    End Sub
    ''' <summary>
    ''' Shared by all nine style buttons; each button's Tag holds the style name SetColors expects.
    ''' Switching buttons raises this handler for both the button being cleared and the one being
    ''' checked, and only the checked one acts.
    ''' </summary>
    Private Sub RadioButtonStyle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonDefault.CheckedChanged, _
                                                                                                                    RadioButtonWhite.CheckedChanged, _
                                                                                                                    RadioButtonPink.CheckedChanged, _
                                                                                                                    RadioButtonGreen.CheckedChanged, _
                                                                                                                    RadioButtonYellow.CheckedChanged, _
                                                                                                                    RadioButtonPurple.CheckedChanged, _
                                                                                                                    RadioButtonRed.CheckedChanged, _
                                                                                                                    RadioButtonPaper.CheckedChanged, _
                                                                                                                    RadioButtonBlue.CheckedChanged

        ' A negative SelectedAppointment means nothing is selected, so there is nothing to
        ' restyle.
        If Not DbiDayView1.SelectedAppointment < 0 Then
            ' sender is typed Object, so Checked and tag are resolved late-bound.
            If sender.Checked = True And Not wasSelected Then
                Dim tmpTag As String = sender.tag
                Me.SetColors(Me.DbiDayView1.Appointments(Me.DbiDayView1.SelectedAppointment), tmpTag.ToLower)
                ' Refresh repaints immediately, so the new style appears without waiting for a
                ' later paint.
                Me.DbiDayView1.Refresh()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the setting to every appointment currently in the control; appointments added later
    ''' get it in AfterAppointmentAdd. Read-only also keeps a selected appointment custom drawn.
    ''' </summary>
    Private Sub CheckBoxAppReadOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAppReadOnly.CheckedChanged
        For Each tmpAppt As Dbi.PIM.dbiAppointmentItem In Me.DbiDayView1.Appointments
            tmpAppt.ReadOnly = Me.CheckBoxAppReadOnly.Checked

        Next
        Me.DbiDayView1.Refresh()

    End Sub
    ''' <summary>
    ''' Invalidate only queues a repaint; the draw handler reads the check box itself on that pass.
    ''' </summary>
    Private Sub CheckBoxUDAppointments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUDAppointments.CheckedChanged
        Me.DbiDayView1.Invalidate()
    End Sub
    ''' <summary>
    ''' Header height follows the box: 75 pixels while the pie header is drawn, 30 otherwise.
    ''' </summary>
    Private Sub CheckBoxUDHeaders_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUDHeaders.CheckedChanged
        Me.DbiDayView1.Invalidate()
        If Me.CheckBoxUDHeaders.Checked Then
            Me.DbiDayView1.HeaderHeight = 75
        Else

            Me.DbiDayView1.HeaderHeight = 30
        End If
    End Sub
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
#End Region
#Region "Helper Functions"
    ''' <summary>
    ''' Builds a fresh note for the named style and stores it in the appointment's Tag, replacing
    ''' any earlier note. Names are matched case-insensitively, but AppType keeps the text exactly
    ''' as passed. An unmatched name still replaces the Tag, with a constructor-default note whose
    ''' AppType is "0".
    ''' </summary>
    Sub SetColors(ByRef curApp As Dbi.PIM.dbiAppointmentItem, ByVal SelectValue As String)
        Dim newObjStickyNote As New ObjStickyNote
        Select Case SelectValue.ToLower
            Case "paper"
                ' Paper sets only a brush, since its drawing uses fixed colours; this brush
                ' becomes its slice colour in the header pie.
                newObjStickyNote.TextBrush = Brushes.Azure
                newObjStickyNote.AppType = SelectValue
            Case "blue"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(217, 243, 251)
                newObjStickyNote.BodyColorTo = Color.FromArgb(184, 219, 244)
                newObjStickyNote.HeaderColor = Color.FromArgb(201, 236, 248)
                newObjStickyNote.TextBrush = Brushes.CadetBlue
                newObjStickyNote.AppType = SelectValue
            Case "purple"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(222, 218, 254)
                newObjStickyNote.BodyColorTo = Color.FromArgb(198, 184, 254)
                newObjStickyNote.HeaderColor = Color.FromArgb(212, 205, 243)
                newObjStickyNote.TextBrush = Brushes.Purple
                newObjStickyNote.AppType = SelectValue
            Case "yellow"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(254, 254, 204)
                newObjStickyNote.BodyColorTo = Color.FromArgb(252, 249, 161)
                newObjStickyNote.HeaderColor = Color.FromArgb(248, 247, 182)
                newObjStickyNote.TextBrush = Brushes.DarkGoldenrod
                newObjStickyNote.AppType = SelectValue
            Case "green"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(210, 255, 204)
                newObjStickyNote.BodyColorTo = Color.FromArgb(177, 232, 174)
                newObjStickyNote.HeaderColor = Color.FromArgb(197, 247, 193)
                newObjStickyNote.TextBrush = Brushes.DarkGreen
                newObjStickyNote.AppType = SelectValue
            Case "red"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(247, 126, 153)
                newObjStickyNote.BodyColorTo = Color.FromArgb(225, 104, 131)
                newObjStickyNote.HeaderColor = Color.FromArgb(237, 116, 143)
                newObjStickyNote.TextBrush = Brushes.DarkRed
                newObjStickyNote.AppType = SelectValue
            Case "pink"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(246, 211, 246)
                newObjStickyNote.BodyColorTo = Color.FromArgb(235, 174, 235)
                newObjStickyNote.HeaderColor = Color.FromArgb(241, 195, 241)
                newObjStickyNote.TextBrush = Brushes.Crimson
                newObjStickyNote.AppType = SelectValue
            Case "white"
                newObjStickyNote.BodyColorFrom = Color.FromArgb(255, 255, 255)
                newObjStickyNote.BodyColorTo = Color.FromArgb(235, 235, 235)
                newObjStickyNote.HeaderColor = Color.FromArgb(245, 245, 245)
                newObjStickyNote.TextBrush = Brushes.DarkBlue
                newObjStickyNote.AppType = SelectValue
            Case "default"
                ' This is the style AfterAppointmentAdd gives to untagged appointments.
                newObjStickyNote.BodyColorFrom = Color.SlateGray
                newObjStickyNote.BodyColorTo = Color.Black
                newObjStickyNote.HeaderColor = Color.Black
                newObjStickyNote.TextBrush = Brushes.AliceBlue
                newObjStickyNote.AppType = SelectValue
        End Select

        curApp.Tag = newObjStickyNote

    End Sub
    ''' <summary>
    ''' Returns True when the appointment starts or ends on DateTest's day, or spans that day
    ''' completely; times of day are ignored. For example, 22:00 on the 1st to 01:00 on the 3rd
    ''' counts for the 1st, 2nd and 3rd. An appointment ending exactly at midnight also counts for
    ''' the day on which it ends.
    ''' </summary>
    Function DateLambda(ByVal curAppt As Dbi.PIM.dbiAppointmentItem, ByVal DateTest As Date) As Boolean
        Dim Ret As Boolean = False
        'Check
        If Date.Compare(curAppt.Start.Date, DateTest.Date) = 0 Or Date.Compare(curAppt.End.Date, DateTest.Date) = 0 Then
            Ret = True
        Else
            ' Reached only when neither end falls on the day. A start before the day and an end
            ' after it mean the appointment covers the whole day.
            If Date.Compare(curAppt.Start.Date, DateTest.Date) < 0 And Date.Compare(curAppt.End.Date, DateTest.Date) > 0 Then
                Ret = True
            End If
        End If
        Return Ret
    End Function
#End Region
End Class
