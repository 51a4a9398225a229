' Builds nodes for the left tree view and routes actions from the tree, toolbar and menus to
' detail controls and dialogs. Every tree node key is a three-letter prefix, an underscore and an
' id, and Tag holds a related id. The Add helpers create these nodes, and tvLeft_AfterSelect reads
' the prefix back to decide which detail control ucinfo shows. Depending on the prefix, the id for
' that control comes from the key or from Tag. The Show methods rebuild the tree for one view and
' bring it forward, and fpat's save and close events rebuild the tree and reselect or rebind the
' patient.
Imports System.Data.Linq

Partial Public Class fmain
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

    ''' <summary>
    ''' Adds a red-pill node keyed "mdb_" plus mdbid, which tvLeft_AfterSelect splits back apart to
    ''' filter the as-needed medication view.
    ''' </summary>
    Private Sub AddBedrafsMedikament(ByVal Medikament As tblBedarfsMedikationen, ByVal ParentNode As TreeNode)
        Dim name As String = Medikament.mdbName
        ' A non-empty generic name is placed in front of the product name with no space, so
        ' generic "A" and name "B" display as "A(B)". A Nothing or empty generic leaves the plain
        ' name.
        If Medikament.mdbGeneric IsNot Nothing AndAlso Medikament.mdbGeneric.Length > 0 Then
            name = Medikament.mdbGeneric & "(" & name & ")"
        End If
        Dim knoten As TreeNode = ParentNode.Nodes.Add("mdb_" & CStr(Medikament.mdbid), name, "pill_red", "pill_red")
        knoten.Tag = Medikament.mdbid
    End Sub

    ''' <summary>
    ''' Labels the node like AddBedrafsMedikament and keys it "pmp_" plus pmpid. The "pmp" branch of
    ''' tvLeft_AfterSelect takes its filter id from the key, not from Tag.
    ''' </summary>
    Private Sub AddPumpen(ByVal Medikament As tblPumpen, ByVal ParentNode As TreeNode)

        Dim name As String = Medikament.pmpName

        If Medikament.pmpGeneric IsNot Nothing AndAlso Medikament.pmpGeneric.Length > 0 Then
            name = Medikament.pmpGeneric & "(" & name & ")"
        End If

        Dim knoten As TreeNode = ParentNode.Nodes.Add("pmp_" & CStr(Medikament.pmpid), name, "pill_red", "pill_red")

    End Sub
    ''' <summary>
    ''' The label comes from the linked crisis record through tblKrisen, so that link must be loaded
    ''' or reachable. The "krp" selection branch reads krpid back from the key.
    ''' </summary>
    Private Sub AddKrisenPlan(ByVal Medikament As tblKrisenplan, ByVal ParentNode As TreeNode)

        Dim name As String = Medikament.tblKrisen.kriName

        Dim knoten As TreeNode = ParentNode.Nodes.Add("krp_" & CStr(Medikament.krpid), name, "flash", "flash")

    End Sub
    Private Sub AddDiagnosen(ByVal DiagnoseListe As EntitySet(Of tblDiagnosenInVerordnungen), ByVal ParentNode As TreeNode)
    End Sub

    ''' <summary>
    ''' Adds one "pfd_" node per care-network entry, labelled with the first name field of the
    ''' linked service's person. Both the key and Tag carry pfdid, and the "pfd" selection branch
    ''' reads Tag.
    ''' </summary>
    Private Sub Addbtn(ByVal btnListe As EntitySet(Of tblBetreuungsnetzPatient), ByVal ParentNode As TreeNode)
        For Each b In btnListe
            Dim bname As String = b.tblfachdienste.tblpersonen.perName1
            Dim knoten As TreeNode = ParentNode.Nodes.Add("pfd_" & b.pfdid, bname, "ambulanz", "ambulanz")
            knoten.Tag = b.pfdid
        Next
    End Sub
    ''' <summary>
    ''' An empty list adds nothing, so a patient without progress entries gets no "Verlaufsdaten"
    ''' node.
    ''' </summary>
    Private Sub AddVerlauf(ByVal VerlaufListe As EntitySet(Of tblVerlauf), ByVal ParentNode As TreeNode)
        If VerlaufListe.Count = 0 Then
            Exit Sub
        End If

        Dim k1 As TreeNode
        ' The patient id is taken from the first entry and used for the group node and for every
        ' staff child below it.
        Dim patid As Integer = VerlaufListe.First.vlf_patid
        k1 = ParentNode.Nodes.Add("vlf_" & patid, "Verlaufsdaten", "verlauf", "verlauf")
        k1.Tag = patid

        ' Grouping by staff id gives one child node per distinct staff member, ordered by first
        ' appearance. For example, entries written by staff 3, 5 and 3 yield two nodes, 3 and then
        ' 5.
        Dim grp = From vl In VerlaufListe
                  Group vl By vl.vlf_mitid Into Group
                  Select Group
        For Each v2 In grp
            ' Each group passes its first entry's staff record, since all entries in a group share
            ' that staff id.
            AddMitarbeiter_Verlauf(v2.First.tblMitarbeiter, k1, patid)
        Next

    End Sub

    ''' <summary>
    ''' The key carries mitid and Tag carries the patient id. The "mit" selection branch uses both,
    ''' filtering ucVerlauf by staff member within that patient.
    ''' </summary>
    Private Sub AddMitarbeiter_Verlauf(ByVal Mitarbeiter As tblMitarbeiter, ByVal ParentNode As TreeNode, ByVal patid As Integer)
        Dim Mit_Name As String = ahoTools.GetShowNameByPerson(Mitarbeiter.tblpersonen)
        Dim BildName As String = "arbeiter"

        ' The icon starts as the generic worker image. The doctor check runs after the nursing
        ' check, so someone assigned to both work areas shows the doctor icon.
        If Mitarbeiter.tblMitarbeiterArbeitsbereiche.ToList.Exists(Function(x) x.mtt_berid = SystemIDs.PflegeKennung) Then
            BildName = "pflege"
        End If

        If Mitarbeiter.tblMitarbeiterArbeitsbereiche.ToList.Exists(Function(x) x.mtt_berid = SystemIDs.ArztKennung) Then
            BildName = "arzt"
        End If

        Dim knoten As TreeNode = ParentNode.Nodes.Add("mit_" & Mitarbeiter.mitid, Mit_Name, BildName, BildName)
        knoten.Tag = patid
    End Sub
    Private Sub tvLeft_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvLeft.BeforeSelect

    End Sub
    ''' <summary>
    ''' Dispatches on the first three characters of the node key. A prefix matching no case leaves
    ''' the detail area as it is, but ucinfo is still brought to front and the cursor reset.
    ''' </summary>
    Private Sub tvLeft_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        Dim k As TreeNode
        Dim ks As String
        k = e.Node
        ks = Mid(k.Name, 1, 3)
        Me.Cursor = Cursors.WaitCursor
        Select Case ks
            Case "pat"
                ucPatient.db = db
                ' Tag must hold an integer here, or CType throws.
                ucPatient.id = CType(k.Tag, Integer)
                ' Selecting a patient only views the data read-only; editing happens in
                ' fPatientenstammblatt, which a double-click opens.
                ucPatient.ucTabPerson.SetReadOnly(True)
                ucPatient.tabMediData.Visible = Defaults.IstSAPPV
                ucinfo.ShowDetailInfo(ucPatient)

            Case "ksg"
                ucgkvAssessments.BackColor = Drawing.Color.DarkKhaki()
                ucgkvAssessments.ID = CType(k.Tag, Integer)
                ucinfo.ShowDetailInfo(ucgkvAssessments)

            Case "vlf"
                ' For "vlf" nodes, Tag holds the patient id set by AddVerlauf, and no filter is
                ' applied, so all progress entries of the patient load.
                ucVerlauf.patid = CInt(k.Tag)
                ucVerlauf.TbaPageVitalDaten.Visible = Defaults.IstSAPPV
                ucinfo.ShowDetailInfo(ucVerlauf)

            Case "avl" '1. Eintrag: Arbeitsbereich, 2.Eintrag: patid
                Dim t As String() = k.Name.Split("_")
                ucVerlauf.patid = CInt(t(1))
                ucVerlauf.SetvlfFilter(CInt(k.Tag))
                ucinfo.ShowDetailInfo(ucVerlauf)

            Case "mit"
                Dim t As String() = k.Name.Split("_")
                ' Patient id from Tag and staff id from the key's second part, matching what
                ' AddMitarbeiter_Verlauf stores.
                ucVerlauf.patid = CInt(k.Tag)
                ucVerlauf.SetMitarbeiterFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucVerlauf)

            Case "voz"
                Dim t As String() = k.Name.Split("_")
                ' For "voz" nodes, Tag is the patient and the key holds the admission id used as
                ' filter.
                ucAufnahmen.patid = CInt(k.Tag)
                ucAufnahmen.SetAufnahmeFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucAufnahmen)

            Case "voi"
                Dim t As String() = k.Name.Split("_")
                ' For "voi" nodes, Tag is passed as vozid and the key's second part selects the
                ' prescription.
                ucVerordnung.vozid = CInt(k.Tag)
                ucVerordnung.SetVerordnungFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucVerordnung)

            Case "mdd"
                ' The medication, pump and crisis-plan branches take their id only from the key
                ' after the underscore, so Tag is not read for these prefixes.
                Dim t As String() = k.Name.Split("_")

                ucDauerMedikation.SetDauerMedikationsFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucDauerMedikation)

            Case "mdb"
                Dim t As String() = k.Name.Split("_")
                ucBedarfsmediaktion.SetBedarfsMedikationsFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucBedarfsmediaktion)

            Case "pmp"
                Dim t As String() = k.Name.Split("_")
                ucPumpen.SetPumpenFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucPumpen)

            ' "pmo" nodes open the same pump view and filter as "pmp".
            Case "pmo"
                Dim t As String() = k.Name.Split("_")
                ucPumpen.SetPumpenFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucPumpen)

            Case "krp"
                Dim t As String() = k.Name.Split("_")
                ucKrisenplan.SetKrisenplanFilter(CInt(t(1)))
                ucinfo.ShowDetailInfo(ucKrisenplan)

            Case "pfd"
                ucpatientenbetreuung.SetPFDFilter(CInt(k.Tag))
                ucinfo.ShowDetailInfo(ucpatientenbetreuung)
        End Select
        ucinfo.BringToFront()
        ucinfo.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdButtonPatienten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonPatienten.Click
        ShowPatient()
    End Sub
    Private Sub cmdbButtonVerordnungen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonVerordnungen.Click
        ShowVerordnungen()
    End Sub

    Private Sub cmdAktuell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAktuell.Click
        ShowAktuelleVerläufe()
    End Sub

    Private Sub tssbNeu_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tssbNeu.ButtonClick
        addPatient()
    End Sub
    Private Sub tssbNeuerPatient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tssbNeuerPatient.Click
        addPatient()
    End Sub

    Private Sub tsbPatientNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPatientNeu.Click
        addPatient()
    End Sub

    Private Sub PatientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientToolStripMenuItem.Click
        addPatient()
    End Sub

    Private Sub ToolStripButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearch.Click
        MakePatientenTree()
    End Sub

    Private Sub ToolStripComboBoxAktive_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBoxAktive.SelectedIndexChanged
        MakePatientenTree()
    End Sub

    Private Sub cmdButtonMedikationen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButtonMedikationen.Click
        ShowMedikamente()
    End Sub
    ''' <summary>
    ''' ShowPatient, ShowVerordnungen and ShowAktuelleVerläufe below follow the same pattern: tvLeft
    ''' is rebuilt with that view's content and then raised above overlapping controls.
    ''' </summary>
    Private Sub ShowMedikamente()
        MakeMedikalmentenTree()

        tvLeft.BringToFront()
        tvLeft.Show()
    End Sub

    Private Sub ShowPatient()
        MakePatientenTree()

        tvLeft.BringToFront()
        tvLeft.Show()
    End Sub
    Private Sub ShowVerordnungen()
        MakeVerordnungsTree()

        tvLeft.BringToFront()
        tvLeft.Show()
    End Sub

    Private Sub ShowAktuelleVerläufe()
        MakeVerlaufsTree()

        tvLeft.BringToFront()
        tvLeft.Show()
    End Sub

    ''' <summary>
    ''' Keeps exactly one child of binfoPanel visible, matched by control Name. For example, with A
    ''' and B in the panel, passing B fills the panel with B and hides A. Passing a new C hides
    ''' both, then adds C docked to the top.
    ''' </summary>
    Private Sub ShowInfos(ByVal value As Control)
        Dim Visible As Boolean = False
        ' The panel's own docking is cleared on every call, including the Nothing case.
        binfoPanel.Dock = DockStyle.None

        ' Nothing hides every child and returns without showing anything.
        If value Is Nothing Then
            For Each c As Control In binfoPanel.Controls

                c.Hide()

            Next
            Exit Sub
        End If


        For Each c As Control In binfoPanel.Controls
            If c.Name = value.Name Then
                c.Dock = DockStyle.Fill
                c.Show()
                Visible = True
            Else
                c.Hide()
            End If
        Next c

        If Visible = False Then
            value.Dock = DockStyle.Top
            binfoPanel.Controls.Add(value)
            value.Show()
        End If
    End Sub

    Private Sub fpat_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles fpat.FormClosed
        Me.Cursor = Cursors.WaitCursor
        ' ucPatient is made with the form and never Nothing; it shows a patient only once one was selected (SetBindings fails without one).
        If ucPatient IsNot Nothing AndAlso ucPatient.id > 0 Then
            ' Rebinding reloads the displayed patient, so changes saved in the patient form show
            ' up in the detail view.
            ucPatient.SetBindings()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub fpat_Patient_Saved() Handles fpat.Patient_Saved
        ' The tree is rebuilt before the lookup, so a newly saved patient already has its node.
        MakePatientenTree()
        If fpat.id_filter > 0 Then
            Dim s As String = "pat_" & CStr(fpat.id_filter)
            ' Nodes.Item searches only top-level nodes by key. A key not found there returns
            ' Nothing and clears the selection. A found node triggers tvLeft_AfterSelect, which
            ' reloads the detail view.
            tvLeft.SelectedNode = tvLeft.Nodes.Item(s)
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild-and-reselect sequence as fpat_Patient_Saved, driven by fpatv's selected id.
    ''' </summary>
    Private Sub fpatv_Saved() Handles fpatv.Saved
        MakePatientenTree()
        If fpatv.SelectedID > 0 Then
            Dim s As String = "pat_" & CStr(fpatv.SelectedID)
            tvLeft.SelectedNode = tvLeft.Nodes.Item(s)
        End If
    End Sub

    Private Sub tvLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tvLeft.DoubleClick

        If tvLeft.SelectedNode IsNot Nothing Then
            Dim k As TreeNode
            Dim ks As String

            k = tvLeft.SelectedNode
            ks = Mid(k.Name, 1, 3)

            ' Only patient nodes open the edit form. The node is kept in _actNode, and Tag
            ' supplies the id that the form filters on.
            If ks = "pat" Then
                _actNode = k
                Me.Cursor = Cursors.AppStarting
                ' fpat's events are handled by this class, so assigning a new instance moves the
                ' Saved and FormClosed handlers to the new form.
                fpat = New fPatientenstammblatt()
                fpat.id_filter = CInt(k.Tag)
                ' Passing Me makes this form the owner of the modeless patient form.
                fpat.Show(Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shared by the toolbar split button, its menu entry, the toolbar button and the menu item.
    ''' fpat is replaced before the question, so its handlers point at the new form even when the
    ''' user answers No.
    ''' </summary>
    Private Sub addPatient()
        fpat = New fPatientenstammblatt
        If msg(DialogArt.Nachfrage_Ja_Nein, "Soll jetzt ein neuer Patient erfasst werden?") = MsgBoxResult.Yes Then
            ' An id_filter of 0 opens the form for a new patient, and the save handler then skips
            ' reselection while the id stays 0.
            fpat.id_filter = 0
            fpat.Show()
        End If

    End Sub

    ''' <summary>
    ''' Saves whichever detail control ucinfo currently shows. For medication, pump and crisis-plan
    ''' nodes, the medication tree is rebuilt afterward so changed names appear.
    ''' </summary>
    Private Sub Save()
        ucinfo.Save()
        If tvLeft.SelectedNode IsNot Nothing Then
            ' Substring(0, 3) requires a key of at least three characters, which the node keys
            ' built in this class have.
            Dim nodeName As String = tvLeft.SelectedNode.Name.Substring(0, 3)
            Select Case nodeName
                Case "pmp", "mdd", "mdb", "krp"
                    ShowMedikamente()
                    Exit Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the four patient search controls in the toolbar together.
    ''' </summary>
    Private WriteOnly Property Patientensuche As Boolean
        Set(ByVal value As Boolean)
            Me.ToolStripComboBoxAktive.Visible = value
            Me.ToolStripTextBoxFilter.Visible = value
            Me.ToolStripLabelAnzeigen.Visible = value
            Me.ToolStripButtonSearch.Visible = value

        End Set
    End Property


    Private Sub TimerMedikation_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMedikation.Tick

        ' Runs on every tick of TimerMedikation, so its frequency follows the timer's interval.
        ahoTools.NotComittedMedikaments(True)
    End Sub

    Private Sub ToolStripButtonPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPhone.Click
        ShowTelefonat()
    End Sub

    Private Sub TelefonatSchnellerfassungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelefonatSchnellerfassungToolStripMenuItem.Click
        ShowTelefonat()
    End Sub
    Private Sub OnlineLeitfadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineLeitfadenToolStripMenuItem.Click
        Dim fOnline As fKarte
        Dim s As String = "http://www.careguide.example/documents/uploads/18/Leitfaden.pdf"
        fOnline = New fKarte
        fOnline.url = s
        ' The dialog is placed at 10,10 and is 10 pixels smaller than this form in each direction.
        ' For a 1000×700 form the bounds become 10,10,990,690.
        fOnline.SetBounds(10, 10, Me.Width - 10, Me.Height - 10)
        fOnline.ShowDialog()

    End Sub

    Private Sub PrintEinzelEvaluationStapel()
        Dim oBlatt = New fStapeldruck()
        oBlatt.Stapelart = fStapeldruck.StapelArten.Einzelfallevaluation
        oBlatt.Show()

    End Sub
    Private Sub EinzelfallevaluationStapelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinzelfallevaluationStapelToolStripMenuItem.Click
        PrintEinzelEvaluationStapel()
    End Sub

    Private Sub EinzelfallevaluationStapelToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinzelfallevaluationStapelToolStripMenuItem1.Click
        PrintEinzelEvaluationStapel()
    End Sub

    Private Sub StatistikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistikToolStripMenuItem.Click
        Dim fStatistic As New fStatistik()
        fStatistic.ShowDialog()
    End Sub

    Private Sub VerordnendeInstanzenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerordnendeInstanzenToolStripMenuItem.Click
        Dim fverord As New fVerordnendeInstanzen()
        fverord.ShowDialog()
    End Sub

    Private Sub RoteListeLightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoteListeLightToolStripMenuItem.Click
        Dim fRote As New fRoteListe()

        fRote.External = False
        fRote.ShowDialog()
    End Sub


    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        Dim oOptions As New fOptionen()
        oOptions.ShowDialog()
    End Sub

    Private Sub EthischeHintergründeReligionen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EthischeHintergründeReligionen.Click
        Dim oReligionen As New fReligionen()
        oReligionen.ShowDialog()
    End Sub

    Private Sub Laender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Laender.Click
        Dim oLaender As New fLaender()
        oLaender.ShowDialog()
    End Sub


    Private Sub StatistikQUATALINToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistikQUATALINToolStripMenuItem.Click
        With SFDAblageStatistik
            .Title = "Aus gabe speichern unter"
            .Filter = "csv Excel Importdatei |*.csv"
            .DefaultExt = "csv"
            ' CheckFileExists is off, so a new file name can be entered for the export.
            .CheckFileExists = False
        End With
        ' Cancelling and confirming an empty name both abort with the same notice, and nothing is
        ' written.
        If SFDAblageStatistik.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            msg(DialogArt.Benutzerinformation, "keine Datei angegeben, es wird nichts erstellt.")
            Exit Sub
        End If

        If SFDAblageStatistik.FileName.Length = 0 Then
            msg(DialogArt.Benutzerinformation, "keine Datei angegeben, es wird nichts erstellt.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' The wait cursor stays until the user confirms the completion message.
        MakeQUATALINStatistik(SFDAblageStatistik.FileName)

        msg(DialogArt.Benutzerinformation, "Erstellen beendet")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub RufbereitschaftslisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RufbereitschaftslisteToolStripMenuItem.Click
        Dim oForm As New fCrystal()
        Me.Cursor = Cursors.WaitCursor
        oForm.SetReportRufbereitschaft()
        ' Any exception while showing the report is reported to the user, and execution continues
        ' to Dispose, so the modal form is released in both cases.
        Try
            oForm.ShowDialog()
        Catch ex As Exception
            ahoTools.msg(DialogArt.Benutzerinformation, "Fehler beim Anzeigen der Rufbereitschaftsliste" & vbNewLine & ex.Message)
        End Try
        oForm.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PatientenInExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientenInExcelToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor

        ' Failures while building the patient list are shown with a hint to retry or close open
        ' spreadsheet applications, and the cursor is reset afterward either way.
        Try
            ListPatientenInExcel()
        Catch ex As Exception
            ahoTools.msg(DialogArt.Benutzerinformation, "Fehler beim Starten von Excel. Bitte noch einmal probieren, im Wiederholungsfalle offene Excel-Anwendungen schließen" & vbNewLine & ex.Message)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub VeranstaltungenPlanenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VeranstaltungenPlanenToolStripMenuItem.Click
        OpenEvents()
    End Sub

    Private Sub OpenEvents()
        Dim oEvents As New fEvents()
        oEvents.ShowDialog()
    End Sub

    Private Sub ArztbriefToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArztbriefToolStripMenuItem.Click
        Dim oOffice As New ahofOffice.clsOffice()
        ' The office helper receives the application's configured connection string and edits the
        ' letter template through it. The next handler does the same for the insurance template.
        oOffice.EditArztBriefVorlage(My.Settings.quatanexConnectionString)
    End Sub

    Private Sub KrankenkassenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrankenkassenToolStripMenuItem1.Click
        Dim oOffice As New ahofOffice.clsOffice()
        oOffice.EditVersicherungsVorlage(My.Settings.quatanexConnectionString)
    End Sub

    Private Sub ZugangsartenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZugangsartenToolStripMenuItem.Click
        Dim fZA As New fZugangsArten()

        ' Opened modeless with Show, unlike most other administration dialogs here, which use
        ' ShowDialog.
        fZA.Show()
    End Sub


    Private Sub AusblendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusblendenToolStripMenuItem.Click
        ' Rebuilds the patient tree with the current filter settings, as the search button and the
        ' activity combo box do.
        MakePatientenTree()
    End Sub

    Private Sub TSBBesprechungsAssistent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBBesprechungsAssistent.Click

        Dim fbes As New fTeamAssistent1()
        fTeamAssistent1.ShowDialog()
    End Sub

    Private Sub EinheitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinheitenToolStripMenuItem.Click

        Dim fEinh As New fEinheiten()

        fEinh.ShowDialog()
    End Sub

    Private Sub ErnährungszugängeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErnährungszugängeToolStripMenuItem.Click

        Dim fBtm As New fErnährungsZugänge()

        fBtm.ShowDialog()
    End Sub

    Private Sub BeatmungsgeräteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeatmungsgeräteToolStripMenuItem.Click
        Dim fBtm As New fBeatmungsgeräte()

        fBtm.ShowDialog()
    End Sub

    Private Sub DatenexportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenexportToolStripMenuItem.Click

        Dim fbes As New FExport()
        FExport.Show()
    End Sub


End Class
