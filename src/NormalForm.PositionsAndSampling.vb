' Manages the calibration form's table of camera sampling positions and the settings panels around
' it. RefreshPosXYList fills one row per camera slot from unit data, and listPosXY_ItemCheck
' writes each row's check state back as an "exeFlag" entry. ParameterRefresh lays out and enables
' the panel groups for the stage or robot type stored under "machineType". The radio-button
' handlers then adjust individual controls. A right-click stores the row's ident in _jumpIdent,
' which paramName_Click later uses to jump to the matching parameter. Edits are allowed only when
' isEditableParam finds "calibTargetSetting" or "allEditable" in the unit's semicolon-separated
' editable list.
Option Strict On
Option Explicit On


Imports FZ_FormBase.FZ_FormBase
Imports System.Windows.Forms


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm


    ''' <summary>
    ''' STEP_ERROR is -1 and STEP_STANDARD is 0. Each later member counts up by one, so
    ''' STEP_FIRST_PARALELL is 1 and STEP_FINISH is 10.
    ''' </summary>
    Public Enum STEP_KIND As Integer
        STEP_ERROR = -1
        STEP_STANDARD = 0 '標準スタート
        STEP_FIRST_PARALELL                 ' 最初の平行移動
        STEP_FIRST_ROTATION                 ' 最初の回転
        STEP_STANDARD_AGAIN                 ' 標準スタート再び
        STEP_PARALELL                       ' 平行移動
        STEP_ROTATION                       ' 回転
        STEP_AXIS_U
        STEP_AXIS_V
        STEP_AXIS_W
        STEP_AXIS_R
        STEP_FINISH
    End Enum


    'リスト選択時に右クリックなら、関連付けを行われているパラメータメニューを表示する。
    Private Sub listPosXY_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listPosXY.MouseClick
        ' Both isEditableParam calls run, because VB's And does not short-circuit, and each call
        ' reads the unit data again. The menu appears only if at least one of the two idents is
        ' listed.
        If (isEditableParam("calibTargetSetting") = False And isEditableParam("allEditable") = False) Then Exit Sub
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                'listbox1にアイテムが選択されている場合
                Dim selectedIndex As Integer = listPosXY.SelectedIndices(0)
                ' If no row is selected, SelectedIndices(0) throws and the empty Catch ends the
                ' handler without showing a menu. For row 3, the ident becomes "exeFlag3". It is
                ' kept in a field because the menu click is handled later, in paramName_Click.
                _jumpIdent = "exeFlag" & selectedIndex.ToString("0") 'ジャンプ先


                Dim paramNameStr As String
                paramNameStr = GetListedParameterName(_jumpIdent)

                ContextParamName.MenuItems.Clear()

                ' The menu is rebuilt on every right-click. Assigning the new item to paramName
                ' re-attaches the WithEvents Handles clause, so only this first item triggers
                ' paramName_Click.
                paramName = ContextParamName.MenuItems.Add(paramNameStr) 'メニューを追加


                'Shiftキーがおされていれば、パラメータ名メニューの下にパラメータの型のメニューを追加する。
                If (ModifierKeys And Keys.Shift) = Keys.Shift Then
                    ' The type line always reads "None" here. These extra Shift-only items are not
                    ' assigned to paramName, so clicking them runs no handler in this file.
                    Dim typeInfoMenuStr = String.Format("DataType : {0}", "None")
                    Dim identInfoMenuStr = String.Format("DataIdent : {0}", _jumpIdent)
                    ContextParamName.MenuItems.Add(typeInfoMenuStr) 'メニューを追加
                    ContextParamName.MenuItems.Add(identInfoMenuStr) 'メニューを追加
                End If
                ' e.X and e.Y are already client coordinates of listPosXY, so the menu opens at
                ' the cursor.
                ContextParamName.Show(listPosXY, New System.Drawing.Point(e.X, e.Y))
            End If
        Catch
        End Try
    End Sub

    Private Sub paramName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paramName.Click
        ' Uses the ident saved by the most recent right-click, not the current selection.
        JumpToParameterList(_jumpIdent)
    End Sub


    Private Sub listPosXY_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles listPosXY.ItemCheck
        ' While _itemCheckFlag is 0 or _updateFlag is 1 (loading), the permission check is
        ' skipped. In that case the saving code below still runs.
        If _itemCheckFlag = 0 Or _updateFlag = 1 Then
            ' ロードしている場合はReturnさせない
        Else
            If (isEditableParam("calibTargetSetting") = False And isEditableParam("allEditable") = False) Then
                ' Setting NewValue back to CurrentValue cancels the toggle, so the checkbox does
                ' not change and nothing is saved.
                e.NewValue = e.CurrentValue
                Exit Sub
            End If
        End If

        ' 設定した値を保存
        If listPosXY.Items(e.Index).Checked Then
            ' ItemCheck fires before the check state changes, so Checked still holds the old
            ' state. A row that is currently checked is being unchecked, so OFF_ is stored, and
            ' the reverse stores ON_.
            set_UnitDataN("exeFlag" & e.Index.ToString, OFF_)
        Else
            set_UnitDataN("exeFlag" & e.Index.ToString, ON_)
        End If

        ' The detail controls only follow the row shown in them (listIndexTarget). They are
        ' enabled when the old state was unchecked, meaning the row is becoming checked.
        If listIndexTarget = e.Index Then
            unitCmbUnitNo.Enabled = (listPosXY.Items(e.Index).Checked = False)
            calPosX.Enabled = (listPosXY.Items(e.Index).Checked = False)
            calPosY.Enabled = (listPosXY.Items(e.Index).Checked = False)
            calcJudge.Enabled = (listPosXY.Items(e.Index).Checked = False)
            lmtJudgeCondition.Enabled = (listPosXY.Items(e.Index).Checked = False)
        End If

        '誤差評価値（チェックした行数によって、値が変わる）
        lblErrorEvaluation.Text = getErrorEvaluation().ToString("0.000000")
    End Sub


    Private Sub RefreshPosXYList()
        ' The detail controls are disabled first. They are re-enabled at the end from the check
        ' state of the row being shown.
        unitCmbUnitNo.Enabled = False
        calPosX.Enabled = False
        calPosY.Enabled = False
        calcJudge.Enabled = False
        lmtJudgeCondition.Enabled = False

        listPosXY.Items.Clear()

        ' Clears and recreates one row per camera slot, 0 to CAMERA_MAX - 1, labelled "0.", "1.",
        ' and so on.
        For i As Integer = 0 To CAMERA_MAX - 1
            Dim imageUnitNo As Integer
            Dim item As New ListViewItem()
            listPosXY.Items.Add(item)
            listPosXY.Items(i).Text = i.ToString() & "."

            ' A stored unit number that GetUnitInfo does not report as existing is overwritten
            ' with -1 in the unit data itself. The row then shows "Nothing".
            If GetUnitInfo(CInt(get_UnitDataN("imageUnitNo" & i)), UnitInfoKind.Exist) <> 1 Then
                set_UnitDataN("imageUnitNo" & i, -1)
            End If

            imageUnitNo = CInt(get_UnitDataN("imageUnitNo" & i))
            If imageUnitNo = -1 Then
                item.SubItems.Add(GetText("Nothing"))
            ElseIf DisableUnit.GetDisableUnit(imageUnitNo) = 0 Then
                item.SubItems.Add(imageUnitNo.ToString() & "." & GetUnitTitle(imageUnitNo))
            Else
                ' A leading "*" marks a unit for which DisableUnit.GetDisableUnit returns
                ' non-zero, for example "*5.Title".
                item.SubItems.Add("*" & imageUnitNo.ToString() & "." & GetUnitTitle(imageUnitNo))
            End If

            ' The column order after the unit is: expected X, expected Y, judge sampling text,
            ' then the lower and upper judge limits to four decimals.
            item.SubItems.Add(get_UnitDataS("expCameraX" & i.ToString()))
            item.SubItems.Add(get_UnitDataS("expCameraY" & i.ToString()))
            item.SubItems.Add(get_UnitDataS("expJudgeSampling" & i.ToString()))
            item.SubItems.Add(get_UnitDataN("lowerJudgeSampling" & i).ToString("0.0000"))
            item.SubItems.Add(get_UnitDataN("upperJudgeSampling" & i).ToString("0.0000"))

            ' Only OFF_ leaves a row unchecked. Any other stored value checks it.
            If get_UnitDataN("exeFlag" & i.ToString()) = OFF_ Then
                listPosXY.Items(i).Checked = False
            Else
                listPosXY.Items(i).Checked = True
            End If
        Next

        ' Assumes CAMERA_MAX is at least 1, since row 0 is accessed directly.
        listPosXY.Items(0).Focused = True

        ' Normally the controls follow row 0. During an update (_updateFlag = 1) they follow the
        ' row whose number is shown in lbPosNo, so that label must hold a valid row index or CInt
        ' and the indexer fail.
        If _updateFlag <> 1 Then
            unitCmbUnitNo.Enabled = listPosXY.Items(0).Checked
            calPosX.Enabled = listPosXY.Items(0).Checked
            calPosY.Enabled = listPosXY.Items(0).Checked
            calcJudge.Enabled = listPosXY.Items(0).Checked
            lmtJudgeCondition.Enabled = listPosXY.Items(0).Checked
        Else
            unitCmbUnitNo.Enabled = listPosXY.Items(CInt(lbPosNo.Text)).Checked
            calPosX.Enabled = listPosXY.Items(CInt(lbPosNo.Text)).Checked
            calPosY.Enabled = listPosXY.Items(CInt(lbPosNo.Text)).Checked
            calcJudge.Enabled = listPosXY.Items(CInt(lbPosNo.Text)).Checked
            lmtJudgeCondition.Enabled = listPosXY.Items(CInt(lbPosNo.Text)).Checked
        End If
    End Sub


    Private Sub ParameterRefresh(ByVal unitIdent As String, ByVal stageType As Integer, ByVal robotType As Integer)
        ' Everything is first reset to the rotation layout: ROT_HEIGHT, rotation sampling and
        ' detail groups shown, all axis groups hidden, all inputs enabled. The cases below then
        ' hide or disable parts of it. Any machine type not listed keeps this default.
        grpCurrentSettingUVW.Visible = False
        grpCurrentSettingUVWR.Visible = False
        grpCurrentSettingXY.Visible = False
        grpCurrentSettingXYT.Visible = False
        grpEndPos.Visible = False
        grpCurrentSettingXYZWPR.Visible = False
        grpCurrentSettingXorY.Visible = False
        grpCurrentSettingXT.Visible = False
        valMoveY.Enabled = True
        valMoveX.Enabled = True
        valDivRowNum.Enabled = True
        valDivColNum.Enabled = True
        chkTrapezoidal.Enabled = True
        chkDistortion.Enabled = True
        rdoRotOnly.Enabled = True
        rdoRotAndPara.Enabled = True
        valStartTheta.Enabled = True
        grpRotSamSetting.Visible = True
        grpThisCalibSetting.Height = ROT_HEIGHT
        grpDetailSetting.Visible = True
        grpRobotMoveLimitSetting.Visible = False

        If unitIdent = STAGEDATA_NAME Then
            ' The stageType and robotType parameters are replaced by the stored "machineType"
            ' before they are used, so the values passed in do not affect the layout.
            stageType = CInt(get_UnitDataN("machineType"))
            Select Case stageType
                Case STAGE_XY
                    ' The height must be set before the locations below are computed, because they
                    ' use it. For example, if the group were at Y 100 with height 200, the groups
                    ' below it would be placed at Y 305.
                    grpThisCalibSetting.Height = PARA_HEIGHT
                    grpCurrentSettingXY.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    grpCurrentSettingXY.Visible = True
                    valStartTheta.Enabled = False
                    grpRotSamSetting.Visible = False
                    grpDetailSetting.Visible = False
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case STAGE_XYTH, STAGE_THXY
                    Dim thetaType As Integer = CInt(get_UnitDataN("thetaType"))
                    grpCurrentSettingXYT.Visible = True
                    grpCurrentSettingXYT.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    ' thetaType 0 binds the theta field to the angle value "currentPosTheta", and
                    ' 1 binds it to the linear value "currentPosLinearTheta". Any other value
                    ' keeps the previous binding and caption.
                    If thetaType = 0 Then
                        calCurrentAxisTheta.DataIdent = "currentPosTheta"
                        calCurrentAxisTheta.Caption = GetText("calCurrentAxisAngle")
                    ElseIf thetaType = 1 Then
                        calCurrentAxisTheta.DataIdent = "currentPosLinearTheta"
                        calCurrentAxisTheta.Caption = GetText("calCurrentAxisTH")
                    End If
                    ' samplingType 1 locks out the choice between rotation only and rotation with
                    ' translation.
                    If CInt(get_UnitDataN("samplingType")) = 1 Then
                        rdoRotOnly.Enabled = False
                        rdoRotAndPara.Enabled = False
                    End If
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case STAGE_UVW
                    grpCurrentSettingUVW.Visible = True
                    grpCurrentSettingUVW.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    If CInt(get_UnitDataN("samplingType")) = 1 Then
                        rdoRotOnly.Enabled = False
                        rdoRotAndPara.Enabled = False
                    End If
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case STAGE_UVWR
                    grpCurrentSettingUVWR.Visible = True
                    grpCurrentSettingUVWR.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    If CInt(get_UnitDataN("samplingType")) = 1 Then
                        rdoRotOnly.Enabled = False
                        rdoRotAndPara.Enabled = False
                    End If
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case STAGE_XTH, STAGE_THX
                    Dim thetaType As Integer = CInt(get_UnitDataN("thetaType"))
                    Dim moveAxis As Integer = CInt(get_UnitDataN("moveAxis"))
                    grpCurrentSettingXT.Visible = True
                    grpCurrentSettingXT.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    ' Only the chosen linear axis field is shown. The other axis's move amount and
                    ' division count are disabled. Other moveAxis values leave the visibility from
                    ' earlier calls unchanged.
                    If moveAxis = MOVEAXIS_X Then
                        lblCurrentAxisX8.Visible = True
                        calCurrentAxisX8.Visible = True
                        lblCurrentAxisY8.Visible = False
                        calCurrentAxisY8.Visible = False
                        valMoveY.Enabled = False
                        valDivRowNum.Enabled = False
                    ElseIf moveAxis = MOVEAXIS_Y Then
                        lblCurrentAxisY8.Visible = True
                        calCurrentAxisY8.Visible = True
                        lblCurrentAxisX8.Visible = False
                        calCurrentAxisX8.Visible = False
                        valMoveX.Enabled = False
                        valDivColNum.Enabled = False
                    End If
                    ' For this stage family, trapezoid and distortion correction and the
                    ' rotation-mode choice are disabled whatever samplingType holds.
                    ' rdoEveryData_CheckedChanged keeps them disabled too.
                    chkTrapezoidal.Enabled = False
                    chkDistortion.Enabled = False
                    rdoRotOnly.Enabled = False
                    rdoRotAndPara.Enabled = False
                    If thetaType = 0 Then
                        calCurrentAxisTheta8.DataIdent = "currentPosTheta"
                        calCurrentAxisTheta8.Caption = GetText("calCurrentAxisAngle")
                    ElseIf thetaType = 1 Then
                        calCurrentAxisTheta8.DataIdent = "currentPosLinearTheta"
                        calCurrentAxisTheta8.Caption = GetText("calCurrentAxisTH")
                    End If
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case STAGE_XORY
                    Dim moveAxis As Integer = CInt(get_UnitDataN("moveAxis"))
                    ' Uses the same reduced translation-only layout as STAGE_XY, but with only one
                    ' axis active.
                    grpThisCalibSetting.Height = PARA_HEIGHT
                    grpCurrentSettingXorY.Visible = True
                    grpCurrentSettingXorY.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    If moveAxis = MOVEAXIS_X Then
                        lblCurrentAxisXorYX.Visible = True
                        calCurrentAxisXorYX.Visible = True
                        lblCurrentAxisXorYY.Visible = False
                        calCurrentAxisXorYY.Visible = False
                        valMoveY.Enabled = False
                        valDivRowNum.Enabled = False
                    ElseIf moveAxis = MOVEAXIS_Y Then
                        lblCurrentAxisXorYY.Visible = True
                        calCurrentAxisXorYY.Visible = True
                        lblCurrentAxisXorYX.Visible = False
                        calCurrentAxisXorYX.Visible = False
                        valMoveX.Enabled = False
                        valDivColNum.Enabled = False
                    End If
                    chkTrapezoidal.Enabled = False
                    chkDistortion.Enabled = False
                    valStartTheta.Enabled = False
                    grpRotSamSetting.Visible = False
                    grpDetailSetting.Visible = False
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
            End Select

        ElseIf unitIdent = ROBOTDATA_NAME Then
            robotType = CInt(get_UnitDataN("machineType"))
            Select Case robotType
                ' The robot cases mirror the stage ones: XYZ uses the translation-only layout,
                ' while the rotating types keep the rotation layout.
                Case ROBOT_XYZ
                    grpThisCalibSetting.Height = PARA_HEIGHT
                    grpCurrentSettingXY.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    grpCurrentSettingXY.Visible = True
                    valStartTheta.Enabled = False
                    grpRotSamSetting.Visible = False
                    grpDetailSetting.Visible = False
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case ROBOT_XYZR
                    grpCurrentSettingXYT.Visible = True
                    grpCurrentSettingXYT.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    calCurrentAxisTheta.DataIdent = "currentPosTheta"
                    calCurrentAxisTheta.Caption = GetText("calCurrentAxisAngle")
                    If CInt(get_UnitDataN("samplingType")) = 1 Then
                        rdoRotOnly.Enabled = False
                        rdoRotAndPara.Enabled = False
                    End If
                    grpRobotMoveLimitSetting.Visible = True
                    ' The robot move limit group uses a fixed position, unlike the groups placed
                    ' relative to grpThisCalibSetting.
                    grpRobotMoveLimitSetting.Location = New System.Drawing.Point(387, 314)
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)

                Case ROBOT_XYZWPR
                    grpCurrentSettingXYZWPR.Visible = True
                    grpCurrentSettingXYZWPR.Location = New System.Drawing.Point(13, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
                    If CInt(get_UnitDataN("samplingType")) = 1 Then
                        rdoRotOnly.Enabled = False
                        rdoRotAndPara.Enabled = False
                    End If
                    grpRobotMoveLimitSetting.Visible = True
                    grpRobotMoveLimitSetting.Location = New System.Drawing.Point(387, 314)
                    grpEndPos.Visible = True
                    grpEndPos.Location = New System.Drawing.Point(387, grpThisCalibSetting.Location.Y + grpThisCalibSetting.Height + 5)
            End Select
        End If
    End Sub


    Private Sub rdoEveryData_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoEveryData.CheckedChanged
        Dim machineType As Integer = CInt(get_UnitDataN("machineType"))
        ' The rotation-mode choices are enabled only when every-data sampling is selected and the
        ' stored machine type is neither STAGE_XTH nor STAGE_THX. The stage constants are compared
        ' even when the unit is a robot.
        If Not rdoEveryData.Checked Or machineType = STAGE_XTH Or machineType = STAGE_THX Then
            rdoRotOnly.Enabled = False
            rdoRotAndPara.Enabled = False
        Else
            rdoRotOnly.Enabled = True
            rdoRotAndPara.Enabled = True
        End If
    End Sub


    Private Sub rdoDivisionPoint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoDivisionPoint.CheckedChanged
        ' Division-point sampling disables the error-calculation count and the upper error limit.
        ' Any other mode enables them.
        If rdoDivisionPoint.Checked Then
            lmtErrorCalNum.Enabled = False
            valUpperError.Enabled = False
        Else
            lmtErrorCalNum.Enabled = True
            valUpperError.Enabled = True
        End If
    End Sub


    Private Sub btnDetailSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDetailSetting.Click
        Dim detailForm As New ViewRangeDetailSetting()
        detailForm.Owner = Me
        ' ShowDialog blocks until the dialog closes, so Dispose and the reload below run
        ' afterwards. The range control then shows whatever "lowerRange" and "upperRange" hold at
        ' that point.
        detailForm.ShowDialog()
        detailForm.Dispose()
        valViewRange.LowValue = get_UnitDataN("lowerRange")
        valViewRange.UppValue = get_UnitDataN("upperRange")
    End Sub


    Private Sub RefreshRangeSetType()
        ' NUM_SET shows the numeric range and the first button text. Otherwise the range is hidden
        ' and the button switches to the second text ident. The button's visibility is left as it
        ' was.
        If get_UnitDataN("rangeSettingType") = NUM_SET Then
            lblViewRange.Visible = True
            valViewRange.Visible = True
            btnDetailSetting.Visible = True
            btnDetailSetting.TextIdent = "btnDetailSetting"
            btnDetailSetting.Text = GetText("btnDetailSetting")
        Else
            lblViewRange.Visible = False
            valViewRange.Visible = False
            btnDetailSetting.TextIdent = "btnDetailSetting2"
            btnDetailSetting.Text = GetText("btnDetailSetting2")
        End If
    End Sub


    Private Sub rdoNumFigSet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFigSet.CheckedChanged, rdoNumSet.CheckedChanged
        ' Both radio buttons share this handler, so it can run once for the button being cleared
        ' and once for the one being set. The result depends only on the stored
        ' "rangeSettingType".
        RefreshRangeSetType()
    End Sub


    Private Function isVariableSet(ByVal Ident As String) As Boolean
        Dim assignments() As String
        Dim assignmentData As String = ""
        ' "inputAssignment" holds "ident:value" pairs separated by ";". Only the text before the
        ' first colon is compared, exactly and case-sensitively. For example, "posX:3;posY:4" with
        ' Ident "posY" returns True.
        GetUnitData(unitNo, "inputAssignment", assignmentData)
        Dim assignment As String
        Dim pair() As String
        assignments = assignmentData.Split(";"c)
        For Each assignment In assignments
            pair = assignment.Split(":"c)
            If pair(0) = Ident Then
                Return True
            End If
        Next
        Return False
    End Function


    Private Function isEditableParam(ByVal Ident As String) As Boolean
        Dim editableParams() As String
        Dim editableData As String = ""
        ' "editableData" is a ";"-separated list, and Contains needs a whole entry to match. For
        ' example, "allEditable;calibTargetSetting" with "calibTargetSetting" returns True, but
        ' "calib" returns False. The data is read again on each call.
        GetUnitData(unitNo, "editableData", editableData)
        editableParams = editableData.Split(";"c)
        If editableParams.Contains(Ident) Then
            Return True
        End If
        Return False
    End Function


End Class
