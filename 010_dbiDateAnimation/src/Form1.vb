''' <summary>
''' Every option control's CheckedChanged or ValueChanged handler writes its setting straight into
''' dbiDate1, so the calendar is the only place the current choices are kept. SetAnimation links the
''' effect and step-type choices to the two numeric boxes.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Sets the look and animation of the calendar, then checks the default option buttons.
    ''' Checking a button runs its handler, which writes the same value again, so the controls and
    ''' the calendar start out in agreement.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'defaults
        dbiDate1.BackColor = Color.FromArgb(&H3D, &H3D, &H3D)
        dbiDate1.BackImageLayout = Dbi.WinControl.Date.enumBackImageLayout.Stretch
        dbiDate1.BackImageArea = Dbi.WinControl.Date.enumBackImageArea.None
        dbiDate1.ButtonBackColor = Color.Transparent
        dbiDate1.ButtonArrowColor = Color.White
        dbiDate1.ButtonBorderType = Dbi.enumBorderType.Solid
        dbiDate1.ButtonBorderDown = Dbi.enumBorderType.Solid
        dbiDate1.ArrowType = Dbi.enumArrowType.Filled
        dbiDate1.ButtonAlign = Dbi.WinControl.Date.enumButtonAlign.Both
        dbiDate1.TitleAlign = ContentAlignment.MiddleLeft
        dbiDate1.TitleTextOffset = New Point(1, 0)
        dbiDate1.TodayCircle = False
        dbiDate1.ForeColor = Color.White
        dbiDate1.TodayFormat = Dbi.enumTodayFormat.Text
        dbiDate1.HeaderForeColor = Color.White
        dbiDate1.TitleHeight = 44
        dbiDate1.HeaderHeight = 30
        dbiDate1.HeaderLine = False
        dbiDate1.TitleBackColor = Color.FromArgb(&H3D, &H3D, &H3D)
        dbiDate1.TitleForeColor = Color.White
        dbiDate1.SmoothingMode = Dbi.WinControl.Date.enumSmoothingMode.Normal

        dbiDate1.AnimationEffect = Dbi.WinControl.Date.enumAnimationEffect.Horizontal
        ' Must be set before optHorz is checked below: that handler calls SetAnimation, which
        ' reads AnimationType, so Pixels selects increment 15 rather than 5.
        dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Pixels
        dbiDate1.AnimationIncrement = 15
        dbiDate1.AnimationInterval = 2
        dbiDate1.AnimationArea = Dbi.WinControl.Date.enumAnimationArea.All

        ' The twelve PictureBoxes are hidden in the designer and only hold the resource images.
        ' Each calendar month takes the Image of its matching box.
        dbiDate1.MonthImages.January = pictureJan.Image
        dbiDate1.MonthImages.February = pictureFeb.Image
        dbiDate1.MonthImages.March = pictureMarch.Image
        dbiDate1.MonthImages.April = pictureApril.Image
        dbiDate1.MonthImages.May = pictureMay.Image
        dbiDate1.MonthImages.June = pictureJune.Image
        dbiDate1.MonthImages.July = pictureJuly.Image
        dbiDate1.MonthImages.August = pictureAug.Image
        dbiDate1.MonthImages.September = pictureSept.Image
        dbiDate1.MonthImages.October = pictureOct.Image
        dbiDate1.MonthImages.November = pictureNov.Image
        dbiDate1.MonthImages.December = pictureDec.Image

        'set defaults
        radioAreaAll.Checked = True
        ' This runs optHorz_CheckedChanged and SetAnimation, which fill NumIncrement and
        ' NumInterval with 15 and 2. Their ValueChanged handlers then write those values back to
        ' the calendar.
        optHorz.Checked = True
        radioBackNone.Checked = True
        radioImageStretch.Checked = True
    End Sub

    ''' <summary>
    ''' Changes neither the arrow orientation nor the increment and interval, so these keep the
    ''' values from the previous effect. The handler does not test Checked, so it also runs when the
    ''' button is cleared.
    ''' </summary>
    Private Sub optNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNone.CheckedChanged
        dbiDate1.AnimationEffect = Dbi.WinControl.Date.enumAnimationEffect.None
    End Sub

    ''' <summary>
    ''' The effect must be set before SetAnimation runs, because SetAnimation chooses its values
    ''' from AnimationEffect. Vertical is the only effect that turns the month arrows vertical.
    ''' </summary>
    Private Sub optVert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVert.CheckedChanged
        dbiDate1.AnimationEffect = Dbi.WinControl.Date.enumAnimationEffect.Vertical
        SetAnimation()
        dbiDate1.ArrowOrientation = Dbi.WinControl.Date.enumArrowOrientation.Vertical
    End Sub

    Private Sub optHorz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHorz.CheckedChanged
        dbiDate1.AnimationEffect = Dbi.WinControl.Date.enumAnimationEffect.Horizontal
        SetAnimation()
        dbiDate1.ArrowOrientation = Dbi.WinControl.Date.enumArrowOrientation.Horizontal
    End Sub

    ''' <summary>
    ''' Zoom and Fade keep horizontal arrows. Setting the orientation here also resets it after
    ''' Vertical was chosen.
    ''' </summary>
    Private Sub optZoom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optZoom.CheckedChanged
        dbiDate1.AnimationEffect = Dbi.WinControl.Date.enumAnimationEffect.Zoom
        SetAnimation()
        dbiDate1.ArrowOrientation = Dbi.WinControl.Date.enumArrowOrientation.Horizontal
    End Sub

    Private Sub optFade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFade.CheckedChanged
        dbiDate1.AnimationEffect = Dbi.WinControl.Date.enumAnimationEffect.Fade
        SetAnimation()
        dbiDate1.ArrowOrientation = Dbi.WinControl.Date.enumArrowOrientation.Horizontal
    End Sub

    ''' <summary>
    ''' A checked box means Pixels and a cleared box means Rows. SetAnimation then replaces any
    ''' increment or interval the user typed with the preset for the current effect and type.
    ''' </summary>
    Private Sub chkType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkType.CheckedChanged
        If chkType.Checked Then
            dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Pixels
        Else
            dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Rows
        End If
        SetAnimation()
    End Sub

    ''' <summary>
    ''' The BackImage Area and Layout handlers only set one property each. The images themselves
    ''' were attached once, in Form1_Load.
    ''' </summary>
    Private Sub radioBackNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBackNone.CheckedChanged
        dbiDate1.BackImageArea = Dbi.WinControl.Date.enumBackImageArea.None
    End Sub

    Private Sub radioBackAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBackAll.CheckedChanged
        dbiDate1.BackImageArea = Dbi.WinControl.Date.enumBackImageArea.All
    End Sub

    Private Sub radioBackBody_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBackBody.CheckedChanged
        dbiDate1.BackImageArea = Dbi.WinControl.Date.enumBackImageArea.Body
    End Sub

    Private Sub radioAreaAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioAreaAll.CheckedChanged
        dbiDate1.AnimationArea = Dbi.WinControl.Date.enumAnimationArea.All
    End Sub

    Private Sub radioAreaBody_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioAreaBody.CheckedChanged
        dbiDate1.AnimationArea = Dbi.WinControl.Date.enumAnimationArea.Body
    End Sub

    Private Sub radioImageNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioImageNone.CheckedChanged
        dbiDate1.BackImageLayout = Dbi.WinControl.Date.enumBackImageLayout.None
    End Sub

    Private Sub radioImageCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioImageCenter.CheckedChanged
        dbiDate1.BackImageLayout = Dbi.WinControl.Date.enumBackImageLayout.Center
    End Sub

    Private Sub radioImageStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioImageStretch.CheckedChanged
        dbiDate1.BackImageLayout = Dbi.WinControl.Date.enumBackImageLayout.Stretch
    End Sub

    Private Sub radioImageTile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioImageTile.CheckedChanged
        dbiDate1.BackImageLayout = Dbi.WinControl.Date.enumBackImageLayout.Tile
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reverse is independent of the effect; SetAnimation never changes it.
    ''' </summary>
    Private Sub chkRev_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRev.CheckedChanged
        dbiDate1.AnimationInReverse = chkRev.Checked
    End Sub

    ''' <summary>
    ''' Applies a preset increment and interval for each effect and type pair, then copies the
    ''' result into the numeric boxes. For example, Zoom with Rows gives increment 20 and interval
    ''' 15, while Fade with Pixels gives 5 and 15. For None, nothing changes, but the current values
    ''' are still copied into the boxes.
    ''' </summary>
    Private Sub SetAnimation()
        Select Case dbiDate1.AnimationEffect
            Case Dbi.WinControl.Date.enumAnimationEffect.Vertical
                If dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Pixels Then
                    dbiDate1.AnimationIncrement = 15
                Else
                    dbiDate1.AnimationIncrement = 10
                End If
                dbiDate1.AnimationInterval = 3
            Case Dbi.WinControl.Date.enumAnimationEffect.Horizontal
                If dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Pixels Then
                    dbiDate1.AnimationIncrement = 15
                Else
                    dbiDate1.AnimationIncrement = 5
                End If
                dbiDate1.AnimationInterval = 2
            Case Dbi.WinControl.Date.enumAnimationEffect.Zoom
                If dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Pixels Then
                    dbiDate1.AnimationIncrement = 10
                Else
                    dbiDate1.AnimationIncrement = 20
                End If
                dbiDate1.AnimationInterval = 15
            Case Dbi.WinControl.Date.enumAnimationEffect.Fade
                If dbiDate1.AnimationType = Dbi.WinControl.Date.enumAnimationType.Pixels Then
                    dbiDate1.AnimationIncrement = 5
                Else
                    dbiDate1.AnimationIncrement = 15
                End If
                dbiDate1.AnimationInterval = 15
            Case Dbi.WinControl.Date.enumAnimationEffect.None
        End Select
        ' Both boxes accept only 1 to 30, and every preset falls in that range. A value outside
        ' the range here would make the NumericUpDown throw. When the new value differs from the
        ' box's current value, ValueChanged fires and writes the same number back to the calendar.
        Me.NumIncrement.Value = dbiDate1.AnimationIncrement
        Me.NumInterval.Value = dbiDate1.AnimationInterval
    End Sub

    Private Sub NumIncrement_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumIncrement.ValueChanged
        ' Value is a Decimal with no decimal places and lies between 1 and 30, so the conversion
        ' to Integer is exact.
        dbiDate1.AnimationIncrement = Convert.ToInt32(NumIncrement.Value)
    End Sub

    Private Sub NumInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumInterval.ValueChanged
        ' Runs both when the user edits the box and when SetAnimation assigns a new value.
        dbiDate1.AnimationInterval = Convert.ToInt32(NumInterval.Value)
    End Sub

End Class
