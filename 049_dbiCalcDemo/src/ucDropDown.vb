''' <summary>
''' Keeps a text box and a pop-up calculator in step. Digit keys reach the box unchanged; Enter or a
''' click on the icon label toggles the calculator, loaded with the box's value as Val parses it.
''' Equals copies the result back and leaves the calculator open. The two function keys square or
''' cube the value through methods on the host form, then write it to the box and close the
''' calculator.
''' </summary>
Public Class ucDropDown
    ''' <summary>
    ''' The Function1 and Function2 handlers call SquareNumber and CubeNumber on this, so the host
    ''' passed in must be a Form1.
    ''' </summary>
    Private _myHost As Form1
    Sub New(ByVal myHost As Form)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _myHost = myHost
        Me.DbiCalcDropDown.FunctionKeys = Dbi.WinControl.Calc.enumFunctionKeys.Keys2
        Me.DbiCalcDropDown.FncKeyText1 = "^2"
        Me.DbiCalcDropDown.FncKeyText2 = "^3"
    End Sub

    Private Sub TextBoxValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxValue.KeyPress
        Dim myValue As Double

        ' Digits skip the Select and are typed as usual.
        If e.KeyChar < "0" Or e.KeyChar > "9" Then
            Select Case e.KeyChar
                Case ChrW(Keys.Return)
                    ' Val reads only the leading number, so "12abc" gives 12 and an empty box
                    ' gives 0.
                    myValue = Val(Me.TextBoxValue.Text)
                    Me.DbiCalcDropDown.Visible = Not DbiCalcDropDown.Visible
                    Me.LabelCalcInstructions.Visible = Me.DbiCalcDropDown.Visible
                    Me.DbiCalcDropDown.Value = myValue
                ' Period, minus and backspace pass through with no extra action.
                Case "."c, Chr(45), ChrW(Keys.Back)
                Case Else
                    Beep()
                    ' A null character replaces the key, so the rejected key is not typed.
                    e.KeyChar = ChrW(0)
            End Select
        End If
    End Sub

    Private Sub LabelShowCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelShowCalc.Click
        Dim myValue As Double

        myValue = Val(Me.TextBoxValue.Text)
        Me.DbiCalcDropDown.Visible = Not DbiCalcDropDown.Visible
        Me.LabelCalcInstructions.Visible = Me.DbiCalcDropDown.Visible
        Me.DbiCalcDropDown.Value = myValue
    End Sub

    Private Sub DbiCalcDropDown_FEquals(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalcDropDown.FEquals
        'honor "="
        Me.TextBoxValue.Text = Me.DbiCalcDropDown.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        ' The calculator stays visible; only the instructions label is hidden.
        Me.LabelCalcInstructions.Visible = False
    End Sub

    Private Sub DbiCalcDropDown_Function1(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalcDropDown.Function1
        'use a form function for function 1
        Me.DbiCalcDropDown.Value = _myHost.SquareNumber(Me.DbiCalcDropDown.Value)
        ' For example, a value of 3 becomes 9 here and in the box.
        Me.TextBoxValue.Text = Me.DbiCalcDropDown.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Me.DbiCalcDropDown.Visible = False
        Me.LabelCalcInstructions.Visible = False
    End Sub

    Private Sub DbiCalcDropDown_Function2(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalcDropDown.Function2
        'use a form function for function 2
        Me.DbiCalcDropDown.Value = _myHost.CubeNumber(Me.DbiCalcDropDown.Value)
        Me.TextBoxValue.Text = Me.DbiCalcDropDown.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Me.DbiCalcDropDown.Visible = False
        Me.LabelCalcInstructions.Visible = False
    End Sub

End Class
