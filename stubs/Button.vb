' Stand-in for the control suite that the parts import: its button (namespace Dbi.WinControl.Button).
' A clickable button that keeps what is set and paints it plainly: background (one colour or a blend of
' BackColorFrom and BackColorTo), the border of its state (normal, over, down), the picture of its state
' (Picture, PictureOver, PictureDown, PictureDisable) with MaskColor made transparent, the text, and an
' arrow. Toggle keeps it down between clicks. Sound file names are kept; nothing is played.

Namespace Dbi.WinControl.Button

    ''' <summary>Values are the positions of the display-style list.</summary>
    Public Enum enumFlatStyle
        Standard = 0
        Modern = 1
    End Enum

    Public Class dbiButton
        Inherits System.Windows.Forms.Button

        Private _over, _pressed, _down, _ignoreClick As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub SetP(Of T)(ByRef field As T, ByVal value As T)
            field = value
            Invalidate()
        End Sub

#Region "Properties"
        Private _arrowDirection As Dbi.enumArrowDirection = Dbi.enumArrowDirection.dbiRight
        Private _arrowType As Dbi.enumArrowType = Dbi.enumArrowType.dbiNone
        Private _arrowOffset As Point
        Private _fill As Dbi.enumFillType = Dbi.enumFillType.dbiSolid
        Private _flatStyle As enumFlatStyle = enumFlatStyle.Standard
        Private _borderType As Dbi.enumBorderType = Dbi.enumBorderType.dbiRaised
        Private _borderOver As Dbi.enumBorderType = Dbi.enumBorderType.dbiRaised
        Private _borderDown As Dbi.enumBorderType = Dbi.enumBorderType.dbiLowered
        Private _backFrom, _backTo, _backOver, _backDown As Color
        Private _borderColor As Color = Color.Black
        Private _borderColorOver, _borderColorDown, _disableBack, _disableBorder As Color
        Private _focusBack, _focusBorder, _focusFore, _foreOver, _maskColor As Color
        Private _focusColor As Color = Color.Black
        Private _fontOver As Font
        Private _toggle, _drawFocus, _picOnly, _activeOnMask As Boolean
        Private _textAntiAlias As Boolean = True
        Private _picture, _pictureOver, _pictureDown, _pictureDisable, _pictureMask As Image
        Private _picPosition As ContentAlignment = ContentAlignment.MiddleCenter
        Private _picOffset, _picDownOffset As Point
        Private _soundClick As String = ""
        Private _soundOver As String = ""

        Public Property ArrowDirection() As Dbi.enumArrowDirection
            Get
                Return _arrowDirection
            End Get
            Set(ByVal v As Dbi.enumArrowDirection)
                SetP(_arrowDirection, v)
            End Set
        End Property
        ''' <summary>dbiNone draws no arrow.</summary>
        Public Property ArrowType() As Dbi.enumArrowType
            Get
                Return _arrowType
            End Get
            Set(ByVal v As Dbi.enumArrowType)
                SetP(_arrowType, v)
            End Set
        End Property
        ''' <summary>The arrow's place measured from the button's centre.</summary>
        Public Property ArrowOffset() As Point
            Get
                Return _arrowOffset
            End Get
            Set(ByVal v As Point)
                SetP(_arrowOffset, v)
            End Set
        End Property
        ''' <summary>Solid uses BackColor; the others blend BackColorFrom into BackColorTo.</summary>
        Public Property BackFillType() As Dbi.enumFillType
            Get
                Return _fill
            End Get
            Set(ByVal v As Dbi.enumFillType)
                SetP(_fill, v)
            End Set
        End Property
        ''' <summary>Modern draws a round-edged border whatever the border types say.</summary>
        Public Shadows Property FlatStyle() As enumFlatStyle
            Get
                Return _flatStyle
            End Get
            Set(ByVal v As enumFlatStyle)
                SetP(_flatStyle, v)
            End Set
        End Property
        Public Property BorderType() As Dbi.enumBorderType
            Get
                Return _borderType
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                SetP(_borderType, v)
            End Set
        End Property
        Public Property BorderOver() As Dbi.enumBorderType
            Get
                Return _borderOver
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                SetP(_borderOver, v)
            End Set
        End Property
        Public Property BorderDown() As Dbi.enumBorderType
            Get
                Return _borderDown
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                SetP(_borderDown, v)
            End Set
        End Property
        Public Property BackColorFrom() As Color
            Get
                Return _backFrom
            End Get
            Set(ByVal v As Color)
                SetP(_backFrom, v)
            End Set
        End Property
        Public Property BackColorTo() As Color
            Get
                Return _backTo
            End Get
            Set(ByVal v As Color)
                SetP(_backTo, v)
            End Set
        End Property
        ''' <summary>The starting colour while the mouse is over the button.</summary>
        Public Property BackColorOver() As Color
            Get
                Return _backOver
            End Get
            Set(ByVal v As Color)
                SetP(_backOver, v)
            End Set
        End Property
        ''' <summary>The starting colour while the button is down.</summary>
        Public Property BackColorDown() As Color
            Get
                Return _backDown
            End Get
            Set(ByVal v As Color)
                SetP(_backDown, v)
            End Set
        End Property
        Public Property BorderColor() As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal v As Color)
                SetP(_borderColor, v)
            End Set
        End Property
        Public Property BorderColorOver() As Color
            Get
                Return _borderColorOver
            End Get
            Set(ByVal v As Color)
                SetP(_borderColorOver, v)
            End Set
        End Property
        Public Property BorderColorDown() As Color
            Get
                Return _borderColorDown
            End Get
            Set(ByVal v As Color)
                SetP(_borderColorDown, v)
            End Set
        End Property
        Public Property DisableBackColor() As Color
            Get
                Return _disableBack
            End Get
            Set(ByVal v As Color)
                SetP(_disableBack, v)
            End Set
        End Property
        Public Property DisableBorderColor() As Color
            Get
                Return _disableBorder
            End Get
            Set(ByVal v As Color)
                SetP(_disableBorder, v)
            End Set
        End Property
        Public Property FocusBackColor() As Color
            Get
                Return _focusBack
            End Get
            Set(ByVal v As Color)
                SetP(_focusBack, v)
            End Set
        End Property
        Public Property FocusBorderColor() As Color
            Get
                Return _focusBorder
            End Get
            Set(ByVal v As Color)
                SetP(_focusBorder, v)
            End Set
        End Property
        Public Property FocusForeColor() As Color
            Get
                Return _focusFore
            End Get
            Set(ByVal v As Color)
                SetP(_focusFore, v)
            End Set
        End Property
        ''' <summary>The colour of the focus rectangle drawn while DrawFocus is on.</summary>
        Public Property FocusColor() As Color
            Get
                Return _focusColor
            End Get
            Set(ByVal v As Color)
                SetP(_focusColor, v)
            End Set
        End Property
        Public Property DrawFocus() As Boolean
            Get
                Return _drawFocus
            End Get
            Set(ByVal v As Boolean)
                SetP(_drawFocus, v)
            End Set
        End Property
        Public Property ForeColorOver() As Color
            Get
                Return _foreOver
            End Get
            Set(ByVal v As Color)
                SetP(_foreOver, v)
            End Set
        End Property
        Public Property FontOver() As Font
            Get
                Return _fontOver
            End Get
            Set(ByVal v As Font)
                SetP(_fontOver, v)
            End Set
        End Property
        ''' <summary>The colour of the pictures drawn transparent, and of PictureMask outside the shape.</summary>
        Public Property MaskColor() As Color
            Get
                Return _maskColor
            End Get
            Set(ByVal v As Color)
                SetP(_maskColor, v)
            End Set
        End Property
        ''' <summary>Each click leaves the button down or lets it up again.</summary>
        Public Property Toggle() As Boolean
            Get
                Return _toggle
            End Get
            Set(ByVal v As Boolean)
                If Not v Then _down = False
                SetP(_toggle, v)
            End Set
        End Property
        ''' <summary>Only the picture is drawn: no background, border or text.</summary>
        Public Property PicOnly() As Boolean
            Get
                Return _picOnly
            End Get
            Set(ByVal v As Boolean)
                SetP(_picOnly, v)
            End Set
        End Property
        ''' <summary>Only the part of the button inside the mask (PictureMask, else Picture) answers the mouse.</summary>
        Public Property ActiveOnMask() As Boolean
            Get
                Return _activeOnMask
            End Get
            Set(ByVal v As Boolean)
                SetP(_activeOnMask, v)
            End Set
        End Property
        Public Property TextAntiAlias() As Boolean
            Get
                Return _textAntiAlias
            End Get
            Set(ByVal v As Boolean)
                SetP(_textAntiAlias, v)
            End Set
        End Property
        Public Property Picture() As Image
            Get
                Return _picture
            End Get
            Set(ByVal v As Image)
                SetP(_picture, v)
            End Set
        End Property
        Public Property PictureOver() As Image
            Get
                Return _pictureOver
            End Get
            Set(ByVal v As Image)
                SetP(_pictureOver, v)
            End Set
        End Property
        Public Property PictureDown() As Image
            Get
                Return _pictureDown
            End Get
            Set(ByVal v As Image)
                SetP(_pictureDown, v)
            End Set
        End Property
        Public Property PictureDisable() As Image
            Get
                Return _pictureDisable
            End Get
            Set(ByVal v As Image)
                SetP(_pictureDisable, v)
            End Set
        End Property
        ''' <summary>The button's shape: its pixels in MaskColor lie outside the button.</summary>
        Public Property PictureMask() As Image
            Get
                Return _pictureMask
            End Get
            Set(ByVal v As Image)
                SetP(_pictureMask, v)
            End Set
        End Property
        Public Property PicPosition() As ContentAlignment
            Get
                Return _picPosition
            End Get
            Set(ByVal v As ContentAlignment)
                SetP(_picPosition, v)
            End Set
        End Property
        Public Property PicOffset() As Point
            Get
                Return _picOffset
            End Get
            Set(ByVal v As Point)
                SetP(_picOffset, v)
            End Set
        End Property
        Public Property PicDownOffset() As Point
            Get
                Return _picDownOffset
            End Get
            Set(ByVal v As Point)
                SetP(_picDownOffset, v)
            End Set
        End Property
        ''' <summary>The sound file for a click (kept, not played).</summary>
        Public Property SoundClick() As String
            Get
                Return _soundClick
            End Get
            Set(ByVal v As String)
                _soundClick = v
            End Set
        End Property
        ''' <summary>The sound file for the mouse entering (kept, not played).</summary>
        Public Property SoundOver() As String
            Get
                Return _soundOver
            End Get
            Set(ByVal v As String)
                _soundOver = v
            End Set
        End Property
#End Region

#Region "Mouse"
        ''' <summary>False where ActiveOnMask leaves the point outside the button's shape.</summary>
        Private Function Active(ByVal pt As Point) As Boolean
            If Not _activeOnMask Then Return True
            Dim mask As Bitmap = TryCast(If(_pictureMask, _picture), Bitmap)
            If mask Is Nothing OrElse Width <= 0 OrElse Height <= 0 Then Return True
            Dim r As Rectangle = PictureRect(mask)
            If Not r.Contains(pt) Then Return _pictureMask Is Nothing AndAlso Not _picOnly
            Dim px As Color = mask.GetPixel(Math.Min(mask.Width - 1, (pt.X - r.X) * mask.Width \ Math.Max(1, r.Width)), Math.Min(mask.Height - 1, (pt.Y - r.Y) * mask.Height \ Math.Max(1, r.Height)))
            Return px.A > 0 AndAlso px.ToArgb() <> _maskColor.ToArgb()
        End Function

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            _over = True : Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            _over = False : _pressed = False : Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            Dim over As Boolean = Active(e.Location)
            If over <> _over Then _over = over : Invalidate()
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            _ignoreClick = Not Active(e.Location)
            If Not _ignoreClick AndAlso e.Button = MouseButtons.Left Then _pressed = True : Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            _pressed = False : Invalidate()
            MyBase.OnMouseUp(e)
            _ignoreClick = False
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If _ignoreClick Then Return
            If _toggle Then _down = Not _down : Invalidate()
            MyBase.OnClick(e)
        End Sub
