Public Class fBetreuungsnetz

    Private Sub TblBetreuungsnetzBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblBetreuungsnetzBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's unfinished cell edit first, otherwise UpdateAll
        ' would not save it.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.dgvbtn.EndEdit()
        Me.TblBetreuungsnetzBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fBetreuungsnetz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.dgvbtn.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblBetreuungsnetzTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblBetreuungsnetz)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.dgvbtn.EndEdit()
    End Sub
End Class
