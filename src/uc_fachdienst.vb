' Edits one tblfachdienste record in a detail control, linking it to a person chosen through
' UcPersonSmall and to an optional network chosen in cbbbtn. SetBindings loads an existing record
' by Me.id through a join with tblpersonen, while SetAddBindings creates a new record and queues
' its insert. The save and delete methods then submit through the shared data context db. The
' field fachdienst is the record every method works on, so a load or add must run before save,
' delete, SetDefaults or the person-changed handler use it. The relationship tree is filled only
' while the tab named "tabRel" is shown.
Imports Binarymission.WinFormControls.ComboBoxControls
Imports dradedor.uc_person_small
Imports ahof.PicFunc
Imports dradedor.pal_ReportFunc

Public Class uc_fachdienst
    Inherits uc_detail

    ''' <summary>
    ''' Holds the query built in SetBindings; only its first row is used.
    ''' </summary>
    Dim fachdienstListe As IQueryable(Of tblfachdienste)
    ''' <summary>
    ''' The record being edited. SetBindings, SetAddBindings and ClearForm replace it, and it is
    ''' Nothing after SetBindings finds no match.
    ''' </summary>
    Dim fachdienst As tblfachdienste
    ''' <summary>
    ''' Passed on to UcPersonSmall on load and on add. It starts empty and this class never changes
    ''' it.
    ''' </summary>
    Dim _FilterString As String = ""
    ''' <summary>
    ''' Key of the last saved record, read after SubmitChanges so that it holds the key as stored.
    ''' </summary>
    Dim _id As Integer
    Dim _nodetext As String
    Dim _ttText As String

    ''' <summary>
    ''' Queues removal of the record that SetAddBindings added, without submitting, and clears the
    ''' error marks on the controls.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        db.tblfachdienste.DeleteOnSubmit(fachdienst)
        ahoTools.ResetControlErrors()
    End Sub
    ''' <summary>
    ''' The delete is queued and submitted only if FachdienstCanBeDeleted allows it, which tells the
    ''' user why not. DBError reports whether the delete failed; a failed delete is taken back.
    ''' </summary>
    Public Overrides Sub DeleteExisting()
        If FachdienstCanBeDeleted(fachdienst.fdiid) Then
            db.tblfachdienste.DeleteOnSubmit(fachdienst)
        Else
            DBError = True
            Return
        End If

        Try
            db.SubmitChanges()
            DBError = False
        Catch ex As Exception
            DBError = True
            db.tblfachdienste.InsertOnSubmit(fachdienst)
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gelöscht werden. Grund: " & vbNewLine & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets Enabled only on direct child controls; nested controls follow their container's state.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        For Each ctrl In Me.Controls
            ctrl.Enabled = value
        Next

    End Sub
    Public Overrides Sub save()
        ' EndEdit pushes pending edits from the bound controls into fachdienst before the unbound
        ' values are copied and submitted.
        TblfachdiensteBindingSource.EndEdit()
        fachdienst.fdi_perid = UcPersonSmall.perid
        ' 0 is the combo's null entry, so it is stored as a null network key. SelectedID 0 gives
        ' fdi_btnID Nothing; SelectedID 7 gives 7.
        If cbbbtn.SelectedID = 0 Then
            fachdienst.fdi_btnID = Nothing
        Else
            fachdienst.fdi_btnID = cbbbtn.SelectedID
        End If

        Try
            db.SubmitChanges()
            DBError = False
            _id = fachdienst.fdiid
            ' neuen Wert in die Liste übertragen
            SetID(_id)
            ' After a successful save the record has a stored person, so the card button that
            ' SetAddBindings turned off is enabled again.
            UcPersonSmall.EnableKarteButton = True
        Catch ex2 As System.Data.Linq.ChangeConflictException
            ' On a concurrency conflict UpdateTrotzKonflikt decides the outcome, and DBError is
            ' set when it returns False.
            DBError = Not UpdateTrotzKonflikt(db, TblfachdiensteBindingSource, Nothing)
        Catch ex As Exception
            DBError = True
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbNewLine & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds a fresh record without queuing an insert, unlike SetAddBindings, and resets the person
    ''' link to 0.
    ''' </summary>
    Public Overrides Sub ClearForm()
        fachdienst = New tblfachdienste
        TblfachdiensteBindingSource.DataSource = fachdienst
        UcPersonSmall.perid = 0
    End Sub
    Public Overrides Sub SetBindings()
        ' The context is created only once and then kept, so records loaded here stay tracked for
        ' save and delete.
        If db Is Nothing Then
            db = New PersonenDataContext
        End If
        ' Because of the join, a record whose person row is missing is not found, which leaves
        ' fachdienst Nothing.
        fachdienstListe = (From p In db.tblpersonen Join f In db.tblfachdienste On p.perid Equals f.fdi_perid Where f.fdiid = Me.id
                           Select f)
        fachdienst = fachdienstListe.FirstOrDefault
        If fachdienst IsNot Nothing Then
            UcPersonSmall.btnAdresse.Enabled = True
            ' This is the reverse of the mapping in save: a null network becomes 0, the combo's
            ' null entry. The list is built again for this stored network, which may be inactive.
            cbbbtn.colItems = Nothing
            If Not fachdienst.fdi_btnID.HasValue Then
                cbbbtn.SelectedID = 0
            Else
                cbbbtn.SelectedID = fachdienst.fdi_btnID.Value
            End If
            cbbbtn.InitCB()

            SetID(fachdienst.fdiid)

            TblfachdiensteBindingSource.DataSource = fachdienst

            ' übergeordnetes UserControl
            UcPersonSmall.FilterString = _FilterString
            UcPersonSmall.perid = fachdienst.fdi_perid

            ' tabPerson
            With ucTabPerson
                .db = db
                .Person = fachdienst.tblpersonen

            End With
            db.Log = Console.Out
        Else
            ' With no record loaded, the address button is disabled so no person can be chosen.
            UcPersonSmall.btnAdresse.Enabled = False
        End If

        If bTabPatient.SelectedTabPage IsNot Nothing Then
            ' The relationship list is only loaded while its tab is open.
            ' bTabPatient_SelectedIndexChanged loads it when the tab is switched.
            If bTabPatient.SelectedTabPage.Name = "tabRel" AndAlso fachdienst IsNot Nothing Then
                Me.Ucbeziehungen.TvRel.Nodes.Clear()
                Me.Ucbeziehungen.GetFachdiensteRelationShip(fachdienst.fdi_perid)

            End If
        End If

    End Sub

    Public Overrides Function CheckFields() As Boolean
        CheckFields = True
        ' The person link is the only required field. perid 0 means none is chosen, as set by
        ' ClearForm and SetAddBindings.
        If UcPersonSmall.perid = 0 Then
            CheckFields = False
            msg(DialogArt.Benutzerinformation, "Sie müssen eine Adresse auswählen!")
        End If
    End Function
    Public Overrides ReadOnly Property node_text() As String
        Get
            ' per_adaid 1 selects the two-part form. With titname "T", perName1 "A" and perName2
            ' "B" it calls MakeNodeText("T A", ", ", "B"); any other value uses perName1 alone.
            If TblfachdiensteBindingSource.Current.tblpersonen.per_adaid = 1 Then
                Dim name1 As String = TblfachdiensteBindingSource.Current.tblpersonen.perName1

                If TblfachdiensteBindingSource.Current.tblpersonen.tbltitel IsNot Nothing Then
                    name1 = TblfachdiensteBindingSource.Current.tblpersonen.tbltitel.titname & " " & name1
                End If

                node_text = MakeNodeText(name1, ", ", TblfachdiensteBindingSource.Current.tblpersonen.perName2)
            Else
                node_text = MakeNodeText(TblfachdiensteBindingSource.Current.tblpersonen.perName1, "", "")
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property ttText As String
        Get
            ' Errors such as a current item without a person are swallowed. The property then
            ' returns the last text held in _ttText, or Nothing before any success.
            Try
                If TblfachdiensteBindingSource.Current IsNot Nothing Then
                    _ttText = TblfachdiensteBindingSource.Current.tblpersonen.Adresse

                End If

            Catch ex As Exception

            End Try
            Return _ttText
        End Get
    End Property


    Public Overrides Sub SetAddBindings()
        If db Is Nothing Then
            db = New PersonenDataContext
        End If
        fachdienst = New tblfachdienste
        ' Queues the insert at once so the next save submits it; DeleteAdded is its counterpart.
        db.tblfachdienste.InsertOnSubmit(fachdienst)
        TblfachdiensteBindingSource.DataSource = fachdienst
        cbbbtn.SelectedID = 0
        UcPersonSmall.btnAdresse.Enabled = True
        ' The card button stays off until save succeeds, because no stored person is linked yet.
        UcPersonSmall.EnableKarteButton = False
        db.Log = Console.Out
        UcPersonSmall.FilterString = _FilterString
        UcPersonSmall.perid = 0
        UcPersonSmall.Focus()

    End Sub
    Public Overrides Sub SetToolTipps()
        Dim tt As New ToolTip
        tt.IsBalloon = True
        tt.UseAnimation = True
        tt.UseFading = True

        tt.SetToolTip(Me.fdiAktivCheckbox, "Wenn Sie den Fachdienst auf inaktiv setzten, erscheint er in anderen Programmen nicht mehr im Auswahlfenster.")

    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        If fachdienst Is Nothing Then
            Return False

        End If

        If Not fachdienst.fdi_btnID.HasValue Then
            If cbbbtn.SelectedID > 0 Then
            End If

        Else
            If fachdienst.fdi_btnID <> cbbbtn.SelectedID Then

            End If

        End If


    End Function

    Public Overrides Sub SetDefaults()
        ' Needs fachdienst, so it must follow SetAddBindings or ClearForm.
        fachdienst.fdiaktiv = True
        fachdienst.fdiIstKooperationspartner = False
    End Sub

    Public Overrides Sub InitControl()
        If fachdienst.fdiIstKooperationspartner.HasValue Then
        End If
    End Sub

    Public Overrides Sub Copy(ByVal oldid As Integer)
    End Sub


    ''' <summary>
    ''' Copies the chosen person for PersonSelected, shows it read-only in ucTabPerson and links it
    ''' to the record. Telefon and Email come from UcPersonSmall, not from the event.
    ''' </summary>
    Private Sub UcPersonSmall_person_changed(ByVal sender As Object, ByVal e As selected_person) Handles UcPersonSmall.person_changed
        ucTabPerson.id = e.id
        ucTabPerson.Enable(False)

        _PersonSelected = New selected_person
        With _PersonSelected
            .id = e.id
            .name1 = e.name1
            .name2 = e.name2
            .name3 = e.name3
            .ort = e.ort
            .plz = e.plz
            .strasse = e.strasse
            .Telefon = Me.UcPersonSmall.Telefon
            .Email = Me.UcPersonSmall.Email
        End With

        ' Requires fachdienst to be set. save writes the link again from UcPersonSmall.perid.
        fachdienst.fdi_perid = e.id


    End Sub

    Private _PersonSelected As selected_person
    Public ReadOnly Property PersonSelected() As selected_person
        Get
            Return _PersonSelected

        End Get

    End Property
    ''' <summary>
    ''' Nullable with NullText gives the combo the null entry that save and SetBindings map to
    ''' SelectedID 0.
    ''' </summary>
    Private Sub uc_fachdienst_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cbbbtn
            .Nullable = True
            .NullText = " -- kein Betreuungsnetz zugeordnet -- "
            .InitCB()
        End With
    End Sub

    Public ReadOnly Property PersonAdresse()
        Get
            Return UcPersonSmall.PersonAdresse
        End Get

    End Property

    ''' <summary>
    ''' Returns the person reached from the loaded record, or Nothing when no record is held.
    ''' </summary>
    Public ReadOnly Property SelectedPersonObject() As tblpersonen
        Get
            If fachdienst Is Nothing Then
                Return Nothing
            Else
                Return fachdienst.tblpersonen
            End If
        End Get
    End Property

    Private Sub bTabPatient_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles bTabPatient.Scroll

    End Sub

    ''' <summary>
    ''' Reloads the relationship tree for the record's person each time tabRel becomes the selected
    ''' tab. Clearing the nodes first stops nodes from an earlier load from staying in the tree.
    ''' </summary>
    Private Sub bTabPatient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bTabPatient.SelectedIndexChanged
        If bTabPatient.SelectedTabPage IsNot Nothing Then
            If bTabPatient.SelectedTabPage.Name = "tabRel" Then
                If fachdienst IsNot Nothing Then
                    Me.Ucbeziehungen.TvRel.Nodes.Clear()
                    Me.Ucbeziehungen.GetFachdiensteRelationShip(fachdienst.fdi_perid)

                End If
            End If
        End If
    End Sub
End Class
