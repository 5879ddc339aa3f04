<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLight
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabRejim = New Dotnetrix.Controls.TabControlEX()
        Me.TabPageEX1 = New Dotnetrix.Controls.TabPageEX()
        Me.grbDinamicZMU = New System.Windows.Forms.GroupBox()
        Me.lblPik = New System.Windows.Forms.Label()
        Me.chbPik = New InstrumentationLib._CheckBox()
        Me.lblAttenuation = New System.Windows.Forms.Label()
        Me.lblSelectiv = New System.Windows.Forms.Label()
        Me.sldSelectiv = New InstrumentationLib.Slider()
        Me.sldDecline = New InstrumentationLib.Slider()
        Me.grbMaster = New System.Windows.Forms.GroupBox()
        Me.lblBOtoPause = New System.Windows.Forms.Label()
        Me.chbBOtoPause = New InstrumentationLib._CheckBox()
        Me.lblBright = New System.Windows.Forms.Label()
        Me.lblPause = New System.Windows.Forms.Label()
        Me.lblLogExp = New System.Windows.Forms.Label()
        Me.gaugMaster = New InstrumentationLib.Gauge()
        Me.sldLogExp = New InstrumentationLib.Slider()
        Me.sldPause = New InstrumentationLib.Slider()
        Me.grbBrightZMU = New System.Windows.Forms.GroupBox()
        Me.sld75Hz = New InstrumentationLib.Slider()
        Me.VuMeter2 = New KA.Audio.VuMeter()
        Me.sld300Hz = New InstrumentationLib.Slider()
        Me.lbl10kHz0 = New System.Windows.Forms.Label()
        Me.sld150Hz = New InstrumentationLib.Slider()
        Me.sld600Hz = New InstrumentationLib.Slider()
        Me.lbl5kHz0 = New System.Windows.Forms.Label()
        Me.VuMeter8 = New KA.Audio.VuMeter()
        Me.sld1kHz2 = New InstrumentationLib.Slider()
        Me.lbl2kHz5 = New System.Windows.Forms.Label()
        Me.VuMeter7 = New KA.Audio.VuMeter()
        Me.sld2kHz5 = New InstrumentationLib.Slider()
        Me.lbl1kHz2 = New System.Windows.Forms.Label()
        Me.VuMeter6 = New KA.Audio.VuMeter()
        Me.sld5kHz0 = New InstrumentationLib.Slider()
        Me.lbl600Hz = New System.Windows.Forms.Label()
        Me.VuMeter4 = New KA.Audio.VuMeter()
        Me.VuMeter5 = New KA.Audio.VuMeter()
        Me.sld10kHz0 = New InstrumentationLib.Slider()
        Me.lbl300Hz = New System.Windows.Forms.Label()
        Me.VuMeter3 = New KA.Audio.VuMeter()
        Me.VuMeter1 = New KA.Audio.VuMeter()
        Me.lbl75Hz = New System.Windows.Forms.Label()
        Me.lbl150Hz = New System.Windows.Forms.Label()
        Me.TabPageEX2 = New Dotnetrix.Controls.TabPageEX()
        Me.grbMenedjerRunLight = New System.Windows.Forms.GroupBox()
        Me.lblRepeet = New System.Windows.Forms.Label()
        Me.btnDelEffect = New System.Windows.Forms.Button()
        Me.btnAddEffect = New System.Windows.Forms.Button()
        Me.dgPatternRunLight = New System.Windows.Forms.DataGridView()
        Me.NameEffect = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepeatEffect = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grbPatternRunLight = New System.Windows.Forms.GroupBox()
        Me.btnLoadPatternRunLight = New System.Windows.Forms.Button()
        Me.btnNewPatternRunLight = New System.Windows.Forms.Button()
        Me.btnSavePatternRunLight = New System.Windows.Forms.Button()
        Me.grbStepRunLight = New System.Windows.Forms.GroupBox()
        Me.btnMinusStepRunLight = New System.Windows.Forms.Button()
        Me.btnPlusStepRunLight = New System.Windows.Forms.Button()
        Me.sldTimerRunLight = New InstrumentationLib.Slider()
        Me.btnPrevStepRunLight = New System.Windows.Forms.Button()
        Me.btnBeginStepRunLight = New System.Windows.Forms.Button()
        Me.btnNextStepRunLight = New System.Windows.Forms.Button()
        Me.btnEndStepRunLight = New System.Windows.Forms.Button()
        Me.btnPlayStepRunLight = New System.Windows.Forms.Button()
        Me.btnStopStepRunLight = New System.Windows.Forms.Button()
        Me.lblStepRunLight = New System.Windows.Forms.Label()
        Me.grbLevelRunLight = New System.Windows.Forms.GroupBox()
        Me.sld1RunLight = New InstrumentationLib.Slider()
        Me.sld2RunLight = New InstrumentationLib.Slider()
        Me.sld3RunLight = New InstrumentationLib.Slider()
        Me.lbl8RunLight = New System.Windows.Forms.Label()
        Me.sld4RunLight = New InstrumentationLib.Slider()
        Me.lbl7RunLight = New System.Windows.Forms.Label()
        Me.sld5RunLight = New InstrumentationLib.Slider()
        Me.lbl6RunLight = New System.Windows.Forms.Label()
        Me.sld6RunLight = New InstrumentationLib.Slider()
        Me.lbl5RunLight = New System.Windows.Forms.Label()
        Me.sld7RunLight = New InstrumentationLib.Slider()
        Me.lbl4RunLight = New System.Windows.Forms.Label()
        Me.sld8RunLight = New InstrumentationLib.Slider()
        Me.lbl3RunLight = New System.Windows.Forms.Label()
        Me.lbl1RunLight = New System.Windows.Forms.Label()
        Me.lbl2RunLight = New System.Windows.Forms.Label()
        Me.grbBrightRunLight = New System.Windows.Forms.GroupBox()
        Me.btnRNDRunLight = New System.Windows.Forms.Button()
        Me.btnRotateRightRunLight = New System.Windows.Forms.Button()
        Me.btnRotateLeftRunLight = New System.Windows.Forms.Button()
        Me.btnCopyRunLight = New System.Windows.Forms.Button()
        Me.btnPasteRunLight = New System.Windows.Forms.Button()
        Me.btnMinus1RunLight = New System.Windows.Forms.Button()
        Me.btnMaxRunLight = New System.Windows.Forms.Button()
        Me.btnPlus1RunLight = New System.Windows.Forms.Button()
        Me.btnMinRunLight = New System.Windows.Forms.Button()
        Me.btnZentrRunLight = New System.Windows.Forms.Button()
        Me.grbFileRunLight = New System.Windows.Forms.GroupBox()
        Me.btnLoadRunLight = New System.Windows.Forms.Button()
        Me.btnNewRunLight = New System.Windows.Forms.Button()
        Me.btnSaveRunLight = New System.Windows.Forms.Button()
        Me.grbStartPattern = New System.Windows.Forms.GroupBox()
        Me.btnStartPattern = New System.Windows.Forms.Button()
        Me.btnStopPattern = New System.Windows.Forms.Button()
        Me.TabPageEX3 = New Dotnetrix.Controls.TabPageEX()
        Me.grbEmpty = New System.Windows.Forms.GroupBox()
        Me.grbStepEeprom = New System.Windows.Forms.GroupBox()
        Me.btnMinusStepEeprom = New System.Windows.Forms.Button()
        Me.btnPlusStepEeprom = New System.Windows.Forms.Button()
        Me.sldTimerEeprom = New InstrumentationLib.Slider()
        Me.btnPrevStepEeprom = New System.Windows.Forms.Button()
        Me.btnBeginStepEeprom = New System.Windows.Forms.Button()
        Me.btnNextStepEeprom = New System.Windows.Forms.Button()
        Me.btnEndStepEeprom = New System.Windows.Forms.Button()
        Me.btnPlayStepEeprom = New System.Windows.Forms.Button()
        Me.btnStopStepEeprom = New System.Windows.Forms.Button()
        Me.lblStepEeprom = New System.Windows.Forms.Label()
        Me.grbLevelEeprom = New System.Windows.Forms.GroupBox()
        Me.sld1Eeprom = New InstrumentationLib.Slider()
        Me.sld2Eeprom = New InstrumentationLib.Slider()
        Me.sld3Eeprom = New InstrumentationLib.Slider()
        Me.lbl8Eeprom = New System.Windows.Forms.Label()
        Me.sld4Eeprom = New InstrumentationLib.Slider()
        Me.lbl7Eeprom = New System.Windows.Forms.Label()
        Me.sld5Eeprom = New InstrumentationLib.Slider()
        Me.lbl6Eeprom = New System.Windows.Forms.Label()
        Me.sld6Eeprom = New InstrumentationLib.Slider()
        Me.lbl5Eeprom = New System.Windows.Forms.Label()
        Me.sld7Eeprom = New InstrumentationLib.Slider()
        Me.lbl4Eeprom = New System.Windows.Forms.Label()
        Me.sld8Eeprom = New InstrumentationLib.Slider()
        Me.lbl3Eeprom = New System.Windows.Forms.Label()
        Me.lbl1Eeprom = New System.Windows.Forms.Label()
        Me.lbl2Eeprom = New System.Windows.Forms.Label()
        Me.grbBrightEeprom = New System.Windows.Forms.GroupBox()
        Me.btnRNDEeprom = New System.Windows.Forms.Button()
        Me.btnRotateRightEeprom = New System.Windows.Forms.Button()
        Me.btnRotateLeftEeprom = New System.Windows.Forms.Button()
        Me.btnCopyEeprom = New System.Windows.Forms.Button()
        Me.btnPasteEeprom = New System.Windows.Forms.Button()
        Me.btnMinus1Eeprom = New System.Windows.Forms.Button()
        Me.btnMaxEeprom = New System.Windows.Forms.Button()
        Me.btnPlus1Eeprom = New System.Windows.Forms.Button()
        Me.btnMinEeprom = New System.Windows.Forms.Button()
        Me.btnZentrEeprom = New System.Windows.Forms.Button()
        Me.grbEffectEeprom = New System.Windows.Forms.GroupBox()
        Me.lblEf3 = New System.Windows.Forms.Label()
        Me.lblEf2 = New System.Windows.Forms.Label()
        Me.lblEf1 = New System.Windows.Forms.Label()
        Me.cbEffect3 = New InstrumentationLib._CheckBox()
        Me.cbEffect2 = New InstrumentationLib._CheckBox()
        Me.cbEffect1 = New InstrumentationLib._CheckBox()
        Me.grbFileEeprom = New System.Windows.Forms.GroupBox()
        Me.prgbEeprom = New System.Windows.Forms.ProgressBar()
        Me.btnEepromToMega8 = New System.Windows.Forms.Button()
        Me.btnLoadEeprom = New System.Windows.Forms.Button()
        Me.btnNewEeprom = New System.Windows.Forms.Button()
        Me.btnSaveEeprom = New System.Windows.Forms.Button()
        Me.StatusStripMain = New System.Windows.Forms.StatusStrip()
        Me.rs232Connect = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblEeprom = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNameEeprom = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblRunLight = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNameRunLight = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPattern = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNamePattern = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ofdEeprom = New System.Windows.Forms.OpenFileDialog()
        Me.sfdEeprom = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.mnuHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbAutostart = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbRunString = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIndikator = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbIndikator = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuRepeat = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbRepeat = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuToolTip = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbToolTip = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuComPort = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowsSoundMixer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSleepRunLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbSleepRunLight = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPause = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbNoise = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuTipIcon = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbTipIcon = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWWW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPress = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDoc = New System.Windows.Forms.ToolStripMenuItem()
        Me.grbOutput = New System.Windows.Forms.GroupBox()
        Me.lblLed8 = New System.Windows.Forms.Label()
        Me.lblLed7 = New System.Windows.Forms.Label()
        Me.lblLed6 = New System.Windows.Forms.Label()
        Me.lblLed5 = New System.Windows.Forms.Label()
        Me.lblLed4 = New System.Windows.Forms.Label()
        Me.lblLed3 = New System.Windows.Forms.Label()
        Me.lblLed2 = New System.Windows.Forms.Label()
        Me.lblLed1 = New System.Windows.Forms.Label()
        Me.Led8 = New InstrumentationLib.Led()
        Me.Led7 = New InstrumentationLib.Led()
        Me.Led6 = New InstrumentationLib.Led()
        Me.Led5 = New InstrumentationLib.Led()
        Me.Led4 = New InstrumentationLib.Led()
        Me.Led3 = New InstrumentationLib.Led()
        Me.Led2 = New InstrumentationLib.Led()
        Me.Led1 = New InstrumentationLib.Led()
        Me.lblChannelAuto = New System.Windows.Forms.Label()
        Me.chbChannelAuto = New InstrumentationLib._CheckBox()
        Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnChannelDecrease = New System.Windows.Forms.Button()
        Me.btnChannelIncrease = New System.Windows.Forms.Button()
        Me.tmrRepeat = New System.Windows.Forms.Timer(Me.components)
        Me.tmrStep = New System.Windows.Forms.Timer(Me.components)
        Me.RunString1 = New RunString()
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuForIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuTipIcon = New System.Windows.Forms.ToolStripMenuItem()
        Me.ccbTipIcon = New System.Windows.Forms.ToolStripComboBox()
        Me.grbChannel = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblVers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tabRejim.SuspendLayout()
        Me.TabPageEX1.SuspendLayout()
        Me.grbDinamicZMU.SuspendLayout()
        Me.grbMaster.SuspendLayout()
        Me.grbBrightZMU.SuspendLayout()
        Me.TabPageEX2.SuspendLayout()
        Me.grbMenedjerRunLight.SuspendLayout()
        CType(Me.dgPatternRunLight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPatternRunLight.SuspendLayout()
        Me.grbStepRunLight.SuspendLayout()
        Me.grbLevelRunLight.SuspendLayout()
        Me.grbBrightRunLight.SuspendLayout()
        Me.grbFileRunLight.SuspendLayout()
        Me.grbStartPattern.SuspendLayout()
        Me.TabPageEX3.SuspendLayout()
        Me.grbStepEeprom.SuspendLayout()
        Me.grbLevelEeprom.SuspendLayout()
        Me.grbBrightEeprom.SuspendLayout()
        Me.grbEffectEeprom.SuspendLayout()
        Me.grbFileEeprom.SuspendLayout()
        Me.StatusStripMain.SuspendLayout()
        Me.MenuStripMain.SuspendLayout()
        Me.grbOutput.SuspendLayout()
        Me.ContextMenuForIcon.SuspendLayout()
        Me.grbChannel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabRejim
        '
        Me.tabRejim.BackColor = System.Drawing.Color.Transparent
        Me.tabRejim.Controls.Add(Me.TabPageEX1)
        Me.tabRejim.Controls.Add(Me.TabPageEX2)
        Me.tabRejim.Controls.Add(Me.TabPageEX3)
        Me.tabRejim.FlatBorderColor = System.Drawing.Color.Silver
        Me.tabRejim.ForeColor = System.Drawing.Color.Black
        Me.tabRejim.HotColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tabRejim.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.tabRejim.ItemSize = New System.Drawing.Size(200, 15)
        Me.tabRejim.Location = New System.Drawing.Point(3, 92)
        Me.tabRejim.Name = "tabRejim"
        Me.tabRejim.SelectedIndex = 0
        Me.tabRejim.SelectedTabColor = System.Drawing.Color.Silver
        Me.tabRejim.SelectedTabFontStyle = System.Drawing.FontStyle.Bold
        Me.tabRejim.Size = New System.Drawing.Size(604, 201)
        Me.tabRejim.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabRejim.TabColor = System.Drawing.Color.Gray
        Me.tabRejim.TabIndex = 0
        Me.tabRejim.TabStop = False
        '
        'TabPageEX1
        '
        Me.TabPageEX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPageEX1.Controls.Add(Me.grbDinamicZMU)
        Me.TabPageEX1.Controls.Add(Me.grbMaster)
        Me.TabPageEX1.Controls.Add(Me.grbBrightZMU)
        Me.TabPageEX1.Location = New System.Drawing.Point(4, 19)
        Me.TabPageEX1.Name = "TabPageEX1"
        Me.TabPageEX1.Size = New System.Drawing.Size(596, 178)
        Me.TabPageEX1.TabIndex = 0
        Me.TabPageEX1.Text = "Автомат.режим"
        '
        'grbDinamicZMU
        '
        Me.grbDinamicZMU.Controls.Add(Me.lblPik)
        Me.grbDinamicZMU.Controls.Add(Me.chbPik)
        Me.grbDinamicZMU.Controls.Add(Me.lblAttenuation)
        Me.grbDinamicZMU.Controls.Add(Me.lblSelectiv)
        Me.grbDinamicZMU.Controls.Add(Me.sldSelectiv)
        Me.grbDinamicZMU.Controls.Add(Me.sldDecline)
        Me.grbDinamicZMU.ForeColor = System.Drawing.Color.LightGray
        Me.grbDinamicZMU.Location = New System.Drawing.Point(290, -1)
        Me.grbDinamicZMU.Name = "grbDinamicZMU"
        Me.grbDinamicZMU.Size = New System.Drawing.Size(76, 174)
        Me.grbDinamicZMU.TabIndex = 0
        Me.grbDinamicZMU.TabStop = False
        Me.grbDinamicZMU.Text = "Дин.характ"
        '
        'lblPik
        '
        Me.lblPik.AutoSize = True
        Me.lblPik.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPik.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblPik.ForeColor = System.Drawing.Color.LightGray
        Me.lblPik.Location = New System.Drawing.Point(25, 26)
        Me.lblPik.Name = "lblPik"
        Me.lblPik.Size = New System.Drawing.Size(29, 12)
        Me.lblPik.TabIndex = 0
        Me.lblPik.Text = "Пик"
        '
        'chbPik
        '
        Me.chbPik.Bright = CType(255, Byte)
        Me.chbPik.CheckBoxBrushGrColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chbPik.CheckBoxBrushGrColor2 = System.Drawing.Color.White
        Me.chbPik.CheckBoxGradientStyle = InstrumentationLib._CheckBox.myGradientStyle.Vertical_Center_Color1
        Me.chbPik.CheckBoxLightGrColor1 = System.Drawing.Color.White
        Me.chbPik.CheckBoxLightGrColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chbPik.CheckBoxPenColor = System.Drawing.Color.Black
        Me.chbPik.CheckBoxPenLightColor = System.Drawing.Color.White
        Me.chbPik.CheckBoxPenWidth = 2
        Me.chbPik.Checked = True
        Me.chbPik.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        Me.chbPik.GammaCorrection = True
        Me.chbPik.LightStyle = InstrumentationLib._CheckBox.myLightStyle.CheckBoxPenLight_and_LightGradient
        Me.chbPik.Location = New System.Drawing.Point(28, 41)
        Me.chbPik.MarkerCenterPoint = CType(45, Byte)
        Me.chbPik.MarkerColor = System.Drawing.Color.Gray
        Me.chbPik.MarkerColorLight = System.Drawing.Color.DarkSalmon
        Me.chbPik.MarkerGrColor1 = System.Drawing.Color.Red
        Me.chbPik.MarkerGrColor2 = System.Drawing.Color.White
        Me.chbPik.MarkerGrColorLight1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chbPik.MarkerGrColorLight2 = System.Drawing.Color.White
        Me.chbPik.MarkerOtstup = CType(25, Byte)
        Me.chbPik.MarkerPenWidth = 1
        Me.chbPik.MarkerStyle = InstrumentationLib._CheckBox.myMarkerStyle.CheckBox
        Me.chbPik.Name = "chbPik"
        Me.chbPik.Password = "Chb_pik"
        Me.chbPik.Size = New System.Drawing.Size(19, 19)
        Me.chbPik.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.chbPik.TabIndex = 0
        Me.chbPik.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.chbPik, "Пик")
        '
        'lblAttenuation
        '
        Me.lblAttenuation.AutoSize = True
        Me.lblAttenuation.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAttenuation.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAttenuation.ForeColor = System.Drawing.Color.LightGray
        Me.lblAttenuation.Location = New System.Drawing.Point(4, 79)
        Me.lblAttenuation.Name = "lblAttenuation"
        Me.lblAttenuation.Size = New System.Drawing.Size(33, 12)
        Me.lblAttenuation.TabIndex = 0
        Me.lblAttenuation.Text = "Спад"
        '
        'lblSelectiv
        '
        Me.lblSelectiv.AutoSize = True
        Me.lblSelectiv.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSelectiv.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSelectiv.ForeColor = System.Drawing.Color.LightGray
        Me.lblSelectiv.Location = New System.Drawing.Point(38, 79)
        Me.lblSelectiv.Name = "lblSelectiv"
        Me.lblSelectiv.Size = New System.Drawing.Size(37, 12)
        Me.lblSelectiv.TabIndex = 0
        Me.lblSelectiv.Text = "Дин.х"
        '
        'sldSelectiv
        '
        Me.sldSelectiv.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sldSelectiv.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sldSelectiv.Bright = 255
        Me.sldSelectiv.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sldSelectiv.CountStepLight = 10
        Me.sldSelectiv.GammaCorrection = True
        Me.sldSelectiv.GradientColor1 = System.Drawing.Color.Black
        Me.sldSelectiv.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldSelectiv.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldSelectiv.IntervalLight = 10
        Me.sldSelectiv.IsFocusAfterMove = True
        Me.sldSelectiv.Light = True
        Me.sldSelectiv.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sldSelectiv.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sldSelectiv.LineColor = System.Drawing.Color.Gray
        Me.sldSelectiv.LineOtstup = 10
        Me.sldSelectiv.LineWidth = 1
        Me.sldSelectiv.Location = New System.Drawing.Point(45, 96)
        Me.sldSelectiv.MaxValue = 11
        Me.sldSelectiv.MediumLineVisible = True
        Me.sldSelectiv.MediumLineWidth = 1
        Me.sldSelectiv.MinValue = 1
        Me.sldSelectiv.Name = "sldSelectiv"
        Me.sldSelectiv.Password = "sldSelectiv"
        Me.sldSelectiv.RegBacklight = True
        Me.sldSelectiv.RegBacklightBorder = True
        Me.sldSelectiv.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sldSelectiv.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sldSelectiv.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sldSelectiv.RegBorderColor = System.Drawing.Color.Gray
        Me.sldSelectiv.RegGradientColor1 = System.Drawing.Color.Black
        Me.sldSelectiv.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldSelectiv.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldSelectiv.RegHeight = 18
        Me.sldSelectiv.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sldSelectiv.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sldSelectiv.RegWidth = 12
        Me.sldSelectiv.RegWidthBorder = 1
        Me.sldSelectiv.Size = New System.Drawing.Size(18, 74)
        Me.sldSelectiv.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sldSelectiv.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sldSelectiv.StepValue = 1
        Me.sldSelectiv.TabIndex = 0
        Me.sldSelectiv.TabStop = False
        Me.sldSelectiv.ToolTipActive = True
        Me.sldSelectiv.ToolTipIsBalloon = False
        Me.sldSelectiv.ToolTipText = "Динамин. характеристика"
        Me.sldSelectiv.Value = 6
        Me.sldSelectiv.WidthBorder = 0
        '
        'sldDecline
        '
        Me.sldDecline.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sldDecline.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sldDecline.Bright = 255
        Me.sldDecline.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sldDecline.CountStepLight = 10
        Me.sldDecline.GammaCorrection = True
        Me.sldDecline.GradientColor1 = System.Drawing.Color.Black
        Me.sldDecline.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldDecline.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldDecline.IntervalLight = 10
        Me.sldDecline.IsFocusAfterMove = True
        Me.sldDecline.Light = True
        Me.sldDecline.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sldDecline.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sldDecline.LineColor = System.Drawing.Color.Gray
        Me.sldDecline.LineOtstup = 10
        Me.sldDecline.LineWidth = 1
        Me.sldDecline.Location = New System.Drawing.Point(10, 96)
        Me.sldDecline.MaxValue = 11
        Me.sldDecline.MediumLineVisible = True
        Me.sldDecline.MediumLineWidth = 1
        Me.sldDecline.MinValue = 1
        Me.sldDecline.Name = "sldDecline"
        Me.sldDecline.Password = "sldDecline"
        Me.sldDecline.RegBacklight = True
        Me.sldDecline.RegBacklightBorder = True
        Me.sldDecline.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sldDecline.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sldDecline.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sldDecline.RegBorderColor = System.Drawing.Color.Gray
        Me.sldDecline.RegGradientColor1 = System.Drawing.Color.Black
        Me.sldDecline.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldDecline.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldDecline.RegHeight = 18
        Me.sldDecline.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sldDecline.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sldDecline.RegWidth = 12
        Me.sldDecline.RegWidthBorder = 1
        Me.sldDecline.Size = New System.Drawing.Size(18, 74)
        Me.sldDecline.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sldDecline.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sldDecline.StepValue = 1
        Me.sldDecline.TabIndex = 0
        Me.sldDecline.TabStop = False
        Me.sldDecline.ToolTipActive = True
        Me.sldDecline.ToolTipIsBalloon = False
        Me.sldDecline.ToolTipText = "Настройка времени спада огибающей"
        Me.sldDecline.Value = 6
        Me.sldDecline.WidthBorder = 0
        '
        'grbMaster
        '
        Me.grbMaster.Controls.Add(Me.lblBOtoPause)
        Me.grbMaster.Controls.Add(Me.chbBOtoPause)
        Me.grbMaster.Controls.Add(Me.lblBright)
        Me.grbMaster.Controls.Add(Me.lblPause)
        Me.grbMaster.Controls.Add(Me.lblLogExp)
        Me.grbMaster.Controls.Add(Me.gaugMaster)
        Me.grbMaster.Controls.Add(Me.sldLogExp)
        Me.grbMaster.Controls.Add(Me.sldPause)
        Me.grbMaster.ForeColor = System.Drawing.Color.LightGray
        Me.grbMaster.Location = New System.Drawing.Point(370, -1)
        Me.grbMaster.Name = "grbMaster"
        Me.grbMaster.Size = New System.Drawing.Size(221, 174)
        Me.grbMaster.TabIndex = 0
        Me.grbMaster.TabStop = False
        Me.grbMaster.Text = "Мастер"
        '
        'lblBOtoPause
        '
        Me.lblBOtoPause.AutoSize = True
        Me.lblBOtoPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBOtoPause.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblBOtoPause.ForeColor = System.Drawing.Color.LightGray
        Me.lblBOtoPause.Location = New System.Drawing.Point(28, 26)
        Me.lblBOtoPause.Name = "lblBOtoPause"
        Me.lblBOtoPause.Size = New System.Drawing.Size(52, 12)
        Me.lblBOtoPause.TabIndex = 2
        Me.lblBOtoPause.Text = "В паузу"
        '
        'chbBOtoPause
        '
        Me.chbBOtoPause.Bright = CType(255, Byte)
        Me.chbBOtoPause.CheckBoxBrushGrColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chbBOtoPause.CheckBoxBrushGrColor2 = System.Drawing.Color.White
        Me.chbBOtoPause.CheckBoxGradientStyle = InstrumentationLib._CheckBox.myGradientStyle.Vertical_Center_Color1
        Me.chbBOtoPause.CheckBoxLightGrColor1 = System.Drawing.Color.White
        Me.chbBOtoPause.CheckBoxLightGrColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chbBOtoPause.CheckBoxPenColor = System.Drawing.Color.Black
        Me.chbBOtoPause.CheckBoxPenLightColor = System.Drawing.Color.White
        Me.chbBOtoPause.CheckBoxPenWidth = 2
        Me.chbBOtoPause.Checked = True
        Me.chbBOtoPause.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        Me.chbBOtoPause.GammaCorrection = True
        Me.chbBOtoPause.LightStyle = InstrumentationLib._CheckBox.myLightStyle.CheckBoxPenLight_and_LightGradient
        Me.chbBOtoPause.Location = New System.Drawing.Point(45, 41)
        Me.chbBOtoPause.MarkerCenterPoint = CType(45, Byte)
        Me.chbBOtoPause.MarkerColor = System.Drawing.Color.Gray
        Me.chbBOtoPause.MarkerColorLight = System.Drawing.Color.DarkSalmon
        Me.chbBOtoPause.MarkerGrColor1 = System.Drawing.Color.Red
        Me.chbBOtoPause.MarkerGrColor2 = System.Drawing.Color.White
        Me.chbBOtoPause.MarkerGrColorLight1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chbBOtoPause.MarkerGrColorLight2 = System.Drawing.Color.White
        Me.chbBOtoPause.MarkerOtstup = CType(25, Byte)
        Me.chbBOtoPause.MarkerPenWidth = 1
        Me.chbBOtoPause.MarkerStyle = InstrumentationLib._CheckBox.myMarkerStyle.CheckBox
        Me.chbBOtoPause.Name = "chbBOtoPause"
        Me.chbBOtoPause.Password = "Chb_BOtoPause"
        Me.chbBOtoPause.Size = New System.Drawing.Size(19, 19)
        Me.chbBOtoPause.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.chbBOtoPause.TabIndex = 1
        Me.chbBOtoPause.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.chbBOtoPause, "Переход в паузу из бегущ.огня")
        '
        'lblBright
        '
        Me.lblBright.AutoSize = True
        Me.lblBright.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBright.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblBright.ForeColor = System.Drawing.Color.LightGray
        Me.lblBright.Location = New System.Drawing.Point(129, 12)
        Me.lblBright.Name = "lblBright"
        Me.lblBright.Size = New System.Drawing.Size(41, 12)
        Me.lblBright.TabIndex = 0
        Me.lblBright.Text = "Яркость"
        '
        'lblPause
        '
        Me.lblPause.AutoSize = True
        Me.lblPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPause.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblPause.ForeColor = System.Drawing.Color.LightGray
        Me.lblPause.Location = New System.Drawing.Point(39, 79)
        Me.lblPause.Name = "lblPause"
        Me.lblPause.Size = New System.Drawing.Size(32, 12)
        Me.lblPause.TabIndex = 0
        Me.lblPause.Text = "Пауза"
        '
        'lblLogExp
        '
        Me.lblLogExp.AutoSize = True
        Me.lblLogExp.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLogExp.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLogExp.ForeColor = System.Drawing.Color.LightGray
        Me.lblLogExp.Location = New System.Drawing.Point(4, 79)
        Me.lblLogExp.Name = "lblLogExp"
        Me.lblLogExp.Size = New System.Drawing.Size(33, 12)
        Me.lblLogExp.TabIndex = 0
        Me.lblLogExp.Text = "Без А"
        '
        'gaugMaster
        '
        Me.gaugMaster.AngleRotateStart = 30
        Me.gaugMaster.BackColorLabel = System.Drawing.Color.Transparent
        Me.gaugMaster.BkGdBorderWidth = 37
        Me.gaugMaster.BkGdGrCol1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gaugMaster.BkGdGrCol2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gaugMaster.BkGdHeight = 137
        Me.gaugMaster.BkGdStyle = InstrumentationLib.Gauge.myBkGdStyle.Style1
        Me.gaugMaster.BkGdWidth = 137
        Me.gaugMaster.Bright = 255
        Me.gaugMaster.CapGradientStyle = InstrumentationLib.Gauge.myInnerGradientStyle.Center
        Me.gaugMaster.CapRadius = 32
        Me.gaugMaster.CapReflection = InstrumentationLib.Gauge.myCapReflection.Circle
        Me.gaugMaster.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.gaugMaster.CountStepLight = 10
        Me.gaugMaster.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gaugMaster.FontLabel = New System.Drawing.Font("Arial Narrow", 0.008571428!, System.Drawing.FontStyle.Bold)
        Me.gaugMaster.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.gaugMaster.ForeColorLabel = System.Drawing.Color.Black
        Me.gaugMaster.GammaCorrection = True
        Me.gaugMaster.GradientColor1 = System.Drawing.Color.DarkGray
        Me.gaugMaster.GradientColor2 = System.Drawing.Color.DimGray
        Me.gaugMaster.IntervalLight = 5
        Me.gaugMaster.KnobDrawColor = System.Drawing.Color.Black
        Me.gaugMaster.KnobDrawContur = False
        Me.gaugMaster.KnobGradientStyle = InstrumentationLib.Gauge.myGradientStyle.Vertical
        Me.gaugMaster.KnobRadius = 41
        Me.gaugMaster.KnobStyle = InstrumentationLib.Gauge.myKnobStyle.Style1
        Me.gaugMaster.KnobVisibleStyle = InstrumentationLib.Gauge.myKnobVisibleStyle.All
        Me.gaugMaster.Light = True
        Me.gaugMaster.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gaugMaster.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gaugMaster.Location = New System.Drawing.Point(79, 29)
        Me.gaugMaster.LocationLabel = New System.Drawing.Point(2, 4)
        Me.gaugMaster.MarkerColor1 = System.Drawing.Color.White
        Me.gaugMaster.MarkerColor2 = System.Drawing.Color.Black
        Me.gaugMaster.MarkerGradientStyle = InstrumentationLib.Gauge.myGradientStyle.Horizontal
        Me.gaugMaster.MarkerHeight = 9
        Me.gaugMaster.MarkerLight = True
        Me.gaugMaster.MarkerLightColor1 = System.Drawing.Color.White
        Me.gaugMaster.MarkerLightColor2 = System.Drawing.Color.Black
        Me.gaugMaster.MarkerPosition = 35
        Me.gaugMaster.MarkerStyle = InstrumentationLib.Gauge.myMarkerStyle.Style1
        Me.gaugMaster.MarkerWidth = 9
        Me.gaugMaster.Name = "gaugMaster"
        Me.gaugMaster.Password = "Gag_kon"
        Me.gaugMaster.ScaleArcWidth = 1
        Me.gaugMaster.ScaleColor = System.Drawing.Color.Gray
        Me.gaugMaster.ScaleInterval = CType(10, Double)
        Me.gaugMaster.ScaleLight = True
        Me.gaugMaster.ScaleLightColor = System.Drawing.Color.White
        Me.gaugMaster.ScaleLightCurrentValue = True
        Me.gaugMaster.ScaleLineWidth = 1
        Me.gaugMaster.ScaleMax = maxPeriodTimer
        Me.gaugMaster.ScaleMin = 0
        Me.gaugMaster.ScaleNumberColor = System.Drawing.Color.Gray
        Me.gaugMaster.ScaleNumberVisible = True
        Me.gaugMaster.ScaleRadius = 46
        Me.gaugMaster.ScaleRadius2 = 50
        Me.gaugMaster.ScaleRadiusText = 51
        Me.gaugMaster.ScaleReverse = False
        Me.gaugMaster.ScaleSizeFont = 9.0!
        Me.gaugMaster.ScaleStyle = InstrumentationLib.Gauge.myScaleStyle.Style1
        Me.gaugMaster.Size = New System.Drawing.Size(137, 137)
        Me.gaugMaster.SizeLabel = New System.Drawing.Size(23, 12)
        Me.gaugMaster.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.gaugMaster.StepValue = 1
        Me.gaugMaster.TabIndex = 0
        Me.gaugMaster.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.gaugMaster, "Мастер")
        Me.gaugMaster.Value = CType(50, Double)
        Me.gaugMaster.VisibleLabel = False
        '
        'sldLogExp
        '
        Me.sldLogExp.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sldLogExp.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sldLogExp.Bright = 255
        Me.sldLogExp.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sldLogExp.CountStepLight = 10
        Me.sldLogExp.GammaCorrection = True
        Me.sldLogExp.GradientColor1 = System.Drawing.Color.Black
        Me.sldLogExp.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldLogExp.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldLogExp.IntervalLight = 10
        Me.sldLogExp.IsFocusAfterMove = True
        Me.sldLogExp.Light = True
        Me.sldLogExp.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sldLogExp.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sldLogExp.LineColor = System.Drawing.Color.Gray
        Me.sldLogExp.LineOtstup = 10
        Me.sldLogExp.LineWidth = 1
        Me.sldLogExp.Location = New System.Drawing.Point(10, 96)
        Me.sldLogExp.MaxValue = 45
        Me.sldLogExp.MediumLineVisible = True
        Me.sldLogExp.MediumLineWidth = 1
        Me.sldLogExp.MinValue = 1
        Me.sldLogExp.Name = "sldLogExp"
        Me.sldLogExp.Password = "sld_kon"
        Me.sldLogExp.RegBacklight = True
        Me.sldLogExp.RegBacklightBorder = True
        Me.sldLogExp.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sldLogExp.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sldLogExp.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sldLogExp.RegBorderColor = System.Drawing.Color.Gray
        Me.sldLogExp.RegGradientColor1 = System.Drawing.Color.Black
        Me.sldLogExp.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldLogExp.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldLogExp.RegHeight = 18
        Me.sldLogExp.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sldLogExp.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sldLogExp.RegWidth = 12
        Me.sldLogExp.RegWidthBorder = 1
        Me.sldLogExp.Size = New System.Drawing.Size(18, 74)
        Me.sldLogExp.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sldLogExp.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sldLogExp.StepValue = 1
        Me.sldLogExp.TabIndex = 0
        Me.sldLogExp.TabStop = False
        Me.sldLogExp.ToolTipActive = True
        Me.sldLogExp.ToolTipIsBalloon = False
        Me.sldLogExp.ToolTipText = "Погрешность постоянного напряжения преобразователя"
        Me.sldLogExp.Value = 23
        Me.sldLogExp.WidthBorder = 0
        '
        'sldPause
        '
        Me.sldPause.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sldPause.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sldPause.Bright = 255
        Me.sldPause.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sldPause.CountStepLight = 10
        Me.sldPause.GammaCorrection = True
        Me.sldPause.GradientColor1 = System.Drawing.Color.Black
        Me.sldPause.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldPause.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldPause.IntervalLight = 10
        Me.sldPause.IsFocusAfterMove = True
        Me.sldPause.Light = True
        Me.sldPause.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sldPause.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sldPause.LineColor = System.Drawing.Color.Gray
        Me.sldPause.LineOtstup = 10
        Me.sldPause.LineWidth = 1
        Me.sldPause.Location = New System.Drawing.Point(45, 96)
        Me.sldPause.MaxValue = 255
        Me.sldPause.MediumLineVisible = True
        Me.sldPause.MediumLineWidth = 1
        Me.sldPause.MinValue = 1
        Me.sldPause.Name = "sldPause"
        Me.sldPause.Password = "sldPause"
        Me.sldPause.RegBacklight = True
        Me.sldPause.RegBacklightBorder = True
        Me.sldPause.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sldPause.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sldPause.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sldPause.RegBorderColor = System.Drawing.Color.Gray
        Me.sldPause.RegGradientColor1 = System.Drawing.Color.Black
        Me.sldPause.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldPause.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sldPause.RegHeight = 18
        Me.sldPause.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sldPause.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sldPause.RegWidth = 12
        Me.sldPause.RegWidthBorder = 1
        Me.sldPause.Size = New System.Drawing.Size(18, 74)
        Me.sldPause.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sldPause.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sldPause.StepValue = 1
        Me.sldPause.TabIndex = 0
        Me.sldPause.TabStop = False
        Me.sldPause.ToolTipActive = True
        Me.sldPause.ToolTipIsBalloon = False
        Me.sldPause.ToolTipText = "Пауза бегущий огонь"
        Me.sldPause.Value = 128
        Me.sldPause.WidthBorder = 0
        '
        'grbBrightZMU
        '
        Me.grbBrightZMU.Controls.Add(Me.sld75Hz)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter2)
        Me.grbBrightZMU.Controls.Add(Me.sld300Hz)
        Me.grbBrightZMU.Controls.Add(Me.lbl10kHz0)
        Me.grbBrightZMU.Controls.Add(Me.sld150Hz)
        Me.grbBrightZMU.Controls.Add(Me.sld600Hz)
        Me.grbBrightZMU.Controls.Add(Me.lbl5kHz0)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter8)
        Me.grbBrightZMU.Controls.Add(Me.sld1kHz2)
        Me.grbBrightZMU.Controls.Add(Me.lbl2kHz5)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter7)
        Me.grbBrightZMU.Controls.Add(Me.sld2kHz5)
        Me.grbBrightZMU.Controls.Add(Me.lbl1kHz2)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter6)
        Me.grbBrightZMU.Controls.Add(Me.sld5kHz0)
        Me.grbBrightZMU.Controls.Add(Me.lbl600Hz)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter4)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter5)
        Me.grbBrightZMU.Controls.Add(Me.sld10kHz0)
        Me.grbBrightZMU.Controls.Add(Me.lbl300Hz)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter3)
        Me.grbBrightZMU.Controls.Add(Me.VuMeter1)
        Me.grbBrightZMU.Controls.Add(Me.lbl75Hz)
        Me.grbBrightZMU.Controls.Add(Me.lbl150Hz)
        Me.grbBrightZMU.ForeColor = System.Drawing.Color.LightGray
        Me.grbBrightZMU.Location = New System.Drawing.Point(4, -1)
        Me.grbBrightZMU.Name = "grbBrightZMU"
        Me.grbBrightZMU.Size = New System.Drawing.Size(282, 174)
        Me.grbBrightZMU.TabIndex = 0
        Me.grbBrightZMU.TabStop = False
        Me.grbBrightZMU.Text = "Яркость ЗМУ"
        '
        'sld75Hz
        '
        Me.sld75Hz.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld75Hz.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Slow
        Me.sld75Hz.Bright = 255
        Me.sld75Hz.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld75Hz.CountStepLight = 10
        Me.sld75Hz.GammaCorrection = True
        Me.sld75Hz.GradientColor1 = System.Drawing.Color.Black
        Me.sld75Hz.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld75Hz.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld75Hz.IntervalLight = 10
        Me.sld75Hz.IsFocusAfterMove = True
        Me.sld75Hz.Light = True
        Me.sld75Hz.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld75Hz.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld75Hz.LineColor = System.Drawing.Color.Gray
        Me.sld75Hz.LineOtstup = 10
        Me.sld75Hz.LineWidth = 1
        Me.sld75Hz.Location = New System.Drawing.Point(9, 96)
        Me.sld75Hz.MaxValue = 49
        Me.sld75Hz.MediumLineVisible = True
        Me.sld75Hz.MediumLineWidth = 1
        Me.sld75Hz.MinValue = 1
        Me.sld75Hz.Name = "sld75Hz"
        Me.sld75Hz.Password = "Sld_75Hz"
        Me.sld75Hz.RegBacklight = True
        Me.sld75Hz.RegBacklightBorder = True
        Me.sld75Hz.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld75Hz.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld75Hz.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld75Hz.RegBorderColor = System.Drawing.Color.Gray
        Me.sld75Hz.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld75Hz.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld75Hz.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Vertical
        Me.sld75Hz.RegHeight = 18
        Me.sld75Hz.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld75Hz.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.One
        Me.sld75Hz.RegWidth = 12
        Me.sld75Hz.RegWidthBorder = 1
        Me.sld75Hz.Size = New System.Drawing.Size(18, 74)
        Me.sld75Hz.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld75Hz.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld75Hz.StepValue = 1
        Me.sld75Hz.TabIndex = 0
        Me.sld75Hz.TabStop = False
        Me.sld75Hz.ToolTipActive = True
        Me.sld75Hz.ToolTipIsBalloon = False
        Me.sld75Hz.ToolTipText = "75 Hz"
        Me.sld75Hz.Value = 25
        Me.sld75Hz.WidthBorder = 0
        '
        'VuMeter2
        '
        Me.VuMeter2.AnalogMeter = False
        Me.VuMeter2.BackColor = System.Drawing.Color.Gray
        Me.VuMeter2.DialBackground = System.Drawing.Color.White
        Me.VuMeter2.DialTextNegative = System.Drawing.Color.Red
        Me.VuMeter2.DialTextPositive = System.Drawing.Color.Black
        Me.VuMeter2.DialTextZero = System.Drawing.Color.DarkGreen
        Me.VuMeter2.Led1ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter2.Led1ColorOn = System.Drawing.Color.Silver
        Me.VuMeter2.Led1Count = 15
        Me.VuMeter2.Led2ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter2.Led2ColorOn = System.Drawing.Color.Gold
        Me.VuMeter2.Led2Count = 0
        Me.VuMeter2.Led3ColorOff = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VuMeter2.Led3ColorOn = System.Drawing.Color.OrangeRed
        Me.VuMeter2.Led3Count = 0
        Me.VuMeter2.LedSize = New System.Drawing.Size(18, 3)
        Me.VuMeter2.LedSpace = 1
        Me.VuMeter2.Level = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
    Friend WithEvents tabRejim As Dotnetrix.Controls.TabControlEX
    Friend WithEvents TabPageEX1 As Dotnetrix.Controls.TabPageEX
    Friend WithEvents grbDinamicZMU As System.Windows.Forms.GroupBox
    Friend WithEvents lblPik As System.Windows.Forms.Label
    Friend WithEvents chbPik As InstrumentationLib._CheckBox
    Friend WithEvents lblAttenuation As System.Windows.Forms.Label
    Friend WithEvents lblSelectiv As System.Windows.Forms.Label
    Friend WithEvents sldSelectiv As InstrumentationLib.Slider
    Friend WithEvents sldDecline As InstrumentationLib.Slider
    Friend WithEvents grbMaster As System.Windows.Forms.GroupBox
    Friend WithEvents lblBOtoPause As System.Windows.Forms.Label
    Friend WithEvents chbBOtoPause As InstrumentationLib._CheckBox
    Friend WithEvents lblBright As System.Windows.Forms.Label
    Friend WithEvents lblPause As System.Windows.Forms.Label
    Friend WithEvents lblLogExp As System.Windows.Forms.Label
    Friend WithEvents gaugMaster As InstrumentationLib.Gauge
    Friend WithEvents sldLogExp As InstrumentationLib.Slider
    Friend WithEvents sldPause As InstrumentationLib.Slider
    Friend WithEvents grbBrightZMU As System.Windows.Forms.GroupBox
    Friend WithEvents sld75Hz As InstrumentationLib.Slider
    Friend WithEvents NameEffect As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RepeatEffect As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents btnLoadPatternRunLight As System.Windows.Forms.Button
    Friend WithEvents btnNewPatternRunLight As System.Windows.Forms.Button
    Friend WithEvents btnSavePatternRunLight As System.Windows.Forms.Button
    Friend WithEvents btnMinusStepRunLight As System.Windows.Forms.Button
    Friend WithEvents btnPlusStepRunLight As System.Windows.Forms.Button
    Friend WithEvents sldTimerRunLight As InstrumentationLib.Slider
    Friend WithEvents btnPrevStepRunLight As System.Windows.Forms.Button
    Friend WithEvents btnBeginStepRunLight As System.Windows.Forms.Button
    Friend WithEvents btnNextStepRunLight As System.Windows.Forms.Button
    Friend WithEvents btnEndStepRunLight As System.Windows.Forms.Button
    Friend WithEvents btnPlayStepRunLight As System.Windows.Forms.Button
    Friend WithEvents btnStopStepRunLight As System.Windows.Forms.Button
    Friend WithEvents lblStepRunLight As System.Windows.Forms.Label
    Friend WithEvents sld1RunLight As InstrumentationLib.Slider
    Friend WithEvents sld2RunLight As InstrumentationLib.Slider
    Friend WithEvents sld3RunLight As InstrumentationLib.Slider
    Friend WithEvents lbl8RunLight As System.Windows.Forms.Label
    Friend WithEvents sld4RunLight As InstrumentationLib.Slider
    Friend WithEvents lbl7RunLight As System.Windows.Forms.Label
    Friend WithEvents sld5RunLight As InstrumentationLib.Slider
    Friend WithEvents lbl6RunLight As System.Windows.Forms.Label
    Friend WithEvents sld6RunLight As InstrumentationLib.Slider
    Friend WithEvents lbl5RunLight As System.Windows.Forms.Label
    Friend WithEvents sld7RunLight As InstrumentationLib.Slider
    Friend WithEvents lbl4RunLight As System.Windows.Forms.Label
    Friend WithEvents sld8RunLight As InstrumentationLib.Slider
    Friend WithEvents lbl3RunLight As System.Windows.Forms.Label
    Friend WithEvents lbl1RunLight As System.Windows.Forms.Label
    Friend WithEvents lbl2RunLight As System.Windows.Forms.Label
    Friend WithEvents btnRNDRunLight As System.Windows.Forms.Button
    Friend WithEvents btnRotateRightRunLight As System.Windows.Forms.Button
    Friend WithEvents btnRotateLeftRunLight As System.Windows.Forms.Button
    Friend WithEvents btnCopyRunLight As System.Windows.Forms.Button
    Friend WithEvents btnPasteRunLight As System.Windows.Forms.Button
    Friend WithEvents btnMinus1RunLight As System.Windows.Forms.Button
    Friend WithEvents btnMaxRunLight As System.Windows.Forms.Button
    Friend WithEvents btnPlus1RunLight As System.Windows.Forms.Button
    Friend WithEvents btnMinRunLight As System.Windows.Forms.Button
    Friend WithEvents btnZentrRunLight As System.Windows.Forms.Button
    Friend WithEvents btnLoadRunLight As System.Windows.Forms.Button
    Friend WithEvents btnNewRunLight As System.Windows.Forms.Button
    Friend WithEvents btnSaveRunLight As System.Windows.Forms.Button
    Friend WithEvents btnStartPattern As System.Windows.Forms.Button
    Friend WithEvents btnStopPattern As System.Windows.Forms.Button
    Friend WithEvents TabPageEX3 As Dotnetrix.Controls.TabPageEX
    Friend WithEvents grbEmpty As System.Windows.Forms.GroupBox
    Friend WithEvents grbStepEeprom As System.Windows.Forms.GroupBox
    Friend WithEvents btnMinusStepEeprom As System.Windows.Forms.Button
    Friend WithEvents btnPlusStepEeprom As System.Windows.Forms.Button
    Friend WithEvents sldTimerEeprom As InstrumentationLib.Slider
    Friend WithEvents btnPrevStepEeprom As System.Windows.Forms.Button
    Friend WithEvents btnBeginStepEeprom As System.Windows.Forms.Button
    Friend WithEvents btnNextStepEeprom As System.Windows.Forms.Button
    Friend WithEvents btnEndStepEeprom As System.Windows.Forms.Button
    Friend WithEvents btnPlayStepEeprom As System.Windows.Forms.Button
    Friend WithEvents btnStopStepEeprom As System.Windows.Forms.Button
    Friend WithEvents lblStepEeprom As System.Windows.Forms.Label
    Friend WithEvents grbLevelEeprom As System.Windows.Forms.GroupBox
    Friend WithEvents sld1Eeprom As InstrumentationLib.Slider
    Friend WithEvents sld2Eeprom As InstrumentationLib.Slider
    Friend WithEvents sld3Eeprom As InstrumentationLib.Slider
    Friend WithEvents lbl8Eeprom As System.Windows.Forms.Label
    Friend WithEvents sld4Eeprom As InstrumentationLib.Slider
    Friend WithEvents lbl7Eeprom As System.Windows.Forms.Label
    Friend WithEvents sld5Eeprom As InstrumentationLib.Slider
    Friend WithEvents lbl6Eeprom As System.Windows.Forms.Label
    Friend WithEvents sld6Eeprom As InstrumentationLib.Slider
    Friend WithEvents lbl5Eeprom As System.Windows.Forms.Label
    Friend WithEvents sld7Eeprom As InstrumentationLib.Slider
    Friend WithEvents lbl4Eeprom As System.Windows.Forms.Label
    Friend WithEvents sld8Eeprom As InstrumentationLib.Slider
    Friend WithEvents lbl3Eeprom As System.Windows.Forms.Label
    Friend WithEvents lbl1Eeprom As System.Windows.Forms.Label
    Friend WithEvents lbl2Eeprom As System.Windows.Forms.Label
    Friend WithEvents grbBrightEeprom As System.Windows.Forms.GroupBox
    Friend WithEvents btnRNDEeprom As System.Windows.Forms.Button
    Friend WithEvents btnRotateRightEeprom As System.Windows.Forms.Button
    Friend WithEvents btnRotateLeftEeprom As System.Windows.Forms.Button
    Friend WithEvents btnCopyEeprom As System.Windows.Forms.Button
    Friend WithEvents btnPasteEeprom As System.Windows.Forms.Button
    Friend WithEvents btnMinus1Eeprom As System.Windows.Forms.Button
    Friend WithEvents btnMaxEeprom As System.Windows.Forms.Button
    Friend WithEvents btnPlus1Eeprom As System.Windows.Forms.Button
    Friend WithEvents btnMinEeprom As System.Windows.Forms.Button
    Friend WithEvents btnZentrEeprom As System.Windows.Forms.Button
    Friend WithEvents grbEffectEeprom As System.Windows.Forms.GroupBox
    Friend WithEvents lblEf3 As System.Windows.Forms.Label
    Friend WithEvents lblEf2 As System.Windows.Forms.Label
    Friend WithEvents lblEf1 As System.Windows.Forms.Label
    Friend WithEvents cbEffect3 As InstrumentationLib._CheckBox
    Friend WithEvents cbEffect2 As InstrumentationLib._CheckBox
    Friend WithEvents cbEffect1 As InstrumentationLib._CheckBox
    Friend WithEvents grbFileEeprom As System.Windows.Forms.GroupBox
    Friend WithEvents prgbEeprom As System.Windows.Forms.ProgressBar
    Friend WithEvents btnEepromToMega8 As System.Windows.Forms.Button
    Friend WithEvents btnLoadEeprom As System.Windows.Forms.Button
    Friend WithEvents btnNewEeprom As System.Windows.Forms.Button
    Friend WithEvents btnSaveEeprom As System.Windows.Forms.Button
    Friend WithEvents StatusStripMain As System.Windows.Forms.StatusStrip
    Friend WithEvents rs232Connect As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblEeprom As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblNameEeprom As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblRunLight As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblNameRunLight As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblPattern As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblNamePattern As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ofdEeprom As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfdEeprom As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbAutostart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbRunString As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIndikator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbIndikator As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuRepeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbRepeat As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuToolTip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbToolTip As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuComPort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindowsSoundMixer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSleepRunLight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbSleepRunLight As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPause As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbNoise As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuTipIcon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbTipIcon As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWWW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDoc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grbOutput As System.Windows.Forms.GroupBox
    Friend WithEvents lblLed8 As System.Windows.Forms.Label
    Friend WithEvents lblLed7 As System.Windows.Forms.Label
    Friend WithEvents lblLed6 As System.Windows.Forms.Label
    Friend WithEvents lblLed5 As System.Windows.Forms.Label
    Friend WithEvents lblLed4 As System.Windows.Forms.Label
    Friend WithEvents lblLed3 As System.Windows.Forms.Label
    Friend WithEvents lblLed2 As System.Windows.Forms.Label
    Friend WithEvents lblLed1 As System.Windows.Forms.Label
    Friend WithEvents Led8 As InstrumentationLib.Led
    Friend WithEvents Led7 As InstrumentationLib.Led
    Friend WithEvents Led6 As InstrumentationLib.Led
    Friend WithEvents Led5 As InstrumentationLib.Led
    Friend WithEvents Led4 As InstrumentationLib.Led
    Friend WithEvents Led3 As InstrumentationLib.Led
    Friend WithEvents Led2 As InstrumentationLib.Led
    Friend WithEvents Led1 As InstrumentationLib.Led
    Friend WithEvents lblChannelAuto As System.Windows.Forms.Label
    Friend WithEvents chbChannelAuto As InstrumentationLib._CheckBox
    Friend WithEvents btnChannelDecrease As System.Windows.Forms.Button
    Friend WithEvents btnChannelIncrease As System.Windows.Forms.Button
    Friend WithEvents tmrRepeat As System.Windows.Forms.Timer
    Friend WithEvents tmrStep As System.Windows.Forms.Timer
    Friend WithEvents RunString1 As RunString
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuForIcon As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuTipIcon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ccbTipIcon As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents grbChannel As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVers As System.Windows.Forms.ToolStripStatusLabel
End Class
