' fmain's patient tree: each patient a root node "pat_<id>", filtered by the search text and by
' the active/all/inactive choice.
<Collection("Datenbank")>
Public Class PatientenbaumTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Suche_und_Auswahl_filtern_den_Patientenbaum()
        Dim aktiv As Integer = Patienten.Anlegen("P-2001", "Baumann", "Anna")
        Dim inaktiv As Integer = Patienten.Anlegen("P-2002", "Baumgart", "Otto")
        Dim dc As New PersonenDataContext
        dc.tblPatienten.Single(Function(p) p.patid = inaktiv).pataktiv = False
        dc.SubmitChanges()

        Dim f As New fmain
        Dialoge.Beantworte(Sub() f.Show())
        f.ToolStripTextBoxFilter.Text = "Baum"
        f.ToolStripComboBoxAktive.SelectedIndex = 1
        f.ToolStripButtonSearch.PerformClick()
        Assert.True(f.tvLeft.Nodes.ContainsKey("pat_" & aktiv))
        Assert.True(f.tvLeft.Nodes.ContainsKey("pat_" & inaktiv))
        Assert.Equal(2, f.tvLeft.Nodes.Count)

        f.ToolStripComboBoxAktive.SelectedIndex = 0
        Assert.True(f.tvLeft.Nodes.ContainsKey("pat_" & aktiv))
        Assert.False(f.tvLeft.Nodes.ContainsKey("pat_" & inaktiv))
        f.Dispose()
    End Sub
End Class
