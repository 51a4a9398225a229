' A user control that shows one tblSymptomeEvaluation row (SE) through
' TblSymptomeEvaluationBindingSource, with every row read or created through the single
' PersonenDataContext db. Callers choose the row by setting ID or vozid, or by calling
' SetParentObject, SetObject or SetPatientenAssessments, or they create one with Add. Each of
' these replaces SE and binds it again. Trackbar and numeric up-down handlers write their values
' straight into SE. Save copies the stored vozid, voiid and patid into SE and then submits every
' pending change of db. Add and CloneFromVOZ queue inserts on db, so a row created and then
' replaced by another load stays pending until the next Save.
Imports System.Data.Linq.SqlClient
Public Class uc_gkvAssessment
    ''' <summary>
    ''' The ids are 0 until set, and the checks below treat 0 as "not set", because comparing an
    ''' Integer with Nothing compares it with 0.
    ''' </summary>
    Dim _vozid As Integer, _voiid As Integer, _patid As Integer, _ksgID As Integer, _ShowAuswahl As Boolean

    ''' <summary>
    ''' One context serves all loads and Save, so it tracks every row read here, and SubmitChanges
    ''' writes all changes and queued inserts made since the control was built.
    ''' </summary>
    Dim db As New PersonenDataContext

    Dim SEList As IQueryable(Of tblSymptomeEvaluation)
    Dim SE As tblSymptomeEvaluation

    Private _parentvoz As Integer

    Public Property ID As Integer
        Get
            Return _ksgID
        End Get
        Set(ByVal value As Integer)
            _ksgID = value
            ' Any nonzero id passes this check. Setting ID to 0 leaves SE, the binding and the
            ' Enabled state untouched.
            If _ksgID <> Nothing Then
                Me.Enabled = True
                SEList = From s In db.tblSymptomeEvaluation Where s.ksgid = _ksgID
                ' Count and FirstOrDefault each run their own query. When no row has this ksgid,
                ' the control is disabled, but SE and the binding keep whatever was loaded before.
                If SEList.Count > 0 Then
                    SE = SEList.FirstOrDefault
                    TblSymptomeEvaluationBindingSource.DataSource = SE

                    Dim ptext As String = "Komplexes Symptomgeschehen Assessment "
                    ' The heading changes only when the patient relation resolves; otherwise the
                    ' GroupBox keeps its previous text.
                    If SE.tblPatienten IsNot Nothing Then
                        ptext = ptext & ahoTools.GetShowNameByPerson(SE.tblPatienten.tblpersonen)
                        GroupBoxMain.Text = ptext
                    End If
                Else
                    Me.Enabled = False
                End If
            End If
        End Set
    End Property

    Public Sub Add()
        ' Without a patient id no row is created, so SE and the binding stay as they were.
        If _patid = Nothing Then Exit Sub

        SE = New tblSymptomeEvaluation
        ' The insert is queued at once, so the row is written on the next Save even if the user
        ' edits nothing.
        db.tblSymptomeEvaluation.InsertOnSubmit(SE)

        SE.ksgDatum = Now
        SE.ksg_patid = _patid
        SE.ksg_vozid = _vozid
        TblSymptomeEvaluationBindingSource.DataSource = SE

        Dim ptext As String = "Komplexes Symptomgeschehen Assessment "
        If SE.tblPatienten IsNot Nothing Then
            ptext = ptext & ahoTools.GetShowNameByPerson(SE.tblPatienten.tblpersonen)
            GroupBoxMain.Text = ptext
        End If
    End Sub
    ''' <summary>
    ''' For a prescription with a positive voiid, this reuses the first row carrying that voiid.
    ''' Otherwise it builds a new row copied from the row of the prescription's voi_vozid.
    ''' </summary>
    Public Sub SetParentObject(ByVal voi As tblVerordnungen)
        If voi IsNot Nothing Then
            If voi.voiid > 0 Then
                SEList = From s In db.tblSymptomeEvaluation Where s.ksg_voiid = voi.voiid
                If SEList.Count > 0 Then
                    SE = SEList.FirstOrDefault
                    TblSymptomeEvaluationBindingSource.DataSource = SE
                Else
                    'clone from Vozid
                    CloneFromVOZ(voi)
                    TblSymptomeEvaluationBindingSource.DataSource = SE

                End If
            Else
                'clone from Vozid
                CloneFromVOZ(voi)
                TblSymptomeEvaluationBindingSource.DataSource = SE

            End If
            ' Each branch has already bound SE, so this only repeats the binding. From here on, db
            ' writes its SQL to the console.
            TblSymptomeEvaluationBindingSource.DataSource = SE
            db.Log = Console.Out
        End If
    End Sub
    Private Sub CloneFromVOZ(ByVal par As tblVerordnungen)
        ' The template is read through a separate context, so db never tracks the source row and
        ' only the new copy gets inserted.
        Dim dbRead As New PersonenDataContext
        SE = New tblSymptomeEvaluation
        Dim IQse = From s In dbRead.tblSymptomeEvaluation Where s.ksg_vozid = par.voi_vozid
        ' If no row exists for par.voi_vozid, SE is inserted with only ksgDatum set. Save fills
        ' patid, vozid and voiid from the control's properties when they are positive.
        If IQse.Count > 0 Then
            With IQse.First
                SE.ksg_patid = .ksg_patid
                SE.ksg_vozid = .ksg_vozid
                ' Each scale is reduced to a flag: a value above 0 becomes 1 (for example 3 copies
                ' as 1, 0 stays 0). The two text fields are copied unchanged, and ksg_voiid is not
                ' copied.
                SE.ksgEthikKonflikte = IIf(.ksgEthikKonflikte > 0, 1, 0)
                SE.ksgGastroSymptomatik = IIf(.ksgGastroSymptomatik > 0, 1, 0)
                SE.ksgKrisePatient = IIf(.ksgKrisePatient > 0, 1, 0)
                SE.ksgNeuroPsychoSymptomatik = IIf(.ksgNeuroPsychoSymptomatik > 0, 1, 0)
                SE.ksgRespiratKardialSymptomatik = IIf(.ksgRespiratKardialSymptomatik > 0, 1, 0)
                SE.ksgSchmerzSymptomatik = IIf(.ksgSchmerzSymptomatik > 0, 1, 0)
                SE.ksgSonstiges = .ksgSonstiges
                SE.ksgSonstigeSymptomatik = IIf(.ksgSonstigeSymptomatik > 0, 1, 0)
                SE.ksgsozialRechtlProbleme = IIf(.ksgsozialRechtlProbleme > 0, 1, 0)
                SE.ksgSymptomBeschreibung = .ksgSymptomBeschreibung
                SE.ksgUlzerWundenTumore = IIf(.ksgUlzerWundenTumore > 0, 1, 0)
                SE.ksgUnterstBezugssystem = IIf(.ksgUnterstBezugssystem > 0, 1, 0)
                SE.ksgUroGenitalSymptomatik = IIf(.ksgUroGenitalSymptomatik > 0, 1, 0)
            End With
        End If
        db.tblSymptomeEvaluation.InsertOnSubmit(SE)
        SE.ksgDatum = Now
    End Sub


    Public Sub Save()
        ' EndEdit runs first so pending edits in bound controls reach SE before the ids are copied
        ' and the change set is checked.
        TblSymptomeEvaluationBindingSource.EndEdit()
        db.Log = Console.Out
        ' Ids stored on the control override those in SE only when positive; a 0 keeps SE's own
        ' value.
        If _vozid > 0 Then
            SE.ksg_vozid = _vozid
        End If
        If _voiid > 0 Then
            SE.ksg_voiid = _voiid
        End If
        If _patid > 0 Then
            SE.ksg_patid = _patid
        End If
        ' IsDirty looks at the whole context, so ksgUser is set whenever db holds any pending
        ' change, even one to another row.
        If Me.IsDirty Then
            SE.ksgUser = PallicareUser.UserName
        End If
        Try
            db.SubmitChanges()
        Catch ex As Data.Linq.ChangeConflictException
            ahoTools.UpdateTrotzKonflikt(db, Me.TblSymptomeEvaluationBindingSource, Nothing)
        Catch ex As Exception
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' As the default property it is read as control(vozid). It returns True when at least one row
    ''' exists for that vozid.
    ''' </summary>
    Default Public ReadOnly Property IstAssessmentAngehoerige(ByVal void As Integer) As Boolean
        Get
            Dim s = From a In db.tblSymptomeEvaluation Where a.ksg_vozid = void
            Return s.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' Counts pending updates, inserts and deletes over every entity db tracks. A queued insert
    ''' from Add or CloneFromVOZ alone makes it True.
    ''' </summary>
    Function IsDirty() As Boolean
        Dim out As Boolean = False
        Dim csu As Data.Linq.ChangeSet
        out = False
        If db IsNot Nothing Then
            csu = db.GetChangeSet
            If csu.Updates.Count > 0 Or csu.Inserts.Count > 0 Or csu.Deletes.Count > 0 Then
                out = True
            End If
        End If
        Return out
    End Function

    Public Property vozid() As Integer
        Get
            Return _vozid
        End Get
        Set(ByVal value As Integer)
            _vozid = value
            ' value > Nothing means value > 0, so 0 or a negative value is only stored.
            If value > Nothing Then
                SEList = From s In db.tblSymptomeEvaluation Where s.ksg_vozid = _vozid
                If SEList.Count > 0 Then
                    SE = SEList.FirstOrDefault
                    TblSymptomeEvaluationBindingSource.DataSource = SE
                    db.Log = Console.Out
                Else
                    ' Add reads _patid, so patid must be set before vozid. Otherwise no row is
                    ' created and SE keeps its previous value.
                    Add()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' ByRef has no effect, because obj is never reassigned. Save submits through db, so edits
    ''' reach the database only if obj is tracked by db.
    ''' </summary>
    Public Sub SetObject(ByRef obj As tblSymptomeEvaluation)
        SE = obj
        TblSymptomeEvaluationBindingSource.DataSource = SE
        Dim ptext As String = "Komplexes Symptomgeschehen von "
        If SE.tblPatienten IsNot Nothing Then
            ptext = ptext & ahoTools.GetShowNameByPerson(SE.tblPatienten.tblpersonen)
            GroupBoxMain.Text = ptext
        End If
    End Sub
    Public Property ShowAuswahl() As Boolean
        Get
            Return _ShowAuswahl
        End Get
        Set(ByVal value As Boolean)
            _ShowAuswahl = value
        End Set
    End Property
    ''' <summary>
    ''' Stored only; the value reaches SE when Save runs.
    ''' </summary>
    Public Property voiid() As Integer
        Get
            Return _voiid
        End Get
        Set(ByVal value As Integer)
            _voiid = value
        End Set
    End Property

    ''' <summary>
    ''' Read by Add and SetPatientenAssessments, and copied into SE by Save when positive.
    ''' </summary>
    Public Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal value As Integer)
            _patid = value
        End Set
    End Property
    Public Sub SetPatientenAssessments()
        ' Sorting by ksgDatum descending makes SE the patient's latest assessment. When the
        ' patient has none, SE and the binding stay unchanged.
        SEList = From s In db.tblSymptomeEvaluation Where s.ksg_patid = _patid Order By s.ksgDatum Descending
        If SEList.Count > 0 Then
            SE = SEList.FirstOrDefault
            TblSymptomeEvaluationBindingSource.DataSource = SE

            Dim ptext As String = "Komplexes Symptomgeschehen Assessment "
            If SE.tblPatienten IsNot Nothing Then
                ptext = ptext & ahoTools.GetShowNameByPerson(SE.tblPatienten.tblpersonen)
                GroupBoxMain.Text = ptext
            End If
        End If
    End Sub
    ''' <summary>
    ''' Colors controls by name. A name containing GroupBox gets the color and is searched
    ''' recursively; a name containing Label just gets the color. Other containers are not searched.
    ''' </summary>
    Public Sub SetLabelColor(ByVal Color As Color, Optional ByVal NewControl As Control = Nothing)
        If NewControl Is Nothing Then
            NewControl = Me
        End If
        For Each a As Windows.Forms.Control In NewControl.Controls
            If a.Name.Contains("GroupBox") Then
                a.ForeColor = Color
                SetLabelColor(Color, a)
            End If
            If a.Name.Contains("Label") Then
                a.ForeColor = Color
            End If
        Next

        ' The two text boxes are set on every call, recursive ones included. Their borders take
        ' the color while their text stays black.
        With KsgSonstigesTextBox
            .BorderColor = Color
            .BorderColorWhenControlIsNotInFocus = Color
            .ForeColor = Color.Black
        End With

        With KsgSymptomBeschreibungTextBox
            .BorderColor = Color
            .BorderColorWhenControlIsNotInFocus = Color
            .ForeColor = Color.Black
        End With
    End Sub

    Private Sub TblSymptomeEvaluationBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblSymptomeEvaluationBindingSource.CurrentChanged

    End Sub

    ''' <summary>
    ''' The trackbar handlers write into SE directly rather than through the binding source. SE must
    ''' therefore be loaded before any scroll, since with SE Nothing the assignment throws.
    ''' </summary>
    Private Sub VoiSchmerzSymptomatikTrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoiSchmerzSymptomatikTrackBar.Scroll
        SE.ksgSchmerzSymptomatik = VoiSchmerzSymptomatikTrackBar.Value
    End Sub

    Private Sub tburogenital_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tburogenital.Scroll
        SE.ksgUroGenitalSymptomatik = tburogenital.Value
    End Sub

    Private Sub tbulz_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbulz.Scroll
        SE.ksgUlzerWundenTumore = tbulz.Value
    End Sub

    Private Sub tbrespirat_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrespirat.Scroll
        SE.ksgRespiratKardialSymptomatik = tbrespirat.Value
    End Sub

    Private Sub tbneuro_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbneuro.Scroll
        SE.ksgNeuroPsychoSymptomatik = tbneuro.Value
    End Sub

    Private Sub tbGastro_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbGastro.Scroll
        SE.ksgGastroSymptomatik = tbGastro.Value
    End Sub

    Private Sub tbsonstige_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbsonstige.Scroll
        SE.ksgSonstigeSymptomatik = tbsonstige.Value
    End Sub

    Private Sub tbethik_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbethik.Scroll
        SE.ksgEthikKonflikte = tbethik.Value
    End Sub

    Private Sub tbsozialrecht_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbsozialrecht.Scroll
        SE.ksgsozialRechtlProbleme = tbsozialrecht.Value
    End Sub

    Private Sub tbbezugssystem_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbbezugssystem.Scroll
        SE.ksgUnterstBezugssystem = tbbezugssystem.Value
    End Sub

    Private Sub tbKrise_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbKrise.Scroll
        SE.ksgKrisePatient = tbKrise.Value
    End Sub

    ''' <summary>
    ''' Each numeric up-down writes the same field as its matching trackbar. Its Decimal Value is
    ''' converted implicitly to the field's type.
    ''' </summary>
    Private Sub nud_SchmerzSymptomatik_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_SchmerzSymptomatik.ValueChanged
        SE.ksgSchmerzSymptomatik = nud_SchmerzSymptomatik.Value
    End Sub

    Private Sub nud_urogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_urogen.ValueChanged
        SE.ksgUroGenitalSymptomatik = nud_urogen.Value
    End Sub

    Private Sub nud_ulz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ulz.ValueChanged
        SE.ksgUlzerWundenTumore = nud_ulz.Value
    End Sub

    Private Sub nud_repkard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_repkard.ValueChanged
        SE.ksgRespiratKardialSymptomatik = nud_repkard.Value
    End Sub

    Private Sub nud_ethnik_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_ethnik.ValueChanged
        SE.ksgEthikKonflikte = nud_ethnik.Value
    End Sub

    Private Sub nud_sozi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_sozi.ValueChanged
        SE.ksgsozialRechtlProbleme = nud_sozi.Value
    End Sub

    ''' <summary>
    ''' nud_existenz feeds ksgKrisePatient, the same field that tbKrise sets.
    ''' </summary>
    Private Sub nud_existenz_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_existenz.ValueChanged
        SE.ksgKrisePatient = nud_existenz.Value
    End Sub

    Private Sub nud_bezugssystem_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_bezugssystem.ValueChanged
        SE.ksgUnterstBezugssystem = nud_bezugssystem.Value
    End Sub

    ''' <summary>
    ''' This sets the ksgSonstigeSymptomatik scale, not the ksgSonstiges text.
    ''' </summary>
    Private Sub nud_sonstiges_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_sonstiges.ValueChanged
        SE.ksgSonstigeSymptomatik = nud_sonstiges.Value
    End Sub

    Private Sub nud_gastro_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_gastro.ValueChanged
        SE.ksgGastroSymptomatik = nud_gastro.Value
    End Sub

    Private Sub nud_neuro_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_neuro.ValueChanged
        SE.ksgNeuroPsychoSymptomatik = nud_neuro.Value
    End Sub
End Class
