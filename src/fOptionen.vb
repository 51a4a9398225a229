''' <summary>
''' "Einstellungen": hosts the option pages that no other screen shows, the search mode of the
''' name searches (uc_Suchoptionen, My.Settings.SuchOptionen) and the body surface area formula
''' (Uc_OptionenBerechnung). Each page saves with its own button.
''' </summary>
Public Class fOptionen

End Class
