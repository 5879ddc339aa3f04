Partial Class frmLight
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'lbl2RunLight
        '
        Me.lbl2RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbBrightRunLight
        '
        Me.grbBrightRunLight.Controls.Add(Me.btnRNDRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnRotateRightRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnRotateLeftRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnCopyRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnPasteRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnMinus1RunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnMaxRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnPlus1RunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnMinRunLight)
        Me.grbBrightRunLight.Controls.Add(Me.btnZentrRunLight)
        Me.grbBrightRunLight.ForeColor = System.Drawing.Color.LightGray
        Me.grbBrightRunLight.Location = New System.Drawing.Point(2, 129)
        Me.grbBrightRunLight.Name = "grbBrightRunLight"
        Me.grbBrightRunLight.Size = New System.Drawing.Size(282, 42)
        Me.grbBrightRunLight.TabIndex = 1
        Me.grbBrightRunLight.TabStop = False
        Me.grbBrightRunLight.Text = "Яркость"
        '
        'btnRNDRunLight
        '
        Me.btnRNDRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnRNDRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRNDRunLight.ForeColor = System.Drawing.Color.White
        Me.btnRNDRunLight.Image = My.Resources.Resources.RND
        Me.btnRNDRunLight.Location = New System.Drawing.Point(141, 14)
        Me.btnRNDRunLight.Name = "btnRNDRunLight"
        Me.btnRNDRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnRNDRunLight.TabIndex = 152
        Me.btnRNDRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnRNDRunLight, "Огонь")
        Me.btnRNDRunLight.UseVisualStyleBackColor = False
        '
        'btnRotateRightRunLight
        '
        Me.btnRotateRightRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnRotateRightRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRotateRightRunLight.ForeColor = System.Drawing.Color.White
        Me.btnRotateRightRunLight.Image = My.Resources.Resources.rotate_right
        Me.btnRotateRightRunLight.Location = New System.Drawing.Point(195, 14)
        Me.btnRotateRightRunLight.Name = "btnRotateRightRunLight"
        Me.btnRotateRightRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnRotateRightRunLight.TabIndex = 151
        Me.btnRotateRightRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnRotateRightRunLight, "Сдвиг вправо")
        Me.btnRotateRightRunLight.UseVisualStyleBackColor = False
        '
        'btnRotateLeftRunLight
        '
        Me.btnRotateLeftRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnRotateLeftRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRotateLeftRunLight.ForeColor = System.Drawing.Color.White
        Me.btnRotateLeftRunLight.Image = My.Resources.Resources.rotate_left
        Me.btnRotateLeftRunLight.Location = New System.Drawing.Point(6, 14)
        Me.btnRotateLeftRunLight.Name = "btnRotateLeftRunLight"
        Me.btnRotateLeftRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnRotateLeftRunLight.TabIndex = 150
        Me.btnRotateLeftRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnRotateLeftRunLight, "Сдвиг влево")
        Me.btnRotateLeftRunLight.UseVisualStyleBackColor = False
        '
        'btnCopyRunLight
        '
        Me.btnCopyRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnCopyRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCopyRunLight.ForeColor = System.Drawing.Color.White
        Me.btnCopyRunLight.Image = My.Resources.Resources.Copy
        Me.btnCopyRunLight.Location = New System.Drawing.Point(222, 14)
        Me.btnCopyRunLight.Name = "btnCopyRunLight"
        Me.btnCopyRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnCopyRunLight.TabIndex = 145
        Me.btnCopyRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnCopyRunLight, "Копия яркости канала")
        Me.btnCopyRunLight.UseVisualStyleBackColor = False
        '
        'btnPasteRunLight
        '
        Me.btnPasteRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnPasteRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPasteRunLight.ForeColor = System.Drawing.Color.White
        Me.btnPasteRunLight.Image = My.Resources.Resources.Paste
        Me.btnPasteRunLight.Location = New System.Drawing.Point(249, 14)
        Me.btnPasteRunLight.Name = "btnPasteRunLight"
        Me.btnPasteRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnPasteRunLight.TabIndex = 146
        Me.btnPasteRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPasteRunLight, "Вставка яркости канала")
        Me.btnPasteRunLight.UseVisualStyleBackColor = False
        '
        'btnMinus1RunLight
        '
        Me.btnMinus1RunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnMinus1RunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMinus1RunLight.ForeColor = System.Drawing.Color.White
        Me.btnMinus1RunLight.Image = My.Resources.Resources.Minus
        Me.btnMinus1RunLight.Location = New System.Drawing.Point(33, 14)
        Me.btnMinus1RunLight.Name = "btnMinus1RunLight"
        Me.btnMinus1RunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnMinus1RunLight.TabIndex = 142
        Me.btnMinus1RunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnMinus1RunLight, "Yменьшить яркость / (-)")
        Me.btnMinus1RunLight.UseVisualStyleBackColor = False
        '
        'btnMaxRunLight
        '
        Me.btnMaxRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnMaxRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMaxRunLight.ForeColor = System.Drawing.Color.White
        Me.btnMaxRunLight.Image = My.Resources.Resources._100_
        Me.btnMaxRunLight.Location = New System.Drawing.Point(114, 14)
        Me.btnMaxRunLight.Name = "btnMaxRunLight"
        Me.btnMaxRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnMaxRunLight.TabIndex = 140
        Me.btnMaxRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnMaxRunLight, "Максимальная яркость / 100%")
        Me.btnMaxRunLight.UseVisualStyleBackColor = False
        '
        'btnPlus1RunLight
        '
        Me.btnPlus1RunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnPlus1RunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPlus1RunLight.ForeColor = System.Drawing.Color.White
        Me.btnPlus1RunLight.Image = My.Resources.Resources.Plus
        Me.btnPlus1RunLight.Location = New System.Drawing.Point(168, 14)
        Me.btnPlus1RunLight.Name = "btnPlus1RunLight"
        Me.btnPlus1RunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnPlus1RunLight.TabIndex = 141
        Me.btnPlus1RunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPlus1RunLight, "Увеличить яркость / (+)")
        Me.btnPlus1RunLight.UseVisualStyleBackColor = False
        '
        'btnMinRunLight
        '
        Me.btnMinRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnMinRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMinRunLight.ForeColor = System.Drawing.Color.White
        Me.btnMinRunLight.Image = My.Resources.Resources._0_
        Me.btnMinRunLight.Location = New System.Drawing.Point(60, 14)
        Me.btnMinRunLight.Name = "btnMinRunLight"
        Me.btnMinRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnMinRunLight.TabIndex = 143
        Me.btnMinRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnMinRunLight, "Минимальная яркость / 0%")
        Me.btnMinRunLight.UseVisualStyleBackColor = False
        '
        'btnZentrRunLight
        '
        Me.btnZentrRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnZentrRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnZentrRunLight.ForeColor = System.Drawing.Color.White
        Me.btnZentrRunLight.Image = My.Resources.Resources._50_
        Me.btnZentrRunLight.Location = New System.Drawing.Point(87, 14)
        Me.btnZentrRunLight.Name = "btnZentrRunLight"
        Me.btnZentrRunLight.Size = New System.Drawing.Size(27, 23)
        Me.btnZentrRunLight.TabIndex = 144
        Me.btnZentrRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnZentrRunLight, "Cредняя яркость / 50%")
        Me.btnZentrRunLight.UseVisualStyleBackColor = False
        '
        'grbFileRunLight
        '
        Me.grbFileRunLight.Controls.Add(Me.btnLoadRunLight)
        Me.grbFileRunLight.Controls.Add(Me.btnNewRunLight)
        Me.grbFileRunLight.Controls.Add(Me.btnSaveRunLight)
        Me.grbFileRunLight.ForeColor = System.Drawing.Color.LightGray
        Me.grbFileRunLight.Location = New System.Drawing.Point(288, 129)
        Me.grbFileRunLight.Name = "grbFileRunLight"
        Me.grbFileRunLight.Size = New System.Drawing.Size(115, 42)
        Me.grbFileRunLight.TabIndex = 4
        Me.grbFileRunLight.TabStop = False
        Me.grbFileRunLight.Text = "Файл"
        '
        'btnLoadRunLight
        '
        Me.btnLoadRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnLoadRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLoadRunLight.ForeColor = System.Drawing.Color.White
        Me.btnLoadRunLight.Image = My.Resources.Resources.Open
        Me.btnLoadRunLight.Location = New System.Drawing.Point(40, 14)
        Me.btnLoadRunLight.Name = "btnLoadRunLight"
        Me.btnLoadRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnLoadRunLight.TabIndex = 731
        Me.btnLoadRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnLoadRunLight, "Открыть файл")
        Me.btnLoadRunLight.UseVisualStyleBackColor = False
        '
        'btnNewRunLight
        '
        Me.btnNewRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnNewRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNewRunLight.ForeColor = System.Drawing.Color.White
        Me.btnNewRunLight.Image = My.Resources.Resources._New
        Me.btnNewRunLight.Location = New System.Drawing.Point(5, 14)
        Me.btnNewRunLight.Name = "btnNewRunLight"
        Me.btnNewRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnNewRunLight.TabIndex = 733
        Me.btnNewRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnNewRunLight, "Новый файл")
        Me.btnNewRunLight.UseVisualStyleBackColor = False
        '
        'btnSaveRunLight
        '
        Me.btnSaveRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnSaveRunLight.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveRunLight.ForeColor = System.Drawing.Color.White
        Me.btnSaveRunLight.Image = My.Resources.Resources.Save
        Me.btnSaveRunLight.Location = New System.Drawing.Point(75, 14)
        Me.btnSaveRunLight.Name = "btnSaveRunLight"
        Me.btnSaveRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnSaveRunLight.TabIndex = 732
        Me.btnSaveRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnSaveRunLight, "Сохранить файл")
        Me.btnSaveRunLight.UseVisualStyleBackColor = False
        '
        'grbStartPattern
        '
        Me.grbStartPattern.Controls.Add(Me.btnStartPattern)
        Me.grbStartPattern.Controls.Add(Me.btnStopPattern)
        Me.grbStartPattern.ForeColor = System.Drawing.Color.LightGray
        Me.grbStartPattern.Location = New System.Drawing.Point(407, 129)
        Me.grbStartPattern.Name = "grbStartPattern"
        Me.grbStartPattern.Size = New System.Drawing.Size(65, 42)
        Me.grbStartPattern.TabIndex = 6
        Me.grbStartPattern.TabStop = False
        Me.grbStartPattern.Text = "Старт"
        '
        'btnStartPattern
        '
        Me.btnStartPattern.BackColor = System.Drawing.Color.DimGray
        Me.btnStartPattern.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStartPattern.ForeColor = System.Drawing.Color.White
        Me.btnStartPattern.Image = My.Resources.Resources.Plays
        Me.btnStartPattern.Location = New System.Drawing.Point(6, 14)
        Me.btnStartPattern.Name = "btnStartPattern"
        Me.btnStartPattern.Size = New System.Drawing.Size(53, 23)
        Me.btnStartPattern.TabIndex = 173
        Me.btnStartPattern.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnStartPattern, "Start")
        Me.btnStartPattern.UseVisualStyleBackColor = False
        '
        'btnStopPattern
        '
        Me.btnStopPattern.BackColor = System.Drawing.Color.DimGray
        Me.btnStopPattern.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStopPattern.ForeColor = System.Drawing.Color.White
        Me.btnStopPattern.Image = My.Resources.Resources._Stop
        Me.btnStopPattern.Location = New System.Drawing.Point(6, 14)
        Me.btnStopPattern.Name = "btnStopPattern"
        Me.btnStopPattern.Size = New System.Drawing.Size(53, 23)
        Me.btnStopPattern.TabIndex = 174
        Me.ToolTipMain.SetToolTip(Me.btnStopPattern, "Стоп")
        Me.btnStopPattern.UseVisualStyleBackColor = False
        Me.btnStopPattern.Visible = False
        '
        'TabPageEX3
        '
        Me.TabPageEX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPageEX3.Controls.Add(Me.grbEmpty)
        Me.TabPageEX3.Controls.Add(Me.grbStepEeprom)
        Me.TabPageEX3.Controls.Add(Me.grbLevelEeprom)
        Me.TabPageEX3.Controls.Add(Me.grbBrightEeprom)
        Me.TabPageEX3.Controls.Add(Me.grbEffectEeprom)
        Me.TabPageEX3.Controls.Add(Me.grbFileEeprom)
        Me.TabPageEX3.Location = New System.Drawing.Point(4, 19)
        Me.TabPageEX3.Name = "TabPageEX3"
        Me.TabPageEX3.Size = New System.Drawing.Size(596, 178)
        Me.TabPageEX3.TabIndex = 2
        Me.TabPageEX3.Text = "Eeprom"
        '
        'grbEmpty
        '
        Me.grbEmpty.ForeColor = System.Drawing.Color.LightGray
        Me.grbEmpty.Location = New System.Drawing.Point(486, -1)
        Me.grbEmpty.Name = "grbEmpty"
        Me.grbEmpty.Size = New System.Drawing.Size(105, 131)
        Me.grbEmpty.TabIndex = 0
        Me.grbEmpty.TabStop = False
        '
        'grbStepEeprom
        '
        Me.grbStepEeprom.Controls.Add(Me.btnMinusStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnPlusStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.sldTimerEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnPrevStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnBeginStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnNextStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnEndStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnPlayStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.btnStopStepEeprom)
        Me.grbStepEeprom.Controls.Add(Me.lblStepEeprom)
        Me.grbStepEeprom.ForeColor = System.Drawing.Color.LightGray
        Me.grbStepEeprom.Location = New System.Drawing.Point(288, -1)
        Me.grbStepEeprom.Name = "grbStepEeprom"
        Me.grbStepEeprom.Size = New System.Drawing.Size(115, 131)
        Me.grbStepEeprom.TabIndex = 0
        Me.grbStepEeprom.TabStop = False
        Me.grbStepEeprom.Text = "Шаг"
        '
        'btnMinusStepEeprom
        '
        Me.btnMinusStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnMinusStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMinusStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnMinusStepEeprom.Image = My.Resources.Resources.Minus
        Me.btnMinusStepEeprom.Location = New System.Drawing.Point(5, 104)
        Me.btnMinusStepEeprom.Name = "btnMinusStepEeprom"
        Me.btnMinusStepEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnMinusStepEeprom.TabIndex = 170
        Me.btnMinusStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnMinusStepEeprom, "Stop / Yменьшить шаг")
        Me.btnMinusStepEeprom.UseVisualStyleBackColor = False
        '
        'btnPlusStepEeprom
        '
        Me.btnPlusStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnPlusStepEeprom.Enabled = False
        Me.btnPlusStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPlusStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnPlusStepEeprom.Image = My.Resources.Resources.Plus
        Me.btnPlusStepEeprom.Location = New System.Drawing.Point(40, 104)
        Me.btnPlusStepEeprom.Name = "btnPlusStepEeprom"
        Me.btnPlusStepEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnPlusStepEeprom.TabIndex = 169
        Me.btnPlusStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPlusStepEeprom, "Старт / Увеличить шаг")
        Me.btnPlusStepEeprom.UseVisualStyleBackColor = False
        '
        'sldTimerEeprom
        '
        Me.sldTimerEeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sldTimerEeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sldTimerEeprom.Bright = 255
        Me.sldTimerEeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sldTimerEeprom.CountStepLight = 10
        Me.sldTimerEeprom.GammaCorrection = True
        Me.sldTimerEeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sldTimerEeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldTimerEeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sldTimerEeprom.IntervalLight = 10
        Me.sldTimerEeprom.IsFocusAfterMove = True
        Me.sldTimerEeprom.Light = True
        Me.sldTimerEeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sldTimerEeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sldTimerEeprom.LineColor = System.Drawing.Color.Gray
        Me.sldTimerEeprom.LineOtstup = 10
        Me.sldTimerEeprom.LineWidth = 1
        Me.sldTimerEeprom.Location = New System.Drawing.Point(85, 24)
        Me.sldTimerEeprom.MaxValue = 34
        Me.sldTimerEeprom.MediumLineVisible = True
        Me.sldTimerEeprom.MediumLineWidth = 1
        Me.sldTimerEeprom.MinValue = 1
        Me.sldTimerEeprom.Name = "sldTimerEeprom"
        Me.sldTimerEeprom.Password = "Slider"
        Me.sldTimerEeprom.RegBacklight = True
        Me.sldTimerEeprom.RegBacklightBorder = True
        Me.sldTimerEeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sldTimerEeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sldTimerEeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sldTimerEeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sldTimerEeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sldTimerEeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldTimerEeprom.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sldTimerEeprom.RegHeight = 18
        Me.sldTimerEeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sldTimerEeprom.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sldTimerEeprom.RegWidth = 12
        Me.sldTimerEeprom.RegWidthBorder = 1
        Me.sldTimerEeprom.Size = New System.Drawing.Size(18, 104)
        Me.sldTimerEeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sldTimerEeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sldTimerEeprom.StepValue = 1
        Me.sldTimerEeprom.TabIndex = 168
        Me.sldTimerEeprom.TabStop = False
        Me.sldTimerEeprom.ToolTipActive = True
        Me.sldTimerEeprom.ToolTipIsBalloon = False
        Me.sldTimerEeprom.ToolTipText = "Шаг"
        Me.sldTimerEeprom.Value = 18
        Me.sldTimerEeprom.WidthBorder = 0
        '
        'btnPrevStepEeprom
        '
        Me.btnPrevStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnPrevStepEeprom.Enabled = False
        Me.btnPrevStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrevStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnPrevStepEeprom.Image = My.Resources.Resources.Prev
        Me.btnPrevStepEeprom.Location = New System.Drawing.Point(5, 56)
        Me.btnPrevStepEeprom.Name = "btnPrevStepEeprom"
        Me.btnPrevStepEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnPrevStepEeprom.TabIndex = 165
        Me.btnPrevStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPrevStepEeprom, "Предыдущий сценарий")
        Me.btnPrevStepEeprom.UseVisualStyleBackColor = False
        '
        'btnBeginStepEeprom
        '
        Me.btnBeginStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnBeginStepEeprom.Enabled = False
        Me.btnBeginStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBeginStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnBeginStepEeprom.Image = My.Resources.Resources.Begin
        Me.btnBeginStepEeprom.Location = New System.Drawing.Point(5, 80)
        Me.btnBeginStepEeprom.Name = "btnBeginStepEeprom"
        Me.btnBeginStepEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnBeginStepEeprom.TabIndex = 164
        Me.btnBeginStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnBeginStepEeprom, "Сценарий 1")
        Me.btnBeginStepEeprom.UseVisualStyleBackColor = False
        '
        'btnNextStepEeprom
        '
        Me.btnNextStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnNextStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNextStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnNextStepEeprom.Image = My.Resources.Resources._Next
        Me.btnNextStepEeprom.Location = New System.Drawing.Point(40, 56)
        Me.btnNextStepEeprom.Name = "btnNextStepEeprom"
        Me.btnNextStepEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnNextStepEeprom.TabIndex = 166
        Me.btnNextStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnNextStepEeprom, "Следующий сценарий")
        Me.btnNextStepEeprom.UseVisualStyleBackColor = False
        '
        'btnEndStepEeprom
        '
        Me.btnEndStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnEndStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEndStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnEndStepEeprom.Image = My.Resources.Resources._End
        Me.btnEndStepEeprom.Location = New System.Drawing.Point(40, 80)
        Me.btnEndStepEeprom.Name = "btnEndStepEeprom"
        Me.btnEndStepEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnEndStepEeprom.TabIndex = 163
        Me.btnEndStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnEndStepEeprom, "Сценарий 2")
        Me.btnEndStepEeprom.UseVisualStyleBackColor = False
        '
        'btnPlayStepEeprom
        '
        Me.btnPlayStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnPlayStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPlayStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnPlayStepEeprom.Image = My.Resources.Resources.Plays
        Me.btnPlayStepEeprom.Location = New System.Drawing.Point(5, 32)
        Me.btnPlayStepEeprom.Name = "btnPlayStepEeprom"
        Me.btnPlayStepEeprom.Size = New System.Drawing.Size(69, 23)
        Me.btnPlayStepEeprom.TabIndex = 167
        Me.btnPlayStepEeprom.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPlayStepEeprom, "Старт / Пуск")
        Me.btnPlayStepEeprom.UseVisualStyleBackColor = False
        '
        'btnStopStepEeprom
        '
        Me.btnStopStepEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnStopStepEeprom.Enabled = False
        Me.btnStopStepEeprom.Font = New System.Drawing.Font("Arial narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStopStepEeprom.ForeColor = System.Drawing.Color.White
        Me.btnStopStepEeprom.Image = My.Resources.Resources._Stop
        Me.btnStopStepEeprom.Location = New System.Drawing.Point(5, 32)
        Me.btnStopStepEeprom.Name = "btnStopStepEeprom"
        Me.btnStopStepEeprom.Size = New System.Drawing.Size(69, 23)
        Me.btnStopStepEeprom.TabIndex = 172
        Me.ToolTipMain.SetToolTip(Me.btnStopStepEeprom, "Стоп")
        Me.btnStopStepEeprom.UseVisualStyleBackColor = False
        Me.btnStopStepEeprom.Visible = False
        '
        'lblStepEeprom
        '
        Me.lblStepEeprom.Font = New System.Drawing.Font("Arial narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblStepEeprom.Location = New System.Drawing.Point(21, 13)
        Me.lblStepEeprom.Name = "lblStepEeprom"
        Me.lblStepEeprom.Size = New System.Drawing.Size(36, 22)
        Me.lblStepEeprom.TabIndex = 171
        Me.lblStepEeprom.Text = "*auto"
        Me.lblStepEeprom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grbLevelEeprom
        '
        Me.grbLevelEeprom.Controls.Add(Me.sld1Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld2Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld3Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl8Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld4Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl7Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld5Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl6Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld6Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl5Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld7Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl4Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.sld8Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl3Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl1Eeprom)
        Me.grbLevelEeprom.Controls.Add(Me.lbl2Eeprom)
        Me.grbLevelEeprom.ForeColor = System.Drawing.Color.LightGray
        Me.grbLevelEeprom.Location = New System.Drawing.Point(2, -1)
        Me.grbLevelEeprom.Name = "grbLevelEeprom"
        Me.grbLevelEeprom.Size = New System.Drawing.Size(282, 131)
        Me.grbLevelEeprom.TabIndex = 0
        Me.grbLevelEeprom.TabStop = False
        Me.grbLevelEeprom.Text = "Канал"
        '
        'sld1Eeprom
        '
        Me.sld1Eeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld1Eeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld1Eeprom.Bright = 255
        Me.sld1Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld1Eeprom.CountStepLight = 10
        Me.sld1Eeprom.GammaCorrection = True
        Me.sld1Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld1Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld1Eeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld1Eeprom.IntervalLight = 10
        Me.sld1Eeprom.IsFocusAfterMove = True
        Me.sld1Eeprom.Light = True
        Me.sld1Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld1Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld1Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld1Eeprom.LineOtstup = 10
        Me.sld1Eeprom.LineWidth = 1
        Me.sld1Eeprom.Location = New System.Drawing.Point(6, 24)
        Me.sld1Eeprom.MaxValue = 64
        Me.sld1Eeprom.MediumLineVisible = True
        Me.sld1Eeprom.MediumLineWidth = 1
        Me.sld1Eeprom.MinValue = 1
        Me.sld1Eeprom.Name = "sld1Eeprom"
        Me.sld1Eeprom.Password = "Slider"
        Me.sld1Eeprom.RegBacklight = True
        Me.sld1Eeprom.RegBacklightBorder = True
        Me.sld1Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld1Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld1Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld1Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld1Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld1Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld1Eeprom.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld1Eeprom.RegHeight = 18
        Me.sld1Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld1Eeprom.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld1Eeprom.RegWidth = 12
        Me.sld1Eeprom.RegWidthBorder = 1
        Me.sld1Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld1Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld1Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld1Eeprom.StepValue = 1
        Me.sld1Eeprom.TabIndex = 153
        Me.sld1Eeprom.TabStop = False
        Me.sld1Eeprom.ToolTipActive = True
        Me.sld1Eeprom.ToolTipIsBalloon = False
        Me.sld1Eeprom.ToolTipText = "Яркость"
        Me.sld1Eeprom.Value = 64
        Me.sld1Eeprom.WidthBorder = 0
        '
        'sld2Eeprom
        '
        Me.sld2Eeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld2Eeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld2Eeprom.Bright = 255
        Me.sld2Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld2Eeprom.CountStepLight = 10
        Me.sld2Eeprom.GammaCorrection = True
        Me.sld2Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld2Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld2Eeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld2Eeprom.IntervalLight = 10
        Me.sld2Eeprom.IsFocusAfterMove = True
        Me.sld2Eeprom.Light = True
        Me.sld2Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld2Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld2Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld2Eeprom.LineOtstup = 10
        Me.sld2Eeprom.LineWidth = 1
        Me.sld2Eeprom.Location = New System.Drawing.Point(42, 24)
        Me.sld2Eeprom.MaxValue = 64
        Me.sld2Eeprom.MediumLineVisible = True
        Me.sld2Eeprom.MediumLineWidth = 1
        Me.sld2Eeprom.MinValue = 1
        Me.sld2Eeprom.Name = "sld2Eeprom"
        Me.sld2Eeprom.Password = "Slider"
        Me.sld2Eeprom.RegBacklight = True
        Me.sld2Eeprom.RegBacklightBorder = True
        Me.sld2Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld2Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld2Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld2Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld2Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld2Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld2Eeprom.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld2Eeprom.RegHeight = 18
        Me.sld2Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld2Eeprom.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld2Eeprom.RegWidth = 12
        Me.sld2Eeprom.RegWidthBorder = 1
        Me.sld2Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld2Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld2Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld2Eeprom.StepValue = 1
        Me.sld2Eeprom.TabIndex = 148
        Me.sld2Eeprom.TabStop = False
        Me.sld2Eeprom.ToolTipActive = True
        Me.sld2Eeprom.ToolTipIsBalloon = False
        Me.sld2Eeprom.ToolTipText = "Яркость"
        Me.sld2Eeprom.Value = 64
        Me.sld2Eeprom.WidthBorder = 0
        '
        'sld3Eeprom
        '
        Me.sld3Eeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld3Eeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld3Eeprom.Bright = 255
        Me.sld3Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld3Eeprom.CountStepLight = 10
        Me.sld3Eeprom.GammaCorrection = True
        Me.sld3Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld3Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld3Eeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld3Eeprom.IntervalLight = 10
        Me.sld3Eeprom.IsFocusAfterMove = True
        Me.sld3Eeprom.Light = True
        Me.sld3Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld3Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld3Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld3Eeprom.LineOtstup = 10
        Me.sld3Eeprom.LineWidth = 1
        Me.sld3Eeprom.Location = New System.Drawing.Point(78, 24)
        Me.sld3Eeprom.MaxValue = 64
        Me.sld3Eeprom.MediumLineVisible = True
        Me.sld3Eeprom.MediumLineWidth = 1
        Me.sld3Eeprom.MinValue = 1
        Me.sld3Eeprom.Name = "sld3Eeprom"
        Me.sld3Eeprom.Password = "Slider"
        Me.sld3Eeprom.RegBacklight = True
        Me.sld3Eeprom.RegBacklightBorder = True
        Me.sld3Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld3Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld3Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld3Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld3Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld3Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld3Eeprom.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld3Eeprom.RegHeight = 18
        Me.sld3Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld3Eeprom.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld3Eeprom.RegWidth = 12
        Me.sld3Eeprom.RegWidthBorder = 1
        Me.sld3Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld3Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld3Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld3Eeprom.StepValue = 1
        Me.sld3Eeprom.TabIndex = 149
        Me.sld3Eeprom.TabStop = False
        Me.sld3Eeprom.ToolTipActive = True
        Me.sld3Eeprom.ToolTipIsBalloon = False
        Me.sld3Eeprom.ToolTipText = "Яркость"
        Me.sld3Eeprom.Value = 64
        Me.sld3Eeprom.WidthBorder = 0
        '
        'lbl8Eeprom
        '
        Me.lbl8Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl8Eeprom.Location = New System.Drawing.Point(255, 12)
        Me.lbl8Eeprom.Name = "lbl8Eeprom"
        Me.lbl8Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl8Eeprom.TabIndex = 161
        Me.lbl8Eeprom.Text = "Ch 8"
        Me.lbl8Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld4Eeprom
        '
        Me.sld4Eeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld4Eeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld4Eeprom.Bright = 255
        Me.sld4Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld4Eeprom.CountStepLight = 10
        Me.sld4Eeprom.GammaCorrection = True
        Me.sld4Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld4Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld4Eeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld4Eeprom.IntervalLight = 10
        Me.sld4Eeprom.IsFocusAfterMove = True
        Me.sld4Eeprom.Light = True
        Me.sld4Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld4Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld4Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld4Eeprom.LineOtstup = 10
        Me.sld4Eeprom.LineWidth = 1
        Me.sld4Eeprom.Location = New System.Drawing.Point(114, 24)
        Me.sld4Eeprom.MaxValue = 64
        Me.sld4Eeprom.MediumLineVisible = True
        Me.sld4Eeprom.MediumLineWidth = 1
        Me.sld4Eeprom.MinValue = 1
        Me.sld4Eeprom.Name = "sld4Eeprom"
        Me.sld4Eeprom.Password = "Slider"
        Me.sld4Eeprom.RegBacklight = True
        Me.sld4Eeprom.RegBacklightBorder = True
        Me.sld4Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld4Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld4Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld4Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld4Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld4Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld4Eeprom.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld4Eeprom.RegHeight = 18
        Me.sld4Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld4Eeprom.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld4Eeprom.RegWidth = 12
        Me.sld4Eeprom.RegWidthBorder = 1
        Me.sld4Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld4Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld4Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld4Eeprom.StepValue = 1
        Me.sld4Eeprom.TabIndex = 146
        Me.sld4Eeprom.TabStop = False
        Me.sld4Eeprom.ToolTipActive = True
        Me.sld4Eeprom.ToolTipIsBalloon = False
        Me.sld4Eeprom.ToolTipText = "Яркость"
        Me.sld4Eeprom.Value = 64
        Me.sld4Eeprom.WidthBorder = 0
        '
        'lbl7Eeprom
        '
        Me.lbl7Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl7Eeprom.Location = New System.Drawing.Point(219, 12)
        Me.lbl7Eeprom.Name = "lbl7Eeprom"
        Me.lbl7Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl7Eeprom.TabIndex = 160
        Me.lbl7Eeprom.Text = "Ch 7"
        Me.lbl7Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld5Eeprom
        '
        Me.sld5Eeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld5Eeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld5Eeprom.Bright = 255
        Me.sld5Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld5Eeprom.CountStepLight = 10
        Me.sld5Eeprom.GammaCorrection = True
        Me.sld5Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld5Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld5Eeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld5Eeprom.IntervalLight = 10
        Me.sld5Eeprom.IsFocusAfterMove = True
        Me.sld5Eeprom.Light = True
        Me.sld5Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld5Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld5Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld5Eeprom.LineOtstup = 10
        Me.sld5Eeprom.LineWidth = 1
        Me.sld5Eeprom.Location = New System.Drawing.Point(150, 24)
        Me.sld5Eeprom.MaxValue = 64
        Me.sld5Eeprom.MediumLineVisible = True
        Me.sld5Eeprom.MediumLineWidth = 1
        Me.sld5Eeprom.MinValue = 1
        Me.sld5Eeprom.Name = "sld5Eeprom"
        Me.sld5Eeprom.Password = "Slider"
        Me.sld5Eeprom.RegBacklight = True
        Me.sld5Eeprom.RegBacklightBorder = True
        Me.sld5Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld5Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld5Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld5Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld5Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld5Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld5Eeprom.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld5Eeprom.RegHeight = 18
        Me.sld5Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld5Eeprom.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld5Eeprom.RegWidth = 12
        Me.sld5Eeprom.RegWidthBorder = 1
        Me.sld5Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld5Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld5Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld5Eeprom.StepValue = 1
        Me.sld5Eeprom.TabIndex = 147
        Me.sld5Eeprom.TabStop = False
        Me.sld5Eeprom.ToolTipActive = True
        Me.sld5Eeprom.ToolTipIsBalloon = False
        Me.sld5Eeprom.ToolTipText = "Яркость"
        Me.sld5Eeprom.Value = 64
        Me.sld5Eeprom.WidthBorder = 0
        '
        'lbl6Eeprom
        '
        Me.lbl6Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl6Eeprom.Location = New System.Drawing.Point(183, 12)
        Me.lbl6Eeprom.Name = "lbl6Eeprom"
        Me.lbl6Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl6Eeprom.TabIndex = 159
        Me.lbl6Eeprom.Text = "Ch 6"
        Me.lbl6Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld6Eeprom
        '
        Me.sld6Eeprom.ActionClick = InstrumentationLib.Slider.TypActionClick.ToPoint
        Me.sld6Eeprom.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld6Eeprom.Bright = 255
        Me.sld6Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld6Eeprom.CountStepLight = 10
        Me.sld6Eeprom.GammaCorrection = True
        Me.sld6Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld6Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld6Eeprom.GradientStyle = InstrumentationLib.Slider.myGradientStyle.vertical
        Me.sld6Eeprom.IntervalLight = 10
    End Sub
End Class
