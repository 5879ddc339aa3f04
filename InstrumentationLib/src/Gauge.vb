' Draws a round dial and turns pointer drags and wheel notches on a child knob into a Value held
' between ScaleMin and ScaleMax. The control's Paint draws a ringed gradient background and then
' the scale of ticks and numbers. The knob's own Paint draws its body, cap and marker at the angle
' DefAngle. MouseOnKnob maps a pointer position to DefAngle and then to Value, and
' AngleActualityGotFromValue maps a Value set from code back to DefAngle, so the two formulas must
' stay inverse to each other. A timer fades the background colours toward the light colours while
' the pointer is over the knob and back after it leaves, stepping the shared counter kol.
Imports System.ComponentModel

<System.Drawing.ToolboxBitmap(GetType(Gauge), "Gauge.png")> _
Partial Public Class Gauge
#Region "Variables"
    '****************************************РАЗДЕЛ ПЕРЕМЕННЫХ*********************************************
    'With scale
    Dim x0c, y0c, rc As Int32

    'Mouse behavior
    Dim xpos1, xposd As Integer, ypos1, yposd As Integer

    Dim KnobKoef As Single
    Dim ValueOld, Resolution, xk, yk, rk As Int32
    Dim KnobPoint1, KnobPoint2 As Point
    Dim KnobSize As Size
    Dim Gauge_coord As Object

    'Pic Gauge
    Dim DIA As String
    ''' <summary>
    ''' Current fade step, from 0 at the base colours up to CountStepLight at the light colours.
    ''' Both fade directions share it, so a reversal half way continues from the step already
    ''' reached instead of jumping to either end.
    ''' </summary>
    Dim kol As Integer
    ''' <summary>
    ''' Holds "add" while fading toward the light colours, "sub" while fading back, and is cleared
    ''' when the timer stops. The mouse handlers compare against it so they switch the direction and
    ''' enable the timer once per change, not on every move.
    ''' </summary>
    Dim FadeDirection As String

    'Cursors
    Dim HandInitial As Cursor, HandAnim As Cursor

    ''' <summary>
    ''' Set inside KnobInitial, so that whichever of Load and Resize fires first runs the
    ''' initialisation and the other skips it.
    ''' </summary>
    Dim KnobInitialized As Boolean
    ''' <summary>
    ''' Scale of the control against a width of 150, set by Draw_text on each resize. Until the
    ''' first resize it stays 1. It multiplies the font sizes and the label layout.
    ''' </summary>
    Dim myKOEF As Double = 1
    Dim oldSizeW As Object, oldSizeH As Object

    ''' <summary>
    ''' Raised by every assignment to Value, including one that is clamped or that leaves the number
    ''' as it was.
    ''' </summary>
    Public Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region "Property"
    ''' <summary>
    ''' Read by FillGradient for the knob body and the marker. Any member other than Center and
    ''' Horizontal falls through to a vertical linear brush there.
    ''' </summary>
    Public Enum myGradientStyle
        Center
        Horizontal
        Vertical
        GradationsGray
    End Enum
    ''' <summary>
    ''' create_bkGd draws the ringed background only for Style1. None paints nothing, so the
    ''' control's own background shows.
    ''' </summary>
    Public Enum myBkGdStyle
        None
        Style1
    End Enum
    ''' <summary>
    ''' Style1 adds the reversed inner bevel in create_Knob. Circle draws the plain disc.
    ''' </summary>
    Public Enum myKnobStyle
        Circle
        Style1
    End Enum
    ''' <summary>
    ''' All draws the knob body and the cap, Cap draws only the cap and Knob only the body.
    ''' create_Knob draws the marker in all three cases.
    ''' </summary>
    Public Enum myKnobVisibleStyle
        All
        Cap
        Knob
    End Enum
    ''' <summary>
    ''' None draws no scale at all. Style1 draws numbers turned to follow the circle, and Style2
    ''' draws them upright beside their ticks.
    ''' </summary>
    Public Enum myScaleStyle
        None
        Style1
        Style2
    End Enum
    ''' <summary>
    ''' CapGradientStyle passes this enum to FillGradient, which takes myGradientStyle, so it
    ''' reaches FillGradient by its underlying value. Its members must therefore stay in the same
    ''' order as those of myGradientStyle.
    ''' </summary>
    Public Enum myInnerGradientStyle
        Center
        Horizontal
        Vertical
        GradationsGray
    End Enum
    ''' <summary>
    ''' Circle is an ellipse and Diamond a rhombus. Style1 is a triangle whose tip points away from
    ''' the knob centre at any DefAngle, and it gets an outline in the second colour.
    ''' </summary>
    Public Enum myMarkerStyle
        Circle
        Diamond
        Style1
    End Enum
    ''' <summary>
    ''' Blik paints a filled translucent white highlight toward the upper left of the cap. Circle
    ''' paints a translucent ring just inside the cap edge.
    ''' </summary>
    Public Enum myCapReflection
        Circle
        Blik
    End Enum

#Region "Label"
    ''' <summary>
    ''' Each Label property keeps its own copy and pushes the value straight to the child Label. The
    ''' getter returns that stored copy and does not read the Label back.
    ''' </summary>
    <Category("Label"), DisplayName("VisibleLabel"), Description("Отображение")> Property VisibleLabel() As Boolean
        Set(ByVal Value As Boolean)
            _VisibleLabel = Value
            Label.Visible = Value
        End Set
        Get
            VisibleLabel = _VisibleLabel
        End Get
    End Property
    Dim _VisibleLabel As Boolean

    <Category("Label"), DisplayName("FontLabel"), Description("Шрифт")> Property FontLabel() As Font
        Set(ByVal Value As Font)
            _FontLabel = Value
            Label.Font = Value
        End Set
        Get
            FontLabel = _FontLabel
        End Get
    End Property
    Dim _FontLabel As Font

    <Category("Label"), DisplayName("ForeColorLabel"), Description("Цвет шрифта")> Property ForeColorLabel() As Color
        Set(ByVal Value As Color)
            _ForeColorLabel = Value
            Label.ForeColor = Value
        End Set
        Get
            ForeColorLabel = _ForeColorLabel
        End Get
    End Property
    Dim _ForeColorLabel As Color

    <Category("Label"), DisplayName("BackColorLabel"), Description("Цвет фона")> Property BackColorLabel() As Color
        Set(ByVal Value As Color)
            _BackColorLabel = Value
            Label.BackColor = Value
        End Set
        Get
            BackColorLabel = _BackColorLabel
        End Get
    End Property
    Dim _BackColorLabel As Color

    ''' <summary>
    ''' Stored in units of a 150-wide control. Draw_text multiplies it by myKOEF on each resize, so
    ''' the default (62, 127) lands at (124, 254) on a gauge 300 wide.
    ''' </summary>
    <Category("Label"), DisplayName("LocationLabel"), Description("Координаты левого верхнего угла")> Property LocationLabel() As Point
        Set(ByVal Value As Point)
            _LocationLabel = Value
            Label.Location = Value
        End Set
        Get
            LocationLabel = _LocationLabel
        End Get
    End Property
    Dim _LocationLabel As Point = New Point(62, 127)

    ''' <summary>
    ''' Scaled by Draw_text like LocationLabel, so the default (26, 15) becomes (52, 30) on a gauge
    ''' 300 wide.
    ''' </summary>
    <Category("Label"), DisplayName("SizeLabel"), Description("Размеры")> Property SizeLabel() As Size
        Set(ByVal Value As Size)
            _SizeLabel = Value
            Label.Size = Value
        End Set
        Get
            SizeLabel = _SizeLabel
        End Get
    End Property
    Dim _SizeLabel As Size = New Size(26, 15)

