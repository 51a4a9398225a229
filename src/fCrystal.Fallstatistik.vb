' Builds the case statistics report ("Fallstatistik") for one prescription cycle, identified by
' vozid, and shows it in the form's CrystalReportViewer. It first fills a dataset view for the
' prescriptions subreport. It then loads the cycle, its patient and its main diagnosis through a
' PersonenDataContext and computes counts of visits, contacts, hospital admissions and
' emergency-doctor calls inside the cycle's date range. Every visit and contact query keys on the
' patient id and compares only the date part of vlfDatumVon with the begin and end dates. Any
' failed step sets Cancel and returns before the viewer gets a report. Otherwise each result is
' wrapped in a DiscreteParameter and applied after the subreport has been bound.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared

Partial Public Class fCrystal
    Inherits System.Windows.Forms.Form

    Public Sub SetReportFallstatistik(ByVal vozid As Integer)
        Dim rpt As New rptFallstatistikZendabex

        Dim LMUdata As New _SAPV_QUATALINDataSet

        ReportName = "Fallstatistik"
        Try
            Dim tablefallstatistikVerordnung As New _SAPV_QUATALINDataSetTableAdapters.viwFallstatistikVerordnungenTableAdapter
            Dim data As New _SAPV_QUATALINDataSet.viwFallstatistikVerordnungenDataTable
            ' An exception from either the report check or the fill ends in the same licence
            ' message below. No report is produced in that case.
            CheckExternalReport(rpt, rpt.FullResourceName)
            tablefallstatistikVerordnung.Fill(LMUdata.viwFallstatistikVerordnungen, vozid)
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, "Sorry. Lizenzverletzung!")
            ' Cancel is set before each early exit so that the caller can tell that no report was
            ' assigned to the viewer.
            Cancel = True
            Exit Sub
        End Try


        ' Every later query runs through this one context, including the lazy navigation
        ' properties reached from voz and patient.
        Dim db As New PersonenDataContext
        Dim voz As tblVerordnungsZyklen
        Try
            ' FirstOrDefault yields Nothing when no cycle has this id, which the check below
            ' handles. Database errors are caught here instead.
            voz = (From v In db.tblVerordnungsZyklen Where v.vozID = vozid).FirstOrDefault
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Fehler beim auslesen des Falles:" & vbNewLine & ex.Message)
            Cancel = True
            Exit Sub
        End Try

        If voz Is Nothing Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Fehler beim auslesen des Falles.")
            Cancel = True
            Exit Sub
        End If

        Dim HauptdiagnoseNr As String = ""
        Dim HauptdiagnoseText As String = ""

        Try
            ' When no diagnosis is flagged as main, FirstOrDefault returns Nothing and reading
            ' vdgNummer throws. The catch turns that into the "no main diagnosis" message and
            ' cancels.
            HauptdiagnoseNr = (From x In voz.tblDiagnosenInVerordnungen Where x.vdgIstHauptdiagnose.Value Select x).FirstOrDefault.vdgNummer
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Für diesen Fall gibt es keine Hauptdieagnose! Bitte erst eine Hauptdiagnose stellen!")
            Cancel = True
            Exit Sub
        End Try

        HauptdiagnoseText = voz.tblDiagnosearten.dganame
        Dim patient As tblPatienten = voz.tblPatienten
        Dim _ParamPatid As Long = patient.patid

        Dim ParamBegin As Date = voz.vozDatumBeginn
        ' The upper bound of every date filter below comes from GetEndate rather than straight
        ' from vozDatumEnde.
        Dim ParamEnd As Date = GetEndate(voz)

        Dim subtitle As String = "Statistik über den Fall vom " & voz.vozDatumBeginn.ToShortDateString & " bis " & ParamEnd.ToShortDateString
        Dim Sterbeort As String = "Patient lebt noch"
        Dim SterbeortWunsch As String = "---"
        ' The subtitle gets a bracketed death note only when a death date exists. It reads
        ' "(Sterbedatum)" for an open cycle and adds the closing date when vozDatumEnde is set.
        If patient.patSterbedatum IsNot Nothing Then
            subtitle &= "(Sterbedatum"
            If voz.vozDatumEnde Is Nothing Then
                subtitle &= ")"
            Else
                subtitle &= " - Fall wurde am " & voz.vozDatumEnde.Value.ToShortDateString & " abgeschlossen)"
            End If

            ' Sterbeort stays "Patient lebt noch" for a deceased patient without a place of death,
            ' and SterbeortWunsch then stays "---". With a place, the wish flag maps to "Ja",
            ' "Nein" or "unbekannt" when unset.
            If patient.tblSterbeort IsNot Nothing Then
                Sterbeort = patient.tblSterbeort.stoname
                If patient.patSterbeOrtNachWunsch IsNot Nothing Then
                    SterbeortWunsch = IIf(patient.patSterbeOrtNachWunsch.Value, "Ja", "Nein")
                Else
                    SterbeortWunsch = "unbekannt"
                End If
            End If

        End If


        Dim BetreuungszeitraumInWochen As Integer = 0
        ' Counts calendar days, both ends included. A cycle that begins on the 1st and ends on the
        ' 7th of a month yields 6 + 1 = 7.
        BetreuungszeitraumInWochen = DateDiff(DateInterval.Day, voz.vozDatumBeginn.Date, ParamEnd.Date) + 1

        ' Verordnungssumme ermitteln
        Dim VerordnungsSummen = From voi In db.tblVerordnungen Where voi.voi_vozid = vozid Group By voi.tblMassnahmen.masText Into anzahl = Count() Select masText, anzahl
        ' Gets one line per measure text with its prescription count for this cycle, for example
        ' "Anzahl X: 2", each ending in a line break.
        Dim VerordnungsSummenText As String = ""

        For Each item In VerordnungsSummen
            VerordnungsSummenText &= "Anzahl " & item.masText & ": " & item.anzahl.ToString & vbNewLine
        Next



        ' ###########################################################################################
        ' ### Anzahl Arztbesuche
        Dim anzahlArztBesuche0 As Integer = (From ma In db.tblMitarbeiterArbeitsbereiche Where ma.mtt_berid = SystemIDs.ArztKennung _
                                                Select (From v In ma.tblMitarbeiter.tblVerlauf Where v.vlf_patid = _ParamPatid And _
                                                                                      v.vlfHausbesuch = True And _
                                                                                      v.vlfDatumVon.Value.Date >= ParamBegin.Date And _
                                                                                      v.vlfDatumVon.Value.Date <= ParamEnd.Date).Count).Sum(Function(n) CType(n, Integer?)).GetValueOrDefault


        ' ###########################################################################################
        ' ### Anzahl Pflegerbesuche
        Dim anzahlpflegerBesuche0 As Integer = (From ma In db.tblMitarbeiterArbeitsbereiche Where ma.mtt_berid = SystemIDs.PflegeKennung And _
                                                        (From mex In db.tblMitarbeiterArbeitsbereiche Where mex.mtt_berid = SystemIDs.ArztKennung _
                                                         Select mex.mtt_mitID).Contains(ma.tblMitarbeiter.mitid) = False _
                                        Select (From v In ma.tblMitarbeiter.tblVerlauf Where v.vlf_patid = _ParamPatid And _
                                                                              v.vlfHausbesuch = True And _
                                                                              v.vlfDatumVon.Value.Date >= ParamBegin.Date And _
                                                                              v.vlfDatumVon.Value.Date <= ParamEnd.Date).Count).Sum(Function(n) CType(n, Integer?)).GetValueOrDefault

        ' ###########################################################################################
        ' ### Anzahl Besuche gesamt
        Dim anzahlBesucheGesamt0 As Integer = (From m In db.tblMitarbeiter _
                                        Select (From v In m.tblVerlauf Where v.vlf_patid = _ParamPatid And _
                                                                              v.vlfHausbesuch = True And _
                                                                              v.vlfDatumVon.Value.Date >= ParamBegin.Date And _
                                                                              v.vlfDatumVon.Value.Date <= ParamEnd.Date).Count).Sum(Function(n) CType(n, Integer?)).GetValueOrDefault


        ' ###########################################################################################
        ' ### Anzahl Kontakte weitere
        Dim anzahlKontakteWeitere0 As Integer = (From v In db.tblVerlauf Where v.vlf_patid = _ParamPatid _
                                                                    And v.vlfHausbesuch = False _
                                                                    And v.vlfDatumVon.Value.Date >= ParamBegin.Date And v.vlfDatumVon.Value.Date <= ParamEnd.Date).Count


        ' ###########################################################################################
        ' ### Anzahl Kontakte gesamt
        Dim anzahlKontakteGesamt0 As Integer = (From v In db.tblVerlauf Where v.vlf_patid = _ParamPatid _
                                                                    And v.vlfDatumVon.Value.Date >= ParamBegin.Date And v.vlfDatumVon.Value.Date <= ParamEnd.Date).Count


        ' ###########################################################################################
        ' ### Anzahl Einweisungen ins KH
        Dim anzahlKHEinweisung0 As Integer = (From v In db.tblExterneLeistungen Where v.fre_patid = _ParamPatid _
                                                        And v.freDatum.Date >= ParamBegin.Date And v.freDatum.Date <= ParamEnd _
                                                        And v.freart = 1).Count


        ' ###########################################################################################
        ' ### Anzahl Notarzteinsätze
        Dim anzahlNotarztEinsaetze0 As Integer = (From v In db.tblExterneLeistungen Where v.fre_patid = _ParamPatid _
                                                        And v.freDatum.Date >= ParamBegin.Date And v.freDatum.Date <= ParamEnd _
                                                        And v.freart = 0).Count

        ' ###########################################################################################
        ' ### Anfahrt in km
        Dim AnfahrtInKm0 = IIf(patient.tblpersonen.perKilometer Is Nothing, "n.a.", patient.tblpersonen.perKilometer.ToString)


        ' ###########################################################################################
        ' ### Rechnungssumme
        Dim RechnungsSumme As Decimal = 0
        ' Doctor visits count home visits by staff in the doctor work area. Nurse visits exclude
        ' anyone also listed as doctor, and the total counts home visits by all staff. Sum over
        ' Integer? with GetValueOrDefault gives 0 when no staff rows exist.
        Dim _ParamMasid As Integer

        ' *** es wird die letzta genehmigte Beratungs-Massnahme herausgesucht
        Try
            ' Takes the highest voi_masid among prescriptions whose voi_stvid is 3. Max on an
            ' empty sequence throws, so the catch turns "no such prescription" into 0.
            _ParamMasid = (From fvo In voz.tblVerordnungen Where fvo.voi_stvid = 3 Select fvo.voi_masid).Max
        Catch ex As Exception
            _ParamMasid = 0
        End Try

        If _ParamMasid > 0 Then
            Try
                ' Only the unit price of that measure is read here. Whether it is multiplied
                ' depends on the masid check further down.
                RechnungsSumme = (From m In db.tblMassnahmen Where m.masid = _ParamMasid Select m.masPreis).FirstOrDefault
            Catch ex As Exception
                RechnungsSumme = 0
            End Try
        End If

        ' ###########################################################################################
        ' ### Rechnungssumme-Kommentar

        Dim RechnungsSummeKommentar As String = ""

        ' Besides 0 and 1, any other masid leaves the comment empty and reports the single unit
        ' price unchanged.
        If _ParamMasid = 0 Then RechnungsSummeKommentar = "Patient(in) hat keine genehmigten Verordnungen. Keine Rechnung mögl."

        If _ParamMasid = 1 Then
            Dim AnzahlKontakteWährendVo As Integer
            ' Sums KontakteInVerodnung over every prescription of the cycle, not only those with
            ' voi_stvid 3.
            AnzahlKontakteWährendVo = voz.tblVerordnungen.Sum(AddressOf KontakteInVerodnung)

            Dim txtRsumme As String = RechnungsSumme.ToString("C")

            ' The comment shows the unit price before the multiplication below. With a price of 50
            ' and 4 contacts it reads "4 x 50,00 €" in a German culture, and the sum becomes 200.
            RechnungsSummeKommentar = "Kontakte während genehmigter Beratungs-Vo.: " & AnzahlKontakteWährendVo & " x " & RechnungsSumme.ToString("C")


            ' *** Rechnungssumme-Formel für diesen Fall: Anzahl der Kontakte während der Beratungs-Vo * Einzelpreis Massnahme

            RechnungsSumme = RechnungsSumme * AnzahlKontakteWährendVo

        End If

        ' Each parameter pairs a report field name with its value. The names must match the
        ' report's parameter fields exactly, including "Wohnsituaition" and
        ' "anzahlNotarztEinsätze".
        Dim p_subtitle As New DiscreteParameter(rpt, "subtitle", subtitle)
        Dim p_PatientenID As New DiscreteParameter(rpt, "PatientenID", patient.patNummer)
        Dim p_Krankenkasse As New DiscreteParameter(rpt, "Krankenkasse", patient.tblKrankenkassen.gkvName)
        Dim p_Vorname As New DiscreteParameter(rpt, "Vorname", patient.tblpersonen.perName2)
        Dim p_Zuname As New DiscreteParameter(rpt, "Zuname", patient.tblpersonen.perName1)
        ' IIf turns the boolean flag into the gender text shown on the report.
        Dim p_Geschlecht As New DiscreteParameter(rpt, "Geschlecht", IIf(patient.patIstWeiblich, "weiblich", "männlich"))
        Dim p_PLZ As New DiscreteParameter(rpt, "PLZ", patient.tblpersonen.perplz)
        Dim p_Geburtstag As New DiscreteParameter(rpt, "Geburtsdatum", patient.patGeburtstag.Date)
        ' Trailing blanks are trimmed from the diagnosis number before the diagnosis type name is
        ' appended in brackets.
        Dim p_Diagnosekriterium As New DiscreteParameter(rpt, "Diagnosekriterium", HauptdiagnoseNr.TrimEnd & " (" & HauptdiagnoseText & ")")
        Dim p_Wohnituation As New DiscreteParameter(rpt, "Wohnsituaition", voz.tblWohnsituationen.wosBezeichnung)
        Dim p_Anfrage As New DiscreteParameter(rpt, "AnfrageDurch", patient.tblVerordnendeInstanten.vinBezeichnung)
        Dim p_Sterbeort As New DiscreteParameter(rpt, "Sterbeort", Sterbeort)
        Dim p_SterbeortWunsch As New DiscreteParameter(rpt, "SterbeortNachWunsch", SterbeortWunsch)
        ' The report receives the inclusive day count from above as text.
        Dim p_Behandlungsdauer As New DiscreteParameter(rpt, "Behandlungsdauer", BetreuungszeitraumInWochen.ToString)
        Dim p_VerordnungsSummeText As New DiscreteParameter(rpt, "VerordnungsSummenText", VerordnungsSummenText)
        Dim p_anzahlArztbesuche As New DiscreteParameter(rpt, "arztbesuche", anzahlArztBesuche0)
        Dim p_pflegerBesuche As New DiscreteParameter(rpt, "pflegerBesuche", anzahlpflegerBesuche0)
        Dim p_BesucheGesamt As New DiscreteParameter(rpt, "BesucheGesamt", anzahlBesucheGesamt0)
        Dim p_anzahlWeitereKontakte As New DiscreteParameter(rpt, "anzahlWeitereKontakte", anzahlKontakteWeitere0)
        Dim p_anzahlGesamtKontakte As New DiscreteParameter(rpt, "anzahlGesamtKontakte", anzahlKontakteGesamt0)
        Dim p_anzahlKHEinweisungen As New DiscreteParameter(rpt, "anzahlKHEinweisungen", anzahlKHEinweisung0)
        Dim p_anzahlNotarzteinsätze As New DiscreteParameter(rpt, "anzahlNotarztEinsätze", anzahlNotarztEinsaetze0)
        ' Passes either "n.a." or the stored kilometre value as text.
        Dim p_AnfahrtinKm As New DiscreteParameter(rpt, "anfahrtInKm", AnfahrtInKm0)
        ' This holds the unit price, or the multiplied total when the masid is 1, or 0 when no
        ' masid was found.
        Dim p_Rechnungssumme As New DiscreteParameter(rpt, "Rechnungssumme", RechnungsSumme)
        Dim p_RechnungsSummeKommentar As New DiscreteParameter(rpt, "Rechnungssumme_Kommentar", RechnungsSummeKommentar)

        With rpt
            ' The external-report check runs a second time here, just before the subreport is
            ' bound to the dataset filled at the start.
            CheckExternalReport(rpt, .FullResourceName)
            .Subreports("rptFallstatistikVerordnungen.rpt").SetDataSource(LMUdata)
        End With

        ' The parameter values are applied only after the report check and the subreport binding
        ' above. The order of the calls among themselves is free.
        p_subtitle.SetReportValues()
        p_PatientenID.SetReportValues()
        p_Krankenkasse.SetReportValues()
        p_Vorname.SetReportValues()
        p_Zuname.SetReportValues()
        p_Geschlecht.SetReportValues()
        p_PLZ.SetReportValues()
        p_Geburtstag.SetReportValues()
        p_Diagnosekriterium.SetReportValues()
        p_Wohnituation.SetReportValues()
        p_Anfrage.SetReportValues()
        p_Sterbeort.SetReportValues()
        p_SterbeortWunsch.SetReportValues()
        p_VerordnungsSummeText.SetReportValues()
        p_anzahlArztbesuche.SetReportValues()
        p_pflegerBesuche.SetReportValues()
        p_BesucheGesamt.SetReportValues()
        p_anzahlWeitereKontakte.SetReportValues()
        p_anzahlGesamtKontakte.SetReportValues()
        p_anzahlKHEinweisungen.SetReportValues()
        p_anzahlNotarzteinsätze.SetReportValues()
        p_AnfahrtinKm.SetReportValues()
        p_Behandlungsdauer.SetReportValues()
        p_Rechnungssumme.SetReportValues()
        p_RechnungsSummeKommentar.SetReportValues()

        ' Cancel stays as it was on this path, and the viewer now shows the finished report.
        CrystalReportViewer.ReportSource = rpt
    End Sub

End Class
