Public Class fLaender

    Private Sub TbllaenderBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbllaenderBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run first so the grid's pending cell edit reaches the dataset;
        ' otherwise UpdateAll would not save it.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TbllaenderDataGridView.EndEdit()
        Me.TbllaenderBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fLaender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TbllaenderDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TbllaenderTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tbllaender)

    End Sub

    Private Sub TbllaenderDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TbllaenderDataGridView.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TbllaenderDataGridView.EndEdit()
    End Sub
End Class
