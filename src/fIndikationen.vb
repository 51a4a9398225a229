''' <summary>
''' Look-up list of the indications (tblIndikationen), in the style of fEinheiten. Opened from the
''' menu it edits the list through the typed DataSet. The medication pages hand in their own
''' BindingSource (medikation_settings.ShowIndikationen): then the grid shows their list, read-only,
''' and moving in it moves their current record.
''' </summary>
Public Class fIndikationen

    Public actPos As Integer = 0

    Private Sub TblIndikationenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblIndikationenBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.dgvIndikationen.EndEdit()
        Me.TblIndikationenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)
    End Sub

    Private Sub fIndikationen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.dgvIndikationen.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblIndikationenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblIndikationen)
    End Sub

    ''' <summary>
    ''' True shows the items that add, delete and save entries and lets the grid be edited.
    ''' </summary>
    Public Sub ShowItems(ByVal value As Boolean)
        BindingNavigatorAddNewItem.Visible = value
        BindingNavigatorDeleteItem.Visible = value
        TblIndikationenBindingNavigatorSaveItem.Visible = value
        dgvIndikationen.ReadOnly = Not value
    End Sub

    Private Sub dgvIndikationen_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvIndikationen.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.dgvIndikationen.EndEdit()
    End Sub
End Class
