' Builds HTML fragments for a list of active patients, one row object per patient with three
' column strings. The list class queries active patients ordered by patient number, wraps each one
' in a row object and stores that object in both a typed collection and a Visual Basic Collection.
' Each column property rebuilds its HTML on every read from the patient's related records and
' passes text values through Html. The data context is kept in a field and never disposed, so
' related records are read when the properties are accessed.
Imports System.Collections.ObjectModel
Imports System.Data.Linq
Imports System.Net
Imports System.Runtime.CompilerServices


Public Class clsRufbereitschaft
    Private _Spalte1 As Object
    Private _Spalte2 As Object
    Private _Spalte3 As Object
    Private _patient As tblPatienten

    Public Sub New(patient As tblPatienten)
        _patient = patient
    End Sub

    ''' <summary>
    ''' Converts any value to text, where Nothing becomes an empty string, and HTML-encodes it so
    ''' data values cannot add markup to the fragments.
    ''' </summary>
    Private Shared Function Html(value As Object) As String
        Return WebUtility.HtmlEncode(Convert.ToString(value))
    End Function
    Public ReadOnly Property Spalte1() As String
        Get

            _Spalte1 = "<h3><b>" & Html(_patient.patNummerFormatiert) & "</b></h3>"
            _Spalte1 += "<h6>" & Html(_patient.tblKrankenkassen.gkvBetriebsNummer) & "&nbsp;" & Html(_patient.tblKrankenkassen.gkvName) & "</h6>"
            If _patient.patIsPrivatPatient Then
                _Spalte1 += "<h4>privat versichert</h4>"
            Else
                _Spalte1 += "<h4>" & Html(_patient.patVersichertennummer) & "</h4>"

                Dim veCol As EntitySet(Of tblVerordnungsZyklen) = _patient.tblVerordnungsZyklen
                ' Takes the cycle with the latest start date. FirstOrDefault gives Nothing when
                ' there are no cycles, and the check below skips the prescription line in that
                ' case.
                Dim vecAct As tblVerordnungsZyklen = (From x In veCol Order By x.vozDatumBeginn Descending).FirstOrDefault()

                'wir benötigen die aktuelle Verordnung
                If Not vecAct Is Nothing Then
                    Dim vo As EntitySet(Of tblVerordnungen) = vecAct.tblVerordnungen
                    ' Within that cycle, the prescription with the latest start date counts as the
                    ' current one.
                    Dim voact As tblVerordnungen = (From x In vo Order By x.voiDatumBeginn Descending).FirstOrDefault()

                    If Not voact Is Nothing Then
                        Dim verordnung As String = "FVO"
                        If voact.voiIstErstverordnung Then
                            verordnung = "EVO"
                        End If
                        ' The date is joined as a Date value, so its text follows the current
                        ' culture's short date format, and midnight times are left out.
                        _Spalte1 += "<br><h6>" & verordnung & " ab " & voact.voiDatumBeginn.Date & "</h6>"

                    End If
                End If

            End If
            Return _Spalte1
        End Get
    End Property

    Public ReadOnly Property Spalte2() As String
        Get
            _Spalte2 = ""

            Try

                If Not _patient.tblVerordnungsZyklen Is Nothing Then

                    Dim veCol As EntitySet(Of tblVerordnungsZyklen) = _patient.tblVerordnungsZyklen
                    Dim vecAct As tblVerordnungsZyklen = (From x In veCol Order By x.vozDatumBeginn Descending).FirstOrDefault()
                    ' The first line is the latest cycle's own employee in bold, then each case
                    ' employee on a separate line.
                    _Spalte2 = "<b>" & Html(vecAct.tblMitarbeiter.MitarbeiterKürzel) & "</b><br>"

                    For Each ma As tblFallMitarbeiter In vecAct.tblFallMitarbeiter
                        _Spalte2 += Html(ma.tblMitarbeiter.MitarbeiterKürzel) & "<br>"


                    Next

                End If


            Catch ex As Exception

            End Try

            Return _Spalte2
        End Get
    End Property

    Public ReadOnly Property Spalte3() As String
        Get

            With _patient
                ' Name, birth date, address and phone are bold, and the comment follows in plain
                ' text after a non-breaking space.
                _Spalte3 = "<b>" & Html(.tblpersonen.NameVorName) & " *" & .patGeburtstag.Date & ", " & Html(.tblpersonen.StrasseOrt) & ", " & Html(.tblpersonen.TelefonKomplettStringPrint) & "</b>&nbsp;" & Html(.patKommentar)
            End With

            Return _Spalte3

        End Get
    End Property


End Class

Public Class clsRufbereitschaftsListe


    ''' <summary>
    ''' Both collections hold the same row objects in the same order. They stay Nothing when there
    ''' are no active patients, so callers get Nothing rather than an empty list.
    ''' </summary>
    Private _RBListe As Collection(Of clsRufbereitschaft)
    Private _RBCollection As Microsoft.VisualBasic.Collection
    Private db As PersonenDataContext

    Public Sub New()
        db = New PersonenDataContext()

        ' The query is deferred, so Count runs one database query and For Each runs it again.
        Dim rbAll = From x In db.tblPatienten Where x.pataktiv = True Order By x.patNummer


        If rbAll.Count > 0 Then

            _RBCollection = New Collection
            _RBListe = New Collection(Of clsRufbereitschaft)
            For Each pt As tblPatienten In rbAll

                Dim rb As clsRufbereitschaft = New clsRufbereitschaft(pt)
                _RBListe.Add(rb)
                _RBCollection.Add(rb)
            Next

        End If

    End Sub

    Public ReadOnly Property RBListe As Collection(Of clsRufbereitschaft)
        Get

            Return _RBListe

        End Get
    End Property

    Public ReadOnly Property RBCollection As Collection
        Get

            Return _RBCollection

        End Get
    End Property

End Class
