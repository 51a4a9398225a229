''' <summary>
''' Edits the relatives of one patient in a grid and detail tabs, using a LINQ to SQL data context
''' that all methods share. A caller sets the admission id and the admission flag first, then patID.
''' The patID setter runs SetBindings, which loads the rows, picks admission mode or normal mode and
''' binds the lookup lists. Moving between rows updates the person controls and the read-only state.
''' Adding appends a row with default lookup values, and save copies the chosen person, patient and
''' admission ids into the current row before submitting. Deletes are submitted at once and taken
''' back in the context when the database refuses them.
''' </summary>
Public Class uc_angehoerige
    Inherits uc_detail

    ''' <summary>
    ''' Query of the patient's relatives built in SetBindings and bound as the data source of the
    ''' relatives binding source.
    ''' </summary>
    Private angehoerigerListe As System.Linq.IQueryable(Of tblAngehoerige)

    ''' <summary>
    ''' Filter text handed to UcPersonSmall in both SetCommonBindings and SetAddBindings.
    ''' </summary>
    Dim _FilterString As String = "  and per_adaid = 1 "

    ''' <summary>
    ''' Stores the patient id without loading anything, unlike the patID setter, which also reloads
    ''' the bindings.
    ''' </summary>
    Public Sub SetPatid(ByVal pid As Integer)
        _patid = pid
    End Sub

    ''' <summary>
    ''' Id of the relative row last saved, read back from the current row after a successful submit.
    ''' </summary>
    Private _id As Integer

    Private _nodetext As String

    ''' <summary>
    ''' _peridPatient is only stored and returned through perIDPatient; a positive _vozid puts
    ''' SetBindings into admission mode.
    ''' </summary>
    Private _patid As Integer, _peridPatient As Integer, _vozid As Integer

    'der Parameter, den das Formular bekommt, wenn aus der Aufnahme'
    Private _istAufnahme As Boolean = False

    ''' <summary>
    ''' Set this before patID: SetBindings reads the flag to pick admission mode and then overwrites
    ''' it with the mode it chose.
    ''' </summary>
    Public Property IstAufnahme As Boolean
        Get
            Return _istAufnahme
        End Get
        Set(value As Boolean)
            _istAufnahme = value
        End Set
    End Property


    ''' <summary>
    ''' Queues the current, not yet submitted row for removal, which cancels its pending insert from
    ''' SetAddBindings, and clears the error marks on the controls.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        db.tblAngehoerige.DeleteOnSubmit(TblAngehoerigeBindingSource.Current)
        ahoTools.ResetControlErrors()
    End Sub

    ''' <summary>
    ''' Deletes the current row in the database at once; DBError tells the delete button whether the
    ''' row may be taken out of the list.
    ''' </summary>
    Public Overrides Sub DeleteExisting()
        db.tblAngehoerige.DeleteOnSubmit(TblAngehoerigeBindingSource.Current)
        Try
            db.SubmitChanges()
            DBError = False
        Catch ex As Exception
            ' The failed delete is taken back, so the next submit does not try it again.
            DBError = True
            db.tblAngehoerige.InsertOnSubmit(TblAngehoerigeBindingSource.Current)
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, module_main.Defaults.KommentarUpps & "Dieser Angehörige wird bereits in Verläufen verwendet und kann nicht mehr gelöscht werden." & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The tab strip, the relative page and the navigator stay usable in both states, so the user
    ''' can still browse and add; only the address page and the controls on the relative page follow
    ''' value.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        bTabAngehoerige.Enabled = True
        tabPageAdresse.Enabled = value
        tabPageAngehoeriger.Enabled = True
        Dim ctrl As Object
        For Each ctrl In tabPageAngehoeriger.Controls
            ctrl.Enabled = value
        Next
        TblAngehoerigeBindingNavigator.Enabled = True
    End Sub

    Public Property patID() As Integer
        Get
            Return _patid
        End Get

        Set(ByVal Value As Integer)

            ' A patient id of zero or less skips SetBindings, so the form keeps whatever the
            ' binding source held before. With no rows, everything is disabled except the
            ' navigator and its add button, so a first relative can still be added.
            _patid = Value
            If _patid > 0 Then
                SetBindings()
            End If
            If TblAngehoerigeBindingSource.Count > 0 Then
                Enable(True)
                DataToForm()
            Else
                Enable(False)
                TblAngehoerigeBindingNavigator.Enabled = True
                BindingNavigatorAddNewItem.Enabled = True
            End If
        End Set
    End Property

    Public Property vozid() As Integer
        Get
            Return _vozid
        End Get

        Set(ByVal Value As Integer)
            _vozid = Value
        End Set
    End Property

    ''' <summary>
    ''' The parameter is ignored; the result is True whenever the binding source holds at least one
    ''' relative.
    ''' </summary>
    Default Public ReadOnly Property IstAufnahmeAngehoerige(ByVal void As Integer) As Boolean
        Get
            Return (TblAngehoerigeBindingSource.Count > 0)
        End Get
    End Property

    Public Property perIDPatient() As Integer
        Get
            Return _peridPatient
        End Get
        Set(ByVal value As Integer)
            _peridPatient = value
        End Set
    End Property

    Public Overrides Sub save()

        ' Commits pending edits of the bound controls into the current object before it is checked
        ' and submitted.
        TblAngehoerigeBindingSource.EndEdit()

        ' An empty list passes CheckFields but then skips the block, so nothing is submitted.
        If CheckFields() Then
            If TblAngehoerigeBindingSource.Count > 0 Then
                With TblAngehoerigeBindingSource.Current
                    .ang_Perid = UcPersonSmall.perid
                    .ang_patid = _patid
                    ' The admission id is filled in only when it is positive and the row has none,
                    ' so a row taken over from another admission keeps its own.
                    If _vozid > 0 And .ang_vozID Is Nothing Then
                        .ang_vozid = _vozid
                    End If

                End With
                Try
                    ' SubmitChanges sends every change tracked in db, not only the current row's.
                    db.SubmitChanges()
                    DBError = False
                    ' The saved row's id goes to SetID, and the person card, the address button
                    ' and the add button, which the add click disabled, are enabled again.
                    _id = TblAngehoerigeBindingSource.Current.angid
                    SetID(_id)
                    UcPersonSmall.EnableKarteButton = True
                    BindingNavigatorAddNewItem.Enabled = True
                    UcPersonSmall.btnAdresse.Enabled = True
                    BindingNavigatorAddNewItem.Enabled = True
                Catch ucce As System.Data.Linq.ChangeConflictException
                    ' On a concurrency conflict DBError becomes the opposite of what
                    ' UpdateTrotzKonflikt returns.
                    DBError = Not ahoTools.UpdateTrotzKonflikt(db, TblAngehoerigeBindingSource, Nothing)
                Catch ex As Exception
                    DBError = True
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Sowas! Hm. Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
                End Try
            End If
        End If
    End Sub

    Public Overrides Sub ClearForm()
        If Not Me.DesignMode Then
            ' Skipped in the designer; clears the person tab and leaves it read-only.
            ucTabPerson.id = Nothing
            ucTabPerson.SetReadOnly(True)
        End If

    End Sub

    Public Overrides Sub SetBindings()
        ' The data context is created only once and reused on later calls, so changes still
        ' pending in it are kept across reloads.
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        ' A positive admission id, or the flag set earlier, switches to admission mode for good.
        ' Rows are then the patient's of that admission id or of no admission.
        If _vozid > 0 Or _istAufnahme Then
            _istAufnahme = True
            ' The join on tblpersonen drops relatives without a matching person. Example: _patid
            ' 12 and _vozid 3 give patient 12's rows whose admission id is 3 or empty.
            angehoerigerListe = From a In db.tblAngehoerige _
            Join p In db.tblpersonen _
            On a.ang_Perid Equals p.perid _
            Where a.ang_patid = _patid And (a.ang_vozid = _vozid Or a.ang_vozid Is Nothing) _
            Select a
        Else
            _istAufnahme = False
            angehoerigerListe = From a In db.tblAngehoerige _
            Join p In db.tblpersonen _
            On a.ang_Perid Equals p.perid _
            Where a.ang_patid = _patid _
            Select a
        End If

        TblAngehoerigeBindingSource.DataSource = angehoerigerListe
        ' In normal mode the edit state follows only the row current after binding: editable if it
        ' has no admission id, read-only otherwise. PositionChanged updates it when the user moves
        ' to another row.
        If _istAufnahme Then
            IsReadOnly = False
        Else
            If TblAngehoerigeBindingSource.Count > 0 Then
                If TblAngehoerigeBindingSource.Current.ang_vozid Is Nothing Then
                    IsReadOnly = False
                Else
                    IsReadOnly = True
                End If
            End If
        End If
        SetCommonBindings()
        ' The person controls are filled only when rows exist; the person tab is read-only in
        ' either case.
        If TblAngehoerigeBindingSource.Count <> 0 Then
            ucTabPerson.db = db
            UcPersonSmall.Person = TblAngehoerigeBindingSource.Current.tblpersonen
            ucTabPerson.Person = TblAngehoerigeBindingSource.Current.tblpersonen
        End If
        ucTabPerson.SetReadOnly(True)
    End Sub
    ''' <summary>
    ''' Rebinds the lookup lists: active care and legal statuses, persons ordered by name and place,
    ''' and relations ordered by text. It also gives UcPersonSmall the shared context and filter,
    ''' and db.Log writes the generated SQL to the console.
    ''' </summary>
    Private Sub SetCommonBindings()
        TblPflegeStatiBindingSource.DataSource = From p In db.tblPflegeStati _
                                                Where p.spfaktiv
        TblRechsStatiBindingSource.DataSource = From r In db.tblRechsStati _
                                                Where r.jusaktiv
        TblpersonenBindingSource.DataSource = From p In db.tblpersonen _
                                                Order By p.perName1, p.perName2, p.perort

        TblAngehoerigenBeziehungBindingSource.DataSource = From a In db.tblAngehoerigenBeziehung _
                                                            Order By a.astText
        UcPersonSmall.db = db
        UcPersonSmall.FilterString = _FilterString
        db.Log = Console.Out
    End Sub

    Public Overrides Sub SetAddBindings()

        Dim a As New tblAngehoerige
        SetCommonBindings()
        ' The row is both appended to the binding source and queued for insert in db, so save
        ' submits it and DeleteAdded can cancel it; MoveLast then makes it current.
        TblAngehoerigeBindingSource.Insert(TblAngehoerigeBindingSource.Count, a)
        db.tblAngehoerige.InsertOnSubmit(a)
        UcPersonSmall.btnAdresse.Enabled = True
        TblAngehoerigeBindingSource.MoveLast()
        ' The lookups are rewound after SetCommonBindings rebound them, so the defaults are the
        ' first active legal status, the first active care status and the alphabetically first
        ' relation.
        TblRechsStatiBindingSource.MoveFirst()
        TblPflegeStatiBindingSource.MoveFirst()
        TblAngehoerigenBeziehungBindingSource.MoveFirst()
        Dim jusid = TblRechsStatiBindingSource.Current.jusid
        Dim pflege = TblPflegeStatiBindingSource.Current.spfid
        Dim beziehung = TblAngehoerigenBeziehungBindingSource.Current.astid
        With TblAngehoerigeBindingSource.Current
            .ang_patid = _patid
            .ang_jusid = jusid
            .ang_spfID = pflege
            .ang_astid = beziehung
            .angShowOnTree = False
            .angaktiv = True
        End With
        IsReadOnly = False
        UcPersonSmall.FilterString = _FilterString
        UcPersonSmall.EnableKarteButton = False
        UcPersonSmall.Person = Nothing
        ' Person = Nothing keeps the previous relative's address id, which the check and the save read.
        UcPersonSmall.perid = 0
        UcPersonSmall.Focus()
    End Sub

    ''' <summary>
    ''' An empty list counts as valid; otherwise a person must be chosen. A new row fails until one
    ''' is chosen, because SetAddBindings set perid to 0.
    ''' </summary>
    Public Overrides Function CheckFields() As Boolean
        Dim ret As Boolean = True
        If TblAngehoerigeBindingSource.Count = 0 Then
            Return True
        Else
            If UcPersonSmall.perid = 0 Then
                ret = False
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, module_main.Defaults.KommentarUpps & "die Adresse des Angehörigen fehlt!")
            End If
            Return ret

        End If

    End Function

    Public Overrides Sub SetToolTipps()
        Dim ToolTip1 As New ToolTip()
        ToolTip1.IsBalloon = True
        ToolTip1.UseAnimation = True
        ToolTip1.UseFading = True
    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean

    End Function

    Public Overrides Sub SetDefaults()

    End Sub

    Public Overrides Sub InitControl()
    End Sub

    Private Sub UcPersonSmall_person_changed(ByVal sender As Object, ByVal e As uc_person_small.selected_person) Handles UcPersonSmall.person_changed
        ' Shows the picked person on the person tab and rebinds the person list; save later sets
        ' ang_Perid again from UcPersonSmall.perid.
        ucTabPerson.id = e.id
        ucTabPerson.Enable(True)
        Dim db2 As New PersonenDataContext
        Dim r As New tblpersonen
        If (From po In db.tblpersonen
        Where po.perid = e.id).Count = 0 Then
            Dim neuePerson = From p In db2.tblpersonen
            Where p.perid = e.id
            Dim obj As tblpersonen = neuePerson.FirstOrDefault
            db.tblpersonen.Union(neuePerson)
        End If
        TblpersonenBindingSource.DataSource = From p In db.tblpersonen _
                                                Order By p.perName1, p.perName2, p.perort
        'Hier wird Perid und Ang_Perid gesetzt!!!
        TblAngehoerigeBindingSource.Current.ang_Perid = e.id
    End Sub

    Private Sub uc_angehoerige_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns come only from the designer, not from the properties of the relative entity.
        dgvAngehoerige.AutoGenerateColumns = False
        bTabAngehoerige.BackColor = Me.BackColor
        tabPageAngehoeriger.BackColor = Me.BackColor
        tabPageAdresse.BackColor = Me.BackColor
        UcPersonSmall.BackColor = Me.BackColor
    End Sub

    Public Sub ShowTab()
        bTabAngehoerige.DrawTabPageOnTopOfEachOther = False
    End Sub

    Private Sub TblAngehoerigeBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblAngehoerigeBindingSource.PositionChanged
        ' Refreshes the person controls and the edit state for the row now current; with no rows
        ' it clears the person (id 0) and disables delete.
        Dim id As Integer = 0
        Dim person As tblpersonen = Nothing
        If TblAngehoerigeBindingSource.Count <> 0 Then
            id = TblAngehoerigeBindingSource.Current.ang_Perid
            person = TblAngehoerigeBindingSource.Current.tblPersonen
        End If

        ucTabPerson.id = id
        UcPersonSmall.Person = person
        ucTabPerson.SetReadOnly(True)
        If TblAngehoerigeBindingSource.Count > 0 Then

            ' Example: a row with admission id 5 is editable in admission mode or when _vozid is
            ' 5. Outside admission mode with _vozid 7 it is read-only; a row with no admission id
            ' is always editable.
            If TblAngehoerigeBindingSource.Current.ang_vozId Is Nothing Then
                IsReadOnly = False
            ElseIf _istAufnahme Then
                IsReadOnly = False
            ElseIf TblAngehoerigeBindingSource.Current.ang_vozId = _vozid Then
                IsReadOnly = False
            Else
                IsReadOnly = True
            End If

        Else
            BindingNavigatorDeleteItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' True disables delete and the three lookup combos and puts the person control into info-only
    ''' mode; the delete tooltip explains the lock only while it applies.
    ''' </summary>
    Private WriteOnly Property IsReadOnly() As Boolean
        Set(ByVal value As Boolean)

            BindingNavigatorDeleteItem.Enabled = Not value
            BindingNavigatorDeleteItem.ToolTipText = IIf(value, "Um zu dokumentieren, dass sich dieser Angehörige zum Zeitpunkt der Aufnahme schon im Betreuungsnetz befand, " & vbCrLf & "darf er hier nicht gelöscht werden." & vbCrLf & "Wenn er jetzt nicht meht zum Betreuungsnetzt des Patienten gehört, setzen Sie ihn bitte auf 'inaktiv'." & vbCrLf & "Sie haben aber auch die Möglichkeit, ihn unter 'Aufnahmen' ganz zu löschen.", "")
            UcPersonSmall.InfoOnly = value
            cbBeziehung.Enabled = Not value
            cbStatusJus.Enabled = Not value
            cbStatusPflege.Enabled = Not value
        End Set
    End Property

    Private Sub dgvAngehoerige_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvAngehoerige.CellFormatting
        ' Outside admission mode, rows carrying an admission id other than _vozid are greyed and
        ' get a tooltip, the same rows PositionChanged makes read-only.
        If Not _istAufnahme Then
            If TblAngehoerigeBindingSource.Item(e.RowIndex).ang_vozid IsNot Nothing Then
                If TblAngehoerigeBindingSource.Item(e.RowIndex).ang_vozid <> _vozid Then
                    e.CellStyle.BackColor = Color.Azure
                    e.CellStyle.ForeColor = Color.Gray
                    dgvAngehoerige.Item(e.ColumnIndex, e.RowIndex).ToolTipText = "Diese Zeile ist aus einer Aufnahme übernommen"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handling the event, even without code, keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub dgvAngehoerige_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvAngehoerige.DataError
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.Add()
        ' Disabled so only one new row is pending at a time; save and delete enable it again.
        BindingNavigatorAddNewItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
            ' The current row is deleted and submitted before RemoveCurrent, which would change
            ' Current. A refused delete leaves the row in the list.
            DeleteExisting()
            If DBError Then Exit Sub
            TblAngehoerigeBindingSource.RemoveCurrent()
            ' The relative now current is shown: deleting the first keeps the position at 0, which raises no PositionChanged.
            TblAngehoerigeBindingSource_PositionChanged(sender, e)
            BindingNavigatorAddNewItem.Enabled = True
        End If
    End Sub

    Private Sub uc_angehoerige_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Keeps the grid reaching down to 40 pixels above the control's bottom: a height of
            ' 500 with the grid at top 60 gives 400. Errors while resizing are ignored.
            dgvAngehoerige.Height = Me.Height - dgvAngehoerige.Top - 40
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbBeziehung_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBeziehung.Validated
        ' Redraws the grid so a changed relation shows in its row at once; the two status combos
        ' below do the same.
        dgvAngehoerige.Refresh()
    End Sub

    Private Sub cbStatusJus_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbStatusJus.Validated
        dgvAngehoerige.Refresh()
    End Sub

    Private Sub cbStatusPflege_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbStatusPflege.Validated
        dgvAngehoerige.Refresh()
    End Sub

End Class
