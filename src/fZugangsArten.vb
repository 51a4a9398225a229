Public Class fZugangsArten

    Private Sub TblZugangsartenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblZugangsartenBindingNavigatorSaveItem.Click
        ' Commit the grid's pending cell edit and current row first, otherwise UpdateAll never
        ' sees them.
        Me.Validate()
        Me.TblZugangsartenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fZugangsArten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblZugangsartenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblZugangsarten)

    End Sub
End Class
