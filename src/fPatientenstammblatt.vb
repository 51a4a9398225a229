''' <summary>
''' Patient master-record window that shows one patient's data through a set of user controls
''' (address, admission, prescription, assessments, progress notes, medication,
''' ventilation/nutrition aids), exactly one of which fills the info panel at a time. Each view
''' button prepares its control with the current patient id and passes it to ShowAdresse, which
''' swaps the panel content, offers to save pending progress-note edits of the previously shown
''' control, records the new control in active_control and copies its colours and panel text to the
''' left side. id_filter is the shared state: zero means a new, unsaved patient, and SetButtonState
''' uses it to decide which buttons are enabled. Save acts on whatever control is active and, on
''' success, takes the patient id from ucPatient so the remaining views unlock. Report and letter
''' menu items open separate windows for the current id.
''' </summary>
Public Class fPatientenstammblatt


#Region "Constructor / Destructor"


#End Region

#Region "Declarations"

    ''' <summary>
    ''' ID der angezeigten Adresse
    ''' </summary>
    ''' <remarks></remarks>
    Public id_filter As Integer

    ''' <summary>
    ''' The view controls are created once with the form and reused on every button click, so the
    ''' data they have loaded and the edits in them persist while the user switches views.
    ''' </summary>
    Private WithEvents ucPatient As New uc_Patient
    Private WithEvents ucAufnahmen As New uc_aufnahmen
    Private ucVerordnung As New uc_verordnung
    Private ucAssessments As New uc_assessments
    Private ucVerlauf As New uc_verlauf
    Private ucMedikation As New uc_medikation
    Private ucBeatErnHilf As New ucMedikationPumpe.uc_BeatErnHilf

    ''' <summary>
    ''' Untyped, so every member access on it (save, DBError, id, Paneltext, isdirty, db) is
    ''' resolved at run time by name; a control lacking one of these members throws when that member
    ''' is reached.
    ''' </summary>
    Private active_control

    Public db As PersonenDataContext

    ''' <summary>
    ''' Re-raised from ucPatient.PatientSaved so an owning window can react to a saved patient.
    ''' </summary>
    Public Event Patient_Saved()

    ''' <summary>
    ''' Clears the save-status text once its interval elapses; Save picks the interval.
    ''' </summary>
    Private WithEvents StatusShowTimer As New Timer

#End Region

#Region "Main Methods"

    ''' <summary>
    ''' Any answer other than Yes cancels the close; on Yes, unsaved progress-note edits are offered
    ''' for saving before the form goes away.
    ''' </summary>
    Private Sub fPatientenstammblatt_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        If (msg(DialogArt.Nachfrage_Ja_Nein, "Patientenstammblatt schließen?") <> MsgBoxResult.Yes) Then
            e.Cancel = True
        Else
            CheckVerlaufChanges()
        End If

    End Sub

    Private Sub fPatientenstammblatt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' LoadAdress already sets all button states; the next line then sets the prescription
        ' button again directly from whether the patient has an active admission.
        LoadAdress()
        cmdButtonVerordnung.Enabled = ucAufnahmen.IsActive(id_filter)

        ucPatient.tabMediData.Visible = True

        ShowAdresse(ucPatient)

        If id_filter > 0 Then
            ToolStripID.Text = "ID: " & id_filter
        Else
            ToolStripID.Text = ""
        End If

        ' The opener sets its own wait cursor before showing this form, so the form resets it once
        ' loading is done.
        If (Not IsNothing(Me.Owner)) Then
            Me.Owner.Cursor = Cursors.Default
        End If

        ' Recolours the buttons after the direct Enabled change above.
        SetButtonColors()

    End Sub

    Private Sub bpBarMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub fPatientenstammblatt_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        resize_form()

    End Sub

    Private Sub LoadAdress()

        ' Runs first so the buttons reflect id_filter before any view is shown.
        SetButtonState()

        ' A new patient starts an empty record in ucPatient; printing stays off because every
        ' report needs a stored id.
        If id_filter = 0 Then
            ucPatient.Add()

            Drucken.Enabled = False
        Else
            ucPatient.id = id_filter
            Drucken.Enabled = True
        End If

        ShowAdresse(ucPatient)

    End Sub

    Private Sub cmdButtonAdresse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonAdresse.Click

        Me.Cursor = Cursors.WaitCursor
        ' Reassigning id presumably makes the control reload that patient before it is shown
        ' again.
        ucPatient.id = id_filter
        ShowAdresse(ucPatient)
        Me.Cursor = Cursors.Default
        '---zu Demonstrationszwecken (Bericht SAPPV) eingeführt
        ucPatient.tabMediData.Visible = Defaults.IstSAPPV

    End Sub

    Private Sub cmdButtonAufnahme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonAufnahme.Click

        Me.Cursor = Cursors.WaitCursor

        ' The saved text is not written back; the status is overwritten with the admission id
        ' below.
        Dim oldstatusstriptext = ToolStripID.Text 'merken der Nachricht
        ToolStripID.Text = "Falldaten werden geladen - bitte haben Sie etwas Geduld."
        Dim utestz = Now

        ' InternalCall is set before ShowAdresse so the control already knows its context when it
        ' is displayed.
        ucAufnahmen.patid = id_filter
        ucAufnahmen.InternalCall = True
        ShowAdresse(ucAufnahmen)

        ToolStripID.Text = "id = " & ucAufnahmen.id
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdButtonVerordnung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdButtonVerordnung.Click

        Dim OldStatusStripPatientText = ""
        OldStatusStripPatientText = StatusStripPatient.Text  'merken der Nachricht
        StatusStripPatient.Text = "Verordnungsdaten werden geladen - bitte haben Sie etwas Geduld."
        Me.Cursor = Cursors.WaitCursor
        ' The prescription view is keyed on the admission currently selected in ucAufnahmen, not
        ' on the patient, which is why this button is only enabled in the AufnahmeFertig state.
        ucVerordnung.vozid = ucAufnahmen.id
        ucVerordnung.AufnahmeDatum = ucAufnahmen.AufnahmeDatum
        ShowAdresse(ucVerordnung)

        ' Restores whatever status text was shown before loading began.
        StatusStripPatient.Text = OldStatusStripPatientText 'ausgeben der 'alten' Nachricht bzw. = "" gesetzt
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdButtonAssessment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonAssessment.Click
        Me.Cursor = Cursors.WaitCursor
        ucAssessments.patid = id_filter

        ShowAdresse(ucAssessments)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdVerlauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerlauf.Click

        Dim OldStatusStripPatientText = StatusStripPatient.Text 'merken der Nachricht
        StatusStripPatient.Text = "Verlaufsdaten werden geladen - bitte haben Sie etwas Geduld."
        Me.Cursor = Cursors.WaitCursor
        ucVerlauf.patid = id_filter
        ShowAdresse(ucVerlauf)
        Me.Cursor = Cursors.Default
        StatusStripPatient.Text = OldStatusStripPatientText
        '---zu Demonstrationszwecken eingeführt
        ucVerlauf.TbaPageVitalDaten.Visible = Defaults.IstSAPPV

    End Sub

    Private Sub cmdMedikation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMedikation.Click
        Me.Cursor = Cursors.WaitCursor

        ucMedikation.patid = id_filter
        ' Hands the latest progress entry known to the address control over to the medication
        ' view.
        ucMedikation.LastVerlaufPatient = ucPatient.LastVerlaufPatienten

        ucMedikation.Dock = DockStyle.Fill
        ShowAdresse(ucMedikation)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdDokumente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDokumente.Click

        Dim PatientenNummer As String = ""
        ' The patient number from the address control's text box chooses the folder that the
        ' document explorer opens.
        PatientenNummer = CType(ucPatient.PatNummerTextBox, TextBox).Text

        Dim xexp = New clsExplorer
        xexp.ShowOrdnerleiste = False
        Me.Cursor = Cursors.WaitCursor
        xexp.ExplorerShow(PatientenNummer)
        Me.Cursor = Cursors.Default

    End Sub


    Private Sub AngehörigeNeuMenuStripItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngehörigeNeuMenuStripItem.Click
        ' New relatives are added through the relatives control nested in the admission view,
        ' whichever view is currently on screen.
        ucAufnahmen.ucangehoerige.Add()
    End Sub

    Private Sub tsbAddAngehoerige_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddAngehoerige.Click
        ucAufnahmen.ucangehoerige.Add()
    End Sub

    Private Sub ToolStripButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSave.Click
        ' Saves whichever view is currently active.
        Save()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Save()
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub resize_form()

        Try

            ' The numbers below are fixed margins in pixels. Example: form Height 600, menu 24,
            ' toolbar 25 gives scLeftSide.Top 63, Height 472 and SplitterDistance 192.
            tsMain.Width = Me.Width - 20

            With scLeftSide
                .Top = MainMenu.Height + tsMain.Height + 14
                .Height = Me.Height - scLeftSide.Top - 65
                .Left = 3

                ' SplitterDistance throws when the value falls outside the allowed range, such as
                ' on a very small form; the error is swallowed and the old distance is kept.
                Try
                    .SplitterDistance = .Height - 280
                Catch ex As Exception

                End Try

            End With

            ' The info panel takes all space to the right of the left side, starting at the same
            ' top.
            bInfoPanel.Top = scLeftSide.Top
            bInfoPanel.Left = scLeftSide.Width + 7
            bInfoPanel.Width = Me.Width - scLeftSide.Width - 28
            bInfoPanel.Height = Me.Height - bInfoPanel.Top - 63


            'lblAdresse
            lblAdresse.Top = 3
            lblAdresse.Left = 3
            lblAdresse.Height = 90
            lblAdresse.Width = scLeftSide.Width - 10

            lblBeschreibung.Left = lblAdresse.Left
            lblBeschreibung.Width = lblAdresse.Width
            lblBeschreibung.Top = lblAdresse.Top + lblAdresse.Height
            lblBeschreibung.Height = scLeftSide.Height - lblAdresse.Height - 20


        Catch ex As Exception
            ' Any other layout error is reported to the user rather than stopping the resize.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Controls are matched by Name; the first call for a control adds it to bInfoPanel, later
    ''' calls only show it again, and every other child is hidden so one view fills the panel at a
    ''' time. Nothing hides them all.
    ''' </summary>
    Private Sub ShowInfos(ByVal value As Control)

        Dim Successfull As Boolean
        Successfull = False

        bInfoPanel.Dock = DockStyle.None

        If value Is Nothing Then

            For Each cctl As Control In bInfoPanel.Controls
                cctl.Hide()
            Next

            Exit Sub

        End If

        For Each ctl As Control In bInfoPanel.Controls

            If ctl.Name = value.Name Then

                ctl.Dock = DockStyle.Fill
                Try
                    ctl.Show()
                Catch ex As Exception
                End Try

                Successfull = True

            Else
                ctl.Hide()
            End If

        Next

        If Successfull = False Then
            ' Only reached when no child of that name exists yet, so each view control is added
            ' once.
            value.Dock = DockStyle.Fill

            bInfoPanel.Controls.Add(value)

        End If

    End Sub

    Private Sub ShowAdresse(ByVal uc As Object)

        ' The panel is swapped before the pending-change check, but active_control still holds the
        ' previous view here, so the check runs against the view being left.
        ShowInfos(uc)

        CheckVerlaufChanges()

        ' Only now does the new view become the target for Save and RefreshInfos.
        active_control = uc

        RefreshInfos()

    End Sub

    ''' <summary>
    ''' Only the progress-note control ("uc_verlauf") with unsaved changes triggers the prompt. Yes
    ''' saves through the control; any other answer gives it a fresh PersonenDataContext, so pending
    ''' changes tracked by the old context are not written later.
    ''' </summary>
    Private Sub CheckVerlaufChanges()
        If Not active_control Is Nothing Then
            With active_control

                If Not .name Is Nothing Then
                    If .name = "uc_verlauf" AndAlso
                        .isdirty Then

                        If (msg(DialogArt.Sicherheitsnachfrage_Ja_Nein, Defaults.KommentarUpps & "Wollen Sie Ihre Änderungen am Verlauf nicht lieber erst speichern?") = MsgBoxResult.Yes) Then
                            .Save()
                        Else
                            .db = New PersonenDataContext
                        End If

                    End If
                End If

            End With
        End If
    End Sub

    Private Sub RefreshInfos()

        ' The address text always comes from ucPatient, whatever view is active.
        lblAdresse.Text = ucPatient.Patientenadresse

        'tab
        scLeftSide.Panel1.BackColor = active_control.backcolor
        scLeftSide.Panel1.ForeColor = active_control.ForeColor

        lblBeschreibung.ForeColor = active_control.forecolor
        lblAdresse.ForeColor = active_control.forecolor

        ' Paneltext is read late-bound; a view without it throws and the description is left
        ' empty.
        Try
            lblBeschreibung.Text = active_control.Paneltext
        Catch ex As Exception
            lblBeschreibung.Text = ""
        End Try

    End Sub

    Private Sub HideInfos()
        lblAdresse.Text = ""
        lblBeschreibung.Text = ""
    End Sub

    ''' <summary>
    ''' Calls save on the active view and reads its DBError flag afterwards. On failure a red
    ''' message is shown; on success the status shows the saved record's id and the save message
    ''' turns green.
    ''' </summary>
    Private Sub Save()

        Me.Cursor = Cursors.WaitCursor
        active_control.save()

        If active_control.DBError Then

            StatusShowTimer.Interval = 30000
            ToolStripSave.BackColor = Color.Red

            ToolStripSave.Text = "Speichern fehlgeschlagen."
            Me.Cursor = Cursors.Default
        Else

            ToolStripID.Text = "ID: " & active_control.id

            ' After a new patient is stored, ucPatient holds its id; taking it over makes
            ' SetButtonState move from NeuerPatient to PatientErfasst or AufnahmeFertig.
            id_filter = ucPatient.id

            Drucken.Enabled = True

            SetButtonState()
            StatusShowTimer.Interval = 5000
            ToolStripSave.BackColor = Color.LightGreen

            ToolStripSave.Text = "Daten wurden gespeichert."

            'Patientendaten sind jetzt unbedingt als Verlauf und in administrativen Daten gespeichert
            'Die paitenId, die nun gesetzt ist, wird nachgepflegt
            id_filter = ucPatient.id

            ' The green message is cleared by StatusShowTimer_Tick after 5 seconds.
            StatusShowTimer.Start()
            Me.Cursor = Cursors.Default

        End If

    End Sub

    Private Sub StatusShowTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusShowTimer.Tick
        ToolStripSave.Text = ""
        ' Stopping makes the timer one-shot for each Start.
        StatusShowTimer.Stop()
    End Sub

