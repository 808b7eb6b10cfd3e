<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewRangeDetailSetting
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.imgMain = New FZ_CustomControl.SetupImageWindow()
        Me.grpViewRange = New FZ_CustomControl.GroupPanel()
        Me.lblUnitNoDetection = New FZ_CustomControl.LabelEx()
        Me.ucbUnitNoDetection = New FZ_CustomControl.UnitComboBox()
        Me.lblPosYVal = New FZ_CustomControl.LabelEx()
        Me.lblPosY = New FZ_CustomControl.LabelEx()
        Me.lblPosXVal = New FZ_CustomControl.LabelEx()
        Me.lblPosX = New FZ_CustomControl.LabelEx()
        Me.lblUnitVal = New FZ_CustomControl.LabelEx()
        Me.valDipDataNo = New FZ_CustomControl.ValueSetControl()
        Me.lblUnit = New FZ_CustomControl.LabelEx()
        Me.lblDispDataNo = New FZ_CustomControl.LabelEx()
        Me.grpThisCalibSetting = New FZ_CustomControl.GroupPanel()
        Me.lblRangeLower = New FZ_CustomControl.LabelEx()
        Me.lblRangeUpper = New FZ_CustomControl.LabelEx()
        Me.limViewRange = New FZ_CustomControl.LimitSlider()
        Me.lblViewRange = New FZ_CustomControl.LabelEx()
        Me.figsetArea = New FZ_CustomControl.FigureSetControl()
        Me.lblMessage2 = New FZ_CustomControl.LabelEx()
        Me.lblMessage1 = New FZ_CustomControl.LabelEx()
        Me.btnCancel = New FZ_CustomControl.ImageButton()
        Me.btnOK = New FZ_CustomControl.ImageButton()
        Me.grpDisplay = New FZ_CustomControl.GroupPanel()
        Me.chkInputImage = New FZ_CustomControl.CheckBoxEx()
        Me.imgMainToolStrip = New FZ_CustomControl.SetupImageWindowToolStrip()
        Me.grpViewRange.SuspendLayout()
        Me.grpThisCalibSetting.SuspendLayout()
        Me.grpDisplay.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.CurrentCursorState = FZ_CustomControl.CursorState.NORMAL
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.HandMode = False
        Me.imgMain.IgnoreHandMode = False
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1.0R
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 1
        Me.imgMain.TabIndex = 2
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100.0R
        '
        'grpViewRange
        '
        Me.grpViewRange.Controls.Add(Me.lblUnitNoDetection)
        Me.grpViewRange.Controls.Add(Me.ucbUnitNoDetection)
        Me.grpViewRange.Controls.Add(Me.lblPosYVal)
        Me.grpViewRange.Controls.Add(Me.lblPosY)
        Me.grpViewRange.Controls.Add(Me.lblPosXVal)
        Me.grpViewRange.Controls.Add(Me.lblPosX)
        Me.grpViewRange.Controls.Add(Me.lblUnitVal)
        Me.grpViewRange.Controls.Add(Me.valDipDataNo)
        Me.grpViewRange.Controls.Add(Me.lblUnit)
        Me.grpViewRange.Controls.Add(Me.lblDispDataNo)
        Me.grpViewRange.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpViewRange.FrameWidth = 2
        Me.grpViewRange.Location = New System.Drawing.Point(13, 15)
        Me.grpViewRange.Name = "grpViewRange"
        Me.grpViewRange.Size = New System.Drawing.Size(334, 184)
        Me.grpViewRange.TabIndex = 75
        Me.grpViewRange.TextIdent = "grpViewRange"
        Me.grpViewRange.TitleColor = System.Drawing.Color.Black
        Me.grpViewRange.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpViewRange.TitleText = "有効視野範囲確認設定"
        Me.grpViewRange.TransparentBackground = False
        '
        'lblUnitNoDetection
        '
        Me.lblUnitNoDetection.DataIdent = ""
        Me.lblUnitNoDetection.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblUnitNoDetection.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUnitNoDetection.Location = New System.Drawing.Point(13, 146)
        Me.lblUnitNoDetection.Name = "lblUnitNoDetection"
        Me.lblUnitNoDetection.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnitNoDetection.RefreshWindow = Nothing
        Me.lblUnitNoDetection.Size = New System.Drawing.Size(100, 16)
        Me.lblUnitNoDetection.StopChangeEvent = True
        Me.lblUnitNoDetection.TabIndex = 51
        Me.lblUnitNoDetection.Text = "検出ユニット ："
        Me.lblUnitNoDetection.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnitNoDetection.TextIdent = "lblUnitNoDetection"
        Me.lblUnitNoDetection.TransparentBackground = True
        Me.lblUnitNoDetection.UnitNo = -1
        '
        'ucbUnitNoDetection
        '
        Me.ucbUnitNoDetection.DataIdent = "unitNoDetection"
        Me.ucbUnitNoDetection.DataType = FZ_CustomControl.DATATYPE.NUMERIC
        Me.ucbUnitNoDetection.FilterCategories = Nothing
        Me.ucbUnitNoDetection.FilterCategory = 0
        Me.ucbUnitNoDetection.FilterItemName = "Search|ShapeSearch3"
        Me.ucbUnitNoDetection.ItemNo = -1
        Me.ucbUnitNoDetection.Location = New System.Drawing.Point(128, 142)
        Me.ucbUnitNoDetection.MaxUnitNo = -1
        Me.ucbUnitNoDetection.MinUnitNo = -1
        Me.ucbUnitNoDetection.Name = "ucbUnitNoDetection"
        Me.ucbUnitNoDetection.NothingString = ""
        Me.ucbUnitNoDetection.RefreshEnabled = True
        Me.ucbUnitNoDetection.RefreshWindow = Me.imgMain
        Me.ucbUnitNoDetection.Size = New System.Drawing.Size(200, 22)
        Me.ucbUnitNoDetection.StopChangeEvent = True
        Me.ucbUnitNoDetection.SupportNothing = True
        Me.ucbUnitNoDetection.TabIndex = 322
        Me.ucbUnitNoDetection.TextIdent = ""
        Me.ucbUnitNoDetection.TransparentBackground = True
        Me.ucbUnitNoDetection.UnitNo = -1
        '
        'lblPosYVal
        '
        Me.lblPosYVal.DataIdent = ""
        Me.lblPosYVal.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblPosYVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblPosYVal.Location = New System.Drawing.Point(163, 116)
        Me.lblPosYVal.Name = "lblPosYVal"
        Me.lblPosYVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPosYVal.RefreshWindow = Nothing
        Me.lblPosYVal.Size = New System.Drawing.Size(165, 16)
        Me.lblPosYVal.StopChangeEvent = True
        Me.lblPosYVal.TabIndex = 50
        Me.lblPosYVal.Text = "U4.Y"
        Me.lblPosYVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPosYVal.TextIdent = ""
        Me.lblPosYVal.TransparentBackground = True
        Me.lblPosYVal.UnitNo = -1
        '
        'lblPosY
        '
        Me.lblPosY.DataIdent = ""
        Me.lblPosY.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblPosY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblPosY.Location = New System.Drawing.Point(13, 116)
        Me.lblPosY.Name = "lblPosY"
        Me.lblPosY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPosY.RefreshWindow = Nothing
        Me.lblPosY.Size = New System.Drawing.Size(134, 16)
        Me.lblPosY.StopChangeEvent = True
        Me.lblPosY.TabIndex = 49
        Me.lblPosY.Text = "位置Y ："
        Me.lblPosY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPosY.TextIdent = ""
        Me.lblPosY.TransparentBackground = True
        Me.lblPosY.UnitNo = -1
        '
        'lblPosXVal
        '
        Me.lblPosXVal.DataIdent = ""
        Me.lblPosXVal.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblPosXVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblPosXVal.Location = New System.Drawing.Point(163, 86)
        Me.lblPosXVal.Name = "lblPosXVal"
        Me.lblPosXVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPosXVal.RefreshWindow = Nothing
        Me.lblPosXVal.Size = New System.Drawing.Size(165, 16)
        Me.lblPosXVal.StopChangeEvent = True
        Me.lblPosXVal.TabIndex = 48
        Me.lblPosXVal.Text = "U4.X"
        Me.lblPosXVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPosXVal.TextIdent = ""
        Me.lblPosXVal.TransparentBackground = True
        Me.lblPosXVal.UnitNo = -1
        '
        'lblPosX
        '
        Me.lblPosX.DataIdent = ""
        Me.lblPosX.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblPosX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblPosX.Location = New System.Drawing.Point(13, 86)
        Me.lblPosX.Name = "lblPosX"
        Me.lblPosX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPosX.RefreshWindow = Nothing
        Me.lblPosX.Size = New System.Drawing.Size(134, 16)
        Me.lblPosX.StopChangeEvent = True
        Me.lblPosX.TabIndex = 47
        Me.lblPosX.Text = "位置X ："
        Me.lblPosX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPosX.TextIdent = ""
        Me.lblPosX.TransparentBackground = True
        Me.lblPosX.UnitNo = -1
        '
        'lblUnitVal
        '
        Me.lblUnitVal.DataIdent = ""
        Me.lblUnitVal.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblUnitVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUnitVal.Location = New System.Drawing.Point(163, 56)
        Me.lblUnitVal.Name = "lblUnitVal"
        Me.lblUnitVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnitVal.RefreshWindow = Nothing
        Me.lblUnitVal.Size = New System.Drawing.Size(165, 15)
        Me.lblUnitVal.StopChangeEvent = True
        Me.lblUnitVal.TabIndex = 46
        Me.lblUnitVal.Text = "0.カメラ入力画像 FH"
        Me.lblUnitVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnitVal.TextIdent = ""
        Me.lblUnitVal.TransparentBackground = True
        Me.lblUnitVal.UnitNo = -1
        '
        'valDipDataNo
        '
        Me.valDipDataNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.ONEDIMENSION_UNIT
        Me.valDipDataNo.DataIdent = "dispDataNo"
        Me.valDipDataNo.DataType = FZ_CustomControl.DATATYPE.NUMERIC
        Me.valDipDataNo.DecimalDigits = 0
        Me.valDipDataNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valDipDataNo.Interval = 100
        Me.valDipDataNo.Location = New System.Drawing.Point(163, 21)
        Me.valDipDataNo.MaxValue = 7.0R
        Me.valDipDataNo.MinValue = 0.0R
        Me.valDipDataNo.Name = "valDipDataNo"
        Me.valDipDataNo.PushChange = 1.0R
        Me.valDipDataNo.PushMargin = 500
        Me.valDipDataNo.RefreshWindow = Me.imgMain
        Me.valDipDataNo.Size = New System.Drawing.Size(149, 25)
        Me.valDipDataNo.StopChangeEvent = True
        Me.valDipDataNo.TabIndex = 45
        Me.valDipDataNo.Text = "ValueSetControl1"
        Me.valDipDataNo.TextIdent = ""
        Me.valDipDataNo.TransparentBackground = True
        Me.valDipDataNo.UnitNo = -1
        Me.valDipDataNo.Value = 0.0R
        '
        'lblUnit
        '
        Me.lblUnit.DataIdent = ""
        Me.lblUnit.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUnit.Location = New System.Drawing.Point(13, 56)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnit.RefreshWindow = Nothing
        Me.lblUnit.Size = New System.Drawing.Size(134, 16)
        Me.lblUnit.StopChangeEvent = True
        Me.lblUnit.TabIndex = 44
        Me.lblUnit.Text = "入力画像ユニット ："
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnit.TextIdent = ""
        Me.lblUnit.TransparentBackground = True
        Me.lblUnit.UnitNo = -1
        '
        'lblDispDataNo
        '
        Me.lblDispDataNo.DataIdent = ""
        Me.lblDispDataNo.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblDispDataNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDispDataNo.Location = New System.Drawing.Point(13, 26)
        Me.lblDispDataNo.Name = "lblDispDataNo"
        Me.lblDispDataNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDispDataNo.RefreshWindow = Nothing
        Me.lblDispDataNo.Size = New System.Drawing.Size(134, 16)
        Me.lblDispDataNo.StopChangeEvent = True
        Me.lblDispDataNo.TabIndex = 43
        Me.lblDispDataNo.Text = "表示データ番号 ："
        Me.lblDispDataNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDispDataNo.TextIdent = "lblDataNo"
        Me.lblDispDataNo.TransparentBackground = True
        Me.lblDispDataNo.UnitNo = -1
        '
        'grpThisCalibSetting
        '
        Me.grpThisCalibSetting.Controls.Add(Me.lblRangeLower)
        Me.grpThisCalibSetting.Controls.Add(Me.lblRangeUpper)
        Me.grpThisCalibSetting.Controls.Add(Me.limViewRange)
        Me.grpThisCalibSetting.Controls.Add(Me.lblViewRange)
        Me.grpThisCalibSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpThisCalibSetting.FrameWidth = 2
        Me.grpThisCalibSetting.Location = New System.Drawing.Point(13, 205)
        Me.grpThisCalibSetting.Name = "grpThisCalibSetting"
        Me.grpThisCalibSetting.Size = New System.Drawing.Size(341, 160)
        Me.grpThisCalibSetting.TabIndex = 74
        Me.grpThisCalibSetting.TextIdent = "grpThisCalibSetting"
        Me.grpThisCalibSetting.TitleColor = System.Drawing.Color.Black
        Me.grpThisCalibSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpThisCalibSetting.TitleText = "本キャリブレーション設定"
        Me.grpThisCalibSetting.TransparentBackground = False
        '
        'lblRangeLower
        '
        Me.lblRangeLower.DataIdent = ""
        Me.lblRangeLower.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblRangeLower.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRangeLower.Location = New System.Drawing.Point(38, 106)
        Me.lblRangeLower.Name = "lblRangeLower"
        Me.lblRangeLower.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRangeLower.RefreshWindow = Nothing
        Me.lblRangeLower.Size = New System.Drawing.Size(50, 16)
        Me.lblRangeLower.StopChangeEvent = True
        Me.lblRangeLower.TabIndex = 72
        Me.lblRangeLower.Text = "下限："
        Me.lblRangeLower.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRangeLower.TextIdent = "lblRangeLower"
        Me.lblRangeLower.TransparentBackground = True
        Me.lblRangeLower.UnitNo = -1
        '
        'lblRangeUpper
        '
        Me.lblRangeUpper.DataIdent = ""
        Me.lblRangeUpper.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblRangeUpper.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRangeUpper.Location = New System.Drawing.Point(38, 75)
        Me.lblRangeUpper.Name = "lblRangeUpper"
        Me.lblRangeUpper.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRangeUpper.RefreshWindow = Nothing
        Me.lblRangeUpper.Size = New System.Drawing.Size(50, 16)
        Me.lblRangeUpper.StopChangeEvent = True
        Me.lblRangeUpper.TabIndex = 71
        Me.lblRangeUpper.Text = "上限："
        Me.lblRangeUpper.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRangeUpper.TextIdent = "lblRangeUpper"
        Me.lblRangeUpper.TransparentBackground = True
        Me.lblRangeUpper.UnitNo = -1
        '
        'limViewRange
        '
        Me.limViewRange.ArrayMode = FZ_CustomControl.ARRAYSTYLE.ONEDIMENSION_UNIT
        Me.limViewRange.DataIdent = ""
        Me.limViewRange.DataIdentLow = "lowerRange"
        Me.limViewRange.DataIdentUpp = "upperRange"
        Me.limViewRange.DataType = FZ_CustomControl.DATATYPE.NUMERIC
        Me.limViewRange.DecimalDigits = 4
        Me.limViewRange.Interval = 100
        Me.limViewRange.LargeChange = 10.0R
        Me.limViewRange.Location = New System.Drawing.Point(93, 48)
        Me.limViewRange.LowValue = 50.0R
        Me.limViewRange.MaxValue = 100.0R
        Me.limViewRange.MinValue = 1.0R
        Me.limViewRange.Name = "limViewRange"
        Me.limViewRange.PushMargin = 500
        Me.limViewRange.RefreshWindow = Me.imgMain
        Me.limViewRange.Size = New System.Drawing.Size(225, 80)
        Me.limViewRange.SliderPosReverse = False
        Me.limViewRange.SliderStyle = FZ_CustomControl.ARRAYSTYLE.ONEDIMENSION_UNIT
        Me.limViewRange.SmallChange = 1.0R
        Me.limViewRange.StopChangeEvent = True
        Me.limViewRange.TabIndex = 66
        Me.limViewRange.TextIdent = ""
        Me.limViewRange.TickFrequency = 25.0R
        Me.limViewRange.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.limViewRange.TransparentBackground = True
        Me.limViewRange.UnitNo = -1
        Me.limViewRange.UppValue = 70.0R
        '
        'lblViewRange
        '
        Me.lblViewRange.DataIdent = ""
        Me.lblViewRange.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblViewRange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblViewRange.Location = New System.Drawing.Point(13, 26)
        Me.lblViewRange.Name = "lblViewRange"
        Me.lblViewRange.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblViewRange.RefreshWindow = Nothing
        Me.lblViewRange.Size = New System.Drawing.Size(134, 16)
        Me.lblViewRange.StopChangeEvent = True
        Me.lblViewRange.TabIndex = 43
        Me.lblViewRange.Text = "有効視野範囲(%) :"
        Me.lblViewRange.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblViewRange.TextIdent = "lblViewRange"
        Me.lblViewRange.TransparentBackground = True
        Me.lblViewRange.UnitNo = -1
        '
        'figsetArea
        '
        Me.figsetArea.CautionMessage = "図形登録してください"
        Me.figsetArea.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetArea.CircleMode = 0
        Me.figsetArea.DataIdent = "SamplingSetting"
        Me.figsetArea.DataIdentNum_Figure = 0
        Me.figsetArea.DataType = FZ_CustomControl.DATATYPE.NUMERIC
        Me.figsetArea.DeleteDisable = False
        Me.figsetArea.ExclusionMode = True
        Me.figsetArea.FigureKind = 0
        Me.figsetArea.FigureMax = 1
        Me.figsetArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.figsetArea.ImageWindow = Nothing
        Me.figsetArea.LineArrowMode = False
        Me.figsetArea.Location = New System.Drawing.Point(13, 205)
        Me.figsetArea.Name = "figsetArea"
        Me.figsetArea.NotOnlyFigureEnabled = False
        Me.figsetArea.OrNotEnabled = False
        Me.figsetArea.RefreshWindow = Me.imgMain
        Me.figsetArea.SelectedIndex = 0
        Me.figsetArea.Size = New System.Drawing.Size(320, 420)
        Me.figsetArea.StopChangeEvent = True
        Me.figsetArea.TabIndex = 72
        Me.figsetArea.TextIdent = ""
        Me.figsetArea.TransparentBackground = True
        Me.figsetArea.UnitNo = -1
        '
        'lblMessage2
        '
        Me.lblMessage2.DataIdent = ""
        Me.lblMessage2.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMessage2.ForeColor = System.Drawing.Color.Red
        Me.lblMessage2.Location = New System.Drawing.Point(13, 395)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage2.RefreshWindow = Nothing
        Me.lblMessage2.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage2.StopChangeEvent = True
        Me.lblMessage2.TabIndex = 70
        Me.lblMessage2.Text = "有効視野範囲の上限を小さくしてください。"
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage2.TextIdent = ""
        Me.lblMessage2.TransparentBackground = True
        Me.lblMessage2.UnitNo = -1
        Me.lblMessage2.Visible = False
        '
        'lblMessage1
        '
        Me.lblMessage1.DataIdent = ""
        Me.lblMessage1.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.lblMessage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMessage1.ForeColor = System.Drawing.Color.Red
        Me.lblMessage1.Location = New System.Drawing.Point(13, 375)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage1.RefreshWindow = Nothing
        Me.lblMessage1.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage1.StopChangeEvent = True
        Me.lblMessage1.TabIndex = 69
        Me.lblMessage1.Text = "サンプリングに失敗する可能性があります。"
        Me.lblMessage1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage1.TextIdent = ""
        Me.lblMessage1.TransparentBackground = False
        Me.lblMessage1.UnitNo = -1
        Me.lblMessage1.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.NONE
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(262, 688)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "Cancel"
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.NONE
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(176, 688)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'grpDisplay
        '
        Me.grpDisplay.Controls.Add(Me.chkInputImage)
        Me.grpDisplay.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDisplay.FrameWidth = 2
        Me.grpDisplay.Location = New System.Drawing.Point(700, 536)
        Me.grpDisplay.Name = "grpDisplay"
        Me.grpDisplay.Size = New System.Drawing.Size(224, 60)
        Me.grpDisplay.TabIndex = 73
        Me.grpDisplay.TextIdent = "grpDisplay"
        Me.grpDisplay.TitleColor = System.Drawing.Color.Black
        Me.grpDisplay.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDisplay.TitleText = "表示設定"
        Me.grpDisplay.TransparentBackground = True
        '
        'chkInputImage
        '
        Me.chkInputImage.DataIdent = "dispImageRangeSetting"
        Me.chkInputImage.DataType = FZ_CustomControl.DATATYPE.NUMERIC
        Me.chkInputImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkInputImage.Location = New System.Drawing.Point(8, 28)
        Me.chkInputImage.Name = "chkInputImage"
        Me.chkInputImage.RefreshWindow = Me.imgMain
        Me.chkInputImage.Size = New System.Drawing.Size(198, 20)
        Me.chkInputImage.TabIndex = 14
        Me.chkInputImage.Text = "入力画像表示"
        Me.chkInputImage.TextIdent = "chkInputImage"
        Me.chkInputImage.UnitNo = -1
        Me.chkInputImage.ValueOff = 0
        Me.chkInputImage.ValueOn = 1
        '
        'imgMainToolStrip
        '
        Me.imgMainToolStrip.DataIdent = ""
        Me.imgMainToolStrip.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.imgMainToolStrip.HandMode = False
        Me.imgMainToolStrip.ImageWindow = Me.imgMain
        Me.imgMainToolStrip.Location = New System.Drawing.Point(372, 496)
        Me.imgMainToolStrip.Margin = New System.Windows.Forms.Padding(48, 24, 48, 24)
        Me.imgMainToolStrip.MoveLength = 20
        Me.imgMainToolStrip.MoveMode = False
        Me.imgMainToolStrip.Name = "imgMainToolStrip"
        Me.imgMainToolStrip.RefreshWindow = Nothing
        Me.imgMainToolStrip.Size = New System.Drawing.Size(640, 31)
        Me.imgMainToolStrip.StopChangeEvent = True
        Me.imgMainToolStrip.TabIndex = 76
        Me.imgMainToolStrip.TextIdent = ""
        Me.imgMainToolStrip.ThumbnailVisible = False
        Me.imgMainToolStrip.TransparentBackground = True
        Me.imgMainToolStrip.UnitNo = -1
        Me.imgMainToolStrip.ZoomMax = 16.0R
        Me.imgMainToolStrip.ZoomMin = 0.01R
        Me.imgMainToolStrip.ZoomRatio = 0.1R
        '
        'ViewRangeDetailSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1022, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgMainToolStrip)
        Me.Controls.Add(Me.lblMessage2)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.figsetArea)
        Me.Controls.Add(Me.grpDisplay)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpThisCalibSetting)
        Me.Controls.Add(Me.grpViewRange)
        Me.Controls.Add(Me.imgMain)
        Me.Name = "ViewRangeDetailSetting"
        Me.Text = "有効視野範囲詳細設定"
        Me.grpViewRange.ResumeLayout(False)
        Me.grpThisCalibSetting.ResumeLayout(False)
        Me.grpDisplay.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents grpViewRange As FZ_CustomControl.GroupPanel
    Friend WithEvents lblUnit As FZ_CustomControl.LabelEx
    Friend WithEvents lblDispDataNo As FZ_CustomControl.LabelEx
    Friend WithEvents valDipDataNo As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblUnitVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblPosYVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblPosY As FZ_CustomControl.LabelEx
    Friend WithEvents lblPosXVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblPosX As FZ_CustomControl.LabelEx
    Friend WithEvents lblUnitNoDetection As FZ_CustomControl.LabelEx
    Friend WithEvents grpThisCalibSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblViewRange As FZ_CustomControl.LabelEx
    Friend WithEvents lblMessage2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblMessage1 As FZ_CustomControl.LabelEx
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents limViewRange As FZ_CustomControl.LimitSlider
    Friend WithEvents ucbUnitNoDetection As FZ_CustomControl.UnitComboBox
    Friend WithEvents lblRangeUpper As FZ_CustomControl.LabelEx
    Friend WithEvents lblRangeLower As FZ_CustomControl.LabelEx
    Friend WithEvents figsetArea As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpDisplay As FZ_CustomControl.GroupPanel
    Friend WithEvents chkInputImage As FZ_CustomControl.CheckBoxEx
    Friend WithEvents imgMainToolStrip As FZ_CustomControl.SetupImageWindowToolStrip

End Class
