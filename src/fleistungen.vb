Public Class fleistungen

    Private Sub TblleistungenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblleistungenBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell and row still being edited; otherwise UpdateAll
        ' would not see them.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblleistungenDataGridView.EndEdit()
        Me.TblleistungenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fleistungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblleistungenDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        ' Mono: the work area column shows and takes the area's name, see MonoComboBoxCell.
        MonoComboBoxCell.Attach(Me.TblleistungenDataGridView)
        ' Work areas load first so the combo column can resolve each service's lst_berID when the
        ' rows bind.
        Me.TblArbeitsbereicheTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblArbeitsbereiche)
        Me.TblleistungenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblleistungen)

    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            Me.TblArbeitsbereicheTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblArbeitsbereiche)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TblleistungenDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblleistungenDataGridView.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblleistungenDataGridView.EndEdit()
    End Sub
End Class
