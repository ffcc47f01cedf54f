' Shared by the parts that call it: each such part compiles this file into itself.
' A form designed at 96 DPI has its fonts drawn larger on a 120-DPI screen; testDPISetting reports the
' screen's DPI, and hookFormObjects brings the form's fonts back to the sizes of the designer there.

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
    ''' For a 120-DPI screen: scales the font of the form and of each control on it by 96/120, so that
    ''' the text keeps the size and the controls the layout of the 96-DPI designer.
    ''' </summary>
    Public Sub hookFormObjects(ByVal frm As Form, ByVal smallFont As LargeFontSize, ByVal largeFont As LargeFontSize)
        Dim fonts As New List(Of KeyValuePair(Of Control, Font))
        CollectFonts(frm, fonts)
        For Each pair As KeyValuePair(Of Control, Font) In fonts
            pair.Key.Font = New Font(pair.Value.FontFamily, pair.Value.SizeInPoints * 96.0F / 120.0F, pair.Value.Style, GraphicsUnit.Point)
        Next
    End Sub

    Private Sub CollectFonts(ByVal parent As Control, ByVal fonts As List(Of KeyValuePair(Of Control, Font)))
        fonts.Add(New KeyValuePair(Of Control, Font)(parent, parent.Font))
        For Each child As Control In parent.Controls
            CollectFonts(child, fonts)
        Next
    End Sub

End Module
