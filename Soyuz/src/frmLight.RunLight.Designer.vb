Partial Class frmLight
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgPatternRunLight.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameEffect, Me.RepeatEffect})
        Me.dgPatternRunLight.GridColor = System.Drawing.Color.WhiteSmoke
        Me.dgPatternRunLight.Location = New System.Drawing.Point(4, 13)
        Me.dgPatternRunLight.MultiSelect = False
        Me.dgPatternRunLight.Name = "dgPatternRunLight"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPatternRunLight.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPatternRunLight.RowHeadersWidth = 22
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgPatternRunLight.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgPatternRunLight.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPatternRunLight.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPatternRunLight.Size = New System.Drawing.Size(174, 90)
        Me.dgPatternRunLight.TabIndex = 0
        Me.dgPatternRunLight.TabStop = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        Me.NameEffect.DefaultCellStyle = DataGridViewCellStyle3
        Me.NameEffect.FillWeight = 128.9341!
        Me.NameEffect.HeaderText = "Name"
        Me.NameEffect.Name = "NameEffect"
        Me.NameEffect.ReadOnly = True
        Me.NameEffect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        Me.RepeatEffect.DefaultCellStyle = DataGridViewCellStyle4
        Me.RepeatEffect.FillWeight = 71.06601!
        Me.RepeatEffect.HeaderText = "Repeat"
        Me.RepeatEffect.Name = "RepeatEffect"
        Me.RepeatEffect.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RepeatEffect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'grbPatternRunLight
        '
        Me.grbPatternRunLight.Controls.Add(Me.btnLoadPatternRunLight)
        Me.grbPatternRunLight.Controls.Add(Me.btnNewPatternRunLight)
        Me.grbPatternRunLight.Controls.Add(Me.btnSavePatternRunLight)
        Me.grbPatternRunLight.ForeColor = System.Drawing.Color.LightGray
        Me.grbPatternRunLight.Location = New System.Drawing.Point(476, 129)
        Me.grbPatternRunLight.Name = "grbPatternRunLight"
        Me.grbPatternRunLight.Size = New System.Drawing.Size(115, 42)
        Me.grbPatternRunLight.TabIndex = 5
        Me.grbPatternRunLight.TabStop = False
        Me.grbPatternRunLight.Text = "Pattern"
        '
        'btnLoadPatternRunLight
        '
        Me.btnLoadPatternRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnLoadPatternRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLoadPatternRunLight.ForeColor = System.Drawing.Color.White
        Me.btnLoadPatternRunLight.Image = Global.Soyuz.My.Resources.Resources.Open
        Me.btnLoadPatternRunLight.Location = New System.Drawing.Point(40, 14)
        Me.btnLoadPatternRunLight.Name = "btnLoadPatternRunLight"
        Me.btnLoadPatternRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnLoadPatternRunLight.TabIndex = 731
        Me.btnLoadPatternRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnLoadPatternRunLight, "Load pattern from file")
        Me.btnLoadPatternRunLight.UseVisualStyleBackColor = False
        '
        'btnNewPatternRunLight
        '
        Me.btnNewPatternRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnNewPatternRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNewPatternRunLight.ForeColor = System.Drawing.Color.White
        Me.btnNewPatternRunLight.Image = Global.Soyuz.My.Resources.Resources._New
        Me.btnNewPatternRunLight.Location = New System.Drawing.Point(5, 14)
        Me.btnNewPatternRunLight.Name = "btnNewPatternRunLight"
        Me.btnNewPatternRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnNewPatternRunLight.TabIndex = 733
        Me.btnNewPatternRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnNewPatternRunLight, "New effect")
        Me.btnNewPatternRunLight.UseVisualStyleBackColor = False
        '
        'btnSavePatternRunLight
        '
        Me.btnSavePatternRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnSavePatternRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSavePatternRunLight.ForeColor = System.Drawing.Color.White
        Me.btnSavePatternRunLight.Image = Global.Soyuz.My.Resources.Resources.Save
        Me.btnSavePatternRunLight.Location = New System.Drawing.Point(75, 14)
        Me.btnSavePatternRunLight.Name = "btnSavePatternRunLight"
        Me.btnSavePatternRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnSavePatternRunLight.TabIndex = 732
        Me.btnSavePatternRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnSavePatternRunLight, "Save pattern to file")
        Me.btnSavePatternRunLight.UseVisualStyleBackColor = False
        '
        'grbStepRunLight
        '
        Me.grbStepRunLight.Controls.Add(Me.btnMinusStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnPlusStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.sldTimerRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnPrevStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnBeginStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnNextStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnEndStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnPlayStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.btnStopStepRunLight)
        Me.grbStepRunLight.Controls.Add(Me.lblStepRunLight)
        Me.grbStepRunLight.ForeColor = System.Drawing.Color.LightGray
        Me.grbStepRunLight.Location = New System.Drawing.Point(288, -1)
        Me.grbStepRunLight.Name = "grbStepRunLight"
        Me.grbStepRunLight.Size = New System.Drawing.Size(115, 131)
        Me.grbStepRunLight.TabIndex = 2
        Me.grbStepRunLight.TabStop = False
        Me.grbStepRunLight.Text = "Step runing"
        '
        'btnMinusStepRunLight
        '
        Me.btnMinusStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnMinusStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMinusStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnMinusStepRunLight.Image = Global.Soyuz.My.Resources.Resources.Minus
        Me.btnMinusStepRunLight.Location = New System.Drawing.Point(5, 104)
        Me.btnMinusStepRunLight.Name = "btnMinusStepRunLight"
        Me.btnMinusStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnMinusStepRunLight.TabIndex = 170
        Me.btnMinusStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnMinusStepRunLight, "Minus step")
        Me.btnMinusStepRunLight.UseVisualStyleBackColor = False
        '
        'btnPlusStepRunLight
        '
        Me.btnPlusStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnPlusStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPlusStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnPlusStepRunLight.Image = Global.Soyuz.My.Resources.Resources.Plus
        Me.btnPlusStepRunLight.Location = New System.Drawing.Point(40, 104)
        Me.btnPlusStepRunLight.Name = "btnPlusStepRunLight"
        Me.btnPlusStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnPlusStepRunLight.TabIndex = 169
        Me.btnPlusStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPlusStepRunLight, "Plus step")
        Me.btnPlusStepRunLight.UseVisualStyleBackColor = False
        '
        'sldTimerRunLight
        '
        Me.sldTimerRunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sldTimerRunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sldTimerRunLight.Bright = 255
        Me.sldTimerRunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sldTimerRunLight.CountStepLight = 10
        Me.sldTimerRunLight.GammaCorrection = True
        Me.sldTimerRunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sldTimerRunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldTimerRunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sldTimerRunLight.IntervalLight = 10
        Me.sldTimerRunLight.IsFocusAfterMove = True
        Me.sldTimerRunLight.Light = True
        Me.sldTimerRunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sldTimerRunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sldTimerRunLight.LineColor = System.Drawing.Color.Gray
        Me.sldTimerRunLight.LineOtstup = 10
        Me.sldTimerRunLight.LineWidth = 1
        Me.sldTimerRunLight.Location = New System.Drawing.Point(85, 24)
        Me.sldTimerRunLight.MaxValue = CType(49, Short)
        Me.sldTimerRunLight.MediumLineVisible = False
        Me.sldTimerRunLight.MediumLineWidth = 1
        Me.sldTimerRunLight.MinValue = CType(1, Short)
        Me.sldTimerRunLight.Name = "sldTimerRunLight"
        Me.sldTimerRunLight.Password = "SLIDER_PASSWORD"
        Me.sldTimerRunLight.RegBacklight = True
        Me.sldTimerRunLight.RegBacklightBorder = True
        Me.sldTimerRunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sldTimerRunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sldTimerRunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sldTimerRunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sldTimerRunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sldTimerRunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sldTimerRunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sldTimerRunLight.RegHeight = 18
        Me.sldTimerRunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sldTimerRunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sldTimerRunLight.RegWidth = 12
        Me.sldTimerRunLight.RegWidthBorder = 1
        Me.sldTimerRunLight.Size = New System.Drawing.Size(18, 104)
        Me.sldTimerRunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sldTimerRunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sldTimerRunLight.StepValue = CType(1, Short)
        Me.sldTimerRunLight.TabIndex = 168
        Me.sldTimerRunLight.TabStop = False
        Me.sldTimerRunLight.ToolTipActive = True
        Me.sldTimerRunLight.ToolTipIsBalloon = False
        Me.sldTimerRunLight.ToolTipText = "Timer run efect"
        Me.sldTimerRunLight.Value = CType(25, Short)
        Me.sldTimerRunLight.WidthBorder = 0
        '
        'btnPrevStepRunLight
        '
        Me.btnPrevStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnPrevStepRunLight.Enabled = False
        Me.btnPrevStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrevStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnPrevStepRunLight.Image = Global.Soyuz.My.Resources.Resources.Prev
        Me.btnPrevStepRunLight.Location = New System.Drawing.Point(5, 56)
        Me.btnPrevStepRunLight.Name = "btnPrevStepRunLight"
        Me.btnPrevStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnPrevStepRunLight.TabIndex = 165
        Me.btnPrevStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPrevStepRunLight, "Previous step")
        Me.btnPrevStepRunLight.UseVisualStyleBackColor = False
        '
        'btnBeginStepRunLight
        '
        Me.btnBeginStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnBeginStepRunLight.Enabled = False
        Me.btnBeginStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBeginStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnBeginStepRunLight.Image = Global.Soyuz.My.Resources.Resources.Begin
        Me.btnBeginStepRunLight.Location = New System.Drawing.Point(5, 80)
        Me.btnBeginStepRunLight.Name = "btnBeginStepRunLight"
        Me.btnBeginStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnBeginStepRunLight.TabIndex = 164
        Me.btnBeginStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnBeginStepRunLight, "Begin pattern")
        Me.btnBeginStepRunLight.UseVisualStyleBackColor = False
        '
        'btnNextStepRunLight
        '
        Me.btnNextStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnNextStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNextStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnNextStepRunLight.Image = Global.Soyuz.My.Resources.Resources._Next
        Me.btnNextStepRunLight.Location = New System.Drawing.Point(40, 56)
        Me.btnNextStepRunLight.Name = "btnNextStepRunLight"
        Me.btnNextStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnNextStepRunLight.TabIndex = 166
        Me.btnNextStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnNextStepRunLight, "Next step")
        Me.btnNextStepRunLight.UseVisualStyleBackColor = False
        '
        'btnEndStepRunLight
        '
        Me.btnEndStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnEndStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEndStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnEndStepRunLight.Image = Global.Soyuz.My.Resources.Resources._End
        Me.btnEndStepRunLight.Location = New System.Drawing.Point(40, 80)
        Me.btnEndStepRunLight.Name = "btnEndStepRunLight"
        Me.btnEndStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnEndStepRunLight.TabIndex = 163
        Me.btnEndStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnEndStepRunLight, "End pattern")
        Me.btnEndStepRunLight.UseVisualStyleBackColor = False
        '
        'btnPlayStepRunLight
        '
        Me.btnPlayStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnPlayStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPlayStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnPlayStepRunLight.Image = Global.Soyuz.My.Resources.Resources.Plays
        Me.btnPlayStepRunLight.Location = New System.Drawing.Point(22, 32)
        Me.btnPlayStepRunLight.Name = "btnPlayStepRunLight"
        Me.btnPlayStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnPlayStepRunLight.TabIndex = 167
        Me.btnPlayStepRunLight.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.btnPlayStepRunLight, "Play")
        Me.btnPlayStepRunLight.UseVisualStyleBackColor = False
        '
        'btnStopStepRunLight
        '
        Me.btnStopStepRunLight.BackColor = System.Drawing.Color.DimGray
        Me.btnStopStepRunLight.Enabled = False
        Me.btnStopStepRunLight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStopStepRunLight.ForeColor = System.Drawing.Color.White
        Me.btnStopStepRunLight.Image = Global.Soyuz.My.Resources.Resources._Stop
        Me.btnStopStepRunLight.Location = New System.Drawing.Point(22, 32)
        Me.btnStopStepRunLight.Name = "btnStopStepRunLight"
        Me.btnStopStepRunLight.Size = New System.Drawing.Size(34, 23)
        Me.btnStopStepRunLight.TabIndex = 172
        Me.ToolTipMain.SetToolTip(Me.btnStopStepRunLight, "Stop")
        Me.btnStopStepRunLight.UseVisualStyleBackColor = False
        Me.btnStopStepRunLight.Visible = False
        '
        'lblStepRunLight
        '
        Me.lblStepRunLight.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblStepRunLight.Location = New System.Drawing.Point(15, 13)
        Me.lblStepRunLight.Name = "lblStepRunLight"
        Me.lblStepRunLight.Size = New System.Drawing.Size(56, 15)
        Me.lblStepRunLight.TabIndex = 171
        Me.lblStepRunLight.Text = "Auto step"
        Me.lblStepRunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbLevelRunLight
        '
        Me.grbLevelRunLight.Controls.Add(Me.sld1RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld2RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld3RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl8RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld4RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl7RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld5RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl6RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld6RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl5RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld7RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl4RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.sld8RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl3RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl1RunLight)
        Me.grbLevelRunLight.Controls.Add(Me.lbl2RunLight)
        Me.grbLevelRunLight.ForeColor = System.Drawing.Color.LightGray
        Me.grbLevelRunLight.Location = New System.Drawing.Point(2, -1)
        Me.grbLevelRunLight.Name = "grbLevelRunLight"
        Me.grbLevelRunLight.Size = New System.Drawing.Size(282, 131)
        Me.grbLevelRunLight.TabIndex = 0
        Me.grbLevelRunLight.TabStop = False
        Me.grbLevelRunLight.Text = "Step levels"
        '
        'sld1RunLight
        '
        Me.sld1RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld1RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld1RunLight.Bright = 255
        Me.sld1RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld1RunLight.CountStepLight = 10
        Me.sld1RunLight.GammaCorrection = True
        Me.sld1RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld1RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld1RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld1RunLight.IntervalLight = 10
        Me.sld1RunLight.IsFocusAfterMove = True
        Me.sld1RunLight.Light = True
        Me.sld1RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld1RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld1RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld1RunLight.LineOtstup = 10
        Me.sld1RunLight.LineWidth = 1
        Me.sld1RunLight.Location = New System.Drawing.Point(6, 24)
        Me.sld1RunLight.MaxValue = CType(256, Short)
        Me.sld1RunLight.MediumLineVisible = True
        Me.sld1RunLight.MediumLineWidth = 1
        Me.sld1RunLight.MinValue = CType(1, Short)
        Me.sld1RunLight.Name = "sld1RunLight"
        Me.sld1RunLight.Password = "SLIDER_PASSWORD"
        Me.sld1RunLight.RegBacklight = True
        Me.sld1RunLight.RegBacklightBorder = True
        Me.sld1RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld1RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld1RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld1RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld1RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld1RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld1RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld1RunLight.RegHeight = 18
        Me.sld1RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld1RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld1RunLight.RegWidth = 12
        Me.sld1RunLight.RegWidthBorder = 1
        Me.sld1RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld1RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld1RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld1RunLight.StepValue = CType(1, Short)
        Me.sld1RunLight.TabIndex = 153
        Me.sld1RunLight.TabStop = False
        Me.sld1RunLight.ToolTipActive = True
        Me.sld1RunLight.ToolTipIsBalloon = False
        Me.sld1RunLight.ToolTipText = "Level step 1"
        Me.sld1RunLight.Value = CType(256, Short)
        Me.sld1RunLight.WidthBorder = 0
        '
        'sld2RunLight
        '
        Me.sld2RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld2RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld2RunLight.Bright = 255
        Me.sld2RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld2RunLight.CountStepLight = 10
        Me.sld2RunLight.GammaCorrection = True
        Me.sld2RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld2RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld2RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld2RunLight.IntervalLight = 10
        Me.sld2RunLight.IsFocusAfterMove = True
        Me.sld2RunLight.Light = True
        Me.sld2RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld2RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld2RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld2RunLight.LineOtstup = 10
        Me.sld2RunLight.LineWidth = 1
        Me.sld2RunLight.Location = New System.Drawing.Point(42, 24)
        Me.sld2RunLight.MaxValue = CType(256, Short)
        Me.sld2RunLight.MediumLineVisible = True
        Me.sld2RunLight.MediumLineWidth = 1
        Me.sld2RunLight.MinValue = CType(1, Short)
        Me.sld2RunLight.Name = "sld2RunLight"
        Me.sld2RunLight.Password = "SLIDER_PASSWORD"
        Me.sld2RunLight.RegBacklight = True
        Me.sld2RunLight.RegBacklightBorder = True
        Me.sld2RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld2RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld2RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld2RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld2RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld2RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld2RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld2RunLight.RegHeight = 18
        Me.sld2RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld2RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld2RunLight.RegWidth = 12
        Me.sld2RunLight.RegWidthBorder = 1
        Me.sld2RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld2RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld2RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld2RunLight.StepValue = CType(1, Short)
        Me.sld2RunLight.TabIndex = 148
        Me.sld2RunLight.TabStop = False
        Me.sld2RunLight.ToolTipActive = True
        Me.sld2RunLight.ToolTipIsBalloon = False
        Me.sld2RunLight.ToolTipText = "Level step 2"
        Me.sld2RunLight.Value = CType(256, Short)
        Me.sld2RunLight.WidthBorder = 0
        '
        'sld3RunLight
        '
        Me.sld3RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld3RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld3RunLight.Bright = 255
        Me.sld3RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld3RunLight.CountStepLight = 10
        Me.sld3RunLight.GammaCorrection = True
        Me.sld3RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld3RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld3RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld3RunLight.IntervalLight = 10
        Me.sld3RunLight.IsFocusAfterMove = True
        Me.sld3RunLight.Light = True
        Me.sld3RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld3RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld3RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld3RunLight.LineOtstup = 10
        Me.sld3RunLight.LineWidth = 1
        Me.sld3RunLight.Location = New System.Drawing.Point(78, 24)
        Me.sld3RunLight.MaxValue = CType(256, Short)
        Me.sld3RunLight.MediumLineVisible = True
        Me.sld3RunLight.MediumLineWidth = 1
        Me.sld3RunLight.MinValue = CType(1, Short)
        Me.sld3RunLight.Name = "sld3RunLight"
        Me.sld3RunLight.Password = "SLIDER_PASSWORD"
        Me.sld3RunLight.RegBacklight = True
        Me.sld3RunLight.RegBacklightBorder = True
        Me.sld3RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld3RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld3RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld3RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld3RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld3RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld3RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld3RunLight.RegHeight = 18
        Me.sld3RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld3RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld3RunLight.RegWidth = 12
        Me.sld3RunLight.RegWidthBorder = 1
        Me.sld3RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld3RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld3RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld3RunLight.StepValue = CType(1, Short)
        Me.sld3RunLight.TabIndex = 149
        Me.sld3RunLight.TabStop = False
        Me.sld3RunLight.ToolTipActive = True
        Me.sld3RunLight.ToolTipIsBalloon = False
        Me.sld3RunLight.ToolTipText = "Level step 3"
        Me.sld3RunLight.Value = CType(256, Short)
        Me.sld3RunLight.WidthBorder = 0
        '
        'lbl8RunLight
        '
        Me.lbl8RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl8RunLight.Location = New System.Drawing.Point(255, 12)
        Me.lbl8RunLight.Name = "lbl8RunLight"
        Me.lbl8RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl8RunLight.TabIndex = 161
        Me.lbl8RunLight.Text = "СО"
        Me.lbl8RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld4RunLight
        '
        Me.sld4RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld4RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld4RunLight.Bright = 255
        Me.sld4RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld4RunLight.CountStepLight = 10
        Me.sld4RunLight.GammaCorrection = True
        Me.sld4RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld4RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld4RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld4RunLight.IntervalLight = 10
        Me.sld4RunLight.IsFocusAfterMove = True
        Me.sld4RunLight.Light = True
        Me.sld4RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld4RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld4RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld4RunLight.LineOtstup = 10
        Me.sld4RunLight.LineWidth = 1
        Me.sld4RunLight.Location = New System.Drawing.Point(114, 24)
        Me.sld4RunLight.MaxValue = CType(256, Short)
        Me.sld4RunLight.MediumLineVisible = True
        Me.sld4RunLight.MediumLineWidth = 1
        Me.sld4RunLight.MinValue = CType(1, Short)
        Me.sld4RunLight.Name = "sld4RunLight"
        Me.sld4RunLight.Password = "SLIDER_PASSWORD"
        Me.sld4RunLight.RegBacklight = True
        Me.sld4RunLight.RegBacklightBorder = True
        Me.sld4RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld4RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld4RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld4RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld4RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld4RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld4RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld4RunLight.RegHeight = 18
        Me.sld4RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld4RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld4RunLight.RegWidth = 12
        Me.sld4RunLight.RegWidthBorder = 1
        Me.sld4RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld4RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld4RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld4RunLight.StepValue = CType(1, Short)
        Me.sld4RunLight.TabIndex = 146
        Me.sld4RunLight.TabStop = False
        Me.sld4RunLight.ToolTipActive = True
        Me.sld4RunLight.ToolTipIsBalloon = False
        Me.sld4RunLight.ToolTipText = "Level step 4"
        Me.sld4RunLight.Value = CType(256, Short)
        Me.sld4RunLight.WidthBorder = 0
        '
        'lbl7RunLight
        '
        Me.lbl7RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl7RunLight.Location = New System.Drawing.Point(219, 12)
        Me.lbl7RunLight.Name = "lbl7RunLight"
        Me.lbl7RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl7RunLight.TabIndex = 160
        Me.lbl7RunLight.Text = "БП"
        Me.lbl7RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld5RunLight
        '
        Me.sld5RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld5RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld5RunLight.Bright = 255
        Me.sld5RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld5RunLight.CountStepLight = 10
        Me.sld5RunLight.GammaCorrection = True
        Me.sld5RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld5RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld5RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld5RunLight.IntervalLight = 10
        Me.sld5RunLight.IsFocusAfterMove = True
        Me.sld5RunLight.Light = True
        Me.sld5RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld5RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld5RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld5RunLight.LineOtstup = 10
        Me.sld5RunLight.LineWidth = 1
        Me.sld5RunLight.Location = New System.Drawing.Point(150, 24)
        Me.sld5RunLight.MaxValue = CType(256, Short)
        Me.sld5RunLight.MediumLineVisible = True
        Me.sld5RunLight.MediumLineWidth = 1
        Me.sld5RunLight.MinValue = CType(1, Short)
        Me.sld5RunLight.Name = "sld5RunLight"
        Me.sld5RunLight.Password = "SLIDER_PASSWORD"
        Me.sld5RunLight.RegBacklight = True
        Me.sld5RunLight.RegBacklightBorder = True
        Me.sld5RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld5RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld5RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld5RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld5RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld5RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld5RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld5RunLight.RegHeight = 18
        Me.sld5RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld5RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld5RunLight.RegWidth = 12
        Me.sld5RunLight.RegWidthBorder = 1
        Me.sld5RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld5RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld5RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld5RunLight.StepValue = CType(1, Short)
        Me.sld5RunLight.TabIndex = 147
        Me.sld5RunLight.TabStop = False
        Me.sld5RunLight.ToolTipActive = True
        Me.sld5RunLight.ToolTipIsBalloon = False
        Me.sld5RunLight.ToolTipText = "Level step 5"
        Me.sld5RunLight.Value = CType(256, Short)
        Me.sld5RunLight.WidthBorder = 0
        '
        'lbl6RunLight
        '
        Me.lbl6RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl6RunLight.Location = New System.Drawing.Point(183, 12)
        Me.lbl6RunLight.Name = "lbl6RunLight"
        Me.lbl6RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl6RunLight.TabIndex = 159
        Me.lbl6RunLight.Text = "БО"
        Me.lbl6RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld6RunLight
        '
        Me.sld6RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld6RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld6RunLight.Bright = 255
        Me.sld6RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld6RunLight.CountStepLight = 10
        Me.sld6RunLight.GammaCorrection = True
        Me.sld6RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld6RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld6RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld6RunLight.IntervalLight = 10
        Me.sld6RunLight.IsFocusAfterMove = True
        Me.sld6RunLight.Light = True
        Me.sld6RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld6RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld6RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld6RunLight.LineOtstup = 10
        Me.sld6RunLight.LineWidth = 1
        Me.sld6RunLight.Location = New System.Drawing.Point(186, 24)
        Me.sld6RunLight.MaxValue = CType(256, Short)
        Me.sld6RunLight.MediumLineVisible = True
        Me.sld6RunLight.MediumLineWidth = 1
        Me.sld6RunLight.MinValue = CType(1, Short)
        Me.sld6RunLight.Name = "sld6RunLight"
        Me.sld6RunLight.Password = "SLIDER_PASSWORD"
        Me.sld6RunLight.RegBacklight = True
        Me.sld6RunLight.RegBacklightBorder = True
        Me.sld6RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld6RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld6RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld6RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld6RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld6RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld6RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld6RunLight.RegHeight = 18
        Me.sld6RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld6RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld6RunLight.RegWidth = 12
        Me.sld6RunLight.RegWidthBorder = 1
        Me.sld6RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld6RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld6RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld6RunLight.StepValue = CType(1, Short)
        Me.sld6RunLight.TabIndex = 150
        Me.sld6RunLight.TabStop = False
        Me.sld6RunLight.ToolTipActive = True
        Me.sld6RunLight.ToolTipIsBalloon = False
        Me.sld6RunLight.ToolTipText = "Level step 6"
        Me.sld6RunLight.Value = CType(256, Short)
        Me.sld6RunLight.WidthBorder = 0
        '
        'lbl5RunLight
        '
        Me.lbl5RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl5RunLight.Location = New System.Drawing.Point(147, 12)
        Me.lbl5RunLight.Name = "lbl5RunLight"
        Me.lbl5RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl5RunLight.TabIndex = 158
        Me.lbl5RunLight.Text = "МС"
        Me.lbl5RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld7RunLight
        '
        Me.sld7RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld7RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld7RunLight.Bright = 255
        Me.sld7RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld7RunLight.CountStepLight = 10
        Me.sld7RunLight.GammaCorrection = True
        Me.sld7RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld7RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld7RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld7RunLight.IntervalLight = 10
        Me.sld7RunLight.IsFocusAfterMove = True
        Me.sld7RunLight.Light = True
        Me.sld7RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld7RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld7RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld7RunLight.LineOtstup = 10
        Me.sld7RunLight.LineWidth = 1
        Me.sld7RunLight.Location = New System.Drawing.Point(222, 24)
        Me.sld7RunLight.MaxValue = CType(256, Short)
        Me.sld7RunLight.MediumLineVisible = True
        Me.sld7RunLight.MediumLineWidth = 1
        Me.sld7RunLight.MinValue = CType(1, Short)
        Me.sld7RunLight.Name = "sld7RunLight"
        Me.sld7RunLight.Password = "SLIDER_PASSWORD"
        Me.sld7RunLight.RegBacklight = True
        Me.sld7RunLight.RegBacklightBorder = True
        Me.sld7RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld7RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld7RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld7RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld7RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld7RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld7RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld7RunLight.RegHeight = 18
        Me.sld7RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld7RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld7RunLight.RegWidth = 12
        Me.sld7RunLight.RegWidthBorder = 1
        Me.sld7RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld7RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld7RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld7RunLight.StepValue = CType(1, Short)
        Me.sld7RunLight.TabIndex = 151
        Me.sld7RunLight.TabStop = False
        Me.sld7RunLight.ToolTipActive = True
        Me.sld7RunLight.ToolTipIsBalloon = False
        Me.sld7RunLight.ToolTipText = "Level step 7"
        Me.sld7RunLight.Value = CType(256, Short)
        Me.sld7RunLight.WidthBorder = 0
        '
        'lbl4RunLight
        '
        Me.lbl4RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl4RunLight.Location = New System.Drawing.Point(111, 12)
        Me.lbl4RunLight.Name = "lbl4RunLight"
        Me.lbl4RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl4RunLight.TabIndex = 157
        Me.lbl4RunLight.Text = "СК"
        Me.lbl4RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sld8RunLight
        '
        Me.sld8RunLight.ActionClick = InstrumentationLib.Slider.TypActionClick.AddStep
        Me.sld8RunLight.AutoMoving = InstrumentationLib.Slider.myAutoMoving.Fast
        Me.sld8RunLight.Bright = 255
        Me.sld8RunLight.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighSpeed
        Me.sld8RunLight.CountStepLight = 10
        Me.sld8RunLight.GammaCorrection = True
        Me.sld8RunLight.GradientColor1 = System.Drawing.Color.Black
        Me.sld8RunLight.GradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld8RunLight.GradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld8RunLight.IntervalLight = 10
        Me.sld8RunLight.IsFocusAfterMove = True
        Me.sld8RunLight.Light = True
        Me.sld8RunLight.LightColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.sld8RunLight.LightColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sld8RunLight.LineColor = System.Drawing.Color.Gray
        Me.sld8RunLight.LineOtstup = 10
        Me.sld8RunLight.LineWidth = 1
        Me.sld8RunLight.Location = New System.Drawing.Point(258, 24)
        Me.sld8RunLight.MaxValue = CType(256, Short)
        Me.sld8RunLight.MediumLineVisible = True
        Me.sld8RunLight.MediumLineWidth = 1
        Me.sld8RunLight.MinValue = CType(1, Short)
        Me.sld8RunLight.Name = "sld8RunLight"
        Me.sld8RunLight.Password = "SLIDER_PASSWORD"
        Me.sld8RunLight.RegBacklight = True
        Me.sld8RunLight.RegBacklightBorder = True
        Me.sld8RunLight.RegBacklightBorderColor = System.Drawing.Color.Silver
        Me.sld8RunLight.RegBacklightGradientColor1 = System.Drawing.Color.Black
        Me.sld8RunLight.RegBacklightGradientColor2 = System.Drawing.Color.Silver
        Me.sld8RunLight.RegBorderColor = System.Drawing.Color.Gray
        Me.sld8RunLight.RegGradientColor1 = System.Drawing.Color.Black
        Me.sld8RunLight.RegGradientColor2 = System.Drawing.Color.WhiteSmoke
        Me.sld8RunLight.RegGradientStyle = InstrumentationLib.Slider.myGradientStyle.Center
        Me.sld8RunLight.RegHeight = 18
        Me.sld8RunLight.RegMediumLineColor = System.Drawing.Color.Gray
        Me.sld8RunLight.RegMediumLineStyle = InstrumentationLib.Slider.myRegMediumLineStyle.Three
        Me.sld8RunLight.RegWidth = 12
        Me.sld8RunLight.RegWidthBorder = 1
        Me.sld8RunLight.Size = New System.Drawing.Size(18, 104)
        Me.sld8RunLight.SliderBorderColor = System.Drawing.SystemColors.GrayText
        Me.sld8RunLight.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.sld8RunLight.StepValue = CType(1, Short)
        Me.sld8RunLight.TabIndex = 152
        Me.sld8RunLight.TabStop = False
        Me.sld8RunLight.ToolTipActive = True
        Me.sld8RunLight.ToolTipIsBalloon = False
        Me.sld8RunLight.ToolTipText = "Level step 8"
        Me.sld8RunLight.Value = CType(256, Short)
        Me.sld8RunLight.WidthBorder = 0
        '
        'lbl3RunLight
        '
        Me.lbl3RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl3RunLight.Location = New System.Drawing.Point(75, 12)
        Me.lbl3RunLight.Name = "lbl3RunLight"
        Me.lbl3RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl3RunLight.TabIndex = 156
        Me.lbl3RunLight.Text = "ДК"
        Me.lbl3RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1RunLight
        '
        Me.lbl1RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl1RunLight.Location = New System.Drawing.Point(3, 12)
        Me.lbl1RunLight.Name = "lbl1RunLight"
        Me.lbl1RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl1RunLight.TabIndex = 154
        Me.lbl1RunLight.Text = "ПС"
        Me.lbl1RunLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2RunLight
        '
        Me.lbl2RunLight.ForeColor = System.Drawing.Color.LightGray
        Me.lbl2RunLight.Location = New System.Drawing.Point(39, 12)
        Me.lbl2RunLight.Name = "lbl2RunLight"
        Me.lbl2RunLight.Size = New System.Drawing.Size(26, 13)
        Me.lbl2RunLight.TabIndex = 155
        Me.lbl2RunLight.Text = "ДС"

    End Sub

End Class
