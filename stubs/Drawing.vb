' Stand-in for the control suite that the parts import: the plain painting shared by its controls.
' Gradients, shapes, skins and effects are not rebuilt: a fill is one colour or a linear blend of two,
' and a border is a line, a 3-D edge or a rounded line.

Imports System.Drawing.Drawing2D

Namespace Dbi

    Friend Module StandInPaint

        ''' <summary>Fills the rectangle with the colour, or blends it into colorTo when the fill type is a gradient.</summary>
        Public Sub FillBack(ByVal g As Graphics, ByVal rect As Rectangle, ByVal color1 As Color, ByVal colorTo As Color, ByVal fillName As String)
            If rect.Width <= 0 OrElse rect.Height <= 0 Then Return
            Dim name As String = If(fillName, "").ToLowerInvariant()
            Dim solid As Boolean = colorTo.IsEmpty OrElse colorTo = Color.Transparent OrElse name.Contains("solid") OrElse name.Contains("none") OrElse name.Contains("flat") OrElse name = "" OrElse name = "0"
            If solid Then
                If color1.A > 0 Then
                    Using b As New SolidBrush(color1)
                        g.FillRectangle(b, rect)
                    End Using
                End If
                Return
            End If
            Dim mode As LinearGradientMode = LinearGradientMode.Horizontal
            If name.Contains("ver") OrElse name.Contains("toptobottom") Then mode = LinearGradientMode.Vertical
            If name.Contains("diag") Then mode = If(name.Contains("reverse") OrElse name.Contains("backward") OrElse name.Contains("righttoleft"), LinearGradientMode.BackwardDiagonal, LinearGradientMode.ForwardDiagonal)
            Using b As New LinearGradientBrush(rect, color1, colorTo, mode)
                g.FillRectangle(b, rect)
            End Using
        End Sub

        ''' <summary>Draws the border that the border type names, in the colour where it is a line.</summary>
        Public Sub DrawBorder(ByVal g As Graphics, ByVal rect As Rectangle, ByVal borderName As String, ByVal lineColor As Color)
            Dim name As String = If(borderName, "").ToLowerInvariant()
            If rect.Width <= 1 OrElse rect.Height <= 1 OrElse name.Contains("none") OrElse name.Contains("noborder") OrElse name = "notset" Then Return
            If name.Contains("raised") OrElse name.Contains("outset") OrElse name = "button" OrElse name.Contains("bevel") Then
                ControlPaint.DrawBorder3D(g, rect, If(name.Contains("thin"), Border3DStyle.RaisedInner, Border3DStyle.Raised))
            ElseIf name.Contains("lowered") OrElse name.Contains("sunken") OrElse name.Contains("inset") OrElse name.Contains("3d") OrElse name.Contains("threede") OrElse name.Contains("etched") OrElse name.Contains("groove") Then
                ControlPaint.DrawBorder3D(g, rect, If(name.Contains("etched") OrElse name.Contains("groove"), Border3DStyle.Etched, If(name.Contains("thin"), Border3DStyle.SunkenOuter, Border3DStyle.Sunken)))
            Else
                Dim c As Color = If(lineColor.IsEmpty, SystemColors.ControlDark, lineColor)
                If c.A = 0 Then Return
                Using p As New Pen(c)
                    If name.Contains("round") OrElse name.Contains("circle") Then
                        Using path As GraphicsPath = RoundRect(New Rectangle(rect.X, rect.Y, rect.Width - 1, rect.Height - 1), Math.Min(12, Math.Min(rect.Width, rect.Height) \ 2))
                            g.DrawPath(p, path)
                        End Using
                    Else
                        g.DrawRectangle(p, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
                    End If
                End Using
            End If
        End Sub

        Public Function RoundRect(ByVal r As Rectangle, ByVal radius As Integer) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Max(1, radius * 2)
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function

        ''' <summary>Draws the image with the mask colour made transparent (none when the mask colour is Empty).</summary>
        Public Sub DrawMasked(ByVal g As Graphics, ByVal img As Image, ByVal dest As Rectangle, ByVal maskColor As Color)
            If img Is Nothing Then Return
            Using attr As New System.Drawing.Imaging.ImageAttributes()
                If Not maskColor.IsEmpty Then attr.SetColorKey(maskColor, maskColor)
                g.DrawImage(img, dest, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, attr)
            End Using
        End Sub

        ''' <summary>The rectangle of a w x h item aligned in the bounds.</summary>
        Public Function Align(ByVal bounds As Rectangle, ByVal w As Integer, ByVal h As Integer, ByVal a As ContentAlignment) As Rectangle
            Dim x As Integer = bounds.X, y As Integer = bounds.Y
            Select Case a
                Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter : x = bounds.X + (bounds.Width - w) \ 2
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight : x = bounds.Right - w
            End Select
            Select Case a
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight : y = bounds.Y + (bounds.Height - h) \ 2
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight : y = bounds.Bottom - h
            End Select
            Return New Rectangle(x, y, w, h)
        End Function

        ''' <summary>Readies a printed page's graphics: on a printer's surface libgdiplus places text in points whatever the page
        ''' unit, so the page is drawn in points scaled to the hundredths of an inch its bounds are in, and text and lines
        ''' land together. A preview's page is left as it is.</summary>
        Public Sub PrintUnits(ByVal sender As Object, ByVal g As Graphics)
            Dim doc = TryCast(sender, System.Drawing.Printing.PrintDocument)
            If doc IsNot Nothing AndAlso doc.PrintController IsNot Nothing AndAlso doc.PrintController.IsPreview Then Return
            g.PageUnit = GraphicsUnit.Point
            g.ScaleTransform(0.72!, 0.72!)
        End Sub

        ''' <summary>A StringFormat for the alignment.</summary>
        Public Function Format(ByVal a As ContentAlignment) As StringFormat
            Dim sf As New StringFormat()
            Dim v As Integer = CInt(a)
            sf.Alignment = If((v And &H111) <> 0, StringAlignment.Near, If((v And &H222) <> 0, StringAlignment.Center, StringAlignment.Far))
            sf.LineAlignment = If(v < &H10, StringAlignment.Near, If(v < &H100, StringAlignment.Center, StringAlignment.Far))
            Return sf
        End Function

    End Module

End Namespace