#End Region

#Region "Painting"
        Private Shared Function Pick(ByVal ParamArray colors() As Color) As Color
            For Each c As Color In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        ''' <summary>The fill of each list position of BackFillType, as the painting helper names it.</summary>
        Private Shared ReadOnly FillNames() As String = {"solid", "horizontal", "vertical", "diagonal", "reversediagonal", "horizontal", "vertical", "diagonal", "vertical", "horizontal", "horizontal", "horizontal", "vertical"}

        Private Function PictureRect(ByVal img As Image) As Rectangle
            Dim r As Rectangle = Dbi.StandInPaint.Align(ClientRectangle, Math.Min(img.Width, Width), Math.Min(img.Height, Height), _picPosition)
            r.Offset(If(IsDown, _picDownOffset, _picOffset))
            Return r
        End Function

        Private ReadOnly Property IsDown() As Boolean
            Get
                Return _pressed OrElse _down
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            Dim pic As Image = _picture
            If Not Enabled AndAlso _pictureDisable IsNot Nothing Then
                pic = _pictureDisable
            ElseIf IsDown AndAlso _pictureDown IsNot Nothing Then
                pic = _pictureDown
            ElseIf _over AndAlso _pictureOver IsNot Nothing Then
                pic = _pictureOver
            End If
            Dim shaped As Boolean = _picOnly OrElse _pictureMask IsNot Nothing
            If Not shaped Then
                Dim idx As Integer = CInt(_fill)
                Dim fillName As String = If(idx >= 0 AndAlso idx < FillNames.Length, FillNames(idx), "solid")
                Dim from As Color = Pick(If(IsDown, _backDown, Color.Empty), If(_over, _backOver, Color.Empty))
                If Not Enabled AndAlso Not _disableBack.IsEmpty Then
                    Dbi.StandInPaint.FillBack(g, r, _disableBack, Color.Empty, "solid")
                ElseIf fillName = "solid" Then
                    Dbi.StandInPaint.FillBack(g, r, If(from.IsEmpty OrElse from.A = 0, BackColor, from), Color.Empty, "solid")
                Else
                    Dbi.StandInPaint.FillBack(g, r, If(from.IsEmpty OrElse from.A = 0, _backFrom, from), _backTo, fillName)
                End If
                Dim border As Dbi.enumBorderType = If(IsDown, _borderDown, If(_over, _borderOver, _borderType))
                Dim line As Color = Pick(If(Not Enabled, _disableBorder, Color.Empty), If(IsDown, _borderColorDown, Color.Empty), If(_over, _borderColorOver, Color.Empty), _borderColor)
                Dbi.StandInPaint.DrawBorder(g, r, If(_flatStyle = enumFlatStyle.Modern, "roundedge", border.ToString()), line)
            End If
            If pic IsNot Nothing Then Dbi.StandInPaint.DrawMasked(g, pic, PictureRect(pic), _maskColor)
            If Not _picOnly Then
                Dim fore As Color = If(Not Enabled, SystemColors.GrayText, Pick(If(_over, _foreOver, Color.Empty), If(Focused AndAlso _drawFocus, _focusFore, Color.Empty), ForeColor))
                Dim textRect As Rectangle = Rectangle.Inflate(r, -4, -3)
                If IsDown Then textRect.Offset(1, 1)
                Using b As New SolidBrush(fore), sf As StringFormat = Dbi.StandInPaint.Format(TextAlign)
                    g.TextRenderingHint = If(_textAntiAlias, Drawing.Text.TextRenderingHint.AntiAlias, Drawing.Text.TextRenderingHint.SystemDefault)
                    g.DrawString(Text, If(_over AndAlso _fontOver IsNot Nothing, _fontOver, Font), b, textRect, sf)
                End Using
                PaintArrow(g, fore)
            End If
            If _drawFocus AndAlso Focused Then
                Using p As New Pen(_focusColor)
                    p.DashStyle = Drawing.Drawing2D.DashStyle.Dot
                    g.DrawRectangle(p, 3, 3, Width - 7, Height - 7)
                End Using
            End If
        End Sub

        ''' <summary>A small arrow at the centre plus ArrowOffset: filled (solid) or drawn as lines.</summary>
        Private Sub PaintArrow(ByVal g As Graphics, ByVal c As Color)
            If _arrowType = Dbi.enumArrowType.dbiNone Then Return
            Dim cx As Integer = Width \ 2 + _arrowOffset.X, cy As Integer = Height \ 2 + _arrowOffset.Y
            Dim s As Integer = 6
            Dim pts() As Point
            Select Case _arrowDirection
                Case Dbi.enumArrowDirection.dbiUp : pts = {New Point(cx - s, cy + s \ 2), New Point(cx, cy - s \ 2), New Point(cx + s, cy + s \ 2)}
                Case Dbi.enumArrowDirection.dbiDown : pts = {New Point(cx - s, cy - s \ 2), New Point(cx, cy + s \ 2), New Point(cx + s, cy - s \ 2)}
                Case Dbi.enumArrowDirection.dbiLeft : pts = {New Point(cx + s \ 2, cy - s), New Point(cx - s \ 2, cy), New Point(cx + s \ 2, cy + s)}
                Case Else : pts = {New Point(cx - s \ 2, cy - s), New Point(cx + s \ 2, cy), New Point(cx - s \ 2, cy + s)}
            End Select
            If _arrowType = Dbi.enumArrowType.dbiSolidArrow Then
                Using b As New SolidBrush(c)
                    g.FillPolygon(b, pts)
                End Using
            Else
                Using p As New Pen(c, If(_arrowType = Dbi.enumArrowType.dbiLineTypeTwo, 3, 1))
                    g.DrawLines(p, pts)
                End Using
            End If
        End Sub
#End Region

    End Class

End Namespace
