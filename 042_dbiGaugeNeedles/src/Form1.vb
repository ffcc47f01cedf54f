''' <summary>
''' Lets a user try out the needle settings of the dbiGauge1 control live. Load sets the gauge's
''' fixed colors and mask color. Each needle-type radio button sets NeedleType and enables only the
''' checkboxes that apply to that type. The checkbox handlers switch the pin, marker image and
''' needle border. The slider handlers push their values into the gauge and echo them in the
''' matching labels. The designer starts with optLine checked and both chkMarker and chkBorder
''' disabled, which matches the state the Line handler sets.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The designer sets the gauge's colors to Color.Empty, so this is where the gauge gets real
    ''' needle, extension, pin-border and mask colors before it first paints.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dbiGauge1.PinBorderColor = Color.Black
        dbiGauge1.PinBorderWidth = 1
        dbiGauge1.AngleStart = 0
        dbiGauge1.AngleEnd = 0
        dbiGauge1.NeedleColor = Color.FromArgb(255, 0, 0)
        dbiGauge1.ExtensionColor = Color.FromArgb(0, 0, 255)
        dbiGauge1.PinBorderColor = Color.FromArgb(0, 0, 0)
        dbiGauge1.PinBorderWidth = 1

        'ALWAYS set .MaskColor to a unique color to get good results from the control.
        dbiGauge1.MaskColor = Color.FromArgb(255, 0, 255)

    End Sub

    ''' <summary>
    ''' Disabling a checkbox does not change its Checked value. A marker image or border applied
    ''' under an earlier needle type therefore stays set on the gauge after switching to Line.
    ''' </summary>
    Private Sub optLine_CheckedChanged(sender As Object, e As EventArgs) Handles optLine.CheckedChanged
        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.line
        Me.chkMarker.Enabled = False
        Me.chkBorder.Enabled = False
    End Sub

    Private Sub optArrow1_CheckedChanged(sender As Object, e As EventArgs) Handles optArrow1.CheckedChanged
        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.arrow1
        Me.chkMarker.Enabled = False
        Me.chkBorder.Enabled = True
    End Sub

    Private Sub optArrow2_CheckedChanged(sender As Object, e As EventArgs) Handles optArrow2.CheckedChanged
        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.arrow2
        Me.chkMarker.Enabled = False
        Me.chkBorder.Enabled = True
    End Sub

    Private Sub optArrow3_CheckedChanged(sender As Object, e As EventArgs) Handles optArrow3.CheckedChanged
        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.arrow3
        Me.chkMarker.Enabled = False
        Me.chkBorder.Enabled = True
    End Sub

    Private Sub optRadial_CheckedChanged(sender As Object, e As EventArgs) Handles optRadial.CheckedChanged
        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.radial
        Me.chkMarker.Enabled = False
        Me.chkBorder.Enabled = True
    End Sub

    ''' <summary>
    ''' Marker is the only type that enables chkMarker, so the marker image can only be turned on
    ''' while this type is selected.
    ''' </summary>
    Private Sub optMarker_CheckedChanged(sender As Object, e As EventArgs) Handles optMarker.CheckedChanged
        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.marker
        Me.chkMarker.Enabled = True
        Me.chkBorder.Enabled = True
    End Sub

    ''' <summary>
    ''' chkPin starts unchecked and raises no event until it is clicked, so until then the gauge
    ''' keeps whatever PinPosition it starts with.
    ''' </summary>
    Private Sub chkPin_CheckedChanged(sender As Object, e As EventArgs) Handles chkPin.CheckedChanged
        If (Me.chkPin.Checked) Then
            dbiGauge1.PinPosition = Dbi.WinControl.Gauge.enumPinPosition.ON
        Else
            dbiGauge1.PinPosition = Dbi.WinControl.Gauge.enumPinPosition.OFF
        End If
    End Sub

    Private Sub chkMarker_CheckedChanged(sender As Object, e As EventArgs) Handles chkMarker.CheckedChanged
        If (Me.chkMarker.Checked) Then
            ' The source image comes from pictureBox1, which the designer hides (Visible = False)
            ' and uses only to hold the resource.
            dbiGauge1.MarkerImage = Me.pictureBox1.Image
        Else
            dbiGauge1.MarkerImage = Nothing
        End If
    End Sub

    Private Sub chkBorder_CheckedChanged(sender As Object, e As EventArgs) Handles chkBorder.CheckedChanged
        If (Me.chkBorder.Checked) Then
            dbiGauge1.NeedleBorderColor = Color.Black
        Else
            ' Unchecking sets the border color back to Color.Empty, the same value the designer
            ' assigns at startup.
            dbiGauge1.NeedleBorderColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' The designer sets this slider to 0–100, starting at 50, with lblHeight showing "50". The
    ''' width slider is 1–20 and the extension slider is −50 to 100. A change is applied only when
    ''' the slider is moved.
    ''' </summary>
    Private Sub trackHeight_Scroll(sender As Object, e As EventArgs) Handles trackHeight.Scroll
        dbiGauge1.NeedleHeight = Me.trackHeight.Value
        Me.lblHeight.Text = Me.trackHeight.Value.ToString()
    End Sub

    Private Sub trackWidth_Scroll(sender As Object, e As EventArgs) Handles trackWidth.Scroll
        dbiGauge1.NeedleWidth = Me.trackWidth.Value
        Me.lblWidth.Text = Me.trackWidth.Value.ToString()
    End Sub

    Private Sub trackExtend_Scroll(sender As Object, e As EventArgs) Handles trackExtend.Scroll
        dbiGauge1.NeedleExtension = Me.trackExtend.Value
        Me.lblExtend.Text = Me.trackExtend.Value.ToString()
    End Sub

    ''' <summary>
    ''' The vertical slider runs from 0 to 100 and sets the gauge's Value directly, with no label to
    ''' echo it.
    ''' </summary>
    Private Sub trackAngle_Scroll(sender As Object, e As EventArgs) Handles trackAngle.Scroll
        dbiGauge1.Value = Me.trackAngle.Value
    End Sub

    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        ' This opens the page in the system's default handler; any exception from Process.Start is
        ' not caught here.
        System.Diagnostics.Process.Start("https://www.gauge-vendor.example/ComponentPage_dbiGauge.aspx")
    End Sub
End Class
