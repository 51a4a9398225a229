Public Class fBeatmungsgeräte

    Private Sub TblBeatmungsgeräteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblBeatmungsgeräteBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell still being edited; without them UpdateAll would
        ' not save that value.
        Me.Validate()
        Me.TblBeatmungsgeräteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fBeatmungsgeräte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so Fill replaces any rows already loaded.
        Me.TblBeatmungsgeräteTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblBeatmungsgeräte)

    End Sub

    Private Sub TblBeatmungsgeräteDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblBeatmungsgeräteDataGridView.DataError

    End Sub
End Class
