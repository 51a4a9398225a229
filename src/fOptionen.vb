''' <summary>
''' The user's settings (Extras, Einstellungen): the search mode of the patient search
''' (uc_Suchoptionen) and the calculation options (Uc_OptionenBerechnung), one tab each.
''' </summary>
Public Class fOptionen
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Text = "Einstellungen"
        Size = New Size(500, 400)
        StartPosition = FormStartPosition.CenterParent
        Dim tc As New TabControl With {.Dock = DockStyle.Fill}
        Dim tpSuche As New TabPage("Suche")
        tpSuche.Controls.Add(New uc_Suchoptionen With {.Dock = DockStyle.Fill})
        Dim tpBerechnung As New TabPage("Berechnung")
        tpBerechnung.Controls.Add(New Uc_OptionenBerechnung With {.Dock = DockStyle.Fill})
        tc.TabPages.AddRange(New TabPage() {tpSuche, tpBerechnung})
        Dim btnSchliessen As New Button With {.Text = "Schließen", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.Add(tc)
        Controls.Add(btnSchliessen)
        CancelButton = btnSchliessen
    End Sub
End Class
