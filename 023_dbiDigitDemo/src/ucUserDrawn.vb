Imports Dbi.Common
Imports Dbi.WinControl.Digit
Public Class ucUserDrawn

    ''' <summary>
    ''' Recomputed on every tick as the current time of day minus startTime, which is set once when
    ''' the control loads.
    ''' </summary>
    Dim elapsedTime As TimeSpan
    Dim startTime As TimeSpan

    Private Sub ucUserDrawn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start is captured before the timer is enabled so that the first Tick already has a
        ' reference point.
        startTime = Now.TimeOfDay
        TimerClock.Enabled = True
    End Sub

    ''' <summary>
    ''' When its box is checked, the control's own character painting is turned off and each
    ''' character cell is filled blue with the character drawn in white 24-point Calibri. The colon
    ''' uses offsets of 5 and -5 instead of 2 and -2.
    ''' </summary>
    Private Sub DbiDigitClock_UserDrawnCharacter(ByVal sender As Object, ByVal e As UserDrawnCharacterEventArgs) Handles DbiDigitUserDrawn.UserDrawnCharacter
        If CheckBoxUserDrawnCharacter.Checked Then
            e.PaintCharacter = False
            Dim MyFont As Font = New Font("Calibri", 24)
            Dim XOffset As Integer = 2
            Dim YOffset As Integer = -2

            Dim rect As Rectangle = New Rectangle(e.Rect.X, e.Rect.Y, e.Rect.Width, e.Rect.Height)

            e.Graphics.FillRectangle(Brushes.Blue, rect)

            If e.Character.ToString = ":" Then
                XOffset = 5
                YOffset = -5
            End If
            e.Graphics.DrawString(e.Character.ToString, MyFont, Brushes.White, New Point(e.Rect.X + XOffset, e.Rect.Y + YOffset))
            MyFont.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Each line segment is replaced by a 4-pixel blue line between the start and end points the
    ''' control supplies.
    ''' </summary>
    Private Sub DbiDigitUserDrawn_UserDrawnLineSegment(ByVal sender As Object, ByVal e As UserDrawnLineSegmentEventArgs) Handles DbiDigitUserDrawn.UserDrawnLineSegment
        If CheckBoxUserDrawnLineSegment.Checked Then
            Dim ls As enumLineSegment = e.LineSegment
            Dim BluePen As Pen = New Pen(Color.Blue, 4)
            e.PaintLineSegment = False
            e.Graphics.DrawLine(BluePen, e.StartPoint, e.EndPoint)
            BluePen.Dispose()
        End If
    End Sub

    Private Sub DbiDigitUserDrawn_UserDrawnSymbolSegment(ByVal sender As Object, ByVal e As UserDrawnSymbolSegmentEventArgs) Handles DbiDigitUserDrawn.UserDrawnSymbolSegment
        If CheckBoxUserDrawnSymbol.Checked Then
            Dim ss As enumSymbolSegment = e.SymbolSegment
            ' Painting is turned off for every symbol segment before the Select, so any segment
            ' other than the two colon dots is left blank.
            e.PaintSymbolSegment = False
            Select Case ss
                Case enumSymbolSegment.Colon1
                    ' Each colon dot becomes an 8 by 8 blue circle outline whose corner is 2
                    ' pixels up and left of the segment rectangle.
                    e.Graphics.DrawEllipse(Pens.Blue, e.Rect.X - 2, e.Rect.Y - 2, 8, 8)
                Case enumSymbolSegment.Colon2
                    e.Graphics.DrawEllipse(Pens.Blue, e.Rect.X - 2, e.Rect.Y - 2, 8, 8)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Checking any box clears the other two, so at most one custom drawing mode is active. The
    ''' cleared boxes raise CheckedChanged but do nothing when unchecked, and Refresh runs only when
    ''' a box becomes checked.
    ''' </summary>
    Private Sub CheckBoxUserDrawnCharacter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnCharacter.CheckedChanged
        If CheckBoxUserDrawnCharacter.Checked Then
            CheckBoxUserDrawnLineSegment.Checked = False
            CheckBoxUserDrawnSymbol.Checked = False
            DbiDigitUserDrawn.Refresh()
        End If
    End Sub

    Private Sub CheckBoxUserDrawnLineSegment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnLineSegment.CheckedChanged
        If CheckBoxUserDrawnLineSegment.Checked Then
            CheckBoxUserDrawnCharacter.Checked = False
            CheckBoxUserDrawnSymbol.Checked = False
            DbiDigitUserDrawn.Refresh()
        End If
    End Sub

    Private Sub CheckBoxUserDrawnSymbol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnSymbol.CheckedChanged
        If CheckBoxUserDrawnSymbol.Checked Then
            CheckBoxUserDrawnCharacter.Checked = False
            CheckBoxUserDrawnLineSegment.Checked = False
            DbiDigitUserDrawn.Refresh()
        End If
    End Sub

    Private Sub TimerClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClock.Tick
        ' For a start of 10:15:00 and a current time of 11:17:05, the text becomes 01:02:05. Whole
        ' days are dropped because only Hours, Minutes and Seconds are shown.
        elapsedTime = Now.TimeOfDay.Subtract(startTime)
        If elapsedTime < TimeSpan.Zero Then elapsedTime = elapsedTime.Add(TimeSpan.FromDays(1))
        Me.DbiDigitUserDrawn.Text = Format(elapsedTime.Hours, "00") & ":" & Format(elapsedTime.Minutes, "00") & ":" & Format(elapsedTime.Seconds, "00")
    End Sub
End Class
