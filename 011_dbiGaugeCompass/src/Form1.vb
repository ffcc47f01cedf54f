Imports Dbi.WinControl.Gauge

''' <summary>
''' Makes one compass dial of three needles that move together with a slider. The load handler sets
''' up the control's own needle, then adds two gauge objects to its Gauges collection and keeps
''' their indices. Each track-bar scroll copies the slider value to the main needle and to both
''' added gauges.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Index into dbiGauge1.Gauges, or -1 until the load handler adds the gauge; the scroll handler
    ''' skips a gauge whose index is -1.
    ''' </summary>
    Dim nGauge1 As Integer
    Dim nGauge2 As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dbiGauge1.BackColor = Color.White

        nGauge1 = -1 : nGauge2 = -1
        ' The 0 to 360 range matches the track bar's Maximum of 360, so the slider value is
        ' assigned unchanged.
        dbiGauge1.Value = 0 : dbiGauge1.AngleStart = 90 : dbiGauge1.AngleEnd = 90
        dbiGauge1.Minimum = 0 : dbiGauge1.Maximum = 360
        dbiGauge1.NeedleColor = Color.FromArgb(255, 0, 0)
        dbiGauge1.NeedleOffset = New Point(5, -4)
        dbiGauge1.NeedleHeight = 108
        dbiGauge1.NeedleWidth = 4
        dbiGauge1.NeedleExtension = 106 : dbiGauge1.ExtensionColor = Color.FromArgb(0, 0, 255)
        dbiGauge1.PinPosition = enumPinPosition.ePC : dbiGauge1.PinSize = New Size(8, 8)
        dbiGauge1.PinColorTo = Color.FromArgb(128, 128, 128) : dbiGauge1.PinColor = Color.FromArgb(255, 255, 255)
        dbiGauge1.PinBrushType = enumBrushType.eBrushRadialCenter : dbiGauge1.PinBorderColor = Color.FromArgb(92, 92, 92)

        Dim gg As New dbiGaugeObject(0)
        gg.AngleEnd = 90 : gg.AngleStart = 90
        gg.Minimum = 0 : gg.Maximum = 360
        gg.NeedleType = enumNeedleType.eNDStd1 : gg.NeedleWidth = 10 : gg.NeedleHeight = 125
        gg.NeedleExtension = -106 : gg.NeedleOffset = New Point(5, -4)
        gg.NeedleColor = Color.FromArgb(192, 255, 0, 0)
        Me.dbiGauge1.Gauges.Add(gg)
        ' Count - 1 right after Add is used as the new gauge's index, for example 0 if the
        ' collection was empty.
        nGauge1 = Me.dbiGauge1.Gauges.Count - 1

        gg = New dbiGaugeObject(0)
        gg.AngleEnd = 270 : gg.AngleStart = 270
        gg.Minimum = 0 : gg.Maximum = 360
        gg.NeedleType = enumNeedleType.eNDStd5 : gg.NeedleWidth = 16 : gg.NeedleHeight = 112
        gg.NeedleOffset = New Point(5, -4)
        gg.NeedleColor = Color.FromArgb(192, 0, 0, 255)
        Me.dbiGauge1.Gauges.Add(gg)
        nGauge2 = Me.dbiGauge1.Gauges.Count - 1

    End Sub

    Private Sub trackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackBar1.Scroll
        dbiGauge1.Value = trackBar1.Value
        If nGauge1 > -1 Then dbiGauge1.Gauges(nGauge1).Value = trackBar1.Value
        If nGauge2 > -1 Then dbiGauge1.Gauges(nGauge2).Value = trackBar1.Value
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Close()
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Passing a URL to Process.Start has the shell open it with the default browser.
        System.Diagnostics.Process.Start("https://www.components-vendor.example/ComponentPage_dbiGauge.aspx")
    End Sub
End Class
