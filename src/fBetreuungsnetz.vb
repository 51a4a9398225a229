Public Class fBetreuungsnetz

    Private Sub TblBetreuungsnetzBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblBetreuungsnetzBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's unfinished cell edit first, otherwise UpdateAll
        ' would not save it.
        Me.Validate()
        Me.TblBetreuungsnetzBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fBetreuungsnetz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblBetreuungsnetzTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblBetreuungsnetz)

    End Sub
End Class
