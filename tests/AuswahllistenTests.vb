Imports dradedor._SAPV_QUATALINDataSetTableAdapters

' The look-up lists (Verwaltung, Auswahllisten) keep their rows in the typed DataSet and save them
' through its TableAdapters; Verwaltung's staff sheet saves a staff member with its work areas.
<Collection("Datenbank")>
Public Class AuswahllistenTests
    ''' <summary>
    ''' xUnit passes in the fixture of the "Datenbank" collection, so these tests run one after
    ''' another with the collection's other tests rather than in parallel.
    ''' </summary>
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Neue_geaenderte_und_geloeschte_Zeilen_werden_gespeichert()
        Dim ds As New _SAPV_QUATALINDataSet
        Dim ta As New tblEinheitenTableAdapter
        ta.Fill(ds.tblEinheiten)
        ' The count is taken before the insert so that the last assertion can check the table is
        ' back to its starting size.
        Dim anzahl As Integer = ds.tblEinheiten.Count
        Dim neu = ds.tblEinheiten.NewtblEinheitenRow
        neu.eihBezeichnung = "ml"
        ds.tblEinheiten.AddtblEinheitenRow(neu)
        ta.Update(ds.tblEinheiten)

        ' A fresh DataSet reads the rows back from the database, so the checks see what was
        ' stored. Single needs exactly one "ml" row.
        Dim wieder As New _SAPV_QUATALINDataSet
        ta.Fill(wieder.tblEinheiten)
        Dim zeile = wieder.tblEinheiten.Single(Function(r) r.eihBezeichnung = "ml")
        Assert.Equal(anzahl + 1, wieder.tblEinheiten.Count)
        zeile.eihBezeichnung = "Milliliter"
        ' The modified row is sent as an UPDATE. GetData then reads a new table, which must hold
        ' exactly one "Milliliter" row.
        ta.Update(wieder.tblEinheiten)
        Assert.Equal(1, ta.GetData.Where(Function(r) r.eihBezeichnung = "Milliliter").Count)

        ' Delete only marks the row; the following Update sends the DELETE.
        wieder.tblEinheiten.Single(Function(r) r.eihBezeichnung = "Milliliter").Delete()
        ta.Update(wieder.tblEinheiten)
        Assert.Equal(anzahl, ta.GetData.Count)
    End Sub

    <Fact>
    Public Sub Ein_Klick_auf_den_Zeilenkopf_macht_die_Zeile_aktuell()
        Dim f As New fApplikationen
        f.Show()
        ' The click as the program gets it: its message filters first (the navigator's Löschen deletes the current row).
        Dim kopf = f.dgvApplikationen.GetRowDisplayRectangle(1, False)
        ' &H201 is WM_LBUTTONDOWN, and lParam packs y into the high word and x into the low word.
        ' For a row at Y=25 the value is 27*65536+2, a point two pixels into row 1's header.
        Windows.Forms.Application.FilterMessage(Windows.Forms.Message.Create(f.dgvApplikationen.Handle, &H201, IntPtr.Zero, New IntPtr((kopf.Y + 2) * &H10000 + 2)))
        Assert.Equal(1, f.TblApplikationenBindingSource.Position)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Return_in_einer_Auswahl_laesst_den_naechsten_Eintrag_ohne_Gruppe_leer()
        Dim dc As New PersonenDataContext
        ' Durogesic has no group and Novalgin has group 1. The test checks that the group chosen
        ' for Novalgin does not carry over to Durogesic.
        dc.tblRoteListeLight.InsertAllOnSubmit({New tblRoteListeLight With {.rllWirkstoffe = "Fentanyl", .rllStandardMedikament = "Durogesic", .rllWirkstoffMenge = "25"},
                                               New tblRoteListeLight With {.rllWirkstoffe = "Metamizol", .rllStandardMedikament = "Novalgin", .rllWirkstoffMenge = "500", .rll_mgrID = 1}})
        dc.SubmitChanges()
        Dim f As New fRoteListe With {.External = False}
        f.Show()
        Dim eintraege = f.TblRoteListeLightBindingSource.List.Cast(Of tblRoteListeLight).ToList
        Dim gruppe = f.Rll_mgrIDComboBox
        f.TblRoteListeLightBindingSource.Position = eintraege.FindIndex(Function(r) r.rllStandardMedikament = "Novalgin")
        gruppe.Focus()
        gruppe.SelectedIndex = gruppe.Items.Count - 1
        ' The user's Return in the list as the program gets it: the key through its message filters, then its character.
        Windows.Forms.Application.FilterMessage(Windows.Forms.Message.Create(gruppe.Handle, &H100, New IntPtr(Windows.Forms.Keys.Return), IntPtr.Zero))
        ' The WM_CHAR (&H102, character 13) is posted through the non-public XplatUI.PostMessage,
        ' found by reflection together with its Msg enum.
        Dim forms = GetType(Windows.Forms.Control).Assembly, nachricht = forms.GetType("System.Windows.Forms.Msg")
        forms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(IntPtr), nachricht, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {gruppe.Handle, [Enum].ToObject(nachricht, &H102), New IntPtr(13), IntPtr.Zero})
        ' The queue is pumped so the posted character reaches the combo box before its selected
        ' value is read.
        Windows.Forms.Application.DoEvents()
        Windows.Forms.Application.DoEvents()
        Dim gewaehlt As Integer = CInt(gruppe.SelectedValue)
        f.TblRoteListeLightBindingSource.Position = eintraege.FindIndex(Function(r) r.rllStandardMedikament = "Durogesic")
        Assert.Equal("", gruppe.Text)
        ' Saving writes both rows. A new PersonenDataContext then reads the stored values.
        f.TblRoteListeLightBindingNavigatorSaveItem.PerformClick()
        f.Dispose()
        Dim gespeichert = (New PersonenDataContext).tblRoteListeLight
        Assert.Null(gespeichert.Single(Function(r) r.rllStandardMedikament = "Durogesic").rll_mgrID)
        Assert.Equal(gewaehlt, gespeichert.Single(Function(r) r.rllStandardMedikament = "Novalgin").rll_mgrID)
    End Sub

    <Fact>
    Public Sub Mitarbeiter_mit_zwei_Arbeitsbereichen_wird_gespeichert()
        Dim f As New fmitarbeiter
        Dialoge.Beantworte(Sub() f.Show())
        f.ToolStripButton_Add.PerformClick()
        Dim mitarbeiter = CType(f.Detailbereich, uc_mitarbeiter)
        ' The address as the address book hands it over (person_changed).
        Dim perid As Integer = (New PersonenDataContext).tblpersonen.First(Function(p) p.per_adaid = 1).perid
        mitarbeiter.UcPersonSmall.perid = perid
        mitarbeiter.ucTabPerson.id = perid
        Dim bereiche = mitarbeiter.dgvmtt
        ' For each of work areas 1 and 2, the sheet's "Neu" button adds a row, the last row is
        ' made current, and its bound item gets the area id.
        For Each berid As Integer In {1, 2}
            bereiche.Parent.Controls.OfType(Of Windows.Forms.Button).Single(Function(b) b.Text = "Neu").PerformClick()
            bereiche.CurrentCell = bereiche(0, bereiche.Rows.Count - 1)
            CType(bereiche.CurrentRow.DataBoundItem, tblMitarbeiterArbeitsbereiche).mtt_berid = berid
        Next
        ' The save must finish with Beantworte returning an empty collection.
        Assert.Empty(Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick()))
        ' A new context counts the stored work areas under the new staff member's id, so both rows
        ' must have been saved with it.
        Assert.Equal(2, (New PersonenDataContext).tblMitarbeiterArbeitsbereiche.Count(Function(a) a.mtt_mitID = mitarbeiter.id))
        f.Dispose()
    End Sub
End Class
