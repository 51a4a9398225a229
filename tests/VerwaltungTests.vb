' Verwaltung in fmain's menu: the address book and the lists of specialist services and health
' insurers (fpflege forms with their detail page), the yearly statistics and the events.
<Collection("Datenbank")>
Public Class VerwaltungTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    ''' <summary>Types the values into the fields and leaves each, as a user does with Tab.</summary>
    Private Shared Sub Ausfuellen(ByVal ParamArray felder() As Object)
        For i As Integer = 0 To felder.Length - 1 Step 2
            CType(felder(i), Windows.Forms.Control).Text = CStr(felder(i + 1))
            Verlassen(felder(i))
        Next
    End Sub

    <Fact>
    Public Sub Adresse_mit_Telefon_wird_gespeichert()
        Dim f As New fadressverwaltung
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim uc = CType(f.Detailbereich, uc_person)
        Ausfuellen(uc.PerName1TextBox, "Hausarzt", uc.PerName2TextBox, "Anna", uc.PerstrTextBox, "Hauptstr. 1", uc.PerortTextBox, "Musterstadt")
        ' Mono's new-row line of the contact grid ends the program (issue 13): the entry goes into the person's list as that line puts it.
        uc.SelectedPersonObject.tblkommunikation.Add(New tblkommunikation With {.komtyp = "Telefon", .komeintrag = "0123 4567"})
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Dim person = (New PersonenDataContext).tblpersonen.Single(Function(p) p.perName1 = "Hausarzt")
        Assert.Equal("0123 4567", person.tblkommunikation.Single.komeintrag)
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
    Public Sub Krankenkasse_wird_gespeichert()
        Dim f As New fKrankenKassen
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim uc = CType(f.Detailbereich, uc_krankenkasse)
        Ausfuellen(uc.GkvNameTextBox, "Musterkasse", uc.GkvOrtTextBox, "Musterstadt")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Assert.Equal("Musterstadt", (New PersonenDataContext).tblKrankenkassen.Single(Function(k) k.gkvName = "Musterkasse").gkvOrt)
    End Sub
End Class
