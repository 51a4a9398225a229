' Stand-in for Binarymission's BinaryNumericUpDown (WinFormControls.BinaryUpDown): a plain
' NumericUpDown; the border and arrow colour properties are kept and have no effect.
Namespace Binarymission.WinFormControls.BinaryUpDown

    Public Class BinaryNumericUpDown
        Inherits NumericUpDown

        Public Property BorderColor As Color
        Public Property ShowBorderAlways As Boolean
        Public Property UpDownArrowPressedBackColor As Color
        Public Property UpDownArrowsColor As Color
        Public Property UpDownButtonNormalBackColor As Color
        Public Property UpDownButtonOnFocusBackColor As Color
    End Class

End Namespace
