''' <summary>Rules of the view-range detail dialog, opened by NormalForm with only Owner set.</summary>
Public Class ViewRangeRuleTests

    ''' <summary>
    ''' Only Owner is set, so the dialog has to take its data from the owning NormalForm. Show keeps
    ''' the test running while the dialog is open.
    ''' </summary>
    Private Shared Function OpenDetail(ByVal form As NormalForm) As ViewRangeDetailSetting
        Dim detail As New ViewRangeDetailSetting With {.Owner = form}
        detail.Show()
        Return detail
    End Function

    ''' <summary>
    ''' Each data string selects one status. The second line appears only for checkRangeFlag -1, and
    ''' flag 0 shows no first line. The unit-detection box is disabled only for exeFlag0=0.
    ''' </summary>
    <Theory>
    <InlineData("exeFlag0=0", "このデータはキャリブレーション実施対象ではありません。", False)>
    <InlineData("imageUnitNo0=-1", "入力画像ユニットが設定されていません。", False)>
    <InlineData("checkRangeFlag=-1", "サンプリングに失敗する可能性があります。", True)>
    <InlineData("checkRangeFlag=-2", "データが更新されていません。", False)>
    <InlineData("checkRangeFlag=-3", "データの幅が不足しています。", False)>
    <InlineData("checkRangeFlag=-4", "分割位置が不適切です。", False)>
    <InlineData("checkRangeFlag=0", Nothing, False)>
    Public Sub StatusLinesFollowTheData(ByVal data As String, ByVal line1 As String, ByVal line2Shown As Boolean)
        Using form As NormalForm = Dialog.Open(data)
            Using detail As ViewRangeDetailSetting = OpenDetail(form)
                Assert.Equal(line1 IsNot Nothing, detail.lblMessage1.Visible)
                ' The text is compared only when a first line is expected to be visible.
                If line1 IsNot Nothing Then Assert.Equal(line1, detail.lblMessage1.Text)
                Assert.Equal(line2Shown, detail.lblMessage2.Visible)
                Assert.Equal(data <> "exeFlag0=0", detail.ucbUnitNoDetection.Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub LongTextsAreCutByShiftJisBytes()
        ' The Y value is sixteen characters, which is 32 bytes in Shift-JIS. The label keeps the
        ' first ten characters (20 bytes) and appends "...".
        Using form As NormalForm = Dialog.Open("expCameraY0=位置位置位置位置位置位置位置位置")
            Using detail As ViewRangeDetailSetting = OpenDetail(form)
                ' The X and unit values come from the data Dialog.Open supplies without overrides,
                ' and they are short enough to show uncut.
                Assert.Equal("X0", detail.lblPosXVal.Text)
                Assert.Equal("位置位置位置位置位置...", detail.lblPosYVal.Text)
                Assert.Equal("1.camera0", detail.lblUnitVal.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub OkKeepsTheNumericRangeAndTheDetectionUnit()
        Using form As NormalForm = Dialog.Open("unitNoDetection0=1")
            Using detail As ViewRangeDetailSetting = OpenDetail(form)
                ' When opened with unitNoDetection0=1, this calibration's settings group is shown
                ' and the figure area stays hidden.
                Assert.True(detail.grpThisCalibSetting.Visible)
                Assert.False(detail.figsetArea.Visible)
                ' Types 80 into the part of the range control addressed as Upp.
                Dialog.Type(detail.limViewRange, "80", "Upp")
                detail.ucbUnitNoDetection.SelectedItem = "ユニットなし"
                detail.btnOK.PerformClick()
                ' OK hides the dialog and writes both values into the owner's data. They are
                ' checked after the dialog is disposed, and the no-unit choice is stored as -1.
                Assert.False(detail.Visible)
            End Using
            Assert.Equal(80.0, form.UnitDataN("upperRange"))
            Assert.Equal(-1.0, form.UnitDataN("unitNoDetection0"))
        End Using
    End Sub

End Class
