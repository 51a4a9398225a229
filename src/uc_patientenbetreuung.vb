' Lets the user list, add, edit, delete and save the care-network entries
' (tblBetreuungsnetzPatient rows) of one patient, or view one entry picked by its id. Setting
' patID calls SetBindings, which queries the rows, binds them and derives the read-only state.
' SetAddBindings queues a new row, the person_changed handler links the chosen service to it, and
' save writes it with SubmitChanges. The current row (_betreuung), _vozid and _istAufnahme are
' shared by binding, cell formatting and PositionChanged to decide which rows may be changed.
' vozid, IstAufnahme and perIDPatient must be set before patID, because that setter binds at once.
Imports dradedor.module_main
Imports zalranexTools

Partial Public Class uc_patientenbetreuung

#Region "Felder"
    ''' <summary>
    ''' Query of the rows currently bound. Each Count or FirstOrDefault on it runs the query against
    ''' the database again.
    ''' </summary>
    Dim _betreuungenListe As IQueryable(Of tblBetreuungsnetzPatient)
    ''' <summary>
    ''' The row treated as current. It is set on binding, on add, after a delete and on every
    ''' PositionChanged, and SetBindings reads it to derive the read-only state and the person
    ''' shown.
    ''' </summary>
    Private _betreuung As tblBetreuungsnetzPatient
    ''' <summary>
    ''' Filter text passed to Ucpersonsmall.FilterString by SetCommonBindings and SetAddBindings.
    ''' perIDPatient appends its clause only if that exact text is not already present, so setting
    ''' 42 twice adds " and perid &lt;&gt; 42 " once, but a different id adds a second clause.
    ''' </summary>
    Dim _FilterString As String = ""
    ''' <summary>
    ''' Holds the pfdid given to SetPFDFilter, or the pfdid of the row last saved.
    ''' </summary>
    Dim _id As Integer
    Private _patid As Integer
    Private _peridPatient As Integer
    ''' <summary>
    ''' Case id compared with each row's pfd_vozid to decide whether the row may be edited or
    ''' deleted.
    ''' </summary>
    Private _vozid As Integer
    Private _btn As New List(Of tblBetreuungsnetz)

    ''' <summary>
    ''' Admission mode. SetBindings also turns it on whenever _vozid &gt; 0, and in this mode every
    ''' row is editable whatever its pfd_vozid.
    ''' </summary>
    Private _istAufnahme As Boolean = False
#End Region

#Region "Properties"

    ''' <summary>
    ''' Only stores the flag. It takes effect at the next SetBindings, that is, the next patID
    ''' assignment.
    ''' </summary>
    Public Property IstAufnahme() As Boolean
        Get
            Return _istAufnahme
        End Get
        Set(ByVal value As Boolean)
            _istAufnahme = value
        End Set
    End Property

#End Region

#Region "Methoden"
    ''' <summary>
    ''' Only queues the deletion. The row leaves the database at the next SubmitChanges, for example
    ''' in save.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        db.tblBetreuungsnetzPatient.DeleteOnSubmit(TblBetreuungsnetzPatientBindingSource.Current)
        ahoTools.ResetControlErrors()
    End Sub

    ''' <summary>
    ''' Unlike DeleteAdded, this submits at once. A failure is shown to the user instead of being
    ''' thrown, sets DBError and takes the delete back, so the next submit does not retry it.
    ''' </summary>
    Public Overrides Sub DeleteExisting()
        db.tblBetreuungsnetzPatient.DeleteOnSubmit(TblBetreuungsnetzPatientBindingSource.Current)
        Try
            db.SubmitChanges()
            DBError = False
        Catch ex As Exception
            DBError = True
            db.tblBetreuungsnetzPatient.InsertOnSubmit(TblBetreuungsnetzPatientBindingSource.Current)
            msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, Defaults.KommentarUpps & "Zeile kann nicht gelöscht werden." & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The tab control, the Betreuung page and the navigator stay enabled whatever the value, so
    ''' the user can still move between rows. Only the address page and the controls inside the
    ''' Betreuung page follow value.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        bTabPatBetreuung.Enabled = True
        tabPageAdresse.Enabled = value
        tabPageBetreuung.Enabled = True
        For Each c As Control In tabPageBetreuung.Controls
            c.Enabled = value
        Next
        TblBetreuungsnetzPatientBindingNavigator.Enabled = True
    End Sub

    ''' <summary>
    ''' Stores the id used by SetAddBindings and save without rebinding, unlike the patID property.
    ''' </summary>
    Sub SetPatid(ByVal pid As Integer)
        _patid = pid 'für Add
    End Sub

    ''' <summary>
    ''' Binds a single entry by its pfdid instead of a patient's list. A value of 0, or an id with
    ''' no row, returns early and leaves the previous binding untouched. Otherwise the add button is
    ''' disabled, the grid hidden and the address tab set read-only.
    ''' </summary>
    Sub SetPFDFilter(ByVal pfdid As Integer)
        If pfdid = 0 Then Exit Sub
        _id = pfdid

        _betreuungenListe = From b In db.tblBetreuungsnetzPatient Where b.pfdid = _id Select b

        If _betreuungenListe.Count = 0 Then Exit Sub ' Fehler

        TblBetreuungsnetzPatientBindingSource.DataSource = _betreuungenListe
        _betreuung = _betreuungenListe.FirstOrDefault

        BindingNavigatorAddNewItem.Enabled = False

        InitControl()

        ' Right after a new DataSource the position is the first row, so Current and _betreuung
        ' refer to the same entry here.
        If TblBetreuungsnetzPatientBindingSource.Count <> 0 Then
            With Ucpersonsmall
                .fdiid = TblBetreuungsnetzPatientBindingSource.Current.pfd_fdiid
                .perid = _betreuung.tblfachdienste.fdi_perid
                ucTabPerson.id = Ucpersonsmall.perid
            End With
        End If
        ucTabPerson.SetReadOnly(True)
        Ucpersonsmall.btnAdresse.Enabled = False
        dgvBetreuungPatient.Visible = False

    End Sub

    ''' <summary>
    ''' Assigning the id rebinds immediately. A positive id runs SetBindings with the current
    ''' _vozid, _istAufnahme and filter, then the form shows the rows, or editing is disabled and
    ''' only the navigator and add button stay active. With 0 no query runs and the enable state
    ''' follows whatever is still bound.
    ''' </summary>
    Public Property patID() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal value As Integer)
            _patid = value 'Die ID des Patienten
            Dim FilterTmpl As String = ""

            If Not _FilterString.Contains(FilterTmpl) Then
                _FilterString &= FilterTmpl
            End If

            If _patid > 0 Then
                SetBindings()
            End If

            If TblBetreuungsnetzPatientBindingSource.Count > 0 Then
                Enable(True)
                DataToForm()
            Else
                Enable(False)
                TblBetreuungsnetzPatientBindingNavigator.Enabled = True
                BindingNavigatorAddNewItem.Enabled = True
            End If
        End Set
    End Property


    ''' <summary>
    ''' Die VOZ-ID für importierte Patientendaten. Wird vor dem Binden gebraucht.
    ''' </summary>
    Public Property vozid() As Integer
        Get
            Return _vozid
        End Get
        Set(ByVal value As Integer)
            _vozid = value
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property whose argument is ignored. It is true when at least one row is
    ''' bound.
    ''' </summary>
    Default Public ReadOnly Property IstAufnahmeBetreuung(ByVal void As Integer) As Boolean
        Get
            Return TblBetreuungsnetzPatientBindingSource.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' The clause reaches Ucpersonsmall only at the next SetCommonBindings or SetAddBindings, so
    ''' set this before patID.
    ''' </summary>
    Public Property perIDPatient() As Integer
        Get
            Return _peridPatient
        End Get
        Set(ByVal value As Integer)
            _peridPatient = value
            Dim FilterTmpl As String = " and perid <> " & _peridPatient & " "

            If Not _FilterString.Contains(FilterTmpl) Then
                _FilterString &= FilterTmpl
            End If
        End Set
    End Property


    ''' <summary>
    ''' Commits pending edits and requires a picked person. It then stamps the current row with the
    ''' patient id, fills in the case id where it is missing, and submits. On success it passes the
    ''' row's pfdid to SetID, re-enables the card and add buttons and saves the address tab too. A
    ''' ChangeConflictException goes to UpdateTrotzKonflikt and DBError becomes the negation of its
    ''' result. Any other error shows a message and sets DBError.
    ''' </summary>
    Public Overrides Sub save()
        If TblBetreuungsnetzPatientBindingSource.Count = 0 Then Exit Sub
        TblBetreuungsnetzPatientBindingSource.EndEdit()

        If CheckFields() Then
            With TblBetreuungsnetzPatientBindingSource.Current
                .pfd_patid = _patid

                ' With _vozid = 7, a row without a case id gets 7, while a row already holding 3
                ' keeps 3. With _vozid = 0, a row holding 0 is cleared to Nothing.
                If _vozid > 0 And (.pfd_vozid = 0 Or .pfd_vozid Is Nothing) Then
                    .pfd_vozid = _vozid
                ElseIf _vozid = 0 And .pfd_vozid = 0 Then
                    .pfd_vozid = Nothing
                End If
            End With

            Try
                db.SubmitChanges()
                DBError = False
                ' Read after the submit, so the id reflects the row as stored.
                _id = TblBetreuungsnetzPatientBindingSource.Current.pfdid
                SetID(_id)
                Ucpersonsmall.EnableKarteButton = True
                BindingNavigatorAddNewItem.Enabled = True

                'Adresse
                ucTabPerson.save()
                Ucpersonsmall.btnAdresse.Enabled = True

                BindingNavigatorAddNewItem.Enabled = True
            Catch ex2 As System.Data.Linq.ChangeConflictException
                DBError = Not UpdateTrotzKonflikt(db, TblBetreuungsnetzPatientBindingSource, Nothing)

            Catch ex As Exception
                DBError = True
                msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Sowas! Hm. Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbNewLine & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets the address tab only once the network list has been bound.
    ''' </summary>
    Public Overrides Sub ClearForm()
        If Not TblBetreuungsnetzBindingSource.DataSource Is Nothing Then
            ucTabPerson.id = 0
        End If
    End Sub

    ''' <summary>
    ''' With a case id or in admission mode, the query takes rows whose pfd_vozid equals _vozid or
    ''' whose pfd_patid equals _patid. For example, _vozid = 5 and _patid = 12 select both kinds.
    ''' Otherwise it takes only the patient's rows. Both queries list active rows first, then sort
    ''' by the service person's perName1.
    ''' </summary>
    Public Overrides Sub SetBindings()
        ' Creates the context on first bind if none exists yet.
        If db Is Nothing Then db = New PersonenDataContext

        If _vozid > 0 Or _istAufnahme Then
            _istAufnahme = True
            _betreuungenListe = From b In db.tblBetreuungsnetzPatient Where If(b.pfd_vozid = _vozid Or b.pfd_patid = _patid, False) Select b Order By b.pfdAktiv Descending, b.tblfachdienste.tblpersonen.perName1
        Else
            _betreuungenListe = From b In db.tblBetreuungsnetzPatient Where b.pfd_patid = _patid Select b Order By b.pfdAktiv Descending, b.tblfachdienste.tblpersonen.perName1
            _istAufnahme = False
        End If

        SetCommonBindings()

        TblBetreuungsnetzPatientBindingSource.DataSource = _betreuungenListe
        If _betreuungenListe.Count > 0 Then
            _betreuung = _betreuungenListe.FirstOrDefault
        End If

        ' In admission mode rows are editable. Otherwise the first row is read-only when it
        ' carries a case id. With no rows outside admission mode, IsReadOnly is not touched and
        ' keeps its earlier state.
        If _istAufnahme Then
            IsReadOnly = False
        ElseIf TblBetreuungsnetzPatientBindingSource.Count > 0 Then

            If Not _betreuung.pfd_vozid.HasValue Then
                IsReadOnly = False
            Else
                IsReadOnly = True
            End If

        End If

        If TblBetreuungsnetzPatientBindingSource.Count <> 0 Then
            With Ucpersonsmall
                .fdiid = TblBetreuungsnetzPatientBindingSource.Current.pfd_fdiid
                .perid = _betreuung.tblfachdienste.fdi_perid
                ucTabPerson.id = Ucpersonsmall.perid
            End With
        End If

        ucTabPerson.SetReadOnly(True)
        Ucpersonsmall.btnAdresse.Enabled = True

    End Sub

    ''' <summary>
    ''' Sachen, die für Binden und Einfügen gleich sind.
    ''' </summary>
    Private Sub SetCommonBindings()
        ' The network list is kept twice with the same ordering: _btn as a List for FindIndex in
        ' person_changed, and the query as the combo's source, so an index in _btn matches a
        ' position in TblBetreuungsnetzBindingSource.
        Dim btn = From b In db.tblBetreuungsnetz Order By b.btnName Select b
        _btn = btn.ToList
        TblBetreuungsnetzBindingSource.DataSource = btn
        Ucpersonsmall.FilterString = _FilterString
        ' Writes the SQL generated by the context to the console.
        db.Log = Console.Out
    End Sub

    ''' <summary>
    ''' The new row is appended to the binding source and queued for insert in the same step, so
    ''' save only needs SubmitChanges. MoveLast makes it Current before its defaults are set. The
    ''' person is reset to 0, so CheckFields refuses to save until a service is picked.
    ''' </summary>
    Public Overrides Sub SetAddBindings()

        Dim Fd As New tblBetreuungsnetzPatient
        SetCommonBindings()

        Ucpersonsmall.btnAdresse.Enabled = True
        TblBetreuungsnetzPatientBindingSource.Insert(TblBetreuungsnetzPatientBindingSource.Count, Fd) 'Add
        db.tblBetreuungsnetzPatient.InsertOnSubmit(Fd)
        Dim btnid = TblBetreuungsnetzBindingSource.Current.btnid ' = vorher angezeigtes

        TblBetreuungsnetzPatientBindingSource.MoveLast()

        _betreuung = TblBetreuungsnetzPatientBindingSource.Current
        With TblBetreuungsnetzPatientBindingSource.Current
            .pfd_patid = _patid
            .pfd_vozid = _vozid
            .pfdAktiv = True
            .pfdAktivBeiStart = False
        End With

        Ucpersonsmall.FilterString = _FilterString 'Allerersten Filter auswerten
        Ucpersonsmall.EnableKarteButton = False
        Ucpersonsmall.perid = 0
        Ucpersonsmall.Focus()
    End Sub


    ''' <summary>
    ''' With no rows this passes trivially. Otherwise a picked person is required, and a message is
    ''' shown when it is missing.
    ''' </summary>
    Public Overrides Function CheckFields() As Boolean
        Dim noError As Boolean = True

        If TblBetreuungsnetzPatientBindingSource.Count = 0 Then Return True

        If Ucpersonsmall.perid = 0 Then
            noError = False
            msg(ahoTools.DialogArt.Benutzerinformation, Defaults.KommentarUpps & "die Fachdienst-Adresse fehlt!")
        End If
        Return noError
    End Function

    ''' <summary>
    ''' Ein Tooltip für Controls
    ''' </summary>
    Public Overrides Sub SetToolTipps()
        Dim TT As New ToolTip
        TT.IsBalloon = True
        TT.UseAnimation = True
        TT.UseFading = True
    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean

    End Function

    Public Overrides Sub SetDefaults()

    End Sub

    Public Overrides Sub InitControl()

    End Sub
