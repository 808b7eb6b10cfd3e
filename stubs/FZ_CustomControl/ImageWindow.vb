' Stand-in for the sensor maker's control library FZ_CustomControl: its image view, the view's
' tool strip and the figure registration control. The sensor's image renderer is not rebuilt:
' the view stays blank and the figure control only holds the figure it is given and lets the user
' enter and leave figure editing.
Namespace FZ_CustomControl

    ''' <summary>The sensor's image view of unit unitNo, image sub number subNo: a blank view.</summary>
    Public Class SetupImageWindow
        Inherits Panel

        Public Property unitNo As Integer = -1
        Public Property subNo As Integer
        Public Property CurrentCursorState As CursorState
        Public Property DrawColor As Color
        Public Property DrawWidth As Integer
        Public Property FrameColor As Color
        Public Property FrameVisible As Boolean
        Public Property FrameWidth As UInteger
        Public Property HandMode As Boolean
        Public Property IgnoreHandMode As Boolean
        Public Property Image As Image
        Public Property ImageGraphic As Object
        Public Property magnification As Double
        Public Property origin As Point
        Public Property throughDisp As Boolean
        Public Property TransparentBackground As Boolean
        Public Property ZoomPosX As Integer
        Public Property ZoomPosY As Integer
        Public Property ZoomRate As Double
    End Class

    ''' <summary>The zoom and move tools of an image view: an empty tool strip where it is placed.</summary>
    Public Class SetupImageWindowToolStrip
        Inherits ToolStrip

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.None
        End Sub

        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property HandMode As Boolean
        Public Property ImageWindow As SetupImageWindow
        Public Property MoveLength As Integer
        Public Property MoveMode As Boolean
        Public Property RefreshWindow As SetupImageWindow
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property ThumbnailVisible As Boolean
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property ZoomMax As Double
        Public Property ZoomMin As Double
        Public Property ZoomRatio As Double
    End Class

    ''' <summary>
    ''' Figure registration: holds FigureKind and the figure data given to SetFigureData, shows
    ''' CautionMessage while it holds no figure, and, pressed by the user, enters figure editing
    ''' (ModeChanged with FigEditPanel) or leaves it (ModeChanged with FigureList).
    ''' </summary>
    Public Class FigureSetControl
        Inherits CheckBox

        Private _figureData As Integer() = New Integer() {}

        Public Event ModeChanged(ByVal sender As Object, ByVal e As FigEditModeEventArgs)

        Public Sub New()
            Appearance = Appearance.Button
        End Sub

        Public Property CautionMessage As String = ""
        Public Property CautionMessageFont As Font
        Public Property CircleMode As Integer
        Public Property DataIdent As String = ""
        Public Property DataIdentNum_Figure As Integer
        Public Property DataType As DATATYPE
        Public Property DeleteDisable As Boolean
        Public Property ExclusionMode As Boolean
        Public Property FigureKind As Integer
        Public Property FigureMax As Integer
        Public Property ImageWindow As SetupImageWindow
        Public Property LineArrowMode As Boolean
        Public Property NotOnlyFigureEnabled As Boolean
        Public Property OrNotEnabled As Boolean
        Public Property RefreshWindow As SetupImageWindow
        Public Property SelectedIndex As Integer
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1

        Public Sub SetFigureData(ByVal data As Integer())
            _figureData = CType(data.Clone(), Integer())
            Text = If(_figureData.Length = 0, CautionMessage, "")
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ModeChanged(Me, New FigEditModeEventArgs(If(Checked, FigEditMode.FigEditPanel, FigEditMode.FigureList)))
        End Sub
    End Class

End Namespace
