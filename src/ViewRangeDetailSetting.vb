''' <summary>
''' A detail-settings dialog for the effective view range: it shows the camera position, the
''' detection unit and the state of the selected data number, and lets the range be edited either as
''' numbers or as a registered figure on the image window. On load it snapshots the editable unit
''' values and the figures of data numbers 0 to 7 in the bak_ fields, so that Cancel can write them
''' back; OK simply closes and keeps whatever was edited. Control changes all lead to
''' ControlRefresh, which rebuilds the labels and messages from the unit data and then calls
''' RefreshSubNo to choose what imgMain shows. figureEditState is set by the figure panel's mode
''' events and decides in RefreshSubNo whether a measurement or figure offset is added to the image
''' sub number.
''' </summary>
Public Class ViewRangeDetailSetting

    ''' <summary>
    ''' Must stay equal to the number of bak_figureNData fields.
    ''' </summary>
    Private Const CAMERA_MAX As Integer = 8
    ''' <summary>
    ''' Upper limit, in code page 932 bytes, for the position and unit labels; longer text is cut to
    ''' 20 bytes plus "...".
    ''' </summary>
    Private Const DISP_STR_MAX As Integer = 23

    ''' <summary>
    ''' Snapshot of the unit values taken by DataBak and written back by resetData, so the key used
    ''' in each must match.
    ''' </summary>
    Dim bak_dispDataNo As Double
    Dim bak_unitNoDetection(CAMERA_MAX - 1) As Double
    Dim bak_lowerRange As Double
    Dim bak_upperRange As Double
    Dim bak_figure0Data(0) As Integer
    Dim bak_figure1Data(0) As Integer
    Dim bak_figure2Data(0) As Integer
    Dim bak_figure3Data(0) As Integer
    Dim bak_figure4Data(0) As Integer
    Dim bak_figure5Data(0) As Integer
    Dim bak_figure6Data(0) As Integer
    Dim bak_figure7Data(0) As Integer
    Dim bak_inputImage As Integer


    ' 定数宣言
    Private Const SUBNO_ORIGINAL_DATANO As Integer = 100000
    Private Const MEASURENO As Integer = 10000
    Private Const SUBNO_ORIGINAL_VIEWRANGEMEASUREIMAGE As Integer = 1   ' サブNo : 詳細設定：計測画像
    Private Const SUBNO_ORIGINAL_VIEWRANGEFIGURE As Integer = 2         ' サブNo : 詳細設定：図形
    Private Const OFF_ As Integer = 0
    Private Const ON_ As Integer = 1
    Private Const NUM_SET As Integer = 0
    Private Const FIGURE_SET As Integer = 1

    ''' <summary>
    ''' True only while the figure panel is in FigEditPanel mode; read by RefreshSubNo.
    ''' </summary>
    Dim figureEditState As Boolean = False

    ''' <summary>
    ''' The backup runs first so that it holds the values as they were before any control was
    ''' touched.
    ''' </summary>
    Private Sub ViewRangeDetailSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '値のバックアップ
        DataBak()

        InitControl()
        ' The range control's data idents are blank during the first ControlRefresh and bound to
        ' "lowerRange"/"upperRange" only afterwards, so the binding takes effect after the initial
        ' display is built.
        limViewRange.DataIdentLow = ""
        limViewRange.DataIdentUpp = ""
        ControlRefresh()

        limViewRange.DataIdentLow = "lowerRange"
        limViewRange.DataIdentUpp = "upperRange"
        RefreshFigure()
    End Sub

    Public Sub InitControl()

        ' テキスト設定
        Me.Text = GetText("rangeDetailSetting")
        Me.lblUnit.Text = GetText("lblImageUnitNo") & " :"
        Me.lblPosX.Text = GetText("lblCameraX") & " :"
        Me.lblPosY.Text = GetText("lblCameraY") & " :"
        Me.ucbUnitNoDetection.NothingString = GetText("cmbUnitNone")


        ' 有効視野範囲設定
        Me.limViewRange.LowValue = UnitDataN("lowerRange")
        Me.limViewRange.UppValue = UnitDataN("upperRange")

        ' イメージウィンドウにunitNoをセットする
        Me.imgMain.unitNo = Me.unitNo
    End Sub

    ''' <summary>
    ''' Only redraws the image window to show the latest result and reports 0.
    ''' </summary>
    Public Overrides Function UpdateTargetData() As Integer
        ' 変更結果を反映 20110524
        Me.imgMain.Refresh()
        Return 0
    End Function

    Public Sub ControlRefresh()
        Dim dispDataNo As String = Me.UnitDataS("dispDataNo")

        ' 選択されているデータ
        Dim posX As String = Me.UnitDataS("expCameraX" & dispDataNo)
        ' Cut to fit the label. A 30-character single-byte string is 30 bytes, over 23, so it
        ' becomes its first 20 characters plus "...", 23 bytes in total.
        If LenB(posX) > DISP_STR_MAX Then
            Me.lblPosXVal.Text = Me.GetSubString(posX, DISP_STR_MAX - 3) & "..."
        Else
            Me.lblPosXVal.Text = posX
        End If

        Dim posY As String = Me.UnitDataS("expCameraY" & dispDataNo)
        If LenB(posY) > DISP_STR_MAX Then
            Me.lblPosYVal.Text = Me.GetSubString(posY, DISP_STR_MAX - 3) & "..."
        Else
            Me.lblPosYVal.Text = posY
        End If


        ' The detection combo is rebound to the key for the current data number, e.g.
        ' "unitNoDetection2" for data number 2.
        ucbUnitNoDetection.DataIdent = "unitNoDetection" & dispDataNo
        Dim detUnitNo As Integer = CInt(Me.UnitDataN("imageUnitNo" & dispDataNo))

        ' Messages are chosen in order: no range for this data (exeFlag off), then no input image
        ' (unit number -1), then the checkRangeFlag status.
        If CInt(Me.UnitDataN("exeFlag" & dispDataNo)) = OFF_ Then
            ' 有効視野範囲のないデータ
            Me.ucbUnitNoDetection.Enabled = False
            Me.limViewRange.Enabled = False
            Me.lblMessage1.Visible = True
            Me.lblMessage1.Text = GetText("lblMessage3")
            Me.lblMessage1.ForeColor = Color.Black
            Me.lblMessage2.Visible = False
        Else
            ' 有効視野範囲を持つデータ
            Me.ucbUnitNoDetection.Enabled = True
            Me.limViewRange.Enabled = True
            If detUnitNo = -1 Then
                ' 入力画像未登録の場合
                Me.lblMessage1.Visible = True
                Me.lblMessage1.Text = GetText("lblMessage4")
                Me.lblMessage1.ForeColor = Color.Red
                Me.lblMessage2.Visible = False
            Else
                ' checkRangeFlag is read without the data number suffix. -1 shows both message
                ' labels, -2, -3 and -4 show one each, and any other value hides both.
                Dim status As Integer = CInt(Me.UnitDataN("checkRangeFlag"))
                If status = -1 Then
                    ' 正常
                    Me.lblMessage1.Visible = True
                    Me.lblMessage1.Text = GetText("lblMessage1")
                    Me.lblMessage1.ForeColor = Color.Red
                    Me.lblMessage2.Visible = True
                    Me.lblMessage2.Text = GetText("lblMessage2")
                    Me.lblMessage2.ForeColor = Color.Red
                ElseIf status = -2 Then
                    ' データが更新されていない
                    Me.lblMessage1.Visible = True
                    Me.lblMessage1.Text = GetText("lblMessage5")
                    Me.lblMessage1.ForeColor = Color.Red
                    Me.lblMessage2.Visible = False
                ElseIf status = -3 Then
                    ' データ幅不足
                    Me.lblMessage1.Visible = True
                    Me.lblMessage1.Text = GetText("lblMessage6")
                    Me.lblMessage1.ForeColor = Color.Red
                    Me.lblMessage2.Visible = False
                ElseIf status = -4 Then
                    ' 分割位置不良
                    Me.lblMessage1.Visible = True
                    Me.lblMessage1.Text = GetText("lblMessage7")
                    Me.lblMessage1.ForeColor = Color.Red
                    Me.lblMessage2.Visible = False
                Else
                    Me.lblMessage1.Visible = False
                    Me.lblMessage2.Visible = False
                End If
            End If
        End If

        ' A unit that DisableUnit reports as 1 is prefixed with "*", so unit 5 titled "Abc" shows
        ' "*5.Abc" instead of "5.Abc".
        If detUnitNo <> -1 Then
            Dim unitTitle As String = ""
            If DisableUnit.GetDisableUnit(detUnitNo) = 1 Then
                ' 無効ユニットの場合
                unitTitle = "*" & detUnitNo.ToString & "." & GetUnitTitle(detUnitNo)
            Else
                unitTitle = detUnitNo.ToString & "." & GetUnitTitle(detUnitNo)
            End If
            If LenB(unitTitle) > DISP_STR_MAX Then
                Me.lblUnitVal.Text = Me.GetSubString(unitTitle, DISP_STR_MAX - 3) & "..."
            Else
                Me.lblUnitVal.Text = unitTitle
            End If
        Else
            Me.lblUnitVal.Text = GetText("lblUnitNone")
        End If

        '本設定/図形登録による設定のグループ表示切り替え

        If Me.UnitDataN("rangeSettingType") = NUM_SET Then
            Me.grpThisCalibSetting.Visible = True
            Me.figsetArea.Visible = False
        Else
            Me.grpThisCalibSetting.Visible = False
            Me.figsetArea.Visible = True
        End If

        ' 入力画像の有効視野選択のサブNo変更
        RefreshSubNo()

        Me.imgMain.Refresh()

    End Sub

    Private Sub limViewRange_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limViewRange.ValueChanged
        Me.ControlRefresh()
    End Sub

    ''' <summary>
    ''' The figure is reloaded before ControlRefresh so the figure panel and the labels both reflect
    ''' the new data number.
    ''' </summary>
    Private Sub valDipDataNo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valDipDataNo.ValueChanged
        ' データ番号変更による図形の再表示
        RefreshFigure()

        Me.ControlRefresh()
    End Sub

    Private Sub ucbUnitNoDetection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucbUnitNoDetection.SelectedIndexChanged
        Me.ControlRefresh()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel restores the snapshot before closing; OK skips this, so its edits stay in the unit
    ''' data.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        resetData()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Backs up the range limits, the display data number, the input image setting, the eight
    ''' detection unit numbers and the figure data of data numbers 0 to 7.
    ''' </summary>
    Private Sub DataBak()
        bak_dispDataNo = Me.UnitDataN("dispDataNo")
        bak_lowerRange = Me.UnitDataN("lowerRange")
        bak_upperRange = Me.UnitDataN("upperRange")

        Dim detectFigKind As Integer
        Dim i As Integer
        For i = 0 To CAMERA_MAX - 1
            bak_unitNoDetection(i) = Me.UnitDataN("unitNoDetection" & i.ToString)
        Next

        ' Only the data arrays are kept; the kind output goes into one local that each call
        ' overwrites.
        GetUnitFigure(0, detectFigKind, bak_figure0Data)
        GetUnitFigure(1, detectFigKind, bak_figure1Data)
        GetUnitFigure(2, detectFigKind, bak_figure2Data)
        GetUnitFigure(3, detectFigKind, bak_figure3Data)
        GetUnitFigure(4, detectFigKind, bak_figure4Data)
        GetUnitFigure(5, detectFigKind, bak_figure5Data)
        GetUnitFigure(6, detectFigKind, bak_figure6Data)
        GetUnitFigure(7, detectFigKind, bak_figure7Data)

        bak_inputImage = CInt(Me.UnitDataN("dispImageRangeSetting"))

    End Sub

    ''' <summary>
    ''' Mirror of DataBak, writing each backed-up value to the same key it came from; the controls
    ''' are not refreshed because the form closes right after.
    ''' </summary>
    Private Sub resetData()
        Me.UnitDataN("dispDataNo") = bak_dispDataNo
        Me.UnitDataN("lowerRange") = bak_lowerRange
        Me.UnitDataN("upperRange") = bak_upperRange

        Dim i As Integer
        For i = 0 To CAMERA_MAX - 1
            Me.UnitDataN("unitNoDetection" & i.ToString) = bak_unitNoDetection(i)
        Next

        SetUnitFigure(0, bak_figure0Data)
        SetUnitFigure(1, bak_figure1Data)
        SetUnitFigure(2, bak_figure2Data)
        SetUnitFigure(3, bak_figure3Data)
        SetUnitFigure(4, bak_figure4Data)
        SetUnitFigure(5, bak_figure5Data)
        SetUnitFigure(6, bak_figure6Data)
        SetUnitFigure(7, bak_figure7Data)
        Me.UnitDataN("dispImageRangeSetting") = bak_inputImage
    End Sub
    ''' <summary>
    ''' Drops one character at a time from the end until the byte count fits. Removing a full-width
    ''' character takes off two bytes, so a limit of 20 can end at 19 bytes.
    ''' </summary>
    Private Function GetSubString(ByVal str As String, ByVal maxLength As Integer) As String
        ' バイト数が指定数内に収まる様に文字列を抽出
        GetSubString = str
        Do While LenB(GetSubString) > maxLength
            GetSubString = GetSubString.Substring(0, GetSubString.Length - 1)
        Loop
    End Function

    ''' <summary>
    ''' Counts bytes in code page 932, where a full-width character takes two bytes and an ASCII
    ''' character one.
    ''' </summary>
    Private Function LenB(ByVal str As String) As Integer
        ' 文字列バイト数を返す
        Return System.Text.Encoding.GetEncoding(932).GetByteCount(str)
    End Function

    '図形登録ウィンドウと連動するための処理
    Private Sub figsetArea_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetArea.ModeChanged
        ' Entering the edit panel lends imgMain to the figure panel and locks the range group;
        ' leaving detaches it and calls ControlRefresh to bring the messages back.
        If e.Mode = FZ_CustomControl.FigEditMode.FigEditPanel Then
            figsetArea.ImageWindow = Me.imgMain
            figureEditState = True
            grpViewRange.Enabled = False
            lblMessage1.Visible = False
            lblMessage2.Visible = False

        Else
            figureEditState = False
            grpViewRange.Enabled = True
            figsetArea.ImageWindow = Nothing
            ControlRefresh()
        End If
        ' Runs after figureEditState is updated, since RefreshSubNo reads it to pick the sub
        ' number.
        RefreshSubNo()
        Me.imgMain.Refresh()

    End Sub

    Private Sub chkInputImage_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInputImage.CheckStateChanged
        RefreshSubNo()

    End Sub

    Private Sub RefreshSubNo()
        ' ImageWindowのSubNoを切り替える
        ' 図形登録中の表示切替
        Dim dataNo As String = Me.UnitDataS("dispDataNo")

        ' While a figure is being edited no offset is added, so data number 3 gives 100000 + 3 ×
        ' 10000 = 130000.
        If figureEditState Then
            imgMain.subNo = CInt(SUBNO_ORIGINAL_DATANO + CDbl(dataNo) * MEASURENO)
        Else
            ' Outside figure editing the input-image check chooses the measurement image or the
            ' figure, so data number 3 gives 130000 + 1 = 130001 or 130000 + 2 = 130002.
            imgMain.subNo = CInt(SUBNO_ORIGINAL_DATANO + CDbl(dataNo) * MEASURENO + If(chkInputImage.Checked, SUBNO_ORIGINAL_VIEWRANGEMEASUREIMAGE, SUBNO_ORIGINAL_VIEWRANGEFIGURE))
        End If

    End Sub

    ''' <summary>
    ''' Loads the stored figure kind and data of the current data number into the figure panel,
    ''' tying the panel to that data number.
    ''' </summary>
    Private Sub RefreshFigure()
        ' データ番号変更による図形の再表示

        ' 図形再設定
        Dim dataNo As String = Me.UnitDataS("dispDataNo")

        Dim measData(0) As Integer
        Dim measFigKind As Integer
        GetUnitFigure(CInt(dataNo), measFigKind, measData)
        figsetArea.DataIdentNum_Figure = CInt(dataNo)
        figsetArea.FigureKind = measFigKind
        figsetArea.SetFigureData(measData)


    End Sub


End Class
