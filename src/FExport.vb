''' <summary>
''' "Datenexport": writes the patients not yet exported (patExport not set; new patients start with
''' False, see uc_Patient) to a ';'-separated file in Encoding.Default, as MakeQUATALINStatistik does,
''' and then marks them as exported. "Alle Patienten" exports every patient again.
''' </summary>
Public Class FExport

    ''' <summary>
    ''' The context that loaded _liste; cmdExport_Click sets patExport on those same entities and
    ''' stores them through this context, so SetData replaces both together.
    ''' </summary>
    Private db As PersonenDataContext
    Private _liste As List(Of tblPatienten)

    Private Sub FExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetData()
    End Sub

    Private Sub cbAlle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAlle.CheckedChanged
        SetData()
    End Sub

    Private Sub SetData()
        db = New PersonenDataContext
        Dim erg As IQueryable(Of tblPatienten) = db.tblPatienten
        ' Without "Alle Patienten", only patients whose patExport is Nothing or False are listed.
        If Not cbAlle.Checked Then erg = From p In erg Where p.patExport Is Nothing Or p.patExport = False
        _liste = (From p In erg Order By p.tblpersonen.perName1, p.tblpersonen.perName2).ToList
        lstPatienten.Items.Clear()
        For Each p In _liste
            lstPatienten.Items.Add(p.patNummer & "  " & ahoTools.GetShowNameByPerson(p.tblpersonen))
        Next
        ' With nothing listed, there is nothing to export.
        cmdExport.Enabled = _liste.Count > 0
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        With SFDExport
            .Filter = "csv Excel Importdatei |*.csv"
            .DefaultExt = "csv"
            .CheckFileExists = False
        End With
        If SFDExport.ShowDialog() = Windows.Forms.DialogResult.Cancel OrElse SFDExport.FileName.Length = 0 Then
            msg(DialogArt.Benutzerinformation, "keine Datei angegeben, es wird nichts erstellt.")
            Exit Sub
        End If
        ' The file is overwritten if it exists, not appended to.
        Using sw As New System.IO.StreamWriter(SFDExport.FileName, False, System.Text.Encoding.Default)
            sw.WriteLine("Patientennummer;Name;Vorname;Geburtstag;weiblich;Versichertennummer;Krankenkasse;Strasse;PLZ;Ort;aktiv;Sterbedatum")
            For Each p In _liste
                With p.tblpersonen
                    ' Columns follow the header's order; pataktiv Nothing is written as False, and
                    ' a missing death date as an empty field.
                    sw.WriteLine(String.Join(";", New String() {p.patNummer, .perName1, .perName2, p.patGeburtstag.ToShortDateString, CStr(p.patIstWeiblich),
                                                               p.patVersichertennummer, p.tblKrankenkassen.gkvName, .perstr, .perplz, .perort,
                                                               CStr(p.pataktiv.GetValueOrDefault), If(p.patSterbedatum.HasValue, p.patSterbedatum.Value.ToShortDateString, "")}))
                End With
                ' This mark is only in memory until SubmitChanges below; if writing the file
                ' throws, that call is never reached and no patient is stored as exported.
                p.patExport = True
            Next
        End Using
        db.SubmitChanges()
        msg(DialogArt.Benutzerinformation, _liste.Count & " Patienten exportiert.")
        ' Reloading drops the patients just exported from the unexported list, which then disables
        ' the button when none remain.
        SetData()
    End Sub
End Class
