Option Explicit On
Option Strict On

Imports Dbi

''' <summary>
''' Two Windows Forms timers drive the displays; the button toggles only the elapsed-time timer, and
''' its caption doubles as the run state.
''' </summary>
Public Class ucClockTimer
    ' Indicate time when timer button clicked
    Private startTime As TimeSpan
    ' Clock time elapsed since start of timer
    Private elapsedTime As TimeSpan

    ''' <summary>
    ''' TimerClock keeps the default 100 ms interval; TimerTimer's designer interval of 1000 is
    ''' overridden so the elapsed display updates ten times a second.
    ''' </summary>
    Private Sub ucClockTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' start the timer
        TimerClock.Enabled = True
        ' set the interval for timing updates
        TimerTimer.Interval = 100
    End Sub

    Private Sub TimerClock_Tick(sender As Object, e As EventArgs) Handles TimerClock.Tick
        ' Get the time from the system and assign to the clock dbiDigit control
        Dim timeOfDay As TimeSpan = DateAndTime.Now.TimeOfDay
        DbiDigitClock.Text = timeOfDay.Hours.ToString("00") + ":" _
            + timeOfDay.Minutes.ToString("00") + ":" _
            + timeOfDay.Seconds.ToString("00")
    End Sub

    ''' <summary>
    ''' Works on time of day only, so elapsed time always stays under one day.
    ''' </summary>
    Private Sub TimerTimer_Tick(sender As Object, e As EventArgs) Handles TimerTimer.Tick
        ' Updates elapsed time value
        elapsedTime = DateAndTime.Now.TimeOfDay.Subtract(startTime)
        ' Timing that runs past midnight
        If elapsedTime < TimeSpan.Zero Then
            ' Start 23:59:50, now 00:00:05 gives minus 23:59:45; adding a day yields 00:00:15.
            elapsedTime = elapsedTime.Add(TimeSpan.FromDays(1))
        End If
        ' Update the timing dbiDigit display
        DbiDigitTimer.Text = Format(elapsedTime.Hours, "00") + ":" _
            + Format(elapsedTime.Minutes, "00") + ":" _
            + Format(elapsedTime.Seconds, "00")
    End Sub

    Private Sub ButtonStartTimer_Click(sender As Object, e As EventArgs) Handles ButtonStartTimer.Click
        ' The caption must equal "Start Timer" exactly; any other text takes the stop branch.
        Select Case ButtonStartTimer.Text
            Case "Start Timer"
                ' set time from which timing commences
                startTime = DateAndTime.Now.TimeOfDay
                ' toggle state of button
                ButtonStartTimer.Text = "Stop Timer"
                ' enable calculating timer
                TimerTimer.Enabled = True
            ' Stopping leaves the last elapsed value shown until the next start resets startTime.
            Case Else
                ' disable the timer
                TimerTimer.Enabled = False
                ' toggle state of button
                ButtonStartTimer.Text = "Start Timer"
        End Select

    End Sub
End Class
