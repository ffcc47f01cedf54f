Imports Dbi
Imports Dbi.WinControl
Imports Dbi.WinControl.Meter
Imports System.Windows.Forms
Imports System.ComponentModel

''' <summary>
''' Main demo window. Two timers drive the animated meters on the Process Monitor and Meter Styles
''' tabs, and the other handlers copy choices from radio buttons, a check box and a combo box onto
''' the meters.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Current stage of the simulated process, 1 to 5. The start button and the wrap-around set it
    ''' to 1, and the tick handler advances it as the progress meter reaches each threshold.
    ''' </summary>
    Dim processStage As Integer
    ''' <summary>
    ''' Step direction for the thermometer, +1 or -1. It stays 0 until a tick finds the thermometer
    ''' at its Minimum or Maximum, and each step moves the thermometer by 5 times this value.
    ''' </summary>
    Dim multiplyBy As Integer

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click

        ' Process.Start hands the address to the shell, which opens it with the default handler
        ' for web addresses.
        System.Diagnostics.Process.Start("https://www.meter-vendor.example/meter-component")

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click

        Me.Close()

    End Sub

    '****************
    'Process Monitor
    '****************

    Private Sub ButtonStartProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartProcess.Click

        ' The button caption doubles as the running flag, so this literal must match the caption
        ' set in the designer and below.
        If ButtonStartProcess.Text = "Start Process" Then
            'this should start it!
            ButtonStartProcess.Text = "Stop Process"
            ' The stage and the progress meter are reset here; the thermometer stays where the last
            ' stop left it.
            processStage = 1
            DbiMeter1.Value = DbiMeter1.Minimum
            ' Ticks every 1000 ms, as set in the designer.
            TimerSimulateProcess.Enabled = True
        Else
            ButtonStartProcess.Text = "Start Process"
            TimerSimulateProcess.Enabled = False

        End If


    End Sub


    ''' <summary>
    ''' Each tick moves the thermometer one step of 5 in its current direction and the progress
    ''' meter up 5, then labels the progress meter with the current stage.
    ''' </summary>
    Private Sub TimerSimulateProcess_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSimulateProcess.Tick

        'Thermometer Meter
        'Check to see if it is at max/min and change direction.
        If DbiMeterThermometer.Value = DbiMeterThermometer.Maximum Then
            ' Direction flips only when Value equals an endpoint exactly, so both ends of the
            ' range must be reachable in steps of 5 from the starting value.
            multiplyBy = -1
        ElseIf DbiMeterThermometer.Value = DbiMeterThermometer.Minimum Then
            multiplyBy = 1
        End If

        DbiMeterThermometer.Value = DbiMeterThermometer.Value + (5 * multiplyBy)
        ' The meter text and the label under the bulb both show the new value; for example, 35
        ' gives "35 Deg F" and "35 F".
        DbiMeterThermometer.Text = DbiMeterThermometer.Value.ToString & " Deg F"
        LabelThermoBottom.Text = DbiMeterThermometer.Value.ToString & " F"

        'Progress Meter
        'Increase Meter Value
        DbiMeter1.Value = DbiMeter1.Value + 5

        'Check to see if the progress meter has reached the end, then start over.
        If DbiMeter1.Value > DbiMeter1.Maximum Then
            DbiMeter1.Text = "Process Complete!"
            ' Once the incremented Value exceeds Maximum, it restarts at Minimum and the stage
            ' sequence restarts at 1.
            DbiMeter1.Value = DbiMeter1.Minimum
            processStage = 1
            Exit Sub
        End If

        'show the current stage and move to the next stage at its value
        Select Case processStage
            Case 1
                'setup process
                DbiMeter1.Text = "Process Stage 1"
                ' The thresholds use equality, so they trigger only when Value lands on them
                ' exactly in its steps of 5. For example, a tick takes Value from 10 to 15: the
                ' text still reads Stage 1, the stage becomes 2, and the next tick at 20 shows
                ' Stage 2.
                If DbiMeter1.Value = 15 Then processStage = 2
            Case 2
                DbiMeter1.Text = "Process Stage 2"
                If DbiMeter1.Value = 25 Then processStage = 3
            Case 3
                DbiMeter1.Text = "Process Stage 3"
                If DbiMeter1.Value = 60 Then processStage = 4
            Case 4
                DbiMeter1.Text = "Process Stage 4"
                If DbiMeter1.Value = 75 Then processStage = 5
            Case 5
                ' Stage 5 has no exit of its own; it lasts until the wrap-around above resets the
                ' stage.
                DbiMeter1.Text = "Process Stage 5"
        End Select

    End Sub


    ''' <summary>
    ''' Starts checked in the designer.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        'Show text in the thermometer
        DbiMeterThermometer.DisplayText = CheckBox1.Checked

    End Sub



    Private Sub RadioButtonHorizontal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHorizontal.CheckedChanged

        ' All three orientation handlers recompute visibility from every radio button.
        ' CheckedChanged fires both for the button being cleared and for the one being set, and
        ' either order leaves only the checked option's meter visible.
        DbiMeterStylesHorizontal.Visible = RadioButtonHorizontal.Checked
        DbiMeterStylesVertical.Visible = RadioButtonVertical.Checked
        DbiMeterStylesImages.Visible = RadioButtonImages.Checked
        GroupBoxStyle.Enabled = True

    End Sub

    Private Sub RadioButtonVertical_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonVertical.CheckedChanged

        DbiMeterStylesHorizontal.Visible = RadioButtonHorizontal.Checked
        DbiMeterStylesVertical.Visible = RadioButtonVertical.Checked
        DbiMeterStylesImages.Visible = RadioButtonImages.Checked
        GroupBoxStyle.Enabled = True

    End Sub

    Private Sub RadioButtonImages_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonImages.CheckedChanged

        DbiMeterStylesHorizontal.Visible = RadioButtonHorizontal.Checked
        DbiMeterStylesVertical.Visible = RadioButtonVertical.Checked
        DbiMeterStylesImages.Visible = RadioButtonImages.Checked
        ' The style options change only the horizontal and vertical meters, so they are disabled
        ' while the image meter is shown.
        GroupBoxStyle.Enabled = False

    End Sub

    Private Sub RadioButtonBarRegular_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonBarRegular.CheckedChanged

        ' The check ignores the CheckedChanged raised when this button is cleared.
        If RadioButtonBarRegular.Checked = True Then
            DbiMeterStylesHorizontal.DisplayStyle = enumDisplayStyle.Regular
            DbiMeterStylesVertical.DisplayStyle = enumDisplayStyle.Regular
        End If

    End Sub

    Private Sub RadioButtonBlocks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonBlocks.CheckedChanged

        If RadioButtonBlocks.Checked = True Then
            DbiMeterStylesHorizontal.DisplayStyle = enumDisplayStyle.Blocks
            DbiMeterStylesVertical.DisplayStyle = enumDisplayStyle.Blocks
        End If

    End Sub

    Private Sub RadioButtonBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonBar.CheckedChanged

        If RadioButtonBar.Checked = True Then
            DbiMeterStylesHorizontal.DisplayStyle = enumDisplayStyle.Bar
            DbiMeterStylesVertical.DisplayStyle = enumDisplayStyle.Bar
        End If

    End Sub


    Private Sub TimerStyles_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStyles.Tick

        'Increase Meter Value
        DbiMeterStylesHorizontal.Value = DbiMeterStylesHorizontal.Value + 5
        DbiMeterStylesVertical.Value = DbiMeterStylesVertical.Value + 5
        DbiMeterStylesImages.Value = DbiMeterStylesImages.Value + 5

        ' The reset is judged on the horizontal meter alone. All three meters have Maximum 120 and
        ' start at 50 in the designer, so they stay in step: 50 plus fourteen steps reaches 120,
        ' and the next tick's 125 sends all three to 0.
        If DbiMeterStylesHorizontal.Value > DbiMeterStylesHorizontal.Maximum Then
            DbiMeterStylesHorizontal.Value = 0
            DbiMeterStylesVertical.Value = 0
            DbiMeterStylesImages.Value = 0
        End If

        DbiMeterStylesHorizontal.Text = DbiMeterStylesHorizontal.Value.ToString
        DbiMeterStylesVertical.Text = DbiMeterStylesVertical.Value.ToString
        ' Only the image meter carries a unit suffix.
        DbiMeterStylesImages.Text = DbiMeterStylesImages.Value.ToString & " feet"

    End Sub


    Private Sub ButtonAnimateMeters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnimateMeters.Click

        If ButtonAnimateMeters.Text = "Start" Then
            'this should start it!
            ButtonAnimateMeters.Text = "Stop"
            ' Ticks every 500 ms, as set in the designer.
            TimerStyles.Enabled = True
        Else
            ButtonAnimateMeters.Text = "Start"
            TimerStyles.Enabled = False

        End If

    End Sub

    Private Sub ComboBoxTextType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTextType.SelectedIndexChanged

        ' Matches on the combo box text, so typed text that matches none of the three items leaves
        ' the meters unchanged.
        Select Case ComboBoxTextType.Text
            Case "None"
                DbiMeterStylesHorizontal.TextType = enumTextType.None
                DbiMeterStylesVertical.TextType = enumTextType.None
                DbiMeterStylesImages.TextType = enumTextType.None
                ' None also hides the text, while Percentage and Text turn DisplayText on.
                DbiMeterStylesHorizontal.DisplayText = False
                DbiMeterStylesVertical.DisplayText = False
                DbiMeterStylesImages.DisplayText = False
            Case "Percentage"
                DbiMeterStylesHorizontal.TextType = enumTextType.Percentage
                DbiMeterStylesVertical.TextType = enumTextType.Percentage
                DbiMeterStylesImages.TextType = enumTextType.Percentage
                DbiMeterStylesHorizontal.DisplayText = True
                DbiMeterStylesVertical.DisplayText = True
                DbiMeterStylesImages.DisplayText = True
            Case "Text"
                DbiMeterStylesHorizontal.TextType = enumTextType.Text
                DbiMeterStylesVertical.TextType = enumTextType.Text
                DbiMeterStylesImages.TextType = enumTextType.Text
                DbiMeterStylesHorizontal.DisplayText = True
                DbiMeterStylesVertical.DisplayText = True
                DbiMeterStylesImages.DisplayText = True
        End Select

    End Sub

End Class
