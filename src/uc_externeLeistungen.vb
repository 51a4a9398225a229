' A user control that lists and edits one patient's external service records through LINQ to SQL,
' with a grid and the edit controls sharing one binding source. Setting patID calls SetBindings,
' which queries the rows for that patient and binds them, then turns the controls on or off. Each
' position change copies the current row into _ExterneLeistung and refreshes the combo box and
' grid text. New rows are appended to the binding source and queued as inserts, and save writes
' the patient id and type before SubmitChanges. Deletes from the navigator are submitted at once,
' and the row is queued again as an insert if that fails.
Imports System.Data.Linq

Public Class uc_externeLeistungen
    Inherits uc_detail

    Private _ExterneLeistungListe As IQueryable(Of tblExterneLeistungen)
    ''' <summary>
    ''' The record the edit controls show, kept equal to the binding source's Current by the
    ''' PositionChanged and combo handlers.
    ''' </summary>
    Private _ExterneLeistung As tblExterneLeistungen
    ''' <summary>
    ''' Id of the last saved row, read only after SubmitChanges has assigned it.
    ''' </summary>
    Private _id As Integer
    Private _patid As Integer
    Private _btn As New List(Of tblBetreuungsnetz)
    Public Overrides Sub DeleteAdded()
        ' Only queues the deletion; nothing reaches the database until the next SubmitChanges.
        db.tblExterneLeistungen.DeleteOnSubmit(TblExterneLeistungenBindingSource.Current)
        ahoTools.ResetControlErrors()

    End Sub

    Public Overrides Sub DeleteExisting()
        ' Submitted straight away; if that throws, the same row is queued as an insert again to
        ' cancel the pending delete, and the user is told.
        db.tblExterneLeistungen.DeleteOnSubmit(TblExterneLeistungenBindingSource.Current)

        Try
            db.SubmitChanges()
        Catch ex As Exception
            db.tblExterneLeistungen.InsertOnSubmit(TblExterneLeistungenBindingSource.Current)
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Zeile kann nicht gelöscht werden.")
        End Try

    End Sub

    ''' <summary>
    ''' Object typing makes Enabled late-bound on each child control; the navigator is switched back
    ''' on afterwards so records can still be browsed or added while the rest is disabled.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        Dim ctrl As Object
        For Each ctrl In Me.Controls
            ctrl.Enabled = value
        Next
        TblExterneLeistungenBindingNavigator.Enabled = True

    End Sub

    ''' <summary>
    ''' Setting a new patient id reloads that patient's rows; with none, everything except the
    ''' navigator and its add button is disabled so a first record can be created.
    ''' </summary>
    Public Property patID() As Integer
        Get
            Return Me._patid
        End Get
        Set(ByVal value As Integer)
            _patid = value
            SetBindings()

            If TblExterneLeistungenBindingSource.Count > 0 Then

                Enable(True)
                DataToForm()
            Else
                Enable(False)
                TblExterneLeistungenBindingNavigator.Enabled = True
                BindingNavigatorAddNewItem.Enabled = True
            End If

        End Set
    End Property

    Public Overrides Sub save()
        ' With an empty list there is no Current row to save.
        If TblExterneLeistungenBindingSource.Count <> 0 Then
            ' EndEdit pushes pending control and grid edits into the entity before they are
            ' checked and submitted.
            TblExterneLeistungenBindingSource.EndEdit()

            If CheckFields() Then

                ' The combo index is stored as freArt; the grid later shows 0 as Notarzteinsatz
                ' and any other value as Krankenhauseinweisung.
                With TblExterneLeistungenBindingSource.Current
                    .fre_patid = _patid
                    .freArt = cbfreArt.SelectedIndex
                End With
                Try
                    db.SubmitChanges()
                    DBError = False
                    _id = TblExterneLeistungenBindingSource.Current.freid 'the id of the inserted record is set by SubmitChanges
                    SetID(_id)
                    BindingNavigatorAddNewItem.Enabled = True
                Catch ex As ChangeConflictException
                    ' On a concurrency conflict DBError is the negation of what
                    ' UpdateTrotzKonflikt returns.
                    DBError = Not ahoTools.UpdateTrotzKonflikt(db, TblExterneLeistungenBindingSource, Nothing)

                Catch ex As Exception
                    DBError = True
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Sowas! Hm. Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbNewLine & ex.Message)
                End Try
            End If
        End If

    End Sub

    Public Overrides Sub ClearForm()


    End Sub
    Overrides Sub SetBindings()
        ' The data context is created once and reused on reload, so changes queued earlier stay
        ' pending in it.
        If db Is Nothing Then db = New PersonenDataContext
        _ExterneLeistungListe = From e In db.tblExterneLeistungen Where e.fre_patid = _patid Select e
        TblExterneLeistungenBindingSource.DataSource = _ExterneLeistungListe
        ' Count runs the query; InitControl is only called when the patient has at least one row.
        If _ExterneLeistungListe.Count > 0 Then
            _ExterneLeistung = CType(TblExterneLeistungenBindingSource.Current, tblExterneLeistungen)
            InitControl()
        End If
        db.Log = Console.Out

    End Sub

    Public Overrides Sub SetAddBindings()

        ' The new row goes to the end of the binding source and into the insert queue; MoveLast
        ' makes it Current, which raises PositionChanged and loads it into the controls.
        _ExterneLeistung = New tblExterneLeistungen
        TblExterneLeistungenBindingSource.Insert(TblExterneLeistungenBindingSource.Count, _ExterneLeistung)
        db.tblExterneLeistungen.InsertOnSubmit(_ExterneLeistung)
        TblExterneLeistungenBindingSource.MoveLast()
        With _ExterneLeistung
            ' Defaults: type 0 (Notarzteinsatz), the current patient, the current date and time,
            ' not internal.
            .freart = 0
            .fre_patid = _patid
            .freDatum = Now
            .freIstIntern = False
        End With
        cbEinsatzIntern.Focus()

    End Sub

