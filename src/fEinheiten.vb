Public Class fEinheiten

    Private Sub TblEinheitenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblEinheitenBindingNavigatorSaveItem.Click
        ' Commit the pending cell and row edit first, or UpdateAll misses the last change.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblEinheitenDataGridView.EndEdit()
        Me.TblEinheitenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fEinheiten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblEinheitenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblEinheitenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblEinheiten)

    End Sub

    ''' <summary>
    ''' Handling this event suppresses the grid's default error dialog.
    ''' </summary>
    Private Sub TblEinheitenDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblEinheitenDataGridView.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblEinheitenDataGridView.EndEdit()
    End Sub
End Class
