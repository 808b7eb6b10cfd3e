' The host's part in short: loads a scene file, opens the settings dialog for one unit of its
' current scene and, on OK, saves the scene file with the unit's changed data. On Cancel the
' host discards the dialog's changes and the file stays as it was.
' Usage: Example.exe <scene file> <unit number>
Public Module Program

    <STAThread>
    Sub Main(ByVal args As String())
        Dim sceneFile As String = args(0)
        FZ_FormBase.FZ_FormBase.LoadSceneFile(sceneFile)
        Using form As New AlignmentCalibration_UI.NormalForm()
            form.unitNo = CInt(args(1))
            If form.ShowDialog() = DialogResult.OK Then
                FZ_FormBase.FZ_FormBase.SaveSceneFile(sceneFile)
            End If
        End Using
    End Sub

End Module
