Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblXYZRPPCameraMount
        '
        Me.lblXYZRPPCameraMount.RefreshWindow = Nothing
        Me.lblXYZRPPCameraMount.Size = New System.Drawing.Size(206, 19)
        Me.lblXYZRPPCameraMount.StopChangeEvent = True
        Me.lblXYZRPPCameraMount.TabIndex = 51
        Me.lblXYZRPPCameraMount.Text = "カメラ設置方法 ："
        Me.lblXYZRPPCameraMount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZRPPCameraMount.TextIdent = "lblCameraMount"
        Me.lblXYZRPPCameraMount.TransparentBackground = True
        Me.lblXYZRPPCameraMount.UnitNo = -1
        '
        'lblRobotType2
        '
        Me.lblRobotType2.DataIdent = ""
        Me.lblRobotType2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRobotType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRobotType2.Location = New System.Drawing.Point(15, 25)
        Me.lblRobotType2.Name = "lblRobotType2"
        Me.lblRobotType2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRobotType2.RefreshWindow = Nothing
        Me.lblRobotType2.Size = New System.Drawing.Size(104, 19)
        Me.lblRobotType2.StopChangeEvent = True
        Me.lblRobotType2.TabIndex = 50
        Me.lblRobotType2.Text = "ロボット種類 ："
        Me.lblRobotType2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRobotType2.TextIdent = "lblRobotType"
        Me.lblRobotType2.TransparentBackground = True
        Me.lblRobotType2.UnitNo = -1
        '
        'lblRotPolarVal6
        '
        Me.lblRotPolarVal6.DataIdent = ""
        Me.lblRotPolarVal6.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRotPolarVal6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal6.Location = New System.Drawing.Point(15, 50)
        Me.lblRotPolarVal6.Name = "lblRotPolarVal6"
        Me.lblRotPolarVal6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal6.RefreshWindow = Nothing
        Me.lblRotPolarVal6.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal6.StopChangeEvent = True
        Me.lblRotPolarVal6.TabIndex = 51
        Me.lblRotPolarVal6.Text = "回転極性 ："
        Me.lblRotPolarVal6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal6.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal6.TransparentBackground = True
        Me.lblRotPolarVal6.UnitNo = -1
        '
        'lblRobotXYZR
        '
        Me.lblRobotXYZR.DataIdent = ""
        Me.lblRobotXYZR.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRobotXYZR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRobotXYZR.Location = New System.Drawing.Point(214, 25)
        Me.lblRobotXYZR.Name = "lblRobotXYZR"
        Me.lblRobotXYZR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRobotXYZR.RefreshWindow = Nothing
        Me.lblRobotXYZR.Size = New System.Drawing.Size(306, 19)
        Me.lblRobotXYZR.StopChangeEvent = True
        Me.lblRobotXYZR.TabIndex = 52
        Me.lblRobotXYZR.Text = "4軸(XYZR) ロボット"
        Me.lblRobotXYZR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRobotXYZR.TextIdent = "lblRobotXYZR"
        Me.lblRobotXYZR.TransparentBackground = True
        Me.lblRobotXYZR.UnitNo = -1
        '
        'lblRotXYZR
        '
        Me.lblRotXYZR.DataIdent = ""
        Me.lblRotXYZR.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRotXYZR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotXYZR.Location = New System.Drawing.Point(213, 50)
        Me.lblRotXYZR.Name = "lblRotXYZR"
        Me.lblRotXYZR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotXYZR.RefreshWindow = Nothing
        Me.lblRotXYZR.Size = New System.Drawing.Size(305, 19)
        Me.lblRotXYZR.StopChangeEvent = True
        Me.lblRotXYZR.TabIndex = 53
        Me.lblRotXYZR.Text = "正極性"
        Me.lblRotXYZR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotXYZR.TextIdent = ""
        Me.lblRotXYZR.TransparentBackground = True
        Me.lblRotXYZR.UnitNo = -1
        '
        'grpGripCorrectParamXYZR
        '
        Me.grpGripCorrectParamXYZR.Controls.Add(Me.lblCamMoveXYZR)
        Me.grpGripCorrectParamXYZR.Controls.Add(Me.lblMoveAxisXYZR)
        Me.grpGripCorrectParamXYZR.Controls.Add(Me.lblXYZRGripRobotApplicationSetting)
        Me.grpGripCorrectParamXYZR.Controls.Add(Me.lblXYZRGripRobotApplication)
        Me.grpGripCorrectParamXYZR.Controls.Add(Me.lblRobotCtrlSetting)
        Me.grpGripCorrectParamXYZR.Controls.Add(Me.lblRobotCtrl)
        Me.grpGripCorrectParamXYZR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpGripCorrectParamXYZR.FrameWidth = 2
        Me.grpGripCorrectParamXYZR.Location = New System.Drawing.Point(15, 80)
        Me.grpGripCorrectParamXYZR.Name = "grpGripCorrectParamXYZR"
        Me.grpGripCorrectParamXYZR.Size = New System.Drawing.Size(507, 104)
        Me.grpGripCorrectParamXYZR.TabIndex = 54
        Me.grpGripCorrectParamXYZR.TextIdent = "grpParam"
        Me.grpGripCorrectParamXYZR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpGripCorrectParamXYZR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpGripCorrectParamXYZR.TitleText = "固有パラメータ"
        Me.grpGripCorrectParamXYZR.TransparentBackground = False
        '
        'lblCamMoveXYZR
        '
        Me.lblCamMoveXYZR.DataIdent = ""
        Me.lblCamMoveXYZR.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCamMoveXYZR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCamMoveXYZR.Location = New System.Drawing.Point(15, 75)
        Me.lblCamMoveXYZR.Name = "lblCamMoveXYZR"
        Me.lblCamMoveXYZR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCamMoveXYZR.RefreshWindow = Nothing
        Me.lblCamMoveXYZR.Size = New System.Drawing.Size(192, 19)
        Me.lblCamMoveXYZR.StopChangeEvent = True
        Me.lblCamMoveXYZR.TabIndex = 99
        Me.lblCamMoveXYZR.Text = "カメラ移動軸 :"
        Me.lblCamMoveXYZR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCamMoveXYZR.TextIdent = "lblCameraMove"
        Me.lblCamMoveXYZR.TransparentBackground = True
        Me.lblCamMoveXYZR.UnitNo = -1
        '
        'lblMoveAxisXYZR
        '
        Me.lblMoveAxisXYZR.DataIdent = ""
        Me.lblMoveAxisXYZR.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveAxisXYZR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxisXYZR.Location = New System.Drawing.Point(227, 75)
        Me.lblMoveAxisXYZR.Name = "lblMoveAxisXYZR"
        Me.lblMoveAxisXYZR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxisXYZR.RefreshWindow = Nothing
        Me.lblMoveAxisXYZR.Size = New System.Drawing.Size(200, 19)
        Me.lblMoveAxisXYZR.StopChangeEvent = True
        Me.lblMoveAxisXYZR.TabIndex = 100
        Me.lblMoveAxisXYZR.Text = "X軸 + Y軸"
        Me.lblMoveAxisXYZR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxisXYZR.TextIdent = ""
        Me.lblMoveAxisXYZR.TransparentBackground = True
        Me.lblMoveAxisXYZR.UnitNo = -1
        '
        'lblXYZRGripRobotApplicationSetting
        '
        Me.lblXYZRGripRobotApplicationSetting.DataIdent = ""
        Me.lblXYZRGripRobotApplicationSetting.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXYZRGripRobotApplicationSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZRGripRobotApplicationSetting.Location = New System.Drawing.Point(227, 25)
        Me.lblXYZRGripRobotApplicationSetting.Name = "lblXYZRGripRobotApplicationSetting"
        Me.lblXYZRGripRobotApplicationSetting.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZRGripRobotApplicationSetting.RefreshWindow = Nothing
        Me.lblXYZRGripRobotApplicationSetting.Size = New System.Drawing.Size(258, 19)
        Me.lblXYZRGripRobotApplicationSetting.StopChangeEvent = True
        Me.lblXYZRGripRobotApplicationSetting.TabIndex = 54
        Me.lblXYZRGripRobotApplicationSetting.Text = "つかみずれ補正"
        Me.lblXYZRGripRobotApplicationSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZRGripRobotApplicationSetting.TextIdent = "lblGripCorrect"
        Me.lblXYZRGripRobotApplicationSetting.TransparentBackground = True
        Me.lblXYZRGripRobotApplicationSetting.UnitNo = -1
        '
        'lblXYZRGripRobotApplication
        '
        Me.lblXYZRGripRobotApplication.DataIdent = ""
        Me.lblXYZRGripRobotApplication.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXYZRGripRobotApplication.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXYZRGripRobotApplication.Location = New System.Drawing.Point(15, 25)
        Me.lblXYZRGripRobotApplication.Name = "lblXYZRGripRobotApplication"
        Me.lblXYZRGripRobotApplication.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXYZRGripRobotApplication.RefreshWindow = Nothing
        Me.lblXYZRGripRobotApplication.Size = New System.Drawing.Size(206, 19)
        Me.lblXYZRGripRobotApplication.StopChangeEvent = True
        Me.lblXYZRGripRobotApplication.TabIndex = 53
        Me.lblXYZRGripRobotApplication.Text = "ロボットアプリケーション :"
        Me.lblXYZRGripRobotApplication.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXYZRGripRobotApplication.TextIdent = "lblRobotApplication"
        Me.lblXYZRGripRobotApplication.TransparentBackground = True
        Me.lblXYZRGripRobotApplication.UnitNo = -1
        '
        'lblRobotCtrlSetting
        '
        Me.lblRobotCtrlSetting.DataIdent = ""
        Me.lblRobotCtrlSetting.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRobotCtrlSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRobotCtrlSetting.Location = New System.Drawing.Point(227, 50)
        Me.lblRobotCtrlSetting.Name = "lblRobotCtrlSetting"
        Me.lblRobotCtrlSetting.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRobotCtrlSetting.RefreshWindow = Nothing
        Me.lblRobotCtrlSetting.Size = New System.Drawing.Size(258, 19)
        Me.lblRobotCtrlSetting.StopChangeEvent = True
        Me.lblRobotCtrlSetting.TabIndex = 52
        Me.lblRobotCtrlSetting.Text = "ワークの計測位置に取りに行く"
        Me.lblRobotCtrlSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRobotCtrlSetting.TextIdent = ""
        Me.lblRobotCtrlSetting.TransparentBackground = True
        Me.lblRobotCtrlSetting.UnitNo = -1
        '
        'lblRobotCtrl
        '
        Me.lblRobotCtrl.DataIdent = ""
        Me.lblRobotCtrl.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRobotCtrl.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRobotCtrl.Location = New System.Drawing.Point(15, 50)
        Me.lblRobotCtrl.Name = "lblRobotCtrl"
        Me.lblRobotCtrl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRobotCtrl.RefreshWindow = Nothing
        Me.lblRobotCtrl.Size = New System.Drawing.Size(206, 19)
        Me.lblRobotCtrl.StopChangeEvent = True
        Me.lblRobotCtrl.TabIndex = 51
        Me.lblRobotCtrl.Text = "ロボットの制御方法 ："
        Me.lblRobotCtrl.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRobotCtrl.TextIdent = "lblRobotCtrl"
        Me.lblRobotCtrl.TransparentBackground = True
        Me.lblRobotCtrl.UnitNo = -1
        '
        'grpDataXorY
        '
        Me.grpDataXorY.Controls.Add(Me.lblXorYCoordinate)
        Me.grpDataXorY.Controls.Add(Me.lblXorYCoordinateValue)
        Me.grpDataXorY.Controls.Add(Me.lblMoveXorY)
        Me.grpDataXorY.Controls.Add(Me.lblMoveAxisXorY)
        Me.grpDataXorY.Controls.Add(Me.lblStageTypeXorY)
        Me.grpDataXorY.Controls.Add(Me.lblXorYStage)
        Me.grpDataXorY.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXorY.FrameWidth = 2
        Me.grpDataXorY.Location = New System.Drawing.Point(399, 162)
        Me.grpDataXorY.Name = "grpDataXorY"
        Me.grpDataXorY.Size = New System.Drawing.Size(341, 97)
        Me.grpDataXorY.TabIndex = 2
        Me.grpDataXorY.TextIdent = "grpRefData"
        Me.grpDataXorY.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXorY.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXorY.TitleText = "参照データ表示"
        Me.grpDataXorY.TransparentBackground = False
        Me.grpDataXorY.Visible = False
        '
        'lblXorYCoordinate
        '
        Me.lblXorYCoordinate.DataIdent = ""
        Me.lblXorYCoordinate.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXorYCoordinate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXorYCoordinate.Location = New System.Drawing.Point(15, 71)
        Me.lblXorYCoordinate.Name = "lblXorYCoordinate"
        Me.lblXorYCoordinate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXorYCoordinate.RefreshWindow = Nothing
        Me.lblXorYCoordinate.Size = New System.Drawing.Size(130, 19)
        Me.lblXorYCoordinate.StopChangeEvent = True
        Me.lblXorYCoordinate.TabIndex = 104
        Me.lblXorYCoordinate.Text = "座標系 ："
        Me.lblXorYCoordinate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXorYCoordinate.TextIdent = "lblCoordinate"
        Me.lblXorYCoordinate.TransparentBackground = True
        Me.lblXorYCoordinate.UnitNo = -1
        '
        'lblXorYCoordinateValue
        '
        Me.lblXorYCoordinateValue.DataIdent = ""
        Me.lblXorYCoordinateValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXorYCoordinateValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXorYCoordinateValue.Location = New System.Drawing.Point(148, 71)
        Me.lblXorYCoordinateValue.Name = "lblXorYCoordinateValue"
        Me.lblXorYCoordinateValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXorYCoordinateValue.RefreshWindow = Nothing
        Me.lblXorYCoordinateValue.Size = New System.Drawing.Size(180, 19)
        Me.lblXorYCoordinateValue.StopChangeEvent = True
        Me.lblXorYCoordinateValue.TabIndex = 105
        Me.lblXorYCoordinateValue.Text = "左手系/右手系"
        Me.lblXorYCoordinateValue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXorYCoordinateValue.TextIdent = ""
        Me.lblXorYCoordinateValue.TransparentBackground = True
        Me.lblXorYCoordinateValue.UnitNo = -1
        '
        'lblMoveXorY
        '
        Me.lblMoveXorY.DataIdent = ""
        Me.lblMoveXorY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveXorY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveXorY.Location = New System.Drawing.Point(15, 47)
        Me.lblMoveXorY.Name = "lblMoveXorY"
        Me.lblMoveXorY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveXorY.RefreshWindow = Nothing
        Me.lblMoveXorY.Size = New System.Drawing.Size(130, 19)
        Me.lblMoveXorY.StopChangeEvent = True
        Me.lblMoveXorY.TabIndex = 102
        Me.lblMoveXorY.Text = "移動軸 ："
        Me.lblMoveXorY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveXorY.TextIdent = "lblMoveAxis"
        Me.lblMoveXorY.TransparentBackground = True
        Me.lblMoveXorY.UnitNo = -1
        '
        'lblMoveAxisXorY
        '
        Me.lblMoveAxisXorY.DataIdent = ""
        Me.lblMoveAxisXorY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveAxisXorY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxisXorY.Location = New System.Drawing.Point(148, 47)
        Me.lblMoveAxisXorY.Name = "lblMoveAxisXorY"
        Me.lblMoveAxisXorY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxisXorY.RefreshWindow = Nothing
        Me.lblMoveAxisXorY.Size = New System.Drawing.Size(180, 19)
        Me.lblMoveAxisXorY.StopChangeEvent = True
        Me.lblMoveAxisXorY.TabIndex = 103
        Me.lblMoveAxisXorY.Text = "X軸"
        Me.lblMoveAxisXorY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxisXorY.TextIdent = ""
        Me.lblMoveAxisXorY.TransparentBackground = True
        Me.lblMoveAxisXorY.UnitNo = -1
        '
        'lblStageTypeXorY
        '
        Me.lblStageTypeXorY.DataIdent = ""
        Me.lblStageTypeXorY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStageTypeXorY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageTypeXorY.Location = New System.Drawing.Point(15, 25)
        Me.lblStageTypeXorY.Name = "lblStageTypeXorY"
        Me.lblStageTypeXorY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageTypeXorY.RefreshWindow = Nothing
        Me.lblStageTypeXorY.Size = New System.Drawing.Size(104, 19)
        Me.lblStageTypeXorY.StopChangeEvent = True
        Me.lblStageTypeXorY.TabIndex = 38
        Me.lblStageTypeXorY.Text = "ステージ種類 ："
        Me.lblStageTypeXorY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageTypeXorY.TextIdent = "lblStageType"
        Me.lblStageTypeXorY.TransparentBackground = True
        Me.lblStageTypeXorY.UnitNo = -1
        '
        'lblXorYStage
        '
        Me.lblXorYStage.DataIdent = ""
        Me.lblXorYStage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXorYStage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXorYStage.Location = New System.Drawing.Point(148, 25)
        Me.lblXorYStage.Name = "lblXorYStage"
        Me.lblXorYStage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXorYStage.RefreshWindow = Nothing
        Me.lblXorYStage.Size = New System.Drawing.Size(180, 19)
        Me.lblXorYStage.StopChangeEvent = True
        Me.lblXorYStage.TabIndex = 44
        Me.lblXorYStage.Text = "X(Y)ステージ"
        Me.lblXorYStage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXorYStage.TextIdent = "lblXorYStage"
        Me.lblXorYStage.TransparentBackground = True
        Me.lblXorYStage.UnitNo = -1
        '
        'grpDataXT
        '
        Me.grpDataXT.Controls.Add(Me.lblXthCoordinate)
        Me.grpDataXT.Controls.Add(Me.lblXthCoordinateValue)
        Me.grpDataXT.Controls.Add(Me.lblMoveXT)
        Me.grpDataXT.Controls.Add(Me.lblMoveAxis8)
        Me.grpDataXT.Controls.Add(Me.lblCamMoveXT)
        Me.grpDataXT.Controls.Add(Me.lblMoveAxisXT)
        Me.grpDataXT.Controls.Add(Me.lblThetaTypeXT)
        Me.grpDataXT.Controls.Add(Me.lblThetaKindXT)
        Me.grpDataXT.Controls.Add(Me.lblStageType8)
        Me.grpDataXT.Controls.Add(Me.lblRotPolarVal8)
        Me.grpDataXT.Controls.Add(Me.lblStageXT)
        Me.grpDataXT.Controls.Add(Me.lblRotXT)
        Me.grpDataXT.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXT.FrameWidth = 2
        Me.grpDataXT.Location = New System.Drawing.Point(399, 162)
        Me.grpDataXT.Name = "grpDataXT"
        Me.grpDataXT.Size = New System.Drawing.Size(341, 174)
        Me.grpDataXT.TabIndex = 3
        Me.grpDataXT.TextIdent = "grpRefData"
        Me.grpDataXT.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXT.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXT.TitleText = "参照データ表示"
        Me.grpDataXT.TransparentBackground = False
        Me.grpDataXT.Visible = False
        '
        'lblXthCoordinate
        '
        Me.lblXthCoordinate.DataIdent = ""
        Me.lblXthCoordinate.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXthCoordinate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXthCoordinate.Location = New System.Drawing.Point(15, 94)
        Me.lblXthCoordinate.Name = "lblXthCoordinate"
        Me.lblXthCoordinate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXthCoordinate.RefreshWindow = Nothing
        Me.lblXthCoordinate.Size = New System.Drawing.Size(121, 19)
        Me.lblXthCoordinate.StopChangeEvent = True
        Me.lblXthCoordinate.TabIndex = 106
        Me.lblXthCoordinate.Text = "座標系 :"
        Me.lblXthCoordinate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXthCoordinate.TextIdent = "lblCoordinate"
        Me.lblXthCoordinate.TransparentBackground = True
        Me.lblXthCoordinate.UnitNo = -1
        '
        'lblXthCoordinateValue
        '
        Me.lblXthCoordinateValue.DataIdent = ""
        Me.lblXthCoordinateValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXthCoordinateValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXthCoordinateValue.Location = New System.Drawing.Point(194, 94)
        Me.lblXthCoordinateValue.Name = "lblXthCoordinateValue"
        Me.lblXthCoordinateValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXthCoordinateValue.RefreshWindow = Nothing
        Me.lblXthCoordinateValue.Size = New System.Drawing.Size(134, 19)
        Me.lblXthCoordinateValue.StopChangeEvent = True
        Me.lblXthCoordinateValue.TabIndex = 105
        Me.lblXthCoordinateValue.Text = "左手系/右手系"
        Me.lblXthCoordinateValue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXthCoordinateValue.TextIdent = ""
        Me.lblXthCoordinateValue.TransparentBackground = True
        Me.lblXthCoordinateValue.UnitNo = -1
        '
        'lblMoveXT
        '
        Me.lblMoveXT.DataIdent = ""
        Me.lblMoveXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveXT.Location = New System.Drawing.Point(15, 47)
        Me.lblMoveXT.Name = "lblMoveXT"
        Me.lblMoveXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveXT.RefreshWindow = Nothing
        Me.lblMoveXT.Size = New System.Drawing.Size(130, 19)
        Me.lblMoveXT.StopChangeEvent = True
        Me.lblMoveXT.TabIndex = 102
        Me.lblMoveXT.Text = "移動軸 ："
        Me.lblMoveXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveXT.TextIdent = "lblMoveAxis"
        Me.lblMoveXT.TransparentBackground = True
        Me.lblMoveXT.UnitNo = -1
        '
        'lblMoveAxis8
        '
        Me.lblMoveAxis8.DataIdent = ""
        Me.lblMoveAxis8.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveAxis8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxis8.Location = New System.Drawing.Point(194, 47)
        Me.lblMoveAxis8.Name = "lblMoveAxis8"
        Me.lblMoveAxis8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxis8.RefreshWindow = Nothing
        Me.lblMoveAxis8.Size = New System.Drawing.Size(134, 19)
        Me.lblMoveAxis8.StopChangeEvent = True
        Me.lblMoveAxis8.TabIndex = 103
        Me.lblMoveAxis8.Text = "X軸"
        Me.lblMoveAxis8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxis8.TextIdent = ""
        Me.lblMoveAxis8.TransparentBackground = True
        Me.lblMoveAxis8.UnitNo = -1
        '
        'lblCamMoveXT
        '
        Me.lblCamMoveXT.DataIdent = ""
        Me.lblCamMoveXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCamMoveXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCamMoveXT.Location = New System.Drawing.Point(13, 122)
        Me.lblCamMoveXT.Name = "lblCamMoveXT"
        Me.lblCamMoveXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCamMoveXT.RefreshWindow = Nothing
        Me.lblCamMoveXT.Size = New System.Drawing.Size(175, 19)
        Me.lblCamMoveXT.StopChangeEvent = True
        Me.lblCamMoveXT.TabIndex = 88
        Me.lblCamMoveXT.Text = "カメラ移動軸 ："
        Me.lblCamMoveXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCamMoveXT.TextIdent = "lblCameraMove"
        Me.lblCamMoveXT.TransparentBackground = True
        Me.lblCamMoveXT.UnitNo = -1
        '
        'lblMoveAxisXT
        '
        Me.lblMoveAxisXT.DataIdent = ""
        Me.lblMoveAxisXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveAxisXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxisXT.Location = New System.Drawing.Point(194, 122)
        Me.lblMoveAxisXT.Name = "lblMoveAxisXT"
        Me.lblMoveAxisXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxisXT.RefreshWindow = Nothing
        Me.lblMoveAxisXT.Size = New System.Drawing.Size(104, 19)
        Me.lblMoveAxisXT.StopChangeEvent = True
        Me.lblMoveAxisXT.TabIndex = 89
        Me.lblMoveAxisXT.Text = "X軸"
        Me.lblMoveAxisXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxisXT.TextIdent = ""
        Me.lblMoveAxisXT.TransparentBackground = True
        Me.lblMoveAxisXT.UnitNo = -1
        '
        'lblThetaTypeXT
        '
        Me.lblThetaTypeXT.DataIdent = ""
        Me.lblThetaTypeXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblThetaTypeXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaTypeXT.Location = New System.Drawing.Point(194, 147)
        Me.lblThetaTypeXT.Name = "lblThetaTypeXT"
        Me.lblThetaTypeXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaTypeXT.RefreshWindow = Nothing
        Me.lblThetaTypeXT.Size = New System.Drawing.Size(136, 19)
        Me.lblThetaTypeXT.StopChangeEvent = True
        Me.lblThetaTypeXT.TabIndex = 83
        Me.lblThetaTypeXT.Text = "回転駆動"
        Me.lblThetaTypeXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaTypeXT.TextIdent = "lblRotationDrive"
        Me.lblThetaTypeXT.TransparentBackground = True
        Me.lblThetaTypeXT.UnitNo = -1
        '
        'lblThetaKindXT
        '
        Me.lblThetaKindXT.DataIdent = ""
        Me.lblThetaKindXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblThetaKindXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaKindXT.Location = New System.Drawing.Point(13, 147)
        Me.lblThetaKindXT.Name = "lblThetaKindXT"
        Me.lblThetaKindXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaKindXT.RefreshWindow = Nothing
        Me.lblThetaKindXT.Size = New System.Drawing.Size(99, 19)
        Me.lblThetaKindXT.StopChangeEvent = True
        Me.lblThetaKindXT.TabIndex = 82
        Me.lblThetaKindXT.Text = "θ軸種類 :"
        Me.lblThetaKindXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaKindXT.TextIdent = "lblThetaKind"
        Me.lblThetaKindXT.TransparentBackground = True
        Me.lblThetaKindXT.UnitNo = -1
        '
        'lblStageType8
        '
        Me.lblStageType8.DataIdent = ""
        Me.lblStageType8.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStageType8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType8.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType8.Name = "lblStageType8"
        Me.lblStageType8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType8.RefreshWindow = Nothing
        Me.lblStageType8.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType8.StopChangeEvent = True
        Me.lblStageType8.TabIndex = 38
        Me.lblStageType8.Text = "ステージ種類 ："
        Me.lblStageType8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType8.TextIdent = "lblStageType"
        Me.lblStageType8.TransparentBackground = True
        Me.lblStageType8.UnitNo = -1
        '
        'lblRotPolarVal8
        '
        Me.lblRotPolarVal8.DataIdent = ""
        Me.lblRotPolarVal8.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRotPolarVal8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal8.Location = New System.Drawing.Point(15, 69)
        Me.lblRotPolarVal8.Name = "lblRotPolarVal8"
        Me.lblRotPolarVal8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal8.RefreshWindow = Nothing
        Me.lblRotPolarVal8.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal8.StopChangeEvent = True
        Me.lblRotPolarVal8.TabIndex = 41
        Me.lblRotPolarVal8.Text = "回転極性 ："
        Me.lblRotPolarVal8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal8.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal8.TransparentBackground = True
        Me.lblRotPolarVal8.UnitNo = -1
        '
        'lblStageXT
        '
        Me.lblStageXT.DataIdent = ""
        Me.lblStageXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStageXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageXT.Location = New System.Drawing.Point(194, 25)
        Me.lblStageXT.Name = "lblStageXT"
        Me.lblStageXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageXT.RefreshWindow = Nothing
        Me.lblStageXT.Size = New System.Drawing.Size(134, 19)
        Me.lblStageXT.StopChangeEvent = True
        Me.lblStageXT.TabIndex = 44
        Me.lblStageXT.Text = "Xθステージ"
        Me.lblStageXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageXT.TextIdent = ""
        Me.lblStageXT.TransparentBackground = True
        Me.lblStageXT.UnitNo = -1
        '
        'lblRotXT
        '
        Me.lblRotXT.DataIdent = ""
        Me.lblRotXT.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRotXT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotXT.Location = New System.Drawing.Point(194, 69)
        Me.lblRotXT.Name = "lblRotXT"
        Me.lblRotXT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotXT.RefreshWindow = Nothing
        Me.lblRotXT.Size = New System.Drawing.Size(134, 19)
        Me.lblRotXT.StopChangeEvent = True
        Me.lblRotXT.TabIndex = 47
        Me.lblRotXT.Text = "正極性"
        Me.lblRotXT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotXT.TextIdent = ""
        Me.lblRotXT.TransparentBackground = True
        Me.lblRotXT.UnitNo = -1
        '
        'grpDataXL
        '
        Me.grpDataXL.Controls.Add(Me.lblXLCoordinate)
        Me.grpDataXL.Controls.Add(Me.lblXLCoordinateValue)
        Me.grpDataXL.Controls.Add(Me.lblMoveXL)
        Me.grpDataXL.Controls.Add(Me.lblMoveAxis7)
        Me.grpDataXL.Controls.Add(Me.lblCamMoveXL)
        Me.grpDataXL.Controls.Add(Me.lblMoveAxisXL)
        Me.grpDataXL.Controls.Add(Me.lblThetaTypeXL)
        Me.grpDataXL.Controls.Add(Me.lblThetaKindXL)
        Me.grpDataXL.Controls.Add(Me.grpParam7)
        Me.grpDataXL.Controls.Add(Me.lblStageType7)
        Me.grpDataXL.Controls.Add(Me.lblRotPolarVal7)
        Me.grpDataXL.Controls.Add(Me.lblStageXL)
        Me.grpDataXL.Controls.Add(Me.lblRotXL)
        Me.grpDataXL.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXL.FrameWidth = 2
        Me.grpDataXL.Location = New System.Drawing.Point(399, 162)
        Me.grpDataXL.Name = "grpDataXL"
        Me.grpDataXL.Size = New System.Drawing.Size(541, 257)
        Me.grpDataXL.TabIndex = 4
        Me.grpDataXL.TextIdent = "grpRefData"
        Me.grpDataXL.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXL.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXL.TitleText = "参照データ表示"
        Me.grpDataXL.TransparentBackground = False
        Me.grpDataXL.Visible = False
        '
        'lblXLCoordinate
        '
        Me.lblXLCoordinate.DataIdent = ""
        Me.lblXLCoordinate.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXLCoordinate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXLCoordinate.Location = New System.Drawing.Point(15, 109)
        Me.lblXLCoordinate.Name = "lblXLCoordinate"
        Me.lblXLCoordinate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXLCoordinate.RefreshWindow = Nothing
        Me.lblXLCoordinate.Size = New System.Drawing.Size(130, 19)
        Me.lblXLCoordinate.StopChangeEvent = True
        Me.lblXLCoordinate.TabIndex = 104
        Me.lblXLCoordinate.Text = "座標系 ："
        Me.lblXLCoordinate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXLCoordinate.TextIdent = "lblCoordinate"
        Me.lblXLCoordinate.TransparentBackground = True
        Me.lblXLCoordinate.UnitNo = -1
        '
        'lblXLCoordinateValue
        '
        Me.lblXLCoordinateValue.DataIdent = ""
        Me.lblXLCoordinateValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXLCoordinateValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblXLCoordinateValue.Location = New System.Drawing.Point(206, 110)
        Me.lblXLCoordinateValue.Name = "lblXLCoordinateValue"
        Me.lblXLCoordinateValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXLCoordinateValue.RefreshWindow = Nothing
        Me.lblXLCoordinateValue.Size = New System.Drawing.Size(180, 19)
        Me.lblXLCoordinateValue.StopChangeEvent = True
        Me.lblXLCoordinateValue.TabIndex = 105
        Me.lblXLCoordinateValue.Text = "左手系/右手系"
        Me.lblXLCoordinateValue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXLCoordinateValue.TextIdent = ""
        Me.lblXLCoordinateValue.TransparentBackground = True
        Me.lblXLCoordinateValue.UnitNo = -1
        '
        'lblMoveXL
        '
        Me.lblMoveXL.DataIdent = ""
        Me.lblMoveXL.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveXL.Location = New System.Drawing.Point(15, 50)
        Me.lblMoveXL.Name = "lblMoveXL"
        Me.lblMoveXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveXL.RefreshWindow = Nothing
        Me.lblMoveXL.Size = New System.Drawing.Size(130, 19)
        Me.lblMoveXL.StopChangeEvent = True
        Me.lblMoveXL.TabIndex = 100
        Me.lblMoveXL.Text = "移動軸 ："
        Me.lblMoveXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveXL.TextIdent = "lblMoveAxis"
        Me.lblMoveXL.TransparentBackground = True
        Me.lblMoveXL.UnitNo = -1
        '
        'lblMoveAxis7
        '
        Me.lblMoveAxis7.DataIdent = ""
        Me.lblMoveAxis7.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveAxis7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxis7.Location = New System.Drawing.Point(208, 51)
        Me.lblMoveAxis7.Name = "lblMoveAxis7"
        Me.lblMoveAxis7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxis7.RefreshWindow = Nothing
        Me.lblMoveAxis7.Size = New System.Drawing.Size(200, 19)
        Me.lblMoveAxis7.StopChangeEvent = True
        Me.lblMoveAxis7.TabIndex = 101
        Me.lblMoveAxis7.Text = "X軸"
        Me.lblMoveAxis7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxis7.TextIdent = ""
        Me.lblMoveAxis7.TransparentBackground = True
        Me.lblMoveAxis7.UnitNo = -1
        '
        'lblCamMoveXL
        '
        Me.lblCamMoveXL.DataIdent = ""
        Me.lblCamMoveXL.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCamMoveXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCamMoveXL.Location = New System.Drawing.Point(15, 134)
        Me.lblCamMoveXL.Name = "lblCamMoveXL"
        Me.lblCamMoveXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCamMoveXL.RefreshWindow = Nothing
        Me.lblCamMoveXL.Size = New System.Drawing.Size(186, 19)
        Me.lblCamMoveXL.StopChangeEvent = True
        Me.lblCamMoveXL.TabIndex = 97
        Me.lblCamMoveXL.Text = "カメラ移動軸 ："
        Me.lblCamMoveXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCamMoveXL.TextIdent = "lblCameraMove"
        Me.lblCamMoveXL.TransparentBackground = True
        Me.lblCamMoveXL.UnitNo = -1
        '
        'lblMoveAxisXL
        '
        Me.lblMoveAxisXL.DataIdent = ""
        Me.lblMoveAxisXL.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveAxisXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxisXL.Location = New System.Drawing.Point(208, 135)
        Me.lblMoveAxisXL.Name = "lblMoveAxisXL"
        Me.lblMoveAxisXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxisXL.RefreshWindow = Nothing
        Me.lblMoveAxisXL.Size = New System.Drawing.Size(200, 19)
        Me.lblMoveAxisXL.StopChangeEvent = True
        Me.lblMoveAxisXL.TabIndex = 98
        Me.lblMoveAxisXL.Text = "X軸"
        Me.lblMoveAxisXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxisXL.TextIdent = ""
        Me.lblMoveAxisXL.TransparentBackground = True
    End Sub

End Class
