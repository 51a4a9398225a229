' Event handlers for the long-term medication control keep the detail fields, the dose schedule
' grid and the history tab in step with the current item of TblDauerMedikationenBindingSource.
' They gate adding, deleting, lookup and approving by whether the record is saved (mddid 0 or not)
' and whether the user is a doctor. A non-doctor gets doses set to "0" instead of a deletion. A
' lookup entry picked in the combobox or in the fRoteListe dialog is copied into the medication,
' with _isNewAdded and _isMedOutOfCombobox passing state between PositionChanged, the combobox
' handler and the dialog handler. Schedule deletions are queued on db and written by a later
' SubmitChanges, such as the one in the approve-all handler.
Imports System.Data.Linq.SqlClient
Imports Microsoft.Office.Interop
Imports Binarymission.WinFormControls


Partial Public Class uc_Dauermedikation
    Inherits uc_detail

    ''' <summary>
    ''' Runs whenever the medication list moves to another record and rebinds everything that
    ''' depends on the current item. Only an unsaved record (mddid 0) may choose a medication from
    ''' the combobox or the list dialog. It passes True to SetMedLock for the name and generic
    ''' boxes, while a saved record passes False and gets the combobox cleared.
    ''' </summary>
    Private Sub TblDauerMedikationenBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblDauerMedikationenBindingSource.PositionChanged
        _Medikament = TblDauerMedikationenBindingSource.Current
        If _Medikament IsNot Nothing Then
            _id = _Medikament.mddid
            cbAuswahlMedikament.Enabled = (_id = 0)
            btnRoteListe.Enabled = (_id = 0)
            If _id = 0 Then
                medikation_settings.SetMedLock(New TextBox() {mddNameTextBox, mddGenericTextBox}, True)
            Else
                ' Arms the combobox handler: the next selection it accepts while enabled clears
                ' this flag, and if that selection is index 0 it is undone and ignored.
                _isNewAdded = True
                ' The combobox was just disabled for a saved record, so this reset lands in the
                ' disabled branch of cbAuswahlMedikament_SelectedIndexChanged and changes no data.
                cbAuswahlMedikament.SelectedIndex = -1
                medikation_settings.SetMedLock(New TextBox() {mddNameTextBox, mddGenericTextBox}, False)
            End If
            _oldUserChangeDate = _Medikament.mdduserChangeDate
            ' Mono: its grid keeps its old row in the new, shorter schedule list and fails; the grid is detached while the list changes.
            dgvZeitDosis.DataSource = Nothing
            ' The schedule source is pointed at the current medication's own dose rows, so edits
            ' in dgvZeitDosis act directly on those entities.
            TblDauerMedikationenZeitplanDosisBindingSource.DataSource = _Medikament.tblDauerMedikationenZeitplanDosis
            dgvZeitDosis.DataSource = TblDauerMedikationenZeitplanDosisBindingSource

            ' Both branches hand the same history collection to the history control and differ in
            ' the label: "Verlauf " plus the name when entries exist, "Verlauf nichts vorhanden: "
            ' plus the name when the list is empty. Only the first branch enables the history
            ' grid.
            If _Medikament.tblDauermedikationVerlauf.Count > 0 Then
                UcDauermedikationVerlauf.dgvVerlauf.Enabled = True
                Dim label As String = "Verlauf " & _Medikament.mddName
                Me.tabVerlaufMedikament.Text = label
                Me.UcDauermedikationVerlauf.LblTitel.Text = label
                Me.UcDauermedikationVerlauf.VerlaufListe = _Medikament.tblDauermedikationVerlauf
            Else
                Dim label As String = "Verlauf nichts vorhanden: " & _Medikament.mddName
                Me.tabVerlaufMedikament.Text = label
                Me.UcDauermedikationVerlauf.LblTitel.Text = label
                Me.UcDauermedikationVerlauf.VerlaufListe = _Medikament.tblDauermedikationVerlauf
            End If
        Else
            ' No current item, for example after the list becomes empty: the id is reset, the form
            ' cleared and only adding stays possible.
            _id = 0
            ClearForm()
            SetButtonState(ButtonState.Locked_NewPossible)
            _oldUserChangeDate = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Only Delete stays enabled while the new record is open. The lookup table is reloaded so the
    ''' combobox offers current entries, and the selection is cleared before Add() runs.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        SetButtonState(ButtonState.NewRecord)
        cbAuswahlMedikament.Enabled = True
        btnRoteListe.Enabled = True
        Me.TblRoteListeLightTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblRoteListeLight)
        Me.cbAuswahlMedikament.SelectedIndex = -1
        Add()
        ' Add new Item
    End Sub
    ''' <summary>
    ''' Deletion depends on the user. A non-doctor cannot delete, but may have the record zeroed,
    ''' with each schedule dose copied to mzdDosisOld before it is set to "0". A doctor must confirm
    ''' twice; then a saved record (mddid above 0) goes to DeleteExisting and an unsaved one to
    ''' DeleteAdded. With no current item nothing happens.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim result As System.Windows.Forms.DialogResult

        If _Medikament IsNot Nothing Then
            If PallicareUser.UserIstArzt = False Then
                If msg(DialogArt.Nachfrage_Ja_Nein, "Tut uns Leid, Sie haben nicht die Berechtigung dieses Medikament zu löschen. pallicare.net kann aber die Dosis auf 0 stellen, damit einem Arzt das Medikament zur Löschung vorgelegt wird. Soll pallicare.net das jetzt für Sie tun?") = MsgBoxResult.Yes Then
                    TblDauerMedikationenBindingSource.Current.mddAnzahlDarreichung = "0"
                    Dim m As tblDauerMedikationenZeitplanDosis
                    For Each m In TblDauerMedikationenZeitplanDosisBindingSource
                        m.mzdDosisOld = m.mzdDosis
                        m.mzdDosis = "0"
                    Next
                End If
            Else
                result = msg(DialogArt.Nachfrage_Ja_Nein, "Bitte beachten Sie, dass Sie auf diese Weise den gesamten Dokumentationsverlauf des Medikaments löschen." & vbNewLine & "Um die Absetzung des Medikaments zu dokumentieren, setzen Sie das Feld """"Abgesetzt am"""" auf das entsprechende Datum.  , " & vbNewLine & "Dann bleibt das Dokument in der Dokumentation erhalten, Sie sehen es dann, wenn Sie  """"abgesetzte"""" klicken,  auf dem Ausdruck für den Patienten erscheint es jedoch nicht. " & vbNewLine & vbNewLine & "Möchten Sie die Komplette Medikation löschen? (Bei """"nein"""" können Sie das Datum noch ändern, bei <ja> wird alles gelöscht. ")
                ' msg's result is compared with DialogResult.Yes here and with MsgBoxResult.Yes
                ' elsewhere; both enums give Yes the value 6, so the checks agree.
                If result = Windows.Forms.DialogResult.Yes Then
                    If msg(DialogArt.Loeschanfrage, "Wirklich alles löschen?") = MsgBoxResult.Yes Then
                        If _Medikament.mddid > 0 Then
                            DeleteExisting()
                            Return
                        Else
                            DeleteAdded()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a state to the two navigator buttons: Locked disables both, Locked_NewPossible allows
    ''' only Add, NewRecord allows only Delete, and Normal or any other value enables both.
    ''' </summary>
    Private Sub SetButtonState(ByVal State As ButtonState)
        Select Case State
            Case ButtonState.Locked
                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
            Case ButtonState.Locked_NewPossible
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = False
            Case ButtonState.NewRecord
                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = True
            Case ButtonState.Normal
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
            Case Else
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Stripes the schedule grid by row parity and flags a mismatch: when columns 1 and 2 of a row
    ''' hold different values, whichever of the two is being painted turns IndianRed. Example: row 3
    ''' is odd, so it starts with the alternating colour, but if its cells read "2 mg" and "1 mg",
    ''' both paint red. Header cells (row -1) keep their default style.
    ''' </summary>
    Private Sub dgvZeitDosis_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvZeitDosis.CellPainting
        If e.RowIndex > -1 Then
            Dim actualbackgroundcolor As Color
            If e.RowIndex Mod 2 = 0 Then
                actualbackgroundcolor = medikation_settings.dgvMedikamentDefaultStyle.BackColor
            Else
                actualbackgroundcolor = medikation_settings.dgvMedikamentAlternatingStyle.BackColor
            End If
            Select Case e.ColumnIndex
                Case 1
                    If e.Value <> dgvZeitDosis.Rows(e.RowIndex).Cells(2).Value Then
                        actualbackgroundcolor = Color.IndianRed
                    End If
                Case 2
                    If e.Value <> dgvZeitDosis.Rows(e.RowIndex).Cells(1).Value Then
                        actualbackgroundcolor = Color.IndianRed
                    End If
                Case Else
            End Select
            ' Only e.CellStyle is changed and e.Handled stays False, so the grid still paints the
            ' cell itself, just with this colour.
            e.CellStyle.BackColor = actualbackgroundcolor
        End If
    End Sub

    ''' <summary>
    ''' An attached DataError handler keeps DataGridView from showing its default error dialog; with
    ''' an empty body, data errors in this grid pass without notice.
    ''' </summary>
    Private Sub dgvZeitDosis_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvZeitDosis.DataError

    End Sub

    ''' <summary>
    ''' Colours the whole medication row each time any of its cells paints. Rows whose bound item
    ''' IsMedikamentDirty reports turn IndianRed in every cell; the others take the striped colour
    ''' by parity. It writes each cell's own Style rather than e.CellStyle, so the colour stays on
    ''' the cells after painting. Rows with no bound item, such as the new-row placeholder, are left
    ''' as they are.
    ''' </summary>
    Private Sub dgvDauerMedikationen_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvDauerMedikationen.CellPainting
        If e.RowIndex > -1 Then
            'Standard Background
            Dim actualbackgroundcolor As Color
            If dgvDauerMedikationen.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then
                If e.RowIndex Mod 2 = 0 Then
                    actualbackgroundcolor = medikation_settings.dgvMedikamentDefaultStyle.BackColor
                Else
                    actualbackgroundcolor = medikation_settings.dgvMedikamentAlternatingStyle.BackColor
                End If
                If IsMedikamentDirty(dgvDauerMedikationen.Rows(e.RowIndex).DataBoundItem) Then
                    For Each c As DataGridViewCell In dgvDauerMedikationen.Rows(e.RowIndex).Cells
                        c.Style.BackColor = Color.IndianRed
                    Next
                Else
                    For Each c As DataGridViewCell In dgvDauerMedikationen.Rows(e.RowIndex).Cells
                        c.Style.BackColor = actualbackgroundcolor
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub dgvDauerMedikationen_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub
    ''' <summary>
    ''' After a yes from the user, copies one dose text into every schedule entry. The text is the
    ''' count and unit, then the trimmed calculated amount in brackets on a second line; the unit
    ''' falls back to "mg" with no current item. Example: count "2", unit "mg", calculated " 10 "
    ''' gives "2 mg", a line break, "(10)".
    ''' </summary>
    Private Sub FillDosis()
        If msg(DialogArt.Nachfrage_Ja_Nein, "Soll die Dosis in alle Einnahmezeiten übertragen werden?") = MsgBoxResult.Yes Then

            Dim dosisText As String
            Dim einheitText As String
            dosisText = ""
            einheitText = "mg"
            If _Medikament IsNot Nothing Then
                einheitText = _Medikament.mddEinheit
            End If

            dosisText = mddBerechneteAnzahTextBox.Text
            dosisText = mddAnzahlDarreichungTextbox.Text & " " & einheitText & vbNewLine & "(" & dosisText.Trim & ")"

            For Each m As tblDauerMedikationenZeitplanDosis In TblDauerMedikationenZeitplanDosisBindingSource
                ' Entries already holding this text are left alone. The previous dose is saved
                ' only when mzdDosisOld already has content, so an entry whose old dose is Nothing
                ' or empty keeps it that way and only its dose changes.
                If m.mzdDosis <> dosisText Then
                    If m.mzdDosisOld IsNot Nothing AndAlso m.mzdDosisOld.Length > 0 Then
                        m.mzdDosisOld = m.mzdDosis
                    End If
                    m.mzdDosis = dosisText
                End If
            Next

        End If
    End Sub
    ''' <summary>
    ''' Shows one medication by its key instead of the patient's list. It keeps the id, creates the
    ''' data context if none exists, and binds the list source, common bindings and schedule source
    ''' to the match before InitControl. Add and Delete are disabled only when a match was found;
    ''' with no match the bindings stay as they were.
    ''' </summary>
    Public Sub SetDauerMedikationsFilter(ByVal mddid As Integer)
        _id = mddid
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        _MedikamentListe = From d In db.tblDauerMedikationen Where d.mddid = _id Select d

        ' Count is used as a Boolean, so any nonzero number of matches counts as found; the query
        ' is executed again for First and for the binding.
        If _MedikamentListe.Count Then
            _Medikament = _MedikamentListe.First
            TblDauerMedikationenBindingSource.DataSource = _MedikamentListe
            SetCommonBindings()
            TblDauerMedikationenZeitplanDosisBindingSource.DataSource = _Medikament.tblDauerMedikationenZeitplanDosis
            InitControl()
            Me.BindingNavigatorAddNewItem.Enabled = False
            Me.BindingNavigatorDeleteItem.Enabled = False
        End If

    End Sub
    Private Sub btnIndikation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndikation.Click
        medikation_settings.ShowIndikationen(TblIndikationenBindingSource)
    End Sub

    Private Sub btnApplikation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplikation.Click
        medikation_settings.ShowApplikationen(TblApplikationenBindingSource)
    End Sub

    Private Sub dgvZeitDosis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvZeitDosis.KeyDown
        MonoBindings.DeleteRows(dgvZeitDosis, e, AddressOf dgvZeitDosis_UserDeletingRow) ' Mono: Delete raises no UserDeletingRow.
    End Sub

    ''' <summary>
    ''' No cancels the removal, and any result other than Yes or No lets the row go without touching
    ''' the database. After Yes, the entry is processed further only when its medication has an
    ''' mdduser value; otherwise the row leaves the grid with no delete queued here.
    ''' </summary>
    Private Sub dgvZeitDosis_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvZeitDosis.UserDeletingRow
        Select Case msg(DialogArt.Loeschanfrage, "")
            Case MsgBoxResult.Yes
                Dim dgvZeitDosisActual As tblDauerMedikationenZeitplanDosis = CType(e.Row.DataBoundItem, tblDauerMedikationenZeitplanDosis)
                'Hole die Zeiten und MDDUser 
                If dgvZeitDosisActual.tblDauerMedikationen.mdduser IsNot Nothing Then
                    If Not PallicareUser.UserIstArzt Then
                        msg(DialogArt.Systeminformation, "Sorry, Sie haben nich die Berechtigung, diese Medikation zu löschen. pallicare setzt für Sie den Wert auf 0, damit ein Arzt die Herausnahme des Medikamentes zu der Uhrzeit bestätigen kann.")
                        ' A non-doctor keeps the row: the deletion is cancelled and column 1 of
                        ' that row is set to "0" instead.
                        e.Cancel = True
                        e.Row.Cells(1).Value = "0"
                        Return
                    End If
                    Try
                        ' Before queueing the delete, stores the entry's schedule time and its
                        ' medication as name with generic in brackets, e.g. "X(Y)", each paired
                        ' with the entry id as text. The queued delete is written by the next
                        ' SubmitChanges on db.
                        _coldmz.Add(dgvZeitDosisActual.tblDauerMedikationenZeitplan.mzpZeit, CStr(dgvZeitDosisActual.mzdid))
                        Dim str As String = dgvZeitDosisActual.tblDauerMedikationen.mddName & "(" & dgvZeitDosisActual.tblDauerMedikationen.mddGeneric & ")"
                        _colmdd.Add(str, CStr(dgvZeitDosisActual.mzdid))
                        db.tblDauerMedikationenZeitplanDosis.DeleteOnSubmit(dgvZeitDosisActual)
                    Catch ex As Exception
                        ' A stored row stays in the grid, as its delete is not queued.
                        If dgvZeitDosisActual.mzdid > 0 Then e.Cancel = True
                        WriteException(ex, "dgvZeitDosis_UserDeletingRowe")
                    End Try
                End If
            Case MsgBoxResult.No
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens the change history for this patient with medClass 1. The title gets "von" and the
    ''' display name only when the medication, its patient and that patient's person record all
    ''' exist. Show is modeless, so setting f to Nothing drops only the local reference while the
    ''' window stays open.
    ''' </summary>
    Private Sub btnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistory.Click
        Dim f As New fMedikamentHistory
        f.patid = _patid
        f.medClass = 1
        f.Text = "Änderungen der Dauermedikation "
        If _Medikament IsNot Nothing Then
            If _Medikament.tblPatienten IsNot Nothing Then
                If _Medikament.tblPatienten.tblpersonen IsNot Nothing Then
                    f.Text &= "von " & GetShowNameByPerson(_Medikament.tblPatienten.tblpersonen)
                End If
            End If
        End If
        f.Show()
        f = Nothing

    End Sub
    ''' <summary>
    ''' Builds the long-term medication report for the current patient and shows it modally; the
    ''' wait cursor covers report setup, and the dialog is disposed once closed.
    ''' </summary>
    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click
        Dim c As New fCrystal
        Me.Cursor = Cursors.WaitCursor
        c.SetReportDauerMedikation(_patid)
        c.ShowDialog()
        c.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub dgvDauerMedikationen_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs)

    End Sub

    Private Sub mddDosisTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mddBerechneteAnzahTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mddBerechneteAnzahTextBox.Validated
        ' Each successful validation of the calculated-amount box offers again to copy the dose
        ' into all schedule entries.
        FillDosis()
    End Sub

    ''' <summary>
    ''' Links the medication to the lookup entry chosen in the combobox and copies its data over. A
    ''' disabled combobox keeps no selection: any index is reset to -1, and that reset raises no
    ''' further change once the index is already -1.
    ''' </summary>
    Private Sub cbAuswahlMedikament_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAuswahlMedikament.SelectedIndexChanged
        Dim abo As Integer
        If cbAuswahlMedikament.Enabled = False Then
            cbAuswahlMedikament.SelectedIndex = -1
        Else
            If cbAuswahlMedikament.SelectedIndex > -1 Then
                If _isNewAdded Then
                    _isNewAdded = False
                    If cbAuswahlMedikament.SelectedIndex = 0 Then
                        cbAuswahlMedikament.SelectedIndex = -1
                        Exit Sub
                    End If
                End If
                Dim row As tblRoteListeLight = New tblRoteListeLight
                ' Chooses the source of the entry. When True, the entry is read through db by the
                ' rllid of the chosen item's row. When False, btnRoteListe_Click has already
                ' linked the entry, so that link is kept and the flag is set back to True for
                ' later selections.
                If _isMedOutOfCombobox Then
                    Dim idx As Integer
                    idx = cbAuswahlMedikament.SelectedIndex
                    ' The item is read late-bound through its row property; if db holds no entry
                    ' with that rllid, FirstOrDefault yields Nothing and the medication loses its
                    ' link.
                    Dim o As Object = cbAuswahlMedikament.Items(idx)
                    abo = o.row.rllid
                    row = (From r In db.tblRoteListeLight Where r.rllid = abo).FirstOrDefault
                    _Medikament.tblRoteListeLight = row
                Else
                    _isMedOutOfCombobox = True
                End If
                ' Fills the medication from the linked entry: group, indication, application, dose
                ' amount, dosage form, active ingredients as generic, and standard name. If no
                ' entry is linked, the first assignment throws and the empty Catch leaves every
                ' field unchanged.
                Try
                    With _Medikament
                        .tblMedikamentengruppe = .tblRoteListeLight.tblMedikamentengruppe
                        .tblIndikationen = .tblRoteListeLight.tblIndikationen
                        .tblApplikationen = .tblRoteListeLight.tblApplikationen
                        .mddDosis = .tblRoteListeLight.rllWirkstoffMenge
                        .mddDarreichungsform = .tblRoteListeLight.rllDarreichungsform
                        .mddGeneric = .tblRoteListeLight.rllWirkstoffe
                        .mddName = .tblRoteListeLight.rllStandardMedikament
                    End With
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick an entry in the fRoteListe dialog and links it to the current medication.
    ''' When the dialog reports changed data, a new data context is created and the lookup table
    ''' refilled with its old rows cleared first. Any exception, for example with no current
    ''' medication or no pick made, is swallowed, and the dialog is still disposed.
    ''' </summary>
    Private Sub btnRoteListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoteListe.Click
        Dim RoteListe As New fRoteListe
        With RoteListe
            .ShowDialog()
        End With

        Try
            If RoteListe.DataChanged Then
                db = New PersonenDataContext
                Me.TblRoteListeLightTableAdapter.ClearBeforeFill = True
                Me.TblRoteListeLightTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblRoteListeLight)
            End If
            ' The medication is linked before the combobox moves, so the selection event raised
            ' below finds this entry already in place.
            _Medikament.tblRoteListeLight = (From r In db.tblRoteListeLight Where r.rllid = RoteListe.RoteListeLight.rllid).FirstOrDefault
            ' Find gives the index of the dialog's current rllid in the local lookup list; setting
            ' Position moves the bound selection there.
            Dim newPosition As Integer = TblRoteListeLightBindingSource.Find("rllid", RoteListe.TblRoteListeLightBindingSource.Current.rllid)
            ' Cleared only when the position changes, so the selection event it raises keeps the
            ' entry attached here.
            If newPosition <> TblRoteListeLightBindingSource.Position Then _isMedOutOfCombobox = False
            TblRoteListeLightBindingSource.Position = newPosition
        Catch ex As Exception
            'no medikament
        End Try
        RoteListe.Dispose()
        RoteListe = Nothing
    End Sub

    Private Sub mddDarreichungsformTextbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mddDarreichungsformTextbox.TextChanged


    End Sub
    Private Sub mddDarreichungsformTextbox_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If _Medikament Is Nothing Then
            lblDarreichungsform.Text = ""
        Else
            ' The label reads "Anzahl " followed by the current dosage form, or stays blank with
            ' no current item.
            lblDarreichungsform.Text = "Anzahl " & _Medikament.mddDarreichungsform
        End If
    End Sub

    ''' <summary>
    ''' Each of the three filter radio buttons only reruns SetBindings.
    ''' </summary>
    Private Sub rbActiveMedicaments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbActiveMedicaments.Click
        SetBindings()
    End Sub

    Private Sub rbInActiveMedicaments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbInActiveMedicaments.Click
        SetBindings()
    End Sub

    Private Sub rbAllMedicaments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAllMedicaments.Click
        SetBindings()
    End Sub

    ''' <summary>
    ''' Approves every medication in the list source and then saves the whole data context. The
    ''' change date follows the stop date: a stop date removed since the last approval stamps now, a
    ''' new or changed one stamps that date, and an unchanged one leaves it alone. Approval date and
    ''' user are then set, and the old stop date is synced so the next run sees no change.
    ''' </summary>
    Private Sub tsbAlleGenehmigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlleGenehmigen.Click
        Dim d As tblDauerMedikationen
        For Each d In TblDauerMedikationenBindingSource
            If d.mddAbgesetztAm Is Nothing Then
                If d.mddAbgesetztAmOld IsNot Nothing Then
                    d.mdduserChangeDate = Now
                End If
            Else
                ' Nullable Equals with the old value: a stop date set where none existed before
                ' also counts as changed. Example: old empty, new date D, so the change date
                ' becomes D.
                If Not d.mddAbgesetztAm.Equals(d.mddAbgesetztAmOld) Then
                    d.mdduserChangeDate = d.mddAbgesetztAm.Value
                End If
            End If
            d.mddTagesDosis = d.mddTagesDosis
            d.mddGenehmigtDatum = Now
            d.mdduserGenehmigt = PallicareUser.UserName

            d.mddAbgesetztAmOld = d.mddAbgesetztAm
            Dim mzd As tblDauerMedikationenZeitplanDosis
            ' Dose texts are brought to the layout FillDosis writes, with a line break between
            ' unit and bracket. "2 mg(10)" and "2 mg (10)" both become "2 mg", a break, "(10)",
            ' and the same holds for IE. Afterwards each entry's old dose equals its dose.
            For Each mzd In d.tblDauerMedikationenZeitplanDosis
                If Not mzd.mzdDosis Is Nothing Then
                    mzd.mzdDosis = mzd.mzdDosis.Replace("mg(", "mg" & vbNewLine & "(")
                    mzd.mzdDosis = mzd.mzdDosis.Replace("mg (", "mg" & vbNewLine & "(")
                    mzd.mzdDosis = mzd.mzdDosis.Replace("IE(", "IE" & vbNewLine & "(")
                    mzd.mzdDosis = mzd.mzdDosis.Replace("IE (", "IE" & vbNewLine & "(")
                End If
                mzd.mzdDosisOld = mzd.mzdDosis
            Next
            d = Nothing
        Next
        ' This one SubmitChanges writes the approvals together with everything else pending on db,
        ' including schedule deletes queued in dgvZeitDosis_UserDeletingRow.
        db.SubmitChanges()

    End Sub

    Private Enum FeldArt
        Milligramm
        Anzahl
    End Enum


End Class
