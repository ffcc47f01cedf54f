''' <summary>
''' Drives the three instrument gauges from two sources. Each spinner's change handler copies its
''' value into its gauge. Each timer tick sets preset readings on the gauges and copies them back
''' into the spinners. The polling button resets the shared passCount and toggles the timer.
''' </summary>
Public Class Form1
    Dim passCount As Integer


    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        Process.Start("https://www.controls-vendor.example/ComponentPage_Gauge.aspx")
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Close()
    End Sub

    Private Sub NumericUpDownVU_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownVU.ValueChanged
        DbiGaugeVU.Value = Convert.ToInt32(NumericUpDownVU.Value)
    End Sub

    Private Sub NumericUpDownPressure_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownPressure.ValueChanged
        DbiGaugePressure.Value = Convert.ToInt32(NumericUpDownPressure.Value)
    End Sub

    Private Sub NumericUpDownRPM_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownRPM.ValueChanged
        DbiGaugeRPM.Value = Convert.ToInt32(NumericUpDownRPM.Value)
    End Sub

    Private Sub ButtonStartPolling_Click(sender As Object, e As EventArgs) Handles ButtonStartPolling.Click
        ' Reset on both start and stop, so every polling run begins with the first preset.
        passCount = 1
        ' The running state is read from the caption, so this text must match the designer's
        ' initial caption exactly.
        If ButtonStartPolling.Text = "Start Polling" Then
            ButtonStartPolling.Text = "Stop Polling"
            TimerInstrumentation.Enabled = True
        Else
            ButtonStartPolling.Text = "Start Polling"
            TimerInstrumentation.Enabled = False
        End If
    End Sub

    Private Sub TimerInstrumentation_Tick(sender As Object, e As EventArgs) Handles TimerInstrumentation.Tick
        Select Case passCount
            Case 1
                DbiGaugeVU.Value = 50
                DbiGaugePressure.Value = 75
                DbiGaugeRPM.Value = 2500
            Case 2
                DbiGaugeVU.Value = 25
                DbiGaugePressure.Value = 90
                DbiGaugeRPM.Value = 3200
            Case 3
                DbiGaugeVU.Value = 40
                DbiGaugePressure.Value = 85
                DbiGaugeRPM.Value = 4100
            Case 4
                DbiGaugeVU.Value = 70
                DbiGaugePressure.Value = 55
                DbiGaugeRPM.Value = 6000
            Case 5
                DbiGaugeVU.Value = 60
                DbiGaugePressure.Value = 43
                DbiGaugeRPM.Value = 6900
            ' Reached when passCount is 6. It becomes 0 here and 1 below, so this tick leaves the
            ' gauges unchanged: five readings, then one idle tick.
            Case Else
                passCount = 0
        End Select
        passCount += 1

        ' Setting a spinner raises its ValueChanged handler, which writes the same value back to
        ' the gauge. Presets must stay within each spinner's Maximum (150, 140, 8500) or this
        ' throws.
        NumericUpDownVU.Value = DbiGaugeVU.Value
        NumericUpDownPressure.Value = DbiGaugePressure.Value
        NumericUpDownRPM.Value = DbiGaugeRPM.Value

    End Sub

End Class
