' Lists and edits the as-needed medication records of one patient through LINQ to SQL, with a
' grid, a binding navigator and detail controls sharing TblBedarfsMedikationenBindingSource.
' Setting patid loads the data. SetBindings queries the patient's rows, and the PositionChanged
' handler keeps _Medikament and _id in step with the current row; the deletion paths call that
' handler themselves after removing a row. New records are appended and queued for insert by
' SetAddBindings. Until a record is saved, picking an entry in cbAuswahlMedikament copies its
' catalog values onto it. On save, changed and inserted rows get approval stamps, which decide
' whether the grid paints them red.
Imports System.Data.Linq.DataContext
Imports System.Data.Linq
Public Class uc_Bedarfsmedikation
    Inherits uc_detail


    ''' <summary>
    ''' Holds the query last bound. Count and First each run it again against the database, since an
    ''' IQueryable is evaluated on demand.
    ''' </summary>
    Private _MedikamentListe As IQueryable(Of tblBedarfsMedikationen)
    ''' <summary>
    ''' The record being edited. PositionChanged sets it from the binding source's Current, and
    ''' SetAddBindings replaces it with a new entity.
    ''' </summary>
    Private _Medikament As tblBedarfsMedikationen
    Private _RoteListeLight As tblRoteListeLight
    ''' <summary>
    ''' The mdbid of the current record. A value of 0 marks a record not yet saved, which unlocks
    ''' catalog selection in PositionChanged.
    ''' </summary>
    Private _id As Integer
    Private _patid As Integer
    Private _nodetext As String
    Private _FilterString As String = "" ' 05.12.2011
    ''' <summary>
    ''' When set, the next selection in cbAuswahlMedikament is checked once, and a selection at
    ''' index 0 is then undone.
    ''' </summary>
    Private _isNewAdded As Boolean ' 05.12.2011
    ''' <summary>
    ''' Change set captured just before SubmitChanges, because it is empty afterwards; writeChanges
    ''' receives it.
    ''' </summary>
    Private cs As ChangeSet
    ''' <summary>
    ''' True means a selection change in cbAuswahlMedikament came from the user, so the catalog row
    ''' must be looked up. btnRoteListe_Click clears it after assigning the entry itself, and the
    ''' selection handler resets it after skipping one lookup.
    ''' </summary>
    Private _isMedOutOfCombobox As Boolean = True
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The catalog maintenance buttons are shown only to admins, and the history button only to
    ''' doctors.
    ''' </summary>
    Private Sub uc_Bedarfsmedikation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetdgvStyles()
        btnApplikation.Visible = PallicareUser.UserIstAdmin
        btnIndikation.Visible = PallicareUser.UserIstAdmin
        btnRoteListe.Visible = PallicareUser.UserIstAdmin
        btnHistory.Visible = PallicareUser.UserIstArzt
    End Sub

    Public Property patid As Integer
        Set(ByVal value As Integer)
            _patid = value
            ' Only a positive id loads data; 0 or a negative value is merely stored.
            If _patid > 0 Then DataToForm()

        End Set
        Get
            Return _patid
        End Get
    End Property

    ''' <summary>
    ''' Removes a record that has no mdbid yet. With no current record, only the navigator buttons
    ''' are reset.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        ' der Satz war noch nicht in der DB
        If _Medikament Is Nothing Then
            SetButtonState(ButtonState.Locked_NewPossible)
            Exit Sub
        End If
        ' A failed submit is reported, and the row is still taken out of the binding source after
        ' it.
        If _Medikament.mdb_patid <> 0 Then
            db.tblBedarfsMedikationen.DeleteOnSubmit(_Medikament)
            Try
                db.SubmitChanges()
            Catch ex As Exception
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Änderungen konnten nicht gespeichert werden. Grund: " & ex.Message)
            End Try
            Try
                TblBedarfsMedikationenBindingSource.RemoveCurrent()
            Catch ex As Exception

            End Try
            ' The entry now current is taken: deleting the first keeps the position at 0, which raises no PositionChanged.
            tblBedarfsMedikationenBindingSource_PositionChanged(Nothing, Nothing)

            ' With no rows left, only adding a new record is offered.
            If TblBedarfsMedikationenBindingSource.Count = 0 Then
                SetButtonState(ButtonState.Locked_NewPossible)
            Else
                SetButtonState(ButtonState.Normal)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes a saved record. If the submit fails, the entity is queued again with InsertOnSubmit
    ''' and the method returns before writeChanges and before the row leaves the grid.
    ''' </summary>
    Public Overrides Sub DeleteExisting()
        db.tblBedarfsMedikationen.DeleteOnSubmit(_Medikament)
        ' Captured before submitting so that the deletion is still in the change set handed to
        ' writeChanges.
        cs = db.GetChangeSet
        ' The SQL sent by the data context is echoed to the console output from here on.
        db.Log = Console.Out
        Try
            db.SubmitChanges()
        Catch ex As Exception
            db.tblBedarfsMedikationen.InsertOnSubmit(_Medikament)
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Medikation konnte nicht gelöscht werden. Grund: " & ex.Message)
            Exit Sub
        End Try
        writeChanges(cs, 0, Nothing, Nothing)
        TblBedarfsMedikationenBindingSource.RemoveCurrent()
        ' The entry now current is taken: deleting the first keeps the position at 0, which raises no PositionChanged.
        tblBedarfsMedikationenBindingSource_PositionChanged(Nothing, Nothing)
        SetButtonState(ButtonState.Normal)

    End Sub

    ''' <summary>
    ''' Switches every direct child control, and then turns the navigator back on regardless of
    ''' value.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        ' Alle Steuerelemte INKL Navigator an/aus
        For Each thing In Me.Controls
            thing.Enabled = value
        Next
        ' aber den immer einschalten!!! sollte schnelleres Klicken erlauben, und daher einsatzfreudiger sein
        TblBedarfsMedikationenBindingNavigator.Enabled = True
    End Sub

    Public Overrides Sub save()
        If _Medikament Is Nothing Then Exit Sub
        ' EndEdit pushes pending edits from the bound controls into the entity first, so the
        ' change set below sees them.
        TblBedarfsMedikationenBindingSource.EndEdit()
        ' CheckFields here always returns True, so DBError is set only by the submit outcome.
        If Not CheckFields() Then
            DBError = True
            Exit Sub
        End If
        cs = db.GetChangeSet
        ' Every updated and inserted entity gets its approval fields set or cleared through
        ' ChangeAuthorisation, depending on whether the user is a doctor.
        For Each med In cs.Updates
            ChangeAuthorisation(med, PallicareUser.UserIstArzt)
        Next
        For Each item In cs.Inserts
            ChangeAuthorisation(item, PallicareUser.UserIstArzt)
        Next
        With _Medikament
            ' For a doctor, the original dose and interval are set to the present values. The grid
            ' painter compares these pairs, so an approved row loses its red marking.
            If PallicareUser.UserIstArzt Then
                .mdbGenehmigtDatum = Now()
                .mdbuserGenehmigt = PallicareUser.UserName
                .mdbIntervallOrg = .mdbIntervall
                .mdbDosisOrg = .mdbBerechneteAnzahl
            End If
        End With


        Try
            ' Taken again so that the approval fields written above are part of what writeChanges
            ' receives.
            cs = db.GetChangeSet
            db.SubmitChanges()
            DBError = False
            _id = _Medikament.mdbid
            SetID(_id)
            SetButtonState(ButtonState.Normal)
            writeChanges(cs, 0, Nothing, Nothing)
            ' Once saved, the record can no longer take a catalog entry, matching what
            ' PositionChanged does for a nonzero id.
            cbAuswahlMedikament.Enabled = False
            btnRoteListe.Enabled = False
        Catch ex As ChangeConflictException
            ' UpdateTrotzKonflikt decides whether the conflict could be resolved, and DBError is
            ' set to the opposite of its result.
            DBError = Not UpdateTrotzKonflikt(db, TblBedarfsMedikationenBindingSource, Nothing)
        Catch ex As Exception
            DBError = True
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Medikation konnte nicht gespeichert werden. Grund: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Finds the entity in the binding source by IndexOf and edits that list item. A doctor's edit
    ''' stamps the date and user and copies the dose and interval into the Org fields. Anyone else's
    ''' edit clears the stamp but keeps the Org fields. Example: a nurse changes mdbIntervall, so it
    ''' no longer equals mdbIntervallOrg and the row is painted red until a doctor saves it.
    ''' </summary>
    Private Sub ChangeAuthorisation(ByRef med As Object, ByVal IstArzt As Boolean)
        Dim pos As Integer = 0
        pos = TblBedarfsMedikationenBindingSource.IndexOf(med)
        With DirectCast(TblBedarfsMedikationenBindingSource(pos), tblBedarfsMedikationen)
            If IstArzt Then
                .mdbGenehmigtDatum = Now()
                .mdbuserGenehmigt = PallicareUser.UserName
                .mdbDosisOrg = .mdbBerechneteAnzahl
                .mdbIntervallOrg = .mdbIntervall
            Else
                .mdbGenehmigtDatum = Nothing
                .mdbuserGenehmigt = Nothing


            End If
        End With

    End Sub

    ''' <summary>
    ''' Resets the controls, rebinds through SetBindings, and then disables all inputs. That last
    ''' Enable(False) overrides the Enable(True) that SetBindings calls when rows exist.
    ''' </summary>
    Public Overrides Sub ClearForm()
        mdb_mgridComboBox.SelectedIndex = -1
        mdb_appidComboBox.SelectedIndex = -1
        mdb_indidComboBox.SelectedIndex = -1
        mdbNameTextBox.Text = ""
        mdbGenericTextBox.Text = ""
        mdbDosisTextBox.Text = ""
        mdbUserTextbox.Text = ""
        mdbuserGenehmigtTextBox.Text = ""
        mdbDosisOrtTextBox.Text = ""
        SetBindings()
        Enable(False)
    End Sub

    ''' <summary>
    ''' Binds the patient's rows. With rows, the first becomes current and the inputs are enabled.
    ''' Example: for a patient with no rows, _id becomes 0, inputs are disabled, and only the add
    ''' button stays active.
    ''' </summary>
    Public Overrides Sub SetBindings()
        If db Is Nothing Then db = New PersonenDataContext
        _MedikamentListe = From m In db.tblBedarfsMedikationen Where m.mdb_patid = _patid


        TblBedarfsMedikationenBindingSource.DataSource = _MedikamentListe

        If _MedikamentListe.Count > 0 Then
            _Medikament = _MedikamentListe.First
            _id = _Medikament.mdbid
            SetButtonState(ButtonState.Normal)
            Enable(True)
        Else
            _Medikament = Nothing
            Enable(False)
            _id = 0
            SetButtonState(ButtonState.Locked_NewPossible)
        End If
        cbAuswahlMedikament.Enabled = False
        btnRoteListe.Enabled = False
        SetCommonBindings()
    End Sub
    ''' <summary>
    ''' Creates a record stamped with the user, the time and the patient. It is appended to the
    ''' binding source, since inserting at Count appends, and queued for insert. MoveLast then makes
    ''' it current, so PositionChanged sees _id 0 and unlocks catalog selection.
    ''' </summary>
    Public Overrides Sub SetAddBindings()
        If db Is Nothing Then db = New PersonenDataContext
        _Medikament = New tblBedarfsMedikationen
        cbAuswahlMedikament.SelectedIndex = -1
        With _Medikament
            .mdbuser = PallicareUser.UserName
            .mdbuserChangeDate = Now
            .mdb_patid = _patid

            Enable(True)
            Try
                TblBedarfsMedikationenBindingSource.Insert(TblBedarfsMedikationenBindingSource.Count, _Medikament)


            Catch ex As Exception

            End Try
            db.tblBedarfsMedikationen.InsertOnSubmit(_Medikament)
            TblBedarfsMedikationenBindingSource.MoveLast()
            SetCommonBindings()
        End With
    End Sub

    ''' <summary>
    ''' The lookup lists come from the same db, so entities assigned from them belong to the context
    ''' that saves the record.
    ''' </summary>
    Public Sub SetCommonBindings()

        TblApplikationenBindingSource.DataSource = From appl In db.tblApplikationen Order By appl.appname
        TblIndikationenBindingSource.DataSource = From indik In db.tblIndikationen Order By indik.indname
        TblMedikamentengruppeBindingSource.DataSource = From mgruppe In db.tblMedikamentengruppe Order By mgruppe.mgrName
    End Sub

    Public Overrides Function CheckFields() As Boolean
        Return True
    End Function

    Public Overrides Sub SetToolTipps()
        Dim ttp As New ToolTip
        ttp.IsBalloon = True
        ttp.UseAnimation = True
        ttp.UseFading = True
    End Sub

    ''' <summary>
    ''' Returns False in both branches, because isdirty is never changed.
    ''' </summary>
    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        Dim isdirty As Boolean = False


        If _Medikament Is Nothing Then
            Return False
        Else
            Return isdirty
        End If
    End Function

    Public Overrides Sub SetDefaults()
        If Not _Medikament Is Nothing Then

        End If
    End Sub

    Public Overrides Sub InitControl()

    End Sub


    ''' <summary>
    ''' Reads and writes the shared medikation_settings colour, so a change affects every place that
    ''' uses that setting.
    ''' </summary>
    Public Property bgColor() As System.Drawing.Color
        Get
            Return medikation_settings.bgColorMedikament
        End Get
        Set(ByVal value As System.Drawing.Color)
            medikation_settings.bgColorMedikament = value
        End Set
    End Property
    Private Sub SetdgvStyles()
        ' Runs before the grid reads its styles from medikation_settings.
        SetMedikationsStyles()
        With Me.dgvBedarf
            .RowHeadersDefaultCellStyle = medikation_settings.dgvMedikamentDefaultStyle
            ' Only the designer-defined columns are shown.
            .AutoGenerateColumns = False
            .DefaultCellStyle = medikation_settings.dgvMedikamentDefaultStyle
            .AlternatingRowsDefaultCellStyle = medikation_settings.dgvMedikamentAlternatingStyle
            .ColumnHeadersDefaultCellStyle = medikation_settings.dgvMedikamentHeaderStyle
            .BackgroundColor = medikation_settings.bgColorMedikament
            .BorderStyle = BorderStyle.None
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        End With
    End Sub

    Private Sub uc_Dauermedikation_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Stretches the grid's group box to the bottom, leaving a 10 pixel margin. Example: a
            ' height of 500 and a top of 120 give 370. Any exception is ignored.
            gbDgvDauerMedikation.Height = Me.Height - gbDgvDauerMedikation.Top - 10
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps _Medikament and _id in step with the current row. An unsaved record (id 0) unlocks the
    ''' catalog combobox, the catalog button and the name and generic boxes through SetMedLock. An
    ''' empty list clears the form and allows only adding.
    ''' </summary>
    Private Sub tblBedarfsMedikationenBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblBedarfsMedikationenBindingSource.PositionChanged
        _Medikament = CType(TblBedarfsMedikationenBindingSource.Current, tblBedarfsMedikationen)
        If Not _Medikament Is Nothing Then
            _id = _Medikament.mdbid
            cbAuswahlMedikament.Enabled = (_id = 0)
            btnRoteListe.Enabled = (_id = 0)
            SetMedLock(New TextBox() {mdbNameTextBox, mdbGenericTextBox}, (_id = 0))
        Else
            _id = 0
            ClearForm()
            SetButtonState(ButtonState.Locked_NewPossible)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        SetButtonState(ButtonState.NewRecord)
        cbAuswahlMedikament.Enabled = True
        btnRoteListe.Enabled = True
        ' Refills the catalog table so the combobox offers current entries, and clears the
        ' selection before Add runs.
        TblRoteListeLightTableAdapter.Fill(_SAPV_QUATALINDataSet.tblRoteListeLight)
        cbAuswahlMedikament.SelectedIndex = -1
        Add()
    End Sub

    ''' <summary>
    ''' Non-doctors cannot delete; instead they may set the dose of the current row to "0" through a
    ''' late-bound call. Doctors confirm first, and then a positive mdbid goes to DeleteExisting
    ''' while any other value goes to DeleteAdded.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If Not _Medikament Is Nothing Then
            If Not PallicareUser.UserIstArzt Then
                If msg(DialogArt.Nachfrage_Ja_Nein, "Tut uns Leid, Sie haben nicht die Berechtigung dieses Medikament zu löschen. pallicare.net kann aber die Dosis auf 0 stellen, damit einem Arzt das Medikament zur Löschung vorgelegt wird. Soll pallicare.net das jetzt für Sie tun?") = MsgBoxResult.Yes Then
                    TblBedarfsMedikationenBindingSource.Current.mdbdosis = "0"
                End If
            Else
                If msg(DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
                    If _Medikament.mdbid > 0 Then
                        DeleteExisting()
                    Else
                        DeleteAdded()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps each state to the enabled state of the add and delete buttons; any other value behaves
    ''' like Normal.
    ''' </summary>
    Private Sub SetButtonState(ByVal State As ButtonState)
        Select Case State
            Case Is = ButtonState.Locked
                Me.BindingNavigatorAddNewItem.Enabled = False
                Me.BindingNavigatorDeleteItem.Enabled = False
            Case Is = ButtonState.Locked_NewPossible
                Me.BindingNavigatorAddNewItem.Enabled = True
                Me.BindingNavigatorDeleteItem.Enabled = False
            Case Is = ButtonState.NewRecord
                Me.BindingNavigatorAddNewItem.Enabled = False
                Me.BindingNavigatorDeleteItem.Enabled = True
            Case Is = ButtonState.Normal
                Me.BindingNavigatorAddNewItem.Enabled = True
                Me.BindingNavigatorDeleteItem.Enabled = True
            Case Else
                Me.BindingNavigatorAddNewItem.Enabled = True
                Me.BindingNavigatorDeleteItem.Enabled = True
        End Select
    End Sub

    Private Sub dgvBedarf_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvBedarf.DataError

    End Sub

    Private Sub dgvBedarf_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvBedarf.CellPainting
        Dim c As Color
        If e.RowIndex > -1 Then
            If dgvBedarf.Rows(e.RowIndex).DataBoundItem Is Nothing Then Exit Sub
            Dim medikament As tblBedarfsMedikationen = CType(dgvBedarf.Rows(e.RowIndex).DataBoundItem, tblBedarfsMedikationen)


            ' Example: row 0 takes the alternating style's colour, and row 1 takes the default
            ' style's colour.
            If e.RowIndex Mod 2 = 1 Then
                c = medikation_settings.dgvMedikamentDefaultStyle.BackColor
            Else
                c = medikation_settings.dgvMedikamentAlternatingStyle.BackColor
            End If

            With medikament
                ' Red marks a row whose calculated count or interval differs from the value stored
                ' at the last doctor approval. Or evaluates both comparisons.
                If .mdbBerechneteAnzahl <> .mdbDosisOrg Or .mdbIntervall <> .mdbIntervallOrg Then
                    c = Color.IndianRed
                End If
            End With
            ' The colour is written into each cell's own style, which applies to those cells in
            ' every later paint.
            For Each col As DataGridViewCell In dgvBedarf.Rows(e.RowIndex).Cells
                col.Style.BackColor = c
            Next
        End If


    End Sub

    Private Sub btnIndikation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndikation.Click
        medikation_settings.ShowIndikationen(TblIndikationenBindingSource)
    End Sub

    Private Sub btnApplikation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplikation.Click
        medikation_settings.ShowApplikationen(TblApplikationenBindingSource)
    End Sub

    Private Sub btnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistory.Click
        Dim abm As New fMedikamentHistory
        abm.patid = _patid
        ' medClass 2 is handed to the history form as it stands. The patient's name is added to
        ' the title only when the whole chain from the record to its person exists.
        abm.medClass = 2
        abm.Text = "Änderungen der Bedarfsmedikation "
        If _Medikament IsNot Nothing AndAlso _Medikament.tblPatienten IsNot Nothing AndAlso _Medikament.tblPatienten.tblpersonen IsNot Nothing Then
            abm.Text += "von " & GetShowNameByPerson(_Medikament.tblPatienten.tblpersonen)
        End If

        abm.Show()
        abm = Nothing
    End Sub

    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click

        Dim abm As New fCrystal
        ' The wait cursor stays on while the report is prepared and the modal dialog is open, and
        ' it is reset after the dialog is disposed.
        MyBase.Cursor = Cursors.WaitCursor
        abm.SetReportBedarfsMedikation(_patid)
        abm.ShowDialog()
        abm.Dispose()
        MyBase.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Binds one record by mdbid, hides the grid's group box, and disables adding and deleting. If
    ''' no record matches, the method returns and leaves the earlier bindings in place.
    ''' </summary>
    Public Sub SetBedarfsMedikationsFilter(ByVal mdbid As Integer)

        _id = mdbid
        If db Is Nothing Then db = New PersonenDataContext
        _MedikamentListe = From d In db.tblBedarfsMedikationen Where d.mdbid = _id Select d

        If _MedikamentListe.Count = 0 Then
            Exit Sub
        Else
            _Medikament = _MedikamentListe.First
        End If
        TblBedarfsMedikationenBindingSource.DataSource = _MedikamentListe


        SetCommonBindings()

        gbDgvDauerMedikation.Visible = False

        InitControl()
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
    End Sub

    Private Sub cbAuswahlMedikament_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAuswahlMedikament.SelectedIndexChanged

        ' A disabled combobox never applies a selection. Setting -1 when it is already -1 raises
        ' no further event.
        If Not cbAuswahlMedikament.Enabled Then
            cbAuswahlMedikament.SelectedIndex = -1
            Exit Sub
        End If

        If cbAuswahlMedikament.SelectedIndex > -1 Then ' kann auch nach sortieren entstehen
            If _isNewAdded Then
                _isNewAdded = False
                If cbAuswahlMedikament.SelectedIndex = 0 Then
                    cbAuswahlMedikament.SelectedIndex = -1
                    Exit Sub
                End If
            End If
            Dim rml As New tblRoteListeLight
            If _isMedOutOfCombobox Then
                ' The item is read late-bound as a data row to get its rllid. The matching catalog
                ' entity is then loaded through db so it can be assigned to the record.
                Dim obs = cbAuswahlMedikament.Items(cbAuswahlMedikament.SelectedIndex)
                Dim abm As Integer = obs.row.rllid
                rml = (From r In db.tblRoteListeLight Where r.rllid = abm).FirstOrDefault
                _Medikament.tblRoteListeLight = rml
            Else
                _isMedOutOfCombobox = True
            End If

            ' Copies the group, indication, application, dose, form, generic name and name from
            ' the catalog entry onto the record. Any exception, for instance when no entry was
            ' found, is ignored.
            Try
                With _Medikament
                    .tblMedikamentengruppe = .tblRoteListeLight.tblMedikamentengruppe
                    .tblIndikationen = .tblRoteListeLight.tblIndikationen
                    .tblApplikationen = .tblRoteListeLight.tblApplikationen
                    .mdbDosis = .tblRoteListeLight.rllWirkstoffMenge
                    .mdbDarreichungsform = .tblRoteListeLight.rllDarreichungsform
                    .mdbGeneric = .tblRoteListeLight.rllWirkstoffe
                    .mdbName = .tblRoteListeLight.rllStandardMedikament
                End With

            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Opens the catalog modally. If it reports changed data, a new data context is created and the
    ''' catalog table is refilled so new entries appear.
    ''' </summary>
    Private Sub btnRoteListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoteListe.Click
        Dim abm As New fRoteListe
        With abm
            .ShowDialog()
            Try
                If abm.DataChanged Then
                    db = New PersonenDataContext
                    Me.TblRoteListeLightTableAdapter.ClearBeforeFill = True
                    Me.TblRoteListeLightTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblRoteListeLight)
                End If
                _Medikament.tblRoteListeLight = (From r In db.tblRoteListeLight Where r.rllid = abm.RoteListeLight.rllid).FirstOrDefault

                Dim pos As Integer = Me.TblRoteListeLightBindingSource.Find("rllid", abm.TblRoteListeLightBindingSource.Current.rllid)
                ' Moving the position raises SelectedIndexChanged. The cleared flag makes that
                ' handler skip its lookup, since the entry was already assigned above, and only
                ' copy the fields.
                If pos <> Me.TblRoteListeLightBindingSource.Position Then _isMedOutOfCombobox = False
                Me.TblRoteListeLightBindingSource.Position = pos


            Catch ex As Exception

            End Try
        End With
        abm.Dispose()
    End Sub

    Private Sub mdbAnzahlDarreichung_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles mdbAnzahlDarreichung.Validated
        Dim anz As Double = 0
        Try


            ' Example: mdbAnzahlDarreichung 10 and mdbDosis 4 give 2.5, shown as "10 mg", a line
            ' break, then "(2.5 tablet)" with the record's unit and form. The number is formatted
            ' by the current culture. Any exception clears the text.
            anz = Math.Round(_Medikament.mdbAnzahlDarreichung / _Medikament.mdbDosis, 1)
            _Medikament.mdbBerechneteAnzahl = _Medikament.mdbAnzahlDarreichung.ToString & " " & _Medikament.mdbEinheit & vbNewLine & "(" & anz.ToString.Trim & " " & _Medikament.mdbDarreichungsform & ")"
        Catch ex As Exception
            _Medikament.mdbBerechneteAnzahl = ""
        End Try

    End Sub
End Class
