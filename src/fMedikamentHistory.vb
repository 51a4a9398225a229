''' <summary>
''' Loads medication history rows into a data set when the form opens and binds them to the grid's
''' binding source. Callers must set patid and medClass before showing the form, because Load reads
''' them once and passes them to the adapter's Fill.
''' </summary>
Public Class fMedikamentHistory

    Public patid As Integer = 0
    Public medClass As Integer = 0

    Private Sub fMedikamentHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim adp As New dradedor._SAPV_QUATALINDataSetTableAdapters.viwMedikamentenHistoryTableAdapter
        Dim DS As New _SAPV_QUATALINDataSet
        Dim dt As System.Data.DataTable
        Dim filterStr As String = ""

        If patid > 0 Then
            filterStr = " where patid = " & patid
        End If
        If medClass > 0 Then
            If filterStr.Length > 0 Then
                filterStr = filterStr & " and mchChangesClass = " & medClass
            Else
                filterStr = " where mchChangesClass = " & medClass
            End If

        End If


        ' Turning this off keeps the grid to its designed columns rather than adding one per data
        ' column.
        dgvChanges.AutoGenerateColumns = False
        dt = New Data.DataTable("viwMedikamentenHistory")
        Try
            ' If Fill throws, the message box shows the error and the binding source is never set.
            adp.Fill(DS.viwMedikamentenHistory, patid, medClass)

            ViwMedikamentenHistoryBindingSource.DataSource = DS
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
