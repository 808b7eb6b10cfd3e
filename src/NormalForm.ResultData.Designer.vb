Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'calCurrentAxisW1
        '
        Me.calCurrentAxisW1.StopChangeEvent = True
        Me.calCurrentAxisW1.TabIndex = 24
        Me.calCurrentAxisW1.TextIdent = ""
        Me.calCurrentAxisW1.TransparentBackground = False
        Me.calCurrentAxisW1.UnitNo = -1
        '
        'calCurrentAxisV1
        '
        Me.calCurrentAxisV1.CalculateStr = ""
        Me.calCurrentAxisV1.DataIdent = "currentPosV"
        Me.calCurrentAxisV1.DataType = FZ_CustomControl.DATATYPE.shortType
        Me.calCurrentAxisV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisV1.Location = New System.Drawing.Point(155, 55)
        Me.calCurrentAxisV1.MaxLength = 256
        Me.calCurrentAxisV1.Name = "calCurrentAxisV1"
        Me.calCurrentAxisV1.RefreshWindow = Nothing
        Me.calCurrentAxisV1.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisV1.StopChangeEvent = True
        Me.calCurrentAxisV1.TabIndex = 23
        Me.calCurrentAxisV1.TextIdent = ""
        Me.calCurrentAxisV1.TransparentBackground = False
        Me.calCurrentAxisV1.UnitNo = -1
        '
        'calCurrentAxisU1
        '
        Me.calCurrentAxisU1.CalculateStr = ""
        Me.calCurrentAxisU1.DataIdent = "currentPosU"
        Me.calCurrentAxisU1.DataType = FZ_CustomControl.DATATYPE.shortType
        Me.calCurrentAxisU1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.calCurrentAxisU1.Location = New System.Drawing.Point(155, 25)
        Me.calCurrentAxisU1.MaxLength = 256
        Me.calCurrentAxisU1.Name = "calCurrentAxisU1"
        Me.calCurrentAxisU1.RefreshWindow = Nothing
        Me.calCurrentAxisU1.Size = New System.Drawing.Size(174, 20)
        Me.calCurrentAxisU1.StopChangeEvent = True
        Me.calCurrentAxisU1.TabIndex = 22
        Me.calCurrentAxisU1.TextIdent = ""
        Me.calCurrentAxisU1.TransparentBackground = False
        Me.calCurrentAxisU1.UnitNo = -1
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.grpDisplayData)
        Me.tabMenu3.Controls.Add(Me.grpSamplingData)
        Me.tabMenu3.Controls.Add(Me.grpFirstCalibData)
        Me.tabMenu3.Controls.Add(Me.grpCalibData)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu3.TabIndex = 3
        Me.tabMenu3.Text = "演算結果確認"
        '
        'grpDisplayData
        '
        Me.grpDisplayData.Controls.Add(Me.lblDataNo)
        Me.grpDisplayData.Controls.Add(Me.valDataNo)
        Me.grpDisplayData.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDisplayData.FrameWidth = 2
        Me.grpDisplayData.Location = New System.Drawing.Point(13, 15)
        Me.grpDisplayData.Name = "grpDisplayData"
        Me.grpDisplayData.Size = New System.Drawing.Size(341, 63)
        Me.grpDisplayData.TabIndex = 0
        Me.grpDisplayData.TextIdent = "grpDisplayData"
        Me.grpDisplayData.TitleColor = System.Drawing.Color.Black
        Me.grpDisplayData.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDisplayData.TitleText = "表示設定"
        Me.grpDisplayData.TransparentBackground = False
        '
        'lblDataNo
        '
        Me.lblDataNo.DataIdent = ""
        Me.lblDataNo.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataNo.Location = New System.Drawing.Point(13, 30)
        Me.lblDataNo.Name = "lblDataNo"
        Me.lblDataNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataNo.RefreshWindow = Nothing
        Me.lblDataNo.Size = New System.Drawing.Size(150, 15)
        Me.lblDataNo.StopChangeEvent = True
        Me.lblDataNo.TabIndex = 42
        Me.lblDataNo.Text = "表示データ番号 ："
        Me.lblDataNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDataNo.TextIdent = "lblDataNo"
        Me.lblDataNo.TransparentBackground = True
        Me.lblDataNo.UnitNo = -1
        '
        'valDataNo
        '
        Me.valDataNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.TONARRAY
        Me.valDataNo.DataIdent = "calibDispDataNo"
        Me.valDataNo.DataType = FZ_CustomControl.DATATYPE.longType
        Me.valDataNo.DecimalDigits = 0
        Me.valDataNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valDataNo.Interval = 100
        Me.valDataNo.Location = New System.Drawing.Point(170, 25)
        Me.valDataNo.MaxValue = 7
        Me.valDataNo.MinValue = 0
        Me.valDataNo.Name = "valDataNo"
        Me.valDataNo.PushChange = 1.0R
        Me.valDataNo.PushMargin = 500
        Me.valDataNo.RefreshWindow = Nothing
        Me.valDataNo.Size = New System.Drawing.Size(150, 25)
        Me.valDataNo.StopChangeEvent = True
        Me.valDataNo.TabIndex = 41
        Me.valDataNo.Text = "ValueSetControl1"
        Me.valDataNo.TextIdent = ""
        Me.valDataNo.TransparentBackground = True
        Me.valDataNo.UnitNo = -1
        Me.valDataNo.Value = CType(0, Long)
        '
        'grpSamplingData
        '
        Me.grpSamplingData.Controls.Add(Me.btnStepCounterClear)
        Me.grpSamplingData.Controls.Add(Me.lblScheduleDisplay)
        Me.grpSamplingData.Controls.Add(Me.lstSamplingData)
        Me.grpSamplingData.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpSamplingData.FrameWidth = 2
        Me.grpSamplingData.Location = New System.Drawing.Point(13, 418)
        Me.grpSamplingData.Name = "grpSamplingData"
        Me.grpSamplingData.Size = New System.Drawing.Size(972, 237)
        Me.grpSamplingData.TabIndex = 1
        Me.grpSamplingData.TextIdent = "grpSamplingData"
        Me.grpSamplingData.TitleColor = System.Drawing.Color.Black
        Me.grpSamplingData.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpSamplingData.TitleText = "サンプリングデータ一覧表示"
        Me.grpSamplingData.TransparentBackground = False
        '
        'btnStepCounterClear
        '
        Me.btnStepCounterClear.BorderColor = System.Drawing.Color.Empty
        Me.btnStepCounterClear.ButtonStyle = FZ_CustomControl.ButtonStyle.DisplayType01
        Me.btnStepCounterClear.DataIdent = "stepCounterClear"
        Me.btnStepCounterClear.DataType = FZ_CustomControl.DATATYPE.longType
        Me.btnStepCounterClear.DropDownMenu = Nothing
        Me.btnStepCounterClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnStepCounterClear.Icon = Nothing
        Me.btnStepCounterClear.IconDisabled = Nothing
        Me.btnStepCounterClear.ImageDisabled = Nothing
        Me.btnStepCounterClear.ImageEnabledOFF = Nothing
        Me.btnStepCounterClear.ImageEnabledON = Nothing
        Me.btnStepCounterClear.Location = New System.Drawing.Point(327, 184)
        Me.btnStepCounterClear.Name = "btnStepCounterClear"
        Me.btnStepCounterClear.RefreshWindow = Nothing
        Me.btnStepCounterClear.Size = New System.Drawing.Size(168, 40)
        Me.btnStepCounterClear.StopChangeEvent = True
        Me.btnStepCounterClear.TabIndex = 56
        Me.btnStepCounterClear.Text = "次回計測対象クリア"
        Me.btnStepCounterClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnStepCounterClear.TextIdent = "btnStepCounterClear"
        Me.btnStepCounterClear.TransparentBackground = True
        Me.btnStepCounterClear.UnitNo = -1
        '
        'lblScheduleDisplay
        '
        Me.lblScheduleDisplay.DataIdent = ""
        Me.lblScheduleDisplay.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblScheduleDisplay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblScheduleDisplay.Location = New System.Drawing.Point(25, 196)
        Me.lblScheduleDisplay.Name = "lblScheduleDisplay"
        Me.lblScheduleDisplay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScheduleDisplay.RefreshWindow = Nothing
        Me.lblScheduleDisplay.Size = New System.Drawing.Size(295, 20)
        Me.lblScheduleDisplay.StopChangeEvent = True
        Me.lblScheduleDisplay.TabIndex = 64
        Me.lblScheduleDisplay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScheduleDisplay.TextIdent = ""
        Me.lblScheduleDisplay.TransparentBackground = True
        Me.lblScheduleDisplay.UnitNo = -1
        '
        'lstSamplingData
        '
        Me.lstSamplingData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lstSamplingData.Location = New System.Drawing.Point(25, 30)
        Me.lstSamplingData.Name = "lstSamplingData"
        Me.lstSamplingData.Size = New System.Drawing.Size(905, 143)
        Me.lstSamplingData.TabIndex = 60
        Me.lstSamplingData.UseCompatibleStateImageBehavior = False
        Me.lstSamplingData.View = System.Windows.Forms.View.Details
        '
        'grpFirstCalibData
        '
        Me.grpFirstCalibData.Controls.Add(Me.lblDataAFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataAngleXYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataAngleXFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataAngleYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblAngleXYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblAngleXFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblAngleYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataFFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataDFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblFFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblEFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataCenterYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblCenterYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataCenterXFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataScaleXFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataScaleYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataEFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblCenterXFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblScaleXFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblScaleYFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataCFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblDataBFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblCFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblAFirst)
        Me.grpFirstCalibData.Controls.Add(Me.lblBFirst)
        Me.grpFirstCalibData.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFirstCalibData.FrameWidth = 2
        Me.grpFirstCalibData.Location = New System.Drawing.Point(13, 85)
        Me.grpFirstCalibData.Name = "grpFirstCalibData"
        Me.grpFirstCalibData.Size = New System.Drawing.Size(483, 327)
        Me.grpFirstCalibData.TabIndex = 2
        Me.grpFirstCalibData.TextIdent = "grpFirstCalibData"
        Me.grpFirstCalibData.TitleColor = System.Drawing.Color.Black
        Me.grpFirstCalibData.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpFirstCalibData.TitleText = "初回キャリブレーションデータ"
        Me.grpFirstCalibData.TransparentBackground = False
        '
        'lblDataAFirst
        '
        Me.lblDataAFirst.DataIdent = ""
        Me.lblDataAFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataAFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataAFirst.Location = New System.Drawing.Point(109, 27)
        Me.lblDataAFirst.Name = "lblDataAFirst"
        Me.lblDataAFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataAFirst.RefreshWindow = Nothing
        Me.lblDataAFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataAFirst.StopChangeEvent = True
        Me.lblDataAFirst.TabIndex = 16
        Me.lblDataAFirst.Text = "1.000000"
        Me.lblDataAFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataAFirst.TextIdent = ""
        Me.lblDataAFirst.TransparentBackground = True
        Me.lblDataAFirst.UnitNo = -1
        '
        'lblDataAngleXYFirst
        '
        Me.lblDataAngleXYFirst.DataIdent = ""
        Me.lblDataAngleXYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataAngleXYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataAngleXYFirst.Location = New System.Drawing.Point(339, 177)
        Me.lblDataAngleXYFirst.Name = "lblDataAngleXYFirst"
        Me.lblDataAngleXYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataAngleXYFirst.RefreshWindow = Nothing
        Me.lblDataAngleXYFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataAngleXYFirst.StopChangeEvent = True
        Me.lblDataAngleXYFirst.TabIndex = 47
        Me.lblDataAngleXYFirst.Text = "0.000000"
        Me.lblDataAngleXYFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataAngleXYFirst.TextIdent = ""
        Me.lblDataAngleXYFirst.TransparentBackground = True
        Me.lblDataAngleXYFirst.UnitNo = -1
        '
        'lblDataAngleXFirst
        '
        Me.lblDataAngleXFirst.DataIdent = ""
        Me.lblDataAngleXFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataAngleXFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataAngleXFirst.Location = New System.Drawing.Point(339, 117)
        Me.lblDataAngleXFirst.Name = "lblDataAngleXFirst"
        Me.lblDataAngleXFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataAngleXFirst.RefreshWindow = Nothing
        Me.lblDataAngleXFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataAngleXFirst.StopChangeEvent = True
        Me.lblDataAngleXFirst.TabIndex = 45
        Me.lblDataAngleXFirst.Text = "1.000000"
        Me.lblDataAngleXFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataAngleXFirst.TextIdent = ""
        Me.lblDataAngleXFirst.TransparentBackground = True
        Me.lblDataAngleXFirst.UnitNo = -1
        '
        'lblDataAngleYFirst
        '
        Me.lblDataAngleYFirst.DataIdent = ""
        Me.lblDataAngleYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataAngleYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataAngleYFirst.Location = New System.Drawing.Point(339, 147)
        Me.lblDataAngleYFirst.Name = "lblDataAngleYFirst"
        Me.lblDataAngleYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataAngleYFirst.RefreshWindow = Nothing
        Me.lblDataAngleYFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataAngleYFirst.StopChangeEvent = True
        Me.lblDataAngleYFirst.TabIndex = 46
        Me.lblDataAngleYFirst.Text = "0.000000"
        Me.lblDataAngleYFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataAngleYFirst.TextIdent = ""
        Me.lblDataAngleYFirst.TransparentBackground = True
        Me.lblDataAngleYFirst.UnitNo = -1
        '
        'lblAngleXYFirst
        '
        Me.lblAngleXYFirst.DataIdent = ""
        Me.lblAngleXYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblAngleXYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAngleXYFirst.Location = New System.Drawing.Point(243, 177)
        Me.lblAngleXYFirst.Name = "lblAngleXYFirst"
        Me.lblAngleXYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAngleXYFirst.RefreshWindow = Nothing
        Me.lblAngleXYFirst.Size = New System.Drawing.Size(85, 20)
        Me.lblAngleXYFirst.StopChangeEvent = True
        Me.lblAngleXYFirst.TabIndex = 44
        Me.lblAngleXYFirst.Text = "XY軸角度："
        Me.lblAngleXYFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAngleXYFirst.TextIdent = "lblAngleXY"
        Me.lblAngleXYFirst.TransparentBackground = True
        Me.lblAngleXYFirst.UnitNo = -1
        '
        'lblAngleXFirst
        '
        Me.lblAngleXFirst.DataIdent = ""
        Me.lblAngleXFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblAngleXFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAngleXFirst.Location = New System.Drawing.Point(243, 117)
        Me.lblAngleXFirst.Name = "lblAngleXFirst"
        Me.lblAngleXFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAngleXFirst.RefreshWindow = Nothing
        Me.lblAngleXFirst.Size = New System.Drawing.Size(85, 20)
        Me.lblAngleXFirst.StopChangeEvent = True
        Me.lblAngleXFirst.TabIndex = 42
        Me.lblAngleXFirst.Text = "X軸角度："
        Me.lblAngleXFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAngleXFirst.TextIdent = "lblAngleX"
        Me.lblAngleXFirst.TransparentBackground = True
        Me.lblAngleXFirst.UnitNo = -1
        '
        'lblAngleYFirst
        '
        Me.lblAngleYFirst.DataIdent = ""
        Me.lblAngleYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblAngleYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAngleYFirst.Location = New System.Drawing.Point(243, 147)
        Me.lblAngleYFirst.Name = "lblAngleYFirst"
        Me.lblAngleYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAngleYFirst.RefreshWindow = Nothing
        Me.lblAngleYFirst.Size = New System.Drawing.Size(85, 20)
        Me.lblAngleYFirst.StopChangeEvent = True
        Me.lblAngleYFirst.TabIndex = 43
        Me.lblAngleYFirst.Text = "Y軸角度："
        Me.lblAngleYFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAngleYFirst.TextIdent = "lblAngleY"
        Me.lblAngleYFirst.TransparentBackground = True
        Me.lblAngleYFirst.UnitNo = -1
        '
        'lblDataFFirst
        '
        Me.lblDataFFirst.DataIdent = ""
        Me.lblDataFFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataFFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataFFirst.Location = New System.Drawing.Point(339, 87)
        Me.lblDataFFirst.Name = "lblDataFFirst"
        Me.lblDataFFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataFFirst.RefreshWindow = Nothing
        Me.lblDataFFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataFFirst.StopChangeEvent = True
        Me.lblDataFFirst.TabIndex = 41
        Me.lblDataFFirst.Text = "0.000000"
        Me.lblDataFFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataFFirst.TextIdent = ""
        Me.lblDataFFirst.TransparentBackground = True
        Me.lblDataFFirst.UnitNo = -1
        '
        'lblDataDFirst
        '
        Me.lblDataDFirst.DataIdent = ""
        Me.lblDataDFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataDFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataDFirst.Location = New System.Drawing.Point(339, 27)
        Me.lblDataDFirst.Name = "lblDataDFirst"
        Me.lblDataDFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataDFirst.RefreshWindow = Nothing
        Me.lblDataDFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataDFirst.StopChangeEvent = True
        Me.lblDataDFirst.TabIndex = 39
        Me.lblDataDFirst.Text = "1.000000"
        Me.lblDataDFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataDFirst.TextIdent = ""
        Me.lblDataDFirst.TransparentBackground = True
        Me.lblDataDFirst.UnitNo = -1
        '
        'lblFFirst
        '
        Me.lblFFirst.DataIdent = ""
        Me.lblFFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblFFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFFirst.Location = New System.Drawing.Point(243, 87)
        Me.lblFFirst.Name = "lblFFirst"
        Me.lblFFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFFirst.RefreshWindow = Nothing
        Me.lblFFirst.Size = New System.Drawing.Size(62, 20)
        Me.lblFFirst.StopChangeEvent = True
        Me.lblFFirst.TabIndex = 38
        Me.lblFFirst.Text = "F："
        Me.lblFFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFFirst.TextIdent = "lblF"
        Me.lblFFirst.TransparentBackground = True
        Me.lblFFirst.UnitNo = -1
        '
        'lblDFirst
        '
        Me.lblDFirst.DataIdent = ""
        Me.lblDFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDFirst.Location = New System.Drawing.Point(243, 27)
        Me.lblDFirst.Name = "lblDFirst"
        Me.lblDFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDFirst.RefreshWindow = Nothing
        Me.lblDFirst.Size = New System.Drawing.Size(62, 20)
        Me.lblDFirst.StopChangeEvent = True
        Me.lblDFirst.TabIndex = 36
        Me.lblDFirst.Text = "D："
        Me.lblDFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDFirst.TextIdent = "lblD"
        Me.lblDFirst.TransparentBackground = True
        Me.lblDFirst.UnitNo = -1
        '
        'lblEFirst
        '
        Me.lblEFirst.DataIdent = ""
        Me.lblEFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblEFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblEFirst.Location = New System.Drawing.Point(243, 57)
        Me.lblEFirst.Name = "lblEFirst"
        Me.lblEFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEFirst.RefreshWindow = Nothing
        Me.lblEFirst.Size = New System.Drawing.Size(62, 20)
        Me.lblEFirst.StopChangeEvent = True
        Me.lblEFirst.TabIndex = 37
        Me.lblEFirst.Text = "E："
        Me.lblEFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEFirst.TextIdent = "lblE"
        Me.lblEFirst.TransparentBackground = True
        Me.lblEFirst.UnitNo = -1
        '
        'lblDataCenterYFirst
        '
        Me.lblDataCenterYFirst.DataIdent = ""
        Me.lblDataCenterYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataCenterYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataCenterYFirst.Location = New System.Drawing.Point(109, 207)
        Me.lblDataCenterYFirst.Name = "lblDataCenterYFirst"
        Me.lblDataCenterYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataCenterYFirst.RefreshWindow = Nothing
        Me.lblDataCenterYFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataCenterYFirst.StopChangeEvent = True
        Me.lblDataCenterYFirst.TabIndex = 35
        Me.lblDataCenterYFirst.Text = "0.000000"
        Me.lblDataCenterYFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataCenterYFirst.TextIdent = ""
        Me.lblDataCenterYFirst.TransparentBackground = True
        Me.lblDataCenterYFirst.UnitNo = -1
        '
        'lblCenterYFirst
        '
        Me.lblCenterYFirst.DataIdent = ""
        Me.lblCenterYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblCenterYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterYFirst.Location = New System.Drawing.Point(13, 207)
        Me.lblCenterYFirst.Name = "lblCenterYFirst"
        Me.lblCenterYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterYFirst.RefreshWindow = Nothing
        Me.lblCenterYFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblCenterYFirst.StopChangeEvent = True
        Me.lblCenterYFirst.TabIndex = 34
        Me.lblCenterYFirst.Text = "原点Y："
        Me.lblCenterYFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCenterYFirst.TextIdent = "lblCenterY"
        Me.lblCenterYFirst.TransparentBackground = True
        Me.lblCenterYFirst.UnitNo = -1
        '
        'lblDataCenterXFirst
        '
        Me.lblDataCenterXFirst.DataIdent = ""
        Me.lblDataCenterXFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataCenterXFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataCenterXFirst.Location = New System.Drawing.Point(109, 177)
        Me.lblDataCenterXFirst.Name = "lblDataCenterXFirst"
        Me.lblDataCenterXFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataCenterXFirst.RefreshWindow = Nothing
        Me.lblDataCenterXFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataCenterXFirst.StopChangeEvent = True
        Me.lblDataCenterXFirst.TabIndex = 30
        Me.lblDataCenterXFirst.Text = "0.000000"
        Me.lblDataCenterXFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataCenterXFirst.TextIdent = ""
        Me.lblDataCenterXFirst.TransparentBackground = True
        Me.lblDataCenterXFirst.UnitNo = -1
        '
        'lblDataScaleXFirst
        '
        Me.lblDataScaleXFirst.DataIdent = ""
        Me.lblDataScaleXFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataScaleXFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataScaleXFirst.Location = New System.Drawing.Point(109, 117)
        Me.lblDataScaleXFirst.Name = "lblDataScaleXFirst"
        Me.lblDataScaleXFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataScaleXFirst.RefreshWindow = Nothing
        Me.lblDataScaleXFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataScaleXFirst.StopChangeEvent = True
        Me.lblDataScaleXFirst.TabIndex = 28
        Me.lblDataScaleXFirst.Text = "1.000000"
        Me.lblDataScaleXFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataScaleXFirst.TextIdent = ""
        Me.lblDataScaleXFirst.TransparentBackground = True
        Me.lblDataScaleXFirst.UnitNo = -1
        '
        'lblDataScaleYFirst
        '
        Me.lblDataScaleYFirst.DataIdent = ""
        Me.lblDataScaleYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataScaleYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataScaleYFirst.Location = New System.Drawing.Point(109, 147)
        Me.lblDataScaleYFirst.Name = "lblDataScaleYFirst"
        Me.lblDataScaleYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataScaleYFirst.RefreshWindow = Nothing
        Me.lblDataScaleYFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataScaleYFirst.StopChangeEvent = True
        Me.lblDataScaleYFirst.TabIndex = 29
        Me.lblDataScaleYFirst.Text = "0.000000"
        Me.lblDataScaleYFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataScaleYFirst.TextIdent = ""
        Me.lblDataScaleYFirst.TransparentBackground = True
        Me.lblDataScaleYFirst.UnitNo = -1
        '
        'lblDataEFirst
        '
        Me.lblDataEFirst.DataIdent = ""
        Me.lblDataEFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataEFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataEFirst.Location = New System.Drawing.Point(339, 57)
        Me.lblDataEFirst.Name = "lblDataEFirst"
        Me.lblDataEFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataEFirst.RefreshWindow = Nothing
        Me.lblDataEFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataEFirst.StopChangeEvent = True
        Me.lblDataEFirst.TabIndex = 40
        Me.lblDataEFirst.Text = "0.000000"
        Me.lblDataEFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataEFirst.TextIdent = ""
        Me.lblDataEFirst.TransparentBackground = True
        Me.lblDataEFirst.UnitNo = -1
        '
        'lblCenterXFirst
        '
        Me.lblCenterXFirst.DataIdent = ""
        Me.lblCenterXFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblCenterXFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterXFirst.Location = New System.Drawing.Point(13, 177)
        Me.lblCenterXFirst.Name = "lblCenterXFirst"
        Me.lblCenterXFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterXFirst.RefreshWindow = Nothing
        Me.lblCenterXFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblCenterXFirst.StopChangeEvent = True
        Me.lblCenterXFirst.TabIndex = 24
        Me.lblCenterXFirst.Text = "原点X："
        Me.lblCenterXFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCenterXFirst.TextIdent = "lblCenterX"
        Me.lblCenterXFirst.TransparentBackground = True
        Me.lblCenterXFirst.UnitNo = -1
        '
        'lblScaleXFirst
        '
        Me.lblScaleXFirst.DataIdent = ""
        Me.lblScaleXFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblScaleXFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblScaleXFirst.Location = New System.Drawing.Point(13, 117)
        Me.lblScaleXFirst.Name = "lblScaleXFirst"
        Me.lblScaleXFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScaleXFirst.RefreshWindow = Nothing
        Me.lblScaleXFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblScaleXFirst.StopChangeEvent = True
        Me.lblScaleXFirst.TabIndex = 22
        Me.lblScaleXFirst.Text = "X倍率："
        Me.lblScaleXFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScaleXFirst.TextIdent = "lblScaleX"
        Me.lblScaleXFirst.TransparentBackground = True
        Me.lblScaleXFirst.UnitNo = -1
        '
        'lblScaleYFirst
        '
        Me.lblScaleYFirst.DataIdent = ""
        Me.lblScaleYFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblScaleYFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblScaleYFirst.Location = New System.Drawing.Point(13, 147)
        Me.lblScaleYFirst.Name = "lblScaleYFirst"
        Me.lblScaleYFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScaleYFirst.RefreshWindow = Nothing
        Me.lblScaleYFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblScaleYFirst.StopChangeEvent = True
        Me.lblScaleYFirst.TabIndex = 23
        Me.lblScaleYFirst.Text = "Y倍率："
        Me.lblScaleYFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScaleYFirst.TextIdent = "lblScaleY"
        Me.lblScaleYFirst.TransparentBackground = True
        Me.lblScaleYFirst.UnitNo = -1
        '
        'lblDataCFirst
        '
        Me.lblDataCFirst.DataIdent = ""
        Me.lblDataCFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataCFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataCFirst.Location = New System.Drawing.Point(109, 87)
        Me.lblDataCFirst.Name = "lblDataCFirst"
        Me.lblDataCFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataCFirst.RefreshWindow = Nothing
        Me.lblDataCFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataCFirst.StopChangeEvent = True
        Me.lblDataCFirst.TabIndex = 18
        Me.lblDataCFirst.Text = "0.000000"
        Me.lblDataCFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataCFirst.TextIdent = ""
        Me.lblDataCFirst.TransparentBackground = True
        Me.lblDataCFirst.UnitNo = -1
        '
        'lblDataBFirst
        '
        Me.lblDataBFirst.DataIdent = ""
        Me.lblDataBFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblDataBFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDataBFirst.Location = New System.Drawing.Point(109, 57)
        Me.lblDataBFirst.Name = "lblDataBFirst"
        Me.lblDataBFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDataBFirst.RefreshWindow = Nothing
        Me.lblDataBFirst.Size = New System.Drawing.Size(100, 20)
        Me.lblDataBFirst.StopChangeEvent = True
        Me.lblDataBFirst.TabIndex = 17
        Me.lblDataBFirst.Text = "0.000000"
        Me.lblDataBFirst.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDataBFirst.TextIdent = ""
        Me.lblDataBFirst.TransparentBackground = True
        Me.lblDataBFirst.UnitNo = -1
        '
        'lblCFirst
        '
        Me.lblCFirst.DataIdent = ""
        Me.lblCFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblCFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCFirst.Location = New System.Drawing.Point(13, 87)
        Me.lblCFirst.Name = "lblCFirst"
        Me.lblCFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCFirst.RefreshWindow = Nothing
        Me.lblCFirst.Size = New System.Drawing.Size(60, 20)
        Me.lblCFirst.StopChangeEvent = True
        Me.lblCFirst.TabIndex = 11
        Me.lblCFirst.Text = "C："
        Me.lblCFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCFirst.TextIdent = "lblC"
        Me.lblCFirst.TransparentBackground = True
        Me.lblCFirst.UnitNo = -1
        '
        'lblAFirst
        '
        Me.lblAFirst.DataIdent = ""
        Me.lblAFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblAFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAFirst.Location = New System.Drawing.Point(13, 27)
        Me.lblAFirst.Name = "lblAFirst"
        Me.lblAFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAFirst.RefreshWindow = Nothing
        Me.lblAFirst.Size = New System.Drawing.Size(60, 20)
        Me.lblAFirst.StopChangeEvent = True
        Me.lblAFirst.TabIndex = 5
        Me.lblAFirst.Text = "A："
        Me.lblAFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAFirst.TextIdent = "lblA"
        Me.lblAFirst.TransparentBackground = True
        Me.lblAFirst.UnitNo = -1
        '
        'lblBFirst
        '
        Me.lblBFirst.DataIdent = ""
        Me.lblBFirst.DataType = FZ_CustomControl.DATATYPE.none
        Me.lblBFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblBFirst.Location = New System.Drawing.Point(13, 57)
        Me.lblBFirst.Name = "lblBFirst"
        Me.lblBFirst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblBFirst.RefreshWindow = Nothing
        Me.lblBFirst.Size = New System.Drawing.Size(60, 20)
        Me.lblBFirst.StopChangeEvent = True
        Me.lblBFirst.TabIndex = 10
        Me.lblBFirst.Text = "B："
        Me.lblBFirst.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBFirst.TextIdent = "lblB"
        Me.lblBFirst.TransparentBackground = True
        Me.lblBFirst.UnitNo = -1
        '
        'grpCalibData
        '
        Me.grpCalibData.Controls.Add(Me.lblDataDistortion)
        Me.grpCalibData.Controls.Add(Me.lblDistortionCorrect)
        Me.grpCalibData.Controls.Add(Me.lblDataTrapezoidal)
        Me.grpCalibData.Controls.Add(Me.lblTrapezoidalCorrect)
        Me.grpCalibData.Controls.Add(Me.lblMaxDeflectionYVal)
        Me.grpCalibData.Controls.Add(Me.lblMaxDeflectionY)
        Me.grpCalibData.Controls.Add(Me.lblMaxDeflectionXVal)
        Me.grpCalibData.Controls.Add(Me.lblMaxDeflectionX)
        Me.grpCalibData.Controls.Add(Me.btnEdit)
        Me.grpCalibData.Controls.Add(Me.lblAlreadyEdit)
        Me.grpCalibData.Controls.Add(Me.numF)
        Me.grpCalibData.Controls.Add(Me.numE)
        Me.grpCalibData.Controls.Add(Me.numD)
        Me.grpCalibData.Controls.Add(Me.numA)
        Me.grpCalibData.Controls.Add(Me.lblDataA)
        Me.grpCalibData.Controls.Add(Me.numC)
        Me.grpCalibData.Controls.Add(Me.numB)
        Me.grpCalibData.Controls.Add(Me.lblDataErrorCenter)
        Me.grpCalibData.Controls.Add(Me.lblDataAngleXY)
        Me.grpCalibData.Controls.Add(Me.lblDataAngleX)
        Me.grpCalibData.Controls.Add(Me.lblDataAngleY)
        Me.grpCalibData.Controls.Add(Me.lblErrorCenter)
        Me.grpCalibData.Controls.Add(Me.lblAngleXY)
        Me.grpCalibData.Controls.Add(Me.lblAngleX)
        Me.grpCalibData.Controls.Add(Me.lblAngleY)
        Me.grpCalibData.Controls.Add(Me.lblDataF)
        Me.grpCalibData.Controls.Add(Me.lblDataD)
        Me.grpCalibData.Controls.Add(Me.lblDataE)
        Me.grpCalibData.Controls.Add(Me.lblF)
        Me.grpCalibData.Controls.Add(Me.lblD)
    End Sub


End Class
