Imports ahofOffice

Partial Public Class uc_person
    Inherits uc_detail

#Region "Delete"

    Public Overrides Sub DeleteAdded()
        ' This only queues the removal. Nothing leaves the database until the context submits its
        ' changes.
        db.tblpersonen.DeleteOnSubmit(_person)
        ahoTools.ResetControlErrors()
    End Sub

    Public Overrides Sub DeleteExisting()
        ' Nothing is queued when PersonCanBeDeleted refuses, so the person and their contact
        ' entries stay and DBError tells Delete so.
        If PersonCanBeDeleted(id) Then
            'delete kommunikation first
            Dim kommunikation = db.tblkommunikation.Where(Function(k) k.kom_perid = Me.id).Select(Function(k) k)
            ' The contact rows that point to this person through kom_perid are queued in the same
            ' batch as the person, so none are left referring to a removed record.
            db.tblkommunikation.DeleteAllOnSubmit(kommunikation)
            db.tblpersonen.DeleteOnSubmit(_person)
        Else
            DBError = True
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Access to the currently bound person.
    ''' </summary>
    Public Property Person() As tblpersonen
        Get
            Return _person
        End Get
        Set(ByVal value As tblpersonen)
            _person = value
            ' The field is stored even without a context, but the controls stay unbound until
            ' Person is assigned again once db exists.
            If Not db Is Nothing Then
                ' This runs before the record and its contacts are bound, on every assignment.
                SetPreBindings()
                'data binding
                Me.TblpersonenBindingSource.DataSource = _person
                ' When db is set, value must not be Nothing, because its tblkommunikation is read
                ' here. The grid edits that collection directly.
                Me.TblkommunikationBindingSource.DataSource = _person.tblkommunikation
            End If
        End Set
    End Property

End Class