#End Region

    'Gauge------------------------------------------------

    <PasswordPropertyText(True)> Property Password() As String
        Get
            Password = _Password
        End Get
        Set(ByVal Value As String)
            ' Refresh repaints the control and its children, so both Paint handlers compare DIA
            ' against the new value and add or drop the red text.
            _Password = Value
            Me.Refresh()
        End Set
    End Property
    Dim _Password As String
    ''' <summary>
    ''' Backing store for the CompositingQuality property. SetQualitySettings applies it to every
    ''' Graphics before drawing.
    ''' </summary>
    Dim CompositingQuality_RAW As Drawing.Drawing2D.CompositingQuality

    <Category("Gauge"), Description("Яркость")> Property Bright() As Integer
        Get
            Bright = _GaugeBright
        End Get
        Set(ByVal Value As Integer)
            ' CByte throws outside 0 to 255. The brightness becomes the alpha of both background
            ' colours, and the BkGd colour setters copy it at the time they run. The painted
            ' current colours are reset to them, as the BkGd colour setters do.
            _GaugeBright = CByte(Value)
            bkgdGR_Color1 = System.Drawing.Color.FromArgb(_GaugeBright, bkgdGR_Color1.R, bkgdGR_Color1.G, bkgdGR_Color1.B)
            bkgdGR_Color2 = System.Drawing.Color.FromArgb(_GaugeBright, bkgdGR_Color2.R, bkgdGR_Color2.G, bkgdGR_Color2.B)
            bkgdGR_CurrentColor1 = bkgdGR_Color1
            bkgdGR_CurrentColor2 = bkgdGR_Color2
            Me.Refresh()
        End Set
    End Property
    Dim _GaugeBright As Byte

    <Category("Gauge"), Description("Коррекция гаммы")> Property GammaCorrection() As Boolean
        Get
            ' The flag is copied onto every linear gradient brush, both in FillGradient and in
            ' create_bkGd.
            GammaCorrection = gamaSwitch
        End Get
        Set(ByVal Value As Boolean)
            gamaSwitch = Value
            Me.Refresh()
        End Set
    End Property
    Dim gamaSwitch As Boolean

    <Category("Gauge"), Description("Значение")> Property Value() As Double
        Get
            Value = _Value
        End Get
        Set(ByVal value_ As Double)
            ' Clamps into the range. With min 0 and max 100, an assignment of 130 stores 100, and
            ' a wheel step below 0 stores 0.
            If value_ > max Then
                value_ = max
            ElseIf value_ < min Then
                value_ = min
            End If
            _Value = value_
            ' During a drag, MouseOnKnob has already set DefAngle from the pointer and repaints
            ' the knob and label itself. Rebuilding the angle here would snap the marker to the
            ' rounded value and make it lag behind the pointer.
            If Not InMouseDown Then
                AngleActualityGotFromValue()
                Me.Label.Text = _Value.ToString
                Me.Label.Update()
                Me.Knob.Invalidate()
            End If
            ' Invalidate followed by Update repaints the scale at once, so the highlighted number
            ' follows the new value before the event reaches listeners.
            Me.Invalidate()
            Me.Update()
            RaiseEvent ValueChanged(Me, New System.EventArgs)
        End Set
    End Property

    <Category("Gauge"), Description("Шаг")> Property StepValue() As Integer
        Get
            StepValue = _StepValue
        End Get
        Set(ByVal Value As Integer)
            ' A new step is kept only if it differs from the old one, is positive, and is below
            ' the span. With min 0 and max 100 that means 1 to 99; any other value is dropped
            ' without an error.
            If _StepValue <> Value AndAlso Value > 0 And Value < Math.Abs(max - min) Then
                _StepValue = Value
            End If
        End Set
    End Property
    Dim _StepValue As Integer = 1

    Dim _Value As Double

    <Category("Gauge quality paint"), Description("Качество отображения")> Property CompositingQuality() As Drawing.Drawing2D.CompositingQuality
        Get
            CompositingQuality = CompositingQuality_RAW
        End Get
        Set(ByVal Value As Drawing.Drawing2D.CompositingQuality)
            CompositingQuality_RAW = Value
            Me.Refresh()
        End Set
    End Property

    <Category("Gauge quality paint"), Description("Сглаживание")> Property SmoothingMode() As Drawing.Drawing2D.SmoothingMode
        Get
            SmoothingMode = SmoothingMode_RAW
        End Get
        Set(ByVal Value As Drawing.Drawing2D.SmoothingMode)
            SmoothingMode_RAW = Value
            Me.Refresh()
        End Set
    End Property
    Dim SmoothingMode_RAW As Drawing.Drawing2D.SmoothingMode

    ''' <summary>
    ''' Change per fade step for each channel: the base colour minus the light colour, divided by
    ''' CountStepLight. setKoefBkGdColor fills these fields and the timer reads them.
    ''' </summary>
    Dim DCH_Color1R, DCH_Color1G, DCH_Color1B As Double
    Dim DCH_Color2R, DCH_Color2G, DCH_Color2B As Double

    'BkGd----------------------------------------------
    <Category("BkGd"), Description("Цвет градиента для фона")> Property BkGdGrCol1() As Color
        Get
            BkGdGrCol1 = bkgdGR_Color1
        End Get
        Set(ByVal Value As Color)
            ' The chosen colour keeps its RGB but takes Bright as its alpha. The painted colour is
            ' reset to it, and the step sizes are recomputed so a later fade ends on the light
            ' colour.
            bkgdGR_Color1 = System.Drawing.Color.FromArgb(_GaugeBright, Value.R, Value.G, Value.B)
            bkgdGR_CurrentColor1 = bkgdGR_Color1
            setKoefBkGdColor()
            Me.Refresh()
        End Set
    End Property
    Dim bkgdGR_Color1 As Color

    <Category("BkGd"), Description("Цвет градиента для фона")> Property BkGdGrCol2() As Color
        Get
            BkGdGrCol2 = bkgdGR_Color2
        End Get
        Set(ByVal Value As Color)
            bkgdGR_Color2 = System.Drawing.Color.FromArgb(_GaugeBright, Value.R, Value.G, Value.B)
            bkgdGR_CurrentColor2 = bkgdGR_Color2
            setKoefBkGdColor()
            Me.Refresh()
        End Set
    End Property
    Dim bkgdGR_Color2 As Color

    <Category("BkGd"), Description("Стиль фона")> Property BkGdStyle() As myBkGdStyle
        Get
            BkGdStyle = _BkGdStyle
        End Get
        Set(ByVal Value As myBkGdStyle)
            _BkGdStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _BkGdStyle As myBkGdStyle

    <Category("BkGd"), Description("Ширина области фона")> Property BkGdWidth() As Integer
        Get
            BkGdWidth = _BkGdWidth
        End Get
        Set(ByVal Value As Integer)
            ' Outer width in pixels of the background ring, centred on the control. create_bkGd
            ' uses it as is, without myKOEF.
            _BkGdWidth = Value
            Me.Refresh()
        End Set
    End Property
    Dim _BkGdWidth As Integer

    <Category("BkGd"), Description("Высота области фона")> Property BkGdHeight() As Integer
        Get
            BkGdHeight = _BkGdHeight
        End Get
        Set(ByVal Value As Integer)
            _BkGdHeight = Value
            Me.Refresh()
        End Set
    End Property
    Dim _BkGdHeight As Integer

    <Category("BkGd"), Description("Ширина фонового края")> Property BkGdBorderWidth() As Integer
        Get
            BkGdBorderWidth = _BkGdBorderWidth
        End Get
        Set(ByVal Value As Integer)
            ' Thickness of the outer ring. Its inner ellipse is inset by half of this on each
            ' side, so a border of 20 leaves an inner ellipse 20 pixels narrower and shorter.
            _BkGdBorderWidth = Value
            Me.Refresh()
        End Set
    End Property
    Dim _BkGdBorderWidth As Integer

    <Category("BkGd"), Description("Цвет градиента для подсветки фона")> Property LightColor1() As Color
        Get
            LightColor1 = _LightColor1
        End Get
        Set(ByVal Value As Color)
            ' The alpha here also follows Bright, while the timer builds its colours from the RGB
            ' channels alone. Recomputing the steps makes the next fade end on this colour.
            _LightColor1 = System.Drawing.Color.FromArgb(_GaugeBright, Value.R, Value.G, Value.B)
            setKoefBkGdColor()
            Me.Refresh()
        End Set
    End Property
    Dim _LightColor1 As Color

    <Category("BkGd"), Description("Цвет градиента для подсветки фона")> Property LightColor2() As Color
        Get
            LightColor2 = _LightColor2
        End Get
        Set(ByVal Value As Color)
            _LightColor2 = System.Drawing.Color.FromArgb(_GaugeBright, Value.R, Value.G, Value.B)
            setKoefBkGdColor()
            Me.Refresh()
        End Set
    End Property
    Dim _LightColor2 As Color

    Dim bkgdGR_CurrentColor1, bkgdGR_CurrentColor2 As Color

    <Category("BkGd"), Description("Вкл/Выкл подсветки фона")> Property Light() As Boolean
        Get
            Light = _Light
        End Get
        Set(ByVal Value As Boolean)
            ' The mouse handlers start TimerLight only while this is True.
            _Light = Value
            Me.Refresh()
        End Set
    End Property
    Dim _Light As Boolean

    <Category("BkGd"), Description("Интервал таймера подсветки фона")> Property IntervalLight() As Integer
        Get
            IntervalLight = _IntervalLight
        End Get
        Set(ByVal Value As Integer)
            _IntervalLight = Value
            ' The timer takes the value directly. Each tick moves one fade step, so a full fade
            ' lasts IntervalLight times CountStepLight: for example, 20 and 10 give 200
            ' milliseconds.
            TimerLight.Interval = Value
        End Set
    End Property
    Dim _IntervalLight As Integer

    <Category("BkGd"), Description("Количество шагов смены цвета при подсветке фона")> Property CountStepLight() As Integer
        Get
            CountStepLight = _CountStepLight
        End Get
        Set(ByVal Value As Integer)
            ' kol is not reset here, so a change made while faded keeps the current step and
            ' measures it against the new count.
            _CountStepLight = Value
            setKoefBkGdColor()
        End Set
    End Property
    Dim _CountStepLight As Integer

    'GaugeScale
    <Category("GaugeScale"), Description("Поворот шкалы")> Property ScaleReverse() As Boolean
        Get
            ScaleReverse = _ScaleReverse
        End Get
        Set(ByVal Value As Boolean)
            ' DefAngle is rebuilt from Value in the new direction, and AngleAnimation follows it.
            ' The next drag's jump test then compares against where the marker now stands.
            _ScaleReverse = Value
            AngleActualityGotFromValue()
            AngleAnimation = DefAngle
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleReverse As Boolean

    <Category("GaugeScale"), Description("Стартовый угол шкалы")> Property AngleRotateStart() As Integer
        Get
            AngleRotateStart = _AngleRotateStart
        End Get
        Set(ByVal Value As Integer)
            ' Half-width in degrees of the dead zone on each side of straight down. The scale
            ' sweeps 360 minus twice this, so 45 gives 270 degrees; the angle is then rebuilt as
            ' in ScaleReverse.
            _AngleRotateStart = Value
            AngleActualityGotFromValue()
            AngleAnimation = DefAngle
            Me.Refresh()
        End Set
    End Property
    Dim _AngleRotateStart As Integer

    <Category("GaugeScale"), Description("Цвет цифр на шкале")> Property ScaleNumberColor() As Color
        Get
            ScaleNumberColor = _ScaleNumberColor
        End Get
        Set(ByVal Value As Color)
            _ScaleNumberColor = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleNumberColor As Color

    <Category("GaugeScale"), Description("Видимость цифр на шкале")> Property ScaleNumberVisible() As Boolean
        Get
            ScaleNumberVisible = _ScaleNumberVisible
        End Get
        Set(ByVal Value As Boolean)
            _ScaleNumberVisible = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleNumberVisible As Boolean

    <Category("GaugeScale"), Description("Ширина рисок шкалы")> Property ScaleLineWidth() As Integer
        Get
            ScaleLineWidth = _ScaleLineWidth
        End Get
        Set(ByVal Value As Integer)
            _ScaleLineWidth = Value
            Me.Refresh()

        End Set
    End Property
    Dim _ScaleLineWidth As Integer

    <Category("GaugeScale"), Description("Ширина линии шкалы")> Property ScaleArcWidth() As Integer
        Get
            ScaleArcWidth = _ScaleArcWidth
        End Get
        Set(ByVal Value As Integer)
            _ScaleArcWidth = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleArcWidth As Integer

    <Category("GaugeScale"), Description("Цвет шкалы")> Property ScaleColor() As Color
        Get
            ScaleColor = _ScaleColor
        End Get
        Set(ByVal Value As Color)
            _ScaleColor = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleColor As Color

    <Category("GaugeScale"), Description("Радиус шкалы")> Property ScaleRadius() As Integer
        Get
            ScaleRadius = _ScaleRadius
        End Get
        Set(ByVal Value As Integer)
            ' Radius of the scale arc and of the inner end of each tick.
            _ScaleRadius = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleRadius As Integer

    <Category("GaugeScale"), Description("Полный радиус шкалы (с учитыванием рисок)")> Property ScaleRadius2() As Integer
        Get
            ScaleRadius2 = _ScaleRadius2
        End Get
        Set(ByVal Value As Integer)
            ' Radius of the outer end of each tick. A value below ScaleRadius draws the ticks
            ' inward from the arc.
            _ScaleRadius2 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleRadius2 As Integer

    <Category("GaugeScale"), Description("Интервал значений")> Property ScaleInterval() As Double
        Get
            ScaleInterval = _ScaleInterval
        End Get
        Set(ByVal Value As Double)
            ' Kept only when strictly below max minus min, so with a range of 0 to 100 a value of
            ' 100 is refused. DrawScale derives the tick count from it.
            If Value < max - min Then
                _ScaleInterval = Value
                Me.Refresh()
            End If
        End Set
    End Property
    Dim _ScaleInterval As Double = 10

    Dim min As Integer
    Dim max As Integer = 100

    <Category("GaugeScale"), Description("Максимальное значение")> Property ScaleMax() As Integer
        Get
            ScaleMax = max
        End Get
        Set(ByVal Value As Integer)
            ' ScaleMin and ScaleMax are stored as given. The clamping in Value and the angle
            ' mapping read them the next time Value is set or dragged.
            max = Value
            Me.Refresh()
        End Set
    End Property

    <Category("GaugeScale"), Description("Минимальное значение")> Property ScaleMin() As Integer
        Get
            ScaleMin = min
        End Get
        Set(ByVal Value As Integer)
            min = Value
            Me.Refresh()
        End Set
    End Property

    <Category("GaugeScale"), Description("Стиль")> Property ScaleStyle() As myScaleStyle
        Get
            ScaleStyle = _ScaleStyle
        End Get
        Set(ByVal Value As myScaleStyle)
            _ScaleStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleStyle As myScaleStyle

    <Category("GaugeScale"), Description("Размер шрифта")> Property ScaleSizeFont() As Single
        Get
            ScaleSizeFont = _ScaleSizeFont
        End Get
        Set(ByVal Value As Single)
            _ScaleSizeFont = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleSizeFont As Single

    <Category("GaugeScale"), Description("Радиус рисования значений шкалы")> Property ScaleRadiusText() As Integer
        Get
            ScaleRadiusText = _ScaleRadiusText
        End Get
        Set(ByVal Value As Integer)
            ' Style1 places each number this far below the centre and then turns it around the
            ' centre. Style2 anchors each number at this radius, beside its tick.
            _ScaleRadiusText = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleRadiusText As Integer

    <Category("GaugeScale"), Description("Цвет подсветки значений шкалы")> Property ScaleLightColor() As Color
        Get
            ScaleLightColor = _ScaleLightColor
        End Get
        Set(ByVal Value As Color)
            _ScaleLightColor = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleLightColor As Color

    <Category("GaugeScale"), Description("Вкл/Выкл подсветки значений шкалы")> Property ScaleLight() As Boolean
        Get
            ScaleLight = _ScaleLight
        End Get
        Set(ByVal Value As Boolean)
            ' Lights the number nearest Value in ScaleLightColor. DrawScale shows the light only
            ' while dragging or while ScaleLightCurrentValue is on.
            _ScaleLight = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleLight As Boolean

    <Category("GaugeScale"), Description("Вкл/Выкл подсветки ближайшего текущего значения шкалы")> Property ScaleLightCurrentValue() As Boolean
        Get
            ScaleLightCurrentValue = _ScaleLightCurrentValue
        End Get
        Set(ByVal Value As Boolean)
            _ScaleLightCurrentValue = Value
            Me.Refresh()
        End Set
    End Property
    Dim _ScaleLightCurrentValue As Boolean

    'Marker
    <Category("Marker"), Description("Высота маркера")> Property MarkerHeight() As Integer
        Get
            MarkerHeight = _MarkerHeight
        End Get
        Set(ByVal Value As Integer)
            _MarkerHeight = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerHeight As Integer

    <Category("Marker"), Description("Ширина маркера")> Property MarkerWidth() As Integer
        Get
            MarkerWidth = _MarkerWidth
        End Get
        Set(ByVal Value As Integer)
            _MarkerWidth = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerWidth As Integer

    <Category("Marker"), Description("Позиция маркера")> Property MarkerPosition() As Integer
        Get
            MarkerPosition = _MarkerPosition
        End Get
        Set(ByVal Value As Integer)
            ' Distance in knob pixels from the knob centre to the centre of the marker shape.
            _MarkerPosition = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerPosition As Integer

    <Category("Marker"), Description("Стиль градиента маркера")> Property MarkerGradientStyle() As myGradientStyle
        Get
            MarkerGradientStyle = _MarkerGradientStyle
        End Get
        Set(ByVal Value As myGradientStyle)
            _MarkerGradientStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerGradientStyle As myGradientStyle

    <Category("Marker"), Description("Стиль маркера")> Property MarkerStyle() As myMarkerStyle
        Get
            MarkerStyle = _MarkerStyle
        End Get
        Set(ByVal Value As myMarkerStyle)
            _MarkerStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerStyle As myMarkerStyle

    <Category("Marker"), Description("Цвет подсветки маркера")> Property MarkerLightColor1() As Color
        Get
            MarkerLightColor1 = _MarkerLightColor1
        End Get
        Set(ByVal Value As Color)
            _MarkerLightColor1 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerLightColor1 As Color

    <Category("Marker"), Description("Цвет подсветки маркера")> Property MarkerLightColor2() As Color
        Get
            MarkerLightColor2 = _MarkerLightColor2
        End Get
        Set(ByVal Value As Color)
            _MarkerLightColor2 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerLightColor2 As Color

    <Category("Marker"), Description("Цвет маркера")> Property MarkerColor1() As Color
        Get
            MarkerColor1 = _MarkerColor1
        End Get
        Set(ByVal Value As Color)
            _MarkerColor1 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerColor1 As Color

    <Category("Marker"), Description("Цвет маркера")> Property MarkerColor2() As Color
        Get
            MarkerColor2 = _MarkerColor2
        End Get
        Set(ByVal Value As Color)
            _MarkerColor2 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerColor2 As Color

    <Category("Marker"), Description("Вкл/Выкл подсветки маркера")> Property MarkerLight() As Boolean
        Get
            MarkerLight = _MarkerLight
        End Get
        Set(ByVal Value As Boolean)
            ' The marker uses MarkerLightColor1 and 2 while the pointer is over the knob. The
            ' mouse handlers invalidate the knob on entry and on leave to switch the colours.
            _MarkerLight = Value
            Me.Refresh()
        End Set
    End Property
    Dim _MarkerLight As Boolean

    'Knob
    <Category("Knob"), Description("Цвет градиента")> Property GradientColor1() As Color
        Get
            GradientColor1 = _GradientColor1
        End Get
        Set(ByVal Value As Color)
            ' In create_Knob the body fills from GradientColor1 to GradientColor2, while the bevel
            ' and the cap use the reverse order.
            _GradientColor1 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _GradientColor1 As Color

    <Category("Knob"), Description("Цвет градиента")> Property GradientColor2() As Color
        Get
            GradientColor2 = _GradientColor2
        End Get
        Set(ByVal Value As Color)
            _GradientColor2 = Value
            Me.Refresh()
        End Set
    End Property
    Dim _GradientColor2 As Color

    <Category("Knob"), Description("Радиус колпачка")> Property CapRadius() As Integer
        Get
            CapRadius = _CapRadius
        End Get
        Set(ByVal Value As Integer)
            ' A cap larger than the knob radius is refused without an error.
            If Value <= _KnobRadius Then
                _CapRadius = Value
                Me.Refresh()
            End If
        End Set
    End Property
    Dim _CapRadius As Integer

    <Category("Knob"), Description("Радиус кнопки")> Property KnobRadius() As Integer
        Get
            KnobRadius = _KnobRadius
        End Get
        Set(ByVal Value As Integer)
            _KnobRadius = Value
            ' The knob moves by half the change in size, so its centre stays put. A width of 40
            ' set to radius 15 moves it 5 pixels right and down and leaves it 30 wide. Width and
            ' height both become the diameter, so the width difference serves for both axes.
            Knob.Location = New Point(Knob.Location.X + ((Knob.Width - _KnobRadius * 2) / 2), Knob.Location.Y + ((Knob.Width - _KnobRadius * 2) / 2))
            Knob.Width = _KnobRadius * 2
            Knob.Height = _KnobRadius * 2
            Me.Refresh()
        End Set
    End Property
    Dim _KnobRadius As Integer

    <Category("Knob"), Browsable(False), Description("Стиль градиента колпачка")> Property CapReflection() As myCapReflection
        Get
            Return _CapReflection
        End Get
        Set(ByVal Value As myCapReflection)
            _CapReflection = Value
            Me.Refresh()
        End Set
    End Property
    Dim _CapReflection As myCapReflection

    <Category("Knob"), Description("Стиль кнопки")> Property KnobStyle() As myKnobStyle
        Get
            KnobStyle = _KnobStyle
        End Get
        Set(ByVal Value As myKnobStyle)
            _KnobStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _KnobStyle As myKnobStyle

    <Category("Knob"), Description("Стиль кнопки")> Property KnobVisibleStyle() As myKnobVisibleStyle
        Get
            KnobVisibleStyle = _KnobVisibleStyle
        End Get
        Set(ByVal Value As myKnobVisibleStyle)
            _KnobVisibleStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _KnobVisibleStyle As myKnobVisibleStyle

    <Category("Knob"), Description("Стиль градиента колпачка")> Property CapGradientStyle() As myInnerGradientStyle
        Get
            CapGradientStyle = _CapGradientStyle
        End Get
        Set(ByVal Value As myInnerGradientStyle)
            _CapGradientStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _CapGradientStyle As myInnerGradientStyle

    <Category("Knob"), Description("Стиль градиента кнопки")> Property KnobGradientStyle() As myGradientStyle
        Get
            KnobGradientStyle = _KnobGradientStyle
        End Get
        Set(ByVal Value As myGradientStyle)
            _KnobGradientStyle = Value
            Me.Refresh()
        End Set
    End Property
    Dim _KnobGradientStyle As myGradientStyle

    <Category("Knob"), Description("Рисовать контур")> Property KnobDrawContur() As Boolean
        Get
            KnobDrawContur = _KnobDrawContur
        End Get
        Set(ByVal Value As Boolean)
            _KnobDrawContur = Value
            Me.Refresh()
        End Set
    End Property
    Dim _KnobDrawContur As Boolean

    <Category("Knob"), Description("Цвет контура")> Property KnobDrawColor() As Color
        Get
            KnobDrawColor = _KnobDrawColor
        End Get
        Set(ByVal Value As Color)
            _KnobDrawColor = Value
            Me.Refresh()
        End Set
    End Property
    Dim _KnobDrawColor As Color

    ''' <summary>
    ''' True from the first move over the knob until it leaves. It gates the marker light colours
    ''' and the wheel handler.
    ''' </summary>
    Dim MouseEnterControl As Boolean
    ''' <summary>
    ''' True from MouseDown to MouseUp. It makes the Value setter skip the angle rebuild and lets
    ''' DrawScale light the nearest number.
    ''' </summary>
    Dim InMouseDown As Boolean
    ''' <summary>
    ''' Marker angle in whole degrees from straight down, growing clockwise on screen: 90 is left,
    ''' 180 up and 270 right. MouseOnKnob clamps it to AngleRotateStart through 360 minus that.
    ''' </summary>
    Dim DefAngle As Integer
    ''' <summary>
    ''' Last accepted angle. MouseOnKnob's jump test compares each new angle against it.
    ''' </summary>
    Dim AngleAnimation As Integer
    Dim IsMouseMove_ As Boolean
    ''' <summary>
    ''' Point size, before myKOEF is applied, of the red text drawn by both Paint handlers.
    ''' </summary>
    Dim GaugeSizeFont As Single = 10
    Dim tmpObj As Object

