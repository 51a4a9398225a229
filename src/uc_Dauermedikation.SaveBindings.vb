' Loads, adds and saves a patient's long-term medications and their dose schedules through a LINQ
' to SQL data context held in db. SetBindings queries the patient's records, filters them by the
' active, inactive or all radio buttons and binds the first one as _Medikament; SetAddBindings
' instead appends a new unsaved record and can seed its schedule rows. save commits the grid
' edits, stamps user, change date and approval, writes a history entry, submits, and reloads the
' list when the discontinuation state flips. One of the two binding methods must run first,
' because save exits while _Medikament is Nothing and compares against _oldUserChangeDate, which
' they set.
Imports System.ComponentModel
Imports System.Math
Imports System.Data.Linq

Imports vb = Microsoft.VisualBasic
Imports ahoTools
Imports ahoRoteListe

Partial Public Class uc_Dauermedikation
    Inherits uc_detail


    ''' <summary>
    ''' The container and the first tab stay enabled while their child controls follow value. The
    ''' filter radio buttons and the navigator stay enabled in every case, so the user can still
    ''' switch lists and move between records while editing is locked.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        bTabDauerMedikation.Enabled = True
        For Each ctl In bTabDauerMedikation.Controls
            ctl.Enabled = value
        Next

        tabAktuell.Enabled = True
        For Each ctl In bTabDauerMedikation.TabPages(0).Controls
            ctl.Enabled = value
        Next
        rbActiveMedicaments.Enabled = True
        rbAllMedicaments.Enabled = True
        rbInActiveMedicaments.Enabled = True
        dgvDauerMedikationen.Enabled = value
        TblDauerMedikationenBindingNavigator.Enabled = True

    End Sub

