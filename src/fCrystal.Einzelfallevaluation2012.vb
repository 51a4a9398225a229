' Builds the single-case evaluation report for one prescription cycle and shows it in the form's
' Crystal Reports viewer. The method loads the cycle's earliest prescription, fills the evaluation
' view into a typed dataset, and derives many display strings from the cycle, its patient and the
' course entries. These strings cover age, symptom columns, time shares, patient wishes, end of
' care and place of death. Each string is wrapped in a named report parameter and applied once the
' report is bound to the viewer. In batch mode (IsStapel) problems are appended to
' StapelfehlerText instead of shown in dialogs.
Imports dradedor.pallicareDataContext
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Data.Linq
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Collections.ObjectModel
Imports dradedor._SAPV_QUATALINDataSetTableAdapters
Imports dradedor.AnwendungsDatenDataSetTableAdapters

Partial Public Class fCrystal
    Inherits Form


    ''' <summary>
    ''' generiert einen Bericht über einen Patienten für das Team und das Netzwerk
    ''' </summary>
    Public Sub SetReportEinzelfallEvaluaion2012(ByVal vozid As Integer)
        ' All LINQ queries below go through this one context, so the navigation properties used
        ' later (tblVerordnungsZyklen, tblPatienten, tblAnswers) load lazily from it.
        Dim mDB As New PersonenDataContext
        Dim VerlaufAdapter As New dradedor._SAPV_QUATALINDataSetTableAdapters.viwEinzelfallEvaluation_ITableAdapter
        Dim VerlaufTable As New _SAPV_QUATALINDataSet.viwEinzelfallEvaluation_IDataTable
        Dim eFV2012 As New rptEinzelfallevaluation2012
        Dim ds As New _SAPV_QUATALINDataSet

        ' Placeholder only; it is replaced by the symptom collection once the age has been
        ' computed.
        Dim c As New Collection
        ReportName = "Einzelfallevaluation2012"
        Me.Text = "Einzelfallevaluation 2012"
        ' The wait cursor is reset at the end of the method; the early exits below leave it
        ' unchanged.
        Me.Cursor = Cursors.WaitCursor

        '20170308
        Dim tblVO = mDB.tblVerordnungen
        Dim tblMS = mDB.tblMassnahmen

        ' The inner join keeps only prescriptions that have a matching Massnahmen row. Ordering by
        ' start date makes the first result the earliest prescription of the cycle.
        Dim qVO = From v In tblVO
                   Join mas In tblMS On v.voi_masid Equals mas.masid
                   Order By v.voiDatumBeginn
                   Where v.voi_vozid = vozid
                   Select v

        Dim vo As tblVerordnungen
        Dim vozyklus As tblVerordnungsZyklen
        Dim Massnahmen As String = ""
        Dim patienten_dataid As Integer = 0

        ' The Count and FirstOrDefault calls each run their own query. When nothing matches,
        ' Cancel is set and the method returns before any report work; the dialog is suppressed in
        ' batch mode.
        If qVO.Count > 0 Then
            vo = qVO.FirstOrDefault
            ' The cycle and patient id taken from this first prescription drive every later lookup
            ' of course entries and symptoms.
            vozyklus = vo.tblVerordnungsZyklen
            patienten_dataid = vo.tblVerordnungsZyklen.voz_patID
            Massnahmen = vo.tblMassnahmen.masText
        Else
            If Not IsStapel Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Patient hat im laufenden Fall keine Verordnungen, eine Evaluation ist nicht möglich, sorry!")
            End If
            Me.Cancel = True
            Exit Sub
        End If

        'Verordnende Instanz
        Dim Erstkontakt As String = "n.a."
        ' Any failure along this navigation chain, such as a missing patient or instance, leaves
        ' the default "n.a.".
        Try
            Erstkontakt = vo.tblVerordnungsZyklen.tblPatienten.tblVerordnendeInstanten.vinBezeichnung
        Catch ex As Exception

        End Try
        Dim keinEkInfo As String = Defaults.KommentarUpps & "Bei diesem Patienten  sind zwei Diagnosen als Hauptdiagnosen (oder gar keine???) angekreuzt. " & _
                           "Möglicherweise ist auch keine Erstverordnung gekennzeichnet. Bitte korrigieren Sie das. Eine Auswertung führt so zu falschen Ergebnissen. Danke!"
        ' A failing Fill is reported with the hint text plus the exception message. In batch mode
        ' the patient's name is logged instead. Here the form is closed, not merely cancelled.
        Try
            VerlaufAdapter.Fill(ds.viwEinzelfallEvaluation_I, vozid)
            VerlaufTable = ds.viwEinzelfallEvaluation_I
        Catch ex As Exception
            If Not IsStapel Then
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, keinEkInfo & ex.Message)
            Else
                StapelfehlerText &= vo.tblVerordnungsZyklen.tblPatienten.tblpersonen.perName1 & " hat zwei Hauptdiagnosen." & vbCrLf
            End If
            Me.Close()
            Exit Sub
        End Try

        ' An empty view result is treated like the failure above. The patient number is fetched
        ' defensively so that the batch log still gets an entry.
        If VerlaufTable.Count = 0 Then
            If IsStapel Then
                Dim patnummer As String = "nicht nachvollziehbare Patientennummer"
                Try
                    patnummer = vo.tblVerordnungsZyklen.tblPatienten.patNummer
                Catch ex As Exception

                End Try


                StapelfehlerText &= vbCrLf & "Patient Nummer " & patnummer & vbCrLf & keinEkInfo & vbCrLf & vbCrLf
            Else
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, keinEkInfo)
            End If
            Me.Cancel = True
            Exit Sub
        End If

        Dim strAlter As String = ""
        Dim intAlter As Integer

        ' DateDiff with DateInterval.Year counts calendar-year boundaries only. The check below
        ' subtracts one when the birthday has not yet come around by the cycle start. Example:
        ' DateDiff gives 62, but the birthday is in September and the start is in March. Adding 62
        ' years lands after the start, so the age becomes 61.
        intAlter = CInt(DateDiff(DateInterval.Year, vozyklus.tblPatienten.patGeburtstag, vozyklus.vozDatumBeginn))
        If DateAdd(DateInterval.Year, CDbl(intAlter), vozyklus.tblPatienten.patGeburtstag) > vozyklus.vozDatumBeginn Then
            intAlter = intAlter - 1
        End If
        strAlter = "<b>Alter:</b> " & intAlter & " Jahre    <b>Beginn der SAPV:</b>  " & vozyklus.vozDatumBeginn.Date.ToShortDateString
        ' Symptoms are looked up by string key. Collection.Item throws if a key is absent, so
        ' these keys must match those the symptom collection adds.
        c = New Syptoms(vozid, patienten_dataid, True).SymptomeCollection

        Dim strSx As String = ""
        Dim strRechts As String = ""
        Dim strKptUnten As String = ""
        Dim strKptRechts As String = ""

        'linke Spalte oben
        Dim sx As Symptom = CType(c.Item("Schmerzsymptomatik"), Symptom)
        ' Each group is rendered by AddSymptomToText2012 and concatenated into one of four column
        ' strings. The boolean and the count passed differ per group and are kept as given here.
        strSx = AddSymptomToText2012(sx, True, 6)

        sx = CType(c.Item("NeuroPsychoSymptomatik"), Symptom)
        strSx = strSx & AddSymptomToText2012(sx, True, 2)

        sx = CType(c.Item("UlzerWundenTumore"), Symptom)
        strSx = strSx & AddSymptomToText2012(sx, True, 3)

        'rechte Spalte oben
        sx = CType(c.Item("gastrotestinaleSymptomatik"), Symptom)
        strRechts = strRechts & AddSymptomToText2012(sx, True, 4)

        sx = CType(c.Item("UroGenitaleSymptomatik"), Symptom)
        strRechts = strRechts & AddSymptomToText2012(sx, True, 5)

        sx = CType(c.Item("RespiratKardialSymptomatik"), Symptom)
        strRechts = strRechts & AddSymptomToText2012(sx, True, 3)

        'linke Spalte unten
        sx = CType(c.Item("EthikKonflikte"), Symptom)
        strKptUnten = AddSymptomToText2012(sx, True, 5)

        sx = CType(c.Item("PalliativmedizinPflege"), Symptom)
        strKptUnten = strKptUnten & AddSymptomToText2012(sx, False, 3)

        sx = CType(c.Item("sozialRechtlProbleme"), Symptom)
        strKptUnten = strKptUnten & AddSymptomToText2012(sx, False, 4)

        sx = CType(c.Item("UnterstuetzungBetreuungsnetz"), Symptom)
        strKptUnten = strKptUnten & AddSymptomToText2012(sx, True, 3)


        'rechte Spalte unten
        sx = CType(c.Item("ksgKrisePatient"), Symptom)
        strKptRechts = AddSymptomToText2012(sx, True, 4)

        sx = CType(c.Item("UnterstBezugssystem"), Symptom)
        strKptRechts = strKptRechts & AddSymptomToText2012(sx, False, 1)

        sx = CType(c.Item("SicherungWohnumgebung"), Symptom)
        strKptRechts = strKptRechts & AddSymptomToText2012(sx, False, 3)

        sx = CType(c.Item("Sonstige"), Symptom)
        ' "Sonstige" is added only when it has text. Text over 40 characters is cut to 39 plus
        ' "...", giving 42 characters.
        If sx.text.Length > 0 Then
            If sx.text.Length > 40 Then
                sx.text = sx.text.Substring(0, 39) & "..."
            End If
            ' The count shrinks as the text grows. Length 42 gives (0/4)+1 = 1. Length 10 gives
            ' 8+1 = 9. Length 12 gives 7.5+1 = 8.5, which CInt rounds to even, giving 8.
            Dim iSo As Integer = CInt(((42 - sx.text.Length) / 4) + 1)
            strKptRechts = strKptRechts & AddSymptomToText2012(sx, True, iSo)
        End If
        sx = Nothing

        ' Both helpers work from the cycle id alone, independently of the strings built above.
        Dim anzVerordnungen = AnzahlVerordnungsText(vozid)

        Dim strNebendg As String = Nebendiagnosen(vozid)

        '20170308
        Dim qVL = From v In mDB.tblVerlauf
                  Where v.vlf_patid = patienten_dataid
                  Select v
        ' The three sums cover all course entries of the patient, not only those of this cycle.
        ' GetValueOrDefault turns a null sum (no entries or all nulls) into 0.
        Dim anzTageVZ_ST As Double = qVL.Sum(Function(x) x.vlfZeitPatient).GetValueOrDefault
        Dim anzTageVZ_ZA As Double = qVL.Sum(Function(x) x.vlfZeitAngehoerige).GetValueOrDefault
        Dim anzTageVZ_Sys As Double = qVL.Sum(Function(x) x.vlfZeitSystemisch).GetValueOrDefault
        Dim vgVZ = anzTageVZ_ST + anzTageVZ_ZA + anzTageVZ_Sys
        ' Each share is its sum over the total of all three. Example: 30, 15 and 5 give a total of
        ' 50 and so 60.00 %, 30.00 % and 10.00 %. The "00.00" format pads to two integer digits,
        ' so 5 prints as "05.00".
        Dim anzTageVZ_ST_P As Double = anzTageVZ_ST * 100 / vgVZ
        Dim anzTageVZ_ZA_P As Double = anzTageVZ_ZA * 100 / vgVZ
        Dim anzTageVZ_Sys_P As Double = anzTageVZ_Sys * 100 / vgVZ
        'Prozentualer Anteil am Verordnungszyklus
        Dim anteilZeitST As String = Format(anzTageVZ_ST_P, "00.00") & " %"
        Dim anteilZeitZA As String = Format(anzTageVZ_ZA_P, "00.00") & " %"
        Dim anteilZeitSys As String = Format(anzTageVZ_Sys_P, "00.00") & " %"
        ' These cycle values are converted with CInt and then implicitly to strings for the report
        ' parameters.
        Dim strPPR As String = CInt(vozyklus.vozPalliativeRehabilitation)
        Dim strSLind As String = CInt(vozyklus.vozSymptomlinderung)
        Dim keinKH As String = CInt(vozyklus.vozKeinKrankenhaus)
        Dim keinLebsVerlaeng As String = CInt(vozyklus.vozKeineLebensverlaengerndenMassnahmen)
        Dim keinInRuheGelassen As String = CInt(vozyklus.vozInRuhegelassenwerden)
        Dim keinSelbst As String = CInt(vozyklus.vozSelbstbestimmung)
        Dim strSonstiges As String = "<b>Sonstiges:</b> "

        Dim strWunschIdentisch As String = vozyklus.tblAnswers.ansText
        Dim strWunschrealisierbar As String = vozyklus.tblAnswers1.ansText
        ' A free-text wish longer than 70 characters is cut to 70 plus "...". Its level is
        ' appended after the bold label in both cases.
        If Not vozyklus.vozPatientenWunsch Is Nothing Then
            If vozyklus.vozPatientenWunsch.Length > 70 Then
                strSonstiges = strSonstiges & "<b>" & vozyklus.vozPatientenWunsch.Substring(0, 70) & "...:  </b>" & vozyklus.vozPatientenWunschLevel
            Else
                strSonstiges = strSonstiges & "<b>" & vozyklus.vozPatientenWunsch & ":  </b>" & vozyklus.vozPatientenWunschLevel
            End If
        End If

        ' When "no statement" is flagged, every wish field is overwritten with "--". This also
        ' replaces any Sonstiges text built just above.
        If vozyklus.vozPatientenWunschOhneAngabe Then
            strPPR = "--"
            strSLind = "--"
            keinKH = "--"
            keinLebsVerlaeng = "--"
            keinInRuheGelassen = "--"
            keinSelbst = "--"
            strWunschIdentisch = "--"
            strWunschrealisierbar = "--"
            strSonstiges = "Keine Angabe"
        End If

        'End date
        Dim enDate As Date
        ' The end date is the earliest of now, the cycle end and the death date, whichever of
        ' these exist.
        enDate = Now
        If Not vozyklus.vozDatumEnde Is Nothing Then
            enDate = CDate(IIf(vozyklus.vozDatumEnde < Now, vozyklus.vozDatumEnde, Now))
        End If
        If Not vozyklus.tblPatienten.patSterbedatum Is Nothing Then
            If vozyklus.tblPatienten.patSterbedatum.Value.Date < enDate Then
                enDate = vozyklus.tblPatienten.patSterbedatum.Value
            End If
        End If

        Dim StartDate As Date = vozyklus.vozDatumBeginn

        ' This counts home-visit course entries whose from and to dates fall inside the start to
        ' end window, compared by date only. The count is then passed on to MakeWeitereAngaben.
        Dim intFallTage = (From x In qVL Where x.vlfHausbesuch _
                             And x.vlfDatumVon.Value.Date >= StartDate.Date And x.vlfDatumBis.Date <= enDate.Date).Count

        'Determine cause for end of care
        Dim enCause As String = vozyklus.tblPatientenWunschErfuellt?.pweText
        Dim strDen As String = "noch nicht beendet"
        ' An open cycle shows "noch nicht beendet" instead of an end date.
        If Not vozyklus.vozDatumEnde Is Nothing Then
            strDen = vozyklus.vozDatumEnde.Value.ToShortDateString
        End If
        Dim PflegeBeend As String = "<b>Beendigung der SAPV am:</b> " & strDen & " <b>wegen:   </b>"
        Dim strPflegeAbschluss As String = "<b>Pflegestufe bei Abschluss:</b>  " & vozyklus.vozPflegestufeEnde
        Dim strSterbeort As String = ""
        Dim strWeitereAngaben As String = ""
        Dim strVerlegungOrt As String = "n.a."
        ' Defaults to "n.a." when the cycle has no linked Massnahmen row.
        If Not vozyklus.tblMassnahmen Is Nothing Then
            strVerlegungOrt = vozyklus.tblMassnahmen.masText
        End If


        ' End reasons are independent flags, so several can be appended. They appear in this fixed
        ' order, separated by spaces.
        With vozyklus
            If .vozKausalerTherapieEinsatz Then
                PflegeBeend = PflegeBeend & "Kausaler TherapieEinsatz "
            End If
            If .vozStabilisierung Then
                PflegeBeend = PflegeBeend & "Stabilisierung "
            End If
            If .vozKeinSAPVBedarf Then
                PflegeBeend = PflegeBeend & "Kein SAPV-Bedarf "
            End If
            If .vozVerlegung Then
                PflegeBeend = PflegeBeend & "Verlegung "
            End If
            If .vozVerstorben Then
                PflegeBeend = PflegeBeend & "verstorben "
            End If
            If .vozAblaufVerordnung Then
                PflegeBeend = PflegeBeend & "Ablauf der Verordnung "
            End If
            If .vozGrundSonstiges Then
                PflegeBeend = PflegeBeend & "Sonstiges (" & .vozGrundEndeSonstiges & ")"
            End If
            If .vozPflegestufeEndeBeantragt Then
                strPflegeAbschluss = strPflegeAbschluss & " (beantragt)"
            Else
                strPflegeAbschluss = strPflegeAbschluss & " (nicht beantragt)"
            End If
            strSterbeort = MakeSterbeort(vozyklus, True)
            strWeitereAngaben = MakeWeitereAngaben(vozyklus, patienten_dataid, intFallTage, True)
        End With

        ' Each parameter pairs the report with a parameter name that must exist in
        ' rptEinzelfallevaluation2012, together with the value computed above.
        Dim disBetriebsnummer As New DiscreteParameter(eFV2012, "BetriebsNummer", Heimatadresse.Betriebsstaettennummer)
        Dim disInstitutskennzeichen As New DiscreteParameter(eFV2012, "InstitutsKZ", Heimatadresse.Institutskennzeichen)
        Dim disVrordnungen As New DiscreteParameter(eFV2012, "AnzVerordnungen", anzVerordnungen)
        Dim disNebenDiag As New DiscreteParameter(eFV2012, "NebenDiagnosen", strNebendg)
        Dim disMassn As New DiscreteParameter(eFV2012, "Massnahmen", Massnahmen)
        Dim disErstkontakt As New DiscreteParameter(eFV2012, "Erstkontakt", Erstkontakt)
        Dim disSympsLinks As New DiscreteParameter(eFV2012, "SymptomeLinks", strSx)
        Dim disSympsRechts As New DiscreteParameter(eFV2012, "SymptomeRechts", strRechts)
        Dim disWeiteresSympsLinks As New DiscreteParameter(eFV2012, "weitereSymptomeLinks", strKptUnten)
        Dim disWeiteresSympsRechts As New DiscreteParameter(eFV2012, "weitereSymptomeRechts", strKptRechts)
        Dim disAnPat As New DiscreteParameter(eFV2012, "ampatient", anteilZeitST)
        Dim disAnAngeh As New DiscreteParameter(eFV2012, "anangehoerige", anteilZeitZA)
        Dim disSystem As New DiscreteParameter(eFV2012, "systemisch", anteilZeitSys)
        Dim disPatWunschErf As New DiscreteParameter(eFV2012, "PatwunschErfuellt", enCause)
        Dim disBeendWegen As New DiscreteParameter(eFV2012, "BeendigungWegen", PflegeBeend)
        Dim disPFlArtFromOut As New DiscreteParameter(eFV2012, "PflegeAbschluss", strPflegeAbschluss)
        Dim disSterbeort As New DiscreteParameter(eFV2012, "Sterbeort", strSterbeort)
        Dim disArzt As New DiscreteParameter(eFV2012, "Arzt", Heimatadresse.Ansprechpartner)
        Dim disWeitereAng As New DiscreteParameter(eFV2012, "WeitereAngaben", strWeitereAngaben)
        Dim disAlter As New DiscreteParameter(eFV2012, "Alter", strAlter)
        Dim disPalRehab As New DiscreteParameter(eFV2012, "palRehab", strPPR)
        Dim disSymptomlind As New DiscreteParameter(eFV2012, "Symptomlinderung", strSLind)
        Dim disKeinKR As New DiscreteParameter(eFV2012, "KeinKrankenhaus", keinKH)
        Dim disKeineLebsVerlaeng As New DiscreteParameter(eFV2012, "KeineLebensVerlaengerung", keinLebsVerlaeng)
        Dim disRuhegelassen As New DiscreteParameter(eFV2012, "InRuheGelassen", keinInRuheGelassen)
        Dim disSelbstbestimmung As New DiscreteParameter(eFV2012, "Selbstbestimmung", keinSelbst)
        Dim disKeineAngabe As New DiscreteParameter(eFV2012, "KeineAngabe", strSonstiges)
        Dim disWunsch As New DiscreteParameter(eFV2012, "WunschIdentisch", strWunschIdentisch)
        Dim disWunschRelisierbar As New DiscreteParameter(eFV2012, "Wunschrealisierbar", strWunschrealisierbar)
        Dim disTatsaechlichSAPV As New DiscreteParameter(eFV2012, "tatsaechlichSAPV", strVerlegungOrt)


        ' Crystal Reports margins are given in twips (1/1440 inch), so 1000 and 600 are about 0.69
        ' and 0.42 inch.
        Dim pm As New PageMargins
        Dim lMargin As Integer = 1000
        Dim tMargin As Integer = 600
        pm.leftMargin = lMargin
        pm.topMargin = tMargin
        ' The margins are applied to the report instance after CheckExternalReport runs on it.
        CheckExternalReport(eFV2012, eFV2012.FullResourceName)
        eFV2012.PrintOptions.ApplyPageMargins(pm)


        ' The dataset filled from the evaluation view is the report's only data source. Everything
        ' else reaches the report through the parameters below.
        eFV2012.SetDataSource(ds)
        CrystalReportViewer.ReportSource = eFV2012

        ' Parameter values are applied only after the data source is set and the report is
        ' attached to the viewer.
        disBetriebsnummer.SetReportValues()
        disInstitutskennzeichen.SetReportValues()
        disVrordnungen.SetReportValues()
        disNebenDiag.SetReportValues()
        disMassn.SetReportValues()
        disErstkontakt.SetReportValues()
        disSympsLinks.SetReportValues()
        disSympsRechts.SetReportValues()
        disWeiteresSympsLinks.SetReportValues()
        disWeiteresSympsRechts.SetReportValues()
        disAnPat.SetReportValues()
        disAnAngeh.SetReportValues()
        disSystem.SetReportValues()
        disPatWunschErf.SetReportValues()
        disBeendWegen.SetReportValues()
        disPFlArtFromOut.SetReportValues()
        disSterbeort.SetReportValues()
        disArzt.SetReportValues()
        disWeitereAng.SetReportValues()
        disAlter.SetReportValues()
        disPalRehab.SetReportValues()
        disSymptomlind.SetReportValues()
        disKeinKR.SetReportValues()
        disKeineLebsVerlaeng.SetReportValues()
        disRuhegelassen.SetReportValues()
        disSelbstbestimmung.SetReportValues()
        disKeineAngabe.SetReportValues()
        disWunsch.SetReportValues()
        disWunschRelisierbar.SetReportValues()
        disTatsaechlichSAPV.SetReportValues()

        ' Keeping the configured report in this field makes it available to other members of the
        ' form after the method returns.
        ReportEFV2012 = eFV2012
        Cursor = Cursors.Default

    End Sub

End Class
