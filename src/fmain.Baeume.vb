Partial Public Class fmain

    ''' <summary>
    ''' The patient tree: the patients chosen by the combo box (active, all, inactive, marked for
    ''' the list) and the search text, each with its cases, care notes and care network.
    ''' </summary>
    Private Sub MakePatientenTree()
        lblTitel.Text = "Patienten"
        tvLeft.Nodes.Clear()
        db = New PersonenDataContext
        Me.Patientensuche = True

        Dim sql As String = "Select tblPatienten.* from tblPatienten inner join tblpersonen on pat_perid = perid where 1 = 1"
        Select Case ToolStripComboBoxAktive.SelectedIndex
            Case 0 : sql &= " and pataktiv = 1"
            Case 2 : sql &= " and (pataktiv = 0 or pataktiv is null)"
            Case 3 : sql &= " and patZuListen = 1"
        End Select
        If ToolStripTextBoxFilter.Text.Trim.Length > 0 Then sql = MakePersonenSQL(ToolStripTextBoxFilter.Text.Trim, sql)
        sql &= " order by pername1, pername2"

        Dim Liste As List(Of tblPatienten) = db.ExecuteQuery(Of tblPatienten)(sql).ToList
        Dim Wurzel As TreeNode = tvLeft.Nodes.Add("_pat", "Patienten (" & Liste.Count & ")", "achtung", "achtung")
        For Each p As tblPatienten In Liste
            Dim node As TreeNode = AddPatientNode(p, Wurzel)
            AddAufnahmen(p.tblVerordnungsZyklen, node)
            AddVerlauf(p.tblVerlauf, node)
            Addbtn(p.tblBetreuungsnetzPatient, node)
        Next
        Wurzel.Expand()
    End Sub

    ''' <summary>
    ''' The prescriptions of the open cases, the one running out first at the top, with their
    ''' traffic lights.
    ''' </summary>
    Private Sub MakeVerordnungsTree()
        lblTitel.Text = "Verordnungen"
        tvLeft.Nodes.Clear()
        db = New PersonenDataContext
        Me.Patientensuche = False

        Dim erg = From vr In db.tblVerordnungen
                  Where vr.tblVerordnungsZyklen.vozDatumEnde Is Nothing
                  Order By vr.voiDatumEnde
        Dim Liste As List(Of tblVerordnungen) = erg.ToList
        Dim Wurzel As TreeNode = tvLeft.Nodes.Add("_voi", "Verordnungen (" & Liste.Count & ")", "verordnung", "verordnung")
        For Each vr As tblVerordnungen In Liste
            AddOneVerordnung(vr, Wurzel, True)
        Next
        Wurzel.Expand()
    End Sub

End Class
