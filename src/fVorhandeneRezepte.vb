' Shows a picker of stored prescriptions sorted by date and hands the chosen one's text, date and
' type back through public fields. The caller sets patid before showing the form. On load, the
' patient-only box is checked and the list is filled; toggling the box refills it. After the
' window closes, the caller reads Cancel and the Rezept fields.
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Public Class fVorhandeneRezepte
    Public patid As Integer
    Private _rezeptListe As List(Of tblPatientenRezepte)
    Private db As PersonenDataContext
    ''' <summary>
    ''' True until the OK button takes a prescription, so closing the window counts as cancel.
    ''' </summary>
    Public Cancel As Boolean = True
    Public RezeptText As String
    Public RezeptTyp As Integer
    Public RezeptDate As Date

    Private Sub FillList()
        _rezeptListe = New List(Of tblPatientenRezepte)
        ' A patid of zero or less lists every patient's prescriptions even when the box is
        ' checked.
        If cbPatientOnly.Checked And patid > 0 Then
            ' Each fill opens a new data context and replaces the previous one.
            db = New PersonenDataContext
            Dim query = From r In db.tblPatientenRezepte Where r.pre_patid = patid Order By r.preDatum
            For Each Rezeppt In query
                _rezeptListe.Add(Rezeppt)
            Next
        Else
            db = New PersonenDataContext
            Dim query = From r In db.tblPatientenRezepte Order By r.preDatum
            For Each Rezeppt In query
                _rezeptListe.Add(Rezeppt)
            Next
        End If

        ' OK is enabled only when the list has at least one row.
        cmdOk.Enabled = _rezeptListe.Count > 0
        TblPatientenRezepteBindingSource.DataSource = _rezeptListe
    End Sub


    Private Sub cbPatientOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPatientOnly.CheckedChanged
        Call FillList()
    End Sub

    Private Sub fVorhandeneRezepte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If the box was unchecked, this already raises CheckedChanged and fills the list once
        ' before the explicit call.
        cbPatientOnly.Checked = True
        cmdOk.Enabled = False
        Call FillList()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Cancel = False
        Dim retval As New tblPatientenRezepte
        If TblPatientenRezepteBindingSource.Current Is Nothing Then
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Bitte erst ein Rezept auswählen")
            Exit Sub
        End If
        ' These values are copied into the public fields that the caller reads once the dialog has
        ' closed.
        With CType(TblPatientenRezepteBindingSource.Current, tblPatientenRezepte)
            Me.RezeptText = .pretext
            Me.RezeptDate = .preDatum
            Me.RezeptTyp = .preTyp
        End With
        Me.Close()
    End Sub
End Class
