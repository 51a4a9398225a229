Public Class fErnährungsZugänge

    Private Sub TblErnährungsZugängeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblErnährungsZugängeBindingNavigatorSaveItem.Click
        ' Commits the cell and row still in edit, so UpdateAll also writes the last typed change.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblErnährungsZugängeDataGridView.EndEdit()
        Me.TblErnährungsZugängeBindingSource.EndEdit()
        ' Only this table's adapter is set on the manager, so only this table is written.
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fErnährungsZugänge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblErnährungsZugängeDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblErnährungsZugängeTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblErnährungsZugänge)

    End Sub

    Private Sub TblErnährungsZugängeDataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblErnährungsZugängeDataGridView.CurrentCellDirtyStateChanged

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblErnährungsZugängeDataGridView.EndEdit()
    End Sub
End Class