#Region "Users control overrides and others"

    ''' <summary>
    ''' An empty list counts as valid; otherwise a type must be chosen, and SelectedIndex -1 means
    ''' none was.
    ''' </summary>
    Public Overrides Function CheckFields() As Boolean
        Dim erg As Boolean = True

        If TblExterneLeistungenBindingSource.Count = 0 Then
            Return True
        Else

            If cbfreArt.SelectedIndex = -1 Then
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "uppps - ich bräuchte in den extrenen Leistungen noch eine Leistungsart von Ihnen...")
                erg = False
            End If
            Return erg
        End If
    End Function

    Public Overrides Sub SetToolTipps()
        Dim tooltipp As New ToolTip
        tooltipp.IsBalloon = True
        tooltipp.UseAnimation = True
        tooltipp.UseFading = True

    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
    End Function
    Public Overrides Sub SetDefaults()

    End Sub
    Public Overrides Sub InitControl()

        If _ExterneLeistung Is Nothing = False Then
            ChangeGridEintrag()
            With _ExterneLeistung
                ' Setting SelectedIndex raises cbfreArt_SelectedIndexChanged, which writes the
                ' same value back to the record and refreshes the grid row.
                cbfreArt.SelectedIndex = .freart


            End With
        End If
    End Sub


    ''' <summary>
    ''' Fills the type text and internal checkbox cells of the grid row at the binding source
    ''' position, for example freart 0 gives Notarzteinsatz and freart 2 gives
    ''' Krankenhauseinweisung; the checkbox cell copies cbEinsatzIntern, not the entity, and nothing
    ''' happens without a current grid row.
    ''' </summary>
    Private Sub ChangeGridEintrag()

        If _ExterneLeistung Is Nothing = False AndAlso dgvExterneLeistungen.CurrentRow Is Nothing = False Then
            With _ExterneLeistung
                Dim i As Integer = TblExterneLeistungenBindingSource.Position
                dgvExterneLeistungen.Rows(i).Cells("dgvtxtfreArt").Value = IIf(.freart = 0, "Notarzteinsatz", "Krankenhauseinweisung")
                dgvExterneLeistungen.Rows(i).Cells("dgvChIntern").Value = cbEinsatzIntern.Checked
            End With
        End If

    End Sub

