Imports InstrumentationLib

Partial Class frmLight
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLight))
        '
        'sld6Eeprom
        '
        Me.sld6Eeprom.IsFocusAfterMove = true
        Me.sld6Eeprom.Light = true
        Me.sld6Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.sld6Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sld6Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld6Eeprom.LineOtstup = 10
        Me.sld6Eeprom.LineWidth = 1
        Me.sld6Eeprom.Location = New System.Drawing.Point(186, 24)
        Me.sld6Eeprom.MaxValue = 64
        Me.sld6Eeprom.MediumLineVisible = true
        Me.sld6Eeprom.MediumLineWidth = 1
        Me.sld6Eeprom.MinValue = 1
        Me.sld6Eeprom.Name = "sld6Eeprom"
        Me.sld6Eeprom.Password = "1234"
        Me.sld6Eeprom.RegBacklight = true
        Me.sld6Eeprom.RegBacklightBorder = true
        Me.sld6Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld6Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld6Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld6Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld6Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld6Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld6Eeprom.RegGradientStyle = Slider.myGradientStyle.Vertical
        Me.sld6Eeprom.RegHeight = 18
        Me.sld6Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld6Eeprom.RegMediumLineStyle = Slider.myRegMediumLineStyle.One
        Me.sld6Eeprom.RegWidth = 12
        Me.sld6Eeprom.RegWidthBorder = 1
        Me.sld6Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld6Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld6Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld6Eeprom.StepValue = 1
        Me.sld6Eeprom.TabIndex = 150
        Me.sld6Eeprom.TabStop = false
        Me.sld6Eeprom.ToolTipActive = true
        Me.sld6Eeprom.ToolTipIsBalloon = false
        Me.sld6Eeprom.ToolTipText = "Зеленый канал"
        Me.sld6Eeprom.Value = 64
        Me.sld6Eeprom.WidthBorder = 0
        '
        'lbl5Eeprom
        '
        Me.lbl5Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl5Eeprom.Location = New System.Drawing.Point(147, 12)
        Me.lbl5Eeprom.Name = "lbl5Eeprom"
        Me.lbl5Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl5Eeprom.TabIndex = 158
        Me.lbl5Eeprom.Text = "зел2"
        Me.lbl5Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld7Eeprom
        '
        Me.sld7Eeprom.ActionClick = Slider.TypActionClick.ToPoint
        Me.sld7Eeprom.AutoMoving = Slider.myAutoMoving.Slow
        Me.sld7Eeprom.Bright = CType(255,Byte)
        Me.sld7Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld7Eeprom.CountStepLight = 10
        Me.sld7Eeprom.GammaCorrection = true
        Me.sld7Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld7Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld7Eeprom.GradientStyle = Slider.myGradientStyle.Vertical
        Me.sld7Eeprom.IntervalLight = 10
        Me.sld7Eeprom.IsFocusAfterMove = true
        Me.sld7Eeprom.Light = true
        Me.sld7Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.sld7Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sld7Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld7Eeprom.LineOtstup = 10
        Me.sld7Eeprom.LineWidth = 1
        Me.sld7Eeprom.Location = New System.Drawing.Point(222, 24)
        Me.sld7Eeprom.MaxValue = 64
        Me.sld7Eeprom.MediumLineVisible = true
        Me.sld7Eeprom.MediumLineWidth = 1
        Me.sld7Eeprom.MinValue = 1
        Me.sld7Eeprom.Name = "sld7Eeprom"
        Me.sld7Eeprom.Password = "5467"
        Me.sld7Eeprom.RegBacklight = true
        Me.sld7Eeprom.RegBacklightBorder = true
        Me.sld7Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld7Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld7Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld7Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld7Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld7Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld7Eeprom.RegGradientStyle = Slider.myGradientStyle.Vertical
        Me.sld7Eeprom.RegHeight = 18
        Me.sld7Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld7Eeprom.RegMediumLineStyle = Slider.myRegMediumLineStyle.One
        Me.sld7Eeprom.RegWidth = 12
        Me.sld7Eeprom.RegWidthBorder = 1
        Me.sld7Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld7Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld7Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld7Eeprom.StepValue = 1
        Me.sld7Eeprom.TabIndex = 151
        Me.sld7Eeprom.TabStop = false
        Me.sld7Eeprom.ToolTipActive = true
        Me.sld7Eeprom.ToolTipIsBalloon = false
        Me.sld7Eeprom.ToolTipText = "Красный белый канал"
        Me.sld7Eeprom.Value = 64
        Me.sld7Eeprom.WidthBorder = 0
        '
        'lbl4Eeprom
        '
        Me.lbl4Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl4Eeprom.Location = New System.Drawing.Point(111, 12)
        Me.lbl4Eeprom.Name = "lbl4Eeprom"
        Me.lbl4Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl4Eeprom.TabIndex = 157
        Me.lbl4Eeprom.Text = "КБ1"
        Me.lbl4Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld8Eeprom
        '
        Me.sld8Eeprom.ActionClick = Slider.TypActionClick.ToPoint
        Me.sld8Eeprom.AutoMoving = Slider.myAutoMoving.Slow
        Me.sld8Eeprom.Bright = CType(255,Byte)
        Me.sld8Eeprom.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld8Eeprom.CountStepLight = 10
        Me.sld8Eeprom.GammaCorrection = true
        Me.sld8Eeprom.GradientColor1 = System.Drawing.Color.Black
        Me.sld8Eeprom.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld8Eeprom.GradientStyle = Slider.myGradientStyle.Vertical
        Me.sld8Eeprom.IntervalLight = 10
        Me.sld8Eeprom.IsFocusAfterMove = true
        Me.sld8Eeprom.Light = true
        Me.sld8Eeprom.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.sld8Eeprom.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sld8Eeprom.LineColor = System.Drawing.Color.Gray
        Me.sld8Eeprom.LineOtstup = 10
        Me.sld8Eeprom.LineWidth = 1
        Me.sld8Eeprom.Location = New System.Drawing.Point(258, 24)
        Me.sld8Eeprom.MaxValue = 64
        Me.sld8Eeprom.MediumLineVisible = true
        Me.sld8Eeprom.MediumLineWidth = 1
        Me.sld8Eeprom.MinValue = 1
        Me.sld8Eeprom.Name = "sld8Eeprom"
        Me.sld8Eeprom.Password = "5678"
        Me.sld8Eeprom.RegBacklight = true
        Me.sld8Eeprom.RegBacklightBorder = true
        Me.sld8Eeprom.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld8Eeprom.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld8Eeprom.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld8Eeprom.RegBorderColor = System.Drawing.Color.Gray
        Me.sld8Eeprom.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld8Eeprom.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld8Eeprom.RegGradientStyle = Slider.myGradientStyle.Vertical
        Me.sld8Eeprom.RegHeight = 18
        Me.sld8Eeprom.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld8Eeprom.RegMediumLineStyle = Slider.myRegMediumLineStyle.One
        Me.sld8Eeprom.RegWidth = 12
        Me.sld8Eeprom.RegWidthBorder = 1
        Me.sld8Eeprom.Size = New System.Drawing.Size(18, 104)
        Me.sld8Eeprom.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld8Eeprom.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld8Eeprom.StepValue = 1
        Me.sld8Eeprom.TabIndex = 152
        Me.sld8Eeprom.TabStop = false
        Me.sld8Eeprom.ToolTipActive = true
        Me.sld8Eeprom.ToolTipIsBalloon = false
        Me.sld8Eeprom.ToolTipText = "КБ"
        Me.sld8Eeprom.Value = 64
        Me.sld8Eeprom.WidthBorder = 0
        '
        'lbl3Eeprom
        '
        Me.lbl3Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl3Eeprom.Location = New System.Drawing.Point(75, 12)
        Me.lbl3Eeprom.Name = "lbl3Eeprom"
        Me.lbl3Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl3Eeprom.TabIndex = 156
        Me.lbl3Eeprom.Text = "син2"
        Me.lbl3Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1Eeprom
        '
        Me.lbl1Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl1Eeprom.Location = New System.Drawing.Point(3, 12)
        Me.lbl1Eeprom.Name = "lbl1Eeprom"
        Me.lbl1Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl1Eeprom.TabIndex = 154
        Me.lbl1Eeprom.Text = "КР1"
        Me.lbl1Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2Eeprom
        '
        Me.lbl2Eeprom.ForeColor = System.Drawing.Color.LightGray
        Me.lbl2Eeprom.Location = New System.Drawing.Point(39, 12)
        Me.lbl2Eeprom.Name = "lbl2Eeprom"
        Me.lbl2Eeprom.Size = New System.Drawing.Size(26, 13)
        Me.lbl2Eeprom.TabIndex = 155
        Me.lbl2Eeprom.Text = "зел1"
        Me.lbl2Eeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbBrightEeprom
        '
        Me.grbBrightEeprom.Controls.Add(Me.btnRNDEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnRotateRightEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnRotateLeftEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnCopyEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnPasteEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnMinus1Eeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnMaxEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnPlus1Eeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnMinEeprom)
        Me.grbBrightEeprom.Controls.Add(Me.btnZentrEeprom)
        Me.grbBrightEeprom.ForeColor = System.Drawing.Color.LightGray
        Me.grbBrightEeprom.Location = New System.Drawing.Point(2, 129)
        Me.grbBrightEeprom.Name = "grbBrightEeprom"
        Me.grbBrightEeprom.Size = New System.Drawing.Size(282, 42)
        Me.grbBrightEeprom.TabIndex = 1
        Me.grbBrightEeprom.TabStop = false
        Me.grbBrightEeprom.Text = "Яркость"
        '
        'btnRNDEeprom
        '
        Me.btnRNDEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnRNDEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnRNDEeprom.ForeColor = System.Drawing.Color.White
        Me.btnRNDEeprom.Image = My.Resources.Resources.RND
        Me.btnRNDEeprom.Location = New System.Drawing.Point(141, 14)
        Me.btnRNDEeprom.Name = "btnRNDEeprom"
        Me.btnRNDEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnRNDEeprom.TabIndex = 149
        Me.btnRNDEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnRNDEeprom, "рандомная яркость каналов")
        Me.btnRNDEeprom.UseVisualStyleBackColor = false
        '
        'btnRotateRightEeprom
        '
        Me.btnRotateRightEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnRotateRightEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnRotateRightEeprom.ForeColor = System.Drawing.Color.White
        Me.btnRotateRightEeprom.Image = My.Resources.Resources.rotate_right
        Me.btnRotateRightEeprom.Location = New System.Drawing.Point(195, 14)
        Me.btnRotateRightEeprom.Name = "btnRotateRightEeprom"
        Me.btnRotateRightEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnRotateRightEeprom.TabIndex = 148
        Me.btnRotateRightEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnRotateRightEeprom, "перенести все вправо")
        Me.btnRotateRightEeprom.UseVisualStyleBackColor = false
        '
        'btnRotateLeftEeprom
        '
        Me.btnRotateLeftEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnRotateLeftEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnRotateLeftEeprom.ForeColor = System.Drawing.Color.White
        Me.btnRotateLeftEeprom.Image = My.Resources.Resources.rotate_left
        Me.btnRotateLeftEeprom.Location = New System.Drawing.Point(6, 14)
        Me.btnRotateLeftEeprom.Name = "btnRotateLeftEeprom"
        Me.btnRotateLeftEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnRotateLeftEeprom.TabIndex = 147
        Me.btnRotateLeftEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnRotateLeftEeprom, "перенести все влево")
        Me.btnRotateLeftEeprom.UseVisualStyleBackColor = false
        '
        'btnCopyEeprom
        '
        Me.btnCopyEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnCopyEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnCopyEeprom.ForeColor = System.Drawing.Color.White
        Me.btnCopyEeprom.Image = My.Resources.Resources.Copy
        Me.btnCopyEeprom.Location = New System.Drawing.Point(222, 14)
        Me.btnCopyEeprom.Name = "btnCopyEeprom"
        Me.btnCopyEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnCopyEeprom.TabIndex = 145
        Me.btnCopyEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnCopyEeprom, "копировать значение")
        Me.btnCopyEeprom.UseVisualStyleBackColor = false
        '
        'btnPasteEeprom
        '
        Me.btnPasteEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnPasteEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnPasteEeprom.ForeColor = System.Drawing.Color.White
        Me.btnPasteEeprom.Image = My.Resources.Resources.Paste
        Me.btnPasteEeprom.Location = New System.Drawing.Point(249, 14)
        Me.btnPasteEeprom.Name = "btnPasteEeprom"
        Me.btnPasteEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnPasteEeprom.TabIndex = 146
        Me.btnPasteEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnPasteEeprom, "вставить значение")
        Me.btnPasteEeprom.UseVisualStyleBackColor = false
        '
        'btnMinus1Eeprom
        '
        Me.btnMinus1Eeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnMinus1Eeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnMinus1Eeprom.ForeColor = System.Drawing.Color.White
        Me.btnMinus1Eeprom.Image = My.Resources.Resources.Minus
        Me.btnMinus1Eeprom.Location = New System.Drawing.Point(33, 14)
        Me.btnMinus1Eeprom.Name = "btnMinus1Eeprom"
        Me.btnMinus1Eeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnMinus1Eeprom.TabIndex = 142
        Me.btnMinus1Eeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnMinus1Eeprom, "яркость -1")
        Me.btnMinus1Eeprom.UseVisualStyleBackColor = false
        '
        'btnMaxEeprom
        '
        Me.btnMaxEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnMaxEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnMaxEeprom.ForeColor = System.Drawing.Color.White
        Me.btnMaxEeprom.Image = My.Resources.Resources._100_
        Me.btnMaxEeprom.Location = New System.Drawing.Point(114, 14)
        Me.btnMaxEeprom.Name = "btnMaxEeprom"
        Me.btnMaxEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnMaxEeprom.TabIndex = 140
        Me.btnMaxEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnMaxEeprom, "яркость 100% (макс)")
        Me.btnMaxEeprom.UseVisualStyleBackColor = false
        '
        'btnPlus1Eeprom
        '
        Me.btnPlus1Eeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnPlus1Eeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnPlus1Eeprom.ForeColor = System.Drawing.Color.White
        Me.btnPlus1Eeprom.Image = My.Resources.Resources.Plus
        Me.btnPlus1Eeprom.Location = New System.Drawing.Point(168, 14)
        Me.btnPlus1Eeprom.Name = "btnPlus1Eeprom"
        Me.btnPlus1Eeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnPlus1Eeprom.TabIndex = 141
        Me.btnPlus1Eeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnPlus1Eeprom, "яркость +1")
        Me.btnPlus1Eeprom.UseVisualStyleBackColor = false
        '
        'btnMinEeprom
        '
        Me.btnMinEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnMinEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnMinEeprom.ForeColor = System.Drawing.Color.White
        Me.btnMinEeprom.Image = My.Resources.Resources._0_
        Me.btnMinEeprom.Location = New System.Drawing.Point(60, 14)
        Me.btnMinEeprom.Name = "btnMinEeprom"
        Me.btnMinEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnMinEeprom.TabIndex = 143
        Me.btnMinEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnMinEeprom, "яркость 0% (мин)")
        Me.btnMinEeprom.UseVisualStyleBackColor = false
        '
        'btnZentrEeprom
        '
        Me.btnZentrEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnZentrEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnZentrEeprom.ForeColor = System.Drawing.Color.White
        Me.btnZentrEeprom.Image = My.Resources.Resources._50_
        Me.btnZentrEeprom.Location = New System.Drawing.Point(87, 14)
        Me.btnZentrEeprom.Name = "btnZentrEeprom"
        Me.btnZentrEeprom.Size = New System.Drawing.Size(27, 23)
        Me.btnZentrEeprom.TabIndex = 144
        Me.btnZentrEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnZentrEeprom, "яркость 50% (центр)")
        Me.btnZentrEeprom.UseVisualStyleBackColor = false
        '
        'grbEffectEeprom
        '
        Me.grbEffectEeprom.Controls.Add(Me.lblEf3)
        Me.grbEffectEeprom.Controls.Add(Me.lblEf2)
        Me.grbEffectEeprom.Controls.Add(Me.lblEf1)
        Me.grbEffectEeprom.Controls.Add(Me.cbEffect3)
        Me.grbEffectEeprom.Controls.Add(Me.cbEffect2)
        Me.grbEffectEeprom.Controls.Add(Me.cbEffect1)
        Me.grbEffectEeprom.ForeColor = System.Drawing.Color.LightGray
        Me.grbEffectEeprom.Location = New System.Drawing.Point(407, -1)
        Me.grbEffectEeprom.Name = "grbEffectEeprom"
        Me.grbEffectEeprom.Size = New System.Drawing.Size(75, 131)
        Me.grbEffectEeprom.TabIndex = 0
        Me.grbEffectEeprom.TabStop = false
        Me.grbEffectEeprom.Text = "Эффект"
        '
        'lblEf3
        '
        Me.lblEf3.ForeColor = System.Drawing.Color.LightGray
        Me.lblEf3.Location = New System.Drawing.Point(24, 90)
        Me.lblEf3.Name = "lblEf3"
        Me.lblEf3.Size = New System.Drawing.Size(26, 13)
        Me.lblEf3.TabIndex = 164
        Me.lblEf3.Text = "Эф3"
        Me.lblEf3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEf2
        '
        Me.lblEf2.ForeColor = System.Drawing.Color.LightGray
        Me.lblEf2.Location = New System.Drawing.Point(25, 53)
        Me.lblEf2.Name = "lblEf2"
        Me.lblEf2.Size = New System.Drawing.Size(26, 13)
        Me.lblEf2.TabIndex = 163
        Me.lblEf2.Text = "Эф2"
        Me.lblEf2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEf1
        '
        Me.lblEf1.ForeColor = System.Drawing.Color.LightGray
        Me.lblEf1.Location = New System.Drawing.Point(25, 15)
        Me.lblEf1.Name = "lblEf1"
        Me.lblEf1.Size = New System.Drawing.Size(26, 13)
        Me.lblEf1.TabIndex = 162
        Me.lblEf1.Text = "Эф1"
        Me.lblEf1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbEffect3
        '
        Me.cbEffect3.Bright = CType(255,Byte)
        Me.cbEffect3.CheckBoxBrushGrColor1 = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.cbEffect3.CheckBoxBrushGrColor2 = System.Drawing.Color.White
        Me.cbEffect3.CheckBoxGradientStyle = _CheckBox.myGradientStyle.Vertical
        Me.cbEffect3.CheckBoxLightGrColor1 = System.Drawing.Color.White
        Me.cbEffect3.CheckBoxLightGrColor2 = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.cbEffect3.CheckBoxPenColor = System.Drawing.Color.Black
        Me.cbEffect3.CheckBoxPenLightColor = System.Drawing.Color.White
        Me.cbEffect3.CheckBoxPenWidth = 2
        Me.cbEffect3.Checked = false
        Me.cbEffect3.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        Me.cbEffect3.GammaCorrection = true
        Me.cbEffect3.LightStyle = _CheckBox.myLightStyle.BackColor2
        Me.cbEffect3.Location = New System.Drawing.Point(27, 104)
        Me.cbEffect3.MarkerCenterPoint = 45
        Me.cbEffect3.MarkerColor = System.Drawing.Color.Gray
        Me.cbEffect3.MarkerColorLight = System.Drawing.Color.DarkSalmon
        Me.cbEffect3.MarkerGrColor1 = System.Drawing.Color.Red
        Me.cbEffect3.MarkerGrColor2 = System.Drawing.Color.White
        Me.cbEffect3.MarkerGrColorLight1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.cbEffect3.MarkerGrColorLight2 = System.Drawing.Color.White
        Me.cbEffect3.MarkerOtstup = 25
        Me.cbEffect3.MarkerPenWidth = 1
        Me.cbEffect3.MarkerStyle = _CheckBox.myMarkerStyle.Clear
        Me.cbEffect3.Name = "cbEffect3"
        Me.cbEffect3.Password = "2222"
        Me.cbEffect3.Size = New System.Drawing.Size(19, 19)
        Me.cbEffect3.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.cbEffect3.TabIndex = 134
        Me.cbEffect3.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.cbEffect3, "включить эффект")
        '
        'cbEffect2
        '
        Me.cbEffect2.Bright = CType(255,Byte)
        Me.cbEffect2.CheckBoxBrushGrColor1 = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.cbEffect2.CheckBoxBrushGrColor2 = System.Drawing.Color.White
        Me.cbEffect2.CheckBoxGradientStyle = _CheckBox.myGradientStyle.Vertical
        Me.cbEffect2.CheckBoxLightGrColor1 = System.Drawing.Color.White
        Me.cbEffect2.CheckBoxLightGrColor2 = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.cbEffect2.CheckBoxPenColor = System.Drawing.Color.Black
        Me.cbEffect2.CheckBoxPenLightColor = System.Drawing.Color.White
        Me.cbEffect2.CheckBoxPenWidth = 2
        Me.cbEffect2.Checked = false
        Me.cbEffect2.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        Me.cbEffect2.GammaCorrection = true
        Me.cbEffect2.LightStyle = _CheckBox.myLightStyle.BackColor2
        Me.cbEffect2.Location = New System.Drawing.Point(27, 67)
        Me.cbEffect2.MarkerCenterPoint = 45
        Me.cbEffect2.MarkerColor = System.Drawing.Color.Gray
        Me.cbEffect2.MarkerColorLight = System.Drawing.Color.DarkSalmon
        Me.cbEffect2.MarkerGrColor1 = System.Drawing.Color.Red
        Me.cbEffect2.MarkerGrColor2 = System.Drawing.Color.White
        Me.cbEffect2.MarkerGrColorLight1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.cbEffect2.MarkerGrColorLight2 = System.Drawing.Color.White
        Me.cbEffect2.MarkerOtstup = 25
        Me.cbEffect2.MarkerPenWidth = 1
        Me.cbEffect2.MarkerStyle = _CheckBox.myMarkerStyle.Clear
        Me.cbEffect2.Name = "cbEffect2"
        Me.cbEffect2.Password = "2222"
        Me.cbEffect2.Size = New System.Drawing.Size(19, 19)
        Me.cbEffect2.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.cbEffect2.TabIndex = 133
        Me.cbEffect2.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.cbEffect2, "включить эффект")
        '
        'cbEffect1
        '
        Me.cbEffect1.Bright = CType(255,Byte)
        Me.cbEffect1.CheckBoxBrushGrColor1 = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.cbEffect1.CheckBoxBrushGrColor2 = System.Drawing.Color.White
        Me.cbEffect1.CheckBoxGradientStyle = _CheckBox.myGradientStyle.Vertical
        Me.cbEffect1.CheckBoxLightGrColor1 = System.Drawing.Color.White
        Me.cbEffect1.CheckBoxLightGrColor2 = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.cbEffect1.CheckBoxPenColor = System.Drawing.Color.Black
        Me.cbEffect1.CheckBoxPenLightColor = System.Drawing.Color.White
        Me.cbEffect1.CheckBoxPenWidth = 2
        Me.cbEffect1.Checked = true
        Me.cbEffect1.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        Me.cbEffect1.GammaCorrection = true
        Me.cbEffect1.LightStyle = _CheckBox.myLightStyle.BackColor2
        Me.cbEffect1.Location = New System.Drawing.Point(27, 29)
        Me.cbEffect1.MarkerCenterPoint = 45
        Me.cbEffect1.MarkerColor = System.Drawing.Color.Gray
        Me.cbEffect1.MarkerColorLight = System.Drawing.Color.DarkSalmon
        Me.cbEffect1.MarkerGrColor1 = System.Drawing.Color.Red
        Me.cbEffect1.MarkerGrColor2 = System.Drawing.Color.White
        Me.cbEffect1.MarkerGrColorLight1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.cbEffect1.MarkerGrColorLight2 = System.Drawing.Color.White
        Me.cbEffect1.MarkerOtstup = 25
        Me.cbEffect1.MarkerPenWidth = 1
        Me.cbEffect1.MarkerStyle = _CheckBox.myMarkerStyle.Clear
        Me.cbEffect1.Name = "cbEffect1"
        Me.cbEffect1.Password = "2222"
        Me.cbEffect1.Size = New System.Drawing.Size(19, 19)
        Me.cbEffect1.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.cbEffect1.TabIndex = 132
        Me.cbEffect1.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.cbEffect1, "включить эффект")
        '
        'grbFileEeprom
        '
        Me.grbFileEeprom.Controls.Add(Me.prgbEeprom)
        Me.grbFileEeprom.Controls.Add(Me.btnEepromToMega8)
        Me.grbFileEeprom.Controls.Add(Me.btnLoadEeprom)
        Me.grbFileEeprom.Controls.Add(Me.btnNewEeprom)
        Me.grbFileEeprom.Controls.Add(Me.btnSaveEeprom)
        Me.grbFileEeprom.ForeColor = System.Drawing.Color.LightGray
        Me.grbFileEeprom.Location = New System.Drawing.Point(288, 129)
        Me.grbFileEeprom.Name = "grbFileEeprom"
        Me.grbFileEeprom.Size = New System.Drawing.Size(303, 42)
        Me.grbFileEeprom.TabIndex = 4
        Me.grbFileEeprom.TabStop = false
        Me.grbFileEeprom.Text = "Файл"
        '
        'prgbEeprom
        '
        Me.prgbEeprom.BackColor = System.Drawing.Color.DarkGray
        Me.prgbEeprom.Location = New System.Drawing.Point(146, 14)
        Me.prgbEeprom.Maximum = 472
        Me.prgbEeprom.Name = "prgbEeprom"
        Me.prgbEeprom.Size = New System.Drawing.Size(151, 23)
        Me.prgbEeprom.Step = 3
        Me.prgbEeprom.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgbEeprom.TabIndex = 0
        Me.ToolTipMain.SetToolTip(Me.prgbEeprom, "Прогресс записи EEPROM")
        '
        'btnEepromToMega8
        '
        Me.btnEepromToMega8.BackColor = System.Drawing.Color.DimGray
        Me.btnEepromToMega8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnEepromToMega8.ForeColor = System.Drawing.Color.White
        Me.btnEepromToMega8.Image = My.Resources.Resources.rs232
        Me.btnEepromToMega8.Location = New System.Drawing.Point(110, 14)
        Me.btnEepromToMega8.Name = "btnEepromToMega8"
        Me.btnEepromToMega8.Size = New System.Drawing.Size(33, 23)
        Me.btnEepromToMega8.TabIndex = 133
        Me.btnEepromToMega8.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnEepromToMega8, "Загрузка EEPROM в MEGA8")
        Me.btnEepromToMega8.UseVisualStyleBackColor = false
        '
        'btnLoadEeprom
        '
        Me.btnLoadEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnLoadEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnLoadEeprom.ForeColor = System.Drawing.Color.White
        Me.btnLoadEeprom.Image = My.Resources.Resources.Open
        Me.btnLoadEeprom.Location = New System.Drawing.Point(40, 14)
        Me.btnLoadEeprom.Name = "btnLoadEeprom"
        Me.btnLoadEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnLoadEeprom.TabIndex = 135
        Me.btnLoadEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnLoadEeprom, "ОТКРЫТЬ ФАЙЛ *.lem")
        Me.btnLoadEeprom.UseVisualStyleBackColor = false
        '
        'btnNewEeprom
        '
        Me.btnNewEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnNewEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnNewEeprom.ForeColor = System.Drawing.Color.White
        Me.btnNewEeprom.Image = My.Resources.Resources._New
        Me.btnNewEeprom.Location = New System.Drawing.Point(5, 14)
        Me.btnNewEeprom.Name = "btnNewEeprom"
        Me.btnNewEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnNewEeprom.TabIndex = 134
        Me.btnNewEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnNewEeprom, "СОЗДАТЬ НОВЫЙ")
        Me.btnNewEeprom.UseVisualStyleBackColor = false
        '
        'btnSaveEeprom
        '
        Me.btnSaveEeprom.BackColor = System.Drawing.Color.DimGray
        Me.btnSaveEeprom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.btnSaveEeprom.ForeColor = System.Drawing.Color.White
        Me.btnSaveEeprom.Image = My.Resources.Resources.Save
        Me.btnSaveEeprom.Location = New System.Drawing.Point(75, 14)
        Me.btnSaveEeprom.Name = "btnSaveEeprom"
        Me.btnSaveEeprom.Size = New System.Drawing.Size(34, 23)
        Me.btnSaveEeprom.TabIndex = 136
        Me.btnSaveEeprom.TabStop = false
        Me.ToolTipMain.SetToolTip(Me.btnSaveEeprom, "СОХРАНИТЬ *.lem")
        Me.btnSaveEeprom.UseVisualStyleBackColor = false
        '
        'StatusStripMain
        '
        Me.StatusStripMain.AutoSize = false
        Me.StatusStripMain.BackColor = System.Drawing.Color.DimGray
        Me.StatusStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.rs232Connect, Me.lblVers, Me.lblEeprom, Me.lblNameEeprom, Me.lblRunLight, Me.lblNameRunLight, Me.lblPattern, Me.lblNamePattern})
        Me.StatusStripMain.Location = New System.Drawing.Point(0, 296)
        Me.StatusStripMain.Name = "StatusStripMain"
        Me.StatusStripMain.Size = New System.Drawing.Size(610, 22)
        Me.StatusStripMain.SizingGrip = false
        Me.StatusStripMain.Stretch = false
        Me.StatusStripMain.TabIndex = 0
        '
        'rs232Connect
        '
        Me.rs232Connect.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rs232Connect.Name = "rs232Connect"
        Me.rs232Connect.Size = New System.Drawing.Size(74, 17)
        Me.rs232Connect.Text = "Подключен"
        Me.rs232Connect.ToolTipText = "Внутреннее поле"
        '
        'lblEeprom
        '
        Me.lblEeprom.Name = "lblEeprom"
        Me.lblEeprom.Size = New System.Drawing.Size(55, 17)
        Me.lblEeprom.Text = "EEPROM-"
        '
        'lblNameEeprom
        '
        Me.lblNameEeprom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lblNameEeprom.Name = "lblNameEeprom"
        Me.lblNameEeprom.Size = New System.Drawing.Size(11, 17)
        Me.lblNameEeprom.Text = "-"
        Me.lblNameEeprom.ToolTipText = "Название файла EEPROM"
        '
        'lblRunLight
        '
        Me.lblRunLight.Name = "lblRunLight"
        Me.lblRunLight.Size = New System.Drawing.Size(90, 17)
        Me.lblRunLight.Text = "Бегущая строка -"
        '
        'lblNameRunLight
        '
        Me.lblNameRunLight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lblNameRunLight.Name = "lblNameRunLight"
        Me.lblNameRunLight.Size = New System.Drawing.Size(11, 17)
        Me.lblNameRunLight.Text = "-"
        Me.lblNameRunLight.ToolTipText = "Название файла бегущей строки"
        '
        'lblPattern
        '
        Me.lblPattern.Name = "lblPattern"
        Me.lblPattern.Size = New System.Drawing.Size(57, 17)
        Me.lblPattern.Text = "Шаблон -"
        '
        'lblNamePattern
        '
        Me.lblNamePattern.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lblNamePattern.Name = "lblNamePattern"
        Me.lblNamePattern.Size = New System.Drawing.Size(11, 17)
        Me.lblNamePattern.Text = "-"
        Me.lblNamePattern.ToolTipText = "Название файла шаблона"
        '
        'MenuStripMain
        '
        Me.MenuStripMain.BackColor = System.Drawing.Color.DimGray
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHome, Me.mnuSetting, Me.mnuHelp})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.MenuStripMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStripMain.Size = New System.Drawing.Size(610, 24)
        Me.MenuStripMain.TabIndex = 7
        Me.MenuStripMain.Text = "MenuStrip"
        '
        'mnuHome
        '
        Me.mnuHome.AutoSize = false
        Me.mnuHome.BackColor = System.Drawing.Color.Black
        Me.mnuHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuClose})
        Me.mnuHome.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuHome.ForeColor = System.Drawing.Color.Silver
        Me.mnuHome.Name = "mnuHome"
        Me.mnuHome.Padding = New System.Windows.Forms.Padding(0)
        Me.mnuHome.Size = New System.Drawing.Size(99, 20)
        Me.mnuHome.Text = "Компьютер"
        '
        'mnuClose
        '
        Me.mnuClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.mnuClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"),System.Drawing.Image)
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(118, 22)
        Me.mnuClose.Text = "Выход"
        '
        'mnuSetting
        '
        Me.mnuSetting.AutoSize = false
        Me.mnuSetting.BackColor = System.Drawing.Color.Silver
        Me.mnuSetting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbAutostart, Me.cbRunString, Me.mnuIndikator, Me.mnuRepeat, Me.mnuToolTip, Me.mnuComPort, Me.mnuWindowsSoundMixer, Me.mnuSleepRunLight, Me.mnuSettings, Me.mnuPause, Me.mnuTipIcon})
        Me.mnuSetting.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuSetting.ForeColor = System.Drawing.Color.Black
        Me.mnuSetting.Name = "mnuSetting"
        Me.mnuSetting.Size = New System.Drawing.Size(94, 20)
        Me.mnuSetting.Text = "Параметры"
        '
        'cbAutostart
        '
        Me.cbAutostart.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cbAutostart.CheckOnClick = true
        Me.cbAutostart.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.cbAutostart.Name = "cbAutostart"
        Me.cbAutostart.Size = New System.Drawing.Size(266, 22)
        Me.cbAutostart.Text = "Автозапуск приложения"
        '
        'cbRunString
        '
        Me.cbRunString.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cbRunString.CheckOnClick = true
        Me.cbRunString.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.cbRunString.Name = "cbRunString"
        Me.cbRunString.Size = New System.Drawing.Size(266, 22)
        Me.cbRunString.Text = "Запуск бегущей строки"
        '
        'mnuIndikator
        '
        Me.mnuIndikator.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.mnuIndikator.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbIndikator})
        Me.mnuIndikator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuIndikator.Image = My.Resources.Resources.spektr
        Me.mnuIndikator.Name = "mnuIndikator"
        Me.mnuIndikator.Size = New System.Drawing.Size(266, 22)
        Me.mnuIndikator.Text = "Индикатор спектра"
        '
        'cbIndikator
        '
        Me.cbIndikator.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cbIndikator.Items.AddRange(New Object() {"Тип 1", "Тип 2", "Тип 3"})
        Me.cbIndikator.Name = "cbIndikator"
        Me.cbIndikator.Size = New System.Drawing.Size(90, 21)
        Me.cbIndikator.Text = "Тип 1"
        '
        'mnuRepeat
        '
        Me.mnuRepeat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.mnuRepeat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbRepeat})
        Me.mnuRepeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuRepeat.Image = My.Resources.Resources.repeat
        Me.mnuRepeat.Name = "mnuRepeat"
        Me.mnuRepeat.Size = New System.Drawing.Size(266, 22)
        Me.mnuRepeat.Text = "Интервал обновления"
        '
        'cbRepeat
        '
        Me.cbRepeat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cbRepeat.Items.AddRange(New Object() {"Выкл.", "5 мин", "10 мин", "20 мин", "40 мин", "60 мин", "100 мс", "1 сек", "5 сек", "10 сек", "20 сек", "30 сек", "40 сек", "50 сек", "1 мин", "2 мин", "3 мин", "4 мин", "5 мин"})
        Me.cbRepeat.Name = "cbRepeat"
        Me.cbRepeat.Size = New System.Drawing.Size(80, 21)
        Me.cbRepeat.Text = "Выкл."
        '
        'mnuToolTip
        '
        Me.mnuToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.mnuToolTip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbToolTip})
        Me.mnuToolTip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuToolTip.Image = My.Resources.Resources.tool
        Me.mnuToolTip.Name = "mnuToolTip"
        Me.mnuToolTip.Size = New System.Drawing.Size(266, 22)
        Me.mnuToolTip.Text = "Подсказки"
        '
        'cbToolTip
        '
        Me.cbToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cbToolTip.Items.AddRange(New Object() {"Не показ.", "Пузырь", "Тултип"})
        Me.cbToolTip.Name = "cbToolTip"
        Me.cbToolTip.Size = New System.Drawing.Size(80, 21)
        Me.cbToolTip.Text = "Не показ."
        '
        'mnuComPort
        '
        Me.mnuComPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.mnuComPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuComPort.ForeColor = System.Drawing.Color.Black
        Me.mnuComPort.Image = My.Resources.Resources.COM
        Me.mnuComPort.Name = "mnuComPort"
        Me.mnuComPort.Size = New System.Drawing.Size(266, 22)
        Me.mnuComPort.Text = "Настройки Com-Port'a"
        '
        'mnuWindowsSoundMixer
        '
        Me.mnuWindowsSoundMixer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.mnuWindowsSoundMixer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.mnuWindowsSoundMixer.Image = My.Resources.Resources.mix
        Me.mnuWindowsSoundMixer.Name = "mnuWindowsSoundMixer"
        Me.mnuWindowsSoundMixer.Size = New System.Drawing.Size(266, 22)
        Me.mnuWindowsSoundMixer.Text = "Микшер Windows"
        '
        'mnuSleepRunLight
        '
        Me.mnuSleepRunLight.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    End Sub

End Class
