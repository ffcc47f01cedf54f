Imports Dbi.WinControl.Meter

Public Class Form1

  ''' <summary>
  ''' Load runs after InitializeComponent, so these settings override the designer's values; for
  ''' example dbiMeter3's CenterBackColor, Empty in the designer, becomes light gray here.
  ''' </summary>
  Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    dbiMeter1.AngleStart = 300
    dbiMeter1.AngleEnd = 240
    dbiMeter1.CircleMeterWidth = 15
    dbiMeter1.ForeColor = Color.FromArgb(0, 0, 0)
    '----------------------------------------
    dbiMeter2.AngleStart = 90
    dbiMeter2.AngleEnd = 90
    dbiMeter2.DisplayText = False
    ' The alpha value comes first, so 128 of 255 makes this blue about half transparent.
    dbiMeter2.CircleBackColor = Color.FromArgb(128, 0, 0, 255)
    dbiMeter2.CircleBorderColor = Color.FromArgb(0, 0, 128)  ' navy

    '----------------------------------------
    dbiMeter3.AngleStart = 0
    dbiMeter3.AngleEnd = 180
    dbiMeter3.CenterBackColor = Color.FromArgb(228, 228, 228)
    dbiMeter3.CenterBackColorTo = Color.FromArgb(128, 128, 128)
    dbiMeter3.CenterCircleSize = enumCircleSize.Small
    dbiMeter3.CenterBrushType = enumBrushType.Shape
    dbiMeter3.CenterRadialOffset = New Point(-30, -30)
    dbiMeter3.OpenArcPath = True
    dbiMeter3.CircleBackColor = Color.FromArgb(255, 0, 255)
    dbiMeter3.PathBackColor = Color.FromArgb(0, 255, 255)
    dbiMeter3.PathBorderColor = Color.FromArgb(0, 0, 0)

    dbiMeter3.CenterBorderColor = Color.FromArgb(0, 0, 0)
    dbiMeter3.CenterBorderWidth = 1

  End Sub

  ''' <summary>
  ''' Replaces dbiMeter3's drawn text with the percent as a plain number, so 50 shows as "50".
  ''' </summary>
  Private Sub dbiMeter3_UserDrawnText(sender As Object, e As UserDrawnTextEventArgs) Handles dbiMeter3.UserDrawnText
    e.Text = e.Percent.ToString
  End Sub


  ''' <summary>
  ''' Scroll fires only when the user moves the slider, not when Value is set in code. The designer
  ''' starts the slider and all meters at 50, so they agree before the first scroll.
  ''' </summary>
  Private Sub trackBar1_Scroll(sender As Object, e As EventArgs) Handles trackBar1.Scroll
    dbiMeter1.Value = trackBar1.Value
    dbiMeter2.Value = trackBar1.Value
    dbiMeter3.Value = trackBar1.Value
  End Sub

  Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
    Me.Close()
  End Sub

  Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
    ' Opens the page in the default browser through the shell.
    Process.Start("https://www.component-vendor.example/ComponentPage_dbiMeter.aspx")
  End Sub
End Class
