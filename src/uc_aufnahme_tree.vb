''' <summary>
''' Fills a TreeView with one care cycle and the records that hang from it. Its prescriptions form a
''' second level, each with its own assessments beneath it, while its diagnoses, symptom
''' assessments, relatives and specialist services are direct children of the cycle node. Every node
''' key is a type prefix plus the record's id, such as "voz_12" or "ang_7", and the image key names
''' the record type, so callers can tell what each node stands for. When IsDelete is set, the labels
''' for relatives and services note that deleting removes only the link, not the address.
''' </summary>
Public Class uc_aufnahme_tree
    Property vozid As Integer
    Property VerordnungsZyklus As tblVerordnungsZyklen
    Property VerordnungsZyklusListe As Linq.IQueryable(Of tblVerordnungsZyklen)
    Dim db As New PersonenDataContext
    Public Property IsDelete As Boolean

    Private Sub AddAufnahme(ByVal aufnahme As tblVerordnungsZyklen)
        Dim ndAufnahme As New TreeNode
        ' The label shows the start date through the "d" format, which is the current locale's
        ' short date.
        ndAufnahme = tvAufnahme.Nodes.Add("voz_" & aufnahme.vozID, "Massnahme vom: " & Format(aufnahme.vozDatumBeginn, "d"), "aufnahme", "aufnahme")

        'Add alle Verordnungen
        For Each vo As tblVerordnungen In aufnahme.tblVerordnungen
            ' Prescription nodes are added before the other child groups, so they appear first
            ' under the cycle node.
            AddVerordnung(vo, ndAufnahme)
        Next

        'Add alle Diagnosen
        For Each Dia As tblDiagnosenInVerordnungen In aufnahme.tblDiagnosenInVerordnungen
            AddDiagnosen(Dia, ndAufnahme)
        Next

        'Add alle Symptomevaluations
        For Each sy As tblSymptomeEvaluation In aufnahme.tblSymptomeEvaluation
            AddAssessment(sy, ndAufnahme)
        Next

        'Add alle Angehörige
        For Each ang As tblAngehoerige In aufnahme.tblAngehoerige
            AddAngehoerige(ang, ndAufnahme)
        Next

        'Add alle Fachdienste
        For Each fd As tblBetreuungsnetzPatient In aufnahme.tblBetreuungsnetzPatient
            AddFachdienste(fd, ndAufnahme)
        Next


    End Sub

    ''' <summary>
    ''' Adds one prescription node and nests that prescription's own assessments below it.
    ''' </summary>
    Private Sub AddVerordnung(ByVal verordnung As tblVerordnungen, ByVal parentNode As TreeNode)
        Dim ndVerordnung As New TreeNode
        ndVerordnung = parentNode.Nodes.Add("voi_" & verordnung.voiid, "Verordnung vom: " & Format(verordnung.voiDatumBeginn, "d"), _
                                            "verordnung", "verordnung")

        'Add alle Asessments
        For Each sy As tblSymptomeEvaluation In verordnung.tblSymptomeEvaluation
            AddAssessment(sy, ndVerordnung)
        Next
    End Sub

    Private Sub AddAssessment(ByVal assessment As tblSymptomeEvaluation, ByVal parentNode As TreeNode)
        Dim ndAssessment As New TreeNode
        ndAssessment = parentNode.Nodes.Add("ksg_" & assessment.ksgid, "Assessment vom: " & Format(assessment.ksgDatum, "d"), _
                                            "assessment", "assessment")

    End Sub

    Private Sub AddDiagnosen(ByVal diagnosen As tblDiagnosenInVerordnungen, ByVal parentNode As TreeNode)

    End Sub


    Private Sub AddAngehoerige(ByVal angehoerige As tblAngehoerige, ByVal parentNode As TreeNode)
        Dim ndAngehoerig As New TreeNode
        ' The label puts perName2 before perName1 of the linked person record.
        Dim strKnoten As String = "Angehöriger: " & angehoerige.tblpersonen.perName2 & " " & angehoerige.tblpersonen.perName1
        If IsDelete Then
            ' The note is appended directly after the name, with no space before it.
            strKnoten &= "(gelöscht wird nur die Beziehung, nicht die Adresse)"
        End If
        ndAngehoerig = parentNode.Nodes.Add("ang_" & angehoerige.angid, strKnoten, _
                                            "angehoerige", "angehoerige")
    End Sub

    Private Sub AddFachdienste(ByVal btn As tblBetreuungsnetzPatient, ByVal parentNode As TreeNode)
        Dim ndFd As New TreeNode
        ' The name comes from the person behind the linked service, using perName1 only.
        Dim strKnoten As String = "Fachdienst: " & btn.tblfachdienste.tblpersonen.perName1
        If IsDelete Then
            strKnoten &= "(gelöscht wird nur die Beziehung, nicht die Adresse)"
        End If
        ndFd = parentNode.Nodes.Add("pfd_" & btn.pfdid, strKnoten, _
                                            "fachdienst", "fachdienst")

    End Sub

End Class
