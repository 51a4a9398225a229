''' <summary>
''' One staff member of MitarbeiterListe, as InitMitarbeiter reads it: id, display name and
''' whether today lies in the active period.
''' </summary>
Public Class Mitarbeiter
    Public mitID As Integer
    Public MitName As String
    Public mitaktiv As Boolean

End Class
