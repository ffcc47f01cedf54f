' Shared by the parts that call it: each such part compiles this file into itself.
' The parts' forms are laid out at 96 DPI with AutoScaleMode None. On a 120-DPI screen their fonts are drawn
' larger while the framework keeps the designed pixel sizes; testDPISetting reports the screen's DPI, and
' hookFormObjects scales the form up so that its layout fits the larger fonts.

Public Module _96120DPI

    ''' <summary>The large-font sizes a form is hooked with.</summary>
    Public Enum LargeFontSize
        font10 = 1
        font12 = 2
    End Enum

    ''' <summary>Returns the horizontal DPI of the screen the form is shown on.</summary>
    Public Function testDPISetting(ByVal frm As Form) As Integer
        Using g As Graphics = frm.CreateGraphics()
            Return CInt(g.DpiX)
        End Using
    End Function

    ''' <summary>
    ''' For a 120-DPI screen: scales the form and every control on it, sizes and locations, by 120/96.
    ''' </summary>
    Public Sub hookFormObjects(ByVal frm As Form, ByVal smallFont As LargeFontSize, ByVal largeFont As LargeFontSize)
        frm.Scale(New SizeF(120.0F / 96.0F, 120.0F / 96.0F))
    End Sub

End Module
