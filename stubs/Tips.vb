' Stand-in for the control suite that the parts import: its tip component (namespace Dbi.WinControl.Tips).
' A tip is a plain borderless window at the asked place showing the header (image and text), the body
' (image and text, or the image alone) and the footer, over a one- or two-colour fill with a border and
' an optional plain shadow band. Hover tips are given to controls with SetdbiTipsText.

Namespace Dbi.WinControl.Tips

    ''' <summary>
    ''' Shows tips in one borderless, topmost window that is reused until it is disposed and never
    ''' takes focus, with dbiTips sizing, placing and painting it through Measure and Paint. Each
    ''' tip's unset values fall back to the component's own: empty colours, unset nullable fields
    ''' and an AutoPopDelay of -1 all take the component's value. ShowAt picks the owner form from
    ''' the given control, then the last owner, then the hover controls' forms, then the active
    ''' form, then the last visible open form, and hides the tip when that owner closes. A pop timer
    ''' hides the tip after its delay. SetdbiTipsText hooks a control's mouse events once, and after
    ''' InitialDelay the hover timer shows the text below the pointer unless the pointer rests on a
    ''' child control. TipWindow's OnPaint calls back into Paint, which raises UserDrawnBody between
    ''' a saved and a restored graphics state.
    ''' </summary>
    Public Enum enumBorderStyle
        None = 0
        Regular = 1
        BS_Rectangle = 2
    End Enum

    ''' <summary>Presets of the colours and styles (Custom keeps the values as they are).</summary>
    Public Enum enumControlStyle
        Custom = 0
        Classic = 1
        Blue = 2
        Silver = 3
        Dark = 4
    End Enum

    ''' <summary>One tip's content; the values it leaves unset come from the component that shows it.</summary>
    Public Class dbiTipsObject
        Public Sub New()
        End Sub
        Public Sub New(ByVal bodyText As String)
            Me.BodyText = bodyText
        End Sub

        Public Property BodyText As String = ""
        Public Property BodyImage As Image
        Public Property ImageOnly As Boolean
        ''' <summary>Milliseconds until the tip hides itself; 0 keeps it until Hide, -1 uses the component's.</summary>
        Public Property AutoPopDelay As Integer = -1
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property MaskColor As Color = Color.Empty

        Friend _borderStyle As enumBorderStyle?
        Public Property BorderStyle As enumBorderStyle
            Get
                Return _borderStyle.GetValueOrDefault(enumBorderStyle.Regular)
            End Get
            Set(ByVal value As enumBorderStyle)
                _borderStyle = value
            End Set
        End Property

        Friend _fillType As Dbi.enumFillType?
        Public Property FillType As Dbi.enumFillType
            Get
                Return _fillType.GetValueOrDefault(Dbi.enumFillType.Solid)
            End Get
            Set(ByVal value As Dbi.enumFillType)
                _fillType = value
            End Set
        End Property

        Friend _shadowBox As Boolean?
        Public Property ShadowBox As Boolean
            Get
                Return _shadowBox.GetValueOrDefault(False)
            End Get
            Set(ByVal value As Boolean)
                _shadowBox = value
            End Set
        End Property
    End Class

    Public Class UserDrawnBodyEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As System.Drawing.Graphics, ByVal rect As Rectangle, ByVal tip As dbiTipsObject)
            Me.Graphics = g : Me.Rect = rect : Me.ToolTips = tip
        End Sub
        Public ReadOnly Property Graphics As System.Drawing.Graphics
        Public ReadOnly Property Rect As Rectangle
        Public ReadOnly Property ToolTips As dbiTipsObject
        ''' <summary>True (default) lets the component paint the body after the handler.</summary>
        Public Property PaintBody As Boolean = True
    End Class

    ''' <summary>The tip component: shows dbiTipsObjects on demand and hover tips on the controls given text.</summary>
    Public Class dbiTips
        Inherits System.ComponentModel.Component

        Public Event UserDrawnBody(ByVal sender As Object, ByVal e As UserDrawnBodyEventArgs)

        Private Const Pad As Integer = 6
        Private Const ShadowSize As Integer = 4

        Public Property AutoPopDelay As Integer = 5000
        Public Property InitialDelay As Integer = 500
        Public Property BackColor As Color = Color.White
        Public Property BackColorTo As Color = Color.White
        Public Property FillType As Dbi.enumFillType = Dbi.enumFillType.Solid
        Public Property BorderStyle As enumBorderStyle = enumBorderStyle.Regular
        Public Property BorderColor As Color = Color.Gray
        Public Property ShadowBox As Boolean
        Public Property MaskColor As Color = Color.Empty
        Public Property ImageList As ImageList
        Public Property ImageInText As Boolean

        Public Property HeaderVisible As Boolean = True
        Public Property HeaderText As String = ""
        Public Property HeaderFont As Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        Public Property HeaderForeColor As Color = Color.Black
        Public Property HeaderImage As Image

        Public Property BodyFont As Font = New Font("Segoe UI", 9.0F)
        Public Property BodyForeColor As Color = Color.Black

        Public Property FooterVisible As Boolean = True
        Public Property FooterText As String = ""
        Public Property FooterFont As Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        Public Property FooterForeColor As Color = Color.Black
        Public Property FooterImage As Image
        Public Property FooterLineColor As Color = Color.Silver

        Private _controlStyle As enumControlStyle = enumControlStyle.Custom
        ''' <summary>Setting a style presets the fill, border, shadow and text colours.</summary>
        Public Property ControlStyle As enumControlStyle
            Get
                Return _controlStyle
            End Get
            Set(ByVal value As enumControlStyle)
                _controlStyle = value
                Select Case value
                    Case enumControlStyle.Classic
                        Preset(Color.FromArgb(255, 255, 225), Color.FromArgb(255, 255, 225), Dbi.enumFillType.Solid, enumBorderStyle.BS_Rectangle, Color.Black, False, Color.Black, Color.Black, Color.Black)
                    Case enumControlStyle.Blue
                        Preset(Color.White, Color.FromArgb(204, 217, 234), Dbi.enumFillType.Vertical, enumBorderStyle.Regular, Color.FromArgb(118, 119, 121), True, Color.Black, Color.FromArgb(93, 93, 93), Color.FromArgb(51, 102, 153))
                    Case enumControlStyle.Silver
                        Preset(Color.White, Color.FromArgb(221, 224, 229), Dbi.enumFillType.Vertical, enumBorderStyle.Regular, Color.DimGray, True, Color.Black, Color.DimGray, Color.DimGray)
                    Case enumControlStyle.Dark
                        Preset(Color.FromArgb(72, 72, 72), Color.FromArgb(24, 24, 24), Dbi.enumFillType.Vertical, enumBorderStyle.Regular, Color.Black, True, Color.White, Color.Gold, Color.LightGray)
                End Select
            End Set
        End Property

        Private Sub Preset(ByVal back As Color, ByVal backTo As Color, ByVal fill As Dbi.enumFillType, ByVal border As enumBorderStyle, ByVal borderCol As Color,
                           ByVal shadow As Boolean, ByVal bodyFore As Color, ByVal headerFore As Color, ByVal footerFore As Color)
            BackColor = back : BackColorTo = backTo : FillType = fill : BorderStyle = border : BorderColor = borderCol
            ShadowBox = shadow : BodyForeColor = bodyFore : HeaderForeColor = headerFore : FooterForeColor = footerFore
        End Sub

        ' ---- showing and hiding ----

        Private _window As TipWindow
        Private ReadOnly _popTimer As New Timer()
        Private _ownerForm As Form

        Public Sub New()
            AddHandler _popTimer.Tick, Sub(s, e) Hide()
            AddHandler _hoverTimer.Tick, AddressOf HoverTimer_Tick
        End Sub

        ''' <summary>Shows the tip below the mouse pointer.</summary>
        Public Sub Show(ByVal tip As dbiTipsObject)
            Dim p As Point = Cursor.Position
            ShowAt(tip, New Point(p.X, p.Y + 20), Nothing, True)
        End Sub

        ''' <summary>Shows the tip at the screen point.</summary>
        Public Sub Show(ByVal tip As dbiTipsObject, ByVal x As Integer, ByVal y As Integer)
            ShowAt(tip, New Point(x, y), Nothing, False)
        End Sub

        ''' <summary>Shows the tip at the screen point for the control.</summary>
        Public Sub Show(ByVal tip As dbiTipsObject, ByVal x As Integer, ByVal y As Integer, ByVal control As Control)
            ShowAt(tip, New Point(x, y), control, False)
        End Sub

        ''' <summary>Shows the tip inside the control, at the pointer's height (kept within the control).</summary>
        Public Sub Show(ByVal tip As dbiTipsObject, ByVal control As Control)
            Dim r As Rectangle = control.RectangleToScreen(control.ClientRectangle)
            Dim y As Integer = Math.Max(r.Top, Math.Min(Cursor.Position.Y + 12, r.Bottom - 20))
            ShowAt(tip, New Point(r.Left + 12, y), control, False)
        End Sub

        ''' <summary>Hides the tip that is showing, if any.</summary>
        Public Sub Hide()
            _popTimer.Stop()
            If _window IsNot Nothing AndAlso Not _window.IsDisposed Then _window.Hide()
        End Sub

        ''' <summary>Shows the tip at the screen point; a tip placed at the pointer (clamp) is kept on the screen.</summary>
        Private Sub ShowAt(ByVal tip As dbiTipsObject, ByVal location As Point, ByVal control As Control, ByVal clamp As Boolean)
            If tip Is Nothing Then Return
            _popTimer.Stop()
            If _ownerForm IsNot Nothing AndAlso _ownerForm.IsDisposed Then _ownerForm = Nothing
            Dim owner As Form = If(control IsNot Nothing, control.FindForm(), Nothing)
            If owner Is Nothing Then owner = _ownerForm
            If owner Is Nothing Then owner = _texts.Keys.Select(Function(c) c.FindForm()).FirstOrDefault(Function(x) x IsNot Nothing)
            If owner Is Nothing Then owner = Form.ActiveForm
            If owner Is Nothing Then owner = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso TypeOf x IsNot TipWindow)
            If _window Is Nothing OrElse _window.IsDisposed Then _window = New TipWindow(Me)
            If owner IsNot Nothing AndAlso owner.IsDisposed Then owner = Nothing
            If owner IsNot Nothing AndAlso _window.Owner IsNot owner Then
                _ownerForm = owner
                _window.Owner = owner
                AddHandler owner.FormClosed, Sub(s, e) Hide()
            End If
            _window.Tip = tip
            _window.Tag = tip
            Dim isImage As Boolean = tip.ImageOnly AndAlso tip.BodyImage IsNot Nothing
            Dim mask As Color = If(tip.MaskColor.IsEmpty, MaskColor, tip.MaskColor)
            Dim back As Color = If(tip.BackColor.IsEmpty, BackColor, tip.BackColor)
            ' A tip with a mask colour (image only) or a see-through background shows the form behind it where the windowing allows.
            ' A see-through background takes the owner form's colour, where the windowing cannot make it transparent.
            Dim formBack As Color = If(owner IsNot Nothing, owner.BackColor, SystemColors.Control)
            Dim key As Color = If(isImage AndAlso Not mask.IsEmpty, mask, If(Not isImage AndAlso back.A = 0, formBack, Color.Empty))
            _window.BackColor = If(key.IsEmpty, Color.White, key)
            _window.TransparencyKey = key
            Dim size As Size
            Using g As Graphics = _window.CreateGraphics()
                size = Measure(g, tip)
            End Using
            If clamp Then
                Dim area As Rectangle = Screen.FromPoint(location).Bounds
                location = New Point(Math.Max(area.Left, Math.Min(location.X, area.Right - size.Width)), Math.Max(area.Top, Math.Min(location.Y, area.Bottom - size.Height)))
            End If
            _window.Bounds = New Rectangle(location, size)
            If Not _window.Visible Then _window.Show()
            _window.Invalidate()
            _window.Update()
            Dim delay As Integer = If(tip.AutoPopDelay < 0, AutoPopDelay, tip.AutoPopDelay)
            If delay > 0 Then
                _popTimer.Interval = delay
                _popTimer.Start()
            End If
        End Sub

        ' ---- layout and painting ----

        ''' <summary>Text wraps at 360 pixels, except where a UserDrawnBody handler paints the body: it gets the text's own lines.</summary>
        Private Function TextSize(ByVal g As Graphics, ByVal text As String, ByVal font As Font) As Size
            If String.IsNullOrEmpty(text) Then Return Size.Empty
            If UserDrawnBodyEvent IsNot Nothing Then Return Size.Ceiling(g.MeasureString(text, font))
            Return Size.Ceiling(g.MeasureString(text, font, 360))
        End Function

        Private Function ShowsHeader() As Boolean
            Return HeaderVisible AndAlso (Not String.IsNullOrEmpty(HeaderText) OrElse HeaderImage IsNot Nothing)
        End Function

        Private Function ShowsFooter() As Boolean
            Return FooterVisible AndAlso (Not String.IsNullOrEmpty(FooterText) OrElse FooterImage IsNot Nothing)
        End Function

        Private Function LineSize(ByVal g As Graphics, ByVal img As Image, ByVal text As String, ByVal font As Font, ByVal gap As Integer) As Size
            Dim t As Size = TextSize(g, text, font)
            Dim w As Integer = t.Width, h As Integer = t.Height
            If img IsNot Nothing Then
                w += img.Width + If(t.Width > 0, gap, 0)
                h = Math.Max(h, img.Height)
            End If
            Return New Size(w, h)
        End Function

        Private Function Shadowed(ByVal tip As dbiTipsObject) As Boolean
            Return If(tip._shadowBox, ShadowBox) AndAlso Not tip.ImageOnly
        End Function

        Friend Function Measure(ByVal g As Graphics, ByVal tip As dbiTipsObject) As Size
            If tip.ImageOnly AndAlso tip.BodyImage IsNot Nothing Then Return tip.BodyImage.Size
            Dim w As Integer = 0, h As Integer = Pad
            If ShowsHeader() Then
                Dim s As Size = LineSize(g, HeaderImage, HeaderText, HeaderFont, 4)
                w = Math.Max(w, s.Width) : h += s.Height + Pad
            End If
            Dim b As Size = LineSize(g, tip.BodyImage, tip.BodyText, BodyFont, Pad)
            w = Math.Max(w, b.Width) : h += b.Height + Pad
            If ShowsFooter() Then
                Dim s As Size = LineSize(g, FooterImage, FooterText, FooterFont, 4)
                w = Math.Max(w, s.Width) : h += s.Height + Pad + 1
            End If
            Dim extra As Integer = If(Shadowed(tip), ShadowSize, 0)
            Return New Size(Math.Max(w, 24) + 2 * Pad + extra, h + extra)
        End Function

        Private Sub DrawLine(ByVal g As Graphics, ByVal x As Integer, ByVal y As Integer, ByVal img As Image, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal gap As Integer, ByVal mask As Color)
            Dim t As Size = TextSize(g, text, font)
            Dim h As Integer = Math.Max(t.Height, If(img Is Nothing, 0, img.Height))
            If img IsNot Nothing Then
                Dim r As New Rectangle(x, y + (h - img.Height) \ 2, img.Width, img.Height)
                Dbi.StandInPaint.DrawMasked(g, img, r, mask)
                x += img.Width + gap
            End If
            If t.Width > 0 AndAlso color.A > 0 Then
                Using br As New SolidBrush(color)
                    g.DrawString(text, font, br, New RectangleF(x, y + (h - t.Height) \ 2, t.Width + 1, t.Height + 1))
                End Using
            End If
        End Sub

        Friend Sub Paint(ByVal g As Graphics, ByVal client As Rectangle, ByVal tip As dbiTipsObject)
            If tip.ImageOnly AndAlso tip.BodyImage IsNot Nothing Then
                Dbi.StandInPaint.DrawMasked(g, tip.BodyImage, New Rectangle(Point.Empty, tip.BodyImage.Size), Color.Empty)
                Return
            End If
            Dim shadow As Boolean = Shadowed(tip)
            Dim box As New Rectangle(0, 0, client.Width - If(shadow, ShadowSize, 0), client.Height - If(shadow, ShadowSize, 0))
            If shadow Then
                Using br As New SolidBrush(Color.FromArgb(128, 128, 128))
                    g.FillRectangle(br, ShadowSize, box.Bottom, box.Width, ShadowSize)
                    g.FillRectangle(br, box.Right, ShadowSize, ShadowSize, box.Height)
                End Using
            End If
            Dim back As Color = If(tip.BackColor.IsEmpty, BackColor, tip.BackColor)
            Dim backTo As Color = If(tip.BackColor.IsEmpty, BackColorTo, tip.BackColor)
            Dim fill As Dbi.enumFillType = If(tip._fillType, FillType)
            Dbi.StandInPaint.FillBack(g, box, back, backTo, fill.ToString())
            Dim mask As Color = If(tip.MaskColor.IsEmpty, MaskColor, tip.MaskColor)

            Dim y As Integer = Pad
            If ShowsHeader() Then
                DrawLine(g, Pad, y, HeaderImage, HeaderText, HeaderFont, HeaderForeColor, 4, mask)
                y += LineSize(g, HeaderImage, HeaderText, HeaderFont, 4).Height + Pad
            End If
            Dim bodySize As Size = LineSize(g, tip.BodyImage, tip.BodyText, BodyFont, Pad)
            Dim bodyRect As New Rectangle(Pad, y, box.Width - 2 * Pad, bodySize.Height)
            Dim e As New UserDrawnBodyEventArgs(g, bodyRect, tip)
            Dim state As Drawing2D.GraphicsState = g.Save()
            RaiseEvent UserDrawnBody(Me, e)
            g.Restore(state)
            If e.PaintBody Then DrawLine(g, Pad, y, tip.BodyImage, tip.BodyText, BodyFont, BodyForeColor, Pad, mask)
            y += bodySize.Height + Pad
            If ShowsFooter() Then
                Using p As New Pen(If(FooterLineColor.IsEmpty, Color.Silver, FooterLineColor))
                    If p.Color.A > 0 Then g.DrawLine(p, Pad, y - Pad \ 2, box.Width - Pad, y - Pad \ 2)
                End Using
                DrawLine(g, Pad, y + 1, FooterImage, FooterText, FooterFont, FooterForeColor, 4, mask)
            End If
            Dim style As enumBorderStyle = If(tip._borderStyle, BorderStyle)
            Dim borderCol As Color = If(tip.BorderColor.IsEmpty, BorderColor, tip.BorderColor)
            If style <> enumBorderStyle.None Then Dbi.StandInPaint.DrawBorder(g, box, "line", borderCol)
        End Sub

        ' ---- hover tips ----

        Private ReadOnly _texts As New Dictionary(Of Control, String)
        Private ReadOnly _hoverTimer As New Timer()
        Private _hoverControl As Control
        Private _hoverShown As Boolean

        ''' <summary>Gives the control a hover tip with this body text (an empty text removes it).</summary>
        Public Sub SetdbiTipsText(ByVal control As Control, ByVal text As String)
            If control Is Nothing Then Return
            If Not _texts.ContainsKey(control) Then
                AddHandler control.MouseEnter, AddressOf Hover_Enter
                AddHandler control.MouseLeave, AddressOf Hover_Leave
                AddHandler control.MouseDown, AddressOf Hover_Leave
            End If
            _texts(control) = If(text, "")
        End Sub

        Private Sub Hover_Enter(ByVal sender As Object, ByVal e As EventArgs)
            Dim c As Control = CType(sender, Control)
            If String.IsNullOrEmpty(_texts(c)) Then Return
            _hoverControl = c
            _hoverTimer.Stop()
            _hoverTimer.Interval = Math.Max(1, InitialDelay)
            _hoverTimer.Start()
        End Sub

        Private Sub Hover_Leave(ByVal sender As Object, ByVal e As EventArgs)
            _hoverTimer.Stop()
            If _hoverShown AndAlso sender Is _hoverControl Then Hide()
            _hoverShown = False
        End Sub

        Private Sub HoverTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
            _hoverTimer.Stop()
            Dim c As Control = _hoverControl
            If c Is Nothing OrElse c.IsDisposed OrElse Not c.Visible Then Return
            ' A container's tip is not shown while the pointer rests on one of its child controls.
            If c.GetChildAtPoint(c.PointToClient(Cursor.Position)) IsNot Nothing Then Return
            ShowAt(New dbiTipsObject(_texts(c)), New Point(Cursor.Position.X, Cursor.Position.Y + 20), c, True)
            _hoverShown = True
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                _hoverTimer.Dispose() : _popTimer.Dispose()
                If _window IsNot Nothing Then _window.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The borderless window a tip is shown in.</summary>
    Friend Class TipWindow
        Inherits Form

        Private ReadOnly _owner As dbiTips
        Friend Tip As dbiTipsObject

        Public Sub New(ByVal owner As dbiTips)
            _owner = owner
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            TopMost = True
            DoubleBuffered = True
            Text = "dbiTips"
        End Sub

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>A click on the tip puts it away, as the pointer moves on to what it covered.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _owner.Hide()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Tip IsNot Nothing Then _owner.Paint(e.Graphics, ClientRectangle, Tip)
        End Sub
    End Class

End Namespace
