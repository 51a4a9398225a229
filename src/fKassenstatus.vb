Public Class fKassenstatus

    Private Sub TblKassenStatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblKassenStatusBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the grid's pending edit into the DataSet, or UpdateAll would
        ' not save it.
        Me.Validate()
        Me.TblKassenStatusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fKassenstatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblKassenStatusTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblKassenStatus)

    End Sub
End Class
