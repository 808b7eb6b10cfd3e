' Stand-in for the host application's processing item form ProcItemForm.ProcItemForm (host API):
' the unit data of the form's unit by identifier, the host's refresh call and its parameter list.
' The parameter list itself is not rebuilt: a parameter is named as the scene file lists it, and
' a jump to it is printed with its ident.
Namespace ProcItemForm

    Public Class ProcItemForm
        Inherits FZ_PanDAForm.FZ_PanDAForm

        ''' <summary>A number of the form's unit; a number and a string of one ident are one entry.</summary>
        Public Shadows Property UnitDataN(ByVal ident As String) As Double
            Get
                Return get_UnitDataN(ident)
            End Get
            Set(ByVal value As Double)
                set_UnitDataN(ident, value)
            End Set
        End Property

        Public Shadows ReadOnly Property UnitDataS(ByVal ident As String) As String
            Get
                Return get_UnitDataS(ident)
            End Get
        End Property

        ''' <summary>Called by the host when the unit's data has changed outside the dialog.</summary>
        Public Overridable Function UpdateTargetData() As Integer
            Return 0
        End Function

        Public Function GetListedParameterName(ByVal ident As String) As String
            Return ident
        End Function

        Public Sub JumpToParameterList(ByVal ident As String)
            Console.WriteLine("JumpToParameterList " & ident)
        End Sub

    End Class

End Namespace
