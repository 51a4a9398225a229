' Closing the program asks for the backup's date (AktuellesSicherungsDatum): the file
' <Sicherungspfad><database>_backup.bak, or Nothing when there is none; Now when backups are off.
<Collection("Datenbank")>
Public Class SicherungTests

    ''' <summary>
    ''' Three states of the backup date in one run: no file gives Nothing, a file gives its last
    ''' write time, and backups switched off give the present time.
    ''' </summary>
    <Fact>
    Public Sub Sicherungsdatum_kommt_aus_der_Sicherungsdatei()
        ' The trailing separator is needed because the expected file name below is built by plain
        ' concatenation onto this path.
        Dim pfad As String = IO.Path.Combine(IO.Path.GetTempPath(), "dradedor-sicherung-" & Guid.NewGuid.ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(pfad)
        Dim vorher = Defaults
        Try
            Defaults.IstSicherungAktiv = True
            Defaults.Sicherungspfad = pfad
            Defaults.SicherungsWarnPeriode = 7
            ' The fresh folder holds no backup file yet, so the result is Nothing even though
            ' backups are on.
            Assert.Null(AktuellesSicherungsDatum(False))

            Dim datei As String = pfad & DataBaseName & "_backup.bak"
            IO.File.WriteAllText(datei, "")
            ' A date 30 days back that is compared exactly, so the result must be the file's write
            ' time and not the current time.
            Dim alt As Date = Now.AddDays(-30)
            IO.File.SetLastWriteTime(datei, alt)
            Assert.Equal(alt, AktuellesSicherungsDatum(False).Value)

            Defaults.IstSicherungAktiv = False
            ' With backups off, the file is ignored and the result lies within a minute of Now.
            Assert.True(AktuellesSicherungsDatum(False).Value > Now.AddMinutes(-1))
        Finally
            ' Defaults is assigned back in Finally even when an assertion fails, because other
            ' tests in the Datenbank collection also read it.
            Defaults = vorher
            IO.Directory.Delete(pfad, True)
        End Try
    End Sub

    <Fact>
    Public Sub Datensicherung_schreibt_die_Sicherung_und_das_Datum_fuer_die_Schlusspruefung()
        Dim pfad As String = IO.Path.Combine(IO.Path.GetTempPath(), "dradedor-sicherung-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(pfad)
        Dim vorher = Defaults
        Dim f As New fbackup
        Try
            AddEnvironment()
            f.Show()
            f.TextBoxSicherungsPfad.Text = pfad
            ' The messages Beantworte collects go into the assertion text, so a missing file shows
            ' why.
            Dim meldungen = Dialoge.Beantworte(Sub() f.tbnSicherung.PerformClick())
            Assert.True(IO.File.Exists(IO.Path.Combine(pfad, DataBaseName & "_backup.bak")), String.Join(" | ", meldungen))
            ' Called again after the backup, before the form's Sicherungsdatum is compared with
            ' the computed one.
            AddEnvironment()
            Assert.Equal(f.Sicherungsdatum, AktuellesSicherungsDatum(False))
        Finally
            f.Close()
            Defaults = vorher
            IO.Directory.Delete(pfad, True)
        End Try
    End Sub
End Class
