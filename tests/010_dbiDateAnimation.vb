' Drives the dbiDateAnimation Form1 and checks that its effect, step type, reverse, increment,
' interval, area and back-image settings reach the dbiDate control. It also checks that MoveMonth
' animates when an effect is set and doesn't when the effect is None. Controls are looked up by
' name through Ctl, with Cal as the shortcut for the calendar.
Imports dbiDateAnimation
Imports Dbi.WinControl.Date

Public Class P010Tests

    ''' <summary>
    ''' The calendar is looked up by name on each call, not kept in a field.
    ''' </summary>
    Private Shared Function Cal(ByVal f As Form) As dbiDate
        Return Ctl(Of dbiDate)(f, "dbiDate1")
    End Function

    <Fact>
    Public Sub EffectButtonsSetEffectPresetsAndArrows()
        Dim f = Open(Of Form1)()
        Ctl(Of RadioButton)(f, "optVert").Checked = True
        Assert.Equal(enumAnimationEffect.Vertical, Cal(f).AnimationEffect)
        Assert.Equal(enumArrowOrientation.Vertical, Cal(f).ArrowOrientation)
        ' Besides the effect and the arrows, the vertical effect sets the interval spinner to 3.
        Assert.Equal(3D, f.NumInterval.Value)
        Ctl(Of RadioButton)(f, "optZoom").Checked = True
        Assert.Equal(enumAnimationEffect.Zoom, Cal(f).AnimationEffect)
        ' Zoom switches the arrows back to horizontal and sets an increment of 10, while fade sets
        ' 5.
        Assert.Equal(enumArrowOrientation.Horizontal, Cal(f).ArrowOrientation)
        Assert.Equal(10, Cal(f).AnimationIncrement)
        Ctl(Of RadioButton)(f, "optFade").Checked = True
        Assert.Equal(5, Cal(f).AnimationIncrement)
        Ctl(Of RadioButton)(f, "optNone").Checked = True
        Assert.Equal(enumAnimationEffect.None, Cal(f).AnimationEffect)
        f.Close()
    End Sub

    <Fact>
    Public Sub StepTypeRowsUsesTheRowPreset()
        Dim f = Open(Of Form1)()
        Ctl(Of CheckBox)(f, "chkType").Checked = False
        ' Clearing chkType switches stepping to Rows, and the row preset puts 5 both on the
        ' calendar and in the increment spinner.
        Assert.Equal(enumAnimationType.Rows, Cal(f).AnimationType)
        Assert.Equal(5, Cal(f).AnimationIncrement)        ' Horizontal, Rows
        Assert.Equal(5D, f.NumIncrement.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReverseIncrementAndIntervalReachTheCalendar()
        Dim f = Open(Of Form1)()
        ' Values are set on the form's controls and read back from the calendar, so the form's
        ' handlers must pass each one on.
        f.chkRev.Checked = True
        f.NumIncrement.Value = 7
        f.NumInterval.Value = 9
        Assert.True(Cal(f).AnimationInReverse)
        Assert.Equal(7, Cal(f).AnimationIncrement)
        Assert.Equal(9, Cal(f).AnimationInterval)
        f.Close()
    End Sub

    <Fact>
    Public Sub AreaAndBackImageSettingsReachTheCalendar()
        Dim f = Open(Of Form1)()
        Ctl(Of RadioButton)(f, "radioAreaBody").Checked = True
        Ctl(Of RadioButton)(f, "radioBackBody").Checked = True
        Ctl(Of RadioButton)(f, "radioImageTile").Checked = True
        Assert.Equal(enumAnimationArea.Body, Cal(f).AnimationArea)
        Assert.Equal(enumBackImageArea.Body, Cal(f).BackImageArea)
        Assert.Equal(enumBackImageLayout.Tile, Cal(f).BackImageLayout)
        Ctl(Of RadioButton)(f, "radioBackAll").Checked = True
        Ctl(Of RadioButton)(f, "radioImageCenter").Checked = True
        Assert.Equal(enumBackImageArea.All, Cal(f).BackImageArea)
        Assert.Equal(enumBackImageLayout.Center, Cal(f).BackImageLayout)
        ' Assert.Same requires the PictureBox's own image object, not a copy, as May's month
        ' image.
        Assert.Same(Ctl(Of PictureBox)(f, "pictureMay").Image, Cal(f).MonthImages.May)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        Ctl(Of Button)(f, "button1").PerformClick()
        ' Either a disposed form or a hidden one counts as closed.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub MovingMonthAnimatesUntilTheNewMonthIsShown()
        Dim f = Open(Of Form1)()
        Dim c = Cal(f)
        Dim before = c.ShowDate
        ' ShowDate moves to the next month at once, while the animation goes on afterwards.
        c.MoveMonth(1)
        Assert.Equal(before.AddMonths(1).Month, c.ShowDate.Month)
        Assert.True(c.IsAnimating)
        Dim t = Date.Now
        ' Messages are pumped so the animation can advance, with a 5-second bound so a stuck
        ' animation fails the test instead of hanging it.
        Do While c.IsAnimating AndAlso (Date.Now - t).TotalSeconds < 5
            Application.DoEvents()
        Loop
        Assert.False(c.IsAnimating)
        ' With the effect set to None, moving back a month is immediate and never starts an
        ' animation.
        Ctl(Of RadioButton)(f, "optNone").Checked = True
        c.MoveMonth(-1)
        Assert.False(c.IsAnimating)
        Assert.Equal(before.Month, c.ShowDate.Month)
        f.Close()
    End Sub

End Class
