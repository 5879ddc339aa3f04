' Draws a vertical slider control: a capsule-shaped track painted on PictureBox1 and a capsule
' knob, the Regulator control, whose vertical position stands for an integer Value between
' MinValue and MaxValue, with MinValue at the top. edit_Reg turns Value into a knob position and
' edit_Value turns a knob position back into Value. Dragging, the wheel and clicks on the track
' all end in the Value setter, which clamps the value, moves the knob unless a drag is under way,
' and raises ValueChanged. One TimerLight Tick handler drives two animations: the background
' colour fade started when the pointer enters or leaves, and the slow glide of the knob toward a
' clicked point. Each paint also draws a red question mark while Password differs from the shared
' MyPassword.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms
Imports System
#Region "Вспомогательніе классы"

#End Region

''' <summary>
''' Регулятор
''' </summary>
''' <remarks></remarks>
<ToolboxBitmapAttribute(GetType(Slider), "Slider.png")> _
Public Class Slider
    Inherits UserControl

    Public Shared g As Graphics

    ''' <summary>
    ''' Compared with the instance Password in both paint handlers; while the two differ, a red
    ''' question mark is drawn over the track and the knob.
    ''' </summary>
    Public Shared MyPassword As String = "Art9635"
#Region "Перечисления"
    ''' <summary>
    ''' Действия при клике
    ''' </summary>
    ''' <remarks></remarks>
    Enum TypActionClick
        ''' <summary>
        ''' Отсутствует
        ''' </summary>
        ''' <remarks></remarks>
        None
        ''' <summary>
        ''' Действие к точке
        ''' </summary>
        ''' <remarks></remarks>
        ToPoint
        ''' <summary>
        ''' Добавление шага
        ''' </summary>
        ''' <remarks></remarks>
        AddStep
    End Enum

    ''' <summary>
    ''' Перемещение регулятора в точку клика
    ''' </summary>
    ''' <remarks></remarks>
    Enum myAutoMoving
        Fast
        Slow
    End Enum

    ''' <summary>
    ''' Тип градиента шкалы и регулятора
    ''' </summary>
    ''' <remarks></remarks>
    Enum myGradientStyle
        ''' <summary>
        ''' Из центра к краям
        ''' </summary>
        ''' <remarks></remarks>
        Center
        ''' <summary>
        ''' Горизонтальный
        ''' </summary>
        ''' <remarks></remarks>
        Horizontal
        ''' <summary>
        ''' Вертикальный
        ''' </summary>
        ''' <remarks></remarks>
        Vertical
    End Enum

    ''' <summary>
    ''' Стиль внутренних линий регулятора
    ''' </summary>
    ''' <remarks></remarks>
    Enum myRegMediumLineStyle

        ''' <summary>
        ''' С одной линией
        ''' </summary>
        ''' <remarks></remarks>
        One
        ''' <summary>
        ''' С тремя линиями
        ''' </summary>
        ''' <remarks></remarks>
        Three
        ''' <summary>
        ''' Без линий
        ''' </summary>
        ''' <remarks></remarks>
        None
    End Enum

#End Region

#Region "Переменные"

    ''' <summary>
    ''' Scale factor set on every Resize as Height divided by il_heightSource; with a height of 300
    ''' it becomes 2 and doubles the question-mark font.
    ''' </summary>
    Dim ig_ratio As Double = 1
    Dim il_widthSource As Integer = 20
    Dim il_heightSource As Integer = 150
    ''' <summary>
    ''' Current fade step, from 0 up to mCountStepLight. Both fade directions share it, so a
    ''' reversed fade continues from where the colour is instead of jumping.
    ''' </summary>
    Dim iStepFon As Integer = 0
    ''' <summary>
    ''' Holds "stepPlus" while fading toward the light colours, "stepMinus" while fading back, and
    ''' an empty string once a fade has finished.
    ''' </summary>
    Private FadeDirection As String

    ''' <summary>
    ''' Raised from the Value setter whenever the requested value differs from the stored one,
    ''' including changes caused by dragging, the wheel and clicks.
    ''' </summary>
    Public Shadows Event ValueChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Base point size of the question-mark glyph before it is multiplied by ig_ratio.
    ''' </summary>
    Dim ik_FontSize As Single = 10

#End Region

#Region "Установка Цельный, Средняя, "

#Region "Переменные"

    ''' <summary>
    ''' Holds the colour behind the BackColor override; create_control copies it onto PictureBox1 on
    ''' every paint.
    ''' </summary>
    Private mbackColor As Color = Me.BackColor
    Private mWidthBorder As Integer = 1
    Private mBorderColor As Color = Color.Gray
    Private mGradientColor1 As Color = Color.Black
    Private mGradientColor2 As Color = Color.WhiteSmoke
    Private mLineColor As Color = Color.Gray
    Private mLineWidth As Integer = 3
    ''' <summary>
    ''' Margin in pixels at the top and bottom of the track. The track line stops this far from each
    ''' end, and the knob's top never goes above it or its bottom below Height minus it.
    ''' </summary>
    Private mLineOtstup As Integer = 10
    ''' <summary>
    ''' Value is stored as an integer inside MinValue..MaxValue; larger values sit lower on the
    ''' track.
    ''' </summary>
    Private mValue As Integer = 5
    Private mMinValue As Integer = 0
    Private mMaxValue As Integer = 10
    Private mStepValue As Integer = 1
    ''' <summary>
    ''' Alpha applied to the surround colour of both Center gradients and to the light colours when
    ''' LightColor1 or LightColor2 is set.
    ''' </summary>
    Private mAlpha As Byte = 255
    Private mGradientStyle As myGradientStyle = myGradientStyle.Center
    Private mGammaCorrection As Boolean = True
    Private mMediumLine As Boolean = True
    Private mMediumLineWidth As Integer = 1
    Private mMediumLineColor As Color = Color.Gray
    Private mTypActionClick As TypActionClick = TypActionClick.ToPoint
    Private mIsFocused As Boolean = True
    Private mAutoMoving As myAutoMoving = myAutoMoving.Slow
    Private mRegMediumLineStyle As myRegMediumLineStyle = myRegMediumLineStyle.Three
    Private mRegMediumLineWidth As Integer = 1
    Private mRegMediumLineColor As Color = Color.Gray
    Private mRegWidth As Integer = 14
    Private mRegHeight As Integer = 20
    Private mRegWidthBorder As Integer = 1
    Private mRegBorderColor As Color = Color.Gray
    Private mRegGradientColor1 As Color = Color.Black
    Private mRegGradientColor2 As Color = Color.WhiteSmoke
    Private mRegGradientStyle As myGradientStyle = myGradientStyle.Center
    Private mRegBacklightGradientColor1 As Color = Color.Aqua
    Private mRegBacklightGradientColor2 As Color = Color.Blue
    Private mRegBacklight As Boolean = True
    Private mRegBacklightBorder As Boolean = True
    Private mRegBacklightBorderColor As Color = Color.Blue
    ''' <summary>
    ''' Target colours of the hover fade. Their alpha comes from mAlpha as it is when the field is
    ''' initialised.
    ''' </summary>
    Private mLightColor1 As Color = Color.FromArgb(mAlpha, Color.WhiteSmoke.R, Color.WhiteSmoke.G, Color.WhiteSmoke.B)
    Private mLightColor2 As Color = Color.FromArgb(mAlpha, Color.Black.R, Color.Black.G, Color.Black.B)
    ''' <summary>
    ''' Colours create_control actually paints. The fade timer moves them between mGradientColor1/2
    ''' and mLightColor1/2, and setting GradientColor1 or GradientColor2 resets them to the plain
    ''' colours.
    ''' </summary>
    Private mGradientColor11 As Color = mGradientColor1
    Private mGradientColor22 As Color = mGradientColor2

