''' <summary>
''' Lists health insurance records from tblKrankenkassen in the inherited tree view and pairs it
''' with a uc_krankenkasse detail control. Load registers that control as the detail area and starts
''' it disabled. Fill_Tvmain builds a parameterized SQL query from either the id filter or the
''' search box, appends the optional combo box filter, runs it through db.ExecuteQuery and turns
''' each row into a tree node keyed by its gkvid.
''' </summary>
Public Class fKrankenKassen

    Private gkvListe As IQueryable(Of tblKrankenkassen)
    Private ucdetail As New uc_krankenkasse

    Private Sub fKrankenkassen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Detailbereich = Me.ucdetail
        SucheText = "Suchen Sie nach dem Namen und dem Ort, indem Sie den die beiden Begriffe mit Semikolon trennen."
        ucdetail.Enable(False)
    End Sub

    Public Overrides Sub Fill_Tvmain()


        Dim sql As String = "Select * From tblKrankenkassen where "
        Dim suchtext As String = SucheTextBox.Text
        Dim parameter As New List(Of Object)

        db.Log = Console.Out
        If id_filter > 0 Then
            sql &= " gkvid = " & id_filter
        ElseIf Not String.IsNullOrEmpty(suchtext) Then
            ' Users type * as a wildcard; it becomes the SQL % so Like understands it, and the
            ' Soundex parameter strips it again.
            suchtext = Replace(suchtext, "*", "%")
            ' Text before the first semicolon matches the name and text after it matches the
            ' place; any further parts are ignored.
            Dim seachstrings() As String = suchtext.Split(";")
            Select Case My.Settings.SuchOptionen

                Case 0 ' Exactly
                    sql &= " (gkvname Like {0} or Soundex(gkvName) = soundex({1}))"
                    parameter.Add(seachstrings(0))
                    parameter.Add(seachstrings(0).Replace("%", ""))

                Case 1 '           Starting with
                    sql &= " (gkvname Like {0} or Soundex(gkvname) = soundex({1}))"
                    ' For example, "AOK*;Ber*" yields {0} = "AOK%%" and {1} = "AOK", and below it
                    ' the place parameter {2} = "Ber%".
                    parameter.Add(seachstrings(0) & "%")
                    parameter.Add(seachstrings(0).Replace("%", ""))

                Case 2 '          containing
                    sql &= " (gkvName Like {0} or Soundex(gkvname) = soundex({1}))"
                    parameter.Add("%" & seachstrings(0) & "%")
                    parameter.Add(seachstrings(0).Replace("%", ""))
            End Select

            If seachstrings.Count > 1 Then
                ' Each of the three cases adds two parameters, so the place placeholder is
                ' numbered {2}.
                sql &= " and gkvOrt Like {" & parameter.Count & "}"
                parameter.Add(seachstrings(1))
            End If
        Else
            ' This always-true condition keeps the WHERE clause complete, so the filter below can
            ' still be appended with And.
            sql &= " gkvid > 0 "
        End If

        ' Index 0 stands for no extra filter.
        If FilterToolStripComboBox.Visible And FilterToolStripComboBox.SelectedIndex > 0 Then
            sql += (" And (" & Me.FilterCollection.Item(FilterToolStripComboBox.SelectedIndex).filFilter & ")")
        End If
        sql &= " order by gkvName"

        Dim liste As IEnumerable(Of tblKrankenkassen) = db.ExecuteQuery(Of tblKrankenkassen)(sql, parameter.ToArray())


        ' Tvmain füllen
        With tvmain
            .Enabled = True
            Dim node As TreeNode
            .Nodes.Clear()
            For Each gkv As tblKrankenkassen In liste
                Dim label = gkv.gkvName
                node = tvmain.Nodes.Add("gkv_" & gkv.gkvid, label, 0, 1)
                node.Tag = gkv.gkvid
                If id_filter > 0 Then
                    tvmain.SelectedNode = node
                End If
            Next
            If tvmain.Nodes.Count = 0 Then
                ' A placeholder node with Tag -1 shows the empty result while the tree and detail
                ' control are locked and cleared.
                node = tvmain.Nodes.Add("Null", "Nichts gefunden", 2)
                node.Tag = -1
                tvmain.Enabled = False
                Me.ucdetail.Enable(False)
                Me.ucdetail.ClearForm()
                SetToolStripButtons(Me.ToolStrip1, ButtonState.Locked_NewPossible)
            Else
                ' Selects the first hit; with an id filter, this is the matched record.
                tvmain.SelectedNode = tvmain.Nodes(0)
            End If
        End With
    End Sub
End Class
