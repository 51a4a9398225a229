' Builds and shows two Crystal Reports in this form: a service record for one case and a printed
' prescription for one patient. Each method gathers its values and creates DiscreteParameter
' objects bound to the report object. It then runs CheckExternalReport, assigns data sources,
' calls SetReportValues on every parameter, and finally hands the report to CrystalReportViewer.
' The form's Cancel flag tells the caller when a report was not prepared. The prescription path
' also writes a log row through PersonenDataContext.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class fCrystal
    Inherits System.Windows.Forms.Form

#Region "Leistungsnachweis"

    ''' <summary>
    ''' vozid is handed to clsLeistungsnachweis, which supplies every list, month and patient value
    ''' used below.
    ''' </summary>
    Public Sub SetReportLeistungsNachweis(vozid As Integer)

        Cursor = Cursors.WaitCursor
        Dim clsLstNachweis As New clsLeistungsnachweis(vozid)
        Dim NoVozMsg As String = "Für diesen Fall sind noch keine Verordnungen erfasst, eine Auswertung der Leistungen während der Verordnungszeiträume ist also nicht wirklich sinnvoll..."
        ReportName = "Leistungsnachweis"

        ' A missing prescription list produces a message and cancels. An empty list cancels
        ' without any message.
        If clsLstNachweis.VerordnungsListe Is Nothing Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, NoVozMsg)
            Cancel = True
            Exit Sub
        ElseIf clsLstNachweis.VerordnungsListe.Count = 0 Then

            Cancel = True
            Exit Sub

        End If

        '#####################################################################
        ' ok das hier ist ein bissel akward ..., aber mir fällt nichts besseres ein, um Anzahl und Zeiten unterschieden zu können
        ' bis du hier bist, denk daran den entsprechenden Seitenkopf anzupassen
        '#####################################################################
        Dim arrZus(7) As String
        ' arrZus has indexes 0 to 7. Only 1 to 7 are used, one per Zusatzfeld parameter, and
        ' unused slots keep "0".
        For i As Integer = 1 To arrZus.Count - 1
            arrZus(i) = "0"
        Next

        ' Each service type j fills slot j+1, labelled "Anzahl" or "Dauer" according to lstWay.
        ' For example, a counted type followed by a timed type sets slot 1 to "Anzahl <name>" and
        ' slot 2 to "Dauer <name>", while slots 3 to 7 stay "0".
        For j As Integer = 0 To clsLstNachweis.LeistungsArten.Count - 1
            If clsLstNachweis.LeistungsArten(j).lstWay = clsLeistungsnachweis.colWay.Anzahl Then
                arrZus(j + 1) = "Anzahl " & clsLstNachweis.LeistungsArten(j).lstName
            Else
                arrZus(j + 1) = "Dauer " & clsLstNachweis.LeistungsArten(j).lstName
            End If
        Next

        '#####################################################################


        Dim rptNachweis As New rptleistungsnachweis

        Dim Leistung1 As New DiscreteParameter(rptNachweis, "Zusatzfeld1", arrZus(1))
        Dim Leistung2 As New DiscreteParameter(rptNachweis, "Zusatzfeld2", arrZus(2))
        Dim Leistung3 As New DiscreteParameter(rptNachweis, "Zusatzfeld3", arrZus(3))
        Dim Leistung4 As New DiscreteParameter(rptNachweis, "Zusatzfeld4", arrZus(4))
        Dim Leistung5 As New DiscreteParameter(rptNachweis, "Zusatzfeld5", arrZus(5))
        Dim Leistung6 As New DiscreteParameter(rptNachweis, "Zusatzfeld6", arrZus(6))
        Dim Leistung7 As New DiscreteParameter(rptNachweis, "Zusatzfeld7", arrZus(7))

        Dim Monat1 As New DiscreteParameter(rptNachweis, "Monat1", clsLstNachweis.Monat1)
        ' When the defaults flag is set, the seventh column header is replaced by the daily total
        ' label. This happens before SetReportValues runs for Leistung7 further down.
        If Defaults.DruckeSummeInLeistungsnachweis Then Leistung7.Value = "Gesamtleistungen / Tag"
        Dim Monat2 As New DiscreteParameter(rptNachweis, "Monat2", clsLstNachweis.Monat2)

        Dim Fachdienste As New DiscreteParameter(rptNachweis, "Beteiligungen", clsLstNachweis.Fachdienste)

        ' Produces the place from the home address, then ", den ", then the current date in short
        ' date format.
        Dim OrtDatum As String = Heimatadresse.Ort & ", den " & FormatDateTime(Now, DateFormat.ShortDate)
        Dim Ort_Datum As New DiscreteParameter(rptNachweis, "OrtDatum", OrtDatum)
        Dim Ansprechpartner As New DiscreteParameter(rptNachweis, "Ansprechpartner", Heimatadresse.Ansprechpartner)

        Dim Leistungserbringer As String = "", AdrLeistungserbringer As String = "", NameP As String = "", AdrP As String = "", GebP As String = "", VstN As String = "", KasseP As String = ""
        With Heimatadresse
            Leistungserbringer = .Name1
            ' Name2 and Name3 are added to Name1 with line breaks as separators.
            Leistungserbringer = ahoTools.ExtendNamesIfNotEmpty(Leistungserbringer, .Name2, vbNewLine)
            Leistungserbringer = ahoTools.ExtendNamesIfNotEmpty(Leistungserbringer, .Name3, vbNewLine)
            AdrLeistungserbringer = .Strasse & vbNewLine & .PLZ & " " & .Ort
        End With

        With clsLstNachweis.Patient
            NameP = ahoTools.GetShowNameByPerson(.tblpersonen)
            With .tblpersonen
                AdrP = .perstr & vbNewLine & .perplz & " " & .perort
            End With
            GebP = FormatDateTime(.patGeburtstag, DateFormat.ShortDate).ToString
            ' A missing insurance number becomes an empty string.
            VstN = If(.patVersichertennummer, "")
            KasseP = .tblKrankenkassen.gkvName
        End With

        Dim NamePatient As New DiscreteParameter(rptNachweis, "NamePatient", NameP)
        Dim AdressePatient As New DiscreteParameter(rptNachweis, "AdressePatient", AdrP)
        Dim Geburtstag As New DiscreteParameter(rptNachweis, "Geburtstag", GebP)
        Dim Versichertennummer As New DiscreteParameter(rptNachweis, "Versichertennummer", VstN)
        Dim Krankenkasse As New DiscreteParameter(rptNachweis, "Krankenkasse", KasseP)

        Dim Leistungserbringer1 As New DiscreteParameter(rptNachweis, "Leistungserbringer", Leistungserbringer)
        Dim AdresseLeistungserbringer As New DiscreteParameter(rptNachweis, "AdresseLeistungserbringer", AdrLeistungserbringer)
        Dim LangeNr As New DiscreteParameter(rptNachweis, "LEGS", Heimatadresse.LEGS)
        Dim Institutskennzeichen As New DiscreteParameter(rptNachweis, "Institutskennzeichen", Heimatadresse.Institutskennzeichen)

        With rptNachweis
            ' The two service lists go to two instances of the same subreport, addressed as
            ' "rptLeistungsListe.rpt" and "rptLeistungsListe.rpt - 01".
            CheckExternalReport(rptNachweis, .FullResourceName)
            .Subreports("rptVerordnungen.rpt").SetDataSource(clsLstNachweis.VerordnungsListe)
            .Subreports("rptLeistungsListe.rpt").SetDataSource(clsLstNachweis.LeistungsListe1)
            .Subreports("rptLeistungsListe.rpt - 01").SetDataSource(clsLstNachweis.LeistungsListe2)
        End With

        ' Parameter values are pushed only after the report has been checked and its data sources
        ' assigned.
        Leistung1.SetReportValues()
        Leistung2.SetReportValues()
        Leistung3.SetReportValues()
        Leistung4.SetReportValues()
        Leistung5.SetReportValues()
        Leistung6.SetReportValues()
        Leistung7.SetReportValues()

        Monat1.SetReportValues()
        Monat2.SetReportValues()
        Fachdienste.SetReportValues()

        Ansprechpartner.SetReportValues()
        Ort_Datum.SetReportValues()
        NamePatient.SetReportValues()
        AdressePatient.SetReportValues()
        Geburtstag.SetReportValues()
        Versichertennummer.SetReportValues()
        Krankenkasse.SetReportValues()
        Leistungserbringer1.SetReportValues()
        AdresseLeistungserbringer.SetReportValues()
        LangeNr.SetReportValues()
        Institutskennzeichen.SetReportValues()

        Cursor = Cursors.Default
        ' The viewer receives the finished report only after every parameter has been set.
        CrystalReportViewer.ReportSource = rptNachweis

    End Sub

