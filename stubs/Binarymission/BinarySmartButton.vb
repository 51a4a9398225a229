' Stand-in for Binarymission's BinarySmartButton (WinFormControls.BinarySmartButtonSuite) and its
' context-menu settings (WinFormControls.MenuControl): a plain Button; the theme, drop-down menu
' and colour properties are kept and have no effect.
Namespace Binarymission.WinFormControls.MenuControl

    Public Enum MenuItemSelectionColorRenderingStyle
        Flat
        AntiAliasing
        RoundedCorners
        BlendBackGroundWithSelectionColor
        PaintingStyleWithOrangeBorder
    End Enum

    ''' <summary>Colours and style of a smart button's drop-down menu.</summary>
    Public Class ContextMenuRenderingProperties
        Public Property MenuItemBackgroundColor As Color
        Public Property MenuItemBorderColor As Color
        Public Property MenuItemRenderingStyle As MenuItemSelectionColorRenderingStyle
        Public Property MenuItemSelectionColor As Color
        Public Property MenuSideBarRenderingColor As Color
        Public Property SmoothenSelectionColorRendering As Boolean
        Public Property UseGradientPainting As Boolean
    End Class

End Namespace

Namespace Binarymission.WinFormControls.BinarySmartButtonSuite

    Public Enum XPThemes
        [Default]
        Default_XP
        Keep
        Metallic
    End Enum

    Public Class BinarySmartButton
        Inherits Button

        Public ReadOnly Property ContextMenuProperties As New MenuControl.ContextMenuRenderingProperties
        Public Property DefaultTheme As Boolean
        Public Property DrawMenuButtonSeparator As Boolean
        Public Property DropDownArrowMarkColor As Color
        Public Property DropDownMenuItems As ToolStripItem()
        Public Property MenuButtonSeparatorColor As Color
        Public Property MenuButtonSeparatorLineHeight As Integer
        Public Property TextStringFormat As StringFormat
        Public Property TransparentColor As Color
        Public Property UseCustomDefinedPropertiesForRenderingContextMenu As Boolean
        Public Property UseCustomTextStringFormat As Boolean
        Public Property UseUserDefinedColorForArrowMark As Boolean
        Public Property UseUserDefinedColorForMenuButtonSeparator As Boolean
        Public Property XPTheme As XPThemes
    End Class

End Namespace
