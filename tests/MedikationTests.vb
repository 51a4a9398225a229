' The medication timer: it counts and lists the medications no doctor has approved yet.
<Collection("Datenbank")>
Public Class MedikationTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Nicht_genehmigte_Dauermedikation_wird_gezaehlt_und_gemeldet()
        Dim patid As Integer = Patienten.Anlegen("P-1002", "Beispiel", "Hans")
        Dim vorher As Integer = NotComittedMedikaments(False)
        Dim dc As New PersonenDataContext
        Dim med As New tblDauerMedikationen With {.mddName = "Morphin", .mddDosis = "10 mg", .mdd_appid = 1, .mdd_indid = 1,
            .mdduser = "admin", .mdduserChangeDate = Now, .mdd_patid = patid, .mdd_mgrid = 1}
        dc.tblDauerMedikationen.InsertOnSubmit(med)
        dc.SubmitChanges()

        Dim meldungen = Dialoge.Beantworte(Sub() Assert.Equal(vorher + 1, NotComittedMedikaments(True)))
        Assert.Contains(meldungen, Function(m) m.Contains("Beispiel"))

        med.mddGenehmigtDatum = Now
        dc.SubmitChanges()
        Assert.Equal(vorher, NotComittedMedikaments(False))
    End Sub
End Class
