' Stand-in for Binarymission's BinaryCheckBox and BinaryRadioButton (WinFormControls.BinaryButtonSuite):
' a plain CheckBox and RadioButton; the colour properties are kept and have no effect.
Namespace Binarymission.WinFormControls.BinaryButtonSuite

    Public Class BinaryCheckBox
        Inherits CheckBox

        Public Property CustomBackColor As Color
        Public Property NormalControlColor As Color
        Public Property OnFocusControlColor As Color
    End Class

    Public Class BinaryRadioButton
        Inherits RadioButton

        Public Property CustomBackColor As Color
        Public Property NormalBorderColor As Color
        Public Property OnFocusControlColor As Color
    End Class

End Namespace
