Partial Class frmLight
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLight))
        '
        'mnuSleepRunLight
        '
        Me.mnuSleepRunLight.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbSleepRunLight})
        Me.mnuSleepRunLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuSleepRunLight.Image = Global.Soyuz.My.Resources.Resources.sleep
        Me.mnuSleepRunLight.Name = "mnuSleepRunLight"
        Me.mnuSleepRunLight.Size = New System.Drawing.Size(266, 22)
        Me.mnuSleepRunLight.Text = "Паузы в бегущем огне"
        '
        'cbSleepRunLight
        '
        Me.cbSleepRunLight.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cbSleepRunLight.Items.AddRange(New Object() {"0 сек", "0,5 сек", "1 сек", "1,5 сек", "2 сек", "2,5 сек", "3 сек", "3,5 сек", "4 сек", _
            "4,5 сек", "5 сек", "5,5 сек", "6 сек", "6,5 сек", "7 сек", "7,5 сек", "8 сек", "8,5 сек", _
            "9 сек", "9,5 сек", "10 сек", "10,5 сек", "11 сек", "11,5 сек", "12 сек", "12,5 сек", _
            "13 сек", "13,5 сек", "14 сек", "14,5 сек", "15 сек", "15,5 сек", "16 сек", "16,5 сек", _
            "17 сек", "17,5 сек"})
        Me.cbSleepRunLight.Name = "cbSleepRunLight"
        Me.cbSleepRunLight.Size = New System.Drawing.Size(80, 21)
        Me.cbSleepRunLight.Text = "0 сек"
        '
        'mnuSettings
        '
        Me.mnuSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuSettings.ForeColor = System.Drawing.Color.Black
        Me.mnuSettings.Image = Global.Soyuz.My.Resources.Resources.Setting
        Me.mnuSettings.Name = "mnuSettings"
        Me.mnuSettings.Size = New System.Drawing.Size(266, 22)
        Me.mnuSettings.Text = "Режим прошивки"
        '
        'mnuPause
        '
        Me.mnuPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuPause.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbNoise})
        Me.mnuPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuPause.Image = Global.Soyuz.My.Resources.Resources.noise
        Me.mnuPause.Name = "mnuPause"
        Me.mnuPause.Size = New System.Drawing.Size(266, 22)
        Me.mnuPause.Text = "Шум исчезновения"
        '
        'cbNoise
        '
        Me.cbNoise.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cbNoise.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", _
            "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", _
            "20", "30", "40", "50", "60", "70", "80", "90", "120", "140", _
            "160", "180"})
        Me.cbNoise.Name = "cbNoise"
        Me.cbNoise.Size = New System.Drawing.Size(80, 21)
        Me.cbNoise.Text = "3"
        '
        'mnuTipIcon
        '
        Me.mnuTipIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuTipIcon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbTipIcon})
        Me.mnuTipIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuTipIcon.Image = Global.Soyuz.My.Resources.Resources.IconDinamic
        Me.mnuTipIcon.Name = "mnuTipIcon"
        Me.mnuTipIcon.Size = New System.Drawing.Size(266, 22)
        Me.mnuTipIcon.Text = "Тип иконки"
        '
        'cbTipIcon
        '
        Me.cbTipIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cbTipIcon.Items.AddRange(New Object() {"Динамическая иконка", "Иконка с анимацией ""маятник""", "Иконка с анимацией ""поиск""", "Иконка с анимацией ""огонь""", "Иконка с анимацией ""кольца""", "Иконка с анимацией ""радар""", "Иконка с анимацией ""глаз""", "Иконка с анимацией ""вода""", "Белая иконка"})
        Me.cbTipIcon.Name = "cbTipIcon"
        Me.cbTipIcon.Size = New System.Drawing.Size(121, 21)
        Me.cbTipIcon.Text = "Динамическая иконка"
        '
        'mnuHelp
        '
        Me.mnuHelp.AutoSize = False
        Me.mnuHelp.BackColor = System.Drawing.Color.Black
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWWW, Me.mnuAbout, Me.mnuPress, Me.mnuDoc})
        Me.mnuHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuHelp.ForeColor = System.Drawing.Color.Silver
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(99, 20)
        Me.mnuHelp.Text = "      Помощь"
        '
        'mnuWWW
        '
        Me.mnuWWW.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuWWW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuWWW.Image = Global.Soyuz.My.Resources.Resources.Home
        Me.mnuWWW.Name = "mnuWWW"
        Me.mnuWWW.Size = New System.Drawing.Size(187, 22)
        Me.mnuWWW.Text = "Домашняя страница"
        '
        'mnuAbout
        '
        Me.mnuAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuAbout.ForeColor = System.Drawing.Color.Black
        Me.mnuAbout.Image = Global.Soyuz.My.Resources.Resources.Info
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(187, 22)
        Me.mnuAbout.Text = "О программе"
        '
        'mnuPress
        '
        Me.mnuPress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuPress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuPress.Name = "mnuPress"
        Me.mnuPress.Size = New System.Drawing.Size(187, 22)
        Me.mnuPress.Text = "Для прессы"
        Me.mnuPress.Visible = False
        '
        'mnuDoc
        '
        Me.mnuDoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mnuDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mnuDoc.ForeColor = System.Drawing.Color.Black
        Me.mnuDoc.Image = Global.Soyuz.My.Resources.Resources.Help
        Me.mnuDoc.Name = "mnuDoc"
        Me.mnuDoc.Size = New System.Drawing.Size(187, 22)
        Me.mnuDoc.Text = "Содержание"
        '
        'grbOutput
        '
        Me.grbOutput.Controls.Add(Me.lblLed8)
        Me.grbOutput.Controls.Add(Me.lblLed7)
        Me.grbOutput.Controls.Add(Me.lblLed6)
        Me.grbOutput.Controls.Add(Me.lblLed5)
        Me.grbOutput.Controls.Add(Me.lblLed4)
        Me.grbOutput.Controls.Add(Me.lblLed3)
        Me.grbOutput.Controls.Add(Me.lblLed2)
        Me.grbOutput.Controls.Add(Me.lblLed1)
        Me.grbOutput.Controls.Add(Me.Led8)
        Me.grbOutput.Controls.Add(Me.Led7)
        Me.grbOutput.Controls.Add(Me.Led6)
        Me.grbOutput.Controls.Add(Me.Led5)
        Me.grbOutput.Controls.Add(Me.Led4)
        Me.grbOutput.Controls.Add(Me.Led3)
        Me.grbOutput.Controls.Add(Me.Led2)
        Me.grbOutput.Controls.Add(Me.Led1)
        Me.grbOutput.ForeColor = System.Drawing.Color.LightGray
        Me.grbOutput.Location = New System.Drawing.Point(377, 25)
        Me.grbOutput.Name = "grbOutput"
        Me.grbOutput.Size = New System.Drawing.Size(221, 63)
        Me.grbOutput.TabIndex = 0
        Me.grbOutput.TabStop = False
        Me.grbOutput.Text = "Выходы"
        '
        'lblLed8
        '
        Me.lblLed8.AutoSize = True
        Me.lblLed8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed8.Location = New System.Drawing.Point(198, 12)
        Me.lblLed8.Name = "lblLed8"
        Me.lblLed8.Size = New System.Drawing.Size(16, 16)
        Me.lblLed8.TabIndex = 14
        Me.lblLed8.Text = "8"
        '
        'lblLed7
        '
        Me.lblLed7.AutoSize = True
        Me.lblLed7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed7.Location = New System.Drawing.Point(171, 12)
        Me.lblLed7.Name = "lblLed7"
        Me.lblLed7.Size = New System.Drawing.Size(16, 16)
        Me.lblLed7.TabIndex = 13
        Me.lblLed7.Text = "7"
        '
        'lblLed6
        '
        Me.lblLed6.AutoSize = True
        Me.lblLed6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed6.Location = New System.Drawing.Point(145, 12)
        Me.lblLed6.Name = "lblLed6"
        Me.lblLed6.Size = New System.Drawing.Size(16, 16)
        Me.lblLed6.TabIndex = 16
        Me.lblLed6.Text = "6"
        '
        'lblLed5
        '
        Me.lblLed5.AutoSize = True
        Me.lblLed5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed5.Location = New System.Drawing.Point(118, 12)
        Me.lblLed5.Name = "lblLed5"
        Me.lblLed5.Size = New System.Drawing.Size(16, 16)
        Me.lblLed5.TabIndex = 15
        Me.lblLed5.Text = "5"
        '
        'lblLed4
        '
        Me.lblLed4.AutoSize = True
        Me.lblLed4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed4.Location = New System.Drawing.Point(89, 12)
        Me.lblLed4.Name = "lblLed4"
        Me.lblLed4.Size = New System.Drawing.Size(16, 16)
        Me.lblLed4.TabIndex = 10
        Me.lblLed4.Text = "4"
        '
        'lblLed3
        '
        Me.lblLed3.AutoSize = True
        Me.lblLed3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed3.Location = New System.Drawing.Point(63, 12)
        Me.lblLed3.Name = "lblLed3"
        Me.lblLed3.Size = New System.Drawing.Size(16, 16)
        Me.lblLed3.TabIndex = 9
        Me.lblLed3.Text = "3"
        '
        'lblLed2
        '
        Me.lblLed2.AutoSize = True
        Me.lblLed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed2.Location = New System.Drawing.Point(36, 12)
        Me.lblLed2.Name = "lblLed2"
        Me.lblLed2.Size = New System.Drawing.Size(16, 16)
        Me.lblLed2.TabIndex = 12
        Me.lblLed2.Text = "2"
        '
        'lblLed1
        '
        Me.lblLed1.AutoSize = True
        Me.lblLed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLed1.ForeColor = System.Drawing.Color.LightGray
        Me.lblLed1.Location = New System.Drawing.Point(9, 12)
        Me.lblLed1.Name = "lblLed1"
        Me.lblLed1.Size = New System.Drawing.Size(16, 16)
        Me.lblLed1.TabIndex = 11
        Me.lblLed1.Text = "1"
        '
        'Led8
        '
        Me.Led8.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led8.Border1Color1 = System.Drawing.Color.Gray
        Me.Led8.Border1Color2 = System.Drawing.Color.Black
        Me.Led8.Border2Color1 = System.Drawing.Color.Black
        Me.Led8.Border2Color2 = System.Drawing.Color.Gray
        Me.Led8.Bright = 255
        Me.Led8.Color1 = System.Drawing.Color.Red
        Me.Led8.Color2 = System.Drawing.Color.White
        Me.Led8.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led8.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led8.GammaCorrection = True
        Me.Led8.Location = New System.Drawing.Point(192, 31)
        Me.Led8.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led8.Name = "Led8"
        Me.Led8.Password = "8"
        Me.Led8.Size = New System.Drawing.Size(26, 26)
        Me.Led8.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led8.TabIndex = 24
        Me.Led8.TabStop = False
        Me.Led8.WidthBorder1 = 0
        Me.Led8.WidthBorder2 = 1
        '
        'Led7
        '
        Me.Led7.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led7.Border1Color1 = System.Drawing.Color.Gray
        Me.Led7.Border1Color2 = System.Drawing.Color.Black
        Me.Led7.Border2Color1 = System.Drawing.Color.Black
        Me.Led7.Border2Color2 = System.Drawing.Color.Gray
        Me.Led7.Bright = 255
        Me.Led7.Color1 = System.Drawing.Color.Red
        Me.Led7.Color2 = System.Drawing.Color.White
        Me.Led7.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led7.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led7.GammaCorrection = True
        Me.Led7.Location = New System.Drawing.Point(165, 31)
        Me.Led7.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led7.Name = "Led7"
        Me.Led7.Password = "7"
        Me.Led7.Size = New System.Drawing.Size(26, 26)
        Me.Led7.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led7.TabIndex = 23
        Me.Led7.TabStop = False
        Me.Led7.WidthBorder1 = 0
        Me.Led7.WidthBorder2 = 1
        '
        'Led6
        '
        Me.Led6.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led6.Border1Color1 = System.Drawing.Color.Gray
        Me.Led6.Border1Color2 = System.Drawing.Color.Black
        Me.Led6.Border2Color1 = System.Drawing.Color.Black
        Me.Led6.Border2Color2 = System.Drawing.Color.Gray
        Me.Led6.Bright = 255
        Me.Led6.Color1 = System.Drawing.Color.Red
        Me.Led6.Color2 = System.Drawing.Color.White
        Me.Led6.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led6.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led6.GammaCorrection = True
        Me.Led6.Location = New System.Drawing.Point(138, 31)
        Me.Led6.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led6.Name = "Led6"
        Me.Led6.Password = "6"
        Me.Led6.Size = New System.Drawing.Size(26, 26)
        Me.Led6.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led6.TabIndex = 22
        Me.Led6.TabStop = False
        Me.Led6.WidthBorder1 = 0
        Me.Led6.WidthBorder2 = 1
        '
        'Led5
        '
        Me.Led5.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led5.Border1Color1 = System.Drawing.Color.Gray
        Me.Led5.Border1Color2 = System.Drawing.Color.Black
        Me.Led5.Border2Color1 = System.Drawing.Color.Black
        Me.Led5.Border2Color2 = System.Drawing.Color.Gray
        Me.Led5.Bright = 255
        Me.Led5.Color1 = System.Drawing.Color.Red
        Me.Led5.Color2 = System.Drawing.Color.White
        Me.Led5.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led5.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led5.GammaCorrection = True
        Me.Led5.Location = New System.Drawing.Point(111, 31)
        Me.Led5.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led5.Name = "Led5"
        Me.Led5.Password = "5"
        Me.Led5.Size = New System.Drawing.Size(26, 26)
        Me.Led5.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led5.TabIndex = 21
        Me.Led5.TabStop = False
        Me.Led5.WidthBorder1 = 0
        Me.Led5.WidthBorder2 = 1
        '
        'Led4
        '
        Me.Led4.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led4.Border1Color1 = System.Drawing.Color.Gray
        Me.Led4.Border1Color2 = System.Drawing.Color.Black
        Me.Led4.Border2Color1 = System.Drawing.Color.Black
        Me.Led4.Border2Color2 = System.Drawing.Color.Gray
        Me.Led4.Bright = 255
        Me.Led4.Color1 = System.Drawing.Color.Red
        Me.Led4.Color2 = System.Drawing.Color.White
        Me.Led4.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led4.GammaCorrection = True
        Me.Led4.Location = New System.Drawing.Point(84, 31)
        Me.Led4.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led4.Name = "Led4"
        Me.Led4.Password = "4"
        Me.Led4.Size = New System.Drawing.Size(26, 26)
        Me.Led4.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led4.TabIndex = 20
        Me.Led4.TabStop = False
        Me.Led4.WidthBorder1 = 0
        Me.Led4.WidthBorder2 = 1
        '
        'Led3
        '
        Me.Led3.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led3.Border1Color1 = System.Drawing.Color.Gray
        Me.Led3.Border1Color2 = System.Drawing.Color.Black
        Me.Led3.Border2Color1 = System.Drawing.Color.Black
        Me.Led3.Border2Color2 = System.Drawing.Color.Gray
        Me.Led3.Bright = 255
        Me.Led3.Color1 = System.Drawing.Color.Red
        Me.Led3.Color2 = System.Drawing.Color.White
        Me.Led3.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led3.GammaCorrection = True
        Me.Led3.Location = New System.Drawing.Point(57, 31)
        Me.Led3.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led3.Name = "Led3"
        Me.Led3.Password = "3"
        Me.Led3.Size = New System.Drawing.Size(26, 26)
        Me.Led3.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led3.TabIndex = 6
        Me.Led3.TabStop = False
        Me.Led3.WidthBorder1 = 0
        Me.Led3.WidthBorder2 = 1
        '
        'Led2
        '
        Me.Led2.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led2.Border1Color1 = System.Drawing.Color.Gray
        Me.Led2.Border1Color2 = System.Drawing.Color.Black
        Me.Led2.Border2Color1 = System.Drawing.Color.Black
        Me.Led2.Border2Color2 = System.Drawing.Color.Gray
        Me.Led2.Bright = 255
        Me.Led2.Color1 = System.Drawing.Color.Red
        Me.Led2.Color2 = System.Drawing.Color.White
        Me.Led2.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led2.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led2.GammaCorrection = True
        Me.Led2.Location = New System.Drawing.Point(30, 31)
        Me.Led2.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led2.Name = "Led2"
        Me.Led2.Password = "2"
        Me.Led2.Size = New System.Drawing.Size(26, 26)
        Me.Led2.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led2.TabIndex = 5
        Me.Led2.TabStop = False
        Me.Led2.WidthBorder1 = 0
        Me.Led2.WidthBorder2 = 1
        '
        'Led1
        '
        Me.Led1.AlignGradient = InstrumentationLib.Led.myAlignGradient.Center
        Me.Led1.Border1Color1 = System.Drawing.Color.Gray
        Me.Led1.Border1Color2 = System.Drawing.Color.Black
        Me.Led1.Border2Color1 = System.Drawing.Color.Black
        Me.Led1.Border2Color2 = System.Drawing.Color.Gray
        Me.Led1.Bright = 255
        Me.Led1.Color1 = System.Drawing.Color.Red
        Me.Led1.Color2 = System.Drawing.Color.White
        Me.Led1.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.Led1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Led1.GammaCorrection = True
        Me.Led1.Location = New System.Drawing.Point(3, 31)
        Me.Led1.myBorderStyle = InstrumentationLib.Led.myEnumBorderStyle.None
        Me.Led1.Name = "Led1"
        Me.Led1.Password = "1"
        Me.Led1.Size = New System.Drawing.Size(26, 26)
        Me.Led1.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.Led1.TabIndex = 4
        Me.Led1.TabStop = False
        Me.Led1.WidthBorder1 = 0
        Me.Led1.WidthBorder2 = 1
        '
        'lblChannelAuto
        '
        Me.lblChannelAuto.AutoSize = True
        Me.lblChannelAuto.BackColor = System.Drawing.Color.Black
        Me.lblChannelAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblChannelAuto.ForeColor = System.Drawing.Color.LightGray
        Me.lblChannelAuto.Location = New System.Drawing.Point(42, 20)
        Me.lblChannelAuto.Name = "lblChannelAuto"
        Me.lblChannelAuto.Size = New System.Drawing.Size(26, 12)
        Me.lblChannelAuto.TabIndex = 346
        Me.lblChannelAuto.Text = "Авто"
        '
        'chbChannelAuto
        '
        Me.chbChannelAuto.Bright = 255
        Me.chbChannelAuto.CheckBoxBrushGrColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chbChannelAuto.CheckBoxBrushGrColor2 = System.Drawing.Color.White
        Me.chbChannelAuto.CheckBoxGradientStyle = InstrumentationLib._CheckBox.myGradientStyle.Horizontal
        Me.chbChannelAuto.CheckBoxLightGrColor1 = System.Drawing.Color.White
        Me.chbChannelAuto.CheckBoxLightGrColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chbChannelAuto.CheckBoxPenColor = System.Drawing.Color.Black
        Me.chbChannelAuto.CheckBoxPenLightColor = System.Drawing.Color.White
        Me.chbChannelAuto.CheckBoxPenWidth = 2
        Me.chbChannelAuto.Checked = False
        Me.chbChannelAuto.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        Me.chbChannelAuto.GammaCorrection = True
        Me.chbChannelAuto.LightStyle = InstrumentationLib._CheckBox.myLightStyle.BackgroundLight
        Me.chbChannelAuto.Location = New System.Drawing.Point(45, 38)
        Me.chbChannelAuto.MarkerCenterPoint = 45
        Me.chbChannelAuto.MarkerColor = System.Drawing.Color.Gray
        Me.chbChannelAuto.MarkerColorLight = System.Drawing.Color.DarkSalmon
        Me.chbChannelAuto.MarkerGrColor1 = System.Drawing.Color.Red
        Me.chbChannelAuto.MarkerGrColor2 = System.Drawing.Color.White
        Me.chbChannelAuto.MarkerGrColorLight1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chbChannelAuto.MarkerGrColorLight2 = System.Drawing.Color.White
        Me.chbChannelAuto.MarkerOtstup = 25
        Me.chbChannelAuto.MarkerPenWidth = 1
        Me.chbChannelAuto.MarkerStyle = InstrumentationLib._CheckBox.myMarkerStyle.Vertical
        Me.chbChannelAuto.Name = "chbChannelAuto"
        Me.chbChannelAuto.Password = "a"
        Me.chbChannelAuto.Size = New System.Drawing.Size(19, 19)
        Me.chbChannelAuto.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.chbChannelAuto.TabIndex = 3
        Me.chbChannelAuto.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.chbChannelAuto, "автоматический прием каналов")
        Me.ToolTipMain.AutomaticDelay = 1
        Me.ToolTipMain.AutoPopDelay = 1000
        Me.ToolTipMain.InitialDelay = 1
        Me.ToolTipMain.ReshowDelay = 0
        '
        'btnChannelDecrease
        '
        Me.btnChannelDecrease.BackColor = System.Drawing.Color.DimGray
        Me.btnChannelDecrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnChannelDecrease.ForeColor = System.Drawing.Color.LightGray
        Me.btnChannelDecrease.Location = New System.Drawing.Point(10, 38)
        Me.btnChannelDecrease.Name = "btnChannelDecrease"
        Me.btnChannelDecrease.Size = New System.Drawing.Size(26, 19)
        Me.btnChannelDecrease.TabIndex = 2
        Me.btnChannelDecrease.TabStop = False
        Me.btnChannelDecrease.Text = "▼"
        Me.ToolTipMain.SetToolTip(Me.btnChannelDecrease, "на 1 канал вниз")
        Me.btnChannelDecrease.UseVisualStyleBackColor = False
        '
        'btnChannelIncrease
        '
        Me.btnChannelIncrease.BackColor = System.Drawing.Color.DimGray
        Me.btnChannelIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnChannelIncrease.ForeColor = System.Drawing.Color.LightGray
        Me.btnChannelIncrease.Location = New System.Drawing.Point(10, 16)
        Me.btnChannelIncrease.Name = "btnChannelIncrease"
        Me.btnChannelIncrease.Size = New System.Drawing.Size(26, 19)
        Me.btnChannelIncrease.TabIndex = 1
        Me.btnChannelIncrease.TabStop = False
        Me.btnChannelIncrease.Text = "▲"
        Me.ToolTipMain.SetToolTip(Me.btnChannelIncrease, "на 1 канал вверх")
        Me.btnChannelIncrease.UseVisualStyleBackColor = False
        '
        'tmrRepeat
        '
        Me.tmrRepeat.Interval = 50
        '
        'tmrStep
        '
        Me.tmrStep.Enabled = True
        Me.tmrStep.Interval = 30
        '
        'RunString1
        '
        Me.RunString1.BackColor = System.Drawing.Color.DimGray
        Me.RunString1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RunString1.BrushColor1 = System.Drawing.Color.White
        Me.RunString1.BrushColor2 = System.Drawing.Color.Silver
        Me.RunString1.Brushtype = RunString.vidBrush.Linear
        Me.RunString1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold)
        Me.RunString1.ForeColor = System.Drawing.Color.Black
        Me.RunString1.FutureText = Nothing
        Me.RunString1.IncrementPixelPerSec = 1
        Me.RunString1.Location = New System.Drawing.Point(299, 5)
        Me.RunString1.Name = "RunString1"
        Me.RunString1.Size = New System.Drawing.Size(308, 15)
        Me.RunString1.Speed = 60
        Me.RunString1.Start = False
        Me.RunString1.TabIndex = 0
        Me.RunString1.TabStop = False
        Me.RunString1.TopY = 0
        Me.RunString1.Widthgradient = 6
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenuStrip = Me.ContextMenuForIcon
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "Внимание, Вы бодрствуете!"
        '
        'ContextMenuForIcon
        '
        Me.ContextMenuForIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuOpen, Me.ToolStripSeparator1, Me.cmnuExit, Me.cmnuTipIcon})
        Me.ContextMenuForIcon.Name = "cmnuP"
        Me.ContextMenuForIcon.Size = New System.Drawing.Size(201, 76)
        '
        'cmnuOpen
        '
        Me.cmnuOpen.Name = "cmnuOpen"
        Me.cmnuOpen.Size = New System.Drawing.Size(200, 22)
        Me.cmnuOpen.Text = "развернуть программу"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'cmnuExit
        '
        Me.cmnuExit.Name = "cmnuExit"
        Me.cmnuExit.Size = New System.Drawing.Size(200, 22)
        Me.cmnuExit.Text = "  закрыть программу"
        '
        'cmnuTipIcon
        '
        Me.cmnuTipIcon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ccbTipIcon})
        Me.cmnuTipIcon.Name = "cmnuTipIcon"
        Me.cmnuTipIcon.Size = New System.Drawing.Size(200, 22)
        Me.cmnuTipIcon.Text = "Тип иконки"
        '
        'ccbTipIcon
        '
        Me.ccbTipIcon.Name = "ccbTipIcon"
        Me.ccbTipIcon.Size = New System.Drawing.Size(121, 21)
        '
        'grbChannel
        '
        Me.grbChannel.Controls.Add(Me.btnChannelIncrease)
        Me.grbChannel.Controls.Add(Me.btnChannelDecrease)
        Me.grbChannel.Controls.Add(Me.chbChannelAuto)
        Me.grbChannel.Controls.Add(Me.lblChannelAuto)
        Me.grbChannel.ForeColor = System.Drawing.Color.LightGray
        Me.grbChannel.Location = New System.Drawing.Point(297, 25)
        Me.grbChannel.Name = "grbChannel"
        Me.grbChannel.Size = New System.Drawing.Size(76, 63)
        Me.grbChannel.TabIndex = 0
        Me.grbChannel.TabStop = False
        Me.grbChannel.Text = "Канал"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(290, 61)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'lblVers
        '
        Me.lblVers.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblVers.Name = "lblVers"
        Me.lblVers.Size = New System.Drawing.Size(57, 17)
        Me.lblVers.Text = "lblVersION"
        '
        'frmLight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(610, 318)
        Me.Controls.Add(Me.grbChannel)
        Me.Controls.Add(Me.RunString1)
        Me.Controls.Add(Me.grbOutput)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStripMain)
        Me.Controls.Add(Me.StatusStripMain)
        Me.Controls.Add(Me.tabRejim)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(620, 354)
        Me.MinimumSize = New System.Drawing.Size(620, 354)
        Me.Name = "frmLight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOUZ"
        Me.tabRejim.ResumeLayout(False)
        Me.TabPageEX1.ResumeLayout(False)
        Me.grbDinamicZMU.ResumeLayout(False)
        Me.grbDinamicZMU.PerformLayout()
        Me.grbMaster.ResumeLayout(False)
        Me.grbMaster.PerformLayout()
        Me.grbBrightZMU.ResumeLayout(False)
        Me.grbBrightZMU.PerformLayout()
        Me.TabPageEX2.ResumeLayout(False)
        Me.grbMenedjerRunLight.ResumeLayout(False)
        CType(Me.dgPatternRunLight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPatternRunLight.ResumeLayout(False)
        Me.grbStepRunLight.ResumeLayout(False)
        Me.grbLevelRunLight.ResumeLayout(False)
        Me.grbBrightRunLight.ResumeLayout(False)
        Me.grbFileRunLight.ResumeLayout(False)
        Me.grbStartPattern.ResumeLayout(False)
        Me.TabPageEX3.ResumeLayout(False)
        Me.grbStepEeprom.ResumeLayout(False)
        Me.grbLevelEeprom.ResumeLayout(False)
        Me.grbBrightEeprom.ResumeLayout(False)
        Me.grbEffectEeprom.ResumeLayout(False)
        Me.grbFileEeprom.ResumeLayout(False)
        Me.StatusStripMain.ResumeLayout(False)
        Me.StatusStripMain.PerformLayout()
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        Me.grbOutput.ResumeLayout(False)
        Me.grbOutput.PerformLayout()
        Me.ContextMenuForIcon.ResumeLayout(False)
        Me.grbChannel.ResumeLayout(False)
        Me.grbChannel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
