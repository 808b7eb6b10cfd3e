Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblMoveAxisXL
        '
        Me.lblMoveAxisXL.UnitNo = -1
        '
        'lblThetaTypeXL
        '
        Me.lblThetaTypeXL.DataIdent = ""
        Me.lblThetaTypeXL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblThetaTypeXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaTypeXL.Location = New System.Drawing.Point(208, 160)
        Me.lblThetaTypeXL.Name = "lblThetaTypeXL"
        Me.lblThetaTypeXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaTypeXL.RefreshWindow = Nothing
        Me.lblThetaTypeXL.Size = New System.Drawing.Size(192, 19)
        Me.lblThetaTypeXL.StopChangeEvent = True
        Me.lblThetaTypeXL.TabIndex = 85
        Me.lblThetaTypeXL.Text = "直線駆動"
        Me.lblThetaTypeXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaTypeXL.TextIdent = "lblLinearDrive"
        Me.lblThetaTypeXL.TransparentBackground = True
        Me.lblThetaTypeXL.UnitNo = -1
        '
        'lblThetaKindXL
        '
        Me.lblThetaKindXL.DataIdent = ""
        Me.lblThetaKindXL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblThetaKindXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaKindXL.Location = New System.Drawing.Point(15, 159)
        Me.lblThetaKindXL.Name = "lblThetaKindXL"
        Me.lblThetaKindXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaKindXL.RefreshWindow = Nothing
        Me.lblThetaKindXL.Size = New System.Drawing.Size(99, 19)
        Me.lblThetaKindXL.StopChangeEvent = True
        Me.lblThetaKindXL.TabIndex = 84
        Me.lblThetaKindXL.Text = "θ軸種類 :"
        Me.lblThetaKindXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaKindXL.TextIdent = "lblThetaKind"
        Me.lblThetaKindXL.TransparentBackground = True
        Me.lblThetaKindXL.UnitNo = -1
        '
        'grpParam7
        '
        Me.grpParam7.Controls.Add(Me.lblCenterPosDist7)
        Me.grpParam7.Controls.Add(Me.lblDist7)
        Me.grpParam7.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParam7.FrameWidth = 2
        Me.grpParam7.Location = New System.Drawing.Point(15, 188)
        Me.grpParam7.Name = "grpParam7"
        Me.grpParam7.Size = New System.Drawing.Size(507, 57)
        Me.grpParam7.TabIndex = 106
        Me.grpParam7.TextIdent = "grpParam"
        Me.grpParam7.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpParam7.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpParam7.TitleText = "固有パラメータ"
        Me.grpParam7.TransparentBackground = False
        '
        'lblCenterPosDist7
        '
        Me.lblCenterPosDist7.DataIdent = ""
        Me.lblCenterPosDist7.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblCenterPosDist7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterPosDist7.Location = New System.Drawing.Point(15, 25)
        Me.lblCenterPosDist7.Name = "lblCenterPosDist7"
        Me.lblCenterPosDist7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterPosDist7.RefreshWindow = Nothing
        Me.lblCenterPosDist7.Size = New System.Drawing.Size(320, 19)
        Me.lblCenterPosDist7.StopChangeEvent = True
        Me.lblCenterPosDist7.TabIndex = 51
        Me.lblCenterPosDist7.Text = "回転中心から直線軸までの距離 ："
        Me.lblCenterPosDist7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCenterPosDist7.TextIdent = "lblCenterPosDist"
        Me.lblCenterPosDist7.TransparentBackground = True
        Me.lblCenterPosDist7.UnitNo = -1
        '
        'lblDist7
        '
        Me.lblDist7.DataIdent = ""
        Me.lblDist7.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblDist7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDist7.Location = New System.Drawing.Point(351, 25)
        Me.lblDist7.Name = "lblDist7"
        Me.lblDist7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDist7.RefreshWindow = Nothing
        Me.lblDist7.Size = New System.Drawing.Size(125, 19)
        Me.lblDist7.StopChangeEvent = True
        Me.lblDist7.TabIndex = 44
        Me.lblDist7.Text = "0.000000"
        Me.lblDist7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDist7.TextIdent = ""
        Me.lblDist7.TransparentBackground = True
        Me.lblDist7.UnitNo = -1
        '
        'lblStageType7
        '
        Me.lblStageType7.DataIdent = ""
        Me.lblStageType7.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageType7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType7.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType7.Name = "lblStageType7"
        Me.lblStageType7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType7.RefreshWindow = Nothing
        Me.lblStageType7.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType7.StopChangeEvent = True
        Me.lblStageType7.TabIndex = 50
        Me.lblStageType7.Text = "ステージ種類 ："
        Me.lblStageType7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType7.TextIdent = "lblStageType"
        Me.lblStageType7.TransparentBackground = True
        Me.lblStageType7.UnitNo = -1
        '
        'lblRotPolarVal7
        '
        Me.lblRotPolarVal7.DataIdent = ""
        Me.lblRotPolarVal7.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotPolarVal7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal7.Location = New System.Drawing.Point(15, 80)
        Me.lblRotPolarVal7.Name = "lblRotPolarVal7"
        Me.lblRotPolarVal7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal7.RefreshWindow = Nothing
        Me.lblRotPolarVal7.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal7.StopChangeEvent = True
        Me.lblRotPolarVal7.TabIndex = 51
        Me.lblRotPolarVal7.Text = "回転極性 ："
        Me.lblRotPolarVal7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal7.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal7.TransparentBackground = True
        Me.lblRotPolarVal7.UnitNo = -1
        '
        'lblStageXL
        '
        Me.lblStageXL.DataIdent = ""
        Me.lblStageXL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageXL.Location = New System.Drawing.Point(208, 26)
        Me.lblStageXL.Name = "lblStageXL"
        Me.lblStageXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageXL.RefreshWindow = Nothing
        Me.lblStageXL.Size = New System.Drawing.Size(294, 19)
        Me.lblStageXL.StopChangeEvent = True
        Me.lblStageXL.TabIndex = 52
        Me.lblStageXL.Text = "Xθ(θ軸直線駆動)ステージ"
        Me.lblStageXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageXL.TextIdent = ""
        Me.lblStageXL.TransparentBackground = True
        Me.lblStageXL.UnitNo = -1
        '
        'lblRotXL
        '
        Me.lblRotXL.DataIdent = ""
        Me.lblRotXL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotXL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotXL.Location = New System.Drawing.Point(208, 81)
        Me.lblRotXL.Name = "lblRotXL"
        Me.lblRotXL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotXL.RefreshWindow = Nothing
        Me.lblRotXL.Size = New System.Drawing.Size(294, 19)
        Me.lblRotXL.StopChangeEvent = True
        Me.lblRotXL.TabIndex = 53
        Me.lblRotXL.Text = "正極性"
        Me.lblRotXL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotXL.TextIdent = ""
        Me.lblRotXL.TransparentBackground = True
        Me.lblRotXL.UnitNo = -1
        '
        'grpDataXYL
        '
        Me.grpDataXYL.Controls.Add(Me.lblCamMoveXYL)
        Me.grpDataXYL.Controls.Add(Me.lblMoveAxisXYL)
        Me.grpDataXYL.Controls.Add(Me.lblThetaTypeXYL)
        Me.grpDataXYL.Controls.Add(Me.lblThetaKindXYL)
        Me.grpDataXYL.Controls.Add(Me.lblStageType3)
        Me.grpDataXYL.Controls.Add(Me.lblRotPolarVal3)
        Me.grpDataXYL.Controls.Add(Me.lblStageXYL)
        Me.grpDataXYL.Controls.Add(Me.lblRotXYL)
        Me.grpDataXYL.Controls.Add(Me.grpParam1)
        Me.grpDataXYL.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXYL.FrameWidth = 2
        Me.grpDataXYL.Location = New System.Drawing.Point(13, 443)
        Me.grpDataXYL.Name = "grpDataXYL"
        Me.grpDataXYL.Size = New System.Drawing.Size(541, 197)
        Me.grpDataXYL.TabIndex = 5
        Me.grpDataXYL.TextIdent = "grpRefData"
        Me.grpDataXYL.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXYL.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXYL.TitleText = "参照データ表示"
        Me.grpDataXYL.TransparentBackground = False
        '
        'lblCamMoveXYL
        '
        Me.lblCamMoveXYL.DataIdent = ""
        Me.lblCamMoveXYL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblCamMoveXYL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCamMoveXYL.Location = New System.Drawing.Point(15, 75)
        Me.lblCamMoveXYL.Name = "lblCamMoveXYL"
        Me.lblCamMoveXYL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCamMoveXYL.RefreshWindow = Nothing
        Me.lblCamMoveXYL.Size = New System.Drawing.Size(189, 19)
        Me.lblCamMoveXYL.StopChangeEvent = True
        Me.lblCamMoveXYL.TabIndex = 99
        Me.lblCamMoveXYL.Text = "カメラ移動軸 ："
        Me.lblCamMoveXYL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCamMoveXYL.TextIdent = "lblCameraMove"
        Me.lblCamMoveXYL.TransparentBackground = True
        Me.lblCamMoveXYL.UnitNo = -1
        '
        'lblMoveAxisXYL
        '
        Me.lblMoveAxisXYL.DataIdent = ""
        Me.lblMoveAxisXYL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblMoveAxisXYL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxisXYL.Location = New System.Drawing.Point(232, 75)
        Me.lblMoveAxisXYL.Name = "lblMoveAxisXYL"
        Me.lblMoveAxisXYL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxisXYL.RefreshWindow = Nothing
        Me.lblMoveAxisXYL.Size = New System.Drawing.Size(200, 19)
        Me.lblMoveAxisXYL.StopChangeEvent = True
        Me.lblMoveAxisXYL.TabIndex = 100
        Me.lblMoveAxisXYL.Text = "X軸 + Y軸"
        Me.lblMoveAxisXYL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxisXYL.TextIdent = ""
        Me.lblMoveAxisXYL.TransparentBackground = True
        Me.lblMoveAxisXYL.UnitNo = -1
        '
        'lblThetaTypeXYL
        '
        Me.lblThetaTypeXYL.DataIdent = ""
        Me.lblThetaTypeXYL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblThetaTypeXYL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaTypeXYL.Location = New System.Drawing.Point(232, 100)
        Me.lblThetaTypeXYL.Name = "lblThetaTypeXYL"
        Me.lblThetaTypeXYL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaTypeXYL.RefreshWindow = Nothing
        Me.lblThetaTypeXYL.Size = New System.Drawing.Size(192, 19)
        Me.lblThetaTypeXYL.StopChangeEvent = True
        Me.lblThetaTypeXYL.TabIndex = 87
        Me.lblThetaTypeXYL.Text = "直線駆動"
        Me.lblThetaTypeXYL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaTypeXYL.TextIdent = "lblLinearDrive"
        Me.lblThetaTypeXYL.TransparentBackground = True
        Me.lblThetaTypeXYL.UnitNo = -1
        '
        'lblThetaKindXYL
        '
        Me.lblThetaKindXYL.DataIdent = ""
        Me.lblThetaKindXYL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblThetaKindXYL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaKindXYL.Location = New System.Drawing.Point(15, 100)
        Me.lblThetaKindXYL.Name = "lblThetaKindXYL"
        Me.lblThetaKindXYL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaKindXYL.RefreshWindow = Nothing
        Me.lblThetaKindXYL.Size = New System.Drawing.Size(99, 19)
        Me.lblThetaKindXYL.StopChangeEvent = True
        Me.lblThetaKindXYL.TabIndex = 86
        Me.lblThetaKindXYL.Text = "θ軸種類 :"
        Me.lblThetaKindXYL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaKindXYL.TextIdent = "lblThetaKind"
        Me.lblThetaKindXYL.TransparentBackground = True
        Me.lblThetaKindXYL.UnitNo = -1
        '
        'lblStageType3
        '
        Me.lblStageType3.DataIdent = ""
        Me.lblStageType3.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageType3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType3.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType3.Name = "lblStageType3"
        Me.lblStageType3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType3.RefreshWindow = Nothing
        Me.lblStageType3.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType3.StopChangeEvent = True
        Me.lblStageType3.TabIndex = 50
        Me.lblStageType3.Text = "ステージ種類 ："
        Me.lblStageType3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType3.TextIdent = "lblStageType"
        Me.lblStageType3.TransparentBackground = True
        Me.lblStageType3.UnitNo = -1
        '
        'lblRotPolarVal3
        '
        Me.lblRotPolarVal3.DataIdent = ""
        Me.lblRotPolarVal3.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotPolarVal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal3.Location = New System.Drawing.Point(15, 50)
        Me.lblRotPolarVal3.Name = "lblRotPolarVal3"
        Me.lblRotPolarVal3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal3.RefreshWindow = Nothing
        Me.lblRotPolarVal3.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal3.StopChangeEvent = True
        Me.lblRotPolarVal3.TabIndex = 51
        Me.lblRotPolarVal3.Text = "回転極性 ："
        Me.lblRotPolarVal3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal3.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal3.TransparentBackground = True
        Me.lblRotPolarVal3.UnitNo = -1
        '
        'lblStageXYL
        '
        Me.lblStageXYL.DataIdent = ""
        Me.lblStageXYL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageXYL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageXYL.Location = New System.Drawing.Point(232, 25)
        Me.lblStageXYL.Name = "lblStageXYL"
        Me.lblStageXYL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageXYL.RefreshWindow = Nothing
        Me.lblStageXYL.Size = New System.Drawing.Size(297, 19)
        Me.lblStageXYL.StopChangeEvent = True
        Me.lblStageXYL.TabIndex = 52
        Me.lblStageXYL.Text = "XYθ(θ軸直線駆動)ステージ"
        Me.lblStageXYL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageXYL.TextIdent = ""
        Me.lblStageXYL.TransparentBackground = True
        Me.lblStageXYL.UnitNo = -1
        '
        'lblRotXYL
        '
        Me.lblRotXYL.DataIdent = ""
        Me.lblRotXYL.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotXYL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotXYL.Location = New System.Drawing.Point(232, 50)
        Me.lblRotXYL.Name = "lblRotXYL"
        Me.lblRotXYL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotXYL.RefreshWindow = Nothing
        Me.lblRotXYL.Size = New System.Drawing.Size(297, 19)
        Me.lblRotXYL.StopChangeEvent = True
        Me.lblRotXYL.TabIndex = 53
        Me.lblRotXYL.Text = "正極性"
        Me.lblRotXYL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotXYL.TextIdent = ""
        Me.lblRotXYL.TransparentBackground = True
        Me.lblRotXYL.UnitNo = -1
        '
        'grpParam1
        '
        Me.grpParam1.Controls.Add(Me.lblCenterPosDist)
        Me.grpParam1.Controls.Add(Me.lblDist)
        Me.grpParam1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParam1.FrameWidth = 2
        Me.grpParam1.Location = New System.Drawing.Point(15, 130)
        Me.grpParam1.Name = "grpParam1"
        Me.grpParam1.Size = New System.Drawing.Size(507, 57)
        Me.grpParam1.TabIndex = 101
        Me.grpParam1.TextIdent = "grpParam"
        Me.grpParam1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpParam1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpParam1.TitleText = "固有パラメータ"
        Me.grpParam1.TransparentBackground = False
        '
        'lblCenterPosDist
        '
        Me.lblCenterPosDist.DataIdent = ""
        Me.lblCenterPosDist.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblCenterPosDist.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterPosDist.Location = New System.Drawing.Point(15, 25)
        Me.lblCenterPosDist.Name = "lblCenterPosDist"
        Me.lblCenterPosDist.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterPosDist.RefreshWindow = Nothing
        Me.lblCenterPosDist.Size = New System.Drawing.Size(320, 19)
        Me.lblCenterPosDist.StopChangeEvent = True
        Me.lblCenterPosDist.TabIndex = 51
        Me.lblCenterPosDist.Text = "回転中心から直線軸までの距離 ："
        Me.lblCenterPosDist.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCenterPosDist.TextIdent = "lblCenterPosDist"
        Me.lblCenterPosDist.TransparentBackground = True
        Me.lblCenterPosDist.UnitNo = -1
        '
        'lblDist
        '
        Me.lblDist.DataIdent = ""
        Me.lblDist.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblDist.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDist.Location = New System.Drawing.Point(351, 25)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDist.RefreshWindow = Nothing
        Me.lblDist.Size = New System.Drawing.Size(125, 19)
        Me.lblDist.StopChangeEvent = True
        Me.lblDist.TabIndex = 44
        Me.lblDist.Text = "0.000000"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDist.TextIdent = ""
        Me.lblDist.TransparentBackground = True
        Me.lblDist.UnitNo = -1
        '
        'grpDataXYT
        '
        Me.grpDataXYT.Controls.Add(Me.lblCamMoveXYT)
        Me.grpDataXYT.Controls.Add(Me.lblMoveAxisXYT)
        Me.grpDataXYT.Controls.Add(Me.lblThetaTypeXYT)
        Me.grpDataXYT.Controls.Add(Me.lblThetaKindXYT)
        Me.grpDataXYT.Controls.Add(Me.lblStageType2)
        Me.grpDataXYT.Controls.Add(Me.lblRotPolarVal2)
        Me.grpDataXYT.Controls.Add(Me.lblStageXYT)
        Me.grpDataXYT.Controls.Add(Me.lblRotXYT)
        Me.grpDataXYT.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataXYT.FrameWidth = 2
        Me.grpDataXYT.Location = New System.Drawing.Point(451, 20)
        Me.grpDataXYT.Name = "grpDataXYT"
        Me.grpDataXYT.Size = New System.Drawing.Size(341, 129)
        Me.grpDataXYT.TabIndex = 6
        Me.grpDataXYT.TextIdent = "grpRefData"
        Me.grpDataXYT.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataXYT.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataXYT.TitleText = "参照データ表示"
        Me.grpDataXYT.TransparentBackground = False
        '
        'lblCamMoveXYT
        '
        Me.lblCamMoveXYT.DataIdent = ""
        Me.lblCamMoveXYT.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblCamMoveXYT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCamMoveXYT.Location = New System.Drawing.Point(15, 75)
        Me.lblCamMoveXYT.Name = "lblCamMoveXYT"
        Me.lblCamMoveXYT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCamMoveXYT.RefreshWindow = Nothing
        Me.lblCamMoveXYT.Size = New System.Drawing.Size(167, 19)
        Me.lblCamMoveXYT.StopChangeEvent = True
        Me.lblCamMoveXYT.TabIndex = 90
        Me.lblCamMoveXYT.Text = "カメラ移動軸 ："
        Me.lblCamMoveXYT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCamMoveXYT.TextIdent = "lblCameraMove"
        Me.lblCamMoveXYT.TransparentBackground = True
        Me.lblCamMoveXYT.UnitNo = -1
        '
        'lblMoveAxisXYT
        '
        Me.lblMoveAxisXYT.DataIdent = ""
        Me.lblMoveAxisXYT.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblMoveAxisXYT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMoveAxisXYT.Location = New System.Drawing.Point(188, 75)
        Me.lblMoveAxisXYT.Name = "lblMoveAxisXYT"
        Me.lblMoveAxisXYT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveAxisXYT.RefreshWindow = Nothing
        Me.lblMoveAxisXYT.Size = New System.Drawing.Size(150, 19)
        Me.lblMoveAxisXYT.StopChangeEvent = True
        Me.lblMoveAxisXYT.TabIndex = 91
        Me.lblMoveAxisXYT.Text = "X軸 + Y軸"
        Me.lblMoveAxisXYT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveAxisXYT.TextIdent = ""
        Me.lblMoveAxisXYT.TransparentBackground = True
        Me.lblMoveAxisXYT.UnitNo = -1
        '
        'lblThetaTypeXYT
        '
        Me.lblThetaTypeXYT.DataIdent = ""
        Me.lblThetaTypeXYT.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblThetaTypeXYT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaTypeXYT.Location = New System.Drawing.Point(188, 100)
        Me.lblThetaTypeXYT.Name = "lblThetaTypeXYT"
        Me.lblThetaTypeXYT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaTypeXYT.RefreshWindow = Nothing
        Me.lblThetaTypeXYT.Size = New System.Drawing.Size(128, 19)
        Me.lblThetaTypeXYT.StopChangeEvent = True
        Me.lblThetaTypeXYT.TabIndex = 83
        Me.lblThetaTypeXYT.Text = "回転駆動"
        Me.lblThetaTypeXYT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaTypeXYT.TextIdent = "lblRotationDrive"
        Me.lblThetaTypeXYT.TransparentBackground = True
        Me.lblThetaTypeXYT.UnitNo = -1
        '
        'lblThetaKindXYT
        '
        Me.lblThetaKindXYT.DataIdent = ""
        Me.lblThetaKindXYT.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblThetaKindXYT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblThetaKindXYT.Location = New System.Drawing.Point(15, 100)
        Me.lblThetaKindXYT.Name = "lblThetaKindXYT"
        Me.lblThetaKindXYT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblThetaKindXYT.RefreshWindow = Nothing
        Me.lblThetaKindXYT.Size = New System.Drawing.Size(99, 19)
        Me.lblThetaKindXYT.StopChangeEvent = True
        Me.lblThetaKindXYT.TabIndex = 82
        Me.lblThetaKindXYT.Text = "θ軸種類 :"
        Me.lblThetaKindXYT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblThetaKindXYT.TextIdent = "lblThetaKind"
        Me.lblThetaKindXYT.TransparentBackground = True
        Me.lblThetaKindXYT.UnitNo = -1
        '
        'lblStageType2
        '
        Me.lblStageType2.DataIdent = ""
        Me.lblStageType2.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType2.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType2.Name = "lblStageType2"
        Me.lblStageType2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType2.RefreshWindow = Nothing
        Me.lblStageType2.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType2.StopChangeEvent = True
        Me.lblStageType2.TabIndex = 38
        Me.lblStageType2.Text = "ステージ種類 ："
        Me.lblStageType2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType2.TextIdent = "lblStageType"
        Me.lblStageType2.TransparentBackground = True
        Me.lblStageType2.UnitNo = -1
        '
        'lblRotPolarVal2
        '
        Me.lblRotPolarVal2.DataIdent = ""
        Me.lblRotPolarVal2.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotPolarVal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal2.Location = New System.Drawing.Point(15, 50)
        Me.lblRotPolarVal2.Name = "lblRotPolarVal2"
        Me.lblRotPolarVal2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal2.RefreshWindow = Nothing
        Me.lblRotPolarVal2.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal2.StopChangeEvent = True
        Me.lblRotPolarVal2.TabIndex = 41
        Me.lblRotPolarVal2.Text = "回転極性 ："
        Me.lblRotPolarVal2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal2.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal2.TransparentBackground = True
        Me.lblRotPolarVal2.UnitNo = -1
        '
        'lblStageXYT
        '
        Me.lblStageXYT.DataIdent = ""
        Me.lblStageXYT.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageXYT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageXYT.Location = New System.Drawing.Point(188, 25)
        Me.lblStageXYT.Name = "lblStageXYT"
        Me.lblStageXYT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageXYT.RefreshWindow = Nothing
        Me.lblStageXYT.Size = New System.Drawing.Size(128, 19)
        Me.lblStageXYT.StopChangeEvent = True
        Me.lblStageXYT.TabIndex = 44
        Me.lblStageXYT.Text = "XYθステージ"
        Me.lblStageXYT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageXYT.TextIdent = ""
        Me.lblStageXYT.TransparentBackground = True
        Me.lblStageXYT.UnitNo = -1
        '
        'lblRotXYT
        '
        Me.lblRotXYT.DataIdent = ""
        Me.lblRotXYT.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotXYT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotXYT.Location = New System.Drawing.Point(188, 50)
        Me.lblRotXYT.Name = "lblRotXYT"
        Me.lblRotXYT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotXYT.RefreshWindow = Nothing
        Me.lblRotXYT.Size = New System.Drawing.Size(128, 19)
        Me.lblRotXYT.StopChangeEvent = True
        Me.lblRotXYT.TabIndex = 47
        Me.lblRotXYT.Text = "正極性"
        Me.lblRotXYT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotXYT.TextIdent = ""
        Me.lblRotXYT.TransparentBackground = True
        Me.lblRotXYT.UnitNo = -1
        '
        'grpDataUVW
        '
        Me.grpDataUVW.Controls.Add(Me.lblSliderYesOrNoUvw)
        Me.grpDataUVW.Controls.Add(Me.lblSliderTypeUvw)
        Me.grpDataUVW.Controls.Add(Me.lblStageType4)
        Me.grpDataUVW.Controls.Add(Me.lblRotPolarVal4)
        Me.grpDataUVW.Controls.Add(Me.lblStageUVW)
        Me.grpDataUVW.Controls.Add(Me.lblRotUVW)
        Me.grpDataUVW.Controls.Add(Me.grpAxisKind1)
        Me.grpDataUVW.Controls.Add(Me.grpAxisSetting1)
        Me.grpDataUVW.Controls.Add(Me.grpCoordSetting1)
        Me.grpDataUVW.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataUVW.FrameWidth = 2
        Me.grpDataUVW.Location = New System.Drawing.Point(451, 108)
        Me.grpDataUVW.Name = "grpDataUVW"
        Me.grpDataUVW.Size = New System.Drawing.Size(541, 425)
        Me.grpDataUVW.TabIndex = 7
        Me.grpDataUVW.TextIdent = "grpRefData"
        Me.grpDataUVW.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataUVW.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataUVW.TitleText = "参照データ表示"
        Me.grpDataUVW.TransparentBackground = False
        '
        'lblSliderYesOrNoUvw
        '
        Me.lblSliderYesOrNoUvw.DataIdent = ""
        Me.lblSliderYesOrNoUvw.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblSliderYesOrNoUvw.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSliderYesOrNoUvw.Location = New System.Drawing.Point(130, 75)
        Me.lblSliderYesOrNoUvw.Name = "lblSliderYesOrNoUvw"
        Me.lblSliderYesOrNoUvw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSliderYesOrNoUvw.RefreshWindow = Nothing
        Me.lblSliderYesOrNoUvw.Size = New System.Drawing.Size(392, 19)
        Me.lblSliderYesOrNoUvw.StopChangeEvent = True
        Me.lblSliderYesOrNoUvw.TabIndex = 62
        Me.lblSliderYesOrNoUvw.Text = "回転"
        Me.lblSliderYesOrNoUvw.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSliderYesOrNoUvw.TextIdent = ""
        Me.lblSliderYesOrNoUvw.TransparentBackground = True
        Me.lblSliderYesOrNoUvw.UnitNo = -1
        '
        'lblSliderTypeUvw
        '
        Me.lblSliderTypeUvw.DataIdent = ""
        Me.lblSliderTypeUvw.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblSliderTypeUvw.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSliderTypeUvw.Location = New System.Drawing.Point(15, 75)
        Me.lblSliderTypeUvw.Name = "lblSliderTypeUvw"
        Me.lblSliderTypeUvw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSliderTypeUvw.RefreshWindow = Nothing
        Me.lblSliderTypeUvw.Size = New System.Drawing.Size(110, 19)
        Me.lblSliderTypeUvw.StopChangeEvent = True
        Me.lblSliderTypeUvw.TabIndex = 61
        Me.lblSliderTypeUvw.Text = "スライダタイプ:"
        Me.lblSliderTypeUvw.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSliderTypeUvw.TextIdent = "lblSliderTypeUvw"
        Me.lblSliderTypeUvw.TransparentBackground = True
        Me.lblSliderTypeUvw.UnitNo = -1
        '
        'lblStageType4
        '
        Me.lblStageType4.DataIdent = ""
        Me.lblStageType4.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageType4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType4.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType4.Name = "lblStageType4"
        Me.lblStageType4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType4.RefreshWindow = Nothing
        Me.lblStageType4.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType4.StopChangeEvent = True
        Me.lblStageType4.TabIndex = 54
        Me.lblStageType4.Text = "ステージ種類 ："
        Me.lblStageType4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType4.TextIdent = "lblStageType"
        Me.lblStageType4.TransparentBackground = True
        Me.lblStageType4.UnitNo = -1
        '
        'lblRotPolarVal4
        '
        Me.lblRotPolarVal4.DataIdent = ""
        Me.lblRotPolarVal4.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotPolarVal4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal4.Location = New System.Drawing.Point(15, 50)
        Me.lblRotPolarVal4.Name = "lblRotPolarVal4"
        Me.lblRotPolarVal4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal4.RefreshWindow = Nothing
        Me.lblRotPolarVal4.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal4.StopChangeEvent = True
        Me.lblRotPolarVal4.TabIndex = 55
        Me.lblRotPolarVal4.Text = "回転極性 ："
        Me.lblRotPolarVal4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal4.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal4.TransparentBackground = True
        Me.lblRotPolarVal4.UnitNo = -1
        '
        'lblStageUVW
        '
        Me.lblStageUVW.DataIdent = ""
        Me.lblStageUVW.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblStageUVW.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageUVW.Location = New System.Drawing.Point(130, 25)
        Me.lblStageUVW.Name = "lblStageUVW"
        Me.lblStageUVW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageUVW.RefreshWindow = Nothing
        Me.lblStageUVW.Size = New System.Drawing.Size(392, 19)
        Me.lblStageUVW.StopChangeEvent = True
        Me.lblStageUVW.TabIndex = 56
        Me.lblStageUVW.Text = "UVWステージ"
        Me.lblStageUVW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageUVW.TextIdent = "lblUVWStage"
        Me.lblStageUVW.TransparentBackground = True
        Me.lblStageUVW.UnitNo = -1
        '
        'lblRotUVW
        '
        Me.lblRotUVW.DataIdent = ""
        Me.lblRotUVW.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblRotUVW.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotUVW.Location = New System.Drawing.Point(130, 50)
        Me.lblRotUVW.Name = "lblRotUVW"
        Me.lblRotUVW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotUVW.RefreshWindow = Nothing
        Me.lblRotUVW.Size = New System.Drawing.Size(392, 19)
        Me.lblRotUVW.StopChangeEvent = True
        Me.lblRotUVW.TabIndex = 57
        Me.lblRotUVW.Text = "正極性"
        Me.lblRotUVW.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotUVW.TextIdent = ""
        Me.lblRotUVW.TransparentBackground = True
        Me.lblRotUVW.UnitNo = -1
        '
        'grpAxisKind1
        '
        Me.grpAxisKind1.Controls.Add(Me.lblAxisV1)
        Me.grpAxisKind1.Controls.Add(Me.lblAxisW1)
        Me.grpAxisKind1.Controls.Add(Me.lblAxisU1)
        Me.grpAxisKind1.Controls.Add(Me.lblAxisKindW1)
        Me.grpAxisKind1.Controls.Add(Me.lblAxisKindU1)
        Me.grpAxisKind1.Controls.Add(Me.lblAxisKindV1)
        Me.grpAxisKind1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAxisKind1.FrameWidth = 2
        Me.grpAxisKind1.Location = New System.Drawing.Point(15, 94)
        Me.grpAxisKind1.Name = "grpAxisKind1"
        Me.grpAxisKind1.Size = New System.Drawing.Size(507, 81)
        Me.grpAxisKind1.TabIndex = 63
        Me.grpAxisKind1.TextIdent = "grpAxisKind"
        Me.grpAxisKind1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpAxisKind1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpAxisKind1.TitleText = "軸極性"
        Me.grpAxisKind1.TransparentBackground = False
        '
        'lblAxisV1
        '
        Me.lblAxisV1.DataIdent = ""
        Me.lblAxisV1.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblAxisV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisV1.Location = New System.Drawing.Point(260, 25)
        Me.lblAxisV1.Name = "lblAxisV1"
        Me.lblAxisV1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisV1.RefreshWindow = Nothing
        Me.lblAxisV1.Size = New System.Drawing.Size(75, 19)
        Me.lblAxisV1.StopChangeEvent = True
        Me.lblAxisV1.TabIndex = 55
        Me.lblAxisV1.Text = "V軸 ："
        Me.lblAxisV1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisV1.TextIdent = "lblAxisV"
        Me.lblAxisV1.TransparentBackground = True
        Me.lblAxisV1.UnitNo = -1
        '
        'lblAxisW1
        '
        Me.lblAxisW1.DataIdent = ""
        Me.lblAxisW1.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblAxisW1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisW1.Location = New System.Drawing.Point(15, 50)
        Me.lblAxisW1.Name = "lblAxisW1"
        Me.lblAxisW1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisW1.RefreshWindow = Nothing
        Me.lblAxisW1.Size = New System.Drawing.Size(75, 19)
        Me.lblAxisW1.StopChangeEvent = True
        Me.lblAxisW1.TabIndex = 52
        Me.lblAxisW1.Text = "W軸 ："
        Me.lblAxisW1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisW1.TextIdent = "lblAxisW"
        Me.lblAxisW1.TransparentBackground = True
        Me.lblAxisW1.UnitNo = -1
        '
        'lblAxisU1
        '
        Me.lblAxisU1.DataIdent = ""
        Me.lblAxisU1.DataType = FZ_CustomControl.DATATYPE.RtSTRING
        Me.lblAxisU1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisU1.Location = New System.Drawing.Point(15, 25)
        Me.lblAxisU1.Name = "lblAxisU1"
        Me.lblAxisU1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisU1.RefreshWindow = Nothing
    End Sub

End Class