#Region "Base Functions"
    Public Overrides Sub save()
        Dim bIsAbgesetztAm As Boolean
        Dim bIsNoChange As Boolean

        If _Medikament Is Nothing Then
            Exit Sub
        End If

        bIsAbgesetztAm = False
        bIsNoChange = False

        'Umkehr-Mechanismus
        If Not dgvZeitDosis.CurrentCell Is Nothing Then
            ' The last schedule row is discarded if it has no time chosen (mzd_mzpid = 0).
            ' Example: with three schedule entries and the cursor on row index 2, 2 + 1 >= 3
            ' holds, so a blank trailing row is not saved.
            If (dgvZeitDosis.CurrentCell.RowIndex + 1) >= _Medikament.tblDauerMedikationenZeitplanDosis.Count Then
                If CType(TblDauerMedikationenZeitplanDosisBindingSource.Current, tblDauerMedikationenZeitplanDosis).mzd_mzpid = 0 Then
                    dgvZeitDosis.CancelEdit()
                    ' Mono: the row from the Neu button (see AddRowsByButton) is no pending new row that CancelEdit drops.
                    If Type.GetType("Mono.Runtime") IsNot Nothing Then TblDauerMedikationenZeitplanDosisBindingSource.RemoveCurrent()
                End If
            End If
        End If
        ' Pending grid and binding edits are committed here, before GetChangeSet, so that values
        ' the user just typed appear in the change set.
        dgvZeitDosis.EndEdit(DataGridViewDataErrorContexts.Commit)
        TblDauerMedikationenBindingSource.EndEdit()
        TblDauerMedikationenZeitplanDosisBindingSource.EndEdit()

        If Not CheckFields() Then
            DBError = True
            Exit Sub
        End If

        Try
            ' GetChangeSet can throw on a data context in an inconsistent state; the user is then
            ' told to reopen the patient sheet, and nothing is saved.
            cs = db.GetChangeSet
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, ex.Message & vbCrLf & vbCrLf & "Schließen Sie das Patientenstammblatt und rufen dann die Medikation erneut auf")
            Exit Sub
        End Try

        ' The count is taken before the user and date stamping below, so the stamps themselves do
        ' not count as a change; zero means the user edited nothing.
        Dim modCount As Integer = cs.Updates.Count + cs.Inserts.Count + cs.Deletes.Count


        With _Medikament
            If modCount = 0 Then
                bIsNoChange = True
            Else
                ' The change date is set to Now only when the user left it as SetBindings loaded
                ' it. A new record has no loaded value and always gets Now; a date the user
                ' changed by hand is kept.
                If _oldUserChangeDate Is Nothing Then
                    .mdduserChangeDate = vb.Now
                Else
                    If .mdduserChangeDate.Equals(_oldUserChangeDate) Then
                        .mdduserChangeDate = vb.Now
                    End If
                End If
                .mdduser = PallicareUser.UserName
            End If

            ' An unchecked picker means "not discontinued", whatever date it still shows.
            If Not DateTimePickerAbgesetztAm.Checked Then
                .mddAbgesetztAm = Nothing
            End If


            ' The discontinuation date is compared with the approved copy in mddAbgesetztAmOld.
            ' bIsAbgesetztAm becomes True when a discontinued record is reactivated (date cleared,
            ' old set) or a first date is entered (date set, old empty). In both cases the record
            ' moves between the active and inactive lists, so the list is rebuilt after
            ' submitting.
            Dim dtmAbgesetztAm As Date? = .mddAbgesetztAm
            If dtmAbgesetztAm Is Nothing Then
                dtmAbgesetztAm = .mddAbgesetztAmOld
                If dtmAbgesetztAm IsNot Nothing Then
                    bIsAbgesetztAm = True
                    .mdduserChangeDate = vb.Now
                End If
            Else
                dtmAbgesetztAm = .mddAbgesetztAm
                If Not dtmAbgesetztAm.Equals(.mddAbgesetztAmOld) Then
                    dtmAbgesetztAm = .mddAbgesetztAmOld
                    If dtmAbgesetztAm Is Nothing Then
                        bIsAbgesetztAm = True
                    End If
                    ' A new or changed discontinuation date also becomes the change date.
                    .mdduserChangeDate = CDate(.mddAbgesetztAm)
                End If
            End If

            ' A doctor's save approves the record and copies the current values into the Old
            ' fields, which serve as the approved baseline for the comparisons above on later
            ' saves.
            If PallicareUser.UserIstArzt Then
                .mddGenehmigtDatum = vb.Now
                .mdduserGenehmigt = PallicareUser.UserName

                ' Kopie erstellen
                .mddAbgesetztAmOld = .mddAbgesetztAm
                .mddTagesDosisOld = .mddTagesDosis

                For Each item As tblDauerMedikationenZeitplanDosis In .tblDauerMedikationenZeitplanDosis

                    ' A line break is put between the unit and a following parenthesis. Example:
                    ' "5 mg (morgens)" becomes "5 mg", a line break, then "(morgens)"; the same
                    ' applies to "IE".
                    If Not item.mzdDosis Is Nothing Then
                        item.mzdDosis = item.mzdDosis.Replace("mg(", "mg" & vbCrLf & "(")
                        item.mzdDosis = item.mzdDosis.Replace("mg (", "mg" & vbCrLf & "(")

                        item.mzdDosis = item.mzdDosis.Replace("IE(", "IE" & vbCrLf & "(")
                        item.mzdDosis = item.mzdDosis.Replace("IE (", "IE" & vbCrLf & "(")

                    End If

                    item.mzdDosisOld = item.mzdDosis
                Next
            Else
                ' A change by a non-doctor removes any earlier approval, so the record has to be
                ' approved again.
                If IsMedikamentDirty(_Medikament) Then
                    ' Genehmigung bei allen zeitplaneinträgen wegnehmen
                    .mdduserGenehmigt = Nothing
                    .mddGenehmigtDatum = Nothing
                End If
            End If
        End With


        Try


            ' The change set is read again so that it includes the stamps set above, and the
            ' history is also collected from the history control.
            cs = db.GetChangeSet
            UcDauermedikationVerlauf.GetChanges(db)

            ' A history entry is written only when something was modified; if the user edited
            ' nothing, only the submit below runs.
            If (cs.Updates.Count + modCount) > 0 And Not bIsNoChange Then
                If _Medikationsverlauf Is Nothing Then
                    _Medikationsverlauf = New clsMedikationsverlauf(_MedikamentListe)
                End If

                _Medikationsverlauf.SerializeZeitplan(_Medikament.tblDauerMedikationenZeitplanDosis)

                ' A saved record (mddid > 0) has its existing history checked, while a new record
                ' gets its first history entry attached, which is inserted with it.
                If _Medikament.mddid > 0 Then
                    _Medikationsverlauf.CheckVerlaufMedikament(_Medikament)
                Else
                    _Medikament.tblDauermedikationVerlauf.Add(_Medikationsverlauf.CreateVerlaufOfMedikament(_Medikament))
                End If

                'DEFAULTS.Zeitplan = 0 ==> Standardzeitplan
                If My.Settings.Zeitplan = 0 AndAlso _Medikament.tblPatienten IsNot Nothing Then
                    ' With the standard schedule setting, the patient's intake times follow this
                    ' medication's schedule.
                    _Medikament.tblPatienten.patEinnahmeZeiten = _Medikationsverlauf.SerializedZeitplan
                End If
            End If

            db.SubmitChanges()

            ' After a reactivation or a new discontinuation, a fresh data context and rebinding
            ' let the filtered list show the record's new state. The rebinding may leave
            ' _Medikament Nothing when the filtered list is empty, which is why the next check is
            ' needed.
            If bIsAbgesetztAm Then
                db = New PersonenDataContext
                SetBindings()
            End If

            If _Medikament Is Nothing Then
                Exit Sub
            End If

            UcDauermedikationVerlauf.VerlaufListe = _Medikament.tblDauermedikationVerlauf

            If Not bIsNoChange AndAlso My.Settings.Zeitplan = 0 Then
                If Not _Medikament.tblPatienten Is Nothing Then
                    _Medikament.tblPatienten.patEinnahmeZeiten = _Medikationsverlauf.SerializedZeitplan
                End If
                ' A second submit stores the patient's intake times.
                db.SubmitChanges()
            End If

            DBError = False
            ' After SubmitChanges the key holds the database value, also for a record that was
            ' just inserted.
            _id = _Medikament.mddid
            SetID(_id)
            SetButtonState(ButtonState.Normal)
            ' The change log is written from the change set read before submitting.
            writeChanges(cs, _patid, _coldmz, _colmdd)

            cbAuswahlMedikament.Enabled = False
            btnRoteListe.Enabled = False

        Catch ex As ChangeConflictException
            ' Conflicting edits are passed to UpdateTrotzKonflikt; the save counts as failed only
            ' if that reports False.
            DBError = Not UpdateTrotzKonflikt(db, TblDauerMedikationenBindingSource, ex)
        Catch exc As Exception
            DBError = True
            ahoTools.msg(DialogArt.Systeminformation_Ausrufezeichen, "Medikation konnte nicht gespeichert werden. Grund: " & vbCrLf & exc.Message)
            WriteException(exc, "Dauermedikation Save")
        End Try

    End Sub

    Public Overrides Sub ClearForm()
        ' The DesignMode guard keeps the designer from opening a database connection.
        If Not DesignMode Then


            mdd_mgridComboBox.SelectedIndex = -1
            mdd_appidComboBox.SelectedIndex = -1
            mdd_indidComboBox.SelectedIndex = -1
            mddNameTextBox.Text = ""
            mddGenericTextBox.Text = ""
            mddDosisTextBox.Text = ""
            mdduserTextBox.Text = ""
            mddUserGenehmigtTextBox.Text = ""
            mddGenehmigtDatumTextBox.Text = ""
            DateTimemddUserChangeDate.Text = ""
            mddTagesDosisOldText.Text = ""
            mddTagesDosisOldText.Text = ""

            ' Unbound text fields are cleared first, then the bound fields are refreshed from a
            ' new query, and editing is locked.
            SetBindings()

            Enable(False)
        End If
    End Sub

    Public Overrides Sub SetBindings()
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        ' The query is deferred; the filters below only narrow it, and it runs at ToList and
        ' Count.
        _MedikamentListe = (From m In db.tblDauerMedikationen
                           Where m.mdd_patid = _patid
                           Select m).AsQueryable


        dgvColVerordnetAm.HeaderText = "Verordnet am"

        If rbActiveMedicaments.Checked Then
            _MedikamentListe = (From x In _MedikamentListe
                                             Where x.mddAbgesetztAm = Nothing).AsQueryable
        End If

        If rbInActiveMedicaments.Checked Then
            ' The list of discontinued records shows the discontinuation date in the date column.
            dgvColVerordnetAm.HeaderText = "Abgesetzt am"

            _MedikamentListe = (From x In _MedikamentListe
                                         Where x.mddAbgesetztAm <> Nothing).AsQueryable
        End If


        _MedikamentToList = _MedikamentListe.ToList

        TblDauerMedikationenBindingSource.DataSource = _MedikamentListe

        ' With records present, the first one becomes current and the checkbox mirrors whether it
        ' has a discontinuation date; with none, only adding a record is possible.
        If _MedikamentListe.Count > 0 Then
            TblDauerMedikationenBindingSource.MoveFirst()
            _Medikament = TblDauerMedikationenBindingSource.Current
            _id = _Medikament.mddid

            If _Medikament.mddAbgesetztAm Is Nothing Then
                DateTimePickerAbgesetztAm.Checked = False
            Else
                DateTimePickerAbgesetztAm.Checked = True
            End If


            SetButtonState(ButtonState.Normal)

            Enable(True)

            TblDauerMedikationenZeitplanDosisBindingSource.DataSource = _Medikament.tblDauerMedikationenZeitplanDosis
            _patient = _Medikament.tblPatienten

            ' save compares against this loaded change date to decide whether to stamp Now.
            _oldUserChangeDate = New DateTime?(_Medikament.mdduserChangeDate)
        Else
            _Medikament = Nothing
            _oldUserChangeDate = Nothing
            Enable(False)
            _id = 0
            TblDauerMedikationenZeitplanDosisBindingSource.DataSource = Nothing
            SetButtonState(ButtonState.Locked_NewPossible)
        End If

        cbAuswahlMedikament.Enabled = False
        btnRoteListe.Enabled = False
        _isNewAdded = False

        SetCommonBindings()

        ' The history helper is rebuilt from the current list on each binding.
        _Medikationsverlauf = New clsMedikationsverlauf(_MedikamentListe)

    End Sub

    Public Overrides Sub SetAddBindings()
        ' A new record has no discontinuation date, so the active list is forced to keep it
        ' visible.
        rbActiveMedicaments.Checked = True

        If db Is Nothing Then
            db = New PersonenDataContext
        End If


        _MedikamentListe = (From m In db.tblDauerMedikationen
                 Where m.mdd_patid = _patid
                 Select m).AsQueryable

        dgvColVerordnetAm.HeaderText = "Verordnet am"

        If rbActiveMedicaments.Checked Then
            _MedikamentListe = (From x In _MedikamentListe
                                Where x.mddAbgesetztAm = Nothing).AsQueryable
        End If

        If rbInActiveMedicaments.Checked Then
            dgvColVerordnetAm.HeaderText = "Abgesetzt am"

            _MedikamentListe = (From x In _MedikamentListe
                                Where x.mddAbgesetztAm <> Nothing).AsQueryable
        End If

        _MedikamentToList = _MedikamentListe.ToList

        TblDauerMedikationenBindingSource.DataSource = _MedikamentListe


        _Medikament = New tblDauerMedikationen

        _oldUserChangeDate = Nothing

        With _Medikament
            .tblRoteListeLight = Nothing
            .mdduser = PallicareUser.UserName
            .mdduserChangeDate = vb.Now
            .mdd_patid = _patid
        End With

        Enable(True)

        TblDauerMedikationenBindingSource.DataSource = _MedikamentListe
        ' The record is appended to the binding source for display and registered with
        ' InsertOnSubmit, so the next save inserts it.
        TblDauerMedikationenBindingSource.Insert(TblDauerMedikationenBindingSource.Count, _Medikament)

        tabVerlaufMedikament.Text = "Verlauf Medikament"
        UcDauermedikationVerlauf.LblTitel.Text = "Verlauf Medikament"

        db.tblDauerMedikationen.InsertOnSubmit(_Medikament)
        TblDauerMedikationenBindingSource.MoveLast()

        TblDauerMedikationenZeitplanDosisBindingSource.DataSource = _Medikament.tblDauerMedikationenZeitplanDosis

        ' Falls kein neuer Zeitplan angelegt werden soll, Patient aus dem DB-Tabelleneintrag besorgen
        _patient = (From pat In db.tblPatienten
                    Where pat.patid = _patid).FirstOrDefault

        ' Clearing the history helper makes save create one for the new record.
        _Medikationsverlauf = Nothing

        If ahoTools.msg(DialogArt.Nachfrage_Ja_Nein, "Soll Ihr Standard-Zeitplan für dieses Medikament angelegt werden (Sie können diesen nachträglich noch ändern)?") = MsgBoxResult.Yes Then

            Dim zeiten As String()

            ' The default schedule is used when the patient has no intake times, when setting 2
            ' asks for it, or when the stored times are empty; otherwise the patient's own times
            ' are used. Each semicolon-separated piece must be numeric, because CInt throws on
            ' anything else.
            If _patient.patEinnahmeZeiten Is Nothing Then
                zeiten = Defaults.Zeitplan.Split(CType(";", Char()))
            Else
                If My.Settings.Zeitplan = 2 Then
                    zeiten = Defaults.Zeitplan.Split(CType(";", Char()))
                Else
                    If _patient.patEinnahmeZeiten.Length = 0 Then
                        zeiten = Defaults.Zeitplan.Split(CType(";", Char()))
                    Else
                        zeiten = _patient.patEinnahmeZeiten.Split(CType(";", Char()))
                    End If
                End If
            End If

            _Zeiten = zeiten.ToList

            ' Mono: its grid takes the first row added to the empty list for a row the user adds and fails; the grid shows the rows after the loop.
            dgvZeitDosis.DataSource = Nothing
            For Each zeit As String In zeiten
                ' Each time gets one schedule row with an empty dose, which the user fills in
                ' afterwards.
                Dim zpd As New tblDauerMedikationenZeitplanDosis
                zpd.mzd_mzpid = CInt(zeit)
                TblDauerMedikationenZeitplanDosisBindingSource.Add(zpd)
            Next
            dgvZeitDosis.DataSource = TblDauerMedikationenZeitplanDosisBindingSource
        End If

        ' The flag marks that the current record is the unsaved one added here.
        _isNewAdded = True
        cbAuswahlMedikament.SelectedIndex = -1

        SetCommonBindings()

    End Sub

    ''' <summary>
    ''' The lookup lists for application, indication and medication group are bound in name order,
    ''' and the "approve all" button is shown only to doctors.
    ''' </summary>
    Public Sub SetCommonBindings()

        TblApplikationenBindingSource.DataSource = (From x In db.tblApplikationen
                                                    Order By x.appname)
        TblIndikationenBindingSource.DataSource = (From x In db.tblIndikationen
                                                   Order By x.indname)

        TblMedikamentengruppeBindingSource.DataSource = (From x In db.tblMedikamentengruppe
                                                   Order By x.mgrName)

        TblDauerMedikationenZeitplanBindingSource.DataSource = db.tblDauerMedikationenZeitplan

        With tsbAlleGenehmigen
            .ForeColor = Color.Black
            .Visible = PallicareUser.UserIstArzt
        End With

        Try
            ' Any error from sorting the schedule grid by intake time is ignored, so the bindings
            ' stay in place.
            dgvZeitDosis.Sort(dgvEinnahmeZeit, System.ComponentModel.ListSortDirection.Ascending)
        Catch ex As Exception

        End Try

    End Sub

    Public Overrides Function CheckFields() As Boolean
        ' No field check is made, so save never stops at CheckFields.
        Return True
    End Function

 
    Public Overrides Sub SetToolTipps()
        SetMediToolTipps(btnRoteListe, btnIndikation, btnApplikation)
       
    End Sub

    ''' <summary>
    ''' With or without a current record, the result is False, so unbound elements never mark the
    ''' form as changed.
    ''' </summary>
    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        Dim bIsUEDirty As Boolean = False

        If _Medikament Is Nothing Then
            Return False
        End If

        Return bIsUEDirty
    End Function

    Public Overrides Sub SetDefaults()
        If _Medikament Is Nothing Then
            Exit Sub
        End If


    End Sub

    Public Overrides Sub InitControl()

    End Sub

    Public Property bgColor() As System.Drawing.Color
        Get
            Return bgColorMedikament
        End Get
        Set(ByVal value As System.Drawing.Color)
            bgColorMedikament = value
        End Set
    End Property

