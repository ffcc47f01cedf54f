Imports Dbi.WinControl.Dial

Public Class ucGeneral

#Region " Dial events "

    ''' <summary>
    ''' Copies each dial's starting value into its text box. Each assignment raises that box's
    ''' TextChanged, so the handlers below run once here and push the value back through their range
    ''' checks.
    ''' </summary>
    Private Sub ucGeneral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBoxDial1.Text = DbiDial1.Value.ToString
        TextBoxDial2.Text = DbiDial2.Value.ToString
        TextBoxDial3.Text = DbiDial3.Value.ToString
        TextBoxDial4.Text = DbiDial4.Value.ToString

    End Sub

    ''' <summary>
    ''' Refreshes the box from Value rather than from nValue. Setting the text re-enters
    ''' TextBoxDial1_TextChanged with the number the dial already holds.
    ''' </summary>
    Private Sub DbiDial1_DialChange(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal nValue As Integer) Handles DbiDial1.DialChange

        TextBoxDial1.Text = DbiDial1.Value.ToString

    End Sub

    ''' <summary>
    ''' Mirrors the volume dial into its box, in the same way as DbiDial1_DialChange.
    ''' </summary>
    Private Sub DbiDial2_DialChange(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal nValue As Integer) Handles DbiDial2.DialChange

        TextBoxDial2.Text = DbiDial2.Value.ToString

    End Sub
    ''' <summary>
    ''' Mirrors the bass dial into its box.
    ''' </summary>
    Private Sub DbiDial3_DialChange(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal nValue As Integer) Handles DbiDial3.DialChange

        TextBoxDial3.Text = DbiDial3.Value.ToString

    End Sub

    ''' <summary>
    ''' Mirrors the treble dial into its box.
    ''' </summary>
    Private Sub DbiDial4_DialChange(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal nValue As Integer) Handles DbiDial4.DialChange

        TextBoxDial4.Text = DbiDial4.Value.ToString

    End Sub
#End Region

#Region " TextBox events "

    ''' <summary>
    ''' Runs on every keystroke, so typing 200 passes through 2 and 20 first, and each step moves
    ''' the dial. The warning appears only once the text leaves the dial's range.
    ''' </summary>
    Private Sub TextBoxDial1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDial1.TextChanged

        ' Val reads only the leading number and gives 0 for empty or non-numeric text. Clearing
        ' the box therefore sends the dial to 0, or to Minimum with a warning if 0 is below it.
        Dim nVal As Double = Val(TextBoxDial1.Text)

        ' The test uses the unrounded Double. With Maximum 180, 179.6 passes and CInt rounds it to
        ' 180, while 180.4 fails and is clamped to 180 after the warning.
        If nVal >= DbiDial1.Minimum Then
            If nVal <= DbiDial1.Maximum Then
                ' CInt rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
                DbiDial1.Value = CInt(nVal)
            Else
                MsgBox("Value (" & nVal.ToString & ") is greater than the dial maximum ... " & DbiDial1.Maximum.ToString, MsgBoxStyle.Information, "Warning")
                DbiDial1.Value = DbiDial1.Maximum
            End If
        Else
            MsgBox("Value (" & nVal.ToString & ") is less than the dial minimum ... " & DbiDial1.Minimum.ToString, MsgBoxStyle.Information, "Warning")
            DbiDial1.Value = DbiDial1.Minimum
        End If

    End Sub

    ''' <summary>
    ''' Applies the same parse, check and clamp as TextBoxDial1_TextChanged to the volume dial.
    ''' </summary>
    Private Sub TextBoxDial2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDial2.TextChanged

        Dim nVal As Double = Val(TextBoxDial2.Text)

        If nVal >= DbiDial2.Minimum Then
            If nVal <= DbiDial2.Maximum Then
                DbiDial2.Value = CInt(nVal)
            Else
                MsgBox("Value (" & nVal.ToString & ") is greater than the dial maximum ... " & DbiDial2.Maximum.ToString, MsgBoxStyle.Information, "Warning")
                DbiDial2.Value = DbiDial2.Maximum
            End If
        Else
            MsgBox("Value (" & nVal.ToString & ") is less than the dial minimum ... " & DbiDial2.Minimum.ToString, MsgBoxStyle.Information, "Warning")
            DbiDial2.Value = DbiDial2.Minimum
        End If

    End Sub
    ''' <summary>
    ''' Applies the same steps to the bass dial.
    ''' </summary>
    Private Sub TextBoxDial3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDial3.TextChanged

        Dim nVal As Double = Val(TextBoxDial3.Text)

        If nVal >= DbiDial3.Minimum Then
            If nVal <= DbiDial3.Maximum Then
                DbiDial3.Value = CInt(nVal)
            Else
                MsgBox("Value (" & nVal.ToString & ") is greater than the dial maximum ... " & DbiDial3.Maximum.ToString, MsgBoxStyle.Information, "Warning")
                DbiDial3.Value = DbiDial3.Maximum
            End If
        Else
            MsgBox("Value (" & nVal.ToString & ") is less than the dial minimum ... " & DbiDial3.Minimum.ToString, MsgBoxStyle.Information, "Warning")
            DbiDial3.Value = DbiDial3.Minimum
        End If

    End Sub

    ''' <summary>
    ''' Applies the same steps to the treble dial.
    ''' </summary>
    Private Sub TextBoxDial4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDial4.TextChanged

        Dim nVal As Double = Val(TextBoxDial4.Text)

        If nVal >= DbiDial4.Minimum Then
            If nVal <= DbiDial4.Maximum Then
                DbiDial4.Value = CInt(nVal)
            Else
                MsgBox("Value (" & nVal.ToString & ") is greater than the dial maximum ... " & DbiDial4.Maximum.ToString, MsgBoxStyle.Information, "Warning")
                DbiDial4.Value = DbiDial4.Maximum
            End If
        Else
            MsgBox("Value (" & nVal.ToString & ") is less than the dial minimum ... " & DbiDial4.Minimum.ToString, MsgBoxStyle.Information, "Warning")
            DbiDial4.Value = DbiDial4.Minimum
        End If

    End Sub

#End Region

End Class
