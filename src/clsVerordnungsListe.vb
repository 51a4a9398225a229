''' <summary>
''' Holds one row of a prescription list: a measure, a begin and an end stored as text, and a number
''' of days, all settable through the constructor or the properties.
''' </summary>
Public Class clsVerordnungsListe

    Private _Massnahme As String
    Private _Beginn As String
    Private _Ende As String
    ''' <summary>
    ''' Nothing in this class derives Tage from Beginn and Ende, so the values stay only as
    ''' consistent as the caller sets them.
    ''' </summary>
    Private _Tage As Integer

    ''' <summary>
    ''' Every argument is optional, so New() with no arguments creates a blank row with empty
    ''' strings and zero days.
    ''' </summary>
    Public Sub New(Optional ByVal Massnahme As String = "", Optional ByVal Beginn As String = "", Optional ByVal Ende As String = "", Optional ByVal Tage As Integer = 0)
        _Massnahme = Massnahme
        _Beginn = Beginn
        _Ende = Ende
        _Tage = Tage
    End Sub

    Public Property Massnahme() As String
        Get
            Return _Massnahme
        End Get
        Set(value As String)
            _Massnahme = value
        End Set
    End Property

    Public Property Beginn() As String
        Get
            Return _Beginn
        End Get
        Set(value As String)
            _Beginn = value
        End Set
    End Property

    Public Property Ende() As String
        Get
            Return _Ende
        End Get
        Set(value As String)
            _Ende = value
        End Set
    End Property

    Public Property Tage() As Integer
        Get
            Return _Tage
        End Get
        Set(value As Integer)
            _Tage = value
        End Set
    End Property

End Class
