Imports System.Data.SqlClient

Namespace ucMedikationPumpe

    ''' <summary>
    ''' Ventilation (tblBeatmung), feeding (tblErnährungsPumpe) and aids (tblHilfsmittel) of a
    ''' patient, one tab and grid each; device and access come from their lists
    ''' (tblBeatmungsgeräte, tblErnährungsZugänge).
    ''' </summary>
    Public Class uc_BeatErnHilf
        Inherits System.Windows.Forms.UserControl

        Public Property ConnectionString As String
        Public Property id As Integer
        Public DBError As Boolean = False

        ''' <summary>
        ''' Per tab: table, key column, patient column, and an optional list column with its list
        ''' table, key and text.
        ''' </summary>
        Private ReadOnly Tabellen()() As String = { _
            New String() {"Beatmung", "tblBeatmung", "beaId", "bea_patId", "bea_begId", "tblBeatmungsgeräte", "begId", "begName"}, _
            New String() {"Ernährung", "tblErnährungsPumpe", "erpId", "erp_patId", "erp_erzId", "tblErnährungsZugänge", "erzId", "erzName"}, _
            New String() {"Hilfsmittel", "tblHilfsmittel", "himId", "him_patId"}}
        Private Daten(2) As DataTable
        Private Grids(2) As DataGridView
        Private _patID As Integer

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Dim tc As New TabControl With {.Dock = DockStyle.Fill, .Name = "tcBeatErnHilf"}
            ' Mono: its grid fails on a row typed into the new-row line (it stops at an index out of range); rows are added with this button there.
            Dim neu As New ToolStrip With {.Visible = Type.GetType("Mono.Runtime") IsNot Nothing}
            For i As Integer = 0 To 2
                Grids(i) = New DataGridView With {.Dock = DockStyle.Fill, .Name = "dgv" & Tabellen(i)(0)}
                Dim tp As New TabPage(Tabellen(i)(0))
                tp.Controls.Add(Grids(i))
                ' Mono: a grid binds anew when its handle is made, which drops the columns that Laden sets up; the handle is made before.
                Dim handle As IntPtr = Grids(i).Handle
                tc.TabPages.Add(tp)
                Grids(i).AllowUserToAddRows = Not neu.Visible
            Next
            neu.Items.Add("Neu", Nothing, Sub() If Daten(tc.SelectedIndex) IsNot Nothing Then Daten(tc.SelectedIndex).Rows.Add(Daten(tc.SelectedIndex).NewRow()))
            Controls.Add(tc)
            Controls.Add(neu)
            Name = "uc_BeatErnHilf"
            Size = New Size(800, 500)
        End Sub

        Public Sub InitUser(ByVal UserID As String, ByVal IstAdmin As Boolean, ByVal IstArzt As Boolean, ByVal mitid As Integer, ByVal UserName As String, ByVal Passwort As String)
        End Sub

        Public ReadOnly Property Paneltext As String
            Get
                Return "Beatmung, Ernährung und Hilfsmittel"
            End Get
        End Property

        ''' <summary>
        ''' Setting the patient reads the patient's rows of the three tables.
        ''' </summary>
        Public Property patID As Integer
            Get
                Return _patID
            End Get
            Set(ByVal value As Integer)
                _patID = value
                id = value
                Laden()
            End Set
        End Property

        Private Sub Laden()
            If String.IsNullOrEmpty(ConnectionString) Then Exit Sub
            Using cn As New SqlConnection(ConnectionString)
                Try
                    For i As Integer = 0 To 2
                        Dim t() As String = Tabellen(i)
                        Dim da As New SqlDataAdapter("Select * from [" & t(1) & "] where [" & t(3) & "] = @patid", cn)
                        da.SelectCommand.Parameters.AddWithValue("@patid", _patID)
                        Daten(i) = New DataTable(t(1))
                        da.Fill(Daten(i))
                        Daten(i).Columns(t(3)).DefaultValue = _patID
                        Grids(i).DataSource = Nothing
                        Grids(i).Columns.Clear()
                        Grids(i).DataSource = Daten(i)
                        Grids(i).Columns(t(2)).Visible = False
                        Grids(i).Columns(t(3)).Visible = False
                        If t.Length > 4 Then
                            Dim Liste As New DataTable
                            Dim daListe As New SqlDataAdapter("Select [" & t(6) & "], [" & t(7) & "] from [" & t(5) & "] order by [" & t(7) & "]", cn)
                            daListe.Fill(Liste)
                            Dim alt As DataGridViewColumn = Grids(i).Columns(t(4))
                            ' Mono: the column's cells show and take the item's name, see MonoComboBoxCell.
                            Dim neu As New DataGridViewComboBoxColumn With {.CellTemplate = MonoComboBoxCell.ForMono(), .Name = t(4), .DataPropertyName = t(4), .HeaderText = alt.HeaderText, _
                                                                           .DataSource = Liste, .ValueMember = t(6), .DisplayMember = t(7)}
                            Grids(i).Columns.Insert(alt.Index, neu)
                            Grids(i).Columns.Remove(alt)
                        End If
                    Next
                Catch ex As Exception
                    msg(DialogArt.Systeminformation, ex.Message)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Writes the added, changed and deleted rows of the three tables; a new row stores only
        ''' the fields that were filled, so the others take their database defaults.
        ''' </summary>
        Public Sub save()
            DBError = False
            Using cn As New SqlConnection(ConnectionString)
                Try
                    cn.Open()
                    ' One transaction: a row that fails leaves none stored, so the rows stored before it are not stored again on the next save.
                    Dim tr As SqlTransaction = cn.BeginTransaction()
                    For i As Integer = 0 To 2
                        Grids(i).EndEdit()
                        If Daten(i) Is Nothing Then Continue For
                        ' The row being typed in is added to the table.
                        Grids(i).BindingContext(Daten(i)).EndCurrentEdit()
                        For Each r As DataRow In Daten(i).Rows
                            ' Mono: its grid adds an empty row of its own before the one typed in; that row, holding the patient alone, is not stored.
                            If r.RowState = DataRowState.Added AndAlso r.ItemArray.Count(Function(v) Not IsDBNull(v)) = 1 Then Continue For
                            Dim cmd As SqlCommand = MakeCommand(r, Tabellen(i)(1), Tabellen(i)(2), cn)
                            If cmd IsNot Nothing Then cmd.Transaction = tr : cmd.ExecuteNonQuery()
                        Next
                    Next
                    tr.Commit()
                Catch ex As Exception
                    DBError = True
                    msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
                    Exit Sub
                End Try
            End Using
            Laden()
        End Sub

        Private Function MakeCommand(ByVal r As DataRow, ByVal Tabelle As String, ByVal Schluessel As String, ByVal cn As SqlConnection) As SqlCommand
            Dim cmd As New SqlCommand With {.Connection = cn}
            Dim Felder As New List(Of String)
            Select Case r.RowState
                Case DataRowState.Deleted
                    cmd.CommandText = "Delete from [" & Tabelle & "] where [" & Schluessel & "] = @key"
                    cmd.Parameters.AddWithValue("@key", r(Schluessel, DataRowVersion.Original))
                    Return cmd
                Case DataRowState.Added, DataRowState.Modified
                    For Each c As DataColumn In r.Table.Columns
                        If c.ColumnName = Schluessel Then Continue For
                        If r.RowState = DataRowState.Added AndAlso IsDBNull(r(c)) Then Continue For
                        cmd.Parameters.AddWithValue("@p" & Felder.Count, r(c))
                        Felder.Add(c.ColumnName)
                    Next
                    If r.RowState = DataRowState.Added Then
                        cmd.CommandText = "Insert into [" & Tabelle & "] ([" & String.Join("], [", Felder.ToArray) & "]) values (" & _
                            String.Join(", ", Enumerable.Range(0, Felder.Count).Select(Function(n) "@p" & n).ToArray) & ")"
                    Else
                        cmd.CommandText = "Update [" & Tabelle & "] set " & _
                            String.Join(", ", Enumerable.Range(0, Felder.Count).Select(Function(n) "[" & Felder(n) & "] = @p" & n).ToArray) & _
                            " where [" & Schluessel & "] = @key"
                        cmd.Parameters.AddWithValue("@key", r(Schluessel))
                    End If
                    Return cmd
            End Select
            Return Nothing
        End Function

    End Class

End Namespace
