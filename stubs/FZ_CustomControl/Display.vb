' Stand-in for the sensor maker's control library FZ_CustomControl: its label, group frame,
' button and tab switch controls, as plain Windows Forms controls.
Namespace FZ_CustomControl

    ''' <summary>A label; bound to an entry, it shows the stored text, or its caption where none is stored.</summary>
    Public Class LabelEx
        Inherits Label
        Implements IDataBound

        Private _dataIdent As String = ""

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
        Public Property TextIdent As String = ""
        Public Property StopChangeEvent As Boolean
        Public Property TransparentBackground As Boolean
        Public Property RefreshWindow As SetupImageWindow
        Public Property PasswordChar As Char

        Friend Sub LoadData() Implements IDataBound.LoadData
            Dim value As String = Nothing
            If TryRead(Me, DataIdent, value) AndAlso value <> "" Then Text = value
        End Sub
    End Class

    ''' <summary>A panel framed in FrameColor with TitleText at its top.</summary>
    Public Class GroupPanel
        Inherits Panel

        Public Property FrameColor As Color = Color.RoyalBlue
        Public Property FrameWidth As Integer = 1
        Public Property TitleColor As Color = Color.Black
        Public Property TitleFont As Font
        Public Property TitleText As String = ""
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim titleFontUsed As Font = If(TitleFont, Font)
            Dim top As Integer = If(TitleText = "", 0, titleFontUsed.Height \ 2)
            If FrameWidth > 0 Then
                Using pen As New Pen(FrameColor, FrameWidth)
                    e.Graphics.DrawRectangle(pen, FrameWidth \ 2, top + FrameWidth \ 2, Width - FrameWidth, Height - top - FrameWidth)
                End Using
            End If
            TextRenderer.DrawText(e.Graphics, TitleText, titleFontUsed, New Point(8, 0), TitleColor, BackColor)
        End Sub
    End Class

    Public Class ImageButton
        Inherits Button

        Public Property BorderColor As Color
        Public Property ButtonStyle As ButtonStyle
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property DropDownMenu As ContextMenuStrip
        Public Property Icon As Image
        Public Property IconDisabled As Image
        Public Property ImageDisabled As Image
        Public Property ImageEnabledOFF As Image
        Public Property ImageEnabledON As Image
        Public Property RefreshWindow As SetupImageWindow
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
    End Class

    ''' <summary>
    ''' A row of buttons, one for each page of TabControl, each selecting its page; it lies over the
    ''' tab control's own page tabs.
    ''' </summary>
    Public Class TabSwitchButtons
        Inherits FlowLayoutPanel

        Private _tabControl As TabControl

        Public Property ButtonImageDisabled As Image
        Public Property ButtonImageOFF As Image
        Public Property ButtonImageON As Image
        Public Property ButtonWidth As Integer = 100

        Public Property TabControl As TabControl
            Get
                Return _tabControl
            End Get
            Set(ByVal value As TabControl)
                If _tabControl IsNot Nothing Then RemoveHandler _tabControl.SelectedIndexChanged, AddressOf ShowSelectedPage
                _tabControl = value
                Controls.Clear()
                If value Is Nothing Then Return
                For i As Integer = 0 To value.TabPages.Count - 1
                    Dim pageIndex As Integer = i
                    Dim button As New Button With {.Text = value.TabPages(i).Text, .Width = ButtonWidth, .Height = Height - 6,
                                                   .BackgroundImageLayout = ImageLayout.Stretch}
                    AddHandler button.Click, Sub() _tabControl.SelectedIndex = pageIndex
                    Controls.Add(button)
                Next
                AddHandler value.SelectedIndexChanged, AddressOf ShowSelectedPage
                ShowSelectedPage(Me, EventArgs.Empty)
                BringToFront()
            End Set
        End Property

        Private Sub ShowSelectedPage(ByVal sender As Object, ByVal e As EventArgs)
            For i As Integer = 0 To Controls.Count - 1
                Controls(i).BackgroundImage = If(i = _tabControl.SelectedIndex, ButtonImageON, ButtonImageOFF)
            Next
        End Sub
    End Class

End Namespace
