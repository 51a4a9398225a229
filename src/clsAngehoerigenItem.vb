''' <summary>
''' Wraps one tblAngehoerige row and exposes display text for the relative. Every property reads
''' fresh from the row's related tables on each access, and the backing fields are simply
''' overwritten.
''' </summary>
Public Class clsAngehoerigenItem
    Private _AdressString As String
    Private _Adresse As String
    Private _Beziehung As String
    Private _RechtsStatus As String
    Private _TelString As String
    Private _Betreuungsstatus As String
    Private _angehöriger As tblAngehoerige
    Sub New(ByVal ang As tblAngehoerige)
        _angehöriger = ang
    End Sub
    Private _AngehörigenString As String
    ''' <summary>
    ''' Joins address and phone with CRLF, so "Street 1" and "0123" give two lines. When the phone
    ''' text is Nothing or empty, the address alone is returned.
    ''' </summary>
    Public ReadOnly Property AngehörigerString() As String
        Get
            _AngehörigenString = AdresseString
            If (Not TelString Is Nothing) AndAlso TelString.Length > 0 Then _AngehörigenString &= vbCrLf & TelString
            Return _AngehörigenString
        End Get
    End Property
    ''' <summary>
    ''' Declared without a type, so it returns Object, which AngehörigerString assigns to a String.
    ''' </summary>
    Public ReadOnly Property AdresseString()
        Get
            _AdressString = _angehöriger.tblpersonen.AdresseString
            Return _AdressString
        End Get
    End Property
    Public ReadOnly Property Adresse() As String
        Get
            _Adresse = _angehöriger.tblpersonen.Adresse(False)
            Return _Adresse
        End Get
    End Property
    Public ReadOnly Property TelString() As String
        Get
            _TelString = _angehöriger.tblpersonen.TelefonKomplettStringPrint
            Return _TelString
        End Get
    End Property
    Public ReadOnly Property Beziehung() As String
        Get
            ' If the related row is Nothing, reading its text here throws a
            ' NullReferenceException, and the same holds for the other navigation properties.
            _Beziehung = _angehöriger.tblAngehoerigenBeziehung.astText
            Return _Beziehung
        End Get
    End Property
    Public ReadOnly Property Betreuungsstatus() As String
        Get
            _Betreuungsstatus = _angehöriger.tblPflegeStati.spfname
            Return _Betreuungsstatus
        End Get
    End Property
    Public ReadOnly Property RechtsStatus() As String
        Get
            _RechtsStatus = _angehöriger.tblRechsStati.jusName
            Return _RechtsStatus
        End Get
    End Property
End Class
