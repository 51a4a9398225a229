''' <summary>
''' Edits a list of medication entries (tblRoteListeLight) that is bound through a BindingSource to
''' a LINQ-to-SQL PersonenDataContext, along with pick lists for applications, indications, groups
''' and units. Load creates the context and wires the bindings, and SetData then fills every list
''' from it. Add, copy and delete stage inserts or deletions on that same context, and Save checks
''' the two required text fields before calling SubmitChanges. _RoteListeLight follows the navigator
''' position, so a caller can read the chosen entry through RoteListeLight after the take button
''' closes the form. When External is True, the save, add and delete buttons are disabled.
''' </summary>
Public Class fRoteListe

    Public actPos As Integer = 0
    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown; the default keeps the form
    ''' read-only for saving, adding and deleting.
    ''' </summary>
    Public External As Boolean = True
    Public Cancel As Boolean = False
    ''' <summary>
    ''' Replaced in Load and after a failed save, so an outside reference to an earlier context no
    ''' longer matches the one the form uses.
    ''' </summary>
    Public db As PersonenDataContext

    ''' <summary>
    ''' Kept so that SetData can take the first entry from the same ordered query that feeds the
    ''' grid.
    ''' </summary>
    Private _rllList As System.Linq.IQueryable(Of tblRoteListeLight)
    Private Sub TblRoteListeLightBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblRoteListeLightBindingNavigatorSaveItem.Click
        Save()
    End Sub

    ''' <summary>
    ''' Reassigned by SetData, PositionChanged, Add, copy, delete and IsUsed, so it normally holds
    ''' the row under the navigator.
    ''' </summary>
    Private _RoteListeLight As tblRoteListeLight
    ''' <summary>
    ''' holt/setzt den geladenen Eintrag der Medikamentenliste
    ''' </summary>
    Public Property RoteListeLight() As tblRoteListeLight
        Get
            Return _RoteListeLight
        End Get
        Set(ByVal value As tblRoteListeLight)
            _RoteListeLight = value
        End Set
    End Property

    ''' <summary>
    ''' Cleared on Load and set at every Save call, even when the field checks or SubmitChanges
    ''' fail.
    ''' </summary>
    Public DataChanged As Boolean = False

    Friend Sub Add()
        'neuen record anlegen und  dem bindingsource hinzufügen und selektieren
        _RoteListeLight = New tblRoteListeLight
        _RoteListeLight.rll_eihID = 1
        ' Inserting at Count appends the row, and MoveLast selects it, which raises
        ' PositionChanged and points _RoteListeLight at the same new object.
        TblRoteListeLightBindingSource.Insert(TblRoteListeLightBindingSource.Count, _RoteListeLight)
        TblRoteListeLightBindingSource.MoveLast()

        ' Only staged here; nothing reaches the database until Save calls SubmitChanges.
        db.tblRoteListeLight.InsertOnSubmit(_RoteListeLight)
    End Sub

    Private Sub Save()
        ' Validate, WriteValue and EndEdit run first so that the entity holds the typed values
        ' before Checkfields and SubmitChanges look at it.
        Me.Validate()
        ' Mono's Validate does nothing, so the focused field's binding is written here.
        If Me.ActiveControl IsNot Nothing Then
            For Each b As Binding In Me.ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
        DataChanged = True
        TblRoteListeLightBindingSource.EndEdit()
        ' When a check fails, the staged changes stay in db and are sent by the next successful
        ' Save.
        If Checkfields() Then
            Try
                ' Every exception from SubmitChanges lands here. The pending changes are discarded
                ' with a new context, and SetData then rebinds all lists from it.
                db.SubmitChanges()
            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Die Änderungen konnten nicht gespeichert werden: " & ex.Message)
                Me.db = New PersonenDataContext
                SetData()
            End Try
        End If
    End Sub

    Private Sub fRoteListe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A fresh context on every load, so a context assigned from outside before showing is
        ' discarded.
        Me.db = New PersonenDataContext
        DataChanged = False
        ' Mono: the bindings are set up as the designer asked and the pick lists keep their selection, so an empty field shows no item, see MonoBindings.
        MonoBindings.EnableFormatting(Me)
        MonoBindings.ConnectLists(Me, BindingContext)
        SetData()

        TblRoteListeLightBindingNavigatorSaveItem.Enabled = Not External
        BindingNavigatorAddNewItem.Enabled = Not External
        BindingNavigatorDeleteItem.Enabled = Not External

    End Sub

    Private Sub SetData()
        TblApplikationenBindingSource.DataSource = From x In db.tblApplikationen
            Order By x.appname
        TblIndikationenBindingSource.DataSource = From x In db.tblIndikationen
            Order By x.indname
        TblMedikamentengruppeBindingSource.DataSource = From x In db.tblMedikamentengruppe
            Order By x.mgrName
        TblEinheitenBindingSource.DataSource = From x In db.tblEinheiten
            Order By x.eihBezeichnung

        ' The query runs only when the BindingSource or FirstOrDefault enumerates it, ordered by
        ' the standard medication name.
        Me._rllList = From x In db.tblRoteListeLight
            Order By x.rllStandardMedikament
        TblRoteListeLightBindingSource.DataSource = _rllList

        ' Nothing when the table is empty.
        _RoteListeLight = _rllList.FirstOrDefault
    End Sub
    ''' <summary>
    ''' Switches all four grid columns together between automatic sorting and no sorting.
    ''' </summary>
    Public WriteOnly Property GridIsSortible() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                dgvDarreichungsform.SortMode = DataGridViewColumnSortMode.Automatic
                dgvMedikament.SortMode = DataGridViewColumnSortMode.Automatic
                dgvWirklstoffe.SortMode = DataGridViewColumnSortMode.Automatic
                dgvWirkstoffmenge.SortMode = DataGridViewColumnSortMode.Automatic
            Else
                dgvDarreichungsform.SortMode = DataGridViewColumnSortMode.NotSortable
                dgvMedikament.SortMode = DataGridViewColumnSortMode.NotSortable
                dgvWirklstoffe.SortMode = DataGridViewColumnSortMode.NotSortable
                dgvWirkstoffmenge.SortMode = DataGridViewColumnSortMode.NotSortable
            End If
        End Set
    End Property


    Private Sub fRoteListe_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            With Me.dgvRoteListeLight
                ' Example: with a form height of 700 and the text box top at 200, the grid becomes
                ' 320 high; any exception while resizing is ignored.
                .Height = Me.Height - Me.RllWirkstoffeTextBox.Top - 180
                .Width = Me.Width - 40
            End With
        Catch ex As Exception
            'Fehler
        End Try
    End Sub

    Private Sub ToolStripButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCopy.Click
        Dim a As tblRoteListeLight
        If TblRoteListeLightBindingSource.Current Is Nothing Then
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Bitte erst ein Medikament zum Kopieren auswählen.")
            Exit Sub
        End If

        ' The copy source is the row under the navigator, not an earlier value of _RoteListeLight.
        _RoteListeLight = CType(TblRoteListeLightBindingSource.Current, tblRoteListeLight)

        a = New tblRoteListeLight
        With _RoteListeLight
            ' Scalar fields and the four associations are copied, the latter by reference; the key
            ' and rll_eihID are not set directly, and the unit comes through the tblEinheiten
            ' association.
            a.rllWirkstoffe = .rllWirkstoffe
            a.rllStandardMedikament = .rllStandardMedikament
            a.rllDarreichungsform = .rllDarreichungsform
            a.rllWirkstoffMenge = .rllWirkstoffMenge
            a.tblApplikationen = .tblApplikationen
            a.tblIndikationen = .tblIndikationen
            a.tblMedikamentengruppe = .tblMedikamentengruppe
            a.tblEinheiten = .tblEinheiten
        End With

        ' As in Add, the copy is appended, staged for insert and then selected; it is written only
        ' on Save.
        TblRoteListeLightBindingSource.Insert(TblRoteListeLightBindingSource.Count, a)
        db.tblRoteListeLight.InsertOnSubmit(a)
        TblRoteListeLightBindingSource.MoveLast()
    End Sub

    Private Function Checkfields() As Boolean
        Dim ret As Boolean = True

        ' Both checks always run, so both messages can appear, and focus ends on the medication
        ' box when both fields are empty.
        If Me.RllWirkstoffeTextBox.Text.Length = 0 Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Bitte einen Wirkstoff eintragen.")
            Me.RllWirkstoffeTextBox.Focus()
            ret = False
        End If

        If Me.RllStandardMedikamentTextBox.Text.Length = 0 Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Bitte ein Medikament eintragen.")
            Me.RllStandardMedikamentTextBox.Focus()
            ret = False
        End If

        Return ret
    End Function

    Private Sub TSBTakeit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBTakeit.Click
        ' Closing through this button marks the selection as taken, so the caller can use
        ' RoteListeLight.
        Cancel = False
        Me.Close()
    End Sub

    Private Sub TblRoteListeLightBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblRoteListeLightBindingSource.PositionChanged
        ' Mono reports position -1 while it binds a filled list, where Current throws; an empty list still clears the entry.
        If TblRoteListeLightBindingSource.Position < 0 AndAlso TblRoteListeLightBindingSource.Count > 0 Then Exit Sub
        _RoteListeLight = CType(TblRoteListeLightBindingSource.Current, tblRoteListeLight)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.Add()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Deletion is offered only when no prescription or pump content refers to the current
        ' entry.
        If Not Me.IsUsed() Then
            If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
                _RoteListeLight = CType(TblRoteListeLightBindingSource.Current, tblRoteListeLight)
                db.tblRoteListeLight.DeleteOnSubmit(_RoteListeLight)
                ' Save follows at once, but it submits the deletion only if Checkfields passes on
                ' the row shown afterwards; otherwise the deletion stays staged in db.
                TblRoteListeLightBindingSource.RemoveCurrent()
                Me.Save()
            End If
        End If

    End Sub

    Private Function IsUsed() As Boolean
        Dim ret As Boolean = False

        _RoteListeLight = CType(TblRoteListeLightBindingSource.Current, tblRoteListeLight)

        With _RoteListeLight
            ' Each table is counted on the server in turn; the first match shows its own message
            ' and returns True, and only when all three find nothing does ret return False.
            If (From x In db.tblDauerMedikationen Where x.mdd_rllID = .rllid).Count > 0 Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Dieses Medikament wurde bereits als Dauermedikation verordnet und kann daher nicht gelöscht werden!")
                Return True
            End If

            If (From x In db.tblBedarfsMedikationen Where x.mdb_rllID = .rllid).Count > 0 Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Dieses Medikament wurde bereits als Bedarfsmedikation verordnet und kann daher nicht gelöscht werden!")
                Return True
            End If

            If (From x In db.tblPumpenInhalte Where x.pmi_rllid = .rllid).Count > 0 Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Dieses Medikament wurde bereits als Pumpenmedikation(neue Pumpen) verordnet und kann daher nicht gelöscht werden!")
                Return True
            End If

        End With
        Return ret
    End Function

End Class
