' A WinForms detail control for editing one person record and its list of communication entries
' through a LINQ to SQL data context. SetBindings loads an existing record by id into a fresh
' context. SetAddBindings creates a new context and queues a new record for insert. Both point the
' binding sources at the shared _person and db fields, which save, Copy and the grid handlers use
' afterwards. save commits pending edits, copies the title combo selection into per_titid by hand,
' then submits; a change conflict goes to UpdateTrotzKonflikt and any other error to a message.
Imports Binarymission.WinFormControls
Imports System.Windows.Forms
Imports System.Data.Linq.SqlClient
Partial Public Class uc_person
    Inherits uc_detail

    Public Overrides Sub save()

        ' Ending the edit first pushes typed values into the entity before the checks. A save runs
        ' when there is no current record, when the record already has a perid, or when
        ' CheckDuplicates returns False for a new one (perid 0). If CheckDuplicates returns True,
        ' nothing is submitted and no message is shown here.
        Me.TblpersonenBindingSource.EndEdit()
        If Me.TblpersonenBindingSource.Current Is Nothing OrElse Me.TblpersonenBindingSource.Current.perid <> 0 OrElse (Not CheckDuplicates(Me.TblpersonenBindingSource.Current)) Then
            ' Commits the contact grid's open cell edit so the entered value is part of the
            ' submit.
            Me.TblkommunikationDataGridView.EndEdit()

            ' The title combo is not bound to per_titid, so the selection is copied by hand. No
            ' selection (-1) and the placeholder entry with titid 0 both become Nothing, which
            ' leaves the person without a title.
            If Me.Per_titidComboBox.SelectedIndex = -1 Then
                Me.TblpersonenBindingSource.Current.per_titid = Nothing
            Else
                If Me.Per_titidComboBox.SelectedItem.titid = 0 Then
                    Me.TblpersonenBindingSource.Current.per_titid = Nothing
                Else
                    Me.TblpersonenBindingSource.Current.per_titid = Me.Per_titidComboBox.SelectedItem.titid
                End If
            End If

            Try
                ' Submits every pending change on the shared context, including a record queued by
                ' SetAddBindings and contact rows queued by UserDeletingRow.
                db.SubmitChanges()
                DBError = False
                ' _person is only filled here when nothing set it earlier; SetAddBindings and
                ' SetBindings normally do.
                If (_person Is Nothing) Then
                    _person = TblpersonenBindingSource.Current
                End If
                ' perid is read after the submit, which is the point at which a database-generated
                ' key would have been written back.
                SetID(Me.TblpersonenBindingSource.Current.perid)
                ' The map button is turned on once the record has been saved; SetDefaults turns it
                ' off for new records.
                Me.ButtonKarte.Enabled = True
                ahoTools.ResetControlErrors()
                Me.TblkommunikationDataGridView.Update()
            Catch e As System.Data.Linq.ChangeConflictException
                ' DBError is the negation of UpdateTrotzKonflikt's result, so a True return there
                ' clears the error flag.
                DBError = Not UpdateTrotzKonflikt(db, Me.TblpersonenBindingSource, Nothing)
                Me.TblkommunikationDataGridView.Refresh()
            Catch ex As Exception
                DBError = True
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten wir die Daten nicht sichern - Grund:" & ex.Message)
            End Try
        Else

        End If

    End Sub

    ''' <summary>
    ''' Binds a fresh tblpersonen that is never passed to InsertOnSubmit, so the fields go blank
    ''' without queuing an insert. Index -1 on the title combo is what save later turns into a null
    ''' title.
    ''' </summary>
    Public Overrides Sub ClearForm()
        _person = New tblpersonen
        Me.TblpersonenBindingSource.DataSource = _person
        Me.TblkommunikationDataGridView.Rows.Clear()
        Me.Per_titidComboBox.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Text boxes become read-only, while combos are disabled instead. The contact grid also loses
    ''' the ability to add and delete rows.
    ''' </summary>
    Sub SetReadOnly(ByVal value As Boolean)
        Me.PerName1TextBox.ReadOnly = value
        Me.PerName2TextBox.ReadOnly = value
        Me.Pername3TextBox.ReadOnly = value
        Me.PerstrTextBox.ReadOnly = value
        Me.PerortTextBox.ReadOnly = value
        Me.PerabteilungTextBox.ReadOnly = value
        Me.PeradresszusatzTextBox.ReadOnly = value
        Me.PerPLZTextBox.ReadOnly = value
        Me.Perplz_pfTextBox.ReadOnly = value
        Me.PerpostfachTextBox.ReadOnly = value
        Me.perKilometerTextBox.ReadOnly = value
        Me.PerkommentarTextBox.ReadOnly = value
        Me.PerspracheTextBox.ReadOnly = value
        Me.Per_adaidComboBox.Enabled = Not value
        Me.Per_anridComboBox.Enabled = Not value
        Me.Per_lndIdComboBox.Enabled = Not value
        Me.Per_titidComboBox.Enabled = Not value
        Me.per_relidCombobox.Enabled = Not value
        Me.per_lndidHerkunftComboBox.Enabled = Not value
        With Me.TblkommunikationDataGridView
            ' The contact grid follows value, so SetReadOnly(False) makes it editable again.
            .ReadOnly = value
            .AllowUserToDeleteRows = Not value
            .AllowUserToAddRows = Not value
        End With
    End Sub

    ''' <summary>
    ''' Works from list position, not from the per_adaid value. Index 0 switches the labels to
    ''' personal wording (surname, first names). Any other index switches them to the wording for a
    ''' service, an addition and a contact person.
    ''' </summary>
    Private Sub Per_adaidComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Per_adaidComboBox.SelectedValueChanged
        If Me.Per_adaidComboBox.SelectedIndex = 0 Then
            Me.Per_titidLabel.Text = "Titel;"
            Me.PerName1Label.Text = "Zuname:"
            Me.PerName2Label.Text = "Vorname:"
            Me.Pername3Label.Text = "Weitere Vornamen:"
        Else
            Me.Per_titidLabel.Text = "Titel des Asp.:"
            Me.PerName1Label.Text = "Fachdienst:"
            Me.PerName2Label.Text = "Zusatz:"
            Me.Pername3Label.Text = "Ansprechpartner:"
        End If
    End Sub

    ''' <summary>
    ''' titelCol is built only while the combo is empty. Once it has items, the call does nothing
    ''' and does not change the selection either. Entry 0 is a placeholder keyed "0" at position 0.
    ''' Each tbltitel row gets the next position (1, 2, …) and is keyed by its titid, so an entry's
    ''' position equals its combo index.
    ''' </summary>
    Private Sub Fill_cbo_Per_titidComboBox(ByVal currentValue As Integer?)
        Dim titel As New clsTitel
        If Me.Per_titidComboBox.Items.Count <= 0 Then
            titel.titid = 0
            titel.titname = "--ohne Titel--"
            titel.titPosition = 0
            titelCol.Add(titel, "0")
            Dim Position As Integer

            For Each currenttitel As tbltitel In db.tbltitel
                Position = Position + 1
                titel = New clsTitel
                titel.titid = currenttitel.titid
                titel.titname = currenttitel.titname
                titel.titPosition = Position
                titelCol.Add(titel, titel.titid)
            Next
            Me.Per_titidComboBox.DataSource = titelCol
            Me.Per_titidComboBox.DisplayMember = "clsTitel"
            ' This second assignment replaces the first, so the entries show titname.
            Me.Per_titidComboBox.DisplayMember = "titname"


            Dim pos As Integer = 0
            If currentValue IsNot Nothing Then pos = currentValue

            ' Example: currentValue 7, where title 7 was the third row read, looks up key "7" and
            ' selects index 3. Nothing selects the placeholder at index 0.
            Me.Per_titidComboBox.SelectedIndex = titelCol.Item(CStr(pos)).titPosition
        End If


    End Sub

    ''' <summary>
    ''' For per_adaid 1, the title name (when there is one) is put before perName1 and ", " plus
    ''' perName2 is appended. For example, title T with names A and B gives MakeNodeText("T A", ",
    ''' ", "B"). Other address types pass perName1 alone.
    ''' </summary>
    Public Overrides ReadOnly Property node_text() As String
        Get
            If Me.TblpersonenBindingSource.Current.per_adaid = 1 Then
                Dim ret As String = Me.TblpersonenBindingSource.Current.perName1
                If Not Me.TblpersonenBindingSource.Current.tbltitel Is Nothing Then ret = Me.TblpersonenBindingSource.Current.tbltitel.titname & " " & ret
                Return MakeNodeText(ret, ", ", Me.TblpersonenBindingSource.Current.perName2)
            Else
                Return MakeNodeText(Me.TblpersonenBindingSource.Current.perName1, "", "")
            End If

        End Get
    End Property


    ''' <summary>
    ''' Acts as a cache: with no current record, or when reading Adresse throws, the previously
    ''' stored _ttText is returned unchanged.
    ''' </summary>
    Public Overrides ReadOnly Property ttText() As String
        Get
            Try
                If Me.TblpersonenBindingSource.Current Is Nothing Then
                Else
                    _ttText = Me.TblpersonenBindingSource.Current.Adresse


                End If
            Catch ex As Exception

            End Try
            Return _ttText

        End Get
    End Property

    Private Sub uc_person_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    Private Sub uc_person_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A control opened without an id starts disabled.
        If Me.id = 0 Then
            Me.Enable(False)
        End If
        Dim x As DefaultStructure = Defaults


    End Sub

    ''' <summary>
    ''' Sets Enabled late-bound on each direct child control; nested controls follow their
    ''' container. The postbox picture is hidden here and only reappears when the postbox ZIP field
    ''' gets focus.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        Dim Control As Object
        For Each Control In Me.Controls
            Control.Enabled = value
        Next
        Me.pbPostfach.Visible = False
        Me.ButtonKarte.Enabled = value

    End Sub

    ''' <summary>
    ''' Ends edits and clears old marks, then lets ahoTools.CheckTextbox mark name, street and town.
    ''' For per_adaid 1 the second name box is required as well. If ErrorControlsCollection holds
    ''' entries, one message is shown, focus moves to its Item(1) and False is returned.
    ''' </summary>
    Public Overrides Function CheckFields() As Boolean
        Dim result As Boolean = True

        Me.TblpersonenBindingSource.EndEdit()

        ahoTools.ResetControlErrors()
        ahoTools.CheckTextbox(Me.PerName1TextBox)

        ahoTools.CheckTextbox(Me.PerstrTextBox)

        ahoTools.CheckTextbox(Me.PerortTextBox)

        If Me._person IsNot Nothing Then
            If Me._person.per_adaid = 1 Then
                ahoTools.CheckTextbox(Me.PerName2TextBox)
            End If
        End If

        If ErrorControlsCollection Is Nothing Then
        ElseIf ErrorControlsCollection.Count > 0 Then
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Die Eingabe ist für diese(s) Feld(er) ist Pflicht!")
            ErrorControlsCollection.Item(1).Focus()
            result = False
        End If


        Return result

    End Function

    ''' <summary>
    ''' Reads the source row through a separate, short-lived context. SetAddBindings then replaces
    ''' db and _person with a new insert-pending record before MyBase.Copy runs. Fields are copied
    ''' one by one. Those not listed, such as perid, per_titid, per_lndidHerkunft and per_relid,
    ''' keep their new-record values.
    ''' </summary>
    Public Overrides Sub Copy(ByVal oldid As Integer)
        Dim aev As Integer = oldid
        Dim db As New PersonenDataContext
        Dim old As tblpersonen
        old = (From p In db.tblpersonen Where p.perid = aev Select p).ToList.FirstOrDefault
        SetAddBindings()


        MyBase.Copy(oldid)

        With Me._person

            .per_anrid = old.per_anrid
            .per_adaid = old.per_adaid
            .per_lndid = old.per_lndid
            .tblkommunikation = Nothing
            .perabteilung = old.perabteilung
            .peradresszusatz = old.peradresszusatz
            .perKilometer = old.perKilometer
            .perName1 = old.perName1
            .perName2 = old.perName2
            .perort = old.perort
            .perplz = old.perplz
            .persprache = old.persprache
            .perplz_pf = old.perplz_pf
            .perpostfach = old.perpostfach
            .perstr = old.perstr
            .pername3 = old.pername3

            ' Contacts are rebuilt as new objects and added through the binding source, whose list
            ' is the new person's tblkommunikation. The source record's own contacts stay with it.
            For Each komm As tblkommunikation In old.tblkommunikation
                Dim newKomm As New tblkommunikation()
                newKomm.komeintrag = komm.komeintrag
                newKomm.kompriorität = komm.kompriorität
                newKomm.komtyp = komm.komtyp
                newKomm.komShowOnPrint = komm.komShowOnPrint
                newKomm.komShowOnScreen = komm.komShowOnScreen
                Me.TblkommunikationBindingSource.Add(newKomm)
            Next
        End With

    End Sub

    ''' <summary>
    ''' Always False, so changes to the contact list are never reported through this check.
    ''' </summary>
    Public Overrides Function IsChildListeDirty() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares the title combo with per_titid because the combo is not bound. A record without a
    ''' title returns False at once. SelectedIndex + 1 maps the 0-based combo index onto titelCol's
    ''' positions, so index 0 reads the first entry added, the placeholder. Example: per_titid 5
    ''' with the combo on the title whose titid is 5 gives False.
    ''' </summary>
    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        Dim isChanged As Boolean = False

        If Me.TblpersonenBindingSource.Current IsNot Nothing AndAlso Me.TblpersonenBindingSource.Current.per_titid Is Nothing Then Return isChanged

        If Me.Per_titidComboBox.SelectedIndex > -1 Then

            If Me.titelCol.Item(Me.Per_titidComboBox.SelectedIndex + 1).titid <> Me.TblpersonenBindingSource.Current.per_titid Then
                isChanged = True
            Else
                isChanged = False
            End If
        End If

        Return isChanged

    End Function

    ''' <summary>
    ''' Uses the town and street as currently typed, not the saved values.
    ''' </summary>
    Sub Karte()

        GoogleMaps(Me.PerortTextBox.Text, Me.PerstrTextBox.Text)

    End Sub

    ''' <summary>
    ''' Enable hides this picture again.
    ''' </summary>
    Private Sub Perplz_pfTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Perplz_pfTextBox.GotFocus

        Me.pbPostfach.Visible = True

    End Sub

    Private Sub TblkommunikationDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblkommunikationDataGridView.CellContentClick
        If Me.TblkommunikationDataGridView.Columns(e.ColumnIndex).Name.Equals("DataGridViewTextBoxColumnkomEintrag") Then
            Dim value As String = ""

            value = Me.TblkommunikationDataGridView.CurrentCell.Value

            If InStr(value, "@") > 0 Then

                Process.Start("mailto:" & value)
            End If

            If InStr(value, "http://") > 0 Then
                Dim webAddress As Uri = Nothing
                If Uri.TryCreate(Trim(value), UriKind.Absolute, webAddress) AndAlso webAddress.Scheme = Uri.UriSchemeHttp Then
                    Process.Start(webAddress.AbsoluteUri)
                End If
            End If

        End If


    End Sub

    Private Function IstUnterstreichung(ByVal CheckString As String) As Boolean
        Dim istWebeMail As Boolean
        If InStr(CheckString, "@") + (InStr(CheckString, "http://")) = 0 Then
            istWebeMail = False
        Else
            istWebeMail = True
        End If
        Return istWebeMail

    End Function

    ''' <summary>
    ''' Blocks leaving a priority cell that holds non-numeric text; an empty cell passes. Setting
    ''' e.Cancel keeps focus in the cell.
    ''' </summary>
    Private Sub TblkommunikationDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TblkommunikationDataGridView.CellValidating

        If Me.TblkommunikationDataGridView.Columns(e.ColumnIndex).Name = "DataGridViewTextBoxColumnkomPrioritaet" Then
            If e.FormattedValue.ToString.Length > 0 Then
                If Not IsNumeric(e.FormattedValue) Then
                    msg(DialogArt.Systeminformation_Ausrufezeichen, "Bitte hier nur Zahlen eintragen!")
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handling this event, even with an empty body, stops the grid's default error dialog from
    ''' appearing.
    ''' </summary>
    Private Sub TblkommunikationDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblkommunikationDataGridView.DataError

    End Sub

    Private Sub TblkommunikationDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TblkommunikationDataGridView.KeyDown
        MonoBindings.DeleteRows(TblkommunikationDataGridView, e, AddressOf TblkommunikationDataGridView_UserDeletingRow) ' Mono: Delete raises no UserDeletingRow.
    End Sub

    ''' <summary>
    ''' Yes queues the bound contact for deletion on db; it leaves the database only at the next
    ''' save's SubmitChanges. Exceptions from DeleteOnSubmit are swallowed. No cancels the delete,
    ''' so the row stays. Any other result lets the grid remove the row without queuing a delete.
    ''' </summary>
    Private Sub TblkommunikationDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TblkommunikationDataGridView.UserDeletingRow
        Dim myResult As Microsoft.VisualBasic.MsgBoxResult
        myResult = msg(DialogArt.Loeschanfrage, "")


        Select Case myResult
            Case MsgBoxResult.Yes
                Dim myKomm As tblkommunikation = e.Row.DataBoundItem
                Try
                    db.tblkommunikation.DeleteOnSubmit(myKomm)

                Catch ex As Exception

                End Try


            Case MsgBoxResult.No
                e.Cancel = True

                Return
            Case Else
        End Select
    End Sub

    Private Sub ButtonKarte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKarte.Click
        Karte()
    End Sub

    ''' <summary>
    ''' Starts a new context, so anything pending on the old one is dropped. Country, origin country
    ''' and religion lists show active rows only, with origin using its own query. The new person is
    ''' queued with InsertOnSubmit before binding, so the next save inserts it. Contacts added in
    ''' the grid go into its tblkommunikation set. Context SQL is logged to the console.
    ''' </summary>
    Public Overrides Sub SetAddBindings()
        db = New PersonenDataContext

        Me.TbladressartenBindingSource.DataSource = db.tbladressarten
        Me.TblTitelBindingSource.DataSource = db.tbltitel
        Me.TblanredenBindingSource.DataSource = db.tblanreden
        Me.TbllaenderBindingSource.DataSource = (From l In db.tbllaender Where l.lndaktiv = True)
        Me.TbllaenderHerkunftBindingSource.DataSource = (From l In db.tbllaender Where l.lndaktiv = True)
        Me.TblReligionenBindingSource.DataSource = (From r In db.tblReligionen Where r.relActive = True)

        Me._person = New tblpersonen
        db.tblpersonen.InsertOnSubmit(Me._person)
        Me.TblkommunikationBindingSource.DataSource = Me._person.tblkommunikation
        Me.TblkommunikationDataGridView.DataSource = Me.TblkommunikationBindingSource
        Me.TblpersonenBindingSource.DataSource = Me._person

        db.Log = Console.Out
    End Sub

    ''' <summary>
    ''' Needs a current record, so SetAddBindings must have run. Origin country gets the same
    ''' default as country, and religion is set to 1 directly rather than from Defaults.
    ''' </summary>
    Public Overrides Sub SetDefaults()

        With module_main.Defaults
            Me.TblpersonenBindingSource.Current.per_adaid = .adaid
            Me.TblpersonenBindingSource.Current.per_anrid = .anrid
            Me.TblpersonenBindingSource.Current.per_lndid = .lndid
            Me.TblpersonenBindingSource.Current.per_lndidHerkunft = .lndid
            Me.TblpersonenBindingSource.Current.per_relid = 1
        End With

        Me.ButtonKarte.Enabled = False

    End Sub

    ''' <summary>
    ''' Loads the record for Me.id into a fresh context, and SetPreBindings runs against that
    ''' context first. personListe keeps the query itself, so enumerating it again runs it again.
    ''' </summary>
    Public Overrides Sub SetBindings()
        db = New PersonenDataContext
        Me.SetPreBindings()

        Me.personListe = From p As tblpersonen In db.tblpersonen Where p.perid = Me.id
        Me._person = Me.personListe.FirstOrDefault
        SetID(Me._person.perid)

        Me.TblpersonenBindingSource.DataSource = Me._person
        Me.TblkommunikationBindingSource.DataSource = Me._person.tblkommunikation
        Me.TblkommunikationDataGridView.DataSource = Me.TblkommunikationBindingSource


        db.Log = Console.Out

    End Sub

End Class
