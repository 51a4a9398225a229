Public Class fBeatmungsgeräte

    Private Sub TblBeatmungsgeräteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblBeatmungsgeräteBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell still being edited; without them UpdateAll would
        ' not save that value.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblBeatmungsgeräteDataGridView.EndEdit()
        Me.TblBeatmungsgeräteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fBeatmungsgeräte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so Fill replaces any rows already loaded.
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblBeatmungsgeräteDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblBeatmungsgeräteTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblBeatmungsgeräte)

    End Sub

    Private Sub TblBeatmungsgeräteDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblBeatmungsgeräteDataGridView.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblBeatmungsgeräteDataGridView.EndEdit()
    End Sub
End Class
