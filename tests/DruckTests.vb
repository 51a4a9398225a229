Imports CrystalDecisions.CrystalReports.Engine

' The prints fmain offers: the list of active patients, the on-call list and the patients in Excel.
<Collection("Datenbank")>
Public Class DruckTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
        Patienten.Anlegen("P-1001", "Muster", "Erika")
    End Sub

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
        Dim f As New fCrystal
        f.SetReportRufbereitschaft()
        Dim text As String = Inhalt(f)
        Assert.Contains("Muster", text)
        Assert.Contains(Now.ToShortDateString, text)
    End Sub

    <Fact>
    Public Sub Einzelfallevaluation_ohne_Verordnung_meldet_dass_keine_moeglich_ist()
        Dim dc As New PersonenDataContext
        Dim fall = dc.tblVerordnungsZyklen.First(Function(v) v.tblPatienten.patNummer = "P-1001")
        Dim meldungen = Dialoge.Beantworte(Sub() Call (New fCrystal).SetReportEinzelfallEvaluaion(fall.vozID))
        Assert.Contains(meldungen, Function(m) m.Contains("keine Verordnungen"))
    End Sub

    <Fact>
    Public Sub Statistik_ohne_Stellen_des_Jahres_wird_nicht_erstellt()
        Dim meldungen = Dialoge.Beantworte(Sub() Call (New fCrystal).SetReportStatistik("1990", "1"))
        Assert.Contains(meldungen, Function(m) m.Contains("1990 kann keine Statistik"))
    End Sub

    <Fact>
    Public Sub Patienten_in_Excel_schreibt_jeden_aktiven_Patienten_in_eine_Zeile()
        Dim datei As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mappe1.txt")
        IO.File.Delete(datei)
        ListPatientenInExcel()
        Dim zeilen() As String = IO.File.ReadAllLines(datei)
        Assert.Contains("Muster", String.Join(vbLf, zeilen.Skip(1)))
    End Sub
End Class

''' <summary>Patients with an open case, written through the program's LINQ classes.</summary>
Public Module Patienten
    Public Function Anlegen(ByVal nummer As String, ByVal name As String, ByVal vorname As String) As Integer
        Dim dc As New PersonenDataContext
        Dim vorhanden = dc.tblPatienten.FirstOrDefault(Function(p) p.patNummer = nummer)
        If vorhanden IsNot Nothing Then Return vorhanden.patid
        Dim per As New tblpersonen With {.perName1 = name, .perName2 = vorname, .per_lndid = 1, .per_adaid = 1, .per_anrid = 2, .perort = "Musterstadt"}
        Dim pat As New tblPatienten With {.patNummer = nummer, .tblpersonen = per, .pat_gkvid = 1, .pat_kstid = 1,
            .patGeburtstag = #5/1/1940#, .patIstWeiblich = True, .pataktiv = True, .patAbgerechnet = False, .pat_vmaidVV = 1, .pat_vmaidPV = 1}
        pat.tblVerordnungsZyklen.Add(New tblVerordnungsZyklen With {.vozDatumBeginn = Now.Date.AddDays(-10), .voz_agsid = 1, .voz_dgaid = 1})
        dc.tblPatienten.InsertOnSubmit(pat)
        dc.SubmitChanges()
        Return pat.patid
    End Function
End Module
