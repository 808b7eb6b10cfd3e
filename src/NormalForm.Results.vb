' Fills and maintains the calibration result and sampling screens of NormalForm from the unit data
' store UnitDataN/UnitDataS, using string keys that often end in the selected data number or
' position index. valDataNo_ValueChanged is the hub: it rebinds the six parameter editors to the
' chosen data number, refreshes the result labels, and then calls checkCalibrationData and
' RefreshSamplingList. RefreshSamplingList uses GetMachineRotation to decide whether rotation rows
' and theta values apply. The position list handlers share listIndexTarget:
' listPosXY_SelectedIndexChanged sets it and rebinds the editors, and each editor's change handler
' writes the new value back into that row of listPosXY. The scene and unit combo handlers do
' nothing while _updateFlag is 1.
Imports FZ_FormBase
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ' -----------------------------------------------------------------------------------
    '   Rotation確認
    ' -----------------------------------------------------------------------------------
    Private Sub GetMachineRotation(ByRef rotation As Integer)
        ' Sets rotation to 0 only when the referenced unit is stage or robot data and its
        ' machineType is STAGE_XY or STAGE_XORY. Every other case gets 1, meaning rotation
        ' applies. RefreshSamplingList uses this flag to add rotation rows and the theta column.
        Dim sceneNo As Integer
        Dim unitNo As Integer
        Dim unit As String
        Dim machineType As Integer

        sceneNo = UnitDataN("sceneNo")
        unitNo = UnitDataN("unitNo")

        ' A sceneNo of -1 uses the one-argument overload with only the unit number; any other
        ' value looks the unit up within that scene. cmbSceneNo stores SelectedIndex - 1, so the
        ' combo's first entry gives -1.
        If (sceneNo = -1) Then
            unit = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo)
        Else
            unit = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(sceneNo, unitNo)
        End If

        ' Any other unit kind forces machineType to -1, which matches neither stage constant, so
        ' rotation ends up 1.
        If (unit = STAGEDATA_NAME Or unit = ROBOTDATA_NAME) Then
            machineType = UnitDataN("machineType")
        Else
            machineType = -1
        End If

        If (machineType = STAGE_XY Or machineType = STAGE_XORY) Then
            rotation = 0  ' なし
        Else
            rotation = 1  ' あり
        End If
    End Sub

    ' -----------------------------------------------------------------------------------
    '   表示
    ' -----------------------------------------------------------------------------------
    Private Sub DisplaySchedule()
        ' Builds the schedule label from the kind of the next calibration step. Parallel, rotation
        ' and axis steps append the step number. Standard-again steps, and parallel or rotation
        ' steps with samplingType 0, prefix the data number. A step kind not listed here, or a
        ' parallel or rotation step whose samplingType is neither 0 nor 1, leaves the label text
        ' unchanged.
        Dim nextStepKind As Integer
        Dim nextStepNo As Integer
        Dim nextDataNo As Integer
        Dim samplingType As Integer

        nextStepKind = UnitDataN("calibStepKind")
        nextStepNo = UnitDataN("calibStepNo")
        nextDataNo = UnitDataN("dataNo")
        samplingType = UnitDataN("samplingType")

        If nextStepKind = STEP_KIND.STEP_STANDARD Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextStdPosition")
        ElseIf nextStepKind = STEP_KIND.STEP_FIRST_PARALELL Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextFirstParaPosition") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_FIRST_ROTATION Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextFirstRotPosition") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_STANDARD_AGAIN Then
            ' Example: dataNo 2 gives the displaySchedule text + data text + "2 " +
            ' nextStdPosition text.
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("data") + nextDataNo.ToString() + " " + GetText("nextStdPosition")
        ElseIf (nextStepKind = STEP_KIND.STEP_PARALELL) And (samplingType = 1) Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextParaPosition") + nextStepNo.ToString()
        ElseIf (nextStepKind = STEP_KIND.STEP_ROTATION) And (samplingType = 1) Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextRotPosition") + nextStepNo.ToString()
        ElseIf (nextStepKind = STEP_KIND.STEP_PARALELL) And (samplingType = 0) Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("data") + nextDataNo.ToString() + " " + GetText("nextParaPosition") + nextStepNo.ToString()
        ElseIf (nextStepKind = STEP_KIND.STEP_ROTATION) And (samplingType = 0) Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("data") + nextDataNo.ToString() + " " + GetText("nextRotPosition") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_AXIS_U Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextAxisU") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_AXIS_V Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextAxisV") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_AXIS_W Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextAxisW") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_AXIS_R Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextAxisR") + nextStepNo.ToString()
        ElseIf nextStepKind = STEP_KIND.STEP_FINISH Or nextStepKind = STEP_KIND.STEP_ERROR Then
            lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextCalculationEnd")
        End If
    End Sub

    ' -----------------------------------------------------------------------------------
    ' サンプリングデータ一覧更新
    ' -----------------------------------------------------------------------------------
    Private Sub RefreshSamplingList()
        ' Rebuilds the sampling data list for the data number in valDataNo, one row per sampling
        ' position. The rows run in this order: standard position, first parallel positions, first
        ' rotation position, an optional second standard position, the parallel grid, then
        ' rotation positions. Row counts come from the unit's grid size, rotation settings and
        ' machine type. Each row reads DistanceX/Y, Theta and CameraX/Y from keys built as
        ' imageType + field + two-digit sampling number + "_" + data number.
        Dim i As Integer
        Dim itemCount As Integer
        Dim imageType As String = ""
        Dim samplingNo As Integer
        Dim samplingNoTxt As String = ""
        Dim paraCount As Integer        '並進回数
        Dim rotCount As Integer         '回転回数
        '統合データ最終番目
        Dim lastParaNum As Integer
        Dim lastRotNum As Integer
        Dim lastStdNum As Integer
        Dim totalDataNum As Integer
        Dim samplingType As Integer
        Dim displayMode As Integer  ' 表示モード  0:カメラ移動量　1:機体移動量
        Dim value As Double
        '表示モード用ワーク
        Dim posStdX As Double = 0
        Dim posStdY As Double = 0
        Dim posStdT As Double = 0
        '現在リストビュー内の先頭ｲﾝﾃﾞｯｸｽ、選択行のｲﾝﾃﾞｯｸｽ、列数  -1で初期化
        Dim topIndex As Integer = -1
        Dim selectIndex As Integer = -1
        Dim selectSubText As String = String.Empty
        Dim colNum As Integer
        Dim endCondition As Integer
        Dim rotDivNum As Integer = 0
        Dim machineType As Integer
        Dim moveAxis As Integer
        Dim rotation As Integer

        ' The top row, the first selected row and its Position text are saved before Items.Clear,
        ' because clearing discards them.
        itemCount = lstSamplingData.Items.Count

        If (itemCount > 0) Then
            topIndex = lstSamplingData.TopItem.Index

            '選択アイテムの処理を追加した（サブデータが一致したら選択行を保持する）
            If (lstSamplingData.SelectedItems.Count > 0) Then
                selectIndex = lstSamplingData.SelectedItems(0).Index
                selectSubText = lstSamplingData.SelectedItems(0).SubItems(1).Text
            End If
        End If

        lstSamplingData.Items.Clear()

        '整列データ数を求める
        '*************************************************************
        '  並進データ数
        '  パラメータデータ数 = 並進データ数+回転基本数+基準数
        '  最終データ数 = 並進データ数+回転最大数+基準数
        '*************************************************************
        lastParaNum = CInt(UnitDataN("paraRowNum")) * CInt(UnitDataN("paraColNum"))

        ' rotDivNum is the number of rotation rows counted in colNum: the divide count when
        ' rotEndCondition is 0, otherwise errorCalMax.
        endCondition = UnitDataN("rotEndCondition")
        If (endCondition = 0) Then
            rotDivNum = UnitDataN("rotDivideNum")       ' 分割数
        Else
            rotDivNum = UnitDataN("errorCalMax")      ' 回転終了誤差
        End If
        samplingType = UnitDataN("samplingType")
        ' rotation is filled by reference: 1 when rotation rows and theta values apply, 0
        ' otherwise.
        GetMachineRotation(rotation)

        '縦列又は横列ステージの時処理追加
        machineType = UnitDataN("machineType")
        moveAxis = UnitDataN("moveAxis")
        ' For XTH, THX and XORY stages the parallel grid is a single line. moveAxis X keeps only
        ' paraColNum positions and moveAxis Y only paraRowNum; any other moveAxis keeps rows times
        ' columns.
        If (machineType = STAGE_XTH Or machineType = STAGE_THX Or machineType = STAGE_XORY) Then
            If (moveAxis = MOVEAXIS_X) Then
                '縦列ステージの時
                lastParaNum = 1 * CInt(UnitDataN("paraColNum"))
            ElseIf (moveAxis = MOVEAXIS_Y) Then
                '横列ステージの時
                lastParaNum = CInt(UnitDataN("paraRowNum")) * 1
            End If
        End If

        'オリジナルデータの確認
        If samplingType = 0 And rotation = 1 Then   ' オリジナル拡張 か つ　回転感度あり
            ' paraCount is 1 only when samplingType is 0 and rotation applies. That inserts a
            ' second standard-position row after the first rotation row.
            paraCount = 1
        Else
            paraCount = 0
        End If

        ' rotCount is the number of first parallel rows: 2 normally, 1 for the single-line stages.
        rotCount = 2
        '縦列又は横列ステージの時処理追加
        If (machineType = STAGE_XTH Or machineType = STAGE_THX Or machineType = STAGE_XORY) Then
            rotCount = 1
        End If
        ' The bounds are cumulative row indexes. Rows 1..rotCount are first parallel, rows up to
        ' lastRotNum first rotation, up to lastStdNum the second standard, and up to totalDataNum
        ' the parallel grid; rows after that are rotation positions.
        lastRotNum = rotCount
        If (rotation = 1) Then
            lastRotNum = lastRotNum + 1
        End If
        lastStdNum = lastRotNum + paraCount
        totalDataNum = lastStdNum + lastParaNum
        ' Because the loop runs 0 To colNum, the list holds colNum + 1 rows. Example with a 3x3
        ' grid, rotation 1, samplingType 0, another machine type and rotDivideNum 4: lastParaNum
        ' 9, rotCount 2, lastRotNum 3, paraCount 1, lastStdNum 4, totalDataNum 13 and colNum
        ' 9+4+2+1+1 = 17. That gives 18 rows, with rows 14 to 17 as rotation positions 1 to 4.
        If rotation = 0 Then    '感度なし
            colNum = lastParaNum + rotCount + paraCount
        Else    '感度あり
            colNum = lastParaNum + rotDivNum + rotCount + 1 + paraCount   ' 並進数+回転最大分割数+基本数(=2)+補正データ取得ポジション(回転感度Idxデータ)
        End If

        '表示モードの判定
        displayMode = UnitDataN("samplingDataDispMode")

        'サンプリングデータ数分のﾘｽﾄｱｲﾃﾑを追加する
        For i = 0 To colNum Step 1
            ' The first column is the row index followed by a period. The Position subitem,
            ' imageType and samplingNoTxt are chosen by the index range i falls into.
            Dim dspItem As New ListViewItem

            lstSamplingData.Items.Add(dspItem)

            ' Column1
            lstSamplingData.Items(i).Text = i.ToString() + "."
            ' Column2 Position
            If (i = 0) Then
                dspItem.SubItems.Add(GetText("standardPos"))
                imageType = "stdFirst"
                ' The standard position has an empty sampling number, so its keys look like
                ' "stdFirstDistanceX_" + data number.
                samplingNoTxt = ""
            ElseIf (i <= rotCount) Then
                dspItem.SubItems.Add(GetText("firstParallelPos") + i.ToString("0"))
                imageType = "paraFirst"
                ' First parallel rows use zero-based numbers, so row 1 reads sampling number 00.
                samplingNo = i - 1
                samplingNoTxt = samplingNo.ToString("00")
                '縦列又は横列ステージの時処理追加
                If ((machineType = STAGE_XTH Or machineType = STAGE_THX Or machineType = STAGE_XORY) And (moveAxis = MOVEAXIS_Y)) Then
                    ' On single-line stages moving along Y the number is one-based instead, so row
                    ' 1 reads 01.
                    samplingNoTxt = i.ToString("00")
                End If
            ElseIf (i <= lastRotNum) Then
                ' 2度目以降の Rotation処理
                If (rotation = 1) Then
                    dspItem.SubItems.Add(GetText("firstRotationPos") + (i - rotCount).ToString("0"))
                    imageType = "rotFirst"
                    samplingNo = i - rotCount - 1
                    samplingNoTxt = samplingNo.ToString("00")
                End If
            ElseIf (i <= lastStdNum) Then
                ' オリジナル処理
                If samplingType = 0 And rotation = 1 Then
                    ' This second standard row reads keys with imageType "std" rather than
                    ' "stdFirst".
                    dspItem.SubItems.Add(GetText("standardPos"))
                    imageType = "std"
                    samplingNoTxt = ""
                End If
            ElseIf (i <= totalDataNum) Then
                ' 整列画像
                dspItem.SubItems.Add(GetText("parallelPos") + (i - lastStdNum).ToString("0"))
                ' Example with lastStdNum 4: row 5 shows parallel position 1 and reads sampling
                ' number 00.
                imageType = "para"
                samplingNo = i - lastStdNum - 1
                samplingNoTxt = samplingNo.ToString("00")
            ElseIf rotation = 1 Then ' 回転感度 = あり
                ' 回転画像
                dspItem.SubItems.Add(GetText("rotationPos") + (i - totalDataNum).ToString("0"))
                ' Rotation rows continue after the grid: with totalDataNum 13, row 14 is rotation
                ' position 1 and reads number 00.
                imageType = "rot"
                samplingNo = i - totalDataNum - 1
                samplingNoTxt = samplingNo.ToString("00")
            End If

            ' Column3 DistanceX
            dspItem.SubItems.Add("")
            ' In camera display mode (0), values are shown relative to a base. Row 0 sets the
            ' base, first parallel and first rotation rows add it, the second standard row
            ' replaces it with its own value, and every later row adds that new base. Without a
            ' second standard row, lastStdNum equals lastRotNum, so all rows add row 0's value.
            ' Example: row 0 X 10.0 and row 1 raw 0.5 show 10.0000 and 10.5000. Other modes show
            ' raw values.
            value = UnitDataN(imageType + "DistanceX" + samplingNoTxt + "_" + CInt(valDataNo.Value).ToString())
            If displayMode = 0 Then     'カメラ
                If (i = 0) Then
                    posStdX = value
                ElseIf (i <= lastRotNum) Then
                    value += posStdX
                ElseIf (i <= lastStdNum) Then
                    posStdX = value
                Else
                    value += posStdX
                End If
            End If
            dspItem.SubItems.Add(value.ToString("0.0000"))
            ' Column4 DistanceY
            value = UnitDataN(imageType + "DistanceY" + samplingNoTxt + "_" + CInt(valDataNo.Value).ToString())
            If displayMode = 0 Then     'カメラ
                If (i = 0) Then
                    posStdY = value
                ElseIf (i <= lastRotNum) Then
                    value += posStdY
                ElseIf (i <= lastStdNum) Then
                    posStdY = value
                Else
                    value += posStdY
                End If
            End If
            dspItem.SubItems.Add(value.ToString("0.0000"))

            ' Column5 Theta
            If (rotation = 1) Then
                ' Theta is read only when rotation applies; otherwise the column shows 0.0000 and
                ' no key is read. It uses its own base, posStdT, with the same rules as X and Y.
                value = UnitDataN(imageType + "Theta" + samplingNoTxt + "_" + CInt(valDataNo.Value).ToString())
                If displayMode = 0 Then     'カメラ
                    If (i = 0) Then
                        posStdT = value
                    ElseIf (i <= lastRotNum) Then
                        value += posStdT
                    ElseIf (i <= lastStdNum) Then
                        posStdT = value
                    Else
                        value += posStdT
                    End If
                End If
                dspItem.SubItems.Add(value.ToString("0.0000"))
            Else
                dspItem.SubItems.Add("0.0000")
            End If

            ' Column6 CameraX
            dspItem.SubItems.Add("")
            ' Camera coordinates are always shown raw, whatever the display mode. A blank subitem
            ' precedes CameraX, as one precedes DistanceX.
            value = UnitDataN(imageType + "CameraX" + samplingNoTxt + "_" + CInt(valDataNo.Value).ToString())
            dspItem.SubItems.Add(value.ToString("0.0000"))

            ' Column7 CameraY
            value = UnitDataN(imageType + "CameraY" + samplingNoTxt + "_" + CInt(valDataNo.Value).ToString())
            dspItem.SubItems.Add(value.ToString("0.0000"))
        Next

        ' Scroll position and selection are restored only when the new list has the same row count
        ' as before, since the saved indexes refer to the old layout.
        If lstSamplingData.Items.Count > 0 Then
            If lstSamplingData.Items.Count = itemCount Then
                ' データ表示から操作をした場合はスクロール無しのデータを更新する
                If (tcNormal.SelectedIndex = 3) Then
                    ' データ選択ページの時
                    If itemCount - 1 >= topIndex + 5 Then
                        ' On tab index 3 the view scrolls to the row five below the old top row
                        ' when that row exists, otherwise to the old top row itself.
                        lstSamplingData.Items(topIndex + 5).EnsureVisible()
                    Else
                        lstSamplingData.Items(topIndex).EnsureVisible()
                    End If
                End If
                ' 選択行を保持する
                If (selectIndex >= 0) Then
                    ' The old selection is reselected only when the row at that index still has
                    ' the same Position text.
                    If lstSamplingData.Items(selectIndex).SubItems(1).Text = selectSubText Then
                        lstSamplingData.Items(selectIndex).Selected = True
                        lstSamplingData.Items(selectIndex).Focused = True
                    End If
                End If
            End If
        End If
    End Sub

    ' 撮影形式名称取得
    Private Function getSliderVal(ByVal sliderType As Integer) As String
        ' Maps 0 to the lblSliderNo text and 1 to the lblSliderYes text; any other value returns
        ' an empty string.
        Dim result As String = ""
        Select Case sliderType
            Case 0
                result = GetText("lblSliderNo")
            Case 1
                result = GetText("lblSliderYes")
        End Select
        Return result
    End Function

    ' -----------------------------------------------------------------------------------
    '   Sceneの変更
    ' -----------------------------------------------------------------------------------
    Private Sub cmbSceneNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSceneNo.SelectedIndexChanged
        ' While _updateFlag is 1 the change is ignored entirely. Combo entry n maps to sceneNo n -
        ' 1, so the first entry stores -1.
        If _updateFlag <> 1 Then
            ' Scene No更新
            UnitDataN("sceneNo") = cmbSceneNo.SelectedIndex - 1

            ' Unitの再列挙
            RefreshUnitList()
        End If
    End Sub

    ' -----------------------------------------------------------------------------------
    '  Scene No指定時にUnitNoが変更された時にSceneNo,UnitNo更新
    ' -----------------------------------------------------------------------------------
    Private Sub cmbUnitNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUnitNo.SelectedIndexChanged
        ' Also skipped while _updateFlag is 1. The reference scene and unit are set before both
        ' display refreshes run.
        If _updateFlag <> 1 Then
            ' 対象となるSceneNo,UnitNoの設定
            SetRefUnitNo()

            ' 表示更新
            RefreshData()
            ' 撮影設定表示更新
            RefreshSamplingSetting()
        End If
    End Sub

    '********************************************************************************
    '　キャリブレーション計算実行結果
    '********************************************************************************
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Toggles between showing parameters A to F as labels and editing them in the num editors.
        ' Entering edit mode needs a Yes in the warning dialog; No returns before anything
        ' changes. Leaving edit mode copies the editor values into the labels with six decimals.
        ' Every label and editor has its visibility flipped, so each label/editor pair must start
        ' in opposite states for exactly one of them to show.
        If btnEdit.Text = GetText("btnEditEnable") Then
            Dim strMsg As String
            strMsg = GetText("Message1") + vbCrLf + GetText("Message2") + vbCrLf + vbCrLf + GetText("Message3")
            If MessageDialog.Show(strMsg, GetText("MsgboxTitleWarning"), Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            btnEdit.Text = GetText("btnEditDisable")
        Else
            btnEdit.Text = GetText("btnEditEnable")
            lblDataA.Text = numA.Value.ToString("0.000000")
            lblDataB.Text = numB.Value.ToString("0.000000")
            lblDataC.Text = numC.Value.ToString("0.000000")
            lblDataD.Text = numD.Value.ToString("0.000000")
            lblDataE.Text = numE.Value.ToString("0.000000")
            lblDataF.Text = numF.Value.ToString("0.000000")
        End If
        lblDataA.Visible = Not lblDataA.Visible
        lblDataB.Visible = Not lblDataB.Visible
        lblDataC.Visible = Not lblDataC.Visible
        lblDataD.Visible = Not lblDataD.Visible
        lblDataE.Visible = Not lblDataE.Visible
        lblDataF.Visible = Not lblDataF.Visible
        numA.Visible = Not numA.Visible
        numB.Visible = Not numB.Visible
        numC.Visible = Not numC.Visible
        numD.Visible = Not numD.Visible
        numE.Visible = Not numE.Visible
        numF.Visible = Not numF.Visible

    End Sub

    ' -----------------------------------------------------------------------------------
    '   Aパラメータ変更
    ' -----------------------------------------------------------------------------------
    Private Sub numA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA.ValueChanged, numB.ValueChanged, numC.ValueChanged, numD.ValueChanged, numE.ValueChanged, numF.ValueChanged
        ' Handles all six parameter editors. It writes nothing itself; it re-reads the scale,
        ' center, angle and correction results stored for the current data number and refreshes
        ' the calculated marker. The labels therefore show whatever the unit data holds for that
        ' number when the event fires.
        Dim Index As String = valDataNo.Value.ToString("0")

        lblDataScaleX.Text = UnitDataN("scaleX_" + Index).ToString("0.000000")
        lblDataScaleY.Text = UnitDataN("scaleY_" + Index).ToString("0.000000")
        lblDataCenterX.Text = UnitDataN("centerX_" + Index).ToString("0.000000")
        lblDataCenterY.Text = UnitDataN("centerY_" + Index).ToString("0.000000")
        lblDataAngleX.Text = UnitDataN("angleX_" + Index).ToString("0.000000")
        lblDataAngleY.Text = UnitDataN("angleY_" + Index).ToString("0.000000")
        lblDataAngleXY.Text = UnitDataN("angleXY_" + Index).ToString("0.000000")

        ' Trapezoidal and distortion correction show ON only when the stored value equals ON_; any
        ' other value shows OFF.
        If UnitDataN("trapezoidalCorrect_" + Index) = ON_ Then
            lblDataTrapezoidal.Text = GetText("lblCorrectON")
        Else
            lblDataTrapezoidal.Text = GetText("lblCorrectOFF")
        End If
        If UnitDataN("distortionCorrect_" + Index) = ON_ Then
            lblDataDistortion.Text = GetText("lblCorrectON")
        Else
            lblDataDistortion.Text = GetText("lblCorrectOFF")
        End If

        ' キャリブレーションデータ計算済み表示処理
        checkCalibrationData()

    End Sub

    ' -----------------------------------------------------------------------------------
    '  パラメータ補正するかしないか　ON/OFF切り替え時
    ' -----------------------------------------------------------------------------------
    Private Sub rdoParaCorrectON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoParaCorrectON.CheckedChanged
        grpUseCalibData.Enabled = rdoParaCorrectON.Checked
        grpErrorSet.Enabled = rdoParaCorrectON.Checked
        valCorrectCount.Enabled = rdoParaCorrectON.Checked
    End Sub

    ' -----------------------------------------------------------------------------------
    ' データ№選択
    ' -----------------------------------------------------------------------------------
    Private Sub valDataNo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valDataNo.ValueChanged
        ' The data number becomes the suffix of every key used here; for example, value 2 binds
        ' numA to "calibParamA_2" and reads "scaleX_2". The handler ends by refreshing the
        ' calculated marker and the sampling list, because both depend on the data number.
        Dim Index As String = valDataNo.Value.ToString("0")
        '**********************************************
        '  データ№連動処理
        '**********************************************
        numA.DataIdent = "calibParamA_" + Index
        numB.DataIdent = "calibParamB_" + Index
        numC.DataIdent = "calibParamC_" + Index
        numD.DataIdent = "calibParamD_" + Index
        numE.DataIdent = "calibParamE_" + Index
        numF.DataIdent = "calibParamF_" + Index

        ' When the button shows btnEditEnable, the parameters go to the labels; otherwise the
        ' editors are showing and receive the values instead.
        If btnEdit.Text = GetText("btnEditEnable") Then
            lblDataA.Text = UnitDataN("calibParamA_" + Index).ToString("0.000000")
            lblDataB.Text = UnitDataN("calibParamB_" + Index).ToString("0.000000")
            lblDataC.Text = UnitDataN("calibParamC_" + Index).ToString("0.000000")
            lblDataD.Text = UnitDataN("calibParamD_" + Index).ToString("0.000000")
            lblDataE.Text = UnitDataN("calibParamE_" + Index).ToString("0.000000")
            lblDataF.Text = UnitDataN("calibParamF_" + Index).ToString("0.000000")
        Else
            numA.Value = UnitDataN("calibParamA_" + Index)
            numB.Value = UnitDataN("calibParamB_" + Index)
            numC.Value = UnitDataN("calibParamC_" + Index)
            numD.Value = UnitDataN("calibParamD_" + Index)
            numE.Value = UnitDataN("calibParamE_" + Index)
            numF.Value = UnitDataN("calibParamF_" + Index)
        End If

        lblDataScaleX.Text = UnitDataN("scaleX_" + Index).ToString("0.000000")
        lblDataScaleY.Text = UnitDataN("scaleY_" + Index).ToString("0.000000")
        lblDataCenterX.Text = UnitDataN("centerX_" + Index).ToString("0.000000")
        lblDataCenterY.Text = UnitDataN("centerY_" + Index).ToString("0.000000")
        lblDataAngleX.Text = UnitDataN("angleX_" + Index).ToString("0.000000")
        lblDataAngleY.Text = UnitDataN("angleY_" + Index).ToString("0.000000")
        lblDataAngleXY.Text = UnitDataN("angleXY_" + Index).ToString("0.000000")

        If UnitDataN("trapezoidalCorrect_" + Index) = ON_ Then
            lblDataTrapezoidal.Text = GetText("lblCorrectON")
        Else
            lblDataTrapezoidal.Text = GetText("lblCorrectOFF")
        End If

        If UnitDataN("distortionCorrect_" + Index) = ON_ Then
            lblDataDistortion.Text = GetText("lblCorrectON")
        Else
            lblDataDistortion.Text = GetText("lblCorrectOFF")
        End If

        lblDataErrorCenter.Text = UnitDataN("errorCenter_" + Index).ToString("0.000000")
        lblMaxDeflectionXVal.Text = UnitDataN("maxDeflectionX_" + Index).ToString("0.000000")
        lblMaxDeflectionYVal.Text = UnitDataN("maxDeflectionY_" + Index).ToString("0.000000")

        '縦列又は横列ステージの時処理追加
        Dim machineType As Integer
        ' Values that do not apply are replaced with the NoValue text. Single-line stages hide the
        ' deflection of the axis they do not move along, and XORY and XY stages hide the center
        ' error.
        machineType = UnitDataN("machineType")
        If (machineType = STAGE_XTH Or machineType = STAGE_THX Or machineType = STAGE_XORY) Then
            Dim moveAxis As Integer
            moveAxis = UnitDataN("moveAxis")
            If (moveAxis = MOVEAXIS_X) Then
                '縦列ステージの時
                lblMaxDeflectionYVal.Text = GetText("NoValue")
            Else
                '横列ステージの時
                lblMaxDeflectionXVal.Text = GetText("NoValue")
            End If
            If (machineType = STAGE_XORY) Then
                lblDataErrorCenter.Text = GetText("NoValue")
            End If
        End If

        If (machineType = STAGE_XY) Then 'カメラXY
            lblDataErrorCenter.Text = GetText("NoValue")
        End If

        ' オリジナルデータ取得
        lblDataAFirst.Text = UnitDataN("calibParamFirstA_" + Index).ToString("0.000000")
        lblDataBFirst.Text = UnitDataN("calibParamFirstB_" + Index).ToString("0.000000")
        lblDataCFirst.Text = UnitDataN("calibParamFirstC_" + Index).ToString("0.000000")
        lblDataDFirst.Text = UnitDataN("calibParamFirstD_" + Index).ToString("0.000000")
        lblDataEFirst.Text = UnitDataN("calibParamFirstE_" + Index).ToString("0.000000")
        lblDataFFirst.Text = UnitDataN("calibParamFirstF_" + Index).ToString("0.000000")

        lblDataScaleXFirst.Text = UnitDataN("firstScaleX_" + Index).ToString("0.000000")
        lblDataScaleYFirst.Text = UnitDataN("firstScaleY_" + Index).ToString("0.000000")
        lblDataCenterXFirst.Text = UnitDataN("firstCenterX_" + Index).ToString("0.000000")
        lblDataCenterYFirst.Text = UnitDataN("firstCenterY_" + Index).ToString("0.000000")
        lblDataAngleXFirst.Text = UnitDataN("firstAngleX_" + Index).ToString("0.000000")
        lblDataAngleYFirst.Text = UnitDataN("firstAngleY_" + Index).ToString("0.000000")
        lblDataAngleXYFirst.Text = UnitDataN("firstAngleXY_" + Index).ToString("0.000000")

        ' キャリブレーションデータ計算済み表示処理
        checkCalibrationData()

        ' サンプリングデータ一覧更新
        RefreshSamplingList()
    End Sub

    ' -----------------------------------------------------------------------------------
    ' キャリブレーションデータ計算済み表示
    ' -----------------------------------------------------------------------------------
    Private Sub checkCalibrationData()
        ' Shows lblAlreadyEdit when bit dataNo of checkCalibrationData is set. Example: dataNo 2
        ' gives mask 1 << 2 = 4. A flag of 5 (binary 101) And 4 is 4, so the label shows; a flag
        ' of 3 gives 0, so it stays hidden.
        Dim calcFlag As Integer = 1
        Dim ckFlag As Integer
        Dim dataNo As Integer = valDataNo.Value

        ' The label is hidden first, so it stays visible only when the bit test passes.
        lblAlreadyEdit.Visible = False

        ckFlag = UnitDataN("checkCalibrationData")

        If ((ckFlag And (calcFlag << dataNo)) > 0) Then
            lblAlreadyEdit.Visible = True
        End If
    End Sub

    ' -----------------------------------------------------------------------------------
    '  撮影ステップカウンタを初期化する
    ' -----------------------------------------------------------------------------------
    Private Sub btnStepCounterClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStepCounterClear.Click
        ' Both clear requests are written to the unit data before the list is rebuilt. The
        ' schedule label is then set directly to the next-standard-position text rather than read
        ' back through DisplaySchedule.
        UnitDataN("clearStepCounter") = 1
        UnitDataN("clearSamplingData") = 1
        ' サンプリングデータ一覧更新
        RefreshSamplingList()
        lblScheduleDisplay.Text = GetText("displaySchedule") + GetText("nextStdPosition")
    End Sub

    '********************************************************************************
    ' コンボボックス UnitNo更新
    '********************************************************************************
    Private Sub unitCmbUnitNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unitCmbUnitNo.SelectedIndexChanged
        ' Updates column 1 of the position row at listIndexTarget from the unit stored under
        ' imageUnitNo + index. A value of -1 shows the Nothing text. Otherwise the text is the
        ' unit number, a period and the unit title, prefixed with "*" when GetDisableUnit returns
        ' nonzero. Example: unit 5 titled T gives "5.T" or "*5.T".
        Dim unitNo As Integer = UnitDataN("imageUnitNo" + listIndexTarget.ToString())

        If (unitNo = -1) Then
            listPosXY.Items.Item(listIndexTarget).SubItems.Item(1).Text = GetText("Nothing")
        Else
            If DisableUnit.GetDisableUnit(unitNo) = 0 Then
                listPosXY.Items.Item(listIndexTarget).SubItems.Item(1).Text = unitNo.ToString() & "." + FZ_FormBase.FZ_FormBase.GetUnitTitle(unitNo)
            Else
                listPosXY.Items.Item(listIndexTarget).SubItems.Item(1).Text = "*" + unitNo.ToString() & "." + FZ_FormBase.FZ_FormBase.GetUnitTitle(unitNo)
            End If
        End If
    End Sub

    '********************************************************************************
    ' 表示データ合成  座標X
    '********************************************************************************
    Private Sub calPosX_CalculateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calPosX.CalculateChanged
        ' Each editor's change handler copies its stored value into its column of the target row:
        ' the X expression to column 2, Y to 3, the judge expression to 4, and the lower and upper
        ' limits to 5 and 6.
        listPosXY.Items.Item(listIndexTarget).SubItems.Item(2).Text = UnitDataS("expCameraX" + listIndexTarget.ToString())
    End Sub

    '********************************************************************************
    ' 表示データ合成  座標Y
    '********************************************************************************
    Private Sub calPosY_CalculateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calPosY.CalculateChanged
        listPosXY.Items.Item(listIndexTarget).SubItems.Item(3).Text = UnitDataS("expCameraY" + listIndexTarget.ToString())
    End Sub

    '********************************************************************************
    '　判定数式
    '********************************************************************************
    Private Sub calcJudge_CalculateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calcJudge.CalculateChanged
        listPosXY.Items.Item(listIndexTarget).SubItems.Item(4).Text = UnitDataS("expJudgeSampling" + listIndexTarget.ToString())
    End Sub

    '********************************************************************************
    '　判定条件 ●[判定条件]
    '　 [判定条件]値は、下記内容を対象とする。
    '    -DefaultValueLowValue(下限)　//注2)
    '    -DefaultValueHighValue(上限)　//注2)
    '    注２）　Compare判定のみ上下間条件の設定が可能
    '********************************************************************************
    Private Sub lmtJudgeCondition_ValueChangedLow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lmtJudgeCondition.ValueChangedLow
        ' The limits are numeric and shown with four decimals, unlike the expression columns,
        ' which copy strings from UnitDataS.
        listPosXY.Items.Item(listIndexTarget).SubItems.Item(5).Text = UnitDataN("lowerJudgeSampling" + listIndexTarget.ToString()).ToString("0.0000")
    End Sub
    Private Sub lmtJudgeCondition_ValueChangedUpp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lmtJudgeCondition.ValueChangedUpp
        listPosXY.Items.Item(listIndexTarget).SubItems.Item(6).Text = UnitDataN("upperJudgeSampling" + listIndexTarget.ToString()).ToString("0.0000")
    End Sub

    ' -----------------------------------------------------------------------------
    '　ポジション
    ' -----------------------------------------------------------------------------
    Private Sub listPosXY_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listPosXY.SelectedIndexChanged
        'アイテム数が0なら処理しない
        If (listPosXY.Items.Count = 0) Then
            ' An empty list has no row to index, so the handler returns.
            Return
        End If

        ' listIndexTarget changes only when a focused item exists and fewer than two rows are
        ' selected. Otherwise the previous target stays, and the editors are rebound to it.
        If (listPosXY.FocusedItem IsNot Nothing AndAlso listPosXY.SelectedIndices.Count < 2) Then
            listIndexTarget = listPosXY.FocusedItem.Index
        End If

        ' Every editor below is bound to keys suffixed with the target index and is enabled only
        ' when that row is checked. Example: target 3 binds the X editor to "expCameraX3" with the
        ' caption lblTitleNo text + "3 " + lblCameraX text + " :".
        lbPosNo.Text = listPosXY.Items.Item(listIndexTarget).Text

        ' ポジションUNIT
        unitCmbUnitNo.DataIdent = "imageUnitNo" + listIndexTarget.ToString()
        unitCmbUnitNo.Enabled = listPosXY.Items.Item(listIndexTarget).Checked

        ' 座標X
        calPosX.DataIdent = "expCameraX" + listIndexTarget.ToString()
        calPosX.Caption = GetText("lblTitleNo") + listIndexTarget.ToString() + " " + GetText("lblCameraX") + " :"
        calPosX.Enabled = listPosXY.Items.Item(listIndexTarget).Checked

        ' 座標Y
        calPosY.DataIdent = "expCameraY" + listIndexTarget.ToString()
        calPosY.Caption = GetText("lblTitleNo") + listIndexTarget.ToString() + " " + GetText("lblCameraY") + " :"
        calPosY.Enabled = listPosXY.Items.Item(listIndexTarget).Checked

        '　判定数式
        calcJudge.DataIdent = "expJudgeSampling" + listIndexTarget.ToString()
        calcJudge.Caption = GetText("lblTitleNo") + listIndexTarget.ToString() + " " + GetText("lblJudge") + " :"
        calcJudge.Enabled = listPosXY.Items.Item(listIndexTarget).Checked

        '　判定条件
        lmtJudgeCondition.DataIdentLow = "lowerJudgeSampling" + listIndexTarget.ToString()
        lmtJudgeCondition.DataIdentUpp = "upperJudgeSampling" + listIndexTarget.ToString()
        lmtJudgeCondition.Enabled = listPosXY.Items.Item(listIndexTarget).Checked
    End Sub

End Class
