Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons()
        Me.tcNormal = New System.Windows.Forms.TabControl()
        Me.tabMenu1 = New System.Windows.Forms.TabPage()
        Me.grpDataXYZWPR = New FZ_CustomControl.GroupPanel()
        Me.lblXYZWPRRobotType = New FZ_CustomControl.LabelEx()
        Me.lblXYZWPRRotPolarVal = New FZ_CustomControl.LabelEx()
        Me.lblXYZWPRRobot = New FZ_CustomControl.LabelEx()
        Me.lblXYZWPRRot = New FZ_CustomControl.LabelEx()
        Me.grpParamXYZWPR = New FZ_CustomControl.GroupPanel()
        Me.lblXYZWPRPoseRotationType = New FZ_CustomControl.LabelEx()
        Me.lblXYZWPRPoseRotationTypeSetting = New FZ_CustomControl.LabelEx()
        Me.lblXYZWPRCameraMountSetting = New FZ_CustomControl.LabelEx()
        Me.lblXYZWPRCameraMount = New FZ_CustomControl.LabelEx()
        Me.grpDataXYZR = New FZ_CustomControl.GroupPanel()
        Me.grpPickPlaceParamXYZR = New FZ_CustomControl.GroupPanel()
        Me.lblXYZRPPRobotApplicationSetting = New FZ_CustomControl.LabelEx()
        Me.lblXYZRPPRobotApplication = New FZ_CustomControl.LabelEx()
        Me.lblXYZRPPCameraMountSetting = New FZ_CustomControl.LabelEx()
        Me.lblXYZRPPCameraMount = New FZ_CustomControl.LabelEx()
        Me.lblRobotType2 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal6 = New FZ_CustomControl.LabelEx()
        Me.lblRobotXYZR = New FZ_CustomControl.LabelEx()
        Me.lblRotXYZR = New FZ_CustomControl.LabelEx()
        Me.grpGripCorrectParamXYZR = New FZ_CustomControl.GroupPanel()
        Me.lblCamMoveXYZR = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxisXYZR = New FZ_CustomControl.LabelEx()
        Me.lblXYZRGripRobotApplicationSetting = New FZ_CustomControl.LabelEx()
        Me.lblXYZRGripRobotApplication = New FZ_CustomControl.LabelEx()
        Me.lblRobotCtrlSetting = New FZ_CustomControl.LabelEx()
        Me.lblRobotCtrl = New FZ_CustomControl.LabelEx()
        Me.grpDataXorY = New FZ_CustomControl.GroupPanel()
        Me.lblXorYCoordinate = New FZ_CustomControl.LabelEx()
        Me.lblXorYCoordinateValue = New FZ_CustomControl.LabelEx()
        Me.lblMoveXorY = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxisXorY = New FZ_CustomControl.LabelEx()
        Me.lblStageTypeXorY = New FZ_CustomControl.LabelEx()
        Me.lblXorYStage = New FZ_CustomControl.LabelEx()
        Me.grpDataXT = New FZ_CustomControl.GroupPanel()
        Me.lblXthCoordinate = New FZ_CustomControl.LabelEx()
        Me.lblXthCoordinateValue = New FZ_CustomControl.LabelEx()
        Me.lblMoveXT = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxis8 = New FZ_CustomControl.LabelEx()
        Me.lblCamMoveXT = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxisXT = New FZ_CustomControl.LabelEx()
        Me.lblThetaTypeXT = New FZ_CustomControl.LabelEx()
        Me.lblThetaKindXT = New FZ_CustomControl.LabelEx()
        Me.lblStageType8 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal8 = New FZ_CustomControl.LabelEx()
        Me.lblStageXT = New FZ_CustomControl.LabelEx()
        Me.lblRotXT = New FZ_CustomControl.LabelEx()
        Me.grpDataXL = New FZ_CustomControl.GroupPanel()
        Me.lblXLCoordinate = New FZ_CustomControl.LabelEx()
        Me.lblXLCoordinateValue = New FZ_CustomControl.LabelEx()
        Me.lblMoveXL = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxis7 = New FZ_CustomControl.LabelEx()
        Me.lblCamMoveXL = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxisXL = New FZ_CustomControl.LabelEx()
        Me.lblThetaTypeXL = New FZ_CustomControl.LabelEx()
        Me.lblThetaKindXL = New FZ_CustomControl.LabelEx()
        Me.grpParam7 = New FZ_CustomControl.GroupPanel()
        Me.lblCenterPosDist7 = New FZ_CustomControl.LabelEx()
        Me.lblDist7 = New FZ_CustomControl.LabelEx()
        Me.lblStageType7 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal7 = New FZ_CustomControl.LabelEx()
        Me.lblStageXL = New FZ_CustomControl.LabelEx()
        Me.lblRotXL = New FZ_CustomControl.LabelEx()
        Me.grpDataXYL = New FZ_CustomControl.GroupPanel()
        Me.lblCamMoveXYL = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxisXYL = New FZ_CustomControl.LabelEx()
        Me.lblThetaTypeXYL = New FZ_CustomControl.LabelEx()
        Me.lblThetaKindXYL = New FZ_CustomControl.LabelEx()
        Me.lblStageType3 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal3 = New FZ_CustomControl.LabelEx()
        Me.lblStageXYL = New FZ_CustomControl.LabelEx()
        Me.lblRotXYL = New FZ_CustomControl.LabelEx()
        Me.grpParam1 = New FZ_CustomControl.GroupPanel()
        Me.lblCenterPosDist = New FZ_CustomControl.LabelEx()
        Me.lblDist = New FZ_CustomControl.LabelEx()
        Me.grpDataXYT = New FZ_CustomControl.GroupPanel()
        Me.lblCamMoveXYT = New FZ_CustomControl.LabelEx()
        Me.lblMoveAxisXYT = New FZ_CustomControl.LabelEx()
        Me.lblThetaTypeXYT = New FZ_CustomControl.LabelEx()
        Me.lblThetaKindXYT = New FZ_CustomControl.LabelEx()
        Me.lblStageType2 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal2 = New FZ_CustomControl.LabelEx()
        Me.lblStageXYT = New FZ_CustomControl.LabelEx()
        Me.lblRotXYT = New FZ_CustomControl.LabelEx()
        Me.grpDataUVW = New FZ_CustomControl.GroupPanel()
        Me.lblSliderYesOrNoUvw = New FZ_CustomControl.LabelEx()
        Me.lblSliderTypeUvw = New FZ_CustomControl.LabelEx()
        Me.lblStageType4 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal4 = New FZ_CustomControl.LabelEx()
        Me.lblStageUVW = New FZ_CustomControl.LabelEx()
        Me.lblRotUVW = New FZ_CustomControl.LabelEx()
        Me.grpAxisKind1 = New FZ_CustomControl.GroupPanel()
        Me.lblAxisV1 = New FZ_CustomControl.LabelEx()
        Me.lblAxisW1 = New FZ_CustomControl.LabelEx()
        Me.lblAxisU1 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindW1 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindU1 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindV1 = New FZ_CustomControl.LabelEx()
        Me.grpAxisSetting1 = New FZ_CustomControl.GroupPanel()
        Me.lblTH3_1 = New FZ_CustomControl.LabelEx()
        Me.lblTH2_1 = New FZ_CustomControl.LabelEx()
        Me.lblR3_1 = New FZ_CustomControl.LabelEx()
        Me.lblR2_1 = New FZ_CustomControl.LabelEx()
        Me.lblTH1_1 = New FZ_CustomControl.LabelEx()
        Me.lblR1_1 = New FZ_CustomControl.LabelEx()
        Me.lblTH1Value1 = New FZ_CustomControl.LabelEx()
        Me.lblTH2Value1 = New FZ_CustomControl.LabelEx()
        Me.lblTH3Value1 = New FZ_CustomControl.LabelEx()
        Me.lblR1Value1 = New FZ_CustomControl.LabelEx()
        Me.lblR2Value1 = New FZ_CustomControl.LabelEx()
        Me.lblR3Value1 = New FZ_CustomControl.LabelEx()
        Me.grpCoordSetting1 = New FZ_CustomControl.GroupPanel()
        Me.lblUYValue1 = New FZ_CustomControl.LabelEx()
        Me.lblVYValue1 = New FZ_CustomControl.LabelEx()
        Me.lblWYValue1 = New FZ_CustomControl.LabelEx()
        Me.lblCenterYValue1 = New FZ_CustomControl.LabelEx()
        Me.lblRotCenterY1 = New FZ_CustomControl.LabelEx()
        Me.lblWY1 = New FZ_CustomControl.LabelEx()
        Me.lblRotCenterX1 = New FZ_CustomControl.LabelEx()
        Me.lblVY1 = New FZ_CustomControl.LabelEx()
        Me.lblWX1 = New FZ_CustomControl.LabelEx()
        Me.lblVX1 = New FZ_CustomControl.LabelEx()
        Me.lblUY1 = New FZ_CustomControl.LabelEx()
        Me.lblUX1 = New FZ_CustomControl.LabelEx()
        Me.lblUXValue1 = New FZ_CustomControl.LabelEx()
        Me.lblVXValue1 = New FZ_CustomControl.LabelEx()
        Me.lblWXValue1 = New FZ_CustomControl.LabelEx()
        Me.lblCenterXValue1 = New FZ_CustomControl.LabelEx()
        Me.grpDataUVWR = New FZ_CustomControl.GroupPanel()
        Me.lblSliderYesOrNoUvwr = New FZ_CustomControl.LabelEx()
        Me.lblSliderTypeUvwr = New FZ_CustomControl.LabelEx()
        Me.lblStageType5 = New FZ_CustomControl.LabelEx()
        Me.lblRotPolarVal5 = New FZ_CustomControl.LabelEx()
        Me.lblStageUVWR = New FZ_CustomControl.LabelEx()
        Me.lblRotUVWR = New FZ_CustomControl.LabelEx()
        Me.grpAxisKind2 = New FZ_CustomControl.GroupPanel()
        Me.lblAxisR2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisV2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisW2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisU2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindW2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindR2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindU2 = New FZ_CustomControl.LabelEx()
        Me.lblAxisKindV2 = New FZ_CustomControl.LabelEx()
        Me.grpAxisSetting2 = New FZ_CustomControl.GroupPanel()
        Me.lblTH4_2 = New FZ_CustomControl.LabelEx()
        Me.lblTH3_2 = New FZ_CustomControl.LabelEx()
        Me.lblR4_2 = New FZ_CustomControl.LabelEx()
        Me.lblTH2_2 = New FZ_CustomControl.LabelEx()
        Me.lblR3_2 = New FZ_CustomControl.LabelEx()
        Me.lblR2_2 = New FZ_CustomControl.LabelEx()
        Me.lblTH1_2 = New FZ_CustomControl.LabelEx()
        Me.lblR1_2 = New FZ_CustomControl.LabelEx()
        Me.lblTH1Value2 = New FZ_CustomControl.LabelEx()
        Me.lblTH2Value2 = New FZ_CustomControl.LabelEx()
        Me.lblTH3Value2 = New FZ_CustomControl.LabelEx()
        Me.lblTH4Value2 = New FZ_CustomControl.LabelEx()
        Me.lblR1Value2 = New FZ_CustomControl.LabelEx()
        Me.lblR2Value2 = New FZ_CustomControl.LabelEx()
        Me.lblR3Value2 = New FZ_CustomControl.LabelEx()
        Me.lblR4Value2 = New FZ_CustomControl.LabelEx()
        Me.grpCoordSetting2 = New FZ_CustomControl.GroupPanel()
        Me.lblUYValue2 = New FZ_CustomControl.LabelEx()
        Me.lblVYValue2 = New FZ_CustomControl.LabelEx()
        Me.lblWYValue2 = New FZ_CustomControl.LabelEx()
        Me.lblCenterYValue2 = New FZ_CustomControl.LabelEx()
        Me.lblRYValue2 = New FZ_CustomControl.LabelEx()
        Me.lblRotCenterY2 = New FZ_CustomControl.LabelEx()
        Me.lblRY2 = New FZ_CustomControl.LabelEx()
        Me.lblWY2 = New FZ_CustomControl.LabelEx()
        Me.lblRotCenterX2 = New FZ_CustomControl.LabelEx()
        Me.lblRX2 = New FZ_CustomControl.LabelEx()
        Me.lblVY2 = New FZ_CustomControl.LabelEx()
        Me.lblWX2 = New FZ_CustomControl.LabelEx()
        Me.lblVX2 = New FZ_CustomControl.LabelEx()
        Me.lblUY2 = New FZ_CustomControl.LabelEx()
        Me.lblUX2 = New FZ_CustomControl.LabelEx()
        Me.lblUXValue2 = New FZ_CustomControl.LabelEx()
        Me.lblVXValue2 = New FZ_CustomControl.LabelEx()
        Me.lblWXValue2 = New FZ_CustomControl.LabelEx()
        Me.lblCenterXValue2 = New FZ_CustomControl.LabelEx()
        Me.lblRXValue2 = New FZ_CustomControl.LabelEx()
        Me.grpMachineSetting = New FZ_CustomControl.GroupPanel()
        Me.cmbSceneNo = New FZ_CustomControl.ComboBoxEx()
        Me.cmbUnitNo = New FZ_CustomControl.ComboBoxEx()
        Me.lblUnitNo = New FZ_CustomControl.LabelEx()
        Me.lblSceneNo = New FZ_CustomControl.LabelEx()
        Me.btnCancel = New FZ_CustomControl.ImageButton()
        Me.btnOK = New FZ_CustomControl.ImageButton()
        Me.grpDataXYZ = New FZ_CustomControl.GroupPanel()
        Me.lblRobotType1 = New FZ_CustomControl.LabelEx()
        Me.lblRobotXYZ = New FZ_CustomControl.LabelEx()
        Me.grpDataXY = New FZ_CustomControl.GroupPanel()
        Me.lblStageType1 = New FZ_CustomControl.LabelEx()
        Me.lblStageXY = New FZ_CustomControl.LabelEx()
        Me.TabAddMenu = New System.Windows.Forms.TabPage()
        Me.grpOrign = New FZ_CustomControl.GroupPanel()
        Me.rdoFlgEnable = New FZ_CustomControl.RadioButtonEx()
        Me.rdoFlgDisable = New FZ_CustomControl.RadioButtonEx()
        Me.grpParaCorrect = New FZ_CustomControl.GroupPanel()
        Me.valCorrectCount = New FZ_CustomControl.ValueSetControl()
        Me.grpUseCalibData = New FZ_CustomControl.GroupPanel()
        Me.cmbAxisCorrectR = New FZ_CustomControl.ComboBoxEx()
        Me.cmbAxisCorrectU = New FZ_CustomControl.ComboBoxEx()
        Me.cmbAxisCorrectW = New FZ_CustomControl.ComboBoxEx()
        Me.cmbAxisCorrectV = New FZ_CustomControl.ComboBoxEx()
        Me.lblAxisU3 = New FZ_CustomControl.LabelEx()
        Me.lblAxisR3 = New FZ_CustomControl.LabelEx()
        Me.lblAxisV3 = New FZ_CustomControl.LabelEx()
        Me.lblAxisW3 = New FZ_CustomControl.LabelEx()
        Me.grpErrorSet = New FZ_CustomControl.GroupPanel()
        Me.valErrorY = New FZ_CustomControl.ValueSetControl()
        Me.valErrorX = New FZ_CustomControl.ValueSetControl()
        Me.lbErrorY = New FZ_CustomControl.LabelEx()
        Me.lbErrorYVal = New FZ_CustomControl.LabelEx()
        Me.lbErrorX = New FZ_CustomControl.LabelEx()
        Me.lbErrorXVal = New FZ_CustomControl.LabelEx()
        Me.rdoParaCorrectON = New FZ_CustomControl.RadioButtonEx()
        Me.rdoParaCorrectOFF = New FZ_CustomControl.RadioButtonEx()
        Me.grpCalibTarget = New FZ_CustomControl.GroupPanel()
        Me.unitCmbUnitNo = New FZ_CustomControl.UnitComboBox()
        Me.lmtJudgeCondition = New FZ_CustomControl.LimitBox()
        Me.listPosXY = New System.Windows.Forms.ListView()
        Me.calcJudge = New FZ_CustomControl.CalculationBox()
        Me.calPosX = New FZ_CustomControl.CalculationBox()
        Me.lblJudge = New FZ_CustomControl.LabelEx()
        Me.lblJudgeCondition = New FZ_CustomControl.LabelEx()
        Me.calPosY = New FZ_CustomControl.CalculationBox()
        Me.lbPosY = New FZ_CustomControl.LabelEx()
        Me.lblUnit = New FZ_CustomControl.LabelEx()
        Me.lbPosX = New FZ_CustomControl.LabelEx()
        Me.lbNo = New FZ_CustomControl.LabelEx()
        Me.lbPosNo = New FZ_CustomControl.LabelEx()
        Me.grpCorrectFlag = New FZ_CustomControl.GroupPanel()
        Me.chkDistortion = New FZ_CustomControl.CheckBoxEx()
        Me.chkTrapezoidal = New FZ_CustomControl.CheckBoxEx()
        Me.lblCorrectTarget = New FZ_CustomControl.LabelEx()
        Me.grpBacklashCorrect = New FZ_CustomControl.GroupPanel()
        Me.rdoBacklashON = New FZ_CustomControl.RadioButtonEx()
        Me.rdoBacklashOFF = New FZ_CustomControl.RadioButtonEx()
        Me.grpAxisCalcType = New FZ_CustomControl.GroupPanel()
        Me.rdoRelPos = New FZ_CustomControl.RadioButtonEx()
        Me.rdoAbsPos = New FZ_CustomControl.RadioButtonEx()
        Me.tabMenu2 = New System.Windows.Forms.TabPage()
        Me.grpRobotMoveLimitSetting = New FZ_CustomControl.GroupPanel()
        Me.valSetCtrl_rotMoveLimitNegative = New FZ_CustomControl.ValueSetControl()
        Me.lblRotMoveLimitPositive = New FZ_CustomControl.LabelEx()
        Me.valSetCtrl_rotMoveLimitPositive = New FZ_CustomControl.ValueSetControl()
        Me.lblRotMoveLimitNegative = New FZ_CustomControl.LabelEx()
        Me.grpCurrentSettingXYZWPR = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisRoll = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisPitch = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisRoll = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisPitch = New FZ_CustomControl.CalculationBox()
        Me.lblCurrentAxisYaw = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisY3 = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisX3 = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisYaw = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisY3 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisX3 = New FZ_CustomControl.CalculationBox()
        Me.grpEndPos = New FZ_CustomControl.GroupPanel()
        Me.rdoAxisCenterPos = New FZ_CustomControl.RadioButtonEx()
        Me.rdoStartPos = New FZ_CustomControl.RadioButtonEx()
        Me.grpCurrentSettingXorY = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisXorYX = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisXorYY = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisXorYX = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisXorYY = New FZ_CustomControl.CalculationBox()
        Me.grpCurrentSettingXT = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisTheta8 = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisTheta8 = New FZ_CustomControl.CalculationBox()
        Me.lblCurrentAxisX8 = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisY8 = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisX8 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisY8 = New FZ_CustomControl.CalculationBox()
        Me.grpDetailSetting = New FZ_CustomControl.GroupPanel()
        Me.lmtErrorCalNum = New FZ_CustomControl.LimitBox()
        Me.valUpperError = New FZ_CustomControl.ValueSetControl()
        Me.lblUpperError = New FZ_CustomControl.LabelEx()
        Me.lblErrorEvaluation = New FZ_CustomControl.LabelEx()
        Me.lblErrorCalNum = New FZ_CustomControl.LabelEx()
        Me.rdoConvergence = New FZ_CustomControl.RadioButtonEx()
        Me.lblRotEndCondition = New FZ_CustomControl.LabelEx()
        Me.rdoDivisionPoint = New FZ_CustomControl.RadioButtonEx()
        Me.grpCurrentSettingXY = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisY2 = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisX2 = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisY2 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisX2 = New FZ_CustomControl.CalculationBox()
        Me.grpCurrentSettingXYT = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisTheta = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisY1 = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisX1 = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisTheta = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisY1 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisX1 = New FZ_CustomControl.CalculationBox()
        Me.grpThisCalibSetting = New FZ_CustomControl.GroupPanel()
        Me.grpViewRangeSetting = New FZ_CustomControl.GroupPanel()
        Me.rdoFigSet = New FZ_CustomControl.RadioButtonEx()
        Me.rdoNumSet = New FZ_CustomControl.RadioButtonEx()
        Me.lblRangeSetType = New FZ_CustomControl.LabelEx()
        Me.btnDetailSetting = New FZ_CustomControl.ImageButton()
        Me.valViewRange = New FZ_CustomControl.LimitBox()
        Me.lblViewRange = New FZ_CustomControl.LabelEx()
        Me.rdoAllData = New FZ_CustomControl.RadioButtonEx()
        Me.lblParaSamMethod = New FZ_CustomControl.LabelEx()
        Me.rdoEveryData = New FZ_CustomControl.RadioButtonEx()
        Me.grpRotSamSetting = New FZ_CustomControl.GroupPanel()
        Me.rdoRotAndPara = New FZ_CustomControl.RadioButtonEx()
        Me.lblMovingMethod = New FZ_CustomControl.LabelEx()
        Me.rdoRotOnly = New FZ_CustomControl.RadioButtonEx()
        Me.lblDivPointNum = New FZ_CustomControl.LabelEx()
        Me.valDivPointNum = New FZ_CustomControl.ValueSetControl()
        Me.grpParaSamSetting = New FZ_CustomControl.GroupPanel()
        Me.lblDivRowNum = New FZ_CustomControl.LabelEx()
        Me.lblDivColNum = New FZ_CustomControl.LabelEx()
        Me.valDivRowNum = New FZ_CustomControl.ValueSetControl()
        Me.valDivColNum = New FZ_CustomControl.ValueSetControl()
        Me.grpFirstCalibSetting = New FZ_CustomControl.GroupPanel()
        Me.valMoveY = New FZ_CustomControl.ValueSetControl()
        Me.valStartTheta = New FZ_CustomControl.ValueSetControl()
        Me.lblMoveX = New FZ_CustomControl.LabelEx()
        Me.lblStartTheta = New FZ_CustomControl.LabelEx()
        Me.valMoveX = New FZ_CustomControl.ValueSetControl()
        Me.lblMoveY = New FZ_CustomControl.LabelEx()
        Me.grpCurrentSettingUVW = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisW2 = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisV2 = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisU2 = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisW2 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisV2 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisU2 = New FZ_CustomControl.CalculationBox()
        Me.grpCurrentSettingUVWR = New FZ_CustomControl.GroupPanel()
        Me.lblCurrentAxisR = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisR = New FZ_CustomControl.CalculationBox()
        Me.lblCurrentAxisW = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisV = New FZ_CustomControl.LabelEx()
        Me.lblCurrentAxisU = New FZ_CustomControl.LabelEx()
        Me.calCurrentAxisW1 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisV1 = New FZ_CustomControl.CalculationBox()
        Me.calCurrentAxisU1 = New FZ_CustomControl.CalculationBox()
        Me.tabMenu3 = New System.Windows.Forms.TabPage()
        Me.grpDisplayData = New FZ_CustomControl.GroupPanel()
        Me.lblDataNo = New FZ_CustomControl.LabelEx()
        Me.valDataNo = New FZ_CustomControl.ValueSetControl()
        Me.grpSamplingData = New FZ_CustomControl.GroupPanel()
        Me.btnStepCounterClear = New FZ_CustomControl.ImageButton()
        Me.lblScheduleDisplay = New FZ_CustomControl.LabelEx()
        Me.lstSamplingData = New System.Windows.Forms.ListView()
        Me.grpFirstCalibData = New FZ_CustomControl.GroupPanel()
        Me.lblDataAFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataAngleXYFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataAngleXFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataAngleYFirst = New FZ_CustomControl.LabelEx()
        Me.lblAngleXYFirst = New FZ_CustomControl.LabelEx()
        Me.lblAngleXFirst = New FZ_CustomControl.LabelEx()
        Me.lblAngleYFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataFFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataDFirst = New FZ_CustomControl.LabelEx()
        Me.lblFFirst = New FZ_CustomControl.LabelEx()
        Me.lblDFirst = New FZ_CustomControl.LabelEx()
        Me.lblEFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataCenterYFirst = New FZ_CustomControl.LabelEx()
        Me.lblCenterYFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataCenterXFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataScaleXFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataScaleYFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataEFirst = New FZ_CustomControl.LabelEx()
        Me.lblCenterXFirst = New FZ_CustomControl.LabelEx()
        Me.lblScaleXFirst = New FZ_CustomControl.LabelEx()
        Me.lblScaleYFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataCFirst = New FZ_CustomControl.LabelEx()
        Me.lblDataBFirst = New FZ_CustomControl.LabelEx()
        Me.lblCFirst = New FZ_CustomControl.LabelEx()
        Me.lblAFirst = New FZ_CustomControl.LabelEx()
        Me.lblBFirst = New FZ_CustomControl.LabelEx()
        Me.grpCalibData = New FZ_CustomControl.GroupPanel()
        Me.lblDataDistortion = New FZ_CustomControl.LabelEx()
        Me.lblDistortionCorrect = New FZ_CustomControl.LabelEx()
        Me.lblDataTrapezoidal = New FZ_CustomControl.LabelEx()
        Me.lblTrapezoidalCorrect = New FZ_CustomControl.LabelEx()
        Me.lblMaxDeflectionYVal = New FZ_CustomControl.LabelEx()
        Me.lblMaxDeflectionY = New FZ_CustomControl.LabelEx()
        Me.lblMaxDeflectionXVal = New FZ_CustomControl.LabelEx()
        Me.lblMaxDeflectionX = New FZ_CustomControl.LabelEx()
        Me.btnEdit = New FZ_CustomControl.ImageButton()
        Me.lblAlreadyEdit = New FZ_CustomControl.LabelEx()
        Me.numF = New FZ_CustomControl.NumericBox()
        Me.numE = New FZ_CustomControl.NumericBox()
        Me.numD = New FZ_CustomControl.NumericBox()
        Me.numA = New FZ_CustomControl.NumericBox()
        Me.lblDataA = New FZ_CustomControl.LabelEx()
        Me.numC = New FZ_CustomControl.NumericBox()
        Me.numB = New FZ_CustomControl.NumericBox()
        Me.lblDataErrorCenter = New FZ_CustomControl.LabelEx()
        Me.lblDataAngleXY = New FZ_CustomControl.LabelEx()
        Me.lblDataAngleX = New FZ_CustomControl.LabelEx()
        Me.lblDataAngleY = New FZ_CustomControl.LabelEx()
        Me.lblErrorCenter = New FZ_CustomControl.LabelEx()
        Me.lblAngleXY = New FZ_CustomControl.LabelEx()
        Me.lblAngleX = New FZ_CustomControl.LabelEx()
        Me.lblAngleY = New FZ_CustomControl.LabelEx()
        Me.lblDataF = New FZ_CustomControl.LabelEx()
        Me.lblDataD = New FZ_CustomControl.LabelEx()
        Me.lblDataE = New FZ_CustomControl.LabelEx()
        Me.lblF = New FZ_CustomControl.LabelEx()
        Me.lblD = New FZ_CustomControl.LabelEx()
        Me.lblE = New FZ_CustomControl.LabelEx()
        Me.lblDataCenterY = New FZ_CustomControl.LabelEx()
        Me.lblCenterY = New FZ_CustomControl.LabelEx()
        Me.lblDataCenterX = New FZ_CustomControl.LabelEx()
        Me.lblDataScaleX = New FZ_CustomControl.LabelEx()
        Me.lblDataScaleY = New FZ_CustomControl.LabelEx()
        Me.lblCenterX = New FZ_CustomControl.LabelEx()
        Me.lblScaleX = New FZ_CustomControl.LabelEx()
        Me.lblScaleY = New FZ_CustomControl.LabelEx()
        Me.lblDataC = New FZ_CustomControl.LabelEx()
        Me.lblDataB = New FZ_CustomControl.LabelEx()
        Me.lblC = New FZ_CustomControl.LabelEx()
        Me.lblA = New FZ_CustomControl.LabelEx()
        Me.lblB = New FZ_CustomControl.LabelEx()
        Me.ContextParamName = New System.Windows.Forms.ContextMenu()
        Me.paramName = New System.Windows.Forms.MenuItem()
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDataXYZWPR.SuspendLayout()
        Me.grpParamXYZWPR.SuspendLayout()
        Me.grpDataXYZR.SuspendLayout()
        Me.grpPickPlaceParamXYZR.SuspendLayout()
        Me.grpGripCorrectParamXYZR.SuspendLayout()
        Me.grpDataXorY.SuspendLayout()
        Me.grpDataXT.SuspendLayout()
        Me.grpDataXL.SuspendLayout()
        Me.grpParam7.SuspendLayout()
        Me.grpDataXYL.SuspendLayout()
        Me.grpParam1.SuspendLayout()
        Me.grpDataXYT.SuspendLayout()
        Me.grpDataUVW.SuspendLayout()
        Me.grpAxisKind1.SuspendLayout()
        Me.grpAxisSetting1.SuspendLayout()
        Me.grpCoordSetting1.SuspendLayout()
        Me.grpDataUVWR.SuspendLayout()
        Me.grpAxisKind2.SuspendLayout()
        Me.grpAxisSetting2.SuspendLayout()
        Me.grpCoordSetting2.SuspendLayout()
        Me.grpMachineSetting.SuspendLayout()
        Me.grpDataXYZ.SuspendLayout()
        Me.grpDataXY.SuspendLayout()
        Me.TabAddMenu.SuspendLayout()
        Me.grpOrign.SuspendLayout()
        Me.grpParaCorrect.SuspendLayout()
        Me.grpUseCalibData.SuspendLayout()
        Me.grpErrorSet.SuspendLayout()
        Me.grpCalibTarget.SuspendLayout()
        Me.grpCorrectFlag.SuspendLayout()
        Me.grpBacklashCorrect.SuspendLayout()
        Me.grpAxisCalcType.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpRobotMoveLimitSetting.SuspendLayout()
        Me.grpCurrentSettingXYZWPR.SuspendLayout()
        Me.grpEndPos.SuspendLayout()
        Me.grpCurrentSettingXorY.SuspendLayout()
        Me.grpCurrentSettingXT.SuspendLayout()
        Me.grpDetailSetting.SuspendLayout()
        Me.grpCurrentSettingXY.SuspendLayout()
        Me.grpCurrentSettingXYT.SuspendLayout()
        Me.grpThisCalibSetting.SuspendLayout()
        Me.grpViewRangeSetting.SuspendLayout()
        Me.grpRotSamSetting.SuspendLayout()
        Me.grpParaSamSetting.SuspendLayout()
        Me.grpFirstCalibSetting.SuspendLayout()
        Me.grpCurrentSettingUVW.SuspendLayout()
        Me.grpCurrentSettingUVWR.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.grpDisplayData.SuspendLayout()
        Me.grpSamplingData.SuspendLayout()
        Me.grpFirstCalibData.SuspendLayout()
        Me.grpCalibData.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 146
        Me.tsbNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.TabAddMenu)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grpDataXYZWPR)
        Me.tabMenu1.Controls.Add(Me.grpDataXYZR)
        Me.tabMenu1.Controls.Add(Me.grpDataXorY)
        Me.tabMenu1.Controls.Add(Me.grpDataXT)
        Me.tabMenu1.Controls.Add(Me.grpDataXL)
        Me.tabMenu1.Controls.Add(Me.grpDataXYL)
        Me.tabMenu1.Controls.Add(Me.grpDataXYT)
        Me.tabMenu1.Controls.Add(Me.grpDataUVW)
        Me.tabMenu1.Controls.Add(Me.grpDataUVWR)
        Me.tabMenu1.Controls.Add(Me.grpMachineSetting)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.grpDataXYZ)
        Me.tabMenu1.Controls.Add(Me.grpDataXY)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu1.TabIndex = 0
        Me.tabMenu1.Text = "外部機器設定"
        '
        'grpDataXYZWPR
        '
        Me.grpDataXYZWPR.Controls.Add(Me.lblXYZWPRRobotType)
        Me.grpDataXYZWPR.Controls.Add(Me.lblXYZWPRRotPolarVal)
        Me.grpDataXYZWPR.Controls.Add(Me.lblXYZWPRRobot)
        Me.grpDataXYZWPR.Controls.Add(Me.lblXYZWPRRot)
        Me.grpDataXYZWPR.Controls.Add(Me.grpParamXYZWPR)
        Me.grpDataXYZWPR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXYZWPR.FrameWidth = 2
        Me.grpDataXYZWPR.Location = New System.Drawing.Point(568, 320)
        Me.grpDataXYZWPR.Name = "grpDataXYZWPR"
        Me.grpDataXYZWPR.Size = New System.Drawing.Size(541, 162)
        Me.grpDataXYZWPR.TabIndex = 0
        Me.grpDataXYZWPR.TextIdent = "grpRefData"
        Me.grpDataXYZWPR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXYZWPR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXYZWPR.TitleText = "参照データ表示"
        Me.grpDataXYZWPR.TransparentBackground = False
        Me.grpDataXYZWPR.Visible = False
        '
        'lblXYZWPRRobotType
        '
        Me.lblXYZWPRRobotType.DataIdent = ""
        Me.lblXYZWPRRobotType.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRRobotType.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRRobotType.Location = New System.Drawing.Point(15, 25)
        Me.lblXYZWPRRobotType.Name = "lblXYZWPRRobotType"
        Me.lblXYZWPRRobotType.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRRobotType.RefreshWindow = Nothing
        Me.lblXYZWPRRobotType.Size = New System.Drawing.Size(104, 19)
        Me.lblXYZWPRRobotType.StopChangeEvent = True
        Me.lblXYZWPRRobotType.TabIndex = 50
        Me.lblXYZWPRRobotType.Text = "ロボット種類 ："
        Me.lblXYZWPRRobotType.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRRobotType.TextIdent = "lblRobotType"
        Me.lblXYZWPRRobotType.TransparentBackground = True
        Me.lblXYZWPRRobotType.UnitNo = -1
        '
        'lblXYZWPRRotPolarVal
        '
        Me.lblXYZWPRRotPolarVal.DataIdent = ""
        Me.lblXYZWPRRotPolarVal.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRRotPolarVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRRotPolarVal.Location = New System.Drawing.Point(15, 50)
        Me.lblXYZWPRRotPolarVal.Name = "lblXYZWPRRotPolarVal"
        Me.lblXYZWPRRotPolarVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRRotPolarVal.RefreshWindow = Nothing
        Me.lblXYZWPRRotPolarVal.Size = New System.Drawing.Size(100, 19)
        Me.lblXYZWPRRotPolarVal.StopChangeEvent = True
        Me.lblXYZWPRRotPolarVal.TabIndex = 51
        Me.lblXYZWPRRotPolarVal.Text = "回転極性 ："
        Me.lblXYZWPRRotPolarVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRRotPolarVal.TextIdent = "lblRotPolarVal"
        Me.lblXYZWPRRotPolarVal.TransparentBackground = True
        Me.lblXYZWPRRotPolarVal.UnitNo = -1
        '
        'lblXYZWPRRobot
        '
        Me.lblXYZWPRRobot.DataIdent = ""
        Me.lblXYZWPRRobot.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRRobot.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRRobot.Location = New System.Drawing.Point(214, 25)
        Me.lblXYZWPRRobot.Name = "lblXYZWPRRobot"
        Me.lblXYZWPRRobot.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRRobot.RefreshWindow = Nothing
        Me.lblXYZWPRRobot.Size = New System.Drawing.Size(306, 19)
        Me.lblXYZWPRRobot.StopChangeEvent = True
        Me.lblXYZWPRRobot.TabIndex = 52
        Me.lblXYZWPRRobot.Text = "6軸(XYZWPR) ロボット"
        Me.lblXYZWPRRobot.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRRobot.TextIdent = "lblRobotXYZWPR"
        Me.lblXYZWPRRobot.TransparentBackground = True
        Me.lblXYZWPRRobot.UnitNo = -1
        '
        'lblXYZWPRRot
        '
        Me.lblXYZWPRRot.DataIdent = ""
        Me.lblXYZWPRRot.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRRot.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRRot.Location = New System.Drawing.Point(213, 50)
        Me.lblXYZWPRRot.Name = "lblXYZWPRRot"
        Me.lblXYZWPRRot.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRRot.RefreshWindow = Nothing
        Me.lblXYZWPRRot.Size = New System.Drawing.Size(305, 19)
        Me.lblXYZWPRRot.StopChangeEvent = True
        Me.lblXYZWPRRot.TabIndex = 53
        Me.lblXYZWPRRot.Text = "正極性"
        Me.lblXYZWPRRot.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRRot.TextIdent = ""
        Me.lblXYZWPRRot.TransparentBackground = True
        Me.lblXYZWPRRot.UnitNo = -1
        '
        'grpParamXYZWPR
        '
        Me.grpParamXYZWPR.Controls.Add(Me.lblXYZWPRPoseRotationType)
        Me.grpParamXYZWPR.Controls.Add(Me.lblXYZWPRPoseRotationTypeSetting)
        Me.grpParamXYZWPR.Controls.Add(Me.lblXYZWPRCameraMountSetting)
        Me.grpParamXYZWPR.Controls.Add(Me.lblXYZWPRCameraMount)
        Me.grpParamXYZWPR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParamXYZWPR.FrameWidth = 2
        Me.grpParamXYZWPR.Location = New System.Drawing.Point(15, 80)
        Me.grpParamXYZWPR.Name = "grpParamXYZWPR"
        Me.grpParamXYZWPR.Size = New System.Drawing.Size(507, 74)
        Me.grpParamXYZWPR.TabIndex = 54
        Me.grpParamXYZWPR.TextIdent = "grpParam"
        Me.grpParamXYZWPR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpParamXYZWPR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpParamXYZWPR.TitleText = "固有パラメータ"
        Me.grpParamXYZWPR.TransparentBackground = False
        '
        'lblXYZWPRPoseRotationType
        '
        Me.lblXYZWPRPoseRotationType.DataIdent = ""
        Me.lblXYZWPRPoseRotationType.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRPoseRotationType.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRPoseRotationType.Location = New System.Drawing.Point(15, 50)
        Me.lblXYZWPRPoseRotationType.Name = "lblXYZWPRPoseRotationType"
        Me.lblXYZWPRPoseRotationType.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRPoseRotationType.RefreshWindow = Nothing
        Me.lblXYZWPRPoseRotationType.Size = New System.Drawing.Size(192, 19)
        Me.lblXYZWPRPoseRotationType.StopChangeEvent = True
        Me.lblXYZWPRPoseRotationType.TabIndex = 99
        Me.lblXYZWPRPoseRotationType.Text = "ロボット姿勢表現 :"
        Me.lblXYZWPRPoseRotationType.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRPoseRotationType.TextIdent = "lblPoseRotationType"
        Me.lblXYZWPRPoseRotationType.TransparentBackground = True
        Me.lblXYZWPRPoseRotationType.UnitNo = -1
        '
        'lblXYZWPRPoseRotationTypeSetting
        '
        Me.lblXYZWPRPoseRotationTypeSetting.DataIdent = ""
        Me.lblXYZWPRPoseRotationTypeSetting.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRPoseRotationTypeSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRPoseRotationTypeSetting.Location = New System.Drawing.Point(227, 50)
        Me.lblXYZWPRPoseRotationTypeSetting.Name = "lblXYZWPRPoseRotationTypeSetting"
        Me.lblXYZWPRPoseRotationTypeSetting.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRPoseRotationTypeSetting.RefreshWindow = Nothing
        Me.lblXYZWPRPoseRotationTypeSetting.Size = New System.Drawing.Size(200, 19)
        Me.lblXYZWPRPoseRotationTypeSetting.StopChangeEvent = True
        Me.lblXYZWPRPoseRotationTypeSetting.TabIndex = 100
        Me.lblXYZWPRPoseRotationTypeSetting.Text = "ZYXオイラー角"
        Me.lblXYZWPRPoseRotationTypeSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRPoseRotationTypeSetting.TextIdent = ""
        Me.lblXYZWPRPoseRotationTypeSetting.TransparentBackground = True
        Me.lblXYZWPRPoseRotationTypeSetting.UnitNo = -1
        '
        'lblXYZWPRCameraMountSetting
        '
        Me.lblXYZWPRCameraMountSetting.DataIdent = ""
        Me.lblXYZWPRCameraMountSetting.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRCameraMountSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRCameraMountSetting.Location = New System.Drawing.Point(227, 25)
        Me.lblXYZWPRCameraMountSetting.Name = "lblXYZWPRCameraMountSetting"
        Me.lblXYZWPRCameraMountSetting.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRCameraMountSetting.RefreshWindow = Nothing
        Me.lblXYZWPRCameraMountSetting.Size = New System.Drawing.Size(258, 19)
        Me.lblXYZWPRCameraMountSetting.StopChangeEvent = True
        Me.lblXYZWPRCameraMountSetting.TabIndex = 52
        Me.lblXYZWPRCameraMountSetting.Text = "固定"
        Me.lblXYZWPRCameraMountSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRCameraMountSetting.TextIdent = ""
        Me.lblXYZWPRCameraMountSetting.TransparentBackground = True
        Me.lblXYZWPRCameraMountSetting.UnitNo = -1
        '
        'lblXYZWPRCameraMount
        '
        Me.lblXYZWPRCameraMount.DataIdent = ""
        Me.lblXYZWPRCameraMount.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZWPRCameraMount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZWPRCameraMount.Location = New System.Drawing.Point(15, 25)
        Me.lblXYZWPRCameraMount.Name = "lblXYZWPRCameraMount"
        Me.lblXYZWPRCameraMount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZWPRCameraMount.RefreshWindow = Nothing
        Me.lblXYZWPRCameraMount.Size = New System.Drawing.Size(206, 19)
        Me.lblXYZWPRCameraMount.StopChangeEvent = True
        Me.lblXYZWPRCameraMount.TabIndex = 51
        Me.lblXYZWPRCameraMount.Text = "カメラ設置方法 ："
        Me.lblXYZWPRCameraMount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZWPRCameraMount.TextIdent = "lblCameraMount"
        Me.lblXYZWPRCameraMount.TransparentBackground = True
        Me.lblXYZWPRCameraMount.UnitNo = -1
        '
        'grpDataXYZR
        '
        Me.grpDataXYZR.Controls.Add(Me.grpPickPlaceParamXYZR)
        Me.grpDataXYZR.Controls.Add(Me.lblRobotType2)
        Me.grpDataXYZR.Controls.Add(Me.lblRotPolarVal6)
        Me.grpDataXYZR.Controls.Add(Me.lblRobotXYZR)
        Me.grpDataXYZR.Controls.Add(Me.lblRotXYZR)
        Me.grpDataXYZR.Controls.Add(Me.grpGripCorrectParamXYZR)
        Me.grpDataXYZR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXYZR.FrameWidth = 2
        Me.grpDataXYZR.Location = New System.Drawing.Point(13, 270)
        Me.grpDataXYZR.Name = "grpDataXYZR"
        Me.grpDataXYZR.Size = New System.Drawing.Size(541, 280)
        Me.grpDataXYZR.TabIndex = 1
        Me.grpDataXYZR.TextIdent = "grpRefData"
        Me.grpDataXYZR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXYZR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXYZR.TitleText = "参照データ表示"
        Me.grpDataXYZR.TransparentBackground = False
        Me.grpDataXYZR.Visible = False
        '
        'grpPickPlaceParamXYZR
        '
        Me.grpPickPlaceParamXYZR.Controls.Add(Me.lblXYZRPPRobotApplicationSetting)
        Me.grpPickPlaceParamXYZR.Controls.Add(Me.lblXYZRPPRobotApplication)
        Me.grpPickPlaceParamXYZR.Controls.Add(Me.lblXYZRPPCameraMountSetting)
        Me.grpPickPlaceParamXYZR.Controls.Add(Me.lblXYZRPPCameraMount)
        Me.grpPickPlaceParamXYZR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPickPlaceParamXYZR.FrameWidth = 2
        Me.grpPickPlaceParamXYZR.Location = New System.Drawing.Point(16, 192)
        Me.grpPickPlaceParamXYZR.Name = "grpPickPlaceParamXYZR"
        Me.grpPickPlaceParamXYZR.Size = New System.Drawing.Size(507, 80)
        Me.grpPickPlaceParamXYZR.TabIndex = 0
        Me.grpPickPlaceParamXYZR.TextIdent = "grpParam"
        Me.grpPickPlaceParamXYZR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpPickPlaceParamXYZR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpPickPlaceParamXYZR.TitleText = "固有パラメータ"
        Me.grpPickPlaceParamXYZR.TransparentBackground = False
        '
        'lblXYZRPPRobotApplicationSetting
        '
        Me.lblXYZRPPRobotApplicationSetting.DataIdent = ""
        Me.lblXYZRPPRobotApplicationSetting.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZRPPRobotApplicationSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZRPPRobotApplicationSetting.Location = New System.Drawing.Point(227, 25)
        Me.lblXYZRPPRobotApplicationSetting.Name = "lblXYZRPPRobotApplicationSetting"
        Me.lblXYZRPPRobotApplicationSetting.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZRPPRobotApplicationSetting.RefreshWindow = Nothing
        Me.lblXYZRPPRobotApplicationSetting.Size = New System.Drawing.Size(258, 19)
        Me.lblXYZRPPRobotApplicationSetting.StopChangeEvent = True
        Me.lblXYZRPPRobotApplicationSetting.TabIndex = 54
        Me.lblXYZRPPRobotApplicationSetting.Text = "ピック/プレース"
        Me.lblXYZRPPRobotApplicationSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZRPPRobotApplicationSetting.TextIdent = "lblPickPlace"
        Me.lblXYZRPPRobotApplicationSetting.TransparentBackground = True
        Me.lblXYZRPPRobotApplicationSetting.UnitNo = -1
        '
        'lblXYZRPPRobotApplication
        '
        Me.lblXYZRPPRobotApplication.DataIdent = ""
        Me.lblXYZRPPRobotApplication.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZRPPRobotApplication.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZRPPRobotApplication.Location = New System.Drawing.Point(15, 25)
        Me.lblXYZRPPRobotApplication.Name = "lblXYZRPPRobotApplication"
        Me.lblXYZRPPRobotApplication.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZRPPRobotApplication.RefreshWindow = Nothing
        Me.lblXYZRPPRobotApplication.Size = New System.Drawing.Size(206, 19)
        Me.lblXYZRPPRobotApplication.StopChangeEvent = True
        Me.lblXYZRPPRobotApplication.TabIndex = 53
        Me.lblXYZRPPRobotApplication.Text = "ロボットアプリケーション :"
        Me.lblXYZRPPRobotApplication.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZRPPRobotApplication.TextIdent = "lblRobotApplication"
        Me.lblXYZRPPRobotApplication.TransparentBackground = True
        Me.lblXYZRPPRobotApplication.UnitNo = -1
        '
        'lblXYZRPPCameraMountSetting
        '
        Me.lblXYZRPPCameraMountSetting.DataIdent = ""
        Me.lblXYZRPPCameraMountSetting.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZRPPCameraMountSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZRPPCameraMountSetting.Location = New System.Drawing.Point(227, 50)
        Me.lblXYZRPPCameraMountSetting.Name = "lblXYZRPPCameraMountSetting"
        Me.lblXYZRPPCameraMountSetting.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZRPPCameraMountSetting.RefreshWindow = Nothing
        Me.lblXYZRPPCameraMountSetting.Size = New System.Drawing.Size(258, 19)
        Me.lblXYZRPPCameraMountSetting.StopChangeEvent = True
        Me.lblXYZRPPCameraMountSetting.TabIndex = 52
        Me.lblXYZRPPCameraMountSetting.Text = "固定"
        Me.lblXYZRPPCameraMountSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZRPPCameraMountSetting.TextIdent = ""
        Me.lblXYZRPPCameraMountSetting.TransparentBackground = True
        Me.lblXYZRPPCameraMountSetting.UnitNo = -1
        '
        'lblXYZRPPCameraMount
        '
        Me.lblXYZRPPCameraMount.DataIdent = ""
        Me.lblXYZRPPCameraMount.DataType = FZ_CustomControl.DATATYPE.GENERAL
        Me.lblXYZRPPCameraMount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZRPPCameraMount.Location = New System.Drawing.Point(15, 50)
        Me.lblXYZRPPCameraMount.Name = "lblXYZRPPCameraMount"
        Me.lblXYZRPPCameraMount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

End Class
