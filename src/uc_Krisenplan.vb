' Shows and edits the crisis-plan entries (tblKrisenplan rows) of one patient through a LINQ to
' SQL data context, with a grid, a bound rich-text field for the measure and a read-only box for
' the approved original text. SetBindings or SetKrisenplanFilter loads the rows into
' TblKrisenplanBindingSource, and PositionChanged keeps _Medikament and _id on the current row.
' SetAddBindings, save, DeleteAdded and DeleteExisting all queue their changes on the shared db
' context before submitting. Doctors approve an entry on save; other users' edits clear that
' approval, and the grid then paints the row red.
Imports System.Data.Linq
Imports ahof_main
Imports System.Data.SqlClient
Imports Binarymission.WinFormControls.TextControls

Public Class uc_Krisenplan
    Inherits uc_detail

    ''' <summary>
    ''' Deferred query over the patient's rows; each Count or First call runs it again against the
    ''' database.
    ''' </summary>
    Private _MedikamentListe As IQueryable(Of tblKrisenplan)
    ''' <summary>
    ''' Current entity. It is kept in step with the binding source's Current item by the
    ''' PositionChanged handler.
    ''' </summary>
    Private _Medikament As tblKrisenplan
    Private _id As Integer
    Private _patid As Integer
    Private _nodetext As String
    Private _FilterString As String = ""

    Private _isNewAdded As Boolean
    Private cs As ChangeSet

    Public Sub New()

        InitializeComponent()
    End Sub


    Private Sub uc_Krisenplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetdgvStyles()

        With UcRTFTextBoxMassnahme
            Dim fs As Font = New Font(.gbTextBox.Font.FontFamily.Name, 7, FontStyle.Regular, GraphicsUnit.Point)
            .gbTextBox.Font = fs
            .gbTextBox.ForeColor = Color.White
            .TextBox.BackColor = Color.Cornsilk
            .gbTextBox.Text = "Massnahme"
            .TextBox.ScrollBars = RichTextBoxScrollBars.ForcedVertical

            ' Binds the Rtf property of the text box to krpMassnahme with formatting enabled, so
            ' the measure is stored as RTF markup.
            .DataBindings.Add(MonoBindings.Formatted(New Binding("Rtf", TblKrisenplanBindingSource, "krpMassnahme", True)))

        End With

    End Sub

    Public Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal val As Integer)
            ' Only a positive id triggers a load; zero or a negative value just stores the id and
            ' leaves the form unchanged.
            _patid = val
            If _patid > 0 Then
                DataToForm()
            End If

        End Set
    End Property

    Public Overrides Sub DeleteAdded()
        ' With no current entity there is nothing to remove, so only the navigator buttons are
        ' reset.
        If _Medikament Is Nothing Then
            SetButtonState(ButtonState.Locked_NewPossible)
        Else

            ' krp_patid is an integer used as a condition, so the delete runs only when the entity
            ' carries a nonzero patient id.
            If _Medikament.krp_patid Then

                db.tblKrisenplan.DeleteOnSubmit(_Medikament)
                Try
                    db.SubmitChanges()
                Catch ex As Exception
                    msg(DialogArt.Systeminformation_Ausrufezeichen, "Änderungen konnten nicht gespeichert werden. Grund: " & ex.Message)

                End Try
                ' A failed removal from the binding source is ignored, so the button state below
                ' is still recomputed from the remaining count.
                Try
                    TblKrisenplanBindingSource.RemoveCurrent()
                Catch ex As Exception

                End Try

                If TblKrisenplanBindingSource.Count = 0 Then
                    SetButtonState(ButtonState.Locked_NewPossible)
                Else
                    SetButtonState(ButtonState.Normal)
                End If
            End If
        End If
    End Sub

    Public Overrides Sub DeleteExisting()


        db.tblKrisenplan.DeleteOnSubmit(_Medikament)

        ' The change set is captured before SubmitChanges, because after a successful submit it no
        ' longer lists the delete that writeChanges receives.
        cs = db.GetChangeSet()
        db.Log = Console.Out

        Try
            db.SubmitChanges()
        Catch ex As Exception
            ' On failure the entity is queued for insert again and the method returns early, so
            ' writeChanges is skipped and the row stays in the binding source.
            db.tblKrisenplan.InsertOnSubmit(_Medikament)
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Eintrag konnte nicht gelöscht werden. Grund: " & ex.Message)
            Exit Sub
        End Try

        writeChanges(cs, 0, Nothing, Nothing)
        TblKrisenplanBindingSource.RemoveCurrent()
        SetButtonState(ButtonState.Normal)

    End Sub

    Public Overrides Sub Enable(ByVal value As Boolean)
        For Each ctl In Me.Controls
            ctl.Enabled = value
        Next

        ' The navigator stays enabled even when every other control is disabled, so the user can
        ' still add a first entry or move between rows.
        TblKrisenplanBindingNavigator.Enabled = True

    End Sub

    Public Overrides Sub save()
        If _Medikament IsNot Nothing Then
            ' EndEdit pushes pending values from the bound controls into the entity before any
            ' fields are checked or stamped.
            TblKrisenplanBindingSource.EndEdit()

            If Not CheckFields() Then
                DBError = True
                Exit Sub
            End If


            With _Medikament
                ' A doctor's save counts as approval: it stamps the approval time and user and
                ' copies the current measure into krpMassnahmeOrg, which InitControl and
                ' PositionChanged show as the approved text.
                If PallicareUser.UserIstArzt Then
                    .krpGenehmigtDatum = Now
                    .krpuserGenehmigt = PallicareUser.UserName
                    .krpMassnahmeOrg = .krpMassnahme
                Else
                    ' The change set is read before the stamps below are assigned, so only edits
                    ' the user actually made decide whether anything is saved.
                    cs = db.GetChangeSet
                    If cs.Updates.Count + cs.Inserts.Count = 0 Then
                        Exit Sub
                    End If

                    .krpuser = PallicareUser.UserName
                    .krpuserChangeDate = Now
                    ' Clearing the approval marks the entry as unapproved, which the grid's
                    ' CellPainting handler shows as a red row.
                    .krpuserGenehmigt = Nothing
                    .krpGenehmigtDatum = Nothing

                End If

            End With

            Try

                db.SubmitChanges()

                DBError = False
                ' The key is read after SubmitChanges, so a newly inserted entry now has its
                ' database-generated krpid instead of 0.
                _id = _Medikament.krpid
                SetID(_id)
                SetButtonState(ButtonState.Normal)
            Catch cce As ChangeConflictException

                ' On a concurrency conflict the outcome of UpdateTrotzKonflikt decides DBError;
                ' True from that call means the save counts as done.
                DBError = Not UpdateTrotzKonflikt(db, TblKrisenplanBindingSource, Nothing)
            Catch ex As Exception
                DBError = True
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Medikation konnte nicht gespeichert werden. Grund: " & ex.Message)
            End Try

        End If
    End Sub


    Public Overrides Sub ClearForm()
        SetBindings()
        Enable(False)

    End Sub

    Public Overrides Sub SetBindings()

        ' The data context is created lazily and then reused, so pending inserts and deletes stay
        ' tracked across calls.
        If db Is Nothing Then
            db = New PersonenDataContext
        End If

        _MedikamentListe = From m In db.tblKrisenplan Where m.krp_patid = _patid

        TblKrisenplanBindingSource.DataSource = _MedikamentListe
        ' Count and First each run the query, so the list is read twice when rows exist.
        If _MedikamentListe.Count > 0 Then
            _Medikament = _MedikamentListe.First
            _id = _Medikament.krpid
            SetButtonState(ButtonState.Normal)
            Enable(True)
            ' A stored measure without the RTF header is plain text; writing it to Text shows it
            ' as readable text instead of passing it to the Rtf binding.
            If _Medikament.krpMassnahme IsNot Nothing AndAlso _Medikament.krpMassnahme.Length > 0 AndAlso Not _Medikament.krpMassnahme.Contains("\rtf1\ansi") Then
                UcRTFTextBoxMassnahme.TextBox.Text = _Medikament.krpMassnahme
            End If
        Else
            _Medikament = Nothing
            Enable(False)
            _id = 0
            SetButtonState(ButtonState.Locked_NewPossible)
        End If

        SetCommonBindings()
    End Sub

    Public Overrides Sub SetAddBindings()
        If db Is Nothing Then

            db = New PersonenDataContext
        End If


        ' The new entity gets the current user, the change time and the patient id. Its krpid
        ' stays 0 until it is submitted, which sends the delete button to DeleteAdded.
        _Medikament = New tblKrisenplan

        With _Medikament

            .krpuser = PallicareUser.UserName
            .krpuserChangeDate = Now
            .krp_patid = _patid

        End With
        Enable(True)

        Try
            ' Appending at index Count puts the entity at the end of the list. A failed insert
            ' into the binding source is ignored, and the entity is still queued in the context
            ' below.
            TblKrisenplanBindingSource.Insert(TblKrisenplanBindingSource.Count, _Medikament)
        Catch ex As Exception

        End Try
        db.tblKrisenplan.InsertOnSubmit(_Medikament)


        ' MoveLast makes the new entity current and so raises PositionChanged, which sets
        ' _Medikament to it.
        TblKrisenplanBindingSource.MoveLast()
        SetCommonBindings()

    End Sub

    Sub SetCommonBindings()
        ' The lookup source is bound to the whole tblKrisen table from the same context as the
        ' plan rows.
        TblKrisenBindingSource.DataSource = db.tblKrisen

    End Sub

    Public Overrides Function CheckFields() As Boolean


        ' No field is validated, so save never stops with DBError at this check.
        Return True


    End Function

    Public Overrides Sub SetToolTipps()
        Dim toolTip1 As New ToolTip()
        '' Change various properties.
        toolTip1.IsBalloon = True
        toolTip1.UseAnimation = True
        toolTip1.UseFading = True


    End Sub


    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        Dim retValue As Boolean = False

        ' In every case, with or without a current entity, False is returned, so no unbound
        ' control is reported as changed.
        If _Medikament Is Nothing Then Return False


        Return retValue

    End Function
    Public Overrides Sub SetDefaults()
        With _Medikament

        End With
    End Sub

    Public Overrides Sub InitControl()
        Try
            If _Medikament IsNot Nothing Then
                ' The approved original is loaded through Rtf only when it contains the RTF header
                ' marker; anything else, including Nothing, goes through Text. Exceptions are
                ' swallowed.
                If _Medikament.krpMassnahmeOrg IsNot Nothing AndAlso _Medikament.krpMassnahmeOrg.Contains("\rtf1\ansi") Then
                    rtbMassNahmeOrg.Rtf = _Medikament.krpMassnahmeOrg
                Else
                    rtbMassNahmeOrg.Text = _Medikament.krpMassnahmeOrg
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub


    Public Property bgColor() As Color
        Get
            Return bgColorMedikament
        End Get
        Set(ByVal value As Color)
            bgColorMedikament = value
        End Set
    End Property


    Private Sub SetdgvStyles()
        SetMedikationsStyles()

        With dgvKrisenplan
            .RowHeadersDefaultCellStyle = dgvMedikamentDefaultStyle
            .AutoGenerateColumns = False
            .DefaultCellStyle = dgvMedikamentDefaultStyle
            .AlternatingRowsDefaultCellStyle = dgvMedikamentAlternatingStyle
            .ColumnHeadersDefaultCellStyle = dgvMedikamentHeaderStyle
            ' The shared medication styles are applied first, because the grid's cell styles and
            ' background use the values that call prepares.
            .BackgroundColor = bgColorMedikament

            .BorderStyle = BorderStyle.None
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

        End With
    End Sub


    Private Sub uc_Dauermedikation_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Stretches the grid's group box to the bottom of the control with a 10-pixel margin.
            ' Any exception during early layout ends the handler.
            gbDgvKrisenplan.Height = Me.Height - gbDgvKrisenplan.Top - 10
        Catch ex As Exception
            Return
        End Try
    End Sub


    Private Sub tblKrisenplanBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblKrisenplanBindingSource.PositionChanged
        ' A Nothing Current, for example after the last row is removed, leads to the else branch,
        ' which clears the form and allows only a new entry.
        _Medikament = TblKrisenplanBindingSource.Current
        If _Medikament IsNot Nothing Then
            _id = _Medikament.krpid
            Try
                If _Medikament.krpMassnahmeOrg IsNot Nothing AndAlso _Medikament.krpMassnahmeOrg.Contains("\rtf1\ansi") Then
                    rtbMassNahmeOrg.Rtf = _Medikament.krpMassnahmeOrg
                Else
                    rtbMassNahmeOrg.Text = _Medikament.krpMassnahmeOrg
                End If

            Catch ex As Exception

            End Try

        Else
            _id = 0
            ClearForm()
            SetButtonState(ButtonState.Locked_NewPossible)

        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        SetButtonState(ButtonState.NewRecord)
        ' The button state is set to NewRecord before Add, so the add button stays disabled while
        ' the new entry is pending.
        Add()

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If _Medikament Is Nothing Then
            Exit Sub
        End If

        ' Only doctors may delete. Other users get a message and the entry stays unchanged.
        If Not PallicareUser.UserIstArzt Then
            msg(DialogArt.Benutzerinformation, "Tut uns Leid, Sie haben nicht die Berechtigung dieses Medikament zu löschen. Stellen Sie bitte die entsprechenden Dosen auf 0, so kann ein Arzt dann das Medikament löschen.")
            Exit Sub
        End If

        If msg(DialogArt.Loeschanfrage, "") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' A positive krpid means the row already exists in the database; 0 means an entry that was
        ' added but never submitted.
        If _Medikament.krpid > 0 Then
            DeleteExisting()
        Else
            DeleteAdded()

        End If

    End Sub

    Private Sub SetButtonState(ByVal State As ButtonState)
        ' Locked disables both buttons, Locked_NewPossible allows only adding and NewRecord allows
        ' only deleting. Normal and any other value enable both.
        Select Case State
            Case ButtonState.Locked
                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
            Case ButtonState.Locked_NewPossible
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = False
            Case ButtonState.NewRecord
                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = True
            Case ButtonState.Normal
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
            Case Else
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True


        End Select
    End Sub

    ''' <summary>
    ''' Grid data errors are handled here with an empty body, which suppresses the grid's default
    ''' error dialog.
    ''' </summary>
    Private Sub dgvKrisenplan_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvKrisenplan.DataError
    End Sub

    Private Sub dgvKrisenplan_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvKrisenplan.CellPainting
        If e.RowIndex <= -1 OrElse dgvKrisenplan.Rows(e.RowIndex).DataBoundItem Is Nothing Then
            Exit Sub
        End If

        Dim thisMedikament As tblKrisenplan = CType(dgvKrisenplan.Rows(e.RowIndex).DataBoundItem, tblKrisenplan)

        Dim bgColor As Color = Nothing

        ' Odd rows take the default style's colour and even rows the alternating one. For example,
        ' row 0 gets the alternating colour and row 1 the default.
        If e.RowIndex Mod 2 = 1 Then
            bgColor = dgvMedikamentDefaultStyle.BackColor
        Else
            bgColor = dgvMedikamentAlternatingStyle.BackColor
        End If

        With thisMedikament


            ' Red marks an entry that was never approved or was changed after its approval time.
            ' If krpuserChangeDate is Nothing, the comparison is not true and the stripe colour
            ' stays.
            If Not .krpGenehmigtDatum.HasValue Then
                bgColor = Color.IndianRed
            ElseIf .krpGenehmigtDatum < .krpuserChangeDate Then
                bgColor = Color.IndianRed

            End If
        End With

        For Each xcell As DataGridViewCell In dgvKrisenplan.Rows(e.RowIndex).Cells
            xcell.Style.BackColor = bgColor
        Next
    End Sub


    Private Sub gbMassnahme_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If _Medikament Is Nothing Then Exit Sub
        ' The approval date box's back colour is the neutral colour used when the approval is
        ' still current.
        Dim xcolor As Color = krpGenehmigtDatumTextBox.BackColor

        With _Medikament
            If Not .krpGenehmigtDatum.HasValue Then
                rtbMassNahmeOrg.BackColor = Color.IndianRed
            ElseIf .krpuserChangeDate > .krpGenehmigtDatum Then
                rtbMassNahmeOrg.BackColor = Color.IndianRed
            Else
                rtbMassNahmeOrg.BackColor = xcolor
            End If

        End With
    End Sub

    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click
        Dim fCrystal As New fCrystal
        Me.Cursor = Cursors.WaitCursor
        ' The report is loaded for the whole patient and shown modally; the form is disposed and
        ' the cursor restored once the dialog closes.
        fCrystal.SetReportKrisenplan(_patid)
        fCrystal.ShowDialog()
        fCrystal.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub SetKrisenplanFilter(ByVal krpid As Integer)
        _id = krpid
        If db Is Nothing Then

            db = New PersonenDataContext
        End If


        ' Single-entry mode: the list holds at most the row with this krpid. If nothing matches,
        ' the method returns before changing the binding, although _id has already been set.
        _MedikamentListe = From d In db.tblKrisenplan Where d.krpid = _id Select d
        If _MedikamentListe.Count = 0 Then Exit Sub
        _Medikament = _MedikamentListe.First
        TblKrisenplanBindingSource.DataSource = _MedikamentListe
        SetCommonBindings()
        ' The grid is hidden and both navigator buttons are disabled, so in this mode the entry
        ' can be viewed and edited but not added or deleted.
        gbDgvKrisenplan.Visible = False
        InitControl()
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False


    End Sub
End Class
