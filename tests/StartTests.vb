' The start: the login against the database and the defaults InitDefaults loads after it.
<Collection("Datenbank")>
Public Class StartTests
    ''' <summary>
    ''' xUnit hands in the Datenbank fixture that is shared by every class in the Datenbank
    ''' collection.
    ''' </summary>
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Anmeldung_mit_richtigem_Kennwort_liefert_den_Mitarbeiter()
        ' A non-empty AnmeldeName shows that the fixture's login succeeded.
        Assert.NotEqual("", db.AnmeldeName)
        Assert.Contains("User ID=admin", Global.dradedor.My.MySettings.Default.pallicareConnectionString)
    End Sub

    <Fact>
    Public Sub Anmeldung_mit_falschem_Kennwort_wird_abgewiesen()
        Dim name As String = Nothing
        ' CheckLogin returns an empty name on a wrong password and shows a message that Beantworte
        ' records.
        Dim meldungen = Dialoge.Beantworte(Sub() name = (New FLogin).CheckLogin(db.Server, "admin", "falsch"))
        Assert.Equal("", name)
        Assert.Contains(meldungen, Function(m) m.Contains("Anmeldung fehlgeschlagen"))
    End Sub

    <Fact>
    Public Sub Die_Vorgaben_werden_aus_den_Parametern_geladen()
        ' The loaders need the open connection. It is closed in Finally, and the assertions then
        ' check only the values that were loaded.
        module_main.conn.Open()
        Try
            Get_DefaultIDs()
            Get_Heimatadresse()
            GetVerordnungsregeln()
            InitMitarbeiter()
        Finally
            module_main.conn.Close()
        End Try
        Assert.Equal(1, Defaults.lndid)
        Assert.Equal(3, Defaults.lstID_TeamBesprechung)
        Assert.NotEqual(0, Heimatadresse.id)
        Assert.True(Verordnungsregeln.MaximaleAnzahlVerordnungen > 0)
        Assert.Contains(MitarbeiterListe, Function(m) m.mitID = 1)
    End Sub

    <Fact>
    Public Sub Die_Aktualisierung_der_Datenbank_laeuft_ohne_Meldung()
        ' AddNewColumns runs on a database that is already current, so it must not raise any
        ' message before SetDBVersion stores the version that CheckDBVersion expects.
        Dim meldungen = Dialoge.Beantworte(Sub()
                                               AddNewColumns()
                                               SetDBVersion()
                                           End Sub)
        Assert.True(meldungen.Count = 0, String.Join(" | ", meldungen))
        Assert.True(CheckDBVersion())
    End Sub
End Class
