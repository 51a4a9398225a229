' Stand-in for Binarymission's BinaryExtendedText (WinFormControls.TextControls): a plain TextBox;
' the border and password-look properties are kept and have no effect.
Namespace Binarymission.WinFormControls.TextControls

    Public Enum BorderState
        [Default]
        None
        NoBorder
        Never
        NeverDraw
        Standard
        Show
        Always
        Automatic
        OnlyOnHover
        BorderAllAround
        DotBorderAround
        DrawAllExceptTheBottomBorder
        NormalBorderWhenControlIsNotInFocus
    End Enum

    Public Class BinaryExtendedText
        Inherits TextBox

        Public Property BorderColor As Color
        Public Property BorderColorWhenControlIsNotInFocus As Color
        Public Property DotBorderDepth As Integer
        Public Property DotBorderGap As Integer
        Public Property DrawBorder As BorderState
        Public Property ExtendedState As Boolean
        Public Property ShowBorderAlways As Boolean
        Public Property UseEnhancedPasswordChar As Boolean
    End Class

End Namespace
