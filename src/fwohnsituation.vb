Public Class fwohnsituation

    Private Sub TblWohnsituationenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblWohnsituationenBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate and EndEdit commit the open cell and row first; otherwise UpdateAll skips the
        ' last edit.
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblWohnsituationenDataGridView.EndEdit()
        Me.TblWohnsituationenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fwohnsituation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each fill replaces the rows already loaded.
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblWohnsituationenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblWohnsituationenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblWohnsituationen)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblWohnsituationenDataGridView.EndEdit()
    End Sub
End Class
