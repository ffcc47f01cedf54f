Imports Dbi.WinControl.Calc
Imports Dbi.WinControl.Calc.dbiCalc
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text

''' <summary>
''' Each user-drawn event handler paints only while its checkbox is ticked, and each checkbox change
''' repaints DbiCalc1 so the new choice shows at once.
''' </summary>
Public Class ucUserDrawn

    Private Sub DbiCalc1_UserDrawnButton(ByVal sender As Object, ByVal e As Dbi.WinControl.Calc.UserDrawnButtonEventArgs) Handles DbiCalc1.UserDrawnButton
        If Me.CheckBoxUserDrawnButton.Checked Then
            ' Cleared only on the ticked path; when unticked the handler leaves e exactly as
            ' received.
            e.PaintButton = False
            Dim DrawFont As New Font("Calibri", 18)
            ' Copies e.Rect so the blue fill covers the whole button area the control supplied.
            Dim r As New Rectangle(e.Rect.X, e.Rect.Y, e.Rect.Width, e.Rect.Height)

            'Fill Button Color
            e.Graphics.FillRectangle(Brushes.Blue, r)

            'Draw Button Text
            Dim ButtonTextBuffer As String = ""
            ' Text origin in pixels from the button's top-left corner. The defaults 8 and 2 suit
            ' one-character labels, and cases below override them by hand. For example, Subtract
            ' draws "-" at e.Rect.X + 12.
            Dim xOffset As Integer = 8
            Dim yOffset As Integer = 2
            ' Any button not listed keeps the empty buffer, so it shows only the blue fill.
            Select Case e.CalculatorButton
                Case enumCalcButton.Add
                    ButtonTextBuffer = "+"

                Case enumCalcButton.Clear
                    ButtonTextBuffer = "Clear"
                    xOffset = 0

                Case enumCalcButton.Sqrt
                    ButtonTextBuffer = "sqrt"
                    ' Negative, so "sqrt" starts 4 pixels left of the button's own left edge.
                    xOffset = -4

                Case enumCalcButton.Subtract
                    ButtonTextBuffer = "-"
                    xOffset = 12

                Case enumCalcButton.Multiply
                    ButtonTextBuffer = "*"

                Case enumCalcButton.Equals
                    ButtonTextBuffer = "="

                Case enumCalcButton.Divide
                    ButtonTextBuffer = "/"

                Case enumCalcButton.BackSpace
                    ButtonTextBuffer = "Back"
                    xOffset = 2

                Case enumCalcButton.Percent
                    ButtonTextBuffer = "%"

                Case enumCalcButton.PlusMinus
                    ButtonTextBuffer = "+/-"
                    xOffset = 2

                Case enumCalcButton.Decimal
                    ButtonTextBuffer = "."
                    xOffset = 12
                    ' Raises the "." 2 pixels above e.Rect.Y.
                    yOffset = -2

                Case enumCalcButton.Inverse
                    ButtonTextBuffer = "1/x"
                    xOffset = 0

                Case enumCalcButton.d1
                    ButtonTextBuffer = "1"

                Case enumCalcButton.d2
                    ButtonTextBuffer = "2"

                Case enumCalcButton.d3
                    ButtonTextBuffer = "3"

                Case enumCalcButton.d4
                    ButtonTextBuffer = "4"

                Case enumCalcButton.d5
                    ButtonTextBuffer = "5"

                Case enumCalcButton.d6
                    ButtonTextBuffer = "6"

                Case enumCalcButton.d7
                    ButtonTextBuffer = "7"

                Case enumCalcButton.d8
                    ButtonTextBuffer = "8"

                Case enumCalcButton.d9
                    ButtonTextBuffer = "9"

                Case enumCalcButton.d0
                    ButtonTextBuffer = "0"

            End Select

            ' Placement comes from the fixed offsets, not from measuring the string, so changing
            ' DrawFont's size means retuning every offset.
            e.Graphics.DrawString(ButtonTextBuffer, DrawFont, Brushes.White, New Point(e.Rect.X + xOffset, e.Rect.Y + yOffset))
            DrawFont.Dispose()
        End If
    End Sub

    Private Sub CheckBoxUserDrawnButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnButton.CheckedChanged
        ' Forces an immediate repaint so the calculator is redrawn under the new checkbox state.
        Me.DbiCalc1.Refresh()
    End Sub

    Private Sub DbiCalc1_UserDrawnDisplayArea(ByVal sender As Object, ByVal e As Dbi.WinControl.Calc.UserDrawnDisplayAreaEventArgs) Handles DbiCalc1.UserDrawnDisplayArea
        If Me.CheckBoxUserDrawnDisplay.Checked Then
            e.PaintDisplayArea = False

            Dim DrawFont As New Font("Calibri", 18)
            ' With right-to-left set, the point passed to DrawString acts as the text's right end,
            ' so the display text extends leftward from it.
            Dim drawFormat As New StringFormat(StringFormatFlags.DirectionRightToLeft)

            Dim r As New Rectangle(e.Rect.X, e.Rect.Y, e.Rect.Width, e.Rect.Height)

            'Fill Display Area Color
            e.Graphics.FillRectangle(Brushes.Blue, r)

            'Draw Display Area Text
            e.Graphics.DrawString(e.Text, DrawFont, Brushes.White, New Point(e.Rect.Width + e.Rect.X, CInt(e.Rect.Height / 2)), drawFormat)
            drawFormat.Dispose()
            DrawFont.Dispose()

        End If
    End Sub

    Private Sub CheckBoxUserDrawnDisplay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxUserDrawnDisplay.CheckedChanged
        ' Same immediate repaint as for the button checkbox.
        Me.DbiCalc1.Refresh()
    End Sub
End Class
