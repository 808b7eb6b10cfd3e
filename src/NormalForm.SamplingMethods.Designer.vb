Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'rdoNumSet
        '
        Me.rdoNumSet.Name = "rdoNumSet"
        Me.rdoNumSet.RefreshWindow = Nothing
        Me.rdoNumSet.Size = New System.Drawing.Size(150, 20)
        Me.rdoNumSet.TabIndex = 69
        Me.rdoNumSet.TabStop = True
        Me.rdoNumSet.Text = "数値設定"
        Me.rdoNumSet.TextIdent = "rdoNumSet"
        Me.rdoNumSet.TransparentBackground = True
        Me.rdoNumSet.UnitNo = -1
        Me.rdoNumSet.Value = CType(0, Short)
        '
        'lblRangeSetType
        '
        Me.lblRangeSetType.DataIdent = "lblRangeSetType"
        Me.lblRangeSetType.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblRangeSetType.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRangeSetType.Location = New System.Drawing.Point(13, 22)
        Me.lblRangeSetType.Name = "lblRangeSetType"
        Me.lblRangeSetType.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRangeSetType.RefreshWindow = Nothing
        Me.lblRangeSetType.Size = New System.Drawing.Size(160, 19)
        Me.lblRangeSetType.StopChangeEvent = True
        Me.lblRangeSetType.TabIndex = 68
        Me.lblRangeSetType.Text = "範囲設定方法:"
        Me.lblRangeSetType.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRangeSetType.TextIdent = "lblRangeSetType"
        Me.lblRangeSetType.TransparentBackground = True
        Me.lblRangeSetType.UnitNo = -1
        '
        'btnDetailSetting
        '
        Me.btnDetailSetting.BorderColor = System.Drawing.Color.Empty
        Me.btnDetailSetting.ButtonStyle = FZ_CustomControl.ButtonStyle.DefaultStyle
        Me.btnDetailSetting.DataIdent = "detailSetting"
        Me.btnDetailSetting.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.btnDetailSetting.DropDownMenu = Nothing
        Me.btnDetailSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailSetting.Icon = Nothing
        Me.btnDetailSetting.IconDisabled = Nothing
        Me.btnDetailSetting.ImageDisabled = Nothing
        Me.btnDetailSetting.ImageEnabledOFF = Nothing
        Me.btnDetailSetting.ImageEnabledON = Nothing
        Me.btnDetailSetting.Location = New System.Drawing.Point(220, 59)
        Me.btnDetailSetting.Name = "btnDetailSetting"
        Me.btnDetailSetting.RefreshWindow = Nothing
        Me.btnDetailSetting.Size = New System.Drawing.Size(95, 40)
        Me.btnDetailSetting.StopChangeEvent = True
        Me.btnDetailSetting.TabIndex = 66
        Me.btnDetailSetting.Text = "詳細設定"
        Me.btnDetailSetting.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDetailSetting.TextIdent = "btnDetailSetting"
        Me.btnDetailSetting.TransparentBackground = True
        Me.btnDetailSetting.UnitNo = -1
        '
        'valViewRange
        '
        Me.valViewRange.ArrayMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valViewRange.DataIdent = ""
        Me.valViewRange.DataIdentLow = "lowerRange"
        Me.valViewRange.DataIdentUpp = "upperRange"
        Me.valViewRange.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valViewRange.DecimalDigits = 4
        Me.valViewRange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valViewRange.Location = New System.Drawing.Point(13, 79)
        Me.valViewRange.LowValue = 50.0R
        Me.valViewRange.MaxValue = 100.0R
        Me.valViewRange.MinValue = 1.0R
        Me.valViewRange.Name = "valViewRange"
        Me.valViewRange.RefreshWindow = Nothing
        Me.valViewRange.Size = New System.Drawing.Size(174, 20)
        Me.valViewRange.StopChangeEvent = True
        Me.valViewRange.TabIndex = 67
        Me.valViewRange.TextIdent = ""
        Me.valViewRange.TransparentBackground = True
        Me.valViewRange.UnitNo = -1
        Me.valViewRange.UppValue = 70.0R
        Me.valViewRange.ZeroPaddingIgnored = False
        '
        'lblViewRange
        '
        Me.lblViewRange.DataIdent = ""
        Me.lblViewRange.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblViewRange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblViewRange.Location = New System.Drawing.Point(10, 60)
        Me.lblViewRange.Name = "lblViewRange"
        Me.lblViewRange.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblViewRange.RefreshWindow = Nothing
        Me.lblViewRange.Size = New System.Drawing.Size(160, 19)
        Me.lblViewRange.StopChangeEvent = True
        Me.lblViewRange.TabIndex = 56
        Me.lblViewRange.Text = "有効視野範囲(%) :"
        Me.lblViewRange.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblViewRange.TextIdent = "lblViewRange"
        Me.lblViewRange.TransparentBackground = True
        Me.lblViewRange.UnitNo = -1
        '
        'rdoAllData
        '
        Me.rdoAllData.DataIdent = "samplingType"
        Me.rdoAllData.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.rdoAllData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoAllData.Location = New System.Drawing.Point(168, 146)
        Me.rdoAllData.Name = "rdoAllData"
        Me.rdoAllData.RefreshWindow = Nothing
        Me.rdoAllData.Size = New System.Drawing.Size(170, 20)
        Me.rdoAllData.TabIndex = 63
        Me.rdoAllData.Text = "全データ同時"
        Me.rdoAllData.TextIdent = "rdoAllData"
        Me.rdoAllData.TransparentBackground = True
        Me.rdoAllData.UnitNo = -1
        Me.rdoAllData.Value = CType(1, Short)
        '
        'lblParaSamMethod
        '
        Me.lblParaSamMethod.DataIdent = ""
        Me.lblParaSamMethod.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblParaSamMethod.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblParaSamMethod.Location = New System.Drawing.Point(13, 127)
        Me.lblParaSamMethod.Name = "lblParaSamMethod"
        Me.lblParaSamMethod.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblParaSamMethod.RefreshWindow = Nothing
        Me.lblParaSamMethod.Size = New System.Drawing.Size(245, 15)
        Me.lblParaSamMethod.StopChangeEvent = True
        Me.lblParaSamMethod.TabIndex = 61
        Me.lblParaSamMethod.Text = "サンプリング方法 ："
        Me.lblParaSamMethod.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblParaSamMethod.TextIdent = "lblSamplingMethod"
        Me.lblParaSamMethod.TransparentBackground = True
        Me.lblParaSamMethod.UnitNo = -1
        '
        'rdoEveryData
        '
        Me.rdoEveryData.Checked = True
        Me.rdoEveryData.DataIdent = "samplingType"
        Me.rdoEveryData.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.rdoEveryData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoEveryData.Location = New System.Drawing.Point(13, 146)
        Me.rdoEveryData.Name = "rdoEveryData"
        Me.rdoEveryData.RefreshWindow = Nothing
        Me.rdoEveryData.Size = New System.Drawing.Size(168, 20)
        Me.rdoEveryData.TabIndex = 62
        Me.rdoEveryData.TabStop = True
        Me.rdoEveryData.Text = "1データずつ"
        Me.rdoEveryData.TextIdent = "rdoEveryData"
        Me.rdoEveryData.TransparentBackground = True
        Me.rdoEveryData.UnitNo = -1
        Me.rdoEveryData.Value = CType(0, Short)
        '
        'grpRotSamSetting
        '
        Me.grpRotSamSetting.Controls.Add(Me.rdoRotAndPara)
        Me.grpRotSamSetting.Controls.Add(Me.lblMovingMethod)
        Me.grpRotSamSetting.Controls.Add(Me.rdoRotOnly)
        Me.grpRotSamSetting.Controls.Add(Me.lblDivPointNum)
        Me.grpRotSamSetting.Controls.Add(Me.valDivPointNum)
        Me.grpRotSamSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpRotSamSetting.FrameWidth = 2
        Me.grpRotSamSetting.Location = New System.Drawing.Point(13, 245)
        Me.grpRotSamSetting.Name = "grpRotSamSetting"
        Me.grpRotSamSetting.Size = New System.Drawing.Size(327, 90)
        Me.grpRotSamSetting.TabIndex = 64
        Me.grpRotSamSetting.TextIdent = "grpRotSamSetting"
        Me.grpRotSamSetting.TitleColor = System.Drawing.Color.Black
        Me.grpRotSamSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpRotSamSetting.TitleText = "回転移動サンプリング設定"
        Me.grpRotSamSetting.TransparentBackground = False
        '
        'rdoRotAndPara
        '
        Me.rdoRotAndPara.DataIdent = "rotMovementType"
        Me.rdoRotAndPara.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.rdoRotAndPara.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoRotAndPara.Location = New System.Drawing.Point(155, 39)
        Me.rdoRotAndPara.Name = "rdoRotAndPara"
        Me.rdoRotAndPara.RefreshWindow = Nothing
        Me.rdoRotAndPara.Size = New System.Drawing.Size(169, 20)
        Me.rdoRotAndPara.TabIndex = 59
        Me.rdoRotAndPara.Text = "回転移動+平行移動"
        Me.rdoRotAndPara.TextIdent = "rdoRotAndPara"
        Me.rdoRotAndPara.TransparentBackground = True
        Me.rdoRotAndPara.UnitNo = -1
        Me.rdoRotAndPara.Value = CType(1, Short)
        '
        'lblMovingMethod
        '
        Me.lblMovingMethod.DataIdent = ""
        Me.lblMovingMethod.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblMovingMethod.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMovingMethod.Location = New System.Drawing.Point(13, 22)
        Me.lblMovingMethod.Name = "lblMovingMethod"
        Me.lblMovingMethod.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMovingMethod.RefreshWindow = Nothing
        Me.lblMovingMethod.Size = New System.Drawing.Size(300, 15)
        Me.lblMovingMethod.StopChangeEvent = True
        Me.lblMovingMethod.TabIndex = 44
        Me.lblMovingMethod.Text = "外部機器移動方法 ："
        Me.lblMovingMethod.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMovingMethod.TextIdent = "lblMovingMethod"
        Me.lblMovingMethod.TransparentBackground = True
        Me.lblMovingMethod.UnitNo = -1
        '
        'rdoRotOnly
        '
        Me.rdoRotOnly.Checked = True
        Me.rdoRotOnly.DataIdent = "rotMovementType"
        Me.rdoRotOnly.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.rdoRotOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoRotOnly.Location = New System.Drawing.Point(13, 39)
        Me.rdoRotOnly.Name = "rdoRotOnly"
        Me.rdoRotOnly.RefreshWindow = Nothing
        Me.rdoRotOnly.Size = New System.Drawing.Size(140, 20)
        Me.rdoRotOnly.TabIndex = 59
        Me.rdoRotOnly.TabStop = True
        Me.rdoRotOnly.Text = "回転移動のみ"
        Me.rdoRotOnly.TextIdent = "rdoRotOnly"
        Me.rdoRotOnly.TransparentBackground = True
        Me.rdoRotOnly.UnitNo = -1
        Me.rdoRotOnly.Value = CType(0, Short)
        '
        'lblDivPointNum
        '
        Me.lblDivPointNum.DataIdent = ""
        Me.lblDivPointNum.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblDivPointNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDivPointNum.Location = New System.Drawing.Point(13, 65)
        Me.lblDivPointNum.Name = "lblDivPointNum"
        Me.lblDivPointNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDivPointNum.RefreshWindow = Nothing
        Me.lblDivPointNum.Size = New System.Drawing.Size(150, 15)
        Me.lblDivPointNum.StopChangeEvent = True
        Me.lblDivPointNum.TabIndex = 42
        Me.lblDivPointNum.Text = "分割点数 ："
        Me.lblDivPointNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDivPointNum.TextIdent = "lblDivPointNum"
        Me.lblDivPointNum.TransparentBackground = True
        Me.lblDivPointNum.UnitNo = -1
        '
        'valDivPointNum
        '
        Me.valDivPointNum.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valDivPointNum.DataIdent = "rotDivideNum"
        Me.valDivPointNum.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valDivPointNum.DecimalDigits = 0
        Me.valDivPointNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valDivPointNum.Interval = 100
        Me.valDivPointNum.Location = New System.Drawing.Point(167, 61)
        Me.valDivPointNum.MaxValue = 100.0R
        Me.valDivPointNum.MinValue = 2.0R
        Me.valDivPointNum.Name = "valDivPointNum"
        Me.valDivPointNum.PushChange = 1.0R
        Me.valDivPointNum.PushMargin = 500
        Me.valDivPointNum.RefreshWindow = Nothing
        Me.valDivPointNum.Size = New System.Drawing.Size(149, 25)
        Me.valDivPointNum.StopChangeEvent = True
        Me.valDivPointNum.TabIndex = 41
        Me.valDivPointNum.Text = "ValueSetControl1"
        Me.valDivPointNum.TextIdent = ""
        Me.valDivPointNum.TransparentBackground = True
        Me.valDivPointNum.UnitNo = -1
        Me.valDivPointNum.Value = 2.0R
        '
        'grpParaSamSetting
        '
        Me.grpParaSamSetting.Controls.Add(Me.lblDivRowNum)
        Me.grpParaSamSetting.Controls.Add(Me.lblDivColNum)
        Me.grpParaSamSetting.Controls.Add(Me.valDivRowNum)
        Me.grpParaSamSetting.Controls.Add(Me.valDivColNum)
        Me.grpParaSamSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParaSamSetting.FrameWidth = 2
        Me.grpParaSamSetting.Location = New System.Drawing.Point(13, 166)
        Me.grpParaSamSetting.Name = "grpParaSamSetting"
        Me.grpParaSamSetting.Size = New System.Drawing.Size(327, 75)
        Me.grpParaSamSetting.TabIndex = 65
        Me.grpParaSamSetting.TextIdent = "grpParaSamSetting"
        Me.grpParaSamSetting.TitleColor = System.Drawing.Color.Black
        Me.grpParaSamSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpParaSamSetting.TitleText = "平行移動サンプリング設定"
        Me.grpParaSamSetting.TransparentBackground = False
        '
        'lblDivRowNum
        '
        Me.lblDivRowNum.DataIdent = ""
        Me.lblDivRowNum.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblDivRowNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDivRowNum.Location = New System.Drawing.Point(13, 24)
        Me.lblDivRowNum.Name = "lblDivRowNum"
        Me.lblDivRowNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDivRowNum.RefreshWindow = Nothing
        Me.lblDivRowNum.Size = New System.Drawing.Size(148, 15)
        Me.lblDivRowNum.StopChangeEvent = True
        Me.lblDivRowNum.TabIndex = 42
        Me.lblDivRowNum.Text = "分割行数 ："
        Me.lblDivRowNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDivRowNum.TextIdent = "lblDivRowNum"
        Me.lblDivRowNum.TransparentBackground = True
        Me.lblDivRowNum.UnitNo = -1
        '
        'lblDivColNum
        '
        Me.lblDivColNum.DataIdent = ""
        Me.lblDivColNum.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblDivColNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDivColNum.Location = New System.Drawing.Point(13, 50)
        Me.lblDivColNum.Name = "lblDivColNum"
        Me.lblDivColNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDivColNum.RefreshWindow = Nothing
        Me.lblDivColNum.Size = New System.Drawing.Size(148, 15)
        Me.lblDivColNum.StopChangeEvent = True
        Me.lblDivColNum.TabIndex = 44
        Me.lblDivColNum.Text = "分割列数 ："
        Me.lblDivColNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDivColNum.TextIdent = "lblDivColNum"
        Me.lblDivColNum.TransparentBackground = True
        Me.lblDivColNum.UnitNo = -1
        '
        'valDivRowNum
        '
        Me.valDivRowNum.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valDivRowNum.DataIdent = "paraRowNum"
        Me.valDivRowNum.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valDivRowNum.DecimalDigits = 0
        Me.valDivRowNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valDivRowNum.Interval = 100
        Me.valDivRowNum.Location = New System.Drawing.Point(167, 19)
        Me.valDivRowNum.MaxValue = 10.0R
        Me.valDivRowNum.MinValue = 2.0R
        Me.valDivRowNum.Name = "valDivRowNum"
        Me.valDivRowNum.PushChange = 1.0R
        Me.valDivRowNum.PushMargin = 500
        Me.valDivRowNum.RefreshWindow = Nothing
        Me.valDivRowNum.Size = New System.Drawing.Size(149, 25)
        Me.valDivRowNum.StopChangeEvent = True
        Me.valDivRowNum.TabIndex = 41
        Me.valDivRowNum.Text = "ValueSetControl1"
        Me.valDivRowNum.TextIdent = ""
        Me.valDivRowNum.TransparentBackground = True
        Me.valDivRowNum.UnitNo = -1
        Me.valDivRowNum.Value = 2.0R
        '
        'valDivColNum
        '
        Me.valDivColNum.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valDivColNum.DataIdent = "paraColNum"
        Me.valDivColNum.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valDivColNum.DecimalDigits = 0
        Me.valDivColNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valDivColNum.Interval = 100
        Me.valDivColNum.Location = New System.Drawing.Point(167, 45)
        Me.valDivColNum.MaxValue = 10.0R
        Me.valDivColNum.MinValue = 2.0R
        Me.valDivColNum.Name = "valDivColNum"
        Me.valDivColNum.PushChange = 1.0R
        Me.valDivColNum.PushMargin = 500
        Me.valDivColNum.RefreshWindow = Nothing
        Me.valDivColNum.Size = New System.Drawing.Size(149, 25)
        Me.valDivColNum.StopChangeEvent = True
        Me.valDivColNum.TabIndex = 43
        Me.valDivColNum.Text = "ValueSetControl2"
        Me.valDivColNum.TextIdent = ""
        Me.valDivColNum.TransparentBackground = True
        Me.valDivColNum.UnitNo = -1
        Me.valDivColNum.Value = 2.0R
        '
        'grpFirstCalibSetting
        '
        Me.grpFirstCalibSetting.Controls.Add(Me.valMoveY)
        Me.grpFirstCalibSetting.Controls.Add(Me.valStartTheta)
        Me.grpFirstCalibSetting.Controls.Add(Me.lblMoveX)
        Me.grpFirstCalibSetting.Controls.Add(Me.lblStartTheta)
        Me.grpFirstCalibSetting.Controls.Add(Me.valMoveX)
        Me.grpFirstCalibSetting.Controls.Add(Me.lblMoveY)
        Me.grpFirstCalibSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFirstCalibSetting.FrameWidth = 2
        Me.grpFirstCalibSetting.Location = New System.Drawing.Point(13, 15)
        Me.grpFirstCalibSetting.Name = "grpFirstCalibSetting"
        Me.grpFirstCalibSetting.Size = New System.Drawing.Size(355, 110)
        Me.grpFirstCalibSetting.TabIndex = 9
        Me.grpFirstCalibSetting.TextIdent = "grpFirstCalibSetting"
        Me.grpFirstCalibSetting.TitleColor = System.Drawing.Color.Black
        Me.grpFirstCalibSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpFirstCalibSetting.TitleText = "初回キャリブレーション設定"
        Me.grpFirstCalibSetting.TransparentBackground = False
        '
        'valMoveY
        '
        Me.valMoveY.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valMoveY.DataIdent = "moveY"
        Me.valMoveY.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valMoveY.DecimalDigits = 4
        Me.valMoveY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valMoveY.Interval = 100
        Me.valMoveY.Location = New System.Drawing.Point(180, 48)
        Me.valMoveY.MaxValue = 99999.9999R
        Me.valMoveY.MinValue = -99999.9999R
        Me.valMoveY.Name = "valMoveY"
        Me.valMoveY.PushChange = 1.0R
        Me.valMoveY.PushMargin = 500
        Me.valMoveY.RefreshWindow = Nothing
        Me.valMoveY.Size = New System.Drawing.Size(160, 25)
        Me.valMoveY.StopChangeEvent = True
        Me.valMoveY.TabIndex = 59
        Me.valMoveY.Text = "ValueSetControl1"
        Me.valMoveY.TextIdent = ""
        Me.valMoveY.TransparentBackground = True
        Me.valMoveY.UnitNo = -1
        Me.valMoveY.Value = 10.0R
        '
        'valStartTheta
        '
        Me.valStartTheta.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valStartTheta.DataIdent = "StartAngle"
        Me.valStartTheta.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valStartTheta.DecimalDigits = 4
        Me.valStartTheta.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valStartTheta.Interval = 100
        Me.valStartTheta.Location = New System.Drawing.Point(180, 75)
        Me.valStartTheta.MaxValue = 180.0R
        Me.valStartTheta.MinValue = -180.0R
        Me.valStartTheta.Name = "valStartTheta"
        Me.valStartTheta.PushChange = 1.0R
        Me.valStartTheta.PushMargin = 500
        Me.valStartTheta.RefreshWindow = Nothing
        Me.valStartTheta.Size = New System.Drawing.Size(160, 25)
        Me.valStartTheta.StopChangeEvent = True
        Me.valStartTheta.TabIndex = 58
        Me.valStartTheta.Text = "ValueSetControl2"
        Me.valStartTheta.TextIdent = ""
        Me.valStartTheta.TransparentBackground = True
        Me.valStartTheta.UnitNo = -1
        Me.valStartTheta.Value = 10.0R
        '
        'lblMoveX
        '
        Me.lblMoveX.DataIdent = ""
        Me.lblMoveX.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblMoveX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveX.Location = New System.Drawing.Point(13, 26)
        Me.lblMoveX.Name = "lblMoveX"
        Me.lblMoveX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveX.RefreshWindow = Nothing
        Me.lblMoveX.Size = New System.Drawing.Size(160, 15)
        Me.lblMoveX.StopChangeEvent = True
        Me.lblMoveX.TabIndex = 54
        Me.lblMoveX.Text = "X軸移動量 :"
        Me.lblMoveX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveX.TextIdent = "lblFirstMoveX"
        Me.lblMoveX.TransparentBackground = True
        Me.lblMoveX.UnitNo = -1
        '
        'lblStartTheta
        '
        Me.lblStartTheta.DataIdent = ""
        Me.lblStartTheta.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblStartTheta.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStartTheta.Location = New System.Drawing.Point(13, 80)
        Me.lblStartTheta.Name = "lblStartTheta"
        Me.lblStartTheta.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStartTheta.RefreshWindow = Nothing
        Me.lblStartTheta.Size = New System.Drawing.Size(160, 15)
        Me.lblStartTheta.StopChangeEvent = True
        Me.lblStartTheta.TabIndex = 56
        Me.lblStartTheta.Text = "回転移動開始角度 :"
        Me.lblStartTheta.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStartTheta.TextIdent = "lblStartTheta"
        Me.lblStartTheta.TransparentBackground = True
        Me.lblStartTheta.UnitNo = -1
        '
        'valMoveX
        '
        Me.valMoveX.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON_ARRAY
        Me.valMoveX.DataIdent = "moveX"
        Me.valMoveX.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.valMoveX.DecimalDigits = 4
        Me.valMoveX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valMoveX.Interval = 100
        Me.valMoveX.Location = New System.Drawing.Point(180, 21)
        Me.valMoveX.MaxValue = 99999.9999R
        Me.valMoveX.MinValue = -99999.9999R
        Me.valMoveX.Name = "valMoveX"
        Me.valMoveX.PushChange = 1.0R
        Me.valMoveX.PushMargin = 500
        Me.valMoveX.RefreshWindow = Nothing
        Me.valMoveX.Size = New System.Drawing.Size(160, 25)
        Me.valMoveX.StopChangeEvent = True
        Me.valMoveX.TabIndex = 57
        Me.valMoveX.Text = "ValueSetControl1"
        Me.valMoveX.TextIdent = ""
        Me.valMoveX.TransparentBackground = True
        Me.valMoveX.UnitNo = -1
        Me.valMoveX.Value = 10.0R
        '
        'lblMoveY
        '
        Me.lblMoveY.DataIdent = ""
        Me.lblMoveY.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblMoveY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveY.Location = New System.Drawing.Point(13, 53)
        Me.lblMoveY.Name = "lblMoveY"
        Me.lblMoveY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveY.RefreshWindow = Nothing
        Me.lblMoveY.Size = New System.Drawing.Size(160, 15)
        Me.lblMoveY.StopChangeEvent = True
        Me.lblMoveY.TabIndex = 55
        Me.lblMoveY.Text = "Y軸移動量 :"
        Me.lblMoveY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveY.TextIdent = "lblFirstMoveY"
        Me.lblMoveY.TransparentBackground = True
        Me.lblMoveY.UnitNo = -1
        '
        'grpCurrentSettingUVW
        '
        Me.grpCurrentSettingUVW.Controls.Add(Me.lblCurrentAxisW2)
        Me.grpCurrentSettingUVW.Controls.Add(Me.lblCurrentAxisV2)
        Me.grpCurrentSettingUVW.Controls.Add(Me.lblCurrentAxisU2)
        Me.grpCurrentSettingUVW.Controls.Add(Me.calCurrentAxisW2)
        Me.grpCurrentSettingUVW.Controls.Add(Me.calCurrentAxisV2)
        Me.grpCurrentSettingUVW.Controls.Add(Me.calCurrentAxisU2)
        Me.grpCurrentSettingUVW.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingUVW.FrameWidth = 2
        Me.grpCurrentSettingUVW.Location = New System.Drawing.Point(374, 379)
        Me.grpCurrentSettingUVW.Name = "grpCurrentSettingUVW"
        Me.grpCurrentSettingUVW.Size = New System.Drawing.Size(355, 125)
        Me.grpCurrentSettingUVW.TabIndex = 10
        Me.grpCurrentSettingUVW.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingUVW.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingUVW.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingUVW.TitleText = "現在の軸位置"
        Me.grpCurrentSettingUVW.TransparentBackground = False
        Me.grpCurrentSettingUVW.Visible = False
        '
        'lblCurrentAxisW2
        '
        Me.lblCurrentAxisW2.DataIdent = ""
        Me.lblCurrentAxisW2.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisW2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisW2.Location = New System.Drawing.Point(13, 90)
        Me.lblCurrentAxisW2.Name = "lblCurrentAxisW2"
        Me.lblCurrentAxisW2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisW2.RefreshWindow = Nothing
        Me.lblCurrentAxisW2.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisW2.StopChangeEvent = True
        Me.lblCurrentAxisW2.TabIndex = 27
        Me.lblCurrentAxisW2.Text = "W軸 :"
        Me.lblCurrentAxisW2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisW2.TextIdent = "lblAxisW"
        Me.lblCurrentAxisW2.TransparentBackground = True
        Me.lblCurrentAxisW2.UnitNo = -1
        '
        'lblCurrentAxisV2
        '
        Me.lblCurrentAxisV2.DataIdent = ""
        Me.lblCurrentAxisV2.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisV2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisV2.Location = New System.Drawing.Point(13, 60)
        Me.lblCurrentAxisV2.Name = "lblCurrentAxisV2"
        Me.lblCurrentAxisV2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisV2.RefreshWindow = Nothing
        Me.lblCurrentAxisV2.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisV2.StopChangeEvent = True
        Me.lblCurrentAxisV2.TabIndex = 26
        Me.lblCurrentAxisV2.Text = "V軸 :"
        Me.lblCurrentAxisV2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisV2.TextIdent = "lblAxisV"
        Me.lblCurrentAxisV2.TransparentBackground = True
        Me.lblCurrentAxisV2.UnitNo = -1
        '
        'lblCurrentAxisU2
        '
        Me.lblCurrentAxisU2.DataIdent = ""
        Me.lblCurrentAxisU2.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisU2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisU2.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisU2.Name = "lblCurrentAxisU2"
        Me.lblCurrentAxisU2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisU2.RefreshWindow = Nothing
        Me.lblCurrentAxisU2.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisU2.StopChangeEvent = True
        Me.lblCurrentAxisU2.TabIndex = 25
        Me.lblCurrentAxisU2.Text = "U軸 :"
        Me.lblCurrentAxisU2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisU2.TextIdent = "lblAxisU"
        Me.lblCurrentAxisU2.TransparentBackground = True
        Me.lblCurrentAxisU2.UnitNo = -1
        '
        'calCurrentAxisW2
        '
        Me.calCurrentAxisW2.CalculateStr = ""
        Me.calCurrentAxisW2.DataIdent = "currentPosW"
        Me.calCurrentAxisW2.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.calCurrentAxisW2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisW2.Location = New System.Drawing.Point(155, 85)
        Me.calCurrentAxisW2.MaxLength = 256
        Me.calCurrentAxisW2.Name = "calCurrentAxisW2"
        Me.calCurrentAxisW2.RefreshWindow = Nothing
        Me.calCurrentAxisW2.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisW2.StopChangeEvent = True
        Me.calCurrentAxisW2.TabIndex = 24
        Me.calCurrentAxisW2.TextIdent = ""
        Me.calCurrentAxisW2.TransparentBackground = False
        Me.calCurrentAxisW2.UnitNo = -1
        '
        'calCurrentAxisV2
        '
        Me.calCurrentAxisV2.CalculateStr = ""
        Me.calCurrentAxisV2.DataIdent = "currentPosV"
        Me.calCurrentAxisV2.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.calCurrentAxisV2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisV2.Location = New System.Drawing.Point(155, 55)
        Me.calCurrentAxisV2.MaxLength = 256
        Me.calCurrentAxisV2.Name = "calCurrentAxisV2"
        Me.calCurrentAxisV2.RefreshWindow = Nothing
        Me.calCurrentAxisV2.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisV2.StopChangeEvent = True
        Me.calCurrentAxisV2.TabIndex = 23
        Me.calCurrentAxisV2.TextIdent = ""
        Me.calCurrentAxisV2.TransparentBackground = False
        Me.calCurrentAxisV2.UnitNo = -1
        '
        'calCurrentAxisU2
        '
        Me.calCurrentAxisU2.CalculateStr = ""
        Me.calCurrentAxisU2.DataIdent = "currentPosU"
        Me.calCurrentAxisU2.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.calCurrentAxisU2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisU2.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisU2.MaxLength = 256
        Me.calCurrentAxisU2.Name = "calCurrentAxisU2"
        Me.calCurrentAxisU2.RefreshWindow = Nothing
        Me.calCurrentAxisU2.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisU2.StopChangeEvent = True
        Me.calCurrentAxisU2.TabIndex = 22
        Me.calCurrentAxisU2.TextIdent = ""
        Me.calCurrentAxisU2.TransparentBackground = False
        Me.calCurrentAxisU2.UnitNo = -1
        '
        'grpCurrentSettingUVWR
        '
        Me.grpCurrentSettingUVWR.Controls.Add(Me.lblCurrentAxisR)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.calCurrentAxisR)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.lblCurrentAxisW)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.lblCurrentAxisV)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.lblCurrentAxisU)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.calCurrentAxisW1)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.calCurrentAxisV1)
        Me.grpCurrentSettingUVWR.Controls.Add(Me.calCurrentAxisU1)
        Me.grpCurrentSettingUVWR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingUVWR.FrameWidth = 2
        Me.grpCurrentSettingUVWR.Location = New System.Drawing.Point(13, 439)
        Me.grpCurrentSettingUVWR.Name = "grpCurrentSettingUVWR"
        Me.grpCurrentSettingUVWR.Size = New System.Drawing.Size(355, 150)
        Me.grpCurrentSettingUVWR.TabIndex = 11
        Me.grpCurrentSettingUVWR.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingUVWR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingUVWR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingUVWR.TitleText = "現在の軸位置"
        Me.grpCurrentSettingUVWR.TransparentBackground = False
        Me.grpCurrentSettingUVWR.Visible = False
        '
        'lblCurrentAxisR
        '
        Me.lblCurrentAxisR.DataIdent = ""
        Me.lblCurrentAxisR.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisR.Location = New System.Drawing.Point(13, 119)
        Me.lblCurrentAxisR.Name = "lblCurrentAxisR"
        Me.lblCurrentAxisR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisR.RefreshWindow = Nothing
        Me.lblCurrentAxisR.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisR.StopChangeEvent = True
        Me.lblCurrentAxisR.TabIndex = 29
        Me.lblCurrentAxisR.Text = "R軸 :"
        Me.lblCurrentAxisR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisR.TextIdent = "lblAxisR"
        Me.lblCurrentAxisR.TransparentBackground = True
        Me.lblCurrentAxisR.UnitNo = -1
        '
        'calCurrentAxisR
        '
        Me.calCurrentAxisR.CalculateStr = ""
        Me.calCurrentAxisR.DataIdent = "currentPosR"
        Me.calCurrentAxisR.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.calCurrentAxisR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisR.Location = New System.Drawing.Point(155, 114)
        Me.calCurrentAxisR.MaxLength = 256
        Me.calCurrentAxisR.Name = "calCurrentAxisR"
        Me.calCurrentAxisR.RefreshWindow = Nothing
        Me.calCurrentAxisR.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisR.StopChangeEvent = True
        Me.calCurrentAxisR.TabIndex = 28
        Me.calCurrentAxisR.TextIdent = ""
        Me.calCurrentAxisR.TransparentBackground = False
        Me.calCurrentAxisR.UnitNo = -1
        '
        'lblCurrentAxisW
        '
        Me.lblCurrentAxisW.DataIdent = ""
        Me.lblCurrentAxisW.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisW.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisW.Location = New System.Drawing.Point(13, 90)
        Me.lblCurrentAxisW.Name = "lblCurrentAxisW"
        Me.lblCurrentAxisW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisW.RefreshWindow = Nothing
        Me.lblCurrentAxisW.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisW.StopChangeEvent = True
        Me.lblCurrentAxisW.TabIndex = 27
        Me.lblCurrentAxisW.Text = "W軸 :"
        Me.lblCurrentAxisW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisW.TextIdent = "lblAxisW"
        Me.lblCurrentAxisW.TransparentBackground = True
        Me.lblCurrentAxisW.UnitNo = -1
        '
        'lblCurrentAxisV
        '
        Me.lblCurrentAxisV.DataIdent = ""
        Me.lblCurrentAxisV.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisV.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisV.Location = New System.Drawing.Point(13, 60)
        Me.lblCurrentAxisV.Name = "lblCurrentAxisV"
        Me.lblCurrentAxisV.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisV.RefreshWindow = Nothing
        Me.lblCurrentAxisV.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisV.StopChangeEvent = True
        Me.lblCurrentAxisV.TabIndex = 26
        Me.lblCurrentAxisV.Text = "V軸 :"
        Me.lblCurrentAxisV.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisV.TextIdent = "lblAxisV"
        Me.lblCurrentAxisV.TransparentBackground = True
        Me.lblCurrentAxisV.UnitNo = -1
        '
        'lblCurrentAxisU
        '
        Me.lblCurrentAxisU.DataIdent = ""
        Me.lblCurrentAxisU.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblCurrentAxisU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisU.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisU.Name = "lblCurrentAxisU"
        Me.lblCurrentAxisU.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisU.RefreshWindow = Nothing
        Me.lblCurrentAxisU.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisU.StopChangeEvent = True
        Me.lblCurrentAxisU.TabIndex = 25
        Me.lblCurrentAxisU.Text = "U軸 :"
        Me.lblCurrentAxisU.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisU.TextIdent = "lblAxisU"
        Me.lblCurrentAxisU.TransparentBackground = True
        Me.lblCurrentAxisU.UnitNo = -1
        '
        'calCurrentAxisW1
        '
        Me.calCurrentAxisW1.CalculateStr = ""
        Me.calCurrentAxisW1.DataIdent = "currentPosW"
        Me.calCurrentAxisW1.DataType = FZ_CustomControl.DATATYPE.REAL
        Me.calCurrentAxisW1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisW1.Location = New System.Drawing.Point(155, 85)
        Me.calCurrentAxisW1.MaxLength = 256
        Me.calCurrentAxisW1.Name = "calCurrentAxisW1"
        Me.calCurrentAxisW1.RefreshWindow = Nothing
        Me.calCurrentAxisW1.Size = New System.Drawing.Size(174, 20)
    End Sub
End Class
