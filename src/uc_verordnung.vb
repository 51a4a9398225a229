''' <summary>
''' Manages the prescriptions of one treatment cycle, identified by vozid. Setting vozid loads the
''' cycle's records into tblverordnungenBindingSource, ordered by start date, and selects the newest
''' one. The prescriber, patient address and assessment sub-controls are filled from the current
''' record. New records go after the last one, copy its settings and start the day after its end
''' date. save submits through the shared data context and then saves the assessment under the
''' record's key, while _verordnung, the radio buttons and the assessment's parent object follow the
''' binding source's current item through InitControl.
''' </summary>
Public Class uc_verordnung

    ''' <summary>
    ''' Query over the cycle's records, built in SetBindings; SetVerordnungFilter narrows this same
    ''' query, so SetBindings has to run before the filter.
    ''' </summary>
    Private _verordnungListe As IQueryable(Of tblVerordnungen)
    ''' <summary>
    ''' Record that save submits and whose key goes to the assessment; it is reset from the binding
    ''' source's current item in InitControl and SetAddBindings, and it is Nothing when the cycle
    ''' has no records.
    ''' </summary>
    Private _verordnung As tblVerordnungen
    Private _FilterString As String
    Private _id As Integer
    ''' <summary>
    ''' Cycle key; the record query and every new or saved record are tied to it.
    ''' </summary>
    Private _vozid As Integer
    Private _AddItemToolTipText As String
    Private _BeratungChanged As Boolean
    ''' <summary>
    ''' End date of the record before a new one, or yesterday for a cycle's first record; it is the
    ''' base for the new start date and for the gap warning in the start-date validator.
    ''' </summary>
    Private _lastdate As DateTime

    Public Overrides Sub Enable(ByVal value As Boolean)
        ' The tab strip, the first tab page and the navigator stay enabled in both states so the
        ' user can still browse and add; only the fields and the other two tabs follow value.
        TabStripVerordnungen.Enabled = True

        TabPageMassnahme.Enabled = value
        TabPageSymptome.Enabled = value
        TabPageVerordnung1.Enabled = True

        For Each c As Control In TabPageVerordnung1.Controls
            c.Enabled = value
        Next

        tblverordnungenBindingNavigator.Enabled = True
        CheckAddItemTooltip()

        ' The prescription kind is never edited by hand here; InitControl sets these buttons from
        ' voiIstErstverordnung, which SetAddBindings fixes by record count.
        rbErstverordnung.Enabled = False
        rbFolgeverordnung.Enabled = False

    End Sub

    Public ReadOnly Property PanelText() As String
        Get
            Return "Hier erfassen Sie die Verordnungen. Sie laufen parallel zum Verlauf und 'legitimieren' die Behandlungen lediglich über das Datum." & _
" Das abgefragte Assessment dient dazu, die Situation bei der jeweiligen Erst- bzw. Folgeverordnung zu dokumentieren. " & _
"Da sich zwischen Aufnahme und Erstverordnung der Zustand des Patienten nur mariginal verändern dürfte, wird er aus dem Aufnahme-Assessment übernommen und bei der Erstverordnung vorgeschlagen." & _
" Natürlich können Sie das Assessment ändern, falls erforderlich, der Zustand des Aufnahme-Assessments bleibt davon unberührt."
        End Get
    End Property


    Public Property vozid() As Integer
        Get
            Return _vozid
        End Get
        Set(ByVal value As Integer)
            _vozid = value

            ' The order matters: SetBindings reloads the records for the new cycle, IstVerordnung
            ' then reads the refilled binding source, and InitControl only works once there is a
            ' record.
            Me.SetBindings()
            Me.Enable(Me.IstVerordnung)

            If Me.IstVerordnung Then
                Me.InitControl()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Derived from the binding source, so it is only meaningful after SetBindings has filled it
    ''' for the current cycle.
    ''' </summary>
    Public ReadOnly Property IstVerordnung() As Boolean
        Get
            Return tblverordnungenBindingSource.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' Shows a single record: the existing query is narrowed to voiid, the grid group is hidden,
    ''' and add and delete are locked. When nothing matches, the control stays as it was. _vozid is
    ''' taken over from the found record.
    ''' </summary>
    Public Sub SetVerordnungFilter(ByVal voiid As Integer)
        Dim act As Integer = voiid
        _verordnungListe = From b In _verordnungListe Where b.voiid = act Select b

        If _verordnungListe.Count <> 0 Then
            _verordnung = _verordnungListe.First
            _vozid = _verordnung.voi_vozid
            If _verordnung.tblfachdienste Is Nothing Then
                ucpersonsmall.Person = Nothing
                ucpersonsmall.fdiid = 0
            Else
                ucpersonsmall.Person = _verordnung.tblfachdienste.tblpersonen
                ucpersonsmall.fdiid = CInt(_verordnung.voi_fdiid)
            End If
            ' The map button is only usable when a prescribing service is linked, that is when
            ' fdiid is nonzero.
            ucpersonsmall.btnKarte.Enabled = ucpersonsmall.fdiid <> 0

            tblverordnungenBindingSource.DataSource = _verordnungListe
            gbVerordnungen.Visible = False
            InitControl()

            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
        End If
       

    End Sub

    Public Overrides Sub save()

        MonoBindings.WriteValues(tblverordnungenBindingSource) ' Mono: EndEdit writes no control's value.
        tblverordnungenBindingSource.EndEdit()

        ' A failed field check leaves DBError True so the caller can react, and nothing is
        ' submitted.
        If Not Me.CheckFields Then
            DBError = True
            Exit Sub
        End If

        ' An empty cycle counts as success with nothing to write.
        If _verordnung Is Nothing Then
            DBError = False
            Exit Sub
        End If

        ' Ties the record to the cycle again before submitting, so a new or filtered record is
        ' stored under _vozid.
        _verordnung.voi_vozid = _vozid

        Try
            db.SubmitChanges()
            DBError = False
            ' The key is read after SubmitChanges so that a new record already has its generated
            ' voiid; the assessment is saved only afterwards, under that key.
            _id = _verordnung.voiid
            SetID(_id)
            UcgkvAssessment.voiid = _id

            UcgkvAssessment.Save()
            CheckAddItemTooltip()
        Catch ex As Data.Linq.ChangeConflictException
            ' On a concurrency conflict the helper decides whether the update goes through anyway;
            ' DBError is its negated result.
            DBError = Not ahoTools.UpdateTrotzKonflikt(db, tblverordnungenBindingSource, Nothing)
        Catch ex As Exception
            DBError = True
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
        End Try


    End Sub

    Public Overrides Sub ClearForm()
        ' Attaches the binding source to the current query again, which enumerates it anew against
        ' the data context.
        tblverordnungenBindingSource.DataSource = _verordnungListe
    End Sub

    Public Overrides Sub SetBindings()

        ' The data context is created once and kept, and every later query, insert and delete of
        ' this control goes through it.
        If db Is Nothing Then db = New PersonenDataContext

        TblVerordnungsstatusBindingSource.DataSource = db.tblVerordnungsstatus

        ' Ordering by start date puts the newest record last, which MoveLast below and the delete
        ' rule rely on.
        _verordnungListe = From b In db.tblVerordnungen Where b.voi_vozid = _vozid Order By b.voiDatumBeginn Select b

        If _verordnungListe.Count = 0 Then
            _verordnung = Nothing
        Else
            _verordnung = _verordnungListe.First
            ' A null open flag is set on the loaded entity itself, so the data context tracks it
            ' as a change to write at the next SubmitChanges.
            If Not _verordnung.voiIstOffen.HasValue Then
                _verordnung.voiIstOffen = False
            End If

            If _verordnung.voi_fdiid Is Nothing Then
                ucpersonsmall.IstFachdienst = True
                ucpersonsmall.fdiid = 0
                ucpersonsmall.Person = Nothing
            Else
                ucpersonsmall.IstFachdienst = True
                ucpersonsmall.fdiid = CInt(_verordnung.voi_fdiid)
                ucpersonsmall.Person = _verordnung.tblfachdienste.tblpersonen
            End If
        End If


        tblverordnungenBindingSource.DataSource = _verordnungListe
        dgvVerordnungen.DataSource = tblverordnungenBindingSource

        SetCommonBindings()

        ' Selects the newest record; a real position change lets the PositionChanged handler
        ' refresh the sub-controls.
        tblverordnungenBindingSource.MoveLast()

        ' Also set directly, because MoveLast raises no position change when the selection is
        ' already on the last item, for example with a single record.
        UcgkvAssessment.SetParentObject(tblverordnungenBindingSource.Current)

    End Sub

    Private Sub SetCommonBindings()
        ucpersonsmall.FilterString = _FilterString
        TblMassnahmenBindingSource.DataSource = db.tblMassnahmen

        ' Every SQL statement the data context sends is echoed to the console.
        db.Log = Console.Out
    End Sub

    ''' <summary>
    ''' The new entity goes both into the binding source, for display, and into the data context, so
    ''' that SubmitChanges inserts it. Its values are then filled from the previous record or from
    ''' defaults.
    ''' </summary>
    Public Overrides Sub SetAddBindings()
        Dim t As New tblVerordnungen
        SetCommonBindings()

        tblverordnungenBindingSource.Insert(tblverordnungenBindingSource.Count, t)
        db.tblVerordnungen.InsertOnSubmit(t)

        tblverordnungenBindingSource.MoveLast()

        Dim vo As tblVerordnungen

        ' With more than one item the new one is last, so one step back reads the newest existing
        ' record, whose flags and end date carry over. Example: an existing end on day 10 gives
        ' the new record a start and an end on day 11.
        If tblverordnungenBindingSource.Count > 1 Then
            tblverordnungenBindingSource.MovePrevious()
            vo = tblverordnungenBindingSource.Current
            _lastdate = vo.voiDatumEnde
        Else
            ' First record of a cycle: a fresh object holds the default flags and only serves as
            ' the source for the copy below; it is never handed to the data context.
            vo = New tblVerordnungen

            vo.voiIstKHArzt = True
            vo.voiIstUnfallFolge = False
            vo.voiIstErstverordnung = True
            vo.voiBeratung = False
            vo.voiBeratungArzt = False
            vo.voiBeratungPflegekraft = False
            vo.voiBeratungPatient = False
            vo.voiIstVollversorgung = True
            vo.voiKoordination = True

            With t
                ' Yesterday, so the start computed below falls on today, current time included.
                _lastdate = DateAdd(DateInterval.Day, -1, Now)

                .voi_masid = 4
                .voiIstOffen = False
                .tblVerordnungsstatus = db.tblVerordnungsstatus.SingleOrDefault(Function(s) s.stvid = Defaults.stvid)
            End With
        End If


        ' MovePrevious may have left the older record current; this makes the new one current
        ' again before it is filled.
        tblverordnungenBindingSource.MoveLast()

        With tblverordnungenBindingSource.Current
            .voi_vozid = _vozid

            .voiDatumBeginn = DateAdd(DateInterval.Day, 1, _lastdate)
            .voiDatumEnde = DateAdd(DateInterval.Day, 1, _lastdate)
            .voiGenehmigt = False
            .voiIstKHArzt = vo.voiIstKHArzt
            .voiIstUnfallFolge = vo.voiIstUnfallFolge
            .voiBeratungArzt = vo.voiBeratungArzt
            .voiBeratung = vo.voiBeratung
            .voiBeratungPatient = vo.voiBeratungPatient
            .voiBeratungPflegekraft = vo.voiBeratungPflegekraft
            .voiIstVollversorgung = vo.voiIstVollversorgung
            ' Only a cycle's single record is a first prescription. With three records, for
            ' example, the new one gets False.
            .voiIstErstverordnung = IIf(tblverordnungenBindingSource.Count = 1, True, False)
            'Koordination wird standardmässig auf true gesetzt
            .voiKoordination = vo.voiKoordination

            .voiAngabeZuMassnahme = vo.voiAngabeZuMassnahme
            .voiAusrichtung = vo.voiAusrichtung

            .voiMedikation = vo.voiMedikation

            .voi_fdiid = vo.voi_fdiid

        End With

        ' Points the shared state and the assessment at the new record so that save and the
        ' sub-controls work on it.
        _verordnung = tblverordnungenBindingSource.Current
        UcgkvAssessment.SetParentObject(tblverordnungenBindingSource.Current)
        InitControl()

    End Sub

    Public Overrides Function CheckFields() As Boolean
        ' No records means nothing to validate.
        If tblverordnungenBindingSource.Count = 0 Then
            Return True
        End If

        Dim check As Boolean
        
        ' Uses the stored dates of the current record; on a failed check the user is taken to the
        ' end-date picker.
        check = CheckDatum(tblverordnungenBindingSource.Current.voiDatumBeginn, tblverordnungenBindingSource.Current.voiDatumEnde)

        If Not check Then
            Me.TabStripVerordnungen.SelectedTabPage = TabPageVerordnung1
            VoiDatumEndeDateTimePicker.Focus()
        End If

        Return check

    End Function


    Public Overrides Sub SetToolTipps()
        Dim ttAdd As New ToolTip

        'IsBalloon muss true sein für: UseAnimation und UseFading. Wenns false ist gehen diese Animationen nicht.
        ttAdd.IsBalloon = True
        ttAdd.UseAnimation = True
        ttAdd.UseFading = True

        CheckAddItemTooltip()
    End Sub

    ''' <summary>
    ''' Re-enables adding after save or delete; the add button's click handler disables it.
    ''' </summary>
    Private Sub CheckAddItemTooltip()
        BindingNavigatorAddNewItem.ToolTipText = "Neue Verordnung"
        BindingNavigatorAddNewItem.Enabled = True
    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        ' Nothing converted to Boolean is False.
        Return Nothing
    End Function

    Public Overrides Sub SetDefaults()
    End Sub

    ''' <summary>
    ''' Pulls display state from the current record: the kind and doctor radio buttons, the
    ''' prescriber and the patient address. It exits on an empty list, so callers need no check of
    ''' their own.
    ''' </summary>
    Public Overrides Sub InitControl()
        If tblverordnungenBindingSource.Count = 0 Then Exit Sub

        _verordnung = tblverordnungenBindingSource.Current

        If tblverordnungenBindingSource.Current.voiistErstverordnung Then
            rbErstverordnung.Checked = True
            rbFolgeverordnung.Checked = False
        Else
            rbErstverordnung.Checked = False
            rbFolgeverordnung.Checked = True
        End If

        If tblverordnungenBindingSource.Current.voiistKHArzt Then
            rbKHArzt.Checked = True
            rbVertragsarzt.Checked = False
        Else
            rbVertragsarzt.Checked = True
            rbKHArzt.Checked = False
        End If

        With ucpersonsmall
            .IstFachdienst = True
            If _verordnung.tblfachdienste Is Nothing Then
                .fdiid = 0
                .Person = Nothing
                .btnKarte.Enabled = False
            Else
                .fdiid = tblverordnungenBindingSource.Current.voi_fdiid
                .Person = _verordnung.tblfachdienste.tblpersonen
            End If
        End With

        With ucpersonPatient
            If _verordnung IsNot Nothing Then
                ' Finds the patient through the cycle row joined to the patient table; First needs
                ' at least one matching pair and throws when there is none.
                .perid = (From v In db.tblVerordnungsZyklen Join p In db.tblPatienten On v.voz_patID Equals p.patid _
                       Where v.vozID = _vozid Select p).First.pat_perid
            End If

            .IstFachdienst = False
            .InfoOnly = True
        End With
    End Sub

    Private Sub uc_verordnung_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Grid columns come from the designer, not from the entity's properties.
        dgvVerordnungen.AutoGenerateColumns = False

        UcgkvAssessment.SetLabelColor(Color.Red, Nothing)
        TabStripVerordnungen.DrawTabPageOnTopOfEachOther = False

        With ucpersonsmall
            .InfoOnly = False
            .IstFachdienst = True
            .gbNameSmall.Text = "verordnender Arzt / Dienst"
            .gbNameSmall.ForeColor = Color.Red

            .SetForeColor(Color.Red)
        End With

        With ucpersonPatient
            .InfoOnly = True
            .IstFachdienst = False
            .gbNameSmall.Text = "Adresse Patient"
            .gbNameSmall.ForeColor = Color.Red

            .SetForeColor(Color.Red)
        End With

        With UcgkvAssessment

            ' Caps every assessment numeric box and track bar at 1 in this view.
            .nud_bezugssystem.Maximum = 1
            .nud_ethnik.Maximum = 1
            .nud_existenz.Maximum = 1
            .nud_gastro.Maximum = 1
            .nud_neuro.Maximum = 1
            .nud_repkard.Maximum = 1
            .nud_SchmerzSymptomatik.Maximum = 1
            .nud_sonstiges.Maximum = 1
            .nud_sozi.Maximum = 1
            .nud_ulz.Maximum = 1
            .nud_urogen.Maximum = 1

            .tbbezugssystem.Maximum = 1
            .tbethik.Maximum = 1

            .tbKrise.Maximum = 1

            .tbGastro.Maximum = 1
            .tbneuro.Maximum = 1
            .tbrespirat.Maximum = 1
            .VoiSchmerzSymptomatikTrackBar.Maximum = 1
            .tbsonstige.Maximum = 1
            .tbsozialrecht.Maximum = 1
            .tbulz.Maximum = 1
            .tburogenital.Maximum = 1

        End With

    End Sub

    ''' <summary>
    ''' Having a handler stops the grid's default error dialog, so binding errors in the grid are
    ''' dropped silently.
    ''' </summary>
    Private Sub dgvVerordnungen_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvVerordnungen.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.Add()

        ' Disabled so only one unsaved new record exists at a time; CheckAddItemTooltip enables it
        ' again after save or delete.
        BindingNavigatorAddNewItem.Enabled = False

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' Once there are several records, only the newest, last one may be deleted. With a count
        ' of 3, position 1 is refused and position 2 is allowed.
        If tblverordnungenBindingSource.Count > 1 AndAlso tblverordnungenBindingSource.Position < tblverordnungenBindingSource.Count - 1 Then
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Sie können keine Verordnungen löschen, die Folgeverordnungen beinhalten.")
            Exit Sub
        End If

        If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
            'Hier geht db.SubmitChanges() in die Hose, wenn tblSymtominEvaluations mit Unteralementen dranhängt.

            Try
                ' Sorgt dafür daß die Evaluationswerte gelöscht werden.
                db.tblSymptomeEvaluation.DeleteAllOnSubmit(_verordnung.tblSymptomeEvaluation)

                db.tblVerordnungen.DeleteOnSubmit(tblverordnungenBindingSource.Current)
                db.SubmitChanges()
                ' The row leaves the list only after the submit has succeeded.
                tblverordnungenBindingSource.RemoveCurrent()

                BindingNavigatorAddNewItem.Enabled = True
                CheckAddItemTooltip()
            Catch ex As Exception
                ' Queues the evaluations and the record for insert again, to counteract the
                ' deletes queued above so they are not carried into the next SubmitChanges.
                If tblverordnungenBindingSource.Current IsNot Nothing Then
                    db.tblSymptomeEvaluation.InsertAllOnSubmit(_verordnung.tblSymptomeEvaluation)
                    db.tblVerordnungen.InsertOnSubmit(tblverordnungenBindingSource.Current)
                End If
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "upss... Beziehungsstress in der Datenbank... Bitte erst die Assessments löschen dieser Verodnung.")
            End Try

        End If
    End Sub

    Private Sub VoiDatumEndeDateTimePicker_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VoiDatumEndeDateTimePicker.Validating
        ' Cancelling keeps the focus in the end-date picker whenever CheckDatum reports False.
        e.Cancel = Not CheckDatum(VoiDatumBeginnDateTimePicker.Value, VoiDatumEndeDateTimePicker.Value)
    End Sub

    ''' <summary>
    ''' Two checks run here. An end before the start shows a notice. With rule checking on, the term
    ''' may last at most the allowed days for the selected doctor type, counting the start day. The
    ''' user may then store a reminder.
    ''' </summary>
    Private Function CheckDatum(ByVal DatumBeginn As Date, ByVal DatumEnde As Date) As Boolean
        If DatumEnde < DatumBeginn Then
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, (Defaults.KommentarUpps & "Das Endedatum liegt vor dem Beginn..."))
        End If

        If Verordnungsregeln.Pruefen Then

            Dim maxTage As Integer
            Dim bez As String

            ' The doctor type comes from the radio button, which rbKHArzt_CheckedChanged keeps in
            ' step with the record.
            If rbKHArzt.Checked Then
                maxTage = Verordnungsregeln.TageKHArzt
                bez = "Krankenhausärzte"
            Else
                maxTage = Verordnungsregeln.TageVertragsarzt
                bez = "Vertragsärzteärzte"
            End If
            ' Counts the start day as the first day. Example: 28 allowed days give 27, so from a
            ' start on day 1 an end on day 28 passes and day 29 raises the question.
            maxTage = maxTage - 1

            If DatumEnde > DateAdd(DateInterval.Day, maxTage, DatumBeginn) Then
                Dim frageText As String = bez & " dürfen Verordnungen nur maximal auf " & (maxTage + 1) & " Tage ausstellen. Bitte das Endedatum zur Fortsetzung entsprechend ändern und den Sachverhalt klären." & vbCrLf & _
                    "quatanex.net kann für Sie eine Wiedervorlage erstellen, damit Sie in 2 Tagen daran erinnert werden, dass dieses Datum korrigiert werden muss." & vbCrLf & vbCrLf & _
                    "Soll eine Wiedervorlage erstellt werden?"
                If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, frageText) = MsgBoxResult.Yes Then
                    'Wiedervorlage erstellen...
                    Dim tmpdataContext As New PersonenDataContext
                    Dim neueWV As New tblTasks

                    With neueWV
                        .tscUserControl = Name
                        ' The reminder is linked to the record only when the record already has a
                        ' key; an unsaved one leaves the link empty.
                        If tblverordnungenBindingSource.Current.voiid IsNot Nothing Then
                            .tsk_ctlid = tblverordnungenBindingSource.Current.voiid
                        End If
                        .tskTitel = "Falsches Datum in der Verordnung "
                        .tskUser = PallicareUser.UserName
                        .tskInserUser = "Systemautomatik"
                        ' Reminder falls due two days from now.
                        .tskWarnenAm = DateAdd(DateInterval.Day, 2, Now)

                        .tskJob = "Das von einem der " & bez & " eingetragene Endedatum lag außerhalb des gültigen Bereichs und muss korrigiert werden."
                    End With
                    tmpdataContext.tblTasks.InsertOnSubmit(neueWV)
                    tmpdataContext.SubmitChanges()
                End If
            End If
        End If
        Return True
    End Function


    Private Sub SetBeratungsstates()

    End Sub

    Public WriteOnly Property AufnahmeDatum() As DateTime
        Set(ByVal value As DateTime)
            ' Format "d" gives the short date pattern of the current culture.
            ToolStripLabelTitel.Text = "Verordnungen im Fall vom " & Format(value, "d")
        End Set
    End Property

    Private Sub tblverordnungenBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblverordnungenBindingSource.PositionChanged
        If tblverordnungenBindingSource.Count > 0 Then
            ' Keeps the assessment on the selected row; InitControl below handles an empty list
            ' itself.
            UcgkvAssessment.SetParentObject(tblverordnungenBindingSource.Current)
        End If

        InitControl()

    End Sub

    Private Sub VoiDatumBeginnDateTimePicker_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VoiDatumBeginnDateTimePicker.Validating
        ' Warns without cancelling when the start lies more than one day after _lastdate, and only
        ' if there is more than one record. A previous end on day 10 and a start on day 12 give a
        ' warning, since 12 is later than 11.
        If tblverordnungenBindingSource.Count > 1 And VoiDatumBeginnDateTimePicker.Value.Date > DateAdd(DateInterval.Day, 1, _lastdate).Date Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Bitte beachten Sie, dass zwischen dem Ende der letzten Verordnung und dem Beginn dieser eine Zeitspanne ist.")
        End If


    End Sub

    Private Sub cbMassnahmen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMassnahmen.SelectedIndexChanged
        ' An empty measure list locks the counselling group.
        If TblMassnahmenBindingSource.Count = 0 Then

            gbBeratung.Enabled = False

            Exit Sub
        End If

        ' Only the first measure entry allows counselling; any other one clears the three
        ' counselling flags on the current record and locks the group.
        If cbMassnahmen.SelectedIndex = 0 Then
            gbBeratung.Enabled = True
        Else

            tblverordnungenBindingSource.Current.voiBeratungArzt = False
            tblverordnungenBindingSource.Current.voiBeratungPflegeKraft = False
            tblverordnungenBindingSource.Current.voiBeratungPatient = False


            gbBeratung.Enabled = False


        End If
    End Sub

    Private Sub rbKHArzt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbKHArzt.CheckedChanged
        If tblverordnungenBindingSource.Count > 0 Then
            ' Writes the choice back to the record; an empty list has no current item to write to.
            tblverordnungenBindingSource.Current.voiIstKHArzt = rbKHArzt.Checked
        End If
    End Sub
 
    Private Sub ucpersonsmall_person_changed(ByVal sender As Object, ByVal e As uc_person_small.selected_person) Handles ucpersonsmall.person_changed

        ' Das Verordnende Fachdienstobjekt ID übergeben.
        Dim fd As tblfachdienste = db.tblfachdienste.Where(Function(f) f.fdiid = ucpersonsmall.fdiid).FirstOrDefault

        Try
            ' Exceptions here, for example when there is no current record, are swallowed so the
            ' selection still completes.
            tblverordnungenBindingSource.Current.tblfachdienste = fd

        Catch ex As Exception

        End Try

        ' A person has just been chosen, so the map button becomes usable.
        ucpersonsmall.btnKarte.Enabled = True
    End Sub
End Class
