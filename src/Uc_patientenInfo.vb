''' <summary>
''' Lists active patients in a grid and opens a record form for a chosen row. Clicking the first
''' column, or the menu item (which uses the last hovered cell), creates a new fPatientenstammblatt
''' filtered by that row's patid. Double-clicking only brings the most recently opened form forward.
''' When that form raises Patient_Saved, Refresh re-runs the query and rebinds the grid, so saved
''' edits show in the list.
''' </summary>
Public Class Uc_patientenInfo
    ''' <summary>
    ''' Set by CellMouseEnter; tsOpenfpat reads its RowIndex to pick the row.
    ''' </summary>
    Private mouseLocation As DataGridViewCellEventArgs
    Dim db As New PersonenDataContext
    ''' <summary>
    ''' WithEvents links Patient_Saved to this control. Reassigning it moves the handler to the new
    ''' form, so only the latest form triggers a refresh.
    ''' </summary>
    Private WithEvents fpat As fPatientenstammblatt

    Private Sub Uc_patientenInfo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter

    End Sub

    Private Sub Uc_patientenInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SetBindings()
    End Sub

    Private Sub ViwPatientenDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViwPatientenDataGridView.CellClick
        ' RowIndex -1 is the header row, so it is excluded.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ShowStammblatt(e.RowIndex)
        End If
    End Sub
    Public Sub SetBindings()
        ' A new context on each call re-reads the data instead of reusing entities cached earlier.
        Dim db As New PersonenDataContext

        Dim qry0 = From p In db.viwPatienten() Where p.pataktiv
                   Select p


        ViwPatientenBindingSource.DataSource = qry0
    End Sub
    Private Sub ViwPatientenDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViwPatientenDataGridView.CellDoubleClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            If fpat IsNot Nothing AndAlso Not fpat.IsDisposed Then fpat.Activate()
        End If
    End Sub
    Private Sub ShowStammblatt(ByVal row As Integer)
        Me.Cursor = Cursors.AppStarting
        Try
            fpat = New fPatientenstammblatt
            ' patid is read late-bound from the bound view row and becomes the form's filter.
            fpat.id_filter = CInt(ViwPatientenDataGridView.Rows(row).DataBoundItem.patid)
            fpat.Show(Me)
        Finally
            ' Restores the cursor even if creating or showing the form throws.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub tsOpenfpat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsOpenfpat.Click
        ShowStammblatt(mouseLocation.RowIndex)
    End Sub

    Private Sub ViwPatientenDataGridView_CellMouseEnter(ByVal sender As Object, ByVal location As DataGridViewCellEventArgs) Handles ViwPatientenDataGridView.CellMouseEnter
        mouseLocation = location
    End Sub
    Public Overrides Sub Refresh()
        SetBindings()
        ViwPatientenDataGridView.DataSource = ViwPatientenBindingSource
        ViwPatientenDataGridView.Show()
        MyBase.Refresh()
    End Sub

    Private Sub Uc_patientenInfo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
    End Sub

    Private Sub fpat_Patient_Saved() Handles fpat.Patient_Saved
        Me.Refresh()
    End Sub

End Class
