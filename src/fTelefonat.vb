' Records one telephone call as a new tblVerlauf entry for a patient. On load, the entry held in
' _verlauf is registered for insert with the data context, appended to the binding source and
' given a start time. The clock button, toolbar button and menu item all toggle the running state;
' stopping stamps the end time, turns the elapsed seconds into hours of patient time and
' recomputes the total. Save needs a selected patient, fills fixed phone-call fields and submits
' through the same data context that tracks the entry.
Imports Binarymission.WinFormControls
Imports ahofTools
Public Class fTelefonat
    Public TelStart As DateTime?
    Dim db As New PersonenDataContext
    Dim _verlauf As New tblVerlauf
    ''' <summary>
    ''' Starts True because the form opens with the call already running, so the first toggle stops
    ''' it and stamps the end time.
    ''' </summary>
    Dim IsRunning As Boolean = True
    Dim Summe As Decimal
    Private Sub fTelefonat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failed fill of the patient list only shows a message, and the form goes on
            ' loading.
            Me.ViwAktivePatientenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.viwAktivePatienten)
        Catch ex As Exception
            msg(DialogArt.Benutzerinformation, ex.Message)
        End Try
        With _verlauf
            .vlfZeitAngehoerige = 0
            .vlfZeitPatient = 0
            .vlfZeitSystemisch = 0
            .vlfHausbesuch = False
            .vlfIstRufBereitschaft = False
        End With

        ' For Mono, whose Binding constructor drops formattingEnabled (see MonoBindings): the date
        ' pickers then pass over the new entry's empty dates, as on .NET, instead of throwing.
        MonoBindings.EnableFormatting(Me)
        Dim qVerlauf = From v In db.tblVerlauf
        Me.TblVerlaufBindingSource.DataSource = qVerlauf
        ' Registering the bound object means edits made through the controls land in the entity
        ' that the later SubmitChanges in Save inserts.
        db.tblVerlauf.InsertOnSubmit(_verlauf)
        ' Inserting at index Count appends the entry, and MoveLast below makes it Current, which
        ' every later write through Current relies on.
        Me.TblVerlaufBindingSource.Insert(TblVerlaufBindingSource.Count, _verlauf)
        With UcRTFTextBoxBeschreibung
            Dim neuerFont As New System.Drawing.Font(.gbTextBox.Font.FontFamily.Name, 7, Drawing.FontStyle.Regular, GraphicsUnit.Point)
            .gbTextBox.Font = neuerFont
            .gbTextBox.ForeColor = Color.Black
            .TextBox.BackColor = Color.White
            .gbTextBox.Text = "detaillierte Beschreibung"
            .TextBox.ScrollBars = RichTextBoxScrollBars.ForcedVertical
            .DataBindings.Add(MonoBindings.Formatted(New System.Windows.Forms.Binding("Rtf", TblVerlaufBindingSource, "vlfBeschreibung", True)))
        End With
        Me.TblVerlaufBindingSource.MoveLast()
        ' A start time set by the caller before the form loads lets the call begin earlier than
        ' the form opened; otherwise the call starts now.
        If TelStart.HasValue Then
            TblVerlaufBindingSource.Current.VlfDatumVon = TelStart
        Else
            TblVerlaufBindingSource.Current.VlfDatumVon = Now()
        End If
        ' Mono: the fields show what the code wrote into the entry.
        MonoBindings.ReadValues(TblVerlaufBindingSource)
    End Sub
    Private Sub StopTimer()
        ' Commits pending control edits before the code writes the end time, so the controls do
        ' not overwrite it afterwards.
        Me.TblVerlaufBindingSource.EndEdit()

        Me.TblVerlaufBindingSource.Current.VlfDatumBis = Now()
        Dim vdiff As Long = DateDiff(DateInterval.Second, Me.TblVerlaufBindingSource.Current.VlfDatumVon, Me.TblVerlaufBindingSource.Current.VlfDatumBis)
        ' A floor of 36 seconds equals 0.01 hours, so a 20-second call still records 0.01 h, while
        ' 1800 s gives 0.5 h, shown as "0.50".
        If vdiff < 36 Then vdiff = 36
        Dim vdiffstd As Double = vdiff / 3600
        Me.TblVerlaufBindingSource.Current.VlfZeitPatient = Math.Round(vdiffstd, 2)
        Me.VlfZeitPatientTextBox.Text = vdiffstd.ToString("##0.00")
        ' MakeSumme reads the text boxes, so the patient time text must be set first.
        MakeSumme()
        ' Mono: the end time shows in its field.
        MonoBindings.ReadValues(TblVerlaufBindingSource)
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ChangeRunning()
    End Sub
    ''' <summary>
    ''' Only the running-to-stopped branch calls StopTimer; restarting does not reset VlfDatumVon,
    ''' so a later stop measures from the original start.
    ''' </summary>
    Private Sub ChangeRunning()
        If IsRunning Then
            Me.BeendenToolStripMenuItem.Text = "&neu Starten"
            Me.btnClock.Image = Global.dradedor.My.Resources.Resources.alarmclock_run48
            Me.ToolStripButtonClock.Image = Global.dradedor.My.Resources.Resources.alarmclock_run
            Me.ToolStripButtonClock.Text = "neu starten"
            Me.IsRunning = False
            Me.btnClock.Text = "START (Strg + Q)"
            Me.PictureBoxTalking.Image = Global.dradedor.My.Resources.Resources.smileyRuhig
            Me.StopTimer()
        Else
            Me.btnClock.Image = Global.dradedor.My.Resources.Resources.alarmclock_pause48
            Me.ToolStripButtonClock.Image = Global.dradedor.My.Resources.Resources.alarmclock_pause
            Me.BeendenToolStripMenuItem.Text = "&beenden"
            Me.ToolStripButtonClock.Text = "Telefonat beeenden"
            Me.btnClock.Text = "STOPP (Strg + Q)"
            Me.PictureBoxTalking.Image = Global.dradedor.My.Resources.Resources.quatschkopf
            Me.IsRunning = True
        End If
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub btnClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClock.Click
        Me.ChangeRunning()
    End Sub

    Private Sub vlfZeitAngehoerigeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VlfZeitAngehoerigeTextBox.Validating
        ' Cancelling keeps focus in the box while its text is not numeric.
        e.Cancel = ZahlenFehler(Me.VlfZeitAngehoerigeTextBox.Text)

    End Sub

    Private Sub vlfZeitPatientTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VlfZeitPatientTextBox.Validating
        e.Cancel = ZahlenFehler(Me.VlfZeitPatientTextBox.Text)
    End Sub

    Private Sub vlfZeitSystemischTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VlfZeitSystemischTextBox.Validating
        e.Cancel = ZahlenFehler(Me.VlfZeitSystemischTextBox.Text)
    End Sub
    Private Sub vlfZeitTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VlfZeitPatientTextBox.Validated, VlfZeitAngehoerigeTextBox.Validated, VlfZeitSystemischTextBox.Validated
        MakeSumme()
    End Sub
    ''' <summary>
    ''' Returns True only for non-empty text that fails IsNumeric. Callers pass a Text property,
    ''' which VB writes back after a ByRef call, so an empty box becomes "0".
    ''' </summary>
    Private Function ZahlenFehler(ByRef value As String)
        Dim fehler As Boolean = False
        If value Is Nothing Then
            Return fehler
        End If
        If value.Length = 0 Then
            value = "0"
            Return fehler
        End If
        If Not IsNumeric(value) Then
            ahoTools.msg(DialogArt.Systeminformation, "Bitte nur Zahlen eingeben!")
            fehler = True
        End If
        Return fehler
    End Function
    ''' <summary>
    ''' Adds the three boxes one by one, and a box that fails conversion is skipped by restoring the
    ''' previous sum. For example, "0.5", "abc" and "0.25" give 0.75.
    ''' </summary>
    Private Sub MakeSumme()
        Dim strTemp As Decimal
        Try
            ' Implicit string-to-Decimal conversion; if it fails, Nothing sets the Decimal to 0.
            Me.Summe = Me.VlfZeitPatientTextBox.Text
        Catch ex As Exception
            Me.Summe = Nothing
        End Try
        strTemp = Me.Summe
        Try
            Me.Summe += CDec(Me.VlfZeitAngehoerigeTextBox.Text)
        Catch ex As Exception
            Me.Summe = strTemp
        End Try

        strTemp = Me.Summe
        Try
            Me.Summe += CDec(Me.VlfZeitSystemischTextBox.Text)
        Catch ex As Exception
            Me.Summe = strTemp
        End Try
        Me.SummeTextBox.Text = Me.Summe
    End Sub

    Private Sub ToolStripButtonClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClock.Click
        ChangeRunning()
    End Sub

    Private Sub TblVerlaufBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblVerlaufBindingNavigatorSaveItem.Click
        Save()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Save()
    End Sub
    Private Sub Save()
        Me.TblVerlaufBindingSource.EndEdit()
        With _verlauf
            ' A patient id of 0 means no patient is chosen, so the method leaves before submitting
            ' and the entry stays pending.
            If .vlf_patid = 0 Then
                msg(DialogArt.Benutzerinformation, Defaults.KommentarUpps & "Sie müssen erst einen Patienten auswählen!")
                Exit Sub
            Else
                ' Fixed values mark the entry as a phone service with no home visit, no on-call
                ' duty and no travel.
                .vlf_lstID = SystemIDs.TelefonatLeistung
                .vlf_mitid = PallicareUser.UserMitarbeiterID
                .vlfHausbesuch = False
                .vlfIstRufBereitschaft = False
                .vlfKilometer = 0
                .vlfFahrtZeit = 0
            End If
        End With
        Try
            ' The first submit inserts the entry; afterwards the context tracks it, so later saves
            ' send changes to the same record.
            db.SubmitChanges()
            msg(DialogArt.Benutzerinformation, "Danke, Ihr Telefonat ist jetzt erfasst, Sie können aber gerne noch Daten ändern")
        Catch ex As Exception
            ' On failure only a message is shown, and the changes stay pending, so saving can be
            ' tried again.
            msg(DialogArt.Systeminformation_Kritisch, ex.Message)
        End Try
    End Sub
End Class
