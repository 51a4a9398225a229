Public Class fZugangsArten

    Private Sub TblZugangsartenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblZugangsartenBindingNavigatorSaveItem.Click
        ' Commit the grid's pending cell edit and current row first, otherwise UpdateAll never
        ' sees them.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblZugangsartenDataGridView.EndEdit()
        Me.TblZugangsartenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fZugangsArten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblZugangsartenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblZugangsartenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblZugangsarten)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblZugangsartenDataGridView.EndEdit()
    End Sub
End Class
