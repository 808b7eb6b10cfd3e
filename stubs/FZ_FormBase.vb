' Stand-in for the host application's form base class FZ_FormBase.FZ_FormBase (host API).
' The sensor application is not rebuilt: this class holds its scenes in memory, loaded from and
' saved to a plain text scene file (format in README.md), and answers the calls that a settings
' dialog makes for its unit (unitNo) in the current scene.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace FZ_FormBase

    Public Class FZ_FormBase
        Inherits Form

        Public Enum UnitInfoKind
            Exist
        End Enum

        ''' <summary>The host's query of disabled units; sceneNo -1 is the current scene.</summary>
        Public NotInheritable Class DisableUnit
            Public Shared Function GetDisableUnit(ByVal unitNo As Integer) As Integer
                Return GetDisableUnit(-1, unitNo)
            End Function

            Public Shared Function GetDisableUnit(ByVal sceneNo As Integer, ByVal unitNo As Integer) As Integer
                Dim unit As SceneUnit = FindUnit(sceneNo, unitNo)
                Return If(unit IsNot Nothing AndAlso unit.Disabled, 1, 0)
            End Function
        End Class

        ''' <summary>The host's message box.</summary>
        Public NotInheritable Class MessageDialog
            Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
                Return MessageBox.Show(text, caption, buttons)
            End Function
        End Class

        Friend Class Figure
            Public Kind As Integer
            Public Data As Integer()
        End Class

        Friend Class SceneUnit
            Public ItemIdent As String
            Public Title As String
            Public Disabled As Boolean
            Public ReadOnly Data As New Dictionary(Of String, String)
            Public ReadOnly Figures As New SortedDictionary(Of Integer, Figure)
        End Class

        Friend Class Scene
            Public Title As String
            Public ReadOnly Units As New List(Of SceneUnit)
        End Class

        Friend Shared ReadOnly Scenes As New List(Of Scene)
        Private Shared _currentSceneNo As Integer
        Private Shared ReadOnly TextTables As New Dictionary(Of String, Dictionary(Of String, String))

        Private _unitNo As Integer = -1

        ''' <summary>
        ''' The unit this form sets up. A form opened by another form without a unit of its own works
        ''' on its owner's unit.
        ''' </summary>
        Public Property unitNo As Integer
            Get
                Dim ownerForm As FZ_FormBase = TryCast(Owner, FZ_FormBase)
                If _unitNo = -1 AndAlso ownerForm IsNot Nothing Then Return ownerForm.unitNo
                Return _unitNo
            End Get
            Set(ByVal value As Integer)
                _unitNo = value
            End Set
        End Property

