Imports System.Data.Linq

''' <summary>
''' A list of names to keep up or to choose from, shown by fIndikationen and fApplikationen.
''' ShowItems(True) reads the whole table for editing and saves it; ShowItems(False) shows the
''' caller's BindingSource, whose current entry is the choice, and Abbrechen returns to actPos.
''' </summary>
Public Class fAuswahlliste
    Inherits System.Windows.Forms.Form

    Public actPos As Integer
    Protected db As New PersonenDataContext
    Protected Grid As DataGridView
    Protected Navigator As BindingNavigator
    Protected Quelle As New BindingSource
    Private WithEvents btnSpeichern As ToolStripButton
    Private WithEvents btnOK As Button
    Private WithEvents btnAbbrechen As Button

    ''' <summary>
    ''' Lays out grid, navigator and buttons for the name column Feld of the table.
    ''' </summary>
    Protected Sub Aufbauen(ByVal Titel As String, ByVal Feld As String, ByVal Tabelle As Object)
        Text = Titel
        Size = New Size(450, 500)
        StartPosition = FormStartPosition.CenterParent
        Quelle.DataSource = Tabelle
        Grid = New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .DataSource = Quelle}
        Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = Feld, .HeaderText = Titel, .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
        Navigator = New BindingNavigator(True) With {.BindingSource = Quelle}
        btnSpeichern = New ToolStripButton("Speichern")
        Navigator.Items.Add(btnSpeichern)
        btnOK = New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        btnAbbrechen = New Button With {.Text = "Abbrechen", .DialogResult = DialogResult.Cancel}
        Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 32, .FlowDirection = FlowDirection.RightToLeft}
        pnl.Controls.AddRange(New Control() {btnAbbrechen, btnOK})
        Controls.Add(Grid)
        Controls.Add(Navigator)
        Controls.Add(pnl)
        AcceptButton = btnOK
        CancelButton = btnAbbrechen
    End Sub

    ''' <summary>
    ''' True: keep up the list (save, no choice); False: choose an entry of the caller's list.
    ''' </summary>
    Public Sub ShowItems(ByVal Verwalten As Boolean)
        btnSpeichern.Visible = Verwalten
        Grid.ReadOnly = Not Verwalten
        Grid.AllowUserToAddRows = Verwalten
        btnOK.Visible = Not Verwalten
        btnAbbrechen.Text = If(Verwalten, "Schließen", "Abbrechen")
    End Sub

    Private Sub btnSpeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        Validate()
        Quelle.EndEdit()
        Try
            db.SubmitChanges()
        Catch ex As Exception
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub btnAbbrechen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        If btnOK.Visible Then Quelle.Position = actPos
    End Sub
End Class
