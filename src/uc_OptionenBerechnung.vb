''' <summary>
''' Declares a user control class with no members of its own.
''' </summary>
Public Class Uc_OptionenBerechnung

End Class
