''' <summary>
''' Maintains person addresses in a form built on fpflege, with a uc_person control as the detail
''' area. On load it sets the search help text. When id_filter is set, it fills the list right away,
''' collapses the tree pane and disables copy and delete. Fill_Tvmain builds a SQL query on
''' tblPersonen joined to tbltitel and narrows it by id_filter or by the search text, then by the
''' filter combo and FilterString. It shows each person as a tree node keyed by perid.
''' GetPersonenObject hands the detail control's person to the base form.
''' </summary>
Public Class fadressverwaltung
    Inherits dradedor.fpflege
    Private personListe As IEnumerable(Of tblpersonen)
    Dim ucdetail As New uc_person

    ''' <summary>
    ''' A positive id_filter means a single record is opened, so only its detail pane is shown and
    ''' it is editable; otherwise the detail control starts disabled.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Detailbereich = ucdetail
        SucheText = "Suchen Sie nach dem Namen und dem Ort (PLZ), indem Sie den die beiden Begriffe mit Semikolon trennen. Das Symbol '*' steht für eine Wildcard. 'Sch*' wird ihnen also 'Schmidt' und 'Schneider' als Ergebnis anzeigen."
        If id_filter > 0 Then
            Fill_Tvmain()
            spContMain.Panel1Collapsed = True
            ucdetail.Enable(True)
            ToolStripButton_Copy.Enabled = False
            ToolStripButton_Delete.Enabled = False
        Else
            spContMain.Panel1Collapsed = False
            ucdetail.Enable(False)
        End If
    End Sub
    Public Overrides Sub GetPersonenObject()
        SelectedPesonObject = ucdetail.SelectedPersonObject
    End Sub
    Public Overrides Sub Fill_Tvmain()
        ' The always-true condition "perid > 0" lets every later clause be appended with " and ".
        Dim querystring As String = "Select * From tblPersonen left join tbltitel on per_titid = titid where perid > 0 "
        Dim suche As String = Me.SucheTextBox.Text
        db.Log = Console.Out
        ' id_filter takes priority, so the search text is ignored whenever an id is set.
        If id_filter > 0 Then
            querystring &= " and perid = " & id_filter
        ElseIf Not String.IsNullOrEmpty(suche) Then
            querystring = MakePersonenSQL(suche, querystring)
        End If
        ' Index 0 of the combo adds no clause; any other index takes the filter clause stored at
        ' the same index in FilterCollection.
        If FilterToolStripComboBox.Visible And FilterToolStripComboBox.SelectedIndex > 0 Then querystring += " And " & FilterCollection(FilterToolStripComboBox.SelectedIndex).filFilter
        If FilterString IsNot Nothing Then querystring &= FilterString
        querystring &= " order by pername1, pername2, pername3, perort"
        Dim liste As IEnumerable(Of tblpersonen) = db.ExecuteQuery(Of tblpersonen)(querystring)
        With tvmain
            .Enabled = True
            .Nodes.Clear()
            Dim Tnode As TreeNode
            Dim strNodename As String
            For Each z As tblpersonen In liste
                strNodename = ahoTools.GetShowNameByPerson(z)
                Dim strToolTip As String = z.Adresse(False)
                ' The key is "per_" plus the id, for example "per_42". Image 0 is shown normally
                ' and image 1 when the node is selected, and the Tag keeps the raw perid.
                Tnode = tvmain.Nodes.Add("per_" & z.perid, strNodename, 0, 1)
                Tnode.Tag = z.perid
                Tnode.ToolTipText = strToolTip
                If id_filter > 0 Then
                    tvmain.SelectedNode = Tnode
                End If
            Next
            ' On an empty result, a placeholder node with Tag -1 and image 2 is added. The tree is
            ' disabled, the detail is cleared and the toolbar only allows creating a new record.
            If tvmain.Nodes.Count = 0 Then
                Tnode = tvmain.Nodes.Add("Null", "Nichts gefunden", 2)
                Tnode.Tag = -1
                .Enabled = False
                ucdetail.Enable(False)
                ucdetail.ClearForm()
                SetToolStripButtons(ToolStrip1, ButtonState.Locked_NewPossible)
            Else
                tvmain.SelectedNode = .Nodes(0)
            End If
        End With
    End Sub


    Private Sub ToolStripButtonKarte_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ucdetail.Karte()
    End Sub

    
End Class