#End Region


#Region "Knob_MouseMouseUpMouseMove"

    ''' <summary>
    ''' Runs once, guarded by KnobInitialized, from Load or the first Resize. It takes the knob
    ''' radius from the designer size and syncs the angle and the label to Value.
    ''' </summary>
    Private Sub KnobInitial()
        KnobInitialized = True
        ' Set on the field rather than through KnobRadius, so the knob keeps its designer location
        ' instead of being shifted.
        _KnobRadius = Knob.Width / 2
        AngleActualityGotFromValue()
        AngleAnimation = DefAngle
        Knob.Cursor = Cursors.Hand
        Label.Text = _Value.ToString
        Label.Update()
    End Sub

#End Region

    ''' <summary>
    ''' Each paint receives a new Graphics, so every drawing routine calls this first to apply the
    ''' two chosen modes.
    ''' </summary>
    Private Sub SetQualitySettings(ByVal g As System.Drawing.Graphics)
        g.CompositingQuality = CompositingQuality
        g.SmoothingMode = SmoothingMode
    End Sub

    Private Sub Gauge_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not KnobInitialized Then KnobInitial()
    End Sub

    Private Sub Gauge_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the control square. Setting one side raises Resize again, but on that nested call
        ' the sides already match, so nothing more changes.
        If Me.Width <> Me.Height Then
            If oldSizeW <> Me.Width Then
                Me.Height = Me.Width
            Else
                Me.Width = Me.Height
            End If
        End If
        ' Draw_text runs on every resize, so myKOEF, the knob centring and the label layout follow
        ' the new size.
        If Not KnobInitialized Then KnobInitial()
        Draw_text()
    End Sub

    Private Sub Gauge_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '---------------------------------------------------------------------
        create_bkGd(e.Graphics)
        DrawScale(e.Graphics)
        '---------------------------------------------------------------------
        If Not DIA = _Password Then
            Dim _Font As Font
            _Font = New Font("Microsoft Sans Serif", CSng(GaugeSizeFont * myKOEF), System.Drawing.FontStyle.Bold)
            Dim CalcSizeFont As Single
            ' Converts points to pixels for GraphicsPath.AddString, which takes its em size in
            ' world units. At 96 dpi, a 10-point font gives 96 * 10 / 72 = 13.3 pixels.
            CalcSizeFont = Me.CreateGraphics.DpiY * _Font.SizeInPoints / 72

            Dim _Font_Calc As Font
            _Font_Calc = New Font("Microsoft Sans Serif", CalcSizeFont, System.Drawing.FontStyle.Bold)

            Dim SideBuilder_graphicpath As New System.Drawing.Drawing2D.GraphicsPath
            SideBuilder_graphicpath.AddString("password", _Font_Calc.FontFamily, _Font_Calc.Style, CalcSizeFont, New PointF(0, 0), StringFormat.GenericDefault)
            ' The bounds of the text drawn at the origin give its width and offset, which are used
            ' to centre the text.
            Dim myRect As System.Drawing.RectangleF = SideBuilder_graphicpath.GetBounds
            e.Graphics.DrawString("password", _Font_Calc, Drawing.Brushes.Red, (Me.Width / 2) - (myRect.Width / 2) - (myRect.X) - myRect.X - myRect.X - myRect.X, (Me.Height / 2) - (myRect.Height / 2) - (myRect.Y) - myRect.Y)
        End If
    End Sub

