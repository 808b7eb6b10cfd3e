''' <summary>Rules of the calibration results, the sampling data list and the schedule line.</summary>
Public Class ResultRuleTests

    ''' <summary>
    ''' Each case states whether the centre, X and Y values exist for the machine type and moveAxis.
    ''' A value that does not exist must read "---" for both data numbers.
    ''' </summary>
    <Theory>
    <InlineData("machineType=1", True, True, True)>
    <InlineData("machineType=0", False, True, True)>
    <InlineData("machineType=5,moveAxis=0", True, True, False)>
    <InlineData("machineType=6,moveAxis=1", True, False, True)>
    <InlineData("machineType=7,moveAxis=0", False, True, False)>
    Public Sub ValuesTheMachineTypeHasNotShowNoValue(ByVal data As String, ByVal centre As Boolean, ByVal x As Boolean, ByVal y As Boolean)
        Dim entries As String() = data.Split(","c).Concat({"errorCenter_0=0.1", "maxDeflectionX_0=0.2", "maxDeflectionY_0=0.3",
                                                           "errorCenter_1=0.4", "maxDeflectionX_1=0.5", "maxDeflectionY_1=0.6"}).ToArray()
        Using form As NormalForm = Dialog.Open(entries)
            form.tcNormal.SelectedIndex = 3
            For Each dataNo As Integer In {0, 1}
                Dialog.Type(form.valDataNo, dataNo.ToString())
                ' Expected values step by 0.3 per data number. For example, X deflection for data
                ' 1 is 0.2 + 0.3 = 0.5, matching maxDeflectionX_1.
                Assert.Equal(If(centre, (0.1 + 0.3 * dataNo).ToString("0.000000"), "---"), form.lblDataErrorCenter.Text)
                Assert.Equal(If(x, (0.2 + 0.3 * dataNo).ToString("0.000000"), "---"), form.lblMaxDeflectionXVal.Text)
                Assert.Equal(If(y, (0.3 + 0.3 * dataNo).ToString("0.000000"), "---"), form.lblMaxDeflectionYVal.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CorrectionFlagsShowOnOrOffPerDataNumber()
        ' The flags are read per data number, and a missing entry reads as "無し".
        Using form As NormalForm = Dialog.Open("trapezoidalCorrect_0=1", "distortionCorrect_1=1")
            form.tcNormal.SelectedIndex = 3
            Assert.Equal("有り", form.lblDataTrapezoidal.Text)
            Assert.Equal("無し", form.lblDataDistortion.Text)
            Dialog.Type(form.valDataNo, "1")
            Assert.Equal("無し", form.lblDataTrapezoidal.Text)
            Assert.Equal("有り", form.lblDataDistortion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InEditModeTheDataNumberFillsTheEditors()
        Using form As NormalForm = Dialog.Open("calibParamA_0=1", "calibParamB_1=2.5")
            form.tcNormal.SelectedIndex = 3
            Dialog.WhenModal(form, Sub() Dialog.AnswerMessage("Yes"))
            form.btnEdit.PerformClick()
            Dialog.Type(form.valDataNo, "1")
            Assert.Equal(2.5, form.numB.Value)
            ' In edit mode the data number reloads the editors, while the hidden lblDataA still
            ' holds data 0's calibParamA_0.
            Assert.Equal("1.000000", form.lblDataA.Text)
            Dialog.Type(form.numB, "3")
            Assert.Equal(3.0, form.UnitDataN("calibParamB_1"))
        End Using
    End Sub

    ''' <summary>
    ''' The rows run through first standard, first parallel and first rotation positions, then the
    ''' per-data positions. samplingType=1 drops the second standard row. rotEndCondition=1 takes
    ''' the rotation count from errorCalMax, 3, rather than rotDivideNum. Machine type 5 lists one
    ''' first parallel row.
    ''' </summary>
    <Theory>
    <InlineData("paraRowNum=1,paraColNum=1,rotDivideNum=2", "標準位置|初回平行移動位置1|初回平行移動位置2|初回回転移動位置1|標準位置|平行移動位置1|回転移動位置1|回転移動位置2", "3.5000")>
    <InlineData("paraRowNum=1,paraColNum=1,rotDivideNum=2,samplingType=1", "標準位置|初回平行移動位置1|初回平行移動位置2|初回回転移動位置1|平行移動位置1|回転移動位置1|回転移動位置2", "3.5000")>
    <InlineData("paraRowNum=1,paraColNum=1,rotEndCondition=1,errorCalMax=3,samplingType=1", "標準位置|初回平行移動位置1|初回平行移動位置2|初回回転移動位置1|平行移動位置1|回転移動位置1|回転移動位置2|回転移動位置3", "3.5000")>
    <InlineData("paraRowNum=1,paraColNum=1,rotDivideNum=1,samplingDataDispMode=1", "標準位置|初回平行移動位置1|初回平行移動位置2|初回回転移動位置1|標準位置|平行移動位置1|回転移動位置1", "2.5000")>
    <InlineData("machineType=5,moveAxis=1,paraRowNum=2,paraColNum=3,rotDivideNum=1", "標準位置|初回平行移動位置1|初回回転移動位置1|標準位置|平行移動位置1|平行移動位置2|回転移動位置1", "5.0000")>
    Public Sub SamplingListRowsFollowTypeSamplingAndRotation(ByVal data As String, ByVal positions As String, ByVal firstParallelX As String)
        ' Row 1's X is stdFirstDistanceX_0 plus a parallel offset, giving 1 + 2.5 = 3.5. Machine
        ' type 5 gives 1 + 4 = 5.0 from paraFirstDistanceX01_0. With samplingDataDispMode=1 the
        ' cell shows 2.5 alone.
        Dim entries As String() = data.Split(","c).Concat({"stdFirstDistanceX_0=1", "paraFirstDistanceX00_0=2.5", "paraFirstDistanceX01_0=4"}).ToArray()
        Using form As NormalForm = Dialog.Open(entries)
            form.tcNormal.SelectedIndex = 3
            Dim rows As ListView.ListViewItemCollection = form.lstSamplingData.Items
            Assert.Equal(positions, String.Join("|", rows.Cast(Of ListViewItem)().Select(Function(r) r.SubItems(1).Text)))
            Assert.Equal(firstParallelX, rows(1).SubItems(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShowingTheResultsTabRebuildsTheSamplingList()
        ' paraColNum is changed before the results tab is shown. The expected 5 = 1 standard + 2
        ' first parallel + 1×2 parallel is only reached if showing the tab rebuilds the list.
        Using form As NormalForm = Dialog.Open("machineType=0", "paraRowNum=1", "paraColNum=1")
            form.UnitDataN("paraColNum") = 2
            form.tcNormal.SelectedIndex = 3
            Assert.Equal(5, form.lstSamplingData.Items.Count)
        End Using
    End Sub

    ''' <summary>
    ''' With calibStepNo=2, each step kind names its position number 2, and kind 10 names the
    ''' calibration computation without a number. Kinds 3 to 5 add the dataNo=5 prefix under
    ''' samplingType 0, and kinds 4 and 5 drop it under samplingType 1.
    ''' </summary>
    <Theory>
    <InlineData(0, 0, "標準位置")>
    <InlineData(1, 0, "初回平行移動位置2")>
    <InlineData(2, 0, "初回回転移動位置2")>
    <InlineData(3, 0, "データ5 標準位置")>
    <InlineData(4, 1, "平行移動位置2")>
    <InlineData(5, 1, "回転移動位置2")>
    <InlineData(4, 0, "データ5 平行移動位置2")>
    <InlineData(5, 0, "データ5 回転移動位置2")>
    <InlineData(6, 0, "U軸補正位置2")>
    <InlineData(7, 0, "V軸補正位置2")>
    <InlineData(8, 0, "W軸補正位置2")>
    <InlineData(9, 0, "R軸補正位置2")>
    <InlineData(10, 0, "キャリブレーション演算")>
    Public Sub ScheduleLineNamesTheNextStep(ByVal stepKind As Integer, ByVal samplingType As Integer, ByVal nextStep As String)
        Using form As NormalForm = Dialog.Open("calibStepKind=" & stepKind, "calibStepNo=2", "dataNo=5", "samplingType=" & samplingType)
            Assert.Equal("次回計測対象：" & nextStep, form.lblScheduleDisplay.Text)
        End Using
    End Sub

End Class