#End Region

#Region "Standard-Methoden"
    ''' <summary>
    ''' Runs when a person is picked. It shows that person's address, writes the chosen fdiid into
    ''' the current row, finds that service in the view list, and moves the network combo to the
    ''' service's btnid.
    ''' </summary>
    Private Sub UcPersonSmall_person_changed(ByVal sender As Object, ByVal e As dradedor.uc_person_small.selected_person) Handles Ucpersonsmall.person_changed
        Dim btnid As Integer
        'Adresse im Tab-Personentab aktualisieren 
        ucTabPerson.id = Ucpersonsmall.perid
        ucTabPerson.Enable(True)

        Dim dc As New PersonenDataContext
        Dim fd As New viwFachdienste

        If (From fdo In db.viwFachdienste Where fdo.fdiid = Ucpersonsmall.fdiid).Count = 0 Then
            Dim fdListe = (From f In dc.viwFachdienste Where f.fdiid = Ucpersonsmall.fdiid)
            Dim ff = fdListe.FirstOrDefault
            Dim dbb = db.viwFachdienste.Union(fdListe)
        End If

        ViwFachdiensteBindingSource.DataSource = (From v In db.viwFachdienste Order By v.perName1, v.perName2)
        TblBetreuungsnetzPatientBindingSource.Current.pfd_fdiid = Ucpersonsmall.fdiid
        ViwFachdiensteBindingSource.MoveFirst()

        ' Linear search that stops at the matching fdiid or at the last row. With three rows and
        ' no match it ends at position 2, so the last row's btnid is used.
        While ViwFachdiensteBindingSource.Current.fdiid <> Ucpersonsmall.fdiid And ViwFachdiensteBindingSource.Position <> ViwFachdiensteBindingSource.Count - 1
            ViwFachdiensteBindingSource.MoveNext()
        End While

        btnid = ViwFachdiensteBindingSource.Current.fdi_btnid ' = vorher angezeigtes
        ' FindIndex returns -1 when no network in _btn has this btnid.
        TblBetreuungsnetzBindingSource.Position = _btn.FindIndex(Function(b) b.btnid = btnid)

        ' Makes bound controls re-read their values so the combo shows the new position.
        TblBetreuungsnetzBindingSource.ResetBindings(False) '"Braucht es"
        Me.cbBetreuungsnetz.Focus()
    End Sub

    ''' <summary>
    ''' Grid columns come from the designer rather than being generated. Back colors are copied to
    ''' the tab pages only when the control is not transparent.
    ''' </summary>
    Private Sub uc_angehoerige_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvBetreuungPatient.AutoGenerateColumns = False
        Ucpersonsmall.InfoOnly = False
        Ucpersonsmall.IstFachdienst = True
        bTabPatBetreuung.DrawTabPageOnTopOfEachOther = False 'Nicht schön, aber der backcolor ist noch nicht ausgewählt
        If Not Me.BackColor = Color.Transparent Then
            bTabPatBetreuung.BackColor = Me.BackColor
            tabPageBetreuung.BackColor = Me.BackColor
            tabPageAdresse.BackColor = Me.BackColor
        End If
        Ucpersonsmall.BackColor = Me.BackColor
    End Sub

#End Region

#Region "Einstellen von Daten im dgv"
    ''' <summary>
    ''' Outside admission mode, any row whose case id differs from _vozid is drawn grey on azure
    ''' with a tooltip saying it was taken from a case. Rows without a case id, or with the current
    ''' one, keep the default style.
    ''' </summary>
    Private Sub dgvBetreuungPatient_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvBetreuungPatient.CellFormatting
        If Not _istAufnahme Then
            If TblBetreuungsnetzPatientBindingSource.Item(e.RowIndex).pfd_vozid IsNot Nothing Then
                If TblBetreuungsnetzPatientBindingSource.Item(e.RowIndex).pfd_vozid <> _vozid Then
                    e.CellStyle.BackColor = Color.Azure
                    e.CellStyle.ForeColor = Color.Gray
                    dgvBetreuungPatient(e.ColumnIndex, e.RowIndex).ToolTipText = "Diese Zeile ist aus einem Fall übernommen"
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Handling the event, even with an empty body, keeps the grid from showing its default
    ''' data-error dialog.
    ''' </summary>
    Private Sub dgvBetreuungPatient_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvBetreuungPatient.DataError

    End Sub