#End Region
#Region "Local Functions"

    ''' <summary>
    ''' Both grids get the shared medication styles; with AutoGenerateColumns off they show only the
    ''' columns defined in the designer.
    ''' </summary>
    Private Sub SetdgvStyles()
        SetMedikationsStyles()

        With dgvDauerMedikationen
            .RowHeadersDefaultCellStyle = dgvMedikamentDefaultStyle
            .AutoGenerateColumns = False
            .DefaultCellStyle = dgvMedikamentDefaultStyle
            .AlternatingRowsDefaultCellStyle = dgvMedikamentAlternatingStyle
            .ColumnHeadersDefaultCellStyle = dgvMedikamentHeaderStyle
            .BackgroundColor = bgColorMedikament
            .BorderStyle = BorderStyle.None
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        End With


        With dgvZeitDosis
            .RowHeadersDefaultCellStyle = dgvMedikamentDefaultStyle
            .AutoGenerateColumns = False
            .DefaultCellStyle = dgvMedikamentDefaultStyle
            .AlternatingRowsDefaultCellStyle = dgvMedikamentAlternatingStyle
            .ColumnHeadersDefaultCellStyle = dgvMedikamentHeaderStyle
            .BackgroundColor = bgColorMedikament
            .BorderStyle = BorderStyle.None
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        End With

    End Sub

#End Region

    Private Sub uc_Dauermedikation_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Höhen und Breiten etwas flexibler gestalten
        Try
            ' The tab control fills the height above the navigator, and the medication grid
            ' stretches from its top edge to 15 pixels above the tab's bottom; any error during
            ' resizing is ignored.
            bTabDauerMedikation.Height = Me.Height - TblDauerMedikationenBindingNavigator.Height - 5
            tabAktuell.Height = bTabDauerMedikation.Height
            bTabDauerMedikation.Width = Me.Width - 5
            dgvDauerMedikationen.Height = tabAktuell.Height - dgvDauerMedikationen.Top - 15
        Catch ex As Exception

        End Try

    End Sub
End Class
