' Stand-in for the control suite that the parts import: its label (namespace Dbi.WinControl.Label).
' It keeps what is set and paints it plainly: background (one colour or a two-colour blend), border,
' image with its mask colour, and the text turned by TextAngle with its shadow and outline.

Imports System.Drawing.Drawing2D

Namespace Dbi.WinControl.Label

    Public Enum enumBrushType
        Solid = 0
        Texture = 1
    End Enum

    Public Class dbiLabel
        Inherits System.Windows.Forms.Label

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Changed()
            Invalidate()
        End Sub

        Private _backColorTo As Color = Color.Empty
        Public Property BackColorTo() As Color
            Get
                Return _backColorTo
            End Get
            Set(ByVal value As Color)
                _backColorTo = value : Changed()
            End Set
        End Property

        Private _fillType As Dbi.enumFillType = Dbi.enumFillType.FillSolid
        Public Property FillType() As Dbi.enumFillType
            Get
                Return _fillType
            End Get
            Set(ByVal value As Dbi.enumFillType)
                _fillType = value : Changed()
            End Set
        End Property

        Private _borderType As Dbi.enumBorderType = Dbi.enumBorderType.BorderNone
        Public Shadows Property BorderType() As Dbi.enumBorderType
            Get
                Return _borderType
            End Get
            Set(ByVal value As Dbi.enumBorderType)
                _borderType = value : Changed()
            End Set
        End Property

        Private _borderColor As Color = Color.Black
        Public Property BorderColor() As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value : Changed()
            End Set
        End Property

        Private _shadowText As Boolean
        Public Property ShadowText() As Boolean
            Get
                Return _shadowText
            End Get
            Set(ByVal value As Boolean)
                _shadowText = value : Changed()
            End Set
        End Property

        Private _shadowColor As Color = Color.Gray
        Public Property ShadowColor() As Color
            Get
                Return _shadowColor
            End Get
            Set(ByVal value As Color)
                _shadowColor = value : Changed()
            End Set
        End Property

        Private _outlineColor As Color = Color.Transparent
        Public Property OutlineColor() As Color
            Get
                Return _outlineColor
            End Get
            Set(ByVal value As Color)
                _outlineColor = value : Changed()
            End Set
        End Property

        Private _outlineSize As Integer = 1
        Public Property OutlineSize() As Integer
            Get
                Return _outlineSize
            End Get
            Set(ByVal value As Integer)
                _outlineSize = value : Changed()
            End Set
        End Property

        Private _textBorderColor As Color = Color.Empty
        Public Property TextBorderColor() As Color
            Get
                Return _textBorderColor
            End Get
            Set(ByVal value As Color)
                _textBorderColor = value : Changed()
            End Set
        End Property

        Private _textBorderWidth As Single = 1
        Public Property TextBorderWidth() As Single
            Get
                Return _textBorderWidth
            End Get
            Set(ByVal value As Single)
                _textBorderWidth = value : Changed()
            End Set
        End Property

        Private _wordWrap As Boolean = True
        Public Property WordWrap() As Boolean
            Get
                Return _wordWrap
            End Get
            Set(ByVal value As Boolean)
                _wordWrap = value : Changed()
            End Set
        End Property

        Private _maskColor As Color = Color.Empty
        Public Property MaskColor() As Color
            Get
                Return _maskColor
            End Get
            Set(ByVal value As Color)
                _maskColor = value : Changed()
            End Set
        End Property

        Private _foreColorTo As Color = Color.Empty
        Public Property ForeColorTo() As Color
            Get
                Return _foreColorTo
            End Get
            Set(ByVal value As Color)
                _foreColorTo = value : Changed()
            End Set
        End Property

        Private _foreImage As Image
        Public Property ForeImage() As Image
            Get
                Return _foreImage
            End Get
            Set(ByVal value As Image)
                _foreImage = value : Changed()
            End Set
        End Property

        Private _textBrushType As enumBrushType = enumBrushType.Solid
        Public Property TextBrushType() As enumBrushType
            Get
                Return _textBrushType
            End Get
            Set(ByVal value As enumBrushType)
                _textBrushType = value : Changed()
            End Set
        End Property

        Private _textAngle As Integer
        Public Property TextAngle() As Integer
            Get
                Return _textAngle
            End Get
            Set(ByVal value As Integer)
                _textAngle = value : Changed()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim bounds As Rectangle = ClientRectangle
            FillBack(g, bounds, BackColor, _backColorTo, _fillType.ToString())
            If Image IsNot Nothing Then
                DrawMasked(g, Image, Align(bounds, Image.Width, Image.Height, ImageAlign), _maskColor)
            End If
            DrawText(g, bounds)
            DrawBorder(g, bounds, _borderType.ToString(), _borderColor)
        End Sub

        Private Sub DrawText(ByVal g As Graphics, ByVal bounds As Rectangle)
            If String.IsNullOrEmpty(Text) Then Return
            Using sf As StringFormat = Format(TextAlign)
                If Not _wordWrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
                sf.Trimming = If(AutoEllipsis, StringTrimming.EllipsisCharacter, StringTrimming.None)
                sf.HotkeyPrefix = If(UseMnemonic, Drawing.Text.HotkeyPrefix.Show, Drawing.Text.HotkeyPrefix.None)
                Dim state As GraphicsState = g.Save()
                Dim layout As RectangleF = bounds
                If _textAngle Mod 360 <> 0 Then
                    ' Turn about the centre; the text lies in a square that holds the control's diagonal.
                    g.TranslateTransform(bounds.Width / 2.0F, bounds.Height / 2.0F)
                    g.RotateTransform(-_textAngle)
                    Dim side As Single = CSng(Math.Sqrt(bounds.Width ^ 2 + bounds.Height ^ 2))
                    layout = New RectangleF(-bounds.Width / 2.0F, -bounds.Height / 2.0F, bounds.Width, bounds.Height)
                    If _textAngle Mod 180 <> 0 Then layout = New RectangleF(-side / 2, -side / 2, side, side)
                End If
                If _shadowText AndAlso _shadowColor.A > 0 Then
                    Using b As New SolidBrush(_shadowColor)
                        g.DrawString(Text, Font, b, New RectangleF(layout.X + 2, layout.Y + 2, layout.Width, layout.Height), sf)
                    End Using
                End If
                Using b As Brush = TextBrush(layout)
                    g.DrawString(Text, Font, b, layout, sf)
                End Using
                Dim line As Color = If(_textBorderColor.IsEmpty OrElse _textBorderColor.A = 0, _outlineColor, _textBorderColor)
                If Not line.IsEmpty AndAlso line.A > 0 Then
                    Using path As New GraphicsPath()
                        path.AddString(Text, Font.FontFamily, CInt(Font.Style), g.DpiY * Font.SizeInPoints / 72.0F, layout, sf)
                        Using p As New Pen(line, Math.Max(1.0F, If(line = _textBorderColor, _textBorderWidth, _outlineSize / 10.0F)))
                            g.DrawPath(p, path)
                        End Using
                    End Using
                End If
                g.Restore(state)
            End Using
        End Sub

        Private Function TextBrush(ByVal layout As RectangleF) As Brush
            If _textBrushType = enumBrushType.Texture AndAlso _foreImage IsNot Nothing Then Return New TextureBrush(_foreImage)
            If Not _foreColorTo.IsEmpty AndAlso layout.Width > 0 AndAlso layout.Height > 0 Then Return New LinearGradientBrush(layout, ForeColor, _foreColorTo, LinearGradientMode.Vertical)
            Return New SolidBrush(ForeColor)
        End Function

    End Class

End Namespace
