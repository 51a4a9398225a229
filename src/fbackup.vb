''' <summary>
''' Lets the user choose a backup folder, start a server-side backup of the current database into
''' it, and see whether a fresh backup file resulted. On load the form shows the configured path,
''' the last backup date and the size of the existing backup file. A backup run first validates the
''' path with CheckPfad, then runs a stored procedure over AdminConnection and judges success from
''' the backup file's write time. Only after a successful run are the path and warning period saved
''' through SaveFolder and the backup date updated.
''' </summary>
Public Class fbackup
    ''' <summary>
    ''' Filled on Load from AktuellesSicherungsDatum and replaced by the file's write time after a
    ''' successful backup. The caller reads it through Sicherungsdatum.
    ''' </summary>
    Private _SicherungsDatum As System.Nullable(Of DateTime)

    ''' <summary>
    ''' Only the cancel button sets this flag to True, so the caller can tell a cancel apart from
    ''' any other way the form was closed.
    ''' </summary>
    Public Cancel As Boolean = False

    Public ReadOnly Property Sicherungsdatum() As Nullable(Of DateTime)
        Get
            Return _SicherungsDatum
        End Get
    End Property

    Private Sub btnOpenFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenFolder.Click
        With FolderBrowserDialog
            .SelectedPath = TextBoxSicherungsPfad.Text
            ' When the field holds exactly this fixed path, the dialog opens with no folder
            ' preselected.
            If .SelectedPath = "\\SERVER\VERZEICHNIS\" Then
                .SelectedPath = Nothing
            End If

            If .ShowDialog() = DialogResult.OK Then
                ' For a drive path such as "D:\Sich", sp is "D:" and is passed to Drive2UNC, then
                ' "\Sich" is appended. For "\\srv\share" the second character is "\", so the
                ' selected path is used unchanged.
                Dim sp As String = .SelectedPath.Substring(0, 2)
                If sp.Substring(1, 1) = ":" Then
                    sp = Drive2UNC(sp)
                    sp &= .SelectedPath.Substring(2)
                Else
                    sp = .SelectedPath
                End If

                ' The trailing backslash matters because the backup file name is later built by
                ' plain string concatenation.
                If Not sp.EndsWith("\") Then
                    sp &= "\"
                End If
                TextBoxSicherungsPfad.Text = sp
            End If
        End With
    End Sub

    Private Sub fbackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Called when the Form loads.
        TextBoxSicherungsPfad.Text = Defaults.Sicherungspfad

        '---- Wann wurde zuletzt gesichert
        '# sic-path
        '# sicherungs-datei
        '# datum (letzte Sicherung)
        '# sicherung vor datum Wochen
        '--------------------------------------------------------------------------------------

        ' Calculate the date
        _SicherungsDatum = AktuellesSicherungsDatum(False)
        ' Set the initial value
        BinaryNumericUpDown1.Value = Defaults.SicherungsWarnPeriode
        ' The period is set before Showdays runs, so the label matches the loaded value.
        Showdays()

        ' With no backup date there is nothing to report, so the method returns before any file
        ' size is read.
        If _SicherungsDatum.HasValue = False Then
            ' Ergebnis
            textBoxErgebnis.Text = "Noch keine Sicherungauf dem angegebenen Medium vorhanden."
            Return
        End If


        ' Dateiname ermitteln
        ' zwar werden mehrere Dateien erstellt. Doch mich interessiert nur jene mit der Endung *.bak 
        ' Der Dateiname setzt sich aus dem Datenbank-Namen und mit '_backup.bak' zusammen.
        ' DatenbankName + "_backup.bak"
        Dim DateiNummer As String = Defaults.Sicherungspfad & DataBaseName & "_backup.bak"
        Dim f As System.IO.FileInfo = New System.IO.FileInfo(DateiNummer)

        '# reminder-sicherung
        ' Ergebnis
        textBoxErgebnis.Text = "Letzte Sicherung vom " & _SicherungsDatum & ", Größe: " & (f.Length / 1024).ToString("#,##0 KB")

    End Sub


    ''' <summary>
    ''' A value of 1 gives the singular "Tag"; any other value gives "Tagen".
    ''' </summary>
    Private Sub Showdays()
        If BinaryNumericUpDown1.Value = 1 Then
            lblTage.Text = "Tag"
        Else
            lblTage.Text = "Tagen"
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called only after a verified backup, so a changed path or warning period is stored only once
    ''' a backup into it has succeeded.
    ''' </summary>
    Private Sub SaveFolder()
        ' save the Folder to the database
        SetDefaultParameters( _
            New tblParameter With { _
                .parBereich = "SYSTEM", _
                .parName = "DATENSICHERUNG", _
                .parStringValue1 = TextBoxSicherungsPfad.Text, _
                .parint1 = 1, _
                .parint2 = Convert.ToInt32(BinaryNumericUpDown1.Value) _
             })
        ' Save in the Global Structure
        Defaults.Sicherungspfad = TextBoxSicherungsPfad.Text
    End Sub

    Private Sub tbnSicherung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbnSicherung.Click
        If Not CheckPfad() Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' An open connection is reused as it is. If opening fails, the cursor is restored here
        ' because the later Try blocks are never reached.
        If AdminConnection.State <> ConnectionState.Open Then
            Try
                AdminConnection.Open()
            Catch ex As Exception
                msg(DialogArt.Systeminformation, ex.Message)
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
        End If

        Dim sSQL As String
        sSQL = "exec dbo.sicherung_pallicare @DatenbankName, @SicherungsPfad"

        ' The database name and the path are passed as parameters to the stored procedure rather
        ' than written into the SQL text.
        Dim sqlCmd As New System.Data.SqlClient.SqlCommand(sSQL, AdminConnection)
        sqlCmd.Parameters.AddWithValue("@DatenbankName", DataBaseName)
        sqlCmd.Parameters.AddWithValue("@SicherungsPfad", TextBoxSicherungsPfad.Text)
        Try
            ' 
            ' Backup durchführen
            '
            sqlCmd.ExecuteNonQuery()
            Me.Cursor = Cursors.Default

            ' Datensicherung kann erfolgreich abgeschlossen worden sein.
            Dim DateiName As String = (TextBoxSicherungsPfad.Text & AdminConnection.Database & "_backup.bak")

            If System.IO.File.Exists(DateiName) Then
                Dim f As System.IO.FileInfo = New System.IO.FileInfo(DateiName)
                ' A file last written more than three minutes ago counts as stale. For example,
                ' with a write time of 10:00 and a current time of 10:04, 10:03 is earlier than
                ' 10:04, so the warning is shown.
                If f.LastWriteTime.AddMinutes(3) < Now Then
                    msg(DialogArt.Systeminformation, "Sicherung scheint nicht funktioniert zu haben, die letzte Sicherung ist vom Stand: " & f.LastWriteTime)
                Else
                    '# reminder-sicherung
                    ' Ergebnis
                    textBoxErgebnis.Visible = True
                    textBoxErgebnis.Text = "Sicherung erfolgreich. Neuester Stand: " & f.LastWriteTime & ", neue Größe : " & (f.Length / 1024).ToString("#,##0 KB")
                    _SicherungsDatum = f.LastWriteTime

                    Call SaveFolder()

                End If
                ' aufräumen
                f = Nothing
            Else
                ' File not found
                msg(DialogArt.Systeminformation, "Sicherung scheint nicht funktioniert zu haben, die Sicherungsdatei wurde nicht gefunden: " & DateiName)
            End If


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            msg(DialogArt.Systeminformation, ex.Message)
        End Try

        ' Close the Connection
        AdminConnection.Close()

    End Sub

    ''' <summary>
    ''' On success this also appends a missing "\", for example "D:\Sich" becomes "D:\Sich\". The
    ''' backup click handler relies on this before it builds the file name. The path must be
    ''' non-empty and must name an existing directory.
    ''' </summary>
    Private Function CheckPfad() As Boolean

        Dim bCheck As Boolean = True

        If TextBoxSicherungsPfad.Text Is Nothing Then
            msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Der Sicherungspfad ist ungültig?")
            TextBoxSicherungsPfad.Focus()
            Return False
        ElseIf TextBoxSicherungsPfad.Text.Length = 0 Then
            msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Der Sicherungspfad ist ungültig?")
            TextBoxSicherungsPfad.Focus()
            Return False
        ElseIf Not System.IO.Directory.Exists(TextBoxSicherungsPfad.Text) Then
            msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Ungültige Laufwerksangabe. " & _
                "Ich benötige einen korrekten sogenannten <UNC>-Pfad." & vbCrLf & _
                " Falls Sie ein normaler Mensch sind und auch nicht wissen, was das ist," & vbCrLf & _
                "wählen Sie einfach ein Laufwerk aus (den Knopf mit den 3 Punkten drücken.)")
            TextBoxSicherungsPfad.Focus()
            Return False
        Else
            ' Pfad prüfen
            If TextBoxSicherungsPfad.Text.EndsWith("\") = False Then
                TextBoxSicherungsPfad.Text += "\"
            End If
            Return bCheck

        End If

    End Function

    ''' <summary>
    ''' Keeps the singular or plural label in step with every change of the value.
    ''' </summary>
    Private Sub BinaryNumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BinaryNumericUpDown1.ValueChanged
        Showdays()
    End Sub

End Class
