Imports CrystalDecisions.CrystalReports.Engine

' The prints that fmain, the patient sheet and the case page offer.
<Collection("Datenbank")>
Public Class DruckTests
    ''' <summary>
    ''' The shared database outlives every test in the collection, so the patients and cases written
    ''' here can already be there from an earlier test; each helper below looks first and only adds
    ''' what is missing.
    ''' </summary>
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
        ' The test class is built anew for each test, so this runs before every test; Anlegen
        ' finds P-1001 by its number after the first time and returns that patient's id without
        ' writing again.
        Patienten.Anlegen("P-1001", "Muster", "Erika")
    End Sub

    ''' <summary>
    ''' Reads the text of the report the viewer was given; a report source that is not a
    ''' ReportDocument makes the cast throw, so a form that set no report fails here and not at the
    ''' assertion.
    ''' </summary>
    Private Shared Function Inhalt(ByVal f As fCrystal) As String
        Return CType(f.CrystalReportViewer.ReportSource, ReportDocument).ToText()
    End Function

    <Fact>
    Public Sub Liste_aktiver_Patienten_zeigt_den_Patienten_mit_Fall()
        Dim f As New fCrystal
        f.SetReportAktivePatienten()
        Assert.Contains("Muster", Inhalt(f))
    End Sub

    <Fact>
    Public Sub Rufbereitschaftsliste_zeigt_Patienten_und_Titel()
        ' The complete case is P-1006 Komplett; only its prescription dates matter here, as the
        ' expected title text is built from its start.
        Dim fall = VollstaendigerFall()
        Dim f As New fCrystal
        f.SetReportRufbereitschaft()
        Dim text As String = Inhalt(f)
        Assert.Contains("Muster", text)
        ' Today's date is expected somewhere in the list, so this assertion only holds on the day
        ' the report is built.
        Assert.Contains(Now.ToShortDateString, text)
        ' The case begins ten days before today (as Anlegen creates it), so the expected title is
        ' EVO ab followed by that date in short form.
        Assert.Contains("EVO ab " & fall.vozDatumBeginn.ToShortDateString, text)
    End Sub

    <Fact>
    Public Sub Einzelfallevaluation_ohne_Verordnung_meldet_dass_keine_moeglich_ist()
        Dim dc As New PersonenDataContext
        ' P-1001 comes from the constructor and has one case but no prescription, which is the
        ' situation the message must report.
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.tblPatienten.patNummer = "P-1001")
        ' Call is needed because the statement starts with a parenthesised New expression; the
        ' report is built inside Beantworte so that the message box is closed and its text
        ' collected.
        Dim meldungen = Dialoge.Beantworte(Sub() Call (New fCrystal).SetReportEinzelfallEvaluaion(fall.vozID))
        Assert.Contains(meldungen, Function(m) m.Contains("keine Verordnungen"))
    End Sub

    <Fact>
    Public Sub Evaluationen_ohne_Wohnsituation_und_Verlauf_zeigen_keine_Zeitanteile()
        Dim patid As Integer = Patienten.Anlegen("P-1002", "Beispiel", "Otto")
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid)
        ' Without this guard a second run against the same database would add a second
        ' prescription to the same case.
        If Not fall.tblVerordnungen.Any Then
            ' The prescription carries no living situation and the case has no Verlauf entry,
            ' which is what the test name asks for.
            fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = Now.Date, .voiDatumEnde = Now.Date, .voi_masid = 1, .voi_stvid = 1})
            dc.SubmitChanges()
        End If
        Dim evaluation As New fCrystal
        Dialoge.Beantworte(Sub() evaluation.SetReportEinzelfallEvaluaion(fall.vozID))
        ' Both report versions must show the share of patient time as NaN % when there is no time
        ' to share out.
        Assert.Contains("ampatient: NaN %", Inhalt(evaluation))
        Dim evaluation2012 As New fCrystal
        Dialoge.Beantworte(Sub() evaluation2012.SetReportEinzelfallEvaluaion2012(fall.vozID))
        Assert.Contains("ampatient: NaN %", Inhalt(evaluation2012))
    End Sub

    ''' <summary>
    ''' A case documented for the evaluations, still open (no wish answered): a first prescription,
    ''' the living situation, a care note, a nurse in the team, and through the Diagnosen page C25
    ''' (the main diagnosis) and I50.
    ''' </summary>
    Private Shared Function DokumentierterFall() As Integer
        ' The working areas as InitDefaults reads them (SYSTEM/ARZT_PFLEGEID): 1 Arzt, 2 Pflege.
        SystemIDs.ArztKennung = 1
        SystemIDs.PflegeKennung = 2
        ' P-1005 is used only by this helper, so finding diagnoses on its case means an earlier
        ' test already documented it.
        Dim patid As Integer = Patienten.Anlegen("P-1005", "Krause", "Hans")
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid)
        ' Returns before anything is added, so the tests that call this helper twice in one run
        ' neither duplicate the diagnoses nor add a second nurse.
        If fall.tblDiagnosenInVerordnungen.Any Then Return fall.vozID
        fall.tblWohnsituationen = New tblWohnsituationen With {.wosBezeichnung = "allein"}
        ' The patient's pat_vinid is set to 1 here as well, as VollstaendigerFall's callers do for
        ' the statistics.
        fall.tblPatienten.pat_vinid = 1
        fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = Now.Date, .voiDatumEnde = Now.Date, .voi_masid = 1, .voi_stvid = 3, .voiIstErstverordnung = True})
        ' One Verlauf entry of 30 for the patient and none for relatives or the system; it is
        ' queued on the same context and written by the SubmitChanges below.
        dc.tblVerlauf.InsertOnSubmit(New tblVerlauf With {.vlf_patid = patid, .vlf_lstID = 1, .vlf_mitid = 1, .vlfDatumVon = Now, .vlfDatumBis = Now, .vlfZeitPatient = 30, .vlfZeitAngehoerige = 0, .vlfZeitSystemisch = 0})
        ' The nurse's working area 2 matches PflegeKennung set above, so the statistics can count
        ' this person as a nurse.
        Dim pflege As New tblMitarbeiter With {.mitgeburtstag = #1/1/1980#, .mitaktivab = #1/1/2000#,
            .tblpersonen = New tblpersonen With {.perName1 = "Pflege", .per_lndid = 1, .per_adaid = 1, .per_anrid = 2}}
        pflege.tblMitarbeiterArbeitsbereiche.Add(New tblMitarbeiterArbeitsbereiche With {.mtt_berid = 2})
        dc.tblMitarbeiter.InsertOnSubmit(pflege)
        ' The diagnoses are entered through the real Diagnosen control so that it, and not the
        ' test, decides which entry becomes the main diagnosis.
        Dim ucd As New uc_diagnosen
        Dim seite As New Windows.Forms.Form
        seite.Controls.Add(ucd)
        seite.Show()
        ' Pointing the control's binding source at the case's own diagnosis collection makes each
        ' entry the button takes over a child of the entity that dc tracks.
        ucd.TblDiagnosenInVerordnungenBindingSource.DataSource = fall.tblDiagnosenInVerordnungen
        For Each nummer In {"C25", "I50"}
            ' Single fails if the control's ICD list lacks the code or holds it twice; the order
            ' C25 then I50 matters because the summary names C25 as the main diagnosis.
            ucd.cbICD.SelectedItem = CType(ucd.cbICD.DataSource, List(Of icd10_2010)).Single(Function(i) i.icdNummer = nummer)
            ucd.btnUebernehmen.PerformClick()
        Next
        ' One SubmitChanges writes the living situation, prescription, Verlauf entry, nurse and
        ' both diagnoses together.
        dc.SubmitChanges()
        ' The hosting form is closed only after the submit, while the control and its binding
        ' source are still alive.
        seite.Close()
        Return fall.vozID
    End Function

    <Fact>
    Public Sub Zwei_Diagnosen_mit_einer_Hauptdiagnose_erscheinen_in_Fallstatistik_und_Einzelfallevaluation()
        Dim vozid As Integer = DokumentierterFall()
        Dim statistik As New fCrystal
        statistik.SetReportFallstatistik(vozid)
        ' The case statistics name the main diagnosis as its criterion.
        Assert.Contains("Diagnosekriterium: C25", Inhalt(statistik))
        Dim evaluation As New fCrystal
        evaluation.SetReportEinzelfallEvaluaion(vozid)
        Dim text As String = Inhalt(evaluation)
        Assert.Contains("Bösartige Neubildung des Pankreas", text)
        ' I50 must appear among the secondary diagnoses, with its text taken from the ICD list.
        Assert.Contains("NebenDiagnosen: I50 Herzinsuffizienz", text)
    End Sub

    <Fact>
    Public Sub Fallstatistik_ohne_reine_Pflegekraft_zaehlt_null_Pflegerbesuche()
        Dim vozid As Integer = DokumentierterFall()
        ' ARZT_PFLEGEID's Wert 2 names a Pflege area that no staff member holds: no one nurses only.
        SystemIDs.PflegeKennung = 3
        Dim statistik As New fCrystal
        statistik.SetReportFallstatistik(vozid)
        ' Put back before the assertion, so a failing assertion does not leave the code at 3 for
        ' the tests that follow.
        SystemIDs.PflegeKennung = 2
        Assert.Contains("pflegerBesuche: 0", Inhalt(statistik))
    End Sub

    <Fact>
    Public Sub Fallstatistik_zaehlt_den_Hausbesuch_zu_allen_Kontakten()
        Dim fall = VollstaendigerFall()
        Dim dc As New PersonenDataContext
        ' The patient is read through a new context and changed there; VollstaendigerFall itself
        ' does not set pat_vinid.
        dc.tblPatienten.Single(Function(p) p.patid = fall.voz_patID).pat_vinid = 1
        dc.SubmitChanges()
        Dim statistik As New fCrystal
        statistik.SetReportFallstatistik(fall.vozID)
        ' The single home visit of VollstaendigerFall is the only contact, so the total is 1.
        Assert.Contains("anzahlGesamtKontakte: 1", Inhalt(statistik))
    End Sub

    <Fact>
    Public Sub Evaluation_2012_zeigt_Kongruenz_und_Realisierbarkeit_des_Wunsches_an_ihrem_Platz()
        Dim dc As New PersonenDataContext
        ' The case is loaded through this context so that the wish fields set below are tracked
        ' and written by its SubmitChanges.
        Dim fall = dc.tblVerordnungsZyklen.Single(Function(v) v.vozID = DokumentierterFall())
        Dim wieAngelegt As New fCrystal
        wieAngelegt.SetReportEinzelfallEvaluaion2012(fall.vozID)
        ' A case whose wish questions are still unset shows unbekannt.
        Assert.Contains("WunschIdentisch: unbekannt", Inhalt(wieAngelegt))
        ' The patient's wishes, their levels and the answers ja (2) and teilweise (4).
        With fall
            ' The levels are plain numbers from 0 to 3 on the case row; zero is set explicitly so
            ' that no field stays empty.
            .vozPalliativeRehabilitation = 1 : .vozSymptomlinderung = 2 : .vozKeinKrankenhaus = 3
            .vozKeineLebensverlaengerndenMassnahmen = 0 : .vozInRuhegelassenwerden = 0 : .vozSelbstbestimmung = 1
            .voz_ansIDErwartungenKongruent = 2
            .voz_ansIDErwartungenRealisierbar = 4
        End With
        dc.SubmitChanges()
        Dim f As New fCrystal
        ' A new form is used so the report is built again from the saved values and not from the
        ' first one.
        f.SetReportEinzelfallEvaluaion2012(fall.vozID)
        Assert.Contains("WunschIdentisch: ja", Inhalt(f))
        Assert.Contains("Wunschrealisierbar: teilweise", Inhalt(f))
    End Sub

    <Fact>
    Public Sub Leistungsnachweis_zeigt_Verordnung_und_Hausbesuch_am_Tag()
        Dim fall = VollstaendigerFall()
        ' vozid and patid are set before Show, as the form reads them when it loads.
        Dim f As New fLeistungsNachweis With {.vozid = fall.vozID, .patid = fall.voz_patID}
        f.Show()
        ' The header label holds the patient's name, here Komplett.
        Assert.Contains("Komplett", f.lblName.Text)
        Assert.Equal("vollständige Versorgung", f.dgvVerordnungen.Rows(0).Cells(0).Value)
        ' The rows are taken as one per day of the month, day 1 in row 0; a case starting on the
        ' 15th is read from row 14.
        Dim tag = f.dgvLeft.Rows(fall.vozDatumBeginn.Day - 1)
        ' Both cells are compared as one array, so a mismatch in either shows in the same
        ' assertion.
        Assert.Equal({"X", "1"}, {tag.Cells(1).Value, tag.Cells(2).Value})
        f.Close()
    End Sub

    <Fact>
    Public Sub Einzelfallevaluation_zaehlt_den_Hausbesuch_am_ersten_Tag_des_Falles()
        Dim f As New fCrystal
        f.SetReportEinzelfallEvaluaion(VollstaendigerFall().vozID)
        ' The report text carries the markup around the number, so the count is matched together
        ' with its tags.
        Assert.Contains("Anzahl Hausbesuche:</b> <u>1</u>", Inhalt(f))
    End Sub

    <Fact>
    Public Sub Leistungsnachweis_eines_gespeicherten_beendeten_Falles_oeffnet_sich()
        Dim patid As Integer = Patienten.Anlegen("P-1010", "Beendet", "Berta")
        Dim dc As New PersonenDataContext
        ' A prescription from ten days ago to yesterday, with a status, so the case can end
        ' yesterday.
        dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid).tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = Now.Date.AddDays(-10), .voiDatumEnde = Now.Date.AddDays(-1), .voi_masid = 4, .voi_stvid = 3})
        dc.SubmitChanges()
        Dim seite As New Windows.Forms.Form
        Dim uc As New uc_aufnahmen
        seite.Controls.Add(uc)
        seite.Show()
        ' The Ende tab is chosen before patid is set and the save runs, in the order a user
        ' reaches it.
        uc.TabStripAufnahme.SelectedTab = uc.tabEnde
        uc.patid = patid
        ' Ende der Versorgung ticked with yesterday and saved; the patient sheet then asks IsActive, as after every save.
        uc.vozDatumEndeField.Checked = True
        uc.vozDatumEndeField.Value = Now.Date.AddDays(-1)
        uc.save()
        ' After the save the case ended yesterday, so the patient no longer counts as active.
        Assert.False(uc.IsActive(patid))
        Dim bericht As fCrystal = Nothing
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        ' The single-line If covers both statements: the first tick that finds an open fCrystal
        ' keeps it and closes it, and every later tick does nothing because bericht is already
        ' set.
        AddHandler t.Tick, Sub() If bericht Is Nothing Then bericht = Windows.Forms.Application.OpenForms.OfType(Of fCrystal).FirstOrDefault : bericht?.Close()
        t.Start()
        ' If the proof of services opens as a modal dialog this call only returns once the timer
        ' has closed it; the timer ticks inside that dialog's message loop.
        uc.LNWNeu.PerformClick()
        t.Stop()
        seite.Close()
        ' The report is read from the closed form, which still holds its report source.
        Assert.Contains("Beendet, Berta", Inhalt(bericht))
    End Sub

    <Fact>
    Public Sub Statistik_QUATALIN_schreibt_eine_Zeile_je_Fall_mit_Verordnung()
        VollstaendigerFall()
        Dim datei As String = IO.Path.GetTempFileName()
        ' The statistics are written to a temporary file, read back in the system's default code
        ' page so that Angehörige keeps its umlaut, and deleted.
        MakeQUATALINStatistik(datei)
        Dim zeilen() As String = IO.File.ReadAllLines(datei, Text.Encoding.Default)
        IO.File.Delete(datei)
        Assert.StartsWith("Aktiv;LfdNr;Name;Vorname;", zeilen(0))
        Assert.Contains(";Gesamtzeit Angehörige;", zeilen(0))
        Assert.Contains(zeilen, Function(z) z.Contains(";Komplett;Karl;"))
        ' The row of Komplett must have exactly as many fields as the header, so a missing or
        ' extra column shows here.
        Assert.Equal(zeilen(0).Split(";"c).Length, zeilen.First(Function(z) z.Contains(";Komplett;Karl;")).Split(";"c).Length)
    End Sub

    ''' <summary>A pump from day -5 to today: on-call entries and hospital admissions before and during it.</summary>
    <Fact>
    Public Sub Statistik_QUATALIN_trennt_Rufbereitschaft_und_Einweisungen_vor_und_waehrend_der_Pumpe()
        Dim patid As Integer = Patienten.Anlegen("P-1015", "Pumpe", "Paula")
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid)
        If Not fall.tblVerordnungen.Any Then
            ' The prescription runs from the case's start, ten days ago, to today, which covers
            ' both Verlauf entries and the pump.
            fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = fall.vozDatumBeginn, .voiDatumEnde = Now.Date, .voi_masid = 4, .voi_stvid = 3})
            With fall.tblPatienten
                .tblPumpen.Add(New tblPumpen With {.pmpName = "Morphin", .pmpuser = "admin", .pmpuserChangeDate = Now.Date.AddDays(-5), .pmp_mgrid = 1,
                    .pmpBeginnDatum = Now.Date.AddDays(-5), .pmpEndeDatum = Now.Date, .pmpIstHauptmedikament = True})
                ' The entry on day −8 falls before the pump, which starts on day −5; it is an
                ' on-call home visit of 2 hours of patient time.
                .tblVerlauf.Add(New tblVerlauf With {.vlf_lstID = 1, .vlf_mitid = 1, .vlfDatumVon = Now.Date.AddDays(-8).AddHours(10), .vlfDatumBis = Now.Date.AddDays(-8).AddHours(12),
                    .vlfIstRufBereitschaft = True, .vlfHausbesuch = True, .vlfZeitPatient = 2, .vlfZeitAngehoerige = 0, .vlfZeitSystemisch = 0})
                ' The entry on day −3 falls within the pump and is on call but not on site, with 1
                ' hour.
                .tblVerlauf.Add(New tblVerlauf With {.vlf_lstID = 1, .vlf_mitid = 1, .vlfDatumVon = Now.Date.AddDays(-3).AddHours(10), .vlfDatumBis = Now.Date.AddDays(-3).AddHours(11),
                    .vlfIstRufBereitschaft = True, .vlfHausbesuch = False, .vlfZeitPatient = 1, .vlfZeitAngehoerige = 0, .vlfZeitSystemisch = 0})
                ' Two external services of kind 1, one before the pump and one during it.
                .tblExterneLeistungen.Add(New tblExterneLeistungen With {.freart = 1, .freDatum = Now.Date.AddDays(-8)})
                .tblExterneLeistungen.Add(New tblExterneLeistungen With {.freart = 1, .freDatum = Now.Date.AddDays(-3)})
            End With
            dc.SubmitChanges()
        End If
        Dim datei As String = IO.Path.GetTempFileName()
        MakeQUATALINStatistik(datei)
        Dim zeilen() As String = IO.File.ReadAllLines(datei, Text.Encoding.Default)
        IO.File.Delete(datei)
        Dim kopf() As String = zeilen(0).Split(";"c)
        ' The columns are found by their header names, so their order in the file does not matter;
        ' a missing header gives index −1 and the lookup throws.
        Dim zeile() As String = zeilen.First(Function(z) z.Contains(";Pumpe;Paula;")).Split(";"c)
        ' Day −3 gives 1 during the pump and day −8 gives 2 on site before it; both admissions
        ' count towards KKH Einweisung, which is 2, and only the one on day −3 counts as during
        ' the pump, which is 1.
        Assert.Equal("1", zeile(Array.IndexOf(kopf, "Zeit Rufbereitschaft während Pumpe")))
        Assert.Equal("2", zeile(Array.IndexOf(kopf, "Zeit Rufbereitschaft vor Ort vor Pumpe")))
        Assert.Equal("2", zeile(Array.IndexOf(kopf, "KKH Einweisung")))
        Assert.Equal("1", zeile(Array.IndexOf(kopf, "KKH Einw während Pumpe")))
    End Sub

    <Fact>
    Public Sub Statistik_QUATALIN_uebergeht_einen_Fall_mit_Verordnung_ohne_Status()
        VollstaendigerFall()
        Dim patid As Integer = Patienten.Anlegen("P-1013", "Ohnestatus", "Olga")
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid)
        ' This prescription has no voi_stvid, unlike every other one in these tests.
        If Not fall.tblVerordnungen.Any Then fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = Now.Date, .voiDatumEnde = Now.Date, .voi_masid = 4})
        dc.SubmitChanges()
        Dim datei As String = IO.Path.GetTempFileName()
        MakeQUATALINStatistik(datei)
        Dim zeilen() As String = IO.File.ReadAllLines(datei, Text.Encoding.Default)
        IO.File.Delete(datei)
        ' The complete case must still be written, so the file was produced and only the case
        ' without a status was left out.
        Assert.Contains(zeilen, Function(z) z.Contains(";Komplett;Karl;"))
        Assert.DoesNotContain(zeilen, Function(z) z.Contains(";Ohnestatus;"))
    End Sub

    <Fact>
    Public Sub Patientenstammblatt_zeigt_den_Patienten()
        Dim f As New fCrystal
        ' P-1001 already exists from the constructor, so Anlegen only returns its id.
        f.SetReportDeckblatt(Patienten.Anlegen("P-1001", "Muster", "Erika"))
        ' The cover sheet text holds number, surname and first name separated by tabs.
        Assert.Contains("P-1001" & vbTab & "Muster" & vbTab & "Erika", Inhalt(f))
    End Sub

    ''' <summary>A complete case: first prescription of full care, housing, main diagnosis, the wish answered and a home visit.</summary>
    Private Shared Function VollstaendigerFall() As tblVerordnungsZyklen
        Dim patid As Integer = Patienten.Anlegen("P-1006", "Komplett", "Karl")
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.voz_patID = patid)
        ' Once the case has any prescription it is taken as complete, so repeated calls return the
        ' stored case unchanged.
        If fall.tblVerordnungen.Any Then Return fall
        fall.tblVerordnungen.Add(New tblVerordnungen With {.voiDatumBeginn = fall.vozDatumBeginn, .voiDatumEnde = Now.Date, .voi_masid = 4, .voi_stvid = 3, .voiIstErstverordnung = True})
        fall.tblWohnsituationen = New tblWohnsituationen With {.wosBezeichnung = "allein lebend"}
        ' voz_pweid 1 and the main diagnosis C50 complete what the summary lists; the Verlauf
        ' entry sits from 10 to 11 hours on the case's first day.
        fall.voz_pweid = 1
        fall.tblDiagnosenInVerordnungen.Add(New tblDiagnosenInVerordnungen With {.vdgNummer = "C50", .vdgText = "Brustkrebs", .vdgIstHauptdiagnose = True})
        ' The trip time of 0.5 goes with the one hour of patient time.
        fall.tblPatienten.tblVerlauf.Add(New tblVerlauf With {.vlf_lstID = 1, .vlf_mitid = 1, .vlfDatumVon = fall.vozDatumBeginn.AddHours(10), .vlfDatumBis = fall.vozDatumBeginn.AddHours(11),
            .vlfHausbesuch = True, .vlfZeitPatient = 1, .vlfZeitAngehoerige = 0, .vlfZeitSystemisch = 0, .vlfFahrtZeit = 0.5D})
        dc.SubmitChanges()
        Return fall
    End Function

    <Fact>
    Public Sub Statistik_ohne_Stellen_des_Jahres_wird_nicht_erstellt()
        ' Year 1990 has no staff positions in the test database, so the report must refuse with a
        ' message and not build.
        Dim meldungen = Dialoge.Beantworte(Sub() Call (New fCrystal).SetReportStatistik("1990", "1"))
        Assert.Contains(meldungen, Function(m) m.Contains("1990 kann keine Statistik"))
    End Sub

    <Fact>
    Public Sub Patienten_in_Excel_schreibt_jeden_aktiven_Patienten_in_eine_Zeile()
        ' The patient list is written to Mappe1.txt in the program's base directory; deleting it
        ' first keeps a file from an earlier run from passing the test.
        Dim datei As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mappe1.txt")
        IO.File.Delete(datei)
        ListPatientenInExcel()
        Dim zeilen() As String = IO.File.ReadAllLines(datei)
        ' The first line is skipped as the header, so Muster must appear in a data line.
        Assert.Contains("Muster", String.Join(vbLf, zeilen.Skip(1)))
    End Sub

    <Fact>
    Public Sub Rezept_traegt_Patient_Text_und_Datum_des_Formulars()
        Dim patid As Integer = Patienten.Anlegen("P-1001", "Muster", "Erika")
        ' patid is set before Show so that the form opens for this patient.
        Dim formular As New fPrintRezept With {.patid = patid}
        formular.Show()
        Dim f As New fCrystal
        ' The date is taken from the form's date field, converted from its text, which must give
        ' today.
        f.SetReportRezept(patid, "Morphin 10 mg", fCrystal.Rezepttyp.Normal, CDate(formular.RezeptDatum.Text), False, False, False)
        formular.Close()
        Dim text As String = Inhalt(f)
        Assert.Contains("Morphin 10 mg", text)
        Assert.Contains("Muster", text)
        ' Now.Date.ToString includes the time part at midnight, so the report must carry the date
        ' with that time.
        Assert.Contains(Now.Date.ToString, text)
    End Sub

    <Fact>
    Public Sub Assessment_Druckknopf_druckt_das_Formular()
        ' A new Guid in the name keeps the file apart from files of earlier runs.
        Dim datei As String = IO.Path.Combine(IO.Path.GetTempPath, "assessment-" & Guid.NewGuid.ToString & ".png")
        Dim f As New fassessment
        f.Show()
        ' Printing to a file needs no printer, and the file's existence shows that the print
        ' button printed.
        f.pfAssessment.PrintAction = Drawing.Printing.PrintAction.PrintToFile
        f.pfAssessment.PrintFileName = datei
        f.btnPrint.PerformClick()
        f.Close()
        Assert.True(IO.File.Exists(datei))
    End Sub
End Class

''' <summary>Patients with an open case, written through the program's LINQ classes.</summary>
Public Module Patienten
    ''' <summary>
    ''' Anlegen looks up the patient number first; for an existing number the name and first name
    ''' passed are ignored and the stored id is returned.
    ''' </summary>
    Public Function Anlegen(ByVal nummer As String, ByVal name As String, ByVal vorname As String) As Integer
        Dim dc As New PersonenDataContext
        Dim vorhanden = dc.tblPatienten.FirstOrDefault(Function(p) p.patNummer = nummer)
        If vorhanden IsNot Nothing Then Return vorhanden.patid
        ' Every new person lives in Musterstadt and uses the id 1 rows of the lookup tables,
        ' except salutation 2.
        Dim per As New tblpersonen With {.perName1 = name, .perName2 = vorname, .per_lndid = 1, .per_adaid = 1, .per_anrid = 2, .perort = "Musterstadt"}
        Dim pat As New tblPatienten With {.patNummer = nummer, .tblpersonen = per, .pat_gkvid = 1, .pat_kstid = 1,
            .patGeburtstag = #5/1/1940#, .patIstWeiblich = True, .pataktiv = True, .patAbgerechnet = False, .pat_vmaidVV = 1, .pat_vmaidPV = 1}
        ' Each new patient gets one open case that began ten days before today; the tests above
        ' rely on this start.
        pat.tblVerordnungsZyklen.Add(New tblVerordnungsZyklen With {.vozDatumBeginn = Now.Date.AddDays(-10), .voz_agsid = 1, .voz_dgaid = 1})
        dc.tblPatienten.InsertOnSubmit(pat)
        ' After SubmitChanges the new patid is read back from the inserted entity.
        dc.SubmitChanges()
        Return pat.patid
    End Function
End Module
