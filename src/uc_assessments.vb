' Lists a patient's symptom-evaluation records that have no ksg_voiid, through a BindingSource
' over a LINQ to SQL query, and hands the current record to the embedded UcgkvAssessment control.
' Setting patid drives the flow: it rebinds the list, then enables or disables the editing
' controls depending on whether any record exists. New records are added to the BindingSource and
' queued on the shared data context at the same time. Saving submits the context first and then
' lets the child control save its part. Every change of position in the list pushes the new
' current record into the child control.
Imports System.ComponentModel
Imports System.Data.Linq
Public Class uc_assessments
    Inherits uc_detail


    ''' <summary>
    ''' Deferred query: it runs against the database again each time it is enumerated or counted.
    ''' </summary>
    Private assessmentListe As IQueryable(Of tblSymptomeEvaluation)

    ''' <summary>
    ''' Only the controls on the GKV page follow value; the tab strip, the page itself and the
    ''' navigator stay enabled so records can still be browsed and added.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)
        TabStripAssessments.Enabled = True
        TabPageGKVAssessment.Enabled = True
        For Each ctl In TabPageGKVAssessment.Controls
            ctl.Enabled = value
        Next

        TblSymptomeEvaluationBindingNavigator.Enabled = True
        CheckAddItemTooltip()
    End Sub
    Public ReadOnly Property PanelText() As String
        Get
            Return "Hier pflegen Sie im weitere Verlauf die Assessments. Die für die GKS-Evaluation beötigten sind vorgegeben." & _
                   " Ihre eigenen richten Sie in der Administration nach Ihren Bedürfnissen ein. "
        End Get
    End Property

#Region "primäre Eigenschaften vom Type lokales Kontaktobjekt ..."
    Dim _id As Integer
    Dim _patid As Integer
    Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal value As Integer)
            ' Order matters: the query in SetBindings filters on _patid, and IstGKVAssessment
            ' reads the count that SetBindings has just bound.
            _patid = value
            SetBindings()
            Enable(IstGKVAssessment)
            If IstGKVAssessment Then InitControl()
        End Set
    End Property