#Region "Scene file"

        ''' <summary>Reads the host's scenes from a scene file.</summary>
        Public Shared Sub LoadSceneFile(ByVal path As String)
            Scenes.Clear()
            _currentSceneNo = 0
            Dim unit As SceneUnit = Nothing
            For Each line As String In File.ReadAllLines(path, Encoding.UTF8)
                Dim text As String = line.Trim()
                If text = "" OrElse text.StartsWith("#") Then Continue For
                Dim parts As String() = text.Split(New Char() {" "c}, 2)
                Dim rest As String = If(parts.Length > 1, parts(1), "")
                Select Case parts(0)
                    Case "current"
                        _currentSceneNo = CInt(rest)
                    Case "scene"
                        Scenes.Add(New Scene With {.Title = rest})
                    Case "unit"
                        Dim words As String() = rest.Split(New Char() {" "c}, 2)
                        unit = New SceneUnit With {.ItemIdent = words(0), .Title = If(words.Length > 1, words(1), "")}
                        Scenes(Scenes.Count - 1).Units.Add(unit)
                    Case "disabled"
                        unit.Disabled = True
                    Case "figure"
                        Dim words As String() = rest.Split(New Char() {" "c}, 3)
                        Dim values As String = If(words.Length > 2, words(2), "")
                        unit.Figures(CInt(words(0))) = New Figure With {
                            .Kind = CInt(words(1)),
                            .Data = values.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) CInt(v)).ToArray()}
                    Case Else
                        Dim eq As Integer = text.IndexOf("="c)
                        unit.Data(text.Substring(0, eq)) = text.Substring(eq + 1)
                End Select
            Next
        End Sub

        ''' <summary>Writes the host's scenes to a scene file.</summary>
        Public Shared Sub SaveSceneFile(ByVal path As String)
            Dim sb As New StringBuilder()
            sb.AppendLine("current " & _currentSceneNo.ToString())
            For Each scene As Scene In Scenes
                sb.AppendLine().AppendLine("scene " & scene.Title)
                For Each unit As SceneUnit In scene.Units
                    sb.AppendLine().AppendLine("unit " & unit.ItemIdent & " " & unit.Title)
                    If unit.Disabled Then sb.AppendLine("disabled")
                    For Each fig As KeyValuePair(Of Integer, Figure) In unit.Figures
                        sb.AppendLine(String.Format("figure {0} {1} {2}", fig.Key, fig.Value.Kind, String.Join(",", fig.Value.Data)).TrimEnd())
                    Next
                    For Each entry As KeyValuePair(Of String, String) In unit.Data
                        sb.AppendLine(entry.Key & "=" & entry.Value)
                    Next
                Next
            Next
            File.WriteAllText(path, sb.ToString(), New UTF8Encoding(False))
        End Sub

        Friend Shared Function FindUnit(ByVal sceneNo As Integer, ByVal unitNo As Integer) As SceneUnit
            If sceneNo = -1 Then sceneNo = _currentSceneNo
            If sceneNo < 0 OrElse sceneNo >= Scenes.Count Then Return Nothing
            Dim units As List(Of SceneUnit) = Scenes(sceneNo).Units
            If unitNo < 0 OrElse unitNo >= units.Count Then Return Nothing
            Return units(unitNo)
        End Function

        ''' <summary>Reads an entry of a unit of the current scene; False where the unit holds none.</summary>
        Friend Shared Function ReadUnitData(ByVal unitNo As Integer, ByVal ident As String, ByRef value As String) As Boolean
            Dim unit As SceneUnit = FindUnit(-1, unitNo)
            Return unit IsNot Nothing AndAlso unit.Data.TryGetValue(ident, value)
        End Function

        Friend Shared Sub WriteUnitData(ByVal unitNo As Integer, ByVal ident As String, ByVal value As String)
            FindUnit(-1, unitNo).Data(ident) = value
        End Sub

        Friend Shared Function ToNumber(ByVal text As String) As Double
            Dim value As Double
            Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, value)
            Return value
        End Function

        Friend Shared Function FromNumber(ByVal value As Double) As String
            Return value.ToString("R", CultureInfo.InvariantCulture)
        End Function

#End Region

#Region "Host API"

        Public Shared Function GetUnitItemIdent(ByVal unitNo As Integer) As String
            Return GetUnitItemIdent(-1, unitNo)
        End Function

        Public Shared Function GetUnitItemIdent(ByVal sceneNo As Integer, ByVal unitNo As Integer) As String
            Dim unit As SceneUnit = FindUnit(sceneNo, unitNo)
            Return If(unit Is Nothing, "", unit.ItemIdent)
        End Function

        Public Shared Function GetUnitTitle(ByVal unitNo As Integer) As String
            Dim unit As SceneUnit = FindUnit(-1, unitNo)
            Return If(unit Is Nothing, "", unit.Title)
        End Function

        Public Function GetUnitInfo(ByVal unitNo As Integer, ByVal kind As UnitInfoKind) As Integer
            Return If(FindUnit(-1, unitNo) IsNot Nothing, 1, 0)
        End Function

        Public Shared Sub GetUnitData(ByVal unitNo As Integer, ByVal ident As String, ByRef value As String)
            If Not ReadUnitData(unitNo, ident, value) Then value = ""
        End Sub

        Public Function get_UnitDataN(ByVal ident As String) As Double
            Return ToNumber(get_UnitDataS(ident))
        End Function

        Public Sub set_UnitDataN(ByVal ident As String, ByVal value As Double)
            WriteUnitData(unitNo, ident, FromNumber(value))
        End Sub

        Public Function get_UnitDataS(ByVal ident As String) As String
            Dim value As String = ""
            GetUnitData(unitNo, ident, value)
            Return value
        End Function

        Public Sub GetUnitFigure(ByVal figNo As Integer, ByRef kind As Integer, ByRef data As Integer())
            Dim fig As Figure = Nothing
            If FindUnit(-1, unitNo).Figures.TryGetValue(figNo, fig) Then
                kind = fig.Kind
                data = CType(fig.Data.Clone(), Integer())
            Else
                kind = 0
                data = New Integer() {}
            End If
        End Sub

        Public Sub SetUnitFigure(ByVal figNo As Integer, ByVal data As Integer())
            Dim figures As SortedDictionary(Of Integer, Figure) = FindUnit(-1, unitNo).Figures
            If Not figures.ContainsKey(figNo) Then figures(figNo) = New Figure()
            figures(figNo).Data = CType(data.Clone(), Integer())
        End Sub

        ''' <summary>
        ''' Text of the dialog's own text table: the resource Text.txt of the form's assembly and
        ''' namespace, one ident, a tab and its text a line.
        ''' </summary>
        Public Function GetText(ByVal ident As String) As String
            Dim name As String = Me.GetType().Namespace & ".Text.txt"
            Dim table As Dictionary(Of String, String) = Nothing
            If Not TextTables.TryGetValue(name, table) Then
                table = New Dictionary(Of String, String)()
                Using reader As New StreamReader(Me.GetType().Assembly.GetManifestResourceStream(name), Encoding.UTF8)
                    Do While reader.Peek() >= 0
                        Dim line As String = reader.ReadLine()
                        Dim tab As Integer = line.IndexOf(ControlChars.Tab)
                        If tab > 0 Then table(line.Substring(0, tab)) = line.Substring(tab + 1)
                    Loop
                End Using
                TextTables(name) = table
            End If
            Dim text As String = Nothing
            Return If(table.TryGetValue(ident, text), text, ident)
        End Function

#End Region

        ''' <summary>Bound controls show their unit's data once the form has loaded.</summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            LoadControls(Controls)
        End Sub

        Private Shared Sub LoadControls(ByVal controls As Control.ControlCollection)
            For Each child As Control In controls
                Dim bound As FZ_CustomControl.IDataBound = TryCast(child, FZ_CustomControl.IDataBound)
                If bound IsNot Nothing Then bound.LoadData()
                LoadControls(child.Controls)
            Next
        End Sub

    End Class

End Namespace