#End Region

#Region "Buttons auf Bindingsource"
    ''' <summary>
    ''' The add button stays off after adding. A successful save or delete turns it back on, which
    ''' limits the user to one unsaved new row.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Add()
        BindingNavigatorAddNewItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
            ' The row is deleted in the database first, while it is still Current, and only then
            ' removed from the binding source. A refused delete leaves the row in the list.
            DeleteExisting()
            If DBError Then Exit Sub
            TblBetreuungsnetzPatientBindingSource.RemoveCurrent()
            BindingNavigatorAddNewItem.Enabled = True

            _betreuung = TblBetreuungsnetzPatientBindingSource.Current
        End If
    End Sub
#End Region

#Region "Positionen"

    Private Sub ViwFachdiensteBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViwFachdiensteBindingSource.PositionChanged

    End Sub

    ''' <summary>
    ''' Keeps _betreuung in step with the selected row. Saved rows (pfdid &gt; 0) lock the address
    ''' button. A row is editable when it has no case id, in admission mode, or when its case id
    ''' equals _vozid. With _vozid = 5 outside admission, a row with 3 is read-only and a row with 5
    ''' is editable.
    ''' </summary>
    Private Sub TblBetreuungsnetzPatientBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblBetreuungsnetzPatientBindingSource.PositionChanged
        Dim fdiid As Integer = 0
        _betreuung = TblBetreuungsnetzPatientBindingSource.Current

        If TblBetreuungsnetzPatientBindingSource.Count <> 0 Then
            fdiid = TblBetreuungsnetzPatientBindingSource.Current.pfd_fdiid
            If TblBetreuungsnetzPatientBindingSource.Current.pfdid > 0 Then
                Ucpersonsmall.btnAdresse.Enabled = False
            Else
                Ucpersonsmall.btnAdresse.Enabled = True
            End If
            If _betreuung.pfd_vozid Is Nothing Then
                IsReadOnly = False
            ElseIf _istAufnahme Then 'Neuanlage, noch keine Voz-Kopien zum Vergleich
                IsReadOnly = False
            ElseIf _betreuung.pfd_vozid = _vozid Then
                IsReadOnly = False
            Else
                IsReadOnly = True
            End If
        Else
            ' With no rows only the delete button is switched off, and fdiid stays 0 when passed
            ' on below.
            BindingNavigatorDeleteItem.Enabled = False 'readonly
        End If
        Ucpersonsmall.IstFachdienst = True
        Ucpersonsmall.fdiid = fdiid
        If Not _betreuung Is Nothing Then
            If Not _betreuung.tblfachdienste Is Nothing Then
                Ucpersonsmall.perid = _betreuung.tblfachdienste.fdi_perid
                ucTabPerson.id = Ucpersonsmall.perid

            End If
        End If

    End Sub

    ''' <summary>
    ''' One switch for locking a row: delete disabled with an explanatory tooltip, Ucpersonsmall set
    ''' to InfoOnly, and the network combo disabled. False reverses each of these and clears the
    ''' tooltip.
    ''' </summary>
    Private WriteOnly Property IsReadOnly() As Boolean
        Set(ByVal value As Boolean)
            BindingNavigatorDeleteItem.Enabled = Not value
            BindingNavigatorDeleteItem.ToolTipText = IIf(value, "Um zu dokumentieren, dass sich dieser Fachdienst zum Zeitpunkt der Aufnahme schon im Betreuungsnetz befand, " & vbNewLine & "darf er hier nicht gelöscht werden." & vbNewLine & "Wenn er jetzt nicht meht zum Betreuungsnetzt des Patienten gehört, setzen Sie ihn bitte auf 'inaktiv'." & vbNewLine & "Sie haben aber auch die Möglichkeit, ihn unter 'Fälle' ganz zu löschen.", "")
            Me.Ucpersonsmall.InfoOnly = value
            cbBetreuungsnetz.Enabled = Not value
        End Set
    End Property

