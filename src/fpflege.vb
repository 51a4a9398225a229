''' <summary>
''' A Windows Forms maintenance window for records: a tree on the left lists found records, and an
''' interchangeable detail control (uc_detail) on the right edits the selected one. Selecting a node
''' passes its Tag to the detail control as the record id. Before any selection change, search, or
''' new record, the form asks about unsaved changes and then saves or discards them. Toolbar buttons
''' delegate saving, deleting, undoing and copying to the detail control. When the form is used for
''' picking, a take-over button saves a new record if needed and closes the dialog with the chosen
''' id.
''' </summary>
Public Class fpflege
    Private ucdetail As uc_detail
    Private _SucheText As String
    Private _SelectedID As Integer
    Private _SelectButtonSichtbar As Boolean
    ''' <summary>
    ''' Starts True and is set to False only by the take-over button, so a caller can tell after the
    ''' form closes whether a record was actually picked.
    ''' </summary>
    Public Cancel As Boolean = True
    Public FilterString As String
    Private _id_filter As Integer
    Public db As New PersonenDataContext
    ''' <summary>
    ''' Holds the tblFilter rows for this form in the order they appear in the filter combo box;
    ''' stays Nothing when no filters are defined.
    ''' </summary>
    Public FilterCollection As Collection
    Private _SelectedPersonObject As tblpersonen

    ''' <summary>
    ''' Raised after a successful save and after a node is removed following a delete, so listeners
    ''' can refresh their own data.
    ''' </summary>
    Public Event Saved()

    Public Property SucheText() As String
        Get
            Return _SucheText
        End Get
        Set(ByVal value As String)
            _SucheText = value
        End Set
    End Property
    Public Overridable ReadOnly Property SelectedID() As Integer
        Get
            Return _SelectedID
        End Get
    End Property

    ''' <summary>
    ''' Passed to IsDirty from BeforeSelect; AddItem sets it to False only while it selects the
    ''' freshly inserted node, then sets it back to True.
    ''' </summary>
    Private CheckInserts As Boolean = True
    Public Property SelectButtonSichtbar() As Boolean
        Get
            Return _SelectButtonSichtbar
        End Get
        Set(ByVal value As Boolean)
            _SelectButtonSichtbar = value
            ' Visible and Enabled are both tied to the flag, so the take-over button cannot be
            ' triggered while it is hidden.
            ToolStripButton_TakeIt.Visible = value
            ToolStripButton_TakeIt.Enabled = value
        End Set
    End Property

    Public Property Detailbereich() As uc_detail
        Get
            Return ucdetail
        End Get
        Set(ByVal value As uc_detail)
            ' Any detail control already in Panel2 with the same Name is shown and brought to
            ' front, and every other one is hidden; so only one detail control is visible at a
            ' time, and each name is added to the panel at most once.
            Dim gefunden As Boolean = False

            For Each c As Control In spContMain.Panel2.Controls
                If value.Name = c.Name Then
                    c.Show()
                    c.BringToFront()
                    gefunden = True
                Else
                    c.Hide()
                End If
            Next

            ' The copy button is offered only when the detail control is named uc_person.
            If value.Name = "uc_person" Then
                ToolStripButton_Copy.Visible = True
            Else
                ToolStripButton_Copy.Visible = False
            End If

            ucdetail = value

            If Not gefunden Then
                spContMain.Panel2.Controls.Add(ucdetail)
            End If
            resize_form()
        End Set
    End Property

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetTooltipps()

        ToolStripStatusLabel1.Text = ""
        ToolStripProgressBar.Visible = False
        ' Until a node is selected, the toolbar is locked except for creating a new record.
        SetToolStripButtons(Me.ToolStrip1, ButtonState.Locked_NewPossible)

        ShowFilters()

        'Ordnerbaum
        tvmain.ShowNodeToolTips = True

        resize_form()
    End Sub

    Public Overridable Sub SetTooltipps()
        ' The same help text is stored in the SucheText property and shown as a balloon tooltip on
        ' the search box.
        _SucheText = "Suchen Sie nach dem Namen und dem Ort, indem Sie den die beiden Begriffe mit Semikolon trennen. Das Symbol '*' steht für eine" _
            & " Wildcard. 'Sch*' wird ihnen also 'Schmidt' und 'Schneider' als Ergebnis anzeigen."

        Dim ToolTipp As New ToolTip
        ToolTipp.IsBalloon = True
        ToolTipp.UseAnimation = True
        ToolTipp.UseFading = True
        ToolTipp.SetToolTip(SucheTextBox, _SucheText)
    End Sub

    ''' <summary>
    ''' Saves only when the detail control's field check passes; otherwise nothing happens apart
    ''' from the wait cursor.
    ''' </summary>
    Public Overridable Sub save()
        Me.Cursor = Cursors.WaitCursor
        If ucdetail.CheckFields = True Then
            ToolStripStatusLabel1.Text = "Daten werden gespeichert..."
            With ToolStripProgressBar
            End With
            ucdetail.save()

            ' A red status label marks a failed save; on success the label turns green, the new id
            ' is taken over and Saved is raised.
            If ucdetail.DBError Then
                ToolStripStatusLabel1.BackColor = Color.Red
                ToolStripStatusLabel1.Text = "Speichern fehlgeschlagen."
            Else
                ToolStripStatusLabel1.BackColor = Color.LightGreen
                ToolStripStatusLabel1.Text = "Daten wurden gespeichert."
                _SelectedID = ucdetail.id
                RaiseEvent Saved()
            End If

            ' Runs after either outcome so the selected node shows the detail control's current
            ' id, text and tooltip; exceptions here are swallowed.
            Try
                If tvmain.SelectedNode IsNot Nothing Then
                    tvmain.SelectedNode.Tag = ucdetail.id
                    tvmain.SelectedNode.Text = ucdetail.node_text
                    tvmain.SelectedNode.ToolTipText = ucdetail.ttText
                End If
            Catch ex As Exception
            End Try

            SetToolStripButtons(Me.ToolStrip1, ButtonState.Normal)
            ToolStripStatusLabelID.Text = "ID: " & ucdetail.id
            _SelectedID = ucdetail.id
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Save.Click
        save()
    End Sub

    Private Sub fmain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        resize_form()
    End Sub

    Private Sub spContMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles spContMain.SplitterMoved
        resize_form()
    End Sub

    Private Sub tvmain_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvmain.AfterSelect
        Me.Cursor = Cursors.WaitCursor
        ChangeNode(e.Node)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Called on every tree selection: the node's Tag becomes both the form's SelectedID and the
    ''' detail control's id. A node with no Tag, such as the "Neu" node inserted by AddItem, yields
    ''' 0.
    ''' </summary>
    Public Overridable Sub ChangeNode(ByVal node As TreeNode)
        ToolStripStatusLabel1.Text = ""
        ToolStripProgressBar.Visible = False

        _SelectedID = node.Tag
        ucdetail.id = node.Tag

        ToolStripStatusLabelID.Text = "ID: " & CStr(node.Tag)
        SetToolStripButtons(Me.ToolStrip1, ButtonState.Normal)
    End Sub

    ''' <summary>
    ''' Runs before the tree selection changes; setting e.Cancel keeps the current node selected and
    ''' leaves the unsaved data in place.
    ''' </summary>
    Private Sub tvmain_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvmain.BeforeSelect
        Dim msgreturn As MsgBoxResult

        ' If the record is not dirty, msgreturn stays 0, which matches none of the cases below, so
        ' the selection simply proceeds.
        If ucdetail.IsDirty(CheckInserts) Then
            msgreturn = msg(DialogArt.Aenderungsanfrage, "")
        End If

        Select Case msgreturn
            Case MsgBoxResult.Cancel
                e.Cancel = True
            Case MsgBoxResult.Yes
                If ucdetail.CheckFields = True Then
                    save()
                    ' If the save attempt failed at the database, the switch is cancelled so the
                    ' user stays on the record that did not save.
                    If ucdetail.DBError Then e.Cancel = True
                Else
                    e.Cancel = True
                End If
            ' Discarding a new record (id 0) also removes its placeholder node from the tree.
            Case MsgBoxResult.No
                If ucdetail.id = 0 Then
                    ucdetail.DeleteAdded()
                    tvmain.SelectedNode.Remove()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Empty here; it is meant to be overridden to load the tree, and the search button calls it
    ''' after id_filter is reset.
    ''' </summary>
    Public Overridable Sub Fill_Tvmain()
    End Sub

    ''' <summary>
    ''' Lays out controls from the current form size; any exception during layout is ignored, for
    ''' example when it runs before the controls exist.
    ''' </summary>
    Public Sub resize_form()
        Try
            'Hauptcontainer
            spContMain.Top = ToolStrip1.Height
            spContMain.Width = Me.Width

            ' Example: a 600-pixel-high form with a 25-pixel toolbar and a 22-pixel status strip
            ' gives the split container 600 - 25 - 22 - 13 = 540 pixels.
            spContMain.Height = Me.Height - ToolStrip1.Height - StatusStripMain.Height - 13

            'Untere Statusleiste
            StatusStripMain.Width = Me.Width

            'Suchtext/-Button
            tvmain.Width = spContMain.Panel1.Width - 20
            tvmain.Height = spContMain.Panel1.Height - SucheTextBox.Height - SucheTextboxLabel.Height - 43

            ' Example: a 250-pixel panel and a 60-pixel button give a 170-pixel text box, with the
            ' button placed at left 180.
            SucheTextBox.Width = spContMain.Panel1.Width - SucheJetzt.Width - 20
            SucheJetzt.Left = SucheTextBox.Width + 10

            If ucdetail IsNot Nothing Then
                ucdetail.Top = 15
                ucdetail.Left = 15

                ucdetail.Width = spContMain.Panel2.Width - 45
                ucdetail.Height = spContMain.Panel2.Height - 45
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Applies the same rules for unsaved changes as BeforeSelect: Cancel or a failed field check
    ''' aborts the search, and No drops an unsaved new record.
    ''' </summary>
    Private Sub SucheJetzt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SucheJetzt.Click
        Dim res As MsgBoxResult

        If ucdetail.IsDirty(True) Then
            res = msg(DialogArt.Aenderungsanfrage, "")
        End If

        Select Case res
            Case MsgBoxResult.Yes
                If Not ucdetail.CheckFields Then
                    Exit Sub
                Else
                    save()
                End If
            Case MsgBoxResult.No
                If ucdetail.id = 0 Then
                    ucdetail.DeleteAdded()
                    tvmain.SelectedNode.Remove()
                End If
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select

        ' Resets the id filter so the reload is driven by the search text rather than a preset id.
        id_filter = 0
        Fill_Tvmain()
        If tvmain.Nodes.Count > 0 Then
            ' A first node tagged -1 is the "not found" placeholder, so no ID is shown in the
            ' status bar.
            If tvmain.Nodes(0).Tag = -1 Then
                ToolStripStatusLabelID.Text = ""
            End If
        Else
            ToolStripStatusLabelID.Text = ""
        End If
    End Sub

    Private Sub SucheTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SucheTextBox.GotFocus
        ' While the search box has focus, Enter triggers the search button.
        Me.AcceptButton = SucheJetzt
    End Sub

    Private Sub SucheTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SucheTextBox.LostFocus
        Me.AcceptButton = Nothing
    End Sub

    Private Sub ToolStripButton_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Close.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Add.Click
        AddItem()
    End Sub

    Private Sub ToolStripButton_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Delete.Click
        ' The tree node is removed only if the detail control reports a successful delete.
        If ucdetail.Delete = True Then
            Try
                If Me.tvmain.SelectedNode IsNot Nothing Then
                    Me.tvmain.SelectedNode.Remove()
                    RaiseEvent Saved()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ToolStripButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Undo.Click
        Me.ucdetail.Undo()
    End Sub

    Public Overridable Property SelectedPesonObject() As tblpersonen
        Get
            Return _SelectedPersonObject
        End Get
        Set(ByVal value As tblpersonen)
            ' Setting a non-Nothing object also updates SelectedID from its perid; Nothing leaves
            ' SelectedID unchanged.
            _SelectedPersonObject = value
            If value IsNot Nothing Then _SelectedID = value.perid
        End Set
    End Property

    ''' <summary>
    ''' Empty here; the take-over button calls it after setting Cancel to False.
    ''' </summary>
    Public Overridable Sub GetPersonenObject()

    End Sub

    Private Sub ToolStripButton_TakeIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_TakeIt.Click
        If ucdetail IsNot Nothing Then
            ' A new, unsaved record (id 0) must pass the field check and be saved before it can be
            ' taken over; if either step fails, the form stays open.
            If ucdetail.id = 0 Then
                If Not ucdetail.CheckFields Then
                    Exit Sub
                End If
                ucdetail.save()
                If ucdetail.DBError Then Exit Sub
                _SelectedID = ucdetail.id
            End If
            Me.Cancel = False
            GetPersonenObject()
            ' Mono: hiding alone leaves a dialog's owners disabled; a DialogResult ends it as on .NET.
            If Me.Modal Then Me.DialogResult = DialogResult.OK
            Me.Hide()
            If Me.Parent IsNot Nothing Then Me.Parent.Focus()
        End If
    End Sub

    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click
        AddItem()
    End Sub

    ''' <summary>
    ''' Creates a new record, or with Kopie a copy of the record currently shown, whose id is
    ''' remembered before any save.
    ''' </summary>
    Private Sub AddItem(Optional ByVal Kopie As Boolean = False)
        Dim msgreturn As MsgBoxResult
        Dim ErrorHandeld As Boolean
        Dim KopieId As Integer
        If ucdetail IsNot Nothing Then
            KopieId = ucdetail.id
            ' As in BeforeSelect, a clean record leaves msgreturn at 0, and both 0 and No let the
            ' insert go ahead.
            If ucdetail.IsDirty(False) Then
                msgreturn = msg(DialogArt.Aenderungsanfrage, "")
            End If

            Select Case msgreturn
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    ErrorHandeld = True
                Case MsgBoxResult.Yes
                    If ucdetail.CheckFields = True Then
                        save()
                    Else
                        ErrorHandeld = True
                    End If
            End Select
        Else
            ErrorHandeld = False
        End If


        If Not ErrorHandeld Then
            Dim tvnode As TreeNode
            Dim badnode As TreeNode

            'Sonderfall der aller ersten Eingabe. Der Knoten mit der NICHT gefunden-Meldung wird abgeräumt
            If Me.tvmain.Nodes.Count = 1 Then
                badnode = Me.tvmain.Nodes(0)
                If badnode.Tag = -1 Then
                    Me.tvmain.Enabled = True
                    Me.tvmain.Nodes.Remove(badnode)
                End If
            End If


            ' The new node goes to the top with key "Neu", image 0 and selected image 1; it has no
            ' Tag, so the selection that follows sets the id to 0.
            tvnode = Me.tvmain.Nodes.Insert(0, "Neu", "Neuer Datensatz", 0, 1)
            tvnode.ToolTipText = "Neuer Datensatz"

            ' Selecting the node fires BeforeSelect and AfterSelect, so the detail control's id
            ' becomes 0 before Add or Copy fills it.
            CheckInserts = False
            Me.tvmain.SelectedNode = tvnode
            SetToolStripButtons(ToolStrip1, ButtonState.NewRecord)
            If Kopie Then
                ucdetail.Copy(KopieId)
            Else
                ucdetail.Add()
            End If

            ToolStripStatusLabelID.Text = ""
            CheckInserts = True
        End If
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        save()
    End Sub

    Public Overridable Property id_filter() As Integer
        Get
            Return _id_filter
        End Get
        Set(ByVal value As Integer)
            _id_filter = value
        End Set
    End Property

    ''' <summary>
    ''' Loads the filters stored for this form's Name. Combo entry 0 is "kein Filter", so combo
    ''' index n matches item n of the 1-based FilterCollection.
    ''' </summary>
    Public Sub ShowFilters()
        Dim x As IQueryable(Of tblFilter)
        x = From f As tblFilter In db.tblFilter _
            Where f.filControl = Me.Name _
            Select f

        If x.Count > 0 Then     'Wenn Filter definiert, dann erstelle Collection und zeige die Filterauwahl
            If Me.FilterCollection Is Nothing Then FilterCollection = New Collection
            FilterToolStripComboBox.Visible = True
            FilterToolStripComboBox.Items.Add("kein Filter")

            Dim i As Integer = 0
            For Each f As tblFilter In x
                i += 1
                FilterCollection.Add(f)
                FilterToolStripComboBox.Items.Add(f.filName)
            Next
        Else
            FilterToolStripComboBox.Visible = False
            FilterCollection = Nothing
        End If
    End Sub

    Private Sub ToolStripButton_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Copy.Click
        ' A copy is made only after a Yes answer; it goes through AddItem, so a pending dirty
        ' record is handled first.
        If msg(DialogArt.Nachfrage_Ja_Nein, "Soll die aktuelle Adresse kopiert werden?") = MsgBoxResult.Yes Then
            AddItem(True)
        End If
    End Sub

End Class