#End Region

#Region "Button Method"

    ''' <summary>
    ''' Only NeuerPatient, PatientErfasst and AufnahmeFertig are handled in SetButtons; any other
    ''' value leaves the buttons unchanged apart from recolouring.
    ''' </summary>
    Enum ButtonState
        Normal = 0
        NeuerPatient = 1
        PatientErfasst = 2
        AufnahmeFertig = 3
    End Enum

    ''' <summary>
    ''' Maps the patient's state to a button set: no id gives NeuerPatient, a stored patient with an
    ''' active admission gives AufnahmeFertig, otherwise PatientErfasst.
    ''' </summary>
    Private Sub SetButtonState()

        If id_filter = 0 Then

            '-----------------------------------------------------------------------------------------------------
            ' Patient ist neu (noch nicht gespeichert)
            '-----------------------------------------------------------------------------------------------------
            SetButtons(ButtonState.NeuerPatient)

        Else

            If ucAufnahmen.IsActive(id_filter) Then
                '--------------------------------------------------------------------------------------------------
                ' Aufnahme ist erfolgt
                '--------------------------------------------------------------------------------------------------
                SetButtons(ButtonState.AufnahmeFertig)

            Else

                '--------------------------------------------------------------------------------------------------
                ' nur Patient ist gespeichert
                '--------------------------------------------------------------------------------------------------
                SetButtons(ButtonState.PatientErfasst)
            End If

        End If

    End Sub


    ''' <summary>
    ''' PatientErfasst and AufnahmeFertig differ only in the prescription button, which needs an
    ''' admission; a new patient gets every view button except the address button disabled.
    ''' </summary>
    Private Sub SetButtons(ByVal Situation As ButtonState)

        Select Case Situation
            Case ButtonState.PatientErfasst

                cmdButtonAufnahme.Enabled = True
                cmdButtonAssessment.Enabled = True
                cmdButtonVerordnung.Enabled = False
                cmdVerlauf.Enabled = True
                cmdMedikation.Enabled = True
                cmdDokumente.Enabled = True
                cmdButtonBeatErnHilf.Enabled = True

            Case ButtonState.AufnahmeFertig

                cmdButtonAufnahme.Enabled = True
                cmdButtonAssessment.Enabled = True
                cmdButtonVerordnung.Enabled = True
                cmdVerlauf.Enabled = True
                cmdButtonBeatErnHilf.Enabled = True
                cmdMedikation.Enabled = True
                cmdDokumente.Enabled = True

            Case ButtonState.NeuerPatient

                cmdButtonAufnahme.Enabled = False
                cmdButtonAssessment.Enabled = False
                cmdButtonVerordnung.Enabled = False
                cmdVerlauf.Enabled = False
                cmdMedikation.Enabled = False
                cmdDokumente.Enabled = False
                cmdButtonBeatErnHilf.Enabled = False

        End Select

        SetButtonColors()

    End Sub


    ''' <summary>
    ''' Enabled buttons get their own colour and disabled ones Gainsboro, so this must run after any
    ''' change to Enabled; IIf returns Object, which is converted back to a Color here.
    ''' </summary>
    Public Sub SetButtonColors()
        cmdButtonAdresse.BackColor = IIf(cmdButtonAdresse.Enabled, Color.Wheat, Color.Gainsboro)
        cmdButtonAufnahme.BackColor = IIf(cmdButtonAufnahme.Enabled, Color.FromArgb(200, 255, 255), Color.Gainsboro)
        cmdButtonVerordnung.BackColor = IIf(cmdButtonVerordnung.Enabled, Color.FromArgb(255, 230, 230), Color.Gainsboro)
        cmdMedikation.BackColor = IIf(cmdMedikation.Enabled, Color.Linen, Color.Gainsboro)
        cmdButtonAssessment.BackColor = IIf(cmdButtonAssessment.Enabled, Color.DarkKhaki, Color.Gainsboro)
        cmdVerlauf.BackColor = IIf(cmdVerlauf.Enabled, Color.LemonChiffon, Color.Gainsboro)
        cmdDokumente.BackColor = IIf(cmdDokumente.Enabled, Color.White, Color.Gainsboro)
        cmdButtonBeatErnHilf.BackColor = IIf(cmdButtonBeatErnHilf.Enabled, Color.LightGray, Color.Gainsboro)

    End Sub

