Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblAxisU1
        '
        Me.lblAxisU1.Size = New System.Drawing.Size(75, 19)
        Me.lblAxisU1.StopChangeEvent = True
        Me.lblAxisU1.TabIndex = 53
        Me.lblAxisU1.Text = "U軸 ："
        Me.lblAxisU1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAxisU1.TextIdent = "lblAxisU"
        Me.lblAxisU1.TransparentBackground = True
        Me.lblAxisU1.UnitNo = -1
        '
        'lblAxisKindW1
        '
        Me.lblAxisKindW1.DataIdent = ""
        Me.lblAxisKindW1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblAxisKindW1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisKindW1.Location = New System.Drawing.Point(110, 50)
        Me.lblAxisKindW1.Name = "lblAxisKindW1"
        Me.lblAxisKindW1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisKindW1.RefreshWindow = Nothing
        Me.lblAxisKindW1.Size = New System.Drawing.Size(125, 19)
        Me.lblAxisKindW1.StopChangeEvent = True
        Me.lblAxisKindW1.TabIndex = 50
        Me.lblAxisKindW1.Text = "X軸正極性"
        Me.lblAxisKindW1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAxisKindW1.TextIdent = ""
        Me.lblAxisKindW1.TransparentBackground = True
        Me.lblAxisKindW1.UnitNo = -1
        '
        'lblAxisKindU1
        '
        Me.lblAxisKindU1.DataIdent = ""
        Me.lblAxisKindU1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblAxisKindU1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisKindU1.Location = New System.Drawing.Point(110, 25)
        Me.lblAxisKindU1.Name = "lblAxisKindU1"
        Me.lblAxisKindU1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisKindU1.RefreshWindow = Nothing
        Me.lblAxisKindU1.Size = New System.Drawing.Size(125, 19)
        Me.lblAxisKindU1.StopChangeEvent = True
        Me.lblAxisKindU1.TabIndex = 44
        Me.lblAxisKindU1.Text = "X軸正極性"
        Me.lblAxisKindU1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAxisKindU1.TextIdent = ""
        Me.lblAxisKindU1.TransparentBackground = True
        Me.lblAxisKindU1.UnitNo = -1
        '
        'lblAxisKindV1
        '
        Me.lblAxisKindV1.DataIdent = ""
        Me.lblAxisKindV1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblAxisKindV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAxisKindV1.Location = New System.Drawing.Point(351, 25)
        Me.lblAxisKindV1.Name = "lblAxisKindV1"
        Me.lblAxisKindV1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAxisKindV1.RefreshWindow = Nothing
        Me.lblAxisKindV1.Size = New System.Drawing.Size(125, 19)
        Me.lblAxisKindV1.StopChangeEvent = True
        Me.lblAxisKindV1.TabIndex = 47
        Me.lblAxisKindV1.Text = "X軸正極性"
        Me.lblAxisKindV1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAxisKindV1.TextIdent = ""
        Me.lblAxisKindV1.TransparentBackground = True
        Me.lblAxisKindV1.UnitNo = -1
        '
        'grpAxisSetting1
        '
        Me.grpAxisSetting1.Controls.Add(Me.lblTH3_1)
        Me.grpAxisSetting1.Controls.Add(Me.lblTH2_1)
        Me.grpAxisSetting1.Controls.Add(Me.lblR3_1)
        Me.grpAxisSetting1.Controls.Add(Me.lblR2_1)
        Me.grpAxisSetting1.Controls.Add(Me.lblTH1_1)
        Me.grpAxisSetting1.Controls.Add(Me.lblR1_1)
        Me.grpAxisSetting1.Controls.Add(Me.lblTH1Value1)
        Me.grpAxisSetting1.Controls.Add(Me.lblTH2Value1)
        Me.grpAxisSetting1.Controls.Add(Me.lblTH3Value1)
        Me.grpAxisSetting1.Controls.Add(Me.lblR1Value1)
        Me.grpAxisSetting1.Controls.Add(Me.lblR2Value1)
        Me.grpAxisSetting1.Controls.Add(Me.lblR3Value1)
        Me.grpAxisSetting1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAxisSetting1.FrameWidth = 2
        Me.grpAxisSetting1.Location = New System.Drawing.Point(15, 176)
        Me.grpAxisSetting1.Name = "grpAxisSetting1"
        Me.grpAxisSetting1.Size = New System.Drawing.Size(507, 102)
        Me.grpAxisSetting1.TabIndex = 64
        Me.grpAxisSetting1.TextIdent = "grpAxisSetting"
        Me.grpAxisSetting1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpAxisSetting1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpAxisSetting1.TitleText = "軸設定"
        Me.grpAxisSetting1.TransparentBackground = False
        '
        'lblTH3_1
        '
        Me.lblTH3_1.DataIdent = ""
        Me.lblTH3_1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblTH3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTH3_1.Location = New System.Drawing.Point(260, 75)
        Me.lblTH3_1.Name = "lblTH3_1"
        Me.lblTH3_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTH3_1.RefreshWindow = Nothing
        Me.lblTH3_1.Size = New System.Drawing.Size(85, 19)
        Me.lblTH3_1.StopChangeEvent = True
        Me.lblTH3_1.TabIndex = 91
        Me.lblTH3_1.Text = "Θ3 ："
        Me.lblTH3_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTH3_1.TextIdent = "lblTH3"
        Me.lblTH3_1.TransparentBackground = True
        Me.lblTH3_1.UnitNo = -1
        '
        'lblTH2_1
        '
        Me.lblTH2_1.DataIdent = ""
        Me.lblTH2_1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblTH2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTH2_1.Location = New System.Drawing.Point(260, 50)
        Me.lblTH2_1.Name = "lblTH2_1"
        Me.lblTH2_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTH2_1.RefreshWindow = Nothing
        Me.lblTH2_1.Size = New System.Drawing.Size(85, 19)
        Me.lblTH2_1.StopChangeEvent = True
        Me.lblTH2_1.TabIndex = 84
        Me.lblTH2_1.Text = "Θ2 ："
        Me.lblTH2_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTH2_1.TextIdent = "lblTH2"
        Me.lblTH2_1.TransparentBackground = True
        Me.lblTH2_1.UnitNo = -1
        '
        'lblR3_1
        '
        Me.lblR3_1.DataIdent = ""
        Me.lblR3_1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblR3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblR3_1.Location = New System.Drawing.Point(15, 75)
        Me.lblR3_1.Name = "lblR3_1"
        Me.lblR3_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblR3_1.RefreshWindow = Nothing
        Me.lblR3_1.Size = New System.Drawing.Size(85, 19)
        Me.lblR3_1.StopChangeEvent = True
        Me.lblR3_1.TabIndex = 89
        Me.lblR3_1.Text = "R3 ："
        Me.lblR3_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblR3_1.TextIdent = "lblR3"
        Me.lblR3_1.TransparentBackground = True
        Me.lblR3_1.UnitNo = -1
        '
        'lblR2_1
        '
        Me.lblR2_1.DataIdent = ""
        Me.lblR2_1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblR2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblR2_1.Location = New System.Drawing.Point(15, 50)
        Me.lblR2_1.Name = "lblR2_1"
        Me.lblR2_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblR2_1.RefreshWindow = Nothing
        Me.lblR2_1.Size = New System.Drawing.Size(85, 19)
        Me.lblR2_1.StopChangeEvent = True
        Me.lblR2_1.TabIndex = 88
        Me.lblR2_1.Text = "R2 ："
        Me.lblR2_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblR2_1.TextIdent = "lblR2"
        Me.lblR2_1.TransparentBackground = True
        Me.lblR2_1.UnitNo = -1
        '
        'lblTH1_1
        '
        Me.lblTH1_1.DataIdent = ""
        Me.lblTH1_1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblTH1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTH1_1.Location = New System.Drawing.Point(260, 25)
        Me.lblTH1_1.Name = "lblTH1_1"
        Me.lblTH1_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTH1_1.RefreshWindow = Nothing
        Me.lblTH1_1.Size = New System.Drawing.Size(85, 19)
        Me.lblTH1_1.StopChangeEvent = True
        Me.lblTH1_1.TabIndex = 87
        Me.lblTH1_1.Text = "Θ1 ："
        Me.lblTH1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTH1_1.TextIdent = "lblTH1"
        Me.lblTH1_1.TransparentBackground = True
        Me.lblTH1_1.UnitNo = -1
        '
        'lblR1_1
        '
        Me.lblR1_1.DataIdent = ""
        Me.lblR1_1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblR1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblR1_1.Location = New System.Drawing.Point(15, 25)
        Me.lblR1_1.Name = "lblR1_1"
        Me.lblR1_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblR1_1.RefreshWindow = Nothing
        Me.lblR1_1.Size = New System.Drawing.Size(85, 19)
        Me.lblR1_1.StopChangeEvent = True
        Me.lblR1_1.TabIndex = 86
        Me.lblR1_1.Text = "R1 ："
        Me.lblR1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblR1_1.TextIdent = "lblR1"
        Me.lblR1_1.TransparentBackground = True
        Me.lblR1_1.UnitNo = -1
        '
        'lblTH1Value1
        '
        Me.lblTH1Value1.DataIdent = ""
        Me.lblTH1Value1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblTH1Value1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTH1Value1.Location = New System.Drawing.Point(351, 25)
        Me.lblTH1Value1.Name = "lblTH1Value1"
        Me.lblTH1Value1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTH1Value1.RefreshWindow = Nothing
        Me.lblTH1Value1.Size = New System.Drawing.Size(125, 19)
        Me.lblTH1Value1.StopChangeEvent = True
        Me.lblTH1Value1.TabIndex = 80
        Me.lblTH1Value1.Text = "0.000000"
        Me.lblTH1Value1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblTH1Value1.TextIdent = ""
        Me.lblTH1Value1.TransparentBackground = True
        Me.lblTH1Value1.UnitNo = -1
        '
        'lblTH2Value1
        '
        Me.lblTH2Value1.DataIdent = ""
        Me.lblTH2Value1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblTH2Value1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTH2Value1.Location = New System.Drawing.Point(351, 50)
        Me.lblTH2Value1.Name = "lblTH2Value1"
        Me.lblTH2Value1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTH2Value1.RefreshWindow = Nothing
        Me.lblTH2Value1.Size = New System.Drawing.Size(125, 19)
        Me.lblTH2Value1.StopChangeEvent = True
        Me.lblTH2Value1.TabIndex = 81
        Me.lblTH2Value1.Text = "0.000000"
        Me.lblTH2Value1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblTH2Value1.TextIdent = ""
        Me.lblTH2Value1.TransparentBackground = True
        Me.lblTH2Value1.UnitNo = -1
        '
        'lblTH3Value1
        '
        Me.lblTH3Value1.DataIdent = ""
        Me.lblTH3Value1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblTH3Value1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTH3Value1.Location = New System.Drawing.Point(351, 75)
        Me.lblTH3Value1.Name = "lblTH3Value1"
        Me.lblTH3Value1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTH3Value1.RefreshWindow = Nothing
        Me.lblTH3Value1.Size = New System.Drawing.Size(125, 19)
        Me.lblTH3Value1.StopChangeEvent = True
        Me.lblTH3Value1.TabIndex = 82
        Me.lblTH3Value1.Text = "0.000000"
        Me.lblTH3Value1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblTH3Value1.TextIdent = ""
        Me.lblTH3Value1.TransparentBackground = True
        Me.lblTH3Value1.UnitNo = -1
        '
        'lblR1Value1
        '
        Me.lblR1Value1.DataIdent = ""
        Me.lblR1Value1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblR1Value1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblR1Value1.Location = New System.Drawing.Point(110, 25)
        Me.lblR1Value1.Name = "lblR1Value1"
        Me.lblR1Value1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblR1Value1.RefreshWindow = Nothing
        Me.lblR1Value1.Size = New System.Drawing.Size(125, 19)
        Me.lblR1Value1.StopChangeEvent = True
        Me.lblR1Value1.TabIndex = 44
        Me.lblR1Value1.Text = "0.000000"
        Me.lblR1Value1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblR1Value1.TextIdent = ""
        Me.lblR1Value1.TransparentBackground = True
        Me.lblR1Value1.UnitNo = -1
        '
        'lblR2Value1
        '
        Me.lblR2Value1.DataIdent = ""
        Me.lblR2Value1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblR2Value1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblR2Value1.Location = New System.Drawing.Point(110, 50)
        Me.lblR2Value1.Name = "lblR2Value1"
        Me.lblR2Value1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblR2Value1.RefreshWindow = Nothing
        Me.lblR2Value1.Size = New System.Drawing.Size(125, 19)
        Me.lblR2Value1.StopChangeEvent = True
        Me.lblR2Value1.TabIndex = 45
        Me.lblR2Value1.Text = "0.000000"
        Me.lblR2Value1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblR2Value1.TextIdent = ""
        Me.lblR2Value1.TransparentBackground = True
        Me.lblR2Value1.UnitNo = -1
        '
        'lblR3Value1
        '
        Me.lblR3Value1.DataIdent = ""
        Me.lblR3Value1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblR3Value1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblR3Value1.Location = New System.Drawing.Point(110, 75)
        Me.lblR3Value1.Name = "lblR3Value1"
        Me.lblR3Value1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblR3Value1.RefreshWindow = Nothing
        Me.lblR3Value1.Size = New System.Drawing.Size(125, 19)
        Me.lblR3Value1.StopChangeEvent = True
        Me.lblR3Value1.TabIndex = 46
        Me.lblR3Value1.Text = "0.000000"
        Me.lblR3Value1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblR3Value1.TextIdent = ""
        Me.lblR3Value1.TransparentBackground = True
        Me.lblR3Value1.UnitNo = -1
        '
        'grpCoordSetting1
        '
        Me.grpCoordSetting1.Controls.Add(Me.lblUYValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblVYValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblWYValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblCenterYValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblRotCenterY1)
        Me.grpCoordSetting1.Controls.Add(Me.lblWY1)
        Me.grpCoordSetting1.Controls.Add(Me.lblRotCenterX1)
        Me.grpCoordSetting1.Controls.Add(Me.lblVY1)
        Me.grpCoordSetting1.Controls.Add(Me.lblWX1)
        Me.grpCoordSetting1.Controls.Add(Me.lblVX1)
        Me.grpCoordSetting1.Controls.Add(Me.lblUY1)
        Me.grpCoordSetting1.Controls.Add(Me.lblUX1)
        Me.grpCoordSetting1.Controls.Add(Me.lblUXValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblVXValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblWXValue1)
        Me.grpCoordSetting1.Controls.Add(Me.lblCenterXValue1)
        Me.grpCoordSetting1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCoordSetting1.FrameWidth = 2
        Me.grpCoordSetting1.Location = New System.Drawing.Point(15, 282)
        Me.grpCoordSetting1.Name = "grpCoordSetting1"
        Me.grpCoordSetting1.Size = New System.Drawing.Size(507, 132)
        Me.grpCoordSetting1.TabIndex = 65
        Me.grpCoordSetting1.TextIdent = "grpCoordSetting"
        Me.grpCoordSetting1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCoordSetting1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCoordSetting1.TitleText = "座標設定"
        Me.grpCoordSetting1.TransparentBackground = False
        '
        'lblUYValue1
        '
        Me.lblUYValue1.DataIdent = ""
        Me.lblUYValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblUYValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUYValue1.Location = New System.Drawing.Point(351, 25)
        Me.lblUYValue1.Name = "lblUYValue1"
        Me.lblUYValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUYValue1.RefreshWindow = Nothing
        Me.lblUYValue1.Size = New System.Drawing.Size(125, 19)
        Me.lblUYValue1.StopChangeEvent = True
        Me.lblUYValue1.TabIndex = 80
        Me.lblUYValue1.Text = "0.000000"
        Me.lblUYValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblUYValue1.TextIdent = ""
        Me.lblUYValue1.TransparentBackground = True
        Me.lblUYValue1.UnitNo = -1
        '
        'lblVYValue1
        '
        Me.lblVYValue1.DataIdent = ""
        Me.lblVYValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblVYValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblVYValue1.Location = New System.Drawing.Point(351, 50)
        Me.lblVYValue1.Name = "lblVYValue1"
        Me.lblVYValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblVYValue1.RefreshWindow = Nothing
        Me.lblVYValue1.Size = New System.Drawing.Size(125, 19)
        Me.lblVYValue1.StopChangeEvent = True
        Me.lblVYValue1.TabIndex = 81
        Me.lblVYValue1.Text = "0.000000"
        Me.lblVYValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblVYValue1.TextIdent = ""
        Me.lblVYValue1.TransparentBackground = True
        Me.lblVYValue1.UnitNo = -1
        '
        'lblWYValue1
        '
        Me.lblWYValue1.DataIdent = ""
        Me.lblWYValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblWYValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblWYValue1.Location = New System.Drawing.Point(351, 75)
        Me.lblWYValue1.Name = "lblWYValue1"
        Me.lblWYValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWYValue1.RefreshWindow = Nothing
        Me.lblWYValue1.Size = New System.Drawing.Size(125, 19)
        Me.lblWYValue1.StopChangeEvent = True
        Me.lblWYValue1.TabIndex = 82
        Me.lblWYValue1.Text = "0.000000"
        Me.lblWYValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblWYValue1.TextIdent = ""
        Me.lblWYValue1.TransparentBackground = True
        Me.lblWYValue1.UnitNo = -1
        '
        'lblCenterYValue1
        '
        Me.lblCenterYValue1.DataIdent = ""
        Me.lblCenterYValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblCenterYValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterYValue1.Location = New System.Drawing.Point(390, 100)
        Me.lblCenterYValue1.Name = "lblCenterYValue1"
        Me.lblCenterYValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterYValue1.RefreshWindow = Nothing
        Me.lblCenterYValue1.Size = New System.Drawing.Size(86, 19)
        Me.lblCenterYValue1.StopChangeEvent = True
        Me.lblCenterYValue1.TabIndex = 84
        Me.lblCenterYValue1.Text = "0.000000"
        Me.lblCenterYValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCenterYValue1.TextIdent = ""
        Me.lblCenterYValue1.TransparentBackground = True
        Me.lblCenterYValue1.UnitNo = -1
        '
        'lblRotCenterY1
        '
        Me.lblRotCenterY1.DataIdent = ""
        Me.lblRotCenterY1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblRotCenterY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotCenterY1.Location = New System.Drawing.Point(260, 100)
        Me.lblRotCenterY1.Name = "lblRotCenterY1"
        Me.lblRotCenterY1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotCenterY1.RefreshWindow = Nothing
        Me.lblRotCenterY1.Size = New System.Drawing.Size(124, 19)
        Me.lblRotCenterY1.StopChangeEvent = True
        Me.lblRotCenterY1.TabIndex = 76
        Me.lblRotCenterY1.Text = "回転中心Y ："
        Me.lblRotCenterY1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotCenterY1.TextIdent = "lblRotCenterY"
        Me.lblRotCenterY1.TransparentBackground = True
        Me.lblRotCenterY1.UnitNo = -1
        '
        'lblWY1
        '
        Me.lblWY1.DataIdent = ""
        Me.lblWY1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblWY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblWY1.Location = New System.Drawing.Point(260, 75)
        Me.lblWY1.Name = "lblWY1"
        Me.lblWY1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWY1.RefreshWindow = Nothing
        Me.lblWY1.Size = New System.Drawing.Size(90, 19)
        Me.lblWY1.StopChangeEvent = True
        Me.lblWY1.TabIndex = 77
        Me.lblWY1.Text = "WY ："
        Me.lblWY1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWY1.TextIdent = "lblWY"
        Me.lblWY1.TransparentBackground = True
        Me.lblWY1.UnitNo = -1
        '
        'lblRotCenterX1
        '
        Me.lblRotCenterX1.DataIdent = ""
        Me.lblRotCenterX1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblRotCenterX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotCenterX1.Location = New System.Drawing.Point(15, 100)
        Me.lblRotCenterX1.Name = "lblRotCenterX1"
        Me.lblRotCenterX1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotCenterX1.RefreshWindow = Nothing
        Me.lblRotCenterX1.Size = New System.Drawing.Size(129, 19)
        Me.lblRotCenterX1.StopChangeEvent = True
        Me.lblRotCenterX1.TabIndex = 79
        Me.lblRotCenterX1.Text = "回転中心X ："
        Me.lblRotCenterX1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotCenterX1.TextIdent = "lblRotCenterX"
        Me.lblRotCenterX1.TransparentBackground = True
        Me.lblRotCenterX1.UnitNo = -1
        '
        'lblVY1
        '
        Me.lblVY1.DataIdent = ""
        Me.lblVY1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblVY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblVY1.Location = New System.Drawing.Point(260, 50)
        Me.lblVY1.Name = "lblVY1"
        Me.lblVY1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblVY1.RefreshWindow = Nothing
        Me.lblVY1.Size = New System.Drawing.Size(90, 19)
        Me.lblVY1.StopChangeEvent = True
        Me.lblVY1.TabIndex = 71
        Me.lblVY1.Text = "VY ："
        Me.lblVY1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblVY1.TextIdent = "lblVY"
        Me.lblVY1.TransparentBackground = True
        Me.lblVY1.UnitNo = -1
        '
        'lblWX1
        '
        Me.lblWX1.DataIdent = ""
        Me.lblWX1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblWX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblWX1.Location = New System.Drawing.Point(15, 75)
        Me.lblWX1.Name = "lblWX1"
        Me.lblWX1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWX1.RefreshWindow = Nothing
        Me.lblWX1.Size = New System.Drawing.Size(90, 19)
        Me.lblWX1.StopChangeEvent = True
        Me.lblWX1.TabIndex = 70
        Me.lblWX1.Text = "WX ："
        Me.lblWX1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWX1.TextIdent = "lblWX"
        Me.lblWX1.TransparentBackground = True
        Me.lblWX1.UnitNo = -1
        '
        'lblVX1
        '
        Me.lblVX1.DataIdent = ""
        Me.lblVX1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblVX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblVX1.Location = New System.Drawing.Point(15, 50)
        Me.lblVX1.Name = "lblVX1"
        Me.lblVX1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblVX1.RefreshWindow = Nothing
        Me.lblVX1.Size = New System.Drawing.Size(90, 19)
        Me.lblVX1.StopChangeEvent = True
        Me.lblVX1.TabIndex = 72
        Me.lblVX1.Text = "VX ："
        Me.lblVX1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblVX1.TextIdent = "lblVX"
        Me.lblVX1.TransparentBackground = True
        Me.lblVX1.UnitNo = -1
        '
        'lblUY1
        '
        Me.lblUY1.DataIdent = ""
        Me.lblUY1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblUY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUY1.Location = New System.Drawing.Point(260, 25)
        Me.lblUY1.Name = "lblUY1"
        Me.lblUY1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUY1.RefreshWindow = Nothing
        Me.lblUY1.Size = New System.Drawing.Size(90, 19)
        Me.lblUY1.StopChangeEvent = True
        Me.lblUY1.TabIndex = 74
        Me.lblUY1.Text = "UY ："
        Me.lblUY1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUY1.TextIdent = "lblUY"
        Me.lblUY1.TransparentBackground = True
        Me.lblUY1.UnitNo = -1
        '
        'lblUX1
        '
        Me.lblUX1.DataIdent = ""
        Me.lblUX1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblUX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUX1.Location = New System.Drawing.Point(15, 25)
        Me.lblUX1.Name = "lblUX1"
        Me.lblUX1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUX1.RefreshWindow = Nothing
        Me.lblUX1.Size = New System.Drawing.Size(90, 19)
        Me.lblUX1.StopChangeEvent = True
        Me.lblUX1.TabIndex = 73
        Me.lblUX1.Text = "UX ："
        Me.lblUX1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUX1.TextIdent = "lblUX"
        Me.lblUX1.TransparentBackground = True
        Me.lblUX1.UnitNo = -1
        '
        'lblUXValue1
        '
        Me.lblUXValue1.DataIdent = ""
        Me.lblUXValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblUXValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUXValue1.Location = New System.Drawing.Point(110, 25)
        Me.lblUXValue1.Name = "lblUXValue1"
        Me.lblUXValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUXValue1.RefreshWindow = Nothing
        Me.lblUXValue1.Size = New System.Drawing.Size(125, 19)
        Me.lblUXValue1.StopChangeEvent = True
        Me.lblUXValue1.TabIndex = 44
        Me.lblUXValue1.Text = "0.000000"
        Me.lblUXValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblUXValue1.TextIdent = ""
        Me.lblUXValue1.TransparentBackground = True
        Me.lblUXValue1.UnitNo = -1
        '
        'lblVXValue1
        '
        Me.lblVXValue1.DataIdent = ""
        Me.lblVXValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblVXValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblVXValue1.Location = New System.Drawing.Point(110, 50)
        Me.lblVXValue1.Name = "lblVXValue1"
        Me.lblVXValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblVXValue1.RefreshWindow = Nothing
        Me.lblVXValue1.Size = New System.Drawing.Size(125, 19)
        Me.lblVXValue1.StopChangeEvent = True
        Me.lblVXValue1.TabIndex = 45
        Me.lblVXValue1.Text = "0.000000"
        Me.lblVXValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblVXValue1.TextIdent = ""
        Me.lblVXValue1.TransparentBackground = True
        Me.lblVXValue1.UnitNo = -1
        '
        'lblWXValue1
        '
        Me.lblWXValue1.DataIdent = ""
        Me.lblWXValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblWXValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblWXValue1.Location = New System.Drawing.Point(110, 75)
        Me.lblWXValue1.Name = "lblWXValue1"
        Me.lblWXValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWXValue1.RefreshWindow = Nothing
        Me.lblWXValue1.Size = New System.Drawing.Size(125, 19)
        Me.lblWXValue1.StopChangeEvent = True
        Me.lblWXValue1.TabIndex = 46
        Me.lblWXValue1.Text = "0.000000"
        Me.lblWXValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblWXValue1.TextIdent = ""
        Me.lblWXValue1.TransparentBackground = True
        Me.lblWXValue1.UnitNo = -1
        '
        'lblCenterXValue1
        '
        Me.lblCenterXValue1.DataIdent = ""
        Me.lblCenterXValue1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblCenterXValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCenterXValue1.Location = New System.Drawing.Point(149, 100)
        Me.lblCenterXValue1.Name = "lblCenterXValue1"
        Me.lblCenterXValue1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCenterXValue1.RefreshWindow = Nothing
        Me.lblCenterXValue1.Size = New System.Drawing.Size(86, 19)
        Me.lblCenterXValue1.StopChangeEvent = True
        Me.lblCenterXValue1.TabIndex = 61
        Me.lblCenterXValue1.Text = "0.000000"
        Me.lblCenterXValue1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCenterXValue1.TextIdent = ""
        Me.lblCenterXValue1.TransparentBackground = True
        Me.lblCenterXValue1.UnitNo = -1
        '
        'grpDataUVWR
        '
        Me.grpDataUVWR.Controls.Add(Me.lblSliderYesOrNoUvwr)
        Me.grpDataUVWR.Controls.Add(Me.lblSliderTypeUvwr)
        Me.grpDataUVWR.Controls.Add(Me.lblStageType5)
        Me.grpDataUVWR.Controls.Add(Me.lblRotPolarVal5)
        Me.grpDataUVWR.Controls.Add(Me.lblStageUVWR)
        Me.grpDataUVWR.Controls.Add(Me.lblRotUVWR)
        Me.grpDataUVWR.Controls.Add(Me.grpAxisKind2)
        Me.grpDataUVWR.Controls.Add(Me.grpAxisSetting2)
        Me.grpDataUVWR.Controls.Add(Me.grpCoordSetting2)
        Me.grpDataUVWR.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataUVWR.FrameWidth = 2
        Me.grpDataUVWR.Location = New System.Drawing.Point(490, 8)
        Me.grpDataUVWR.Name = "grpDataUVWR"
        Me.grpDataUVWR.Size = New System.Drawing.Size(541, 476)
        Me.grpDataUVWR.TabIndex = 8
        Me.grpDataUVWR.TextIdent = "grpRefData"
        Me.grpDataUVWR.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataUVWR.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDataUVWR.TitleText = "参照データ表示"
        Me.grpDataUVWR.TransparentBackground = False
        '
        'lblSliderYesOrNoUvwr
        '
        Me.lblSliderYesOrNoUvwr.DataIdent = ""
        Me.lblSliderYesOrNoUvwr.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblSliderYesOrNoUvwr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSliderYesOrNoUvwr.Location = New System.Drawing.Point(130, 75)
        Me.lblSliderYesOrNoUvwr.Name = "lblSliderYesOrNoUvwr"
        Me.lblSliderYesOrNoUvwr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSliderYesOrNoUvwr.RefreshWindow = Nothing
        Me.lblSliderYesOrNoUvwr.Size = New System.Drawing.Size(389, 19)
        Me.lblSliderYesOrNoUvwr.StopChangeEvent = True
        Me.lblSliderYesOrNoUvwr.TabIndex = 62
        Me.lblSliderYesOrNoUvwr.Text = "回転"
        Me.lblSliderYesOrNoUvwr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSliderYesOrNoUvwr.TextIdent = ""
        Me.lblSliderYesOrNoUvwr.TransparentBackground = True
        Me.lblSliderYesOrNoUvwr.UnitNo = -1
        '
        'lblSliderTypeUvwr
        '
        Me.lblSliderTypeUvwr.DataIdent = ""
        Me.lblSliderTypeUvwr.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblSliderTypeUvwr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSliderTypeUvwr.Location = New System.Drawing.Point(15, 75)
        Me.lblSliderTypeUvwr.Name = "lblSliderTypeUvwr"
        Me.lblSliderTypeUvwr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSliderTypeUvwr.RefreshWindow = Nothing
        Me.lblSliderTypeUvwr.Size = New System.Drawing.Size(110, 19)
        Me.lblSliderTypeUvwr.StopChangeEvent = True
        Me.lblSliderTypeUvwr.TabIndex = 61
        Me.lblSliderTypeUvwr.Text = "スライダタイプ:"
        Me.lblSliderTypeUvwr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSliderTypeUvwr.TextIdent = "lblSliderTypeUvw"
        Me.lblSliderTypeUvwr.TransparentBackground = True
        Me.lblSliderTypeUvwr.UnitNo = -1
        '
        'lblStageType5
        '
        Me.lblStageType5.DataIdent = ""
        Me.lblStageType5.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblStageType5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageType5.Location = New System.Drawing.Point(15, 25)
        Me.lblStageType5.Name = "lblStageType5"
        Me.lblStageType5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageType5.RefreshWindow = Nothing
        Me.lblStageType5.Size = New System.Drawing.Size(104, 19)
        Me.lblStageType5.StopChangeEvent = True
        Me.lblStageType5.TabIndex = 54
        Me.lblStageType5.Text = "ステージ種類 ："
        Me.lblStageType5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageType5.TextIdent = "lblStageType"
        Me.lblStageType5.TransparentBackground = True
        Me.lblStageType5.UnitNo = -1
        '
        'lblRotPolarVal5
        '
        Me.lblRotPolarVal5.DataIdent = ""
        Me.lblRotPolarVal5.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblRotPolarVal5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotPolarVal5.Location = New System.Drawing.Point(15, 50)
        Me.lblRotPolarVal5.Name = "lblRotPolarVal5"
        Me.lblRotPolarVal5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotPolarVal5.RefreshWindow = Nothing
        Me.lblRotPolarVal5.Size = New System.Drawing.Size(100, 19)
        Me.lblRotPolarVal5.StopChangeEvent = True
        Me.lblRotPolarVal5.TabIndex = 55
        Me.lblRotPolarVal5.Text = "回転極性 ："
        Me.lblRotPolarVal5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRotPolarVal5.TextIdent = "lblRotPolarVal"
        Me.lblRotPolarVal5.TransparentBackground = True
        Me.lblRotPolarVal5.UnitNo = -1
        '
        'lblStageUVWR
        '
        Me.lblStageUVWR.DataIdent = ""
        Me.lblStageUVWR.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblStageUVWR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblStageUVWR.Location = New System.Drawing.Point(130, 25)
        Me.lblStageUVWR.Name = "lblStageUVWR"
        Me.lblStageUVWR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStageUVWR.RefreshWindow = Nothing
        Me.lblStageUVWR.Size = New System.Drawing.Size(389, 19)
        Me.lblStageUVWR.StopChangeEvent = True
        Me.lblStageUVWR.TabIndex = 56
        Me.lblStageUVWR.Text = "UVWRステージ"
        Me.lblStageUVWR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStageUVWR.TextIdent = "lblUVWRStage"
        Me.lblStageUVWR.TransparentBackground = True
        Me.lblStageUVWR.UnitNo = -1
        '
        'lblRotUVWR
        '
        Me.lblRotUVWR.DataIdent = ""
        Me.lblRotUVWR.DataType = FZ_CustomControl.DATATYPE.DATATYPE_NONE
        Me.lblRotUVWR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRotUVWR.Location = New System.Drawing.Point(130, 50)
        Me.lblRotUVWR.Name = "lblRotUVWR"
        Me.lblRotUVWR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRotUVWR.RefreshWindow = Nothing
        Me.lblRotUVWR.Size = New System.Drawing.Size(389, 19)
    End Sub

End Class
