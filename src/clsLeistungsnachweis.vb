' Builds the data for a printed service record of one prescription cycle: its prescriptions with
' day counts, up to seven printable service types, and two month tables of per-day figures taken
' from the patient's care notes. The constructor reads everything through a LINQ to SQL data
' context into Shared fields, then fills each day of both months through MakeListEntry. The
' instance properties only hand those Shared fields out, so every instance sees the data of the
' most recent construction. The nested LeistungsNachweisCollection resets some of the same Shared
' fields.
Imports System.Collections.ObjectModel
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq

Public Class clsLeistungsnachweis

    ''' <summary>
    ''' All data fields are Shared, so a new construction or a LeistungsNachweisCollection replaces
    ''' what earlier instances return.
    ''' </summary>
    Private Shared _VoInMassnahmen As Collection(Of clsVerordnungsListe)
    Private Shared _LeistungsListe1 As Collection(Of clsLeistungsListenItem)
    Private Shared _LeistungsListe2 As Collection(Of clsLeistungsListenItem)
    Private Shared _LeistungsArten As Collection(Of Leistungsart)
    Private Shared _VerlaufsListe As List(Of tblVerlauf)
    Private Shared _VerordnungsListeBereitschaft As List(Of tblVerordnungen)

    ''' <summary>
    ''' Holds indices 0 to 6 for the default property ColumnTitles.
    ''' </summary>
    Private Shared _ColumnTitles(6) As String
    Private Shared _Monat1 As String = ""
    Private Shared _Monat2 As String = ""
    Private Shared _Fachdienste As String = ""
    ''' <summary>
    ''' Replaced by a new context in each constructor run; the nested collection class queries
    ''' whatever context is current.
    ''' </summary>
    Private Shared db As New PersonenDataContext
    Private Shared _patient As tblPatienten
    Private Shared _SterbedatumAndrucken As Boolean
    ''' <summary>
    ''' Fills the list entry for day Tag (1-based, so index Tag - 1) from the cached care notes. The
    ''' caller must have loaded _VerordnungsListeBereitschaft, _VerlaufsListe and _LeistungsArten
    ''' first.
    ''' </summary>
    Private Shared Sub MakeListEntry(ByVal Tag As Integer, ByVal Datum As Date, ByVal liste As Collection(Of clsLeistungsListenItem))
        With liste(Tag - 1)
            ' "X" marks a day covered by at least one prescription with measure 3 or higher,
            ' including its first and last days; otherwise "0".
            If _VerordnungsListeBereitschaft.Count > 0 Then
                .Bereitschaft = IIf(_VerordnungsListeBereitschaft.Where(Function(x) x.voiDatumBeginn.Date <= Datum And x.voiDatumEnde.Date >= Datum).Count > 0, "X", "0")
            Else
                .Bereitschaft = "0"
            End If

            ' Only notes flagged as home visits count here; a null flag counts as no visit.
            .AnzahlBesuche = _VerlaufsListe.Where(Function(x) x.vlfHausbesuch IsNot Nothing AndAlso x.vlfHausbesuch = True AndAlso x.vlfDatumVon.Value.Date = Datum.Date).Count.ToString
            ' Visit duration adds the three time parts of each note through
            ' SummeLeistungenInverlauf.
            .DauerBesuche = _VerlaufsListe.Where(Function(x) x.vlfHausbesuch IsNot Nothing AndAlso x.vlfHausbesuch = True AndAlso x.vlfDatumVon.Value.Date = Datum.Date).Sum(AddressOf SummeLeistungenInverlauf).ToString
            .Fahrtdauer = _VerlaufsListe.Where(Function(x) x.vlfHausbesuch IsNot Nothing AndAlso x.vlfHausbesuch = True AndAlso x.vlfDatumVon.Value.Date = Datum.Date).Sum(Function(y) y.vlfFahrtZeit).ToString

            ' Index 0 is unused so tmp(i) matches service column i; columns without a service type
            ' keep "0".
            Dim tmp(7) As String

            For i As Integer = 1 To tmp.Count - 1
                tmp(i) = "0"
            Next

            For i As Integer = 1 To _LeistungsArten.Count
                With _LeistungsArten(i - 1)
                    ' Anzahl columns count the day's notes of that service type, Summe columns add
                    ' their times.
                    If .lstWay = colWay.Anzahl Then
                        tmp(i) = _VerlaufsListe.Where(Function(x) x.vlf_lstID = .lstID And x.vlfDatumVon.Value.Date = Datum.Date).Count.ToString
                    Else
                        tmp(i) = _VerlaufsListe.Where(Function(x) x.vlf_lstID = .lstID And x.vlfDatumVon.Value.Date = Datum.Date).Sum(AddressOf SummeLeistungenInverlauf).ToString
                    End If
                End With
            Next

            .Zusatzfeld1 = tmp(1)
            .Zusatzfeld2 = tmp(2)
            .Zusatzfeld3 = tmp(3)
            .Zusatzfeld4 = tmp(4)
            .Zusatzfeld5 = tmp(5)
            .Zusatzfeld6 = tmp(6)
            .Zusatzfeld7 = tmp(7)
            ' With this default set, column 7 is overwritten by the total time of all notes on
            ' that day, whatever service type it held.
            If Defaults.DruckeSummeInLeistungsnachweis = True Then
                .Zusatzfeld7 = _VerlaufsListe.Where(Function(x) x.vlfDatumVon.Value.Date = Datum.Date).Sum(AddressOf SummeLeistungenInverlauf).ToString
            End If
        End With

    End Sub
    Private _maxCols As Integer

    ''' <summary>
    ''' Gathers the data of the cycle vozid into the Shared fields: its prescriptions, the service
    ''' types marked for printing (at most seven), the patient's care notes and one day list each
    ''' for the month of the first prescription's start and the month after. Without prescriptions
    ''' VerordnungsListe stays empty and nothing else is read.
    ''' </summary>
    Public Sub New(ByVal vozid As Integer)
        ' Each construction opens a fresh data context, which the Shared db field keeps.
        db = New PersonenDataContext
        ' Sorted by start date, so vos(0) is the earliest prescription and sets the months shown.
        Dim vos = (From vo In db.tblVerordnungen Where vo.voi_vozid = vozid Order By vo.voiDatumBeginn).ToList
        _VoInMassnahmen = New Collection(Of clsVerordnungsListe)
        For Each vo In vos
            ' The end date and day count are cut at the patient's date of death when that is
            ' earlier.
            _VoInMassnahmen.Add(New clsVerordnungsListe(vo.tblMassnahmen.masText, vo.voiDatumBeginn.ToShortDateString, Enddate(vo).ToShortDateString, DaysInVerordnungen(vo)))
        Next
        ' With no prescriptions the other Shared fields keep whatever an earlier construction
        ' left.
        If vos.Count = 0 Then Exit Sub

        _patient = vos(0).tblVerordnungsZyklen.tblPatienten
        _SterbedatumAndrucken = _patient.patSterbedatum.HasValue
        Dim patid As Integer = _patient.patid
        ' Teil- and Vollversorgung (measures 3 and 4) include the on-call service.
        _VerordnungsListeBereitschaft = vos.Where(Function(x) If(x.voi_masid, 0) >= 3).ToList
        _VerlaufsListe = (From v In db.tblVerlauf Where v.vlf_patid = patid).ToList

        _LeistungsArten = New Collection(Of Leistungsart)
        ' A service type is printed if either print flag is set; Take(7) caps the list at the
        ' seven available columns, and lstColumn numbers them 1 to 7 in print order.
        Dim arten = From l In db.tblleistungen Where l.lstDruckAnzahl = True Or l.lstDruckSumme = True Order By l.lstDruckReihenfolge
        For Each l In arten.Take(7)
            _LeistungsArten.Add(New Leistungsart With {.lstID = l.lstid, .lstName = l.lsttext, .lstColumn = _LeistungsArten.Count + 1,
                                                      .lstWay = If(l.lstDruckAnzahl = True, colWay.Anzahl, colWay.Summe)})
        Next

        Dim netz = (From b In db.tblBetreuungsnetzPatient Where b.pfd_patid = patid).ToList
        ' Networks with no cycle apply to all cycles and are listed together with those tied to
        ' this cycle; with none the result is an empty string.
        _Fachdienste = String.Join(", ", From b In netz Where b.pfd_vozid Is Nothing OrElse b.pfd_vozid = vozid Select b.fdiName)

        ' If the first prescription starts on the 15th of a month, monat1 is the 1st of that month
        ' and monat2 the 1st of the next.
        Dim monat1 As New Date(vos(0).voiDatumBeginn.Year, vos(0).voiDatumBeginn.Month, 1)
        Dim monat2 As Date = monat1.AddMonths(1)
        _Monat1 = monat1.ToString("MMMM yyyy")
        _Monat2 = monat2.ToString("MMMM yyyy")
        _LeistungsListe1 = InitializeLeistungsListe()
        _LeistungsListe2 = InitializeLeistungsListe()
        ' Days past the month's length stay as "-" from InitializeLeistungsListe, e.g. entries 29
        ' to 31 in a 28-day month.
        For tag As Integer = 1 To Date.DaysInMonth(monat1.Year, monat1.Month)
            MakeListEntry(tag, monat1.AddDays(tag - 1), _LeistungsListe1)
        Next
        For tag As Integer = 1 To Date.DaysInMonth(monat2.Year, monat2.Month)
            MakeListEntry(tag, monat2.AddDays(tag - 1), _LeistungsListe2)
        Next
    End Sub

    Public ReadOnly Property VerordnungsListe() As Collection(Of clsVerordnungsListe)
        Get
            Return _VoInMassnahmen
        End Get
    End Property

    Public ReadOnly Property LeistungsArten() As Collection(Of Leistungsart)
        Get
            Return _LeistungsArten
        End Get
    End Property

    Public ReadOnly Property LeistungsListe1() As Collection(Of clsLeistungsListenItem)
        Get
            Return _LeistungsListe1
        End Get
    End Property

    Public ReadOnly Property LeistungsListe2() As Collection(Of clsLeistungsListenItem)
        Get
            Return _LeistungsListe2
        End Get
    End Property

    Public ReadOnly Property Monat1() As String
        Get
            Return _Monat1
        End Get
    End Property
    Public ReadOnly Property Monat2() As String
        Get
            Return _Monat2
        End Get
    End Property
    Public ReadOnly Property Fachdienste() As String
        Get
            Return _Fachdienste
        End Get
    End Property
    Public ReadOnly Property Patient As tblPatienten
        Get
            Return _patient
        End Get
    End Property
    Public ReadOnly Property SterbedatumAndrucken() As Boolean
        Get
            Return _SterbedatumAndrucken
        End Get
    End Property


    ''' <summary>
    ''' Adds relatives', patient and systemic time, treating each missing value as 0; 30, nothing
    ''' and 15 give 45.
    ''' </summary>
    Private Shared Function SummeLeistungenInverlauf(vlf As tblVerlauf) As Decimal
        Dim sum As Decimal?
        Dim tmp As Decimal?
        sum = vlf.vlfZeitAngehoerige.GetValueOrDefault() + vlf.vlfZeitPatient.GetValueOrDefault()
        tmp = vlf.vlfZeitSystemisch.GetValueOrDefault()
        sum = sum + tmp
        ' The value is converted back through its text form in the current culture.
        Return CDec(sum.ToString)
    End Function

    ''' <summary>
    ''' Always makes 31 entries, one per possible day, with every figure set to "-" so unused days
    ''' print as dashes.
    ''' </summary>
    Private Shared Function InitializeLeistungsListe() As Collection(Of clsLeistungsListenItem)
        Dim listitem As clsLeistungsListenItem
        Dim liste As New Collection(Of clsLeistungsListenItem)

        For i = 1 To 31
            listitem = New clsLeistungsListenItem
            listitem.Tag = i.ToString
            listitem.Bereitschaft = "-"
            listitem.AnzahlBesuche = "-"
            listitem.DauerBesuche = "-"
            listitem.Fahrtdauer = "-"
            listitem.Zusatzfeld1 = "-"
            listitem.Zusatzfeld2 = "-"
            listitem.Zusatzfeld3 = "-"
            listitem.Zusatzfeld4 = "-"
            listitem.Zusatzfeld5 = "-"
            listitem.Zusatzfeld6 = "-"
            listitem.Zusatzfeld7 = "-"
            liste.Add(listitem)
        Next
        Return liste

    End Function
    ''' <summary>
    ''' Counts days inclusively, with the end cut at the date of death if that is earlier: start on
    ''' the 1st, end on the 31st and death on the 10th give 10 days.
    ''' </summary>
    Friend Shared Function DaysInVerordnungen(vo As tblVerordnungen) As Integer
        Dim dateEnd As Date = vo.voiDatumEnde.Date
        If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum IsNot Nothing AndAlso Date.Compare(vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date, dateEnd) < 0 Then
            dateEnd = vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date
        End If
        ' The end date is not checked against the start, so an end before the start gives zero or
        ' a negative count.
        Return DateDiff(DateInterval.Day, vo.voiDatumBeginn.Date, dateEnd) + 1
    End Function

    ''' <summary>
    ''' Uses the same cut as DaysInVerordnungen, returning the date rather than the count.
    ''' </summary>
    Friend Shared Function Enddate(vo As tblVerordnungen) As Date
        Dim dateEnd As Date = vo.voiDatumEnde.Date
        If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum IsNot Nothing AndAlso Date.Compare(vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date, dateEnd) < 0 Then
            dateEnd = vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date
        End If
        Return dateEnd
    End Function


    ''' <summary>
    ''' Groups the cycle's prescriptions by measure and reads the printable service types, working
    ''' through the Shared data context of the outer class.
    ''' </summary>
    Public Class LeistungsNachweisCollection

        Private _sTitles(7) As String

        Public Sub New(ByVal vozid As Integer)

            Dim query = From vo In db.tblVerordnungen
                        Where vo.voi_VozID = vozid
                        Group By masText = vo.tblMassnahmen.masText, masID = vo.voi_masid Into ngroup = Group, minDate = _
                            Min(vo.voiDatumBeginn), maxDate = Max(vo.voiDatumEnde)
                        Order By minDate
            ' Replaces the outer class's Shared service-type list and first month list with empty
            ' collections, which changes what any clsLeistungsnachweis instance then returns.
            clsLeistungsnachweis._LeistungsArten = New Collection(Of Leistungsart)
            clsLeistungsnachweis._LeistungsListe1 = New Collection(Of clsLeistungsListenItem)

            ' Per measure text, adds up the inclusive day counts, with the same date-of-death cut
            ' as DaysInVerordnungen.
            Dim query2 = From vo In db.tblVerordnungen
                         Where vo.voi_VozID = vozid
                         Select TageNum = DateDiff(DateInterval.Day, vo.voiDatumBeginn.Date, IIf(vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum Is Nothing, vo.voiDatumEnde.Date, IIf(Date.Compare(vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date, vo.voiDatumEnde.Date) < 0, vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date, vo.voiDatumEnde.Date))) + 1,
                             masText = vo.tblMassnahmen.masText
                         Group By masText Into sum = Sum(TageNum)

            Dim q = From l In db.tblleistungen
                    Where l.lstDruckAnzahl = True Or l.lstDruckSumme = True
                    Order By l.lstDruckReihenfolge

            If Defaults.DruckeSummeInLeistungsnachweis Then

            End If

        End Sub

        Public Class LeistungsNachweisItem
            Private _24h1 As String
            Private _24h2 As String
        End Class

    End Class

    ''' <summary>
    ''' Describes one printed column: which service type, whether it is counted or summed, its name
    ''' and its column number from 1 to 7.
    ''' </summary>
    Public Class Leistungsart
        Public Property lstID() As Integer
        Public Property lstWay() As colWay
        Public Property lstName() As String
        Public Property lstValue() As Double
        Public Property lstColumn() As Integer

    End Class

    Public Enum colWay
        Summe = 0
        Anzahl = 1
    End Enum

    ''' <summary>
    ''' A missing index reads as "" instead of raising, and a write outside 0 to 6 is dropped
    ''' without an error.
    ''' </summary>
    Default Public Property ColumnTitles(ByVal Index As Integer) As String
        Get
            Try
                Return _ColumnTitles(Index)
            Catch ex As Exception
                Return ""
            End Try

        End Get
        Set(ByVal value As String)
            Try
                _ColumnTitles(Index) = value
            Catch ex As Exception

            End Try
        End Set
    End Property

End Class
