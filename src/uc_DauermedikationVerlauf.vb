' Shows a medication history list in a grid, one row per entry with the newest change first, plus
' one column per schedule time that any entry uses, and writes the user's edits back. Setting
' VerlaufListe drives the display: it sorts the entries and calls Fillgrid, which loads the
' schedule table once, collects the time columns with GetTimeTableColumns, builds the columns with
' MakeColumns and then fills the rows through GetTimeTableValue. Each entry's mdvZeitplan holds
' schedule ids and their values as "ids\values", both parts split by ';' and paired by position.
' GetChanges must run before the caller submits its data context: it copies edited change reasons
' into the entities and queues deletions for rows the user removed.
Imports System.Data.Linq

Public Class uc_DauermedikationVerlauf
    ''' <summary>
    ''' Entities supplied through VerlaufListe; GetChanges matches grid rows back to these by mdvid.
    ''' </summary>
    Dim _VerlaufListe As EntitySet(Of tblDauermedikationVerlauf)
    ''' <summary>
    ''' Rebuilt on every GetChanges call and handed to the data context as the entries to delete.
    ''' </summary>
    Dim _VerlaufListeToDelete As EntitySet(Of tblDauermedikationVerlauf)
    ''' <summary>
    ''' Deferred LINQ query over _VerlaufListe, so it is sorted again by change date each time
    ''' Fillgrid enumerates it.
    ''' </summary>
    Dim _VerlaufListeOrderDesc As IOrderedEnumerable(Of tblDauermedikationVerlauf)
    Dim _Verlauf As tblDauermedikationVerlauf

    ''' <summary>
    ''' Schedule table cache; it is loaded only while still Nothing, so a failed load is retried on
    ''' the next Fillgrid.
    ''' </summary>
    Dim TimeTableList As List(Of tblDauerMedikationenZeitplan)
    ''' <summary>
    ''' Distinct schedule times that occur in the current list; filled by GetTimeTableColumns, read
    ''' by MakeColumns and Fillgrid.
    ''' </summary>
    Private TimeTableColumnCollection As ICollection(Of TimeTableColumn)
    ''' <summary>
    ''' As a structure, Contains compares id and time by value, which is how duplicate columns are
    ''' kept out.
    ''' </summary>
    Private Structure TimeTableColumn
        Dim id As Integer
        Dim time As String
    End Structure

    Private Sub Fillgrid()
        Dim db As New PersonenDataContext
        Try
            ' If this query fails, TimeTableList stays Nothing; the Find in GetTimeTableColumns
            ' then throws inside its silent Try, so no time columns appear.
            If TimeTableList Is Nothing Then
                TimeTableList = (From tt In db.tblDauerMedikationenZeitplan Order By tt.mzpid Select tt).ToList

            End If
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, " TimeTableList = From tt In db.tblDauerMedikationenZeitplan.ToList Order By tt.mzpid -->" & vbNewLine & ex.Message)
        End Try

        dgvVerlauf.Rows.Clear()
        dgvVerlauf.Columns.Clear()

        ' An empty list leaves the grid with no columns at all, because the clear above already
        ' ran.
        If _VerlaufListe.Count = 0 Then Return
        ' The column set must exist before MakeColumns, which adds one grid column per collected
        ' time.
        GetTimeTableColumns()
        MakeColumns()

        For Each l In _VerlaufListeOrderDesc
            Dim r As Integer = dgvVerlauf.Rows.Add
            ' A failure here only reports the message; the loop goes on with the next entry and
            ' leaves this row partly filled.
            Try
                With dgvVerlauf.Rows(r)
                    .Cells("mdvid").Value = l.mdvid
                    .Cells("mdvName").Value = l.mdvName
                    .Cells("mdvGeneric").Value = l.mdvGeneric
                    .Cells("mdvTagesDosis").Value = l.mdvTagesDosis
                    .Cells("mdvuser").Value = l.mdvuser
                    .Cells("mdvuserChangeDate").Value = l.mdvuserChangeDate
                    .Cells("mdvuserGenehmigt").Value = l.mdvuserGenehmigt
                    .Cells("mdvGenehmigtDatum").Value = l.mdvGenehmigtDatum
                    .Cells("mdvAnlassAenderung").Value = l.mdvAnlassAenderung
                    ' Time columns are addressed by the name "mdv_tt_" & id, so the order of the
                    ' collection does not matter here.
                    For Each TimeTableColumn In TimeTableColumnCollection
                        .Cells("mdv_tt_" & TimeTableColumn.id).Value = GetTimeTableValue(l.mdvZeitplan, TimeTableColumn.id)
                    Next
                End With

            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, ex.Message)
            End Try
        Next
    End Sub
    Private Sub MakeColumns()
        Dim C As DataGridViewTextBoxColumn
        ' The text columns are all given this one style object, so each MiddleLeft assignment
        ' below sets alignment on s itself.
        Dim s = dgvVerlauf.DefaultCellStyle
        C = New DataGridViewTextBoxColumn
        C.Name = "mdvID"
        C.HeaderText = ""
        C.DefaultCellStyle = s
        ' Hidden key column; GetChanges reads it to find which entity a row belongs to.
        C.Visible = False
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvName"
        C.HeaderText = "Medikament"
        C.Width = "150"
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvGeneric"
        C.HeaderText = "Wirkstoff"
        C.Width = "150"
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvTagesDosis"
        C.HeaderText = "24h-Dosis"
        C.Width = "60"
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvuser"
        C.HeaderText = "verordnet von"
        C.Width = "100"
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.DefaultCellStyle = s
        C.Visible = True
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvuserChangeDate"
        C.HeaderText = "am"
        C.Width = "70"
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvuserGenehmigt"
        C.HeaderText = "genehmigt von"
        C.Width = "100"
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        C.ReadOnly = True
        dgvVerlauf.Columns.Add(C)

        C = New DataGridViewTextBoxColumn
        C.Name = "mdvGenehmigtDatum"
        C.HeaderText = "am"
        C.Width = "70"
        C.ReadOnly = True
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        dgvVerlauf.Columns.Add(C)

        Try
            For Each t In TimeTableColumnCollection.OrderBy(Function(tc) tc.id)
                C = New DataGridViewTextBoxColumn
                C.Name = "mdv_tt_" & t.id
                C.HeaderText = t.time
                C.Width = "50"
                ' Clone gives each time column its own style, so MiddleCenter stays with that
                ' column and does not reach s.
                C.DefaultCellStyle = s.Clone
                With C.DefaultCellStyle
                    .Alignment = DataGridViewContentAlignment.MiddleCenter
                End With
                C.Visible = True
                C.ReadOnly = True
                dgvVerlauf.Columns.Add(C)
            Next
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "For Each x In TimeTableColumns..." & vbNewLine & ex.Message)
        End Try

        ' The only editable column; GetChanges copies its text back into mdvAnlassAenderung.
        C = New DataGridViewTextBoxColumn
        C.Name = "mdvAnlassAenderung"
        C.HeaderText = "Anlass Änderung"
        C.Width = "150"
        C.DefaultCellStyle = s
        With C.DefaultCellStyle
            .Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        C.Visible = True
        C.ReadOnly = False
        dgvVerlauf.Columns.Add(C)
        
    
    End Sub

    Private Sub GetTimeTableColumns()
        TimeTableColumnCollection = New ObjectModel.Collection(Of TimeTableColumn)
        ' Only the id part before the backslash is read here; the values are fetched per cell by
        ' GetTimeTableValue.
        For Each l In _VerlaufListe
            ' An entry with no schedule is skipped; later entries still add their columns.
            If l.mdvZeitplan Is Nothing Then Continue For
            Dim str = l.mdvZeitplan.Split("\")(0)
            If str.Length > 0 Then
                Dim arr() As String = str.Split(";")
                For Each zp In arr
                    Dim x As New TimeTableColumn
                    Try
                        ' zp is a schedule id, e.g. "1;3\..." selects the TimeTableList entries
                        ' whose mzpid is 1 and 3.
                        Dim tt = TimeTableList.Find(Function(t) t.mzpid = CInt(zp))
                        ' An id with no match in TimeTableList makes tt Nothing, and a non-numeric
                        ' id makes CInt throw; either way the empty Catch skips that id.
                        x.id = tt.mzpid
                        x.time = tt.mzpZeit
                        If TimeTableColumnCollection.Contains(x) = False Then
                            TimeTableColumnCollection.Add(x)
                        End If
                    Catch ex As Exception

                    End Try
                Next zp
            End If
        Next l
        TimeTableColumnCollection.OrderBy(Function(x) x.id)
    End Sub


    ''' <summary>
    ''' Returns the value paired with id by position, e.g. Zeitplan "1;3\2;1" and id 3 give index 1
    ''' and so "1", while id 2 finds no match and stays "-".
    ''' </summary>
    Private Function GetTimeTableValue(Zeitplan As String, id As Integer) As String
        Dim str = "-"
        ' An entry without a schedule shows "-" in every time column.
        If Zeitplan Is Nothing Then Return str
        Dim TimeSplit = Zeitplan.Split("\")
        Dim i As Integer = 0
        'find the column index i that equals id
        Dim arr() As String = TimeSplit(0).Split(";")
        Dim arr2() As String = TimeSplit(1).Split(";")
        For Each x In arr
            If CInt(x) = id Then
                Try
                    ' A value part shorter than the id part throws here, the Catch swallows it,
                    ' and the cell keeps "-".
                    str = arr2(i)
                Catch ex As Exception
                End Try
                Exit For
            End If
            i += 1
        Next x

        Return str
    End Function

    Property VerlaufListe As EntitySet(Of tblDauermedikationVerlauf)
        Get
            Return _VerlaufListe
        End Get
        Set(value As EntitySet(Of tblDauermedikationVerlauf))
            ' Nothing only disables the grid; the previous list and rows stay in place.
            If value Is Nothing Then
                dgvVerlauf.Enabled = False
                Exit Property
            Else
                dgvVerlauf.Enabled = True
                _VerlaufListe = value
                ' Sorted newest first by mdvuserChangeDate, which sets the row order in Fillgrid.
                _VerlaufListeOrderDesc = From v In _VerlaufListe Order By v.mdvuserChangeDate Descending
                Fillgrid()
            End If
        End Set
    End Property

    ReadOnly Property Verlauf As tblDauermedikationVerlauf
        Get
            Return _Verlauf
        End Get
    End Property

    Private Sub uc_DauermedikationVerlauf_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Try
            With dgvVerlauf
                ' Keeps a 100-pixel margin below the grid and 30 pixels to the right.
                .Height = Me.Height - dgvVerlauf.Top - 100
                .Width = Me.Width - 30
            End With
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changes reach the database only when the caller later submits the same db it passes in here.
    ''' </summary>
    Sub GetChanges(db As PersonenDataContext)
        ' Commits a cell still being edited, so text just typed into the reason column is seen
        ' below.
        dgvVerlauf.EndEdit()
        _VerlaufListeToDelete = New EntitySet(Of tblDauermedikationVerlauf)
        For Each l In _VerlaufListe
            Dim found As Boolean = False
            For Each R As DataGridViewRow In dgvVerlauf.Rows
                If R.Cells("mdvID").Value = l.mdvid Then
                    found = True
                    With R.Cells("mdvAnlassAenderung")
                        ' Prefixing "" turns Nothing into an empty string, so Nothing and "" count
                        ' as equal and do not mark the entity as changed.
                        If "" & .Value <> l.mdvAnlassAenderung & "" Then
                            l.mdvAnlassAenderung = "" & .Value
                        End If
                    End With
                End If
            Next
            ' No row carries this mdvid any more, so the user deleted it and the entity is queued
            ' for deletion.
            If found = False Then
                _VerlaufListeToDelete.Add(l)
            End If
        Next
        db.tblDauermedikationVerlauf.DeleteAllOnSubmit(_VerlaufListeToDelete)
    End Sub

    Private Sub dgvVerlauf_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvVerlauf.KeyDown
        MonoBindings.DeleteRows(dgvVerlauf, e, AddressOf dgvVerlauf_UserDeletingRow) ' Mono: Delete raises no UserDeletingRow.
    End Sub

    Private Sub dgvVerlauf_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvVerlauf.UserDeletingRow
        ' Only a Yes answer lets the row go; any other answer cancels it, so the entity survives
        ' GetChanges.
        Select Case ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "")
            Case MsgBoxResult.Yes
            Case Else
                e.Cancel = True
        End Select
    End Sub
End Class
