Imports Dbi.WinControl.Gauge
''' <summary>
''' Form1 keeps the indices of the two animated meters in nGauge1 and nGauge2, which Form1_Load
''' fills. The button handlers use those indices to address the meters later, so the same meter
''' objects are reached without searching the Gauges collection.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Position of the main meter in dbiGauge1.Gauges. The value -1 means no position has been
    ''' recorded, and both button handlers test for greater than -1 before indexing with it.
    ''' </summary>
    Dim nGauge1 As Integer
    ''' <summary>
    ''' Position of the sub-dial meter in dbiGauge1.Gauges. It uses the same -1 convention as
    ''' nGauge1.
    ''' </summary>
    Dim nGauge2 As Integer

    ''' <summary>
    ''' Every Add appends to dbiGauge1.Gauges, so the order of the blocks below sets each object's
    ''' index. Counting from zero: outer rim 0, inner rim 1, overcoat 2, border 3, ring 4, main
    ''' meter 5, small pin 6, sub-dial rim 7, face 8, ring 9, sub meter 10, cover pin 11. Inserting
    ''' a layer earlier in the sequence shifts these positions. That is why the meter indices are
    ''' read from Count instead of being written as constants.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objGaugeProp As dbiGaugeObject

        ' Both indices are reset before any Add runs. If the build stops before a meter is
        ' recorded, the click handlers skip that meter instead of indexing a wrong or missing
        ' object.
        nGauge1 = -1
        nGauge2 = -1

        ' Set the backcolor of the dbiGaugeControl you set in the design window to White
        dbiGauge1.BackColor = Color.White

        ' The code to set the Properties in design mode for your dbiGaugeControl is similar across all other sample application projects.
        ' We recommend starting with the AllFeatures sample application.

        ' Add an "Outer Rim" to the dbiGaugeControl by creating a new gauge object.

        objGaugeProp = New dbiGaugeObject()

        ' At 350 by 350 this is the largest layer, and it fits just inside the 353 by 353 size the
        ' designer gives dbiGauge1. If the control is resized, these pin sizes must be scaled with
        ' it.
        objGaugeProp.PinSize = New Size(350, 350)
        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinBorderWidth = 1
        objGaugeProp.PinBorderColor = Color.FromArgb(64, 64, 64)
        objGaugeProp.PinColor = Color.FromArgb(198, 198, 198)
        objGaugeProp.PinColorTo = Color.FromArgb(136, 136, 136)
        ' The inner rim and the overcoat use 225, which is this 45 plus 180. Their gradients
        ' therefore run in the opposite direction to this one.
        objGaugeProp.PinLinearAngle = 45
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeLinearGradient

        dbiGauge1.Gauges.Add(objGaugeProp)


        ' Add the inner rim to the dbiGaugeControl.

        objGaugeProp = New dbiGaugeObject()

        ' The centred discs shrink from 350 to 340, 320 and 310. Each is therefore 5, 10 and then
        ' 5 pixels narrower on every side than the disc before it.
        objGaugeProp.PinSize = New Size(340, 340)
        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinColor = Color.FromArgb(158, 158, 158)
        objGaugeProp.PinColorTo = Color.FromArgb(178, 178, 178)
        objGaugeProp.PinLinearAngle = 225
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeLinearGradient

        dbiGauge1.Gauges.Add(objGaugeProp)


        ' Add the glass like lighted overcoat effect to the dbiGaugeControl.

        objGaugeProp = New dbiGaugeObject()

        objGaugeProp.PinSize = New Size(320, 320)
        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinColor = Color.FromArgb(188, 188, 188)
        objGaugeProp.PinColorTo = Color.FromArgb(128, 128, 128)
        objGaugeProp.PinLinearAngle = 225
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeLinearGradient

        dbiGauge1.Gauges.Add(objGaugeProp)


        ' Add a "border" to the outside of the dbiGaugeControl to to give it a sophisticated appearance.

        objGaugeProp = New dbiGaugeObject()

        objGaugeProp.PinSize = New Size(310, 310)
        objGaugeProp.PinPosition = enumPinPosition.InBorder
        objGaugeProp.PinBorderWidth = 1
        objGaugeProp.PinBorderColor = Color.FromArgb(92, 92, 92)
        objGaugeProp.PinColor = Color.FromArgb(255, 255, 255)
        objGaugeProp.PinColorTo = Color.FromArgb(192, 192, 192)
        objGaugeProp.PinLinearAngle = 45
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeLinearGradient

        dbiGauge1.Gauges.Add(objGaugeProp)


        ' Now add a new Gauge object the dbiGaugeControl to be displayed as a "ring gauge".
        objGaugeProp = New dbiGaugeObject()

        objGaugeProp.AngleStart = 0 ' Percentage 0 Value of the Gauge should start at 100,4wock position
        objGaugeProp.AngleEnd = 270 ' Percentage 100 will be position of the gauge at 7:30 o'clock position (Angles are absolute values in degrees. Thus each value above 360 begins again at 0.)
        objGaugeProp.GaugeHeight = 145
        objGaugeProp.GaugeWidth = 2
        objGaugeProp.GaugeColor = System.Drawing.Color.FromArgb(64, 64, 64)

        ' The default angle of a gauge control is 225 degres with the angle stop being at 7:30 o'clock position and the angle start being at 4:30 o'clock position. 
        ' To have a different angle than the default angle, set the AngleStart and AngleEnd properties after you add the gauge to the dbiGaugeControl.

        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Now add a new Gauge object the dbiGaugeControl to be displayed as a "Meter Gauge" and displaying all the sub features associated with a gauge.

        objGaugeProp = New dbiGaugeObject(enumGaugeType.GaugeMeter)
        ' The meter repeats the ring's AngleStart and AngleEnd, so its scale spans the same arc.
        ' Its GaugeHeight is 140, five less than the ring's 145.
        objGaugeProp.AngleStart = 0 ' Percentage 0 Value of the Gauge should start at 100,4wock position
        objGaugeProp.AngleEnd = 270
        objGaugeProp.GaugeHeight = 140
        objGaugeProp.GaugeWidth = 2
        objGaugeProp.GaugeColor = System.Drawing.Color.FromArgb(64, 64, 64)

        ' Set the Properties for the Major and Minor Ticks.

        objGaugeProp.MajorTicks = 6
        objGaugeProp.MajorTickHeight = 9
        objGaugeProp.MajorTickWidth = 2
        objGaugeProp.MajorTickColor = System.Drawing.Color.FromArgb(64, 64, 64)
        objGaugeProp.MajorTickOffset = -4
        objGaugeProp.MinorTicks = 4
        objGaugeProp.MinorTickColor = System.Drawing.Color.FromArgb(128, 128, 128)

        ' Display the Value associated with the Gauge (in our case the percent complete); set the Properties 
        ' to display the value on the inside and at the 6:00 o'clock position of the Gauge

        objGaugeProp.DisplayGaugeText = True
        objGaugeProp.GaugeTextHeight = 116
        objGaugeProp.GaugeForeColor = System.Drawing.Color.FromArgb(128, 0, 0)
        objGaugeProp.GaugeFont = New System.Drawing.Font("Calibri", 20)

        ' Set the Tag Property of the Gauge so that we can identify it at run time in order to set its Forecolor attribute based on 
        ' the Gauge object value.

        objGaugeProp.Tag = "Gauge1"

        ' Set the Properties for the Needle.
        objGaugeProp.NeedleType = enumNeedleType.Tapper
        objGaugeProp.NeedleWidth = 8
        objGaugeProp.NeedleHeight = 108
        objGaugeProp.NeedleExtension = -20
        objGaugeProp.NeedleColor = System.Drawing.Color.FromArgb(255, 0, 0)
        objGaugeProp.NeedleBorderColor = System.Drawing.Color.FromArgb(0, 0, 0)

        ' Place the pin in the center of the dbiGaugeControl, size the pin and choose the fill style that will be used for the pin (gradient).
        ' Enter the colors to be used in the gradient as well as the angle.

        ' The PinBorderWidth was left to its default value.

        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinSize = New Size(20, 20)
        objGaugeProp.PinColor = Color.FromArgb(192, 192, 192)
        objGaugeProp.PinColorTo = Color.FromArgb(92, 92, 92)
        objGaugeProp.PinLinearAngle = 45
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeLinearGradient

        ' For this dbiGaugeControl we will animate the value when the value changes.
        objGaugeProp.AnimateValue = True
        ' Only the main meter sets AnimationChange. The sub meter turns animation on but leaves
        ' this property at whatever the control supplies.
        objGaugeProp.AnimationChange = 5

        ' Add the Gauge to the dbiGaugeControl.
        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Set our variable that contains the index of our Gauge control to point to the Gauge, that 
        ' we want animated.
        nGauge1 = dbiGauge1.Gauges.Count - 1

        ' Add a small pin on top of the center of the main gauge.

        objGaugeProp = New dbiGaugeObject()
        ' This pin is a separate object added after nGauge1 was captured, so it takes index 6 and
        ' does not disturb the meter's index. Any new layer added before the Count read would make
        ' nGauge1 point at that layer instead.
        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinSize = New Size(7, 7)
        objGaugeProp.PinColor = Color.FromArgb(192, 192, 192)
        objGaugeProp.PinColorTo = Color.FromArgb(225, 225, 225)
        objGaugeProp.PinLinearAngle = 45
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeLinearGradient

        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Add the outer rim of the small sub gauge, offset to the lower left of the dbiGaugeControl.

        objGaugeProp = New dbiGaugeObject()
        objGaugeProp.PinPosition = enumPinPosition.InBorder
        objGaugeProp.PinSize = New Size(90, 90)
        objGaugeProp.PinColor = Color.FromArgb(156, 114, 50)
        ' All five sub-dial layers (rim, face, ring, meter and cover pin) use the same GaugeOffset
        ' of (-70, 70). Changing it on one layer without the others pulls that layer away from the
        ' rest of the sub-dial.
        objGaugeProp.GaugeOffset = New Point(-70, 70)

        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Add the face of the sub gauge with a radial gradient.

        objGaugeProp = New dbiGaugeObject()
        objGaugeProp.PinPosition = enumPinPosition.InBorder
        objGaugeProp.PinSize = New Size(83, 83)
        objGaugeProp.PinColor = Color.FromArgb(255, 255, 255)
        objGaugeProp.PinColorTo = Color.FromArgb(215, 182, 132)
        objGaugeProp.PinBrushType = enumBrushType.BrushTypeRadialGradient
        objGaugeProp.PinRadialOffset = New Point(-20, -20)
        objGaugeProp.GaugeOffset = New Point(-70, 70)

        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Add a ring to the sub gauge.

        objGaugeProp = New dbiGaugeObject()
        objGaugeProp.GaugeHeight = 45
        objGaugeProp.GaugeOffset = New Point(-70, 70)
        objGaugeProp.GaugeWidth = 1
        objGaugeProp.GaugeColor = Color.FromArgb(64, 64, 64)

        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Add the meter of the sub gauge.

        objGaugeProp = New dbiGaugeObject(enumGaugeType.GaugeMeter)

        objGaugeProp.Minimum = 0
        ' Maximum 60 is exactly the value btnIncrease writes to this meter, so Increase drives it
        ' to the top of its range. The main meter sets no Minimum or Maximum, yet receives 100 and
        ' 0.
        objGaugeProp.Maximum = 60
        objGaugeProp.AngleStart = 90
        objGaugeProp.AngleEnd = 90

        objGaugeProp.GaugeHeight = 42
        objGaugeProp.GaugeOffset = New Point(-70, 70)
        objGaugeProp.GaugeWidth = 1
        objGaugeProp.GaugeColor = Color.FromArgb(64, 64, 64)

        objGaugeProp.MajorTicks = 7
        objGaugeProp.MajorTickHeight = 3
        objGaugeProp.MinorTicks = 4
        objGaugeProp.MinorTickHeight = 3
        objGaugeProp.MinorTickColor = Color.FromArgb(66, 66, 66)

        objGaugeProp.DisplayGaugeText = True
        objGaugeProp.GaugeTextHeight = 33
        objGaugeProp.GaugeForeColor = Color.FromArgb(136, 94, 30)
        objGaugeProp.GaugeFont = New Font("Times New Roman", 8)

        objGaugeProp.NeedleType = enumNeedleType.TapperTransparent
        objGaugeProp.NeedleWidth = 3
        objGaugeProp.NeedleHeight = 20
        objGaugeProp.NeedleExtension = 15
        objGaugeProp.NeedleColor = System.Drawing.Color.FromArgb(32, 32, 32)

        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinSize = New Size(13, 13)
        objGaugeProp.PinColor = Color.FromArgb(192, 192, 192)
        objGaugeProp.PinColorTo = Color.FromArgb(92, 92, 92)
        ' PinBrushType is not set here, unlike on the main meter's pin. This pin's fill therefore
        ' follows the control's default brush type.
        objGaugeProp.PinLinearAngle = 45

        ' Specifiy which gauge we want to animate when the value is changed.
        objGaugeProp.AnimateValue = True

        ' Add the Gauge to the dbiGaugeControl.
        dbiGauge1.Gauges.Add(objGaugeProp)

        ' Set our variable that contains the gauge indicator that we want to animate.
        nGauge2 = dbiGauge1.Gauges.Count - 1

        ' We want to create a gauge object that will cover the needle pin of the sub gauge.

        objGaugeProp = New dbiGaugeObject()
        ' The cover pin is added after nGauge2 is read, so it takes index 11 and nGauge2 stays at
        ' 10.
        objGaugeProp.GaugeOffset = New Point(-70, 70)
        objGaugeProp.PinPosition = enumPinPosition.InCenter
        objGaugeProp.PinSize = New Size(5, 5)
        objGaugeProp.PinColor = Color.FromArgb(255, 255, 255)

        dbiGauge1.Gauges.Add(objGaugeProp)

        ' We're done with our animation setup. If we wanted to add other non-animating gauges 
        ' (such as additional indicators) we would do that here.

        ' We will say the starting value is at 0 in the design window.
    End Sub

    ' The dbiGaugeControl has texts associated with it such as 
    ' 1. Gauge Titles
    ' 2. Gauge Labels
    ' 3. Gauge Indicator Value.
    ' In addition the Gauge Indicator Value at runtime can be associated with any texts. For example if
    ' the value should not be a number but a "control state", you could for example associate the number
    ' 1 with the text "Start" and the number 2 with the text "End". We will set the Gauge Indicator value
    ' to 0,40,80, 100 and see all the Texts
    Private Sub dbiGauge1_UserDrawnText(ByVal sender As Object, ByVal e As Dbi.WinControl.Gauge.UserDrawnTextEventArgs) Handles dbiGauge1.UserDrawnText
        ' If you are coloring the text associated with a control it needs to be at run-time (or in code)
        If e.Gauge.Tag = "Gauge1" Then
            ' Only the object tagged "Gauge1" is handled, so the sub meter's text at 0 or 60
            ' passes through unchanged. The three comparisons use Or, so all of them are
            ' evaluated. Any other value leaves e.ForeColor and e.Text as the event supplied them.
            If e.Value = 0 Or e.Value = 40 Or e.Value = 80 Then
                e.ForeColor = Color.FromArgb(0, 0, 255)
            ElseIf e.Value = 100 Then
                e.ForeColor = Color.FromArgb(0, 0, 128)
                ' At 100, the value btnIncrease sends, the number is replaced by the word End. At
                ' 0, the value btnDecrease sends, the number stays and is only coloured.
                e.Text = "End"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing Value sets a new target for each meter. Both meters have AnimateValue on, so the
    ''' needles move toward the target rather than jumping. The index checks keep this handler
    ''' harmless if Form1_Load never recorded a meter.
    ''' </summary>
    Private Sub btnIncrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncrease.Click
        If nGauge1 > -1 Then
            dbiGauge1.Gauges(nGauge1).Value = 100
        End If

        ' change the needle
        If nGauge2 > -1 Then
            dbiGauge1.Gauges(nGauge2).Value = 60
        End If

        ' The designer starts the form with btnDecrease disabled, so the two buttons alternate
        ' from the first click. Each click disables itself and enables the other, so the same
        ' target is never set twice in a row.
        btnIncrease.Enabled = False
        btnDecrease.Enabled = True
    End Sub

    ''' <summary>
    ''' This mirrors btnIncrease_Click. It sends both meters back to 0, which for the main meter
    ''' brings back the blue colouring from dbiGauge1_UserDrawnText.
    ''' </summary>
    Private Sub btnDecrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecrease.Click
        If nGauge1 > -1 Then
            dbiGauge1.Gauges(nGauge1).Value = 0
        End If

        ' change the needle
        If nGauge2 > -1 Then
            dbiGauge1.Gauges(nGauge2).Value = 0
        End If

        ' These lines restore the starting button state, so the next click can only be Increase.
        btnIncrease.Enabled = True
        btnDecrease.Enabled = False
    End Sub

    ' Close Application
    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        ' Closing the form starts its disposal, and the Dispose override in the designer file then
        ' releases the components container.
        Me.Close()
    End Sub

    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        ' On .NET Framework, Process.Start given a URL string passes it to the shell, which opens
        ' it in the default browser. Nothing here catches an exception if no handler is
        ' registered, so it escapes the click handler.
        Process.Start("https://www.gaugevendor.example/ComponentPage_Gauge.aspx")
    End Sub

End Class
