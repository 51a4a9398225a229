' Builds the single-case evaluation report for one prescription cycle (vozid) and shows it in the
' form's Crystal Reports viewer. It first checks that the cycle has prescriptions and fills the
' typed dataset view for the cycle. It then assembles HTML-style text fragments for the report
' parameters: symptoms at start and end (via Syptoms and AddSymptomToText), prescription counts
' per measure, secondary diagnoses, time shares, care network names and end-of-care details. In
' batch mode (IsStapel) problems are appended to StapelfehlerText instead of being shown in a
' message box. Each helper opens its own PersonenDataContext and queries by vozid or patID.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class fCrystal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On a cycle without prescriptions, or with an empty evaluation view, it sets Cancel and
    ''' returns; if the view cannot be filled it closes the form. The report is built and attached
    ''' only when the cycle record exists.
    ''' </summary>
    Public Sub SetReportEinzelfallEvaluaion(ByVal vozid As Integer)


        Dim dtx As New PersonenDataContext
        Dim ta As New _SAPV_QUATALINDataSetTableAdapters.viwEinzelfallEvaluation_ITableAdapter
        Dim _dt As New _SAPV_QUATALINDataSet.viwEinzelfallEvaluation_IDataTable
        REportName = "Einzelfallevaluation"

        Dim r As New rptEinzelfallevaluation
        Dim _ds As New _SAPV_QUATALINDataSet
        Dim col As New Collection

        Me.Text = "Einzelfallevaluation"
        Me.Cursor = Cursors.WaitCursor
        ' The join keeps only prescriptions that have a measure, and sorting by start date makes
        ' FirstOrDefault the earliest prescription.
        Dim query = (From v In dtx.tblVerordnungen _
                     Join mas In dtx.tblMassnahmen On v.voi_masid Equals mas.masid _
                     Order By v.voiDatumBeginn _
                     Where v.voi_vozid = vozid _
                     Select v)

        Dim Massnahmen As String = ""
        Dim patID As Integer = 0
        Dim p As tblVerordnungen
        ' The patient ID and the measure text both come from the earliest prescription, so
        ' Massnahmen holds that one measure's text only.
        If query.Count > 0 Then
            p = query.FirstOrDefault
            patID = p.tblVerordnungsZyklen.voz_patID
            Massnahmen = p.tblMassnahmen.masText
        Else
            ' In batch mode nothing is shown for this case, but Cancel is still set so no report
            ' is built.
            If Not IsStapel Then
                msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Patient hat im laufenden Fall keine Verordnungen, eine Evaluation ist nicht möglich, sorry!")
            End If
            Cancel = True
            Exit Sub
        End If

        ' The same text serves both the fill exception and the empty-view case below.
        Dim fehltext As String = Defaults.KommentarUpps & "Bei diesem Patienten  sind zwei Diagnosen als Hauptdiagnosen (oder gar keine???) angekreuzt. Möglicherweise ist auch keine Erstverordnung gekennzeichnet. Bitte korrigieren Sie das. Eine Auswertung führt so zu falschen Ergebnissen. Danke!"
        'diese Evaluation läuft nur, wenn bei allen Verordnungen dieselbe Hauptdiagnose angegeben ist!!!
        Try
            ' Any exception from the fill is reported as the diagnosis problem described in
            ' fehltext. p is always set here, because the branch with no prescriptions has already
            ' returned.
            ta.Fill(_ds.viwEinzelfallEvaluation_I, vozid)
            _dt = _ds.viwEinzelfallEvaluation_I

        Catch ex As Exception
            If Not IsStapel Then
                msg(DialogArt.Systeminformation_Kritisch, fehltext & vbCrLf & ex.Message)
            Else
                StapelfehlerText &= p.tblVerordnungsZyklen.tblPatienten.tblpersonen.perName1 & " hat zwei Hauptdiagnosen." & vbCrLf
            End If
            Close()
            Exit Sub
        End Try

        ' An empty view is treated as the same data error. The patient number lookup is wrapped so
        ' that a failing navigation leaves the placeholder text in the batch log.
        If _dt.Count = 0 Then
            If IsStapel Then
                Dim pnr As String = "nicht nachvollziehbare Patientennummer"
                Try
                    pnr = p.tblVerordnungsZyklen.tblPatienten.patNummer
                Catch ex As Exception
                End Try
                StapelfehlerText &= vbCrLf & "Patient Nummer " & pnr & vbCrLf & fehltext & vbCrLf & vbCrLf
            Else
                msg(DialogArt.Systeminformation_Kritisch, fehltext)
            End If

            Cancel = True
            Exit Sub
        End If

        ' False leaves out the complexity items, so only the eleven symptom keys exist, and all of
        ' them are read below. With MitEnde True a line shows "start / end", with False only the
        ' start value. For example, Beginn 3 and no end value give "label:&#9;<u>3 / -</u><br>".
        Dim sym As New Syptoms(vozid, patID, False)

        Dim symptoms = sym.SymptomeCollection

        Dim SymptomeLinks = AddSymptomToText(CType(symptoms.Item("Schmerzsymptomatik"), Symptom), False)
        SymptomeLinks &= AddSymptomToText(CType(symptoms.Item("gastrotestinaleSymptomatik"), Symptom), True)
        SymptomeLinks &= AddSymptomToText(CType(symptoms.Item("NeuroPsychoSymptomatik"), Symptom), True)
        SymptomeLinks &= AddSymptomToText(CType(symptoms.Item("UlzerWundenTumore"), Symptom), False)

        Dim SymptomeRechts = AddSymptomToText(CType(symptoms.Item("UroGenitaleSymptomatik"), Symptom), True)
        SymptomeRechts &= AddSymptomToText(CType(symptoms.Item("RespiratKardialSymptomatik"), Symptom), True)
        SymptomeRechts &= AddSymptomToText(CType(symptoms.Item("Sonstige"), Symptom), False)

        Dim weitereSymptomeLinks = AddSymptomToText(CType(symptoms.Item("EthikKonflikte"), Symptom), True)
        weitereSymptomeLinks &= AddSymptomToText(CType(symptoms.Item("sozialRechtlProbleme"), Symptom), True)

        Dim weitereSymptomeRechts = AddSymptomToText(CType(symptoms.Item("UnterstBezugssystem"), Symptom), True)
        weitereSymptomeRechts &= AddSymptomToText(CType(symptoms.Item("ksgKrisePatient"), Symptom), True)

        Dim AnzVerordnungen = AnzahlVerordnungsText(vozid)
        Dim NebenDiagnosenText = Nebendiagnosen(vozid)

        ' verlauf covers all of the patient's progress entries, not just this cycle.
        ' GetValueOrDefault turns the sum over no rows into 0.
        Dim verlauf = dtx.tblVerlauf.Where(Function(v) v.vlf_patid = patID)
        Dim seconds As Double = verlauf.Sum(Function(x) x.vlfZeitPatient).GetValueOrDefault
        Dim secondAnge As Double = verlauf.Sum(Function(x) x.vlfZeitAngehoerige).GetValueOrDefault
        Dim secondSys As Double = verlauf.Sum(Function(x) x.vlfZeitSystemisch).GetValueOrDefault
        Dim secondSum As Double = seconds + secondAnge + secondSys
        ' Each share is its time as a percentage of the total. For example, 600, 300 and 100
        ' seconds give 60, 30 and 10, formatted as "60.00 %", "30.00 %" and "10.00 %". A share of
        ' 5 becomes "05.00 %".
        Dim ampatient = seconds * 100 / secondSum
        Dim anangehoerige = secondAnge * 100 / secondSum
        Dim systemisch = secondSys * 100 / secondSum

        Dim percentAm As String = Format(ampatient, "00.00") & " %"
        Dim percentAn As String = Format(anangehoerige, "00.00") & " %"
        Dim percentSy As String = Format(systemisch, "00.00") & " %"

        ' The evaluation fields "1" to "5" become the report parameters BTN01 to BTN05.
        Dim btn01 = GetBTNTexte("1", vozid, patID)
        Dim btn02 = GetBTNTexte("2", vozid, patID)
        Dim btn03 = GetBTNTexte("3", vozid, patID)
        Dim btn04 = GetBTNTexte("4", vozid, patID)
        Dim btn05 = GetBTNTexte("5", vozid, patID)

        Dim vz = (From voz In dtx.tblVerordnungsZyklen Where voz.vozID = vozid)
        Dim PatWunschErfuellt As String
        Dim BeendigungWegen As String
        Dim PflegeAbschluss As String
        Dim weitereAngaben As String = ""
        Dim Sterbeort As String = ""
        Dim datumBeginn As Date
        Dim datumEnde As Date
        ' The end date is the cycle end if it lies before now, otherwise now. It is then moved
        ' back to the death date if the patient died earlier. For example, a cycle ending next
        ' month for a patient who died yesterday ends yesterday.
        If vz.Count <> 0 Then
            Dim zyklus = vz.FirstOrDefault
            datumEnde = Now
            If zyklus.vozDatumEnde IsNot Nothing Then
                datumEnde = CDate(IIf(zyklus.vozDatumEnde < Now, zyklus.vozDatumEnde, Now))
            End If
            If zyklus.tblPatienten.patSterbedatum IsNot Nothing Then
                If zyklus.tblPatienten.patSterbedatum.Value.Date < datumEnde Then
                    datumEnde = zyklus.tblPatienten.patSterbedatum.Value
                End If
            End If
            datumBeginn = zyklus.vozDatumBeginn
            ' pd counts home visits whose whole span, compared by calendar date, lies within the
            ' start and end dates.
            Dim pd As Integer = verlauf.Where(Function(x) x.vlfHausbesuch And x.vlfDatumVon.Value.Date >= datumBeginn.Date And x.vlfDatumBis.Date <= datumEnde.Date).Count

            ' The null-conditional operator yields Nothing when no wish-fulfilled entry is linked.
            PatWunschErfuellt = zyklus.tblPatientenWunschErfuellt?.pweText

            ' Each set flag appends its reason followed by "</u> ", so several reasons are
            ' concatenated in the order checked.
            BeendigungWegen = "<b>Beendigung der SAPV wegen: </b>" & "<u>"
            PflegeAbschluss = "<b>Pflegestufe bei Abschluss:</b> " & "<u>" & zyklus.vozPflegestufeEnde
            Sterbeort = ""
            weitereAngaben = ""
            With zyklus
                If .vozKausalerTherapieEinsatz Then
                    BeendigungWegen &= "Kausaler TherapieEinsatz</u> "
                End If
                If .vozStabilisierung Then
                    BeendigungWegen &= "Stabilisierung</u> "
                End If
                If .vozKeinSAPVBedarf Then
                    BeendigungWegen &= "Kein SAPV-Bedarf</u> "
                End If
                If .vozVerlegung Then
                    BeendigungWegen &= "Verlegung</u> "
                End If
                If .vozVerstorben Then
                    BeendigungWegen &= "verstorben</u> "
                End If
                If .vozAblaufVerordnung Then
                    BeendigungWegen &= "Ablauf der Verordnung</u> "
                End If
                If .vozGrundSonstiges Then
                    BeendigungWegen &= "Sonstiges (" & .vozGrundEndeSonstiges & ")</u> "
                End If
                If .vozPflegestufeEndeBeantragt Then
                    PflegeAbschluss &= " (beantragt)</u>"
                Else
                    PflegeAbschluss &= " (nicht beantragt)</u>"
                End If

                ' Passing False selects "<br>" as the separator inside both fragments.
                Sterbeort = MakeSterbeort(zyklus, False)
                weitereAngaben = MakeWeitereAngaben(zyklus, patID, pd, False)
            End With

            ' Each DiscreteParameter pairs a parameter name of the report with its value. The
            ' values are written only by the SetReportValues calls below. Heimatadresse supplies
            ' the institution numbers and the contact person.
            Dim BetriebsNummer As New DiscreteParameter(r, "BetriebsNummer", Heimatadresse.Betriebsstaettennummer)
            Dim InstitutsKZ As New DiscreteParameter(r, "InstitutsKZ", Heimatadresse.Institutskennzeichen)
            Dim AnzahlVerordnungen As New DiscreteParameter(r, "AnzVerordnungen", AnzVerordnungen)
            Dim NebenDiagnos As New DiscreteParameter(r, "NebenDiagnosen", NebenDiagnosenText)
            Dim MassnahmenDetail As New DiscreteParameter(r, "Massnahmen", Massnahmen)
            Dim SymptomLinks As New DiscreteParameter(r, "SymptomeLinks", SymptomeLinks)
            Dim SymptomeRecht As New DiscreteParameter(r, "SymptomeRechts", SymptomeRechts)
            Dim WeitereSymptomLinks As New DiscreteParameter(r, "weitereSymptomeLinks", weitereSymptomeLinks)
            Dim WeitereSymptomRecht As New DiscreteParameter(r, "weitereSymptomeRechts", weitereSymptomeRechts)
            Dim am_patient As New DiscreteParameter(r, "ampatient", percentAm)
            Dim an_Angehoerige As New DiscreteParameter(r, "anangehoerige", percentAn)
            Dim Sys As New DiscreteParameter(r, "systemisch", percentSy)
            Dim Btn1 As New DiscreteParameter(r, "BTN01", btn01)
            Dim Btn2 As New DiscreteParameter(r, "BTN02", btn02)
            Dim Btn3 As New DiscreteParameter(r, "BTN03", btn03)
            Dim Btn4 As New DiscreteParameter(r, "BTN04", btn04)
            Dim Btn5 As New DiscreteParameter(r, "BTN05", btn05)
            Dim pweErfuellt As New DiscreteParameter(r, "PatwunschErfuellt", PatWunschErfuellt)
            Dim BeendetWegen As New DiscreteParameter(r, "BeendigungWegen", BeendigungWegen)
            Dim PflegeAbschlus As New DiscreteParameter(r, "PflegeAbschluss", PflegeAbschluss)
            Dim SterbeortParameter As New DiscreteParameter(r, "Sterbeort", Sterbeort)
            Dim RtAP As New DiscreteParameter(r, "Arzt", Heimatadresse.Ansprechpartner)
            Dim WeitereAng As New DiscreteParameter(r, "WeitereAngaben", weitereAngaben)

            ' The left margin is set to 1000 and the top margin to 600.
            Dim rMargins As New CrystalDecisions.Shared.PageMargins
            Dim left, top As Integer
            left = 1000
            top = 600
            rMargins.leftMargin = left
            rMargins.topMargin = top

            CheckExternalReport(r, r.FullResourceName)

            ' Margins and the data source are applied before the report goes to the viewer, and
            ' the parameter values are applied after that.
            r.PrintOptions.ApplyPageMargins(rMargins)
            r.SetDataSource(_ds)

            CrystalReportViewer.ReportSource = r

            BetriebsNummer.SetReportValues()
            InstitutsKZ.SetReportValues()
            AnzahlVerordnungen.SetReportValues()
            NebenDiagnos.SetReportValues()
            MassnahmenDetail.SetReportValues()
            SymptomLinks.SetReportValues()
            SymptomeRecht.SetReportValues()
            WeitereSymptomLinks.SetReportValues()
            WeitereSymptomRecht.SetReportValues()
            am_patient.SetReportValues()
            an_Angehoerige.SetReportValues()
            Sys.SetReportValues()
            Btn1.SetReportValues()
            Btn2.SetReportValues()
            Btn3.SetReportValues()
            Btn4.SetReportValues()
            Btn5.SetReportValues()
            pweErfuellt.SetReportValues()
            BeendetWegen.SetReportValues()
            PflegeAbschlus.SetReportValues()
            SterbeortParameter.SetReportValues()
            RtAP.SetReportValues()
            WeitereAng.SetReportValues()

            ' ReportEFV keeps the finished report, and the wait cursor is reset on this path.
            Me.ReportEFV = r
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' One line of the evaluation's symptom columns: the label (text) with the value at the
    ''' first and at the last assessment of the cycle.
    ''' </summary>
    Public Class Symptom
        ''' <summary>
        ''' text is the label shown before the colon. Beginn and Ende stay Nothing when there is no
        ''' assessment, and Ende is always Nothing for the complexity items.
        ''' </summary>
        Public text As String = ""
        Public Beginn As Integer?
        Public Ende As Integer?

        Public Sub New(ByVal text As String, ByVal beginn As Integer?, ByVal ende As Integer?)
            Me.text = text
            Me.Beginn = beginn
            Me.Ende = ende
        End Sub
    End Class

    ''' <summary>
    ''' The symptoms of a cycle by key, read from its first and last symptom assessment (ksgDatum);
    ''' with MitKomplexitaet also the cycle's 2012 items of complexity.
    ''' </summary>
    Public Class Syptoms
        ''' <summary>
        ''' VB Collection keys must be unique, so each key is added exactly once. Lookups by a key
        ''' that was never added raise an error.
        ''' </summary>
        Public ReadOnly SymptomeCollection As New Collection

        Public Sub New(ByVal vozid As Integer, ByVal patID As Integer, ByVal MitKomplexitaet As Boolean)
            Dim db As New PersonenDataContext
            ' Only assessments matching both the cycle and the patient are used, sorted by date. a
            ' is the earliest and z the latest; with one assessment they are the same record, and
            ' with none both are Nothing.
            Dim liste = (From k In db.tblSymptomeEvaluation Where k.ksg_vozid = vozid And k.ksg_patid = patID Order By k.ksgDatum).ToList
            Dim a = liste.FirstOrDefault, z = liste.LastOrDefault
            Add("Schmerzsymptomatik", "Schmerzsymptomatik", a, z, Function(k) k.ksgSchmerzSymptomatik)
            Add("gastrotestinaleSymptomatik", "Gastrointestinale Symptomatik", a, z, Function(k) k.ksgGastroSymptomatik)
            Add("NeuroPsychoSymptomatik", "Neurologische/psychiatrische Symptomatik", a, z, Function(k) k.ksgNeuroPsychoSymptomatik)
            Add("UlzerWundenTumore", "Ulzerierende Wunden/Tumore", a, z, Function(k) k.ksgUlzerWundenTumore)
            Add("UroGenitaleSymptomatik", "Urogenitale Symptomatik", a, z, Function(k) k.ksgUroGenitalSymptomatik)
            Add("RespiratKardialSymptomatik", "Respiratorische/kardiale Symptomatik", a, z, Function(k) k.ksgRespiratKardialSymptomatik)
            Add("EthikKonflikte", "Ethische Konflikte", a, z, Function(k) k.ksgEthikKonflikte)
            Add("sozialRechtlProbleme", "Sozialrechtliche Probleme", a, z, Function(k) k.ksgsozialRechtlProbleme)
            Add("UnterstBezugssystem", "Unterstützung des Bezugssystems", a, z, Function(k) k.ksgUnterstBezugssystem)
            Add("ksgKrisePatient", "Krise des Patienten", a, z, Function(k) k.ksgKrisePatient)
            Dim sonstige As String = ""
            ' The "Sonstige" label is the free text of the latest assessment, or empty. Its values
            ' come from ksgSonstigeSymptomatik.
            If z IsNot Nothing AndAlso z.ksgSonstiges IsNot Nothing Then sonstige = z.ksgSonstiges
            SymptomeCollection.Add(New Symptom(sonstige, If(a Is Nothing, Nothing, a.ksgSonstigeSymptomatik), If(z Is Nothing, Nothing, z.ksgSonstigeSymptomatik)), "Sonstige")
            ' The complexity items carry only the cycle's value, placed in Beginn.
            If MitKomplexitaet Then
                Dim voz = (From v In db.tblVerordnungsZyklen Where v.vozID = vozid).FirstOrDefault
                SymptomeCollection.Add(New Symptom("Palliativmedizinische Pflege", voz.vozPalliativmedizinPflege, Nothing), "PalliativmedizinPflege")
                SymptomeCollection.Add(New Symptom("Unterstützung des Betreuungsnetzes", voz.vozUnterstuetzungBetreuungsnetz, Nothing), "UnterstuetzungBetreuungsnetz")
                SymptomeCollection.Add(New Symptom("Sicherung der Wohnumgebung", voz.vozSicherungWohnumgebung, Nothing), "SicherungWohnumgebung")
            End If
        End Sub

        ''' <summary>
        ''' wert selects one field of an assessment and is applied only to an assessment that
        ''' exists, so a missing one gives Nothing.
        ''' </summary>
        Private Sub Add(ByVal key As String, ByVal text As String, ByVal a As tblSymptomeEvaluation, ByVal z As tblSymptomeEvaluation, ByVal wert As Func(Of tblSymptomeEvaluation, Integer))
            SymptomeCollection.Add(New Symptom(text, If(a Is Nothing, Nothing, wert(a)), If(z Is Nothing, Nothing, wert(z))), key)
        End Sub
    End Class

    ''' <summary>
    ''' Uses a single tab between label and value.
    ''' </summary>
    Private Function AddSymptomToText(ByVal sym As Symptom, ByVal MitEnde As Boolean) As String
        Return AddSymptomToText2012(sym, MitEnde, 1)
    End Function

    ''' <summary>
    ''' "label:", Tabs tab entities, then the value at the start and, with MitEnde, the one at the
    ''' end ("-" where none), underlined, and a line break.
    ''' </summary>
    Private Function AddSymptomToText2012(ByVal sym As Symptom, ByVal MitEnde As Boolean, ByVal Tabs As Integer) As String
        ' For example, label "Krise des Patienten" with Beginn 2, Ende 0, MitEnde True and one tab
        ' gives "Krise des Patienten:&#9;<u>2 / 0</u><br>".
        Dim s As String = sym.text & ":" & str_repeat("&#9;", Tabs) & "<u>" & If(sym.Beginn.HasValue, sym.Beginn.ToString, "-")
        If MitEnde Then s &= " / " & If(sym.Ende.HasValue, sym.Ende.ToString, "-")
        Return s & "</u><br>"
    End Function

    ''' <summary>
    ''' One line per measure with the number of the cycle's prescriptions.
    ''' </summary>
    Private Function AnzahlVerordnungsText(ByVal vozid As Integer) As String
        Dim db As New PersonenDataContext
        ' Prescriptions are grouped by the text of their measure. For example, two with measure X
        ' and one with Y give "X: <u>2</u><br>Y: <u>1</u><br>", and no ordering is applied.
        Dim summen = From voi In db.tblVerordnungen Where voi.voi_vozid = vozid Group By voi.tblMassnahmen.masText Into anzahl = Count() Select masText, anzahl
        Dim text As String = ""
        For Each item In summen
            text &= item.masText & ": <u>" & item.anzahl.ToString & "</u><br>"
        Next
        Return text
    End Function

    ''' <summary>
    ''' The cycle's diagnoses that are not the main one, "number text" each, one a line.
    ''' </summary>
    Private Function Nebendiagnosen(ByVal vozid As Integer) As String
        Dim db As New PersonenDataContext
        Dim voz = (From v In db.tblVerordnungsZyklen Where v.vozID = vozid).FirstOrDefault
        ' An unknown cycle yields an empty text.
        If voz Is Nothing Then Return ""
        ' A diagnosis with no main-diagnosis flag counts as secondary. Appending "" turns a
        ' missing number into an empty string before trailing spaces are trimmed.
        Return String.Join("<br>", From d In voz.tblDiagnosenInVerordnungen Where Not If(d.vdgIstHauptdiagnose, False)
                                   Select (d.vdgNummer & "").TrimEnd & " " & d.vdgText)
    End Function

    ''' <summary>
    ''' The names of the patient's care network members whose network type has the evaluation
    ''' field nr, for this cycle or for none.
    ''' </summary>
    Private Function GetBTNTexte(ByVal nr As String, ByVal vozid As Integer, ByVal patID As Integer) As String
        Dim db As New PersonenDataContext
        ' The patient's entries are loaded into memory and filtered there. Entries with no cycle
        ' apply to every cycle, and entries without a network type are skipped. If nothing
        ' matches, the result is an empty string.
        Dim netz = (From b In db.tblBetreuungsnetzPatient Where b.pfd_patid = patID).ToList
        Return String.Join(", ", From b In netz Where (b.pfd_vozid Is Nothing OrElse b.pfd_vozid = vozid) _
                                 AndAlso b.tblBetreuungsnetz IsNot Nothing AndAlso b.tblBetreuungsnetz.btnAuswertungsfeld = nr
                                 Select b.fdiName)
    End Function

    ''' <summary>
    ''' Place of death and whether it was the wished one, when the patient has died.
    ''' </summary>
    Private Function MakeSterbeort(ByVal zyklus As tblVerordnungsZyklen, ByVal Is2012 As Boolean) As String
        Dim patient As tblPatienten = zyklus.tblPatienten
        ' The text is produced only when both a death date and a place of death are recorded. The
        ' wish line is added only when that flag is set, and Is2012 chooses spaces or a line break
        ' as the separator.
        If patient.patSterbedatum Is Nothing OrElse patient.tblSterbeort Is Nothing Then Return ""
        Dim text As String = "<b>Sterbeort:</b> <u>" & patient.tblSterbeort.stoname & "</u>"
        If patient.patSterbeOrtNachWunsch IsNot Nothing Then
            text &= If(Is2012, "    ", "<br>") & "<b>nach Wunsch:</b> <u>" & IIf(patient.patSterbeOrtNachWunsch.Value, "Ja", "Nein") & "</u>"
        End If
        Return text
    End Function

    ''' <summary>
    ''' Number of home visits during the care (pd) and the cycle's further remarks.
    ''' </summary>
    Private Function MakeWeitereAngaben(ByVal zyklus As tblVerordnungsZyklen, ByVal patID As Integer, ByVal pd As Integer, ByVal Is2012 As Boolean) As String
        ' The remarks are added only when they are present and not empty.
        Dim text As String = "<b>Anzahl Hausbesuche:</b> <u>" & pd.ToString & "</u>"
        If zyklus.vozWeitereAngaben IsNot Nothing AndAlso zyklus.vozWeitereAngaben.Length > 0 Then
            text &= If(Is2012, "    ", "<br>") & "<b>Weitere Angaben:</b> " & zyklus.vozWeitereAngaben
        End If
        Return text
    End Function
End Class
