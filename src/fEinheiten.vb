Public Class fEinheiten

    Private Sub TblEinheitenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblEinheitenBindingNavigatorSaveItem.Click
        ' Commit the pending cell and row edit first, or UpdateAll misses the last change.
        Me.Validate()
        Me.TblEinheitenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fEinheiten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblEinheitenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblEinheiten)

    End Sub

    ''' <summary>
    ''' Handling this event suppresses the grid's default error dialog.
    ''' </summary>
    Private Sub TblEinheitenDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblEinheitenDataGridView.DataError

    End Sub
End Class
