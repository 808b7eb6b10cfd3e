''' <summary>
''' Builds a scene file, opens the dialog, and checks its stage display.
''' </summary>
Public Class BuildTests

    <Fact>
    Public Sub OpensOnSceneFileAndShowsLinkedStage()
        ' Appended after BaseData, rotationPolarValue=-1 replaces its 1 on load.
        Using form As NormalForm = Dialog.Open("machineType=1", "thetaType=0", "rotationPolarValue=-1")
            Assert.True(form.grpDataXYT.Visible)
            Assert.Equal("負極性", form.lblRotXYT.Text)
        End Using
    End Sub

End Class
