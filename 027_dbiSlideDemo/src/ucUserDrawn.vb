Imports Dbi.WinControl.Slide
Imports Dbi.WinControl.Slide.dbiSlide
Imports Dbi

''' <summary>
''' Hosts a demo slide whose thumb, track and round value tip can each be painted by hand. Each
''' checkbox's CheckedChanged handler switches its slide setting between a user-drawn mode and a
''' built-in one. The paint handlers draw only while that same checkbox is checked, so checkbox
''' state is the one switch both sides read. BeforeAdvancedTip always sets the tip to 40 by 40
''' pixels on white, and the hand-drawn tip's text offsets are laid out for that size.
''' </summary>
Public Class ucUserDrawn

    Dim _myHost As Form1

    Public Sub New(ByVal myHost As Form1)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._myHost = myHost

    End Sub

    ''' <summary>
    ''' Paints the tip as a filled blue circle with the value in white 20 pt bold; when the box is
    ''' unchecked nothing in e is changed.
    ''' </summary>
    Private Sub DbiSlideUserDrawn_UserDrawnAdvancedTip(ByVal sender As Object, ByVal e As Dbi.WinControl.Slide.UserDrawnAdvancedTipEventArgs) Handles DbiSlideUserDrawn.UserDrawnAdvancedTip

        If CheckBoxUserDrawnAdvancedTip.Checked Then

            e.PaintTip = False

            Dim f As New System.Drawing.Font("Calibri", 20, FontStyle.Bold)

            e.Graphics.FillRectangle(Brushes.White, e.Rect)
            e.Graphics.DrawEllipse(Pens.Blue, e.Rect.X, e.Rect.Y, 38, 38)
            e.Graphics.FillEllipse(Brushes.Blue, e.Rect)

            Dim iStart As Integer

            iStart = 8 ' center it
            ' Val reads the tip text as a number, so "10" gives 10 > 9 and the text starts at X+1,
            ' while "5" (or any non-numeric text, which Val reads as 0) starts at X+8.
            If Val(e.Text) > 9 Then
                iStart = 1 ' is 2 digits...start earlier...a little hack
            End If
            e.Graphics.DrawString(e.Text, f, Brushes.White, New Point(e.Rect.X + iStart, e.Rect.Y + 4))
            f.Dispose()

        End If

    End Sub

    Private Sub DbiSlideUserDrawn_UserDrawnThumb(ByVal sender As Object, e As UserDrawnThumbEventArgs) Handles DbiSlideUserDrawn.UserDrawnThumb

        If CheckBoxUserDrawnThumb.Checked Then

            ' The circle is 20 by 20 pixels with its top-left corner 5 pixels up and left of
            ' e.Rect's corner.
            e.Graphics.DrawEllipse(Pens.Blue, e.Rect.X - 5, e.Rect.Y - 5, 20, 20)
            e.Graphics.FillEllipse(Brushes.Blue, e.Rect.X - 5, e.Rect.Y - 5, 20, 20)

        End If

    End Sub

    Private Sub DbiSlideUserDrawn_UserDrawnTrack(ByVal sender As Object, ByVal e As Dbi.WinControl.Slide.UserDrawnTrackEventArgs) Handles DbiSlideUserDrawn.UserDrawnTrack

        If CheckBoxUserDrawnTrack.Checked Then

            ' Two blue rails at Y+18 and Y+30, 12 pixels apart, form the track.
            e.Graphics.DrawLine(Pens.Blue, New Point(e.Rect.X, e.Rect.Y + 18), New Point(e.Rect.Width + 7, e.Rect.Y + 18))
            e.Graphics.DrawLine(Pens.Blue, New Point(e.Rect.X, e.Rect.Y + 30), New Point(e.Rect.Width + 7, e.Rect.Y + 30))

        End If

    End Sub

    Private Sub CheckBoxUserDrawnAdvancedTip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnAdvancedTip.CheckedChanged

        ' Checked selects ShowAdvanced for the round tip; unchecked returns to ShowDecide.
        If CheckBoxUserDrawnAdvancedTip.Checked Then
            DbiSlideUserDrawn.ToolTipPosition = enumTipsPosition.ShowAdvanced
        Else
            DbiSlideUserDrawn.ToolTipPosition = enumTipsPosition.ShowDecide
        End If

    End Sub

    Private Sub CheckBoxUserDrawnThumb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnThumb.CheckedChanged

        If CheckBoxUserDrawnThumb.Checked Then
            DbiSlideUserDrawn.ThumbStyle = enumThumbStyle.UserDrawn
        Else
            DbiSlideUserDrawn.ThumbStyle = enumThumbStyle.ThumbPointyBottom
        End If
        ' Refresh repaints at once, so the new thumb style shows without waiting for the slide to
        ' change.
        DbiSlideUserDrawn.Refresh()

    End Sub

    Private Sub CheckBoxUserDrawnTrack_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxUserDrawnTrack.CheckedChanged

        If CheckBoxUserDrawnTrack.Checked Then
            DbiSlideUserDrawn.TrackType = enumTrackType.UserDrawn
        Else
            DbiSlideUserDrawn.TrackType = enumTrackType.ColorGradient
        End If
        DbiSlideUserDrawn.Refresh()

    End Sub

    Private Sub DbiSlideUserDrawn_BeforeAdvancedTip(sender As Object, e As BeforeAdvancedTipEventArgs) Handles DbiSlideUserDrawn.BeforeAdvancedTip

        e.Size = New Size(40, 40)
        e.BackColor = Color.White

    End Sub

End Class
