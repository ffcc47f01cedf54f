Public Class ucGeneral

    ''' <summary>
    ''' Copies the spinner's starting value into the display, which also runs the colour check in
    ''' DbiDigit1_TextChanged; the 1000 ms interval gives one random reading per second.
    ''' </summary>
    Private Sub ucGeneral_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DbiDigit1.Text = Me.NumericUpDownDigitSource.Value.ToString
        Me.TimerPolling.Interval = 1000
    End Sub

    Private Sub NumericUpDownDigitSource_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDigitSource.ValueChanged
        Me.DbiDigit1.Text = Me.NumericUpDownDigitSource.Value.ToString

    End Sub

    ''' <summary>
    ''' The colour comes from the spinner's numeric value, not from the display text; zero is not
    ''' below 0, so it shows green.
    ''' </summary>
    Private Sub DbiDigit1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiDigit1.TextChanged
        If Me.NumericUpDownDigitSource.Value < 0 Then
            Me.DbiDigit1.ForeColor = Color.Red
            Me.DbiDigit1.BorderColor = Color.Red
        Else
            Me.DbiDigit1.ForeColor = Color.Green
            Me.DbiDigit1.BorderColor = Color.Green
        End If
    End Sub

    Private Sub TimerPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPolling.Tick
        Dim NewValue As New Random
        ' Next has an exclusive upper bound, so readings run from 0 to 19999.
        Me.DbiDigitPolling.Text = NewValue.Next(0, 20000).ToString
    End Sub

    Private Sub ButtonStartPolling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartPolling.Click
        ' The button caption serves as the polling state, so changing these caption strings breaks
        ' the toggle; stopping also resets the display to "0".
        If Me.ButtonStartPolling.Text = "Start Polling" Then
            Me.ButtonStartPolling.Text = "Stop Polling"
            Me.TimerPolling.Enabled = True
        Else
            Me.ButtonStartPolling.Text = "Start Polling"
            Me.TimerPolling.Enabled = False
            Me.DbiDigitPolling.Text = "0"
        End If
    End Sub

    Private Sub NumericUpDownLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLineWidth.ValueChanged
        ' Widths 5 to 8 use DigitWidth 40 with a 1.5 times taller control, and widths 1 to 4 use
        ' 30. Checking DigitWidth first means the resize happens only when crossing between those
        ' ranges; for example, a height of 45 becomes 68 (67.5 rounded), and 68 / 1.5 returns it
        ' to 45.
        If Me.NumericUpDownLineWidth.Value > 4 Then
            If Me.DbiDigitPolling.DigitWidth = 30 Then
                Me.DbiDigitPolling.Height *= 1.5
                Me.DbiDigitPolling.DigitWidth = 40
            End If
        Else
            If Me.DbiDigitPolling.DigitWidth = 40 Then
                Me.DbiDigitPolling.Height /= 1.5
                Me.DbiDigitPolling.DigitWidth = 30
            End If
        End If
        Me.DbiDigitPolling.LineWidth = Me.NumericUpDownLineWidth.Value
    End Sub
End Class
