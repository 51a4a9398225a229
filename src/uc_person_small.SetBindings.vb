Partial Public Class uc_person_small

    ''' <summary>
    ''' Reads the shown person with title and communication entries: for a care service the person
    ''' of fdiid, else the person of perid.
    ''' </summary>
    Private Sub SetBindings()
        If db Is Nothing Then db = New PersonenDataContext
        If _IstFachdienst AndAlso _fdiid > 0 Then
            _person = (From f In db.tblfachdienste Where f.fdiid = _fdiid Select f.tblpersonen).FirstOrDefault
            If _person IsNot Nothing Then _perid = _person.perid
        Else
            _person = (From p In db.tblpersonen Where p.perid = _perid).FirstOrDefault
        End If
        If _person Is Nothing Then _person = New tblpersonen
        _titel = _person.tbltitel
        _kommListe = _person.tblkommunikation
    End Sub

End Class