#End Region

    ReadOnly Property IstGKVAssessment() As Boolean
        Get
            ' The DataSource is replaced on every SetBindings, so a patient with no
            ' assessments yields an empty list here.
            Return TblSymptomeEvaluationBindingSource.Count > 0
        End Get
    End Property


    Public Overrides Sub save()
        ' EndEdit pushes pending grid edits into the entity before validation and submit.
        TblSymptomeEvaluationBindingSource.EndEdit()
        If CheckFields() = False Then Exit Sub
        If TblSymptomeEvaluationBindingSource.Current Is Nothing Then Exit Sub
        Dim tblTblSymptomeEvaluation As New tblSymptomeEvaluation
        Dim vrg As tblSymptomeEvaluation = TblSymptomeEvaluationBindingSource.Current
        ' Stamps patient and user on every save, while the date is set only on the first save, so
        ' an existing date is never overwritten.
        With TblSymptomeEvaluationBindingSource.Current
            .ksg_patid = _patid
            .ksgUser = PallicareUser.UserName
            If .ksgDatum Is Nothing Then .ksgDatum = Now()
        End With
        Try
            ' The database submit comes first; if it throws, the child control's Save is skipped.
            db.SubmitChanges()
            UcgkvAssessment.Save()
            DBError = False
            CheckAddItemTooltip()
        Catch eCOL As ChangeConflictException
            ' DBError is the inverse of UpdateTrotzKonflikt's result, so it stays False when the
            ' conflict was resolved.
            DBError = (Not ahoTools.UpdateTrotzKonflikt(db, TblSymptomeEvaluationBindingSource, Nothing))
        Catch ex As Exception
            DBError = True
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Sowas! Hm. Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message())
        End Try
    End Sub
    Public Overrides Sub ClearForm()
        TblSymptomeEvaluationBindingSource.DataSource = Nothing
    End Sub
    Public Overrides Sub SetBindings()
        ' The context is created once and reused across patients, so entities it already tracks
        ' carry over.
        If db Is Nothing Then db = New PersonenDataContext

            ' Newest first, so after rebinding position 0 is the latest assessment.
            assessmentListe = From b In db.tblSymptomeEvaluation Where b.ksg_patid = _patid AndAlso b.ksg_voiid Is Nothing Order By b.ksgDatum Descending Select b


        TblSymptomeEvaluationBindingSource.DataSource = assessmentListe
        ' Count issues a separate query; with zero rows the child control is not given an object.
        If assessmentListe.Count <> 0 Then
            UcgkvAssessment.SetObject(TblSymptomeEvaluationBindingSource.Current)
            SetCommonBindings()
        End If

    End Sub
    Private Sub SetCommonBindings()
        ' Writes the SQL generated by the context to the console.
        db.Log = Console.Out
    End Sub
    Public Overrides Sub SetAddBindings()
        Dim tblTblpnc_PatVoi As New tblSymptomeEvaluation
        SetCommonBindings()
        ' Appending at Count and then calling MoveLast makes the new entity current; the explicit
        ' SetObject keeps the child in step even if no PositionChanged fires.
        TblSymptomeEvaluationBindingSource.Insert(TblSymptomeEvaluationBindingSource.Count, tblTblpnc_PatVoi)
        ' Queued for insert, so the next SubmitChanges in save writes it.
        db.tblSymptomeEvaluation.InsertOnSubmit(tblTblpnc_PatVoi)
        TblSymptomeEvaluationBindingSource.MoveLast()
        UcgkvAssessment.SetObject(TblSymptomeEvaluationBindingSource.Current)
    End Sub

    Public Overrides Function CheckFields() As Boolean
        Dim ok As Boolean = True
        ' An empty list passes; save then stops at its Current check.
        If TblSymptomeEvaluationBindingSource.Count = 0 Then Return True
        Return ok
    End Function

    Public Sub SetAufnahmeFilter(ByVal vozid As Integer)

    End Sub
    Public Overrides Sub SetToolTipps()
        Dim tipp As New ToolTip
        tipp.IsBalloon = True
        tipp.UseAnimation = True
        tipp.UseFading = True
        CheckAddItemTooltip()
    End Sub
    Private Sub CheckAddItemTooltip()
        ' The Add click handler disables this button, and it is enabled again here after a save, a
        ' delete or a call to Enable.
        BindingNavigatorAddNewItem.Enabled = True
    End Sub

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean


    End Function
    Public Overrides Sub SetDefaults()


    End Sub
    Public Overrides Sub InitControl()

    End Sub

    Private Sub uc_verordnung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid shows only the columns defined in the designer.
        dgvksg.AutoGenerateColumns = False
        TabStripAssessments.DrawTabPageOnTopOfEachOther = False
        TabStripEigeneAssessments.DrawTabPageOnTopOfEachOther = False
    End Sub
    Private Sub dgvVerordnungen_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvksg.DataError
        ' Replaces the default grid error dialog with a message naming the column header.
        ahoTools.msg(ahoTools.DialogArt.Systeminformation, Defaults.KommentarUpps & "da stimmt was nicht in Spalte  " & _
                     dgvksg.Columns(e.ColumnIndex).HeaderText & ": " & e.Exception.Message)
    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Add()
        ' Blocks a second unsaved new record until something re-enables the button.
        BindingNavigatorAddNewItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then
            Try
                ' The row leaves the BindingSource only after the submit succeeds, so a failed
                ' delete leaves it visible.
                db.tblSymptomeEvaluation.DeleteOnSubmit(TblSymptomeEvaluationBindingSource.Current)
                db.SubmitChanges()
                TblSymptomeEvaluationBindingSource.RemoveCurrent()
                BindingNavigatorAddNewItem.Enabled = True
                CheckAddItemTooltip()
            Catch ex As Exception
                If TblSymptomeEvaluationBindingSource.Current IsNot Nothing Then db.tblSymptomeEvaluation.InsertOnSubmit(TblSymptomeEvaluationBindingSource.Current)
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Sowas! Hm. Leider konnten Ihre Daten nicht gelöscht werden. Grund: " & vbCrLf & ex.Message())
            End Try
        End If
    End Sub

    Private Sub TblSymptomeEvaluationBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblSymptomeEvaluationBindingSource.PositionChanged
        ' Keeps the child control on the same record as the grid and navigator.
        UcgkvAssessment.SetObject(TblSymptomeEvaluationBindingSource.Current)
    End Sub

    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click
        PrintForm()
    End Sub

    Private Sub PrintForm()
        ' Opens a separate form, not modal, that shows the current record for printing.
        Dim form As New fassessment
        With form
            .UcgkvAssessment.SetObject(TblSymptomeEvaluationBindingSource.Current)
            .Show()
        End With
    End Sub
End Class
