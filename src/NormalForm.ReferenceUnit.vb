' Shows a read-only summary of the chosen reference unit's stage or robot settings, and sets up
' the controls that depend on that unit's machine type. RefreshData looks up the unit's kind from
' the scene and unit numbers in UnitDataN, hides every summary group through HideAllRefData, then
' fills and shows the one group matching the machine type in the slot of grpDataXY. It ends by
' handing the same kind and type to ParameterRefresh and ExpressionRefresh. getAxisKind,
' getRotPolarVal and getCamMoveAxis turn stored codes into localized label text through GetText.
' SetRefUnitNo and SelectRefUnitNo keep cmbUnitNo and the stored unitNo in step by parsing the
' number out of each item's text, and RefreshSamplingSetting enables or disables the correction
' inputs from the same machine type.
Imports FZ_FormBase
Imports ProcItemForm
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm
    'データ更新
    Private Sub RefreshData()
        '回転指定値更新
        Dim rotPolarVal As String
        Dim sliderType As String
        Dim centerPositionDist As Double
        Dim axisKindU As String
        Dim axisKindV As String
        Dim axisKindW As String
        Dim axisKindR As String
        Dim axisPosXU As Double
        Dim axisPosYU As Double
        Dim axisPosXV As Double
        Dim axisPosYV As Double
        Dim axisPosXW As Double
        Dim axisPosYW As Double
        Dim axisPosXR As Double
        Dim axisPosYR As Double
        Dim centerPosX As Double
        Dim centerPosY As Double
        Dim axisDistU As Double
        Dim axisDistV As Double
        Dim axisDistW As Double
        Dim axisDistR As Double
        Dim axisAngleU As Double
        Dim axisAngleV As Double
        Dim axisAngleW As Double
        Dim axisAngleR As Double
        Dim machineType As Integer

        ' A sceneNo of -1 selects the GetUnitItemIdent overload that takes only the unit number;
        ' any other value looks the unit up within that scene. RefreshSamplingSetting makes the
        ' same choice, so both agree on the unit kind.
        Dim sceneNo As Integer = UnitDataN("sceneNo")
        Dim unitNo As Integer = UnitDataN("unitNo")
        Dim unitItemIdent As String
        If sceneNo = -1 Then
            unitItemIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo)
        Else
            unitItemIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(sceneNo, unitNo)
        End If
        ' Every summary group is hidden first so that only the group chosen below, or none, ends
        ' up visible; without this a group shown for an earlier machine type would stay on screen.
        Call HideAllRefData()

        If unitItemIdent = STAGEDATA_NAME Then
            ' Stored codes are turned into display text here; a code matching none of the known
            ' constants becomes an empty string rather than an error.
            rotPolarVal = getRotPolarVal(UnitDataN("rotationPolarValue"))
            sliderType = getSliderVal(UnitDataN("sliderType"))
            centerPositionDist = UnitDataN("centerPositionDist")
            axisKindU = getAxisKind(UnitDataN("axisKindU"))
            axisKindV = getAxisKind(UnitDataN("axisKindV"))
            axisKindW = getAxisKind(UnitDataN("axisKindW"))
            axisKindR = getAxisKind(UnitDataN("axisKindR"))
            axisPosXU = UnitDataN("axisPosXU")
            axisPosYU = UnitDataN("axisPosYU")
            axisPosXV = UnitDataN("axisPosXV")
            axisPosYV = UnitDataN("axisPosYV")
            axisPosXW = UnitDataN("axisPosXW")
            axisPosYW = UnitDataN("axisPosYW")
            axisPosXR = UnitDataN("axisPosXR")
            axisPosYR = UnitDataN("axisPosYR")
            centerPosX = UnitDataN("stageRotPosX")
            centerPosY = UnitDataN("stageRotPosY")
            axisDistU = UnitDataN("axisDistU")
            axisDistV = UnitDataN("axisDistV")
            axisDistW = UnitDataN("axisDistW")
            axisDistR = UnitDataN("axisDistR")
            axisAngleU = UnitDataN("axisAngleU")
            axisAngleV = UnitDataN("axisAngleV")
            axisAngleW = UnitDataN("axisAngleW")
            axisAngleR = UnitDataN("axisAngleR")
            machineType = UnitDataN("machineType")
            ' Each case shows one group and moves it to grpDataXY's location, so all layouts share
            ' a single slot on the form. STAGE_XY only shows grpDataXY itself and fills no labels.
            Select Case machineType
                Case STAGE_XY
                    grpDataXY.Visible = True
                Case STAGE_XYTH
                    ' thetaType picks the layout: 0 uses the XYT group, and 1 uses the XYL group,
                    ' which adds the centre distance. Any other value leaves every group hidden.
                    ' STAGE_THXY below uses the same two groups and differs only in the stage
                    ' title text.
                    Select Case CInt(UnitDataN("thetaType"))
                        Case 0
                            lblStageXYT.Text = GetText("lblXYTHStage")
                            lblRotXYT.Text = rotPolarVal
                            grpDataXYT.Location = grpDataXY.Location
                            grpDataXYT.Visible = True
                            lblMoveAxisXYT.Text = Me.getCamMoveAxis()
                        Case 1
                            lblStageXYL.Text = GetText("lblXYTHStage")
                            lblRotXYL.Text = rotPolarVal
                            ' The "0.000000" format always prints six decimals, so 12.5 shows as
                            ' 12.500000 and 0.1234567 rounds to 0.123457; the decimal mark follows
                            ' the current culture.
                            lblDist.Text = centerPositionDist.ToString("0.000000")
                            grpDataXYL.Location = grpDataXY.Location
                            grpDataXYL.Visible = True
                            lblMoveAxisXYL.Text = Me.getCamMoveAxis()
                    End Select

                Case STAGE_THXY
                    Select Case CInt(UnitDataN("thetaType"))
                        Case 0
                            lblStageXYT.Text = GetText("lblTHXYStage")
                            lblRotXYT.Text = rotPolarVal
                            grpDataXYT.Location = grpDataXY.Location
                            grpDataXYT.Visible = True
                            lblMoveAxisXYT.Text = Me.getCamMoveAxis()
                        Case 1
                            lblStageXYL.Text = GetText("lblTHXYStage")
                            lblRotXYL.Text = rotPolarVal
                            lblDist.Text = centerPositionDist.ToString("0.000000")
                            grpDataXYL.Location = grpDataXY.Location
                            grpDataXYL.Visible = True
                            lblMoveAxisXYL.Text = Me.getCamMoveAxis()
                    End Select

                Case STAGE_UVW
                    ' The UVW layout writes to the controls suffixed 1 and the UVWR layout to
                    ' those suffixed 2; the R axis values appear only in the UVWR group.
                    lblRotUVW.Text = rotPolarVal
                    lblAxisKindU1.Text = axisKindU
                    lblAxisKindV1.Text = axisKindV
                    lblAxisKindW1.Text = axisKindW
                    lblR1Value1.Text = axisDistU.ToString("0.000000")
                    lblR2Value1.Text = axisDistV.ToString("0.000000")
                    lblR3Value1.Text = axisDistW.ToString("0.000000")
                    lblTH1Value1.Text = axisAngleU.ToString("0.000000")
                    lblTH2Value1.Text = axisAngleV.ToString("0.000000")
                    lblTH3Value1.Text = axisAngleW.ToString("0.000000")
                    lblUXValue1.Text = axisPosXU.ToString("0.000000")
                    lblUYValue1.Text = axisPosYU.ToString("0.000000")
                    lblVXValue1.Text = axisPosXV.ToString("0.000000")
                    lblVYValue1.Text = axisPosYV.ToString("0.000000")
                    lblWXValue1.Text = axisPosXW.ToString("0.000000")
                    lblWYValue1.Text = axisPosYW.ToString("0.000000")
                    lblCenterXValue1.Text = centerPosX.ToString("0.000000")
                    lblCenterYValue1.Text = centerPosY.ToString("0.000000")
                    lblSliderYesOrNoUvw.Text = sliderType
                    grpDataUVW.Location = grpDataXY.Location
                    grpDataUVW.Visible = True
                Case STAGE_UVWR
                    lblRotUVWR.Text = rotPolarVal
                    lblAxisKindU2.Text = axisKindU
                    lblAxisKindV2.Text = axisKindV
                    lblAxisKindW2.Text = axisKindW
                    lblAxisKindR2.Text = axisKindR
                    lblR1Value2.Text = axisDistU.ToString("0.000000")
                    lblR2Value2.Text = axisDistV.ToString("0.000000")
                    lblR3Value2.Text = axisDistW.ToString("0.000000")
                    lblR4Value2.Text = axisDistR.ToString("0.000000")
                    lblTH1Value2.Text = axisAngleU.ToString("0.000000")
                    lblTH2Value2.Text = axisAngleV.ToString("0.000000")
                    lblTH3Value2.Text = axisAngleW.ToString("0.000000")
                    lblTH4Value2.Text = axisAngleR.ToString("0.000000")
                    lblUXValue2.Text = axisPosXU.ToString("0.000000")
                    lblUYValue2.Text = axisPosYU.ToString("0.000000")
                    lblVXValue2.Text = axisPosXV.ToString("0.000000")
                    lblVYValue2.Text = axisPosYV.ToString("0.000000")
                    lblWXValue2.Text = axisPosXW.ToString("0.000000")
                    lblWYValue2.Text = axisPosYW.ToString("0.000000")
                    lblRXValue2.Text = axisPosXR.ToString("0.000000")
                    lblRYValue2.Text = axisPosYR.ToString("0.000000")
                    lblCenterXValue2.Text = centerPosX.ToString("0.000000")
                    lblCenterYValue2.Text = centerPosY.ToString("0.000000")
                    lblSliderYesOrNoUvwr.Text = sliderType
                    grpDataUVWR.Location = grpDataXY.Location
                    grpDataUVWR.Visible = True
                Case STAGE_XTH
                    ' These locals are scoped to this Case block, which is why the STAGE_THX and
                    ' STAGE_XORY cases can declare variables with the same names.
                    Dim moveAxis As Integer
                    Dim coordinate As Integer
                    Dim thetaType As Integer = UnitDataN("thetaType")
                    moveAxis = UnitDataN("moveAxis")
                    coordinate = UnitDataN("coordinate")
                    ' thetaType 0 fills the XT group, with the move axis in lblMoveAxis8.
                    ' thetaType 1 fills the XL group, with lblMoveAxis7 plus the centre distance
                    ' in lblDist7. A moveAxis or coordinate value outside the named constants
                    ' leaves its label with the text it held before.
                    Select Case thetaType
                        Case 0
                            lblStageXT.Text = GetText("lblXTHStage")
                            lblRotXT.Text = rotPolarVal
                            Select Case moveAxis
                                Case MOVEAXIS_X : lblMoveAxis8.Text = GetText("lblMoveAxisX")
                                Case MOVEAXIS_Y : lblMoveAxis8.Text = GetText("lblMoveAxisY")
                            End Select
                            Select Case coordinate
                                Case COORDINATE_L : lblXthCoordinateValue.Text = GetText("lblCoordinateL")
                                Case COORDINATE_R : lblXthCoordinateValue.Text = GetText("lblCoordinateR")
                            End Select
                            grpDataXT.Location = grpDataXY.Location
                            grpDataXT.Visible = True
                            lblMoveAxisXT.Text = Me.getCamMoveAxis()

                        Case 1
                            lblStageXL.Text = GetText("lblXTHStage")
                            lblRotXL.Text = rotPolarVal
                            Select Case moveAxis
                                Case MOVEAXIS_X : lblMoveAxis7.Text = GetText("lblMoveAxisX")
                                Case MOVEAXIS_Y : lblMoveAxis7.Text = GetText("lblMoveAxisY")
                            End Select
                            Select Case coordinate
                                Case COORDINATE_L : lblXLCoordinateValue.Text = GetText("lblCoordinateL")
                                Case COORDINATE_R : lblXLCoordinateValue.Text = GetText("lblCoordinateR")
                            End Select
                            lblDist7.Text = centerPositionDist.ToString("0.000000")
                            grpDataXL.Location = grpDataXY.Location
                            grpDataXL.Visible = True
                            lblMoveAxisXL.Text = Me.getCamMoveAxis()
                    End Select
                ' Uses the same layout and labels as STAGE_XTH; only the stage title text differs.
                Case STAGE_THX
                    Dim moveAxis As Integer
                    Dim coordinate As Integer
                    Dim thetaType As Integer = UnitDataN("thetaType")
                    moveAxis = UnitDataN("moveAxis")
                    coordinate = UnitDataN("coordinate")
                    Select Case thetaType
                        Case 0
                            lblStageXT.Text = GetText("lblTHXStage")
                            lblRotXT.Text = rotPolarVal
                            Select Case moveAxis
                                Case MOVEAXIS_X : lblMoveAxis8.Text = GetText("lblMoveAxisX")
                                Case MOVEAXIS_Y : lblMoveAxis8.Text = GetText("lblMoveAxisY")
                            End Select
                            Select Case coordinate
                                Case COORDINATE_L : lblXthCoordinateValue.Text = GetText("lblCoordinateL")
                                Case COORDINATE_R : lblXthCoordinateValue.Text = GetText("lblCoordinateR")
                            End Select
                            grpDataXT.Location = grpDataXY.Location
                            grpDataXT.Visible = True
                            lblMoveAxisXT.Text = Me.getCamMoveAxis()

                        Case 1
                            lblStageXL.Text = GetText("lblTHXStage")
                            lblRotXL.Text = rotPolarVal
                            Select Case moveAxis
                                Case MOVEAXIS_X : lblMoveAxis7.Text = GetText("lblMoveAxisX")
                                Case MOVEAXIS_Y : lblMoveAxis7.Text = GetText("lblMoveAxisY")
                            End Select
                            Select Case coordinate
                                Case COORDINATE_L : lblXLCoordinateValue.Text = GetText("lblCoordinateL")
                                Case COORDINATE_R : lblXLCoordinateValue.Text = GetText("lblCoordinateR")
                            End Select
                            lblDist7.Text = centerPositionDist.ToString("0.000000")
                            grpDataXL.Location = grpDataXY.Location
                            grpDataXL.Visible = True
                            lblMoveAxisXL.Text = Me.getCamMoveAxis()
                    End Select
                ' The single-axis stage shows only the move axis and the coordinate side; no
                ' rotation or camera-move text is set for it.
                Case STAGE_XORY
                    Dim moveAxis As Integer
                    Dim coordinate As Integer
                    moveAxis = UnitDataN("moveAxis")
                    Select Case moveAxis
                        Case MOVEAXIS_X : lblMoveAxisXorY.Text = GetText("lblMoveAxisX")
                        Case MOVEAXIS_Y : lblMoveAxisXorY.Text = GetText("lblMoveAxisY")
                    End Select

                    coordinate = UnitDataN("coordinate")
                    Select Case coordinate
                        Case COORDINATE_L : lblXorYCoordinateValue.Text = GetText("lblCoordinateL")
                        Case COORDINATE_R : lblXorYCoordinateValue.Text = GetText("lblCoordinateR")
                    End Select
                    grpDataXorY.Location = grpDataXY.Location
                    grpDataXorY.Visible = True
                Case Else
                    '何もしない
            End Select

        ElseIf unitItemIdent = ROBOTDATA_NAME Then
            ' rotPolarVal is read for every robot type but used only by XYZR; the XYZWPR group
            ' always shows the positive rotation text.
            machineType = UnitDataN("machineType")
            rotPolarVal = getRotPolarVal(UnitDataN("rotationPolarValue"))
            Dim robotControlType As Integer = UnitDataN("robotControlType")
            Select Case machineType
                Case ROBOT_XYZ
                    grpDataXYZ.Location = grpDataXY.Location
                    grpDataXYZ.Visible = True
                Case ROBOT_XYZR
                    lblRotXYZR.Text = rotPolarVal
                    Dim robotApplicationMode As Integer = UnitDataN("robotApplicationMode")
                    ' Only one of the two XYZR parameter sub-groups is shown, and the outer group
                    ' is resized to end 8 pixels below it. For example, a sub-group at Y 120 with
                    ' height 90 gives grpDataXYZR a height of 218.
                    Select Case robotApplicationMode
                        Case APP_GRIP_CORRECT
                            grpGripCorrectParamXYZR.Visible = True
                            lblMoveAxisXYZR.Text = Me.getCamMoveAxis()
                            ' A robotControlType other than the two named values leaves
                            ' lblRobotCtrlSetting with its earlier text.
                            If robotControlType = FIXED_POSITION Then
                                lblRobotCtrlSetting.Text = GetText("lblFixedPos")
                            ElseIf robotControlType = MEASURE_POSITION Then
                                lblRobotCtrlSetting.Text = GetText("lblMeasPos")
                            End If
                            grpDataXYZR.Height = grpGripCorrectParamXYZR.Location.Y + grpGripCorrectParamXYZR.Height + 8
                            grpPickPlaceParamXYZR.Visible = False
                        Case APP_PICK_PLACE
                            grpPickPlaceParamXYZR.Visible = True
                            Dim cameraMount As Integer = UnitDataN("cameraMount")
                            If cameraMount = CAMERA_MOUNT_FIX Then
                                lblXYZRPPCameraMountSetting.Text = GetText("lblMountFixed")
                            ElseIf cameraMount = CAMERA_MOUNT_ONHAND Then
                                lblXYZRPPCameraMountSetting.Text = GetText("lblOnHand")
                            End If
                            ' The pick-and-place group is moved onto the grip-correction group's
                            ' position so that either one occupies the same place inside
                            ' grpDataXYZR.
                            grpPickPlaceParamXYZR.Location = grpGripCorrectParamXYZR.Location
                            grpGripCorrectParamXYZR.Visible = False
                            grpDataXYZR.Height = grpPickPlaceParamXYZR.Location.Y + grpPickPlaceParamXYZR.Height + 8
                        ' For any other mode both sub-groups are hidden, but the height of
                        ' grpDataXYZR is not recalculated, so it keeps its last size.
                        Case Else
                            grpGripCorrectParamXYZR.Visible = False
                            grpPickPlaceParamXYZR.Visible = False
                    End Select
                    grpDataXYZR.Location = grpDataXY.Location
                    grpDataXYZR.Visible = True
                Case ROBOT_XYZWPR
                    lblXYZWPRRot.Text = GetText("lblPositive")
                    Dim cameraMount As Integer = UnitDataN("cameraMount")
                    If cameraMount = CAMERA_MOUNT_FIX Then
                        lblXYZWPRCameraMountSetting.Text = GetText("lblMountFixed")
                    ElseIf cameraMount = CAMERA_MOUNT_ONHAND Then
                        lblXYZWPRCameraMountSetting.Text = GetText("lblOnHand")
                    End If
                    Dim poseRotationType As Integer = UnitDataN("poseRotationType")
                    If poseRotationType = POSE_EULER_ZYX Then
                        lblXYZWPRPoseRotationTypeSetting.Text = GetText("lblPoseRotationTypeZYX")
                    ElseIf poseRotationType = POSE_EULER_ZYZ Then
                        lblXYZWPRPoseRotationTypeSetting.Text = GetText("lblPoseRotationTypeZYZ")
                    End If
                    grpDataXYZWPR.Location = grpDataXY.Location
                    grpDataXYZWPR.Visible = True
            End Select
        Else
            '何もしない
        End If

        ' ExpressionRefresh reads its second argument as a stage type and its third as a robot
        ' type, depending on the unit kind, so the single machine type is passed for both.
        ParameterRefresh(unitItemIdent, machineType, machineType)
        ExpressionRefresh(unitItemIdent, machineType, machineType)
    End Sub
    ''' <summary>
    ''' Loads the current-position expressions of the selected unit from UnitDataS into the
    ''' calculation controls of the layout RefreshData showed. Stage XY and robot XYZ share the
    ''' X2/Y2 controls, and the XYTH/THXY stages and robot XYZR share the X1/Y1/Theta controls. A
    ''' type that is not listed sets nothing.
    ''' </summary>
    Private Sub ExpressionRefresh(ByVal unitIdent As String, ByVal stageType As Integer, ByVal robotType As Integer)
        If unitIdent = STAGEDATA_NAME Then
            Select Case stageType
                Case STAGE_XY
                    calCurrentAxisX2.CalculateStr = UnitDataS("currentPosX")
                    calCurrentAxisY2.CalculateStr = UnitDataS("currentPosY")
                Case STAGE_XYTH, STAGE_THXY
                    Dim thetaType As Integer = UnitDataN("thetaType")
                    calCurrentAxisX1.CalculateStr = UnitDataS("currentPosX")
                    calCurrentAxisY1.CalculateStr = UnitDataS("currentPosY")
                    ' thetaType 0 takes the rotational theta expression and 1 takes the linear
                    ' one; any other value leaves calCurrentAxisTheta as it was.
                    If thetaType = 0 Then
                        calCurrentAxisTheta.CalculateStr = UnitDataS("currentPosTheta")
                    ElseIf thetaType = 1 Then
                        calCurrentAxisTheta.CalculateStr = UnitDataS("currentPosLinearTheta")
                    End If
                ' UVW fills the controls suffixed 2 and UVWR those suffixed 1; the UVWR case loads
                ' only the U, V and W expressions.
                Case STAGE_UVW
                    calCurrentAxisU2.CalculateStr = UnitDataS("currentPosU")
                    calCurrentAxisV2.CalculateStr = UnitDataS("currentPosV")
                    calCurrentAxisW2.CalculateStr = UnitDataS("currentPosW")
                Case STAGE_UVWR
                    calCurrentAxisU1.CalculateStr = UnitDataS("currentPosU")
                    calCurrentAxisV1.CalculateStr = UnitDataS("currentPosV")
                    calCurrentAxisW1.CalculateStr = UnitDataS("currentPosW")
                Case STAGE_XTH, STAGE_THX
                    calCurrentAxisX8.CalculateStr = UnitDataS("currentPosX")
                    calCurrentAxisY8.CalculateStr = UnitDataS("currentPosY")
                    ' Same theta choice as above, but for the XT/XL layout's controls suffixed 8.
                    Dim thetaType As Integer = UnitDataN("thetaType")
                    If thetaType = 0 Then
                        calCurrentAxisTheta8.CalculateStr = UnitDataS("currentPosTheta")
                    ElseIf thetaType = 1 Then
                        calCurrentAxisTheta8.CalculateStr = UnitDataS("currentPosLinearTheta")
                    End If
                Case STAGE_XORY
                    calCurrentAxisXorYX.CalculateStr = UnitDataS("currentPosX")
                    calCurrentAxisXorYY.CalculateStr = UnitDataS("currentPosY")
            End Select
        ElseIf unitIdent = ROBOTDATA_NAME Then
            Select Case robotType
                Case ROBOT_XYZ
                    calCurrentAxisX2.CalculateStr = UnitDataS("currentPosX")
                    calCurrentAxisY2.CalculateStr = UnitDataS("currentPosY")
                Case ROBOT_XYZR
                    calCurrentAxisX1.CalculateStr = UnitDataS("currentPosX")
                    calCurrentAxisY1.CalculateStr = UnitDataS("currentPosY")
                    calCurrentAxisTheta.CalculateStr = UnitDataS("currentPosTheta")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Covers the eleven summary groups that RefreshData can show; a new layout group must be added
    ''' here too, or it would stay visible after the machine type changes.
    ''' </summary>
    Private Sub HideAllRefData()
        grpDataXY.Visible = False
        grpDataXYT.Visible = False
        grpDataXYL.Visible = False
        grpDataUVW.Visible = False
        grpDataUVWR.Visible = False
        grpDataXYZ.Visible = False
        grpDataXYZR.Visible = False
        grpDataXT.Visible = False
        grpDataXL.Visible = False
        grpDataXorY.Visible = False
        grpDataXYZWPR.Visible = False
    End Sub
    ''' <summary>
    ''' Maps an axis direction code to its localized name; a code other than the four direction
    ''' constants returns an empty string.
    ''' </summary>
    Private Function getAxisKind(ByVal axisKind As Integer) As String
        getAxisKind = ""
        Select Case axisKind
            Case X_POSITIVE : getAxisKind = GetText("lblAxisXPositive")
            Case X_NEGATIVE : getAxisKind = GetText("lblAxisXNegative")
            Case Y_POSITIVE : getAxisKind = GetText("lblAxisYPositive")
            Case Y_NEGATIVE : getAxisKind = GetText("lblAxisYNegative")
        End Select
    End Function

    ''' <summary>
    ''' 回転指定値取得
    ''' </summary>
    Private Function getRotPolarVal(ByVal rotPolarValue As Integer) As String
        ' Starts as empty so that a value matching neither rotation constant yields an empty
        ' label.
        getRotPolarVal = ""
        Select Case rotPolarValue
            Case ROT_POSITIVE : getRotPolarVal = GetText("lblPositive")
            Case ROT_NEGATIVE : getRotPolarVal = GetText("lblNegative")
        End Select
    End Function

    ''' <summary>
    ''' Builds the camera-move text from the two axis flags, and a flag counts as set only when it
    ''' equals 1. For XTH and THX stages the flag of the axis not being moved is cleared first. For
    ''' example, both flags at 1 with moveAxis MOVEAXIS_Y give the Y-only text instead of the XY
    ''' text.
    ''' </summary>
    Private Function getCamMoveAxis() As String
        getCamMoveAxis = ""
        Dim camMoveAxisX As Integer = UnitDataN("cameraMoveAxisX")
        Dim camMoveAxisY As Integer = UnitDataN("cameraMoveAxisY")
        Dim machineType As Integer = UnitDataN("machineType")
        Dim moveAxis As Integer = UnitDataN("moveAxis")
        ' Only the XTH and THX stages are narrowed this way; other machine types use both flags as
        ' stored.
        If ((machineType = STAGE_THX) Or (machineType = STAGE_XTH)) And moveAxis = MOVEAXIS_X Then camMoveAxisY = 0
        If ((machineType = STAGE_THX) Or (machineType = STAGE_XTH)) And moveAxis = MOVEAXIS_Y Then camMoveAxisX = 0

        If (camMoveAxisX = 1 And camMoveAxisY = 1) Then
            getCamMoveAxis = GetText("lblMoveAxisXY")
        ElseIf camMoveAxisX = 1 Then
            getCamMoveAxis = GetText("lblMoveAxisX")
        ElseIf camMoveAxisY = 1 Then
            getCamMoveAxis = GetText("lblMoveAxisY")
        Else
            getCamMoveAxis = GetText("lblMoveAxisNone")
        End If
    End Function
    'ユニット番号選択を反映
    Private Sub SetRefUnitNo()
        ' Parses the unit number from the selected item's text, which has a number followed by a
        ' dot and may start with an asterisk. InStr is 1-based, so loc is the 0-based index of the
        ' first dot. For "*12.Name", InStr gives 4, loc is 3, head is 1 and Substring(1, 2) yields
        ' 12; for "5.Name" the result is 5.
        Dim loc As Integer
        Dim head As Integer = 0

        Dim pickUnitNo As String = cmbUnitNo.SelectedItem.ToString()
        If (pickUnitNo.Substring(0, 1) <> "*") Then
            head = 0
        Else
            head = 1
        End If
        loc = InStr(pickUnitNo, ".") - 1
        ' With no dot (InStr returns 0, so loc is -1) or a dot as the first character (loc is 0),
        ' -1 is stored as the unit number.
        If (loc > 0) Then
            ' Val reads leading digits and returns 0 for text with none, so "*.Name" stores 0
            ' rather than -1.
            UnitDataN("unitNo") = Val(pickUnitNo.Substring(head, loc - head))
        Else
            UnitDataN("unitNo") = -1
        End If

    End Sub

    '選択されている状態を表示
    Private Sub SelectRefUnitNo()
        ' Selects the combo item whose parsed number equals the stored unitNo, using the same
        ' parsing as SetRefUnitNo so that both directions agree.
        Dim i As Integer
        Dim loc As Integer
        Dim head As Integer = 0
        Dim unitStr As String
        Dim currentInt As Integer
        ' The first matching item wins; Exit For leaves i below the item count.
        For i = 0 To cmbUnitNo.Items.Count() - 1
            unitStr = cmbUnitNo.Items(i).ToString()
            If (unitStr.Substring(0, 1) <> "*") Then
                head = 0
            Else
                head = 1
            End If
            loc = InStr(unitStr, ".") - 1
            If (loc > 0) Then
                currentInt = Val(unitStr.Substring(head, loc - head))
            Else
                currentInt = -1
            End If
            If (currentInt = UnitDataN("unitNo")) Then
                cmbUnitNo.SelectedIndex = i
                Exit For
            End If
        Next

        ' When no item matches, the For loop ends with i equal to the item count. The first item
        ' is then selected and its number is written back through SetRefUnitNo, so the stored unit
        ' number matches what is shown.
        If (i = cmbUnitNo.Items.Count()) Then
            cmbUnitNo.SelectedIndex = 0
            SetRefUnitNo()
        End If
    End Sub

    ''' <summary>
    ''' Enables the correction inputs according to the reference unit's machine type, which is found
    ''' the same way as in RefreshData. Units that are neither stage nor robot data get stageType
    ''' -1, so machineType is not read for them.
    ''' </summary>
    Private Sub RefreshSamplingSetting()
        Dim stageType As Integer
        Dim sceneNo As Integer = UnitDataN("sceneNo")
        Dim unitNo As Integer = UnitDataN("unitNo")
        Dim unitItemIdent As String

        If sceneNo = -1 Then
            unitItemIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo)
        Else
            unitItemIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(sceneNo, unitNo)
        End If

        If unitItemIdent = STAGEDATA_NAME Or unitItemIdent = ROBOTDATA_NAME Then
            stageType = UnitDataN("machineType")
        Else
            stageType = -1
        End If

        ' For stage types other than UVW and UVWR, the four axis-correct combos keep whatever
        ' enabled state they already had.
        If stageType = STAGE_UVW Then
            cmbAxisCorrectU.Enabled = True
            cmbAxisCorrectV.Enabled = True
            cmbAxisCorrectW.Enabled = True
            cmbAxisCorrectR.Enabled = False
        ElseIf stageType = STAGE_UVWR Then
            cmbAxisCorrectU.Enabled = True
            cmbAxisCorrectV.Enabled = True
            cmbAxisCorrectW.Enabled = True
            cmbAxisCorrectR.Enabled = True
        End If

        ' Parallel correction is offered only for UVW and UVWR. Within those types, the
        ' calibration, error and count inputs follow axisCorrectFlg: disabled when it is 0 and
        ' enabled for any other value.
        If (stageType = STAGE_UVW) Or (stageType = STAGE_UVWR) Then
            rdoParaCorrectON.Enabled = True
            rdoParaCorrectOFF.Enabled = True
            If CInt(UnitDataN("axisCorrectFlg")) = 0 Then
                grpUseCalibData.Enabled = False
                grpErrorSet.Enabled = False
                valCorrectCount.Enabled = False
            Else
                grpUseCalibData.Enabled = True
                grpErrorSet.Enabled = True
                valCorrectCount.Enabled = True
            End If
        Else
            rdoParaCorrectON.Enabled = False
            rdoParaCorrectOFF.Enabled = False
            valCorrectCount.Enabled = False
            grpUseCalibData.Enabled = False
            grpErrorSet.Enabled = False
        End If

        ' The outer correction group is enabled for every type; the controls inside it are
        ' switched individually above.
        grpParaCorrect.Enabled = True

        ' rotEndCondition 0 disables the error count and the upper error inputs; any other value
        ' enables them.
        If CInt(UnitDataN("rotEndCondition")) = 0 Then
            lmtErrorCalNum.Enabled = False
            valUpperError.Enabled = False
        Else
            lmtErrorCalNum.Enabled = True
            valUpperError.Enabled = True
        End If

        RefreshPosXYList()
        Call RefreshRangeSetType()

    End Sub
End Class
