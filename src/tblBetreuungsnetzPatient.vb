' Adds to a partial entity class an integer property that sends change notifications, and two
' read-only name properties that are looked up through related entities on every read.
Imports Lib9Tax.DB
Imports ahofTools
Imports ahof

Partial Public Class tblBetreuungsnetzPatient

    Public Property pfd_btnid_new() As Integer
        Get
            Return Me._pfd_btnid
        End Get

        Set(ByVal value As Integer)
            ' Notifications fire only when the value actually changes.
            If Me._pfd_btnid <> value Then
                Me.SendPropertyChanging()
                Me._pfd_btnid = value
                ' The change is reported under the name pfd_btnid, not pfd_btnid_new.
                Me.SendPropertyChanged("pfd_btnid")
            End If
        End Set
    End Property
    Dim _fdiName As String
    Public ReadOnly Property fdiName() As String
        Get
            _fdiName = ahoTools.GetShowNameByPerson(Me.tblfachdienste.tblpersonen)
            Return _fdiName
        End Get
    End Property

    Dim _btnName As String
    Public ReadOnly Property btnName() As String
        Get
            ' Each read goes through the association again, and the field only keeps the last
            ' result.
            _btnName = _tblBetreuungsnetz.Entity.btnName
            Return _btnName
        End Get
    End Property


End Class
