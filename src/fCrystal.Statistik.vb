' Builds the yearly statistics report. SetReportStatistik reads the stored statistics row for the
' year, the home address, patients, prescriptions and care notes, and formats each report section
' as an HTML-marked string. It hands these strings to rptStatistik as DiscreteParameter values and
' shows the report in the CrystalReportViewer. The private helpers below are passed by AddressOf
' into LINQ Where, Sum and Average calls, and each one evaluates a single patient or prescription.
' Per-prescription counts come from VerlaufInVerordnung and ExterneLeistungenInVerordnung, which
' open their own PersonenDataContext and filter by the prescription's patient and inclusive date
' range. Most figures are first summed per patient by grouping on voz_patID and then averaged over
' patients.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Linq
Imports evdatia
Imports Microsoft.VisualBasic

Partial Public Class fCrystal
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Jahr is the report year as text and is compared against staJahr and date years.
    ''' StellenGesamt is printed as given, in the first team line. On a missing statistics row the
    ''' method sets Cancel and returns without touching the viewer.
    ''' </summary>
    Public Sub SetReportStatistik(ByVal Jahr As String, ByVal StellenGesamt As String)
        Me.ReportName = "Statistik"

        Dim db As New PersonenDataContext
        If msg(DialogArt.Nachfrage_Ja_Nein, "Soll der gesamte Datenbestand aktualisiert werden (dauert bis zu 5 Minuten und ist nur sinnvoll, wenn seit dem letzten Programmstart die Statistik betreffende Daten verändert wurden)?") = MsgBoxResult.Yes Then
            ' OverwriteCurrentValues reloads the four tables from the database, replacing any
            ' values the context holds. This applies only when the user answers Yes.
            db.Refresh(RefreshMode.OverwriteCurrentValues, db.tblStatistik)
            db.Refresh(RefreshMode.OverwriteCurrentValues, db.tblVerordnungen)
            db.Refresh(RefreshMode.OverwriteCurrentValues, db.tblPatienten)
            db.Refresh(RefreshMode.OverwriteCurrentValues, db.tblVerlauf)
        End If
        Dim sta = From st In db.tblStatistik Where st.staJahr = Jahr
        If sta.Count = 0 Then
            msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Für das Jahr " & Jahr & " kann keine Statistik erstellt werden, sorry.")
            ' Exit Sub comes before the wait cursor is set, so the cursor is left unchanged on
            ' this path.
            Me.Cancel = True
            Exit Sub
        End If


        Me.Cursor = Cursors.WaitCursor
        ' DoEvents lets the form process pending messages so the wait cursor shows before the
        ' long-running queries start.
        Application.DoEvents()
        Dim currentStatistik = sta.FirstOrDefault

        Dim BStNeu As String = ""
        Dim rptStatistik As New rptStatistik

        Dim BetriebsNummer As New DiscreteParameter(rptStatistik, "BetriebsNummer", Heimatadresse.Betriebsstaettennummer)
        Dim InstitutsKZ As New DiscreteParameter(rptStatistik, "InstitutsKZ", Heimatadresse.Institutskennzeichen)
        BStNeu += Heimatadresse.Name1
        If Heimatadresse.Name2 IsNot Nothing AndAlso Heimatadresse.Name2.Length > 0 Then

            BStNeu &= ", " & Heimatadresse.Name2
        End If

        Dim anzahlDienste = (From f In db.tblfachdienste Where f.fdiaktiv = True And f.fdiIstKooperationspartner = True).Count
        Dim Betriebsstätte As New DiscreteParameter(rptStatistik, "Betriebsstätte", BStNeu)

        Dim JahrParameter As New DiscreteParameter(rptStatistik, "Jahr", Jahr)
        Dim StellenGesamtneu As String = ""
        ' The report renders these strings as HTML: "&#9;" is a tab entity, <u> underlines the
        ' value and <br> ends the line. Tab6 holds six tabs, Tab5 five and Tab4 three.
        Dim Tab6 As String = "&#9;&#9;&#9;&#9;&#9;&#9;"
        Dim Tab5 As String = "&#9;&#9;&#9;&#9;&#9;"
        Dim Tab4 As String = "&#9;&#9;&#9;"
        ' Every line has the pattern label, <u>, padding tabs, value, </u><br>. The tab counts
        ' differ per label so the values line up in the report.
        StellenGesamtneu = "Besetzte Stellen insgesamt [VK Stellen]: <u>" & Tab6 & StellenGesamt & "</u><br>"
        StellenGesamtneu += "&#9;davon Ärzte [VK-Stellen]: <u>&#9;&#9;&#9;" & Tab6 & currentStatistik.staArztStellen.ToString & "</u><br>"
        StellenGesamtneu += "&#9;davon PC Pflegekräfte [VK-Stellen]: <u>" & Tab6 & currentStatistik.staPCPStellen.ToString & "</u><br>"
        StellenGesamtneu += "&#9;davon Sozialarbeiter: [VK-Stellen]: <u>" & Tab6 & currentStatistik.staSozialStellen.ToString & "</u><br>"
        StellenGesamtneu += "&#9;davon weitere Berufsgruppen [VK-Stellen]: <u>" & Tab5 & currentStatistik.staWeitereBerufeStellen.ToString & "</u><br>"
        StellenGesamtneu += "&#9;davon Verwaltung [VK-Stellen]: <u>&#9;" & Tab6 & currentStatistik.staVerwaltungsstellen.ToString & "</u><br>"


        StellenGesamtneu += "Kooperationspartner [Anzahl]: <u>&#9;&#9;" & Tab6 & anzahlDienste.ToString & "</u><br>"
        StellenGesamtneu += "Summe Fortbildungen des Teams [h/a]: <u>&#9;" & Tab5 & currentStatistik.staFortbildungsStunden.ToString & "</u><br>"

        StellenGesamtneu += "Gesamtanzahl Supervisionen: [n/a] <u>&#9;" & Tab6 & currentStatistik.staSupervisionen.ToString & "</u><br>"

        StellenGesamtneu += "Weitere Leistungen (z.B. Einzelsupervisionen)[n/a]: <u>&#9;&#9;&#9;&#9;" & currentStatistik.staWeitereLeistungen.ToString & "</u><br>"

        Dim AngabenTeam As New DiscreteParameter(rptStatistik, "AngabenTeam", StellenGesamtneu)
        Dim weitereLeistungen As String = "Anz. der Forbildungsstunden durch Teammitglieder* [n/a]: <u>&#9;&#9;" & currentStatistik.staFortbildungsStundenDurchTeammitglieder.ToString & "</u><br>"
        weitereLeistungen += "Erinnerungsfeier(n)*: [h/a] <u>&#9;&#9;&#9;" & Tab6 & currentStatistik.staErinnerungsfeierStunden.ToString & "</u><br>"
        weitereLeistungen += "Weitere ehreamtliche Besuche d. Teammitglieder [h/a]: <u>&#9;&#9;&#9;" & currentStatistik.staWeitereStundenBesuche.ToString & "</u><br>"
        weitereLeistungen &= "<br>*) <i>auch außerhalb der Arbeitszeit</i>"
        Dim zusätzlichesAngebot As New DiscreteParameter(rptStatistik, "ZusätzlichesAngebot", weitereLeistungen)

        ' The year filter runs in the database. TodInTV_VV is passed as a delegate, so that test
        ' runs in memory on the loaded patients and follows each patient's prescription cycles.
        Dim SterbeortNiederschrift = (From p In db.tblPatienten Where Not p.patSterbedatum = Nothing And p.patSterbedatum.Value.Year = Jahr).Where(AddressOf TodInTV_VV).ToList

        Dim countSterbeorteNachWunsch = 0
        If SterbeortNiederschrift IsNot Nothing Then
            ' A null patSterbeOrtNachWunsch counts as not by wish.
            countSterbeorteNachWunsch = (From x In SterbeortNiederschrift Where If(x.patSterbeOrtNachWunsch, False)).Count
        End If
        Dim anzahlSterbeorte As Integer = 0
        If SterbeortNiederschrift IsNot Nothing Then
            anzahlSterbeorte = SterbeortNiederschrift.Count
        End If

        Dim sterbeStatistik = "Gesamtzahl der in SAPV unter TV/VV verstorbenen [n/a]:<u>&#9;&#9;&#9;" & anzahlSterbeorte.ToString & "</u><br>"
        sterbeStatistik += "&#9;davon Sterbeort nach Wunsch [n/a]:" & "<u>&#9;" & Tab5 & countSterbeorteNachWunsch.ToString & "</u><br>"
        ' Each group holds the deceased patients with one pat_stoid and becomes one "davon
        ' <place>" line whose value is the group size.
        Dim sterbeorteGrouped = SterbeortNiederschrift.GroupBy(Function(x) x.pat_stoid)

        ' If a row throws, its message is shown and sterbeStatistik keeps the lines built up to
        ' that point; the report is still produced.
        Try

            For Each sterbeort In sterbeorteGrouped

                Dim zusatz As String = ""
                ' Only for the group with pat_stoid 9 are the persons' names appended after the
                ' count, each as "Name1, Name2 / ".
                If sterbeort.First.pat_stoid = 9 Then
                    For Each p In sterbeort
                        zusatz += p.tblpersonen.perName1 & ", " & p.tblpersonen.perName2 & " / "
                    Next

                End If
                If zusatz.Length > 0 Then
                    ' Drops the final "/ " separator before the list is wrapped in brackets.
                    zusatz = zusatz.Substring(0, zusatz.Length - 2)
                    zusatz = "(" & zusatz & ")"
                End If
                Dim underlined As String = "<u>"
                Dim sOrt = "&#9;davon " & sterbeort.First.tblSterbeort.stoname

                ' Labels over 50 characters are cut to 48 and end with " ... [n/a]_:". Shorter
                ' ones are padded with underscores: 47 minus the length, and 4 fewer below 25
                ' characters. For example, "&#9;davon " plus "Hospiz" is 16 characters, giving
                ' 47-16-4 = 27 underscores. Lengths 47 to 50 give zero or a negative count, so
                ' str_repeat adds none.
                If sOrt.Length > 50 Then
                    sOrt = sOrt.Substring(0, 48) & " ... [n/a]_:"
                Else
                    Dim anzahlTabs As Integer = 47 - sOrt.Length
                    If sOrt.Length < 25 Then
                        anzahlTabs = anzahlTabs - 4
                    End If
                    sOrt += (" [n/a]") & str_repeat("_", anzahlTabs) & ":"
                End If
                sOrt &= underlined & "&#9;&#9;"
                sterbeStatistik += sOrt & sterbeort.Count.ToString & "</u> " & zusatz & "<br>"
            Next
        Catch ex As Exception
            msg(DialogArt.Benutzerinformation, ex.Message)
        End Try


        Dim sterbeortegefunden As New DiscreteParameter(rptStatistik, "sterbeorte", sterbeStatistik)
        Dim underlinedn_a = "[n/a]:<u>"
        Dim UnderLineOff = "</u><br>"
        Dim anzeigeLeistungszahlen = "Insgesamt eingegangene SAPV-Verordnungen " & underlinedn_a
        ' Deferred query over prescriptions starting in the year. Each Count or GroupBy on it
        ' below runs a separate database query.
        Dim allVerordnungen = From vo In db.tblVerordnungen Where vo.voiDatumBeginn.Year = Jahr
        Dim tmpVName = "&#9;&#9;("
        Dim tmpPW = " Patienten)"
        ' Patients are counted by grouping on voz_patID, so several prescriptions of one patient
        ' count once. For example, 5 prescriptions of 3 patients give "&#9;&#9;(3 Patienten)".
        Dim PatWort = tmpVName & allVerordnungen.GroupBy(Function(x) x.tblVerordnungsZyklen.voz_patID).Count.ToString & tmpPW

        anzeigeLeistungszahlen += Tab5 & "&#9;&#9;" & allVerordnungen.Count.ToString & PatWort & UnderLineOff
        Dim anzahlVerord As String = ""
        ' This line always shows 0 prescriptions and 0 patients; no query feeds it.
        anzeigeLeistungszahlen += "davon Anzahl der nicht ausfühbaren/ nicht ausgeführten Verordnungen " & underlinedn_a & "&#9;0&#9;&#9;(0 Patienten)" & UnderLineOff
        anzeigeLeistungszahlen += "Durchgeführte Anzahl der Leistungen " & underlinedn_a
        anzeigeLeistungszahlen += Tab5 & "&#9;&#9;&#9;&#9;" & allVerordnungen.Count.ToString & PatWort & UnderLineOff
        anzeigeLeistungszahlen += "&#9;davon Beratungen " & underlinedn_a
        ' voi_masid 1 to 4 each get their own count and distinct-patient count, in the order
        ' Beratungen, Koordinationen, Teilversorgungen, Vollversorgungen.
        anzahlVerord = (From x In allVerordnungen Where x.voi_masid = 1).Count.ToString
        PatWort = tmpVName & ((From x In allVerordnungen Where x.voi_masid = 1).GroupBy(Function(x) x.tblVerordnungsZyklen.voz_patID).Count).ToString & tmpPW
        anzeigeLeistungszahlen += Tab5 & Tab5 & "&#9;&#9;" & anzahlVerord & PatWort & UnderLineOff
        anzahlVerord = (From x In allVerordnungen Where x.voi_masid = 2).Count.ToString
        anzeigeLeistungszahlen += "&#9;davon Koordinationen " & underlinedn_a
        PatWort = tmpVName & ((From x In allVerordnungen Where x.voi_masid = 2).GroupBy(Function(x) x.tblVerordnungsZyklen.voz_patID).Count).ToString & tmpPW
        anzeigeLeistungszahlen += Tab5 & Tab5 & Tab & anzahlVerord & PatWort & UnderLineOff
        anzahlVerord = (From x In allVerordnungen Where x.voi_masid = 3).Count.ToString
        anzeigeLeistungszahlen += "&#9;davon Teilverorgungen " & underlinedn_a
        PatWort = tmpVName & ((From x In allVerordnungen Where x.voi_masid = 3).GroupBy(Function(x) x.tblVerordnungsZyklen.voz_patID).Count).ToString & tmpPW
        anzeigeLeistungszahlen += Tab5 & Tab5 & Tab & anzahlVerord & PatWort & UnderLineOff
        anzahlVerord = (From x In allVerordnungen Where x.voi_masid = 4).Count.ToString
        anzeigeLeistungszahlen += "&#9;davon Vollversorgungen " & underlinedn_a
        PatWort = tmpVName & ((From x In allVerordnungen Where x.voi_masid = 4).GroupBy(Function(x) x.tblVerordnungsZyklen.voz_patID).Count).ToString & tmpPW
        anzeigeLeistungszahlen += Tab5 & Tab5 & Tab & anzahlVerord & PatWort & UnderLineOff

        ' Going by the filters: tnv holds masid 2, voll masid 3, tnv2 masid 4, and nurKoordination
        ' every masid above 2. They are loaded into lists so the queries below run in memory.
        Dim tnv = (From x In allVerordnungen Where x.voi_masid = 2).ToList
        Dim voll = (From x In allVerordnungen Where x.voi_masid = 3).ToList

        Dim tnv2 = (From x In allVerordnungen Where x.voi_masid = 4).ToList
        Dim nurKoordination = (From x In allVerordnungen Where x.voi_masid > 2).ToList

        Dim daysTnv = From pat In tnv Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
         Select pats.Sum(AddressOf DaysOfVerordnungen)
        Dim daysVoll = From pat In voll Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
         Select pats.Sum(AddressOf DaysOfVerordnungen)
        Dim daysVoll2 = From pat In tnv2 Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
         Select pats.Sum(AddressOf DaysOfVerordnungen)

        ' Each of these per-patient sums is deferred. Every Count, Average or Sum below enumerates
        ' it again and repeats the helper's database queries for each prescription.
        Dim BesucheTV As IEnumerable(Of Integer) = From pat In voll
                 Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                    Select pats.Sum(AddressOf BesucheInVerodnung)
        Dim BesucheTV2 As IEnumerable(Of Integer) = From pat In tnv2
                 Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                    Select pats.Sum(AddressOf BesucheInVerodnung)
        ' EinsatzTyp is set to 0 before the emergency-doctor queries and to 1 before the
        ' hospital-admission queries. The helpers pass the kind explicitly to
        ' ExterneLeistungenInVerordnung.
        EinsatzTyp = 0
        Dim notarztEinsaetzeTV As IEnumerable(Of Integer) = From pat In voll
               Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                   Select pats.Sum(AddressOf NotarztEinsaetzeInVerodnung)
        Dim notarztEinsaetze2 As IEnumerable(Of Integer) = From pat In tnv2
               Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                   Select pats.Sum(AddressOf NotarztEinsaetzeInVerodnung)
        EinsatzTyp = 1
        Dim KHEinweisungenTV As IEnumerable(Of Integer) = From pat In voll
               Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                   Select pats.Sum(AddressOf KHEinweisungInVerodnung)
        Dim KHEinweisungen2 As IEnumerable(Of Integer) = From pat In tnv2
               Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                   Select pats.Sum(AddressOf KHEinweisungInVerodnung)
        ' ByGrossVerordnung narrows the masid > 2 list to masid 3 and 4.
        Dim allXTV = nurKoordination.Where(AddressOf ByGrossVerordnung).ToList
        Dim Anfahrtweg = From pat In allXTV Group By pat.tblVerordnungsZyklen.voz_patID Into pats = Group
                    Select pats.Average(AddressOf AnfahrtswegInVerodnung)
        ' Each figure defaults to "0" and is only replaced when its sequence is non-empty, because
        ' Average throws on an empty sequence.
        Dim avKKTV As String = "0"
        Dim avKKTV2 As String = "0"
        Dim avKKV As String = "0"
        Dim avBesuchTV As String = "0"
        Dim avBesuchV As String = "0"

        Dim avNotaTV As String = "0"
        Dim avKHTV As String = "0"
        Dim avANFTV As String = "0"
        Dim NotaTVges As String = "0"
        Dim notaTV2ges As String = "0"
        Dim KHTVges As String = "0"
        Dim KHtv2ges As String = "0"
        Dim avNota2 As String = "0"
        Dim avKH2 As String = "0"

        ' "0.#" prints at most one decimal, e.g. 7.46 becomes "7.5" and 12.0 becomes "12".
        If daysTnv.Count > 0 Then avKKTV = daysTnv.Average.ToString("0.#")
        If daysVoll.Count > 0 Then avKKV = daysVoll.Average.ToString("0.#")
        If daysVoll2.Count > 0 Then avKKTV2 = daysVoll2.Average.ToString("0.#")
        If BesucheTV.Count > 0 Then avBesuchTV = BesucheTV.Average.ToString("0.#")
        If BesucheTV2.Count > 0 Then avBesuchV = BesucheTV2.Average.ToString("0.#")

        If notarztEinsaetzeTV.Count > 0 Then
            avNotaTV = notarztEinsaetzeTV.Average.ToString("0.#")
            NotaTVges = notarztEinsaetzeTV.Sum.ToString("0.#")
        End If
        If notarztEinsaetze2.Count > 0 Then
            avNota2 = notarztEinsaetze2.Average.ToString("0.#")
            notaTV2ges = notarztEinsaetze2.Sum.ToString("0.#")
        End If
        If KHEinweisungenTV.Count > 0 Then
            avKHTV = KHEinweisungenTV.Average.ToString("0.#")
            KHTVges = KHEinweisungenTV.Sum.ToString("0.#")
        End If
        If KHEinweisungen2.Count > 0 Then
            avKH2 = KHEinweisungen2.Average.ToString("0.#")
            KHtv2ges = KHEinweisungen2.Sum.ToString("0.#")
        End If


        If Anfahrtweg.Count > 0 Then
            avANFTV = Anfahrtweg.Average.ToString("0.#")
        End If
        Dim kontakte As String = "0"

        If tnv.Count > 0 Then
            ' Unlike the other averages, this one is taken per prescription, not per patient, over
            ' the masid 2 prescriptions.
            kontakte = tnv.Average(AddressOf KontakteInVerodnung).ToString("0.#")
        End If

        ' If building this block throws, the message is shown and the lines appended so far stay
        ' in the parameter.
        Try

            anzeigeLeistungszahlen += "Nur Koordination: " & Tab5 & Tab4 & "&Oslash; Koordinationsdauer[d]: <u>" & avKKTV & "</u>"
            anzeigeLeistungszahlen += "&#9;&#9;" & "&Oslash; Kontakte [n]: <u>" & kontakte & "</u><br>"
            anzeigeLeistungszahlen += "&Oslash; Behandlungsdauer[d]: " & Tab5 & "&#9;&#9;" & "Teilversorgung: <u>" & Tab4 & avKKV & "</u>"
            anzeigeLeistungszahlen += "&#9;Vollversorgung:  <u>" & avKKTV2 & "</u><br>"
            anzeigeLeistungszahlen += "&Oslash; Anzahl Besuche[n]: " & Tab5 & "&#9;&#9;" & "Teilversorgung: <u>" & Tab4 & avBesuchTV & "</u>"
            anzeigeLeistungszahlen += "&#9;&#9;" & "Vollversorgung:  <u>" & avBesuchV & "</u><br>"
            anzeigeLeistungszahlen += "&Oslash; Anzahl Notarzteinsätze[n]: (" & NotaTVges & "/" & notaTV2ges & ")" & Tab5 & "Teilversorgung: <u>" & Tab4 & avNotaTV & "</u>"
            anzeigeLeistungszahlen += "&#9;&#9;" & "Vollversorgung:  <u>" & avNota2 & "</u><br>"
            anzeigeLeistungszahlen += "&Oslash; Anzahl KH-Einweisungen[n]: (" & KHTVges & "/" & KHtv2ges & ")" & Tab4 & "&#9;Teilversorgung: <u>" & Tab4 & avKHTV & "</u>"
            anzeigeLeistungszahlen += "&#9;&#9;" & "Vollversorgung:  <u>" & avKH2 & "</u><br>"
            anzeigeLeistungszahlen += "&Oslash; Anfahrtsweg in Teil- oder Vollversorgung[km]: " & Tab5 & Tab5 & "&#9;&#9;"
            anzeigeLeistungszahlen += "<u>" & avANFTV & "</u><br>"
        Catch ex As Exception
            msg(DialogArt.Benutzerinformation, ex.Message)
        End Try
        Dim Leistungszahlen As New DiscreteParameter(rptStatistik, "leistungszahlen", anzeigeLeistungszahlen)
        ' The approved line counts voi_stvid 3 or 6. The partly approved line counts 6 alone and
        ' the rejected line counts 5, so partly approved prescriptions also appear in the approved
        ' total.
        anzahlVerord = (From x In allVerordnungen Where x.voi_stvid = 3 Or x.voi_stvid = 6).Count.ToString
        Dim First As String = (From x In allVerordnungen Where x.voi_stvid = 6).Count.ToString
        Dim part As String = (From x In allVerordnungen Where x.voi_stvid = 5).Count.ToString
        Dim verguetungGrouptext As String

        verguetungGrouptext = "Anzahl der genehmigten SAPV-Verordnungen" & underlinedn_a & Tab & anzahlVerord & UnderLineOff
        verguetungGrouptext += "&#9;davon teilweise genehmigt" + underlinedn_a & "&#9;&#9;&#9;&#9;" & First & UnderLineOff
        verguetungGrouptext += "Anzahl der abgelehnten SAPV-Verordnungen" & underlinedn_a & Tab & part & UnderLineOff


        verguetungGrouptext += "Anzahl verzögerter Zahlungseingänge" + underlinedn_a & "&#9;&#9;&#9;" & currentStatistik.staAnzahlZahlungsVerzoegerung.ToString & UnderLineOff
        Dim verguetungen As New DiscreteParameter(rptStatistik, "verguetungen", verguetungGrouptext)
        Dim ArztParameter As New DiscreteParameter(rptStatistik, "Arzt", Heimatadresse.Ansprechpartner)
        Me.Text = "Jahresstatistik"
        ' The viewer receives the report before the parameter values are written. All ten
        ' parameters are written only after every string is complete.
        Me.CrystalReportViewer.ReportSource = rptStatistik

        BetriebsNummer.SetReportValues()
        InstitutsKZ.SetReportValues()
        Betriebsstätte.SetReportValues()
        JahrParameter.SetReportValues()
        AngabenTeam.SetReportValues()
        zusätzlichesAngebot.SetReportValues()
        sterbeortegefunden.SetReportValues()
        Leistungszahlen.SetReportValues()
        ArztParameter.SetReportValues()
        verguetungen.SetReportValues()

        ' The cursor goes back to default only here, at the end of the normal path.
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Died while a Teil- (masid 3) or Vollversorgung (masid 4) prescription ran, death day
    ''' included.
    ''' </summary>
    Private Function TodInTV_VV(ByVal p As tblPatienten) As Boolean
        Dim tod As Date = p.patSterbedatum.Value.Date
        ' Both ends are inclusive. For example, a Vollversorgung from 1 March to 10 March with
        ' death on 10 March returns True, and death on 11 March returns False.
        Return p.tblVerordnungsZyklen.Any(Function(z) z.tblVerordnungen.Any(Function(vo) ByGrossVerordnung(vo) _
                                              And vo.voiDatumBeginn.Date <= tod And vo.voiDatumEnde.Date >= tod))
    End Function

    ''' <summary>
    ''' text count times; nothing for a count below 1.
    ''' </summary>
    Private Function str_repeat(ByVal text As String, ByVal count As Integer) As String
        If count < 1 Then Return ""
        ' Repeat and Concat join the copies, e.g. ("_", 3) gives "___".
        Return String.Concat(Enumerable.Repeat(text, count))
    End Function

    Private Function DaysOfVerordnungen(ByVal vo As tblVerordnungen) As Integer
        Return clsLeistungsnachweis.DaysInVerordnungen(vo)
    End Function

    ''' <summary>
    ''' The patient's care notes (contacts) from the prescription's first to its last day, cut at
    ''' an earlier death.
    ''' </summary>
    Private Function VerlaufInVerordnung(ByVal vo As tblVerordnungen) As IQueryable(Of tblVerlauf)
        ' Each call opens a new data context, and the returned query is still deferred. A caller's
        ' Where and Count are added to it and run in the database as one query.
        Dim db As New PersonenDataContext
        Dim patid As Integer = vo.tblVerordnungsZyklen.voz_patID
        Dim von As Date = vo.voiDatumBeginn.Date
        Dim bis As Date = clsLeistungsnachweis.Enddate(vo)
        ' Notes are matched by patient and by vlfDatumVon's date within the inclusive range; a
        ' note's end date is not checked.
        Return From v In db.tblVerlauf Where v.vlf_patid = patid And v.vlfDatumVon.Value.Date >= von And v.vlfDatumVon.Value.Date <= bis
    End Function

    Private Function KontakteInVerodnung(ByVal vo As tblVerordnungen) As Integer
        ' Every care note in the range counts as one contact, whatever its kind.
        Return VerlaufInVerordnung(vo).Count
    End Function

    Private Function BesucheInVerodnung(ByVal vo As tblVerordnungen) As Integer
        ' Only notes flagged as home visits are counted; the filter becomes part of the database
        ' query.
        Return VerlaufInVerordnung(vo).Where(Function(v) v.vlfHausbesuch = True).Count
    End Function

    ''' <summary>
    ''' Mean distance in km of the home visits during the prescription; 0 without any.
    ''' </summary>
    Private Function AnfahrtswegInVerodnung(ByVal vo As tblVerordnungen) As Double
        Dim km = (From v In VerlaufInVerordnung(vo) Where v.vlfHausbesuch = True Select v.vlfKilometer).ToList
        If km.Count = 0 Then Return 0
        ' A null distance counts as 0 but still counts in the mean. For example, 10, null and 20
        ' give 10.
        Return km.Average(Function(x) CDbl(If(x, 0)))
    End Function

    ''' <summary>
    ''' Outside services of the patient's during the prescription, of the kind freart (0
    ''' Notarzteinsatz, 1 Krankenhauseinweisung).
    ''' </summary>
    Private Function ExterneLeistungenInVerordnung(ByVal vo As tblVerordnungen, ByVal freart As Integer) As Integer
        ' Opens its own data context and counts the matching rows in the database. von is the
        ' start date's day and bis comes from clsLeistungsnachweis.Enddate, both inclusive.
        Dim db As New PersonenDataContext
        Dim patid As Integer = vo.tblVerordnungsZyklen.voz_patID
        Dim von As Date = vo.voiDatumBeginn.Date
        Dim bis As Date = clsLeistungsnachweis.Enddate(vo)
        Return (From x In db.tblExterneLeistungen Where x.fre_patid = patid And x.freart = freart _
                                                  And x.freDatum.Date >= von And x.freDatum.Date <= bis).Count
    End Function

    Private Function NotarztEinsaetzeInVerodnung(ByVal vo As tblVerordnungen) As Integer
        ' Kind 0 stands for Notarzteinsatz, according to the summary of
        ' ExterneLeistungenInVerordnung.
        Return ExterneLeistungenInVerordnung(vo, 0)
    End Function

    Private Function KHEinweisungInVerodnung(ByVal vo As tblVerordnungen) As Integer
        ' Kind 1 stands for Krankenhauseinweisung, according to the summary of
        ' ExterneLeistungenInVerordnung.
        Return ExterneLeistungenInVerordnung(vo, 1)
    End Function

    ''' <summary>
    ''' Teil- or Vollversorgung (masid 3 or 4), the prescriptions with trips to the patient.
    ''' </summary>
    Private Function ByGrossVerordnung(ByVal vo As tblVerordnungen) As Boolean
        ' A null voi_masid is treated as 0 and so returns False.
        Dim masid As Integer = If(vo.voi_masid, 0)
        Return masid = 3 Or masid = 4
    End Function

End Class
