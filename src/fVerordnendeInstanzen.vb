Public Class fVerordnendeInstanzen

    Private Sub fVerordnendeInstanzen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblVerordnendeInstantenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblVerordnendeInstantenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblVerordnendeInstanten)

    End Sub

    Private Sub TblVerordnendeInstantenDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub TblVerordnendeInstantenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblVerordnendeInstantenBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell and row still in edit, else UpdateAll misses the
        ' last change.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblVerordnendeInstantenDataGridView.EndEdit()
        Me.TblVerordnendeInstantenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)
    End Sub

    Private Sub fVerordnendeInstanzen_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Fixed margins: an 800 px wide form gives a 760 px grid.
        TblVerordnendeInstantenDataGridView.Width = Width - 40
        TblVerordnendeInstantenDataGridView.Height = Height - 180
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblVerordnendeInstantenDataGridView.EndEdit()
    End Sub
End Class
