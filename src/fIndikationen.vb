''' <summary>
''' The indications of medications (tblIndikationen), kept up from the menu or chosen from a
''' medication.
''' </summary>
Public Class fIndikationen
    Inherits fAuswahlliste

    Public Sub New()
        Aufbauen("Indikationen", "indname", db.tblIndikationen)
    End Sub

    Public Property TblIndikationenBindingSource As BindingSource
        Get
            Return Quelle
        End Get
        Set(ByVal value As BindingSource)
            Quelle = value
        End Set
    End Property

    Public ReadOnly Property dgvIndikationen As DataGridView
        Get
            Return Grid
        End Get
    End Property

    Public ReadOnly Property TblIndikationenBindingNavigator As BindingNavigator
        Get
            Return Navigator
        End Get
    End Property
End Class
