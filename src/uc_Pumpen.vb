' Lists the tblPumpen rows of one patient in a grid bound through TblPumpenBindingSource, and
' edits, saves and deletes them through the LINQ to SQL context held in db. Setting patid above
' zero starts loading. SetBindings queries the rows by pmp_patid, and PositionChanged keeps
' _Medikament and _id on the current row. On save, a doctor user copies the current dosage values
' into the matching *org fields and stamps approval, while any other user is recorded as the
' changer and approval is cleared. Values that differ from their *org copy are painted IndianRed,
' both in the detail group and in the grid rows that ahoTools.IsPumpeDirty reports.
Imports Microsoft.Office.Interop


Public Class uc_Pumpen

    ''' <summary>
    ''' Deferred query that is bound to TblPumpenBindingSource; each read of Count or First runs it
    ''' against the database again.
    ''' </summary>
    Dim _MedikamentListe As IQueryable(Of tblPumpen)
    ''' <summary>
    ''' Record the form works on, or Nothing when the patient has no rows; it is set by SetBindings,
    ''' SetAddBindings, SetPumpenFilter and PositionChanged.
    ''' </summary>
    Dim _Medikament As tblPumpen
    ''' <summary>
    ''' pmpid of the current record; 0 when there is no record or the record has not been submitted
    ''' yet.
    ''' </summary>
    Dim _id As Integer
    Dim _patid As Integer
    Dim _nodetext As String
    Dim _FilterString As String = ""
    Dim _isNewAdded As Boolean
    ''' <summary>
    ''' Change set captured before SubmitChanges, because the context reports no pending changes
    ''' after a successful submit, and writeChanges needs what was sent.
    ''' </summary>
    Dim cs As Data.Linq.ChangeSet

    Private Sub uc_Pumpen_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The history button is shown only to doctor users.
        SetdgvStyles()
        btnHistory.Visible = PallicareUser.UserIstArzt

    End Sub

    ''' <summary>
    ''' Patientenid der als gesetzt wird, löst das Einlesen der Pumpen aus
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal value As Integer)
            _patid = value
            ' Zero or a negative id is stored without loading anything.
            If _patid > 0 Then
                DataToForm()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Removes a record that has no pmpid yet; with no current record it only resets the buttons.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        If _Medikament Is Nothing Then
            SetButtonState(module_main.ButtonState.Locked_NewPossible)
            Exit Sub
        End If
        ' A new record gets pmp_patid from _patid in SetAddBindings, so a record added while
        ' _patid is 0 is left alone here.
        If _Medikament.pmp_patid <> 0 Then
            db.tblPumpen.DeleteOnSubmit(_Medikament)
            Try
                db.SubmitChanges()
            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Änderungen konnten nicht gespeichert werden. Grund: " & ex.Message)
            End Try
            ' The row leaves the grid even if the submit above failed; errors from RemoveCurrent
            ' are ignored.
            Try
                TblPumpenBindingSource.RemoveCurrent()
            Catch ex As Exception
            End Try
            ' With no rows left only Add stays usable; otherwise both buttons are enabled.
            If TblPumpenBindingSource.Count = 0 Then
                SetButtonState(module_main.ButtonState.Locked_NewPossible)
            Else
                SetButtonState(module_main.ButtonState.Normal)
            End If
        End If
    End Sub


    Public Overrides Sub DeleteExisting()

        db.tblPumpen.DeleteOnSubmit(_Medikament)
        ' Read after DeleteOnSubmit so the captured change set holds this delete.
        cs = db.GetChangeSet
        ' Sends the SQL the context generates to the console.
        db.Log = Console.Out
        Try
            db.SubmitChanges()
        Catch ex As Exception
            ' The entity is queued for insert again, and the method returns without touching the
            ' list or writing the change log.
            db.tblPumpen.InsertOnSubmit(_Medikament)
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Pumpe konnte nicht gelöscht werden. Grund: " & ex.Message)
            Exit Sub
        End Try

        ahoTools.writeChanges(cs, 0, Nothing, Nothing)
        TblPumpenBindingSource.RemoveCurrent()
        SetButtonState(module_main.ButtonState.Normal)

    End Sub

    Public Overrides Sub Enable(ByVal value As Boolean)
        ' Every direct child control is switched. The navigator is then turned back on, so moving
        ' between rows and adding stay possible while the form is disabled.
        For Each ctr As Object In Me.Controls
            ctr.Enabled = value
        Next
        TblPumpenBindingNavigator.Enabled = True
    End Sub

    Public Overrides Sub save()
        If _Medikament Is Nothing Then
            Exit Sub
        End If

        ' Pushes pending edits from the bound controls into _Medikament before the stamps below
        ' are applied.
        TblPumpenBindingSource.EndEdit()
        If Not CheckFields() Then
            DBError = True
            Exit Sub
        End If
        With _Medikament
            ' An unchecked date picker stores no date.
            If dtpBeginnDatum.Checked = False Then
                .pmpBeginnDatum = Nothing
            End If
            If dtpEndeDatum.Checked = False Then
                .pmpEndeDatum = Nothing
            End If
            ' A doctor's save always stamps approval and submits, even without prior edits.
            ' Copying the values into the *org fields is what stops gbEinstellungen_Paint and the
            ' grid from highlighting them.
            If PallicareUser.UserIstArzt Then
                .pmpGenehmigtDatum = Now
                .pmpuserGenehmigt = PallicareUser.UserName
                .pmpDosis24horg = .pmpDosis24h
                .pmpDosismlorg = .pmpDosisml
                .pmpBolusorg = .pmpBolus
                .pmpSperrzeitorg = .pmpSperrzeit
                .pmpLaufrateorg = .pmpLaufrate
            Else
                ' A non-doctor with nothing pending leaves without stamping a change.
                cs = db.GetChangeSet
                If cs.Updates.Count + cs.Inserts.Count = 0 Then
                    Exit Sub
                End If
                ' Recording the changer and clearing approval leaves the row unapproved until a
                ' doctor saves it.
                .pmpuser = PallicareUser.UserName
                .pmpuserChangeDate = Now
                .pmpuserGenehmigt = Nothing
                .pmpGenehmigtDatum = Nothing
            End If
        End With
        Try
            ' Captured after the stamps, so the logged change set includes them.
            cs = db.GetChangeSet
            db.SubmitChanges()

            DBError = False
            _id = _Medikament.pmpid

            SetID(_id)
            SetButtonState(module_main.ButtonState.Normal)
            ahoTools.writeChanges(cs, 0, Nothing, Nothing)
        Catch ex As Data.Linq.ChangeConflictException
            ' DBError is the negation of the result of the conflict resolution.
            DBError = Not (ahoTools.UpdateTrotzKonflikt(db, TblPumpenBindingSource, Nothing))

        Catch ex As Exception
            DBError = True
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Medikation konnte nicht gespeichert werden. Grund: " & ex.Message)

        End Try

    End Sub
    Public Overrides Sub ClearForm()

        ' -1 clears the group selection.
        pmp_mgridComboBox.SelectedIndex = -1

        pmpNameTextBox.Text = ""
        pmpGenericTextBox.Text = ""

        pmpDosis24hTextBox.Text = ""
        pmpDosis24horgTextBox.Text = ""
        pmpUserTextBox.Text = ""

        pmpUserGenehmigtTextBox.Text = ""


        ' Reloading the patient's rows may enable the controls again; the Enable(False) after it
        ' leaves them disabled.
        SetBindings()
        Enable(False)

    End Sub

    Public Overrides Sub SetBindings()
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        ' Example: a patient with three rows makes the first row current and sets the buttons to
        ' Normal; a patient with none gets Locked_NewPossible and a disabled form.
        _MedikamentListe =
            From m In db.tblPumpen
            Where m.pmp_patid = _patid

        TblPumpenBindingSource.DataSource = _MedikamentListe

        If _MedikamentListe.Count > 0 Then
            _Medikament = _MedikamentListe.First
            _id = _Medikament.pmpid
            SetButtonState(module_main.ButtonState.Normal)
            Enable(True)
        Else
            _Medikament = Nothing
            Enable(False)
            _id = 0
            SetButtonState(module_main.ButtonState.Locked_NewPossible)
        End If
        SetCommonBindings()


    End Sub
    Public Overrides Sub SetAddBindings()
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        ' The new entity is prefilled with the user, the time and _patid; its pmpid stays 0 until
        ' it is submitted.
        _Medikament = New tblPumpen
        With _Medikament
            .pmpuser = PallicareUser.UserName
            .pmpuserChangeDate = Now
            .pmp_patid = _patid
        End With
        Enable(True)
        Try
            ' Inserting at Count appends the row. MoveLast below makes it current, which raises
            ' PositionChanged and sets _Medikament and _id 0.
            ' Mono: its grid takes the first row added to an empty list for a row the user adds and adds a blank one; the grid is detached meanwhile.
            dgvPumpen.DataSource = Nothing
            TblPumpenBindingSource.Insert(TblPumpenBindingSource.Count, _Medikament)

        Catch ex As Exception
        End Try
        ' The grid is reattached even if Insert threw.
        dgvPumpen.DataSource = TblPumpenBindingSource
        ' Registered for insert, so the next SubmitChanges in save writes it.
        db.tblPumpen.InsertOnSubmit(_Medikament)


        TblPumpenBindingSource.MoveLast()


        SetCommonBindings()

    End Sub

    ''' <summary>
    ''' Reloads the group list from the current context; every rebinding path calls it.
    ''' </summary>
    Public Sub SetCommonBindings()
        TblMedikamentengruppeBindingSource.DataSource = db.tblMedikamentengruppe

    End Sub
    Public Overrides Function CheckFields() As Boolean

        Return True
    End Function
    Public Overrides Sub SetToolTipps()
        Dim tt As New ToolTip
        tt.IsBalloon = True
        tt.UseAnimation = True
        tt.UseFading = True

    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean

        If _Medikament Is Nothing Then
            Return False
        End If
        Dim d As Boolean = False
        Return d
    End Function
    Public Overrides Sub SetDefaults()
        If _Medikament Is Nothing Then
            Exit Sub
        End If
        With _Medikament
        End With
    End Sub
    Public Overrides Sub InitControl()

    End Sub
    ''' <summary>
    ''' The colour is kept in medikation_settings, not in this instance.
    ''' </summary>
    Public Property bgColor() As Color

        Get
            Return medikation_settings.bgColorMedikament
        End Get
        Set(ByVal value As Color)
            medikation_settings.bgColorMedikament = value
        End Set

    End Property

    Private Sub SetdgvStyles()
        medikation_settings.SetMedikationsStyles()
        With Me.dgvPumpen
            .RowHeadersDefaultCellStyle = medikation_settings.dgvMedikamentDefaultStyle
            ' Only the columns defined on the grid are shown.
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

    Private Sub uc_Dauermedikation_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            ' Keeps the grid group 10 px above the control's bottom edge; for example, Height 500
            ' and Top 120 give 370.
            gbdgvPumpen.Height = Me.Height - gbdgvPumpen.Top - 10
        Catch ex As Exception

        End Try

    End Sub

    Private Sub tblPumpenBindingSource_PositionChanged(sender As Object, e As System.EventArgs) Handles TblPumpenBindingSource.PositionChanged

        ' Follows the grid selection, so delete and save always act on the row the user sees.
        _Medikament = CType(TblPumpenBindingSource.Current, tblPumpen)

        If _Medikament IsNot Nothing Then
            _id = _Medikament.pmpid

            ' SetMedLock is called with True for an unsaved row and with False for a saved one.
            If _id = 0 Then
                medikation_settings.SetMedLock({pmpNameTextBox, pmpGenericTextBox}, True)

            Else
                medikation_settings.SetMedLock({pmpNameTextBox, pmpGenericTextBox}, False)

            End If

        Else   '_Medikament is Nothing
            ' An empty list resets the form and leaves only Add usable.
            _id = 0
            ClearForm()
            SetButtonState(module_main.ButtonState.Locked_NewPossible)

        End If
    End Sub


    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' NewRecord disables Add, so a second add is blocked until the state changes again.
        SetButtonState(module_main.ButtonState.NewRecord)

        Add()

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If _Medikament IsNot Nothing Then

            ' Only doctor users may delete; other users are told to set the doses to 0 instead.
            If Not PallicareUser.UserIstArzt Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Tut uns Leid, Sie haben nicht die Berechtigung dieses Medikament zu löschen. Stellen Sie bitte die entsprechenden Dosen auf 0, so kann ein Arzt dann das Medikament löschen.")
                Exit Sub
            End If
            If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then

                ' A saved row (pmpid above 0) is deleted in the database; an unsaved one goes
                ' through DeleteAdded.
                If _Medikament.pmpid > 0 Then
                    DeleteExisting()
                Else
                    DeleteAdded()

                End If

            End If
        End If
    End Sub

    Private Sub SetButtonState(ByVal State As module_main.ButtonState)
        ' Locked disables both buttons, Locked_NewPossible allows only Add, NewRecord allows only
        ' Delete, and Normal or any other state allows both.
        Select Case State
            Case module_main.ButtonState.Locked
                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False

            Case module_main.ButtonState.Locked_NewPossible
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = False
            Case module_main.ButtonState.NewRecord
                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = True

            Case module_main.ButtonState.Normal
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True


            Case Else
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True

        End Select
    End Sub


    ''' <summary>
    ''' Handling the event suppresses the grid's default error dialog for bad cell values.
    ''' </summary>
    Private Sub dgvPumpen_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvPumpen.DataError

    End Sub

    Private Sub dgvPumpen_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvPumpen.CellPainting

        ' Index -1 is the column header row.
        If e.RowIndex > -1 Then


            ' The grid's empty new-row placeholder has no bound item.
            If dgvPumpen.Rows(e.RowIndex).DataBoundItem Is Nothing Then Exit Sub

            Dim uPumpe As tblPumpen = CType(dgvPumpen.Rows(e.RowIndex).DataBoundItem, tblPumpen)
            Dim bgc As Color

            ' Row 0 gets the alternating colour and row 1 the default one; a dirty row overrides
            ' both.
            If e.RowIndex Mod 2 = 1 Then        ' ungerade zeile
                bgc = medikation_settings.dgvMedikamentDefaultStyle.BackColor
            Else
                bgc = medikation_settings.dgvMedikamentAlternatingStyle.BackColor
            End If

            If ahoTools.IsPumpeDirty(uPumpe) Then
                bgc = Color.IndianRed
            End If

            ' The colour is set on each cell's own style, so it is applied again every time a cell
            ' of the row is painted.
            For Each c As DataGridViewCell In dgvPumpen.Rows(e.RowIndex).Cells
                c.Style.BackColor = bgc
            Next

        End If
    End Sub

    Private Sub btnHistory_Click(sender As Object, e As System.EventArgs) Handles btnHistory.Click
        Dim frmMedAenderung As New fMedikamentHistory
        frmMedAenderung.patid = _patid
        ' The form is opened with medClass 3.
        frmMedAenderung.medClass = 3
        frmMedAenderung.Text = "Änderungen der Pumpeneinstellungen "
        If _Medikament IsNot Nothing Then
            ' The patient's name is added to the title only when the patient and person navigation
            ' are both present.
            If _Medikament.tblPatienten IsNot Nothing AndAlso _Medikament.tblPatienten.tblpersonen IsNot Nothing Then
                frmMedAenderung.Text &= "von " & ahoTools.GetShowNameByPerson(_Medikament.tblPatienten.tblpersonen)
            End If

        End If

        ' Shown modeless; clearing the variable only drops the local reference, and the form stays
        ' open.
        frmMedAenderung.Show()
        frmMedAenderung = Nothing


    End Sub

    Private Sub gbEinstellungen_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles gbEinstellungen.Paint
        If _Medikament Is Nothing Then
            Exit Sub
        End If
        ' The name box's colour serves as the normal colour for all five fields.
        Dim bgcNormal As Color = pmpNameTextBox.BackColor
        With _Medikament

            ' Each setting is compared with its *org copy, which a doctor's save refreshes.
            If Not .pmpBolus = .pmpBolusorg Then
                pmpBolusTextBox.BackColor = Color.IndianRed
            Else
                pmpBolusTextBox.BackColor = bgcNormal
            End If
            If Not .pmpDosisml = .pmpDosismlorg Then
                pmpDosismlTextBox.BackColor = Color.IndianRed
            Else
                pmpDosismlTextBox.BackColor = bgcNormal
            End If


            If Not .pmpDosis24h = .pmpDosis24horg Then
                pmpDosis24hTextBox.BackColor = Color.IndianRed
            Else
                pmpDosis24hTextBox.BackColor = bgcNormal
            End If


            If Not .pmpLaufrate = .pmpLaufrateorg Then
                pmpLaufrateTextBox.BackColor = Color.IndianRed
            Else
                pmpLaufrateTextBox.BackColor = bgcNormal
            End If
            If Not .pmpSperrzeit = .pmpSperrzeitorg Then
                pmpSperrzeitTextBox.BackColor = Color.IndianRed
            Else
                pmpSperrzeitTextBox.BackColor = bgcNormal
            End If

        End With

    End Sub

    Private Sub ToolStripButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonPrint.Click

        Dim frmPrint As New fCrystal
        Cursor = Cursors.WaitCursor
        ' The report is built for the whole patient, not for the current row.
        frmPrint.SetReportPumpen(_patid)
        frmPrint.ShowDialog()
        frmPrint.Dispose()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' filtert die Ansicht nach einer Pumpenid
    ''' </summary>
    ''' <param name="pmpid">Schluessel für die Pumpe</param>
    ''' <remarks>
    ''' für unteranwendungen
    ''' </remarks>
    Public Sub SetPumpenFilter(ByVal pmpid As Integer)

        ' _id is set even when no record matches, in which case the bindings stay as they were.
        _id = pmpid
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        _MedikamentListe =
            From d In db.tblPumpen
            Where d.pmpid = _id
            Select d
        If _MedikamentListe.Count = 0 Then
            Exit Sub
        Else
            _Medikament = _MedikamentListe.First()
        End If

        TblPumpenBindingSource.DataSource = _MedikamentListe
        SetCommonBindings()
        ' The grid is hidden, and both buttons are disabled directly instead of through
        ' SetButtonState.
        gbdgvPumpen.Visible = False

        ' hier ist es selbst initialisierend:
        InitControl()
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
    End Sub

End Class
