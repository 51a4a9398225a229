' A case's (tblVerordnungsZyklen) pages: the relatives and the care network entered on it.
<Collection("Datenbank")>
Public Class FallTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    ''' <summary>The case page of the patient in a form of its own, shown as the record sheet shows it, on the tab given.</summary>
    Private Shared Function Fallseite(ByVal patid As Integer, Optional ByVal seite As Func(Of uc_aufnahmen, Windows.Forms.TabPage) = Nothing) As uc_aufnahmen
        Dim f As New Windows.Forms.Form
        Dim uc As New uc_aufnahmen With {.Dock = Windows.Forms.DockStyle.Fill}
        f.Controls.Add(uc)
        Dialoge.Beantworte(Sub() f.Show())
        If seite IsNot Nothing Then uc.TabStripAufnahme.SelectedTab = seite(uc)
        Dialoge.Beantworte(Sub() uc.patid = patid)
        Return uc
    End Function

    ''' <summary>The relatives' addresses, as the address book stores them.</summary>
    Private Shared Function Adressen(ByVal name As String, ByVal ParamArray vornamen() As String) As List(Of tblpersonen)
        Dim dc As New PersonenDataContext
        Dim personen = vornamen.Select(Function(v) New tblpersonen With {.perName1 = name, .perName2 = v, .per_lndid = 1, .per_adaid = 1, .per_anrid = 1, .perort = "Musterstadt"}).ToList
        dc.tblpersonen.InsertAllOnSubmit(personen)
        dc.SubmitChanges()
        Return personen
    End Function

    <Fact>
    Public Sub Angehoeriger_im_Fall_gehoert_dem_Patienten()
        Dim patid As Integer = Patienten.Anlegen("P-3001", "Fallmann", "Rita")
        Dim angehoeriger = Adressen("Fallmann", "Jan")(0)
        Dim uc = Fallseite(patid, Function(u) u.TabAngehoerige)
        uc.ucangehoerige.Add()
        uc.ucangehoerige.UcPersonSmall.perid = angehoeriger.perid
        ' Not there from the case's start, and still active.
        uc.ucangehoerige.BinaryCheckBox1.Checked = False
        Verlassen(uc.ucangehoerige.BinaryCheckBox1)
        Dim meldungen = Dialoge.Beantworte(Sub() uc.ucangehoerige.save())
        Assert.Empty(meldungen)
        Dim gespeichert = New PersonenDataContext().tblAngehoerige.Single(Function(a) a.ang_Perid = angehoeriger.perid)
        Assert.Equal(patid, gespeichert.ang_patid)
        Assert.Equal(Of Boolean?)(False, gespeichert.angAktivBeiStart)
        Assert.Equal(Of Boolean?)(True, gespeichert.angaktiv)
        uc.FindForm.Dispose()
    End Sub

    <Fact>
    Public Sub Fall_zeigt_nur_die_Angehoerigen_seines_Patienten()
        ' Another patient's relative entered outside a case has no case either.
        Dim patid As Integer = Patienten.Anlegen("P-5001", "Eigen", "Eva")
        Dim anderer As Integer = Patienten.Anlegen("P-5002", "Fremd", "Fritz")
        Dim dc As New PersonenDataContext
        dc.tblAngehoerige.InsertOnSubmit(New tblAngehoerige With {.ang_patid = anderer, .ang_Perid = Adressen("Fremd", "Frieda")(0).perid, .angaktiv = True})
        dc.SubmitChanges()
        Dim ang = Fallseite(patid, Function(u) u.TabAngehoerige).ucangehoerige
        Assert.Equal(0, ang.TblAngehoerigeBindingSource.Count)
        ang.FindForm.Dispose()
    End Sub

    <Fact>
    Public Sub Angehoeriger_der_nicht_geloescht_werden_kann_bleibt_und_der_Fall_speichert_weiter()
        Dim patid As Integer = Patienten.Anlegen("P-5003", "Bleib", "Berta")
        Dim angehoeriger = Adressen("Bleib", "Bruno")(0)
        Dim ang = Fallseite(patid).ucangehoerige
        ang.Add()
        ang.UcPersonSmall.perid = angehoeriger.perid
        Assert.Empty(Dialoge.Beantworte(Sub() ang.save()))
        Dim angid As Integer = ang.TblAngehoerigeBindingSource.Current.angid
        ' An event's participant refers to the relative: the stand-in's database refuses its delete as SQL Server's foreign key does.
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(IO.Path.GetTempPath(), "dradedor-test-" & db.Port & ".db"))
            cn.Open()
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand("INSERT INTO tblEventsPersons (evp_perid, evp_angid) VALUES (@perid, @angid); " &
                "CREATE TRIGGER IF NOT EXISTS FK__tblEventsPersons_tblAngehoerige BEFORE DELETE ON tblAngehoerige WHEN EXISTS (SELECT 1 FROM tblEventsPersons WHERE evp_angid = OLD.angid) " &
                "BEGIN SELECT RAISE(ABORT, 'FK__tblEventsPersons_tblAngehoerige'); END", cn)
            cmd.Parameters.AddWithValue("@perid", angehoeriger.perid)
            cmd.Parameters.AddWithValue("@angid", angid)
            cmd.ExecuteNonQuery()
        End Using
        Assert.Single(Dialoge.Beantworte(Sub() ang.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes), Function(m) m.Contains("FK__tblEventsPersons_tblAngehoerige"))
        ' The refused delete is not tried again by the next save.
        Assert.Empty(Dialoge.Beantworte(Sub() ang.save()))
        Assert.Equal(angid, New PersonenDataContext().tblAngehoerige.Single(Function(a) a.ang_patid = patid).angid)
        ang.FindForm.Dispose()
    End Sub

    <Theory>
    <InlineData("P-4001", 1)>
    <InlineData("P-4002", 0)>
    Public Sub Nach_dem_Loeschen_behaelt_der_andere_Angehoerige_seine_Adresse(ByVal nummer As String, ByVal geloescht As Integer)
        Dim patid As Integer = Patienten.Anlegen(nummer, "Loesch", "Lotte")
        Dim personen = Adressen("Loesch", "Erna", "Emil")
        Dim ang = Fallseite(patid).ucangehoerige
        For Each p In personen
            ang.Add()
            ang.UcPersonSmall.perid = p.perid
            Assert.Empty(Dialoge.Beantworte(Sub() ang.save()))
        Next
        ' The second or the first is deleted (the position moves or stays); the other becomes current and is saved again.
        ang.TblAngehoerigeBindingSource.Position = geloescht
        Dialoge.Beantworte(Sub() ang.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        Assert.Empty(Dialoge.Beantworte(Sub() ang.save()))
        Assert.Equal(personen(1 - geloescht).perid, New PersonenDataContext().tblAngehoerige.Single(Function(a) a.ang_patid = patid).ang_Perid)
        ang.FindForm.Dispose()
    End Sub

    <Fact>
    Public Sub Zweiter_Fall_gespeichert_laesst_den_ersten_offen()
        Dim patid As Integer = Patienten.Anlegen("P-3002", "Zweifall", "Greta")
        Dim uc = Fallseite(patid, Function(u) u.tabEnde)
        Dim f = uc.FindForm
        ' A click while the open first case is shown on the Abschluss page (its end date picker shows today), then Neu and save.
        Windows.Forms.Application.FilterMessage(Windows.Forms.Message.Create(f.Handle, &H201, IntPtr.Zero, IntPtr.Zero))
        uc.BindingNavigatorAddNewItem.PerformClick()
        uc.voz_agsid.SelectedIndex = 0 : uc.voz_dgaid.SelectedIndex = 0
        Assert.Empty(Dialoge.Beantworte(Sub() uc.save()))
        Assert.All((New PersonenDataContext).tblVerordnungsZyklen.Where(Function(v) v.voz_patID = patid).ToList, Sub(v) Assert.Null(v.vozDatumEnde))
        f.Dispose()
    End Sub
End Class
