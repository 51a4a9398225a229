' Event handling for a control that lists a patient's tblVerlauf entries through
' TblVerlaufBindingSource, edits the current one and shows related data on tabs. Moving the
' binding position stores the current entry in the shared _verlauf field and then rebuilds the
' team tab, the service combo and the time total, all of which read that field. The three time
' boxes are checked as numbers on Validating, reformatted on Leave and summed into ZeitGesamt on
' Validated. Deletes and the assistant dialog work on the shared data context db and then rebind.
' The add and TSBBesprechungsAssistent buttons are turned off while an entry is being added and
' turned back on after a delete.
Imports System.Data.Linq
Imports Microsoft.Office.Interop
Imports Binarymission.WinFormControls.TextControls
Imports Binarymission.WinFormControls.ComboBox
Imports System.Data.Linq.SqlClient
Partial Public Class uc_verlauf
    Inherits uc_detail

    ''' <summary>
    ''' Filters the existing _verlaufListe again rather than the full set, so calls stack: filtering
    ''' for employee 5 and then for employee 7 leaves nothing. The list is replaced even when the
    ''' result is empty, but then the bindings and buttons are left as they were. A non-empty result
    ''' is bound and the add, delete and assistant buttons are switched off.
    ''' </summary>
    Public Sub SetMitarbeiterFilter(ByVal mitID As Integer)
        _verlaufListe = (From b In _verlaufListe Where b.vlf_mitid = mitID Order By b.vlfDatumVon Descending Select b).AsQueryable
        If _verlaufListe IsNot Nothing Then
            ' Count runs the query. Only a non-empty result rebinds the grid.
            If _verlaufListe.Count <> 0 Then
                TblVerlaufBindingSource.DataSource = _verlaufListe
                SetCommonBindings()
                SetMitarbeiterLeistungen(False)
                Enable(False)

                BindingNavigatorDeleteItem.Enabled = False
                BindingNavigatorAddNewItem.Enabled = False
                TSBBesprechungsAssistent.Enabled = False
            End If
        End If
    End Sub
    Public Overrides Sub SetToolTipps()
        Dim x As New ToolTip
        x.IsBalloon = True
        x.UseAnimation = True
        x.UseFading = True

        ' The ToolTip built above is attached to no control. The only lasting effect here is
        ' turning the two toolbar buttons back on.
        CheckAddItemTooltip()
    End Sub
    ''' <summary>
    ''' Turns the add and TSBBesprechungsAssistent buttons back on. BindingNavigatorAddNewItem_Click
    ''' turns them off, and a delete or SetToolTipps turns them on again.
    ''' </summary>
    Private Sub CheckAddItemTooltip()
        BindingNavigatorAddNewItem.Enabled = True
        TSBBesprechungsAssistent.Enabled = True
    End Sub
    ''' <summary>
    ''' With no Return statement, the function gives the default Boolean value False.
    ''' </summary>
    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
    End Function
    Public Overrides Sub SetDefaults()

    End Sub
    Public Overrides Sub InitControl()

        ' With no entries nothing is shown. Otherwise ZeitGesamt gets the sum of the three times
        ' through late binding on Current, e.g. 1.5 + 0.25 + 0 shows 1.75.
        If TblVerlaufBindingSource.Count = 0 Then
        Else
            ZeitGesamt.Text = TblVerlaufBindingSource.Current.vlfZeitpatient + TblVerlaufBindingSource.Current.vlfZeitAngehoerige + TblVerlaufBindingSource.Current.vlfZeitSystemisch
        End If

    End Sub
    Private Sub uc_verordnung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the columns set up in the designer appear. None are generated from tblVerlauf's
        ' properties.
        dgvVerlauf.AutoGenerateColumns = False
        TabStripVerlauf.DrawTabPageOnTopOfEachOther = False
        Ucpatientenbetreuung.dgvBetreuungPatient.BackgroundColor = Me.BackColor
        ucAngehoerige.dgvAngehoerige.BackgroundColor = Me.BackColor
        UcMedidata.BackColor = Me.BackColor
        TbaPageVitalDaten.BackColor = Me.BackColor
        UcMedidata.TblVerlaufPatientDataGridView.BackgroundColor = Me.BackColor

        With UcRTFTextBoxBeschreibung
            Dim myFont = New Font(.gbTextBox.Font.FontFamily.Name, 7, FontStyle.Regular, GraphicsUnit.Point)
            .gbTextBox.Font = myFont
            .gbTextBox.ForeColor = Color.White
            .TextBox.BackColor = Color.Cornsilk
            .gbTextBox.Text = "detaillierte Beschreibung"
            .TextBox.ScrollBars = RichTextBoxScrollBars.ForcedVertical
            ' The rich text box's Rtf property is bound to vlfBeschreibung with formatting on, so
            ' it follows the binding source's current entry.
            .DataBindings.Add(MonoBindings.Formatted(New Binding("Rtf", TblVerlaufBindingSource, "vlfBeschreibung", True)))
        End With
    End Sub
    Private Sub dgvVerlauf_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvVerlauf.CellMouseDown
        ' A right-click toggles the row's selection only for entries without vlf_gvlid. This lets
        ' several single entries be collected. The two group menu items are enabled only when such
        ' an entry is clicked.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If e.RowIndex >= 0 Then
                If dgvVerlauf.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then
                    If Not DirectCast(dgvVerlauf.Rows(e.RowIndex).DataBoundItem, tblVerlauf).vlf_gvlid.HasValue Then
                        dgvVerlauf.Rows(e.RowIndex).Selected = Not dgvVerlauf.Rows(e.RowIndex).Selected
                        TSGruppeAdd.Enabled = True
                        TSGruppeAnlegen.Enabled = True
                    Else
                        TSGruppeAdd.Enabled = False
                        TSGruppeAnlegen.Enabled = False
                    End If
                End If


            End If
        End If
    End Sub
    ''' <summary>
    ''' Handling DataError with an empty body stops the grid from showing its default error dialog.
    ''' Bad cell values pass without notice.
    ''' </summary>
    Private Sub dgvVerlauf_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvVerlauf.DataError

    End Sub
    Private Sub dgvTeilnehmer_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTeilnehmer.CellMouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If e.RowIndex >= 0 Then
                If dgvTeilnehmer.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then
                    ' The reverse of dgvVerlauf: here only entries that belong to a group, i.e.
                    ' have vlf_gvlid, can be toggled.
                    If DirectCast(dgvTeilnehmer.Rows(e.RowIndex).DataBoundItem, tblVerlauf).vlf_gvlid.HasValue Then
                        dgvTeilnehmer.Rows(e.RowIndex).Selected = Not dgvTeilnehmer.Rows(e.RowIndex).Selected
                    End If
                End If

            End If
        End If
    End Sub
    Private Sub dgvTeilnehmer_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTeilnehmer.DataError

    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Both buttons stay off until a delete or CheckAddItemTooltip turns them on again. This
        ' prevents a second add from starting.
        Add()
        BindingNavigatorAddNewItem.Enabled = False
        TSBBesprechungsAssistent.Enabled = False
    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        _verlauf = TblVerlaufBindingSource.Current
        If _verlauf IsNot Nothing Then
            Dim msg As String = "Wirklich löschen?"
            ' A group entry gets a stronger prompt, because confirming removes every entry of that
            ' group and not just this row.
            If _verlauf.vlf_gvlid.HasValue Then
                msg = "Sind Sie sicher, dass Sie die kompletten Teamleistungen löschen möchten?"
            End If

            If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, msg) = MsgBoxResult.Yes Then
                If Not _verlauf.vlf_gvlid.HasValue Then
                    db.tblVerlauf.DeleteOnSubmit(TblVerlaufBindingSource.Current)
                Else
                    ' Every entry that shares the group id is queued for deletion, together with
                    ' the matching tblGruppenVerlauf row. A single SubmitChanges then writes all
                    ' of them.
                    Dim liste = (From vl In db.tblVerlauf Where vl.vlf_gvlid = _verlauf.vlf_gvlid).ToList
                    db.tblVerlauf.DeleteAllOnSubmit(liste)
                    db.tblGruppenVerlauf.DeleteOnSubmit((From x In db.tblGruppenVerlauf Where x.gvlid = _verlauf.vlf_gvlid).FirstOrDefault)
                End If
                db.SubmitChanges()


                ' The row is taken out of the binding source only after the database delete
                ' succeeded. Rebinding and CheckTabTeilnehmer then follow the new current entry.
                TblVerlaufBindingSource.RemoveCurrent()
                SetBindings()
                CheckTabTeilnehmer()
                BindingNavigatorAddNewItem.Enabled = True
                CheckAddItemTooltip()
            End If
        End If
    End Sub
    Private Sub TblVerlaufBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblVerlaufBindingSource.PositionChanged
        ' _verlauf must be set first, because CheckTabTeilnehmer, SetMitarbeiterLeistungen(True)
        ' and the later handlers all read it.
        _verlauf = TblVerlaufBindingSource.Current
        SetCommonBindings()
        CheckTabTeilnehmer()
        SetMitarbeiterLeistungen(True)
        MakeSumme()
    End Sub
    Private Sub CheckTabTeilnehmer()
        ' With no current entry the tab strip is left as it is. A single entry hides the
        ' participants tab and a group entry shows it.
        If _verlauf IsNot Nothing Then
            Dim tb As TabPage = TabPageTeilnehmer
            If Not _verlauf.vlf_gvlid.HasValue Then
                TCLeistungen.TabPages.Remove(TabPageTeilnehmer)
            Else
                ' The Contains check stops the page from being added a second time when you move
                ' between two group entries.
                If Not TCLeistungen.Contains(TabPageTeilnehmer) Then
                    TCLeistungen.TabPages.Add(TabPageTeilnehmer)
                End If
            End If
        End If


    End Sub
    Private Sub cbMitarbeiter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMitarbeiter.SelectedIndexChanged
        ' Rebuilds the service list for the employee now chosen in the combo, not the one stored
        ' on the entry.
        SetMitarbeiterLeistungen(False)
    End Sub
    Private Sub vlfZeitAngehoerigeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfZeitAngehoerigeTextBox.Leave

        ' ZahlenFehler takes its argument ByRef, so an empty box is written back as "0" before it
        ' is formatted. Leave runs before Validating, so the text is already normalized when it is
        ' validated.
        Dim c = ZahlenFehler(vlfZeitAngehoerigeTextBox.Text)
        If Not CBool(c) Then
            Try
                Dim f As Decimal = vlfZeitAngehoerigeTextBox.Text
                ' For example, 1.5 becomes "1.50", using the current culture's decimal separator.
                ' Parse failures are ignored and the text is kept.
                vlfZeitAngehoerigeTextBox.Text = f.ToString("F2")
            Catch ex As Exception

            End Try

        End If

    End Sub
    Private Sub vlfZeitAngehoerigeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfZeitAngehoerigeTextBox.Validated
        ' Runs only after Validating did not cancel, so the total is rebuilt from text that passed
        ' the number check.
        MakeSumme()
    End Sub
    Private Sub vlfZeitAngehoerigeTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfZeitAngehoerigeTextBox.Validating
        ' Cancelling keeps the focus in the box until it holds a number or is empty.
        e.Cancel = ZahlenFehler(vlfZeitAngehoerigeTextBox.Text)
    End Sub
    Private Sub vlfZeitPatientTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfZeitPatientTextBox.Leave
        Dim c = ZahlenFehler(vlfZeitPatientTextBox.Text)
        If Not CBool(c) Then
            Try
                Dim f As Decimal = vlfZeitPatientTextBox.Text
                vlfZeitPatientTextBox.Text = f.ToString("F2")
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub vlfZeitPatientTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfZeitPatientTextBox.Validated
        MakeSumme()
    End Sub
    Private Sub vlfZeitPatientTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfZeitPatientTextBox.Validating
        e.Cancel = ZahlenFehler(vlfZeitPatientTextBox.Text)
    End Sub
    Private Sub vlfZeitSystemischTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfZeitSystemischTextBox.Leave
        Dim c = ZahlenFehler(vlfZeitSystemischTextBox.Text)
        If Not CBool(c) Then
            Try
                Dim f As Decimal = vlfZeitSystemischTextBox.Text
                vlfZeitSystemischTextBox.Text = f.ToString("F2")
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub vlfZeitSystemischTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfZeitSystemischTextBox.Validated
        MakeSumme()
    End Sub
    Private Sub vlfZeitSystemischTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfZeitSystemischTextBox.Validating
        e.Cancel = ZahlenFehler(vlfZeitSystemischTextBox.Text)
    End Sub
    ''' <summary>
    ''' Returns True only for text that is not empty and not numeric, and it shows a message in that
    ''' case. Nothing counts as valid, and empty text is replaced with "0" through ByRef. The return
    ''' type is Object, which is why callers wrap the result in CBool.
    ''' </summary>
    Private Function ZahlenFehler(ByRef value As String)
        Dim fehler As Boolean = False
        If value Is Nothing Then
            Return fehler
        ElseIf value.Length = 0 Then
            value = "0"
            Return fehler
        ElseIf Not IsNumeric(value) Then
            ' The wording of the message depends only on whether Defaults.KommentarUpps is
            ' non-empty.
            If Defaults.KommentarUpps.Length > 0 Then
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, " upps...wie soll ich denn damit rechnen? Bitte nur Zahlen eingeben!")
            Else
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Bitte nur Zahlen eingeben!")
            End If
            fehler = True
            Return fehler
        Else
            Return fehler
        End If
    End Function
    Private Sub MakeSumme()
        ' Each part is converted on its own, so a box that cannot be read adds nothing and keeps
        ' the sum so far. For example, "1.50", "" and "0.25" give 1.75.
        Try
            Summe = vlfZeitPatientTextBox.Text
        Catch ex As Exception
            Summe = 0
        End Try

        Dim n As Decimal = Summe
        Try
            Summe += CDec(vlfZeitAngehoerigeTextBox.Text)
        Catch ex As Exception
            Summe = n
        End Try
        n = Summe
        Try
            Summe += CDec(vlfZeitSystemischTextBox.Text)
        Catch ex As Exception
            Summe = n
        End Try


        ' The travel time box is not part of this total.
        ZeitGesamt.Text = Summe
    End Sub
    Private Sub vlfFahrtZeitextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlfFahrtZeitextBox.Leave
        Dim c = ZahlenFehler(vlfFahrtZeitextBox.Text)
        If Not CBool(c) Then
            Try
                ' The same normalization as the three time boxes, but without a Validated handler,
                ' so the total is not changed.
                Dim f As Decimal = vlfFahrtZeitextBox.Text
                vlfFahrtZeitextBox.Text = f.ToString("F2")
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub vlfFahrtZeitextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfFahrtZeitextBox.Validating
        e.Cancel = ZahlenFehler(vlfFahrtZeitextBox.Text)
    End Sub
    ''' <summary>
    ''' Fills colMitarbLeistungen (addressed from 1) and cbLeistung, in the same order, with the
    ''' active services of the employee's work areas and of no work area, and selects the current
    ''' entry's service when it is among them. The employee is the current entry's when AusVerlauf
    ''' is set, otherwise the one chosen in cbMitarbeiter. cbLeistung's handler is off meanwhile, so
    ''' filling writes nothing to the entry.
    ''' </summary>
    Private Sub SetMitarbeiterLeistungen(ByVal AusVerlauf As Boolean)
        ' With no entry or no employee chosen, the ID stays 0. The filter below then keeps only
        ' services without a work area, unless work areas exist for ID 0.
        Dim mitid As Integer = 0
        If AusVerlauf Then
            If _verlauf IsNot Nothing Then mitid = _verlauf.vlf_mitid
        ElseIf cbMitarbeiter.SelectedValue IsNot Nothing Then
            mitid = CInt(cbMitarbeiter.SelectedValue)
        End If
        Dim bereiche = (From mab In db.tblMitarbeiterArbeitsbereiche Where mab.mtt_mitID = mitid Select mab.mtt_berid).ToList
        Dim liste = (From lst In db.tblleistungen Where lst.lstActive = True Order By lst.lsttext).ToList

        RemoveHandler cbLeistung.SelectedValueChanged, AddressOf cbLeistung_SelectedValueChanged
        colMitarbLeistungen = New Collection
        cbLeistung.Items.Clear()
        For Each lst In liste.Where(Function(x) x.lst_berID Is Nothing OrElse bereiche.Contains(x.lst_berID))
            colMitarbLeistungen.Add(New Leistung With {.ID = lst.lstid, .lName = lst.lsttext})
            cbLeistung.Items.Add(lst.lsttext)
            If _verlauf IsNot Nothing AndAlso _verlauf.vlf_lstID = lst.lstid Then cbLeistung.SelectedIndex = cbLeistung.Items.Count - 1
        Next
        AddHandler cbLeistung.SelectedValueChanged, AddressOf cbLeistung_SelectedValueChanged
    End Sub
    Private Sub cbLeistung_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLeistung.SelectedValueChanged
        ' colMitarbLeistungen is a VB Collection addressed from 1, while SelectedIndex starts at
        ' 0. So combo row 0 maps to item 1, which was filled in the same order.
        Dim lstid As Integer = colMitarbLeistungen(cbLeistung.SelectedIndex + 1).ID
        Dim leistung As tblleistungen = (From lst In db.tblleistungen Where lst.lstid = lstid).FirstOrDefault
        ' Setting the association changes the service of the current entry. The grids are
        ' refreshed so the new service name shows at once.
        TblVerlaufBindingSource.Current.tblleistungen = leistung
        dgvVerlauf.Refresh()
        dgvTeilnehmer.Refresh()
    End Sub
    Private Sub cbLeistung_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbLeistung.Validating
    End Sub
    Private Sub uc_verlauf_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            If TabStripVerlauf.SelectedTabPage Is Nothing Then TabStripVerlauf.SelectedTabPage = TabPageVerlaufIntern
            ' The tab control fills the height below its top with a 40-pixel margin, and the grids
            ' are 30 pixels shorter. For example, a height of 600 and a top of 100 give 460 and
            ' 430. Exceptions are ignored.
            TCLeistungen.Height = Me.Height - TCLeistungen.Top - 40
            dgvVerlauf.Height = TCLeistungen.Height - 30
            dgvTeilnehmer.Height = TCLeistungen.Height - 30
        Catch ex As Exception

        End Try

    End Sub
    Private Sub TabStripVerlauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabStripVerlauf.Click
        Try
            ' Hands the patient id to the control on the chosen tab. The external services tab
            ' gets it only while its patID is still 0. Any error is shown as a critical message.
            Select Case TabStripVerlauf.SelectedTabPage.Name
                Case "TabPageBetreuungsnetz"
                    Ucpatientenbetreuung.patID = _patid
                Case "TabPageAngeoerige"
                    ucAngehoerige.patID = _patid
                Case "TabPageExterneLeistungen"
                    If UcExterneLeistungen.patID = 0 Then UcExterneLeistungen.patID = _patid
            End Select
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, ex.Message)
        End Try

    End Sub
    Private Sub PrintLeistungen(ByVal NurRufbereitschaft As Boolean)
        ' With no entries no report is built. Otherwise the report starts at the earliest
        ' vlfDatumVon in the list.
        If _verlaufListe.Count = 0 Then Exit Sub
        Dim rpt As New fCrystal
        Dim datest As Date = _verlaufListe.AsQueryable.Min(Function(x) x.vlfDatumVon)
        With rpt
            .SetDate = True
            .DateStart = datest
            If NurRufbereitschaft Then
                .SetReportVerlaufRufbereitschaft(_patid)
            Else
                .SetReportVerlauf(_patid)

            End If
            ' The dialog opens only if setting up the report did not set Cancel. The form is
            ' disposed in both cases.
            If Not .Cancel Then .ShowDialog()
        End With
        rpt.Dispose()
    End Sub
    Private Sub cbHausbesuch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHausbesuch.Click
        ' Checking delegates to SetKilometers. Unchecking clears the kilometres and the flag on
        ' both _verlauf and Current, which are normally the same entry.
        If cbHausbesuch.Checked Then
            SetKilometers()
        Else
            If _verlauf IsNot Nothing Then
                _verlauf.vlfKilometer = 0
                _verlauf.vlfHausbesuch = False
            End If
            If TblVerlaufBindingSource.Current IsNot Nothing Then
                TblVerlaufBindingSource.Current.vlfKilometer = 0
                TblVerlaufBindingSource.Current.vlfHausbesuch = False
            End If
        End If
    End Sub
    Private Sub vlfDatumBisDateTimePicker_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlfDatumBisDateTimePicker.Validated
        ' Patient time is the span from VlfDatumVon to VlfDatumBis in hours. The floor of 36
        ' seconds makes the smallest value 0.01, so a zero or negative span still shows "0.01".
        ' For example, 08:00 to 09:30 is 5400 s, which gives "1.50".
        Dim difsec As Long = DateDiff(DateInterval.Second, TblVerlaufBindingSource.Current.VlfDatumVon, TblVerlaufBindingSource.Current.VlfDatumBis)
        If difsec < 36 Then difsec = 36
        Dim difhour As Double = difsec / 3600
        TblVerlaufBindingSource.Current.VlfZeitPatient()
        vlfZeitPatientTextBox.Text = difhour.ToString("##0.00")
        ' The total here is recomputed from patient, relatives and system times.
        MakeSumme()
    End Sub
    Private Sub LeistungsberichtToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeistungsberichtToolStripMenuItem.Click
        PrintLeistungen(False)
    End Sub
    Private Sub LeistungenInRufbereitschaftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeistungenInRufbereitschaftToolStripMenuItem.Click
        PrintLeistungen(True)
    End Sub
    Private Sub cbMitarbeiter_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMitarbeiter.Validated
        ' Redraws the grid so the employee change shows in its rows.
        dgvVerlauf.Refresh()

    End Sub
    Private Sub TSBBesprechungsAssistent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBBesprechungsAssistent.Click
        Dim f As New fTeamAssistent1
        ' The dialog shares this control's data context, so its changes are seen after rebinding.
        ' The patient comes from the current entry or, failing that, is looked up by patid.
        f.db = db
        If _verlauf Is Nothing OrElse _verlauf.tblPatienten Is Nothing Then
            f.Patient = (From x In db.tblPatienten Where x.patid = Me.patid).FirstOrDefault
        Else
            f.Patient = _verlauf.tblPatienten
        End If

        f.PatientName = ahoTools.GetShowNameByPerson(f.Patient.tblpersonen)
        f.ShowDialog()
        ' Only a confirmed dialog rebinds. Editing is turned back on when the list then has
        ' entries.
        If Not f.Cancel Then
            SetBindings()
            CheckTabTeilnehmer()
            If _verlaufListe.Count > 0 Then
                Enable(True)
            End If
        End If
        f.Dispose()
        f = Nothing
    End Sub
End Class
