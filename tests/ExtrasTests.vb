Imports System.Data.SqlClient

' Extras and the team meeting assistant: each form is opened as fmain opens it, filled and saved
' with its own button.
<Collection("Datenbank")>
Public Class ExtrasTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Parameter_werden_gespeichert_und_die_Regeln_neu_geladen()
        Dim f As New fparameter
        f.Show()
        ' Find gives the index of the VERORDNUNG row and setting Position makes it the current
        ' record of the form's bindings.
        f.TblParameterBindingSource.Position = f.TblParameterBindingSource.Find("parName", "VERORDNUNG")
        ' The old value is kept as text and put back in Finally, so later tests keep the original
        ' rule.
        Dim alt As String = f.Parint1TextBox.Text
        Try
            f.Parint1TextBox.Text = "9"
            ' The text box is made the active control as typing would leave it, before the save
            ' button is clicked.
            f.ActiveControl = f.Parint1TextBox
            f.TblParameterBindingNavigatorSaveItem.PerformClick()
            Assert.Equal(9, (New PersonenDataContext).tblParameter.Single(Function(p) p.parName = "VERORDNUNG").parint1)
            ' The save must also reload the rules in memory, not only the table.
            Assert.Equal(9, Verordnungsregeln.TageKHArzt)
        Finally
            f.Close()
            Dim dc As New PersonenDataContext
            ' The old value is written through a new context, since the form is already closed.
            dc.tblParameter.Single(Function(p) p.parName = "VERORDNUNG").parint1 = CInt(alt)
            dc.SubmitChanges()
            Verordnungsregeln.TageKHArzt = CInt(alt)
        End Try
    End Sub

    <Fact>
    Public Sub Einstellungen_speichern_die_Suchart()
        Dim vorher As Integer = Global.dradedor.My.MySettings.Default.SuchOptionen
        Dim f As New fOptionen
        f.Show()
        Try
            f.Uc_Suchoptionen1.rbFreitext.Checked = True
            f.Uc_Suchoptionen1.cmdSucheOk.PerformClick()
            ' The free-text search is stored as 2 in the settings.
            Assert.Equal(2, Global.dradedor.My.MySettings.Default.SuchOptionen)
            Dim wieder As New fOptionen
            wieder.Show()
            ' A second form, opened fresh, must read the option back from the settings.
            Assert.True(wieder.Uc_Suchoptionen1.rbFreitext.Checked)
            wieder.Close()
        Finally
            ' The earlier setting is saved back so the search mode does not carry over to other
            ' tests.
            Global.dradedor.My.MySettings.Default.SuchOptionen = vorher
            Global.dradedor.My.MySettings.Default.Save()
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Kennwort_aendern_weist_danach_das_alte_ab()
        ' The current password is set to admin, the one the database was logged in with.
        PallicareUser.UserPWD = "admin"
        Dim f As New fchangeKennwort
        f.Show()
        f.KennwortAlt.Text = "admin"
        f.KennwortNeu.Text = "geheim"
        f.Bestaetigung.Text = "geheim"
        Try
            ' The last step, Application.Restart, cannot restart the test host; the pools go with it.
            Dialoge.Beantworte(Sub() Assert.Throws(Of NotSupportedException)(Sub() f.btnOK.PerformClick()), Windows.Forms.DialogResult.Yes)
            ' Clearing the pools drops connections opened with the old password, so the next login
            ' really checks it.
            SqlConnection.ClearAllPools()
            Dim name As String = Nothing
            Dialoge.Beantworte(Sub() name = (New FLogin).CheckLogin(db.Server, "admin", "admin"))
            ' An empty name is read as a refused login.
            Assert.Equal("", name)
            Assert.NotEqual("", (New FLogin).CheckLogin(db.Server, "admin", "geheim"))
        Finally
            ' The password is changed back to admin through the connection string the last login
            ' left in the settings.
            SqlConnection.ChangePassword(Global.dradedor.My.MySettings.Default.pallicareConnectionString, "admin")
            SqlConnection.ClearAllPools()
            ' Logging in again with admin resets the connection strings that the following tests
            ' use.
            Call (New FLogin).CheckLogin(db.Server, "admin", "admin")
        End Try
    End Sub

    <Fact>
    Public Sub Telefonat_wird_im_Verlauf_gespeichert()
        Dim patid As Integer = Patienten.Anlegen("P-1001", "Muster", "Erika")
        Patienten.Anlegen("P-1011", "Beispiel", "Berta")
        AddEnvironment()
        ' The first call ever (no Verlauf entry yet): the list shows no patient until one is chosen.
        Dim dc As New PersonenDataContext
        ' All Verlauf entries are removed so that the form starts as on the very first call.
        dc.tblVerlauf.DeleteAllOnSubmit(dc.tblVerlauf)
        dc.SubmitChanges()
        Dim f As New fTelefonat With {.TelStart = Now}
        f.Show()
        Assert.Equal("", f.Vlf_patidComboBox.Text)
        ' As a user: the patient picked, the note typed, each left for the next, then the clock stopped.
        f.ActiveControl = f.Vlf_patidComboBox
        f.Vlf_patidComboBox.SelectedValue = patid
        f.ActiveControl = f.VlfKommentarTextBox
        f.VlfKommentarTextBox.Text = "Rückfrage Schmerzmittel"
        ' The relatives' hours are added to Zeit Gesamt when their box is left, and stay in it when the clock stops.
        f.ActiveControl = f.VlfZeitAngehoerigeTextBox
        f.VlfZeitAngehoerigeTextBox.Text = "1,5"
        f.ActiveControl = f.btnClock
        Assert.Equal("1,5", f.SummeTextBox.Text)
        f.btnClock.PerformClick()
        ' Stopping the clock fills the patient time; the total is that time plus the relatives'
        ' 1.5.
        Assert.Equal(CDec(f.VlfZeitPatientTextBox.Text) + 1.5D, CDec(f.SummeTextBox.Text))
        Dim meldungen = Dialoge.Beantworte(Sub() f.TblVerlaufBindingNavigatorSaveItem.PerformClick())
        f.Close()
        Assert.Contains(meldungen, Function(m) m.Contains("Telefonat ist jetzt erfasst"))
        ' The saved entry must carry the patient, the note, the telephone service, some patient
        ' time and 1.5 hours for relatives.
        Assert.True((New PersonenDataContext).tblVerlauf.Any(Function(v) v.vlf_patid = patid AndAlso v.vlfKommentar = "Rückfrage Schmerzmittel" AndAlso v.vlf_lstID = SystemIDs.TelefonatLeistung AndAlso v.vlfZeitPatient > 0 AndAlso v.vlfZeitAngehoerige = 1.5D))
    End Sub

    <Fact>
    Public Sub Datenexport_schreibt_die_Datei_und_markiert_die_Patienten()
        Patienten.Anlegen("P-1001", "Muster", "Erika")
        Dim datei As String = IO.Path.Combine(IO.Path.GetTempPath, "export-" & Guid.NewGuid.ToString & ".csv")
        Dim f As New FExport
        f.Show()
        ' The export's file dialog is given the temporary file name and saved through it.
        Dialoge.Beantworte(Sub() f.cmdExport.PerformClick(), datei:=datei)
        f.Close()
        Assert.Contains(";Muster;Erika;", IO.File.ReadAllText(datei, Text.Encoding.Default))
        ' After the export no patient may be left with patExport empty or false.
        Assert.False((New PersonenDataContext).tblPatienten.Any(Function(p) p.patExport Is Nothing OrElse p.patExport = False))
        IO.File.Delete(datei)
    End Sub

    <Fact>
    Public Sub Besprechungsassistent_schreibt_die_Gruppe_und_einen_Verlauf_je_Teilnehmer()
        Dim patid As Integer = Patienten.Anlegen("P-1001", "Muster", "Erika")
        Dim dc As New PersonenDataContext
        ' Two staff members are needed so that the meeting has two participants; one is added only
        ' when fewer exist.
        If dc.tblMitarbeiter.Count < 2 Then
            Dim mit As New tblMitarbeiter With {.tblpersonen = New tblpersonen With {.perName1 = "Pflege", .perName2 = "Paula", .per_lndid = 1, .per_adaid = 1, .per_anrid = 1},
                .mitgeburtstag = #1/1/1970#, .mitaktivab = #1/1/2000#}
            mit.tblMitarbeiterArbeitsbereiche.Add(New tblMitarbeiterArbeitsbereiche With {.mtt_berid = 1})
            dc.tblMitarbeiter.InsertOnSubmit(mit)
            dc.SubmitChanges()
        End If
        Dim f As New fTeamAssistent1
        f.Show()
        f.PatientenComboBox.SelectedValue = patid
        f.LeistungenComboBox.SelectedValue = 3
        f.DatumBis.Value = f.DatumVon.Value.AddHours(1)
        f.TextBoxTitel.Text = "Teambesprechung Test"
        f.ToolStripSave.PerformClick()
        f.Close()
        Dim gruppe = dc.tblGruppenVerlauf.Single(Function(g) g.gvlText = "Teambesprechung Test")
        Dim zeilen = dc.tblVerlauf.Where(Function(v) v.vlf_gvlid = gruppe.gvlid).ToList
        ' One Verlauf row is expected for each participant, and each for a different staff member.
        Assert.Equal(2, zeilen.Count)
        Assert.Equal(2, zeilen.Select(Function(v) v.vlf_mitid).Distinct.Count)
        Assert.True(zeilen.All(Function(v) v.vlf_patid = patid AndAlso v.vlf_lstID = 3))

        ' Kilometres that are no number are refused before anything is written.
        f = New fTeamAssistent1
        f.Show()
        f.PatientenComboBox.SelectedValue = patid
        f.LeistungenComboBox.SelectedValue = 3
        f.DatumBis.Value = f.DatumVon.Value.AddHours(1)
        f.TextBoxTitel.Text = "Teambesprechung ohne Zahl"
        f.vlfKilometerTextBox.Text = "zehn"
        ' Single requires exactly one message, and it must ask for numbers only.
        Assert.Contains("Bitte nur Zahlen eingeben!", Dialoge.Beantworte(Sub() f.ToolStripSave.PerformClick()).Single)
        f.Close()
        ' dc runs a new query here, so a group written by the second form would be found.
        Assert.False(dc.tblGruppenVerlauf.Any(Function(g) g.gvlText = "Teambesprechung ohne Zahl"))
    End Sub
End Class
