Imports System.IO

''' <summary>One test a job of the dialog, driven through its controls as a user would.</summary>
Public Class JobTests

    <Fact>
    Public Sub J1_OpenShowsStoredSettingsAndChangesNothing()
        Dim path As String = Dialog.WriteScene({"unitNo=3", "machineType=1", "moveX=12.5", "samplingType=1",
                                                "calibParamA_0=1.5", "calibStepKind=3", "dataNo=2"})
        FZ_FormBase.FZ_FormBase.LoadSceneFile(path)
        Dim before As String = path & ".before"
        FZ_FormBase.FZ_FormBase.SaveSceneFile(before)
        Using form As New NormalForm()
            form.unitNo = Dialog.CalibUnit
            form.Show()
            Assert.Equal({"現在のシーン", "0.main", "1.second"}, form.cmbSceneNo.Items.Cast(Of String)())
            Assert.Equal(0, form.cmbSceneNo.SelectedIndex)
            Assert.Equal({"0.ステージデータ", "*3.ロボットデータ"}, form.cmbUnitNo.Items.Cast(Of String)())
            Assert.Equal("*3.ロボットデータ", form.cmbUnitNo.SelectedItem)
            Assert.True(form.grpDataXYZR.Visible)
            Assert.Equal(12.5, form.valMoveX.Value)
            Assert.True(form.rdoAllData.Checked)
            Assert.Equal("1.500000", form.lblDataA.Text)
            Assert.Equal("次回計測対象：データ2 標準位置", form.lblScheduleDisplay.Text)
            Dim after As String = path & ".after"
            FZ_FormBase.FZ_FormBase.SaveSceneFile(after)
            Assert.Equal(File.ReadAllText(before), File.ReadAllText(after))
        End Using
    End Sub

    <Fact>
    Public Sub J2_ChoosingSceneStoresItAndListsItsUnits()
        Using form As NormalForm = Dialog.Open()
            form.cmbSceneNo.SelectedIndex = 2
            Assert.Equal(1.0, form.UnitDataN("sceneNo"))
            Assert.Equal({"0.ロボットデータ", "1.ステージデータ"}, form.cmbUnitNo.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub J3_ChoosingUnitStoresItAndShowsItsKind()
        Using form As NormalForm = Dialog.Open("machineType=1")
            Assert.True(form.grpDataXYT.Visible)
            form.cmbUnitNo.SelectedIndex = 1
            Assert.Equal(3.0, form.UnitDataN("unitNo"))
            Assert.False(form.grpDataXYT.Visible)
            Assert.True(form.grpDataXYZR.Visible)
        End Using
    End Sub

End Class
