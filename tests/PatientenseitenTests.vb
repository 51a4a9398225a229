' The pages of a patient's record sheet (fPatientenstammblatt): each is opened by its button,
' filled and saved with the sheet's save button, as a user does.
<Collection("Datenbank")>
Public Class PatientenseitenTests
    ''' <summary>
    ''' Database fixture shared by the "Datenbank" collection, given to each test by xUnit.
    ''' </summary>
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    ''' <summary>Opens the record sheet of a new patient as fmain does on a double click.</summary>
    Private Shared Function Stammblatt(ByVal nummer As String) As fPatientenstammblatt
        ' Patienten.Anlegen creates a patient with surname "Seite" and the number as first name.
        ' id_filter makes the sheet open that patient.
        Dim f As New fPatientenstammblatt With {.id_filter = Patienten.Anlegen(nummer, "Seite", nummer)}
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Returns the one page of type T in bInfoPanel. Single fails if that page's button was not
    ''' clicked first, or if two such pages are there.
    ''' </summary>
    Private Shared Function Seite(Of T As Windows.Forms.Control)(ByVal f As fPatientenstammblatt) As T
        Return f.bInfoPanel.Controls.OfType(Of T).Single
    End Function

    <Fact>
    Public Sub Stammdaten_werden_geaendert_und_gespeichert()
        Dim f = Stammblatt("P-3001")
        Dim uc = Seite(Of uc_Patient)(f)
        uc.bTabPatient.SelectedTab = uc.tabPatient ' the sheet opens on another page
        ' The patient's address is exchanged for another from the address book.
        Dim dc As New PersonenDataContext
        Dim neu As New tblpersonen With {.perName1 = "Seite", .perName2 = "Neu", .per_lndid = 1, .per_adaid = 1, .per_anrid = 2, .perort = "Musterstadt"}
        dc.tblpersonen.InsertOnSubmit(neu)
        dc.SubmitChanges()
        ' The address book opens from btnAdresse while that click is still running, so a timer
        ' checks every 100 ms for a visible fadressverwaltung. It stops itself before acting, so
        ' it selects the new person and takes it only once.
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim buch = Windows.Forms.Application.OpenForms.OfType(Of fadressverwaltung).FirstOrDefault
                               If buch Is Nothing OrElse Not buch.Visible Then Return
                               t.Stop()
                               buch.ChangeNode(New Windows.Forms.TreeNode With {.Tag = neu.perid})
                               buch.ToolStripButton_TakeIt.PerformClick()
                           End Sub
        t.Start()
        ' This list of returned texts is started here and extended by the save, so one
        ' Assert.Empty covers both steps.
        Dim meldungen = Dialoge.Beantworte(Sub() uc.UcPersonSmall.btnAdresse.PerformClick())
        Ausfuellen(uc.VersichertenNummerTextBox, "A123456789")
        meldungen.AddRange(Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick()))
        ' The form is disposed before the assertions, so a failing one does not leave it open;
        ' id_filter can still be read afterwards.
        f.Dispose()
        Assert.Empty(meldungen)
        Dim gespeichert = (New PersonenDataContext).tblPatienten.Single(Function(p) p.patid = f.id_filter)
        Assert.Equal("A123456789", gespeichert.patVersichertennummer)
        Assert.Equal(neu.perid, gespeichert.pat_perid)
    End Sub

    <Fact>
    Public Sub Fall_mit_Mitarbeiter_wird_angelegt_gespeichert_und_geloescht()
        Dim f = Stammblatt("P-3002")
        f.cmdButtonAufnahme.PerformClick()
        Dim uc = Seite(Of uc_aufnahmen)(f)
        uc.BindingNavigatorAddNewItem.PerformClick()
        uc.voz_agsid.SelectedIndex = 0
        uc.voz_dgaid.SelectedIndex = 0
        uc.btnFallMitarbeiterNeu.PerformClick()
        ' Employee id 1 is written into the fmi_mitID cell of the new row 0.
        uc.dgvFallMitarbeiter(uc.dgv_fmi_mitID.Index, 0).Value = 1
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        ' After the save, uc.id holds the new case's vozID, which the checks below look up.
        Dim vozid As Integer = uc.id
        Assert.Empty(meldungen)
        Assert.Equal(1, (New PersonenDataContext).tblVerordnungsZyklen.Single(Function(v) v.vozID = vozid).tblFallMitarbeiter.Single.fmi_mitID)

        ' Yes confirms the delete. The case row must then be gone from the database.
        Dialoge.Beantworte(Sub() uc.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        f.Dispose()
        Assert.False((New PersonenDataContext).tblVerordnungsZyklen.Any(Function(v) v.vozID = vozid))
    End Sub

    <Fact>
    Public Sub Verordnung_wird_fuer_den_Fall_gespeichert()
        Dim f = Stammblatt("P-3003")
        f.cmdButtonAufnahme.PerformClick()
        ' Aufnahme is clicked before Verordnung, as a user does. The saved prescription's
        ' voi_vozid must equal the page's vozid.
        f.cmdButtonVerordnung.PerformClick()
        Dim uc = Seite(Of uc_verordnung)(f)
        uc.BindingNavigatorAddNewItem.PerformClick()
        ' The case's first prescription starts with full care and the default status.
        Dim neu As tblVerordnungen = uc.tblverordnungenBindingSource.Current
        ' GetValueOrDefault turns a missing id into 0, so an unset value fails as 0 rather than as
        ' Nothing.
        Assert.Equal(4, neu.voi_masid.GetValueOrDefault)
        Assert.Equal(Defaults.stvid, neu.voi_stvid.GetValueOrDefault)
        uc.TabStripVerordnungen.SelectedTabPage = uc.TabPageMassnahme
        uc.cbMassnahmen.SelectedIndex = 0
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim gespeichert = (New PersonenDataContext).tblVerordnungen.Single(Function(v) v.voiid = uc.id)
        Assert.True(gespeichert.voi_vozid = uc.vozid)
        Assert.Equal(Defaults.stvid, gespeichert.voi_stvid.GetValueOrDefault)
    End Sub

    <Fact>
    Public Sub Assessment_wird_gespeichert()
        ' The page opens without assessments; saving it so changes nothing, then a new one is stored.
        Dim f = Stammblatt("P-3009")
        f.cmdButtonAssessment.PerformClick()
        Dim uc = Seite(Of uc_assessments)(f)
        ' The first save runs while the page has no assessment. Its texts start the list, so a
        ' message there also fails the test.
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        uc.BindingNavigatorAddNewItem.PerformClick()
        meldungen.AddRange(Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick()))
        f.Dispose()
        Assert.Empty(meldungen)
        ' Exactly 1: the save without assessments stored nothing.
        Assert.Equal(1, (New PersonenDataContext).tblSymptomeEvaluation.Count(Function(a) a.ksg_patid = f.id_filter))
    End Sub

    <Fact>
    Public Sub Verlaufseintrag_wird_gespeichert()
        Dim f = Stammblatt("P-3004")
        f.cmdVerlauf.PerformClick()
        Dim uc = Seite(Of uc_verlauf)(f)
        ' The second entry's description is typed into a box that must start empty, not with the first one's.
        For Each eingabe In {"Hausbesuch, Schmerzen besser", "Telefonat"}
            ' Each pass adds a record and fills it; the second pass types into the description box
            ' that Neu must have emptied.
            uc.BindingNavigatorAddNewItem.PerformClick()
            uc.cbMitarbeiter.SelectedIndex = 0
            Verlassen(uc.cbMitarbeiter)
            uc.cbLeistung.SelectedIndex = 0
            Ausfuellen(uc.vlfKommentarTextBox, eingabe)
            uc.UcRTFTextBoxBeschreibung.TextBox.AppendText(eingabe)
            ' A Return typed into the box writes it (Mono's EndEditFilter); the box keeps its text and caret.
            With uc.UcRTFTextBoxBeschreibung.TextBox
                .Focus()
                .SelectionStart = 2
                ' &H100 is the Win32 WM_KEYDOWN message and its wParam is the Return key.
                ' FilterMessage passes it through the application's message filters, as a typed
                ' key would go.
                Windows.Forms.Application.FilterMessage(Windows.Forms.Message.Create(.Handle, &H100, New IntPtr(Windows.Forms.Keys.Return), IntPtr.Zero))
                ' Text and caret are compared in one Tuple, so a failure shows both values.
                Assert.Equal(Tuple.Create(eingabe, 2), Tuple.Create(.Text, .SelectionStart))
            End With
            Verlassen(uc.UcRTFTextBoxBeschreibung)
            ' Outside the core working hours the save asks whether the entry is on call.
            Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick(), Windows.Forms.DialogResult.No)
        Next
        ' The page turned to a patient without entries, as fmain's tree does, saves none of these entries for that patient.
        uc.patid = Patienten.Anlegen("P-3014", "Seite", "P-3014")
        Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick(), Windows.Forms.DialogResult.No)
        f.Dispose()
        ' Ordered by vlfid, the entries come out in save order. Only the sheet's own patient is
        ' queried, so 2 rows means the save after the switch added none for this patient.
        Dim eintraege = (New PersonenDataContext).tblVerlauf.Where(Function(v) v.vlf_patid = f.id_filter).OrderBy(Function(v) v.vlfid).ToList
        Assert.Equal(2, eintraege.Count)
        Assert.Equal("Hausbesuch, Schmerzen besser", eintraege(0).vlfKommentar)
        Assert.NotNull(eintraege(0).vlf_lstID)
        Assert.Contains("Telefonat", eintraege(1).vlfBeschreibung)
        ' The second description must not contain the first entry's text, which shows that Neu
        ' emptied the box.
        Assert.DoesNotContain("Schmerzen", eintraege(1).vlfBeschreibung)
    End Sub

    <Fact>
    Public Sub Krisenplan_wird_gespeichert()
        Dim dc As New PersonenDataContext
        ' A crisis named "Atemnot". The test selects index 0 of the crisis box and expects this
        ' name on the saved plan.
        dc.tblKrisen.InsertOnSubmit(New tblKrisen With {.kriName = "Atemnot"})
        dc.SubmitChanges()
        Dim f = Stammblatt("P-3005")
        f.cmdMedikation.PerformClick()
        Dim medikation = Seite(Of uc_medikation)(f)
        medikation.bTabPatient.SelectedTabPage = medikation.tabKrisenplan
        Dim uc = medikation.UcKrisenplan
        uc.BindingNavigatorAddNewItem.PerformClick()
        uc.krp_kriidComboBox.SelectedIndex = 0
        Verlassen(uc.krp_kriidComboBox)
        Ausfuellen(uc.krpBemerkungTextBox, "Bei Atemnot Morphin s.c.")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim plan = (New PersonenDataContext).tblKrisenplan.Single(Function(k) k.krp_patid = f.id_filter)
        Assert.Equal("Bei Atemnot Morphin s.c.", plan.krpBemerkung)
        Assert.Equal("Atemnot", plan.tblKrisen.kriName)
    End Sub

    <Fact>
    Public Sub Bedarfsmedikation_wird_gespeichert()
        Dim f = Stammblatt("P-3006")
        f.cmdMedikation.PerformClick()
        Dim medikation = Seite(Of uc_medikation)(f)
        medikation.bTabPatient.SelectedTabPage = medikation.tabBedarfsMedikation
        Dim uc = medikation.ucBedarfsmedikation
        uc.BindingNavigatorAddNewItem.PerformClick()
        For Each liste In {uc.mdb_appidComboBox, uc.mdb_indidComboBox, uc.mdb_mgridComboBox}
            liste.SelectedIndex = 0
            Verlassen(liste)
        Next
        ' Ausfuellen takes box and text pairs: three boxes are filled in one call.
        Ausfuellen(uc.mdbNameTextBox, "Morphin", uc.mdbDosisTextBox, "5", uc.mdbIntervallTextBox, "4")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim med = (New PersonenDataContext).tblBedarfsMedikationen.Single(Function(m) m.mdb_patid = f.id_filter)
        Assert.Equal("Morphin", med.mdbName)
        Assert.Equal("5", med.mdbDosis)
        ' A non-zero mdb_indid shows that the indication chosen by index 0 reached the stored row.
        Assert.NotEqual(0, med.mdb_indid)
    End Sub

    <Fact>
    Public Sub Blatt_schliesst_nach_der_Medikationsseite_ohne_weitere_Frage()
        ' Without Bedarfsmedikation: closing validates only the control being edited, as on .NET.
        Dim f = Stammblatt("P-3008")
        f.cmdMedikation.PerformClick()
        Dim meldungen = Dialoge.Beantworte(Sub() f.Close(), Windows.Forms.DialogResult.Yes)
        ' Only the close confirmation is asked, with no message from the Medikation page.
        Assert.Equal({"Patientenstammblatt schließen?"}, meldungen)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Groesse_und_Gewicht_werden_mit_den_Stammdaten_gespeichert()
        Dim f = Stammblatt("P-3007")
        Dim uc = Seite(Of uc_Patient)(f)
        uc.bTabPatient.SelectedTab = uc.tabMediData
        Dim medidata = uc.UcMedidata
        medidata.BindingNavigatorAddNewItem.PerformClick()
        ' Weight and height go into the new MediData record. The main save must store it as
        ' tblVerlaufPatient without the page saving it separately.
        Ausfuellen(medidata.VpaGewichtTextBox, "70", medidata.VpaGroesseTextBox, "170")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim werte = (New PersonenDataContext).tblVerlaufPatient.Single(Function(v) v.vpa_patid = f.id_filter)
        Assert.Equal(70.0, werte.vpaGewicht)
        Assert.Equal(170.0, werte.vpaGroesse)
    End Sub

    <Fact>
    Public Sub Verordnungsstatus_zeigt_auch_im_wieder_geoeffneten_Blatt_den_Namen()
        ' The sheet fills the prescriptions' grid before it shows the page; the Status column shows the name, not the id.
        Dim patid As Integer = Patienten.Anlegen("P-3020", "Seite", "P-3020")
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid)
        ' The first prescription runs from the case's start to 5 days ago and the second from 4
        ' days ago to today, with status ids 2 and 3. The grid lists them in that order.
        fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = fall.vozDatumBeginn, .voiDatumEnde = Now.Date.AddDays(-5), .voi_masid = 4, .voi_stvid = 2})
        fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = Now.Date.AddDays(-4), .voiDatumEnde = Now.Date, .voi_masid = 4, .voi_stvid = 3})
        dc.SubmitChanges()
        For Each geoeffnet In {1, 2}
            Dim f = Stammblatt("P-3020")
            f.cmdButtonAufnahme.PerformClick()
            f.cmdButtonVerordnung.PerformClick()
            Dim uc = Seite(Of uc_verordnung)(f)
            ' FormattedValue is what the cell displays, so the assertion sees the status names and
            ' not the ids 2 and 3.
            Assert.Equal({"in Prüfung", "genehmigt"}, uc.dgvVerordnungen.Rows.Cast(Of Windows.Forms.DataGridViewRow).Select(Function(r) CStr(r.Cells(uc.voistvid.Index).FormattedValue)))
            ' Yes answers the close question, so the sheet closes before the next pass opens a new
            ' one.
            Dialoge.Beantworte(Sub() f.Close(), Windows.Forms.DialogResult.Yes)
        Next
    End Sub
End Class
