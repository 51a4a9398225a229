''' <summary>
''' Wraps one tblBetreuungsnetzPatient row and builds display text from its linked tblfachdienste
''' person, its tblBetreuungsnetz entry and both comments, recomputing every value on each read.
''' </summary>
Public Class clsBetreuungsNetz
    Private _AdressString As String
    Private _Adresse As String
    Private _BetreungsArt As String
    Private _RechtsStatus As String
    Private _TelString As String
    Private _Betreuungsstatus As String
    Private _BTN As tblBetreuungsnetzPatient
    Sub New(ByVal ang As tblBetreuungsnetzPatient)
        _BTN = ang
    End Sub
    Private _BTNString As String
    Public ReadOnly Property BTNString() As String
        Get
            _BTNString = AdresseString
            ' The phone is appended on a new line only when it is neither Nothing nor empty.
            If (Not TelString Is Nothing) AndAlso TelString.Length > 0 Then _BTNString &= vbCrLf & TelString
            Return _BTNString
        End Get
    End Property
    Private _Bemerkung As String
    Public ReadOnly Property Bemerkung() As String
        Get
            _Bemerkung = _BTN.pfdKommentar
            ' The service comment comes first and the patient comment second, so fdiKommentar "A"
            ' and pfdKommentar "B" give "A", CRLF, "B". When pfdKommentar is Nothing, only "A" is
            ' returned.
            If _Bemerkung Is Nothing Then
                _Bemerkung = _BTN.tblfachdienste.fdiKommentar
            Else
                ' An empty pfdKommentar still takes this branch and leaves a trailing CRLF. A
                ' Nothing fdiKommentar concatenates as empty text.
                _Bemerkung = _BTN.tblfachdienste.fdiKommentar & vbCrLf & _Bemerkung
            End If
            Return _Bemerkung
        End Get
    End Property
    Public ReadOnly Property AdresseString()
        Get
            _AdressString = _BTN.tblfachdienste.tblpersonen.AdresseString
            Return _AdressString
        End Get
    End Property
    Public ReadOnly Property Adresse() As String
        Get
            _Adresse = _BTN.tblfachdienste.tblpersonen.Adresse(False)
            Return _Adresse
        End Get
    End Property
    Public ReadOnly Property TelString() As String
        Get
            _TelString = _BTN.tblfachdienste.tblpersonen.TelefonKomplettStringPrint
            Return _TelString
        End Get
    End Property
    Public ReadOnly Property BetreuungsArt() As String
        Get
            _BetreungsArt = _BTN.tblBetreuungsnetz.btnName
            Return _BetreungsArt
        End Get
    End Property
End Class
