Public Class fReligionen

    Private Sub TblReligionenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblReligionenBindingNavigatorSaveItem.Click
        ' Commit the cell and row still in edit first, or UpdateAll misses them.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblReligionenDataGridView.EndEdit()
        Me.TblReligionenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fReligionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so rows are replaced, not appended.
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblReligionenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblReligionenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblReligionen)

    End Sub

    Private Sub TblReligionenDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblReligionenDataGridView.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblReligionenDataGridView.EndEdit()
    End Sub
End Class
