Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.calCurrentAxisX3.RefreshWindow = Nothing
        Me.calCurrentAxisX3.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisX3.StopChangeEvent = True
        Me.calCurrentAxisX3.TabIndex = 22
        Me.calCurrentAxisX3.TextIdent = ""
        Me.calCurrentAxisX3.TransparentBackground = False
        Me.calCurrentAxisX3.UnitNo = -1
        '
        'grpEndPos
        '
        Me.grpEndPos.Controls.Add(Me.rdoAxisCenterPos)
        Me.grpEndPos.Controls.Add(Me.rdoStartPos)
        Me.grpEndPos.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpEndPos.FrameWidth = 2
        Me.grpEndPos.Location = New System.Drawing.Point(387, 314)
        Me.grpEndPos.Name = "grpEndPos"
        Me.grpEndPos.Size = New System.Drawing.Size(457, 59)
        Me.grpEndPos.TabIndex = 2
        Me.grpEndPos.TextIdent = "grpEndPos"
        Me.grpEndPos.TitleColor = System.Drawing.Color.Black
        Me.grpEndPos.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpEndPos.TitleText = "キャリブレーション完了時の軸位置"
        Me.grpEndPos.TransparentBackground = False
        '
        'rdoAxisCenterPos
        '
        Me.rdoAxisCenterPos.DataIdent = "endPosFlag"
        Me.rdoAxisCenterPos.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.rdoAxisCenterPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoAxisCenterPos.Location = New System.Drawing.Point(220, 26)
        Me.rdoAxisCenterPos.Name = "rdoAxisCenterPos"
        Me.rdoAxisCenterPos.RefreshWindow = Nothing
        Me.rdoAxisCenterPos.Size = New System.Drawing.Size(210, 20)
        Me.rdoAxisCenterPos.TabIndex = 63
        Me.rdoAxisCenterPos.Text = "軸原点"
        Me.rdoAxisCenterPos.TextIdent = "rdoAxisCenterPos"
        Me.rdoAxisCenterPos.TransparentBackground = True
        Me.rdoAxisCenterPos.UnitNo = -1
        Me.rdoAxisCenterPos.Value = 1
        '
        'rdoStartPos
        '
        Me.rdoStartPos.Checked = True
        Me.rdoStartPos.DataIdent = "endPosFlag"
        Me.rdoStartPos.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.rdoStartPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoStartPos.Location = New System.Drawing.Point(13, 26)
        Me.rdoStartPos.Name = "rdoStartPos"
        Me.rdoStartPos.RefreshWindow = Nothing
        Me.rdoStartPos.Size = New System.Drawing.Size(168, 20)
        Me.rdoStartPos.TabIndex = 62
        Me.rdoStartPos.TabStop = True
        Me.rdoStartPos.Text = "開始時と同位置"
        Me.rdoStartPos.TextIdent = "rdoStartPos"
        Me.rdoStartPos.TransparentBackground = True
        Me.rdoStartPos.UnitNo = -1
        Me.rdoStartPos.Value = 0
        '
        'grpCurrentSettingXorY
        '
        Me.grpCurrentSettingXorY.Controls.Add(Me.lblCurrentAxisXorYX)
        Me.grpCurrentSettingXorY.Controls.Add(Me.lblCurrentAxisXorYY)
        Me.grpCurrentSettingXorY.Controls.Add(Me.calCurrentAxisXorYX)
        Me.grpCurrentSettingXorY.Controls.Add(Me.calCurrentAxisXorYY)
        Me.grpCurrentSettingXorY.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingXorY.FrameWidth = 2
        Me.grpCurrentSettingXorY.Location = New System.Drawing.Point(387, 15)
        Me.grpCurrentSettingXorY.Name = "grpCurrentSettingXorY"
        Me.grpCurrentSettingXorY.Size = New System.Drawing.Size(341, 62)
        Me.grpCurrentSettingXorY.TabIndex = 3
        Me.grpCurrentSettingXorY.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingXorY.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingXorY.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingXorY.TitleText = "現在の軸位置"
        Me.grpCurrentSettingXorY.TransparentBackground = False
        Me.grpCurrentSettingXorY.Visible = False
        '
        'lblCurrentAxisXorYX
        '
        Me.lblCurrentAxisXorYX.DataIdent = ""
        Me.lblCurrentAxisXorYX.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisXorYX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisXorYX.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisXorYX.Name = "lblCurrentAxisXorYX"
        Me.lblCurrentAxisXorYX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisXorYX.RefreshWindow = Nothing
        Me.lblCurrentAxisXorYX.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisXorYX.StopChangeEvent = True
        Me.lblCurrentAxisXorYX.TabIndex = 25
        Me.lblCurrentAxisXorYX.Text = "X軸 :"
        Me.lblCurrentAxisXorYX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisXorYX.TextIdent = "lblAxisX"
        Me.lblCurrentAxisXorYX.TransparentBackground = True
        Me.lblCurrentAxisXorYX.UnitNo = -1
        '
        'lblCurrentAxisXorYY
        '
        Me.lblCurrentAxisXorYY.DataIdent = ""
        Me.lblCurrentAxisXorYY.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisXorYY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisXorYY.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisXorYY.Name = "lblCurrentAxisXorYY"
        Me.lblCurrentAxisXorYY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisXorYY.RefreshWindow = Nothing
        Me.lblCurrentAxisXorYY.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisXorYY.StopChangeEvent = True
        Me.lblCurrentAxisXorYY.TabIndex = 26
        Me.lblCurrentAxisXorYY.Text = "Y軸 :"
        Me.lblCurrentAxisXorYY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisXorYY.TextIdent = "lblAxisY"
        Me.lblCurrentAxisXorYY.TransparentBackground = True
        Me.lblCurrentAxisXorYY.UnitNo = -1
        '
        'calCurrentAxisXorYX
        '
        Me.calCurrentAxisXorYX.CalculateStr = ""
        Me.calCurrentAxisXorYX.DataIdent = "currentPosX"
        Me.calCurrentAxisXorYX.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisXorYX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisXorYX.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisXorYX.MaxLength = 256
        Me.calCurrentAxisXorYX.Name = "calCurrentAxisXorYX"
        Me.calCurrentAxisXorYX.RefreshWindow = Nothing
        Me.calCurrentAxisXorYX.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisXorYX.StopChangeEvent = True
        Me.calCurrentAxisXorYX.TabIndex = 22
        Me.calCurrentAxisXorYX.TextIdent = ""
        Me.calCurrentAxisXorYX.TransparentBackground = False
        Me.calCurrentAxisXorYX.UnitNo = -1
        '
        'calCurrentAxisXorYY
        '
        Me.calCurrentAxisXorYY.CalculateStr = ""
        Me.calCurrentAxisXorYY.DataIdent = "currentPosY"
        Me.calCurrentAxisXorYY.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisXorYY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisXorYY.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisXorYY.MaxLength = 256
        Me.calCurrentAxisXorYY.Name = "calCurrentAxisXorYY"
        Me.calCurrentAxisXorYY.RefreshWindow = Nothing
        Me.calCurrentAxisXorYY.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisXorYY.StopChangeEvent = True
        Me.calCurrentAxisXorYY.TabIndex = 23
        Me.calCurrentAxisXorYY.TextIdent = ""
        Me.calCurrentAxisXorYY.TransparentBackground = False
        Me.calCurrentAxisXorYY.UnitNo = -1
        '
        'grpCurrentSettingXT
        '
        Me.grpCurrentSettingXT.Controls.Add(Me.lblCurrentAxisTheta8)
        Me.grpCurrentSettingXT.Controls.Add(Me.calCurrentAxisTheta8)
        Me.grpCurrentSettingXT.Controls.Add(Me.lblCurrentAxisX8)
        Me.grpCurrentSettingXT.Controls.Add(Me.lblCurrentAxisY8)
        Me.grpCurrentSettingXT.Controls.Add(Me.calCurrentAxisX8)
        Me.grpCurrentSettingXT.Controls.Add(Me.calCurrentAxisY8)
        Me.grpCurrentSettingXT.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingXT.FrameWidth = 2
        Me.grpCurrentSettingXT.Location = New System.Drawing.Point(387, 15)
        Me.grpCurrentSettingXT.Name = "grpCurrentSettingXT"
        Me.grpCurrentSettingXT.Size = New System.Drawing.Size(341, 93)
        Me.grpCurrentSettingXT.TabIndex = 4
        Me.grpCurrentSettingXT.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingXT.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingXT.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingXT.TitleText = "現在の軸位置"
        Me.grpCurrentSettingXT.TransparentBackground = False
        Me.grpCurrentSettingXT.Visible = False
        '
        'lblCurrentAxisTheta8
        '
        Me.lblCurrentAxisTheta8.DataIdent = ""
        Me.lblCurrentAxisTheta8.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisTheta8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisTheta8.Location = New System.Drawing.Point(12, 60)
        Me.lblCurrentAxisTheta8.Name = "lblCurrentAxisTheta8"
        Me.lblCurrentAxisTheta8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisTheta8.RefreshWindow = Nothing
        Me.lblCurrentAxisTheta8.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisTheta8.StopChangeEvent = True
        Me.lblCurrentAxisTheta8.TabIndex = 28
        Me.lblCurrentAxisTheta8.Text = "θ軸 :"
        Me.lblCurrentAxisTheta8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisTheta8.TextIdent = "lblAxisT"
        Me.lblCurrentAxisTheta8.TransparentBackground = True
        Me.lblCurrentAxisTheta8.UnitNo = -1
        '
        'calCurrentAxisTheta8
        '
        Me.calCurrentAxisTheta8.CalculateStr = ""
        Me.calCurrentAxisTheta8.DataIdent = "currentPosTheta"
        Me.calCurrentAxisTheta8.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisTheta8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisTheta8.Location = New System.Drawing.Point(155, 60)
        Me.calCurrentAxisTheta8.MaxLength = 256
        Me.calCurrentAxisTheta8.Name = "calCurrentAxisTheta8"
        Me.calCurrentAxisTheta8.RefreshWindow = Nothing
        Me.calCurrentAxisTheta8.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisTheta8.StopChangeEvent = True
        Me.calCurrentAxisTheta8.TabIndex = 27
        Me.calCurrentAxisTheta8.TextIdent = ""
        Me.calCurrentAxisTheta8.TransparentBackground = False
        Me.calCurrentAxisTheta8.UnitNo = -1
        '
        'lblCurrentAxisX8
        '
        Me.lblCurrentAxisX8.DataIdent = ""
        Me.lblCurrentAxisX8.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisX8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisX8.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisX8.Name = "lblCurrentAxisX8"
        Me.lblCurrentAxisX8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisX8.RefreshWindow = Nothing
        Me.lblCurrentAxisX8.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisX8.StopChangeEvent = True
        Me.lblCurrentAxisX8.TabIndex = 25
        Me.lblCurrentAxisX8.Text = "X軸 :"
        Me.lblCurrentAxisX8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisX8.TextIdent = "lblAxisX"
        Me.lblCurrentAxisX8.TransparentBackground = True
        Me.lblCurrentAxisX8.UnitNo = -1
        '
        'lblCurrentAxisY8
        '
        Me.lblCurrentAxisY8.DataIdent = ""
        Me.lblCurrentAxisY8.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisY8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisY8.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisY8.Name = "lblCurrentAxisY8"
        Me.lblCurrentAxisY8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisY8.RefreshWindow = Nothing
        Me.lblCurrentAxisY8.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisY8.StopChangeEvent = True
        Me.lblCurrentAxisY8.TabIndex = 26
        Me.lblCurrentAxisY8.Text = "Y軸 :"
        Me.lblCurrentAxisY8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisY8.TextIdent = "lblAxisY"
        Me.lblCurrentAxisY8.TransparentBackground = True
        Me.lblCurrentAxisY8.UnitNo = -1
        '
        'calCurrentAxisX8
        '
        Me.calCurrentAxisX8.CalculateStr = ""
        Me.calCurrentAxisX8.DataIdent = "currentPosX"
        Me.calCurrentAxisX8.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisX8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisX8.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisX8.MaxLength = 256
        Me.calCurrentAxisX8.Name = "calCurrentAxisX8"
        Me.calCurrentAxisX8.RefreshWindow = Nothing
        Me.calCurrentAxisX8.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisX8.StopChangeEvent = True
        Me.calCurrentAxisX8.TabIndex = 22
        Me.calCurrentAxisX8.TextIdent = ""
        Me.calCurrentAxisX8.TransparentBackground = False
        Me.calCurrentAxisX8.UnitNo = -1
        '
        'calCurrentAxisY8
        '
        Me.calCurrentAxisY8.CalculateStr = ""
        Me.calCurrentAxisY8.DataIdent = "currentPosY"
        Me.calCurrentAxisY8.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisY8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisY8.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisY8.MaxLength = 256
        Me.calCurrentAxisY8.Name = "calCurrentAxisY8"
        Me.calCurrentAxisY8.RefreshWindow = Nothing
        Me.calCurrentAxisY8.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisY8.StopChangeEvent = True
        Me.calCurrentAxisY8.TabIndex = 23
        Me.calCurrentAxisY8.TextIdent = ""
        Me.calCurrentAxisY8.TransparentBackground = False
        Me.calCurrentAxisY8.UnitNo = -1
        '
        'grpDetailSetting
        '
        Me.grpDetailSetting.Controls.Add(Me.lmtErrorCalNum)
        Me.grpDetailSetting.Controls.Add(Me.valUpperError)
        Me.grpDetailSetting.Controls.Add(Me.lblUpperError)
        Me.grpDetailSetting.Controls.Add(Me.lblErrorEvaluation)
        Me.grpDetailSetting.Controls.Add(Me.lblErrorCalNum)
        Me.grpDetailSetting.Controls.Add(Me.rdoConvergence)
        Me.grpDetailSetting.Controls.Add(Me.lblRotEndCondition)
        Me.grpDetailSetting.Controls.Add(Me.rdoDivisionPoint)
        Me.grpDetailSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDetailSetting.FrameWidth = 2
        Me.grpDetailSetting.Location = New System.Drawing.Point(387, 133)
        Me.grpDetailSetting.Name = "grpDetailSetting"
        Me.grpDetailSetting.Size = New System.Drawing.Size(457, 174)
        Me.grpDetailSetting.TabIndex = 5
        Me.grpDetailSetting.TextIdent = "grpDetailSetting"
        Me.grpDetailSetting.TitleColor = System.Drawing.Color.Black
        Me.grpDetailSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDetailSetting.TitleText = "詳細設定"
        Me.grpDetailSetting.TransparentBackground = False
        '
        'lmtErrorCalNum
        '
        Me.lmtErrorCalNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Nom
        Me.lmtErrorCalNum.DataIdent = ""
        Me.lmtErrorCalNum.DataIdentLow = "errorCalMin"
        Me.lmtErrorCalNum.DataIdentUpp = "errorCalMax"
        Me.lmtErrorCalNum.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.lmtErrorCalNum.DecimalDigits = 0
        Me.lmtErrorCalNum.Location = New System.Drawing.Point(247, 78)
        Me.lmtErrorCalNum.LowValue = 2.0R
        Me.lmtErrorCalNum.MaxValue = 100.0R
        Me.lmtErrorCalNum.MinValue = 2.0R
        Me.lmtErrorCalNum.Name = "lmtErrorCalNum"
        Me.lmtErrorCalNum.RefreshWindow = Nothing
        Me.lmtErrorCalNum.Size = New System.Drawing.Size(170, 20)
        Me.lmtErrorCalNum.StopChangeEvent = True
        Me.lmtErrorCalNum.TabIndex = 103
        Me.lmtErrorCalNum.Text = "LimitBox1"
        Me.lmtErrorCalNum.TextIdent = ""
        Me.lmtErrorCalNum.TransparentBackground = True
        Me.lmtErrorCalNum.UnitNo = -1
        Me.lmtErrorCalNum.UppValue = 10.0R
        Me.lmtErrorCalNum.ZeroPaddingIgnored = False
        '
        'valUpperError
        '
        Me.valUpperError.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Nom
        Me.valUpperError.DataIdent = "maxErrorCenter"
        Me.valUpperError.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.valUpperError.DecimalDigits = 6
        Me.valUpperError.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valUpperError.Interval = 100
        Me.valUpperError.Location = New System.Drawing.Point(247, 135)
        Me.valUpperError.MaxValue = 99999.999999R
        Me.valUpperError.MinValue = 0.0R
        Me.valUpperError.Name = "valUpperError"
        Me.valUpperError.PushChange = 1.0R
        Me.valUpperError.PushMargin = 500
        Me.valUpperError.RefreshWindow = Nothing
        Me.valUpperError.Size = New System.Drawing.Size(170, 25)
        Me.valUpperError.StopChangeEvent = True
        Me.valUpperError.TabIndex = 102
        Me.valUpperError.Text = "ValueSetControl1"
        Me.valUpperError.TextIdent = ""
        Me.valUpperError.TransparentBackground = True
        Me.valUpperError.UnitNo = -1
        Me.valUpperError.Value = 1.0R
        '
        'lblUpperError
        '
        Me.lblUpperError.DataIdent = ""
        Me.lblUpperError.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblUpperError.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUpperError.Location = New System.Drawing.Point(13, 110)
        Me.lblUpperError.Name = "lblUpperError"
        Me.lblUpperError.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUpperError.RefreshWindow = Nothing
        Me.lblUpperError.Size = New System.Drawing.Size(200, 19)
        Me.lblUpperError.StopChangeEvent = True
        Me.lblUpperError.TabIndex = 101
        Me.lblUpperError.Text = "誤差評価値の上限値 :"
        Me.lblUpperError.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUpperError.TextIdent = "lblUpperError"
        Me.lblUpperError.TransparentBackground = True
        Me.lblUpperError.UnitNo = -1
        '
        'lblErrorEvaluation
        '
        Me.lblErrorEvaluation.DataIdent = ""
        Me.lblErrorEvaluation.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblErrorEvaluation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblErrorEvaluation.Location = New System.Drawing.Point(247, 110)
        Me.lblErrorEvaluation.Name = "lblErrorEvaluation"
        Me.lblErrorEvaluation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblErrorEvaluation.RefreshWindow = Nothing
        Me.lblErrorEvaluation.Size = New System.Drawing.Size(94, 19)
        Me.lblErrorEvaluation.StopChangeEvent = True
        Me.lblErrorEvaluation.TabIndex = 100
        Me.lblErrorEvaluation.Text = "0.000000"
        Me.lblErrorEvaluation.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblErrorEvaluation.TextIdent = ""
        Me.lblErrorEvaluation.TransparentBackground = True
        Me.lblErrorEvaluation.UnitNo = -1
        '
        'lblErrorCalNum
        '
        Me.lblErrorCalNum.DataIdent = ""
        Me.lblErrorCalNum.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblErrorCalNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblErrorCalNum.Location = New System.Drawing.Point(13, 80)
        Me.lblErrorCalNum.Name = "lblErrorCalNum"
        Me.lblErrorCalNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblErrorCalNum.RefreshWindow = Nothing
        Me.lblErrorCalNum.Size = New System.Drawing.Size(228, 15)
        Me.lblErrorCalNum.StopChangeEvent = True
        Me.lblErrorCalNum.TabIndex = 42
        Me.lblErrorCalNum.Text = "誤差計算点数 :"
        Me.lblErrorCalNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblErrorCalNum.TextIdent = "lblErrorCalNum"
        Me.lblErrorCalNum.TransparentBackground = True
        Me.lblErrorCalNum.UnitNo = -1
        '
        'rdoConvergence
        '
        Me.rdoConvergence.DataIdent = "rotEndCondition"
        Me.rdoConvergence.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.rdoConvergence.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoConvergence.Location = New System.Drawing.Point(220, 50)
        Me.rdoConvergence.Name = "rdoConvergence"
        Me.rdoConvergence.RefreshWindow = Nothing
        Me.rdoConvergence.Size = New System.Drawing.Size(210, 20)
        Me.rdoConvergence.TabIndex = 63
        Me.rdoConvergence.Text = "誤差評価値が設定値以下"
        Me.rdoConvergence.TextIdent = "rdoConvergence"
        Me.rdoConvergence.TransparentBackground = True
        Me.rdoConvergence.UnitNo = -1
        Me.rdoConvergence.Value = 1
        '
        'lblRotEndCondition
        '
        Me.lblRotEndCondition.DataIdent = ""
        Me.lblRotEndCondition.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblRotEndCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotEndCondition.Location = New System.Drawing.Point(13, 25)
        Me.lblRotEndCondition.Name = "lblRotEndCondition"
        Me.lblRotEndCondition.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotEndCondition.RefreshWindow = Nothing
        Me.lblRotEndCondition.Size = New System.Drawing.Size(300, 15)
        Me.lblRotEndCondition.StopChangeEvent = True
        Me.lblRotEndCondition.TabIndex = 61
        Me.lblRotEndCondition.Text = "回転サンプリング終了条件 :"
        Me.lblRotEndCondition.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotEndCondition.TextIdent = "lblRotEndCondition"
        Me.lblRotEndCondition.TransparentBackground = True
        Me.lblRotEndCondition.UnitNo = -1
        '
        'rdoDivisionPoint
        '
        Me.rdoDivisionPoint.Checked = True
        Me.rdoDivisionPoint.DataIdent = "rotEndCondition"
        Me.rdoDivisionPoint.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.rdoDivisionPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoDivisionPoint.Location = New System.Drawing.Point(13, 50)
        Me.rdoDivisionPoint.Name = "rdoDivisionPoint"
        Me.rdoDivisionPoint.RefreshWindow = Nothing
        Me.rdoDivisionPoint.Size = New System.Drawing.Size(168, 20)
        Me.rdoDivisionPoint.TabIndex = 62
        Me.rdoDivisionPoint.TabStop = True
        Me.rdoDivisionPoint.Text = "分割点数だけ実施"
        Me.rdoDivisionPoint.TextIdent = "rdoDivisionPoint"
        Me.rdoDivisionPoint.TransparentBackground = True
        Me.rdoDivisionPoint.UnitNo = -1
        Me.rdoDivisionPoint.Value = 0
        '
        'grpCurrentSettingXY
        '
        Me.grpCurrentSettingXY.Controls.Add(Me.lblCurrentAxisY2)
        Me.grpCurrentSettingXY.Controls.Add(Me.lblCurrentAxisX2)
        Me.grpCurrentSettingXY.Controls.Add(Me.calCurrentAxisY2)
        Me.grpCurrentSettingXY.Controls.Add(Me.calCurrentAxisX2)
        Me.grpCurrentSettingXY.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingXY.FrameWidth = 2
        Me.grpCurrentSettingXY.Location = New System.Drawing.Point(13, 604)
        Me.grpCurrentSettingXY.Name = "grpCurrentSettingXY"
        Me.grpCurrentSettingXY.Size = New System.Drawing.Size(355, 93)
        Me.grpCurrentSettingXY.TabIndex = 6
        Me.grpCurrentSettingXY.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingXY.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingXY.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingXY.TitleText = "現在の軸位置"
        Me.grpCurrentSettingXY.TransparentBackground = False
        Me.grpCurrentSettingXY.Visible = False
        '
        'lblCurrentAxisY2
        '
        Me.lblCurrentAxisY2.DataIdent = ""
        Me.lblCurrentAxisY2.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisY2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisY2.Location = New System.Drawing.Point(13, 60)
        Me.lblCurrentAxisY2.Name = "lblCurrentAxisY2"
        Me.lblCurrentAxisY2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisY2.RefreshWindow = Nothing
        Me.lblCurrentAxisY2.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisY2.StopChangeEvent = True
        Me.lblCurrentAxisY2.TabIndex = 26
        Me.lblCurrentAxisY2.Text = "Y軸 :"
        Me.lblCurrentAxisY2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisY2.TextIdent = "lblAxisY"
        Me.lblCurrentAxisY2.TransparentBackground = True
        Me.lblCurrentAxisY2.UnitNo = -1
        '
        'lblCurrentAxisX2
        '
        Me.lblCurrentAxisX2.DataIdent = ""
        Me.lblCurrentAxisX2.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisX2.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisX2.Name = "lblCurrentAxisX2"
        Me.lblCurrentAxisX2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisX2.RefreshWindow = Nothing
        Me.lblCurrentAxisX2.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisX2.StopChangeEvent = True
        Me.lblCurrentAxisX2.TabIndex = 25
        Me.lblCurrentAxisX2.Text = "X軸 :"
        Me.lblCurrentAxisX2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisX2.TextIdent = "lblAxisX"
        Me.lblCurrentAxisX2.TransparentBackground = True
        Me.lblCurrentAxisX2.UnitNo = -1
        '
        'calCurrentAxisY2
        '
        Me.calCurrentAxisY2.CalculateStr = ""
        Me.calCurrentAxisY2.DataIdent = "currentPosY"
        Me.calCurrentAxisY2.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisY2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisY2.Location = New System.Drawing.Point(155, 55)
        Me.calCurrentAxisY2.MaxLength = 256
        Me.calCurrentAxisY2.Name = "calCurrentAxisY2"
        Me.calCurrentAxisY2.RefreshWindow = Nothing
        Me.calCurrentAxisY2.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisY2.StopChangeEvent = True
        Me.calCurrentAxisY2.TabIndex = 23
        Me.calCurrentAxisY2.TextIdent = ""
        Me.calCurrentAxisY2.TransparentBackground = False
        Me.calCurrentAxisY2.UnitNo = -1
        '
        'calCurrentAxisX2
        '
        Me.calCurrentAxisX2.CalculateStr = ""
        Me.calCurrentAxisX2.DataIdent = "currentPosX"
        Me.calCurrentAxisX2.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisX2.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisX2.MaxLength = 256
        Me.calCurrentAxisX2.Name = "calCurrentAxisX2"
        Me.calCurrentAxisX2.RefreshWindow = Nothing
        Me.calCurrentAxisX2.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisX2.StopChangeEvent = True
        Me.calCurrentAxisX2.TabIndex = 22
        Me.calCurrentAxisX2.TextIdent = ""
        Me.calCurrentAxisX2.TransparentBackground = False
        Me.calCurrentAxisX2.UnitNo = -1
        '
        'grpCurrentSettingXYT
        '
        Me.grpCurrentSettingXYT.Controls.Add(Me.lblCurrentAxisTheta)
        Me.grpCurrentSettingXYT.Controls.Add(Me.lblCurrentAxisY1)
        Me.grpCurrentSettingXYT.Controls.Add(Me.lblCurrentAxisX1)
        Me.grpCurrentSettingXYT.Controls.Add(Me.calCurrentAxisTheta)
        Me.grpCurrentSettingXYT.Controls.Add(Me.calCurrentAxisY1)
        Me.grpCurrentSettingXYT.Controls.Add(Me.calCurrentAxisX1)
        Me.grpCurrentSettingXYT.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingXYT.FrameWidth = 2
        Me.grpCurrentSettingXYT.Location = New System.Drawing.Point(374, 510)
        Me.grpCurrentSettingXYT.Name = "grpCurrentSettingXYT"
        Me.grpCurrentSettingXYT.Size = New System.Drawing.Size(355, 125)
        Me.grpCurrentSettingXYT.TabIndex = 7
        Me.grpCurrentSettingXYT.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingXYT.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingXYT.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingXYT.TitleText = "現在の軸位置"
        Me.grpCurrentSettingXYT.TransparentBackground = False
        Me.grpCurrentSettingXYT.Visible = False
        '
        'lblCurrentAxisTheta
        '
        Me.lblCurrentAxisTheta.DataIdent = ""
        Me.lblCurrentAxisTheta.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisTheta.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisTheta.Location = New System.Drawing.Point(13, 90)
        Me.lblCurrentAxisTheta.Name = "lblCurrentAxisTheta"
        Me.lblCurrentAxisTheta.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisTheta.RefreshWindow = Nothing
        Me.lblCurrentAxisTheta.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisTheta.StopChangeEvent = True
        Me.lblCurrentAxisTheta.TabIndex = 27
        Me.lblCurrentAxisTheta.Text = "θ軸 :"
        Me.lblCurrentAxisTheta.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisTheta.TextIdent = "lblAxisT"
        Me.lblCurrentAxisTheta.TransparentBackground = True
        Me.lblCurrentAxisTheta.UnitNo = -1
        '
        'lblCurrentAxisY1
        '
        Me.lblCurrentAxisY1.DataIdent = ""
        Me.lblCurrentAxisY1.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisY1.Location = New System.Drawing.Point(13, 60)
        Me.lblCurrentAxisY1.Name = "lblCurrentAxisY1"
        Me.lblCurrentAxisY1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisY1.RefreshWindow = Nothing
        Me.lblCurrentAxisY1.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisY1.StopChangeEvent = True
        Me.lblCurrentAxisY1.TabIndex = 26
        Me.lblCurrentAxisY1.Text = "Y軸 :"
        Me.lblCurrentAxisY1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisY1.TextIdent = "lblAxisY"
        Me.lblCurrentAxisY1.TransparentBackground = True
        Me.lblCurrentAxisY1.UnitNo = -1
        '
        'lblCurrentAxisX1
        '
        Me.lblCurrentAxisX1.DataIdent = ""
        Me.lblCurrentAxisX1.DataType = FZ_CustomControl.DATATYPE.Str
        Me.lblCurrentAxisX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisX1.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisX1.Name = "lblCurrentAxisX1"
        Me.lblCurrentAxisX1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisX1.RefreshWindow = Nothing
        Me.lblCurrentAxisX1.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisX1.StopChangeEvent = True
        Me.lblCurrentAxisX1.TabIndex = 25
        Me.lblCurrentAxisX1.Text = "X軸 :"
        Me.lblCurrentAxisX1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisX1.TextIdent = "lblAxisX"
        Me.lblCurrentAxisX1.TransparentBackground = True
        Me.lblCurrentAxisX1.UnitNo = -1
        '
        'calCurrentAxisTheta
        '
        Me.calCurrentAxisTheta.CalculateStr = ""
        Me.calCurrentAxisTheta.DataIdent = "currentPosTheta"
        Me.calCurrentAxisTheta.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisTheta.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisTheta.Location = New System.Drawing.Point(155, 85)
        Me.calCurrentAxisTheta.MaxLength = 256
        Me.calCurrentAxisTheta.Name = "calCurrentAxisTheta"
        Me.calCurrentAxisTheta.RefreshWindow = Nothing
        Me.calCurrentAxisTheta.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisTheta.StopChangeEvent = True
        Me.calCurrentAxisTheta.TabIndex = 24
        Me.calCurrentAxisTheta.TextIdent = ""
        Me.calCurrentAxisTheta.TransparentBackground = False
        Me.calCurrentAxisTheta.UnitNo = -1
        '
        'calCurrentAxisY1
        '
        Me.calCurrentAxisY1.CalculateStr = ""
        Me.calCurrentAxisY1.DataIdent = "currentPosY"
        Me.calCurrentAxisY1.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisY1.Location = New System.Drawing.Point(155, 55)
        Me.calCurrentAxisY1.MaxLength = 256
        Me.calCurrentAxisY1.Name = "calCurrentAxisY1"
        Me.calCurrentAxisY1.RefreshWindow = Nothing
        Me.calCurrentAxisY1.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisY1.StopChangeEvent = True
        Me.calCurrentAxisY1.TabIndex = 23
        Me.calCurrentAxisY1.TextIdent = ""
        Me.calCurrentAxisY1.TransparentBackground = False
        Me.calCurrentAxisY1.UnitNo = -1
        '
        'calCurrentAxisX1
        '
        Me.calCurrentAxisX1.CalculateStr = ""
        Me.calCurrentAxisX1.DataIdent = "currentPosX"
        Me.calCurrentAxisX1.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.calCurrentAxisX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisX1.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisX1.MaxLength = 256
        Me.calCurrentAxisX1.Name = "calCurrentAxisX1"
        Me.calCurrentAxisX1.RefreshWindow = Nothing
        Me.calCurrentAxisX1.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisX1.StopChangeEvent = True
        Me.calCurrentAxisX1.TabIndex = 22
        Me.calCurrentAxisX1.TextIdent = ""
        Me.calCurrentAxisX1.TransparentBackground = False
        Me.calCurrentAxisX1.UnitNo = -1
        '
        'grpThisCalibSetting
        '
        Me.grpThisCalibSetting.Controls.Add(Me.grpViewRangeSetting)
        Me.grpThisCalibSetting.Controls.Add(Me.rdoAllData)
        Me.grpThisCalibSetting.Controls.Add(Me.lblParaSamMethod)
        Me.grpThisCalibSetting.Controls.Add(Me.rdoEveryData)
        Me.grpThisCalibSetting.Controls.Add(Me.grpRotSamSetting)
        Me.grpThisCalibSetting.Controls.Add(Me.grpParaSamSetting)
        Me.grpThisCalibSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpThisCalibSetting.FrameWidth = 2
        Me.grpThisCalibSetting.Location = New System.Drawing.Point(13, 130)
        Me.grpThisCalibSetting.Name = "grpThisCalibSetting"
        Me.grpThisCalibSetting.Size = New System.Drawing.Size(355, ROT_HEIGHT)
        Me.grpThisCalibSetting.TabIndex = 8
        Me.grpThisCalibSetting.TextIdent = "grpThisCalibSetting"
        Me.grpThisCalibSetting.TitleColor = System.Drawing.Color.Black
        Me.grpThisCalibSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpThisCalibSetting.TitleText = "本キャリブレーション設定"
        Me.grpThisCalibSetting.TransparentBackground = False
        '
        'grpViewRangeSetting
        '
        Me.grpViewRangeSetting.Controls.Add(Me.rdoFigSet)
        Me.grpViewRangeSetting.Controls.Add(Me.rdoNumSet)
        Me.grpViewRangeSetting.Controls.Add(Me.lblRangeSetType)
        Me.grpViewRangeSetting.Controls.Add(Me.btnDetailSetting)
        Me.grpViewRangeSetting.Controls.Add(Me.valViewRange)
        Me.grpViewRangeSetting.Controls.Add(Me.lblViewRange)
        Me.grpViewRangeSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpViewRangeSetting.FrameWidth = 2
        Me.grpViewRangeSetting.Location = New System.Drawing.Point(11, 19)
        Me.grpViewRangeSetting.Name = "grpViewRangeSetting"
        Me.grpViewRangeSetting.Size = New System.Drawing.Size(327, 105)
        Me.grpViewRangeSetting.TabIndex = 0
        Me.grpViewRangeSetting.TextIdent = "grpViewRangeSetting"
        Me.grpViewRangeSetting.TitleColor = System.Drawing.Color.Black
        Me.grpViewRangeSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpViewRangeSetting.TitleText = "有効視野範囲設定"
        Me.grpViewRangeSetting.TransparentBackground = False
        '
        'rdoFigSet
        '
        Me.rdoFigSet.DataIdent = "rangeSettingType"
        Me.rdoFigSet.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.rdoFigSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoFigSet.Location = New System.Drawing.Point(168, 38)
        Me.rdoFigSet.Name = "rdoFigSet"
        Me.rdoFigSet.RefreshWindow = Nothing
        Me.rdoFigSet.Size = New System.Drawing.Size(150, 20)
        Me.rdoFigSet.TabIndex = 70
        Me.rdoFigSet.Text = "図形設定"
        Me.rdoFigSet.TextIdent = "rdoFigSet"
        Me.rdoFigSet.TransparentBackground = True
        Me.rdoFigSet.UnitNo = -1
        Me.rdoFigSet.Value = 1
        '
        'rdoNumSet
        '
        Me.rdoNumSet.Checked = True
        Me.rdoNumSet.DataIdent = "rangeSettingType"
        Me.rdoNumSet.DataType = FZ_CustomControl.DATATYPE.Dbl
        Me.rdoNumSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoNumSet.Location = New System.Drawing.Point(13, 38)
    End Sub

End Class