#End Region

#Region "Event"

    Private Sub ucPatient_AdresseChanged() Handles ucPatient.AdresseChanged
        ' Keeps the left-side address text in step while the address is being edited.
        lblAdresse.Text = ucPatient.Patientenadresse
    End Sub

    Private Sub ucPatient_PatientSaved() Handles ucPatient.PatientSaved

        lblAdresse.Text = ucPatient.Patientenadresse
        RaiseEvent Patient_Saved()

    End Sub

    Private Sub StammblattKomplettToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StammblattKomplettToolStripMenuItem.Click

        ' Each report menu item follows one pattern: a report window is created, filled and shown
        ' modally only for a stored patient (id_filter > 0), and disposed afterwards either way.
        Dim fda = New fCrystal
        With fda
            Me.Cursor = Cursors.WaitCursor

            If id_filter > 0 Then
                .SetReportDeckblatt(id_filter)
                .ShowDialog()
            End If
            Me.Cursor = Cursors.Default
        End With
        fda.Dispose()

    End Sub

    Private Sub DauermedikationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DauermedikationToolStripMenuItem.Click


        Dim fda = New fCrystal
        With fda
            Me.Cursor = Cursors.WaitCursor

            If id_filter > 0 Then
                .SetReportDauerMedikation(id_filter)
                .ShowDialog()
            End If
            Me.Cursor = Cursors.Default

        End With
        fda.Dispose()

    End Sub

    Private Sub SymptomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SymptomeToolStripMenuItem.Click
        Dim AssWindow As New fassessment
        Me.Cursor = Cursors.WaitCursor
        Dim xpatdb = New PersonenDataContext
        If (id_filter <> 0) Then
            ' Both sides are cast to Nullable(Of Integer) so the patient id can be compared with a
            ' nullable column; sorting by date descending makes First the latest evaluation.
            Dim result = From a In xpatdb.tblSymptomeEvaluation Where CType(a.ksg_patid, Nullable(Of Integer)) = CType(id_filter, Nullable(Of Integer)) Order By a.ksgDatum Descending
            Dim count As Integer
            count = result.Count
            ' Without any evaluation for the patient the window is not shown; the context and
            ' window are disposed in both cases.
            If count <> 0 Then
                Dim object_to_show = result.First
                With AssWindow
                    .UcgkvAssessment.SetObject(object_to_show)
                    .ShowDialog()
                    Me.Cursor = Cursors.Default
                End With

            End If
        End If
        Me.Cursor = Cursors.Default
        xpatdb.Dispose()
        AssWindow.Dispose()

    End Sub

    Private Sub BedarfsmedikationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BedarfsmedikationToolStripMenuItem.Click

        Dim fda = New fCrystal
        With fda
            Me.Cursor = Cursors.WaitCursor
            If id_filter > 0 Then
                .SetReportBedarfsMedikation(id_filter)
                .ShowDialog()
            End If
            Me.Cursor = Cursors.Default
        End With
        fda.Dispose()

    End Sub

    Private Sub KrisenplanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrisenplanToolStripMenuItem.Click


        Dim fda = New fCrystal
        With fda
            Me.Cursor = Cursors.WaitCursor
            If id_filter > 0 Then
                .SetReportKrisenplan(id_filter)
                .ShowDialog()
            End If
            Me.Cursor = Cursors.Default
        End With
        fda.Dispose()


    End Sub

    Private Sub PumpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PumpenToolStripMenuItem.Click
        Dim fda = New fCrystal
        With fda
            Me.Cursor = Cursors.WaitCursor
            If id_filter > 0 Then
                .SetReportPumpen(id_filter)
                .ShowDialog()
            End If
            Me.Cursor = Cursors.Default
        End With
        fda.Dispose()
    End Sub

    Private Sub RezeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RezeToolStripMenuItem.Click

        ' Opened modelessly with Show, so this window is not disposed here.
        Dim fda = New fPrintRezept
        With fda
            Me.Cursor = Cursors.WaitCursor
            If id_filter > 0 Then
                .patid = id_filter
                .Show()
            End If
            Me.Cursor = Cursors.Default
        End With

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        module_tools.ShowTelefonat()
    End Sub

    Private Sub TelefonatSchnellstartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelefonatSchnellstartToolStripMenuItem.Click
        module_tools.ShowTelefonat()
    End Sub

    Private Sub EvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim fda = New fCrystal

    End Sub

    Private Sub ToolStripButtonBerechneOberflaeche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBerechneOberflaeche.Click
        Dim xfas As New fBerechnungOberflaeche

        xfas.Show()
    End Sub

    ''' <summary>
    ''' Shows the id of the admission the user has just selected in the admission view.
    ''' </summary>
    Private Sub ucAufnahmen_AufnahmeChanged(ByVal new_vozID As Integer) Handles ucAufnahmen.AufnahmeChanged
        Me.ToolStripID.Text = "id = " & new_vozID
    End Sub


    Private Sub ArztbriefToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArztbriefToolStripMenuItem.Click
        Dim x_office = New ahofOffice.clsOffice
        ' A fresh patient object is loaded from ucPatient.id and passed, with user name and
        ' connection string, to the letter generator.
        Dim xpat = New clsEinzelPatienten(Me.ucPatient.id)
        Dim explorer = New clsExplorer
        Dim fpath As String = Nothing

        ' The patient folder is only derived when ucPatient holds a loaded record; otherwise fpath
        ' is passed on as Nothing.
        If Not Me.ucPatient.Pat Is Nothing Then
            fpath = explorer.MakePatientenPfad(Me.ucPatient.Pat.patNummer)
        End If
        x_office.CreateArztBrief(PallicareUser.UserName, My.Settings.pallicareConnectionString, xpat.EinzelPatient, fpath)
    End Sub
    Private Sub BriefAnKrankenkasseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BriefAnKrankenkasseToolStripMenuItem.Click
        Dim x_office = New ahofOffice.clsOffice
        Dim xpat = New clsEinzelPatienten(Me.ucPatient.id)
        Dim explorer = New clsExplorer
        Dim fpath As String = Nothing

        If Not Me.ucPatient.Pat Is Nothing Then
            fpath = explorer.MakePatientenPfad(Me.ucPatient.Pat.patNummer)
        End If

        x_office.CreateVersicherungsBrief(PallicareUser.UserName, My.Settings.pallicareConnectionString, xpat.EinzelPatient, fpath)
    End Sub

    Private Sub cmdButtonBeatErnHilf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonBeatErnHilf.Click

        With ucBeatErnHilf
            ' This control takes user, connection string and patient id from here rather than from
            ' the form, and all of them are set before ShowAdresse displays it.
            .InitUser(PallicareUser.UserID, PallicareUser.UserIstAdmin, PallicareUser.UserIstArzt, PallicareUser.UserMitarbeiterID, PallicareUser.UserName, PallicareUser.UserPWD)
            .ConnectionString = My.Settings.pallicareConnectionString
            .patID = Me.ucPatient.id
            ShowAdresse(ucBeatErnHilf)

            Me.Cursor = Cursors.Default

            StatusStripPatient.Text = "patientID: " & Me.ucPatient.id

        End With
    End Sub

    Private Sub BetreungsnetzDesPatientenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles BetreungsnetzDesPatientenToolStripMenuItem.Click

        Dim crystal = New fCrystal
        ' Same report pattern as above: shown only for a stored patient, disposed either way.
        If id_filter > 0 Then
            crystal.SetReportBTN(id_filter)
            crystal.ShowDialog()
        End If
        crystal.Dispose()


    End Sub
#End Region

End Class
