''' <summary>
''' Holds one row of a service list as plain text: a day, an on-call value, the number and length of
''' visits, travel time and seven extra fields. Every property simply stores and returns its string
''' without conversion or checking. Any formatting, such as for counts or durations, must already be
''' done by the code that fills the item, and reading an unset property returns Nothing.
''' </summary>
Public Class clsLeistungsListenItem
    Dim _Tag As String
    Public Property Tag() As String
        Get
            Return _Tag
        End Get
        Set(ByVal value As String)
            _Tag = value
        End Set
    End Property
    Dim _Bereitschaft As String
    Public Property Bereitschaft() As String
        Get
            Return _Bereitschaft
        End Get
        Set(ByVal value As String)
            _Bereitschaft = value
        End Set
    End Property
    ''' <summary>
    ''' Counts and durations are kept as strings and can hold any text, so sorting or adding them
    ''' requires a conversion first.
    ''' </summary>
    Dim _AnzahlBesuche As String
    Public Property AnzahlBesuche() As String
        Get
            Return _AnzahlBesuche
        End Get
        Set(ByVal value As String)
            _AnzahlBesuche = value
        End Set
    End Property

    Dim _DauerBesuche As String
    Public Property DauerBesuche() As String
        Get
            Return _DauerBesuche
        End Get
        Set(ByVal value As String)
            _DauerBesuche = value
        End Set
    End Property

    Dim _Fahrtdauer As String
    Public Property Fahrtdauer() As String
        Get
            Return _Fahrtdauer
        End Get
        Set(ByVal value As String)
            _Fahrtdauer = value
        End Set
    End Property

    ''' <summary>
    ''' Zusatzfeld1 to Zusatzfeld7 all follow this same store-and-return pattern and have no meaning
    ''' inside this class.
    ''' </summary>
    Dim _Zusatzfeld1 As String
    Public Property Zusatzfeld1() As String
        Get
            Return _Zusatzfeld1
        End Get
        Set(ByVal value As String)
            _Zusatzfeld1 = value
        End Set
    End Property

    Dim _Zusatzfeld2 As String
    Public Property Zusatzfeld2() As String
        Get
            Return _Zusatzfeld2
        End Get
        Set(ByVal value As String)
            _Zusatzfeld2 = value
        End Set
    End Property

    Dim _Zusatzfeld3 As String
    Public Property Zusatzfeld3() As String
        Get
            Return _Zusatzfeld3
        End Get
        Set(ByVal value As String)
            _Zusatzfeld3 = value
        End Set
    End Property

    Dim _Zusatzfeld4 As String
    Public Property Zusatzfeld4() As String
        Get
            Return _Zusatzfeld4
        End Get
        Set(ByVal value As String)
            _Zusatzfeld4 = value
        End Set
    End Property

    Dim _Zusatzfeld5 As String
    Public Property Zusatzfeld5() As String
        Get
            Return _Zusatzfeld5
        End Get
        Set(ByVal value As String)
            _Zusatzfeld5 = value
        End Set
    End Property

    Dim _Zusatzfeld6 As String
    Public Property Zusatzfeld6() As String
        Get
            Return _Zusatzfeld6
        End Get
        Set(ByVal value As String)
            _Zusatzfeld6 = value
        End Set
    End Property

    Dim _Zusatzfeld7 As String
    Public Property Zusatzfeld7() As String
        Get
            Return _Zusatzfeld7
        End Get
        Set(ByVal value As String)
            _Zusatzfeld7 = value
        End Set
    End Property
End Class
