Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'rdoParaCorrectOFF
        '
        Me.rdoParaCorrectOFF.RefreshWindow = Nothing
        Me.rdoParaCorrectOFF.Size = New System.Drawing.Size(52, 20)
        Me.rdoParaCorrectOFF.TabIndex = 0
        Me.rdoParaCorrectOFF.Text = "OFF"
        Me.rdoParaCorrectOFF.TextIdent = "rdoParaCorrectOFF"
        Me.rdoParaCorrectOFF.TransparentBackground = True
        Me.rdoParaCorrectOFF.UnitNo = -1
        Me.rdoParaCorrectOFF.Value = 0
        '
        'grpCalibTarget
        '
        Me.grpCalibTarget.Controls.Add(Me.unitCmbUnitNo)
        Me.grpCalibTarget.Controls.Add(Me.lmtJudgeCondition)
        Me.grpCalibTarget.Controls.Add(Me.listPosXY)
        Me.grpCalibTarget.Controls.Add(Me.calcJudge)
        Me.grpCalibTarget.Controls.Add(Me.calPosX)
        Me.grpCalibTarget.Controls.Add(Me.lblJudge)
        Me.grpCalibTarget.Controls.Add(Me.lblJudgeCondition)
        Me.grpCalibTarget.Controls.Add(Me.calPosY)
        Me.grpCalibTarget.Controls.Add(Me.lbPosY)
        Me.grpCalibTarget.Controls.Add(Me.lblUnit)
        Me.grpCalibTarget.Controls.Add(Me.lbPosX)
        Me.grpCalibTarget.Controls.Add(Me.lbNo)
        Me.grpCalibTarget.Controls.Add(Me.lbPosNo)
        Me.grpCalibTarget.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCalibTarget.FrameWidth = 2
        Me.grpCalibTarget.Location = New System.Drawing.Point(13, 15)
        Me.grpCalibTarget.Name = "grpCalibTarget"
        Me.grpCalibTarget.Size = New System.Drawing.Size(979, 255)
        Me.grpCalibTarget.TabIndex = 2
        Me.grpCalibTarget.TextIdent = "grpCalibTarget"
        Me.grpCalibTarget.TitleColor = System.Drawing.Color.Black
        Me.grpCalibTarget.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCalibTarget.TitleText = "キャリブレーション実施対象設定"
        Me.grpCalibTarget.TransparentBackground = False
        '
        'unitCmbUnitNo
        '
        Me.unitCmbUnitNo.DataIdent = "imageUnitNo0"
        Me.unitCmbUnitNo.DataType = FZ_CustomControl.DATATYPE.INT
        Me.unitCmbUnitNo.FilterCategories = New Integer() {1}
        Me.unitCmbUnitNo.FilterCategory = 0
        Me.unitCmbUnitNo.FilterItemName = ""
        Me.unitCmbUnitNo.ItemNo = -1
        Me.unitCmbUnitNo.Location = New System.Drawing.Point(55, 223)
        Me.unitCmbUnitNo.MaxUnitNo = UNITNO_MAX
        Me.unitCmbUnitNo.MinUnitNo = 0
        Me.unitCmbUnitNo.Name = "unitCmbUnitNo"
        Me.unitCmbUnitNo.NothingString = ""
        Me.unitCmbUnitNo.RefreshEnabled = True
        Me.unitCmbUnitNo.RefreshWindow = Nothing
        Me.unitCmbUnitNo.SceneNo = -1
        Me.unitCmbUnitNo.Size = New System.Drawing.Size(212, 22)
        Me.unitCmbUnitNo.StopChangeEvent = True
        Me.unitCmbUnitNo.SupportNothing = True
        Me.unitCmbUnitNo.TabIndex = 99
        Me.unitCmbUnitNo.TextIdent = ""
        Me.unitCmbUnitNo.TransparentBackground = True
        Me.unitCmbUnitNo.UnitNo = -1
        '
        'lmtJudgeCondition
        '
        Me.lmtJudgeCondition.ArrayMode = FZ_CustomControl.ARRAYSTYLE.NON
        Me.lmtJudgeCondition.DataIdent = ""
        Me.lmtJudgeCondition.DataIdentLow = "lowerJudgeSampling0"
        Me.lmtJudgeCondition.DataIdentUpp = "upperJudgeSampling0"
        Me.lmtJudgeCondition.DataType = FZ_CustomControl.DATATYPE.INT
        Me.lmtJudgeCondition.DecimalDigits = 4
        Me.lmtJudgeCondition.Location = New System.Drawing.Point(667, 223)
        Me.lmtJudgeCondition.LowValue = 1.0R
        Me.lmtJudgeCondition.MaxValue = 999999999.9999R
        Me.lmtJudgeCondition.MinValue = -999999999.9999R
        Me.lmtJudgeCondition.Name = "lmtJudgeCondition"
        Me.lmtJudgeCondition.RefreshWindow = Nothing
        Me.lmtJudgeCondition.Size = New System.Drawing.Size(293, 20)
        Me.lmtJudgeCondition.StopChangeEvent = True
        Me.lmtJudgeCondition.TabIndex = 98
        Me.lmtJudgeCondition.Text = "LimitBox1"
        Me.lmtJudgeCondition.TextIdent = ""
        Me.lmtJudgeCondition.TransparentBackground = True
        Me.lmtJudgeCondition.UnitNo = -1
        Me.lmtJudgeCondition.UppValue = 1.0R
        Me.lmtJudgeCondition.ZeroPaddingIgnored = False
        '
        'listPosXY
        '
        Me.listPosXY.CheckBoxes = True
        Me.listPosXY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.listPosXY.FullRowSelect = True
        Me.listPosXY.Location = New System.Drawing.Point(13, 25)
        Me.listPosXY.Name = "listPosXY"
        Me.listPosXY.Size = New System.Drawing.Size(947, 165)
        Me.listPosXY.TabIndex = 96
        Me.listPosXY.UseCompatibleStateImageBehavior = False
        Me.listPosXY.View = System.Windows.Forms.View.Details
        '
        'calcJudge
        '
        Me.calcJudge.CalculateStr = "TJG"
        Me.calcJudge.DataIdent = "expJudgeSampling0"
        Me.calcJudge.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calcJudge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calcJudge.Location = New System.Drawing.Point(537, 223)
        Me.calcJudge.MaxLength = 256
        Me.calcJudge.Name = "calcJudge"
        Me.calcJudge.RefreshWindow = Nothing
        Me.calcJudge.Size = New System.Drawing.Size(120, 20)
        Me.calcJudge.StopChangeEvent = True
        Me.calcJudge.TabIndex = 97
        Me.calcJudge.TextIdent = ""
        Me.calcJudge.TransparentBackground = True
        Me.calcJudge.UnitNo = -1
        '
        'calPosX
        '
        Me.calPosX.CalculateStr = ""
        Me.calPosX.DataIdent = "expCameraX0"
        Me.calPosX.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calPosX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calPosX.Location = New System.Drawing.Point(277, 223)
        Me.calPosX.MaxLength = 256
        Me.calPosX.Name = "calPosX"
        Me.calPosX.RefreshWindow = Nothing
        Me.calPosX.Size = New System.Drawing.Size(120, 20)
        Me.calPosX.StopChangeEvent = True
        Me.calPosX.TabIndex = 95
        Me.calPosX.TextIdent = ""
        Me.calPosX.TransparentBackground = True
        Me.calPosX.UnitNo = -1
        '
        'lblJudge
        '
        Me.lblJudge.DataIdent = ""
        Me.lblJudge.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblJudge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblJudge.Location = New System.Drawing.Point(537, 200)
        Me.lblJudge.Name = "lblJudge"
        Me.lblJudge.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblJudge.RefreshWindow = Nothing
        Me.lblJudge.Size = New System.Drawing.Size(124, 15)
        Me.lblJudge.StopChangeEvent = True
        Me.lblJudge.TabIndex = 56
        Me.lblJudge.Text = "判定式 :"
        Me.lblJudge.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblJudge.TextIdent = ""
        Me.lblJudge.TransparentBackground = True
        Me.lblJudge.UnitNo = -1
        '
        'lblJudgeCondition
        '
        Me.lblJudgeCondition.DataIdent = ""
        Me.lblJudgeCondition.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblJudgeCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblJudgeCondition.Location = New System.Drawing.Point(667, 200)
        Me.lblJudgeCondition.Name = "lblJudgeCondition"
        Me.lblJudgeCondition.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblJudgeCondition.RefreshWindow = Nothing
        Me.lblJudgeCondition.Size = New System.Drawing.Size(280, 15)
        Me.lblJudgeCondition.StopChangeEvent = True
        Me.lblJudgeCondition.TabIndex = 56
        Me.lblJudgeCondition.Text = "判定条件 :"
        Me.lblJudgeCondition.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblJudgeCondition.TextIdent = "lblJudgeCondition"
        Me.lblJudgeCondition.TransparentBackground = True
        Me.lblJudgeCondition.UnitNo = -1
        '
        'calPosY
        '
        Me.calPosY.CalculateStr = ""
        Me.calPosY.DataIdent = "expCameraY0"
        Me.calPosY.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calPosY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calPosY.Location = New System.Drawing.Point(407, 223)
        Me.calPosY.MaxLength = 256
        Me.calPosY.Name = "calPosY"
        Me.calPosY.RefreshWindow = Nothing
        Me.calPosY.Size = New System.Drawing.Size(120, 20)
        Me.calPosY.StopChangeEvent = True
        Me.calPosY.TabIndex = 94
        Me.calPosY.TextIdent = ""
        Me.calPosY.TransparentBackground = True
        Me.calPosY.UnitNo = -1
        '
        'lbPosY
        '
        Me.lbPosY.DataIdent = ""
        Me.lbPosY.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lbPosY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbPosY.Location = New System.Drawing.Point(407, 200)
        Me.lbPosY.Name = "lbPosY"
        Me.lbPosY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbPosY.RefreshWindow = Nothing
        Me.lbPosY.Size = New System.Drawing.Size(116, 15)
        Me.lbPosY.StopChangeEvent = True
        Me.lbPosY.TabIndex = 93
        Me.lbPosY.Text = "位置Y :"
        Me.lbPosY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbPosY.TextIdent = ""
        Me.lbPosY.TransparentBackground = True
        Me.lbPosY.UnitNo = -1
        '
        'lblUnit
        '
        Me.lblUnit.DataIdent = ""
        Me.lblUnit.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUnit.Location = New System.Drawing.Point(55, 200)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnit.RefreshWindow = Nothing
        Me.lblUnit.Size = New System.Drawing.Size(216, 15)
        Me.lblUnit.StopChangeEvent = True
        Me.lblUnit.TabIndex = 62
        Me.lblUnit.Text = "入力画像ユニット :"
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnit.TextIdent = ""
        Me.lblUnit.TransparentBackground = True
        Me.lblUnit.UnitNo = -1
        '
        'lbPosX
        '
        Me.lbPosX.DataIdent = ""
        Me.lbPosX.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lbPosX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbPosX.Location = New System.Drawing.Point(277, 200)
        Me.lbPosX.Name = "lbPosX"
        Me.lbPosX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbPosX.RefreshWindow = Nothing
        Me.lbPosX.Size = New System.Drawing.Size(116, 15)
        Me.lbPosX.StopChangeEvent = True
        Me.lbPosX.TabIndex = 62
        Me.lbPosX.Text = "位置X :"
        Me.lbPosX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbPosX.TextIdent = ""
        Me.lbPosX.TransparentBackground = True
        Me.lbPosX.UnitNo = -1
        '
        'lbNo
        '
        Me.lbNo.DataIdent = ""
        Me.lbNo.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lbNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbNo.Location = New System.Drawing.Point(13, 200)
        Me.lbNo.Name = "lbNo"
        Me.lbNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbNo.RefreshWindow = Nothing
        Me.lbNo.Size = New System.Drawing.Size(36, 15)
        Me.lbNo.StopChangeEvent = True
        Me.lbNo.TabIndex = 61
        Me.lbNo.Text = "No."
        Me.lbNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbNo.TextIdent = "lblTitleNo"
        Me.lbNo.TransparentBackground = True
        Me.lbNo.UnitNo = -1
        '
        'lbPosNo
        '
        Me.lbPosNo.DataIdent = ""
        Me.lbPosNo.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lbPosNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbPosNo.Location = New System.Drawing.Point(13, 227)
        Me.lbPosNo.Name = "lbPosNo"
        Me.lbPosNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbPosNo.RefreshWindow = Nothing
        Me.lbPosNo.Size = New System.Drawing.Size(32, 15)
        Me.lbPosNo.StopChangeEvent = True
        Me.lbPosNo.TabIndex = 60
        Me.lbPosNo.Text = "0."
        Me.lbPosNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbPosNo.TextIdent = ""
        Me.lbPosNo.TransparentBackground = True
        Me.lbPosNo.UnitNo = -1
        '
        'grpCorrectFlag
        '
        Me.grpCorrectFlag.Controls.Add(Me.chkDistortion)
        Me.grpCorrectFlag.Controls.Add(Me.chkTrapezoidal)
        Me.grpCorrectFlag.Controls.Add(Me.lblCorrectTarget)
        Me.grpCorrectFlag.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCorrectFlag.FrameWidth = 2
        Me.grpCorrectFlag.Location = New System.Drawing.Point(13, 370)
        Me.grpCorrectFlag.Name = "grpCorrectFlag"
        Me.grpCorrectFlag.Size = New System.Drawing.Size(471, 55)
        Me.grpCorrectFlag.TabIndex = 3
        Me.grpCorrectFlag.TextIdent = "grpCorrectFlag"
        Me.grpCorrectFlag.TitleColor = System.Drawing.Color.Black
        Me.grpCorrectFlag.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCorrectFlag.TitleText = "歪み補正設定"
        Me.grpCorrectFlag.TransparentBackground = False
        '
        'chkDistortion
        '
        Me.chkDistortion.DataIdent = "distortionCorrectFlag"
        Me.chkDistortion.DataType = FZ_CustomControl.DATATYPE.INT
        Me.chkDistortion.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkDistortion.Location = New System.Drawing.Point(302, 21)
        Me.chkDistortion.Name = "chkDistortion"
        Me.chkDistortion.RefreshWindow = Nothing
        Me.chkDistortion.Size = New System.Drawing.Size(163, 25)
        Me.chkDistortion.TabIndex = 85
        Me.chkDistortion.Text = "レンズ歪み"
        Me.chkDistortion.TextIdent = "chkDistortion"
        Me.chkDistortion.UnitNo = -1
        Me.chkDistortion.ValueOff = 0
        Me.chkDistortion.ValueOn = 1
        '
        'chkTrapezoidal
        '
        Me.chkTrapezoidal.DataIdent = "trapezoidalCorrectFlag"
        Me.chkTrapezoidal.DataType = FZ_CustomControl.DATATYPE.INT
        Me.chkTrapezoidal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkTrapezoidal.Location = New System.Drawing.Point(136, 21)
        Me.chkTrapezoidal.Name = "chkTrapezoidal"
        Me.chkTrapezoidal.RefreshWindow = Nothing
        Me.chkTrapezoidal.Size = New System.Drawing.Size(163, 25)
        Me.chkTrapezoidal.TabIndex = 86
        Me.chkTrapezoidal.Text = "台形歪み"
        Me.chkTrapezoidal.TextIdent = "chkTrapezoidal"
        Me.chkTrapezoidal.UnitNo = -1
        Me.chkTrapezoidal.ValueOff = 0
        Me.chkTrapezoidal.ValueOn = 1
        '
        'lblCorrectTarget
        '
        Me.lblCorrectTarget.DataIdent = ""
        Me.lblCorrectTarget.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblCorrectTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCorrectTarget.Location = New System.Drawing.Point(13, 27)
        Me.lblCorrectTarget.Name = "lblCorrectTarget"
        Me.lblCorrectTarget.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCorrectTarget.RefreshWindow = Nothing
        Me.lblCorrectTarget.Size = New System.Drawing.Size(119, 19)
        Me.lblCorrectTarget.StopChangeEvent = True
        Me.lblCorrectTarget.TabIndex = 80
        Me.lblCorrectTarget.Text = "補正対象 : "
        Me.lblCorrectTarget.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCorrectTarget.TextIdent = "lblCorrectTarget"
        Me.lblCorrectTarget.TransparentBackground = True
        Me.lblCorrectTarget.UnitNo = -1
        '
        'grpBacklashCorrect
        '
        Me.grpBacklashCorrect.Controls.Add(Me.rdoBacklashON)
        Me.grpBacklashCorrect.Controls.Add(Me.rdoBacklashOFF)
        Me.grpBacklashCorrect.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpBacklashCorrect.FrameWidth = 2
        Me.grpBacklashCorrect.Location = New System.Drawing.Point(13, 530)
        Me.grpBacklashCorrect.Name = "grpBacklashCorrect"
        Me.grpBacklashCorrect.Size = New System.Drawing.Size(471, 55)
        Me.grpBacklashCorrect.TabIndex = 4
        Me.grpBacklashCorrect.TextIdent = "grpBacklashCorrect"
        Me.grpBacklashCorrect.TitleColor = System.Drawing.Color.Black
        Me.grpBacklashCorrect.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpBacklashCorrect.TitleText = "バックラッシュ補正設定"
        Me.grpBacklashCorrect.TransparentBackground = False
        '
        'rdoBacklashON
        '
        Me.rdoBacklashON.DataIdent = "backlash"
        Me.rdoBacklashON.DataType = FZ_CustomControl.DATATYPE.INT
        Me.rdoBacklashON.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoBacklashON.Location = New System.Drawing.Point(225, 25)
        Me.rdoBacklashON.Name = "rdoBacklashON"
        Me.rdoBacklashON.RefreshWindow = Nothing
        Me.rdoBacklashON.Size = New System.Drawing.Size(180, 20)
        Me.rdoBacklashON.TabIndex = 1
        Me.rdoBacklashON.Text = "ON"
        Me.rdoBacklashON.TextIdent = "rdoBacklashON"
        Me.rdoBacklashON.TransparentBackground = True
        Me.rdoBacklashON.UnitNo = -1
        Me.rdoBacklashON.Value = 1
        '
        'rdoBacklashOFF
        '
        Me.rdoBacklashOFF.DataIdent = "backlash"
        Me.rdoBacklashOFF.DataType = FZ_CustomControl.DATATYPE.INT
        Me.rdoBacklashOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoBacklashOFF.Location = New System.Drawing.Point(13, 25)
        Me.rdoBacklashOFF.Name = "rdoBacklashOFF"
        Me.rdoBacklashOFF.RefreshWindow = Nothing
        Me.rdoBacklashOFF.Size = New System.Drawing.Size(180, 20)
        Me.rdoBacklashOFF.TabIndex = 0
        Me.rdoBacklashOFF.Text = "OFF"
        Me.rdoBacklashOFF.TextIdent = "rdoBacklashOFF"
        Me.rdoBacklashOFF.TransparentBackground = True
        Me.rdoBacklashOFF.UnitNo = -1
        Me.rdoBacklashOFF.Value = 0
        '
        'grpAxisCalcType
        '
        Me.grpAxisCalcType.Controls.Add(Me.rdoRelPos)
        Me.grpAxisCalcType.Controls.Add(Me.rdoAbsPos)
        Me.grpAxisCalcType.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAxisCalcType.FrameWidth = 2
        Me.grpAxisCalcType.Location = New System.Drawing.Point(13, 290)
        Me.grpAxisCalcType.Name = "grpAxisCalcType"
        Me.grpAxisCalcType.Size = New System.Drawing.Size(471, 55)
        Me.grpAxisCalcType.TabIndex = 5
        Me.grpAxisCalcType.TextIdent = "grpAxisCalcType"
        Me.grpAxisCalcType.TitleColor = System.Drawing.Color.Black
        Me.grpAxisCalcType.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpAxisCalcType.TitleText = "移動量出力方法"
        Me.grpAxisCalcType.TransparentBackground = False
        '
        'rdoRelPos
        '
        Me.rdoRelPos.DataIdent = "axisCalcType"
        Me.rdoRelPos.DataType = FZ_CustomControl.DATATYPE.INT
        Me.rdoRelPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoRelPos.Location = New System.Drawing.Point(225, 25)
        Me.rdoRelPos.Name = "rdoRelPos"
        Me.rdoRelPos.RefreshWindow = Nothing
        Me.rdoRelPos.Size = New System.Drawing.Size(180, 20)
        Me.rdoRelPos.TabIndex = 1
        Me.rdoRelPos.Text = "相対位置"
        Me.rdoRelPos.TextIdent = "rdoRelPos"
        Me.rdoRelPos.TransparentBackground = True
        Me.rdoRelPos.UnitNo = -1
        Me.rdoRelPos.Value = 1
        '
        'rdoAbsPos
        '
        Me.rdoAbsPos.DataIdent = "axisCalcType"
        Me.rdoAbsPos.DataType = FZ_CustomControl.DATATYPE.INT
        Me.rdoAbsPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoAbsPos.Location = New System.Drawing.Point(13, 25)
        Me.rdoAbsPos.Name = "rdoAbsPos"
        Me.rdoAbsPos.RefreshWindow = Nothing
        Me.rdoAbsPos.Size = New System.Drawing.Size(180, 20)
        Me.rdoAbsPos.TabIndex = 0
        Me.rdoAbsPos.Text = "絶対位置"
        Me.rdoAbsPos.TextIdent = "rdoAbsPos"
        Me.rdoAbsPos.TransparentBackground = True
        Me.rdoAbsPos.UnitNo = -1
        Me.rdoAbsPos.Value = 0
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpRobotMoveLimitSetting)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingXYZWPR)
        Me.tabMenu2.Controls.Add(Me.grpEndPos)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingXorY)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingXT)
        Me.tabMenu2.Controls.Add(Me.grpDetailSetting)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingXY)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingXYT)
        Me.tabMenu2.Controls.Add(Me.grpThisCalibSetting)
        Me.tabMenu2.Controls.Add(Me.grpFirstCalibSetting)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingUVW)
        Me.tabMenu2.Controls.Add(Me.grpCurrentSettingUVWR)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu2.TabIndex = 2
        Me.tabMenu2.Text = "サンプリング設定"
        '
        'grpRobotMoveLimitSetting
        '
        Me.grpRobotMoveLimitSetting.Controls.Add(Me.valSetCtrl_rotMoveLimitNegative)
        Me.grpRobotMoveLimitSetting.Controls.Add(Me.lblRotMoveLimitPositive)
        Me.grpRobotMoveLimitSetting.Controls.Add(Me.valSetCtrl_rotMoveLimitPositive)
        Me.grpRobotMoveLimitSetting.Controls.Add(Me.lblRotMoveLimitNegative)
        Me.grpRobotMoveLimitSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpRobotMoveLimitSetting.FrameWidth = 2
        Me.grpRobotMoveLimitSetting.Location = New System.Drawing.Point(748, 25)
        Me.grpRobotMoveLimitSetting.Name = "grpRobotMoveLimitSetting"
        Me.grpRobotMoveLimitSetting.Size = New System.Drawing.Size(457, 85)
        Me.grpRobotMoveLimitSetting.TabIndex = 0
        Me.grpRobotMoveLimitSetting.TextIdent = "grpRobotMoveLimitSetting"
        Me.grpRobotMoveLimitSetting.TitleColor = System.Drawing.Color.Black
        Me.grpRobotMoveLimitSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpRobotMoveLimitSetting.TitleText = "ロボット回転範囲設定"
        Me.grpRobotMoveLimitSetting.TransparentBackground = False
        Me.grpRobotMoveLimitSetting.Visible = False
        '
        'valSetCtrl_rotMoveLimitNegative
        '
        Me.valSetCtrl_rotMoveLimitNegative.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON
        Me.valSetCtrl_rotMoveLimitNegative.DataIdent = "rotMoveLimitNegative"
        Me.valSetCtrl_rotMoveLimitNegative.DataType = FZ_CustomControl.DATATYPE.INT
        Me.valSetCtrl_rotMoveLimitNegative.DecimalDigits = 4
        Me.valSetCtrl_rotMoveLimitNegative.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valSetCtrl_rotMoveLimitNegative.Interval = 100
        Me.valSetCtrl_rotMoveLimitNegative.Location = New System.Drawing.Point(247, 52)
        Me.valSetCtrl_rotMoveLimitNegative.MaxValue = 180.0R
        Me.valSetCtrl_rotMoveLimitNegative.MinValue = 0.0R
        Me.valSetCtrl_rotMoveLimitNegative.Name = "valSetCtrl_rotMoveLimitNegative"
        Me.valSetCtrl_rotMoveLimitNegative.PushChange = 1.0R
        Me.valSetCtrl_rotMoveLimitNegative.PushMargin = 500
        Me.valSetCtrl_rotMoveLimitNegative.RefreshWindow = Nothing
        Me.valSetCtrl_rotMoveLimitNegative.Size = New System.Drawing.Size(170, 25)
        Me.valSetCtrl_rotMoveLimitNegative.StopChangeEvent = True
        Me.valSetCtrl_rotMoveLimitNegative.TabIndex = 59
        Me.valSetCtrl_rotMoveLimitNegative.Text = "ValueSetControl1"
        Me.valSetCtrl_rotMoveLimitNegative.TextIdent = ""
        Me.valSetCtrl_rotMoveLimitNegative.TransparentBackground = True
        Me.valSetCtrl_rotMoveLimitNegative.UnitNo = -1
        Me.valSetCtrl_rotMoveLimitNegative.Value = 10.0R
        '
        'lblRotMoveLimitPositive
        '
        Me.lblRotMoveLimitPositive.DataIdent = ""
        Me.lblRotMoveLimitPositive.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblRotMoveLimitPositive.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotMoveLimitPositive.Location = New System.Drawing.Point(13, 26)
        Me.lblRotMoveLimitPositive.Name = "lblRotMoveLimitPositive"
        Me.lblRotMoveLimitPositive.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotMoveLimitPositive.RefreshWindow = Nothing
        Me.lblRotMoveLimitPositive.Size = New System.Drawing.Size(220, 14)
        Me.lblRotMoveLimitPositive.StopChangeEvent = True
        Me.lblRotMoveLimitPositive.TabIndex = 54
        Me.lblRotMoveLimitPositive.Text = "正方向回転角度 :"
        Me.lblRotMoveLimitPositive.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotMoveLimitPositive.TextIdent = "lblRotMoveLimitPositive"
        Me.lblRotMoveLimitPositive.TransparentBackground = True
        Me.lblRotMoveLimitPositive.UnitNo = -1
        '
        'valSetCtrl_rotMoveLimitPositive
        '
        Me.valSetCtrl_rotMoveLimitPositive.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NON
        Me.valSetCtrl_rotMoveLimitPositive.DataIdent = "rotMoveLimitPositive"
        Me.valSetCtrl_rotMoveLimitPositive.DataType = FZ_CustomControl.DATATYPE.INT
        Me.valSetCtrl_rotMoveLimitPositive.DecimalDigits = 4
        Me.valSetCtrl_rotMoveLimitPositive.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valSetCtrl_rotMoveLimitPositive.Interval = 100
        Me.valSetCtrl_rotMoveLimitPositive.Location = New System.Drawing.Point(247, 26)
        Me.valSetCtrl_rotMoveLimitPositive.MaxValue = 180.0R
        Me.valSetCtrl_rotMoveLimitPositive.MinValue = 0.0R
        Me.valSetCtrl_rotMoveLimitPositive.Name = "valSetCtrl_rotMoveLimitPositive"
        Me.valSetCtrl_rotMoveLimitPositive.PushChange = 1.0R
        Me.valSetCtrl_rotMoveLimitPositive.PushMargin = 500
        Me.valSetCtrl_rotMoveLimitPositive.RefreshWindow = Nothing
        Me.valSetCtrl_rotMoveLimitPositive.Size = New System.Drawing.Size(170, 25)
        Me.valSetCtrl_rotMoveLimitPositive.StopChangeEvent = True
        Me.valSetCtrl_rotMoveLimitPositive.TabIndex = 57
        Me.valSetCtrl_rotMoveLimitPositive.Text = "ValueSetControl1"
        Me.valSetCtrl_rotMoveLimitPositive.TextIdent = ""
        Me.valSetCtrl_rotMoveLimitPositive.TransparentBackground = True
        Me.valSetCtrl_rotMoveLimitPositive.UnitNo = -1
        Me.valSetCtrl_rotMoveLimitPositive.Value = 10.0R
        '
        'lblRotMoveLimitNegative
        '
        Me.lblRotMoveLimitNegative.DataIdent = ""
        Me.lblRotMoveLimitNegative.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblRotMoveLimitNegative.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotMoveLimitNegative.Location = New System.Drawing.Point(13, 53)
        Me.lblRotMoveLimitNegative.Name = "lblRotMoveLimitNegative"
        Me.lblRotMoveLimitNegative.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotMoveLimitNegative.RefreshWindow = Nothing
        Me.lblRotMoveLimitNegative.Size = New System.Drawing.Size(220, 15)
        Me.lblRotMoveLimitNegative.StopChangeEvent = True
        Me.lblRotMoveLimitNegative.TabIndex = 55
        Me.lblRotMoveLimitNegative.Text = "負方向回転角度 :"
        Me.lblRotMoveLimitNegative.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotMoveLimitNegative.TextIdent = "lblRotMoveLimitNegative"
        Me.lblRotMoveLimitNegative.TransparentBackground = True
        Me.lblRotMoveLimitNegative.UnitNo = -1
        '
        'grpCurrentSettingXYZWPR
        '
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.lblCurrentAxisRoll)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.lblCurrentAxisPitch)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.calCurrentAxisRoll)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.calCurrentAxisPitch)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.lblCurrentAxisYaw)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.lblCurrentAxisY3)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.lblCurrentAxisX3)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.calCurrentAxisYaw)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.calCurrentAxisY3)
        Me.grpCurrentSettingXYZWPR.Controls.Add(Me.calCurrentAxisX3)
        Me.grpCurrentSettingXYZWPR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCurrentSettingXYZWPR.FrameWidth = 2
        Me.grpCurrentSettingXYZWPR.Location = New System.Drawing.Point(735, 379)
        Me.grpCurrentSettingXYZWPR.Name = "grpCurrentSettingXYZWPR"
        Me.grpCurrentSettingXYZWPR.Size = New System.Drawing.Size(355, 176)
        Me.grpCurrentSettingXYZWPR.TabIndex = 1
        Me.grpCurrentSettingXYZWPR.TextIdent = "grpCurrentSetting"
        Me.grpCurrentSettingXYZWPR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCurrentSettingXYZWPR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCurrentSettingXYZWPR.TitleText = "現在の軸位置"
        Me.grpCurrentSettingXYZWPR.TransparentBackground = False
        Me.grpCurrentSettingXYZWPR.Visible = False
        '
        'lblCurrentAxisRoll
        '
        Me.lblCurrentAxisRoll.DataIdent = ""
        Me.lblCurrentAxisRoll.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblCurrentAxisRoll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisRoll.Location = New System.Drawing.Point(13, 150)
        Me.lblCurrentAxisRoll.Name = "lblCurrentAxisRoll"
        Me.lblCurrentAxisRoll.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisRoll.RefreshWindow = Nothing
        Me.lblCurrentAxisRoll.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisRoll.StopChangeEvent = True
        Me.lblCurrentAxisRoll.TabIndex = 31
        Me.lblCurrentAxisRoll.Text = "Roll軸 :"
        Me.lblCurrentAxisRoll.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisRoll.TextIdent = "lblAxisRoll"
        Me.lblCurrentAxisRoll.TransparentBackground = True
        Me.lblCurrentAxisRoll.UnitNo = -1
        '
        'lblCurrentAxisPitch
        '
        Me.lblCurrentAxisPitch.DataIdent = ""
        Me.lblCurrentAxisPitch.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblCurrentAxisPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisPitch.Location = New System.Drawing.Point(13, 120)
        Me.lblCurrentAxisPitch.Name = "lblCurrentAxisPitch"
        Me.lblCurrentAxisPitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisPitch.RefreshWindow = Nothing
        Me.lblCurrentAxisPitch.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisPitch.StopChangeEvent = True
        Me.lblCurrentAxisPitch.TabIndex = 30
        Me.lblCurrentAxisPitch.Text = "Pitch軸 :"
        Me.lblCurrentAxisPitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisPitch.TextIdent = "lblAxisPitch"
        Me.lblCurrentAxisPitch.TransparentBackground = True
        Me.lblCurrentAxisPitch.UnitNo = -1
        '
        'calCurrentAxisRoll
        '
        Me.calCurrentAxisRoll.CalculateStr = ""
        Me.calCurrentAxisRoll.DataIdent = "currentPosRoll"
        Me.calCurrentAxisRoll.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calCurrentAxisRoll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisRoll.Location = New System.Drawing.Point(155, 145)
        Me.calCurrentAxisRoll.MaxLength = 256
        Me.calCurrentAxisRoll.Name = "calCurrentAxisRoll"
        Me.calCurrentAxisRoll.RefreshWindow = Nothing
        Me.calCurrentAxisRoll.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisRoll.StopChangeEvent = True
        Me.calCurrentAxisRoll.TabIndex = 29
        Me.calCurrentAxisRoll.TextIdent = ""
        Me.calCurrentAxisRoll.TransparentBackground = False
        Me.calCurrentAxisRoll.UnitNo = -1
        '
        'calCurrentAxisPitch
        '
        Me.calCurrentAxisPitch.CalculateStr = ""
        Me.calCurrentAxisPitch.DataIdent = "currentPosPitch"
        Me.calCurrentAxisPitch.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calCurrentAxisPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisPitch.Location = New System.Drawing.Point(155, 115)
        Me.calCurrentAxisPitch.MaxLength = 256
        Me.calCurrentAxisPitch.Name = "calCurrentAxisPitch"
        Me.calCurrentAxisPitch.RefreshWindow = Nothing
        Me.calCurrentAxisPitch.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisPitch.StopChangeEvent = True
        Me.calCurrentAxisPitch.TabIndex = 28
        Me.calCurrentAxisPitch.TextIdent = ""
        Me.calCurrentAxisPitch.TransparentBackground = False
        Me.calCurrentAxisPitch.UnitNo = -1
        '
        'lblCurrentAxisYaw
        '
        Me.lblCurrentAxisYaw.DataIdent = ""
        Me.lblCurrentAxisYaw.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblCurrentAxisYaw.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisYaw.Location = New System.Drawing.Point(13, 90)
        Me.lblCurrentAxisYaw.Name = "lblCurrentAxisYaw"
        Me.lblCurrentAxisYaw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisYaw.RefreshWindow = Nothing
        Me.lblCurrentAxisYaw.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisYaw.StopChangeEvent = True
        Me.lblCurrentAxisYaw.TabIndex = 27
        Me.lblCurrentAxisYaw.Text = "Yaw軸 :"
        Me.lblCurrentAxisYaw.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisYaw.TextIdent = "lblAxisYaw"
        Me.lblCurrentAxisYaw.TransparentBackground = True
        Me.lblCurrentAxisYaw.UnitNo = -1
        '
        'lblCurrentAxisY3
        '
        Me.lblCurrentAxisY3.DataIdent = ""
        Me.lblCurrentAxisY3.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblCurrentAxisY3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisY3.Location = New System.Drawing.Point(13, 60)
        Me.lblCurrentAxisY3.Name = "lblCurrentAxisY3"
        Me.lblCurrentAxisY3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisY3.RefreshWindow = Nothing
        Me.lblCurrentAxisY3.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisY3.StopChangeEvent = True
        Me.lblCurrentAxisY3.TabIndex = 26
        Me.lblCurrentAxisY3.Text = "Y軸 :"
        Me.lblCurrentAxisY3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisY3.TextIdent = "lblAxisY"
        Me.lblCurrentAxisY3.TransparentBackground = True
        Me.lblCurrentAxisY3.UnitNo = -1
        '
        'lblCurrentAxisX3
        '
        Me.lblCurrentAxisX3.DataIdent = ""
        Me.lblCurrentAxisX3.DataType = FZ_CustomControl.DATATYPE.ENUM
        Me.lblCurrentAxisX3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCurrentAxisX3.Location = New System.Drawing.Point(13, 30)
        Me.lblCurrentAxisX3.Name = "lblCurrentAxisX3"
        Me.lblCurrentAxisX3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCurrentAxisX3.RefreshWindow = Nothing
        Me.lblCurrentAxisX3.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrentAxisX3.StopChangeEvent = True
        Me.lblCurrentAxisX3.TabIndex = 25
        Me.lblCurrentAxisX3.Text = "X軸 :"
        Me.lblCurrentAxisX3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCurrentAxisX3.TextIdent = "lblAxisX"
        Me.lblCurrentAxisX3.TransparentBackground = True
        Me.lblCurrentAxisX3.UnitNo = -1
        '
        'calCurrentAxisYaw
        '
        Me.calCurrentAxisYaw.CalculateStr = ""
        Me.calCurrentAxisYaw.DataIdent = "currentPosYaw"
        Me.calCurrentAxisYaw.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calCurrentAxisYaw.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisYaw.Location = New System.Drawing.Point(155, 85)
        Me.calCurrentAxisYaw.MaxLength = 256
        Me.calCurrentAxisYaw.Name = "calCurrentAxisYaw"
        Me.calCurrentAxisYaw.RefreshWindow = Nothing
        Me.calCurrentAxisYaw.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisYaw.StopChangeEvent = True
        Me.calCurrentAxisYaw.TabIndex = 24
        Me.calCurrentAxisYaw.TextIdent = ""
        Me.calCurrentAxisYaw.TransparentBackground = False
        Me.calCurrentAxisYaw.UnitNo = -1
        '
        'calCurrentAxisY3
        '
        Me.calCurrentAxisY3.CalculateStr = ""
        Me.calCurrentAxisY3.DataIdent = "currentPosY"
        Me.calCurrentAxisY3.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calCurrentAxisY3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisY3.Location = New System.Drawing.Point(155, 55)
        Me.calCurrentAxisY3.MaxLength = 256
        Me.calCurrentAxisY3.Name = "calCurrentAxisY3"
        Me.calCurrentAxisY3.RefreshWindow = Nothing
        Me.calCurrentAxisY3.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisY3.StopChangeEvent = True
        Me.calCurrentAxisY3.TabIndex = 23
        Me.calCurrentAxisY3.TextIdent = ""
        Me.calCurrentAxisY3.TransparentBackground = False
        Me.calCurrentAxisY3.UnitNo = -1
        '
        'calCurrentAxisX3
        '
        Me.calCurrentAxisX3.CalculateStr = ""
        Me.calCurrentAxisX3.DataIdent = "currentPosX"
        Me.calCurrentAxisX3.DataType = FZ_CustomControl.DATATYPE.INT
        Me.calCurrentAxisX3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisX3.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisX3.MaxLength = 256
        Me.calCurrentAxisX3.Name = "calCurrentAxisX3"
    End Sub

End Class
