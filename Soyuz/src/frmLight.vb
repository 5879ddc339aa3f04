Partial Public Class frmLight
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Top of the master gauge's range: it starts at 50 with a scale interval of 10.
    ''' </summary>
    Private Const maxPeriodTimer As Integer = 100

    ''' <summary>
    ''' Meters take levels from 0 to 255 on a log10 scale and hold the peak for 1000 ms. Only the
    ''' first LED group, with 15 LEDs, is used; the other two groups have a count of 0.
    ''' </summary>
    Friend WithEvents VuMeter2 As KA.Audio.VuMeter
    ''' <summary>
    ''' Band sliders run from 1 to 49 in steps of 1 and start at 25, the midpoint, which leaves 24
    ''' steps either side.
    ''' </summary>
    Friend WithEvents sld300Hz As InstrumentationLib.Slider
    Friend WithEvents lbl10kHz0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Meters sit at y 16 in columns 35 pixels apart (x 9 to 254). Labels sit at y 79 and sliders
    ''' at y 96 below them. Every slider shares the same look and the 1 to 49 range.
    ''' </summary>
    Friend WithEvents sld150Hz As InstrumentationLib.Slider
    Friend WithEvents sld600Hz As InstrumentationLib.Slider
    Friend WithEvents lbl5kHz0 As System.Windows.Forms.Label
    Friend WithEvents VuMeter8 As KA.Audio.VuMeter
    Friend WithEvents sld1kHz2 As InstrumentationLib.Slider
    Friend WithEvents lbl2kHz5 As System.Windows.Forms.Label
    Friend WithEvents VuMeter7 As KA.Audio.VuMeter
    Friend WithEvents sld2kHz5 As InstrumentationLib.Slider
    Friend WithEvents lbl1kHz2 As System.Windows.Forms.Label
    Friend WithEvents VuMeter6 As KA.Audio.VuMeter
    Friend WithEvents sld5kHz0 As InstrumentationLib.Slider
    Friend WithEvents lbl600Hz As System.Windows.Forms.Label
    Friend WithEvents VuMeter4 As KA.Audio.VuMeter
    Friend WithEvents VuMeter5 As KA.Audio.VuMeter
    Friend WithEvents sld10kHz0 As InstrumentationLib.Slider
    Friend WithEvents lbl300Hz As System.Windows.Forms.Label
    Friend WithEvents VuMeter3 As KA.Audio.VuMeter
    Friend WithEvents VuMeter1 As KA.Audio.VuMeter
    Friend WithEvents lbl75Hz As System.Windows.Forms.Label
    Friend WithEvents lbl150Hz As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds seven group boxes, and is 596 x 178 with the dark grey 64,64,64 background also used
    ''' by the labels.
    ''' </summary>
    Friend WithEvents TabPageEX2 As Dotnetrix.Controls.TabPageEX
    Friend WithEvents grbStartPattern As System.Windows.Forms.GroupBox
    Friend WithEvents grbFileRunLight As System.Windows.Forms.GroupBox
    Friend WithEvents grbBrightRunLight As System.Windows.Forms.GroupBox
    Friend WithEvents grbLevelRunLight As System.Windows.Forms.GroupBox
    Friend WithEvents grbStepRunLight As System.Windows.Forms.GroupBox
    Friend WithEvents grbPatternRunLight As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Groups the repeat label, the two effect buttons and the pattern grid. It starts at y -1 on
    ''' the tab page.
    ''' </summary>
    Friend WithEvents grbMenedjerRunLight As System.Windows.Forms.GroupBox
    Friend WithEvents lblRepeet As System.Windows.Forms.Label
    ''' <summary>
    ''' The Minus image comes from project resources. It sits right of the add button at x 144 and
    ''' is skipped by Tab.
    ''' </summary>
    Friend WithEvents btnDelEffect As System.Windows.Forms.Button
    ''' <summary>
    ''' Shows the Plus image from resources at x 109, beside the delete button at x 144, and is
    ''' skipped by Tab.
    ''' </summary>
    Friend WithEvents btnAddEffect As System.Windows.Forms.Button
    ''' <summary>
    ''' Users cannot add or delete rows in the grid itself, so rows change only from code.
    ''' </summary>
    Friend WithEvents dgPatternRunLight As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' In this part the tooltip gives both effect buttons empty text.
    ''' </summary>
    Friend WithEvents ToolTipMain As System.Windows.Forms.ToolTip

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.VuMeter2.LevelMax = 255
        Me.VuMeter2.Location = New System.Drawing.Point(44, 16)
        Me.VuMeter2.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter2.Name = ""
        Me.VuMeter2.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter2.PeakHold = True
        Me.VuMeter2.Peakms = 1000
        Me.VuMeter2.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter2.ShowDialOnly = False
        Me.VuMeter2.ShowLedPeak = False
        Me.VuMeter2.ShowTextInDial = False
        Me.VuMeter2.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter2.TabIndex = 0
        Me.VuMeter2.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter2.UseLedLight = False
        Me.VuMeter2.VerticalBar = True
        Me.VuMeter2.VuText = ""
        '
        'sld300Hz
        '
        Me.sld300Hz.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld300Hz.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld300Hz.Bright = 255
        Me.sld300Hz.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld300Hz.CountStepLight = 10
        Me.sld300Hz.GammaCorrection = True
        Me.sld300Hz.GradientColor1 = System.Drawing.Color.Black
        Me.sld300Hz.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld300Hz.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld300Hz.IntervalLight = 10
        Me.sld300Hz.IsFocusAfterMove = True
        Me.sld300Hz.Light = True
        Me.sld300Hz.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld300Hz.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld300Hz.LineColor = System.Drawing.Color.Gray
        Me.sld300Hz.LineOtstup = 10
        Me.sld300Hz.LineWidth = 1
        Me.sld300Hz.Location = New System.Drawing.Point(79, 96)
        Me.sld300Hz.MaxValue = 49
        Me.sld300Hz.MediumLineVisible = True
        Me.sld300Hz.MediumLineWidth = 1
        Me.sld300Hz.MinValue = 1
        Me.sld300Hz.Name = ""
        Me.sld300Hz.Password = ""
        Me.sld300Hz.RegBacklight = True
        Me.sld300Hz.RegBacklightBorder = True
        Me.sld300Hz.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld300Hz.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld300Hz.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld300Hz.RegBorderColor = System.Drawing.Color.Gray
        Me.sld300Hz.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld300Hz.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld300Hz.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld300Hz.RegHeight = 18
        Me.sld300Hz.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld300Hz.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld300Hz.RegWidth = 12
        Me.sld300Hz.RegWidthBorder = 1
        Me.sld300Hz.Size = New System.Drawing.Size(18, 74)
        Me.sld300Hz.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld300Hz.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld300Hz.StepValue = 1
        Me.sld300Hz.TabIndex = 0
        Me.sld300Hz.TabStop = False
        Me.sld300Hz.ToolTipActive = True
        Me.sld300Hz.ToolTipIsBalloon = False
        Me.sld300Hz.ToolTipText = ""
        Me.sld300Hz.Value = 25
        Me.sld300Hz.WidthBorder = 0
        '
        'lbl10kHz0
        '
        Me.lbl10kHz0.AutoSize = True
        Me.lbl10kHz0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl10kHz0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl10kHz0.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl10kHz0.ForeColor = System.Drawing.Color.LightGray
        Me.lbl10kHz0.Location = New System.Drawing.Point(249, 79)
        Me.lbl10kHz0.Name = ""
        Me.lbl10kHz0.Size = New System.Drawing.Size(32, 12)
        Me.lbl10kHz0.TabIndex = 0
        Me.lbl10kHz0.Text = ""
        '
        'sld150Hz
        '
        Me.sld150Hz.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld150Hz.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld150Hz.Bright = 255
        Me.sld150Hz.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld150Hz.CountStepLight = 10
        Me.sld150Hz.GammaCorrection = True
        Me.sld150Hz.GradientColor1 = System.Drawing.Color.Black
        Me.sld150Hz.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld150Hz.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld150Hz.IntervalLight = 10
        Me.sld150Hz.IsFocusAfterMove = True
        Me.sld150Hz.Light = True
        Me.sld150Hz.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld150Hz.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld150Hz.LineColor = System.Drawing.Color.Gray
        Me.sld150Hz.LineOtstup = 10
        Me.sld150Hz.LineWidth = 1
        Me.sld150Hz.Location = New System.Drawing.Point(44, 96)
        Me.sld150Hz.MaxValue = 49
        Me.sld150Hz.MediumLineVisible = True
        Me.sld150Hz.MediumLineWidth = 1
        Me.sld150Hz.MinValue = 1
        Me.sld150Hz.Name = ""
        Me.sld150Hz.Password = ""
        Me.sld150Hz.RegBacklight = True
        Me.sld150Hz.RegBacklightBorder = True
        Me.sld150Hz.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld150Hz.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld150Hz.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld150Hz.RegBorderColor = System.Drawing.Color.Gray
        Me.sld150Hz.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld150Hz.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld150Hz.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld150Hz.RegHeight = 18
        Me.sld150Hz.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld150Hz.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld150Hz.RegWidth = 12
        Me.sld150Hz.RegWidthBorder = 1
        Me.sld150Hz.Size = New System.Drawing.Size(18, 74)
        Me.sld150Hz.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld150Hz.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld150Hz.StepValue = 1
        Me.sld150Hz.TabIndex = 0
        Me.sld150Hz.TabStop = False
        Me.sld150Hz.ToolTipActive = True
        Me.sld150Hz.ToolTipIsBalloon = False
        Me.sld150Hz.ToolTipText = ""
        Me.sld150Hz.Value = 25
        Me.sld150Hz.WidthBorder = 0
        '
        'sld600Hz
        '
        Me.sld600Hz.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld600Hz.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld600Hz.Bright = 255
        Me.sld600Hz.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld600Hz.CountStepLight = 10
        Me.sld600Hz.GammaCorrection = True
        Me.sld600Hz.GradientColor1 = System.Drawing.Color.Black
        Me.sld600Hz.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld600Hz.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld600Hz.IntervalLight = 10
        Me.sld600Hz.IsFocusAfterMove = True
        Me.sld600Hz.Light = True
        Me.sld600Hz.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld600Hz.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld600Hz.LineColor = System.Drawing.Color.Gray
        Me.sld600Hz.LineOtstup = 10
        Me.sld600Hz.LineWidth = 1
        Me.sld600Hz.Location = New System.Drawing.Point(114, 96)
        Me.sld600Hz.MaxValue = 49
        Me.sld600Hz.MediumLineVisible = True
        Me.sld600Hz.MediumLineWidth = 1
        Me.sld600Hz.MinValue = 1
        Me.sld600Hz.Name = ""
        Me.sld600Hz.Password = ""
        Me.sld600Hz.RegBacklight = True
        Me.sld600Hz.RegBacklightBorder = True
        Me.sld600Hz.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld600Hz.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld600Hz.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld600Hz.RegBorderColor = System.Drawing.Color.Gray
        Me.sld600Hz.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld600Hz.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld600Hz.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld600Hz.RegHeight = 18
        Me.sld600Hz.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld600Hz.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld600Hz.RegWidth = 12
        Me.sld600Hz.RegWidthBorder = 1
        Me.sld600Hz.Size = New System.Drawing.Size(18, 74)
        Me.sld600Hz.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld600Hz.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld600Hz.StepValue = 1
        Me.sld600Hz.TabIndex = 0
        Me.sld600Hz.TabStop = False
        Me.sld600Hz.ToolTipActive = True
        Me.sld600Hz.ToolTipIsBalloon = False
        Me.sld600Hz.ToolTipText = ""
        Me.sld600Hz.Value = 25
        Me.sld600Hz.WidthBorder = 0
        '
        'lbl5kHz0
        '
        Me.lbl5kHz0.AutoSize = True
        Me.lbl5kHz0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl5kHz0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl5kHz0.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl5kHz0.ForeColor = System.Drawing.Color.LightGray
        Me.lbl5kHz0.Location = New System.Drawing.Point(218, 79)
        Me.lbl5kHz0.Name = ""
        Me.lbl5kHz0.Size = New System.Drawing.Size(27, 12)
        Me.lbl5kHz0.TabIndex = 0
        Me.lbl5kHz0.Text = ""
        '
        'VuMeter8
        '
        Me.VuMeter8.AnalogMeter = False
        Me.VuMeter8.BackColor = System.Drawing.Color.Gray
        Me.VuMeter8.DialBackground = System.Drawing.Color.White
        Me.VuMeter8.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter8.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter8.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter8.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter8.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter8.Led1Count = 15
        Me.VuMeter8.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter8.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter8.Led2Count = 0
        Me.VuMeter8.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter8.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter8.Led3Count = 0
        Me.VuMeter8.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter8.LedSpace = 1
        Me.VuMeter8.Level = 0
        Me.VuMeter8.LevelMax = 255
        Me.VuMeter8.Location = New System.Drawing.Point(254, 16)
        Me.VuMeter8.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter8.Name = ""
        Me.VuMeter8.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter8.PeakHold = True
        Me.VuMeter8.Peakms = 1000
        Me.VuMeter8.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter8.ShowDialOnly = False
        Me.VuMeter8.ShowLedPeak = False
        Me.VuMeter8.ShowTextInDial = False
        Me.VuMeter8.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter8.TabIndex = 0
        Me.VuMeter8.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter8.UseLedLight = False
        Me.VuMeter8.VerticalBar = True
        Me.VuMeter8.VuText = ""
        '
        'sld1kHz2
        '
        Me.sld1kHz2.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld1kHz2.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld1kHz2.Bright = 255
        Me.sld1kHz2.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld1kHz2.CountStepLight = 10
        Me.sld1kHz2.GammaCorrection = True
        Me.sld1kHz2.GradientColor1 = System.Drawing.Color.Black
        Me.sld1kHz2.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld1kHz2.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld1kHz2.IntervalLight = 10
        Me.sld1kHz2.IsFocusAfterMove = True
        Me.sld1kHz2.Light = True
        Me.sld1kHz2.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld1kHz2.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld1kHz2.LineColor = System.Drawing.Color.Gray
        Me.sld1kHz2.LineOtstup = 10
        Me.sld1kHz2.LineWidth = 1
        Me.sld1kHz2.Location = New System.Drawing.Point(149, 96)
        Me.sld1kHz2.MaxValue = 49
        Me.sld1kHz2.MediumLineVisible = True
        Me.sld1kHz2.MediumLineWidth = 1
        Me.sld1kHz2.MinValue = 1
        Me.sld1kHz2.Name = ""
        Me.sld1kHz2.Password = ""
        Me.sld1kHz2.RegBacklight = True
        Me.sld1kHz2.RegBacklightBorder = True
        Me.sld1kHz2.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld1kHz2.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld1kHz2.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld1kHz2.RegBorderColor = System.Drawing.Color.Gray
        Me.sld1kHz2.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld1kHz2.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld1kHz2.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld1kHz2.RegHeight = 18
        Me.sld1kHz2.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld1kHz2.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld1kHz2.RegWidth = 12
        Me.sld1kHz2.RegWidthBorder = 1
        Me.sld1kHz2.Size = New System.Drawing.Size(18, 74)
        Me.sld1kHz2.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld1kHz2.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld1kHz2.StepValue = 1
        Me.sld1kHz2.TabIndex = 0
        Me.sld1kHz2.TabStop = False
        Me.sld1kHz2.ToolTipActive = True
        Me.sld1kHz2.ToolTipIsBalloon = False
        Me.sld1kHz2.ToolTipText = ""
        Me.sld1kHz2.Value = 25
        Me.sld1kHz2.WidthBorder = 0
        '
        'lbl2kHz5
        '
        Me.lbl2kHz5.AutoSize = True
        Me.lbl2kHz5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl2kHz5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl2kHz5.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl2kHz5.ForeColor = System.Drawing.Color.LightGray
        Me.lbl2kHz5.Location = New System.Drawing.Point(179, 79)
        Me.lbl2kHz5.Name = ""
        Me.lbl2kHz5.Size = New System.Drawing.Size(35, 12)
        Me.lbl2kHz5.TabIndex = 0
        Me.lbl2kHz5.Text = ""
        '
        'VuMeter7
        '
        Me.VuMeter7.AnalogMeter = False
        Me.VuMeter7.BackColor = System.Drawing.Color.Gray
        Me.VuMeter7.DialBackground = System.Drawing.Color.White
        Me.VuMeter7.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter7.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter7.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter7.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter7.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter7.Led1Count = 15
        Me.VuMeter7.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter7.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter7.Led2Count = 0
        Me.VuMeter7.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter7.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter7.Led3Count = 0
        Me.VuMeter7.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter7.LedSpace = 1
        Me.VuMeter7.Level = 0
        Me.VuMeter7.LevelMax = 255
        Me.VuMeter7.Location = New System.Drawing.Point(219, 16)
        Me.VuMeter7.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter7.Name = ""
        Me.VuMeter7.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter7.PeakHold = True
        Me.VuMeter7.Peakms = 1000
        Me.VuMeter7.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter7.ShowDialOnly = False
        Me.VuMeter7.ShowLedPeak = False
        Me.VuMeter7.ShowTextInDial = False
        Me.VuMeter7.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter7.TabIndex = 0
        Me.VuMeter7.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter7.UseLedLight = False
        Me.VuMeter7.VerticalBar = True
        Me.VuMeter7.VuText = ""
        '
        'sld2kHz5
        '
        Me.sld2kHz5.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld2kHz5.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld2kHz5.Bright = 255
        Me.sld2kHz5.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld2kHz5.CountStepLight = 10
        Me.sld2kHz5.GammaCorrection = True
        Me.sld2kHz5.GradientColor1 = System.Drawing.Color.Black
        Me.sld2kHz5.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld2kHz5.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld2kHz5.IntervalLight = 10
        Me.sld2kHz5.IsFocusAfterMove = True
        Me.sld2kHz5.Light = True
        Me.sld2kHz5.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld2kHz5.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld2kHz5.LineColor = System.Drawing.Color.Gray
        Me.sld2kHz5.LineOtstup = 10
        Me.sld2kHz5.LineWidth = 1
        Me.sld2kHz5.Location = New System.Drawing.Point(184, 96)
        Me.sld2kHz5.MaxValue = 49
        Me.sld2kHz5.MediumLineVisible = True
        Me.sld2kHz5.MediumLineWidth = 1
        Me.sld2kHz5.MinValue = 1
        Me.sld2kHz5.Name = ""
        Me.sld2kHz5.Password = ""
        Me.sld2kHz5.RegBacklight = True
        Me.sld2kHz5.RegBacklightBorder = True
        Me.sld2kHz5.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld2kHz5.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld2kHz5.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld2kHz5.RegBorderColor = System.Drawing.Color.Gray
        Me.sld2kHz5.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld2kHz5.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld2kHz5.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld2kHz5.RegHeight = 18
        Me.sld2kHz5.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld2kHz5.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld2kHz5.RegWidth = 12
        Me.sld2kHz5.RegWidthBorder = 1
        Me.sld2kHz5.Size = New System.Drawing.Size(18, 74)
        Me.sld2kHz5.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld2kHz5.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld2kHz5.StepValue = 1
        Me.sld2kHz5.TabIndex = 0
        Me.sld2kHz5.TabStop = False
        Me.sld2kHz5.ToolTipActive = True
        Me.sld2kHz5.ToolTipIsBalloon = False
        Me.sld2kHz5.ToolTipText = ""
        Me.sld2kHz5.Value = 25
        Me.sld2kHz5.WidthBorder = 0
        '
        'lbl1kHz2
        '
        Me.lbl1kHz2.AutoSize = True
        Me.lbl1kHz2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl1kHz2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl1kHz2.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl1kHz2.ForeColor = System.Drawing.Color.LightGray
        Me.lbl1kHz2.Location = New System.Drawing.Point(144, 79)
        Me.lbl1kHz2.Name = ""
        Me.lbl1kHz2.Size = New System.Drawing.Size(35, 12)
        Me.lbl1kHz2.TabIndex = 0
        Me.lbl1kHz2.Text = ""
        '
        'VuMeter6
        '
        Me.VuMeter6.AnalogMeter = False
        Me.VuMeter6.BackColor = System.Drawing.Color.Gray
        Me.VuMeter6.DialBackground = System.Drawing.Color.White
        Me.VuMeter6.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter6.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter6.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter6.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter6.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter6.Led1Count = 15
        Me.VuMeter6.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter6.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter6.Led2Count = 0
        Me.VuMeter6.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter6.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter6.Led3Count = 0
        Me.VuMeter6.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter6.LedSpace = 1
        Me.VuMeter6.Level = 0
        Me.VuMeter6.LevelMax = 255
        Me.VuMeter6.Location = New System.Drawing.Point(184, 16)
        Me.VuMeter6.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter6.Name = ""
        Me.VuMeter6.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter6.PeakHold = True
        Me.VuMeter6.Peakms = 1000
        Me.VuMeter6.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter6.ShowDialOnly = False
        Me.VuMeter6.ShowLedPeak = False
        Me.VuMeter6.ShowTextInDial = False
        Me.VuMeter6.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter6.TabIndex = 0
        Me.VuMeter6.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter6.UseLedLight = False
        Me.VuMeter6.VerticalBar = True
        Me.VuMeter6.VuText = ""
        '
        'sld5kHz0
        '
        Me.sld5kHz0.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld5kHz0.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld5kHz0.Bright = 255
        Me.sld5kHz0.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld5kHz0.CountStepLight = 10
        Me.sld5kHz0.GammaCorrection = True
        Me.sld5kHz0.GradientColor1 = System.Drawing.Color.Black
        Me.sld5kHz0.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld5kHz0.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld5kHz0.IntervalLight = 10
        Me.sld5kHz0.IsFocusAfterMove = True
        Me.sld5kHz0.Light = True
        Me.sld5kHz0.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld5kHz0.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld5kHz0.LineColor = System.Drawing.Color.DimGray
        Me.sld5kHz0.LineOtstup = 10
        Me.sld5kHz0.LineWidth = 1
        Me.sld5kHz0.Location = New System.Drawing.Point(219, 96)
        Me.sld5kHz0.MaxValue = 49
        Me.sld5kHz0.MediumLineVisible = True
        Me.sld5kHz0.MediumLineWidth = 1
        Me.sld5kHz0.MinValue = 1
        Me.sld5kHz0.Name = ""
        Me.sld5kHz0.Password = ""
        Me.sld5kHz0.RegBacklight = True
        Me.sld5kHz0.RegBacklightBorder = True
        Me.sld5kHz0.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld5kHz0.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld5kHz0.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld5kHz0.RegBorderColor = System.Drawing.Color.Gray
        Me.sld5kHz0.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld5kHz0.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld5kHz0.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld5kHz0.RegHeight = 18
        Me.sld5kHz0.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld5kHz0.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld5kHz0.RegWidth = 12
        Me.sld5kHz0.RegWidthBorder = 1
        Me.sld5kHz0.Size = New System.Drawing.Size(18, 74)
        Me.sld5kHz0.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld5kHz0.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld5kHz0.StepValue = 1
        Me.sld5kHz0.TabIndex = 0
        Me.sld5kHz0.TabStop = False
        Me.sld5kHz0.ToolTipActive = True
        Me.sld5kHz0.ToolTipIsBalloon = False
        Me.sld5kHz0.ToolTipText = ""
        Me.sld5kHz0.Value = 25
        Me.sld5kHz0.WidthBorder = 0
        '
        'lbl600Hz
        '
        Me.lbl600Hz.AutoSize = True
        Me.lbl600Hz.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl600Hz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl600Hz.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl600Hz.ForeColor = System.Drawing.Color.LightGray
        Me.lbl600Hz.Location = New System.Drawing.Point(111, 79)
        Me.lbl600Hz.Name = ""
        Me.lbl600Hz.Size = New System.Drawing.Size(32, 12)
        Me.lbl600Hz.TabIndex = 0
        Me.lbl600Hz.Text = ""
        '
        'VuMeter4
        '
        Me.VuMeter4.AnalogMeter = False
        Me.VuMeter4.BackColor = System.Drawing.Color.Gray
        Me.VuMeter4.DialBackground = System.Drawing.Color.White
        Me.VuMeter4.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter4.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter4.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter4.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter4.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter4.Led1Count = 15
        Me.VuMeter4.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter4.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter4.Led2Count = 0
        Me.VuMeter4.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter4.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter4.Led3Count = 0
        Me.VuMeter4.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter4.LedSpace = 1
        Me.VuMeter4.Level = 0
        Me.VuMeter4.LevelMax = 255
        Me.VuMeter4.Location = New System.Drawing.Point(114, 16)
        Me.VuMeter4.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter4.Name = ""
        Me.VuMeter4.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter4.PeakHold = True
        Me.VuMeter4.Peakms = 1000
        Me.VuMeter4.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter4.ShowDialOnly = False
        Me.VuMeter4.ShowLedPeak = False
        Me.VuMeter4.ShowTextInDial = False
        Me.VuMeter4.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter4.TabIndex = 0
        Me.VuMeter4.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter4.UseLedLight = False
        Me.VuMeter4.VerticalBar = True
        Me.VuMeter4.VuText = ""
        '
        'VuMeter5
        '
        Me.VuMeter5.AnalogMeter = False
        Me.VuMeter5.BackColor = System.Drawing.Color.Gray
        Me.VuMeter5.DialBackground = System.Drawing.Color.White
        Me.VuMeter5.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter5.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter5.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter5.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter5.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter5.Led1Count = 15
        Me.VuMeter5.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter5.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter5.Led2Count = 0
        Me.VuMeter5.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter5.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter5.Led3Count = 0
        Me.VuMeter5.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter5.LedSpace = 1
        Me.VuMeter5.Level = 0
        Me.VuMeter5.LevelMax = 255
        Me.VuMeter5.Location = New System.Drawing.Point(149, 16)
        Me.VuMeter5.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter5.Name = ""
        Me.VuMeter5.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter5.PeakHold = True
        Me.VuMeter5.Peakms = 1000
        Me.VuMeter5.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter5.ShowDialOnly = False
        Me.VuMeter5.ShowLedPeak = False
        Me.VuMeter5.ShowTextInDial = False
        Me.VuMeter5.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter5.TabIndex = 0
        Me.VuMeter5.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter5.UseLedLight = False
        Me.VuMeter5.VerticalBar = True
        Me.VuMeter5.VuText = ""
        '
        'sld10kHz0
        '
        Me.sld10kHz0.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld10kHz0.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld10kHz0.Bright = 255
        Me.sld10kHz0.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld10kHz0.CountStepLight = 10
        Me.sld10kHz0.GammaCorrection = True
        Me.sld10kHz0.GradientColor1 = System.Drawing.Color.Black
        Me.sld10kHz0.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld10kHz0.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld10kHz0.IntervalLight = 10
        Me.sld10kHz0.IsFocusAfterMove = True
        Me.sld10kHz0.Light = True
        Me.sld10kHz0.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld10kHz0.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld10kHz0.LineColor = System.Drawing.Color.Gray
        Me.sld10kHz0.LineOtstup = 10
        Me.sld10kHz0.LineWidth = 1
        Me.sld10kHz0.Location = New System.Drawing.Point(254, 96)
        Me.sld10kHz0.MaxValue = 49
        Me.sld10kHz0.MediumLineVisible = True
        Me.sld10kHz0.MediumLineWidth = 1
        Me.sld10kHz0.MinValue = 1
        Me.sld10kHz0.Name = ""
        Me.sld10kHz0.Password = ""
        Me.sld10kHz0.RegBacklight = True
        Me.sld10kHz0.RegBacklightBorder = True
        Me.sld10kHz0.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld10kHz0.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld10kHz0.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld10kHz0.RegBorderColor = System.Drawing.Color.Gray
        Me.sld10kHz0.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld10kHz0.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld10kHz0.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld10kHz0.RegHeight = 18
        Me.sld10kHz0.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld10kHz0.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld10kHz0.RegWidth = 12
        Me.sld10kHz0.RegWidthBorder = 1
        Me.sld10kHz0.Size = New System.Drawing.Size(18, 74)
        Me.sld10kHz0.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld10kHz0.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld10kHz0.StepValue = 1
        Me.sld10kHz0.TabIndex = 0
        Me.sld10kHz0.TabStop = False
        Me.sld10kHz0.ToolTipActive = True
        Me.sld10kHz0.ToolTipIsBalloon = False
        Me.sld10kHz0.ToolTipText = ""
        Me.sld10kHz0.Value = 25
        Me.sld10kHz0.WidthBorder = 0
        '
        'lbl300Hz
        '
        Me.lbl300Hz.AutoSize = True
        Me.lbl300Hz.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl300Hz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl300Hz.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl300Hz.ForeColor = System.Drawing.Color.LightGray
        Me.lbl300Hz.Location = New System.Drawing.Point(76, 79)
        Me.lbl300Hz.Name = ""
        Me.lbl300Hz.Size = New System.Drawing.Size(32, 12)
        Me.lbl300Hz.TabIndex = 0
        Me.lbl300Hz.Text = ""
        '
        'VuMeter3
        '
        Me.VuMeter3.AnalogMeter = False
        Me.VuMeter3.BackColor = System.Drawing.Color.Gray
        Me.VuMeter3.DialBackground = System.Drawing.Color.White
        Me.VuMeter3.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter3.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter3.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter3.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter3.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter3.Led1Count = 15
        Me.VuMeter3.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter3.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter3.Led2Count = 0
        Me.VuMeter3.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter3.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter3.Led3Count = 0
        Me.VuMeter3.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter3.LedSpace = 1
        Me.VuMeter3.Level = 0
        Me.VuMeter3.LevelMax = 255
        Me.VuMeter3.Location = New System.Drawing.Point(79, 16)
        Me.VuMeter3.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter3.Name = ""
        Me.VuMeter3.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter3.PeakHold = True
        Me.VuMeter3.Peakms = 1000
        Me.VuMeter3.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter3.ShowDialOnly = False
        Me.VuMeter3.ShowLedPeak = False
        Me.VuMeter3.ShowTextInDial = False
        Me.VuMeter3.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter3.TabIndex = 0
        Me.VuMeter3.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter3.UseLedLight = False
        Me.VuMeter3.VerticalBar = True
        Me.VuMeter3.VuText = ""
        '
        'VuMeter1
        '
        Me.VuMeter1.AnalogMeter = False
        Me.VuMeter1.BackColor = System.Drawing.Color.Gray
        Me.VuMeter1.DialBackground = System.Drawing.Color.White
        Me.VuMeter1.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter1.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter1.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter1.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter1.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter1.Led1Count = 15
        Me.VuMeter1.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter1.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter1.Led2Count = 0
        Me.VuMeter1.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter1.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter1.Led3Count = 0
        Me.VuMeter1.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter1.LedSpace = 1
        Me.VuMeter1.Level = 0
        Me.VuMeter1.LevelMax = 255
        Me.VuMeter1.Location = New System.Drawing.Point(9, 16)
        Me.VuMeter1.MeterScale = KA.Audio.MeterScale.Log10
        Me.VuMeter1.Name = ""
        Me.VuMeter1.NeedleColor = System.Drawing.Color.Black
        Me.VuMeter1.PeakHold = True
        Me.VuMeter1.Peakms = 1000
        Me.VuMeter1.PeakNeedleColor = System.Drawing.Color.Red
        Me.VuMeter1.ShowDialOnly = False
        Me.VuMeter1.ShowLedPeak = False
        Me.VuMeter1.ShowTextInDial = False
        Me.VuMeter1.Size = New System.Drawing.Size(20, 61)
        Me.VuMeter1.TabIndex = 0
        Me.VuMeter1.TextInDial = New String() {"", "", "", "", "", ""}
        Me.VuMeter1.UseLedLight = False
        Me.VuMeter1.VerticalBar = True
        Me.VuMeter1.VuText = ""
        '
        'lbl75Hz
        '
        Me.lbl75Hz.AutoSize = True
        Me.lbl75Hz.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl75Hz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl75Hz.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl75Hz.ForeColor = System.Drawing.Color.LightGray
        Me.lbl75Hz.Location = New System.Drawing.Point(7, 79)
        Me.lbl75Hz.Name = ""
        Me.lbl75Hz.Size = New System.Drawing.Size(27, 12)
        Me.lbl75Hz.TabIndex = 0
        Me.lbl75Hz.Text = ""
        '
        'lbl150Hz
        '
        Me.lbl150Hz.AutoSize = True
        Me.lbl150Hz.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl150Hz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl150Hz.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl150Hz.ForeColor = System.Drawing.Color.LightGray
        Me.lbl150Hz.Location = New System.Drawing.Point(41, 79)
        Me.lbl150Hz.Name = ""
        Me.lbl150Hz.Size = New System.Drawing.Size(32, 12)
        Me.lbl150Hz.TabIndex = 0
        Me.lbl150Hz.Text = ""
        '
        'TabPageEX2
        '
        Me.TabPageEX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPageEX2.Controls.Add(Me.grbMenedjerRunLight)
        Me.TabPageEX2.Controls.Add(Me.grbPatternRunLight)
        Me.TabPageEX2.Controls.Add(Me.grbStepRunLight)
        Me.TabPageEX2.Controls.Add(Me.grbLevelRunLight)
        Me.TabPageEX2.Controls.Add(Me.grbBrightRunLight)
        Me.TabPageEX2.Controls.Add(Me.grbFileRunLight)
        Me.TabPageEX2.Controls.Add(Me.grbStartPattern)
        Me.TabPageEX2.Location = New System.Drawing.Point(4, 19)
        Me.TabPageEX2.Name = ""
        Me.TabPageEX2.Size = New System.Drawing.Size(596, 178)
        Me.TabPageEX2.TabIndex = 1
        Me.TabPageEX2.Text = ""
        '
        'grbMenedjerRunLight
        '
        Me.grbMenedjerRunLight.Controls.Add(Me.lblRepeet)
        Me.grbMenedjerRunLight.Controls.Add(Me.btnDelEffect)
        Me.grbMenedjerRunLight.Controls.Add(Me.btnAddEffect)
        Me.grbMenedjerRunLight.Controls.Add(Me.dgPatternRunLight)
        Me.grbMenedjerRunLight.ForeColor = System.Drawing.Color.LightGray
        Me.grbMenedjerRunLight.Location = New System.Drawing.Point(407, -1)
        Me.grbMenedjerRunLight.Name = ""
        Me.grbMenedjerRunLight.Size = New System.Drawing.Size(184, 131)
        Me.grbMenedjerRunLight.TabIndex = 3
        Me.grbMenedjerRunLight.TabStop = False
        Me.grbMenedjerRunLight.Text = ""
        '
        'lblRepeet
        '
        Me.lblRepeet.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblRepeet.Location = New System.Drawing.Point(4, 108)
        Me.lblRepeet.Name = ""
        Me.lblRepeet.Size = New System.Drawing.Size(56, 15)
        Me.lblRepeet.TabIndex = 173
        Me.lblRepeet.Text = ""
        Me.lblRepeet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDelEffect
        '
        Me.btnDelEffect.BackColor = System.Drawing.Color.DimGray
        Me.btnDelEffect.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDelEffect.ForeColor = System.Drawing.Color.White
        Me.btnDelEffect.Image = Global.Soyuz.My.Resources.Resources.Minus
        Me.btnDelEffect.Location = New System.Drawing.Point(144, 104)
        Me.btnDelEffect.Name = ""
        Me.btnDelEffect.Size = New System.Drawing.Size(34, 23)
        Me.btnDelEffect.TabIndex = 172
        Me.btnDelEffect.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnDelEffect, "")
        Me.btnDelEffect.UseVisualStyleBackColor = False
        '
        'btnAddEffect
        '
        Me.btnAddEffect.BackColor = System.Drawing.Color.DimGray
        Me.btnAddEffect.Font = New System.Drawing.Font("", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnAddEffect.ForeColor = System.Drawing.Color.White
        Me.btnAddEffect.Image = Global.Soyuz.My.Resources.Resources.Plus
        Me.btnAddEffect.Location = New System.Drawing.Point(109, 104)
        Me.btnAddEffect.Name = ""
        Me.btnAddEffect.Size = New System.Drawing.Size(34, 23)
        Me.btnAddEffect.TabIndex = 171
        Me.btnAddEffect.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnAddEffect, "")
        Me.btnAddEffect.UseVisualStyleBackColor = False
        '
        'dgPatternRunLight
        '
        Me.dgPatternRunLight.AllowUserToAddRows = False
        Me.dgPatternRunLight.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gray
        Me.dgPatternRunLight.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPatternRunLight.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgPatternRunLight.BackgroundColor = System.Drawing.Color.Gray
        Me.dgPatternRunLight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPatternRunLight.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgPatternRunLight.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub
End Class
