''' <summary>Rules of the calibration target positions: rights, enabling and the parameter menu.</summary>
Public Class PositionRuleTests

    ''' <summary>
    ''' A row may be checked when editableData names calibTargetSetting or adds allEditable to
    ''' another name. With only valMoveX the check is refused and exeFlag1 stays 0.
    ''' </summary>
    <Theory>
    <InlineData("calibTargetSetting", True)>
    <InlineData("valMoveX;allEditable", True)>
    <InlineData("valMoveX", False)>
    Public Sub CheckingARowNeedsTheTargetSettingsEditable(ByVal editable As String, ByVal allowed As Boolean)
        Using form As NormalForm = Dialog.Open("editableData=" & editable)
            form.tcNormal.SelectedIndex = 1
            ' A refused check sets the event's NewValue back; Mono's ListView does not apply it to
            ' the row, so the refusal is read from the event, after the form's handler.
            Dim newValue As CheckState
            AddHandler form.listPosXY.ItemCheck, Sub(sender, e) newValue = e.NewValue
            form.listPosXY.Items(1).Checked = True
            Assert.Equal(If(allowed, CheckState.Checked, CheckState.Unchecked), newValue)
            Assert.Equal(If(allowed, 1.0, 0.0), form.UnitDataN("exeFlag1"))
        End Using
    End Sub

    <Fact>
    Public Sub RowSettingsAreEnabledOnlyWhileTheRowIsChecked()
        ' Row 3 starts unchecked, so its editors are disabled after selection. Checking the row
        ' enables them, and unchecking disables them again.
        Using form As NormalForm = Dialog.Open()
            form.tcNormal.SelectedIndex = 1
            Dim row As ListViewItem = form.listPosXY.Items(3)
            row.Focused = True
            row.Selected = True
            Assert.False(form.unitCmbUnitNo.Enabled)
            Assert.False(form.lmtJudgeCondition.Enabled)
            row.Checked = True
            Assert.True(form.unitCmbUnitNo.Enabled)
            Assert.True(form.calcJudge.Enabled)
            row.Checked = False
            Assert.False(form.calPosY.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UnitComboChoiceOfNothingStoresMinusOne()
        ' Index 0 is the "なし" item, and choosing it stores -1 for row 0 and shows "なし" in the row.
        Using form As NormalForm = Dialog.Open()
            form.tcNormal.SelectedIndex = 1
            form.unitCmbUnitNo.SelectedIndex = 0
            Assert.Equal(-1.0, form.UnitDataN("imageUnitNo0"))
            Assert.Equal("なし", form.listPosXY.Items(0).SubItems(1).Text)
        End Using
    End Sub

    <Theory>
    <InlineData("editableData=", 3)>
    <InlineData("editableData=calibTargetSetting", -1)>
    Public Sub NoParameterMenuWithoutRightsOrSelection(ByVal editable As String, ByVal selectedRow As Integer)
        ' Without editing rights and with row 3 selected, or with rights but no row selected, the
        ' menu keeps only its single paramName item. No row parameter is added, unlike in J5.
        Using form As NormalForm = Dialog.Open(editable)
            form.tcNormal.SelectedIndex = 1
            If selectedRow >= 0 Then form.listPosXY.Items(selectedRow).Selected = True
            Dialog.RightClick(form.listPosXY)
            Assert.Equal({"paramName"}, form.ContextParamName.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
        End Using
    End Sub

End Class
