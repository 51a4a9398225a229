Public Class fSterbeort

    Private Sub TblSterbeortBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblSterbeortBindingNavigatorSaveItem.Click
        ' Commit the open grid cell and pending row first, or UpdateAll skips unsaved edits.
        Me.Validate()
        Me.TblSterbeortBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)
    End Sub

    Private Sub fSterbeort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TblSterbeortTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblSterbeort)
    End Sub

End Class
