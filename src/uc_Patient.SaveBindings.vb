' Loads one patient into the form's bindings, validates the entered fields and writes changes back
' through a LINQ to SQL data context. SetBindings (existing patient by id) or SetAddBindings (new
' patient queued for insert) must run first. Each creates a fresh PersonenDataContext, fills the
' lookup binding sources and hands that same context to the child controls, so their edits are
' submitted together. save ends pending edits, runs CheckFields, copies control state into the
' patient entity, then calls SubmitChanges and reports the outcome through DBError. node_text and
' ttText derive display text from the bound patient's person record.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports MessageBoxButtons = System.Windows.Forms.DialogResult

Imports Excel = Microsoft.Office.Interop.Excel
Imports Binarymission.WinFormControls.BinaryButtonSuite


Partial Public Class uc_Patient
    Inherits uc_detail

    ''' <summary>
    ''' Returns Nothing unless a patient is loaded and has at least one history row; otherwise the
    ''' row comes from UcMedidata.LastVerlaufPatient, not from Patient.tblVerlaufPatient directly.
    ''' </summary>
    Public ReadOnly Property LastVerlaufPatienten As tblVerlaufPatient
        Get
            Dim r As tblVerlaufPatient = Nothing
            If Not Patient Is Nothing Then
                If Not Patient.tblVerlaufPatient.Count = 0 Then
                    r = UcMedidata.LastVerlaufPatient
                End If
            End If
            Return r
        End Get
    End Property

    ''' <summary>
    ''' Only stores the value; it reaches UcPersonSmall.FilterString the next time SetBindings or
    ''' SetAddBindings runs.
    ''' </summary>
    Public Property Filterstring() As String
        Get
            Return _FilterString
        End Get
        Set(ByVal value As String)
            _FilterString = value

        End Set
    End Property

    ''' <summary>
    ''' Removes the entity that SetAddBindings queued with InsertOnSubmit, so a later SubmitChanges
    ''' no longer inserts it.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        db.tblPatienten.DeleteOnSubmit(Patient)
        ahoTools.ResetControlErrors()
    End Sub
    ''' <summary>
    ''' PatientSaved is raised at once, although the deletion only reaches the database on a later
    ''' SubmitChanges.
    ''' </summary>
    Public Overrides Sub DeleteExisting()
        db.tblPatienten.DeleteOnSubmit(Patient)
        RaiseEvent PatientSaved()
    End Sub
    ''' <summary>
    ''' Sets Enabled on every direct child control; pbGeschlecht is hidden or shown along with them.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        For Each ctr In Me.Controls
            ctr.Enabled = value
        Next
        pbGeschlecht.Visible = value
    End Sub

    ''' <summary>
    ''' Every path that does not end in a successful submit leaves DBError True, so callers must
    ''' check DBError after calling save.
    ''' </summary>
    Public Overrides Sub save()
        ' 05.05.2011 Benötigt für USDE-Validierung, Ticket 54
        Me.TblPatientenBindingSource.EndEdit()

        ' Prüfung Reihenfolge umgestellt: Ticket 68
        If Not CheckFields() Then
            DBError = True
            Exit Sub
        End If
        ' An unchecked picker means no billing date, so the bound value is cleared rather than
        ' saving whatever date the picker still shows.
        If Not Me.dtppatAbgerechnetAm.Checked Then Patient.patAbgerechnetAm = Nothing

        ' Without a death date, the place and the place-by-wish flag are cleared and the place
        ' controls reset. With a death date, a place is required: checked date plus SelectedIndex
        ' -1 aborts the save with a message.
        If Not Me.dtpSterbedatum.Checked Then
            Patient.patSterbedatum = Nothing
            Patient.tblSterbeort = Nothing
            Me.cbSterbeort.SelectedIndex = -1
            Me.cbSterbeort.Enabled = False
            Me.cgSterbeOrt.CheckState = CheckState.Indeterminate
            Patient.patSterbeOrtNachWunsch = Nothing
        Else
            If Me.cbSterbeort.SelectedIndex = -1 Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Bitte einen Sterbeort auswählen!")
                Me.cbSterbeort.Focus()
                DBError = True
                Exit Sub
            End If
        End If

        ' Pushes pending edits from the history grid into its entities, so they are included in
        ' the SubmitChanges below.
        UcMedidata.TblVerlaufPatientBindingSource.EndEdit()

        ' Person ids come from the person controls, not from the binding. A perid of 0 in the
        ' second control is stored as Nothing.
        Patient.pat_perid = UcPersonSmall.perid
        If Me.Ucpersonsmall_momentan.perid > 0 Then
            Patient.pat_peridMomentan = Me.Ucpersonsmall_momentan.perid
            Me.Ucpersonsmall_momentan.ButtonDelete.Visible = True
        Else
            Patient.pat_peridMomentan = Nothing
        End If

        ' A number is generated only while patNummer is still empty, so existing patients keep
        ' theirs.
        If Patient.patNummer Is Nothing Then Patient.patNummer = NeuePatientenNummer()
        Patient.patIstWeiblich = Me.radioGeschlechtW.Checked
        Try
            db.Log = Console.Out
            ' Submits everything tracked by this context, including changes made through
            ' UcMedidata and UcPersonSmall, which share the same db.
            db.SubmitChanges()
            UcMedidata.BindingNavigatorAddNewItem.Enabled = True
            DBError = False
            ' After an insert, patid holds the key the database generated, so SetID receives the
            ' new id.
            _id = Patient.patid
            SetID(_id)
            UcPersonSmall.EnableKarteButton = True
            RaiseEvent PatientSaved()
        Catch cex As ChangeConflictException
            ' The result depends on UpdateTrotzKonflikt: DBError is False only if that call
            ' returns True.
            DBError = Not (ahoTools.UpdateTrotzKonflikt(db, Me.TblPatientenBindingSource, Nothing))
        Catch ex As Exception
            DBError = True
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Patient konnte nicht gespeichert werden. Grund: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The new tblPatienten is not added to db, so it is only written if something later inserts
    ''' it.
    ''' </summary>
    Public Overrides Sub ClearForm()
        Patient = New tblPatienten
        Me.TblPatientenBindingSource.DataSource = Patient
        UcPersonSmall.perid = 0
        Ucpersonsmall_momentan.perid = 0
    End Sub
    ''' <summary>
    ''' Requires id to be set. The fresh context discards any entities and pending changes tracked
    ''' by the previous one.
    ''' </summary>
    Public Overrides Sub SetBindings()

        db = New PersonenDataContext ' ### WICHTIG: NEUEN DB-CONTEXT ERZEUGEN!

        IsSterbeTextDeleted = False
        Me.TblKassenStatusBindingSource.DataSource = db.tblKassenStatus.Where(Function(x) x.kstAktiv = True)
        Me.TblSterbeortBindingSource.DataSource = From x In db.tblSterbeort Order By x.stoname
        Me.TblVollmachtartenBindingSource.DataSource = From x In db.tblVollmachtarten Order By x.vmaname
        Me.TblVollmachtartenBindingSource1.DataSource = From x In db.tblVollmachtarten Order By x.vmaname
        Me.TblGrundLetzteEinweisungBindingSource.DataSource = From x In db.tblGrundLetzteEinweisung Order By x.gleText
        Me.TblVerordnendeInstantenBindingSource.DataSource = From x In db.tblVerordnendeInstanten Order By x.vinBezeichnung

        ' The join only yields a patient whose person row exists. If none matches, Patient is
        ' Nothing and the following lines fail when they dereference it.
        PatientListe = From p In db.tblpersonen Join pat In db.tblPatienten On p.perid Equals pat.pat_perid Where pat.patid = id Select pat
        Patient = PatientListe.FirstOrDefault
        ' An inactive insurer is still listed when it is the patient's own. For example, with
        ' pat_gkvid 7 and insurer 7 inactive, 7 stays in the list so the combo can still show it.
        Me.TblKrankenkassenBindingSource.DataSource = From y In db.tblKrankenkassen Order By y.gkvName Where y.gkvaktiv = True Or y.gkvid = Patient.pat_gkvid
        Me.TblPatientenBindingSource.DataSource = Patient
        SetID(Patient.patid)
        UcMedidata.VerlaufPatientListe = Patient.tblVerlaufPatient
        UcMedidata.db = db
        UcPersonSmall.db = db
        Me.UcPersonSmall.perid = Patient.pat_perid
        ' The person control uses 0 for "no person" where the entity uses Nothing.
        If Patient.pat_peridMomentan Is Nothing Then
            Me.Ucpersonsmall_momentan.perid = 0
        Else
            Me.Ucpersonsmall_momentan.perid = Patient.pat_peridMomentan
        End If

        Me.gbSterbekommentar.Enabled = False


        If Patient.patAbgerechnetAm Is Nothing Then Me.dtppatAbgerechnetAm.Checked = False Else Me.dtppatAbgerechnetAm.Checked = True
        If Patient.patSterbedatum Is Nothing Then
            Me.cbSterbeort.SelectedIndex = -1
            Me.cbSterbeort.Enabled = False
            Me.gbSterbekommentar.Enabled = False
            Me.dtpSterbedatum.Checked = False
        Else
            Me.dtpSterbedatum.Checked = True
            Me.cbSterbeort.Enabled = True
            ' In this single-line If, the comment box is enabled only when a place is set and
            ' equals SystemIDs.ZuHauseSterbeOrt.
            If Patient.pat_stoid Is Nothing Then Me.cbSterbeort.SelectedIndex = -1 Else If Patient.pat_stoid = SystemIDs.ZuHauseSterbeOrt Then Me.gbSterbekommentar.Enabled = True
        End If

        Me.UcPersonSmall.FilterString = _FilterString

        Me.ucTabPerson.db = Me.db
        Me.ucTabPerson.Person = Patient.tblpersonen

        db.Log = Console.Out
    End Sub
    ''' <summary>
    ''' The new entity is queued with InsertOnSubmit, so the next save inserts it; DeleteAdded
    ''' reverses the queueing.
    ''' </summary>
    Public Overrides Sub SetAddBindings()
        db = New PersonenDataContext

        IsSterbeTextDeleted = False
        Me.TblKassenStatusBindingSource.DataSource = db.tblKassenStatus.Where(Function(x) x.kstAktiv = True)
        ' Unlike SetBindings, this lists all insurers, including inactive ones, and the lookups
        ' below are left unsorted.
        Me.TblKrankenkassenBindingSource.DataSource = From x In db.tblKrankenkassen Order By x.gkvName
        Me.TblSterbeortBindingSource.DataSource = From x In db.tblSterbeort Order By x.stoname
        Me.TblVollmachtartenBindingSource.DataSource = db.tblVollmachtarten
        Me.TblVollmachtartenBindingSource1.DataSource = db.tblVollmachtarten
        Me.TblGrundLetzteEinweisungBindingSource.DataSource = db.tblGrundLetzteEinweisung
        Me.TblVerordnendeInstantenBindingSource.DataSource = db.tblVerordnendeInstanten

        Me.cbSterbeort.SelectedIndex = -1
        Me.cbSterbeort.Enabled = False
        Me.gbSterbekommentar.Enabled = False


        Patient = New tblPatienten
        db.tblPatienten.InsertOnSubmit(Patient)
        Me.TblPatientenBindingSource.DataSource = Patient
        Me.UcMedidata.TblVerlaufPatientBindingSource.DataSource = Patient.tblVerlaufPatient
        Me.UcPersonSmall.EnableKarteButton = False
        UcPersonSmall.FilterString = _FilterString
        db.Log = Console.Out

        ' Mail vom 25. Januar 10
        'Warum ist im Stammblatt die Adresse nicht vorausgefüllt? Das Sekretariat fragt mich immer wieder, ob sie nun schon im Stammblatt was von neuem Pat stehen habe oder nicht. 

        UcPersonSmall.FilterString = _FilterString
        ' Starting at 0 forces the user to pick an address, which CheckFields requires before any
        ' save.
        UcPersonSmall.perid = 0
        UcPersonSmall.Focus()
    End Sub

    ''' <summary>
    ''' Stops at the first failed check: it shows a message and returns False, so only one problem
    ''' is reported per attempt.
    ''' </summary>
    Public Overrides Function CheckFields() As Boolean
        ' 02.03.2011
        ' Geändert. Die Reihenfolge der Abfrage muss der Reihenfolge auf dem Formular entsprechen
        Dim OK = True
        If Me.UcPersonSmall.perid = 0 Then
            OK = False
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Sie müssen eine Adresse auswählen!")
            Return False
        End If

        ' Current is accessed late-bound; an id of 0 means nothing was chosen in the combo.
        If Me.TblPatientenBindingSource.Current IsNot Nothing AndAlso Me.TblPatientenBindingSource.Current.pat_gkvid = 0 Then
            OK = False
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Sie müssen eine Krankenkasse auswählen!")
            Me.Pat_gkvidComboBox.Focus()
            Return False
        End If

        If Me.TblPatientenBindingSource.Current IsNot Nothing AndAlso Me.TblPatientenBindingSource.Current.pat_kstid = 0 Then
            OK = False
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Sie müssen einen Versichertenstatus auswählen!")
            Me.Pat_gkvidComboBox.Focus()
            Return False
        End If

        Return OK

    End Function

    Public Overrides ReadOnly Property node_text() As String
        Get
            ' When per_adaid is 1, the text is the optional title plus perName1, followed by ", "
            ' and perName2. Any other value uses perName1 alone.
            If Me.TblPatientenBindingSource.Current.tblpersonen.per_adaid = 1 Then
                Dim name As String = Me.TblPatientenBindingSource.Current.tblpersonen.perName1
                If Not Me.TblPatientenBindingSource.Current.tblpersonen.tbltitel Is Nothing Then name = Me.TblPatientenBindingSource.Current.tblpersonen.tbltitel.titname & " " & name
                Return ahoTools.MakeNodeText(name, ", ", Me.TblPatientenBindingSource.Current.tblpersonen.perName2)
            Else
                Return ahoTools.MakeNodeText(Me.TblPatientenBindingSource.Current.tblpersonen.perName1, "", "")
            End If
        End Get
    End Property
    Public Overrides ReadOnly Property ttText As String
        Get
            ' Any exception while reading the address is swallowed, and the previously cached
            ' _ttText is returned unchanged.
            Try
                If TblPatientenBindingSource.Current IsNot Nothing Then
                    _ttText = TblPatientenBindingSource.Current.tblpersonen.Adresse
                End If
            Catch ex As Exception
                ' ignorieren
            End Try
            Return _ttText
        End Get
    End Property
    Public Overrides Sub SetToolTipps()

        Dim toolTip1 As New System.Windows.Forms.ToolTip
        toolTip1.IsBalloon = True
        toolTip1.UseAnimation = True
        toolTip1.UseFading = True


    End Sub

End Class
