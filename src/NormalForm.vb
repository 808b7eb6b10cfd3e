' Declares one part of a partial form derived from ProcItemForm.ProcItemForm, marked
' DesignerGenerated, holding the control fields for robot coordinate settings and a block of
' private integer constants. The constants name scene and camera limits, stage, robot and
' move-axis kinds, directions, camera mounting and pose rotation conventions. This part has no
' procedures. Because the fields are WithEvents, a Handles clause anywhere in the class follows
' whichever control is currently assigned to a field. Because the constants are Private Const,
' they are compile-time values visible in every part of this class and nowhere else.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend opens this and every following control field to the whole assembly. Until a control
    ''' is assigned, each field is Nothing, so using its members before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents lblXYZRPPCameraMount As FZ_CustomControl.LabelEx
    Friend WithEvents lblRobotType2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblRotPolarVal6 As FZ_CustomControl.LabelEx
    Friend WithEvents lblRobotXYZR As FZ_CustomControl.LabelEx
    Friend WithEvents lblRotXYZR As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' This is the first GroupPanel field. Names from here on carry XYZR or XYZWPR, the robot kinds
    ''' also named by the ROBOT_XYZR (1) and ROBOT_XYZWPR (2) constants below.
    ''' </summary>
    Friend WithEvents grpGripCorrectParamXYZR As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCamMoveXYZR As FZ_CustomControl.LabelEx
    Friend WithEvents lblMoveAxisXYZR As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZRGripRobotApplicationSetting As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZRGripRobotApplication As FZ_CustomControl.LabelEx
    Friend WithEvents lblRobotCtrlSetting As FZ_CustomControl.LabelEx
    Friend WithEvents lblRobotCtrl As FZ_CustomControl.LabelEx
    Friend WithEvents grpDataXYZWPR As FZ_CustomControl.GroupPanel
    Friend WithEvents lblXYZWPRRobotType As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZWPRRotPolarVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZWPRRobot As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZWPRRot As FZ_CustomControl.LabelEx
    Friend WithEvents grpParamXYZWPR As FZ_CustomControl.GroupPanel
    Friend WithEvents lblXYZWPRPoseRotationType As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZWPRPoseRotationTypeSetting As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZWPRCameraMountSetting As FZ_CustomControl.LabelEx
    Friend WithEvents lblXYZWPRCameraMount As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' Five CalculationBox fields and five LabelEx fields follow this panel, one of each for X3,
    ''' Y3, Yaw, Pitch and Roll.
    ''' </summary>
    Friend WithEvents grpCurrentSettingXYZWPR As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCurrentAxisRoll As FZ_CustomControl.LabelEx
    Friend WithEvents lblCurrentAxisPitch As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' Yaw, Pitch and Roll are the three rotation components of an XYZWPR pose. This class also
    ''' declares POSE_EULER_ZYX (0) and POSE_EULER_ZYZ (1) as its Euler rotation-order kinds.
    ''' </summary>
    Friend WithEvents calCurrentAxisRoll As FZ_CustomControl.CalculationBox
    Friend WithEvents calCurrentAxisPitch As FZ_CustomControl.CalculationBox
    Friend WithEvents lblCurrentAxisYaw As FZ_CustomControl.LabelEx
    Friend WithEvents lblCurrentAxisY3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblCurrentAxisX3 As FZ_CustomControl.LabelEx
    Friend WithEvents calCurrentAxisYaw As FZ_CustomControl.CalculationBox
    Friend WithEvents calCurrentAxisY3 As FZ_CustomControl.CalculationBox
    Friend WithEvents calCurrentAxisX3 As FZ_CustomControl.CalculationBox
    Friend WithEvents grpViewRangeSetting As FZ_CustomControl.GroupPanel
    ''' <summary>
    ''' rdoFigSet and rdoNumSet are the two RadioButtonEx fields of the view range panel. The class
    ''' declares NUM_SET as 0 and FIGURE_SET as 1, the two range-setting kinds these names match.
    ''' </summary>
    Friend WithEvents rdoFigSet As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoNumSet As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblRangeSetType As FZ_CustomControl.LabelEx
    Friend WithEvents lblDataTrapezoidal As FZ_CustomControl.LabelEx
    Friend WithEvents lblTrapezoidalCorrect As FZ_CustomControl.LabelEx
    Friend WithEvents lblDistortionCorrect As FZ_CustomControl.LabelEx
    Friend WithEvents lblDataDistortion As FZ_CustomControl.LabelEx
    Friend WithEvents grpRobotMoveLimitSetting As FZ_CustomControl.GroupPanel
    ''' <summary>
    ''' Each rotation move-limit direction has a LabelEx and a ValueSetControl, declared here in
    ''' interleaved order. The order of field declarations does not set layout or tab order. The
    ''' class separately declares ROT_POSITIVE as 1 and ROT_NEGATIVE as -1 as its direction signs.
    ''' </summary>
    Friend WithEvents valSetCtrl_rotMoveLimitNegative As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblRotMoveLimitPositive As FZ_CustomControl.LabelEx
    Friend WithEvents valSetCtrl_rotMoveLimitPositive As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblRotMoveLimitNegative As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' This field uses System.Windows.Forms.ContextMenu, the older menu class whose entries are
    ''' MenuItem objects, rather than ContextMenuStrip. It appears only once attached to a control's
    ''' ContextMenu property or shown explicitly.
    ''' </summary>
    Friend WithEvents ContextParamName As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' paramName is WithEvents, so its Click event can be bound by a Handles clause in any part of
    ''' this class.
    ''' </summary>
    Friend WithEvents paramName As System.Windows.Forms.MenuItem

    '---------------------------------------------------------------------------
    ' Member Fields of Form
    '---------------------------------------------------------------------------

#Region "Const"

    ''' <summary>最大シーン番号</summary>
    Private Const UNITNO_MAX As Integer = 9999

    ''' <summary>最大カメラ本数</summary>
    Private Const CAMERA_MAX As Integer = 8

    ''' <summary>ステージコンフィグファイル:データID名 </summary>
    Private Const STAGEDATA_NAME As String = "StageData"
    ''' <summary>ロボットコンフィグファイル:データID名 </summary>
    Private Const ROBOTDATA_NAME As String = "RobotData"

#Region "Stage Kind Number"

    ''' <summary>ステージ種別:XY </summary>
    Private Const STAGE_XY As Integer = 0
    ''' <summary>ステージ種別:XYT </summary>
    Private Const STAGE_XYTH As Integer = 1
    ''' <summary>ステージ種別:XTY </summary>
    Private Const STAGE_THXY As Integer = 2
    ''' <summary>ステージ種別:UVW </summary>
    Private Const STAGE_UVW As Integer = 3
    ''' <summary>ステージ種別:UVWR </summary>
    Private Const STAGE_UVWR As Integer = 4
    ''' <summary>ステージ種別:XT </summary>
    Private Const STAGE_XTH As Integer = 5

#End Region

    ''' <summary>Yアームステージ X軸 </summary>
    Private Const STAGE_THX As Integer = 6
    ''' <summary>X or Yアームステージ</summary>
    Private Const STAGE_XORY As Integer = 7


    '---------------------------------------------------------------------------
    'カメライメージにおいて移動軸の軸種類

    ''' <summary>移動軸:X軸 </summary>
    Private Const MOVEAXIS_X As Integer = 0
    ''' <summary>移動軸:Y軸 </summary>
    Private Const MOVEAXIS_Y As Integer = 1

    ''' <summary>グリッパーコーディネート：左座標 </summary>
    Private Const COORDINATE_L As Integer = 0

    ''' <summary>グリッパーコーディネート：右座標 </summary>
    Private Const COORDINATE_R As Integer = 1
    '---------------------------------------------------------------------------
    'ROBOT種別
    '---------------------------------------------------------------------------

    ''' <summary>ロボット種別：XYZ </summary>
    Private Const ROBOT_XYZ As Integer = 0

    ''' <summary>ロボット種別：XYZR </summary>
    Private Const ROBOT_XYZR As Integer = 1

    ''' <summary>ロボット種別：XYZWPR </summary>
    Private Const ROBOT_XYZWPR As Integer = 2


    ''' <summary>正の向き(数値) </summary>
    Private Const ROT_POSITIVE As Integer = 1

    ''' <summary>負の向き(数値) </summary>
    Private Const ROT_NEGATIVE As Integer = -1

    ''' <summary>Xステージ　正の向き </summary>
    Private Const X_POSITIVE As Integer = 0

    ''' <summary>Xステージ　負の向き </summary>
    Private Const X_NEGATIVE As Integer = 1

    ''' <summary>Yステージ　正の向き </summary>
    Private Const Y_POSITIVE As Integer = 2

    ''' <summary>Yステージ　負の向き </summary>
    Private Const Y_NEGATIVE As Integer = 3

    ''' <summary>カメライメージ中心固定 </summary>
    Private Const FIXED_POSITION As Integer = 0

    ''' <summary>現在座標固定 </summary>
    Private Const MEASURE_POSITION As Integer = 1

    ''' <summary>カメラ設置場所撮像対象種類 </summary>
    Private Const APP_GRIP_CORRECT As Integer = 0

    ''' <summary>カメラ設置場所Ｐ＆Ｐ </summary>
    Private Const APP_PICK_PLACE As Integer = 1

    ''' <summary>カメラ設置場所(カメラ固定) </summary>
    Private Const CAMERA_MOUNT_FIX As Integer = 0

    ''' <summary>カメラ設置場所(オンハンド) </summary>
    Private Const CAMERA_MOUNT_ONHAND As Integer = 1

    ''' <summary>姿勢の回転軸種別(Euler ZYX) </summary>
    Private Const POSE_EULER_ZYX As Integer = 0

    ''' <summary>姿勢の回転軸種別(Euler ZYZ) </summary>
    Private Const POSE_EULER_ZYZ As Integer = 1

