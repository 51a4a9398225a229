''' <summary>
''' The applications of medications (tblApplikationen), kept up from the menu or chosen from a
''' medication.
''' </summary>
Public Class fApplikationen
    Inherits fAuswahlliste

    Public Sub New()
        Aufbauen("Applikationen", "appname", db.tblApplikationen)
    End Sub

    Public Property TblApplikationenBindingSource As BindingSource
        Get
            Return Quelle
        End Get
        Set(ByVal value As BindingSource)
            Quelle = value
        End Set
    End Property

    Public ReadOnly Property dgvApplikationen As DataGridView
        Get
            Return Grid
        End Get
    End Property

    Public ReadOnly Property TblApplikationenBindingNavigator As BindingNavigator
        Get
            Return Navigator
        End Get
    End Property
End Class
