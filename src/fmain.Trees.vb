' Builds the left tree view (tvLeft) for several views: entries of four medication-related tables
' whose approving-user field is empty, course entries grouped by day, patients with their cases,
' and the prescriptions of open cases. Each Make method clears the tree, replaces the shared data
' context in db, and sets Patientensuche and sometimes ListCounter. It then walks LINQ query
' results and hands each row to an Add helper. The helpers add nodes whose keys carry a type
' prefix and an id, and whose Tag holds the id that the rest of the form works with. Patient
' grouping depends on rows arriving sorted or collected by patient.
Imports System.Data.Linq

Partial Public Class fmain
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

    ''' <summary>
    ''' Each of the four tables gets its own root with a row count and the "achtung" icon, and below
    ''' it one node per patient holding that patient's rows; a table with no matching rows gets no
    ''' root.
    ''' </summary>
    Private Sub MakeMedikalmentenTree()
        lblTitel.Text = ""
        tvLeft.Nodes.Clear()
        ' A new context on every rebuild makes the tree read current data, and the related rows
        ' (tblPatienten and others) are loaded through this context as the loops touch them.
        db = New PersonenDataContext
        Me.Patientensuche = False

        Dim aktNode2, ParentNode As TreeNode
        Dim actualpatID As Integer
        ' Sorting by patient id first is what lets the loop below open a new patient node only
        ' when the id changes: ids 3, 3, 5 give node 3 with two rows and node 5 with one, while
        ' unsorted ids 3, 5, 3 would give patient 3 twice.
        Dim erg_dau = From med In db.tblDauerMedikationen
                      Where med.mdduserGenehmigt Is Nothing
                      Order By med.mdd_patid, med.mddGeneric, med.mddName
        ' Count and First each run their own query; the root and first patient node are only built
        ' when at least one row exists.
        If erg_dau.Count > 0 Then
            actualpatID = erg_dau.First.mdd_patid
            ListCounter = erg_dau.Count
            ' The figure in the label counts medication rows, not patients; for example four rows
            ' for two patients read "Dauermedikationen (4)".
            ParentNode = tvLeft.Nodes.Add("_open_mdd", "Dauermedikationen" + " (" + ListCounter.ToString + ")", "achtung", "achtung")
            ' The first patient node is made before the loop and actualpatID is preset to its id,
            ' so the first row does not add that patient a second time.
            aktNode2 = AddPatientNode(erg_dau.First.tblPatienten, ParentNode)
            For Each med In erg_dau
                If actualpatID <> med.mdd_patid Then
                    aktNode2 = AddPatientNode(med.tblPatienten, ParentNode)
                    actualpatID = med.mdd_patid
                End If
                AddDauerMedikament(med, aktNode2)
            Next
        End If

        Dim erg_bed = From med In db.tblBedarfsMedikationen
                      Where med.mdbuserGenehmigt Is Nothing
                      Order By med.mdb_patid, med.mdbGeneric, med.mdbName
        If erg_bed.Count > 0 Then
            actualpatID = erg_bed.First.mdb_patid
            ListCounter = erg_bed.Count
            ParentNode = tvLeft.Nodes.Add("_open_mdb", "Bedarfsmedikationen" + " (" + ListCounter.ToString + ")", "achtung", "achtung")
            aktNode2 = AddPatientNode(erg_bed.First.tblPatienten, ParentNode)
            For Each med In erg_bed
                If actualpatID <> med.mdb_patid Then
                    aktNode2 = AddPatientNode(med.tblPatienten, ParentNode)
                    actualpatID = med.mdb_patid
                End If
                AddBedrafsMedikament(med, aktNode2)
            Next
        End If

        Dim erg_pmp = From med In db.tblPumpen
                      Where med.pmpuserGenehmigt Is Nothing
                      Order By med.pmp_patid, med.pmpGeneric, med.pmpName
        If erg_pmp.Count > 0 Then
            actualpatID = erg_pmp.First.pmp_patid
            ListCounter = erg_pmp.Count
            ParentNode = tvLeft.Nodes.Add("_open_pmp", "Pumpen" + " (" + ListCounter.ToString + ")", "achtung", "achtung")
            aktNode2 = AddPatientNode(erg_pmp.First.tblPatienten, ParentNode)
            For Each med In erg_pmp
                If actualpatID <> med.pmp_patid Then
                    aktNode2 = AddPatientNode(med.tblPatienten, ParentNode)
                    actualpatID = med.pmp_patid
                End If
                AddPumpen(med, aktNode2)
            Next
        End If

        ' Crisis plan rows are ordered by the name of their linked crisis within each patient.
        Dim erg_krp = From med In db.tblKrisenplan
                      Where med.krpuserGenehmigt Is Nothing
                      Order By med.krp_patid, med.tblKrisen.kriName
        If erg_krp.Count > 0 Then
            actualpatID = erg_krp.First.krp_patid
            ListCounter = erg_krp.Count
            ParentNode = tvLeft.Nodes.Add("_open_krp", "Krisenplan" + " (" + ListCounter.ToString + ")", "achtung", "achtung")
            aktNode2 = AddPatientNode(erg_krp.First.tblPatienten, ParentNode)
            For Each med In erg_krp
                If actualpatID <> med.krp_patid Then
                    aktNode2 = AddPatientNode(med.tblPatienten, ParentNode)
                    actualpatID = med.krp_patid
                End If
                AddKrisenPlan(med, aktNode2)
            Next
        End If

        ' The extra section is only built when PumpenOhneDatumAnzeigen is set.
        If PumpenOhneDatumAnzeigen Then
            'Pumpen ohne Hauptmedikament
            Dim pmpWithoutHauptmedikament As New List(Of tblPumpen)
            ' Keeps patients having at least one pump row but none whose pmpIstHauptmedikament
            ' flag is true.
            Dim erg_pmp_ohne_Hauptmed = From p In db.tblPatienten
                                        Where p.tblPumpen.Count > 0 And
                                              p.tblPumpen.Where(Function(x) CBool(x.pmpIstHauptmedikament)).Count = 0
            ' Unlike the sections above, this count is of patients: two such patients with three
            ' pumps each show "(2)" over six pump nodes.
            ListCounter = erg_pmp_ohne_Hauptmed.Count
            For Each p In erg_pmp_ohne_Hauptmed
                ' Pumps are appended patient by patient, so each patient's rows sit together and
                ' the id-change grouping below works without a sort.
                pmpWithoutHauptmedikament.AddRange(p.tblPumpen)
            Next
            If pmpWithoutHauptmedikament.Count > 0 Then
                actualpatID = pmpWithoutHauptmedikament.First.pmp_patid
                ParentNode = tvLeft.Nodes.Add("_open_pmo", "Pumpen ohne Hauptmedikament" + " (" + ListCounter.ToString + ")", "achtung", "achtung")
                aktNode2 = AddPatientNode(pmpWithoutHauptmedikament.First.tblPatienten, ParentNode)
                For Each med In pmpWithoutHauptmedikament
                    If actualpatID <> med.pmp_patid Then
                        aktNode2 = AddPatientNode(med.tblPatienten, ParentNode)
                        actualpatID = med.pmp_patid
                    End If
                    AddPumpen(med, aktNode2)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' One root per calendar day, newest day first, each holding a node per course entry that
    ''' starts on that day.
    ''' </summary>
    Private Sub MakeVerlaufsTree()
        Dim erg As IQueryable(Of tblVerlauf)
        Dim aktDatum As DateTime
        Dim ParentNode As TreeNode

        lblTitel.Text = ""

        tvLeft.Nodes.Clear()
        db = New PersonenDataContext
        Me.Patientensuche = False
        ' With Verlaufstage_Aktuell set to 7, entries starting on any day from seven days before
        ' today onward are kept, later dates included.
        erg = From vlf In db.tblVerlauf
              Where vlf.vlfDatumVon.Value.Date >= DateAdd(DateInterval.Day, Defaults.Verlaufstage_Aktuell * (-1), Now.Date)
              Order By vlf.vlfDatumVon Descending
        If erg.Count > 0 Then
            aktDatum = erg.First.vlfDatumVon.Value.Date
            ' The date is used as both key and text of the day node, converted to text implicitly.
            ParentNode = tvLeft.Nodes.Add(aktDatum, aktDatum)

            For Each vlf As tblVerlauf In erg
                ' Descending order keeps entries of one day adjacent, so a new day node is only
                ' needed when the date changes.
                If vlf.vlfDatumVon.Value.Date <> aktDatum.Date Then
                    aktDatum = vlf.vlfDatumVon.Value.Date
                    ParentNode = tvLeft.Nodes.Add(aktDatum, aktDatum)
                End If
                AddPatientToVerlaufNode(vlf.tblPatienten, ParentNode, vlf.vlfid, aktDatum, vlf.vlfDatumVon.Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each patient is a root node "pat_<id>" with its cases (and their prescriptions and
    ''' assessments), its course entries by employee and its care network below it.
    ''' ToolStripComboBoxAktive picks active, all, inactive or marked patients (patZuListen),
    ''' "Verstorbene ausblenden" leaves out patients with a date of death, and the filter text keeps
    ''' those whose number, surname or first name contains it ("*" is ignored).
    ''' </summary>
    Private Sub MakePatientenTree()
        ' The filter text is trimmed and stripped of every "*" before use.
        Dim suche As String = ToolStripTextBoxFilter.Text.Replace("*", "").Trim
        tvLeft.Nodes.Clear()
        db = New PersonenDataContext
        Me.Patientensuche = True

        Dim erg As IQueryable(Of tblPatienten) = db.tblPatienten
        ' Index 1 adds no condition; the inactive choice also takes patients whose pataktiv is
        ' empty.
        Select Case ToolStripComboBoxAktive.SelectedIndex
            Case 0
                erg = From p In erg Where p.pataktiv = True
            Case 2
                erg = From p In erg Where p.pataktiv Is Nothing Or p.pataktiv = False
            Case 3
                erg = From p In erg Where p.patZuListen = True
        End Select
        If AusblendenToolStripMenuItem.Checked Then
            erg = From p In erg Where p.patSterbedatum Is Nothing
        End If
        ' Each filter wraps the previous query, so all chosen conditions must hold together.
        If suche.Length > 0 Then
            erg = From p In erg
                  Where p.patNummer.Contains(suche) Or p.tblpersonen.perName1.Contains(suche) Or p.tblpersonen.perName2.Contains(suche)
        End If

        ListCounter = 0
        ' The query runs here, sorted by surname then first name.
        For Each pat In From p In erg Order By p.tblpersonen.perName1, p.tblpersonen.perName2
            Dim node As TreeNode = AddPatientNode(pat, tvLeft.Nodes)
            AddAufnahmen(pat.tblVerordnungsZyklen, node)
            AddVerlauf(pat.tblVerlauf, node)
            Addbtn(pat.tblBetreuungsnetzPatient, node)
            ListCounter += 1
        Next
        lblTitel.Text = "Patienten (" + ListCounter.ToString + ")"
    End Sub

    ''' <summary>
    ''' Lists the prescriptions of all open cases (no end date), by patient, under one root node
    ''' with the number of cases; their traffic lights show how soon they run out.
    ''' </summary>
    Private Sub MakeVerordnungsTree()
        lblTitel.Text = ""
        tvLeft.Nodes.Clear()
        db = New PersonenDataContext
        Me.Patientensuche = False

        ' Open cases are sorted by their patient's surname then first name.
        Dim erg = From voz In db.tblVerordnungsZyklen
                  Where voz.vozDatumEnde Is Nothing
                  Order By voz.tblPatienten.tblpersonen.perName1, voz.tblPatienten.tblpersonen.perName2
        ' ListCounter here counts open cases, not prescriptions.
        ListCounter = erg.Count
        If ListCounter > 0 Then
            Dim ParentNode As TreeNode = tvLeft.Nodes.Add("_open_voz", "Offene Fälle" + " (" + ListCounter.ToString + ")", "verordnung", "verordnung")
            For Each voz In erg
                ' Prescriptions go straight under the root with IstAktiv true, and no patient node
                ' is built; the patient name comes into each label from AddOneVerordnung.
                AddVerordnungen(voz.tblVerordnungen, ParentNode, True)
            Next
            ParentNode.Expand()
        End If
    End Sub

    ''' <summary>
    ''' Overload for a node parent; it passes the node's child collection to the collection
    ''' overload.
    ''' </summary>
    Private Function AddPatientNode(ByVal patient As tblPatienten, ByVal parent_tree As TreeNode) As TreeNode
        Return AddPatientNode(patient, parent_tree.Nodes)
    End Function
    ''' <summary>
    ''' Called with tvLeft.Nodes, the patient node becomes a root, as the patient tree needs.
    ''' </summary>
    Private Function AddPatientNode(ByVal patient As tblPatienten, ByVal parent_tree As TreeNodeCollection) As TreeNode
        Dim name As String = ahoTools.GetShowNameByPerson(patient.tblpersonen)
        ' The "inaktiv" icon is the normal image and the "aktiv" icon the selected image, so a
        ' patient node shows "aktiv" only while selected.
        Dim img_1 = IIf(patient.patIstWeiblich, "frau_aktiv", "mann_aktiv")
        Dim img_2 = IIf(patient.patIstWeiblich, "frau_inaktiv", "mann_inaktiv")

        Dim node As TreeNode = parent_tree.Add("pat_" + CStr(patient.patid), name, img_2, img_1)
        node.Tag = patient.patid
        Return node
    End Function
    ''' <summary>
    ''' The label adds the entry's start time with two-digit hour and minute, e.g. 9:05 gives
    ''' "(09:05 Uhr)". The key "avl_&lt;patid&gt;" can repeat for one patient within a day, so the
    ''' Tag holds the course entry id that tells the nodes apart.
    ''' </summary>
    Private Function AddPatientToVerlaufNode(ByVal patient As tblPatienten, ByVal parent_tree As TreeNode, ByVal vlfid As Integer, ByVal datum As Date, ByVal zeit As Date) As TreeNode
        Dim name As String = ahoTools.GetShowNameByPerson(patient.tblpersonen) + " (" & Format(zeit.Hour, "00") & ":" & Format(zeit.Minute, "00") & " Uhr)"
        Dim img_1 = IIf(patient.patIstWeiblich, "frau_aktiv", "mann_aktiv")
        Dim img_2 = IIf(patient.patIstWeiblich, "frau_inaktiv", "mann_inaktiv")

        Dim node As TreeNode = parent_tree.Nodes.Add("avl_" + CStr(patient.patid), name, img_2, img_1)
        node.Tag = vlfid
        Return node
    End Function

    ''' <summary>
    ''' Each case node is keyed "voz_&lt;vozID&gt;" but tagged with the patient id, and holds its
    ''' employee, prescriptions and assessments.
    ''' </summary>
    Private Sub AddAufnahmen(ByVal AufnahmeListe As EntitySet(Of tblVerordnungsZyklen), ByVal ParentNode As TreeNode)
        Dim node As TreeNode

        For Each row As tblVerordnungsZyklen In AufnahmeListe
            Dim name As String = "Fall vom:  " + CStr(row.vozDatumBeginn)
            node = ParentNode.Nodes.Add("voz_" + CStr(row.vozID), name, "aufnahme", "aufnahme")
            node.Tag = row.voz_patID
            ' An employee child node is only added when the case has an employee id.
            If row.voz_mitID IsNot Nothing Then
                AddMitarbeiter_Verlauf(row.tblMitarbeiter, node, row.voz_patID)
            End If
            ' A case counts as active when it has no end date, which turns on the traffic-light
            ' icons of its prescriptions.
            AddVerordnungen(row.tblVerordnungen, node, row.vozDatumEnde Is Nothing)
            AddAssessments(row.tblSymptomeEvaluation, node)
        Next
    End Sub
    Private Sub AddVerordnungen(ByVal VerordnungListe As EntitySet(Of tblVerordnungen), ByVal ParentNode As TreeNode, ByVal IstAktiv As Boolean)
        Dim node As TreeNode

        ' Prescriptions are listed latest end date first.
        For Each vr As tblVerordnungen In VerordnungListe.OrderByDescending(Function(x) x.voiDatumEnde)
            node = AddOneVerordnung(vr, ParentNode, IstAktiv)
            AddAssessments(vr.tblSymptomeEvaluation, node)
        Next
    End Sub
    Private Function AddOneVerordnung(ByVal Verordnung As tblVerordnungen, ByVal ParentNode As TreeNode, ByVal IstAktiv As Boolean) As TreeNode
        Dim actual_index As Integer = 0
        Dim pic_node As String = "verordnung"

        ' actual_index becomes 1 only for the prescription with the latest end date in its own
        ' case, found by comparing object references within the same context.
        If Verordnung Is Verordnung.tblVerordnungsZyklen.tblVerordnungen.OrderByDescending(Function(x) x.voiDatumEnde).First() Then actual_index = 1
        ' Prescriptions of inactive cases keep the plain "verordnung" icon.
        If IstAktiv Then
            pic_node = "ampelgrün"
            If actual_index = 1 Then
                ' DateDiff counts days from now to the end date, and the red check runs last so it
                ' wins. With thresholds of 14 (yellow) and 7 (red), an end date 20 days away stays
                ' green, 10 days away turns yellow and 5 days or past turns red.
                If DateAndTime.DateDiff("d", Now, CType(Verordnung.voiDatumEnde, Date)) <= Verordnungsregeln.TageAmpelGelb Then pic_node = "ampelgelb"
                If DateAndTime.DateDiff("d", Now, CType(Verordnung.voiDatumEnde, Date)) <= Verordnungsregeln.TageAmpelRot Then pic_node = "ampelrot"
            Else
                ' Older prescriptions of an active case are shown with the light switched off.
                pic_node = "ampelaus"
            End If
        End If
        ' An open prescription gets the "achtung" icon whatever the traffic light said.
        If Verordnung.voiIstOffen Then
            pic_node = "achtung"

        End If
        ' The prefix text is replaced by the patient's display name when the case's patient has a
        ' person record.
        Dim name As String = "Verordnung bis: "
        If Verordnung.tblVerordnungsZyklen.tblPatienten.tblpersonen IsNot Nothing Then
            name = ahoTools.GetShowNameByPerson(Verordnung.tblVerordnungsZyklen.tblPatienten.tblpersonen) & " "
        End If
        ' Only the first ten characters of the end date's text are kept, cutting off the time part
        ' when the date itself takes ten characters.
        name += CStr(Verordnung.voiDatumEnde.ToString.Substring(0, 10))

        Dim node = ParentNode.Nodes.Add("voi_" + CStr(Verordnung.voiid), name, pic_node, pic_node)
        ' The key carries the prescription id, while the Tag holds the id of its case.
        node.Tag = Verordnung.voi_vozid

        Return node
    End Function
    ''' <summary>
    ''' Each assessment node is keyed "ksg_&lt;ksgid&gt;" and tagged with the same id.
    ''' </summary>
    Private Sub AddAssessments(ByVal AssessmentListe As EntitySet(Of tblSymptomeEvaluation), ByVal ParentNode As TreeNode)
        For Each ksg_row As tblSymptomeEvaluation In AssessmentListe
            Dim name As String = "Assessment vom:  " + CStr(ksg_row.ksgDatum)
            Dim node = ParentNode.Nodes.Add("ksg_" + CStr(ksg_row.ksgid), name, "assessment", "assessment")
            node.Tag = ksg_row.ksgid
        Next
    End Sub

    ''' <summary>
    ''' With a non-empty generic name the label reads generic then brand in brackets with no space,
    ''' e.g. generic "X" and name "Y" give "X(Y)"; otherwise only the name is shown.
    ''' </summary>
    Private Sub AddDauerMedikament(ByVal Medikament As tblDauerMedikationen, ByVal ParentNode As TreeNode)
        Dim strName As String = Medikament.mddName
        If Medikament.mddGeneric IsNot Nothing AndAlso
           Medikament.mddGeneric.Length > 0 Then
            strName = Medikament.mddGeneric & "(" & strName & ")"
        End If
        ParentNode.Nodes.Add("mdd_" + Medikament.mddid.ToString, strName, "pill_red", "pill_red").Tag = Medikament.mddid
    End Sub

End Class
