''' <summary>
''' Loads patients flagged active whose tblVerordnungsZyklen reference is not Nothing, ordered by
''' patNummer, and wraps each row in a clsPatient.
''' </summary>
Public Class clsAktivePatientenListe
    Private _aktivePatienten As ObjectModel.Collection(Of clsPatient)
    Public Sub New()
        Dim db As New PersonenDataContext
        Dim gPatienten = From p In db.tblPatienten Order By p.patNummer
            Where p.pataktiv And p.tblVerordnungsZyklen IsNot Nothing
        ' If nothing matches, the collection is never created, so aktivePatienten returns Nothing
        ' rather than an empty list.
        If gPatienten.Count > 0 Then
            _aktivePatienten = New ObjectModel.Collection(Of clsPatient)
            For Each p As tblPatienten In gPatienten
                Dim clsP As New clsPatient(p)
                _aktivePatienten.Add(clsP)
            Next
        End If
    End Sub
    Public ReadOnly Property aktivePatienten As ObjectModel.Collection(Of clsPatient)
        Get
            Return _aktivePatienten
        End Get
    End Property
End Class