#Region "FirstCalibGroupPanel"

    ''' <summary>並進データ個数の初期値(設定ファイル未定義時) </summary>
    Private Const FIRST_PARADATANUM As Integer = 2

    ''' <summary>回転データ個数の初期値(設定ファイル未定義時) </summary>
    Private Const FIRST_ROTDATANUM As Integer = 1

#End Region

#Region "ParaHeightResize"

    ''' <summary>並進パラメータ化ボタングループが移動してくる高さ </summary>
    Private Const PARA_HEIGHT As Integer = 250

    ''' <summary>回転センタリングシーケンスボタングループが移動してくる高さ </summary>
    Private Const ROT_HEIGHT As Integer = 345

    ''' <summary> OFF </summary>
    Private Const OFF_ As Integer = 0

    ''' <summary> ON </summary>
    Private Const ON_ As Integer = 1

    ''' <summary> 数値設定 </summary>
    Private Const NUM_SET As Integer = 0

    ''' <summary> 図形設定 </summary>
    Private Const FIGURE_SET As Integer = 1

#End Region

    ''' <summary> パラメータ較正を行う</summary>
    Private Const PARA_CORRECT As Integer = 0

    ''' <summary> バックラッシュ補正を行う</summary>
    Private Const BACKLASH_CORRECT As Integer = 0

#End Region


End Class
