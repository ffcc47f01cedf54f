Imports Dbi.WinControl.Calc
''' <summary>
''' Lets the user pick with three radio buttons how many function keys DbiCalc1 shows, and sends
''' presses of those keys to the host form for the arithmetic. The host passed to the constructor is
''' kept in _myHost, which both function-key handlers call.
''' </summary>
Public Class ucFormattingFunctionKeys
    Private _myHost As Form1

    ''' <summary>
    ''' myHost must be a Form1, since it is stored as one and its SquareNumber and CubeNumber are
    ''' called later.
    ''' </summary>
    Public Sub New(ByVal myHost As Form)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _myHost = myHost
    End Sub

    Private Sub RadioButtonFKNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFKNone.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked; switching None to One raises
        ' both, and only One, now checked, sets FunctionKeys.
        If RadioButtonFKNone.Checked Then
            DbiCalc1.FunctionKeys = enumFunctionKeys.None
        End If
    End Sub

    Private Sub RadioButtonFKOne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFKOne.CheckedChanged
        If RadioButtonFKOne.Checked = True Then
            DbiCalc1.FunctionKeys = enumFunctionKeys.One
        End If
    End Sub

    Private Sub RadioButtonFKTwo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFKTwo.CheckedChanged
        If RadioButtonFKTwo.Checked = True Then
            DbiCalc1.FunctionKeys = enumFunctionKeys.Two
        End If
    End Sub

    Private Sub DbiCalc1_Function1(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalc1.Function1
        ' The display value goes through the host and back, so 3 becomes 9 here and 27 with
        ' Function2.
        DbiCalc1.Value = _myHost.SquareNumber(DbiCalc1.Value)
    End Sub

    Private Sub DbiCalc1_Function2(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiCalc1.Function2
        DbiCalc1.Value = _myHost.CubeNumber(DbiCalc1.Value)
    End Sub

    Private Sub DbiCalc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbiCalc1.Click

    End Sub

    Private Sub DbiCalc1_BeforeButtonProcessed(ByVal sender As System.Object, ByVal e As Dbi.WinControl.Calc.BeforeButtonProcessedEventArgs) Handles DbiCalc1.BeforeButtonProcessed
        ' Only Function1 presses pop up e.Value; other buttons pass silently.
        If e.CalculatorButton = enumCalcButton.Function1 Then
            MessageBox.Show(e.Value.ToString)
        End If
    End Sub
End Class