#Region "Knob"

    ''' <summary>
    ''' Scales the fonts against the designer size of 150, keeps the knob centred and lays the
    ''' label out from LocationLabel and SizeLabel at that scale.
    ''' </summary>
    Private Sub Draw_text()
        ' A gauge 300 wide gives myKOEF 2, which doubles the label layout and every font size
        ' drawn after this.
        myKOEF = Me.Width / 150
        ' The Double quotients are rounded to whole pixels when the Point is built.
        Knob.Location = New Point((Me.Width - Knob.Width) / 2, (Me.Height - Knob.Height) / 2)
        Label.Location = New Point(_LocationLabel.X * myKOEF, _LocationLabel.Y * myKOEF)
        Label.Size = New Size(_SizeLabel.Width * myKOEF, _SizeLabel.Height * myKOEF)
    End Sub

    ''' <summary>
    ''' Fills the knob, the cap or the marker and releases the brush. Center runs from Color2 in the
    ''' middle to Color1 at the edge, GradationsGray is Vertical in the grey of each colour.
    ''' </summary>
    Private Sub FillGradient(ByVal G As Graphics, ByVal path As Drawing2D.GraphicsPath, ByVal style As myGradientStyle, ByVal color1 As Color, ByVal color2 As Color)
        ' Vertical is the default, so Vertical and GradationsGray share the linear fill below.
        Dim mode As Drawing2D.LinearGradientMode = Drawing2D.LinearGradientMode.Vertical
        Select Case style
            Case myGradientStyle.Center
                Using b As New Drawing2D.PathGradientBrush(path)
                    b.CenterColor = color2
                    b.SurroundColors = New Color() {color1}
                    G.FillPath(b, path)
                End Using
                ' Center needs no linear brush, so it returns right after its own fill.
                Return
            Case myGradientStyle.Horizontal
                mode = Drawing2D.LinearGradientMode.Horizontal
            Case myGradientStyle.GradationsGray
                ' The grey level is the whole-number mean of the three channels, so (200, 100, 0)
                ' becomes (100, 100, 100) while the alpha is kept.
                Dim g1 As Integer = (CInt(color1.R) + color1.G + color1.B) \ 3
                Dim g2 As Integer = (CInt(color2.R) + color2.G + color2.B) \ 3
                color1 = Color.FromArgb(color1.A, g1, g1, g1)
                color2 = Color.FromArgb(color2.A, g2, g2, g2)
        End Select
        ' The brush spans the path's bounding box, so the gradient runs across the shape itself
        ' and not across the whole picture box.
        Using v As New Drawing2D.LinearGradientBrush(path.GetBounds, color1, color2, mode)
            v.GammaCorrection = gamaSwitch
            G.FillPath(v, path)
        End Using
    End Sub

    Private Sub create_Knob(ByVal G As Graphics)
        SetQualitySettings(G)
        ' The knob's diameter in pixels. Every other measure in the knob drawing is taken from it.
        Dim d As Integer = Knob.Width
        Dim knobPath As New Drawing2D.GraphicsPath
        ' The ellipse is one pixel smaller than the box, so its outline stays inside the visible
        ' region.
        knobPath.AddEllipse(0, 0, d - 1, d - 1)
        ' Clipping the picture box to the circle lets the scale show at the corners.
        If Knob.Region Is Nothing OrElse Not Knob.Region.GetBounds(G).Size.Equals(New SizeF(d, d)) Then
            Dim clip As New Drawing2D.GraphicsPath
            clip.AddEllipse(0, 0, d, d)
            Knob.Region = New Region(clip)
        End If
        If KnobVisibleStyle <> myKnobVisibleStyle.Cap Then
            FillGradient(G, knobPath, KnobGradientStyle, GradientColor1, GradientColor2)
            ' Style1 adds a bevel: an inner ring at nine tenths with the gradient reversed.
            If KnobStyle = myKnobStyle.Style1 Then
                Dim bevel As New Drawing2D.GraphicsPath
                bevel.AddEllipse(d * 0.05F, d * 0.05F, d * 0.9F - 1, d * 0.9F - 1)
                FillGradient(G, bevel, KnobGradientStyle, GradientColor2, GradientColor1)
            End If
            ' The outline is drawn after the bevel, so it stays visible over it.
            If KnobDrawContur Then G.DrawPath(New Pen(KnobDrawColor), knobPath)
        End If
        If KnobVisibleStyle <> myKnobVisibleStyle.Knob And CapRadius > 0 Then
            ' Centre of the knob. The cap is a circle of CapRadius around it.
            Dim c As Single = d / 2
            Dim capPath As New Drawing2D.GraphicsPath
            capPath.AddEllipse(c - CapRadius, c - CapRadius, CapRadius * 2, CapRadius * 2)
            FillGradient(G, capPath, CapGradientStyle, GradientColor2, GradientColor1)
            ' Translucent white at alpha 60, so the cap colours show through the reflection.
            Dim glint As New SolidBrush(Color.FromArgb(60, Color.White))
            If CapReflection = myCapReflection.Blik Then
                G.FillEllipse(glint, c - CapRadius * 0.7F, c - CapRadius * 0.8F, CapRadius * 0.9F, CapRadius * 0.6F)
            Else
                G.DrawEllipse(New Pen(glint, 2), c - CapRadius + 2, c - CapRadius + 2, CapRadius * 2 - 4, CapRadius * 2 - 4)
            End If
        End If
        ' The marker is drawn last, so it lies over the body and the cap.
        create_Marker(G, d)
    End Sub

    ''' <summary>
    ''' The marker is built upright around (0, 0), pointing down, then turned by DefAngle and
    ''' moved MarkerPosition from the centre: at 0 it points down, at 90 left, at 180 up.
    ''' </summary>
    Private Sub create_Marker(ByVal G As Graphics, ByVal d As Integer)
        ' A zero or negative width or height draws no marker. The two half sizes give a shape
        ' centred on (0, 0).
        If MarkerWidth <= 0 Or MarkerHeight <= 0 Then Exit Sub
        Dim w As Single = MarkerWidth / 2
        Dim h As Single = MarkerHeight / 2
        Dim markerPath As New Drawing2D.GraphicsPath
        Select Case MarkerStyle
            Case myMarkerStyle.Circle
                markerPath.AddEllipse(-w, -h, w * 2, h * 2)
            Case myMarkerStyle.Diamond
                markerPath.AddPolygon(New PointF() {New PointF(0, -h), New PointF(w, 0), New PointF(0, h), New PointF(-w, 0)})
            Case myMarkerStyle.Style1
                markerPath.AddPolygon(New PointF() {New PointF(-w, -h), New PointF(w, -h), New PointF(0, h)})
        End Select
        Dim color1 As Color = MarkerColor1
        Dim color2 As Color = MarkerColor2
        ' Light colours apply only when MarkerLight is on and the pointer is over the knob.
        If MarkerLight And MouseEnterControl Then
            color1 = MarkerLightColor1
            color2 = MarkerLightColor2
        End If
        Dim a As Double = DefAngle * Math.PI / 180
        Dim m As New Drawing2D.Matrix
        ' Matrix methods prepend by default, so points are first turned about the shape's own
        ' origin and then moved. With MarkerPosition 20 and DefAngle 90, the centre lands 20
        ' pixels left of the knob centre.
        m.Translate(d / 2 - MarkerPosition * Math.Sin(a), d / 2 + MarkerPosition * Math.Cos(a))
        m.Rotate(DefAngle)
        G.Transform = m
        FillGradient(G, markerPath, MarkerGradientStyle, color1, color2)
        If MarkerStyle = myMarkerStyle.Style1 Then G.DrawPath(New Pen(color2), markerPath)
        ' Later drawing on the same Graphics, such as the red text in Knob_Paint, must not inherit
        ' the marker transform.
        G.ResetTransform()
    End Sub

