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
        ' without patient wishes, even when enabling.
        If _VerordnungsZyklus IsNot Nothing Then gbAngaben.Enabled = Not _VerordnungsZyklus.vozPatientenWunschOhneAngabe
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
            ._VerordnungsZyklusListe = (From a In db.tblVerordnungsZyklen Where a.vozDatumEnde = Nothing AndAlso a.voz_patID = patid Order By a.vozDatumBeginn Descending Select a)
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

            TblWohnsituationenBindingSource.DataSource = From x In db.tblWohnsituationen Order By x.wosBezeichnung

            TblARGEStatusBindingSource.DataSource = db.tblARGEStatus
            TblDiagnoseartenBindingSource.DataSource = db.tblDiagnosearten
            TblPatientenWunschErfuelltBindingSource.DataSource = db.tblPatientenWunschErfuellt
            TblAnswersBindingSourceKongruent.DataSource = db.tblAnswers
            TblAnswersBindingSourceRealisierbar.DataSource = db.tblAnswers
            TblMassnahmenBindingSource.DataSource = db.tblMassnahmen
            BindingNavigatorDeleteItem.Enabled = True

            ' The list is sorted newest first, so the latest admission becomes the current one.
            _VerordnungsZyklus = _VerordnungsZyklusListe.First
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
            TblFallMitarbeiterBindingSource.DataSource = _VerordnungsZyklus.tblFallMitarbeiter

            SetID(_id)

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
End Class
