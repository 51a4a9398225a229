' Stand-in for Binarymission's panel bar parts (WinFormControls.NavigationControls): the
' BinaryPanelBarButton is a plain Button showing ButtonText, and BinaryPanelBarControlActionList
' (the bar's designer action list) an empty class; looks properties have no effect.
Namespace Binarymission.WinFormControls.NavigationControls

    Public Enum BorderStyle
        Bevel
    End Enum

    Public Enum ItemColorRenderingStyle
        DarkGradient
    End Enum

    Public Class BinaryPanelBarButton
        Inherits Button

        Public Property ButtonBorderStyle As BorderStyle
        Public Property ButtonImage As Image
        Public Property ButtonSmallImage As Image
        Public Property ContainedPanel As Panel
        Public Property EndColor As Color
        Public Property ItemColorRenderingStyle As ItemColorRenderingStyle
        Public Property NotAvailableForUse As Boolean
        Public Property ParentControl As Control
        Public Property StartColor As Color
        Public Property WirePanelBarButtonClickEventToBaseBarButton As Boolean

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

End Namespace

Namespace Binarymission.WinFormControls.NavigationControls.HelperObjects.Designers

    Public Class BinaryPanelBarControlActionList
    End Class

End Namespace
