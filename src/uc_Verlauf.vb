' Holds the state of a partial user control built on dradedor.uc_detail, and builds its
' designer-defined controls when constructed.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports ahofOffice
Imports Binarymission.WinFormControls
Imports wclAhofControls

Partial Public Class uc_verlauf
    Inherits dradedor.uc_detail

    Private _verlaufListe As IQueryable(Of tblVerlauf)
    ''' <summary>
    ''' Starts as a new tblVerlauf, so it is not Nothing right after construction.
    ''' </summary>
    Private _verlauf As tblVerlauf = New tblVerlauf()
    Private _id As Integer
    Private _patid As Integer
    Private Summe As Decimal
    Private colMitarbLeistungen As Collection
    Private _VerlaufCount As Integer
    Private _KilometerChecked As Boolean = False
    Private _vlfid As Integer
    Private _isFilter As Boolean

    Private _dgvVerlaufMouseIsDown As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
