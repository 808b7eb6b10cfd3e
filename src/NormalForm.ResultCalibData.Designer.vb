Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

	'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart11()
		Me.grpCalibData.Controls.Add(Me.lblE)
		Me.grpCalibData.Controls.Add(Me.lblDataCenterY)
		Me.grpCalibData.Controls.Add(Me.lblCenterY)
		Me.grpCalibData.Controls.Add(Me.lblDataCenterX)
		Me.grpCalibData.Controls.Add(Me.lblDataScaleX)
		Me.grpCalibData.Controls.Add(Me.lblDataScaleY)
		Me.grpCalibData.Controls.Add(Me.lblCenterX)
		Me.grpCalibData.Controls.Add(Me.lblScaleX)
		Me.grpCalibData.Controls.Add(Me.lblScaleY)
		Me.grpCalibData.Controls.Add(Me.lblDataC)
		Me.grpCalibData.Controls.Add(Me.lblDataB)
		Me.grpCalibData.Controls.Add(Me.lblC)
		Me.grpCalibData.Controls.Add(Me.lblA)
		Me.grpCalibData.Controls.Add(Me.lblB)
		Me.grpCalibData.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpCalibData.FrameWidth = 2
		Me.grpCalibData.Location = New System.Drawing.Point(502, 85)
		Me.grpCalibData.Name = "grpCalibData"
		Me.grpCalibData.Size = New System.Drawing.Size(483, 327)
		Me.grpCalibData.TabIndex = 3
		Me.grpCalibData.TextIdent = "grpCalibData"
		Me.grpCalibData.TitleColor = System.Drawing.Color.Black
		Me.grpCalibData.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.grpCalibData.TitleText = "キャリブレーションデータ"
		Me.grpCalibData.TransparentBackground = False
		'
		'lblDataDistortion
		'
		Me.lblDataDistortion.DataIdent = ""
		Me.lblDataDistortion.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataDistortion.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataDistortion.Location = New System.Drawing.Point(379, 267)
		Me.lblDataDistortion.Name = "lblDataDistortion"
		Me.lblDataDistortion.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataDistortion.RefreshWindow = Nothing
		Me.lblDataDistortion.Size = New System.Drawing.Size(60, 20)
		Me.lblDataDistortion.StopChangeEvent = True
		Me.lblDataDistortion.TabIndex = 71
		Me.lblDataDistortion.Text = "無し"
		Me.lblDataDistortion.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataDistortion.TextIdent = ""
		Me.lblDataDistortion.TransparentBackground = True
		Me.lblDataDistortion.UnitNo = -1
		'
		'lblDistortionCorrect
		'
		Me.lblDistortionCorrect.DataIdent = ""
		Me.lblDistortionCorrect.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDistortionCorrect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDistortionCorrect.Location = New System.Drawing.Point(243, 267)
		Me.lblDistortionCorrect.Name = "lblDistortionCorrect"
		Me.lblDistortionCorrect.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDistortionCorrect.RefreshWindow = Nothing
		Me.lblDistortionCorrect.Size = New System.Drawing.Size(130, 20)
		Me.lblDistortionCorrect.StopChangeEvent = True
		Me.lblDistortionCorrect.TabIndex = 70
		Me.lblDistortionCorrect.Text = "レンズ歪み補正 :"
		Me.lblDistortionCorrect.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblDistortionCorrect.TextIdent = "lblDistortion"
		Me.lblDistortionCorrect.TransparentBackground = True
		Me.lblDistortionCorrect.UnitNo = -1
		'
		'lblDataTrapezoidal
		'
		Me.lblDataTrapezoidal.DataIdent = ""
		Me.lblDataTrapezoidal.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataTrapezoidal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataTrapezoidal.Location = New System.Drawing.Point(379, 237)
		Me.lblDataTrapezoidal.Name = "lblDataTrapezoidal"
		Me.lblDataTrapezoidal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataTrapezoidal.RefreshWindow = Nothing
		Me.lblDataTrapezoidal.Size = New System.Drawing.Size(60, 20)
		Me.lblDataTrapezoidal.StopChangeEvent = True
		Me.lblDataTrapezoidal.TabIndex = 69
		Me.lblDataTrapezoidal.Text = "無し"
		Me.lblDataTrapezoidal.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataTrapezoidal.TextIdent = ""
		Me.lblDataTrapezoidal.TransparentBackground = True
		Me.lblDataTrapezoidal.UnitNo = -1
		'
		'lblTrapezoidalCorrect
		'
		Me.lblTrapezoidalCorrect.DataIdent = ""
		Me.lblTrapezoidalCorrect.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblTrapezoidalCorrect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblTrapezoidalCorrect.Location = New System.Drawing.Point(243, 237)
		Me.lblTrapezoidalCorrect.Name = "lblTrapezoidalCorrect"
		Me.lblTrapezoidalCorrect.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblTrapezoidalCorrect.RefreshWindow = Nothing
		Me.lblTrapezoidalCorrect.Size = New System.Drawing.Size(130, 20)
		Me.lblTrapezoidalCorrect.StopChangeEvent = True
		Me.lblTrapezoidalCorrect.TabIndex = 68
		Me.lblTrapezoidalCorrect.Text = "台形歪み補正 :"
		Me.lblTrapezoidalCorrect.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblTrapezoidalCorrect.TextIdent = "lblTrapezoidal"
		Me.lblTrapezoidalCorrect.TransparentBackground = True
		Me.lblTrapezoidalCorrect.UnitNo = -1
		'
		'lblMaxDeflectionYVal
		'
		Me.lblMaxDeflectionYVal.DataIdent = ""
		Me.lblMaxDeflectionYVal.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblMaxDeflectionYVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblMaxDeflectionYVal.Location = New System.Drawing.Point(109, 267)
		Me.lblMaxDeflectionYVal.Name = "lblMaxDeflectionYVal"
		Me.lblMaxDeflectionYVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblMaxDeflectionYVal.RefreshWindow = Nothing
		Me.lblMaxDeflectionYVal.Size = New System.Drawing.Size(100, 18)
		Me.lblMaxDeflectionYVal.StopChangeEvent = True
		Me.lblMaxDeflectionYVal.TabIndex = 67
		Me.lblMaxDeflectionYVal.Text = "0.000000"
		Me.lblMaxDeflectionYVal.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblMaxDeflectionYVal.TextIdent = ""
		Me.lblMaxDeflectionYVal.TransparentBackground = True
		Me.lblMaxDeflectionYVal.UnitNo = -1
		'
		'lblMaxDeflectionY
		'
		Me.lblMaxDeflectionY.DataIdent = ""
		Me.lblMaxDeflectionY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblMaxDeflectionY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblMaxDeflectionY.Location = New System.Drawing.Point(13, 267)
		Me.lblMaxDeflectionY.Name = "lblMaxDeflectionY"
		Me.lblMaxDeflectionY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblMaxDeflectionY.RefreshWindow = Nothing
		Me.lblMaxDeflectionY.Size = New System.Drawing.Size(100, 20)
		Me.lblMaxDeflectionY.StopChangeEvent = True
		Me.lblMaxDeflectionY.TabIndex = 66
		Me.lblMaxDeflectionY.Text = "Y最大誤差："
		Me.lblMaxDeflectionY.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblMaxDeflectionY.TextIdent = "lblMaxDeflectionY"
		Me.lblMaxDeflectionY.TransparentBackground = True
		Me.lblMaxDeflectionY.UnitNo = -1
		'
		'lblMaxDeflectionXVal
		'
		Me.lblMaxDeflectionXVal.DataIdent = ""
		Me.lblMaxDeflectionXVal.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblMaxDeflectionXVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblMaxDeflectionXVal.Location = New System.Drawing.Point(109, 237)
		Me.lblMaxDeflectionXVal.Name = "lblMaxDeflectionXVal"
		Me.lblMaxDeflectionXVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblMaxDeflectionXVal.RefreshWindow = Nothing
		Me.lblMaxDeflectionXVal.Size = New System.Drawing.Size(100, 20)
		Me.lblMaxDeflectionXVal.StopChangeEvent = True
		Me.lblMaxDeflectionXVal.TabIndex = 65
		Me.lblMaxDeflectionXVal.Text = "0.000000"
		Me.lblMaxDeflectionXVal.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblMaxDeflectionXVal.TextIdent = ""
		Me.lblMaxDeflectionXVal.TransparentBackground = True
		Me.lblMaxDeflectionXVal.UnitNo = -1
		'
		'lblMaxDeflectionX
		'
		Me.lblMaxDeflectionX.DataIdent = ""
		Me.lblMaxDeflectionX.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblMaxDeflectionX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblMaxDeflectionX.Location = New System.Drawing.Point(13, 237)
		Me.lblMaxDeflectionX.Name = "lblMaxDeflectionX"
		Me.lblMaxDeflectionX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblMaxDeflectionX.RefreshWindow = Nothing
		Me.lblMaxDeflectionX.Size = New System.Drawing.Size(100, 20)
		Me.lblMaxDeflectionX.StopChangeEvent = True
		Me.lblMaxDeflectionX.TabIndex = 64
		Me.lblMaxDeflectionX.Text = "X最大誤差："
		Me.lblMaxDeflectionX.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblMaxDeflectionX.TextIdent = "lblMaxDeflectionX"
		Me.lblMaxDeflectionX.TransparentBackground = True
		Me.lblMaxDeflectionX.UnitNo = -1
		'
		'btnEdit
		'
		Me.btnEdit.BorderColor = System.Drawing.Color.Empty
		Me.btnEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.Normal
		Me.btnEdit.DataIdent = "calibEditEnable"
		Me.btnEdit.DataType = FZ_CustomControl.DATATYPE.BING_BLN
		Me.btnEdit.DropDownMenu = Nothing
		Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.btnEdit.Icon = Nothing
		Me.btnEdit.IconDisabled = Nothing
		Me.btnEdit.ImageDisabled = Nothing
		Me.btnEdit.ImageEnabledOFF = Nothing
		Me.btnEdit.ImageEnabledON = Nothing
		Me.btnEdit.Location = New System.Drawing.Point(340, 289)
		Me.btnEdit.Name = "btnEdit"
		Me.btnEdit.RefreshWindow = Nothing
		Me.btnEdit.Size = New System.Drawing.Size(120, 32)
		Me.btnEdit.StopChangeEvent = True
		Me.btnEdit.TabIndex = 54
		Me.btnEdit.Text = "直接編集有効"
		Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.btnEdit.TextIdent = "btnEditEnable"
		Me.btnEdit.TransparentBackground = True
		Me.btnEdit.UnitNo = -1
		'
		'lblAlreadyEdit
		'
		Me.lblAlreadyEdit.DataIdent = ""
		Me.lblAlreadyEdit.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblAlreadyEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
		Me.lblAlreadyEdit.ForeColor = System.Drawing.Color.Red
		Me.lblAlreadyEdit.Location = New System.Drawing.Point(13, 300)
		Me.lblAlreadyEdit.Name = "lblAlreadyEdit"
		Me.lblAlreadyEdit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblAlreadyEdit.RefreshWindow = Nothing
		Me.lblAlreadyEdit.Size = New System.Drawing.Size(230, 20)
		Me.lblAlreadyEdit.StopChangeEvent = True
		Me.lblAlreadyEdit.TabIndex = 63
		Me.lblAlreadyEdit.Text = "このデータは直接編集されました"
		Me.lblAlreadyEdit.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblAlreadyEdit.TextIdent = "lblAlreadyEdit"
		Me.lblAlreadyEdit.TransparentBackground = True
		Me.lblAlreadyEdit.UnitNo = -1
		'
		'numF
		'
		Me.numF.BackColor = System.Drawing.Color.White
		Me.numF.DataIdent = "calibParamF_0"
		Me.numF.DataType = FZ_CustomControl.DATATYPE.ACCEPT_NUM_DBL
		Me.numF.DecimalDigits = 6
		Me.numF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.numF.ForeColor = System.Drawing.Color.Black
		Me.numF.Location = New System.Drawing.Point(339, 84)
		Me.numF.MaxValue = 99999.999999R
		Me.numF.Measurement = 0R
		Me.numF.MinValue = -99999.999999R
		Me.numF.Name = "numF"
		Me.numF.RefreshWindow = Nothing
		Me.numF.Size = New System.Drawing.Size(121, 20)
		Me.numF.StopChangeEvent = True
		Me.numF.TabIndex = 62
		Me.numF.TextIdent = ""
		Me.numF.TransparentBackground = False
		Me.numF.UnitNo = -1
		Me.numF.Value = 0R
		Me.numF.Visible = False
		'
		'numE
		'
		Me.numE.BackColor = System.Drawing.Color.White
		Me.numE.DataIdent = "calibParamE_0"
		Me.numE.DataType = FZ_CustomControl.DATATYPE.ACCEPT_NUM_DBL
		Me.numE.DecimalDigits = 6
		Me.numE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.numE.ForeColor = System.Drawing.Color.Black
		Me.numE.Location = New System.Drawing.Point(339, 54)
		Me.numE.MaxValue = 99999.999999R
		Me.numE.Measurement = 0R
		Me.numE.MinValue = -99999.999999R
		Me.numE.Name = "numE"
		Me.numE.RefreshWindow = Nothing
		Me.numE.Size = New System.Drawing.Size(121, 20)
		Me.numE.StopChangeEvent = True
		Me.numE.TabIndex = 62
		Me.numE.TextIdent = ""
		Me.numE.TransparentBackground = False
		Me.numE.UnitNo = -1
		Me.numE.Value = 0R
		Me.numE.Visible = False
		'
		'numD
		'
		Me.numD.BackColor = System.Drawing.Color.White
		Me.numD.DataIdent = "calibParamD_0"
		Me.numD.DataType = FZ_CustomControl.DATATYPE.ACCEPT_NUM_DBL
		Me.numD.DecimalDigits = 6
		Me.numD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.numD.ForeColor = System.Drawing.Color.Black
		Me.numD.Location = New System.Drawing.Point(339, 24)
		Me.numD.MaxValue = 99999.999999R
		Me.numD.Measurement = 0R
		Me.numD.MinValue = -99999.999999R
		Me.numD.Name = "numD"
		Me.numD.RefreshWindow = Nothing
		Me.numD.Size = New System.Drawing.Size(121, 20)
		Me.numD.StopChangeEvent = True
		Me.numD.TabIndex = 62
		Me.numD.TextIdent = ""
		Me.numD.TransparentBackground = False
		Me.numD.UnitNo = -1
		Me.numD.Value = 0R
		Me.numD.Visible = False
		'
		'numA
		'
		Me.numA.BackColor = System.Drawing.Color.White
		Me.numA.DataIdent = "calibParamA_0"
		Me.numA.DataType = FZ_CustomControl.DATATYPE.ACCEPT_NUM_DBL
		Me.numA.DecimalDigits = 6
		Me.numA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.numA.ForeColor = System.Drawing.Color.Black
		Me.numA.Location = New System.Drawing.Point(109, 24)
		Me.numA.MaxValue = 99999.999999R
		Me.numA.Measurement = 0R
		Me.numA.MinValue = -99999.999999R
		Me.numA.Name = "numA"
		Me.numA.RefreshWindow = Nothing
		Me.numA.Size = New System.Drawing.Size(121, 20)
		Me.numA.StopChangeEvent = True
		Me.numA.TabIndex = 62
		Me.numA.TextIdent = ""
		Me.numA.TransparentBackground = False
		Me.numA.UnitNo = -1
		Me.numA.Value = 0R
		Me.numA.Visible = False
		'
		'lblDataA
		'
		Me.lblDataA.DataIdent = ""
		Me.lblDataA.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataA.Location = New System.Drawing.Point(109, 27)
		Me.lblDataA.Name = "lblDataA"
		Me.lblDataA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataA.RefreshWindow = Nothing
		Me.lblDataA.Size = New System.Drawing.Size(100, 20)
		Me.lblDataA.StopChangeEvent = True
		Me.lblDataA.TabIndex = 16
		Me.lblDataA.Text = "1.000000"
		Me.lblDataA.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataA.TextIdent = ""
		Me.lblDataA.TransparentBackground = True
		Me.lblDataA.UnitNo = -1
		'
		'numC
		'
		Me.numC.BackColor = System.Drawing.Color.White
		Me.numC.DataIdent = "calibParamC_0"
		Me.numC.DataType = FZ_CustomControl.DATATYPE.ACCEPT_NUM_DBL
		Me.numC.DecimalDigits = 6
		Me.numC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.numC.ForeColor = System.Drawing.Color.Black
		Me.numC.Location = New System.Drawing.Point(109, 84)
		Me.numC.MaxValue = 99999.999999R
		Me.numC.Measurement = 0R
		Me.numC.MinValue = -99999.999999R
		Me.numC.Name = "numC"
		Me.numC.RefreshWindow = Nothing
		Me.numC.Size = New System.Drawing.Size(121, 20)
		Me.numC.StopChangeEvent = True
		Me.numC.TabIndex = 62
		Me.numC.TextIdent = ""
		Me.numC.TransparentBackground = False
		Me.numC.UnitNo = -1
		Me.numC.Value = 0R
		Me.numC.Visible = False
		'
		'numB
		'
		Me.numB.BackColor = System.Drawing.Color.White
		Me.numB.DataIdent = "calibParamB_0"
		Me.numB.DataType = FZ_CustomControl.DATATYPE.ACCEPT_NUM_DBL
		Me.numB.DecimalDigits = 6
		Me.numB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.numB.ForeColor = System.Drawing.Color.Black
		Me.numB.Location = New System.Drawing.Point(109, 54)
		Me.numB.MaxValue = 99999.999999R
		Me.numB.Measurement = 0R
		Me.numB.MinValue = -99999.999999R
		Me.numB.Name = "numB"
		Me.numB.RefreshWindow = Nothing
		Me.numB.Size = New System.Drawing.Size(121, 20)
		Me.numB.StopChangeEvent = True
		Me.numB.TabIndex = 62
		Me.numB.TextIdent = ""
		Me.numB.TransparentBackground = False
		Me.numB.UnitNo = -1
		Me.numB.Value = 0R
		Me.numB.Visible = False
		'
		'lblDataErrorCenter
		'
		Me.lblDataErrorCenter.DataIdent = ""
		Me.lblDataErrorCenter.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataErrorCenter.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataErrorCenter.Location = New System.Drawing.Point(339, 207)
		Me.lblDataErrorCenter.Name = "lblDataErrorCenter"
		Me.lblDataErrorCenter.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataErrorCenter.RefreshWindow = Nothing
		Me.lblDataErrorCenter.Size = New System.Drawing.Size(100, 20)
		Me.lblDataErrorCenter.StopChangeEvent = True
		Me.lblDataErrorCenter.TabIndex = 47
		Me.lblDataErrorCenter.Text = "0.000000"
		Me.lblDataErrorCenter.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataErrorCenter.TextIdent = ""
		Me.lblDataErrorCenter.TransparentBackground = True
		Me.lblDataErrorCenter.UnitNo = -1
		'
		'lblDataAngleXY
		'
		Me.lblDataAngleXY.DataIdent = ""
		Me.lblDataAngleXY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataAngleXY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataAngleXY.Location = New System.Drawing.Point(339, 177)
		Me.lblDataAngleXY.Name = "lblDataAngleXY"
		Me.lblDataAngleXY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataAngleXY.RefreshWindow = Nothing
		Me.lblDataAngleXY.Size = New System.Drawing.Size(100, 20)
		Me.lblDataAngleXY.StopChangeEvent = True
		Me.lblDataAngleXY.TabIndex = 47
		Me.lblDataAngleXY.Text = "0.000000"
		Me.lblDataAngleXY.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataAngleXY.TextIdent = ""
		Me.lblDataAngleXY.TransparentBackground = True
		Me.lblDataAngleXY.UnitNo = -1
		'
		'lblDataAngleX
		'
		Me.lblDataAngleX.DataIdent = ""
		Me.lblDataAngleX.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataAngleX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataAngleX.Location = New System.Drawing.Point(339, 117)
		Me.lblDataAngleX.Name = "lblDataAngleX"
		Me.lblDataAngleX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataAngleX.RefreshWindow = Nothing
		Me.lblDataAngleX.Size = New System.Drawing.Size(100, 20)
		Me.lblDataAngleX.StopChangeEvent = True
		Me.lblDataAngleX.TabIndex = 45
		Me.lblDataAngleX.Text = "1.000000"
		Me.lblDataAngleX.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataAngleX.TextIdent = ""
		Me.lblDataAngleX.TransparentBackground = True
		Me.lblDataAngleX.UnitNo = -1
		'
		'lblDataAngleY
		'
		Me.lblDataAngleY.DataIdent = ""
		Me.lblDataAngleY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataAngleY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataAngleY.Location = New System.Drawing.Point(339, 147)
		Me.lblDataAngleY.Name = "lblDataAngleY"
		Me.lblDataAngleY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataAngleY.RefreshWindow = Nothing
		Me.lblDataAngleY.Size = New System.Drawing.Size(100, 20)
		Me.lblDataAngleY.StopChangeEvent = True
		Me.lblDataAngleY.TabIndex = 46
		Me.lblDataAngleY.Text = "0.000000"
		Me.lblDataAngleY.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataAngleY.TextIdent = ""
		Me.lblDataAngleY.TransparentBackground = True
		Me.lblDataAngleY.UnitNo = -1
		'
		'lblErrorCenter
		'
		Me.lblErrorCenter.DataIdent = ""
		Me.lblErrorCenter.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblErrorCenter.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblErrorCenter.Location = New System.Drawing.Point(243, 207)
		Me.lblErrorCenter.Name = "lblErrorCenter"
		Me.lblErrorCenter.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblErrorCenter.RefreshWindow = Nothing
		Me.lblErrorCenter.Size = New System.Drawing.Size(91, 20)
		Me.lblErrorCenter.StopChangeEvent = True
		Me.lblErrorCenter.TabIndex = 44
		Me.lblErrorCenter.Text = "誤差評価値 :"
		Me.lblErrorCenter.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblErrorCenter.TextIdent = "lblErrorCenter"
		Me.lblErrorCenter.TransparentBackground = True
		Me.lblErrorCenter.UnitNo = -1
		'
		'lblAngleXY
		'
		Me.lblAngleXY.DataIdent = ""
		Me.lblAngleXY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblAngleXY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblAngleXY.Location = New System.Drawing.Point(243, 177)
		Me.lblAngleXY.Name = "lblAngleXY"
		Me.lblAngleXY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblAngleXY.RefreshWindow = Nothing
		Me.lblAngleXY.Size = New System.Drawing.Size(85, 20)
		Me.lblAngleXY.StopChangeEvent = True
		Me.lblAngleXY.TabIndex = 44
		Me.lblAngleXY.Text = "XY軸角度："
		Me.lblAngleXY.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblAngleXY.TextIdent = "lblAngleXY"
		Me.lblAngleXY.TransparentBackground = True
		Me.lblAngleXY.UnitNo = -1
		'
		'lblAngleX
		'
		Me.lblAngleX.DataIdent = ""
		Me.lblAngleX.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblAngleX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblAngleX.Location = New System.Drawing.Point(243, 117)
		Me.lblAngleX.Name = "lblAngleX"
		Me.lblAngleX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblAngleX.RefreshWindow = Nothing
		Me.lblAngleX.Size = New System.Drawing.Size(85, 20)
		Me.lblAngleX.StopChangeEvent = True
		Me.lblAngleX.TabIndex = 42
		Me.lblAngleX.Text = "X軸角度："
		Me.lblAngleX.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblAngleX.TextIdent = "lblAngleX"
		Me.lblAngleX.TransparentBackground = True
		Me.lblAngleX.UnitNo = -1
		'
		'lblAngleY
		'
		Me.lblAngleY.DataIdent = ""
		Me.lblAngleY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblAngleY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblAngleY.Location = New System.Drawing.Point(243, 147)
		Me.lblAngleY.Name = "lblAngleY"
		Me.lblAngleY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblAngleY.RefreshWindow = Nothing
		Me.lblAngleY.Size = New System.Drawing.Size(85, 20)
		Me.lblAngleY.StopChangeEvent = True
		Me.lblAngleY.TabIndex = 43
		Me.lblAngleY.Text = "Y軸角度："
		Me.lblAngleY.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblAngleY.TextIdent = "lblAngleY"
		Me.lblAngleY.TransparentBackground = True
		Me.lblAngleY.UnitNo = -1
		'
		'lblDataF
		'
		Me.lblDataF.DataIdent = ""
		Me.lblDataF.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataF.Location = New System.Drawing.Point(339, 87)
		Me.lblDataF.Name = "lblDataF"
		Me.lblDataF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataF.RefreshWindow = Nothing
		Me.lblDataF.Size = New System.Drawing.Size(100, 20)
		Me.lblDataF.StopChangeEvent = True
		Me.lblDataF.TabIndex = 41
		Me.lblDataF.Text = "0.000000"
		Me.lblDataF.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataF.TextIdent = ""
		Me.lblDataF.TransparentBackground = True
		Me.lblDataF.UnitNo = -1
		'
		'lblDataD
		'
		Me.lblDataD.DataIdent = ""
		Me.lblDataD.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataD.Location = New System.Drawing.Point(339, 27)
		Me.lblDataD.Name = "lblDataD"
		Me.lblDataD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataD.RefreshWindow = Nothing
		Me.lblDataD.Size = New System.Drawing.Size(100, 20)
		Me.lblDataD.StopChangeEvent = True
		Me.lblDataD.TabIndex = 39
		Me.lblDataD.Text = "1.000000"
		Me.lblDataD.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataD.TextIdent = ""
		Me.lblDataD.TransparentBackground = True
		Me.lblDataD.UnitNo = -1
		'
		'lblDataE
		'
		Me.lblDataE.DataIdent = ""
		Me.lblDataE.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataE.Location = New System.Drawing.Point(339, 57)
		Me.lblDataE.Name = "lblDataE"
		Me.lblDataE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataE.RefreshWindow = Nothing
		Me.lblDataE.Size = New System.Drawing.Size(100, 20)
		Me.lblDataE.StopChangeEvent = True
		Me.lblDataE.TabIndex = 40
		Me.lblDataE.Text = "0.000000"
		Me.lblDataE.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataE.TextIdent = ""
		Me.lblDataE.TransparentBackground = True
		Me.lblDataE.UnitNo = -1
		'
		'lblF
		'
		Me.lblF.DataIdent = ""
		Me.lblF.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblF.Location = New System.Drawing.Point(243, 87)
		Me.lblF.Name = "lblF"
		Me.lblF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblF.RefreshWindow = Nothing
		Me.lblF.Size = New System.Drawing.Size(62, 20)
		Me.lblF.StopChangeEvent = True
		Me.lblF.TabIndex = 38
		Me.lblF.Text = "F："
		Me.lblF.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblF.TextIdent = "lblF"
		Me.lblF.TransparentBackground = True
		Me.lblF.UnitNo = -1
		'
		'lblD
		'
		Me.lblD.DataIdent = ""
		Me.lblD.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblD.Location = New System.Drawing.Point(243, 27)
		Me.lblD.Name = "lblD"
		Me.lblD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblD.RefreshWindow = Nothing
		Me.lblD.Size = New System.Drawing.Size(62, 20)
		Me.lblD.StopChangeEvent = True
		Me.lblD.TabIndex = 36
		Me.lblD.Text = "D："
		Me.lblD.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblD.TextIdent = "lblD"
		Me.lblD.TransparentBackground = True
		Me.lblD.UnitNo = -1
		'
		'lblE
		'
		Me.lblE.DataIdent = ""
		Me.lblE.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblE.Location = New System.Drawing.Point(243, 57)
		Me.lblE.Name = "lblE"
		Me.lblE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblE.RefreshWindow = Nothing
		Me.lblE.Size = New System.Drawing.Size(62, 20)
		Me.lblE.StopChangeEvent = True
		Me.lblE.TabIndex = 37
		Me.lblE.Text = "E："
		Me.lblE.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblE.TextIdent = "lblE"
		Me.lblE.TransparentBackground = True
		Me.lblE.UnitNo = -1
		'
		'lblDataCenterY
		'
		Me.lblDataCenterY.DataIdent = ""
		Me.lblDataCenterY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataCenterY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataCenterY.Location = New System.Drawing.Point(109, 207)
		Me.lblDataCenterY.Name = "lblDataCenterY"
		Me.lblDataCenterY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataCenterY.RefreshWindow = Nothing
		Me.lblDataCenterY.Size = New System.Drawing.Size(100, 20)
		Me.lblDataCenterY.StopChangeEvent = True
		Me.lblDataCenterY.TabIndex = 35
		Me.lblDataCenterY.Text = "0.000000"
		Me.lblDataCenterY.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataCenterY.TextIdent = ""
		Me.lblDataCenterY.TransparentBackground = True
		Me.lblDataCenterY.UnitNo = -1
		'
		'lblCenterY
		'
		Me.lblCenterY.DataIdent = ""
		Me.lblCenterY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblCenterY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblCenterY.Location = New System.Drawing.Point(13, 207)
		Me.lblCenterY.Name = "lblCenterY"
		Me.lblCenterY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblCenterY.RefreshWindow = Nothing
		Me.lblCenterY.Size = New System.Drawing.Size(100, 20)
		Me.lblCenterY.StopChangeEvent = True
		Me.lblCenterY.TabIndex = 34
		Me.lblCenterY.Text = "原点Y："
		Me.lblCenterY.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblCenterY.TextIdent = "lblCenterY"
		Me.lblCenterY.TransparentBackground = True
		Me.lblCenterY.UnitNo = -1
		'
		'lblDataCenterX
		'
		Me.lblDataCenterX.DataIdent = ""
		Me.lblDataCenterX.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataCenterX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataCenterX.Location = New System.Drawing.Point(109, 177)
		Me.lblDataCenterX.Name = "lblDataCenterX"
		Me.lblDataCenterX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataCenterX.RefreshWindow = Nothing
		Me.lblDataCenterX.Size = New System.Drawing.Size(100, 20)
		Me.lblDataCenterX.StopChangeEvent = True
		Me.lblDataCenterX.TabIndex = 30
		Me.lblDataCenterX.Text = "0.000000"
		Me.lblDataCenterX.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataCenterX.TextIdent = ""
		Me.lblDataCenterX.TransparentBackground = True
		Me.lblDataCenterX.UnitNo = -1
		'
		'lblDataScaleX
		'
		Me.lblDataScaleX.DataIdent = ""
		Me.lblDataScaleX.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataScaleX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataScaleX.Location = New System.Drawing.Point(109, 117)
		Me.lblDataScaleX.Name = "lblDataScaleX"
		Me.lblDataScaleX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataScaleX.RefreshWindow = Nothing
		Me.lblDataScaleX.Size = New System.Drawing.Size(100, 20)
		Me.lblDataScaleX.StopChangeEvent = True
		Me.lblDataScaleX.TabIndex = 28
		Me.lblDataScaleX.Text = "1.000000"
		Me.lblDataScaleX.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataScaleX.TextIdent = ""
		Me.lblDataScaleX.TransparentBackground = True
		Me.lblDataScaleX.UnitNo = -1
		'
		'lblDataScaleY
		'
		Me.lblDataScaleY.DataIdent = ""
		Me.lblDataScaleY.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblDataScaleY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblDataScaleY.Location = New System.Drawing.Point(109, 147)
		Me.lblDataScaleY.Name = "lblDataScaleY"
		Me.lblDataScaleY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblDataScaleY.RefreshWindow = Nothing
		Me.lblDataScaleY.Size = New System.Drawing.Size(100, 20)
		Me.lblDataScaleY.StopChangeEvent = True
		Me.lblDataScaleY.TabIndex = 29
		Me.lblDataScaleY.Text = "0.000000"
		Me.lblDataScaleY.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDataScaleY.TextIdent = ""
		Me.lblDataScaleY.TransparentBackground = True
		Me.lblDataScaleY.UnitNo = -1
		'
		'lblCenterX
		'
		Me.lblCenterX.DataIdent = ""
		Me.lblCenterX.DataType = FZ_CustomControl.DATATYPE.READ_ONLY
		Me.lblCenterX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
		Me.lblCenterX.Location = New System.Drawing.Point(13, 177)
		Me.lblCenterX.Name = "lblCenterX"
		Me.lblCenterX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblCenterX.RefreshWindow = Nothing
		Me.lblCenterX.Size = New System.Drawing.Size(100, 20)
		Me.lblCenterX.StopChangeEvent = True
		Me.lblCenterX.TabIndex = 24
		Me.lblCenterX.Text = "原点X："
		Me.lblCenterX.TextAlign = System.Drawing.ContentAlignment.TopLeft
	End Sub

End Class
