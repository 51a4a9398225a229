Public Class fSterbeort

    Private Sub TblSterbeortBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblSterbeortBindingNavigatorSaveItem.Click
        ' Commit the open grid cell and pending row first, or UpdateAll skips unsaved edits.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblSterbeortDataGridView.EndEdit()
        Me.TblSterbeortBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)
    End Sub

    Private Sub fSterbeort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblSterbeortDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblSterbeortTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblSterbeort)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblSterbeortDataGridView.EndEdit()
    End Sub
End Class