#End Region

#Region "DrawInner Gradient"


    Private Sub create_bkGd(ByVal graphic As System.Drawing.Graphics)
        SetQualitySettings(graphic)
        Dim BackgroundInnerGradient_GraphicsPath As System.Drawing.Drawing2D.GraphicsPath
        BackgroundInnerGradient_GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        ' Each of the three Style1 rings is a path of two ellipses. The default alternate fill
        ' mode paints only the area between them.
        Select Case BkGdStyle
            Case myBkGdStyle.Style1
                ' With BkGdWidth 140 and border 20, the outer ellipse is 140 wide and the inner
                ' one is 120 wide, inset 10 on each side.
                BackgroundInnerGradient_GraphicsPath.AddEllipse(New RectangleF((Me.Width / 2) - (BkGdWidth / 2), (Me.Height / 2) - (BkGdHeight / 2), BkGdWidth, BkGdHeight))
                BackgroundInnerGradient_GraphicsPath.AddEllipse(New RectangleF((Me.Width / 2) - (BkGdWidth / 2) + (BkGdBorderWidth / 2), (Me.Height / 2) - (BkGdHeight / 2) + (BkGdBorderWidth / 2), BkGdWidth - BkGdBorderWidth, BkGdHeight - BkGdBorderWidth))
                ' The gradient runs diagonally, from the top-left corner of the ring's bounds to
                ' the bottom-right corner.
                Dim gp_1 As New Point(BackgroundInnerGradient_GraphicsPath.GetBounds.X, BackgroundInnerGradient_GraphicsPath.GetBounds.Y)
                Dim gp_2 As New Point(BackgroundInnerGradient_GraphicsPath.GetBounds.X + BackgroundInnerGradient_GraphicsPath.GetBounds.Width, BackgroundInnerGradient_GraphicsPath.GetBounds.Y + BackgroundInnerGradient_GraphicsPath.GetBounds.Height)
                Dim PathBrushLeftTop As New Drawing.Drawing2D.LinearGradientBrush(gp_1, gp_2, bkgdGR_CurrentColor1, bkgdGR_CurrentColor2)
                PathBrushLeftTop.GammaCorrection = gamaSwitch

                '/////////////////////////////////////////////////////////////////////////////
                Dim BackgroundInnerGradient_GraphicsPath_darn As New System.Drawing.Drawing2D.GraphicsPath
                ' A second ring with the colours swapped. Its inner edge lies border/8 outside the
                ' first ring's inner edge, 2.5 pixels for a border of 20, and its outer edge
                ' starts border/10 inside the left and top of the outer edge.
                BackgroundInnerGradient_GraphicsPath_darn.AddEllipse(New RectangleF((Me.Width / 2) - (BkGdWidth / 2) + (BkGdBorderWidth / 10), (Me.Height / 2) - (BkGdHeight / 2) + (BkGdBorderWidth / 10), BkGdWidth - (BkGdBorderWidth / 3), BkGdHeight - (BkGdBorderWidth / 3)))
                BackgroundInnerGradient_GraphicsPath_darn.AddEllipse(New RectangleF((Me.Width / 2) - (BkGdWidth / 2) + (BkGdBorderWidth / 2) - (BkGdBorderWidth / 8), (Me.Height / 2) - (BkGdHeight / 2) + (BkGdBorderWidth / 2) - (BkGdBorderWidth / 8), BkGdWidth - BkGdBorderWidth + (BkGdBorderWidth / 4), BkGdHeight - BkGdBorderWidth + (BkGdBorderWidth / 4)))
                Dim gp_1_darn As New Point(BackgroundInnerGradient_GraphicsPath_darn.GetBounds.X, BackgroundInnerGradient_GraphicsPath_darn.GetBounds.Y)
                Dim gp_2_darn As New Point(BackgroundInnerGradient_GraphicsPath_darn.GetBounds.X + BackgroundInnerGradient_GraphicsPath_darn.GetBounds.Width, BackgroundInnerGradient_GraphicsPath_darn.GetBounds.Y + BackgroundInnerGradient_GraphicsPath_darn.GetBounds.Height)
                Dim PathBrushLeftTop_darn As New Drawing.Drawing2D.LinearGradientBrush(gp_1_darn, gp_2_darn, bkgdGR_CurrentColor2, bkgdGR_CurrentColor1)
                PathBrushLeftTop_darn.GammaCorrection = gamaSwitch
                '/////////////////////////////////////////////////////////////////////////////

                Dim BackgroundInnerGradient_GraphicsPath_light As New System.Drawing.Drawing2D.GraphicsPath
                ' A band 5 pixels wide just outside the inner edge, in the first ring's colour
                ' order.
                BackgroundInnerGradient_GraphicsPath_light.AddEllipse(New RectangleF((Me.Width / 2) - (BkGdWidth / 2) + (BkGdBorderWidth / 2) - 5, (Me.Height / 2) - (BkGdHeight / 2) + (BkGdBorderWidth / 2) - 5, BkGdWidth - BkGdBorderWidth + 10, BkGdHeight - BkGdBorderWidth + 10))
                BackgroundInnerGradient_GraphicsPath_light.AddEllipse(New RectangleF((Me.Width / 2) - (BkGdWidth / 2) + (BkGdBorderWidth / 2), (Me.Height / 2) - (BkGdHeight / 2) + (BkGdBorderWidth / 2), BkGdWidth - BkGdBorderWidth, BkGdHeight - BkGdBorderWidth))
                Dim gp_1_light As New Point(BackgroundInnerGradient_GraphicsPath_light.GetBounds.X, BackgroundInnerGradient_GraphicsPath_light.GetBounds.Y)
                Dim gp_2_light As New Point(BackgroundInnerGradient_GraphicsPath_light.GetBounds.X + BackgroundInnerGradient_GraphicsPath_light.GetBounds.Width, BackgroundInnerGradient_GraphicsPath_light.GetBounds.Y + BackgroundInnerGradient_GraphicsPath_light.GetBounds.Height)
                Dim PathBrushLeftTop_light As New Drawing.Drawing2D.LinearGradientBrush(gp_1_light, gp_2_light, bkgdGR_CurrentColor1, bkgdGR_CurrentColor2)
                PathBrushLeftTop_light.GammaCorrection = gamaSwitch
                ' Fill order sets the layering: the swapped ring covers most of the first, and the
                ' narrow band sits on top of both.
                graphic.FillPath(PathBrushLeftTop, BackgroundInnerGradient_GraphicsPath)
                graphic.FillPath(PathBrushLeftTop_darn, BackgroundInnerGradient_GraphicsPath_darn)
                graphic.FillPath(PathBrushLeftTop_light, BackgroundInnerGradient_GraphicsPath_light)
                PathBrushLeftTop.Dispose()
                PathBrushLeftTop_darn.Dispose()
                PathBrushLeftTop_light.Dispose()
                BackgroundInnerGradient_GraphicsPath_darn.Dispose()
                BackgroundInnerGradient_GraphicsPath_light.Dispose()
        End Select
        ' The outer path exists for every style, so it is released outside the Select.
        BackgroundInnerGradient_GraphicsPath.Dispose()
    End Sub
