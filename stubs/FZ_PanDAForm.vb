' Stand-in for the host application's form class FZ_PanDAForm.FZ_PanDAForm (host API): the
' scene queries of the sensor application, answered from the scenes that FZ_FormBase holds.
Namespace FZ_PanDAForm

    Public Class FZ_PanDAForm
        Inherits FZ_FormBase.FZ_FormBase

        Public Shared Function GetSceneCount() As Integer
            Return Scenes.Count
        End Function

        Public Shared Function GetSceneTitle(ByVal sceneNo As Integer) As String
            Return Scenes(sceneNo).Title
        End Function

    End Class

End Namespace
