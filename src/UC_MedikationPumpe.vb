Imports System.Data.Linq

Namespace ucMedikationPumpe

    ''' <summary>
    ''' The pumps of a patient (tblPumpeName), the settings of the chosen pump (tblPumpenHeader) and
    ''' the drugs in them (tblPumpenInhalte, drug from tblRoteListeLight). A doctor's save approves
    ''' the changed settings and contents; anyone else's save takes the approval back.
    ''' </summary>
    Public Class UC_MedikationPumpe
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Must be set before patid, because the patid setter does nothing while it is empty.
        ''' </summary>
        Public Property ConnectionString As String
        Public Property id As Integer
        ''' <summary>
        ''' Set by save: False after a successful submit, True after any other failure, and after a
        ''' conflict True unless the user chose to keep their own values and that second submit
        ''' worked.
        ''' </summary>
        Public DBError As Boolean = False

        Private _patid As Integer
        Private _UserName As String
        Private _IstArzt As Boolean
        ''' <summary>
        ''' Created anew each time patid is set to a non-zero id with a connection string; save does
        ''' nothing while it is Nothing.
        ''' </summary>
        Private db As PersonenDataContext
        ''' <summary>
        ''' The three sources form a chain: bsPumpen holds the patient's pumps, bsHeader the
        ''' settings of the current pump, and bsInhalte the contents of the current setting;
        ''' Auswahl_Changed keeps them in step.
        ''' </summary>
        Private WithEvents bsPumpen As New BindingSource
        Private WithEvents bsHeader As New BindingSource
        Private WithEvents bsInhalte As New BindingSource

        Friend WithEvents dgvPumpen As DataGridView
        Friend WithEvents dgvHeader As DataGridView
        Friend WithEvents dgvInhalte As DataGridView
        Friend WithEvents colWirkstoff As DataGridViewComboBoxColumn

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            dgvPumpen = NewGrid("dgvPumpen", bsPumpen)
            dgvHeader = NewGrid("dgvHeader", bsHeader)
            dgvInhalte = NewGrid("dgvInhalte", bsInhalte)
            AddColumn(dgvPumpen, "pmnName", "Pumpe", 250)
            dgvPumpen.Columns.Add(New DataGridViewCheckBoxColumn With {.DataPropertyName = "pmnIstMM", .HeaderText = "mm", .Width = 40})
            AddColumn(dgvPumpen, "pmnmlpromm", "ml pro mm", 80)
            AddColumn(dgvPumpen, "pmnBemerkung", "Bemerkung", 400)
            AddColumn(dgvHeader, "pmhLaeuftab", "Läuft ab", 110)
            AddColumn(dgvHeader, "pmhLaeuftBis", "Läuft bis", 110)
            AddColumn(dgvHeader, "pmhLaufrateml", "Laufrate ml/h", 90)
            AddColumn(dgvHeader, "pmhLaufratemm", "Laufrate mm/h", 90)
            AddColumn(dgvHeader, "pmhBolus", "Bolus", 60)
            AddColumn(dgvHeader, "pmhBolusPerH", "Boli/h", 60)
            AddColumn(dgvHeader, "pmhSperrzeit", "Sperrzeit", 70)
            AddColumn(dgvHeader, "pmhKassettengroesse", "Kassette", 70)
            AddColumn(dgvHeader, "pmhmlGesamt", "ml gesamt", 70)
            AddColumn(dgvHeader, "pmhBemerkung", "Bemerkung", 200)
            AddColumn(dgvHeader, "pmhGenehmigtDatum", "Genehmigt", 110).ReadOnly = True
            ' Mono: the column's cells show and take the drug's name, see MonoComboBoxCell.
            colWirkstoff = New DataGridViewComboBoxColumn With {.CellTemplate = MonoComboBoxCell.ForMono(), .DataPropertyName = "pmi_rllid", .HeaderText = "Wirkstoff", .Width = 300, _
                                                               .ValueMember = "rllid", .DisplayMember = "rllWirkstoffe"}
            dgvInhalte.Columns.Add(colWirkstoff)
            AddColumn(dgvInhalte, "pmiDosis24h", "Dosis/24h", 80)
            AddColumn(dgvInhalte, "pmiBemerkung", "Bemerkung", 300)
            AddColumn(dgvInhalte, "pmiGenehmigtDatum", "Genehmigt", 110).ReadOnly = True

            Dim tl As New TableLayoutPanel With {.Dock = DockStyle.Fill, .RowCount = 3, .ColumnCount = 1}
            For i As Integer = 0 To 2
                tl.RowStyles.Add(New RowStyle(SizeType.Percent, 33))
            Next
            tl.Controls.Add(dgvPumpen, 0, 0)
            tl.Controls.Add(dgvHeader, 0, 1)
            tl.Controls.Add(dgvInhalte, 0, 2)
            Controls.Add(tl)
            ' Mono: its grid fails on a row typed into the new-row line of a bound list (it adds the record twice and drops it, or stops at an index out of range); rows are added with these buttons there.
            Dim neu As New ToolStrip With {.Visible = Type.GetType("Mono.Runtime") IsNot Nothing}
            For Each g As DataGridView In New DataGridView() {dgvPumpen, dgvHeader, dgvInhalte}
                Dim bs As BindingSource = CType(g.DataSource, BindingSource)
                g.AllowUserToAddRows = Not neu.Visible
                neu.Items.Add({"Neue Pumpe", "Neue Einstellung", "Neuer Inhalt"}(neu.Items.Count), Nothing, Sub() MonoBindings.AddRecord(bs))
            Next
            Controls.Add(neu)
            Name = "UC_MedikationPumpe"
            Size = New Size(800, 500)
        End Sub

        Private Function NewGrid(ByVal Name As String, ByVal bs As BindingSource) As DataGridView
            Return New DataGridView With {.Name = Name, .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .DataSource = bs}
        End Function

        Private Function AddColumn(ByVal dgv As DataGridView, ByVal Feld As String, ByVal Titel As String, ByVal Breite As Integer) As DataGridViewColumn
            Dim c As New DataGridViewTextBoxColumn With {.DataPropertyName = Feld, .HeaderText = Titel, .Width = Breite}
            dgv.Columns.Add(c)
            Return c
        End Function

        ''' <summary>
        ''' Only the user name and the doctor flag are kept; save uses them to stamp each changed
        ''' row and to decide whether it approves the change or withdraws the approval.
        ''' </summary>
        Public Sub InitUser(ByVal UserID As String, ByVal IstAdmin As Boolean, ByVal IstArzt As Boolean, ByVal mitid As Integer, ByVal UserName As String, ByVal Passwort As String)
            _UserName = UserName
            _IstArzt = IstArzt
        End Sub

        ''' <summary>
        ''' Setting the patient reads the patient's pumps.
        ''' </summary>
        Public Property patid As Integer
            Get
                Return _patid
            End Get
            Set(ByVal value As Integer)
                _patid = value
                ' A zero id or a missing connection string leaves the previous context and lists
                ' in place.
                If _patid = 0 OrElse String.IsNullOrEmpty(ConnectionString) Then Exit Property
                db = New PersonenDataContext(ConnectionString)
                ' The drug list is bound to the combo column before the pumps are shown, so
                ' contents cells can turn pmi_rllid into a drug name as soon as they appear.
                colWirkstoff.DataSource = (From r In db.tblRoteListeLight Order By r.rllWirkstoffe).ToList
                ' Single throws if no patient has this id.
                Dim Patient As tblPatienten = db.tblPatienten.Single(Function(p) p.patid = _patid)
                ' Binding the pump set raises ListChanged, and Auswahl_Changed fills the settings
                ' and contents grids from it.
                bsPumpen.DataSource = Patient.tblPumpeName
            End Set
        End Property

        ''' <summary>
        ''' The settings follow the chosen pump, the contents the chosen settings.
        ''' </summary>
        Private Sub Auswahl_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPumpen.CurrentChanged, bsPumpen.PositionChanged, bsPumpen.ListChanged, _
                                                                                                 bsHeader.CurrentChanged, bsHeader.PositionChanged, bsHeader.ListChanged
            ' Both levels are always rebuilt in order: pump, then setting. A new pump changes the
            ' setting list, and that in turn changes the contents list.
            Dim p As tblPumpeName = TryCast(Aktuell(bsPumpen), tblPumpeName)
            ' With no current pump, the entity type is used as the data source so the grid keeps
            ' an empty list of the right type.
            Folgen(bsHeader, If(p Is Nothing, CObj(GetType(tblPumpenHeader)), p.tblPumpenHeader))
            Dim h As tblPumpenHeader = TryCast(Aktuell(bsHeader), tblPumpenHeader)
            Folgen(bsInhalte, If(h Is Nothing, CObj(GetType(tblPumpenInhalte)), h.tblPumpenInhalte))
        End Sub

        Private Sub Folgen(ByVal bs As BindingSource, ByVal Liste As Object)
            ' Assigning a new source raises ListChanged, which calls Auswahl_Changed again. The
            ' reference check ends that second pass and keeps the position when the list has not
            ' changed.
            If bs.DataSource IsNot Liste Then bs.DataSource = Liste
        End Sub

        ''' <summary>
        ''' The current entry; Nothing while the list is empty or being reset.
        ''' </summary>
        Private Function Aktuell(ByVal bs As BindingSource) As Object
            ' Position is -1 on an empty list and can lie past Count while the list is being
            ' reset.
            If bs.Position < 0 OrElse bs.Position >= bs.Count Then Return Nothing
            Return bs.List(bs.Position)
        End Function

        ''' <summary>
        ''' A new pump, setting or content joins the list of the chosen patient, pump or setting and is
        ''' saved with the next save.
        ''' </summary>
        Private Sub bsPumpen_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsPumpen.AddingNew
            ' Only the patient id is preset. The row enters the patient's pump set through
            ' bsPumpen.
            Dim p As New tblPumpeName With {.pmn_patid = _patid}
            e.NewObject = p
        End Sub

        Private Sub bsHeader_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsHeader.AddingNew
            ' The start time defaults to now, and Sperrzeit starts as an empty string rather than
            ' Nothing.
            Dim h As New tblPumpenHeader With {.pmhLaeuftab = Now, .pmhSperrzeit = "", .pmhuser = _UserName, .pmhuserChangeDate = Now}
            e.NewObject = h
        End Sub

        Private Sub bsInhalte_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsInhalte.AddingNew
            Dim i As New tblPumpenInhalte With {.pmiuser = _UserName, .pmiuserChangeDate = Now}
            e.NewObject = i
        End Sub

        Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgvPumpen.KeyDown, dgvHeader.KeyDown, dgvInhalte.KeyDown
            ' The delete handler is passed in so that a Delete key on Mono asks and queues the
            ' delete just as UserDeletingRow would.
            MonoBindings.DeleteRows(CType(sender, DataGridView), e, AddressOf Grid_UserDeletingRow) ' Mono: Delete raises no UserDeletingRow.
        End Sub

        Private Sub Grid_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs) Handles dgvPumpen.UserDeletingRow, dgvHeader.UserDeletingRow, dgvInhalte.UserDeletingRow
            ' Any answer other than Yes keeps the row, and nothing is queued.
            If msg(DialogArt.Loeschanfrage, "") <> MsgBoxResult.Yes Then
                e.Cancel = True
                Exit Sub
            End If
            Loeschen(e.Row.DataBoundItem)
        End Sub

        ''' <summary>
        ''' A removed row leaves its parent's list only; the delete of it and its children is
        ''' queued here so that the next save removes them from the database.
        ''' </summary>
        Private Sub Loeschen(ByVal o As Object)
            Try
                If TypeOf o Is tblPumpeName Then
                    ' Children are queued before their parent, so deleting a pump also queues each
                    ' of its settings, and each setting queues its contents.
                    For Each h In CType(o, tblPumpeName).tblPumpenHeader.ToList : Loeschen(h) : Next
                    db.tblPumpeName.DeleteOnSubmit(o)
                ElseIf TypeOf o Is tblPumpenHeader Then
                    For Each i In CType(o, tblPumpenHeader).tblPumpenInhalte.ToList : Loeschen(i) : Next
                    db.tblPumpenHeader.DeleteOnSubmit(o)
                ElseIf TypeOf o Is tblPumpenInhalte Then
                    db.tblPumpenInhalte.DeleteOnSubmit(o)
                End If
            Catch ex As InvalidOperationException
                ' A row that was never saved has nothing to delete.
            End Try
        End Sub

        Public Sub save()
            If db Is Nothing Then Exit Sub
            ' Grids are ended first, then the binding sources, so that pending cell edits reach
            ' the entities before GetChangeSet reads them.
            dgvPumpen.EndEdit() : dgvHeader.EndEdit() : dgvInhalte.EndEdit()
            bsPumpen.EndEdit() : bsHeader.EndEdit() : bsInhalte.EndEdit()
            Try
                Dim cs As ChangeSet = db.GetChangeSet
                ' Only inserted and updated settings and contents are stamped; pumps and deletes
                ' pass through unchanged.
                For Each o As Object In cs.Inserts.Concat(cs.Updates)
                    If TypeOf o Is tblPumpenHeader Then
                        Dim h As tblPumpenHeader = o
                        h.pmhuser = _UserName
                        h.pmhuserChangeDate = Now
                        ' A doctor's save copies the current values into the Org fields as the
                        ' approved state. For example, a doctor saves Laufrateml 2, so
                        ' pmhLaufratemlOrg is 2. A later non-doctor change to 3 leaves Org at 2
                        ' and clears pmhGenehmigtDatum.
                        If _IstArzt Then
                            h.pmhuserGenehmigt = _UserName
                            h.pmhGenehmigtDatum = Now
                            h.pmhLaufratemlOrg = h.pmhLaufrateml
                            h.pmhLaufratemmOrg = h.pmhLaufratemm
                            h.pmhBolusOrg = h.pmhBolus
                            h.pmhBolusPerHOrg = h.pmhBolusPerH
                            h.pmhSperrzeitOrg = h.pmhSperrzeit
                            h.pmhKassettengroesseOrg = h.pmhKassettengroesse
                        Else
                            h.pmhuserGenehmigt = Nothing
                            h.pmhGenehmigtDatum = Nothing
                        End If
                    ElseIf TypeOf o Is tblPumpenInhalte Then
                        Dim i As tblPumpenInhalte = o
                        i.pmiuser = _UserName
                        i.pmiuserChangeDate = Now
                        If _IstArzt Then
                            i.pmiuserGenehmigt = _UserName
                            i.pmiGenehmigtDatum = Now
                            i.pmiDosis24hOrg = i.pmiDosis24h
                        Else
                            i.pmiuserGenehmigt = Nothing
                            i.pmiGenehmigtDatum = Nothing
                        End If
                    End If
                Next
                ' The change set is read again after stamping and before SubmitChanges, so the
                ' protocol records what was actually submitted.
                cs = db.GetChangeSet
                db.SubmitChanges()
                DBError = False
                ' No time or drug collections are passed, so each row is described by its own
                ' columns. Rows without a _patid column are logged under _patid.
                ahoTools.writeChanges(cs, _patid, Nothing, Nothing)
            Catch ex As ChangeConflictException
                ' bsPumpen is passed so the grids are refreshed if the database values win.
                DBError = Not ahoTools.UpdateTrotzKonflikt(db, bsPumpen, ex)
            Catch ex As Exception
                ' Any other failure leaves the queued changes in the context and shows the reason
                ' to the user.
                DBError = True
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Medikation konnte nicht gespeichert werden. Grund: " & ex.Message)
            End Try
        End Sub

    End Class

End Namespace
