' fmain's patient tree: each patient a root node "pat_<id>", filtered by the search text and by
' the active/all/inactive choice; a new patient is saved from the patient sheet.
<Collection("Datenbank")>
Public Class PatientenbaumTests
    ''' <summary>
    ''' The shared database fixture of the "Datenbank" collection, handed in by xUnit for each test.
    ''' </summary>
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Suche_und_Auswahl_filtern_den_Patientenbaum()
        Dim aktiv As Integer = Patienten.Anlegen("P-2001", "Baumann", "Anna")
        Dim inaktiv As Integer = Patienten.Anlegen("P-2002", "Baumgart", "Otto")
        Dim dc As New PersonenDataContext
        ' This patient is made inactive. Both surnames start with "Baum", so the search text
        ' matches both.
        dc.tblPatienten.Single(Function(p) p.patid = inaktiv).pataktiv = False
        dc.SubmitChanges()

        Dim f As New fmain
        Dialoge.Beantworte(Sub() f.Show())
        f.ToolStripTextBoxFilter.Text = "Baum"
        ' Index 1 lists both patients. Count 2 also requires that no other patient in the shared
        ' database matches "Baum".
        f.ToolStripComboBoxAktive.SelectedIndex = 1
        f.ToolStripButtonSearch.PerformClick()
        Assert.True(f.tvLeft.Nodes.ContainsKey("pat_" & aktiv))
        Assert.True(f.tvLeft.Nodes.ContainsKey("pat_" & inaktiv))
        Assert.Equal(2, f.tvLeft.Nodes.Count)

        ' Only the choice changes, with no new search click, and the tree is filtered again down
        ' to the active patient.
        f.ToolStripComboBoxAktive.SelectedIndex = 0
        Assert.True(f.tvLeft.Nodes.ContainsKey("pat_" & aktiv))
        Assert.False(f.tvLeft.Nodes.ContainsKey("pat_" & inaktiv))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Neuer_Patient_mit_Adresse_aus_dem_Adressbuch_wird_ohne_Meldung_gespeichert()
        ' The address is entered in the address book with one contact, the grid clicked as a user does.
        Dim buch As New fadressverwaltung
        ' Show runs inside Beantworte, so any dialog raised while the form opens is answered.
        Dialoge.Beantworte(Sub() buch.Show())
        buch.ToolStripButton_Add.PerformClick()
        Dim adresse = CType(buch.Detailbereich, uc_person)
        ' The entity and the boxes below are filled with the same values, so whichever of them the
        ' save reads holds them.
        With adresse.Person
            .per_adaid = 1 : .per_anrid = 2 : .per_lndid = 1 : .perName1 = "Neumann" : .perName2 = "Nora" : .perstr = "Weg 1" : .perort = "Musterstadt"
        End With
        adresse.PerName1TextBox.Text = "Neumann" : adresse.PerName2TextBox.Text = "Nora" : adresse.PerstrTextBox.Text = "Weg 1" : adresse.PerortTextBox.Text = "Musterstadt"
        adresse.Per_adaidComboBox.SelectedValue = 1 : adresse.Per_anridComboBox.SelectedValue = 2 : adresse.Per_lndIdComboBox.SelectedValue = 1
        Dim kontakte = adresse.TblkommunikationDataGridView
        ' The contact grid's Neu button is the one Button with that text in the grid's container.
        ' Setting CurrentCell moves into the new row as a click would.
        kontakte.Parent.Controls.OfType(Of Windows.Forms.Button).Single(Function(b) b.Text = "Neu").PerformClick()
        kontakte.CurrentCell = kontakte(1, 0)
        With CType(kontakte.Rows(0).DataBoundItem, tblkommunikation)
            .komtyp = "Telefon" : .komeintrag = "0123 456" : .kompriorität = 2
        End With
        ' A fax ranked before the phone, and an entry whose type was left empty: the sheet's address still shows the phone.
        adresse.Person.tblkommunikation.Add(New tblkommunikation With {.komtyp = "Fax", .komeintrag = "0123 457", .kompriorität = 1, .komShowOnScreen = False, .komShowOnPrint = False})
        adresse.Person.tblkommunikation.Add(New tblkommunikation With {.komeintrag = "0123 458", .kompriorität = 3, .komShowOnScreen = False, .komShowOnPrint = False})
        Assert.Empty(Dialoge.Beantworte(Sub() buch.ToolStripButton_Save.PerformClick()))

        Dim blatt As New fPatientenstammblatt With {.id_filter = 0}
        Dialoge.Beantworte(Sub() blatt.Show())
        ' _ucPatient is private to fPatientenstammblatt, so it is read by reflection.
        Dim patient = CType(GetType(fPatientenstammblatt).GetField("_ucPatient", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(blatt), uc_Patient)
        ' adresse.id is the id of the address just saved, and the new patient is linked to it.
        patient.UcPersonSmall.perid = adresse.id
        patient.TblPatientenBindingSource.Current.pat_gkvid = 1
        patient.TblPatientenBindingSource.Current.pat_kstid = 1
        Assert.Empty(Dialoge.Beantworte(Sub() blatt.SpeichernToolStripMenuItem.PerformClick()))
        Assert.True((New PersonenDataContext).tblPatienten.Any(Function(p) p.pat_perid = adresse.id))
        ' The phone's type and number end the address line on the sheet.
        Assert.EndsWith("Tel:Telefon 0123 456", blatt.lblAdresse.Text)
        blatt.Dispose()
        buch.Dispose()
    End Sub
End Class