#End Region

#Region "EventBehandlungen"

    Private Sub uc_ExterneLeistungen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns come from the designer; otherwise the grid would add a column for every entity
        ' property.
        dgvExterneLeistungen.AutoGenerateColumns = False
        gbAdresseAnforderer.BackColor = Me.BackColor
        gbKommentar.BackColor = Me.BackColor

    End Sub

    Private Sub dgvExterneLeistungen_CellPainting(ByVal sender As System.Object, _
                                                         ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) _
                                                         Handles dgvExterneLeistungen.CellPainting
        ' Row index -1 is the header, so only data rows get their type text recomputed from the
        ' record at the same index when column 0 is painted.
        If e.RowIndex > -1 Then
            If e.ColumnIndex = 0 Then
                With CType(TblExterneLeistungenBindingSource.Item(e.RowIndex), tblExterneLeistungen)
                    dgvExterneLeistungen.Rows(e.RowIndex).Cells("dgvtxtfreArt").Value = IIf(.freart = 0, "Notarzteinsatz", "Krankenhauseinweisung")

                End With
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Handling the event with an empty body stops the grid from showing its default data-error
    ''' dialog.
    ''' </summary>
    Private Sub dgvExterneLeistungen_DataError(ByVal sender As Object, _
                   ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) _
                   Handles dgvExterneLeistungen.DataError

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Add()
        ' Add stays disabled until a save or delete turns it back on, so at most one unsaved new
        ' row is added this way.
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = True


    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
            Try
                ' RemoveCurrent runs only after the submit succeeds; afterwards Current is the
                ' neighbouring row or Nothing.
                db.tblExterneLeistungen.DeleteOnSubmit(TblExterneLeistungenBindingSource.Current)
                db.SubmitChanges()
                TblExterneLeistungenBindingSource.RemoveCurrent()
                BindingNavigatorAddNewItem.Enabled = True
                _ExterneLeistung = CType(TblExterneLeistungenBindingSource.Current, tblExterneLeistungen)
            Catch ex As Exception
                ' With an empty list there is no row to delete, and none to put back.
                If TblExterneLeistungenBindingSource.Current IsNot Nothing Then
                    db.tblExterneLeistungen.InsertOnSubmit(TblExterneLeistungenBindingSource.Current)
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Zeile kann nicht gelöscht werden.")
                End If
            End Try
            ' Once the last row is gone, the controls and the delete button are disabled.
            If TblExterneLeistungenBindingSource.Count = 0 Then
                Enable(False)
                BindingNavigatorDeleteItem.Enabled = False
            End If
        End If

    End Sub
    Private Sub TblExterneLeistungenBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblExterneLeistungenBindingSource.PositionChanged
        _ExterneLeistung = CType(TblExterneLeistungenBindingSource.Current, tblExterneLeistungen)
        InitControl()
    End Sub

    Private Sub cbfreArt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbfreArt.SelectedIndexChanged
        ' Keeps the record's freart in step with the combo box on every change, so the grid text
        ' updates before saving.
        TblExterneLeistungenBindingSource.Current.freart = cbfreArt.SelectedIndex

        _ExterneLeistung = CType(TblExterneLeistungenBindingSource.Current, tblExterneLeistungen)
        ChangeGridEintrag()

    End Sub

    Private Sub cbEinsatzIntern_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEinsatzIntern.CheckedChanged
        ' The checkbox only changes what the grid cell shows; the entity value is left to data
        ' binding.
        ChangeGridEintrag()

    End Sub


#End Region

End Class
