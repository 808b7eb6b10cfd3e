''' <summary>Rules of the linked machine: scene and unit lists, data groups and per-type settings.</summary>
Public Class ReferenceRuleTests

    ''' <summary>
    ''' Unit 0 is stage data and unit 3 is robot data. Together with machineType, and where given
    ''' thetaType, each case must show exactly one data group and one label text. For example,
    ''' machineType=1 shows the XYT group for thetaType 0 and the XYL group for thetaType 1.
    ''' </summary>
    <Theory>
    <InlineData("unitNo=0,machineType=0", "grpDataXY", "lblStageXY", "XYステージ")>
    <InlineData("unitNo=0,machineType=1,thetaType=0,rotationPolarValue=-1", "grpDataXYT", "lblRotXYT", "負極性")>
    <InlineData("unitNo=0,machineType=1,thetaType=1,centerPositionDist=12.5", "grpDataXYL", "lblDist", "12.500000")>
    <InlineData("unitNo=0,machineType=2,thetaType=0", "grpDataXYT", "lblStageXYT", "θXYステージ")>
    <InlineData("unitNo=0,machineType=3,axisKindV=3", "grpDataUVW", "lblAxisKindV1", "Y軸負極性")>
    <InlineData("unitNo=0,machineType=4,axisPosXR=1.5", "grpDataUVWR", "lblRXValue2", "1.500000")>
    <InlineData("unitNo=0,machineType=5,thetaType=0,moveAxis=1", "grpDataXT", "lblMoveAxisXT", "Y軸")>
    <InlineData("unitNo=0,machineType=6,thetaType=1,coordinate=1", "grpDataXL", "lblStageXL", "θXステージ")>
    <InlineData("unitNo=0,machineType=7,coordinate=1", "grpDataXorY", "lblXorYCoordinateValue", "右手系")>
    <InlineData("unitNo=3,machineType=0", "grpDataXYZ", "lblRobotXYZ", "3軸(XYZ)ロボット")>
    <InlineData("unitNo=3,machineType=1,robotApplicationMode=0,robotControlType=0", "grpDataXYZR", "lblRobotCtrlSetting", "決まった位置に取りに行く")>
    <InlineData("unitNo=3,machineType=1,robotApplicationMode=1,cameraMount=1", "grpDataXYZR", "lblXYZRPPCameraMountSetting", "オンハンド")>
    <InlineData("unitNo=3,machineType=2,poseRotationType=1", "grpDataXYZWPR", "lblXYZWPRPoseRotationTypeSetting", "ZYZオイラー角")>
    Public Sub EachLinkedMachineShowsItsOwnDataGroup(ByVal data As String, ByVal group As String, ByVal label As String, ByVal text As String)
        ' The attribute carries the entries comma-joined, and they are split back into separate
        ' entries here.
        Using form As NormalForm = Dialog.Open(data.Split(","c))
            ' Only visible panels directly on tabMenu1 whose names start with grpData are counted.
            ' Comparing with a one-item array proves that exactly one is shown.
            Dim shown As String() = form.tabMenu1.Controls.OfType(Of FZ_CustomControl.GroupPanel)().
                Where(Function(g) g.Visible AndAlso g.Name.StartsWith("grpData")).Select(Function(g) g.Name).ToArray()
            Assert.Equal({group}, shown)
            Assert.Equal(text, Dialog.Find(form, label).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each case must show exactly one sampling settings panel. Machine types 5 and 6 share the XT
    ''' panel, and moveAxis decides whether valMoveY is enabled. Robot machine type 0 uses the same
    ''' XY panel as stage type 0.
    ''' </summary>
    <Theory>
    <InlineData("unitNo=0,machineType=0", "grpCurrentSettingXY", "valStartTheta", False)>
    <InlineData("unitNo=0,machineType=1,thetaType=1", "grpCurrentSettingXYT", "calCurrentAxisTheta", True)>
    <InlineData("unitNo=0,machineType=3,axisCorrectFlg=1", "grpCurrentSettingUVW", "cmbAxisCorrectR", False)>
    <InlineData("unitNo=0,machineType=4,axisCorrectFlg=1", "grpCurrentSettingUVWR", "cmbAxisCorrectR", True)>
    <InlineData("unitNo=0,machineType=5,moveAxis=0", "grpCurrentSettingXT", "valMoveY", False)>
    <InlineData("unitNo=0,machineType=6,moveAxis=1", "grpCurrentSettingXT", "valMoveY", True)>
    <InlineData("unitNo=0,machineType=7,moveAxis=1", "grpCurrentSettingXorY", "valMoveX", False)>
    <InlineData("unitNo=3,machineType=0", "grpCurrentSettingXY", "valStartTheta", False)>
    <InlineData("unitNo=3,machineType=1", "grpCurrentSettingXYT", "grpRobotMoveLimitSetting", True)>
    <InlineData("unitNo=3,machineType=2", "grpCurrentSettingXYZWPR", "grpRobotMoveLimitSetting", True)>
    Public Sub EachLinkedMachineShowsItsSamplingSettings(ByVal data As String, ByVal group As String, ByVal control As String, ByVal enabled As Boolean)
        Using form As NormalForm = Dialog.Open(data.Split(","c))
            form.tcNormal.SelectedIndex = 2
            Dim shown As String() = form.tabMenu2.Controls.OfType(Of FZ_CustomControl.GroupPanel)().
                Where(Function(g) g.Visible AndAlso g.Name.StartsWith("grpCurrentSetting")).Select(Function(g) g.Name).ToArray()
            Assert.Equal({group}, shown)
            Dim target As Control = Dialog.Find(form, control)
            ' Group panels are checked through Visible and other controls through Enabled, so one
            ' Boolean column serves both kinds.
            Assert.Equal(enabled, If(TypeOf target Is FZ_CustomControl.GroupPanel, target.Visible, target.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ThetaTypeChoosesTheThetaExpression()
        ' thetaType 1 uses the U0.LT expression and thetaType 0 uses U0.TH, each with its own
        ' caption. Machine type 5 uses the separate calCurrentAxisTheta8 editor with U0.TH for
        ' thetaType 2.
        Using form As NormalForm = Dialog.Open("machineType=1", "thetaType=1")
            Assert.Equal("U0.LT", form.calCurrentAxisTheta.CalculateStr)
            Assert.Equal("θ軸", form.calCurrentAxisTheta.Caption)
        End Using
        Using form As NormalForm = Dialog.Open("machineType=1", "thetaType=0")
            Assert.Equal("U0.TH", form.calCurrentAxisTheta.CalculateStr)
            Assert.Equal("θ軸角度", form.calCurrentAxisTheta.Caption)
        End Using
        Using form As NormalForm = Dialog.Open("machineType=5", "thetaType=2")
            Assert.Equal("U0.TH", form.calCurrentAxisTheta8.CalculateStr)
        End Using
    End Sub

    <Fact>
    Public Sub SceneWithoutMachinesListsThePlaceholder()
        ' In a scene without machines, the list holds only the placeholder, unitNo is stored as -1
        ' and no data group is shown.
        Using form As NormalForm = Dialog.Open("sceneNo=2", "unitNo=0")
            Assert.Equal({"ユニットなし"}, form.cmbUnitNo.Items.Cast(Of String)())
            Assert.Equal(-1.0, form.UnitDataN("unitNo"))
            Assert.False(form.tabMenu1.Controls.OfType(Of FZ_CustomControl.GroupPanel)().Any(Function(g) g.Visible AndAlso g.Name.StartsWith("grpData")))
        End Using
    End Sub

    <Fact>
    Public Sub SceneNumberPastTheLastSceneFallsBackToTheCurrentScene()
        ' J1's list holds scenes 0 to 2, so sceneNo=5 is written back as -1 and the combo shows
        ' the current-scene entry.
        Using form As NormalForm = Dialog.Open("sceneNo=5")
            Assert.Equal(-1.0, form.UnitDataN("sceneNo"))
            Assert.Equal(0, form.cmbSceneNo.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub StoredUnitMissingFromTheListSelectsAndStoresTheFirst()
        ' Unit 1 is not in the list of 0 and 3, so index 0 is selected and its number, 0, is
        ' stored.
        Using form As NormalForm = Dialog.Open("unitNo=1")
            Assert.Equal(0, form.cmbUnitNo.SelectedIndex)
            Assert.Equal(0.0, form.UnitDataN("unitNo"))
        End Using
    End Sub

End Class
