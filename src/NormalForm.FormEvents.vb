Option Strict On
Option Explicit On

Imports FZ_CustomControl
Imports ProcItemForm

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "メンバー変数"

    'グリップロボットのカメラ取り付け

    'グリップロボットの補正点移動範囲補正パラメータ(姿勢)

    'カメラ映像取込サイズ

    ' ロボットの移動範囲制限設定

    ' パラメータ名

#End Region

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' コントロールの初期化
        Call InitControl()

        ' Tab切替ボタンのアサイン
        Me.tsbNormal.TabControl = Me.tcNormal

        ' While the flag is 1, the selection changes of the scene and unit lists store nothing, so
        ' SelectRefUnitNo can select the stored unit, as in UpdateTargetData.
        _updateFlag = 1

        ' 表示シーンのコンボボックス用のリスト作成
        Call MakeSceneList()

        ' 表示ユニット一覧リスト更新
        Call RefreshUnitList()

        ' 基準ユニットNoを選択 
        Call SelectRefUnitNo()

        _updateFlag = 0

        ' 表示データ更新
        Call RefreshData()

        Call RefreshSamplingSetting()
        Call checkCalibrationData()

        Call DisplaySchedule()

    End Sub

    ''' <summary>
    ''' OKボタン押下時の処理
    ''' </summary>
    ''' <remarks>ＯＫボタン押下でダイアログを閉じる</remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Callers that open the form with ShowDialog get OK back and can tell it apart from Cancel
        ' or the window being closed.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancelボタン押下処理
    ''' </summary>
    ''' <remarks>ダイアログを閉じる</remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Reports Cancel so the caller can tell this apart from confirmation with OK.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        'タブが切り替わるとコントロールが分離するため、対象のタブに追加する
        Dim nTabIndex As Integer = Me.tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no page is selected, and TabPages(-1) would throw, so the
        ' buttons stay where they are in that case.
        If nTabIndex >= 0 Then
            ' A control has only one parent, so adding the buttons here moves them off the
            ' previously selected page instead of copying them.
            Me.tcNormal.TabPages(nTabIndex).Controls.Add(Me.btnOK)
            Me.tcNormal.TabPages(nTabIndex).Controls.Add(Me.btnCancel)

            If nTabIndex = 1 Then ' アライメント補正設定タブ
                ' Set only when the alignment correction tab is selected. Nothing in this form
                ' resets it, so it stays 1 for the rest of the dialog's life.
                _itemCheckFlag = 1
            End If

            If nTabIndex = 3 Then ' カメラ設置情報・パラメータタブ
                ' The sampling list is rebuilt on every visit to this tab, not only at load, so it
                ' reflects changes made on other tabs.
                Call RefreshSamplingList()
            End If
        End If


    End Sub

End Class
