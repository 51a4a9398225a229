' The medication timer, which counts and lists the medications no doctor has approved yet, and the
' patient's medication pages: Dauermedikation and the new pumps (Pumpen Neu).
<Collection("Datenbank")>
Public Class MedikationTests
    ''' <summary>
    ''' The shared Datenbank fixture, which xUnit passes in because the class belongs to the
    ''' "Datenbank" collection. Tests of one collection do not run in parallel with each other, so
    ''' these tests take turns on the same database.
    ''' </summary>
    Private ReadOnly db As Datenbank

    ''' <summary>
    ''' xUnit builds a new instance for each test and hands it the one fixture the whole collection
    ''' shares.
    ''' </summary>
    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Nicht_genehmigte_Dauermedikation_wird_gezaehlt_und_gemeldet()
        ' Each test creates its own patient under its own number, so queries filtered by patid see
        ' only the rows this test wrote.
        Dim patid As Integer = Patienten.Anlegen("P-1002", "Beispiel", "Hans")
        ' NotComittedMedikaments counts the medications of every patient, so the test compares
        ' against the count taken before its insert rather than a fixed number. It is called with
        ' False outside Dialoge.Beantworte here, and with True inside it below, where a message
        ' naming the patient is expected.
        Dim vorher As Integer = NotComittedMedikaments(False)
        Dim dc As New PersonenDataContext
        ' The row is stored without mddGenehmigtDatum, so it is a medication no doctor has
        ' approved yet, which is what the count picks up.
        Dim med As New tblDauerMedikationen With {.mddName = "Morphin", .mddDosis = "10 mg", .mdd_appid = 1, .mdd_indid = 1,
            .mdduser = "admin", .mdduserChangeDate = Now, .mdd_patid = patid, .mdd_mgrid = 1}
        dc.tblDauerMedikationen.InsertOnSubmit(med)
        dc.SubmitChanges()

        ' The assertion runs inside Beantworte so that the message raised by the True call is
        ' answered and its text returned. The next line expects that text to contain the patient's
        ' surname.
        Dim meldungen = Dialoge.Beantworte(Sub() Assert.Equal(vorher + 1, NotComittedMedikaments(True)))
        Assert.Contains(meldungen, Function(m) m.Contains("Beispiel"))

        ' The approval date is set on the entity this DataContext still tracks, so the same
        ' SubmitChanges updates the row. That takes the row out of the count again: vorher + 1
        ' goes back to vorher.
        med.mddGenehmigtDatum = Now
        dc.SubmitChanges()
        Assert.Equal(vorher, NotComittedMedikaments(False))
    End Sub

    <Fact>
    Public Sub Zweite_Dauermedikation_wird_angelegt_und_die_nicht_bestaetigte_im_Baum_gezeigt()
        Dim patid As Integer = Patienten.Anlegen("P-1003", "Zweimal", "Erna")
        ' Defaults.Zeitplan is static state read when Neu builds the standard schedule. Its four
        ' times, plus the one the user adds, give the 5 plan rows asserted further down.
        Defaults.Zeitplan = "8;12;16;20"
        ' A nurse enters both medications, so neither is approved. The tree check at the end
        ' relies on this.
        PallicareUser.UserIstArzt = False
        Dim f As New Windows.Forms.Form
        Dim uc As New uc_Dauermedikation With {.Dock = Windows.Forms.DockStyle.Fill}
        f.Controls.Add(uc)
        f.Show()
        ' Assigning patid once the form is shown loads the page for this patient, who has no
        ' medication yet.
        uc.patid = patid
        For Each name As String In {"Morphin", "Metamizol"}
            ' Neu with the standard schedule, a time the user adds below it (2 am) and a last one left without a time, which the save drops.
            Dialoge.Beantworte(Sub() uc.BindingNavigatorAddNewItem.PerformClick(), Windows.Forms.DialogResult.Yes)
            ' The add-time button is found as the only Button beside the schedule grid. Single
            ' fails the test if that container ever holds a second button.
            Dim zeitNeu = uc.dgvZeitDosis.Parent.Controls.OfType(Of Windows.Forms.Button).Single
            zeitNeu.PerformClick()
            ' The row added by the first click gets a time id. The second click adds a row that
            ' keeps 0, and the DoesNotContain(0, …) check below proves that the save drops it.
            CType(uc.TblDauerMedikationenZeitplanDosisBindingSource.Current, tblDauerMedikationenZeitplanDosis).mzd_mzpid = 2
            zeitNeu.PerformClick()
            ' Current is the record that Neu just added. Name and lookup ids are written on the
            ' entity directly instead of through the page's boxes.
            Dim med As tblDauerMedikationen = uc.TblDauerMedikationenBindingSource.Current
            med.mddName = name : med.mdd_appid = 1 : med.mdd_indid = 1 : med.mdd_mgrid = 1
            Assert.Empty(Dialoge.Beantworte(Sub() uc.save()))
        Next
        Dim gespeichert = (New PersonenDataContext).tblDauerMedikationen.Where(Function(m) m.mdd_patid = patid).ToList
        Assert.Equal(2, gespeichert.Count)
        ' No stored plan row of either medication may carry time id 0, so the row left without a
        ' time never reaches the database.
        Assert.All(gespeichert, Sub(m) Assert.DoesNotContain(0, m.tblDauerMedikationenZeitplanDosis.Select(Function(z) z.mzd_mzpid)))
        ' gespeichert(0) is Morphin, the first saved: 4 standard times + 1 added time = 5 rows;
        ' the row without a time is not counted.
        Assert.Equal(5, gespeichert(0).tblDauerMedikationenZeitplanDosis.Count)
        ' A doctor deletes the second one with its schedule (Yes, Yes).
        PallicareUser.UserIstArzt = True
        Dialoge.Beantworte(Sub() uc.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        ' The flag is reset before the assertions, so a failing assertion below does not leave the
        ' static doctor flag set for later tests.
        PallicareUser.UserIstArzt = False
        ' Single passes only if exactly one row remains, so the delete removed the current record
        ' and nothing else.
        Assert.Single((New PersonenDataContext).tblDauerMedikationen.Where(Function(m) m.mdd_patid = patid))
        f.Dispose()

        ' A new main window reads the database itself, so it sees what the page above saved.
        Dim haupt As New fmain
        Dialoge.Beantworte(Sub() haupt.Show())
        ' The medications button fills tvLeft. Under the node "_open_mdd", this patient's node
        ' "pat_<id>" must have exactly one child, because one of the two unapproved medications
        ' was deleted.
        haupt.cmdButtonMedikationen.PerformClick()
        Assert.Single(haupt.tvLeft.Nodes("_open_mdd").Nodes("pat_" & patid).Nodes)
        ' Its page shown, the main window asks on closing (No: it stays) only its own question, as on .NET.
        Dialoge.Beantworte(Sub() haupt.tvLeft.SelectedNode = haupt.tvLeft.Nodes("_open_mdd").Nodes("pat_" & patid).Nodes(0))
        ' No is given to every question, so the window stays open; it is disposed on the next
        ' line.
        Assert.DoesNotContain(Dialoge.Beantworte(Sub() haupt.Close(), Windows.Forms.DialogResult.No), Function(t) t.Contains("Dosis"))
        haupt.Dispose()
    End Sub

    <Fact>
    Public Sub Zweimal_geaenderte_Dauermedikation_behaelt_im_Verlauf_die_Tagesdosis()
        Dim patid As Integer = Patienten.Anlegen("P-1392", "Verlauf", "Vera")
        Dim dc As New PersonenDataContext
        ' mddTagesDosis is set to 30 only here at insert, and the page never changes it. So every
        ' history row written by the saves below must carry 30.0.
        dc.tblDauerMedikationen.InsertOnSubmit(New tblDauerMedikationen With {.mddName = "Morphin", .mddDosis = "10 mg", .mddTagesDosis = 30, .mdd_appid = 1, .mdd_indid = 1,
            .mdduser = "admin", .mdduserChangeDate = Now, .mdd_patid = patid, .mdd_mgrid = 1})
        dc.SubmitChanges()
        Dim f As New Windows.Forms.Form
        Dim uc As New uc_Dauermedikation With {.Dock = Windows.Forms.DockStyle.Fill}
        f.Controls.Add(uc)
        f.Show()
        ' The patient has just this one row, so Current after loading is that medication.
        uc.patid = patid
        Dim med As tblDauerMedikationen = uc.TblDauerMedikationenBindingSource.Current
        ' The dose changed twice, each change logged (Yes): each history entry holds the state before it, daily dose included.
        For Each dosis As String In {"20 mg", "30 mg"}
            ' Both loop passes edit the same tracked entity, and each confirmed save adds one
            ' history row: two passes, two rows.
            med.mddDosis = dosis
            Dialoge.Beantworte(Sub() uc.save(), Windows.Forms.DialogResult.Yes)
        Next
        ' A new DataContext reads the rows from the database, not from any context that wrote
        ' them.
        Dim verlauf = (New PersonenDataContext).tblDauermedikationVerlauf.Where(Function(v) v.mdv_mddid = med.mddid).ToList
        Assert.Equal(2, verlauf.Count)
        Assert.All(verlauf, Sub(v) Assert.Equal(30.0, v.mdvTagesDosis))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Einzige_Dauer_und_Bedarfsmedikation_wird_geloescht_und_die_Seite_geleert()
        Dim patid As Integer = Patienten.Anlegen("P-1012", "Letzte", "Lore")
        Dim dc As New PersonenDataContext
        ' Only the Dauermedikation is inserted here. The Bedarfsmedikation comes from
        ' MitBedarfsmedikation, whose default is one Metamizol row.
        dc.tblDauerMedikationen.InsertOnSubmit(New tblDauerMedikationen With {.mddName = "Morphin", .mdd_appid = 1, .mdd_indid = 1,
            .mdduser = "admin", .mdduserChangeDate = Now, .mdd_patid = patid, .mdd_mgrid = 1})
        dc.SubmitChanges()
        Dim medikation = MitBedarfsmedikation(patid)
        PallicareUser.UserIstArzt = True
        ' A doctor deletes each page's only entry (Yes, and Yes): the row leaves the database and the page is empty, ready for Neu.
        Dialoge.Beantworte(Sub() medikation.ucDauermedikation.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        ' The Bedarfsmedikation tab is shown before its delete button is clicked, as a user would
        ' do it.
        medikation.bTabPatient.SelectedTabPage = medikation.tabBedarfsMedikation
        Dialoge.Beantworte(Sub() medikation.ucBedarfsmedikation.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        PallicareUser.UserIstArzt = False
        Assert.Empty((New PersonenDataContext).tblDauerMedikationen.Where(Function(m) m.mdd_patid = patid))
        Assert.Empty((New PersonenDataContext).tblBedarfsMedikationen.Where(Function(m) m.mdb_patid = patid))
        ' Empty name boxes show that each page holds no current record after its only one was
        ' deleted; the enabled Neu buttons show that a new one can be added.
        Assert.Equal("", medikation.ucDauermedikation.mddNameTextBox.Text)
        Assert.Equal("", medikation.ucBedarfsmedikation.mdbNameTextBox.Text)
        Assert.True(medikation.ucDauermedikation.BindingNavigatorAddNewItem.Enabled AndAlso medikation.ucBedarfsmedikation.BindingNavigatorAddNewItem.Enabled)
        medikation.FindForm().Dispose()
    End Sub

    <Fact>
    Public Sub Erste_von_zwei_Bedarfsmedikationen_und_dann_die_andere_werden_geloescht()
        Dim patid As Integer = Patienten.Anlegen("P-1008", "Zwei", "Zora")
        ' Both rows are submitted together, and the page shows the first of them as current.
        Dim medikation = MitBedarfsmedikation(patid, "Metamizol", "Novaminsulfon")
        medikation.bTabPatient.SelectedTabPage = medikation.tabBedarfsMedikation
        PallicareUser.UserIstArzt = True
        ' A doctor deletes the first in the list, then the one left (Yes, and Yes): each delete removes the entry shown.
        Dialoge.Beantworte(Sub() medikation.ucBedarfsmedikation.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        ' After the first delete the remaining row becomes current, so the same button removes it.
        ' Both rows gone from the database means neither click missed its record.
        Dialoge.Beantworte(Sub() medikation.ucBedarfsmedikation.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        PallicareUser.UserIstArzt = False
        Assert.Empty((New PersonenDataContext).tblBedarfsMedikationen.Where(Function(m) m.mdb_patid = patid))
        medikation.FindForm().Dispose()
    End Sub

    ''' <summary>Stores the patient's Bedarfsmedikationen (by default only Metamizol) and shows the Medikation page of the patient's sheet.</summary>
    Private Function MitBedarfsmedikation(ByVal patid As Integer, ByVal ParamArray namen() As String) As uc_medikation
        Dim dc As New PersonenDataContext
        ' With no names given, the one-element array {"Metamizol"} is used. For example,
        ' MitBedarfsmedikation(id) stores one row and MitBedarfsmedikation(id, "A", "B") stores
        ' two.
        For Each name In If(namen.Length = 0, {"Metamizol"}, namen)
            dc.tblBedarfsMedikationen.InsertOnSubmit(New tblBedarfsMedikationen With {.mdbName = name, .mdb_appid = 1, .mdb_indid = 1,
                .mdbuser = "admin", .mdbuserChangeDate = Now, .mdb_patid = patid, .mdb_mgrid = 1})
        Next
        ' Everything is submitted before the sheet opens, so the page finds the rows when it
        ' loads.
        dc.SubmitChanges()
        ' id_filter picks the patient the sheet shows. The Medikation button then places a
        ' uc_medikation in bInfoPanel, which Single finds; it fails if there is not exactly one.
        Dim f As New fPatientenstammblatt With {.id_filter = patid}
        f.Show()
        f.cmdMedikation.PerformClick()
        Return f.bInfoPanel.Controls.OfType(Of uc_medikation).Single
    End Function

    <Fact>
    Public Sub Von_der_Pflege_geaendertes_Intervall_behaelt_das_genehmigte()
        Dim medikation = MitBedarfsmedikation(Patienten.Anlegen("P-1391", "Intervall", "Ida"))
        Dim seite = medikation.ucBedarfsmedikation
        medikation.bTabPatient.SelectedTabPage = medikation.tabBedarfsMedikation
        ' The helper stored a single Metamizol, so Current is that row.
        Dim med As tblBedarfsMedikationen = seite.TblBedarfsMedikationenBindingSource.Current
        ' A doctor saves an interval, which approves it; then a nurse changes it: the approved copy keeps the doctor's.
        PallicareUser.UserIstArzt = True
        med.mdbIntervall = "4 h"
        Assert.Empty(Dialoge.Beantworte(Sub() seite.save()))
        PallicareUser.UserIstArzt = False
        ' The nurse's change goes onto the same entity the doctor saved. The asserts show the
        ' stored row then holds the new interval, keeps the doctor's in mdbIntervallOrg and has no
        ' approval date.
        med.mdbIntervall = "6 h"
        Assert.Empty(Dialoge.Beantworte(Sub() seite.save()))
        ' Read back through a new DataContext, so the values come from the database and not from
        ' the tracked entity.
        Dim gespeichert = (New PersonenDataContext).tblBedarfsMedikationen.Single(Function(m) m.mdbid = med.mdbid)
        Assert.Equal("6 h", gespeichert.mdbIntervall)
        Assert.Equal("4 h", gespeichert.mdbIntervallOrg)
        Assert.Null(gespeichert.mdbGenehmigtDatum)
        medikation.FindForm().Dispose()
    End Sub

    <Fact>
    Public Sub Blatt_schliesst_nach_dem_Loeschen_der_einzigen_Bedarfsmedikation_aus_ihrem_Dosisfeld()
        Dim medikation = MitBedarfsmedikation(Patienten.Anlegen("P-1014", "Dosis", "Doris"))
        Dim f = medikation.FindForm()
        medikation.bTabPatient.SelectedTabPage = medikation.tabBedarfsMedikation
        ' Focus goes into the dose box first, so the delete happens while that box is the active
        ' control.
        medikation.ucBedarfsmedikation.mdbAnzahlDarreichung.Select()
        PallicareUser.UserIstArzt = True
        ' Finally resets the doctor flag even if the delete throws. Only NullReferenceException is
        ' caught; any other exception still fails the test.
        Try
            Dialoge.Beantworte(Sub() medikation.ucBedarfsmedikation.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        Catch ex As NullReferenceException
            ' The disabled Dosis box gives up the focus, as on .NET; the page's own Validated, without a record, throws there once.
        Finally
            PallicareUser.UserIstArzt = False
        End Try
        ' Closing validates the box no more: the sheet closes.
        Assert.Equal({"Patientenstammblatt schließen?"}, Dialoge.Beantworte(Sub() f.Close(), Windows.Forms.DialogResult.Yes))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Neue_Pumpe_mit_Einstellung_und_Inhalt_wird_gespeichert()
        Dim patid As Integer = Patienten.Anlegen("P-1004", "Pumpe", "Paul")
        Dim dc As New PersonenDataContext
        ' A Rote Liste entry for the pump's content to refer to. Its rllid is filled by
        ' SubmitChanges and compared with the stored content at the end.
        Dim wirkstoff As New tblRoteListeLight With {.rllWirkstoffe = "Morphin", .rllStandardMedikament = "Morphin", .rllWirkstoffMenge = "10 mg"}
        dc.tblRoteListeLight.InsertOnSubmit(wirkstoff)
        dc.SubmitChanges()
        Dim f As New Windows.Forms.Form
        Dim uc As New ucMedikationPumpe.UC_MedikationPumpe With {.Dock = Windows.Forms.DockStyle.Fill}
        f.Controls.Add(uc)
        f.Show()
        ' The user data and the connection string are handed to the control before patid is
        ' assigned.
        uc.InitUser("", False, True, 1, "admin", "")
        uc.ConnectionString = Global.dradedor.My.MySettings.Default.pallicareConnectionString
        uc.patid = patid
        ' The control's only ToolStrip holds the Neu buttons used in order: Items(0) for the pump,
        ' Items(1) for the setting and Items(2) for the content. Each adds row 0 to its own grid.
        Dim neu As Windows.Forms.ToolStrip = uc.Controls.OfType(Of Windows.Forms.ToolStrip).Single
        neu.Items(0).PerformClick()
        ' The new rows are filled through DataBoundItem, the entity behind each grid row, rather
        ' than through the cells.
        CType(uc.dgvPumpen.Rows(0).DataBoundItem, tblPumpeName).pmnName = "Pumpe A"
        neu.Items(1).PerformClick()
        CType(uc.dgvHeader.Rows(0).DataBoundItem, tblPumpenHeader).pmhLaufrateml = 3
        neu.Items(2).PerformClick()
        With CType(uc.dgvInhalte.Rows(0).DataBoundItem, tblPumpenInhalte)
            .pmi_rllid = wirkstoff.rllid
            .pmiDosis24h = 10
        End With
        Assert.Empty(Dialoge.Beantworte(Sub() uc.save()))
        f.Dispose()

        Dim pumpe = (New PersonenDataContext).tblPumpeName.Single(Function(p) p.pmn_patid = patid)
        Assert.Equal("Pumpe A", pumpe.pmnName)
        ' Single at both levels: the save must link exactly one setting to the pump and exactly
        ' one content to that setting.
        Dim inhalt = pumpe.tblPumpenHeader.Single.tblPumpenInhalte.Single
        Assert.Equal(wirkstoff.rllid, inhalt.pmi_rllid)
        ' Nothing in the test sets pmiGenehmigtDatum, so a non-null value means the save filled
        ' it.
        Assert.NotNull(inhalt.pmiGenehmigtDatum)
    End Sub

    <Fact>
    Public Sub Beatmung_wird_nach_fehlgeschlagenem_Speichern_einmal_gespeichert()
        ' The feeding row lacks its NOT NULL erpSondierung: that save stores nothing, so the next stores the ventilation once.
        Dim patid As Integer = Patienten.Anlegen("P-1009", "Atem", "Anna")
        Dim verbindung As String = Global.dradedor.My.MySettings.Default.pallicareConnectionString
        Dim f As New Windows.Forms.Form
        ' The connection string is given in the initializer, so it is in place before patID is
        ' assigned.
        Dim uc As New ucMedikationPumpe.uc_BeatErnHilf With {.ConnectionString = verbindung}
        f.Controls.Add(uc)
        f.Show()
        uc.patID = patid
        ' Each tab page's first control is a DataGridView bound to a DataTable, listed in tab
        ' order. As the column names below show, tabellen(0) holds the ventilation and tabellen(1)
        ' the feeding.
        Dim tabellen = uc.Controls.OfType(Of Windows.Forms.TabControl).Single.TabPages.Cast(Of Windows.Forms.TabPage).Select(Function(p) CType(CType(p.Controls(0), Windows.Forms.DataGridView).DataSource, Data.DataTable)).ToList
        ' NewRow only creates a row; Rows.Add puts it into the table, so the save sees it.
        tabellen(0).Rows.Add(tabellen(0).NewRow())
        tabellen(0).Rows(0)("bea_begId") = 1 : tabellen(0).Rows(0)("beaSchlauchsystem") = 1
        Dim ernaehrung = tabellen(1).NewRow()
        ernaehrung("erp_erzId") = 1
        tabellen(1).Rows.Add(ernaehrung)
        ' The first save returns exactly one message, the failure caused by the feeding row.
        Assert.Single(Dialoge.Beantworte(Sub() uc.save()))
        ' The same DataRow is still in the table, so setting the missing column fixes it in place
        ' for the second save.
        ernaehrung("erpSondierung") = 1
        Assert.Empty(Dialoge.Beantworte(Sub() uc.save()))
        f.Dispose()

        ' The count is read straight from SQL Server through SqlClient, not through the control.
        ' If both saves had written the ventilation, it would show 2.
        Using cn As New Data.SqlClient.SqlConnection(verbindung)
            cn.Open()
            Dim zaehlen As New Data.SqlClient.SqlCommand("select count(*) from tblBeatmung where bea_patId = @patid", cn)
            zaehlen.Parameters.AddWithValue("@patid", patid)
            Assert.Equal(1, CInt(zaehlen.ExecuteScalar()))
        End Using
    End Sub
End Class
