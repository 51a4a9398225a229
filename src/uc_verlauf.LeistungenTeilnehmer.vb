' Groups service records (tblVerlauf) into group sessions (tblGruppenVerlauf) inside uc_verlauf,
' working through the LINQ to SQL context db. A record joins a group when vlf_gvlid is set and
' vlfGruppenSortierung gives its position in the group, with 0 marking the group's first member.
' The context menu offers existing groups, and toolbar items create a group, add records to one,
' remove members or rename it. Switching TCLeistungen tabs rebinds TblVerlaufBindingSource either
' to all records through SetBindings or to one group's members through SetTeilnehmerBindings, then
' resets _verlauf and _id to the first bound row.
Imports System.ComponentModel
Imports System.Data.Linq, System.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient


Partial Public Class uc_verlauf
    Inherits dradedor.uc_detail

    Private Sub TCLeistungen_Selected(sender As Object, e As System.Windows.Forms.TabControlEventArgs) Handles TCLeistungen.Selected
        ' On the participant page, the assistant and the add button are disabled, and the grid
        ' shows only the members of the current record's group.
        If TCLeistungen.SelectedTab.Name = "TabPageTeilnehmer" Then
            With TSBBesprechungsAssistent
                .Enabled = False
                .ToolTipText = "Bitte Leistungstab auf <Leistungsübersicht> wechseln, um den Assistenten zu aktivieren!"
            End With
            With BindingNavigatorAddNewItem
                .Enabled = False
                .ToolTipText = "Bitte Leistungstab auf <Leistungsübersicht> wechseln, und die Leisung hinterher in diese Gruppe verschieben!"
            End With
            ' Flags the current record so other code can tell it is being shown on the participant
            ' page.
            _verlauf.istTeilNehmerSeite = True
            If _verlauf.vlf_gvlid.HasValue Then
                Dim actId As Integer = _verlauf.vlf_gvlid
                SetTeilnehmerBindings(actId)
            Else
                ' A record without a group leaves the binding unchanged and skips the reset of
                ' _verlauf and _id at the end.
                Exit Sub
            End If
        Else
            With TSBBesprechungsAssistent
                .Enabled = True
                .ToolTipText = "Besprechungs - Assistent"
            End With
            With BindingNavigatorAddNewItem
                .Enabled = True
                .ToolTipText = "Neu hinzufügen"
            End With
            ' The position is remembered so that CheckTabTeilnehmer only runs when SetBindings
            ' left the grid on the same row.
            Dim cP As Integer = TblVerlaufBindingSource.Position
            SetBindings()
            ' Clears the participant-page flag on every record in the newly bound list.
            For Each item In _verlaufListe
                item.istTeilNehmerSeite = False
            Next

            If TblVerlaufBindingSource.Position = cP Then
                CheckTabTeilnehmer()
            End If

        End If
        ' After either rebinding, the first row becomes current, and _verlauf and _id follow it,
        ' with _id set to 0 when the list is empty.
        TblVerlaufBindingSource.MoveFirst()

        If _verlaufListe.Count > 0 Then
            _verlauf = _verlaufListe.FirstOrDefault
            _id = _verlauf.vlfid
        Else
            _id = 0
            _verlauf = Nothing
        End If
    End Sub


#Region "Teilnehmerspezifische Daten setzen"
    Private Sub SetTeilnehmerBindings(ByVal actID As Integer)
        ' Selects the group's members in group order (0, 1, 2, …) and binds the grid to that
        ' query.
        _verlaufListe = From v In db.tblVerlauf Where v.vlf_gvlid = actID Order By v.vlfGruppenSortierung
        Dim lList As List(Of tblVerlauf) = _verlaufListe.ToList
        TblVerlaufBindingSource.DataSource = _verlaufListe
    End Sub


