' Edits one staff member row (tblMitarbeiter) through a LINQ to SQL PersonenDataContext held in
' db. SetBindings loads the row for the current id into a fresh context, while SetAddBindings
' creates a new row and queues it for insert. Both bind the entity and its
' tblMitarbeiterArbeitsbereiche child rows to binding sources and the dgvmtt grid. The linked
' address is picked in UcPersonSmall and shown read-only in ucTabPerson, and its id is copied into
' mit_perid. save commits pending grid edits, copies the unbound controls into the entity,
' refreshes the session user's flags when the staff member is that user, then submits. Two buttons
' create or remove a database login for the name and password typed in.
Imports wclAhofControls
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Imports Binarymission.WinFormControls.ExceptionForms
Public Class uc_mitarbeiter
    ''' <summary>
    ''' MitarbeiterList is the id query, and mitarbeiter is the entity every member reads and
    ''' writes; it is replaced by SetBindings, SetAddBindings and ClearForm.
    ''' </summary>
    Dim MitarbeiterList As IQueryable(Of tblMitarbeiter)
    Dim mitarbeiter As tblMitarbeiter

    Private _id As Integer
    ''' <summary>
    ''' Filter fragment handed to UcPersonSmall; it starts with " and " so it can be appended to a
    ''' condition, and it limits the address choices to per_adaID = 1.
    ''' </summary>
    Dim _FilterString As String = " and per_adaID = 1 "
    Dim _nodetext As String

    ''' <summary>
    ''' Drops the new entity queued by InsertOnSubmit in SetAddBindings, so a later SubmitChanges
    ''' does not write it.
    ''' </summary>
    Overrides Sub DeleteAdded()
        db.tblMitarbeiter.DeleteOnSubmit(mitarbeiter)
        ResetControlErrors()
    End Sub
    Overrides Sub DeleteExisting()
        ' Queues deletion of all assignment rows of this staff member together with the row
        ' itself; nothing is removed until the next SubmitChanges.
        db.tblMitarbeiterArbeitsbereiche.DeleteAllOnSubmit(From m In db.tblMitarbeiterArbeitsbereiche _
                                                           Where m.mtt_mitID = mitarbeiter.mitid)
        db.tblMitarbeiter.DeleteOnSubmit(mitarbeiter)
    End Sub

    Overrides Sub Enable(ByVal value As Boolean)
        ' Only direct child controls are toggled; nested controls follow their container's Enabled
        ' state.
        For Each c In Me.Controls
            c.Enabled = value
        Next
    End Sub

    Overrides Sub save()
        ' Das Leeren einer Einfügezeile verhindern
        If dgvmtt.CurrentCell IsNot Nothing Then
            'Bearbeitungszustand in einem anderen Zustand versetzen,
            'damit der Wert in die Datenquelle übertragen wird
            Dim value As Object = dgvmtt.CurrentCell.EditedFormattedValue
            'prüft, ob ich die Änderung übernehme oder abbreche
            If value = Nothing Then
                'Abbrechen der Bearbeitung
                dgvmtt.CancelEdit()
            Else
                'Bearbeitung in Bindingsource übernehmen lassen
                dgvmtt.EndEdit()
            End If
        End If

        ' Pushes values still held by bound controls into the entities before they are read and
        ' submitted; skipping this would lose the last edit.
        TblArbeitsbereicheBindingSource.EndEdit()
        TblMitarbeiterArbeitsbereicheBindingSource.EndEdit()
        TblMitarbeiterBindingSource.EndEdit()


        ' The address link is not data-bound, so it is copied from UcPersonSmall on every save.
        mitarbeiter.mit_perid = UcPersonSmall.perid

        ' An unchecked picker still displays MaxDate (see InitControl), so the bound value is
        ' cleared here to store no end date.
        If Not MitaktivbisDateTimePicker.Checked Then
            mitarbeiter.mitaktivbis = Nothing
        End If

        ' Gender is not bound: the W radio decides, and anything else counts as male.
        mitarbeiter.mitistweiblich = radioGeschlechtW.Checked

        'bei Änderungen nach if-Abfrage die User Daten neu zuweisen
        If mitarbeiter.mitid = PallicareUser.UserMitarbeiterID Then
            ' A staff member counts as a doctor when any assignment row has mtt_berid =
            ' SystemIDs.ArztKennung; the query runs only at Count inside the Try.
            Dim mtl = (From x In mitarbeiter.tblMitarbeiterArbeitsbereiche Where x.mtt_berid = SystemIDs.ArztKennung)
            Try
                ' These session flags come from the in-memory entity and are set before the
                ' submit. If Count throws, UserIstArzt becomes False and UserIstAdmin keeps its
                ' previous value.
                PallicareUser.UserIstArzt = (mtl.Count > 0)
                PallicareUser.UserIstAdmin = mitarbeiter.mitIsAdmin
            Catch ex As Exception
                PallicareUser.UserIstArzt = False
            End Try
        End If

        Try
            ' Sends the queued inserts, updates and deletes of this context, including the child
            ' assignment rows, in one call.
            db.SubmitChanges()

            DBError = False
            Dim b As Boolean = Me.IsDirty(True)
            ' SetID gets mitid as it stands after the submit, so a newly added row now has its id.
            SetID(mitarbeiter.mitid)
            UcPersonSmall.EnableKarteButton = True

            ' The address tab is saved only after the staff row has been submitted without error.
            ucTabPerson.save()

        Catch ex As ChangeConflictException
            ' DBError is the inverse of UpdateTrotzKonflikt's result, so it stays False only when
            ' that call reports the conflict as handled.
            DBError = Not UpdateTrotzKonflikt(db, Me.TblMitarbeiterBindingSource, Nothing)
        Catch ex As Exception
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
            DBError = True
        End Try
    End Sub
    ''' <summary>
    ''' The new entity is not added to the context, so it is never inserted unless SetAddBindings
    ''' runs.
    ''' </summary>
    Overrides Sub ClearForm()
        mitarbeiter = New tblMitarbeiter
        Me.TblMitarbeiterBindingSource.DataSource = mitarbeiter
        UcPersonSmall.perid = 0
    End Sub
    Overrides Sub SetBindings()
        ' A new context each time, because Undo disposes the old one before it calls this.
        db = New PersonenDataContext
        ' FirstOrDefault yields Nothing when no row has this id, and the lines below dereference
        ' mitarbeiter, so id must name an existing row.
        MitarbeiterList = From m As tblMitarbeiter In db.tblMitarbeiter Where m.mitid = Me.id
        mitarbeiter = MitarbeiterList.FirstOrDefault

        Me.TblMitarbeiterBindingSource.DataSource = mitarbeiter
        ' The whole tblArbeitsbereiche table serves as the lookup list for the grid's work area
        ' column.
        Me.TblArbeitsbereicheBindingSource.DataSource = db.tblArbeitsbereiche
        Me.dgvmtt.DataSource = Nothing ' for Mono: its grid keeps the old rows' position and loses the cells' binding when the list under it is replaced
        Me.TblMitarbeiterArbeitsbereicheBindingSource.DataSource = mitarbeiter.tblMitarbeiterArbeitsbereiche
        Me.dgvmtt.DataSource = Me.TblMitarbeiterArbeitsbereicheBindingSource

        ' The address is shown as chosen in UcPersonSmall, read-only on the address tab.
        UcPersonSmall.EnableKarteButton = True
        UcPersonSmall.FilterString = _FilterString
        UcPersonSmall.perid = mitarbeiter.mit_perid
        ' ucTabPerson shows the same address as UcPersonSmall and is disabled so it stays
        ' read-only.
        ucTabPerson.id = mitarbeiter.mit_perid
        ucTabPerson.Enable(False)
    End Sub
    Overrides Sub SetAddBindings()
        ' An existing context is reused, so any changes already pending in it go out with the
        ' insert at the next save.
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        mitarbeiter = New tblMitarbeiter
        With mitarbeiter
            .mitIsAdmin = False
            .mitistweiblich = True
        End With

        ' Queued only; DeleteAdded reverses this if the new row is abandoned.
        db.tblMitarbeiter.InsertOnSubmit(mitarbeiter)

        Me.TblMitarbeiterBindingSource.DataSource = mitarbeiter
        Me.TblArbeitsbereicheBindingSource.DataSource = db.tblArbeitsbereiche
        Me.dgvmtt.DataSource = Nothing ' for Mono: its grid keeps the old rows' position and loses the cells' binding when the list under it is replaced
        Me.TblMitarbeiterArbeitsbereicheBindingSource.DataSource = mitarbeiter.tblMitarbeiterArbeitsbereiche

        Me.dgvmtt.DataSource = Me.TblMitarbeiterArbeitsbereicheBindingSource

        ' The Karte button stays off until the first successful save switches it on.
        UcPersonSmall.EnableKarteButton = False
        UcPersonSmall.FilterString = _FilterString

