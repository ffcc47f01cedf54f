' Stand-in for the control suite that the parts import: its gauge (namespace Dbi.WinControl.Gauge).
' A gauge keeps what is set and paints it plainly: background and images, then its own gauge, then each
' added gauge object in the order added. A gauge draws its ring, ticks, value text, needle and pin.
' Angles are degrees, 0 at three o'clock and counter-clockwise; a value runs from AngleStart to AngleEnd
' counter-clockwise (equal angles make a full circle). Values are kept as set, also outside the range.

Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace Dbi.WinControl.Gauge

    Public Enum enumGaugeType
        GaugeMeter = 0
    End Enum

    Public Enum enumNeedleType
        line = 0
        LineTrim = 1
        arrow1 = 2
        arrow2 = 3
        arrow3 = 4
        radial = 5
        marker = 6
        Tapper = 7
        TapperTransparent = 8
        eNDStd1 = 9
        eNDStd5 = 10
        ndlIndstrMetric_Lg = 11
    End Enum

    Public Enum enumPinPosition
        OFF = 0
        [ON] = 1
        ePC = 2
        Center = 3
        InCenter = 4
        InBorder = 5
    End Enum

    Public Enum enumBrushType
        BrushTypeLinearGradient = 0
        BrushTypeRadialGradient = 1
        eBrushRadialCenter = 2
    End Enum

    ''' <summary>Raised as a gauge's value text is drawn: the handler may change its text and colour.</summary>
    Public Class UserDrawnTextEventArgs
        Inherits EventArgs
        Public Sub New(ByVal gauge As dbiGaugeObject, ByVal value As Integer, ByVal text As String, ByVal foreColor As Color)
            Me.Gauge = gauge : Me.Value = value : Me.Text = text : Me.ForeColor = foreColor
        End Sub
        Public ReadOnly Property Gauge As dbiGaugeObject
        Public ReadOnly Property Value As Integer
        Public Property Text As String
        Public Property ForeColor As Color
    End Class

    ''' <summary>The gauges added to a dbiGauge, painted in the order added.</summary>
    Public Class GaugeCollection
        Inherits Collection(Of dbiGaugeObject)
        Private ReadOnly _owner As dbiGauge
        Friend Sub New(ByVal owner As dbiGauge)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As dbiGaugeObject)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.GaugeChanged()
        End Sub
    End Class

    ''' <summary>One gauge: ring, ticks, value text, needle and pin around a centre.</summary>
    Public Class dbiGaugeObject

        Friend Owner As dbiGauge
        ''' <summary>The value drawn now; it steps toward Value when AnimateValue is on.</summary>
        Friend Shown As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal type As enumGaugeType)
            GaugeType = type
        End Sub

        Public Property GaugeType As enumGaugeType
        Public Property Tag As Object

        Private _value As Integer
        Public Property Value() As Integer
            Get
                Return _value
            End Get
            Set(ByVal v As Integer)
                _value = v
                If Not (AnimateValue AndAlso Owner IsNot Nothing) Then Shown = v
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.GaugeChanged()
        End Sub

        Private _AngleStart As Integer = 315
        Public Property AngleStart() As Integer
            Get
                Return _AngleStart
            End Get
            Set(ByVal value As Integer)
                _AngleStart = value : Changed()
            End Set
        End Property
        Private _AngleEnd As Integer = 225
        Public Property AngleEnd() As Integer
            Get
                Return _AngleEnd
            End Get
            Set(ByVal value As Integer)
                _AngleEnd = value : Changed()
            End Set
        End Property
        Private _GaugeHeight As Integer = 0
        Public Property GaugeHeight() As Integer
            Get
                Return _GaugeHeight
            End Get
            Set(ByVal value As Integer)
                _GaugeHeight = value : Changed()
            End Set
        End Property
        Private _GaugeWidth As Integer = 0
        Public Property GaugeWidth() As Integer
            Get
                Return _GaugeWidth
            End Get
            Set(ByVal value As Integer)
                _GaugeWidth = value : Changed()
            End Set
        End Property
        Private _GaugeColor As Color = Color.Empty
        Public Property GaugeColor() As Color
            Get
                Return _GaugeColor
            End Get
            Set(ByVal value As Color)
                _GaugeColor = value : Changed()
            End Set
        End Property
        Private _GaugeOffset As Point = Point.Empty
        Public Property GaugeOffset() As Point
            Get
                Return _GaugeOffset
            End Get
            Set(ByVal value As Point)
                _GaugeOffset = value : Changed()
            End Set
        End Property
        Private _MajorTicks As Integer = 0
        Public Property MajorTicks() As Integer
            Get
                Return _MajorTicks
            End Get
            Set(ByVal value As Integer)
                _MajorTicks = value : Changed()
            End Set
        End Property
        Private _MajorTickHeight As Integer = 10
        Public Property MajorTickHeight() As Integer
            Get
                Return _MajorTickHeight
            End Get
            Set(ByVal value As Integer)
                _MajorTickHeight = value : Changed()
            End Set
        End Property
        Private _MajorTickWidth As Integer = 1
        Public Property MajorTickWidth() As Integer
            Get
                Return _MajorTickWidth
            End Get
            Set(ByVal value As Integer)
                _MajorTickWidth = value : Changed()
            End Set
        End Property
        Private _MajorTickColor As Color = Color.Empty
        Public Property MajorTickColor() As Color
            Get
                Return _MajorTickColor
            End Get
            Set(ByVal value As Color)
                _MajorTickColor = value : Changed()
            End Set
        End Property
        Private _MajorTickOffset As Integer = 0
        Public Property MajorTickOffset() As Integer
            Get
                Return _MajorTickOffset
            End Get
            Set(ByVal value As Integer)
                _MajorTickOffset = value : Changed()
            End Set
        End Property
        Private _MinorTicks As Integer = 0
        Public Property MinorTicks() As Integer
            Get
                Return _MinorTicks
            End Get
            Set(ByVal value As Integer)
                _MinorTicks = value : Changed()
            End Set
        End Property
        Private _MinorTickHeight As Integer = 5
        Public Property MinorTickHeight() As Integer
            Get
                Return _MinorTickHeight
            End Get
            Set(ByVal value As Integer)
                _MinorTickHeight = value : Changed()
            End Set
        End Property
        Private _MinorTickWidth As Integer = 1
        Public Property MinorTickWidth() As Integer
            Get
                Return _MinorTickWidth
            End Get
            Set(ByVal value As Integer)
                _MinorTickWidth = value : Changed()
            End Set
        End Property
        Private _MinorTickColor As Color = Color.Empty
        Public Property MinorTickColor() As Color
            Get
                Return _MinorTickColor
            End Get
            Set(ByVal value As Color)
                _MinorTickColor = value : Changed()
            End Set
        End Property
        Private _MinorTickOffset As Integer = 0
        Public Property MinorTickOffset() As Integer
            Get
                Return _MinorTickOffset
            End Get
            Set(ByVal value As Integer)
                _MinorTickOffset = value : Changed()
            End Set
        End Property
        Private _DisplayGaugeText As Boolean = False
        Public Property DisplayGaugeText() As Boolean
            Get
                Return _DisplayGaugeText
            End Get
            Set(ByVal value As Boolean)
                _DisplayGaugeText = value : Changed()
            End Set
        End Property
        Private _GaugeTextHeight As Integer = 0
        Public Property GaugeTextHeight() As Integer
            Get
                Return _GaugeTextHeight
            End Get
            Set(ByVal value As Integer)
                _GaugeTextHeight = value : Changed()
            End Set
        End Property
        Private _GaugeForeColor As Color = Color.Empty
        Public Property GaugeForeColor() As Color
            Get
                Return _GaugeForeColor
            End Get
            Set(ByVal value As Color)
                _GaugeForeColor = value : Changed()
            End Set
        End Property
        Private _GaugeFont As Font = Nothing
        Public Property GaugeFont() As Font
            Get
                Return _GaugeFont
            End Get
            Set(ByVal value As Font)
                _GaugeFont = value : Changed()
            End Set
        End Property
        Private _NeedleType As enumNeedleType = enumNeedleType.line
        Public Property NeedleType() As enumNeedleType
            Get
                Return _NeedleType
            End Get
            Set(ByVal value As enumNeedleType)
                _NeedleType = value : Changed()
            End Set
        End Property
        Private _NeedleWidth As Integer = 1
        Public Property NeedleWidth() As Integer
            Get
                Return _NeedleWidth
            End Get
            Set(ByVal value As Integer)
                _NeedleWidth = value : Changed()
            End Set
        End Property
        Private _NeedleHeight As Integer = 0
        Public Property NeedleHeight() As Integer
            Get
                Return _NeedleHeight
            End Get
            Set(ByVal value As Integer)
                _NeedleHeight = value : Changed()
            End Set
        End Property
        Private _NeedleExtension As Integer = 0
        Public Property NeedleExtension() As Integer
            Get
                Return _NeedleExtension
            End Get
            Set(ByVal value As Integer)
                _NeedleExtension = value : Changed()
            End Set
        End Property
        Private _NeedleOffset As Point = Point.Empty
        Public Property NeedleOffset() As Point
            Get
                Return _NeedleOffset
            End Get
            Set(ByVal value As Point)
                _NeedleOffset = value : Changed()
            End Set
        End Property
        Private _NeedleColor As Color = Color.Empty
        Public Property NeedleColor() As Color
            Get
                Return _NeedleColor
            End Get
            Set(ByVal value As Color)
                _NeedleColor = value : Changed()
            End Set
        End Property
        Private _NeedleBorderColor As Color = Color.Empty
        Public Property NeedleBorderColor() As Color
            Get
                Return _NeedleBorderColor
            End Get
            Set(ByVal value As Color)
                _NeedleBorderColor = value : Changed()
            End Set
        End Property
        Private _ExtensionColor As Color = Color.Empty
        Public Property ExtensionColor() As Color
            Get
                Return _ExtensionColor
            End Get
            Set(ByVal value As Color)
                _ExtensionColor = value : Changed()
            End Set
        End Property
        Private _ExtensionBorderColor As Color = Color.Empty
        Public Property ExtensionBorderColor() As Color
            Get
                Return _ExtensionBorderColor
            End Get
            Set(ByVal value As Color)
                _ExtensionBorderColor = value : Changed()
            End Set
        End Property
        Private _MarkerImage As Image = Nothing
        Public Property MarkerImage() As Image
            Get
                Return _MarkerImage
            End Get
            Set(ByVal value As Image)
                _MarkerImage = value : Changed()
            End Set
        End Property
        Private _PinPosition As enumPinPosition = enumPinPosition.OFF
        Public Property PinPosition() As enumPinPosition
            Get
                Return _PinPosition
            End Get
            Set(ByVal value As enumPinPosition)
                _PinPosition = value : Changed()
            End Set
        End Property
        Private _PinSize As Size = New Size(10, 10)
        Public Property PinSize() As Size
            Get
                Return _PinSize
            End Get
            Set(ByVal value As Size)
                _PinSize = value : Changed()
            End Set
        End Property
        Private _PinOffset As Point = Point.Empty
        Public Property PinOffset() As Point
            Get
                Return _PinOffset
            End Get
            Set(ByVal value As Point)
                _PinOffset = value : Changed()
            End Set
        End Property
        Private _PinBorderWidth As Integer = 1
        Public Property PinBorderWidth() As Integer
            Get
                Return _PinBorderWidth
            End Get
            Set(ByVal value As Integer)
                _PinBorderWidth = value : Changed()
            End Set
        End Property
        Private _PinBorderColor As Color = Color.Empty
        Public Property PinBorderColor() As Color
            Get
                Return _PinBorderColor
            End Get
            Set(ByVal value As Color)
                _PinBorderColor = value : Changed()
            End Set
        End Property
        Private _PinColor As Color = Color.Empty
        Public Property PinColor() As Color
            Get
                Return _PinColor
            End Get
            Set(ByVal value As Color)
                _PinColor = value : Changed()
            End Set
        End Property
        Private _PinColorTo As Color = Color.Empty
        Public Property PinColorTo() As Color
            Get
                Return _PinColorTo
            End Get
            Set(ByVal value As Color)
                _PinColorTo = value : Changed()
            End Set
        End Property
        Private _PinLinearAngle As Integer = 0
        Public Property PinLinearAngle() As Integer
            Get
                Return _PinLinearAngle
            End Get
            Set(ByVal value As Integer)
                _PinLinearAngle = value : Changed()
            End Set
        End Property
        Private _PinBrushType As enumBrushType = enumBrushType.BrushTypeLinearGradient
        Public Property PinBrushType() As enumBrushType
            Get
                Return _PinBrushType
            End Get
            Set(ByVal value As enumBrushType)
                _PinBrushType = value : Changed()
            End Set
        End Property
        Private _PinRadialOffset As Point = Point.Empty
        Public Property PinRadialOffset() As Point
            Get
                Return _PinRadialOffset
            End Get
            Set(ByVal value As Point)
                _PinRadialOffset = value : Changed()
            End Set
        End Property
        Private _Minimum As Integer = 0
        Public Property Minimum() As Integer
            Get
                Return _Minimum
            End Get
            Set(ByVal value As Integer)
                _Minimum = value : Changed()
            End Set
        End Property
        Private _Maximum As Integer = 100
        Public Property Maximum() As Integer
            Get
                Return _Maximum
            End Get
            Set(ByVal value As Integer)
                _Maximum = value : Changed()
            End Set
        End Property
        Private _AnimateValue As Boolean = False
        Public Property AnimateValue() As Boolean
            Get
                Return _AnimateValue
            End Get
            Set(ByVal value As Boolean)
                _AnimateValue = value : Changed()
            End Set
        End Property
        Private _AnimationChange As Integer = 1
        Public Property AnimationChange() As Integer
            Get
                Return _AnimationChange
            End Get
            Set(ByVal value As Integer)
                _AnimationChange = value : Changed()
            End Set
        End Property
    End Class

    Public Class dbiGauge
        Inherits Control

        Private ReadOnly _main As New dbiGaugeObject()
        Private ReadOnly _gauges As GaugeCollection
        Private WithEvents _timer As New Timer() With {.Interval = 30}

        Public Event UserDrawnText(ByVal sender As Object, ByVal e As UserDrawnTextEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            _gauges = New GaugeCollection(Me)
            _main.Owner = Me
            _main.GaugeHeight = 100
            _main.GaugeWidth = 1
            _main.NeedleHeight = 50
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)>
        Public ReadOnly Property Gauges As GaugeCollection
            Get
                Return _gauges
            End Get
        End Property

        Public Property Value() As Integer
            Get
                Return _main.Value
            End Get
            Set(ByVal v As Integer)
                _main.Value = v
            End Set
        End Property

        Public Property AngleStart() As Integer
            Get
                Return _main.AngleStart
            End Get
            Set(ByVal value As Integer)
                _main.AngleStart = value
            End Set
        End Property
        Public Property AngleEnd() As Integer
            Get
                Return _main.AngleEnd
            End Get
            Set(ByVal value As Integer)
                _main.AngleEnd = value
            End Set
        End Property
        Public Property GaugeHeight() As Integer
            Get
                Return _main.GaugeHeight
            End Get
            Set(ByVal value As Integer)
                _main.GaugeHeight = value
            End Set
        End Property
        Public Property GaugeWidth() As Integer
            Get
                Return _main.GaugeWidth
            End Get
            Set(ByVal value As Integer)
                _main.GaugeWidth = value
            End Set
        End Property
        Public Property GaugeColor() As Color
            Get
                Return _main.GaugeColor
            End Get
            Set(ByVal value As Color)
                _main.GaugeColor = value
            End Set
        End Property
        Public Property GaugeOffset() As Point
            Get
                Return _main.GaugeOffset
            End Get
            Set(ByVal value As Point)
                _main.GaugeOffset = value
            End Set
        End Property
        Public Property MajorTicks() As Integer
            Get
                Return _main.MajorTicks
            End Get
            Set(ByVal value As Integer)
                _main.MajorTicks = value
            End Set
        End Property
        Public Property MajorTickHeight() As Integer
            Get
                Return _main.MajorTickHeight
            End Get
            Set(ByVal value As Integer)
                _main.MajorTickHeight = value
            End Set
        End Property
        Public Property MajorTickWidth() As Integer
            Get
                Return _main.MajorTickWidth
            End Get
            Set(ByVal value As Integer)
                _main.MajorTickWidth = value
            End Set
        End Property
        Public Property MajorTickColor() As Color
            Get
                Return _main.MajorTickColor
            End Get
            Set(ByVal value As Color)
                _main.MajorTickColor = value
            End Set
        End Property
        Public Property MajorTickOffset() As Integer
            Get
                Return _main.MajorTickOffset
            End Get
            Set(ByVal value As Integer)
                _main.MajorTickOffset = value
            End Set
        End Property
        Public Property MinorTicks() As Integer
            Get
                Return _main.MinorTicks
            End Get
            Set(ByVal value As Integer)
                _main.MinorTicks = value
            End Set
        End Property
        Public Property MinorTickHeight() As Integer
            Get
                Return _main.MinorTickHeight
            End Get
            Set(ByVal value As Integer)
                _main.MinorTickHeight = value
            End Set
        End Property
        Public Property MinorTickWidth() As Integer
            Get
                Return _main.MinorTickWidth
            End Get
            Set(ByVal value As Integer)
                _main.MinorTickWidth = value
            End Set
        End Property
        Public Property MinorTickColor() As Color
            Get
                Return _main.MinorTickColor
            End Get
            Set(ByVal value As Color)
                _main.MinorTickColor = value
            End Set
        End Property
        Public Property MinorTickOffset() As Integer
            Get
                Return _main.MinorTickOffset
            End Get
            Set(ByVal value As Integer)
                _main.MinorTickOffset = value
            End Set
        End Property
        Public Property DisplayGaugeText() As Boolean
            Get
                Return _main.DisplayGaugeText
            End Get
            Set(ByVal value As Boolean)
                _main.DisplayGaugeText = value
            End Set
        End Property
        Public Property GaugeTextHeight() As Integer
            Get
                Return _main.GaugeTextHeight
            End Get
            Set(ByVal value As Integer)
                _main.GaugeTextHeight = value
            End Set
        End Property
        Public Property GaugeForeColor() As Color
            Get
                Return _main.GaugeForeColor
            End Get
            Set(ByVal value As Color)
                _main.GaugeForeColor = value
            End Set
        End Property
        Public Property GaugeFont() As Font
            Get
                Return _main.GaugeFont
            End Get
            Set(ByVal value As Font)
                _main.GaugeFont = value
            End Set
        End Property
        Public Property NeedleType() As enumNeedleType
            Get
                Return _main.NeedleType
            End Get
            Set(ByVal value As enumNeedleType)
                _main.NeedleType = value
            End Set
        End Property
        Public Property NeedleWidth() As Integer
            Get
                Return _main.NeedleWidth
            End Get
            Set(ByVal value As Integer)
                _main.NeedleWidth = value
            End Set
        End Property
        Public Property NeedleHeight() As Integer
            Get
                Return _main.NeedleHeight
            End Get
            Set(ByVal value As Integer)
                _main.NeedleHeight = value
            End Set
        End Property
        Public Property NeedleExtension() As Integer
            Get
                Return _main.NeedleExtension
            End Get
            Set(ByVal value As Integer)
                _main.NeedleExtension = value
            End Set
        End Property
        Public Property NeedleOffset() As Point
            Get
                Return _main.NeedleOffset
            End Get
            Set(ByVal value As Point)
                _main.NeedleOffset = value
            End Set
        End Property
        Public Property NeedleColor() As Color
            Get
                Return _main.NeedleColor
            End Get
            Set(ByVal value As Color)
                _main.NeedleColor = value
            End Set
        End Property
        Public Property NeedleBorderColor() As Color
            Get
                Return _main.NeedleBorderColor
            End Get
            Set(ByVal value As Color)
                _main.NeedleBorderColor = value
            End Set
        End Property
        Public Property ExtensionColor() As Color
            Get
                Return _main.ExtensionColor
            End Get
            Set(ByVal value As Color)
                _main.ExtensionColor = value
            End Set
        End Property
        Public Property ExtensionBorderColor() As Color
            Get
                Return _main.ExtensionBorderColor
            End Get
            Set(ByVal value As Color)
                _main.ExtensionBorderColor = value
            End Set
        End Property
        Public Property MarkerImage() As Image
            Get
                Return _main.MarkerImage
            End Get
            Set(ByVal value As Image)
                _main.MarkerImage = value
            End Set
        End Property
        Public Property PinPosition() As enumPinPosition
            Get
                Return _main.PinPosition
            End Get
            Set(ByVal value As enumPinPosition)
                _main.PinPosition = value
            End Set
        End Property
        Public Property PinSize() As Size
            Get
                Return _main.PinSize
            End Get
            Set(ByVal value As Size)
                _main.PinSize = value
            End Set
        End Property
        Public Property PinOffset() As Point
            Get
                Return _main.PinOffset
            End Get
            Set(ByVal value As Point)
                _main.PinOffset = value
            End Set
        End Property
        Public Property PinBorderWidth() As Integer
            Get
                Return _main.PinBorderWidth
            End Get
            Set(ByVal value As Integer)
                _main.PinBorderWidth = value
            End Set
        End Property
        Public Property PinBorderColor() As Color
            Get
                Return _main.PinBorderColor
            End Get
            Set(ByVal value As Color)
                _main.PinBorderColor = value
            End Set
        End Property
        Public Property PinColor() As Color
            Get
                Return _main.PinColor
            End Get
            Set(ByVal value As Color)
                _main.PinColor = value
            End Set
        End Property
        Public Property PinColorTo() As Color
            Get
                Return _main.PinColorTo
            End Get
            Set(ByVal value As Color)
                _main.PinColorTo = value
            End Set
        End Property
        Public Property PinLinearAngle() As Integer
            Get
                Return _main.PinLinearAngle
            End Get
            Set(ByVal value As Integer)
                _main.PinLinearAngle = value
            End Set
        End Property
        Public Property PinBrushType() As enumBrushType
            Get
                Return _main.PinBrushType
            End Get
            Set(ByVal value As enumBrushType)
                _main.PinBrushType = value
            End Set
        End Property
        Public Property PinRadialOffset() As Point
            Get
                Return _main.PinRadialOffset
            End Get
            Set(ByVal value As Point)
                _main.PinRadialOffset = value
            End Set
        End Property
        Public Property Minimum() As Integer
            Get
                Return _main.Minimum
            End Get
            Set(ByVal value As Integer)
                _main.Minimum = value
            End Set
        End Property
        Public Property Maximum() As Integer
            Get
                Return _main.Maximum
            End Get
            Set(ByVal value As Integer)
                _main.Maximum = value
            End Set
        End Property
        Public Property AnimateValue() As Boolean
            Get
                Return _main.AnimateValue
            End Get
            Set(ByVal value As Boolean)
                _main.AnimateValue = value
            End Set
        End Property
        Public Property AnimationChange() As Integer
            Get
                Return _main.AnimationChange
            End Get
            Set(ByVal value As Integer)
                _main.AnimationChange = value
            End Set
        End Property

        Private _borderType As Dbi.enumBorderType = Dbi.enumBorderType.none
        Public Property BorderType() As Dbi.enumBorderType
            Get
                Return _borderType
            End Get
            Set(ByVal v As Dbi.enumBorderType)
                _borderType = v : Invalidate()
            End Set
        End Property

        Private _maskColor As Color = Color.Empty
        Public Property MaskColor() As Color
            Get
                Return _maskColor
            End Get
            Set(ByVal v As Color)
                _maskColor = v : Invalidate()
            End Set
        End Property

        Private _gaugeImage As Image
        ''' <summary>The face drawn centred on the gauge, under the needles.</summary>
        Public Property GaugeImage() As Image
            Get
                Return _gaugeImage
            End Get
            Set(ByVal v As Image)
                _gaugeImage = v : Invalidate()
            End Set
        End Property

        Private _backImage As Image
        ''' <summary>A picture behind the gauge, placed by BackgroundImageLayout.</summary>
        Public Property BackImage() As Image
            Get
                Return _backImage
            End Get
            Set(ByVal v As Image)
                _backImage = v : Invalidate()
            End Set
        End Property

        Private _gaugeAlign As ContentAlignment = ContentAlignment.MiddleCenter
        ''' <summary>Where the centre of the gauge lies in the control.</summary>
        Public Property GaugeAlign() As ContentAlignment
            Get
                Return _gaugeAlign
            End Get
            Set(ByVal v As ContentAlignment)
                _gaugeAlign = v : Invalidate()
            End Set
        End Property

        Friend Sub GaugeChanged()
            If AnyMoving() Then _timer.Start()
            Invalidate()
        End Sub

        Private Iterator Function AllGauges() As IEnumerable(Of dbiGaugeObject)
            Yield _main
            For Each g As dbiGaugeObject In _gauges
                Yield g
            Next
        End Function

        Private Function AnyMoving() As Boolean
            For Each g As dbiGaugeObject In AllGauges()
                If g.Shown <> g.Value Then Return True
            Next
            Return False
        End Function

        ''' <summary>Each tick moves every animated gauge one AnimationChange step toward its value.</summary>
        Private Sub _timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            For Each g As dbiGaugeObject In AllGauges()
                If g.Shown <> g.Value Then
                    Dim stepBy As Integer = Math.Max(1, Math.Abs(g.AnimationChange))
                    If g.Shown < g.Value Then g.Shown = Math.Min(g.Value, g.Shown + stepBy) Else g.Shown = Math.Max(g.Value, g.Shown - stepBy)
                End If
            Next
            If Not AnyMoving() Then _timer.Stop()
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            If _backImage IsNot Nothing Then
                If BackgroundImageLayout = ImageLayout.Stretch OrElse BackgroundImageLayout = ImageLayout.Zoom Then
                    DrawMasked(g, _backImage, ClientRectangle, _maskColor)
                Else
                    DrawMasked(g, _backImage, Align(ClientRectangle, _backImage.Width, _backImage.Height, ContentAlignment.MiddleCenter), _maskColor)
                End If
            End If
            Dim c As Point = Centre()
            If _gaugeImage IsNot Nothing Then
                DrawMasked(g, _gaugeImage, New Rectangle(c.X - _gaugeImage.Width \ 2, c.Y - _gaugeImage.Height \ 2, _gaugeImage.Width, _gaugeImage.Height), _maskColor)
            End If
            For Each o As dbiGaugeObject In AllGauges()
                PaintGauge(g, o, New Point(c.X + o.GaugeOffset.X, c.Y + o.GaugeOffset.Y))
            Next
            DrawBorder(g, ClientRectangle, _borderType.ToString(), ForeColor)
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>The gauge centre: the point GaugeAlign names, 10 pixels in from the edges.</summary>
        Private Function Centre() As Point
            Dim r As Rectangle = Rectangle.Inflate(ClientRectangle, -10, -10)
            Return Align(r, 0, 0, _gaugeAlign).Location
        End Function

        Private Shared Function Sweep(ByVal o As dbiGaugeObject) As Double
            Dim s As Integer = ((o.AngleEnd - o.AngleStart) Mod 360 + 360) Mod 360
            Return If(s = 0, 360, s)
        End Function

        ''' <summary>The angle (degrees, counter-clockwise from three o'clock) of a value; the needle stops at the ends.</summary>
        Friend Shared Function AngleOf(ByVal o As dbiGaugeObject, ByVal v As Double) As Double
            Dim span As Double = o.Maximum - o.Minimum
            Dim f As Double = If(span = 0, 0, (v - o.Minimum) / span)
            f = Math.Max(0, Math.Min(1, f))
            Return o.AngleStart + f * Sweep(o)
        End Function

        Private Shared Function PointAt(ByVal c As PointF, ByVal angle As Double, ByVal radius As Double) As PointF
            Dim a As Double = angle * Math.PI / 180
            Return New PointF(CSng(c.X + radius * Math.Cos(a)), CSng(c.Y - radius * Math.Sin(a)))
        End Function

        Private Shared Function Pick(ByVal c As Color, ByVal fallback As Color) As Color
            Return If(c.IsEmpty, fallback, c)
        End Function

        Private Sub PaintGauge(ByVal g As Graphics, ByVal o As dbiGaugeObject, ByVal c As Point)
            If o.PinPosition = enumPinPosition.InBorder Then PaintPin(g, o, c)
            Dim r As Integer = o.GaugeHeight
            If o.GaugeWidth > 0 AndAlso r > 0 Then
                Using p As New Pen(Pick(o.GaugeColor, Color.Gray), o.GaugeWidth)
                    If Sweep(o) >= 360 Then
                        g.DrawEllipse(p, c.X - r, c.Y - r, 2 * r, 2 * r)
                    Else
                        g.DrawArc(p, c.X - r, c.Y - r, 2 * r, 2 * r, CSng(-o.AngleStart), CSng(-Sweep(o)))
                    End If
                End Using
            End If
            If o.MajorTicks > 0 AndAlso r > 0 Then PaintTicks(g, o, c)
            If o.DisplayGaugeText Then PaintText(g, o, c)
            If o.NeedleHeight > 0 Then PaintNeedle(g, o, New PointF(c.X + o.NeedleOffset.X, c.Y + o.NeedleOffset.Y))
            If o.PinPosition <> enumPinPosition.OFF AndAlso o.PinPosition <> enumPinPosition.InBorder Then PaintPin(g, o, c)
        End Sub

        ''' <summary>MajorTicks marks spread over the sweep, MinorTicks marks between each two; each tick runs inward from the ring plus its offset.</summary>
        Private Sub PaintTicks(ByVal g As Graphics, ByVal o As dbiGaugeObject, ByVal c As Point)
            Dim full As Boolean = Sweep(o) >= 360
            Dim n As Integer = o.MajorTicks
            Dim gap As Double = If(full, Sweep(o) / n, If(n > 1, Sweep(o) / (n - 1), 0))
            Using major As New Pen(Pick(o.MajorTickColor, Color.Black), o.MajorTickWidth), minor As New Pen(Pick(o.MinorTickColor, Color.DimGray), o.MinorTickWidth)
                For i As Integer = 0 To n - 1
                    Dim a As Double = o.AngleStart + i * gap
                    Dim r0 As Double = o.GaugeHeight + o.MajorTickOffset
                    g.DrawLine(major, PointAt(c, a, r0), PointAt(c, a, r0 - o.MajorTickHeight))
                    If o.MinorTicks > 0 AndAlso gap > 0 AndAlso (full OrElse i < n - 1) Then
                        Dim r1 As Double = o.GaugeHeight + o.MinorTickOffset
                        For j As Integer = 1 To o.MinorTicks
                            Dim b As Double = a + j * gap / (o.MinorTicks + 1)
                            g.DrawLine(minor, PointAt(c, b, r1), PointAt(c, b, r1 - o.MinorTickHeight))
                        Next
                    End If
                Next
            End Using
        End Sub

        ''' <summary>The value drawn GaugeTextHeight below the centre, after UserDrawnText had its say.</summary>
        Private Sub PaintText(ByVal g As Graphics, ByVal o As dbiGaugeObject, ByVal c As Point)
            Dim e As New UserDrawnTextEventArgs(o, o.Shown, o.Shown.ToString(), Pick(o.GaugeForeColor, ForeColor))
            RaiseEvent UserDrawnText(Me, e)
            If String.IsNullOrEmpty(e.Text) Then Return
            Dim f As Font = If(o.GaugeFont, Font)
            Dim sz As SizeF = g.MeasureString(e.Text, f)
            Using b As New SolidBrush(e.ForeColor)
                g.DrawString(e.Text, f, b, c.X - sz.Width / 2, c.Y + o.GaugeTextHeight - sz.Height / 2)
            End Using
        End Sub

        ''' <summary>The needle of the type named, from the pivot toward the shown value; a positive extension is a tail behind the pivot, a negative one keeps the needle that far out from it.</summary>
        Private Sub PaintNeedle(ByVal g As Graphics, ByVal o As dbiGaugeObject, ByVal pivot As PointF)
            Dim a As Double = AngleOf(o, o.Shown)
            Dim inner As Double = Math.Max(0, -o.NeedleExtension)
            Dim tip As PointF = PointAt(pivot, a, o.NeedleHeight)
            Dim root As PointF = PointAt(pivot, a, inner)
            Dim w As Single = Math.Max(1, o.NeedleWidth)
            Dim fill As Color = Pick(o.NeedleColor, Color.Red)
            If o.NeedleExtension > 0 Then
                Using p As New Pen(Pick(o.ExtensionColor, fill), w)
                    g.DrawLine(p, pivot, PointAt(pivot, a + 180, o.NeedleExtension))
                End Using
            End If
            Dim shape As PointF() = Nothing
            Select Case o.NeedleType
                Case enumNeedleType.line, enumNeedleType.LineTrim
                    Using p As New Pen(fill, w)
                        g.DrawLine(p, root, tip)
                    End Using
                Case enumNeedleType.arrow1, enumNeedleType.arrow2, enumNeedleType.arrow3
                    Dim head As Double = Math.Min(o.NeedleHeight - inner, 6 + 3 * w)
                    Dim baseP As PointF = PointAt(pivot, a, o.NeedleHeight - head)
                    Using p As New Pen(fill, Math.Max(1, w / 2))
                        g.DrawLine(p, root, baseP)
                    End Using
                    shape = {tip, PointAt(baseP, a + 90, w + 3), PointAt(baseP, a - 90, w + 3)}
                Case enumNeedleType.radial
                    Dim s As Single = CSng(a - o.AngleStart)
                    Using b As New SolidBrush(Color.FromArgb(128, fill))
                        If s > 0 Then g.FillPie(b, pivot.X - o.NeedleHeight, pivot.Y - o.NeedleHeight, 2 * o.NeedleHeight, 2 * o.NeedleHeight, CSng(-o.AngleStart), -s)
                    End Using
                    Using p As New Pen(fill, w)
                        g.DrawLine(p, root, tip)
                    End Using
                Case enumNeedleType.marker
                    If o.MarkerImage IsNot Nothing Then
                        Dim mi As Image = o.MarkerImage
                        DrawMasked(g, mi, New Rectangle(CInt(tip.X - mi.Width / 2), CInt(tip.Y - mi.Height / 2), mi.Width, mi.Height), _maskColor)
                    Else
                        Dim m As Single = 4 + w
                        Using b As New SolidBrush(fill)
                            g.FillEllipse(b, tip.X - m, tip.Y - m, 2 * m, 2 * m)
                        End Using
                        shape = Nothing
                    End If
                Case Else
                    ' tapered needles: a narrow triangle from the root to the tip
                    shape = {tip, PointAt(root, a + 90, w / 2), PointAt(root, a - 90, w / 2)}
            End Select
            If shape IsNot Nothing Then
                If o.NeedleType <> enumNeedleType.TapperTransparent Then
                    Using b As New SolidBrush(fill)
                        g.FillPolygon(b, shape)
                    End Using
                End If
                Dim edge As Color = If(o.NeedleType = enumNeedleType.TapperTransparent, Pick(o.NeedleBorderColor, fill), o.NeedleBorderColor)
                If Not edge.IsEmpty Then
                    Using p As New Pen(edge)
                        g.DrawPolygon(p, shape)
                    End Using
                End If
            ElseIf Not o.NeedleBorderColor.IsEmpty AndAlso o.NeedleType <> enumNeedleType.line AndAlso o.NeedleType <> enumNeedleType.LineTrim Then
                Using p As New Pen(o.NeedleBorderColor)
                    Dim m As Single = 4 + w
                    g.DrawEllipse(p, tip.X - m, tip.Y - m, 2 * m, 2 * m)
                End Using
            End If
        End Sub

        ''' <summary>The pin: a disc of PinSize in PinColor with its border, at the centre plus PinOffset.</summary>
        Private Sub PaintPin(ByVal g As Graphics, ByVal o As dbiGaugeObject, ByVal c As Point)
            Dim s As Size = o.PinSize
            Dim r As New Rectangle(c.X + o.PinOffset.X - s.Width \ 2, c.Y + o.PinOffset.Y - s.Height \ 2, s.Width, s.Height)
            Using b As New SolidBrush(Pick(o.PinColor, Color.Silver))
                g.FillEllipse(b, r)
            End Using
            If Not o.PinBorderColor.IsEmpty AndAlso o.PinBorderWidth > 0 Then
                Using p As New Pen(o.PinBorderColor, o.PinBorderWidth)
                    g.DrawEllipse(p, r)
                End Using
            End If
        End Sub

    End Class

End Namespace