#End Region

#Region "Rezept"

    ' yeah klappt auch bei blankoausdruck

    Public Sub SetReportRezept(patid As Integer, rezeptText As String, rzptype As Rezepttyp, DatumRezept As DateTime,
                               AI1 As Boolean, AI2 As Boolean, AI3 As Boolean)

        Text = "Rezeptdruck"
        Cursor = Cursors.WaitCursor
        Dim db As New PersonenDataContext

        Dim rezeptadapter As New _SAPV_QUATALINDataSetTableAdapters.viwPatientenTableAdapter

        Dim rptRp As New rptRezept
        Dim Rpdset As New _SAPV_QUATALINDataSet

        ' Cancel starts as False, so the only cancel from this method is the blank BTM refusal
        ' below.
        Cancel = False
        Dim Daten As tblPatientenRezepte
        Dim AI1TXT As String = "", AI2TXT As String = "", AI3TXT As String = ""

        ' Each flag is printed as "X" when set and as an empty field when not.
        If AI1 Then AI1TXT = "X"
        If AI2 Then AI2TXT = "X"
        If AI3 Then AI3TXT = "X"

        Dim bsnr As New DiscreteParameter(rptRp, "BetriebsNummer", Heimatadresse.Betriebsstaettennummer)
        Dim AztNr As New DiscreteParameter(rptRp, "ArztNummer", Heimatadresse.ArztNummer)
        Dim dtR As New DiscreteParameter(rptRp, "DatumRezept", DatumRezept)
        Dim ai1Param As New DiscreteParameter(rptRp, "ai1", AI1TXT)
        Dim ai2Param As New DiscreteParameter(rptRp, "ai2", AI2TXT)
        Dim ai3Param As New DiscreteParameter(rptRp, "ai3", AI3TXT)
        Dim rptName As String = "REZEPT"
        Dim rzptparam As New tblParameter

        ' A BTM prescription uses its own parameter record, "REZEPT-BTM", so its margins and
        ' options are kept separately from "REZEPT".
        If rzptype = Rezepttyp.BTM Then rptName &= "-BTM"

        ' Defaults are 800 for the top margin (parint1) and 1100 for the left margin (parint2),
        ' with parbool2 False. The returned record replaces these values and is used for the
        ' margins, orientation and number layout below.
        With rzptparam
            .parBereich = "REPORT"
            .parName = rptName
            .parBeschreibung = "In Wert 1 ist der obere Rand, Wert 2 der linke, logischer Wert2 Betriebsstättennummer drucken"
            .parint1 = 800
            .parint2 = 1100
            .parbool2 = False
        End With

        rzptparam = database.CheckDefaultParameters(rzptparam)

        ' On a BTM prescription with parbool2 off, the doctor number is printed in the
        ' BetriebsNummer field and the ArztNummer field is left empty.
        If Not rzptparam.parbool2 AndAlso rzptype = Rezepttyp.BTM Then
            bsnr.Value = Heimatadresse.ArztNummer
            AztNr.Value = ""
        End If

        Const iZeroZerosNeeded As Integer = 400


        ' Non-empty text shorter than 400 characters is padded with three spaces and then
        ' asterisks, which fill the rest of the field. For example, 100 characters become 100 + 3
        ' + 300 = 403. Empty text prints a blank prescription. For BTM, this happens only if the
        ' user confirms.
        If rezeptText.Length > 0 Then
            If rezeptText.Length < iZeroZerosNeeded Then
                rezeptText &= "   " & StrDup(iZeroZerosNeeded - rezeptText.Length, "*")
            End If
        ElseIf rzptype = Rezepttyp.BTM Then
            If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, "Das ist eigentlich nicht erlaubt. BTM Rezepte dürfen nicht blanko mitgeführt werden." & vbNewLine &
                            "Wollen Sie dennoch das Rezept blanko drucken.") <> MsgBoxResult.Yes Then
                Cancel = True
                Exit Sub
            End If
        End If

        Dim rzt As New DiscreteParameter(rptRp, "RezeptText", rezeptText)


        ' The patient view is filled only for patid, so the report's data source holds that
        ' patient's row.
        rezeptadapter.Fill(Rpdset.viwPatienten, patid)
        With rptRp
            CheckExternalReport(rptRp, .FullResourceName)
            .SetDataSource(Rpdset)
        End With


        bsnr.SetReportValues()
        AztNr.SetReportValues()
        rzt.SetReportValues()
        dtR.SetReportValues()
        ai1Param.SetReportValues()
        ai2Param.SetReportValues()
        ai3Param.SetReportValues()

        ' Margins come from the stored parameter record. Orientation is Landscape unless parbool1
        ' is True.
        Dim iTop As Integer = rzptparam.parint1
        Dim iLeft As Integer = rzptparam.parint2
        Dim orn As PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        If rzptparam.parbool1 Then orn = CrystalDecisions.Shared.PaperOrientation.Portrait
        Dim rzptpagemargin As New PageMargins
        rzptpagemargin.leftMargin = iLeft
        rzptpagemargin.topMargin = iTop
        Dim tt As PrintOptions = rptRp.PrintOptions
        tt.ApplyPageMargins(rzptpagemargin)
        tt.PaperOrientation = orn


        ' The logged text has the asterisk padding removed, but the three padding spaces remain.
        Daten = New tblPatientenRezepte
        Daten.pre_patid = patid
        Daten.pretext = rezeptText.Replace("*", "")
        Daten.preDatum = DatumRezept
        Daten.preTyp = rzptype

        ' If logging fails, the user sees a message, but the prescription is still shown in the
        ' viewer.
        Try
            db.tblPatientenRezepte.InsertOnSubmit(Daten)
            db.SubmitChanges()
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Das Rezept konnte nicht protokolliert werden." & vbNewLine & ex.Message)
        End Try


        CrystalReportViewer.ReportSource = rptRp
        Cursor = Cursors.Default
    End Sub

#End Region

End Class
