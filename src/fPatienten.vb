' Patient maintenance form: a tree lists the patients found through the search box and filter
' combo, and a uc_Patient control is the detail area. Fill_Tvmain builds a LINQ to SQL query over
' persons joined to patients, runs it and rebuilds the tree with one node per patient. When
' id_filter is set, loading fills the tree for that single patient and collapses the list panel.
' save stores the record through the base form, updates the selected node's icons and pins
' id_filter to the saved patient.
Imports selvolio.tools
Public Class fPatienten
    Inherits dradedor.fpflege
    Dim patientListe As IEnumerable(Of tblPatienten)
    Dim ucdetail As New uc_Patient
    Dim ucVerordnungsKopf As New uc_aufnahmen
    Private Sub fKrankenkassen_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.Detailbereich = ucdetail

        ucdetail.BackColor = Color.Wheat
        ucdetail.Enable(False)
        ' With a preset patient ID the tree is filled at once and the list pane is hidden;
        ' otherwise the list stays open for a search.
        If id_filter > 0 Then
            Me.Fill_Tvmain()
            Me.spContMain.Panel1Collapsed = True
        Else
            Me.spContMain.Panel1Collapsed = False
        End If
    End Sub
    Public Overrides Sub SetTooltipps()
        Dim sp_tt As New ToolTip
        ' The text describes the search syntax that Fill_Tvmain handles: a patient number, or
        ' name, place and postal code separated by semicolons.
        Dim text As String = "Suchen Sie nach der Patientennummer oder dem Namen und dem Ort (PLZ), indem Sie den die drei Begriffe mit Semikolon trennen. "
        sp_tt.IsBalloon = True
        sp_tt.UseAnimation = True
        sp_tt.UseFading = True
        sp_tt.SetToolTip(SucheTextBox, text)
    End Sub




    Public Overrides Sub save()
        MyBase.save()
        ' IMAGE_KEY ändern
        Dim imgakey As String = "mann_aktiv"
        Dim img As String = "mann"
        If ucdetail.Pat.patIstWeiblich Then
            imgakey = "frau_aktiv"
            img = "frau"
        End If
        Dim TN As TreeNode = tvmain.SelectedNode
        TN.SelectedImageKey = imgakey
        TN.ImageKey = img

        ' Later refills then load only this patient.
        id_filter = ucdetail.Pat.patid

    End Sub

#Region "---------------------------------------  SEARCH -----------------------------------------------------------------"
    Public Overrides Sub Fill_Tvmain()
        Dim db_pat As New PersonenDataContext
        Dim SqlString As String = "Select * From tblPersonen Inner Join tblpatienten on pat_perid = perid left join tbltitel on per_titid = titid where per_adaID = 1 "
        Dim queryParams As Object() = New Object() {}

        ' für Filtereinstellungen inkl. Suchtext
        Dim Match As String = Me.SucheTextBox.Text

        ' Writes the generated SQL to the console.
        db_pat.Log = Console.Out

        ' An ID filter takes precedence, and the search text is ignored while it is set.
        If (id_filter > 0) Then
            'nur den Eintrage holen
            SqlString += " and patid = " & id_filter

        ElseIf Not String.IsNullOrEmpty(Match) Then
            ' User wildcards * become SQL LIKE %. If the first semicolon part is numeric once % is
            ' removed, it is matched against patNummer, so "12*" becomes patNummer Like '12%',
            ' with {0} passed as a query parameter by ExecuteQuery. Otherwise the whole text goes
            ' to MakePersonenSQL.
            Match = Replace(Match, "*", "%")
            Dim suchbegriff As String() = Match.Split(";")
            If IsNumeric(Replace(suchbegriff(0), "%", "")) Then
                SqlString += " and (patNummer Like {0}) "
                queryParams = New Object() {suchbegriff(0)}
            Else
                SqlString = MakePersonenSQL(Match, SqlString)
            End If
        End If


        ' Index 0 of the filter combo means no filter; any other index appends the matching SQL
        ' condition from FilterCollection.
        If Me.FilterToolStripComboBox.Visible And Me.FilterToolStripComboBox.SelectedIndex > 0 Then
            'Es muss gefiltert werden
            SqlString += " And " & FilterCollection(FilterToolStripComboBox.SelectedIndex).filFilter
        End If
        SqlString += " order by pername1, pername2, pername3, perort"

        Dim patientListe As IEnumerable(Of tblPatienten) = db_pat.ExecuteQuery(Of tblPatienten)(SqlString, queryParams)

        With tvmain
            .Enabled = True
            .Nodes.Clear()
            Dim nodeName As String
            For Each single_pat In patientListe
                ' Node text is the title when present, then perName1, then a comma and perName2
                ' when that is not empty.
                nodeName = single_pat.tblpersonen.perName1

                If single_pat.tblpersonen.tbltitel IsNot Nothing Then
                    nodeName = single_pat.tblpersonen.tbltitel.titname & " " & single_pat.tblpersonen.perName1
                End If

                If Not String.IsNullOrEmpty(single_pat.tblpersonen.perName2) Then
                    nodeName = nodeName & ", " & single_pat.tblpersonen.perName2
                End If

                Dim imgakey As String = "mann_aktiv"
                Dim img As String = "mann"
                If single_pat.patIstWeiblich Then
                    imgakey = "frau_aktiv"
                    img = "frau"
                End If

                ' The node key is "pat_" plus the ID, the Tag holds the ID itself, and the tooltip
                ' shows the person's address.
                Dim TN As TreeNode = tvmain.Nodes.Add("pat_" & single_pat.patid, nodeName, img, imgakey)
                Dim text As String = single_pat.tblpersonen.Adresse(True)

                TN.Tag = single_pat.patid
                TN.ToolTipText = text

                'der erste pat wird angezeigt
                If id_filter > 0 Then
                    tvmain.SelectedNode = TN
                End If
            Next
            ' An empty result gets a placeholder node with Tag -1. It also disables the tree,
            ' clears the detail control and sets the toolbar to Locked_NewPossible.
            If tvmain.Nodes.Count = 0 Then
                Dim TN As TreeNode = tvmain.Nodes.Add("Null", "Nichts gefunden", 2)
                TN.Tag = -1
                tvmain.Enabled = False
                ucdetail.Enable(False)
                ucdetail.ClearForm()
                SetToolStripButtons(ToolStrip1, ButtonState.Locked_NewPossible)
            Else
                ' This replaces any selection made in the loop, so the first listed patient is the
                ' one selected.
                tvmain.SelectedNode = tvmain.Nodes.Item(0)
            End If
        End With
    End Sub
#End Region

    Public Overrides Sub ChangeNode(ByVal node As TreeNode)
        MyBase.ChangeNode(node)
    End Sub
End Class
