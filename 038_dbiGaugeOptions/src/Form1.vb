Public Class Form1

    ''' <summary>
    ''' Sets the gauge's starting look when the form loads. The start and end angles of 90 agree
    ''' with the radio buttons checked at design time. The width of 5 and text height of 150 match
    ''' the starting values of their sliders and labels. Any later slider or option change
    ''' overwrites the matching property set here.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dbiGauge1.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.ndlIndstrMetric_Lg
        dbiGauge1.AngleStart = 90
        dbiGauge1.AngleEnd = 90
        dbiGauge1.GaugeHeight = 120
        dbiGauge1.GaugeTextHeight = 150
        dbiGauge1.GaugeWidth = 5
        dbiGauge1.GaugeColor = Color.FromArgb(128, 128, 128)
        dbiGauge1.MajorTickColor = Color.FromArgb(255, 0, 0)
        dbiGauge1.MinorTickColor = Color.FromArgb(0, 0, 255)

    End Sub

    ''' <summary>
    ''' The four handlers for groupBox1's buttons set AngleStart to 0, 90, 180 or 270, one fixed
    ''' angle per button.
    ''' </summary>
    Private Sub radioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton1.CheckedChanged

        dbiGauge1.AngleStart = 0

    End Sub

    Private Sub radioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton2.CheckedChanged

        dbiGauge1.AngleStart = 90

    End Sub

    Private Sub radioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioButton3.CheckedChanged

        dbiGauge1.AngleStart = 180

    End Sub

    Private Sub radioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton4.CheckedChanged

        dbiGauge1.AngleStart = 270

    End Sub

    ''' <summary>
    ''' These four handlers apply the same angle choices to AngleEnd, from the buttons in groupBox2.
    ''' </summary>
    Private Sub radioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton5.CheckedChanged

        dbiGauge1.AngleEnd = 0

    End Sub

    Private Sub radioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton6.CheckedChanged

        dbiGauge1.AngleEnd = 90

    End Sub

    Private Sub radioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton7.CheckedChanged

        dbiGauge1.AngleEnd = 180

    End Sub

    Private Sub radioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton8.CheckedChanged

        dbiGauge1.AngleEnd = 270

    End Sub

    Private Sub trackHeight_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackHeight.Scroll

        ' Each Scroll handler copies the slider's Value straight into one gauge property and shows
        ' it in the label beside it. The slider's Minimum and Maximum are therefore the only range
        ' check; height runs 0 to 150. Scroll is raised by user moves, not by setting Value in
        ' code, so code that sets a slider must also set the gauge and label.
        dbiGauge1.GaugeHeight = trackHeight.Value
        lblHeight.Text = trackHeight.Value.ToString

    End Sub

    Private Sub trackWidth_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackWidth.Scroll

        ' Width runs 1 to 10, the TrackBar's default Maximum, since the designer sets none.
        dbiGauge1.GaugeWidth = trackWidth.Value
        lblWidth.Text = trackWidth.Value.ToString

    End Sub

    Private Sub trackMajorTicks_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMajorTicks.Scroll

        ' The major tick count runs 0 to 9. The label and the enabled state of the controls below
        ' follow the same value.
        dbiGauge1.MajorTicks = trackMajorTicks.Value
        lblMajorTicks.Text = trackMajorTicks.Value.ToString

        'Disable Minor Tick gadgets, based on Major Tick Count value
        If trackMajorTicks.Value > 1 Then
            ' Two or more major ticks unlock the minor tick and gauge text controls. For example,
            ' 2 enables all six, while 0 or 1 takes the Else branch.
            trackMinorTicks.Enabled = True
            trackMinorHeight.Enabled = True
            trackMinorWidth.Enabled = True
            trackMinorOffset.Enabled = True
            chkDisplayText.Enabled = True
            trackTextHeight.Enabled = True
        Else
            ' Disabling only blocks further edits. The gauge keeps the minor tick settings, text
            ' height and DisplayGaugeText it last received.
            trackMinorTicks.Enabled = False
            trackMinorHeight.Enabled = False
            trackMinorWidth.Enabled = False
            trackMinorOffset.Enabled = False
            chkDisplayText.Enabled = False
            trackTextHeight.Enabled = False
        End If

    End Sub

    Private Sub trackMajorHeight_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMajorHeight.Scroll

        dbiGauge1.MajorTickHeight = trackMajorHeight.Value
        lblMajorHeight.Text = trackMajorHeight.Value.ToString

    End Sub

    Private Sub trackMajorWidth_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMajorWidth.Scroll

        dbiGauge1.MajorTickWidth = trackMajorWidth.Value
        lblMajorWidth.Text = trackMajorWidth.Value.ToString

    End Sub

    Private Sub trackMajorOffset_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMajorOffset.Scroll

        ' Offsets accept negatives from -100 to 50, and the label shows the sign, for example
        ' "-40".
        dbiGauge1.MajorTickOffset = trackMajorOffset.Value
        lblMajorOffset.Text = trackMajorOffset.Value.ToString

    End Sub

    Private Sub trackMinorTicks_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMinorTicks.Scroll

        ' Minor tick count runs 0 to 6. This slider starts disabled and becomes usable only once
        ' major ticks exceed 1.
        dbiGauge1.MinorTicks = trackMinorTicks.Value
        lblMinorTicks.Text = trackMinorTicks.Value.ToString

    End Sub

    Private Sub trackMinorHeight_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMinorHeight.Scroll

        dbiGauge1.MinorTickHeight = trackMinorHeight.Value
        lblMinorHeight.Text = trackMinorHeight.Value.ToString

    End Sub

    Private Sub trackMinorWidth_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMinorWidth.Scroll

        dbiGauge1.MinorTickWidth = trackMinorWidth.Value
        lblMinorWidth.Text = trackMinorWidth.Value.ToString

    End Sub

    Private Sub trackMinorOffset_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackMinorOffset.Scroll

        dbiGauge1.MinorTickOffset = trackMinorOffset.Value
        lblMinorOffset.Text = trackMinorOffset.Value.ToString

    End Sub

    Private Sub trackTextHeight_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackTextHeight.Scroll

        ' Text height runs -50 to 150 and starts at 150, matching the value set on load.
        dbiGauge1.GaugeTextHeight = trackTextHeight.Value
        lblTextHeight.Text = trackTextHeight.Value.ToString

    End Sub

    Private Sub chkDisplayText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisplayText.CheckedChanged

        ' Mirrors the check state into DisplayGaugeText. The box starts unchecked and disabled, so
        ' gauge text stays in its load-time state until major ticks exceed 1.
        If chkDisplayText.Checked = True Then
            dbiGauge1.DisplayGaugeText = True
        Else
            dbiGauge1.DisplayGaugeText = False
        End If

    End Sub

    ''' <summary>
    ''' Closing this form ends the demo.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        'Close App
        Me.Close()

    End Sub

    ''' <summary>
    ''' On .NET Framework, Process.Start with a web address hands it to the shell, which opens it in
    ''' the default browser.
    ''' </summary>
    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click

        'Links to dbiGauge features page
        Process.Start("https://www.dbi-tech.com/ComponentPage_dbiGauge.aspx")

    End Sub
End Class
