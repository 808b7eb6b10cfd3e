' Sets up this calibration form's list views, labels and combo boxes, and refreshes them from the
' unit's stored values in UnitDataN. InitControl builds the column layouts and one row per camera.
' It writes data set 0's calibration values and correction flags as six-decimal text, showing
' NoValue where the machine type has no such value. UpdateTargetData runs the refresh steps in a
' fixed order with _updateFlag set to 1, which RefreshUnitList checks so that it leaves the unit
' selection to later steps. MakeSceneList may reset "sceneNo" to -1, so it runs before
' RefreshUnitList, which reads that value.
Option Strict Off
Option Explicit On

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Runs once per form setup: it adds columns and items rather than replacing them, so a second
    ''' call would duplicate the list view columns and rows.
    ''' </summary>
    Private Sub InitControl()
        Dim nCount As Integer

        With Me.listPosXY
            .View = View.Details
            .Columns.Add(GetText("lblTitleNo"), 42, HorizontalAlignment.Left)
            .Columns.Add(GetText("lblImageUnitNo"), 210, HorizontalAlignment.Left)
            .Columns.Add(GetText("lblCameraX"), 130, HorizontalAlignment.Left)
            .Columns.Add(GetText("lblCameraY"), 130, HorizontalAlignment.Left)
            .Columns.Add(GetText("lblJudge"), 130, HorizontalAlignment.Left)
            .Columns.Add(GetText("lblJudgeLower"), 145, HorizontalAlignment.Right)
            .Columns.Add(GetText("lblJudgeUpper"), 145, HorizontalAlignment.Right)
            .FullRowSelect = True

        End With

        ' Adds exactly CAMERA_MAX rows, one per camera index. UpdateTargetData indexes Items(nCol)
        ' over the same range and relies on this count.
        For nCount = 0 To CAMERA_MAX - 1

            Dim insert As New ListViewItem
            listPosXY.Items.Add(insert)
            ' Each pass appends one item, so the new item sits at index nCount. Its text is the
            ' camera number with a dot, e.g. camera 3 shows "3.".
            listPosXY.Items(nCount).Text = nCount.ToString & "."
        Next

        Me.unitCmbUnitNo.NothingString = GetText("Nothing")

        With Me.lstSamplingData
            .View = View.Details
            .Columns.Add(GetText("lstItem1"), 60, HorizontalAlignment.Left)
            .Columns.Add(GetText("lstItem2"), 140, HorizontalAlignment.Center)
            .Columns.Add("", 40, HorizontalAlignment.Right)
            .Columns.Add(GetText("lstItem3"), 120, HorizontalAlignment.Right)
            .Columns.Add(GetText("lstItem4"), 120, HorizontalAlignment.Right)
            .Columns.Add(GetText("lstItem5"), 120, HorizontalAlignment.Right)
            .Columns.Add("", 40, HorizontalAlignment.Right)
            .Columns.Add(GetText("lstItem6"), 120, HorizontalAlignment.Right)
            .Columns.Add(GetText("lstItem7"), 120, HorizontalAlignment.Right)
            .FullRowSelect = True
        End With

        ' Always shows data set suffix _0 at setup. UpdateTargetData later rewrites A to F using
        ' the suffix chosen in valDataNo. The "0.000000" format gives six decimals, e.g. 1.5
        ' becomes "1.500000".
        lblDataA.Text = UnitDataN("calibParamA_0").ToString("0.000000")
        lblDataB.Text = UnitDataN("calibParamB_0").ToString("0.000000")
        lblDataC.Text = UnitDataN("calibParamC_0").ToString("0.000000")
        lblDataD.Text = UnitDataN("calibParamD_0").ToString("0.000000")
        lblDataE.Text = UnitDataN("calibParamE_0").ToString("0.000000")
        lblDataF.Text = UnitDataN("calibParamF_0").ToString("0.000000")

        lblDataScaleX.Text = UnitDataN("scaleX_0").ToString("0.000000")
        lblDataScaleY.Text = UnitDataN("scaleY_0").ToString("0.000000")
        lblDataCenterX.Text = UnitDataN("centerX_0").ToString("0.000000")
        lblDataCenterY.Text = UnitDataN("centerY_0").ToString("0.000000")
        lblDataAngleX.Text = UnitDataN("angleX_0").ToString("0.000000")

        lblDataAngleY.Text = UnitDataN("angleY_0").ToString("0.000000")
        lblDataAngleXY.Text = UnitDataN("angleXY_0").ToString("0.000000")

        ' Only a value equal to ON_ shows the ON text. Any other stored value, including
        ' unexpected ones, shows OFF.
        If UnitDataN("trapezoidalCorrect_0") = ON_ Then
            lblDataTrapezoidal.Text = GetText("lblCorrectON")
        Else
            lblDataTrapezoidal.Text = GetText("lblCorrectOFF")
        End If

        If UnitDataN("distortionCorrect_0") = ON_ Then
            lblDataDistortion.Text = GetText("lblCorrectON")
        Else
            lblDataDistortion.Text = GetText("lblCorrectOFF")
        End If

        lblDataErrorCenter.Text = UnitDataN("errorCenter_0").ToString("0.000000")

        lblMaxDeflectionXVal.Text = UnitDataN("maxDeflectionX_0").ToString("0.000000")

        lblMaxDeflectionYVal.Text = UnitDataN("maxDeflectionY_0").ToString("0.000000")

        lblDataAFirst.Text = UnitDataN("calibParamFirstA_0").ToString("0.000000")
        lblDataBFirst.Text = UnitDataN("calibParamFirstB_0").ToString("0.000000")
        lblDataCFirst.Text = UnitDataN("calibParamFirstC_0").ToString("0.000000")
        lblDataDFirst.Text = UnitDataN("calibParamFirstD_0").ToString("0.000000")
        lblDataEFirst.Text = UnitDataN("calibParamFirstE_0").ToString("0.000000")
        lblDataFFirst.Text = UnitDataN("calibParamFirstF_0").ToString("0.000000")

        lblDataScaleXFirst.Text = UnitDataN("firstScaleX_0").ToString("0.000000")
        lblDataScaleYFirst.Text = UnitDataN("firstScaleY_0").ToString("0.000000")
        lblDataCenterXFirst.Text = UnitDataN("firstCenterX_0").ToString("0.000000")
        lblDataCenterYFirst.Text = UnitDataN("firstCenterY_0").ToString("0.000000")
        lblDataAngleXFirst.Text = UnitDataN("firstAngleX_0").ToString("0.000000")
        lblDataAngleYFirst.Text = UnitDataN("firstAngleY_0").ToString("0.000000")
        lblDataAngleXYFirst.Text = UnitDataN("firstAngleXY_0").ToString("0.000000")

        ' Several captions share one text key, so each numbered copy shows the same axis name.
        calCurrentAxisU1.Caption = GetText("calCurrentAxisU")
        calCurrentAxisU2.Caption = GetText("calCurrentAxisU")
        calCurrentAxisV1.Caption = GetText("calCurrentAxisV")
        calCurrentAxisV2.Caption = GetText("calCurrentAxisV")
        calCurrentAxisW1.Caption = GetText("calCurrentAxisW")
        calCurrentAxisW2.Caption = GetText("calCurrentAxisW")
        calCurrentAxisR.Caption = GetText("calCurrentAxisR")
        calCurrentAxisX1.Caption = GetText("calCurrentAxisX")
        calCurrentAxisX2.Caption = GetText("calCurrentAxisX")
        calCurrentAxisY1.Caption = GetText("calCurrentAxisY")
        calCurrentAxisY2.Caption = GetText("calCurrentAxisY")
        calCurrentAxisTheta.Caption = GetText("calCurrentAxisTH")

        calCurrentAxisX8.Caption = GetText("calCurrentAxisX")
        calCurrentAxisY8.Caption = GetText("calCurrentAxisY")
        calCurrentAxisTheta8.Caption = GetText("calCurrentAxisTH")

        calCurrentAxisXorYX.Caption = GetText("calCurrentAxisX")
        calCurrentAxisXorYY.Caption = GetText("calCurrentAxisY")

        calCurrentAxisX3.Caption = GetText("calCurrentAxisX")
        calCurrentAxisY3.Caption = GetText("calCurrentAxisY")

        calCurrentAxisYaw.Caption = GetText("calCurrentAxisYaw")
        calCurrentAxisPitch.Caption = GetText("calCurrentAxisPitch")
        calCurrentAxisRoll.Caption = GetText("calCurrentAxisRoll")

        ' Clearing first keeps the four axis combos at exactly CAMERA_MAX entries, "0" through
        ' CAMERA_MAX-1, so an entry's index equals its camera number.
        cmbAxisCorrectU.Items.Clear()
        cmbAxisCorrectV.Items.Clear()
        cmbAxisCorrectW.Items.Clear()
        cmbAxisCorrectR.Items.Clear()


        For nCount = 0 To CAMERA_MAX - 1
            cmbAxisCorrectU.Items.Add(nCount.ToString)
            cmbAxisCorrectV.Items.Add(nCount.ToString)
            cmbAxisCorrectW.Items.Add(nCount.ToString)
            cmbAxisCorrectR.Items.Add(nCount.ToString)
        Next

        ' Starts at data set 0, matching the _0 values just written to the labels.
        Me.valDataNo.Value = 0

        Me.tabMenu1.Text = GetText("tabUsedMachine")
        Me.tabMenu2.Text = GetText("tabSamplingSetting")
        Me.tabMenu3.Text = GetText("tabCalResult")
        Me.TabAddMenu.Text = GetText("tabCalib")

        lbPosNo.Text = "0."
        lbPosX.Text = GetText("lblCameraX") & " :"
        lbPosY.Text = GetText("lblCameraY") & " :"
        ' listIndexTarget is read once here, so these captions keep the value it has at setup.
        calPosX.Caption = GetText("lblTitleNo") & listIndexTarget.ToString & " " & GetText("lblCameraX") & " :"
        calPosY.Caption = GetText("lblTitleNo") & listIndexTarget.ToString & " " & GetText("lblCameraY") & " :"
        lblUnit.Text = GetText("lblImageUnitNo") & " :"
        lblJudge.Text = GetText("lblJudge") & " :"

        lblMoveX.Text = GetText("lblMoveX") & " :"
        lblMoveY.Text = GetText("lblMoveY") & " :"
        lblStartTheta.Text = GetText("lblMoveTheta") & " :"
        calcJudge.Caption = GetText("lblTitleNo") & listIndexTarget.ToString & " " & GetText("lblJudge") & " :"


        Dim machineType As Integer = CInt(UnitDataN("machineType"))
        ' The two rotation options are disabled when samplingType is 1 or the machine is STAGE_XTH
        ' or STAGE_THX. For any other combination they are enabled.
        If CInt(UnitDataN("samplingType")) = 1 Or machineType = STAGE_XTH Or machineType = STAGE_THX Then
            rdoRotOnly.Enabled = False
            rdoRotAndPara.Enabled = False
        Else
            rdoRotOnly.Enabled = True
            rdoRotAndPara.Enabled = True
        End If

        ' For these machine types, only the deflection of the moved axis is shown. With moveAxis
        ' equal to MOVEAXIS_X, Y shows NoValue; with any other value, X does.
        If machineType = STAGE_XTH Or machineType = STAGE_THX Or machineType = STAGE_XORY Then

            Dim moveAxis As Integer = CInt(UnitDataN("moveAxis"))
            If moveAxis = MOVEAXIS_X Then
                lblMaxDeflectionYVal.Text = GetText("NoValue")
            Else
                lblMaxDeflectionXVal.Text = GetText("NoValue")
            End If

            If machineType = STAGE_XORY Then
                lblDataErrorCenter.Text = GetText("NoValue")
            End If

        End If

        ' STAGE_XY, like STAGE_XORY above, shows no center error.
        If machineType = STAGE_XY Then
            lblDataErrorCenter.Text = GetText("NoValue")
        End If

        grpParaCorrect.Visible = False
        grpBacklashCorrect.Visible = False

        ' Shows the largest center error over the cameras whose exeFlag is ON, rather than data
        ' set 0's value.
        lblErrorEvaluation.Text = getErrorEvaluation().ToString("0.000000")

        ' DropDownList blocks typed text, so only existing list entries can be selected.
        cmbSceneNo.DropDownStyle = ComboBoxStyle.DropDownList
        cmbUnitNo.DropDownStyle = ComboBoxStyle.DropDownList

        cmbAxisCorrectR.DropDownStyle = ComboBoxStyle.DropDownList
        cmbAxisCorrectU.DropDownStyle = ComboBoxStyle.DropDownList
        cmbAxisCorrectW.DropDownStyle = ComboBoxStyle.DropDownList
        cmbAxisCorrectV.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub


    ''' <summary>
    ''' Starts from 0 and keeps the largest errorCenter_n among the cameras whose exeFlag equals
    ''' ON_. For example, with camera 0 ON at 0.2, camera 1 OFF at 0.5 and camera 2 ON at 0.3, it
    ''' returns 0.3. With no camera ON, or no positive error, it returns 0.
    ''' </summary>
    Private Function getErrorEvaluation() As Double
        Dim maxErrCenter As Double
        maxErrCenter = 0

        For nCount As Integer = 0 To CAMERA_MAX - 1

            If ON_ = UnitDataN("exeFlag" & nCount.ToString) Then

                Dim errCenter As Double
                errCenter = UnitDataN("errorCenter_" & nCount.ToString)

                If errCenter > maxErrCenter Then
                    maxErrCenter = errCenter
                End If
            End If

        Next

        Return maxErrCenter

    End Function


    ''' <summary>
    ''' Refreshes the whole form in a fixed order and always returns 0. The scene list comes first
    ''' because it may correct "sceneNo" before the unit list reads it. The flag stays 1 throughout
    ''' so RefreshUnitList does not force the unit selection to index 0.
    ''' </summary>
    Public Overrides Function UpdateTargetData() As Integer
        Dim nCol As Integer
        Dim strDataNo As String

        _updateFlag = 1

        MakeSceneList()
        RefreshUnitList()

        SelectRefUnitNo()

        RefreshData()

        RefreshSamplingSetting()

        RefreshPosXYList()

        RefreshSamplingList()

        checkCalibrationData()


        ' The data set number becomes the key suffix, e.g. a value of 2 reads "calibParamA_2"
        ' through "calibParamF_2".
        strDataNo = valDataNo.Value.ToString("0")

        lblDataA.Text = UnitDataN("calibParamA_" & strDataNo).ToString("0.000000")
        lblDataB.Text = UnitDataN("calibParamB_" & strDataNo).ToString("0.000000")
        lblDataC.Text = UnitDataN("calibParamC_" & strDataNo).ToString("0.000000")
        lblDataD.Text = UnitDataN("calibParamD_" & strDataNo).ToString("0.000000")
        lblDataE.Text = UnitDataN("calibParamE_" & strDataNo).ToString("0.000000")
        lblDataF.Text = UnitDataN("calibParamF_" & strDataNo).ToString("0.000000")

        DisplaySchedule()


        ' Colors the No. cell of each row. Cyan marks cameras whose exeFlag variable is set. Gold
        ' replaces it on every row when neither "calibTargetSetting" nor "allEditable" is
        ' editable, because that check runs second.
        For nCol = 0 To CAMERA_MAX - 1
            If isVariableSet("exeFlag" & nCol.ToString) Then
                ' With UseItemStyleForSubItems False, the item's BackColor applies only to its
                ' first cell, and the other columns keep their own style.
                Me.listPosXY.Items(nCol).UseItemStyleForSubItems = False
                Me.listPosXY.Items(nCol).BackColor = Color.Cyan

            End If

            If Not (isEditableParam("calibTargetSetting") Or isEditableParam("allEditable")) Then

                Me.listPosXY.Items(nCol).UseItemStyleForSubItems = False
                Me.listPosXY.Items(nCol).BackColor = Color.Gold

            End If

        Next

        ' Cleared only after every refresh step, so selection changes made during the refresh
        ' still see the flag as 1.
        _updateFlag = 0
        Return 0

    End Function

    ''' <summary>
    ''' A "sceneNo" of -1 means the current scene. In that case the one-argument overload is used,
    ''' with the unit number alone.
    ''' </summary>
    Private Function GetRefUnitIdent() As String
        Dim refsceneNo As Integer
        Dim refUnitNo As Integer


        refsceneNo = CInt(UnitDataN("sceneNo"))
        refUnitNo = CInt(UnitDataN("unitNo"))

        If refsceneNo = -1 Then
            Return FZ_FormBase.FZ_FormBase.GetUnitItemIdent(refUnitNo)
        Else
            Return FZ_FormBase.FZ_FormBase.GetUnitItemIdent(refsceneNo, refUnitNo)
        End If

    End Function


    '===================================================================================================
    Private Sub MakeSceneList()
        Dim i As Integer

        ' Entry 0 is the current-scene item, and scene i sits at entry i+1. This offset matches
        ' the -1 convention for "sceneNo".
        cmbSceneNo.Items.Clear()
        cmbSceneNo.Items.Add(GetText("cmbCurrentScene"))
        For i = 0 To FZ_PanDAForm.FZ_PanDAForm.GetSceneCount() - 1
            cmbSceneNo.Items.Add(i.ToString & "." & FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(i))
        Next

        ' A stored scene number beyond the last scene is written back as -1, so both the selection
        ' below and RefreshUnitList then use the current scene.
        If UnitDataN("sceneNo") > FZ_PanDAForm.FZ_PanDAForm.GetSceneCount() - 1 Then
            UnitDataN("sceneNo") = -1
        End If

        ' Maps the stored scene number to its entry, e.g. -1 selects entry 0 and scene 2 selects
        ' entry 3.
        cmbSceneNo.SelectedIndex = CInt(UnitDataN("sceneNo")) + 1

    End Sub

    '===================================================================================================
    Private Sub RefreshUnitList()

        Dim nIndex As Integer
        Dim strUnitIdent As String

        cmbUnitNo.Items.Clear()

        ' Unit numbers are tried from 0 through UNITNO_MAX inclusive. The first empty ident ends
        ' the scan, so units after a gap are never listed.
        For nIndex = 0 To UNITNO_MAX
            If UnitDataN("sceneNo") = -1 Then
                strUnitIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(nIndex)
            Else
                strUnitIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(CInt(UnitDataN("sceneNo")), nIndex)
            End If

            If strUnitIdent = "" Then
                Exit For
            End If

            ' Only stage and robot units are listed, so an entry's position can differ from its
            ' unit number. The number is kept in the text, e.g. "4." plus the stage label. Units
            ' that GetDisableUnit reports as nonzero get a leading "*".
            If strUnitIdent = STAGEDATA_NAME Then
                ' The stored scene number is passed unchanged, including -1 for the current scene.
                If DisableUnit.GetDisableUnit(CInt(UnitDataN("sceneNo")), nIndex) = 0 Then
                    cmbUnitNo.Items.Add(nIndex.ToString & "." & GetText("cmbUnitStage"))
                Else
                    cmbUnitNo.Items.Add("*" & nIndex.ToString & "." & GetText("cmbUnitStage"))
                End If
            ElseIf strUnitIdent = ROBOTDATA_NAME Then
                If DisableUnit.GetDisableUnit(CInt(UnitDataN("sceneNo")), nIndex) = 0 Then
                    cmbUnitNo.Items.Add(nIndex.ToString & "." & GetText("cmbUnitRobot"))
                Else
                    cmbUnitNo.Items.Add("*" & nIndex.ToString & "." & GetText("cmbUnitRobot"))
                End If
            End If

        Next

        ' When no stage or robot unit is found, a single placeholder entry keeps the list from
        ' being empty.
        If cmbUnitNo.Items.Count() = 0 Then
            cmbUnitNo.Items.Add(GetText("cmbUnitNone"))
        End If

        ' Outside UpdateTargetData, the first entry is selected. During that refresh the selection
        ' is left to the steps that follow.
        If _updateFlag <> 1 Then
            cmbUnitNo.SelectedIndex = 0
        End If

    End Sub


End Class
