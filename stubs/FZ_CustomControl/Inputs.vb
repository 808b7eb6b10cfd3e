' Stand-in for the sensor maker's control library FZ_CustomControl: its input controls, as plain
' Windows Forms controls bound to an entry of their unit's data. Each shows the entry as the host
' answers it (0 or "" where the unit holds none) when its form loads and when its DataIdent
' changes, without a change event, and stores the user's change before it raises its change
' event. A value set from code raises no change event either.
Imports System.Globalization

Namespace FZ_CustomControl

    ''' <summary>Checked where the stored entry equals Value; checking it stores Value.</summary>
    Public Class RadioButtonEx
        Inherits RadioButton
        Implements IDataBound

        Private _dataIdent As String = ""
        Private _loading As Boolean

        Public Property DataIdent As String
            Get
                Return _dataIdent
            End Get
            Set(ByVal value As String)
                ChangeIdent(Me, _dataIdent, value)
            End Set
        End Property

        Public Property DataType As DATATYPE Implements IDataBound.DataType
        Public Property UnitNo As Integer = -1 Implements IDataBound.UnitNo
        Public Property Value As Integer
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property RefreshWindow As SetupImageWindow

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim stored As String = Nothing
            If Not TryRead(Me, DataIdent, stored) Then Return
            _loading = True
            Checked = (ToNumber(stored) = Value)
            _loading = False
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If _loading Then Return
            If Checked Then Write(Me, DataIdent, Value.ToString())
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>Checked where the stored entry equals ValueOn; stores ValueOn or ValueOff.</summary>
    Public Class CheckBoxEx
        Inherits CheckBox
        Implements IDataBound

        Private _dataIdent As String = ""
        Private _loading As Boolean

        Public Property DataIdent As String
            Get
                Return _dataIdent
            End Get
            Set(ByVal value As String)
                ChangeIdent(Me, _dataIdent, value)
            End Set
        End Property

        Public Property DataType As DATATYPE Implements IDataBound.DataType
        Public Property UnitNo As Integer = -1 Implements IDataBound.UnitNo
        Public Property ValueOn As Integer = 1
        Public Property ValueOff As Integer
        Public Property TextIdent As String = ""
        Public Property RefreshWindow As SetupImageWindow

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim stored As String = Nothing
            If Not TryRead(Me, DataIdent, stored) Then Return
            _loading = True
            Checked = (ToNumber(stored) = ValueOn)
            _loading = False
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If _loading Then Return
            Write(Me, DataIdent, If(Checked, ValueOn, ValueOff).ToString())
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>Selects the item whose index is stored; stores the selected index.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Implements IDataBound

        Private _dataIdent As String = ""
        Private _loading As Boolean

        Public Property DataIdent As String
            Get
                Return _dataIdent
            End Get
            Set(ByVal value As String)
                ChangeIdent(Me, _dataIdent, value)
            End Set
        End Property

        Public Property DataType As DATATYPE Implements IDataBound.DataType
        Public Property UnitNo As Integer = -1 Implements IDataBound.UnitNo
        Public Property RefreshWindow As SetupImageWindow

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim stored As String = Nothing
            If Not TryRead(Me, DataIdent, stored) Then Return
            Dim index As Integer = CInt(ToNumber(stored))
            If index < -1 OrElse index >= Items.Count Then Return
            _loading = True
            SelectedIndex = index
            _loading = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If _loading Then Return
            Write(Me, DataIdent, SelectedIndex.ToString())
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' Lists the units of scene SceneNo (-1: the current scene) as "N.title", after NothingString
    ''' where SupportNothing; selects the stored unit number and stores the chosen one, -1 for none.
    ''' </summary>
    Public Class UnitComboBox
        Inherits ComboBox
        Implements IDataBound

        Private _dataIdent As String = ""
        Private _loading As Boolean
        Private ReadOnly _unitNos As New List(Of Integer)()

        Public Property DataIdent As String
            Get
                Return _dataIdent
            End Get
            Set(ByVal value As String)
                ChangeIdent(Me, _dataIdent, value)
            End Set
        End Property

        Public Property DataType As DATATYPE Implements IDataBound.DataType
        Public Property UnitNo As Integer = -1 Implements IDataBound.UnitNo
        Public Property SceneNo As Integer = -1
        Public Property NothingString As String = ""
        Public Property SupportNothing As Boolean
        Public Property FilterCategories As Integer()
        Public Property FilterCategory As Integer
        Public Property FilterItemName As String = ""
        Public Property ItemNo As Integer = -1
        Public Property MaxUnitNo As Integer = -1
        Public Property MinUnitNo As Integer = -1
        Public Property RefreshEnabled As Boolean
        Public Property RefreshWindow As SetupImageWindow
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim stored As String = Nothing
            If Not TryRead(Me, DataIdent, stored) Then Return
            _loading = True
            Items.Clear()
            _unitNos.Clear()
            If SupportNothing Then
                Items.Add(NothingString)
                _unitNos.Add(-1)
            End If
            Dim unitNo As Integer = 0
            Dim unit As FZ_FormBase.FZ_FormBase.SceneUnit = FZ_FormBase.FZ_FormBase.FindUnit(SceneNo, unitNo)
            Do While unit IsNot Nothing
                Items.Add(unitNo.ToString() & "." & unit.Title)
                _unitNos.Add(unitNo)
                unitNo += 1
                unit = FZ_FormBase.FZ_FormBase.FindUnit(SceneNo, unitNo)
            Loop
            SelectedIndex = _unitNos.IndexOf(CInt(ToNumber(stored)))
            _loading = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If _loading Then Return
            If SelectedIndex >= 0 Then Write(Me, DataIdent, _unitNos(SelectedIndex).ToString())
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' A number box: shows Value with DecimalDigits decimals; a number that the user types within
    ''' MinValue to MaxValue becomes Value and is stored.
    ''' </summary>
    Public Class NumericBox
        Inherits TextBox
        Implements IDataBound

        Private _dataIdent As String = ""
        Private _value As Double
        Private _showing As Boolean

        Public Event ValueChanged As EventHandler

        Public Property DataIdent As String
            Get
                Return _dataIdent
            End Get
            Set(ByVal value As String)
                ChangeIdent(Me, _dataIdent, value)
            End Set
        End Property

        Public Property DataType As DATATYPE Implements IDataBound.DataType
        Public Property UnitNo As Integer = -1 Implements IDataBound.UnitNo
        Public Property DecimalDigits As Integer
        Public Property MaxValue As Double = Double.MaxValue
        Public Property MinValue As Double = Double.MinValue
        Public Property Measurement As Double
        Public Property TextIdent As String = ""
        Public Property StopChangeEvent As Boolean
        Public Property TransparentBackground As Boolean
        Public Property RefreshWindow As SetupImageWindow

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(ByVal value As Double)
                _showing = True
                Text = value.ToString("F" & DecimalDigits.ToString(), CultureInfo.InvariantCulture)
                _showing = False
                _value = value
            End Set
        End Property

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim stored As String = Nothing
            If TryRead(Me, DataIdent, stored) Then Value = ToNumber(stored)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim typed As Double
            If _showing OrElse Not Double.TryParse(Text, NumberStyles.Float, CultureInfo.InvariantCulture, typed) Then Return
            If typed < MinValue OrElse typed > MaxValue Then Return
            _value = typed
            Write(Me, DataIdent, FromNumber(typed))
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A number box with push buttons in the library; here the number box alone.</summary>
    Public Class ValueSetControl
        Inherits NumericBox

        Public Property AdjustMode As ARRAYSTYLE
        Public Property Interval As Integer
        Public Property PushChange As Double
        Public Property PushMargin As Integer
    End Class

    ''' <summary>A lower and an upper number, bound to DataIdentLow and DataIdentUpp.</summary>
    Public Class LimitBox
        Inherits Panel

        Private ReadOnly _low As New NumericBox With {.Name = "Low", .Dock = DockStyle.Left}
        Private ReadOnly _upp As New NumericBox With {.Name = "Upp", .Dock = DockStyle.Right}

        Public Event ValueChangedLow As EventHandler
        Public Event ValueChangedUpp As EventHandler

        Public Sub New()
            Controls.Add(_low)
            Controls.Add(_upp)
            AddHandler _low.ValueChanged, Sub(sender, e) RaiseEvent ValueChangedLow(Me, e)
            AddHandler _upp.ValueChanged, Sub(sender, e) RaiseEvent ValueChangedUpp(Me, e)
        End Sub

        Public Property DataIdentLow As String
            Get
                Return _low.DataIdent
            End Get
            Set(ByVal value As String)
                _low.DataIdent = value
            End Set
        End Property

        Public Property DataIdentUpp As String
            Get
                Return _upp.DataIdent
            End Get
            Set(ByVal value As String)
                _upp.DataIdent = value
            End Set
        End Property

        Public Property LowValue As Double
            Get
                Return _low.Value
            End Get
            Set(ByVal value As Double)
                _low.Value = value
            End Set
        End Property

        Public Property UppValue As Double
            Get
                Return _upp.Value
            End Get
            Set(ByVal value As Double)
                _upp.Value = value
            End Set
        End Property

        Public Property DataType As DATATYPE
            Get
                Return _low.DataType
            End Get
            Set(ByVal value As DATATYPE)
                _low.DataType = value
                _upp.DataType = value
            End Set
        End Property

        Public Property UnitNo As Integer
            Get
                Return _low.UnitNo
            End Get
            Set(ByVal value As Integer)
                _low.UnitNo = value
                _upp.UnitNo = value
            End Set
        End Property

        Public Property DecimalDigits As Integer
            Get
                Return _low.DecimalDigits
            End Get
            Set(ByVal value As Integer)
                _low.DecimalDigits = value
                _upp.DecimalDigits = value
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return _low.MaxValue
            End Get
            Set(ByVal value As Double)
                _low.MaxValue = value
                _upp.MaxValue = value
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return _low.MinValue
            End Get
            Set(ByVal value As Double)
                _low.MinValue = value
                _upp.MinValue = value
            End Set
        End Property

        Public Property ArrayMode As ARRAYSTYLE
        Public Property DataIdent As String = ""
        Public Property ZeroPaddingIgnored As Boolean
        Public Property TextIdent As String = ""
        Public Property StopChangeEvent As Boolean
        Public Property TransparentBackground As Boolean
        Public Property RefreshWindow As SetupImageWindow

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            _low.Width = Width \ 2 - 2
            _upp.Width = Width \ 2 - 2
        End Sub
    End Class

    ''' <summary>A range slider in the library; here a LimitBox that also raises ValueChanged.</summary>
    Public Class LimitSlider
        Inherits LimitBox

        Public Event ValueChanged As EventHandler

        Public Property Interval As Integer
        Public Property LargeChange As Double
        Public Property SmallChange As Double
        Public Property TickFrequency As Double
        Public Property TickStyle As TickStyle
        Public Property SliderPosReverse As Boolean
        Public Property SliderStyle As ARRAYSTYLE
        Public Property PushMargin As Integer

        Private Sub RaiseValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ValueChangedLow, Me.ValueChangedUpp
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>An expression box: Caption and the stored expression string, CalculateStr.</summary>
    Public Class CalculationBox
        Inherits Panel
        Implements IDataBound

        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Left, .AutoSize = True}
        Private ReadOnly _expression As New TextBox With {.Name = "Expression", .Dock = DockStyle.Fill}
        Private _dataIdent As String = ""
        Private _showing As Boolean

        Public Event CalculateChanged As EventHandler

        Public Sub New()
            Controls.Add(_expression)
            Controls.Add(_caption)
            AddHandler _expression.TextChanged, AddressOf ExpressionTyped
        End Sub

        Public Property DataIdent As String
            Get
                Return _dataIdent
            End Get
            Set(ByVal value As String)
                ChangeIdent(Me, _dataIdent, value)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(ByVal value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property CalculateStr As String
            Get
                Return _expression.Text
            End Get
            Set(ByVal value As String)
                _showing = True
                _expression.Text = value
                _showing = False
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return _expression.MaxLength
            End Get
            Set(ByVal value As Integer)
                _expression.MaxLength = value
            End Set
        End Property

        Public Property DataType As DATATYPE Implements IDataBound.DataType
        Public Property UnitNo As Integer = -1 Implements IDataBound.UnitNo
        Public Property TextIdent As String = ""
        Public Property StopChangeEvent As Boolean
        Public Property TransparentBackground As Boolean
        Public Property RefreshWindow As SetupImageWindow

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim stored As String = Nothing
            If TryRead(Me, DataIdent, stored) Then CalculateStr = stored
        End Sub

        Private Sub ExpressionTyped(ByVal sender As Object, ByVal e As EventArgs)
            If _showing Then Return
            Write(Me, DataIdent, _expression.Text)
            RaiseEvent CalculateChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