#End Region


    Private Sub DrawScale(ByVal graphic As System.Drawing.Graphics)
        ' Any exception inside is caught and dropped, so Paint still goes on to the red text even
        ' when the scale fails part way.
        Try
            SetQualitySettings(graphic)

            Dim _Font As Font
            ' Scaled by myKOEF and then converted to pixels below, as in Gauge_Paint.
            _Font = New Font("Microsoft Sans Serif", CSng(ScaleSizeFont * myKOEF), System.Drawing.FontStyle.Bold)
            Dim CalcSizeFont As Single
            CalcSizeFont = graphic.DpiY * _Font.SizeInPoints / 72

            Dim SideBuilder_graphicpath As New System.Drawing.Drawing2D.GraphicsPath()

            Select Case ScaleStyle
                Case myScaleStyle.Style1
                    ' GDI+ measures arc angles clockwise from the right. Starting at 90 plus
                    ' AngleRotateStart and sweeping 360 minus twice that leaves the gap at the
                    ' bottom, from lower right to lower left.
                    SideBuilder_graphicpath.AddArc(CInt(Me.Width / 2) - ScaleRadius, CInt(Me.Height / 2) - ScaleRadius, ScaleRadius * 2, ScaleRadius * 2, 90 + AngleRotateStart, 360 - (AngleRotateStart * 2))
                    Dim p, p2, a0, kx, a_del
                    Dim xc, yc
                    Dim Scale_style1CenterLine_coord() As System.Drawing.Point
                    p = ScaleRadius()
                    p2 = ScaleRadius2()
                    a0 = (AngleRotateStart + 90) * Math.PI / 180
                    ' Number of intervals. A range of 0 to 100 with ScaleInterval 10 gives 10,
                    ' hence 11 ticks; with AngleRotateStart 45, a_del is 27 degrees and a0 is 135.
                    kx = Math.Round(Math.Abs(max - min) / ScaleInterval)
                    a_del = ((360 - AngleRotateStart * 2) / (kx)) * Math.PI / 180
                    xc = Me.Width / 2
                    yc = Me.Height / 2
                    ' Holds an inner and an outer point for each tick.
                    ReDim Scale_style1CenterLine_coord(kx * 2 + 1)
                    Dim i As Integer
                    ' Here x is xc minus cos and y is yc plus sin, so an angle of 90 lies straight
                    ' below the centre, 180 right, 270 up and 360 left. From a0 of 135 the ticks
                    ' run from lower right over the top to lower left, each from radius p out to
                    ' p2.
                    For i = 0 To CInt(kx)
                        'i*2 - координаты Х
                        'i*2+1 - координаты Y начала и конечной точек прямой
                        Scale_style1CenterLine_coord(i * 2).X = xc - p * Math.Cos(a0 + i * a_del)
                        Scale_style1CenterLine_coord(i * 2).Y = yc + p * Math.Sin(a0 + i * a_del)
                        Scale_style1CenterLine_coord(i * 2 + 1).X = xc - p2 * Math.Cos(a0 + i * a_del)
                        Scale_style1CenterLine_coord(i * 2 + 1).Y = yc + p2 * Math.Sin(a0 + i * a_del)
                        graphic.DrawLine(New Pen(ScaleColor, ScaleLineWidth), Scale_style1CenterLine_coord(i * 2).X, Scale_style1CenterLine_coord(i * 2).Y, Scale_style1CenterLine_coord(i * 2 + 1).X, Scale_style1CenterLine_coord(i * 2 + 1).Y)
                    Next
                    'Линия закончилась
                    graphic.DrawPath(New Pen(ScaleColor, ScaleArcWidth), SideBuilder_graphicpath)

                    'Drawing number
                    If ScaleNumberVisible Then
                        Dim n, st, en
                        Dim Step__ As Double
                        n = 0

                        ' The first number goes on the tick at a0. Without ScaleReverse that
                        ' number is max, at lower right, so min falls at lower left, where
                        ' DefAngle equals AngleRotateStart.
                        If ScaleReverse Then
                            Step__ = ScaleInterval
                            st = min
                            en = max
                        Else
                            Step__ = -ScaleInterval
                            st = max
                            en = min
                        End If

                        Dim c As Double
                        For c = st To en Step Step__
                            ' Rounding to two places clears the drift from adding a fractional
                            ' step. Because the loop variable itself is rounded, the next step
                            ' starts from the rounded value.
                            c = Math.Round(c, 2)
                            Dim SideBuilder_graphicpathLoc As New System.Drawing.Drawing2D.GraphicsPath
                            ' Drawn at the origin only to measure the text's width and offset.
                            SideBuilder_graphicpathLoc.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(0, 0), StringFormat.GenericDefault)
                            Dim myRect_Loc As System.Drawing.RectangleF = SideBuilder_graphicpathLoc.GetBounds
                            Dim SideBuilder_graphicpathLoc_DrawText As New System.Drawing.Drawing2D.GraphicsPath
                            ' Built centred below the centre at ScaleRadiusText, the spot for an
                            ' angle of 90, before any turning.
                            SideBuilder_graphicpathLoc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF((Me.Width / 2) - (myRect_Loc.Width / 2) - myRect_Loc.X, (Me.Height / 2) + ScaleRadiusText), StringFormat.GenericDefault)
                            ' Numbers on the upper half, with an angle strictly between 180 and
                            ' 360, are first turned 180 degrees about their own middle. After the
                            ' turn around the centre they then read upright instead of upside
                            ' down.
                            If (a0 + n * a_del) * 180 / Math.PI > 180 And (a0 + n * a_del) * 180 / Math.PI < 360 Then
                                Dim MatrixLoc As New Drawing2D.Matrix
                                Dim RotatePoint As Object = New PointF(Me.Width / 2, (Me.Height / 2) + ScaleRadiusText + (myRect_Loc.Y) + (myRect_Loc.Height / 2))
                                MatrixLoc.RotateAt(180, RotatePoint)
                                SideBuilder_graphicpathLoc_DrawText.Transform(MatrixLoc)
                            End If
                            Dim MatrixLoc1 As New Drawing2D.Matrix
                            Dim degreeRotation1
                            ' Turns the number from the 90 spot to its tick: 450 minus the angle.
                            ' The tick at 135 gives 315, which lands at lower right, and the top
                            ' tick at 270 gives 180.
                            degreeRotation1 = (360 - ((a0 + n * a_del) * 180 / Math.PI)) + 90
                            Dim RotatePoint1 As Object = New PointF(Me.Width / 2, (Me.Height / 2))
                            MatrixLoc1.RotateAt(degreeRotation1, RotatePoint1)
                            SideBuilder_graphicpathLoc_DrawText.Transform(MatrixLoc1)
                            ' Lights the number within half a step of Value, unless the next
                            ' number in drawing order is exactly half a step away too, so only one
                            ' number is lit. With step 10 and Value 45 going down from max, 50 is
                            ' skipped and 40 is lit.
                            If (InMouseDown Or ScaleLightCurrentValue) And Math.Abs(c - Value) <= Math.Abs(Step__) / 2 And Not (Math.Abs(c + Step__ - Value) = Math.Abs(Step__) / 2) And ScaleLight Then
                                graphic.FillPath(New SolidBrush(ScaleLightColor), SideBuilder_graphicpathLoc_DrawText)
                            Else
                                graphic.FillPath(New SolidBrush(ScaleNumberColor), SideBuilder_graphicpathLoc_DrawText)
                            End If
                            n = n + 1
                        Next
                    End If
                ' Arc and ticks are the same as in Style1. Only the placement of the numbers
                ' differs.
                Case myScaleStyle.Style2
                    SideBuilder_graphicpath.AddArc(CInt(Me.Width / 2) - ScaleRadius, CInt(Me.Height / 2) - ScaleRadius, ScaleRadius * 2, ScaleRadius * 2, 90 + AngleRotateStart, 360 - (AngleRotateStart * 2))
                    Dim p, p2, a0, kx, a_del
                    Dim xc, yc
                    Dim Scale_style1CenterLine_coord() As System.Drawing.Point
                    p = ScaleRadius()
                    p2 = ScaleRadius2()
                    a0 = (AngleRotateStart + 90) * Math.PI / 180
                    kx = Math.Round(Math.Abs(max - min) / ScaleInterval)
                    a_del = ((360 - AngleRotateStart * 2) / (kx)) * Math.PI / 180
                    xc = Me.Width / 2
                    yc = Me.Height / 2
                    ReDim Scale_style1CenterLine_coord(kx * 2 + 1)
                    Dim i As Integer
                    For i = 0 To CInt(kx)
                        'i*2 - координаты Х
                        'i*2+1 - координаты Y начала и конечной точек прямой
                        Scale_style1CenterLine_coord(i * 2).X = xc - p * Math.Cos(a0 + i * a_del)
                        Scale_style1CenterLine_coord(i * 2).Y = yc + p * Math.Sin(a0 + i * a_del)
                        Scale_style1CenterLine_coord(i * 2 + 1).X = xc - p2 * Math.Cos(a0 + i * a_del)
                        Scale_style1CenterLine_coord(i * 2 + 1).Y = yc + p2 * Math.Sin(a0 + i * a_del)
                        graphic.DrawLine(New Pen(ScaleColor, ScaleLineWidth), Scale_style1CenterLine_coord(i * 2).X, Scale_style1CenterLine_coord(i * 2).Y, Scale_style1CenterLine_coord(i * 2 + 1).X, Scale_style1CenterLine_coord(i * 2 + 1).Y)
                    Next
                    'Линия закончилась
                    graphic.DrawPath(New Pen(ScaleColor, ScaleArcWidth), SideBuilder_graphicpath)

                    'Drawing number
                    If ScaleNumberVisible Then
                        Dim n, st, en
                        Dim Step__ As Double
                        n = 0

                        If ScaleReverse Then
                            Step__ = ScaleInterval
                            st = min
                            en = max
                        Else
                            Step__ = -ScaleInterval
                            st = max
                            en = min
                        End If

                        Dim c As Double
                        For c = st To en Step Step__
                            c = Math.Round(c, 2)

                            Dim x, y
                            ' Anchor point on the circle of radius ScaleRadiusText, at the same
                            ' angle as the tick.
                            x = xc - (ScaleRadiusText * Math.Cos(a0 + n * a_del))
                            y = yc + (ScaleRadiusText * Math.Sin(a0 + n * a_del))

                            Dim SBGP_Loc As New System.Drawing.Drawing2D.GraphicsPath
                            SBGP_Loc.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(0, 0), StringFormat.GenericDefault)
                            Dim myRect_Loc As System.Drawing.RectangleF = SBGP_Loc.GetBounds
                            Dim SBGP_Loc_DrawText As New System.Drawing.Drawing2D.GraphicsPath

                            ' Each test shifts the measured text box relative to the anchor
                            ' according to where the angle falls. An equality test matches only
                            ' when the Double degree comes out exactly on that value. Angles above
                            ' 360, at the lower left, take the same offset as the 270 to 360
                            ' range.
                            If (a0 + n * a_del) * 180 / Math.PI = 360 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width - myRect_Loc.X - (myRect_Loc.Width / 2) - (myRect_Loc.X / 2), y - myRect_Loc.Height - (myRect_Loc.Y / 2)), StringFormat.GenericDefault)
                            End If
                            If (a0 + n * a_del) * 180 / Math.PI = 180 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x, y - myRect_Loc.Height - (myRect_Loc.Y / 2)), StringFormat.GenericDefault)
                            End If
                            If (a0 + n * a_del) * 180 / Math.PI = 270 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width - (myRect_Loc.X / 2), y - myRect_Loc.Height - myRect_Loc.Y - (myRect_Loc.Height / 2) - myRect_Loc.Y), StringFormat.GenericDefault)
                            End If
                            If (a0 + n * a_del) * 180 / Math.PI = 90 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width + (myRect_Loc.X / 2), y), StringFormat.GenericDefault)
                            End If
                            If (a0 + n * a_del) * 180 / Math.PI > 360 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width - myRect_Loc.X - (myRect_Loc.Width / 2) - (myRect_Loc.X / 2), y - myRect_Loc.Height - (myRect_Loc.Y / 2)), StringFormat.GenericDefault)
                            End If

                            If (a0 + n * a_del) * 180 / Math.PI > 90 And (a0 + n * a_del) * 180 / Math.PI < 180 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width + myRect_Loc.X + (myRect_Loc.Width / 2) + (myRect_Loc.X / 2), y - myRect_Loc.Height - (myRect_Loc.Y / 2)), StringFormat.GenericDefault)
                            End If
                            If (a0 + n * a_del) * 180 / Math.PI > 180 And (a0 + n * a_del) * 180 / Math.PI < 270 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width + myRect_Loc.X + (myRect_Loc.Width / 2) + (myRect_Loc.X / 2), y - myRect_Loc.Height - (myRect_Loc.Y / 2)), StringFormat.GenericDefault)
                            End If
                            If (a0 + n * a_del) * 180 / Math.PI > 270 And (a0 + n * a_del) * 180 / Math.PI < 360 Then
                                SBGP_Loc_DrawText.AddString(c.ToString, _Font.FontFamily, _Font.Style, CalcSizeFont, New PointF(x - myRect_Loc.Width - myRect_Loc.X - (myRect_Loc.Width / 2) - (myRect_Loc.X / 2), y - myRect_Loc.Height - (myRect_Loc.Y / 2)), StringFormat.GenericDefault)
                            End If

                            ' Same lighting rule as in Style1, applied to the upright numbers.
                            If (InMouseDown Or ScaleLightCurrentValue) And Math.Abs(c - Value) <= Math.Abs(Step__) / 2 And Not (Math.Abs(c + Step__ - Value) = Math.Abs(Step__) / 2) And ScaleLight Then
                                graphic.FillPath(New SolidBrush(ScaleLightColor), SBGP_Loc_DrawText)
                            Else
                                graphic.FillPath(New SolidBrush(ScaleNumberColor), SBGP_Loc_DrawText)
                            End If
                            n = n + 1
                        Next
                    End If
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Paints the knob, then the same red text as Gauge_Paint, centred on the knob instead of the
    ''' control.
    ''' </summary>
    Private Sub Knob_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Knob.Paint
        Dim G As Graphics = e.Graphics
        create_Knob(G)
        If Not DIA = _Password Then
            Dim _Font As Font
            _Font = New Font("Microsoft Sans Serif", CSng(GaugeSizeFont * myKOEF), System.Drawing.FontStyle.Bold)
            Dim CalcSizeFont As Single
            CalcSizeFont = Me.CreateGraphics.DpiY * _Font.SizeInPoints / 72

            Dim _Font_Calc As Font
            _Font_Calc = New Font("Microsoft Sans Serif", CalcSizeFont, System.Drawing.FontStyle.Bold)

            Dim SideBuilder_graphicpath As New System.Drawing.Drawing2D.GraphicsPath
            SideBuilder_graphicpath.AddString("password", _Font_Calc.FontFamily, _Font_Calc.Style, CalcSizeFont, New PointF(0, 0), StringFormat.GenericDefault)
            Dim myRect As System.Drawing.RectangleF = SideBuilder_graphicpath.GetBounds
            e.Graphics.DrawString("password", _Font_Calc, Drawing.Brushes.Red, (Knob.Width / 2) - (myRect.Width / 2) - (myRect.X) - myRect.X - myRect.X - myRect.X, (Knob.Height / 2) - (myRect.Height / 2) - (myRect.Y) - myRect.Y)
        End If
    End Sub

