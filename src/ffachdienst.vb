''' <summary>
''' Maintains Fachdienst records, each linked to a person and optionally to a title and a
''' Betreuungsnetz entry. It uses a uc_fachdienst control as the detail area of the fpflege base
''' form. Fill_Tvmain queries tblFachdienste with these joins and narrows the rows by id_filter or
''' by a search of name, place and Fachbereich. It then applies the filter combo and FilterString
''' and shows each row as a tree node named after its person. SelectedID and GetPersonenObject both
''' read from the detail control rather than from the tree.
''' </summary>
Public Class ffachdienst
    Inherits dradedor.fpflege
    Dim ucdetail As New uc_fachdienst
    Dim _SelectedID As Integer

   
    Private Sub ffachdienst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Detailbereich = ucdetail
        ' The label gains a third term because the search accepts a Fachbereich part after the
        ' name and place.
        SucheTextboxLabel.Text &= ";Fachbereich"
        SucheText = "Suchen Sie nach dem Namen, dem Ort (oder der PLZ) oder dem Fachbereich, indem Sie den die drei Begriffe mit Semikolon trennen. Das Symbol '*' steht für eine Wildcard. 'Sch*' wird ihnen also 'Schmidt' und 'Schneider' als Ergebnis anzeigen."
        If id_filter > 0 Then
            Fill_Tvmain()
            spContMain.Panel1Collapsed = False
        Else
            ucdetail.Enable(False)
            spContMain.Panel1Collapsed = False
        End If
    End Sub

    Public Overrides Sub GetPersonenObject()
        SelectedPesonObject = ucdetail.SelectedPersonObject
    End Sub

    Public Overrides ReadOnly Property SelectedID() As Integer
        Get
            ' The id comes from the detail control, not from the selected tree node.
            Return ucdetail.id
        End Get
    End Property


    Public Overrides Sub Fill_Tvmain()
        ' The inner join drops Fachdienste that have no person, while the left joins keep rows
        ' that have no title or no Betreuungsnetz entry.
        Dim querystring As String = "Select * From tblFachdienste inner join tblPersonen on fdi_perid = perid left join tbltitel  on per_titid = titid left join tblBetreuungsnetz on fdi_btnid = btnid  where perid > 0 "
        Dim suche As String = SucheTextBox.Text
        Dim soz = From i In db.tblBetreuungsnetz Select i

        If id_filter > 0 Then
            querystring &= " and fdiid = " & id_filter
        ElseIf Not String.IsNullOrEmpty(suche) Then
            ' "*" becomes the SQL LIKE wildcard "%" before splitting, so MakePersonenSQL also
            ' receives the converted text.
            suche = Replace(suche, "*", "%")
            ' Terms are separated by ";". For example, "Sch*;Berlin;Pflege" yields arSuche(2) =
            ' "Pflege".
            Dim arSuche() As String = suche.Split(";")
            querystring = MakePersonenSQL(suche, querystring)
            If arSuche.Count > 2 Then
                ' Doubling single quotes keeps the term inside the SQL string literal. For
                ' example, O'Neil becomes O''Neil.
                Dim fachbereich As String = arSuche(2).Replace("'", "''")
                ' A row matches if btnName contains the term or sounds like it. Soundex uses the
                ' term without "%", so "Pfl*" is compared as Soundex('Pfl').
                querystring &= " and (btnName Like '%" & fachbereich & "%' or Soundex(btnName) = Soundex('" & fachbereich.Replace("%", "") & "')) "
            End If
        End If
        If FilterToolStripComboBox.Visible And FilterToolStripComboBox.SelectedIndex > 0 Then querystring += " And " & FilterCollection(FilterToolStripComboBox.SelectedIndex).filFilter
        If FilterString IsNot Nothing Then querystring &= FilterString
        querystring &= " order by pername1, pername2, pername3, perort"

        Dim liste = db.ExecuteQuery(Of tblfachdienste)(querystring)
        With tvmain
            .Enabled = True
            .Nodes.Clear()
            Dim Tnode As TreeNode
            Dim strNodename As String
            For Each z In liste
                strNodename = ahoTools.GetShowNameByPerson(z.tblpersonen)
                Dim strToolTip As String = z.tblpersonen.Adresse(False)
                ' The key and the Tag use fdiid rather than perid, which matches the fdiid
                ' comparison used for id_filter.
                Tnode = tvmain.Nodes.Add("fdi_" & z.fdiid, strNodename, 0, 1)
                Tnode.Tag = z.fdiid
                Tnode.ToolTipText = strToolTip
                If id_filter > 0 Then
                    tvmain.SelectedNode = Tnode
                End If
            Next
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


End Class
