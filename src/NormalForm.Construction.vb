' Builds the form through InitializeComponent and, on disposal, releases the designer components
' container before handing off to the base form's disposal.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナで必要です。

    Dim listIndex As Integer = 0
    Dim listIndexTarget As Integer = 0
    Dim _updateFlag As Integer = 0
    Dim _itemCheckFlag As Integer = 0

    Dim _jumpIdent As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when disposal comes from the finalizer or when no components container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
