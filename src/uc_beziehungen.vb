' Fills the tree view TvRel with the ways a person id is related to other records. All queries go
' through one data context held in dbnew. MakeCompleteTree runs the patient, relative and
' Fachdienst lookups in that order, and each one appends top-level nodes. Nothing clears TvRel, so
' a repeated call adds the nodes again.
Imports System
Imports System.Windows.Forms
Partial Public Class uc_beziehungen
    ''' <summary>
    ''' Shared by every lookup for the control's lifetime.
    ''' </summary>
    Dim dbnew As New dradedor.PersonenDataContext

    Dim msgString As String = ""
    ''' <summary>
    ''' Adds one "Ist Patient" node when at least one patient row matches, however many rows match.
    ''' </summary>
    Public Sub GetPatientenRelationships(ByVal perid As Object)
        With dbnew
            Dim qRe = .tblPatienten.Where(Function(p) p.pat_perid = perid).Count
            If qRe > 0 Then
                TvRel.Nodes.Add("Ist Patient")
            End If
        End With

    End Sub
    Public Sub GetAngehoerigenRelationship(ByVal perid As Object)
        With dbnew
            ' One top node with a child for each matching row, labelled with the linked patient's
            ' display name.
            Dim qRe = .tblAngehoerige.Where(Function(ang) ang.ang_Perid = perid)
            If qRe.Count > 0 Then
                Dim tnA As TreeNode = TvRel.Nodes.Add("Angehöriger von:")
                For Each rAng As dradedor.tblAngehoerige In qRe
                    tnA.Nodes.Add(ahoTools.GetShowNameByPerson(rAng.tblPatienten.tblpersonen))
                Next

            End If
        End With
        ' Overwrites msgString rather than appending to it.
        With dbnew
            Dim qRe = .tblMitarbeiter.Where(Function(m) m.mit_perid = perid).Count
            If qRe > 0 Then
                msgString = "Das ist ein(e) Mitarbeiter(in) " + vbNewLine
            End If
        End With
    End Sub
    Public Sub GetFachdiensteRelationShip(ByVal perid As Object)

        ' Mono: DbLinq cannot translate a comparison with an Object, so the query gets the id typed.
        Dim fdiPerid As Integer = perid
        With dbnew
            Dim qRe = .tblfachdienste.Where(Function(f) f.fdi_perid = fdiPerid).Select(Function(f) f)
            If qRe.Count > 0 Then
                Dim tnF As TreeNode = TvRel.Nodes.Add("Als Fachdienst bei:")
                ' Only the first matching Fachdienst row is used, both for the child list and for
                ' the fdiid used below.
                Dim fdiid As Integer = qRe.First.fdiid
                For Each rFon As dradedor.tblBetreuungsnetzPatient In qRe.First.tblBetreuungsnetzPatient
                    tnF.Nodes.Add(ahoTools.GetShowNameByPerson(rFon.tblPatienten.tblpersonen))
                Next
                ' Adds one child even when several rows match. For example, three rows with
                ' voi_fdiid 7 still show only the patient reached through the first row.
                Dim qw = .tblVerordnungen.Where(Function(v) v.voi_fdiid = CInt(fdiid))
                If qw.Count > 0 Then
                    tnF = TvRel.Nodes.Add("Als Hausarzt bei:")
                    tnF.Nodes.Add(ahoTools.GetShowNameByPerson(qw.First.tblVerordnungsZyklen.tblPatienten.tblpersonen))
                End If
            End If
        End With
    End Sub
    Public Sub GetMitarbeiterRelationship(ByVal perid As Integer)
    End Sub

    Public Sub MakeCompleteTree(ByVal perid As Integer)
        GetPatientenRelationships(perid)
        GetAngehoerigenRelationship(perid)
        GetFachdiensteRelationShip(perid)
    End Sub

    ''' <summary>
    ''' Stretches the tree to the control's bottom edge. For example, a control height of 300 and a
    ''' tree top of 40 give a tree height of 260.
    ''' </summary>
    Private Sub uc_beziehungen_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        TvRel.Height = Me.Height - TvRel.Top
    End Sub
End Class
