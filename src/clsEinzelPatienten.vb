''' <summary>
''' Looks up the patients whose patid equals the given ID and wraps each match in a
''' clsEinzelPatientItem, exposed through EinzelPatient.
''' </summary>
Public Class clsEinzelPatienten
    Private _EinzelPatient As ObjectModel.Collection(Of clsEinzelPatientItem)
    Public Sub New(ByVal patID As Integer)
        Dim db As New PersonenDataContext
        Dim gPatienten = From p In db.tblPatienten Where p.patid = patID
        ' Count runs the query once and the loop runs it again. If nothing matches, EinzelPatient
        ' stays Nothing.
        If gPatienten.Count > 0 Then
            _EinzelPatient = New ObjectModel.Collection(Of clsEinzelPatientItem)
            For Each p As tblPatienten In gPatienten
                Dim clsP As New clsEinzelPatientItem(p)
                _EinzelPatient.Add(clsP)
            Next
        End If
    End Sub
    Public ReadOnly Property EinzelPatient As ObjectModel.Collection(Of clsEinzelPatientItem)
        Get
            Return _EinzelPatient
        End Get
    End Property
End Class
