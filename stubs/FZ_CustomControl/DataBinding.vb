' Stand-in for the sensor maker's control library FZ_CustomControl: its enumerations and the
' binding of a control to an entry (DataIdent) of its unit's data in the host.
Namespace FZ_CustomControl

    ''' <summary>Kind of a control's entry; a control of kind None reads and writes no data.</summary>
    Public Enum DATATYPE
        [STRING] = 0
        Str = 0
        RtSTRING = 0
        GENERAL = 0
        NUMERIC = 1
        INT = 1
        REAL = 1
        Dbl = 1
        ACCEPT_NUM_DBL = 1
        longType = 1
        shortType = 1
        [ENUM] = 1
        BOOL = 1
        BING_BLN = 1
        None = 4
        DATATYPE_NONE = 4
        READ_ONLY = 4
    End Enum

    Public Enum ARRAYSTYLE
        NON
        NON_ARRAY
        Nom
        ONEDIMENSION_UNIT
        TONARRAY
    End Enum

    Public Enum ButtonStyle
        NONE
        DefaultStyle
        DisplayType01
        Normal
    End Enum

    Public Enum CursorState
        NORMAL
    End Enum

    Public Enum FigEditMode
        FigureList
        FigEditPanel
    End Enum

    Public Class FigEditModeEventArgs
        Inherits EventArgs

        Public Sub New(ByVal mode As FigEditMode)
            Me.Mode = mode
        End Sub

        Public ReadOnly Property Mode As FigEditMode
    End Class

    ''' <summary>
    ''' A control bound to an entry of its unit's data: the unit UnitNo, or its form's unit where
    ''' UnitNo is -1. LoadData shows the stored entry; the form calls it once it has loaded.
    ''' </summary>
    Friend Interface IDataBound
        Property DataType As DATATYPE
        Property UnitNo As Integer
        Sub LoadData()
    End Interface

    Friend Module UnitData

        Private Function BoundUnit(ByVal control As IDataBound, ByVal ident As String) As Integer
            Dim form As FZ_FormBase.FZ_FormBase = TryCast(DirectCast(control, Control).FindForm(), FZ_FormBase.FZ_FormBase)
            If form Is Nothing OrElse control.DataType = DATATYPE.None OrElse String.IsNullOrEmpty(ident) Then Return -1
            Return If(control.UnitNo >= 0, control.UnitNo, form.unitNo)
        End Function

        ''' <summary>Sets a control's DataIdent; a changed ident shows the entry stored under it.</summary>
        Public Sub ChangeIdent(ByVal control As IDataBound, ByRef dataIdent As String, ByVal value As String)
            If value = dataIdent Then Return
            dataIdent = value
            control.LoadData()
        End Sub

        ''' <summary>
        ''' Reads the entry as the host answers it: the stored text, or "" (a number: 0) where the unit
        ''' holds none; False where the control is unbound.
        ''' </summary>
        Public Function TryRead(ByVal control As IDataBound, ByVal ident As String, ByRef value As String) As Boolean
            Dim unitNo As Integer = BoundUnit(control, ident)
            If unitNo < 0 Then Return False
            FZ_FormBase.FZ_FormBase.GetUnitData(unitNo, ident, value)
            Return True
        End Function

        Public Sub Write(ByVal control As IDataBound, ByVal ident As String, ByVal value As String)
            Dim unitNo As Integer = BoundUnit(control, ident)
            If unitNo >= 0 Then FZ_FormBase.FZ_FormBase.WriteUnitData(unitNo, ident, value)
        End Sub

        Public Function ToNumber(ByVal text As String) As Double
            Return FZ_FormBase.FZ_FormBase.ToNumber(text)
        End Function

        Public Function FromNumber(ByVal value As Double) As String
            Return FZ_FormBase.FZ_FormBase.FromNumber(value)
        End Function

    End Module

End Namespace
