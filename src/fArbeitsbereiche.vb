Public Class fArbeitsbereiche

    Private Sub TblArbeitsbereicheBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblArbeitsbereicheBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's open edit into the DataSet; otherwise UpdateAll
        ' would skip it.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblArbeitsbereicheDataGridView.EndEdit()
        Me.TblArbeitsbereicheBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fArbeitsbereiche_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblArbeitsbereicheDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblArbeitsbereicheTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblArbeitsbereiche)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblArbeitsbereicheDataGridView.EndEdit()
    End Sub
End Class
