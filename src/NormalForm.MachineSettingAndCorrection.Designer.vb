Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm


#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lblVX2
        '
        Me.lblVX2.Size = New System.Drawing.Size(90, 19)
        Me.lblVX2.StopChangeEvent = True
        Me.lblVX2.TabIndex = 72
        Me.lblVX2.Text = "VX ："
        Me.lblVX2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblVX2.TextIdent = "lblVX"
        Me.lblVX2.TransparentBackground = True
        Me.lblVX2.UnitNo = -1
        '
        'lblUY2
        '
        Me.lblUY2.DataIdent = ""
        Me.lblUY2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblUY2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUY2.Location = New System.Drawing.Point(260, 25)
        Me.lblUY2.Name = "lblUY2"
        Me.lblUY2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUY2.RefreshWindow = Nothing
        Me.lblUY2.Size = New System.Drawing.Size(90, 19)
        Me.lblUY2.StopChangeEvent = True
        Me.lblUY2.TabIndex = 74
        Me.lblUY2.Text = "UY ："
        Me.lblUY2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUY2.TextIdent = "lblUY"
        Me.lblUY2.TransparentBackground = True
        Me.lblUY2.UnitNo = -1
        '
        'lblUX2
        '
        Me.lblUX2.DataIdent = ""
        Me.lblUX2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblUX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUX2.Location = New System.Drawing.Point(15, 25)
        Me.lblUX2.Name = "lblUX2"
        Me.lblUX2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUX2.RefreshWindow = Nothing
        Me.lblUX2.Size = New System.Drawing.Size(90, 19)
        Me.lblUX2.StopChangeEvent = True
        Me.lblUX2.TabIndex = 73
        Me.lblUX2.Text = "UX ："
        Me.lblUX2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUX2.TextIdent = "lblUX"
        Me.lblUX2.TransparentBackground = True
        Me.lblUX2.UnitNo = -1
        '
        'lblUXValue2
        '
        Me.lblUXValue2.DataIdent = ""
        Me.lblUXValue2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblUXValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUXValue2.Location = New System.Drawing.Point(110, 25)
        Me.lblUXValue2.Name = "lblUXValue2"
        Me.lblUXValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUXValue2.RefreshWindow = Nothing
        Me.lblUXValue2.Size = New System.Drawing.Size(125, 19)
        Me.lblUXValue2.StopChangeEvent = True
        Me.lblUXValue2.TabIndex = 44
        Me.lblUXValue2.Text = "0.000000"
        Me.lblUXValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblUXValue2.TextIdent = ""
        Me.lblUXValue2.TransparentBackground = True
        Me.lblUXValue2.UnitNo = -1
        '
        'lblVXValue2
        '
        Me.lblVXValue2.DataIdent = ""
        Me.lblVXValue2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblVXValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblVXValue2.Location = New System.Drawing.Point(110, 50)
        Me.lblVXValue2.Name = "lblVXValue2"
        Me.lblVXValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblVXValue2.RefreshWindow = Nothing
        Me.lblVXValue2.Size = New System.Drawing.Size(125, 19)
        Me.lblVXValue2.StopChangeEvent = True
        Me.lblVXValue2.TabIndex = 45
        Me.lblVXValue2.Text = "0.000000"
        Me.lblVXValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblVXValue2.TextIdent = ""
        Me.lblVXValue2.TransparentBackground = True
        Me.lblVXValue2.UnitNo = -1
        '
        'lblWXValue2
        '
        Me.lblWXValue2.DataIdent = ""
        Me.lblWXValue2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblWXValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblWXValue2.Location = New System.Drawing.Point(110, 75)
        Me.lblWXValue2.Name = "lblWXValue2"
        Me.lblWXValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWXValue2.RefreshWindow = Nothing
        Me.lblWXValue2.Size = New System.Drawing.Size(125, 19)
        Me.lblWXValue2.StopChangeEvent = True
        Me.lblWXValue2.TabIndex = 46
        Me.lblWXValue2.Text = "0.000000"
        Me.lblWXValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblWXValue2.TextIdent = ""
        Me.lblWXValue2.TransparentBackground = True
        Me.lblWXValue2.UnitNo = -1
        '
        'lblCenterXValue2
        '
        Me.lblCenterXValue2.DataIdent = ""
        Me.lblCenterXValue2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblCenterXValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterXValue2.Location = New System.Drawing.Point(149, 125)
        Me.lblCenterXValue2.Name = "lblCenterXValue2"
        Me.lblCenterXValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterXValue2.RefreshWindow = Nothing
        Me.lblCenterXValue2.Size = New System.Drawing.Size(86, 19)
        Me.lblCenterXValue2.StopChangeEvent = True
        Me.lblCenterXValue2.TabIndex = 61
        Me.lblCenterXValue2.Text = "0.000000"
        Me.lblCenterXValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCenterXValue2.TextIdent = ""
        Me.lblCenterXValue2.TransparentBackground = True
        Me.lblCenterXValue2.UnitNo = -1
        '
        'lblRXValue2
        '
        Me.lblRXValue2.DataIdent = ""
        Me.lblRXValue2.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblRXValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRXValue2.Location = New System.Drawing.Point(110, 100)
        Me.lblRXValue2.Name = "lblRXValue2"
        Me.lblRXValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRXValue2.RefreshWindow = Nothing
        Me.lblRXValue2.Size = New System.Drawing.Size(125, 19)
        Me.lblRXValue2.StopChangeEvent = True
        Me.lblRXValue2.TabIndex = 59
        Me.lblRXValue2.Text = "0.000000"
        Me.lblRXValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblRXValue2.TextIdent = ""
        Me.lblRXValue2.TransparentBackground = True
        Me.lblRXValue2.UnitNo = -1
        '
        'grpMachineSetting
        '
        Me.grpMachineSetting.Controls.Add(Me.cmbSceneNo)
        Me.grpMachineSetting.Controls.Add(Me.cmbUnitNo)
        Me.grpMachineSetting.Controls.Add(Me.lblUnitNo)
        Me.grpMachineSetting.Controls.Add(Me.lblSceneNo)
        Me.grpMachineSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMachineSetting.FrameWidth = 2
        Me.grpMachineSetting.Location = New System.Drawing.Point(13, 15)
        Me.grpMachineSetting.Name = "grpMachineSetting"
        Me.grpMachineSetting.Size = New System.Drawing.Size(341, 103)
        Me.grpMachineSetting.TabIndex = 9
        Me.grpMachineSetting.TextIdent = "grpMachineSetting"
        Me.grpMachineSetting.TitleColor = System.Drawing.Color.Black
        Me.grpMachineSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpMachineSetting.TitleText = "外部機器データ参照"
        Me.grpMachineSetting.TransparentBackground = False
        '
        'cmbSceneNo
        '
        Me.cmbSceneNo.DataIdent = "sceneNo"
        Me.cmbSceneNo.DataType = CType(4, FZ_CustomControl.DATATYPE)
        Me.cmbSceneNo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbSceneNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbSceneNo.Location = New System.Drawing.Point(146, 25)
        Me.cmbSceneNo.Name = "cmbSceneNo"
        Me.cmbSceneNo.RefreshWindow = Nothing
        Me.cmbSceneNo.Size = New System.Drawing.Size(184, 21)
        Me.cmbSceneNo.TabIndex = 78
        Me.cmbSceneNo.UnitNo = -1
        '
        'cmbUnitNo
        '
        Me.cmbUnitNo.DataIdent = "unitNo"
        Me.cmbUnitNo.DataType = CType(4, FZ_CustomControl.DATATYPE)
        Me.cmbUnitNo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbUnitNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbUnitNo.Location = New System.Drawing.Point(146, 60)
        Me.cmbUnitNo.Name = "cmbUnitNo"
        Me.cmbUnitNo.RefreshWindow = Nothing
        Me.cmbUnitNo.Size = New System.Drawing.Size(184, 21)
        Me.cmbUnitNo.TabIndex = 5
        Me.cmbUnitNo.UnitNo = -1
        '
        'lblUnitNo
        '
        Me.lblUnitNo.DataIdent = ""
        Me.lblUnitNo.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblUnitNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUnitNo.Location = New System.Drawing.Point(13, 64)
        Me.lblUnitNo.Name = "lblUnitNo"
        Me.lblUnitNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnitNo.RefreshWindow = Nothing
        Me.lblUnitNo.Size = New System.Drawing.Size(147, 19)
        Me.lblUnitNo.StopChangeEvent = True
        Me.lblUnitNo.TabIndex = 51
        Me.lblUnitNo.Text = "参照ユニット番号 ："
        Me.lblUnitNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnitNo.TextIdent = "lblUnitNo"
        Me.lblUnitNo.TransparentBackground = True
        Me.lblUnitNo.UnitNo = -1
        '
        'lblSceneNo
        '
        Me.lblSceneNo.DataIdent = ""
        Me.lblSceneNo.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblSceneNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSceneNo.Location = New System.Drawing.Point(13, 29)
        Me.lblSceneNo.Name = "lblSceneNo"
        Me.lblSceneNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSceneNo.RefreshWindow = Nothing
        Me.lblSceneNo.Size = New System.Drawing.Size(147, 19)
        Me.lblSceneNo.StopChangeEvent = True
        Me.lblSceneNo.TabIndex = 50
        Me.lblSceneNo.Text = "参照シーン番号 ："
        Me.lblSceneNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSceneNo.TextIdent = "lblSceneNo"
        Me.lblSceneNo.TransparentBackground = True
        Me.lblSceneNo.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "Cancel"
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(201, 659)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'grpDataXYZ
        '
        Me.grpDataXYZ.Controls.Add(Me.lblRobotType1)
        Me.grpDataXYZ.Controls.Add(Me.lblRobotXYZ)
        Me.grpDataXYZ.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXYZ.FrameWidth = 2
        Me.grpDataXYZ.Location = New System.Drawing.Point(13, 202)
        Me.grpDataXYZ.Name = "grpDataXYZ"
        Me.grpDataXYZ.Size = New System.Drawing.Size(341, 57)
        Me.grpDataXYZ.TabIndex = 10
        Me.grpDataXYZ.TextIdent = "grpRefData"
        Me.grpDataXYZ.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXYZ.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXYZ.TitleText = "参照データ表示"
        Me.grpDataXYZ.TransparentBackground = False
        '
        'lblRobotType1
        '
        Me.lblRobotType1.DataIdent = ""
        Me.lblRobotType1.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblRobotType1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRobotType1.Location = New System.Drawing.Point(15, 25)
        Me.lblRobotType1.Name = "lblRobotType1"
        Me.lblRobotType1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRobotType1.RefreshWindow = Nothing
        Me.lblRobotType1.Size = New System.Drawing.Size(104, 19)
        Me.lblRobotType1.StopChangeEvent = True
        Me.lblRobotType1.TabIndex = 38
        Me.lblRobotType1.Text = "ロボット種類 ："
        Me.lblRobotType1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRobotType1.TextIdent = "lblRobotType"
        Me.lblRobotType1.TransparentBackground = True
        Me.lblRobotType1.UnitNo = -1
        '
        'lblRobotXYZ
        '
        Me.lblRobotXYZ.DataIdent = ""
        Me.lblRobotXYZ.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblRobotXYZ.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRobotXYZ.Location = New System.Drawing.Point(130, 25)
        Me.lblRobotXYZ.Name = "lblRobotXYZ"
        Me.lblRobotXYZ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRobotXYZ.RefreshWindow = Nothing
        Me.lblRobotXYZ.Size = New System.Drawing.Size(200, 19)
        Me.lblRobotXYZ.StopChangeEvent = True
        Me.lblRobotXYZ.TabIndex = 44
        Me.lblRobotXYZ.Text = "3軸(XYZ)ロボット"
        Me.lblRobotXYZ.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRobotXYZ.TextIdent = "lblRobotXYZ"
        Me.lblRobotXYZ.TransparentBackground = True
        Me.lblRobotXYZ.UnitNo = -1
        '
        'grpDataXY
        '
        Me.grpDataXY.Controls.Add(Me.lblStageType1)
        Me.grpDataXY.Controls.Add(Me.lblStageXY)
        Me.grpDataXY.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXY.FrameWidth = 2
        Me.grpDataXY.Location = New System.Drawing.Point(13, 140)
        Me.grpDataXY.Name = "grpDataXY"
        Me.grpDataXY.Size = New System.Drawing.Size(341, 57)
        Me.grpDataXY.TabIndex = 11
        Me.grpDataXY.TextIdent = "grpRefData"
        Me.grpDataXY.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXY.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXY.TitleText = "参照データ表示"
        Me.grpDataXY.TransparentBackground = False
        '
        'lblStageType1
        '
        Me.lblStageType1.DataIdent = ""
        Me.lblStageType1.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblStageType1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType1.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType1.Name = "lblStageType1"
        Me.lblStageType1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType1.RefreshWindow = Nothing
        Me.lblStageType1.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType1.StopChangeEvent = True
        Me.lblStageType1.TabIndex = 38
        Me.lblStageType1.Text = "ステージ種類 ："
        Me.lblStageType1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType1.TextIdent = "lblStageType"
        Me.lblStageType1.TransparentBackground = True
        Me.lblStageType1.UnitNo = -1
        '
        'lblStageXY
        '
        Me.lblStageXY.DataIdent = ""
        Me.lblStageXY.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblStageXY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageXY.Location = New System.Drawing.Point(130, 25)
        Me.lblStageXY.Name = "lblStageXY"
        Me.lblStageXY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageXY.RefreshWindow = Nothing
        Me.lblStageXY.Size = New System.Drawing.Size(200, 19)
        Me.lblStageXY.StopChangeEvent = True
        Me.lblStageXY.TabIndex = 44
        Me.lblStageXY.Text = "XYステージ"
        Me.lblStageXY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageXY.TextIdent = "lblXYStage"
        Me.lblStageXY.TransparentBackground = True
        Me.lblStageXY.UnitNo = -1
        '
        'TabAddMenu
        '
        Me.TabAddMenu.Controls.Add(Me.grpOrign)
        Me.TabAddMenu.Controls.Add(Me.grpParaCorrect)
        Me.TabAddMenu.Controls.Add(Me.grpCalibTarget)
        Me.TabAddMenu.Controls.Add(Me.grpCorrectFlag)
        Me.TabAddMenu.Controls.Add(Me.grpBacklashCorrect)
        Me.TabAddMenu.Controls.Add(Me.grpAxisCalcType)
        Me.TabAddMenu.Location = New System.Drawing.Point(4, 23)
        Me.TabAddMenu.Name = "TabAddMenu"
        Me.TabAddMenu.Size = New System.Drawing.Size(1016, 701)
        Me.TabAddMenu.TabIndex = 1
        Me.TabAddMenu.Text = "キャリブレーション"
        '
        'grpOrign
        '
        Me.grpOrign.Controls.Add(Me.rdoFlgEnable)
        Me.grpOrign.Controls.Add(Me.rdoFlgDisable)
        Me.grpOrign.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOrign.FrameWidth = 2
        Me.grpOrign.Location = New System.Drawing.Point(13, 450)
        Me.grpOrign.Name = "grpOrign"
        Me.grpOrign.Size = New System.Drawing.Size(471, 55)
        Me.grpOrign.TabIndex = 0
        Me.grpOrign.TextIdent = "grpOrign"
        Me.grpOrign.TitleColor = System.Drawing.Color.Black
        Me.grpOrign.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpOrign.TitleText = "原点復帰選択"
        Me.grpOrign.TransparentBackground = False
        '
        'rdoFlgEnable
        '
        Me.rdoFlgEnable.Checked = True
        Me.rdoFlgEnable.DataIdent = "orignFlagEnable"
        Me.rdoFlgEnable.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.rdoFlgEnable.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoFlgEnable.Location = New System.Drawing.Point(13, 25)
        Me.rdoFlgEnable.Name = "rdoFlgEnable"
        Me.rdoFlgEnable.RefreshWindow = Nothing
        Me.rdoFlgEnable.Size = New System.Drawing.Size(180, 20)
        Me.rdoFlgEnable.TabIndex = 1
        Me.rdoFlgEnable.TabStop = True
        Me.rdoFlgEnable.Text = "有効"
        Me.rdoFlgEnable.TextIdent = "rdoFlgEnable"
        Me.rdoFlgEnable.TransparentBackground = True
        Me.rdoFlgEnable.UnitNo = -1
        Me.rdoFlgEnable.Value = 1
        '
        'rdoFlgDisable
        '
        Me.rdoFlgDisable.DataIdent = "orignFlagEnable"
        Me.rdoFlgDisable.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.rdoFlgDisable.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoFlgDisable.Location = New System.Drawing.Point(225, 25)
        Me.rdoFlgDisable.Name = "rdoFlgDisable"
        Me.rdoFlgDisable.RefreshWindow = Nothing
        Me.rdoFlgDisable.Size = New System.Drawing.Size(180, 20)
        Me.rdoFlgDisable.TabIndex = 0
        Me.rdoFlgDisable.Text = "無効"
        Me.rdoFlgDisable.TextIdent = "rdoFlgDisable"
        Me.rdoFlgDisable.TransparentBackground = True
        Me.rdoFlgDisable.UnitNo = -1
        Me.rdoFlgDisable.Value = 0
        '
        'grpParaCorrect
        '
        Me.grpParaCorrect.Controls.Add(Me.valCorrectCount)
        Me.grpParaCorrect.Controls.Add(Me.grpUseCalibData)
        Me.grpParaCorrect.Controls.Add(Me.grpErrorSet)
        Me.grpParaCorrect.Controls.Add(Me.rdoParaCorrectON)
        Me.grpParaCorrect.Controls.Add(Me.rdoParaCorrectOFF)
        Me.grpParaCorrect.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParaCorrect.FrameWidth = 2
        Me.grpParaCorrect.Location = New System.Drawing.Point(502, 290)
        Me.grpParaCorrect.Name = "grpParaCorrect"
        Me.grpParaCorrect.Size = New System.Drawing.Size(471, 215)
        Me.grpParaCorrect.TabIndex = 1
        Me.grpParaCorrect.TextIdent = "grpParaCorrect"
        Me.grpParaCorrect.TitleColor = System.Drawing.Color.Black
        Me.grpParaCorrect.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpParaCorrect.TitleText = "軸パラメータ補正機能"
        Me.grpParaCorrect.TransparentBackground = False
        '
        'valCorrectCount
        '
        Me.valCorrectCount.AdjustMode = CType(0, FZ_CustomControl.ARRAYSTYLE)
        Me.valCorrectCount.DataIdent = "axisCorrectCount"
        Me.valCorrectCount.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.valCorrectCount.DecimalDigits = 0
        Me.valCorrectCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valCorrectCount.Interval = 100
        Me.valCorrectCount.Location = New System.Drawing.Point(287, 22)
        Me.valCorrectCount.MaxValue = 10.0!
        Me.valCorrectCount.MinValue = 1.0!
        Me.valCorrectCount.Name = "valCorrectCount"
        Me.valCorrectCount.PushChange = 1.0!
        Me.valCorrectCount.PushMargin = 500
        Me.valCorrectCount.RefreshWindow = Nothing
        Me.valCorrectCount.Size = New System.Drawing.Size(150, 25)
        Me.valCorrectCount.StopChangeEvent = True
        Me.valCorrectCount.TabIndex = 42
        Me.valCorrectCount.Text = "ValueSetControl1"
        Me.valCorrectCount.TextIdent = ""
        Me.valCorrectCount.TransparentBackground = True
        Me.valCorrectCount.UnitNo = -1
        Me.valCorrectCount.Value = 1.0!
        '
        'grpUseCalibData
        '
        Me.grpUseCalibData.Controls.Add(Me.cmbAxisCorrectR)
        Me.grpUseCalibData.Controls.Add(Me.cmbAxisCorrectU)
        Me.grpUseCalibData.Controls.Add(Me.cmbAxisCorrectW)
        Me.grpUseCalibData.Controls.Add(Me.cmbAxisCorrectV)
        Me.grpUseCalibData.Controls.Add(Me.lblAxisU3)
        Me.grpUseCalibData.Controls.Add(Me.lblAxisR3)
        Me.grpUseCalibData.Controls.Add(Me.lblAxisV3)
        Me.grpUseCalibData.Controls.Add(Me.lblAxisW3)
        Me.grpUseCalibData.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpUseCalibData.FrameWidth = 2
        Me.grpUseCalibData.Location = New System.Drawing.Point(13, 52)
        Me.grpUseCalibData.Name = "grpUseCalibData"
        Me.grpUseCalibData.Size = New System.Drawing.Size(445, 85)
        Me.grpUseCalibData.TabIndex = 43
        Me.grpUseCalibData.TextIdent = "grpUseCalibData"
        Me.grpUseCalibData.TitleColor = System.Drawing.Color.Black
        Me.grpUseCalibData.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpUseCalibData.TitleText = "使用するデータ番号"
        Me.grpUseCalibData.TransparentBackground = False
        '
        'cmbAxisCorrectR
        '
        Me.cmbAxisCorrectR.DataIdent = "axisCorrectR"
        Me.cmbAxisCorrectR.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.cmbAxisCorrectR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbAxisCorrectR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbAxisCorrectR.Location = New System.Drawing.Point(274, 53)
        Me.cmbAxisCorrectR.Name = "cmbAxisCorrectR"
        Me.cmbAxisCorrectR.RefreshWindow = Nothing
        Me.cmbAxisCorrectR.Size = New System.Drawing.Size(120, 21)
        Me.cmbAxisCorrectR.TabIndex = 86
        Me.cmbAxisCorrectR.UnitNo = -1
        '
        'cmbAxisCorrectU
        '
        Me.cmbAxisCorrectU.DataIdent = "axisCorrectU"
        Me.cmbAxisCorrectU.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.cmbAxisCorrectU.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbAxisCorrectU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbAxisCorrectU.Location = New System.Drawing.Point(62, 22)
        Me.cmbAxisCorrectU.Name = "cmbAxisCorrectU"
        Me.cmbAxisCorrectU.RefreshWindow = Nothing
        Me.cmbAxisCorrectU.Size = New System.Drawing.Size(120, 21)
        Me.cmbAxisCorrectU.TabIndex = 80
        Me.cmbAxisCorrectU.UnitNo = -1
        '
        'cmbAxisCorrectW
        '
        Me.cmbAxisCorrectW.DataIdent = "axisCorrectW"
        Me.cmbAxisCorrectW.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.cmbAxisCorrectW.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbAxisCorrectW.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbAxisCorrectW.Location = New System.Drawing.Point(62, 53)
        Me.cmbAxisCorrectW.Name = "cmbAxisCorrectW"
        Me.cmbAxisCorrectW.RefreshWindow = Nothing
        Me.cmbAxisCorrectW.Size = New System.Drawing.Size(120, 21)
        Me.cmbAxisCorrectW.TabIndex = 84
        Me.cmbAxisCorrectW.UnitNo = -1
        '
        'cmbAxisCorrectV
        '
        Me.cmbAxisCorrectV.DataIdent = "axisCorrectV"
        Me.cmbAxisCorrectV.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.cmbAxisCorrectV.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbAxisCorrectV.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbAxisCorrectV.Location = New System.Drawing.Point(274, 22)
        Me.cmbAxisCorrectV.Name = "cmbAxisCorrectV"
        Me.cmbAxisCorrectV.RefreshWindow = Nothing
        Me.cmbAxisCorrectV.Size = New System.Drawing.Size(120, 21)
        Me.cmbAxisCorrectV.TabIndex = 82
        Me.cmbAxisCorrectV.UnitNo = -1
        '
        'lblAxisU3
        '
        Me.lblAxisU3.DataIdent = ""
        Me.lblAxisU3.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblAxisU3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisU3.Location = New System.Drawing.Point(13, 25)
        Me.lblAxisU3.Name = "lblAxisU3"
        Me.lblAxisU3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisU3.RefreshWindow = Nothing
        Me.lblAxisU3.Size = New System.Drawing.Size(60, 19)
        Me.lblAxisU3.StopChangeEvent = True
        Me.lblAxisU3.TabIndex = 79
        Me.lblAxisU3.Text = "U軸 : "
        Me.lblAxisU3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisU3.TextIdent = "lblAxisU"
        Me.lblAxisU3.TransparentBackground = True
        Me.lblAxisU3.UnitNo = -1
        '
        'lblAxisR3
        '
        Me.lblAxisR3.DataIdent = ""
        Me.lblAxisR3.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblAxisR3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisR3.Location = New System.Drawing.Point(225, 56)
        Me.lblAxisR3.Name = "lblAxisR3"
        Me.lblAxisR3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisR3.RefreshWindow = Nothing
        Me.lblAxisR3.Size = New System.Drawing.Size(60, 19)
        Me.lblAxisR3.StopChangeEvent = True
        Me.lblAxisR3.TabIndex = 85
        Me.lblAxisR3.Text = "R軸 : "
        Me.lblAxisR3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisR3.TextIdent = "lblAxisR"
        Me.lblAxisR3.TransparentBackground = True
        Me.lblAxisR3.UnitNo = -1
        '
        'lblAxisV3
        '
        Me.lblAxisV3.DataIdent = ""
        Me.lblAxisV3.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblAxisV3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisV3.Location = New System.Drawing.Point(225, 25)
        Me.lblAxisV3.Name = "lblAxisV3"
        Me.lblAxisV3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisV3.RefreshWindow = Nothing
        Me.lblAxisV3.Size = New System.Drawing.Size(60, 19)
        Me.lblAxisV3.StopChangeEvent = True
        Me.lblAxisV3.TabIndex = 81
        Me.lblAxisV3.Text = "V軸 : "
        Me.lblAxisV3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisV3.TextIdent = "lblAxisV"
        Me.lblAxisV3.TransparentBackground = True
        Me.lblAxisV3.UnitNo = -1
        '
        'lblAxisW3
        '
        Me.lblAxisW3.DataIdent = ""
        Me.lblAxisW3.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblAxisW3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisW3.Location = New System.Drawing.Point(13, 56)
        Me.lblAxisW3.Name = "lblAxisW3"
        Me.lblAxisW3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisW3.RefreshWindow = Nothing
        Me.lblAxisW3.Size = New System.Drawing.Size(60, 19)
        Me.lblAxisW3.StopChangeEvent = True
        Me.lblAxisW3.TabIndex = 83
        Me.lblAxisW3.Text = "W軸 : "
        Me.lblAxisW3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisW3.TextIdent = "lblAxisW"
        Me.lblAxisW3.TransparentBackground = True
        Me.lblAxisW3.UnitNo = -1
        '
        'grpErrorSet
        '
        Me.grpErrorSet.Controls.Add(Me.valErrorY)
        Me.grpErrorSet.Controls.Add(Me.valErrorX)
        Me.grpErrorSet.Controls.Add(Me.lbErrorY)
        Me.grpErrorSet.Controls.Add(Me.lbErrorYVal)
        Me.grpErrorSet.Controls.Add(Me.lbErrorX)
        Me.grpErrorSet.Controls.Add(Me.lbErrorXVal)
        Me.grpErrorSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpErrorSet.FrameWidth = 0
        Me.grpErrorSet.Location = New System.Drawing.Point(13, 141)
        Me.grpErrorSet.Name = "grpErrorSet"
        Me.grpErrorSet.Size = New System.Drawing.Size(437, 68)
        Me.grpErrorSet.TabIndex = 44
        Me.grpErrorSet.TextIdent = ""
        Me.grpErrorSet.TitleColor = System.Drawing.Color.Black
        Me.grpErrorSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpErrorSet.TitleText = ""
        Me.grpErrorSet.TransparentBackground = False
        '
        'valErrorY
        '
        Me.valErrorY.AdjustMode = CType(0, FZ_CustomControl.ARRAYSTYLE)
        Me.valErrorY.DataIdent = "upperErrorY"
        Me.valErrorY.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.valErrorY.DecimalDigits = 6
        Me.valErrorY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valErrorY.Interval = 100
        Me.valErrorY.Location = New System.Drawing.Point(255, 36)
        Me.valErrorY.MaxValue = 99999.999999
        Me.valErrorY.MinValue = 0.0!
        Me.valErrorY.Name = "valErrorY"
        Me.valErrorY.PushChange = 1.0!
        Me.valErrorY.PushMargin = 500
        Me.valErrorY.RefreshWindow = Nothing
        Me.valErrorY.Size = New System.Drawing.Size(170, 25)
        Me.valErrorY.StopChangeEvent = True
        Me.valErrorY.TabIndex = 106
        Me.valErrorY.Text = "ValueSetControl1"
        Me.valErrorY.TextIdent = ""
        Me.valErrorY.TransparentBackground = True
        Me.valErrorY.UnitNo = -1
        Me.valErrorY.Value = 1.0!
        '
        'valErrorX
        '
        Me.valErrorX.AdjustMode = CType(0, FZ_CustomControl.ARRAYSTYLE)
        Me.valErrorX.DataIdent = "upperErrorX"
        Me.valErrorX.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.valErrorX.DecimalDigits = 6
        Me.valErrorX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valErrorX.Interval = 100
        Me.valErrorX.Location = New System.Drawing.Point(255, 6)
        Me.valErrorX.MaxValue = 99999.999999
        Me.valErrorX.MinValue = 0.0!
        Me.valErrorX.Name = "valErrorX"
        Me.valErrorX.PushChange = 1.0!
        Me.valErrorX.PushMargin = 500
        Me.valErrorX.RefreshWindow = Nothing
        Me.valErrorX.Size = New System.Drawing.Size(170, 25)
        Me.valErrorX.StopChangeEvent = True
        Me.valErrorX.TabIndex = 105
        Me.valErrorX.Text = "ValueSetControl1"
        Me.valErrorX.TextIdent = ""
        Me.valErrorX.TransparentBackground = True
        Me.valErrorX.UnitNo = -1
        Me.valErrorX.Value = 1.0!
        '
        'lbErrorY
        '
        Me.lbErrorY.DataIdent = ""
        Me.lbErrorY.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lbErrorY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbErrorY.Location = New System.Drawing.Point(14, 42)
        Me.lbErrorY.Name = "lbErrorY"
        Me.lbErrorY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbErrorY.RefreshWindow = Nothing
        Me.lbErrorY.Size = New System.Drawing.Size(119, 19)
        Me.lbErrorY.StopChangeEvent = True
        Me.lbErrorY.TabIndex = 104
        Me.lbErrorY.Text = "誤差評価値Y ："
        Me.lbErrorY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbErrorY.TextIdent = "lbErrorY"
        Me.lbErrorY.TransparentBackground = True
        Me.lbErrorY.UnitNo = -1
        '
        'lbErrorYVal
        '
        Me.lbErrorYVal.DataIdent = "ErrorY"
        Me.lbErrorYVal.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.lbErrorYVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbErrorYVal.Location = New System.Drawing.Point(141, 42)
        Me.lbErrorYVal.Name = "lbErrorYVal"
        Me.lbErrorYVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbErrorYVal.RefreshWindow = Nothing
        Me.lbErrorYVal.Size = New System.Drawing.Size(94, 19)
        Me.lbErrorYVal.StopChangeEvent = True
        Me.lbErrorYVal.TabIndex = 103
        Me.lbErrorYVal.Text = "0.000000"
        Me.lbErrorYVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbErrorYVal.TextIdent = ""
        Me.lbErrorYVal.TransparentBackground = True
        Me.lbErrorYVal.UnitNo = -1
        '
        'lbErrorX
        '
        Me.lbErrorX.DataIdent = ""
        Me.lbErrorX.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lbErrorX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbErrorX.Location = New System.Drawing.Point(14, 12)
        Me.lbErrorX.Name = "lbErrorX"
        Me.lbErrorX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbErrorX.RefreshWindow = Nothing
        Me.lbErrorX.Size = New System.Drawing.Size(119, 19)
        Me.lbErrorX.StopChangeEvent = True
        Me.lbErrorX.TabIndex = 102
        Me.lbErrorX.Text = "誤差評価値X ："
        Me.lbErrorX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbErrorX.TextIdent = "lbErrorX"
        Me.lbErrorX.TransparentBackground = True
        Me.lbErrorX.UnitNo = -1
        '
        'lbErrorXVal
        '
        Me.lbErrorXVal.DataIdent = "ErrorX"
        Me.lbErrorXVal.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.lbErrorXVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbErrorXVal.Location = New System.Drawing.Point(141, 12)
        Me.lbErrorXVal.Name = "lbErrorXVal"
        Me.lbErrorXVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbErrorXVal.RefreshWindow = Nothing
        Me.lbErrorXVal.Size = New System.Drawing.Size(94, 19)
        Me.lbErrorXVal.StopChangeEvent = True
        Me.lbErrorXVal.TabIndex = 101
        Me.lbErrorXVal.Text = "0.000000"
        Me.lbErrorXVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbErrorXVal.TextIdent = ""
        Me.lbErrorXVal.TransparentBackground = True
        Me.lbErrorXVal.UnitNo = -1
        '
        'rdoParaCorrectON
        '
        Me.rdoParaCorrectON.DataIdent = "axisCorrectFlg"
        Me.rdoParaCorrectON.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.rdoParaCorrectON.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoParaCorrectON.Location = New System.Drawing.Point(225, 25)
        Me.rdoParaCorrectON.Name = "rdoParaCorrectON"
        Me.rdoParaCorrectON.RefreshWindow = Nothing
        Me.rdoParaCorrectON.Size = New System.Drawing.Size(93, 20)
        Me.rdoParaCorrectON.TabIndex = 1
        Me.rdoParaCorrectON.Text = "ON"
        Me.rdoParaCorrectON.TextIdent = "rdoParaCorrectON"
        Me.rdoParaCorrectON.TransparentBackground = True
        Me.rdoParaCorrectON.UnitNo = -1
        Me.rdoParaCorrectON.Value = 1
        '
        'rdoParaCorrectOFF
        '
        Me.rdoParaCorrectOFF.DataIdent = "axisCorrectFlg"
        Me.rdoParaCorrectOFF.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.rdoParaCorrectOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoParaCorrectOFF.Location = New System.Drawing.Point(13, 25)
        Me.rdoParaCorrectOFF.Name = "rdoParaCorrectOFF"
    End Sub

#End Region

End Class
