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
        ' Mono's combo cell parses the shown work area name as the id; the chosen item's berid is set here.
        If e.ColumnIndex = lst_berID.Index AndAlso TypeOf TblleistungenDataGridView.EditingControl Is ComboBox Then
            TblleistungenDataGridView(e.ColumnIndex, e.RowIndex).Value = CType(TblleistungenDataGridView.EditingControl, ComboBox).SelectedValue
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblleistungenDataGridView.EndEdit()
    End Sub

    Private Sub TblleistungenDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TblleistungenDataGridView.CellFormatting
        ' Mono's combo cell shows the work area's id; its name is shown here.
        If e.ColumnIndex = lst_berID.Index AndAlso TypeOf e.Value Is Integer Then
            Dim ber = Me._SAPV_QUATALINDataSet.tblArbeitsbereiche.FindByberid(CInt(e.Value))
            If ber IsNot Nothing Then e.Value = ber.bername : e.FormattingApplied = True
        End If
    End Sub
End Class
