' A case's (tblVerordnungsZyklen) pages: the relatives and the care network entered on it.
<Collection("Datenbank")>
Public Class FallTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Angehoeriger_im_Fall_gehoert_dem_Patienten()
        Dim patid As Integer = Patienten.Anlegen("P-3001", "Fallmann", "Rita")
        Dim dc As New PersonenDataContext
        Dim angehoeriger As New tblpersonen With {.perName1 = "Fallmann", .perName2 = "Jan", .per_lndid = 1, .per_adaid = 1, .per_anrid = 1, .perort = "Musterstadt"}
        dc.tblpersonen.InsertOnSubmit(angehoeriger)
        dc.SubmitChanges()

        Dim f As New Windows.Forms.Form
        Dim uc As New uc_aufnahmen With {.Dock = Windows.Forms.DockStyle.Fill}
        f.Controls.Add(uc)
        Dialoge.Beantworte(Sub() f.Show())
        Dialoge.Beantworte(Sub() uc.patid = patid)
        uc.ucangehoerige.Add()
        uc.ucangehoerige.UcPersonSmall.perid = angehoeriger.perid
        Dim meldungen = Dialoge.Beantworte(Sub() uc.ucangehoerige.save())
        Assert.Empty(meldungen)
        Assert.Equal(patid, New PersonenDataContext().tblAngehoerige.Single(Function(a) a.ang_Perid = angehoeriger.perid).ang_patid)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Zweiter_Fall_gespeichert_laesst_den_ersten_offen()
        Dim patid As Integer = Patienten.Anlegen("P-3002", "Zweifall", "Greta")
        Dim f As New Windows.Forms.Form
        Dim uc As New uc_aufnahmen With {.Dock = Windows.Forms.DockStyle.Fill}
        f.Controls.Add(uc)
        Dialoge.Beantworte(Sub() f.Show())
        uc.TabStripAufnahme.SelectedTab = uc.tabEnde
        Dialoge.Beantworte(Sub() uc.patid = patid)
        ' A click while the open first case is shown on the Abschluss page (its end date picker shows today), then Neu and save.
        Windows.Forms.Application.FilterMessage(Windows.Forms.Message.Create(f.Handle, &H201, IntPtr.Zero, IntPtr.Zero))
        uc.BindingNavigatorAddNewItem.PerformClick()
        uc.voz_agsid.SelectedIndex = 0 : uc.voz_dgaid.SelectedIndex = 0
        Assert.Empty(Dialoge.Beantworte(Sub() uc.save()))
        Assert.All((New PersonenDataContext).tblVerordnungsZyklen.Where(Function(v) v.voz_patID = patid).ToList, Sub(v) Assert.Null(v.vozDatumEnde))
        f.Dispose()
    End Sub
End Class
