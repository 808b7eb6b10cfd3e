Imports System.IO

''' <summary>One test a job of the dialog, driven through its controls as a user would.</summary>
Public Class JobTests

    ''' <summary>
    ''' J1 saves the scene through the host before the form exists and saves it again after the form
    ''' has been shown. It then compares the two files as text, so writing any stored value while
    ''' showing fails the test, even the same value in a different format.
    ''' </summary>
    <Fact>
    Public Sub J1_OpenShowsStoredSettingsAndChangesNothing()
        ' Unit 3 with machineType=1 is expected as the starred robot-data item with the XYZR data
        ' group visible. calibParamA_0=1.5 must appear with six decimals as "1.500000", and
        ' calibStepKind=3 with dataNo=2 must produce the data-2 standard-position schedule line.
        Dim path As String = Dialog.WriteScene({"unitNo=3", "machineType=1", "moveX=12.5", "samplingType=1",
                                                "calibParamA_0=1.5", "calibStepKind=3", "dataNo=2"})
        FZ_FormBase.FZ_FormBase.LoadSceneFile(path)
        Dim before As String = path & ".before"
        ' This save is taken before any form exists, so it is the baseline for the closing
        ' comparison.
        FZ_FormBase.FZ_FormBase.SaveSceneFile(before)
        Using form As New NormalForm()
            ' The unit is assigned before Show, and the values asserted after Show are the ones
            ' written into the scene for Dialog.CalibUnit.
            form.unitNo = Dialog.CalibUnit
            form.Show()
            ' Index 0 is the current-scene entry and each scene follows as "number.name". With no
            ' sceneNo entry written, the combo stays on index 0.
            Assert.Equal({"現在のシーン", "0.main", "1.second", "2.third"}, form.cmbSceneNo.Items.Cast(Of String)())
            Assert.Equal(0, form.cmbSceneNo.SelectedIndex)
            ' The star marks the item whose number equals the stored unitNo=3.
            Assert.Equal({"0.ステージデータ", "*3.ロボットデータ"}, form.cmbUnitNo.Items.Cast(Of String)())
            Assert.Equal("*3.ロボットデータ", form.cmbUnitNo.SelectedItem)
            Assert.True(form.grpDataXYZR.Visible)
            Assert.Equal(12.5, form.valMoveX.Value)
            Assert.True(form.rdoAllData.Checked)
            Assert.Equal("1.500000", form.lblDataA.Text)
            Assert.Equal("次回計測対象：データ2 標準位置", form.lblScheduleDisplay.Text)
            Dim after As String = path & ".after"
            FZ_FormBase.FZ_FormBase.SaveSceneFile(after)
            ' The check compares whole texts, so any field written during Show makes the two saves
            ' differ.
            Assert.Equal(File.ReadAllText(before), File.ReadAllText(after))
        End Using
    End Sub

    <Fact>
    Public Sub J2_ChoosingSceneStoresItAndListsItsUnits()
        ' J2 selects index 2, which is scene "1.second", and the form stores sceneNo 1, which is 2
        ' minus the leading current-scene entry.
        Using form As NormalForm = Dialog.Open()
            form.cmbSceneNo.SelectedIndex = 2
            Assert.Equal(1.0, form.UnitDataN("sceneNo"))
            ' The unit list is rebuilt from the chosen scene, replacing the current scene's stage
            ' and robot items.
            Assert.Equal({"0.ロボットデータ", "1.ステージデータ"}, form.cmbUnitNo.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub J3_ChoosingUnitStoresItAndShowsItsKind()
        ' J3 starts with the XYT group visible for unit 0 with machineType=1. It then picks index
        ' 1, whose item carries unit number 3, so the stored value comes from the item's number,
        ' not its index. The visible group switches to XYZR while machineType stays 1.
        Using form As NormalForm = Dialog.Open("machineType=1")
            Assert.True(form.grpDataXYT.Visible)
            form.cmbUnitNo.SelectedIndex = 1
            Assert.Equal(3.0, form.UnitDataN("unitNo"))
            Assert.False(form.grpDataXYT.Visible)
            Assert.True(form.grpDataXYZR.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub J4_PositionRowsShowAndStoreTheirSettings()
        ' Row 1 is checked with image unit 2, and row 2 names image unit 9, which is not in the
        ' list. The errorCenter entries give one value per data number, so the evaluation label
        ' can be traced as rows are checked.
        Using form As NormalForm = Dialog.Open("imageUnitNo1=2", "exeFlag1=1", "imageUnitNo2=9",
                                               "errorCenter_0=0.1", "errorCenter_1=0.2", "errorCenter_2=0.7")
            ' Tab index 1 holds the position list.
            form.tcNormal.SelectedIndex = 1
            Dim rows As ListView.ListViewItemCollection = form.listPosXY.Items
            ' The cells are number, image unit, X, Y and J expressions, then lower and upper judge
            ' values with four decimals. The default expressions carry the row number, as "X0".
            Assert.Equal({"0.", "1.camera0", "X0", "Y0", "J0", "0.0000", "1.0000"}, rows(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))
            Assert.Equal("*2.camera1", rows(1).SubItems(1).Text)
            Assert.Equal("なし", rows(2).SubItems(1).Text)
            ' An image unit number that is not listed is shown as "なし" and already written back as
            ' -1 by opening, before any user action.
            Assert.Equal(-1.0, form.UnitDataN("imageUnitNo2"))
            ' With only row 1 checked, the label reads errorCenter_1, which is 0.2.
            Assert.Equal("0.200000", form.lblErrorEvaluation.Text)

            rows(2).Checked = True
            Assert.Equal(1.0, form.UnitDataN("exeFlag2"))
            ' After row 2 is also checked, the label reads errorCenter_2, which is 0.7.
            Assert.Equal("0.700000", form.lblErrorEvaluation.Text)

            ' Both Focused and Selected are set before the editors are read. The X editor then
            ' shows row 2's default "X2" and is enabled because row 2 is now checked.
            rows(2).Focused = True
            rows(2).Selected = True
            Assert.Equal("X2", form.calPosX.CalculateStr)
            Assert.True(form.calPosX.Enabled)
            ' The typed expression is stored under the row-numbered key expCameraX2, and the same
            ' text replaces the row's X cell.
            Dialog.Type(form.calPosX, "U1.X", "Expression")
            Assert.Equal("U1.X", form.UnitDataS("expCameraX2"))
            Assert.Equal("U1.X", rows(2).SubItems(2).Text)
            ' Choosing "1.camera0" stores its leading number, 1, over the -1 written at opening,
            ' and the row's unit cell shows the item text.
            form.unitCmbUnitNo.SelectedItem = "1.camera0"
            Assert.Equal(1.0, form.UnitDataN("imageUnitNo2"))
            Assert.Equal("1.camera0", rows(2).SubItems(1).Text)
            ' The low judge value goes to lowerJudgeSampling2 and to cell 5 with four decimals,
            ' 0.5 becoming "0.5000".
            Dialog.Type(form.lmtJudgeCondition, "0.5", "Low")
            Assert.Equal(0.5, form.UnitDataN("lowerJudgeSampling2"))
            Assert.Equal("0.5000", rows(2).SubItems(5).Text)
        End Using
    End Sub

    <Fact>
    Public Sub J5_RightClickOnRowJumpsToItsParameter()
        ' J5 selects row 3 and right-clicks the list. The menu must then offer only that row's
        ' exeFlag3, and choosing it must print a JumpToParameterList line, which is captured from
        ' the console.
        Using form As NormalForm = Dialog.Open()
            form.tcNormal.SelectedIndex = 1
            form.listPosXY.Items(3).Selected = True
            Dim printed As New StringWriter()
            ' The original writer is kept so the Finally can restore it even when an assertion or
            ' the menu callback throws, and later tests then write to the real console again.
            Dim console As TextWriter = System.Console.Out
            System.Console.SetOut(printed)
            Try
                Dim menuItems As String() = Nothing
                ' The callback is handed over before RightClick because the menu is read and
                ' clicked inside it. menuItems is therefore checked only after RightClick returns.
                Dialog.WhenModal(form, Sub()
                                           menuItems = form.ContextParamName.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text).ToArray()
                                           Dialog.ClickMenuItem(form.ContextParamName, form.paramName)
                                       End Sub)
                Dialog.RightClick(form.listPosXY)
                Assert.Equal({"exeFlag3"}, menuItems)
            Finally
                System.Console.SetOut(console)
            End Try
            ' The captured text is read after the real console is restored. The StringWriter still
            ' holds everything printed during the right-click.
            Assert.Contains("JumpToParameterList exeFlag3", printed.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub J6_SamplingSettingsShowAndStoreTheUsersChange()
        ' rotEndCondition=1 is expected to check the convergence radio, and errorCalMax=20 to
        ' become the upper limit of lmtErrorCalNum. axisCorrectU=2 is expected as index 2, so
        ' combo index and stored value are equal.
        Using form As NormalForm = Dialog.Open("moveX=12.5", "rotEndCondition=1", "errorCalMax=20",
                                               "trapezoidalCorrectFlag=1", "axisCorrectU=2", "currentPosX=U0.X")
            form.tcNormal.SelectedIndex = 2
            Assert.Equal(12.5, form.valMoveX.Value)
            Assert.True(form.rdoConvergence.Checked)
            Assert.Equal(20.0, form.lmtErrorCalNum.UppValue)
            Assert.True(form.chkTrapezoidal.Checked)
            Assert.Equal(2, form.cmbAxisCorrectU.SelectedIndex)
            Assert.Equal("U0.X", form.calCurrentAxisX1.CalculateStr)

            ' Each setting is changed through its control, and the stored values are asserted only
            ' after all changes are made.
            Dialog.Type(form.valMoveX, "7.5")
            ' 15 is typed while the convergence radio is still checked. The value stays stored
            ' after the division-point radio disables the field.
            Dialog.Type(form.lmtErrorCalNum, "15", "Upp")
            form.rdoDivisionPoint.Checked = True
            form.chkTrapezoidal.Checked = False
            form.cmbAxisCorrectU.SelectedIndex = 5
            Dialog.Type(form.calCurrentAxisX1, "U0.X+1", "Expression")
            Assert.Equal(7.5, form.UnitDataN("moveX"))
            Assert.Equal(15.0, form.UnitDataN("errorCalMax"))
            Assert.Equal(0.0, form.UnitDataN("rotEndCondition"))
            Assert.False(form.lmtErrorCalNum.Enabled)
            Assert.Equal(0.0, form.UnitDataN("trapezoidalCorrectFlag"))
            Assert.Equal(5.0, form.UnitDataN("axisCorrectU"))
            Assert.Equal("U0.X+1", form.UnitDataS("currentPosX"))
        End Using
    End Sub

    <Fact>
    Public Sub J7_ViewRangeSettingTypeAndDetailDialog()
        ' lowerRange=10 must show as the low value of the range control.
        Using form As NormalForm = Dialog.Open("lowerRange=10", "upperRange=90")
            form.tcNormal.SelectedIndex = 2
            Assert.Equal(10.0, form.valViewRange.LowValue)
            ' The figure radio stores rangeSettingType 1, hides the numeric range and renames the
            ' detail button. The numeric radio reverses all three.
            form.rdoFigSet.Checked = True
            Assert.Equal(1.0, form.UnitDataN("rangeSettingType"))
            Assert.False(form.valViewRange.Visible)
            Assert.Equal("図形設定", form.btnDetailSetting.Text)
            form.rdoNumSet.Checked = True
            Assert.Equal(0.0, form.UnitDataN("rangeSettingType"))
            Assert.True(form.valViewRange.Visible)
            Assert.Equal("詳細設定", form.btnDetailSetting.Text)

            ' -1 tells "callback never ran" apart from a real unit number such as 0.
            Dim detailUnit As Integer = -1
            Dialog.WhenModal(form, Sub()
                                       ' Single fails when no detail form, or more than one, is
                                       ' owned by the form.
                                       Dim detail As ViewRangeDetailSetting = form.OwnedForms.OfType(Of ViewRangeDetailSetting)().Single()
                                       detailUnit = detail.unitNo
                                       Dialog.Type(detail.limViewRange, "30", "Low")
                                       detail.btnOK.PerformClick()
                                   End Sub)
            ' The assertions below depend on the callback having run and clicked OK during this
            ' click.
            form.btnDetailSetting.PerformClick()
            ' The detail form works on its owner's unit, not on a unit of its own.
            Assert.Equal(Dialog.CalibUnit, detailUnit)
            ' OK copies the typed 30 into lowerRange, and the main form's range control shows it
            ' as well.
            Assert.Equal(30.0, form.UnitDataN("lowerRange"))
            Assert.Equal(30.0, form.valViewRange.LowValue)
        End Using
    End Sub

    <Fact>
    Public Sub J8_ViewRangeDetailShowsDataNumberAndCancelRestores()
        ' Row 1 is checked with image unit 2 and a five-term X expression. checkRangeFlag=-1 is
        ' expected to show both warning labels. The figure entry gives unit 1 the figure
        ' 10,20,30,40, which Cancel must bring back.
        Using form As NormalForm = Dialog.Open("exeFlag1=1", "imageUnitNo1=2", "expCameraX1=U1.X+U1.Y+U1.X+U1.Y+U1.X",
                                               "checkRangeFlag=-1", "unitNoDetection1=1", "rangeSettingType=1", "figure 1 1 10,20,30,40")
            ' The detail form is shown without blocking, with Owner set, so its controls can be
            ' driven here and its effects read from the form's unit data.
            Using detail As New ViewRangeDetailSetting With {.Owner = form}
                detail.Show()
                ' The data number is stored as soon as it is typed, before OK or Cancel.
                Dialog.Type(detail.valDipDataNo, "1")
                Assert.Equal(1.0, form.UnitDataN("dispDataNo"))
                ' The five-term expression is shown cut after its fourth term and ended with
                ' "...".
                Assert.Equal("U1.X+U1.Y+U1.X+U1.Y+...", detail.lblPosXVal.Text)
                Assert.Equal("*2.camera1", detail.lblUnitVal.Text)
                Assert.Equal("1.camera0", detail.ucbUnitNoDetection.SelectedItem)
                Assert.Equal("サンプリングに失敗する可能性があります。", detail.lblMessage1.Text)
                Assert.True(detail.lblMessage2.Visible)

                detail.ucbUnitNoDetection.SelectedItem = "3.robot"
                Dialog.Type(detail.limViewRange, "20", "Low")
                ' While the area figure is being set, the numeric range group is disabled and the
                ' image shows sub number 110000.
                detail.figsetArea.Checked = True
                Assert.False(detail.grpViewRange.Enabled)
                Assert.Equal(110000, detail.imgMain.subNo)
                ' The figure is changed behind the open detail form. Cancel must still restore
                ' {10,20,30,40}.
                form.SetUnitFigure(1, {5, 6})
                detail.figsetArea.Checked = False
                Assert.True(detail.grpViewRange.Enabled)
                ' After the figure is set, the image sub number becomes 110002, and checking the
                ' input-image box switches it to 110001.
                Assert.Equal(110002, detail.imgMain.subNo)
                detail.chkInputImage.CheckState = CheckState.Checked
                Assert.Equal(110001, detail.imgMain.subNo)
                Assert.Equal(3.0, form.UnitDataN("unitNoDetection1"))
                Assert.Equal(20.0, form.UnitDataN("lowerRange"))
                Assert.Equal(1.0, form.UnitDataN("dispImageRangeSetting"))

                ' Cancel must undo every value changed while the detail was open: data number 0,
                ' detection unit 1, low range 10, the image flag 0 and the original figure.
                detail.btnCancel.PerformClick()
                Assert.Equal(0.0, form.UnitDataN("dispDataNo"))
                Assert.Equal(1.0, form.UnitDataN("unitNoDetection1"))
                Assert.Equal(10.0, form.UnitDataN("lowerRange"))
                Assert.Equal(0.0, form.UnitDataN("dispImageRangeSetting"))
                Dim kind As Integer
                Dim figure As Integer() = Nothing
                form.GetUnitFigure(1, kind, figure)
                Assert.Equal({10, 20, 30, 40}, figure)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub J9_CalibrationResultsOfTheChosenDataNumber()
        ' For data number 1, rows and columns 2×2 give seven sampling rows. checkCalibrationData=2
        ' is expected to show the already-edited label for data 1 but not data 0. errorCenter_1 is
        ' shown as "---" because machine type 0 has no centre value, as ResultRuleTests shows.
        Using form As NormalForm = Dialog.Open("machineType=0", "paraRowNum=2", "paraColNum=2", "checkCalibrationData=2",
                                               "calibParamA_1=2", "scaleX_1=1.5", "errorCenter_1=0.3", "maxDeflectionX_1=0.2",
                                               "calibParamFirstA_1=3", "stdFirstDistanceX_1=10", "paraFirstDistanceX00_1=2.5",
                                               "paraFirstCameraX00_1=100")
            form.tcNormal.SelectedIndex = 3
            Assert.False(form.lblAlreadyEdit.Visible)
            Dialog.Type(form.valDataNo, "1")
            Assert.Equal("2.000000", form.lblDataA.Text)
            Assert.Equal("1.500000", form.lblDataScaleX.Text)
            Assert.Equal("---", form.lblDataErrorCenter.Text)
            Assert.Equal("0.200000", form.lblMaxDeflectionXVal.Text)
            Assert.Equal("3.000000", form.lblDataAFirst.Text)
            Assert.True(form.lblAlreadyEdit.Visible)
            Dim rows As ListView.ListViewItemCollection = form.lstSamplingData.Items
            ' 1 standard + 2 first parallel + 2×2 parallel positions = 7 rows, and machine type 0
            ' adds no rotation rows.
            Assert.Equal({"標準位置", "初回平行移動位置1", "初回平行移動位置2", "平行移動位置1", "平行移動位置2", "平行移動位置3", "平行移動位置4"},
                         rows.Cast(Of ListViewItem)().Select(Function(r) r.SubItems(1).Text))
            ' The X of the first parallel position is stdFirstDistanceX_1 + paraFirstDistanceX00_1
            ' = 10 + 2.5 = 12.5, shown as "12.5000". The camera X of 100 follows with four
            ' decimals.
            Assert.Equal({"1.", "初回平行移動位置1", "", "12.5000", "0.0000", "0.0000", "", "100.0000", "0.0000"},
                         rows(1).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))
            ' Data number 2: the unit holds no entries for it.
            Dialog.Type(form.valDataNo, "2")
            ' A data number with no entries shows zeros in both the label and its editor.
            Assert.Equal("0.000000", form.lblDataA.Text)
            Assert.Equal("0.000000", form.numA.Text)
        End Using
    End Sub

    <Fact>
    Public Sub J10_ManualEditAsksThenEditsParameters()
        ' J10 answers No to the first prompt, which must leave the labels shown. It answers Yes to
        ' the second, which must swap them for editors.
        Using form As NormalForm = Dialog.Open("calibParamA_0=1", "calibParamB_0=0.5")
            form.tcNormal.SelectedIndex = 3
            ' Data number 1: the unit holds no entries for it.
            Dialog.Type(form.valDataNo, "1")
            ' The answer is prepared before the click that raises the prompt.
            Dialog.WhenModal(form, Sub() Dialog.AnswerMessage("No"))
            form.btnEdit.PerformClick()
            Assert.Equal("直接編集有効", form.btnEdit.Text)
            Assert.True(form.lblDataA.Visible)
            Assert.False(form.numA.Visible)

            Dialog.WhenModal(form, Sub() Dialog.AnswerMessage("Yes"))
            form.btnEdit.PerformClick()
            Assert.Equal("直接編集無効", form.btnEdit.Text)
            Assert.False(form.lblDataA.Visible)
            Assert.True(form.numA.Visible)
            ' Data 1 has no calibParamB_1, so the editor starts at zero.
            Assert.Equal("0.000000", form.numB.Text)
            ' scaleX_1 is set directly in the unit data. The label shows 3 after typing into numA,
            ' so an edit rereads the other result labels.
            form.UnitDataN("scaleX_1") = 3
            Dialog.Type(form.numA, "2.5")
            ' Only the chosen data number's key changes, and calibParamA_0 keeps its 1.
            Assert.Equal(2.5, form.UnitDataN("calibParamA_1"))
            Assert.Equal(1.0, form.UnitDataN("calibParamA_0"))
            Assert.Equal("3.000000", form.lblDataScaleX.Text)

            ' No answer is prepared here. The assertions expect this click to leave edit mode
            ' without a prompt and to show the edited 2.5 in the label.
            form.btnEdit.PerformClick()
            Assert.True(form.lblDataA.Visible)
            Assert.Equal("2.500000", form.lblDataA.Text)
            Assert.Equal("0.000000", form.lblDataB.Text)
        End Using
    End Sub

    <Fact>
    Public Sub J11_ClearingTheStepCounter()
        ' paraRowNum is raised to 3 after opening, so the expected count of 15 relies on the clear
        ' rebuilding the list from the current unit data. The schedule line returns to the
        ' standard position.
        Using form As NormalForm = Dialog.Open("calibStepKind=5", "calibStepNo=2", "paraRowNum=2", "paraColNum=2")
            form.tcNormal.SelectedIndex = 3
            form.UnitDataN("paraRowNum") = 3
            form.btnStepCounterClear.PerformClick()
            Assert.Equal(1.0, form.UnitDataN("clearStepCounter"))
            Assert.Equal(1.0, form.UnitDataN("clearSamplingData"))
            Assert.Equal(15, form.lstSamplingData.Items.Count)
            Assert.Equal("次回計測対象：標準位置", form.lblScheduleDisplay.Text)
        End Using
    End Sub

    <Fact>
    Public Sub J12_HostRefreshRereadsTheUnitData()
        ' inputAssignment names exeFlag2, and row 2 is expected cyan while row 1 is not.
        Using form As NormalForm = Dialog.Open("unitNo=3", "inputAssignment=exeFlag2:U9.X")
            form.tcNormal.SelectedIndex = 3
            Dialog.Type(form.valDataNo, "1")
            ' These values change after opening, so the refreshed label's 4.000000 proves that
            ' UpdateTargetData rereads the unit data.
            form.UnitDataN("calibParamA_1") = 4
            form.UnitDataN("paraColNum") = 1
            ' UpdateTargetData returns 0 and keeps the current scene and the stored unit 3.
            Assert.Equal(0, form.UpdateTargetData())
            Assert.Equal(0, form.cmbSceneNo.SelectedIndex)
            Assert.Equal("*3.ロボットデータ", form.cmbUnitNo.SelectedItem)
            Assert.Equal(3.0, form.UnitDataN("unitNo"))
            Assert.Equal("4.000000", form.lblDataA.Text)
            Assert.Equal(Color.Cyan, form.listPosXY.Items(2).BackColor)
            Assert.NotEqual(Color.Cyan, form.listPosXY.Items(1).BackColor)

            ' After editableData is set to 0 and the form is refreshed, every row is expected
            ' gold.
            form.UnitDataN("editableData") = 0
            form.UpdateTargetData()
            Assert.True(form.listPosXY.Items.Cast(Of ListViewItem)().All(Function(row) row.BackColor = Color.Gold))
        End Using
    End Sub

    <Fact>
    Public Sub J13_OkKeepsAndCancelDiscardsTheChanges()
        ' J13 runs the program entry twice on the same scene file. Cancel comes first, so the file
        ' must still equal its original text; after OK it must contain moveX=7.5. With the order
        ' reversed, the Cancel pass would compare against an already-changed file.
        Dim path As String = Dialog.WriteScene({})
        Dim original As String = File.ReadAllText(path)
        ' A created control is used because the NormalForm exists only inside Main, and the
        ' callback finds it among the open forms.
        Using queue As New Control()
            queue.CreateControl()
            For Each button As String In {"btnCancel", "btnOK"}
                Dim result As DialogResult
                Dialog.WhenModal(queue, Sub()
                                            Dim form As NormalForm = Application.OpenForms.OfType(Of NormalForm)().Single()
                                            ' The result is captured at FormClosed because the
                                            ' form is gone once Main returns.
                                            AddHandler form.FormClosed, Sub() result = form.DialogResult
                                            form.tcNormal.SelectedIndex = 2
                                            ' OK and Cancel sit on tabMenu2, so the button lookup
                                            ' by name goes through that tab's controls.
                                            Assert.Same(form.tabMenu2, form.btnOK.Parent)
                                            Dialog.Type(form.valMoveX, "7.5")
                                            DirectCast(form.tabMenu2.Controls(button), Button).PerformClick()
                                        End Sub)
                Example.Program.Main({path, Dialog.CalibUnit.ToString()})
                Assert.Equal(If(button = "btnOK", DialogResult.OK, DialogResult.Cancel), result)
                ' The file equals the original exactly when Cancel was clicked.
                Assert.Equal(button = "btnCancel", File.ReadAllText(path) = original)
            Next
        End Using
        Assert.Contains("moveX=7.5", File.ReadAllText(path))
    End Sub

End Class
