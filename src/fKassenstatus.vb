Public Class fKassenstatus

    Private Sub TblKassenStatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblKassenStatusBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the grid's pending edit into the DataSet, or UpdateAll would
        ' not save it.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.dgvStatus.EndEdit()
        Me.TblKassenStatusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fKassenstatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.dgvStatus.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblKassenStatusTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblKassenStatus)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.dgvStatus.EndEdit()
    End Sub
End Class
