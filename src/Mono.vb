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

''' <summary>
''' For Mono: its Binding constructor drops the formattingEnabled argument, so the designer's
''' bindings, all made with True, would throw where .NET reports a value that a control cannot
''' show (a new record's empty date) or parse. This switches formatting on as the designer asked.
''' </summary>
Module MonoBindings

    ''' <summary>
    ''' For a binding that the code adds itself, since Add pushes the value at once.
    ''' </summary>
    Function Formatted(ByVal b As Binding) As Binding
        b.FormattingEnabled = True
        Return b
    End Function

    Sub EnableFormatting(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            b.FormattingEnabled = True
        Next
        For Each child As Control In c.Controls
            EnableFormatting(child)
        Next
    End Sub

End Module
