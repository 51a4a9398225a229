Imports System.Data.SqlClient

Namespace ucEventManagement

    ''' <summary>
    ''' Events (tblEvents) with their participants (tblEventsPersons): the upper grid lists the
    ''' events, the lower one the persons of the chosen event with their replies and attendance.
    ''' fEvents hands in the connection string and the user, then calls Initialize.
    ''' </summary>
    Public Class ucEvents
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised by btnSchliessen_Click once pending changes are saved or the user chooses not to
        ''' save them; closing is left to the host.
        ''' </summary>
        Public Event CloseRequest()

        Public Property ConnectionString As String

        ''' <summary>
        ''' Set by InitUser, and written into evtUser when an event is saved and into evpUser when a
        ''' participant is added.
        ''' </summary>
        Private _UserName As String
        ''' <summary>
        ''' Holds both tables filled by Initialize; daEvents and daPersonen each write back their
        ''' own table from it.
        ''' </summary>
        Private dsEvents As New DataSet
        Private daEvents, daPersonen As SqlDataAdapter
        Private WithEvents bsEvents As New BindingSource
        ''' <summary>
        ''' Bound to the whole participants table; ShowPersonen narrows it to the chosen event with
        ''' a row filter.
        ''' </summary>
        Private bsPersonen As New BindingSource

        Friend WithEvents dgvEvents As DataGridView
        Friend WithEvents dgvPersonen As DataGridView
        Friend WithEvents cbPerson As ComboBox
        Friend WithEvents btnNeu As Button
        Friend WithEvents btnTeilnehmer As Button
        Friend WithEvents btnSpeichern As Button
        Friend WithEvents btnSchliessen As Button

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            dgvEvents = New DataGridView With {.Name = "dgvEvents", .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False}
            dgvPersonen = New DataGridView With {.Name = "dgvPersonen", .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False}
            cbPerson = New ComboBox With {.Name = "cbPerson", .DropDownStyle = ComboBoxStyle.DropDownList}
            btnNeu = New Button With {.Name = "btnNeu", .Text = "Neue Veranstaltung"}
            btnTeilnehmer = New Button With {.Name = "btnTeilnehmer", .Text = "Teilnehmer hinzufügen"}
            btnSpeichern = New Button With {.Name = "btnSpeichern", .Text = "Speichern"}
            btnSchliessen = New Button With {.Name = "btnSchliessen", .Text = "Schließen"}
            cbPerson.SetBounds(3, 4, 300, 21)
            btnTeilnehmer.SetBounds(309, 3, 150, 23)
            btnSpeichern.SetBounds(465, 3, 100, 23)
            btnSchliessen.SetBounds(571, 3, 100, 23)
            btnNeu.SetBounds(677, 3, 130, 23)

            AddColumn(dgvEvents, "evtDate", "Datum", 120)
            AddColumn(dgvEvents, "evtText", "Veranstaltung", 300)
            AddColumn(dgvEvents, "evtOrt", "Ort", 200)
            AddColumn(dgvEvents, "evtBemerkung", "Bemerkung", 300)
            AddColumn(dgvPersonen, "Name", "Teilnehmer", 250).ReadOnly = True
            AddColumn(dgvPersonen, "evpZugesagtAm", "Zugesagt am", 120)
            AddColumn(dgvPersonen, "evpAbgesagtAm", "Abgesagt am", 120)
            dgvPersonen.Columns.Add(New DataGridViewCheckBoxColumn With {.DataPropertyName = "evpTeilgenommen", .HeaderText = "Teilgenommen", .Width = 90})
            AddColumn(dgvPersonen, "evpBemerkung", "Bemerkung", 300)

            Dim split As New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal}
            Dim pnl As New Panel With {.Dock = DockStyle.Top, .Height = 30}
            pnl.Controls.AddRange(New Control() {cbPerson, btnTeilnehmer, btnSpeichern, btnSchliessen, btnNeu})
            split.Panel1.Controls.Add(dgvEvents)
            split.Panel2.Controls.Add(dgvPersonen)
            split.Panel2.Controls.Add(pnl)
            Controls.Add(split)
            Name = "ucEvents"
            Size = New Size(1000, 500)
        End Sub

        ''' <summary>
        ''' Returns the new column so that a caller can adjust it further, as Initialize does by
        ''' making the Name column read-only.
        ''' </summary>
        Private Function AddColumn(ByVal dgv As DataGridView, ByVal Feld As String, ByVal Titel As String, ByVal Breite As Integer) As DataGridViewColumn
            Dim c As New DataGridViewTextBoxColumn With {.DataPropertyName = Feld, .HeaderText = Titel, .Width = Breite}
            dgv.Columns.Add(c)
            Return c
        End Function

        ''' <summary>
        ''' Of its arguments, only UserName is kept.
        ''' </summary>
        Public Sub InitUser(ByVal UserID As String, ByVal IstAdmin As Boolean, ByVal IstArzt As Boolean, ByVal mitid As Integer, ByVal UserName As String, ByVal Passwort As String)
            _UserName = UserName
        End Sub

        ''' <summary>
        ''' Reads the events, their participants and the persons that can be added.
        ''' </summary>
        Public Sub Initialize()
            ' Left closed; each Fill and Update opens the connection if it is closed and closes it
            ' again afterwards.
            Dim cn As New SqlConnection(ConnectionString)
            daEvents = New SqlDataAdapter("Select evtid, evtDate, evtText, evtOrt, evtBemerkung, evtUser from tblEvents order by evtDate desc", cn)
            daEvents.InsertCommand = MakeCommand("Insert into tblEvents (evtDate, evtText, evtOrt, evtBemerkung, evtUser) values (@evtDate, @evtText, @evtOrt, @evtBemerkung, @evtUser); Select SCOPE_IDENTITY() as evtid", cn, "evtDate", "evtText", "evtOrt", "evtBemerkung", "evtUser")
            ' The SCOPE_IDENTITY row is copied into the added row, so a new event carries its
            ' evtid once saved; btnTeilnehmer_Click relies on this.
            daEvents.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            daEvents.UpdateCommand = MakeCommand("Update tblEvents set evtDate = @evtDate, evtText = @evtText, evtOrt = @evtOrt, evtBemerkung = @evtBemerkung, evtUser = @evtUser where evtid = @evtid", cn, "evtDate", "evtText", "evtOrt", "evtBemerkung", "evtUser", "evtid")
            ' Both deletes use the same @evtid parameter; the event's participants are removed
            ' before the event itself.
            daEvents.DeleteCommand = MakeCommand("Delete from tblEventsPersons where evp_evtid = @evtid; Delete from tblEvents where evtid = @evtid", cn, "evtid")

            ' The join supplies pername1 and pername2 for the Name column only; none of this
            ' adapter's commands writes them back.
            daPersonen = New SqlDataAdapter("Select evpid, evp_perID, evp_evtid, evpZugesagtAm, evpAbgesagtAm, evpTeilgenommen, evpBemerkung, evpUser, pername1, pername2 from tblEventsPersons inner join tblpersonen on evp_perID = perid", cn)
            daPersonen.InsertCommand = MakeCommand("Insert into tblEventsPersons (evp_perID, evp_evtid, evpZugesagtAm, evpAbgesagtAm, evpTeilgenommen, evpBemerkung, evpUser) values (@evp_perID, @evp_evtid, @evpZugesagtAm, @evpAbgesagtAm, @evpTeilgenommen, @evpBemerkung, @evpUser); Select SCOPE_IDENTITY() as evpid", cn, "evp_perID", "evp_evtid", "evpZugesagtAm", "evpAbgesagtAm", "evpTeilgenommen", "evpBemerkung", "evpUser")
            daPersonen.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            ' The person and event of a participant row are never changed by an update; only the
            ' reply fields and evpUser are written.
            daPersonen.UpdateCommand = MakeCommand("Update tblEventsPersons set evpZugesagtAm = @evpZugesagtAm, evpAbgesagtAm = @evpAbgesagtAm, evpTeilgenommen = @evpTeilgenommen, evpBemerkung = @evpBemerkung, evpUser = @evpUser where evpid = @evpid", cn, "evpZugesagtAm", "evpAbgesagtAm", "evpTeilgenommen", "evpBemerkung", "evpUser", "evpid")
            daPersonen.DeleteCommand = MakeCommand("Delete from tblEventsPersons where evpid = @evpid", cn, "evpid")

            Try
                dsEvents = New DataSet
                daEvents.Fill(dsEvents, "tblEvents")
                daPersonen.Fill(dsEvents, "tblEventsPersons")
                With dsEvents.Tables("tblEvents").Columns("evtDate")
                    ' New rows, such as the one added by btnNeu_Click, start with today's date.
                    .DefaultValue = Now.Date
                End With
                ' Computed, so it is never saved. For example, pername1 "Meier" with pername2 null
                ' gives "Meier, ".
                dsEvents.Tables("tblEventsPersons").Columns.Add("Name", GetType(String), "pername1 + ', ' + ISNULL(pername2, '')")

                Dim dtPers As New DataTable
                Dim daPers As New SqlDataAdapter("Select perid, pername1, pername2 from tblpersonen order by pername1, pername2", cn)
                daPers.Fill(dtPers)
                dtPers.Columns.Add("Name", GetType(String), "pername1 + ', ' + ISNULL(pername2, '')")
                cbPerson.DisplayMember = "Name"
                cbPerson.ValueMember = "perid"
                ' Because the source is a DataTable, SelectedItem is a DataRowView, which
                ' btnTeilnehmer_Click reads.
                cbPerson.DataSource = dtPers
            Catch ex As Exception
                msg(DialogArt.Systeminformation, ex.Message)
                ' On a failed read, the grids stay unbound and the filter is never set.
                Exit Sub
            End Try
            bsEvents.DataSource = dsEvents.Tables("tblEvents")
            bsPersonen.DataSource = dsEvents.Tables("tblEventsPersons")
            dgvEvents.DataSource = bsEvents
            dgvPersonen.DataSource = bsPersonen
            ' Position 0 is the newest event, because the query sorts by evtDate descending; an
            ' empty list leaves Position at -1, so the hiding filter applies.
            ShowPersonen()
        End Sub

        Private Function MakeCommand(ByVal SQL As String, ByVal cn As SqlConnection, ByVal ParamArray Felder() As String) As SqlCommand
            Dim cmd As New SqlCommand(SQL, cn)
            For Each f As String In Felder
                cmd.Parameters.Add(New SqlParameter With {.ParameterName = "@" & f, .SourceColumn = f})
            Next
            Return cmd
        End Function

        Private Sub bsEvents_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsEvents.PositionChanged
            ShowPersonen()
        End Sub

        ''' <summary>
        ''' Shows the participants of the chosen event only.
        ''' </summary>
        Private Sub ShowPersonen()
            Dim ev As DataRowView = AktuellesEvent()
            If ev Is Nothing OrElse IsDBNull(ev("evtid")) Then
                ' Also applies to a new event that is still unsaved and whose evtid is DBNull, so
                ' no participants are shown for it.
                bsPersonen.Filter = "evp_evtid = -1"
            Else
                ' For example, evtid 12 gives the filter "evp_evtid = 12"; rows added by
                ' btnTeilnehmer_Click carry this id, so they appear at once.
                bsPersonen.Filter = "evp_evtid = " & CInt(ev("evtid"))
            End If
        End Sub

        ''' <summary>
        ''' The chosen event; Nothing while the list is empty or being reset.
        ''' </summary>
        Private Function AktuellesEvent() As DataRowView
            ' Guards the case where Position is -1 on an empty list and the case where it lies
            ' past the end of the list.
            If bsEvents.Position < 0 OrElse bsEvents.Position >= bsEvents.Count Then Return Nothing
            Return TryCast(bsEvents.List(bsEvents.Position), DataRowView)
        End Function

        Private Sub btnNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNeu.Click
            dsEvents.Tables("tblEvents").Rows.Add(dsEvents.Tables("tblEvents").NewRow)
            ' The position change runs ShowPersonen, which hides participants while the new row
            ' has no evtid.
            bsEvents.MoveLast()
        End Sub

        Private Sub btnTeilnehmer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTeilnehmer.Click
            Dim ev As DataRowView = AktuellesEvent()
            If cbPerson.SelectedItem Is Nothing OrElse ev Is Nothing Then Exit Sub
            ' A new event gets its id on saving, so it is saved before a participant joins it.
            If IsDBNull(ev("evtid")) AndAlso Not Speichern() Then Exit Sub
            Dim pers As DataRowView = cbPerson.SelectedItem
            Dim r As DataRow = dsEvents.Tables("tblEventsPersons").NewRow
            r("evp_perID") = pers("perid")
            r("evp_evtid") = ev("evtid")
            ' Copied so that the computed Name column shows the person before the next read.
            r("pername1") = pers("pername1")
            r("pername2") = pers("pername2")
            r("evpUser") = _UserName
            dsEvents.Tables("tblEventsPersons").Rows.Add(r)
            ' After an implicit save, the event now has an evtid, so the filter is rebuilt with
            ' it.
            ShowPersonen()
        End Sub

        Private Function Speichern() As Boolean
            ' Pending cell edits are pushed into the rows first; otherwise the row being edited
            ' would keep its RowState and not be written.
            dgvEvents.EndEdit()
            dgvPersonen.EndEdit()
            bsEvents.EndEdit()
            bsPersonen.EndEdit()
            Try
                For Each r As DataRow In dsEvents.Tables("tblEvents").Rows
                    ' Deleted rows are skipped, as writing to a deleted row throws.
                    If r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Modified Then r("evtUser") = _UserName
                Next
                ' Events go first, so that an event inserted here has its evtid before any
                ' participant rows are written.
                daEvents.Update(dsEvents.Tables("tblEvents"))
                daPersonen.Update(dsEvents.Tables("tblEventsPersons"))
                Return True
            Catch ex As Exception
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
                ' A False result makes btnTeilnehmer_Click and btnSchliessen_Click stop.
                Return False
            End Try
        End Function

        Private Sub btnSpeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
            Speichern()
            ' The result of Speichern is ignored here; the filter is reapplied so that a newly
            ' saved event shows its participants.
            ShowPersonen()
        End Sub

        Private Sub btnSchliessen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSchliessen.Click
            If dsEvents.HasChanges Then
                ' Cancel keeps the control open, Yes saves and stays open if the save fails, and
                ' any other answer closes without saving.
                Select Case msg(DialogArt.Aenderungsanfrage, "")
                    Case MsgBoxResult.Cancel : Exit Sub
                    Case MsgBoxResult.Yes : If Not Speichern() Then Exit Sub
                End Select
            End If
            RaiseEvent CloseRequest()
        End Sub

    End Class

End Namespace