#Region "BACKGROUNDtimer"

    Private Sub Knob_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Knob.MouseLeave
        MouseEnterControl = False
        ' Pairs with the AddHandler in Knob_MouseMove. Each AddHandler adds one more call, so an
        ' unpaired one would change Value more than once per wheel notch.
        RemoveHandler Knob.MouseWheel, AddressOf Knob_MouseWheel
        ' The marker drops its light colours.
        Knob.Invalidate()
        ' Switching FadeDirection lets a fade toward the light reverse mid-way, continuing from
        ' the current kol.
        If Not FadeDirection = "sub" And Light Then
            FadeDirection = "sub"
            TimerLight.Enabled = True
        End If

    End Sub

    Private Sub Knob_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Knob.MouseMove
        ' Wheel messages go to the focused control, so the knob takes focus as soon as the pointer
        ' moves over it.
        If Not Knob.Focused Then
            Knob.Focus()
        End If
        ' The handler is added only on the first move after entry, so one hover adds it once.
        If Not MouseEnterControl Then
            AddHandler Knob.MouseWheel, AddressOf Knob_MouseWheel
            ' The marker takes its light colours.
            Knob.Invalidate()
        End If
        MouseEnterControl = True
        ' Only a held button turns the knob. A plain hover just lights it.
        If InMouseDown Then
            IsMouseMove_ = False
            MouseOnKnob(e.X, e.Y, False)
            IsMouseMove_ = True
            ' The scale's lit number depends on Value, so the control is repainted at once while
            ' dragging.
            If ScaleLight Then
                Me.Invalidate()
                Me.Update()
            End If
        End If
        If Not FadeDirection = "add" And Light Then
            FadeDirection = "add"
            TimerLight.Enabled = True
        End If
    End Sub

    Private Sub Knob_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Knob.MouseDown
        ' InMouseDown is set before MouseOnKnob, so the Value setter already keeps the pointer's
        ' angle on this first press.
        InMouseDown = True
        Knob.Cursor = Cursors.Hand
        IsMouseMove_ = False
        ' Passing True lets the press jump the marker to any angle, bypassing the drag's jump
        ' test.
        MouseOnKnob(e.X, e.Y, True)
        IsMouseMove_ = True
    End Sub

    Private Sub Knob_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Knob.MouseUp
        Knob.Cursor = Cursors.Hand
        InMouseDown = False
        ' The repaint drops the scale light that was shown only during the drag, unless
        ' ScaleLightCurrentValue keeps it.
        Me.Refresh()
    End Sub

    Private Sub MouseOnKnob(ByVal x As Integer, ByVal y As Integer, ByVal onMouseDown As Boolean)
        Dim yc As Object
        ' Knob centre in the knob's own pixels, matching the mouse coordinates it is compared
        ' with.
        Dim xc As Object = Knob.Width / 2
        yc = Knob.Height / 2
        ' The centre itself gives no direction, so a press or move there leaves the knob as it is.
        If x = xc And y = yc Then Exit Sub
        ' angleGR gives 0 to 180 degrees between the ray straight down from the centre and the
        ' pointer, whichever side the pointer is on.
        DefAngle = angleGR(xc, yc, xc, Knob.Height, x, y)
        ' The right half is mirrored to make the angle grow clockwise all the way round. A pointer
        ' level with the centre on the right gives 90, which becomes 270.
        If x > Knob.Width / 2 Then
            DefAngle = 360 - DefAngle
        End If
        ' With AngleRotateStart 45, a pointer just right of straight down gives 350, which is
        ' clamped to 315.
        If DefAngle > 360 - _AngleRotateStart Then
            DefAngle = 360 - _AngleRotateStart
        End If
        If DefAngle < _AngleRotateStart Then
            DefAngle = _AngleRotateStart
        End If
        ' While dragging, a jump of more than 180 degrees from AngleAnimation is refused and
        ' DefAngle is set back to it. On the first press any jump is allowed. A difference of
        ' exactly 180 during a drag matches neither branch and leaves Value unchanged.
        ' AngleAnimation then follows the kept angle, so only a jump across the dead zone fails.
        If Math.Abs(AngleAnimation - DefAngle) > 180 And Not onMouseDown Then
            DefAngle = AngleAnimation
        ElseIf Math.Abs(AngleAnimation - DefAngle) < 180 Or onMouseDown Then
            ' Only an angle strictly inside the range maps linearly. An angle at either clamped
            ' bound goes to the branch that sets the end value.
            If DefAngle < 360 - _AngleRotateStart And DefAngle > _AngleRotateStart Then
                Knob.Invalidate()
                Knob.Update()
                Dim RoundDigits As Integer = 0
                ' One decimal place when the interval is below 1, whole numbers otherwise.
                If _ScaleInterval < 1 Then
                    RoundDigits = 1
                Else
                    RoundDigits = 0
                End If
                ' With AngleRotateStart 45 and a range of 0 to 100, DefAngle 180 gives 135 * 100 /
                ' 270 = 50. With ScaleInterval 0.5, DefAngle 181 gives 50.4.
                Value = Math.Round((DefAngle - _AngleRotateStart) * Math.Abs(max - min) / (360 - _AngleRotateStart * 2) + min, RoundDigits)
                ' With ScaleReverse the value is mirrored as max + min - Value. This is a second
                ' assignment, so ValueChanged fires twice for one move. Example: min 20, max 100
                ' turn a mapped 30 into 90.
                If ScaleReverse Then
                    Value = max + min - Value
                End If
            Else
                ' At a bound, Value is set to the matching end only if it is not there already, so
                ' holding the pointer in the dead zone does not raise ValueChanged again.
                If DefAngle >= 360 - _AngleRotateStart And Not (Value = If(ScaleReverse, min, max)) Then
                    DefAngle = 360 - _AngleRotateStart
                    Knob.Invalidate()
                    Knob.Update()
                    If ScaleReverse Then
                        Value = min
                    Else
                        Value = max
                    End If
                End If
                If DefAngle <= _AngleRotateStart And Not (Value = If(ScaleReverse, max, min)) Then
                    DefAngle = _AngleRotateStart
                    Knob.Invalidate()
                    Knob.Update()
                    If ScaleReverse Then
                        Value = max
                    Else
                        Value = min
                    End If
                End If
            End If
        End If
        ' Stored after every path, including a refused jump, so the next move is tested against
        ' the angle actually shown.
        AngleAnimation = DefAngle
        Label.Text = _Value.ToString
        Label.Update()
    End Sub

    Private Sub AngleActualityGotFromValue()
        ' Inverse of the map in MouseOnKnob. Example: Value 50, min 0, max 100 and
        ' AngleRotateStart 45 give 50 * 270 / 100 + 45 = 180. ScaleReverse counts from max, as
        ' the mirror there does. The Double result is rounded into the Integer DefAngle. With
        ' max equal to min the division is not finite and that conversion throws.
        DefAngle = If(ScaleReverse, max - _Value, _Value - min) * (360 - _AngleRotateStart * 2) / Math.Abs(max - min) + _AngleRotateStart
    End Sub

    ''' <summary>
    ''' Law of cosines on the triangle formed by the centre, the reference point and the pointer.
    ''' With centre (20, 20), reference (20, 40) and pointer (10, 30), the sides are 14.14, 20 and
    ''' 14.14, giving cos 0.707, which is 45 degrees.
    ''' </summary>
    Public Function angleGR(ByVal xc As Object, ByVal yc As Object, ByVal x0 As Object, ByVal y0 As Object, ByVal x As Object, ByVal y As Object) As Double
        Dim a As Object = distance(xc, yc, x, y)
        Dim c As Object
        Dim angle As Double
        Dim b As Object = distance(x, y, x0, y0)
        c = distance(xc, yc, x0, y0)
        angle = Math.Acos((a ^ 2 + c ^ 2 - b ^ 2) / (2 * a * c))
        ' Radians are converted to degrees and rounded to a whole number, which is why DefAngle
        ' moves in one-degree steps.
        angle = Math.Round(angle * (180 / Math.PI))
        Return angle
    End Function

    ''' <summary>
    ''' Plain Euclidean distance. The Object parameters are converted at run time, so Integer and
    ''' Double arguments both work.
    ''' </summary>
    Public Function distance(ByVal x1 As Object, ByVal y1 As Object, ByVal x2 As Object, ByVal y2 As Object) As Double
        Dim d As Double = Math.Sqrt((x2 - x1) ^ 2 + (y2 - y1) ^ 2)
        Return d
    End Function

    ''' <summary>
    ''' Each tick moves the background colours one step. "add" walks kol up to CountStepLight and
    ''' the light colours, and "sub" walks it back to 0 and the base colours. At either end the
    ''' timer stops and FadeDirection is cleared, so the next hover or leave can start it
    ''' again.
    ''' </summary>
    Private Sub TimerLight_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerLight.Tick
        Dim B, G, R As Object
        ' With base R 200, light R 100 and 4 steps, the step is 25, so the ticks give 175, 150,
        ' 125 and 100. Fractional channels are rounded when passed to FromArgb.
        If FadeDirection = "add" Then
            If kol < CountStepLight Then
                kol = kol + 1

                R = Int(bkgdGR_Color1.R) - DCH_Color1R * kol
                G = Int(bkgdGR_Color1.G) - DCH_Color1G * kol
                B = Int(bkgdGR_Color1.B) - DCH_Color1B * kol
                bkgdGR_CurrentColor1 = System.Drawing.Color.FromArgb(R, G, B)

                R = Int(bkgdGR_Color2.R) - DCH_Color2R * kol
                G = Int(bkgdGR_Color2.G) - DCH_Color2G * kol
                B = Int(bkgdGR_Color2.B) - DCH_Color2B * kol
                bkgdGR_CurrentColor2 = System.Drawing.Color.FromArgb(R, G, B)
                Me.Invalidate()
                Me.Update()
            Else

                ' Reached on the tick after the last step, so the light colour is shown for one
                ' extra interval before the timer stops.
                FadeDirection = String.Empty
                TimerLight.Enabled = False
            End If
        End If
        ' Counts back from the light colour. From kol 4 with the same numbers, the ticks give 125,
        ' 150, 175 and finally 200, the base colour.
        If FadeDirection = "sub" Then
            If kol > 0 Then
                kol = kol - 1
                R = Int(LightColor1.R) + DCH_Color1R * (CountStepLight - kol)
                G = Int(LightColor1.G) + DCH_Color1G * (CountStepLight - kol)
                B = Int(LightColor1.B) + DCH_Color1B * (CountStepLight - kol)
                bkgdGR_CurrentColor1 = System.Drawing.Color.FromArgb(R, G, B)

                R = Int(LightColor2.R) + DCH_Color2R * (CountStepLight - kol)
                G = Int(LightColor2.G) + DCH_Color2G * (CountStepLight - kol)
                B = Int(LightColor2.B) + DCH_Color2B * (CountStepLight - kol)
                bkgdGR_CurrentColor2 = System.Drawing.Color.FromArgb(R, G, B)
                Me.Invalidate()
                Me.Update()
            Else

                FadeDirection = String.Empty
                TimerLight.Enabled = False
            End If
        End If
    End Sub


    Private Sub setKoefBkGdColor()

        ' Recomputed whenever a base colour, a light colour or the step count changes, so every
        ' fade starts and ends on the current colours.
        DCH_Color1R = (Int(bkgdGR_Color1.R) - Int(LightColor1.R)) / (CountStepLight)
        DCH_Color1G = (Int(bkgdGR_Color1.G) - Int(LightColor1.G)) / (CountStepLight)
        DCH_Color1B = (Int(bkgdGR_Color1.B) - Int(LightColor1.B)) / (CountStepLight)

        DCH_Color2R = (Int(bkgdGR_Color2.R) - Int(LightColor2.R)) / (CountStepLight)
        DCH_Color2G = (Int(bkgdGR_Color2.G) - Int(LightColor2.G)) / (CountStepLight)
        DCH_Color2B = (Int(bkgdGR_Color2.B) - Int(LightColor2.B)) / (CountStepLight)

    End Sub
#End Region

#Region "wheel"

    ''' <summary>
    ''' Each notch moves Value by one StepValue, however large e.Delta is. The Value setter clamps
    ''' the result to the range.
    ''' </summary>
    Private Sub Knob_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If MouseEnterControl Then
            If e.Delta > 0 Then
                Value = Me.Value + StepValue
            Else
                Value = Me.Value - StepValue
            End If
        End If
    End Sub
#End Region

End Class
