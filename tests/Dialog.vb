' Test helper: plays the host's part and the user's. Writes a scene file, loads it into the host
' and opens NormalForm for the calibration unit as the example host does; types into the
' controls and answers modal dialogs.
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialog

    ''' <summary>Unit number of the calibration unit in the scene that WriteScene writes.</summary>
    Public Const CalibUnit As Integer = 4

    ''' <summary>Consistent settings of the calibration unit: linked to the XYθ stage 0; row 0 checked.</summary>
    Public Function BaseData() As List(Of String)
        Dim data As New List(Of String) From {
            "sceneNo=-1", "unitNo=0", "machineType=1", "thetaType=0", "rotationPolarValue=1", "moveAxis=0",
            "coordinate=0", "cameraMoveAxisX=1", "cameraMoveAxisY=1", "samplingType=0", "rotMovementType=0",
            "paraRowNum=3", "paraColNum=3", "rotDivideNum=4", "rotEndCondition=0", "errorCalMin=2", "errorCalMax=10",
            "moveX=10", "moveY=10", "StartAngle=-5", "maxErrorCenter=0.5", "trapezoidalCorrectFlag=0",
            "distortionCorrectFlag=0", "backlash=0", "endPosFlag=0", "axisCalcType=0", "axisCorrectFlg=0",
            "axisCorrectU=0", "axisCorrectV=0", "axisCorrectW=0", "axisCorrectR=0", "axisCorrectCount=1",
            "upperErrorX=1", "upperErrorY=1", "orignFlagEnable=1", "rotMoveLimitNegative=-90", "rotMoveLimitPositive=90",
            "currentPosX=U0.X", "currentPosY=U0.Y", "currentPosTheta=U0.TH", "currentPosLinearTheta=U0.LT",
            "rangeSettingType=0", "lowerRange=10", "upperRange=90", "calibDispDataNo=0", "samplingDataDispMode=0",
            "calibStepKind=0", "calibStepNo=0", "dataNo=0", "checkCalibrationData=0", "editableData=calibTargetSetting",
            "inputAssignment=", "dispDataNo=0", "dispImageRangeSetting=0", "checkRangeFlag=0"}
        For i As Integer = 0 To 7
            data.AddRange({"exeFlag" & i & "=" & If(i = 0, "1", "0"), "imageUnitNo" & i & "=" & If(i = 0, "1", "-1"),
                           "expCameraX" & i & "=X" & i, "expCameraY" & i & "=Y" & i, "expJudgeSampling" & i & "=J" & i,
                           "lowerJudgeSampling" & i & "=0", "upperJudgeSampling" & i & "=1", "unitNoDetection" & i & "=-1"})
        Next
        Return data
    End Function

    ''' <summary>
    ''' Scene 0 "main": 0 StageData, 1 and 2 image units (2 disabled), 3 RobotData (disabled) and the
    ''' calibration unit 4 with BaseData followed by the given entries; scene 1 "second": 0 RobotData,
    ''' 1 StageData; scene 2 "third": an image unit alone.
    ''' </summary>
    Public Function WriteScene(ByVal data As String()) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        Dim lines As New List(Of String) From {
            "current 0", "scene main", "unit StageData stage", "unit CameraImageInput camera0",
            "unit CameraImageInput camera1", "disabled", "unit RobotData robot", "disabled", "unit AlignmentCalibration calib"}
        lines.AddRange(BaseData())
        lines.AddRange(data)
        lines.AddRange({"scene second", "unit RobotData robot2", "unit StageData stage2", "scene third", "unit CameraImageInput camera2"})
        File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>Opens NormalForm, shown, for the calibration unit of WriteScene's scene.</summary>
    Public Function Open(ByVal ParamArray data As String()) As NormalForm
        FZ_FormBase.FZ_FormBase.LoadSceneFile(WriteScene(data))
        Dim form As New NormalForm()
        form.unitNo = CalibUnit
        form.Show()
        Return form
    End Function

    ''' <summary>The control of the form named so.</summary>
    Public Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Types text into the number or text box (of a LimitBox or CalculationBox: the part named).</summary>
    Public Sub Type(ByVal box As Control, ByVal text As String, Optional ByVal part As String = Nothing)
        If part IsNot Nothing Then box = box.Controls(part)
        box.Text = text
    End Sub

    ''' <summary>Right-clicks the control, as the mouse does.</summary>
    Public Sub RightClick(ByVal target As Control)
        Dim onMouseClick As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onMouseClick.Invoke(target, {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
    End Sub

    ''' <summary>Clicks an item of the shown context menu: the item runs and the menu closes.</summary>
    Public Sub ClickMenuItem(ByVal menu As ContextMenu, ByVal item As MenuItem)
        item.PerformClick()
        ' Mono's menu tracker closes the menu on a mouse click; the click comes from code here.
        Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim tracker As Object = GetType(Menu).GetProperty("Tracker", Hidden).GetValue(menu)
        tracker.GetType().GetMethod("Deactivate", Hidden).Invoke(tracker, Nothing)
    End Sub

    ''' <summary>
    ''' Runs answer on the UI thread once the next modal dialog or menu is up: it is queued as a
    ''' message, which the modal loop dispatches.
    ''' </summary>
    Public Sub WhenModal(ByVal owner As Control, ByVal answer As Action)
        owner.BeginInvoke(answer)
    End Sub

    ''' <summary>Clicks the button of the shown message box that carries the text.</summary>
    Public Sub AnswerMessage(ByVal buttonText As String)
        Dim box As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = "MessageBoxForm")
        box.Controls.OfType(Of Button)().Single(Function(b) b.Text = buttonText).PerformClick()
    End Sub

End Module
