' The pages of a patient's record sheet (fPatientenstammblatt): each is opened by its button,
' filled and saved with the sheet's save button, as a user does.
<Collection("Datenbank")>
Public Class PatientenseitenTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    ''' <summary>Opens the record sheet of a new patient as fmain does on a double click.</summary>
    Private Shared Function Stammblatt(ByVal nummer As String) As fPatientenstammblatt
        Dim f As New fPatientenstammblatt With {.id_filter = Patienten.Anlegen(nummer, "Seite", nummer)}
        f.Show()
        Return f
    End Function

    Private Shared Function Seite(Of T As Windows.Forms.Control)(ByVal f As fPatientenstammblatt) As T
        Return f.bInfoPanel.Controls.OfType(Of T).Single
    End Function

    <Fact>
    Public Sub Stammdaten_werden_geaendert_und_gespeichert()
        Dim f = Stammblatt("P-3001")
        Dim uc = Seite(Of uc_Patient)(f)
        uc.bTabPatient.SelectedTab = uc.tabPatient ' the sheet opens on another page
        Tippen(uc.VersichertenNummerTextBox, "A123456789")
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        f.Dispose()
        Assert.Empty(meldungen)
        Assert.Equal("A123456789", (New PersonenDataContext).tblPatienten.Single(Function(p) p.patid = f.id_filter).patVersichertennummer)
    End Sub

    <Fact>
    Public Sub Fall_mit_Mitarbeiter_wird_angelegt_gespeichert_und_geloescht()
        Dim f = Stammblatt("P-3002")
        f.cmdButtonAufnahme.PerformClick()
        Dim uc = Seite(Of uc_aufnahmen)(f)
        uc.BindingNavigatorAddNewItem.PerformClick()
        uc.voz_agsid.SelectedIndex = 0
        uc.voz_dgaid.SelectedIndex = 0
        uc.btnFallMitarbeiterNeu.PerformClick()
        uc.dgvFallMitarbeiter(uc.dgv_fmi_mitID.Index, 0).Value = 1
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButtonSave.PerformClick())
        Dim vozid As Integer = uc.id
        Assert.Empty(meldungen)
        Assert.Equal(1, (New PersonenDataContext).tblVerordnungsZyklen.Single(Function(v) v.vozID = vozid).tblFallMitarbeiter.Single.fmi_mitID)

        Dialoge.Beantworte(Sub() uc.BindingNavigatorDeleteItem.PerformClick(), Windows.Forms.DialogResult.Yes)
        f.Dispose()
        Assert.False((New PersonenDataContext).tblVerordnungsZyklen.Any(Function(v) v.vozID = vozid))
    End Sub
End Class
