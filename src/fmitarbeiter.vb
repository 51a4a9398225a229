' Lists staff members in a tree, with a shared detail control beside it. Loading installs that
' control, sets the search help text and disables the detail. Fill_Tvmain builds and runs the
' query, then either selects the first node or shows a placeholder and locks the toolbar.
Imports ucEventTools
Imports selvolio.Sql
Imports selvolio.XMLConfigTools

Public Class fmitarbeiter

#Region "Private Objekte"
	Private ucdetail As New uc_mitarbeiter
#End Region

	Private Sub fmitarbeiter_Load(ByVal sender As System.Object, _
				ByVal e As System.EventArgs) Handles MyBase.Load
		Detailbereich = ucdetail
		SucheText = "Suchen Sie nach dem Namen und dem Ort, indem Sie den die beiden Begriffe mit Semikolon trennen. Das Symbol '*' steht für eine Wildcard. 'Sch*' wird ihnen also 'Schmidt' und 'Schneider' als Ergebnis anzeigen."
		ucdetail.Enable(False)
	End Sub

	''' <summary>
	''' Lists the staff members under the names of their addresses: the one of id_filter, or
	''' those the search text finds as in the address book, with the chosen filter.
	''' </summary>
	Public Overrides Sub Fill_Tvmain()
		Dim querystring As String = "Select * From tblMitarbeiter inner join tblPersonen on mit_perid = perid left join tbltitel on per_titid = titid where mitid > 0 "
		Dim queryParams As Object() = New Object() {}
		' A positive id_filter takes precedence, so the search text is ignored and the id is
		' passed as parameter {0}.
		If id_filter > 0 Then
			querystring &= " and mitid = {0}"
			queryParams = New Object() {id_filter}
		ElseIf Not String.IsNullOrEmpty(SucheTextBox.Text) Then
			querystring = MakePersonenSQL(SucheTextBox.Text, querystring)
		End If
		' Index 0 stands for no filter, and the chosen filter text is appended as it is.
		If FilterToolStripComboBox.Visible And FilterToolStripComboBox.SelectedIndex > 0 Then querystring &= " And " & FilterCollection(FilterToolStripComboBox.SelectedIndex).filFilter
		querystring &= " order by pername1, pername2, pername3"
		tvmain.Enabled = True
		tvmain.Nodes.Clear()
		For Each m As tblMitarbeiter In db.ExecuteQuery(Of tblMitarbeiter)(querystring, queryParams)
			' Node key is "mit_" plus the id, and image 1 is used when selected.
			Dim Tnode As TreeNode = tvmain.Nodes.Add("mit_" & m.mitid, ahoTools.GetShowNameByPerson(m.tblpersonen), 0, 1)
			Tnode.Tag = m.mitid
			Tnode.ToolTipText = m.tblpersonen.Adresse(False)
		Next
		If tvmain.Nodes.Count = 0 Then
			' Tag -1 marks a node with no record, and disabling the tree keeps it from being used.
			tvmain.Nodes.Add("Null", "Nichts gefunden", 2).Tag = -1
			tvmain.Enabled = False
			ucdetail.Enable(False)
			ucdetail.ClearForm()
			SetToolStripButtons(ToolStrip1, ButtonState.Locked_NewPossible)
		Else
			tvmain.SelectedNode = tvmain.Nodes(0)
		End If
	End Sub

End Class
