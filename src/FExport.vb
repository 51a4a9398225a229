''' <summary>
''' Datenexport: the patients with their export mark (patExport); the marked ones are written with
''' their master data to a CSV file of the user's choice.
''' </summary>
Public Class FExport
    Inherits System.Windows.Forms.Form

    Private db As New PersonenDataContext
    Private bsPatienten As New BindingSource
    Private WithEvents btnExport As New Button With {.Text = "Exportieren", .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "Datenexport"
        Size = New Size(600, 500)
        Dim dgv As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        dgv.Columns.Add(New DataGridViewCheckBoxColumn With {.DataPropertyName = "patExport", .HeaderText = "Export", .Width = 50})
        dgv.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "patNummer", .HeaderText = "Nummer", .ReadOnly = True})
        dgv.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Name", .HeaderText = "Patient", .ReadOnly = True, .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
        bsPatienten.DataSource = (From p In db.tblPatienten Order By p.tblpersonen.perName1, p.tblpersonen.perName2
                                  Select New ExportZeile With {.Patient = p}).ToList
        dgv.DataSource = bsPatienten
        Controls.Add(dgv)
        Controls.Add(btnExport)
    End Sub

    ''' <summary>
    ''' One grid row; the mark is the patient's own patExport.
    ''' </summary>
    Private Class ExportZeile
        Public Patient As tblPatienten
        Public Property patExport As Boolean
            Get
                Return Patient.patExport.GetValueOrDefault
            End Get
            Set(ByVal value As Boolean)
                Patient.patExport = value
            End Set
        End Property
        Public ReadOnly Property patNummer As String
            Get
                Return Patient.patNummer
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return GetShowNameByPerson(Patient.tblpersonen)
            End Get
        End Property
    End Class

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Validate()
        Dim sfd As New SaveFileDialog With {.Filter = "CSV-Datei|*.csv", .FileName = "Datenexport.csv"}
        If sfd.ShowDialog <> DialogResult.OK Then Exit Sub
        Try
            db.SubmitChanges()
            Using w As New System.IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.UTF8)
                w.WriteLine("Nummer;Name;Vorname;Geburtstag;Versichertennummer;Strasse;PLZ;Ort;Aktiv")
                For Each p As tblPatienten In db.tblPatienten.Where(Function(x) x.patExport = True)
                    With p.tblpersonen
                        w.WriteLine(String.Join(";", New String() {p.patNummer, .perName1, .perName2, p.patGeburtstag.ToShortDateString, _
                                                                   p.patVersichertennummer, .perstr, .perplz, .perort, If(p.pataktiv, "ja", "nein")}))
                    End With
                Next
            End Using
            msg(DialogArt.Benutzerinformation, "Die Daten wurden nach " & sfd.FileName & " exportiert.")
        Catch ex As Exception
            msg(DialogArt.Systeminformation_Ausrufezeichen, ex.Message)
        End Try
    End Sub
End Class
