Public Class fKrisen

    Private Sub TblKrisenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblKrisenBindingNavigatorSaveItem.Click
        ' These commits push the cell still being edited into the dataset; otherwise UpdateAll
        ' misses it.
        Me.Validate()
        Me.TblKrisenDataGridView.EndEdit()
        Me.TblKrisenBindingSource.EndEdit()
        ' Only the tblKrisen adapter is assigned here.
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fKrisen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblKrisenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblKrisenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblKrisen)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblKrisenDataGridView.EndEdit()
    End Sub
End Class
