Public Class fReligionen

    Private Sub TblReligionenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblReligionenBindingNavigatorSaveItem.Click
        ' Commit the cell and row still in edit first, or UpdateAll misses them.
        Me.Validate()
        Me.TblReligionenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fReligionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so rows are replaced, not appended.
        Me.TblReligionenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblReligionen)

    End Sub

    Private Sub TblReligionenDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblReligionenDataGridView.DataError

    End Sub
End Class