#If DEBUG Then
        ' In debug builds every SQL statement of the context is written to the console.
        db.Log = Console.Out
#End If

        UcPersonSmall.perid = 0
        ucTabPerson.id = 0
        UcPersonSmall.Focus()
    End Sub
    ''' <summary>
    ''' The only required field is the address; perid 0 means none was chosen, and a message is
    ''' shown.
    ''' </summary>
    Overrides Function CheckFields() As Boolean
        Dim ret As Boolean = True
        If UcPersonSmall.perid = 0 Then
            ret = False
            msg(DialogArt.Benutzerinformation, "Sie müssen eine Adresse auswählen!")
        End If

        Return ret
    End Function
    Overrides ReadOnly Property node_text() As String
        Get
            Dim aReturn As String
            ' Current is an Object, so these members are resolved at run time. For per_adaid = 1
            ' with titname "Dr.", perName1 "Muster" and perName2 "Anna", MakeNodeText gets "Dr.
            ' Muster", ", " and "Anna"; any other address passes only perName1.
            If Me.TblMitarbeiterBindingSource.Current.tblpersonen.per_adaid = 1 Then
                Dim t As String = TblMitarbeiterBindingSource.Current.tblpersonen.perName1
                If TblMitarbeiterBindingSource.Current.tblpersonen.tbltitel IsNot Nothing Then
                    t = TblMitarbeiterBindingSource.Current.tblpersonen.tbltitel.titname & " " & t
                End If
                aReturn = ahoTools.MakeNodeText(t, ", ", TblMitarbeiterBindingSource.Current.tblpersonen.perName2)
            Else
                aReturn = ahoTools.MakeNodeText(TblMitarbeiterBindingSource.Current.tblpersonen.perName1, "", "")
            End If
            Return aReturn
        End Get
    End Property
    Dim _ttText As String
    Overrides ReadOnly Property ttText() As String
        Get
            ' Any error while reading the address is swallowed, so the previous _ttText, or
            ' Nothing, is returned.
            Try
                If TblMitarbeiterBindingSource.Current IsNot Nothing Then
                    _ttText = TblMitarbeiterBindingSource.Current.tblpersonen.Adresse
                End If
            Catch ex As Exception

            End Try
            Return _ttText
        End Get
    End Property
    Overrides Sub SetToolTipps()
        ' A new ToolTip is created on each call.
        Dim t As ToolTip = New ToolTip
        With t
            .IsBalloon = True
            .UseAnimation = True
            .UseFading = True
        End With
        t.SetToolTip(MitaktivbisDateTimePicker, "Wenn Sie keine Ende wünschen, deaktivieren Sie bitte den Haken.")
    End Sub
    ''' <summary>
    ''' Only the gender radio is compared with the entity. With no entity or no address chosen, the
    ''' result is False even if the radio differs.
    ''' </summary>
    Overrides Function IsUngebundeneElementeDirty() As Boolean
        Dim retValue As Boolean = False
        If mitarbeiter Is Nothing Then Return False
        If mitarbeiter.mit_perid = 0 Then Return False

        If mitarbeiter.mitistweiblich <> radioGeschlechtW.Checked Then retValue = True

        Return retValue
    End Function
    Overrides Sub SetDefaults()

        With mitarbeiter
            .mitistweiblich = True 'default value
            .mitaktivab = Now
            .mitgeburtstag = Defaults.GeburtsdatumMitarbeiter
            .mitIsAdmin = False
            .mitKZExtern = False
        End With

        ' The radio is set from the entity just defaulted to female, so W ends up checked.
        If mitarbeiter.mitistweiblich = True Then
            Me.radioGeschlechtW.Checked = True
        Else
            Me.radioGeschlechtM.Checked = True
        End If
    End Sub

    Overrides Sub InitControl()
        ' With no end date the picker shows MaxDate unchecked, and save turns Checked = False back
        ' into Nothing.
        If Not mitarbeiter.mitaktivbis.HasValue Then
            With Me.MitaktivbisDateTimePicker
                .Text = .MaxDate
                .Checked = False
            End With
        End If

        ' Radios are set by hand because gender is not bound; this also fires the CheckedChanged
        ' handlers that pick the picture.
        If mitarbeiter.mitistweiblich = True Then
            Me.radioGeschlechtW.Checked = True
        Else
            Me.radioGeschlechtM.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' A new address choice is written to the entity and the read-only tab at once, not only at
    ''' save.
    ''' </summary>
    Private Sub UcPersonSmall_person_changed(sender As Object, e As uc_person_small.selected_person) Handles UcPersonSmall.person_changed
        ucTabPerson.id = e.id
        ucTabPerson.Enable(False)

        mitarbeiter.mit_perid = e.id
        Me.BringToFront()
    End Sub

    Private Sub MitaktivbisDateTimePicker_LostFocus(sender As Object, e As System.EventArgs)
        With MitaktivbisDateTimePicker
            ' While unchecked, the picker is reset to MaxDate so it keeps showing the placeholder
            ' date.
            If Not .Checked Then
                .Text = .MaxDate
                .Checked = False
            End If
        End With
    End Sub

    Private Sub MitaktivbisDateTimePicker_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        With MitaktivbisDateTimePicker
            ' Same reset as on LostFocus, applied as soon as the picker is clicked.
            If Not .Checked Then
                .Text = .MaxDate
                .Checked = False
            End If
        End With
    End Sub

    Private Sub radioGeschlechtW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioGeschlechtW.CheckedChanged
        ' Only the radio that becomes checked sets the picture, so the one being unchecked does
        ' not overwrite it.
        If radioGeschlechtW.Checked = True Then
            Me.pbGeschlecht.Image = My.Resources.nurse248
        End If
    End Sub

    Private Sub radioGeschlechtM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioGeschlechtM.CheckedChanged
        If radioGeschlechtM.Checked = True Then
            Me.pbGeschlecht.Image = My.Resources.doctor48
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------
    Private Sub dgvmtt_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvmtt.DataError
        '------------------------------------------------------'
        'Verhindert einen Fehler am Ende einer DataGridView   '
        'Referenz ist online verfügbar in der                 '
        'Article ID: 909337                                   '
        '(http://support.microsoft.com/default.aspx?scid=kb;  '
        '               en-us;909337).                       '
        '------------------------------------------------------'
        msg(DialogArt.Systeminformation, "Spalte: " & e.ColumnIndex & " Zeile: " & e.RowIndex & vbNewLine & e.Exception.Message)
    End Sub

    Private Sub dgvmtt_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvmtt.RowValidating
    End Sub
    Private Sub dgvmtt_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvmtt.UserAddedRow
        Dim _mitID = mitarbeiter.mitid
    End Sub

    Private Sub uc_mitarbeiter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MonoBindings.AddRowsByButton(dgvmtt) ' Mono: no new-row line, see AddRowsByButton.
    End Sub

    Private Sub dgvmtt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvmtt.KeyDown
        MonoBindings.DeleteRows(dgvmtt, e, AddressOf dgvmtt_UserDeletingRow) ' Mono: Delete raises no UserDeletingRow.
    End Sub

    ''' <summary>
    ''' Yes queues the bound assignment entity for deletion at the next save, ignoring any error; No
    ''' cancels, so the row stays in the grid.
    ''' </summary>
    Private Sub dgvmtt_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvmtt.UserDeletingRow
        Dim msgres = msg(DialogArt.Loeschanfrage, "")
        Select Case msgres
            Case MsgBoxResult.Yes
                Dim mtt As tblMitarbeiterArbeitsbereiche = e.Row.DataBoundItem
                Try
                    db.tblMitarbeiterArbeitsbereiche.DeleteOnSubmit(mtt)
                Catch ex As Exception

                End Try
            Case MsgBoxResult.No
                e.Cancel = True
        End Select

    End Sub

    ''' <summary>
    ''' Checks in order that the user name is filled in and not yet present, that both password
    ''' fields are filled in and match, and that CheckFields passes. Only after AddUserToDB succeeds
    ''' is the form saved; CheckIfEmpty shows its own message, so the empty branches need no Else.
    ''' </summary>
    Private Sub btnAddToServer_Click(sender As System.Object, e As System.EventArgs) Handles btnAddToServer.Click
        Dim notValid As Boolean = CheckIfEmpty(Me.MitdbuserTextBox)
        If notValid = False Then
            Dim exist As Boolean = ExistsUser(MitdbuserTextBox.Text)
            If exist = True Then
                msg(DialogArt.Systeminformation, "Uppps, es existiert bereits ein Benutzer " & MitdbuserTextBox.Text & " in der Datenbank" & vbNewLine & "Bitter wählen Sie einen anderen Namen. Danke.")
                MitdbuserTextBox.Focus()
            Else
                Dim empty_PWD As Boolean = CheckIfEmpty(MitdbpwdTextBox)
                If empty_PWD = False Then
                    Dim empty_PWD_Best As Boolean = CheckIfEmpty(txtKennwortBest)
                    If empty_PWD_Best = False Then
                        If txtKennwortBest.Text = MitdbpwdTextBox.Text Then
                            If CheckFields() AndAlso AddUserToDB(MitdbuserTextBox.Text, MitdbpwdTextBox.Text, 0) = True Then
                                msg(DialogArt.Benutzerinformation, "Gratulation, der Benutzer " & MitdbuserTextBox.Text & " wurde erfolgreich angelegt und kann jetzt mit pallicare.net arbeiten!")
                                save()
                            End If

                        Else
                            msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "die Kennwörter stimmen nicht überein!")
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the box is empty, the opposite of a validity check, after showing the
    ''' message and focusing the box. onlyUser picks the wording, and every call in this file uses
    ''' the default.
    ''' </summary>
    Private Function CheckIfEmpty(ByVal t As System.Windows.Forms.TextBox, Optional ByVal onlyUser As Boolean = False) As Boolean
        Dim aReturn As Boolean 'false
        Dim msgRes = ""
        If onlyUser = False Then
            msgRes = Defaults.KommentarUpps & "Sie müssen für User und Kennwort Einträge machen!"
        Else
            msgRes = Defaults.KommentarUpps & "welchen user soll ich denn da aus der Datenbank löschen?"
        End If
        If t.Text Is Nothing Then
            msg(DialogArt.Benutzerinformation, msgRes)
            t.Focus()
            aReturn = True
        ElseIf t.Text.Length = 0 Then
            msg(DialogArt.Benutzerinformation, msgRes)
            t.Focus()
            aReturn = True
        Else
            aReturn = False
        End If
        Return aReturn
    End Function

    ''' <summary>
    ''' Removal requires a name that ExistsUser finds and a password that is not empty; nothing is
    ''' saved afterwards.
    ''' </summary>
    Private Sub btnDeleteUserInDb_Click(sender As System.Object, e As System.EventArgs)
        'abfragen ob users Empty oder nicht
        Dim notValid As Boolean = CheckIfEmpty(Me.MitdbuserTextBox)
        If notValid = False Then
            'abfragen ob users im System existiert oder nicht
            Dim exist As Boolean = ExistsUser(MitdbuserTextBox.Text)
            If exist = False Then
                msg(DialogArt.Systeminformation, "Uppps, es existiert kein ein Benutzer " & MitdbuserTextBox.Text & " in der Datenbank.")
                Exit Sub
            Else
                Dim empty_PWD As Boolean = CheckIfEmpty(MitdbpwdTextBox)
                If empty_PWD = False Then
                    If RemoveUserFromDB(MitdbuserTextBox.Text, MitdbpwdTextBox.Text, 0) = True Then
                        msg(DialogArt.Benutzerinformation, "Gratulation, derBenutzer " & MitdbuserTextBox.Text & " wurde erfolgreich gelöscht.")
                    End If
                End If
            End If
        End If

    End Sub
End Class