#End Region

    ''' <summary>
    ''' The wheel handler is attached by hand because it has no Handles clause. The tooltip fields
    ''' are then read back from ctrlToolTip so the properties start out reporting its current
    ''' settings.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler PictureBox1.MouseWheel, AddressOf control_MouseWheel
        mToolTipIsBalloon = ctrlToolTip.IsBalloon()
        mToolTipActive = ctrlToolTip.Active()
    End Sub

    ''' <summary>
    ''' Цвет фона
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Overrides Property BackColor() As Color
        Get
            Return mbackColor
        End Get
        Set(ByVal value As Color)
            mbackColor = value
            Me.Refresh()
        End Set
    End Property

#Region "Пароль"
    ''' <summary>
    ''' Пароль
    ''' </summary>
    ''' <remarks></remarks>
    Private mPassword As String
    ''' <summary>
    ''' A change triggers Refresh so that the question-mark overlay appears or disappears at once.
    ''' </summary>
    <Category("Slider")> _
    <Description("Пароль")> _
    <PasswordPropertyText(True)> _
    Public Property Password() As String
        Get
            Return mPassword
        End Get
        Set(ByVal value As String)
            mPassword = value
            Me.Refresh()
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Цвет границы слайдера
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Цвет границы слайдера")> _
    Property SliderBorderColor() As Color
        Get
            Return mBorderColor
        End Get
        Set(ByVal value As Color)
            mBorderColor = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Ширина границы слайдера
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Ширина границы слайдера")> _
    Property WidthBorder() As Integer
        Get
            Return mWidthBorder
        End Get
        Set(ByVal value As Integer)
            mWidthBorder = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Цвет градиента")> _
   Property GradientColor1() As Color
        Get
            Return mGradientColor1
        End Get
        Set(ByVal value As Color)
            mGradientColor1 = value
            mGradientColor11 = mGradientColor1
            press_color()
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Цвет градиента")> _
   Property GradientColor2() As Color
        Get
            Return mGradientColor2
        End Get
        Set(ByVal value As Color)
            mGradientColor2 = value
            mGradientColor22 = mGradientColor2
            press_color()
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет внутренней линии слайдера
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Цвет внутренней линии слайдера")> _
    Property LineColor() As Color
        Get
            Return mLineColor
        End Get
        Set(ByVal value As Color)
            mLineColor = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Ширина внутренней линии слайдера
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Ширина внутренней линии слайдера")> _
    Property LineWidth() As Integer
        Get
            Return mLineWidth
        End Get
        Set(ByVal value As Integer)
            mLineWidth = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Отступ снизу и сверху для внутренней линии слайдера
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Отступ снизу и сверху для внутренней линии слайдера")> _
    Property LineOtstup() As Integer
        Get
            Return mLineOtstup
        End Get
        Set(ByVal value As Integer)
            mLineOtstup = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Шаг
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Шаг")> _
   Property StepValue() As Integer
        Get
            Return mStepValue
        End Get
        Set(ByVal value As Integer)
            If mStepValue <> value Then
                If value > 0 And value < Math.Abs(mMaxValue - mMinValue) Then
                    mStepValue = value
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Текущее значение
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Текущее значение")> _
        Property Value() As Integer
        Get
            Return mValue
        End Get
        Set(ByVal value As Integer)
            If value <> mValue Then
                If value > mMaxValue Then
                    value = mMaxValue
                ElseIf value < mMinValue Then
                    value = mMinValue
                End If
                mValue = value
                If Not (RegBlcorrect) Then
                    edit_Reg()
                End If
                RaiseEvent ValueChanged(Me, New System.EventArgs)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Минимальное значение
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Минимальное значение")> _
    Property MinValue() As Integer
        Get
            Return mMinValue
        End Get
        Set(ByVal value As Integer)
            mMinValue = value
            edit_Reg()
        End Set
    End Property

    ''' <summary>
    ''' Максимальное значение
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Максимальное значение")> _
    Property MaxValue() As Integer
        Get
            Return mMaxValue
        End Get
        Set(ByVal value As Integer)
            mMaxValue = value
            edit_Reg()
        End Set
    End Property

    ''' <summary>
    ''' Действия при клике
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Действия при клике")> _
    Property ActionClick() As TypActionClick
        Get
            Return mTypActionClick
        End Get
        Set(ByVal value As TypActionClick)
            mTypActionClick = value
        End Set
    End Property

    ''' <summary>
    ''' Получение фокуса при наведении
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Получение фокуса при наведении")> _
    Property IsFocusAfterMove() As Boolean
        Get
            Return mIsFocused
        End Get
        Set(ByVal value As Boolean)
            mIsFocused = value
        End Set
    End Property

    ''' <summary>
    ''' Яркость
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Яркость")> _
    Property Bright() As Integer
        Get
            Return mAlpha
        End Get
        Set(ByVal value As Integer)
            mAlpha = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Тип градиента шкалы или регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Стиль градиента")> _
    Property GradientStyle() As myGradientStyle
        Get
            Return mGradientStyle
        End Get
        Set(ByVal value As myGradientStyle)
            mGradientStyle = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Коррекция гаммы
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Коррекция гаммы")> _
    Property GammaCorrection() As Boolean
        Get
            Return mGammaCorrection
        End Get
        Set(ByVal value As Boolean)
            mGammaCorrection = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Видимость линии среднего значения
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Видимость линии среднего значения")> _
    Property MediumLineVisible() As Boolean
        Get
            Return mMediumLine
        End Get
        Set(ByVal value As Boolean)
            mMediumLine = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Ширина линии среднего значения
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Slider")> _
    <Description("Ширина линии среднего значения")> _
    Property MediumLineWidth() As Integer
        Get
            Return mMediumLineWidth
        End Get
        Set(ByVal value As Integer)
            mMediumLineWidth = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Перемещение регулятора в точку клика
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Перемещение регулятора в точку клика")> _
    Property AutoMoving() As myAutoMoving
        Get
            Return mAutoMoving
        End Get
        Set(ByVal value As myAutoMoving)
            mAutoMoving = value
        End Set
    End Property

    ''' <summary>
    ''' Стиль внутренних линий регулятора 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Стиль внутренних линий регулятора")> _
    Property RegMediumLineStyle() As myRegMediumLineStyle
        Get
            Return mRegMediumLineStyle
        End Get
        Set(ByVal value As myRegMediumLineStyle)
            mRegMediumLineStyle = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет внутренних линий регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет внутренних линий регулятора")> _
    Property RegMediumLineColor() As Color
        Get
            Return mRegMediumLineColor
        End Get
        Set(ByVal value As Color)
            mRegMediumLineColor = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Высота регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Высота регулятора")> _
    Property RegHeight() As Integer
        Get
            Return mRegHeight
        End Get
        Set(ByVal value As Integer)
            ' The knob must be shorter than the control. Otherwise a message box is shown and
            ' nothing changes; an accepted height resizes the Regulator and recomputes its
            ' position.
            If value < Me.Height Then
                Regulator.Height = value
                mRegHeight = value
                edit_Reg()
                Me.Refresh()
            Else
                MsgBox("Высота регулятора тже не может быть больше элемента", , )
                Exit Property
            End If
        End Set
    End Property

    ''' <summary>
    ''' Ширина регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Ширина регулятора")> _
    Property RegWidth() As Integer
        Get
            Return mRegWidth
        End Get
        Set(ByVal value As Integer)
            ' The knob must be narrower than the control. An accepted width resizes the Regulator,
            ' and edit_Reg then centres it horizontally at (Width - RegWidth) / 2.
            If value < Me.Width Then
                Regulator.Width = value
                mRegWidth = value
                edit_Reg()
                Me.Refresh()
            Else
                MsgBox("Ширина регулятора не может быть больше элемента", , )
                Exit Property
            End If
        End Set
    End Property

    ''' <summary>
    ''' Цвет границы регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет границы регулятора")> _
    Property RegBorderColor() As Color
        Get
            Return mRegBorderColor
        End Get
        Set(ByVal value As Color)
            mRegBorderColor = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Ширина границы регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Ширина границы регулятора")> _
    Property RegWidthBorder() As Integer
        Get
            Return mRegWidthBorder
        End Get
        Set(ByVal value As Integer)
            mRegWidthBorder = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет градиента регулятора")> _
   Property RegGradientColor1() As Color
        Get
            Return mRegGradientColor1
        End Get
        Set(ByVal value As Color)
            mRegGradientColor1 = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет градиента регулятора")> _
   Property RegGradientColor2() As Color
        Get
            Return mRegGradientColor2
        End Get
        Set(ByVal value As Color)
            mRegGradientColor2 = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет границы регулятора при подсветке
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет границы регулятора при подсветке")> _
    Property RegBacklightBorderColor() As Color
        Get
            Return mRegBacklightBorderColor
        End Get
        Set(ByVal value As Color)
            mRegBacklightBorderColor = value
            Me.Refresh()
        End Set
    End Property

#Region "ПОДСВЕТКА"

    ''' <summary>
    ''' Цвет градиента для подсветки фона
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("BkGd")> _
    <Description("Цвет градиента для подсветки фона")> _
   Property LightColor1() As Color
        Get
            Return mLightColor1
        End Get
        Set(ByVal value As Color)
            ' The alpha of the given colour is replaced by the current mAlpha, and press_color
            ' recomputes the fade steps toward the new target.
            mLightColor1 = Color.FromArgb(mAlpha, value.R, value.G, value.B)
            press_color()
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента для подсветки фона
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("BkGd")> _
    <Description("Цвет градиента для подсветки фона")> _
   Property LightColor2() As Color
        Get
            Return mLightColor2
        End Get
        Set(ByVal value As Color)
            mLightColor2 = Color.FromArgb(mAlpha, value.R, value.G, value.B)
            press_color()
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Вкл/Выкл подсветки фона
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("BkGd")> _
    <Description("Вкл/Выкл подсветки фона")> _
    Property Light() As Boolean
        Get
            ' When false, moving the pointer in or out no longer starts a fade. A fade that is
            ' already running still finishes.
            Return mLight
        End Get
        Set(ByVal value As Boolean)
            mLight = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Интервал таймера подсветки фона
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("BkGd")> _
    <Description("Интервал таймера подсветки фона")> _
    Property IntervalLight() As Integer
        Get
            Return mIntervalLight
        End Get
        Set(ByVal value As Integer)
            ' TimerLight also drives the slow knob glide, so this interval sets the speed of both
            ' the fade and the glide.
            mIntervalLight = value
            TimerLight.Interval = value
        End Set
    End Property

    ''' <summary>
    ''' Количество шагов смены цвета при подсветке фона
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("BkGd")> _
    <Description("Количество шагов смены цвета при подсветке фона")> _
    Property CountStepLight() As Integer
        Get
            Return mCountStepLight
        End Get
        Set(ByVal value As Integer)
            ' Number of ticks a full fade takes. press_color divides each colour difference by it;
            ' with 25 steps from a red of 0 to 245, each tick changes red by 9.8.
            mCountStepLight = value
            press_color()
        End Set
    End Property

    ''' <summary>
    ''' Вкл/Выкл подсветки границы регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Вкл/Выкл подсветки границы регулятора")> _
    Property RegBacklightBorder() As Boolean
        Get
            Return mRegBacklightBorder
        End Get
        Set(ByVal value As Boolean)
            ' Read only when the knob is painted. Without a Refresh here, the change shows at the
            ' next hover repaint of the knob.
            mRegBacklightBorder = value
        End Set
    End Property

    ''' <summary>
    ''' Вкл/Выкл подсветки регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Вкл/Выкл подсветки регулятора")> _
    Property RegBacklight() As Boolean
        Get
            Return mRegBacklight
        End Get
        Set(ByVal value As Boolean)
            mRegBacklight = value
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента при подсветке регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет градиента при подсветке регулятора")> _
   Property RegBacklightGradientColor1() As Color
        Get
            Return mRegBacklightGradientColor1
        End Get
        Set(ByVal value As Color)
            ' Used only while the pointer hovers over the knob and RegBacklight is on. Like the
            ' other backlight setters, it does not repaint.
            mRegBacklightGradientColor1 = value
        End Set
    End Property

    ''' <summary>
    ''' Цвет градиента при подсветке регулятора
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Цвет градиента при подсветке регулятора")> _
   Property RegBacklightGradientColor2() As Color
        Get
            Return mRegBacklightGradientColor2
        End Get
        Set(ByVal value As Color)
            mRegBacklightGradientColor2 = value
        End Set
    End Property

    ''' <summary>
    ''' Стиль градиента 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Regulator")> _
    <Description("Стиль градиента")>
    Property RegGradientStyle() As myGradientStyle
        Get
            Return mRegGradientStyle
        End Get
        Set(ByVal value As myGradientStyle)
            mRegGradientStyle = value
            Me.Refresh()
        End Set
    End Property

#End Region

#Region "ToolTip"

    ''' <summary>
    ''' Текст всплывающей подсказки
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("ToolTip")> _
    <Description("Текст всплывающей подсказки")> _
    Property ToolTipText() As String
        Get
            Return mToolTipText
        End Get
        Set(ByVal value As String)
            mToolTipText = value
            ' Set on both PictureBox1 and the Regulator so that the tip also appears while the
            ' pointer is over the knob.
            ctrlToolTip.SetToolTip(PictureBox1, mToolTipText)
            ctrlToolTip.SetToolTip(Regulator, mToolTipText)
        End Set
    End Property

    ''' <summary>
    ''' Тип всплывающей подсказки
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("ToolTip")> _
    <Description("Тип всплывающей подсказки")> _
    Property ToolTipIsBalloon() As Boolean
        Get
            Return mToolTipIsBalloon
        End Get
        Set(ByVal value As Boolean)
            mToolTipIsBalloon = value
            ' Stored here and passed straight on to ctrlToolTip, which the constructor read the
            ' initial state from.
            ctrlToolTip.IsBalloon() = mToolTipIsBalloon
        End Set
    End Property

    ''' <summary>
    ''' Вкл/откл всплывающей подсказки
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("ToolTip")> _
    <Description("Вкл/откл всплывающей подсказки")> _
    Property ToolTipActive() As Boolean
        Get
            Return mToolTipActive
        End Get
        Set(ByVal value As Boolean)
            mToolTipActive = value
            ctrlToolTip.Active() = mToolTipActive
        End Set
    End Property

#End Region

#Region "Качество отображения"

    ''' <summary>
    ''' Качество отображения
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Quality paint")> _
    <Description("Качество отображения")> _
        Property CompositingQuality() As CompositingQuality
        Get
            Return mCompositingQuality
        End Get
        Set(ByVal value As CompositingQuality)
            ' Applied to each Graphics by set_quality at the start of every track and knob paint.
            mCompositingQuality = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Сглаживание
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Quality paint")> _
    <Description("Сглаживание")> _
    Property SmoothingMode() As SmoothingMode
        Get
            Return mSmoothingMode
        End Get
        Set(ByVal value As SmoothingMode)
            mSmoothingMode = value
            Me.Refresh()
        End Set
    End Property

#End Region

#End Region

#Region "Переменные"

    Dim mLight As Boolean = True
    Dim mIntervalLight As Integer = 10
    Dim mCountStepLight As Integer = 25
    ''' <summary>
    ''' Per-tick change of each red, green and blue channel on the way from a gradient colour to its
    ''' light colour. The initial values use the default colours, and press_color recomputes them
    ''' after any of the inputs changes.
    ''' </summary>
    Dim StepDelta1 As Double = (((Int(mGradientColor1.R) - Int(mLightColor1.R))) / mCountStepLight)
    Dim StepDelta2 As Double = (((Int(mGradientColor1.G) - Int(mLightColor1.G))) / mCountStepLight)
    Dim StepDelta3 As Double = (((Int(mGradientColor1.B) - Int(mLightColor1.B))) / mCountStepLight)
    Dim StepDelta11 As Double = (((Int(mGradientColor2.R) - Int(mLightColor2.R))) / mCountStepLight)
    Dim StepDelta22 As Double = (((Int(mGradientColor2.G) - Int(mLightColor2.G))) / mCountStepLight)
    Dim StepDelta33 As Double = (((Int(mGradientColor2.B) - Int(mLightColor2.B))) / mCountStepLight)
    ''' <summary>
    ''' True while the pointer is over the track or the knob; control_MouseWheel ignores the wheel
    ''' while it is false.
    ''' </summary>
    Dim bl_fonShkal As Boolean = False
    ''' <summary>
    ''' True between MouseDown and MouseUp on the knob, marking a drag in progress.
    ''' </summary>
    Dim RegBlcorrect As Boolean = False
    ''' <summary>
    ''' Vertical offset inside the knob where the drag began, so the knob keeps the same grab point
    ''' under the pointer.
    ''' </summary>
    Dim InRegY As Integer
    ''' <summary>
    ''' True while the pointer hovers over the knob; it switches the knob to its backlight colours.
    ''' </summary>
    Dim Vzaim As Boolean = False
    ''' <summary>
    ''' Last pointer position over PictureBox1. click_fon reads it because Click carries no
    ''' coordinates.
    ''' </summary>
    Dim x_fonShkal As Integer
    Dim y_fonShkal As Integer
    ''' <summary>
    ''' Target knob top for a slow glide, clamped into the travel range.
    ''' </summary>
    Dim x_click_fon_current As Integer
    Dim y_click_fon_current As Integer
    ''' <summary>
    ''' Number of ticks a slow glide is split into.
    ''' </summary>
    Dim CountStepT As Integer = 2
    ''' <summary>
    ''' Pixels the knob moves per tick in a slow glide; 0 means no glide is running.
    ''' </summary>
    Dim step_y_fon As Integer
    Dim mCompositingQuality As CompositingQuality = CompositingQuality.HighQuality
    Dim mSmoothingMode As SmoothingMode = SmoothingMode.HighQuality
    Dim mToolTipText As String = String.Empty
    Dim mToolTipIsBalloon As Boolean = False
    Dim mToolTipActive As Boolean = False

#End Region

#Region "При входе внутрь элемента"

    ''' <summary>
    ''' При входе в область регулируемого элемента
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Enter_in_eregion(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        ' Records the pointer for click_fon and enables the wheel. It starts a fade toward the
        ' light colours unless one is already running that way, so repeated moves do not restart
        ' it.
        x_fonShkal = e.X
        y_fonShkal = e.Y
        bl_fonShkal = True
        If mIsFocused AndAlso Not PictureBox1.Focused() Then
            PictureBox1.Focus()
        End If

        If FadeDirection <> "stepPlus" And mLight = True Then
            FadeDirection = "stepPlus"
            TimerLight.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Рисование элемента
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="pe"></param>
    ''' <remarks></remarks>
    Private Sub control_Paint(ByVal sender As Object, ByVal pe As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Draws the track first, then lays the question-mark overlay on top.
        Dim g As Graphics = pe.Graphics
        create_control(g)
        If MyPassword <> mPassword Then
            Dim MyFont As Font = New Font("Arial", CSng(ik_FontSize * ig_ratio), FontStyle.Bold)
            ' Converts the font's point size to pixels at the screen's vertical DPI; 10 points at
            ' 96 DPI gives about 13.3.
            Dim pixels As Single = (Me.CreateGraphics.DpiY * MyFont.SizeInPoints / 72)
            MyFont = New Font("Arial", pixels, FontStyle.Bold)
            Dim sf As New StringFormat
            sf.FormatFlags = StringFormatFlags.DirectionVertical
            Dim b As RectangleF
            Dim p As New GraphicsPath
            ' The glyph is added to a path only to measure its bounds, which are used to centre
            ' the drawn character in the control.
            p.AddString("?", MyFont.FontFamily, MyFont.Style, pixels, New PointF(0, 0), sf)
            b = p.GetBounds
            pe.Graphics.DrawString("?", MyFont, Brushes.Red, CSng((Me.Width / 2) - (b.Width / 2) - b.X - b.X), CSng((Me.Height / 2) - (b.Height / 2) - b.Y - b.Y), sf)

        End If
    End Sub

    ''' <summary>
    ''' Starts a drag. e.Y is relative to the knob, so it records where inside the knob it was
    ''' grabbed.
    ''' </summary>
    Private Sub control_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Regulator.MouseDown
        RegBlcorrect = True
        InRegY = e.Y
    End Sub

    ''' <summary>
    ''' Hover and leave only flip Vzaim and repaint the knob, which switches between the normal and
    ''' backlight colours.
    ''' </summary>
    Private Sub Regulator_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Regulator.MouseHover
        Vzaim = True
        Regulator.Refresh()
    End Sub

    Private Sub Regulator_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Regulator.MouseLeave
        Vzaim = False
        Regulator.Refresh()
    End Sub

    ''' <summary>
    ''' The new top moves the knob by the pointer's offset from the grab point: a top of 50 grabbed
    ''' at 8 with the pointer now at 12 gives 54. It is clamped to mLineOtstup..Height - mLineOtstup
    ''' - RegHeight, which is 10..120 for the defaults at a height of 150.
    ''' </summary>
    Private Sub control_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Regulator.MouseMove
        bl_fonShkal = True ' Если за пределами регулятора мыши то это для нормального обновления фона
        If RegBlcorrect Then
            Dim nY As Object = Regulator.Location.Y - (InRegY - e.Y)
            If nY < mLineOtstup Then
                nY = mLineOtstup
            End If
            If nY + mRegHeight >= Me.Height - mLineOtstup Then
                nY = Me.Height - mLineOtstup - mRegHeight
            End If
            Regulator.Location = New Point(Regulator.Location.X, nY)
            ' Because RegBlcorrect is set, the Value setter does not move the knob, so it stays
            ' exactly under the pointer while Value follows in whole steps.
            edit_Value(nY)
        End If
    End Sub

    ''' <summary>
    ''' Maps Value to the knob's top: round((Value - Min) * travel / (Max - Min) + LineOtstup),
    ''' where travel is Height - 2 * LineOtstup - RegHeight. With a height of 150 the travel is 110,
    ''' so a Value of 5 in 0..10 gives 65. The result is then clamped like a drag.
    ''' </summary>
    Public Sub edit_Reg()
        Dim nY As Object = Math.Round((((mValue - mMinValue) * (Me.Height - 2 * mLineOtstup - mRegHeight)) / (mMaxValue - mMinValue)) + mLineOtstup)
        If nY < mLineOtstup Then
            nY = mLineOtstup
        End If
        If nY + mRegHeight >= Me.Height - mLineOtstup Then
            nY = Me.Height - mLineOtstup - mRegHeight
        End If
        Regulator.Location = New Point((Me.Width - mRegWidth) / 2, nY)
    End Sub

    ''' <summary>
    ''' Inverse of edit_Reg: (Max - Min) * (nY - LineOtstup) / travel + Min. nY 65 gives 5, and nY
    ''' 70 gives 5.45, which becomes 5 when assigned to the Integer property.
    ''' </summary>
    Private Sub edit_Value(ByVal nY As Object)
        Value = (((mMaxValue - mMinValue) * (nY - mLineOtstup)) / (Me.Height - 2 * mLineOtstup - mRegHeight)) + mMinValue
    End Sub

    ''' <summary>
    ''' Ends the drag. The knob is left where it was dropped and is not snapped to the position of
    ''' the rounded value.
    ''' </summary>
    Private Sub control_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Regulator.MouseUp
        RegBlcorrect = False
    End Sub

    ''' <summary>
    ''' Subtracting the knob's location puts the overlay glyph at the same place on screen as the
    ''' one painted on the track, so the two line up across the knob.
    ''' </summary>
    Private Sub Regulator_Paint(ByVal sender As Object, ByVal pe As System.Windows.Forms.PaintEventArgs) Handles Regulator.Paint
        Dim g As Graphics = pe.Graphics
        create_Regulator(g)

        If MyPassword <> mPassword Then

            Dim MyFont As Font = New Font("Arial", CSng(ik_FontSize * ig_ratio), FontStyle.Bold)
            Dim pixels As Single = (Me.CreateGraphics.DpiY * MyFont.SizeInPoints / 72)
            MyFont = New Font("Arial", pixels, FontStyle.Bold)
            Dim sf As New StringFormat
            sf.FormatFlags = StringFormatFlags.DirectionVertical
            Dim b As RectangleF
            Dim p As New GraphicsPath
            p.AddString("?", MyFont.FontFamily, MyFont.Style, pixels, New PointF(0, 0), sf)
            b = p.GetBounds
            pe.Graphics.DrawString("?", MyFont, Brushes.Red, CSng((Me.Width / 2) - (b.Width / 2) - b.X - b.X - Regulator.Location.X), CSng((Me.Height / 2) - (b.Height / 2) - b.Y - b.Y - Regulator.Location.Y), sf)
        End If
    End Sub
    ''' <summary>
    ''' Builds the knob as a capsule: two semicircles, each as wide as the knob, at the top and
    ''' bottom, joined by CloseFigure. The Region uses a path one pixel smaller, which clips the
    ''' Regulator control to that shape.
    ''' </summary>
    Public Sub create_Regulator(ByVal g As Graphics)
        Call set_quality(g)
        Dim gpath As New GraphicsPath
        Dim border_g As New GraphicsPath
        border_g.AddArc(0, 0, Regulator.Width, Regulator.Width, 180, 180)
        border_g.AddArc(0, 0 + Regulator.Height - Regulator.Width, Regulator.Width, Regulator.Width, 360, 180)
        border_g.CloseFigure()

        Dim g_path As New GraphicsPath
        g_path.AddArc(0, 0, Regulator.Width - 1, Regulator.Width - 1, 180, 180)
        g_path.AddArc(0, 0 + Regulator.Height - Regulator.Width, Regulator.Width - 1, Regulator.Width - 1, 360, 180)
        g_path.CloseFigure()

        Regulator.Region = New Region(g_path)
        Dim color1 As Color
        Dim color2 As Color
        ' The backlight colours are used only while the pointer hovers and RegBacklight is on.
        If Not (Vzaim) Or Not (mRegBacklight) Then
            color1 = mRegGradientColor1
            color2 = mRegGradientColor2
        Else
            color1 = mRegBacklightGradientColor1
            color2 = mRegBacklightGradientColor2
        End If
        Select Case mRegGradientStyle
            Case myGradientStyle.Center
                Dim pthGrBrush As New PathGradientBrush(border_g)
                pthGrBrush.CenterPoint = New PointF(Regulator.Width / 2, Regulator.Height / 2)
                pthGrBrush.CenterColor = color2
                ' Only the surround colour takes mAlpha; the centre colour keeps its own alpha.
                Dim colors As Color() = {Color.FromArgb(mAlpha, color1.R, color1.G, color1.B)}
                pthGrBrush.SurroundColors = colors
                g.FillPath(pthGrBrush, border_g)
            Case myGradientStyle.Horizontal
                Dim p1 As New Point(0, Regulator.Height / 2)
                Dim p2 As New Point(Regulator.Width, Regulator.Height / 2)
                Dim lineGrBrush As New LinearGradientBrush(p1, p2, color1, color2)
                lineGrBrush.GammaCorrection = mGammaCorrection
                g.FillPath(lineGrBrush, border_g)
            Case myGradientStyle.Vertical
                Dim p1 As New Point(0, 0)
                Dim p2 As New Point(Regulator.Width, Regulator.Height)
                Dim lineGrBrush As New LinearGradientBrush(p1, p2, color1, color2)
                lineGrBrush.GammaCorrection = mGammaCorrection
                g.FillPath(lineGrBrush, border_g)
        End Select

        If mRegWidthBorder > 0 Then
            Dim border_g2 As New GraphicsPath
            ' The outline is inset by half the pen width (integer division) and shrunk by the full
            ' width, so the stroke stays inside the clipped region.
            border_g2.AddArc(0 + mRegWidthBorder \ 2, 0 + mRegWidthBorder \ 2, Regulator.Width - mRegWidthBorder, Regulator.Width - mRegWidthBorder, 180, 180)
            border_g2.AddArc(0 + mRegWidthBorder \ 2, 0 + Regulator.Height - Regulator.Width + mRegWidthBorder \ 2, Regulator.Width - mRegWidthBorder, Regulator.Width - mRegWidthBorder, 360, 180)
            border_g2.CloseFigure()
            If Not (Vzaim) Or Not (mRegBacklightBorder) Then
                g.DrawPath(New Pen(mRegBorderColor, mRegWidthBorder), border_g2)
            Else
                g.DrawPath(New Pen(mRegBacklightBorderColor, mRegWidthBorder), border_g2)
            End If
        End If

        If mRegMediumLineStyle = myRegMediumLineStyle.One Then
            g.DrawLine(New Pen(mRegMediumLineColor, mRegMediumLineWidth), 0, CInt(Regulator.Height / 2), Regulator.Width, CInt(Regulator.Height / 2))
        End If

        If mRegMediumLineStyle = myRegMediumLineStyle.Three Then
            g.DrawLine(New Pen(mRegMediumLineColor, mRegMediumLineWidth), 0, CInt(Regulator.Height / 2), Regulator.Width, CInt(Regulator.Height / 2))
            ' The two short lines span the middle third: for a width of 14, CInt(14/3) is 5, so
            ' they run from x 5 to x 9.
            g.DrawLine(New Pen(mRegMediumLineColor, mRegMediumLineWidth), CInt(Regulator.Width / 3), CInt(Regulator.Height / 4), Regulator.Width - CInt(Regulator.Width / 3), CInt(Regulator.Height / 4))
            g.DrawLine(New Pen(mRegMediumLineColor, mRegMediumLineWidth), CInt(Regulator.Width / 3), Regulator.Height - CInt(Regulator.Height / 4), Regulator.Width - CInt(Regulator.Width / 3), Regulator.Height - CInt(Regulator.Height / 4))
        End If
    End Sub
    ''' <summary>
    ''' Paints the whole track on each PictureBox1 paint: a capsule as wide as the control, inset by
    ''' half the border width, then the centre track line and the optional mid-height line.
    ''' </summary>
    Public Sub create_control(ByVal g As Graphics)
        PictureBox1.BackColor = mbackColor

        Call set_quality(g)
        Dim g_path As New GraphicsPath
        g_path.AddArc(0 + mWidthBorder \ 2, 0 + mWidthBorder \ 2, Me.Width - mWidthBorder, Me.Width - mWidthBorder, 180, 180)
        g_path.AddArc(0 + mWidthBorder \ 2, 0 + Me.Height - Me.Width + mWidthBorder \ 2, Me.Width - mWidthBorder, Me.Width - mWidthBorder, 360, 180)
        g_path.CloseFigure()
        If mWidthBorder > 0 Then
            ' The fill below uses the same path, so it covers the inner half of this border
            ' stroke.
            g.DrawPath(New Pen(mBorderColor, mWidthBorder), g_path)
        End If

        Select Case mGradientStyle
            Case myGradientStyle.Center
                Dim pthGrBrush As New PathGradientBrush(g_path)
                pthGrBrush.CenterPoint = New PointF(Me.Width / 2, Me.Height / 2)
                ' The 11/22 colours are used here instead of the plain gradient colours so that
                ' the hover fade shows.
                pthGrBrush.CenterColor = mGradientColor22
                Dim colors As Color() = {Color.FromArgb(mAlpha, mGradientColor11.R, mGradientColor11.G, mGradientColor11.B)}
                pthGrBrush.SurroundColors = colors
                g.FillPath(pthGrBrush, g_path)

            Case myGradientStyle.Horizontal
                Dim p1 As New Point(0, Me.Height / 2)
                Dim p2 As New Point(Me.Width, Me.Height / 2)
                Dim lineGrBrush As New LinearGradientBrush(p1, p2, mGradientColor11, mGradientColor22)
                lineGrBrush.GammaCorrection = mGammaCorrection
                g.FillPath(lineGrBrush, g_path)
            Case myGradientStyle.Vertical
                Dim p1 As New Point(0, 0)
                Dim p2 As New Point(Me.Width, Me.Height)
                Dim lineGrBrush As New LinearGradientBrush(p1, p2, mGradientColor11, mGradientColor22)
                lineGrBrush.GammaCorrection = mGammaCorrection
                g.FillPath(lineGrBrush, g_path)
        End Select


        ' The track line runs down the horizontal centre between the two LineOtstup margins.
        g.DrawLine(New Pen(mLineColor, mLineWidth), CInt(Me.Width / 2), mLineOtstup, CInt(Me.Width / 2), Me.Height - mLineOtstup - 1)

        ' Horizontal line across the whole width at mid-height.
        If MediumLineVisible Then
            g.DrawLine(New Pen(mMediumLineColor, mMediumLineWidth), 0, CInt(Me.Height / 2) - 1, Me.Width, CInt(Me.Height / 2))
        End If
    End Sub

#End Region

#Region "При изменении размера"

    Private Sub pnControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If MyPassword <> mPassword Then
        End If

    End Sub

    ''' <summary>
    ''' The ratio and the knob position both read the new Height. PictureBox1 is resized to fill the
    ''' control before the repaint.
    ''' </summary>
    Private Sub control_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ig_ratio = Me.Height / il_heightSource
        edit_Reg()
        PictureBox1.Height = Me.Height
        PictureBox1.Width = Me.Width
        Me.Refresh()
    End Sub

#End Region

#Region "При нажатии в фон"

    ''' <summary>
    ''' Событие клика в фон
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub click_fon(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Coordinates come from the last MouseMove, since the Click event has none.
        x_click_fon_current = x_fonShkal
        y_click_fon_current = y_fonShkal
        Select Case mTypActionClick
            Case TypActionClick.ToPoint
                Select Case mAutoMoving
                    Case myAutoMoving.Fast
                        ' Passes the click point minus half the knob height as a knob top, so the
                        ' knob's centre aims at the click. Value clamps the result, and the setter
                        ' moves the knob through edit_Reg.
                        edit_Value(y_fonShkal - CInt(mRegHeight / 2))
                    Case myAutoMoving.Slow
                        ' The target is centred on the click and clamped into the knob's travel
                        ' before the glide starts.
                        y_click_fon_current = y_click_fon_current - CInt(mRegHeight / 2)
                        If y_click_fon_current < mLineOtstup Then
                            y_click_fon_current = mLineOtstup
                        End If
                        If y_click_fon_current + mRegHeight > Me.Height - mLineOtstup Then
                            y_click_fon_current = Me.Height - mLineOtstup - mRegHeight
                        End If
                        ' Distance to the target split into CountStepT parts, rounded up so that
                        ' a short glide still moves. This shares TimerLight with the hover fade.
                        step_y_fon = Math.Ceiling(Math.Abs(Regulator.Location.Y - y_click_fon_current) / CountStepT)
                        If step_y_fon > 0 Then TimerLight.Enabled = True
                End Select
            Case TypActionClick.AddStep
                ' Compares the click with the knob's top. A click below it adds a step, moving the
                ' knob down since larger values lie lower, and a click on or above it subtracts
                ' one.
                If y_click_fon_current > Regulator.Location.Y Then
                    Value = mValue + mStepValue
                Else
                    Value = mValue - mStepValue
                End If
        End Select
    End Sub

#End Region

#Region "Подсветка"

    ''' <summary>
    ''' Эффект при вхождении в элемент
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TimerLight_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerLight.Tick
        ' One tick advances whichever of the colour fade and the knob glide are running.
        Dim StepColor1_1, StepColor1_2, StepColor1_3, StepColor2_1, StepColor2_2, StepColor2_3 As Object

        If FadeDirection = "stepPlus" Then
            If iStepFon < mCountStepLight Then
                iStepFon = iStepFon + 1
                ' Each colour is the gradient colour minus delta times step, so at step
                ' mCountStepLight it equals the light colour. With a delta of -9.8, step 5 gives a
                ' red of 0 + 49 = 49.
                StepColor1_1 = Int(mGradientColor1.R) - StepDelta1 * iStepFon
                StepColor1_2 = Int(mGradientColor1.G) - StepDelta2 * iStepFon
                StepColor1_3 = Int(mGradientColor1.B) - StepDelta3 * iStepFon
                mGradientColor11 = Color.FromArgb(StepColor1_1, StepColor1_2, StepColor1_3)
                StepColor2_1 = Int(mGradientColor2.R) - StepDelta11 * iStepFon
                StepColor2_2 = Int(mGradientColor2.G) - StepDelta22 * iStepFon
                StepColor2_3 = Int(mGradientColor2.B) - StepDelta33 * iStepFon
                mGradientColor22 = Color.FromArgb(StepColor2_1, StepColor2_2, StepColor2_3)
                ' Invalidate followed by Update repaints at once instead of waiting for the
                ' message queue.
                Me.Invalidate()
                Me.Update()
            Else
                FadeDirection = String.Empty
                ' Turning the timer off here does not cut a glide short, because the glide block
                ' below runs in the same tick and turns it back on.
                TimerLight.Enabled = False
            End If
        End If

        If FadeDirection = "stepMinus" Then
            If iStepFon > 0 Then
                iStepFon = iStepFon - 1
                ' Each colour is the light colour plus delta times (mCountStepLight - step). This
                ' equals the stepPlus formula at the same step, so leaving at step 10 of 25
                ' continues from the shown colour with no jump.
                StepColor1_1 = Int(mLightColor1.R) + StepDelta1 * (mCountStepLight - iStepFon)
                StepColor1_2 = Int(mLightColor1.G) + StepDelta2 * (mCountStepLight - iStepFon)
                StepColor1_3 = Int(mLightColor1.B) + StepDelta3 * (mCountStepLight - iStepFon)
                mGradientColor11 = Color.FromArgb(StepColor1_1, StepColor1_2, StepColor1_3)
                StepColor2_1 = Int(mLightColor2.R) + StepDelta11 * (mCountStepLight - iStepFon)
                StepColor2_2 = Int(mLightColor2.G) + StepDelta22 * (mCountStepLight - iStepFon)
                StepColor2_3 = Int(mLightColor2.B) + StepDelta33 * (mCountStepLight - iStepFon)
                mGradientColor22 = Color.FromArgb(StepColor2_1, StepColor2_2, StepColor2_3)
                Me.Invalidate()
                Me.Update()
            Else
                FadeDirection = String.Empty
                TimerLight.Enabled = False
            End If
        End If

        ' A slow click on the track glides the knob to y_click_fon_current, step_y_fon pixels a
        ' tick, and sets Value from its position as a drag does. The timer runs on while either
        ' the glide or the fade is unfinished.
        If step_y_fon > 0 Then
            Dim nY As Integer = Regulator.Location.Y
            ' Moves the knob step_y_fon pixels toward the target and snaps it there once within
            ' one step. From 65 to 20 with CountStepT 2, the step is 23, so the knob goes to 42
            ' and then to 20.
            If Math.Abs(y_click_fon_current - nY) <= step_y_fon Then
                nY = y_click_fon_current
                step_y_fon = 0
            Else
                nY = nY + Math.Sign(y_click_fon_current - nY) * step_y_fon
            End If
            Regulator.Location = New Point(Regulator.Location.X, nY)
            ' With no drag active, a changed Value also runs edit_Reg, which may move the knob to
            ' the position of the rounded value; the next tick starts from there.
            edit_Value(nY)
            ' The timer keeps running while either the glide or the fade is still unfinished.
            TimerLight.Enabled = step_y_fon > 0 Or FadeDirection <> String.Empty
        End If
    End Sub

#End Region

#Region "Пресчет фона"
    ''' <summary>
    ''' Copies the chosen compositing and smoothing modes onto the Graphics before any drawing.
    ''' </summary>
    Private Sub set_quality(ByVal g As Graphics)
        g.CompositingQuality = mCompositingQuality
        g.SmoothingMode = mSmoothingMode
    End Sub
    Private Sub control_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The wheel acts only while the pointer is over the track or the knob.
        If bl_fonShkal = False Then
            Exit Sub
        End If
        ' A negative delta (wheel down) adds a step, moving the knob downward. The Value setter
        ' clamps at the range ends.
        If e.Delta < 0 Then
            Value = mValue + mStepValue
        Else
            Value = mValue - mStepValue
        End If
    End Sub

    ''' <summary>
    ''' Событие выхода за пределы элемента
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        ' Disables the wheel and starts the fade back to the plain gradient colours unless it is
        ' already running.
        bl_fonShkal = False
        If FadeDirection <> "stepMinus" And mLight = True Then
            FadeDirection = "stepMinus"
            TimerLight.Enabled = True
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Recomputes the per-tick channel changes as (gradient - light) / mCountStepLight; black
    ''' toward a light colour of 245 over 25 steps gives -9.8. iStepFon is not reset, so a running
    ''' fade continues at its current step with the new sizes.
    ''' </summary>
    Private Sub press_color()
        StepDelta1 = (((Int(mGradientColor1.R) - Int(mLightColor1.R))) / mCountStepLight)
        StepDelta2 = (((Int(mGradientColor1.G) - Int(mLightColor1.G))) / mCountStepLight)
        StepDelta3 = (((Int(mGradientColor1.B) - Int(mLightColor1.B))) / mCountStepLight)
        StepDelta11 = (((Int(mGradientColor2.R) - Int(mLightColor2.R))) / mCountStepLight)
        StepDelta22 = (((Int(mGradientColor2.G) - Int(mLightColor2.G))) / mCountStepLight)
        StepDelta33 = (((Int(mGradientColor2.B) - Int(mLightColor2.B))) / mCountStepLight)

    End Sub

    Private Sub Regulator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Regulator.Click

    End Sub
End Class
