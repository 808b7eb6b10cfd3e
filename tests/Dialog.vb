' Test helper: plays the host's part. Writes a scene file, loads it into the host and opens
' NormalForm for the calibration unit, as the example host does.
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialog

    ''' <summary>Unit number of the calibration unit in the scene that Open writes.</summary>
    Public Const CalibUnit As Integer = 4

    ''' <summary>
    ''' Opens NormalForm on a scene: units 0 StageData, 1 RobotData, 2 and 3 image units (3 disabled)
    ''' and 4 the calibration unit with the given "ident=value" entries; then a second scene.
    ''' </summary>
    Public Function Open(ByVal ParamArray data As String()) As NormalForm
        Dim path As String = WriteScene(data)
        FZ_FormBase.FZ_FormBase.LoadSceneFile(path)
        Dim form As New NormalForm()
        form.unitNo = CalibUnit
        form.Show()
        Return form
    End Function

    Public Function WriteScene(ByVal data As String()) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllLines(path, New String() {
            "current 0", "scene main",
            "unit StageData stage", "unit RobotData robot",
            "unit CameraImageInput camera0", "unit CameraImageInput camera1", "disabled",
            "unit AlignmentCalibration calib"}.Concat(data).Concat(New String() {
            "scene second", "unit RobotData robot2", "unit StageData stage2"}))
        Return path
    End Function

End Module
