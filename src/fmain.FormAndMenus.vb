' Builds the main window: it sizes the form, sets up the menus from the login state and a
' database-open flag, asks before closing, and routes each menu entry to its own form. Load runs
' first and sets which menu entries are enabled or visible by role. Shown then redoes the layout,
' starts the physician-only medication timer and shows a status warning when backups are due.
' Resize and Shown both call resize_form, which places the tool strips, the left split container,
' the info panel and the tree from the menu strip's height downward.
Partial Public Class fmain
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

    Private WithEvents fpat As fPatientenstammblatt
    Private ucPat As New Uc_patientenInfo
    Private WithEvents fpatv As fPatienten
    ''' <summary>
    ''' Typed only as Form because the scanner window comes from a late-bound COM object in
    ''' fmain_Load, so it stays Nothing when that object cannot be created.
    ''' </summary>
    Public WithEvents fscan As System.Windows.Forms.Form

    ''' <summary>
    ''' These panel controls are all created once, when fmain itself is constructed, before
    ''' InitializeComponent runs.
    ''' </summary>
    Private ucAufnahmen As New uc_aufnahmen
    Private ucVerordnung As New uc_verordnung
    Private ucgkvAssessments As New uc_gkvAssessment
    Private ucVerlauf As New uc_verlauf
    Private ucPatient As New uc_Patient
    Private ucpatientenbetreuung As New uc_patientenbetreuung
    Private ucDauerMedikation As New uc_Dauermedikation
    Private ucBedarfsmediaktion As New uc_Bedarfsmedikation
    Private ucPumpen As New uc_Pumpen
    Private ucKrisenplan As New uc_Krisenplan
    Private ListCounter As Integer = 0
    Private Sub fmain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' IIf evaluates both strings and returns Object; an empty KommentarUpps gives the plain
        ' question, any other value the playful one.
        Dim info As String = IIf(Defaults.KommentarUpps.Length = 0, "pallicare.net beenden?", _
                                                                     "Oooch schade! Sie möchten pallicare.net wirklich jetzt schon verlassen?")
        ' Only a Yes answer lets the close go ahead; the backup date is read only in that case and
        ' only when backups are active.
        If msg(DialogArt.Nachfrage_Ja_Nein, info) = MsgBoxResult.Yes Then
            If Defaults.IstSicherungAktiv Then
                Dim sicherung = AktuellesSicherungsDatum(True)
            End If
        Else
            If Defaults.KommentarUpps.Length > 0 Then
                msg(DialogArt.Benutzerinformation, "Dachte mir schon sowas ... weiterhin viel Spaß mit pallicare.net ;-)")
            End If
            ' Setting Cancel keeps the main window open after a No answer.
            e.Cancel = True
        End If

    End Sub
    Private Sub fmain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' CreateObject resolves the COM ProgID at run time; if it cannot, the exception
            ' disables the scanner entry instead of stopping the load.
            fscan = CreateObject("ahoscanner.fscanner", "")
            ScannerToolStripMenuItem.Enabled = True
        Catch ex As Exception
            ScannerToolStripMenuItem.Enabled = False
        End Try
        ' If the database failed to open, the File and Administration menus stay disabled for
        ' every user.
        DateiToolStripMenuItem.Enabled = Not ErrorOpeningDB
        VerwaltungToolStripMenuItem.Enabled = Not ErrorOpeningDB
        AdminaccountToolStripMenuItem.Visible = AdminUser.LoggedIn
        ' An admin account hides the left split container and skips the combo box, the role checks
        ' and ShowPatient.
        If AdminUser.LoggedIn Then
            scMainLeft.Visible = False
        Else
            With ToolStripComboBoxAktive
                .Items.Add("nur aktive")
                .Items.Add("alle")
                .Items.Add("nur inaktive")
                .Items.Add("Mit anzuzeigend markierte")
                Try
                    ' Index 3 selects "Mit anzuzeigend markierte", the fourth entry added just
                    ' above; any exception from the selection is caught and dropped.
                    .SelectedIndex = 3
                Catch ex As Exception

                End Try
            End With
            StatistikToolStripMenuItem.Enabled = PallicareUser.UserIstAdmin
            OptionenToolStripMenuItem.Enabled = PallicareUser.UserIstAdmin
            SystemeinstellungenToolStripMenuItem.Enabled = PallicareUser.UserIstAdmin Or PallicareUser.UserIstArzt
            ' This overrides the result of the COM attempt: the scanner entry needs both the admin
            ' role and a created scanner form.
            ScannerToolStripMenuItem.Enabled = PallicareUser.UserIstAdmin And fscan IsNot Nothing
            MitarbeiterToolStripMenuItem.Visible = PallicareUser.UserIstAdmin
            DatensicherungToolStripMenuItem.Enabled = PallicareUser.UserIstAdmin
            Me.Text = "pallicare.net begrüßt " & PallicareUser.UserName & " im Info - Center "
            ShowPatient()
            ' The backup entry is hidden when backups are not active, even for an admin who could
            ' otherwise use it.
            DatensicherungToolStripMenuItem.Visible = Defaults.IstSicherungAktiv
        End If
    End Sub
    Private Sub fmain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Mono lays the split panels out only after the last Resize, so the tree is sized again here.
        resize_form()
        If PallicareUser.UserIstArzt Then
            With Me.TimerMedikation
                .Enabled = True
                ' TimerIntervall is in minutes and Interval in milliseconds, so a value of 5 gives
                ' 300000 ms.
                .Interval = Defaults.TimerIntervall * 60000
                .Start()
            End With
            ' The check runs once now instead of waiting for the first timer tick.
            NotComittedMedikaments(True)
        Else
            TimerMedikation.Enabled = False
        End If
        If Defaults.IstSicherungAktiv Then
            Dim sicherung = AktuellesSicherungsDatum(True)
            If Not sicherung.HasValue Then
                StatusLabelLeft.ForeColor = Color.Red
                StatusLabelLeft.Text = "Noch keine Datensicherung gemacht!"
            Else
                With sicherung.Value
                    ' The warning appears once the period has passed: a backup made on the 1st
                    ' with a 7-day period is flagged from the 8th onward. A missing date was
                    ' already handled above.
                    If .AddDays(Defaults.SicherungsWarnPeriode) < Now Then
                        StatusLabelLeft.ForeColor = Color.Red
                        StatusLabelLeft.Text = "Datensicherung veraltet! (Stand: " & sicherung.Value & ")"
                    End If
                End With
            End If
        End If
    End Sub

    Private Sub AdressverwaltungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdressverwaltungToolStripMenuItem.Click
        ' Address, staff, specialist, insurer and patient lists all open through Show_Form with
        ' fpflege as the type argument.
        Show_Form(Of fpflege)(New fadressverwaltung)

    End Sub
    Private Sub MitarbeiterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MitarbeiterToolStripMenuItem.Click
        Show_Form(Of fpflege)(New fmitarbeiter)
    End Sub
    Private Sub FachdiensteÄrzteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FachdiensteÄrzteToolStripMenuItem.Click
        Show_Form(Of fpflege)(New ffachdienst)
    End Sub
    Private Sub KrisensituationenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrisensituationenToolStripMenuItem.Click
        Dim form As New fKrisen
        ' ShowDialog blocks the main window until the crisis form closes, whereas Show opens it
        ' modeless.
        form.ShowDialog()
    End Sub

    Private Sub ScannerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScannerToolStripMenuItem.Click
        ' The entry is enabled only when fscan was created in fmain_Load, so the late-bound Show
        ' call has an instance.
        fscan.Show()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Dim form As New fparameter
        form.Show()
    End Sub
    Private Sub ParameterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParameterToolStripMenuItem.Click
        Dim form As New fparameter
        form.Show()
    End Sub
    Private Sub AdminaccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminaccountToolStripMenuItem.Click
        Dim form As New fAdminAccount
        form.ShowDialog()
    End Sub

    Private Sub WohnsituationenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WohnsituationenToolStripMenuItem.Click
        Dim form As New fwohnsituation
        form.Show()
    End Sub

    Private Sub KassenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KrankenkassenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrankenkassenToolStripMenuItem.Click
        Show_Form(Of fpflege)(New fKrankenKassen)
    End Sub

    Private Sub KassenimportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KassenimportToolStripMenuItem.Click
    End Sub

    Private Sub KassenstatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KassenstatusToolStripMenuItem.Click
        Dim form As New fKassenstatus
        form.Show()
    End Sub

    Private Sub PatientenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientenToolStripMenuItem.Click
        ' Assigning to the WithEvents field rather than a local hooks this class's fpatv event
        ' handlers to the new instance and unhooks them from any earlier one.
        fpatv = New fPatienten
        Show_Form(Of fpflege)(fpatv)
    End Sub

    Private Sub BetreuungsnetzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetreuungsnetzToolStripMenuItem.Click
        Dim form As New fBetreuungsnetz
        form.Show()

    End Sub

    Private Sub ArbeitsbereicheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArbeitsbereicheToolStripMenuItem.Click
        Dim form As New fArbeitsbereiche
        form.Show()
    End Sub
    Private Sub LeistungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeistungenToolStripMenuItem.Click
        Dim form As New fleistungen
        form.Show()
    End Sub

    Private Sub ICDDiagnosenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICDDiagnosenToolStripMenuItem.Click

    End Sub

    Private Sub MeinKennwortÄndernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeinKennwortÄndernToolStripMenuItem.Click
        Dim form As New fchangeKennwort
        form.ShowDialog()

    End Sub

    Private Sub Indikationen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Indikationen.Click
        Dim form As New fIndikationen
        ' ShowItems(True) is called before the dialog opens, so the list is filled when it
        ' appears.
        form.ShowItems(True)
        form.ShowDialog()
    End Sub

    Private Sub Applikationen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Applikationen.Click
        Dim form As New fApplikationen
        form.ShowItems(True)
        form.ShowDialog()
    End Sub

    Private Sub Sterbeorte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sterbeorte.Click
        Dim form As New fSterbeort
        form.Show()
    End Sub

    Private Sub ListeAktiverPatientenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeAktiverPatientenToolStripMenuItem.Click
        Dim form As New fCrystal
        ' The busy cursor covers report setup and the whole modal viewing time; it is reset only
        ' after the dialog returns.
        Me.Cursor = Cursors.AppStarting
        form.SetReportAktivePatienten()
        form.ShowDialog()
        ' A form shown with ShowDialog is not disposed on close, so the report form is disposed
        ' here.
        form.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AngehoerigenBeziehnung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngehoerigenBeziehnung.Click
        Dim fbez As New fBeziehungen
        fbez.Show()
    End Sub

    Private Sub DatensicherungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatensicherungToolStripMenuItem.Click
        ' Unlike the check in fmain_Shown, this one also resets the label to black and empty when
        ' the new backup is within the warning period.
        Dim file = Datensicherung()
        If Not file.HasValue Then
            StatusLabelLeft.ForeColor = Color.Red
            StatusLabelLeft.Text = "Noch keine Datensicherung gemacht!"
        Else
            With file.Value
                If .AddDays(Defaults.SicherungsWarnPeriode) < Now Then
                    StatusLabelLeft.ForeColor = Color.Red
                    StatusLabelLeft.Text = "Datensicherung veraltet! (Stand: " & file.Value & ")"
                Else
                    StatusLabelLeft.ForeColor = Color.Black
                    StatusLabelLeft.Text = ""
                End If
            End With
        End If
    End Sub
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Chr(13) + Chr(10) is a CR-LF line break; two of them leave a blank line before the
        ' version.
        msg(DialogArt.Benutzerinformation, "Programmname: " + Application.ProductName + Chr(13) + Chr(10) + My.Application.Info.Copyright + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "Version: " + Application.ProductVersion)

    End Sub

    Private Sub TSButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSButtonSave.Click
        ' The toolbar button and the Save menu entry both go through the same Save call.
        Save()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Save()
    End Sub


    Private Sub fmain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        resize_form()
    End Sub
    Private Sub resize_form()
        Try
            ' Below 501 pixels of width the layout is left as it is, which avoids negative widths
            ' in the sums below.
            If Me.Width > 500 Then
                With Me
                    tsmainRight.Top = MenuStrip1.Height + 5
                    tsMainLeft.Top = tsmainRight.Top
                    ' Each block is spaced by 5 pixels: with a 24-pixel menu strip and a 25-pixel
                    ' tool strip, the strips sit at 29 and the split container at 24 + 5 + 25 + 5
                    ' = 59.
                    scMainLeft.Top = MenuStrip1.Height + 5 + tsMainLeft.Height + 5
                    scMainLeft.Left = 0
                    ' The right tool strip takes the width left over beside the split container,
                    ' less 25 pixels of margin.
                    tsmainRight.Width = Me.Width - scMainLeft.Width - 25
                    ' The 67 pixels cover the window frame and the status strip; at a height of
                    ' 800 and a top of 59 the container gets 674 pixels.
                    scMainLeft.Height = Me.Height - scMainLeft.Top - 67
                    ' The info panel is aligned with the right tool strip horizontally and the
                    ' split container vertically, so it fills the area to the right of the tree.
                    binfoPanel.Top = scMainLeft.Top
                    binfoPanel.Left = tsmainRight.Left
                    binfoPanel.Width = tsmainRight.Width
                    binfoPanel.Height = scMainLeft.Height

                    ' The tree starts below the title label with a gap equal to the label's own
                    ' top offset, and fills Panel1 apart from a 3-pixel margin.
                    tvLeft.Top = lblTitel.Top * 2 + lblTitel.Height
                    tvLeft.Left = 0
                    tvLeft.Width = scMainLeft.Width - 3
                    tvLeft.Height = scMainLeft.Panel1.Height - tvLeft.Top - 3
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bpBarMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs the same layout pass as the form's Resize handler.
        resize_form()
    End Sub
    Public Sub New()
        ' The 1000 × 800 start size is set before InitializeComponent and then clamped below, e.g.
        ' to 1000 × 768 when the track size is 1366 × 768.
        Me.Width = 1000
        Me.Height = 800
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Mono keeps no window within the screen as Windows does (MaxWindowTrackSize), so the right end of
        ' the tool bar, with the search box and Suchen, lay beyond the screen.
        Size = New Size(Math.Min(Width, SystemInformation.MaxWindowTrackSize.Width), Math.Min(Height, SystemInformation.MaxWindowTrackSize.Height))
    End Sub
End Class