#End Region
    ''' <summary>
    ''' Holds an ID and a name; the ID is stored as an Integer, so a String assigned through ID is
    ''' converted by VB.
    ''' </summary>
    Public Class Leistung
        Private lstid As Integer
        Private lstName As String
        Public Property ID As String
            Get
                Return lstid
            End Get
            Set(ByVal value As String)
                lstid = value
            End Set
        End Property
        Public Property lName As String
            Get
                Return lstName
            End Get
            Set(ByVal value As String)
                lstName = value
            End Set
        End Property
    End Class

    Private Sub TCLeistungen_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TCLeistungen.Selecting
        ' Refuses to switch to the tab at index 1 unless there is a current record and it belongs
        ' to a group.
        If e.TabPageIndex = 1 Then
            e.Cancel = _verlauf Is Nothing OrElse Not _verlauf.vlf_gvlid.HasValue
        End If
    End Sub
    Private Sub ContextMenuStripdgvVerlauf_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripdgvVerlauf.Opening
        If dgvVerlauf.SelectedRows.Count = 0 Then
            e.Cancel = True
        Else

            If dgvVerlauf.SelectedRows(0).DataBoundItem IsNot Nothing Then
                Dim actVerlauf As tblVerlauf = dgvVerlauf.SelectedRows(0).DataBoundItem
                ' Only ungrouped records get a fresh group list; for a grouped record the menu
                ' item keeps its previous state.
                If Not actVerlauf.vlf_gvlid.HasValue Then
                    Dim actGruppen = TSGruppeAdd
                    ' Sends the SQL generated by the following queries to the console.
                    db.Log = Console.Out

                    'Gruppen aufbauen


                    Dim actGruppenQuery = From v In db.tblVerlauf _
                                        Where v.vlf_patid = actVerlauf.vlf_patid And v.vlfGruppenSortierung IsNot Nothing
                    If actGruppenQuery IsNot Nothing Then
                        ' Keeps only this patient's records that are the first member (position 0)
                        ' of a group, so each listed group is one the patient heads.
                        actGruppenQuery = actGruppenQuery.Where(Function(x) x.vlfGruppenSortierung = 0)
                    End If
                    Dim glQ = (From vl In actGruppenQuery
                               Join gl As tblGruppenVerlauf In db.tblGruppenVerlauf On vl.vlf_gvlid Equals gl.gvlid
                               Select gl).ToList
                    If glQ.Count > 0 Then
                        Dim actGruppenMenu As ToolStripDropDown = New ToolStripDropDown()
                        For Each gl In (From x In glQ Order By x.gvlid)
                            ' Each menu entry shows the group title and carries the gvlid in Tag,
                            ' which TSGruppeAdd_DropDownItemClicked reads back.
                            actGruppenMenu.Items.Add(gl.gvlText).Tag = gl.gvlid
                        Next
                        actGruppen.DropDown = actGruppenMenu
                        actGruppen.Enabled = True
                    Else
                        actGruppen.Enabled = False
                    End If


                End If


            End If
        End If
    End Sub
    Private Sub TSGruppeAdd_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSGruppeAdd.DropDownItemClicked
        Dim actItemID As Integer = CInt(e.ClickedItem.Tag)
        Dim newGroupIndex As Integer

        ' Appends after the group's highest position, e.g. a group with positions 0, 1 and 2 gives
        ' the next two selected rows positions 3 and 4.
        newGroupIndex = (From g In db.tblVerlauf _
                        Where g.vlf_gvlid = actItemID _
                        Select g.vlfGruppenSortierung).Max.Value

        For Each itm As DataGridViewRow In dgvVerlauf.SelectedRows
            newGroupIndex += 1
            Dim actVerlauf As tblVerlauf = itm.DataBoundItem
            actVerlauf.vlf_gvlid = actItemID
            actVerlauf.vlfGruppenSortierung = newGroupIndex
        Next


        ' Saves the new membership, then rebinds so the grid reflects it.
        db.SubmitChanges()
        SetBindings()
    End Sub
    Private Sub TSGruppeAnlegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSGruppeAnlegen.Click
        Dim newGruppenverlauf As New tblGruppenVerlauf
        Dim newGroupIndex As Integer = 0
        Dim actGruppenID As Integer = 0
        For Each itm As DataGridViewRow In dgvVerlauf.SelectedRows
            Dim actVerlauf As tblVerlauf = itm.DataBoundItem
            ' Records that already belong to a group are skipped; only the first ungrouped row
            ' creates the group and becomes position 0.
            If Not actVerlauf.vlf_gvlid.HasValue Then
                If newGroupIndex = 0 Then
                    'GruppenDatum erzeugen und 1.Datensatz-Datum als Vorgabe für Gruppenverlauftext
                    Dim actText As String = actVerlauf.vlfDatumVon.Value.ToString
                    ' The record's start date is offered as the default title; an empty answer
                    ' aborts before anything is saved.
                    actText = GetTitleGruppe(actText)
                    If actText.Length = 0 Then
                        Exit Sub
                    End If
                    newGruppenverlauf.gvlText = actText
                    db.tblGruppenVerlauf.InsertOnSubmit(newGruppenverlauf)
                    ' Submitting here obtains the generated gvlid, which all following rows need
                    ' as their vlf_gvlid.
                    db.SubmitChanges()
                    actGruppenID = newGruppenverlauf.gvlid

                End If

                ' Rows get consecutive positions 0, 1, 2, … in the order they appear in
                ' SelectedRows.
                actVerlauf.vlf_gvlid = CInt(actGruppenID)
                actVerlauf.vlfGruppenSortierung = CInt(newGroupIndex)
                newGroupIndex += 1
            End If
        Next
        db.SubmitChanges()
        SetBindings()
    End Sub
    Private Function GetTitleGruppe(ByVal actText As String) As String
        ' InputBox returns an empty string when the user cancels, which callers treat as "no
        ' title".
        Return InputBox("Geben Sie bitte einen Titel für den neuen Gruppentermin ein, sie können das hier vorgeschlagene Anfangsdatum überschreiben, einfach übernehmen oder in Ihren Titel integrieren.", "Titel des Gruppentermines", actText)
    End Function
    Private Sub TSTeilnehmerHerausnehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSTeilnehmerHerausnehmen.Click
        Dim rowIndex As Integer = 0
        Dim actGruppenID As Integer = 0
        Dim delGruppe As Boolean
        For Each row As DataGridViewRow In dgvTeilnehmer.SelectedRows
            Dim actVerlauf As tblVerlauf = row.DataBoundItem
            ' The group id is taken from the first selected row so that the remaining members can
            ' be rebound afterwards.
            If rowIndex = 0 Then actGruppenID = actVerlauf.vlf_gvlid.Value
            actVerlauf.vlf_gvlid = Nothing
            ' Once any removed row held position 0, delGruppe stays True, meaning the group has
            ' lost its first member.
            If actVerlauf.vlfGruppenSortierung = 0 OrElse delGruppe Then
                delGruppe = True
            Else
                delGruppe = False
            End If
            actVerlauf.vlfGruppenSortierung = Nothing
            rowIndex += 1
        Next
        db.SubmitChanges()
        SetTeilnehmerBindings(actGruppenID)

        TblVerlaufBindingSource.MoveFirst()

        If _verlaufListe.Count > 0 Then
            _verlauf = _verlaufListe.FirstOrDefault
            ' If the first member was removed, the remaining member now first in group order is
            ' promoted to position 0.
            If delGruppe Then
                _verlauf.vlfGruppenSortierung = 0
                _verlauf.istTeilNehmerSeite = True
                db.SubmitChanges()
            End If
        Else
            ' With no members left, the view returns to the overview tab.
            TCLeistungen.SelectedTab = TabPageLeistungen
        End If
    End Sub

    Private Sub TSTitelÄndern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSTitelÄndern.Click
        If _verlauf IsNot Nothing Then
            If _verlauf.vlf_gvlid.HasValue Then
                Dim actGruppenVerlauftitel As tblGruppenVerlauf = _verlauf.tblGruppenVerlauf
                If actGruppenVerlauftitel IsNot Nothing Then
                    Dim cvar As String = ""
                    cvar = GetTitleGruppe(actGruppenVerlauftitel.gvlText)
                    ' A non-empty title counts as True here, so cancelling leaves the title
                    ' unchanged.
                    If cvar.Length Then
                        actGruppenVerlauftitel.gvlText = cvar
                        ' The {0} and {1} placeholders are passed to ExecuteCommand as parameters;
                        ' the entity is also updated so the display matches.
                        Dim cSQL As String = "Update tblGruppenverlauf set gvlText = {0} where gvlid = {1}"
                        db.ExecuteCommand(cSQL, cvar, actGruppenVerlauftitel.gvlid)
                    End If

                End If
            End If

        End If
    End Sub

    Private Sub VlfDatumDateTimePicker_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles VlfDatumDateTimePicker.Validated
        ' Rebinds the shared controls once the date entry has been validated.
        SetCommonBindings()
    End Sub
    Private Sub btnFilter_Click(sender As System.Object, e As System.EventArgs) Handles btnFilter.Click
        ' Shows a wait cursor while SetBindings reloads the records.
        Cursor = Cursors.WaitCursor
        SetBindings()
        Cursor = Cursors.Default

    End Sub

End Class
