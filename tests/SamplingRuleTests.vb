''' <summary>Enabling rules of the sampling settings.</summary>
Public Class SamplingRuleTests

    ''' <summary>
    ''' Each case opens with thetaType 0 and a different machine type. The only thing that changes
    ''' between them is whether the rotation-and-parameter option is enabled once every-data
    ''' sampling is chosen.
    ''' </summary>
    <Theory>
    <InlineData(1, True)>
    <InlineData(5, False)>
    Public Sub RotationModeNeedsEveryDataSampling(ByVal machineType As Integer, ByVal enabledWithEveryData As Boolean)
        Using form As NormalForm = Dialog.Open("machineType=" & machineType, "thetaType=0")
            ' The sampling controls are checked only after the test switches to the tab at index
            ' 2.
            form.tcNormal.SelectedIndex = 2
            form.rdoAllData.Checked = True
            ' Checking all-data writes 1 into samplingType and disables the rotation-only option.
            Assert.Equal(1.0, form.UnitDataN("samplingType"))
            Assert.False(form.rdoRotOnly.Enabled)
            ' After switching to every-data sampling, rotation-and-parameter becomes enabled for
            ' machine type 1 and stays disabled for machine type 5.
            form.rdoEveryData.Checked = True
            Assert.Equal(enabledWithEveryData, form.rdoRotAndPara.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AllDataSamplingOnOpenDisablesRotationMode()
        ' Here samplingType 1 comes from the opening data rather than a click, so the
        ' rotation-only option must already be disabled when the form loads.
        Using form As NormalForm = Dialog.Open("samplingType=1")
            form.tcNormal.SelectedIndex = 2
            Assert.True(form.rdoAllData.Checked)
            Assert.False(form.rdoRotOnly.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorLimitsAreForConvergenceOnly()
        Using form As NormalForm = Dialog.Open("rotEndCondition=1")
            form.tcNormal.SelectedIndex = 2
            Assert.True(form.lmtErrorCalNum.Enabled)
            Assert.True(form.valUpperError.Enabled)
            ' Choosing division point disables the upper error limit. Choosing convergence again
            ' writes 1 back into rotEndCondition and re-enables the limits.
            form.rdoDivisionPoint.Checked = True
            Assert.False(form.valUpperError.Enabled)
            form.rdoConvergence.Checked = True
            Assert.Equal(1.0, form.UnitDataN("rotEndCondition"))
            Assert.True(form.lmtErrorCalNum.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' The ON option is enabled only for machine type 3. The calibration-data group and the count
    ''' are enabled only when machine type 3 is paired with axisCorrectFlg 1.
    ''' </summary>
    <Theory>
    <InlineData(3, 1, True)>
    <InlineData(3, 0, False)>
    <InlineData(1, 1, False)>
    Public Sub ParameterCorrectionSettingsFollowTypeAndSwitch(ByVal machineType As Integer, ByVal correct As Integer, ByVal enabled As Boolean)
        Using form As NormalForm = Dialog.Open("machineType=" & machineType, "axisCorrectFlg=" & correct)
            Assert.Equal(machineType = 3, form.rdoParaCorrectON.Enabled)
            Assert.Equal(enabled, form.grpUseCalibData.Enabled)
            Assert.Equal(enabled, form.valCorrectCount.Enabled)
            If machineType = 3 Then
                ' Checking ON first makes the OFF click a real change, which writes 0 to
                ' axisCorrectFlg and disables the error group.
                form.rdoParaCorrectON.Checked = True
                form.rdoParaCorrectOFF.Checked = True
                Assert.Equal(0.0, form.UnitDataN("axisCorrectFlg"))
                Assert.False(form.grpErrorSet.Enabled)
            End If
        End Using
    End Sub

End Class
