' Verwaltung in fmain's menu: the address book and the lists of specialist services and health
' insurers (fpflege forms with their detail page), the yearly statistics and the events.
<Collection("Datenbank")>
Public Class VerwaltungTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Adresse_mit_Telefon_wird_gespeichert()
        Dim f As New fadressverwaltung
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim uc = CType(f.Detailbereich, uc_person)
        Ausfuellen(uc.PerName1TextBox, "Hausarzt", uc.PerName2TextBox, "Anna", uc.PerstrTextBox, "Hauptstr. 1", uc.PerortTextBox, "Musterstadt")
        ' Mono's new-row line of the contact grid ends the program: the entry goes into the person's list as that line puts it.
        uc.SelectedPersonObject.tblkommunikation.Add(New tblkommunikation With {.komtyp = "Telefon", .komeintrag = "0123 4567"})
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim person = (New PersonenDataContext).tblpersonen.Single(Function(p) p.perName1 = "Hausarzt")
        Assert.Equal("0123 4567", person.tblkommunikation.Single.komeintrag)
    End Sub

    <Fact>
    Public Sub Postleitzahl_fuellt_den_Ort_und_wird_gespeichert()
        Dim f As New fadressverwaltung
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim uc = CType(f.Detailbereich, uc_person)
        Ausfuellen(uc.PerName1TextBox, "Domwirt", uc.PerName2TextBox, "Dora", uc.PerstrTextBox, "Domplatz 1")
        ' Letters typed into Ort as its window gets them: "I" offers Ingolstadt, "Ir" no town.
        For Each buchstabe In "Ir"
            GetType(Windows.Forms.Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(uc.PerortTextBox, {Windows.Forms.Message.Create(uc.PerortTextBox.Handle, &H102, New IntPtr(AscW(buchstabe)), IntPtr.Zero)})
        Next
        Assert.Equal("Ir", uc.PerortTextBox.Text)
        ' The fifth digit typed into the PLZ box (its KeyPress) looks the town up.
        uc.PerPLZTextBox.Text = "5066"
        CType([Delegate].CreateDelegate(GetType(Action(Of Windows.Forms.KeyPressEventArgs)), uc.PerPLZTextBox, "OnKeyPress"), Action(Of Windows.Forms.KeyPressEventArgs))(New Windows.Forms.KeyPressEventArgs("7"c))
        Assert.Equal("Köln", uc.PerortTextBox.Text)
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim person = (New PersonenDataContext).tblpersonen.Single(Function(p) p.perName1 = "Domwirt")
        Assert.Equal({"50667", "Köln"}, {person.perplz, person.perort})
    End Sub

    <Fact>
    Public Sub Fachdienst_mit_gewaehlter_Adresse_wird_gespeichert()
        Dim f As New ffachdienst
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim uc = CType(f.Detailbereich, uc_fachdienst)
        uc.UcPersonSmall.perid = 2 ' as the address book hands back its chosen address
        Ausfuellen(uc.FdiArztNrTextBox, "123456789")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Assert.Equal(2, (New PersonenDataContext).tblfachdienste.Single(Function(d) d.fdiArztNr = "123456789").fdi_perid)
    End Sub

    <Fact>
    Public Sub Fachdienst_zeigt_sein_inaktives_Betreuungsnetz_und_wo_er_eingebunden_ist()
        ' A service of a network no longer active, in patient P-5101's network, opened in the list as a page's address button does.
        Dim dc As New PersonenDataContext
        Dim netz As New tblBetreuungsnetz With {.btnName = "Brückenteam", .btnAktiv = False}
        Dim person As New tblpersonen With {.perName1 = "Pflegedienst Nord", .per_lndid = 1, .per_adaid = 1, .per_anrid = 2, .perort = "Musterstadt"}
        dc.tblBetreuungsnetz.InsertOnSubmit(netz)
        dc.tblpersonen.InsertOnSubmit(person)
        dc.SubmitChanges()
        Dim dienst As New tblfachdienste With {.fdi_perid = person.perid, .fdi_btnID = netz.btnid, .fdiaktiv = True}
        dc.tblfachdienste.InsertOnSubmit(dienst)
        dc.SubmitChanges()
        dc.tblBetreuungsnetzPatient.InsertOnSubmit(New tblBetreuungsnetzPatient With {.pfd_fdiid = dienst.fdiid, .pfd_patid = Patienten.Anlegen("P-5101", "Netzpatient", "Paula"), .pfd_btnid = netz.btnid, .pfdAktiv = True})
        dc.SubmitChanges()
        Dim f As New ffachdienst With {.id_filter = dienst.fdiid}
        Dim meldungen = Dialoge.Beantworte(Sub() f.Show())
        Dim uc = CType(f.Detailbereich, uc_fachdienst)
        ' The user switches to the page "eingebunden bei...", away and back again.
        For Each seite In {uc.tabRel, uc.tabPatient, uc.tabRel}
            meldungen.AddRange(Dialoge.Beantworte(Sub() uc.bTabPatient.SelectedTabPage = seite))
        Next
        Dim baum = uc.Ucbeziehungen.TvRel.Nodes.Cast(Of Windows.Forms.TreeNode).Select(Function(n) n.Text & ": " & String.Join(", ", n.Nodes.Cast(Of Windows.Forms.TreeNode).Select(Function(p) p.Text))).ToList
        f.Dispose()
        Assert.Empty(meldungen)
        Assert.Contains("Netzpatient", Assert.Single(baum))
        ' The network list keeps an inactive network that was set before the list was filled.
        Dim auswahl As New cb_Betreuungsnetz With {.Nullable = True, .SelectedID = netz.btnid}
        auswahl.InitCB()
        Assert.Equal(netz.btnid, auswahl.SelectedID)
        ' Opened from the menu, the user searches, picks the service and saves it: its network shows and stays.
        Dim liste As New ffachdienst
        liste.Show()
        meldungen.AddRange(Dialoge.Beantworte(Sub() liste.SucheJetzt.PerformClick()))
        meldungen.AddRange(Dialoge.Beantworte(Sub() liste.tvmain.SelectedNode = liste.tvmain.Nodes("fdi_" & dienst.fdiid)))
        Dim gezeigt = CType(liste.Detailbereich, uc_fachdienst).cbbbtn.Text
        meldungen.AddRange(Dialoge.Beantworte(Sub() liste.ToolStripButton_Save.PerformClick()))
        liste.Dispose()
        Assert.Empty(meldungen)
        Assert.Equal("Brückenteam", gezeigt)
        Assert.Equal(netz.btnid, (New PersonenDataContext).tblfachdienste.Single(Function(d) d.fdiid = dienst.fdiid).fdi_btnID)
    End Sub

    <Fact>
    Public Sub Krankenkasse_wird_gespeichert()
        Dim f As New fKrankenKassen
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim uc = CType(f.Detailbereich, uc_krankenkasse)
        Ausfuellen(uc.GkvNameTextBox, "Musterkasse", uc.GkvOrtTextBox, "Musterstadt")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        ' A later change that the user discards (Rückgängig, answered Yes) gives way to the stored record.
        Ausfuellen(uc.GkvOrtTextBox, "Neustadt")
        Dim frage = Dialoge.Beantworte(Sub() f.ToolStripButton_Undo.PerformClick(), Windows.Forms.DialogResult.Yes)
        Dim ort As String = uc.GkvOrtTextBox.Text
        f.Dispose()
        Assert.Empty(meldungen)
        Assert.Equal({"Wollen Sie wirklich alle Änderungen verwerfen?", "Musterstadt"}, {String.Join("|", frage), ort})
        Assert.Equal("Musterstadt", (New PersonenDataContext).tblKrankenkassen.Single(Function(k) k.gkvName = "Musterkasse").gkvOrt)
    End Sub

    <Fact>
    Public Sub Jahreszahlen_der_Statistik_werden_gespeichert_und_gedruckt()
        Dim f As New fStatistik
        f.Show()
        f.BindingNavigatorAddNewItem.PerformClick()
        Windows.Forms.Application.DoEvents() ' the navigator adds the row after the click
        f.tbRefresh.PerformClick() ' on the new row, whose year is still empty
        Ausfuellen(f.StaJahrTextBox, "2025", f.StaArztStellenTextBox, "3", f.StaPCPStellenTextBox, "4", f.StaWeitereLeistungenTextBox, "12")
        f.TblStatistikBindingNavigatorSaveItem.PerformClick()
        Dim summe As String = f.SummeStellen.Text
        f.Dispose()
        Assert.Equal(3D, (New PersonenDataContext).tblStatistik.Single(Function(s) s.staJahr = "2025").staArztStellen)

        Dim bericht As New fCrystal
        Dialoge.Beantworte(Sub() bericht.SetReportStatistik("2025", summe))
        Dim text As String = CType(bericht.CrystalReportViewer.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).ToText()
        Assert.Contains("insgesamt [VK Stellen]: <u>&#9;&#9;&#9;&#9;&#9;&#9;7</u>", text)
        Assert.Contains("Einzelsupervisionen)[n/a]: <u>&#9;&#9;&#9;&#9;12</u>", text)
    End Sub

    <Fact>
    Public Sub Veranstaltung_mit_zwei_Teilnehmern_wird_gespeichert_und_in_derselben_Sitzung_geaendert()
        Dim f As New fEvents
        f.Show()
        Dim uc = f.Uc_Events
        uc.btnNeu.PerformClick()
        uc.dgvEvents.Rows(uc.dgvEvents.Rows.Count - 1).Cells(1).Value = "Angehörigentreffen"
        For i As Integer = 0 To 1
            uc.cbPerson.SelectedIndex = i
            uc.btnTeilnehmer.PerformClick()
        Next
        Dim meldungen = Dialoge.Beantworte(Sub() uc.btnSpeichern.PerformClick())
        ' The participants just added are ticked and removed in the same session.
        uc.dgvPersonen.Rows(0).Cells(3).Value = True
        CType(uc.dgvPersonen.Rows(1).DataBoundItem, DataRowView).Delete() ' as the grid's Del key does
        meldungen.AddRange(Dialoge.Beantworte(Sub() uc.btnSpeichern.PerformClick()))
        f.Dispose()
        Assert.Empty(meldungen)

        Dim wieder As New fEvents
        wieder.Show()
        Assert.Equal("Angehörigentreffen", wieder.Uc_Events.dgvEvents.Rows(0).Cells(1).Value)
        Assert.Equal(1, wieder.Uc_Events.dgvPersonen.Rows.Count)
        Assert.Equal(True, wieder.Uc_Events.dgvPersonen.Rows(0).Cells(3).Value)
        wieder.Dispose()
    End Sub
End Class
