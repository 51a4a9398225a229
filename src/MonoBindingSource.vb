''' <summary>
''' For Mono: a BindingSource that raises PositionChanged as .NET does. Mono raises it on every list
''' reset, also when an empty list stays without a position, so a handler that clears the form and
''' binds the list anew would call itself without end.
''' </summary>
Public Class MonoBindingSource
    Inherits System.Windows.Forms.BindingSource

    Private _lastPosition As Integer = -1

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub OnPositionChanged(ByVal e As EventArgs)
        If Position = -1 AndAlso _lastPosition = -1 Then Return
        _lastPosition = Position
        MyBase.OnPositionChanged(e)
    End Sub

End Class
