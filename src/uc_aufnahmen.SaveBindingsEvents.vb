Imports System.Data.Linq.SqlClient, System.Data.Linq.Mapping, System.Globalization, System.Threading
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports ahoTools
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared, CrystalDecisions.CrystalReports.Engine

Partial Public Class uc_aufnahmen
    Inherits uc_detail

    ''' <summary> Identifikator des Objektes bestimmt Inhalte
    ''' </summary>
    ''' <value> ID-Feld </value>
    Public Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal value As Integer)
            _patid = value
            ' Relatives and care services entered on a case are stored with its patient.
            ucangehoerige.SetPatid(value)
            UcPatientenBetreuung.SetPatid(value)
            ' Patient id 0 means no patient: the print button is hidden and nothing is loaded.
            If value = 0 Then
                TBPrintLeistungsnachweis.Visible = False
            Else
                TBPrintLeistungsnachweis.Visible = True
                Me.Enabled = True
                ucangehoerige.BackColor = BackColor
                DataToForm()
                ' The child controls get an admission id and are enabled only when a current
                ' admission exists.
                If _id > 0 Then
                    UcgkvAssessment.Enabled = True
                    UcgkvAssessment.vozid = _id
                    ucangehoerige.vozid = _id
                    UcPatientenBetreuung.vozid = _id
                    ucangehoerige.Enabled = True
                    UcPatientenBetreuung.Enabled = True
                    FallstatistikIxritiaToolStripMenuItem.Visible = Defaults.FallStatistikDrucken
                Else
                    UcgkvAssessment.Enabled = False
                    ucangehoerige.Enabled = False
                    UcPatientenBetreuung.Enabled = False
                    FallstatistikIxritiaToolStripMenuItem.Visible = False
                End If

            End If
        End Set
    End Property

    ''' <summary> Löscht alle Informationen im Formular
    ''' </summary> 
    Public Overrides Sub DeleteAdded()
        ' Only marks the admission for deletion; it is removed at the next SubmitChanges.
        db.tblVerordnungsZyklen.DeleteOnSubmit(_VerordnungsZyklus)
        ahoTools.ResetControlErrors()
    End Sub

    Public Overrides Sub DeleteExisting()
        ' Only marks the admission for deletion; it is removed at the next SubmitChanges.
        db.tblVerordnungsZyklen.DeleteOnSubmit(_VerordnungsZyklus)
    End Sub

    Public Overrides Sub Enable(ByVal value As Boolean)
        For Each c In Controls
            c.Enabled = value
        Next
        ' Runs after the loop, so the details group stays disabled while the admission is flagged
        ' without patient wishes, even when enabling; an empty flag counts as set, as in SetBindings.
        If _VerordnungsZyklus IsNot Nothing Then gbAngaben.Enabled = Not If(_VerordnungsZyklus.vozPatientenWunschOhneAngabe, True)
    End Sub


    Public Function IsActive(patid As Integer) As Boolean
        If Not _VerordnungsZyklus Is Nothing Then
            If _VerordnungsZyklus.voz_patID = patid Then
                ' The loaded admission counts as active if it belongs to this patient and its end
                ' date is empty or not yet past.
                If _VerordnungsZyklus.vozDatumEnde >= Now OrElse _VerordnungsZyklus.vozDatumEnde Is Nothing Then
                    Return True
                Else
                    _id = 0 'Keine Pflegesituation gefunden
                End If
            End If
        Else
            _id = 0
        End If

        If db Is Nothing Then db = New PersonenDataContext
        With Me
            ._VerordnungsZyklusListe = (From a In db.tblVerordnungsZyklen Where a.vozDatumEnde Is Nothing AndAlso a.voz_patID = patid Order By a.vozDatumBeginn Descending Select a)
            If ._VerordnungsZyklusListe.Count > 0 Then
                ' Of the matching admissions, the one with the latest begin date becomes current.
                ._VerordnungsZyklus = ._VerordnungsZyklusListe.First
                If ._VerordnungsZyklus.vozDatumEnde >= Now OrElse ._VerordnungsZyklus.vozDatumEnde Is Nothing Then
                    ._id = ._VerordnungsZyklus.vozID
                    SetID(._id)
                End If
            End If
        End With
        Return _id > 0

    End Function


    Public Overrides Sub save()
        ' Pushes pending control edits into the bound admission before the field check and the
        ' assignments below read it.
        MonoBindings.WriteValues(TblVerordnungsZyklenBindingSource) ' Mono: EndEdit writes no control's value.
        TblVerordnungsZyklenBindingSource.EndEdit()
        With dgvFallMitarbeiter
            If .CurrentCell IsNot Nothing Then
                ' An empty edited value is dropped instead of committed, so an untouched new row
                ' in the staff grid is not saved as a staff assignment.
                If .CurrentCell.EditedFormattedValue = Nothing Then
                    .CancelEdit()
                Else
                    .EndEdit()
                End If
            End If
        End With

        If CheckFields() Then
            With _VerordnungsZyklus
                .voz_patID = _patid
                If Not vozDatumEndeField.Checked Then
                    .vozDatumEnde = Nothing
                    .vozAbschlussUser = Nothing
                    _oldDateEnde = "01.01.0001"
                Else
                    ' The closing user is stamped only when the end date differs from the one
                    ' loaded, so re-saving a closed admission keeps its original closer.
                    If _oldDateEnde <> .vozDatumEnde Then .vozAbschlussUser = PallicareUser.UserName
                End If
                If voz_mitidComboBox.SelectedIndex > -1 Then
                    ' mList is indexed by the combo box position, so its order must match the
                    ' combo box items.
                    .voz_mitID = mList(voz_mitidComboBox.SelectedIndex).mitID
                    ' A staff id of 0 is stored as no staff member.
                    If .voz_mitID = 0 Then .voz_mitID = Nothing
                End If
            End With
            ucd.dgvDiag.EndEdit()
            ucd.TblDiagnosenInVerordnungenBindingSource.EndEdit()

            Try
                db.SubmitChanges()
                BindingNavigatorDeleteItem.Enabled = True
                DBError = False
                ' The id is read only after SubmitChanges, because a new admission gets its id
                ' from the database; the child controls below need it.
                _id = _VerordnungsZyklus.vozID 'Update von ID!
                SetID(_id)
                ucd.Enabled = True
                BindingNavigatorAddNewItem.Enabled = True
                UcgkvAssessment.Enabled = True
                ucangehoerige.Enabled = True
                UcPatientenBetreuung.Enabled = True
                UcgkvAssessment.patid = _patid
                UcgkvAssessment.vozid = _id
                UcgkvAssessment.Save()
                ' Relatives and care details are saved only after the admission itself was stored
                ' and has an id.
                If ucangehoerige.IstAufnahmeAngehoerige(_id) Then
                    ucangehoerige.vozid = _id
                    ucangehoerige.save()
                End If
                If UcPatientenBetreuung.IstAufnahmeBetreuung(_id) Then
                    UcPatientenBetreuung.vozid = _id
                    UcPatientenBetreuung.save()
                End If
            Catch ex As ChangeConflictException
                ' On a change conflict the error flag is cleared only if UpdateTrotzKonflikt
                ' returns True.
                DBError = Not UpdateTrotzKonflikt(db, TblVerordnungsZyklenBindingSource, Nothing)
            Catch ex As Exception
                DBError = True
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Aufnahme konnte nicht gespeichert werden. Grund: " & ex.Message)
            End Try
        End If
    End Sub


    Public Overrides Sub ClearForm()
        Try
            _VerordnungsZyklus = Nothing
        Catch ex As Exception

        End Try
        voz_mitidComboBox.SelectedIndex = -1
        TabStripAufnahme.Enabled = False
        BindingNavigatorAddNewItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = False
    End Sub

    ''' <summary> Instanziert alle Anzeigedaten
    ''' </summary>
    Public Overrides Sub SetBindings()
        InternalCall = True

        'Timer
        Dim t0 As DateTime = Now
        'Timer

        '26.04.2016 Diagnosenzuordnung repariert
        _VerordnungsZyklusListe =
          From v In db.tblVerordnungsZyklen
          Group Join vd In db.tblDiagnosenInVerordnungen On v.vozID Equals vd.vdg_vozid Into Group
          Where v.voz_patID = _patid
              Order By v.vozDatumBeginn Descending
          Select v

        TblVerordnungsZyklenBindingSource.DataSource = _VerordnungsZyklusListe

        BindingNavigatorAddNewItem.Enabled = True
        ' Pick lists are loaded only when the patient has at least one admission; otherwise the
        ' form is cleared.
        If TblVerordnungsZyklenBindingSource.Count > 0 Then

            SetCommonBindings()
            BindingNavigatorDeleteItem.Enabled = True

            ' The list is sorted newest first, so the latest admission becomes the current one.
            TblVerordnungsZyklenBindingSource.Position = 0
            InitControl()

            ' From here on, the SQL generated by the data context is written to the console.
            db.Log = Console.Out

        Else
            BindingNavigatorDeleteItem.Enabled = False
            ClearForm()
            ClearErwartungen()
        End If

        'Timer
        Dim b As TimeSpan = DateTime.Now.Subtract(t0)

        ' Only the seconds and milliseconds parts are shown, so minutes drop out; 1.25 s reads
        ' "1:250".
        intervall = "SetBindings: " & b.Seconds.ToString & ":" & b.Milliseconds.ToString & " Sekunden"
        'Timer
        InternalCall = False
    End Sub

    Public Sub New()
        InitializeComponent()
        ' An open case shows today in its end date, ready to be ticked, and keeps its empty end date (Mono hands the binding's NullValue here, .NET Nothing).
        AddHandler vozDatumEndeField.DataBindings("Value").Format, Sub(s, e) If e.Value Is Nothing OrElse e.Value.Equals(DateTimePicker.MinimumDateTime) Then e.Value = Now.Date
    End Sub

    ''' <summary> Die Pick-Listen des Falles
    ''' </summary>
    Private Sub SetCommonBindings()
        TblWohnsituationenBindingSource.DataSource = From x In db.tblWohnsituationen Order By x.wosBezeichnung

        TblARGEStatusBindingSource.DataSource = db.tblARGEStatus
        TblDiagnoseartenBindingSource.DataSource = db.tblDiagnosearten
        TblPatientenWunschErfuelltBindingSource.DataSource = db.tblPatientenWunschErfuellt
        TblAnswersBindingSourceKongruent.DataSource = db.tblAnswers
        TblAnswersBindingSourceRealisierbar.DataSource = db.tblAnswers
        TblMassnahmenBindingSource.DataSource = db.tblMassnahmen
    End Sub

    ''' <summary> Zeigt den aktuellen Fall der Liste
    ''' </summary>
    Public Overrides Sub InitControl()
        ' Mono reports a position change while the list is still being set, before Current is valid.
        With TblVerordnungsZyklenBindingSource
            If .Position < 0 OrElse .Position >= .Count Then Exit Sub
        End With
        _VerordnungsZyklus = TblVerordnungsZyklenBindingSource.Current
        If _VerordnungsZyklus.vozDatumEnde IsNot Nothing Then
            _oldDateEnde = _VerordnungsZyklus.vozDatumEnde
        Else
            ' The date's minimum value stands for "no end date loaded", so any end date
            ' entered later differs from it and sets the closing user on save.
            _oldDateEnde = "01.01.0001"
        End If
        If _VerordnungsZyklus.vozPatientenWunschOhneAngabe Is Nothing Then
            ' An empty flag is set to True on the entity itself, so it is written at the next
            ' SubmitChanges.
            _VerordnungsZyklus.vozPatientenWunschOhneAngabe = True
        End If
        gbAngaben.Enabled = Not _VerordnungsZyklus.vozPatientenWunschOhneAngabe
        TblMitarbeiterBindingSource.DataSource = SelectableMitarbeiter
        ' Mono's grid fails when the list under its new-row line changes, so the grid is bound anew.
        dgvFallMitarbeiter.DataSource = Nothing
        TblFallMitarbeiterBindingSource.DataSource = _VerordnungsZyklus.tblFallMitarbeiter
        dgvFallMitarbeiter.DataSource = TblFallMitarbeiterBindingSource
        _id = _VerordnungsZyklus.vozID
        SetID(_id)
        ' The pick lists may be filled after the case was bound, so its values are read again.
        For Each b As Binding In TblVerordnungsZyklenBindingSource.CurrencyManager.Bindings
            b.ReadValue()
            ' An empty value shows no item, not the list's first one.
            If b.PropertyName = "SelectedValue" AndAlso GetType(tblVerordnungsZyklen).GetProperty(b.BindingMemberInfo.BindingField).GetValue(_VerordnungsZyklus) Is Nothing Then CType(b.Control, ComboBox).SelectedIndex = -1
        Next
        vozDatumEndeField.Checked = _VerordnungsZyklus.vozDatumEnde IsNot Nothing
        If Not BrbErstKontaktimKH.Checked Then BrbErstKontaktimAmbulant.Checked = True
        vozGrundSonstiges.Enabled = rbSonstiges.Checked
        ucd.TblDiagnosenInVerordnungenBindingSource.DataSource = _VerordnungsZyklus.tblDiagnosenInVerordnungen
        ucd.Enabled = _id > 0
        TabStripAufnahme.Enabled = True
        FillUnboundControls()
    End Sub

    ''' <summary> Die Mitarbeiterliste des Falles; Position 0 ist "kein Mitarbeiter" (mitID 0)
    ''' </summary>
    Public Overrides Sub FillUnboundControls()
        mList = New List(Of Mitarbeiter)
        mList.Add(New Mitarbeiter)
        Dim mitid As Integer = 0
        If _VerordnungsZyklus IsNot Nothing Then mitid = If(_VerordnungsZyklus.voz_mitID, 0)
        mList.AddRange(From m In MitarbeiterListe Where m.mitaktiv OrElse m.mitID = mitid)
        voz_mitidComboBox.Items.Clear()
        For Each m In mList
            voz_mitidComboBox.Items.Add(m.MitName & "")
        Next
        voz_mitidComboBox.SelectedIndex = mList.FindIndex(Function(m) m.mitID = mitid)
    End Sub

    ''' <summary> Mitarbeiter für das Mitarbeiter-Grid: die aktiven und die schon im Fall
    ''' eingetragenen, damit jeder Wert der Spalte in ihrer Liste steht.
    ''' </summary>
    Private ReadOnly Property SelectableMitarbeiter() As List(Of tblMitarbeiter)
        Get
            Dim imFall = (From f In _VerordnungsZyklus.tblFallMitarbeiter Select f.fmi_mitID).ToList
            Return (From m In db.tblMitarbeiter.ToList Where m.mitaktiv OrElse imFall.Contains(m.mitid) Order By m.SortName).ToList
        End Get
    End Property

    ''' <summary> Leert die Wünsche und Erwartungen des Patienten; ein Fall erhält die Werte eines
    ''' neuen Falles (Stufen 0, Antworten "unbekannt"), die seine Felder zeigen.
    ''' </summary>
    Private Sub ClearErwartungen()
        Dim neu As New tblVerordnungsZyklen
        For Each b As Binding In TblVerordnungsZyklenBindingSource.CurrencyManager.Bindings
            If gbAngaben.Contains(b.Control) Then
                If TypeOf b.Control Is NumericUpDown Then CType(b.Control, NumericUpDown).Value = 0
                If TypeOf b.Control Is ComboBox Then CType(b.Control, ComboBox).SelectedIndex = -1
                If TypeOf b.Control Is TextBox Then b.Control.Text = ""
                Dim feld = GetType(tblVerordnungsZyklen).GetProperty(b.BindingMemberInfo.BindingField)
                If _VerordnungsZyklus IsNot Nothing Then feld.SetValue(_VerordnungsZyklus, feld.GetValue(neu)) : b.ReadValue()
            End If
        Next
    End Sub

    Public ReadOnly Property AufnahmeDatum() As Date
        Get
            If _VerordnungsZyklus Is Nothing Then Return Nothing
            Return _VerordnungsZyklus.vozDatumBeginn
        End Get
    End Property

    ''' <summary> Zeigt nur den Fall vozid (aus dem Patientenbaum); patid muss vorher gesetzt sein.
    ''' </summary>
    Public Sub SetAufnahmeFilter(ByVal vozid As Integer)
        _VerordnungsZyklusListe = From v In _VerordnungsZyklusListe Where v.vozID = vozid Select v
        If _VerordnungsZyklusListe.Count <> 0 Then
            TblVerordnungsZyklenBindingSource.DataSource = _VerordnungsZyklusListe
            InitControl()
            ' In single-case mode adding and deleting are blocked.
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
        End If
    End Sub

    Public Overrides Sub SetAddBindings()
        _VerordnungsZyklus = New tblVerordnungsZyklen
        With _VerordnungsZyklus
            .voz_patID = _patid
            .vozDatumBeginn = Now.Date
            .vozPatientenWunschOhneAngabe = True
        End With
        db.tblVerordnungsZyklen.InsertOnSubmit(_VerordnungsZyklus)
        SetCommonBindings()
        TblVerordnungsZyklenBindingSource.Insert(0, _VerordnungsZyklus)
        TblVerordnungsZyklenBindingSource.Position = 0
        BindingNavigatorDeleteItem.Enabled = True
    End Sub

    Private Sub TblVerordnungsZyklenBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblVerordnungsZyklenBindingSource.PositionChanged
        InitControl()
        If _id > 0 Then
            UcgkvAssessment.patid = _patid
            UcgkvAssessment.vozid = _id
            ucangehoerige.vozid = _id
            ucangehoerige.DataToForm()
            UcPatientenBetreuung.vozid = _id
            UcPatientenBetreuung.DataToForm()
        End If
        RaiseEvent AufnahmeChanged(_id)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Add()
        ' Only one unsaved new case at a time; save turns the button back on.
        BindingNavigatorAddNewItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If _VerordnungsZyklus Is Nothing Then Exit Sub
        If Delete() Then
            _id = 0
            SetID(0)
            SetBindings()
            RaiseEvent AufnahmeChanged(_id)
        End If
    End Sub

    ''' <summary> Öffnet einen Bericht des aktuellen Falles in fCrystal
    ''' </summary>
    Private Sub ShowReport(ByVal setReport As Action(Of fCrystal))
        ' The case shown: IsActive sets _id to 0 once an ended case was saved.
        _id = If(TryCast(TblVerordnungsZyklenBindingSource.Current, tblVerordnungsZyklen)?.vozID, 0)
        If _id = 0 Then Exit Sub
        Dim fda = New fCrystal
        Me.Cursor = Cursors.WaitCursor
        setReport(fda)
        Me.Cursor = Cursors.Default
        ' A report that failed to fill has closed itself.
        If Not fda.Cancel AndAlso Not fda.IsDisposed Then fda.ShowDialog()
        fda.Dispose()
    End Sub

    Private Sub EvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvaluationToolStripMenuItem.Click
        ShowReport(Sub(f) f.SetReportEinzelfallEvaluaion(_id))
    End Sub

    Private Sub Evaluation2012ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Evaluation2012ToolStripMenuItem.Click
        ShowReport(Sub(f) f.SetReportEinzelfallEvaluaion2012(_id))
    End Sub

    Private Sub LNWNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LNWNeu.Click
        ShowReport(Sub(f) f.SetReportLeistungsNachweis(_id))
    End Sub

    Private Sub FallstatistikIxritiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FallstatistikIxritiaToolStripMenuItem.Click
        ShowReport(Sub(f) f.SetReportFallstatistik(_id))
    End Sub

    Private Sub LeistungsnachweisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeistungsnachweisToolStripMenuItem.Click
        _id = If(TryCast(TblVerordnungsZyklenBindingSource.Current, tblVerordnungsZyklen)?.vozID, 0) ' The case shown, see ShowReport.
        If _id = 0 Then Exit Sub
        Dim fln = New fLeistungsNachweis
        fln.vozid = _id
        fln.patid = _patid
        fln.Show()
    End Sub

    Private Sub PatWunschTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatWunschTextBox.TextChanged
        ' Only a named wish gets a level.
        vozPatientenWunschLevel.Enabled = PatWunschTextBox.Text <> ""
    End Sub

    Private Sub vozPatientenWunschLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vozPatientenWunschLevel.ValueChanged, cbvoz_ansIDErwartungenKongruent.SelectedIndexChanged
        ' The user's change goes into the case at once, not only when the control is left.
        If _VerordnungsZyklus Is Nothing OrElse Not CType(sender, Control).Focused Then Exit Sub
        For Each b As Binding In CType(sender, Control).DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Sub gbWunsch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles gbWunsch.Enter, lblPatientenWunschSonstiges.Click
        ' The other wish is named before it gets a level.
        If PatWunschTextBox.Text = "" Then PatWunschTextBox.Focus()
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        cbvoz_voz_ansIDErwartungenRealisierbar.Focus()
    End Sub

    Private Sub rbSonstiges_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSonstiges.CheckedChanged
        vozGrundSonstiges.Enabled = rbSonstiges.Checked
    End Sub

    Private Sub cbKeineAngabe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbKeineAngabe.CheckedChanged
        gbAngaben.Enabled = Not cbKeineAngabe.Checked
    End Sub

    Private Sub cbKeineAngabe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbKeineAngabe.Click
        ' Only the user's own click clears the wishes; loading a case does not.
        If cbKeineAngabe.Checked Then ClearErwartungen()
    End Sub

    Private Sub dgvFallMitarbeiter_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvFallMitarbeiter.DataError
        ' Mono: its combo cell parses the shown name as the mitid; the chosen item's mitid is set here.
        If TypeOf dgvFallMitarbeiter.EditingControl Is ComboBox Then dgvFallMitarbeiter(e.ColumnIndex, e.RowIndex).Value = CType(dgvFallMitarbeiter.EditingControl, ComboBox).SelectedValue
    End Sub

    Private Sub dgvFallMitarbeiter_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvFallMitarbeiter.CellFormatting
        ' Mono: its combo cell shows the mitid; the staff member's name is shown here.
        If e.ColumnIndex <> dgv_fmi_mitID.Index OrElse Not TypeOf e.Value Is Integer Then Exit Sub
        Dim m As tblMitarbeiter = TblMitarbeiterBindingSource.List.Cast(Of tblMitarbeiter).FirstOrDefault(Function(x) x.mitid = CInt(e.Value))
        If m IsNot Nothing Then e.Value = m.TitelZunameVorname : e.FormattingApplied = True
    End Sub

    Private Sub btnFallMitarbeiterNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFallMitarbeiterNeu.Click
        MonoBindings.AddRecord(TblFallMitarbeiterBindingSource) ' Mono: see AddRecord.
    End Sub

    Private Sub dgvFallMitarbeiter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvFallMitarbeiter.KeyDown
        MonoBindings.DeleteRows(dgvFallMitarbeiter, e, AddressOf dgvFallMitarbeiter_UserDeletingRow) ' Mono: Delete raises no UserDeletingRow.
    End Sub

    Private Sub dgvFallMitarbeiter_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvFallMitarbeiter.UserDeletingRow
        ' Yes queues the staff row for deletion at the next save; No keeps it.
        If msg(DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
            Try
                db.tblFallMitarbeiter.DeleteOnSubmit(e.Row.DataBoundItem)
            Catch ex As Exception

            End Try
        Else
            e.Cancel = True
        End If
    End Sub
End Class