#End Region

#Region "Changes"
    ''' <summary>
    ''' Sizes the tab control and pages from the control's size. Any exception during this is
    ''' ignored.
    ''' </summary>
    Private Sub uc_patientenbetreuung_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            bTabPatBetreuung.Height = Me.Height - 20
            bTabPatBetreuung.Width = Me.Width

            tabPageAdresse.Height = bTabPatBetreuung.Height - bTabPatBetreuung.TabPageHeaderHeight - 10
            tabPageAdresse.Width = bTabPatBetreuung.Width
            ucTabPerson.Width = tabPageBetreuung.Width - 10
            ucTabPerson.Height = tabPageBetreuung.Height - 5
            tabPageBetreuung.Height = tabPageAdresse.Height
            bTabPatBetreuung.Width = tabPageAdresse.Width

            dgvBetreuungPatient.Height = tabPageBetreuung.Height - dgvBetreuungPatient.Top - 20
        Catch ex As Exception
            'Bei Fenster-vergrössert-maximieren 
        End Try
    End Sub
#End Region

#Region "Eingaben"
    ''' <summary>
    ''' Repainting raises CellFormatting again for visible cells, so their colors follow the new
    ''' value.
    ''' </summary>
    Private Sub cbBetreuungsnetz_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBetreuungsnetz.Validated
        dgvBetreuungPatient.Refresh() 'für Konditionale Formatierung
    End Sub
#End Region
End Class
