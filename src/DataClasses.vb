''' <summary>
''' Maps three database objects to LINQ to SQL entity classes: the view viwLeistungslisteDetail, the
''' table tblReligionen with its one-to-many link to tblpersonen, and the table tblErrortracking.
''' Each ColumnAttribute names a private backing field through Storage. The DataContext therefore
''' reads and writes those fields directly when it loads or saves a row, and the property setters do
''' not run at that point. Both table classes raise PropertyChanging before an actual change and
''' PropertyChanged after it, so the change tracker can record original values before they are lost.
''' The view class raises no events. Every setter leaves the field alone when the incoming value
''' equals the current one.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viwLeistungslisteDetail")>
Public Class viwLeistungslisteDetail


    ''' <summary>
    ''' No column of this class is marked IsPrimaryKey. The DataContext can query these rows but
    ''' will refuse to insert, update or delete them. The class implements neither notification
    ''' interface, so changes made in code are never reported to anything.
    ''' </summary>
    Private _patid As Integer

    Private _patNummer As String

    Private _patIstWeiblich As System.Nullable(Of Boolean)

    Private _patGeburtstag As System.Nullable(Of Date)

    Private _patErstkontakt As System.Nullable(Of Date)

    Private _pataktiv As System.Nullable(Of Boolean)

    Private _patVersichertennummer As String

    Private _KV As String

    Private _PatientZuname As String

    Private _PatientVorname As String

    Private _PatientStrasse As String

    Private _PatientPLZ As String

    Private _PatientOrt As String

    Private _vlfDatumVon As System.Nullable(Of Date)

    Private _vlfDatumBis As System.Nullable(Of Date)

    Private _vlfZeitPatient As System.Nullable(Of Decimal)

    Private _vlfZeitAngehoerige As System.Nullable(Of Decimal)

    Private _vlfZeitSystemisch As System.Nullable(Of Decimal)

    Private _vlfBeschreibung As String

    Private _vlfFahrtZeit As System.Nullable(Of Decimal)

    Private _vlfKilometer As System.Nullable(Of Decimal)

    Private _vlfHausbesuch As System.Nullable(Of Boolean)

    Private _PatientTitel As String

    Private _MitarbeiterTitel As String

    Private _MitarbeiterZuname As String

    Private _MitarbeiterVorname As String

    Private _lsttext As String

    Private _vlfIstRufBereitschaft As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Filled through _patid by the DataContext. The setter below runs only when code assigns the
    ''' property directly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patid", DbType:="Int NOT NULL")>
    Public Property patid() As Integer
        Get
            Return Me._patid
        End Get
        Set(ByVal value As Integer)
            ' No event follows the assignment, so this equality check only skips a redundant
            ' write. It has no other observable effect.
            If ((Me._patid = value) = False) Then
                Me._patid = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patNummer", DbType:="VarChar(50) NOT NULL")>
    Public Property patNummer() As String
        Get
            Return Me._patNummer
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal, case-sensitive and tolerates Nothing on either
            ' side. For example, "abc" against "ABC" counts as a change, and Nothing against ""
            ' also counts as a change.
            If (String.Equals(Me._patNummer, value) = False) Then
                Me._patNummer = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is declared NOT NULL, but the field is nullable. Rows loaded from the view always
    ''' carry a value, while an instance built with New starts at Nothing until something assigns
    ''' it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patIstWeiblich", DbType:="Bit NOT NULL")>
    Public Property patIstWeiblich() As System.Nullable(Of Boolean)
        Get
            Return Me._patIstWeiblich
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nullable.Equals treats Nothing as equal to Nothing and unequal to any value. Setting
            ' Nothing twice therefore writes once, and setting True over Nothing writes.
            If (Me._patIstWeiblich.Equals(value) = False) Then
                Me._patIstWeiblich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patGeburtstag", DbType:="DateTime NOT NULL")>
    Public Property patGeburtstag() As System.Nullable(Of Date)
        Get
            Return Me._patGeburtstag
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Date equality compares ticks only and ignores Kind. A Local and a Utc value with the
            ' same ticks count as equal, and the stored Kind stays as it was.
            If (Me._patGeburtstag.Equals(value) = False) Then
                Me._patGeburtstag = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike patGeburtstag, this column allows NULL, so Nothing here can come straight from the
    ''' database row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patErstkontakt", DbType:="DateTime")>
    Public Property patErstkontakt() As System.Nullable(Of Date)
        Get
            Return Me._patErstkontakt
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._patErstkontakt.Equals(value) = False) Then
                Me._patErstkontakt = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pataktiv", DbType:="Bit")>
    Public Property pataktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._pataktiv
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._pataktiv.Equals(value) = False) Then
                Me._pataktiv = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patVersichertennummer", DbType:="VarChar(255)")>
    Public Property patVersichertennummer() As String
        Get
            Return Me._patVersichertennummer
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patVersichertennummer, value) = False) Then
                Me._patVersichertennummer = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KV", DbType:="VarChar(255)")>
    Public Property KV() As String
        Get
            Return Me._KV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KV, value) = False) Then
                Me._KV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PatientZuname", DbType:="VarChar(1000)")>
    Public Property PatientZuname() As String
        Get
            Return Me._PatientZuname
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PatientZuname, value) = False) Then
                Me._PatientZuname = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PatientVorname", DbType:="VarChar(255)")>
    Public Property PatientVorname() As String
        Get
            Return Me._PatientVorname
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PatientVorname, value) = False) Then
                Me._PatientVorname = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PatientStrasse", DbType:="VarChar(255)")>
    Public Property PatientStrasse() As String
        Get
            Return Me._PatientStrasse
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PatientStrasse, value) = False) Then
                Me._PatientStrasse = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PatientPLZ", DbType:="VarChar(20)")>
    Public Property PatientPLZ() As String
        Get
            Return Me._PatientPLZ
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PatientPLZ, value) = False) Then
                Me._PatientPLZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PatientOrt", DbType:="VarChar(255)")>
    Public Property PatientOrt() As String
        Get
            Return Me._PatientOrt
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PatientOrt, value) = False) Then
                Me._PatientOrt = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfDatumVon", DbType:="DateTime")>
    Public Property vlfDatumVon() As System.Nullable(Of Date)
        Get
            Return Me._vlfDatumVon
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' vlfDatumVon and vlfDatumBis are independent nullable fields. Nothing here checks
            ' that the first is not later than the second, or that both are set together.
            If (Me._vlfDatumVon.Equals(value) = False) Then
                Me._vlfDatumVon = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfDatumBis", DbType:="DateTime")>
    Public Property vlfDatumBis() As System.Nullable(Of Date)
        Get
            Return Me._vlfDatumBis
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._vlfDatumBis.Equals(value) = False) Then
                Me._vlfDatumBis = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(16,2) means values loaded from the view have at most two decimal places. Code may
    ''' still assign more, for example 1.234, because the setter does no rounding.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfZeitPatient", DbType:="Decimal(16,2)")>
    Public Property vlfZeitPatient() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfZeitPatient
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality is numeric and ignores scale. If the field holds 1.5 and 1.50 is
            ' assigned, the check finds them equal, skips the write, and the field keeps the
            ' representation 1.5.
            If (Me._vlfZeitPatient.Equals(value) = False) Then
                Me._vlfZeitPatient = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfZeitAngehoerige", DbType:="Decimal(16,2)")>
    Public Property vlfZeitAngehoerige() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfZeitAngehoerige
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfZeitAngehoerige.Equals(value) = False) Then
                Me._vlfZeitAngehoerige = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfZeitSystemisch", DbType:="Decimal(16,2)")>
    Public Property vlfZeitSystemisch() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfZeitSystemisch
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfZeitSystemisch.Equals(value) = False) Then
                Me._vlfZeitSystemisch = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column sizes such as VarChar(8000) are not enforced by any setter in this file. A longer
    ''' string is held in memory without complaint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfBeschreibung", DbType:="VarChar(8000)")>
    Public Property vlfBeschreibung() As String
        Get
            Return Me._vlfBeschreibung
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._vlfBeschreibung, value) = False) Then
                Me._vlfBeschreibung = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfFahrtZeit", DbType:="Decimal(16,2)")>
    Public Property vlfFahrtZeit() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfFahrtZeit
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfFahrtZeit.Equals(value) = False) Then
                Me._vlfFahrtZeit = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column has one decimal place rather than two. A value such as 12.3 comes back from the
    ''' view unchanged, while 12.34 assigned in code is kept exactly as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfKilometer", DbType:="Decimal(16,1)")>
    Public Property vlfKilometer() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfKilometer
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfKilometer.Equals(value) = False) Then
                Me._vlfKilometer = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfHausbesuch", DbType:="Bit")>
    Public Property vlfHausbesuch() As System.Nullable(Of Boolean)
        Get
            Return Me._vlfHausbesuch
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._vlfHausbesuch.Equals(value) = False) Then
                Me._vlfHausbesuch = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PatientTitel", DbType:="VarChar(100)")>
    Public Property PatientTitel() As String
        Get
            Return Me._PatientTitel
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PatientTitel, value) = False) Then
                Me._PatientTitel = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MitarbeiterTitel", DbType:="VarChar(100)")>
    Public Property MitarbeiterTitel() As String
        Get
            Return Me._MitarbeiterTitel
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MitarbeiterTitel, value) = False) Then
                Me._MitarbeiterTitel = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MitarbeiterZuname", DbType:="VarChar(1000)")>
    Public Property MitarbeiterZuname() As String
        Get
            Return Me._MitarbeiterZuname
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MitarbeiterZuname, value) = False) Then
                Me._MitarbeiterZuname = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MitarbeiterVorname", DbType:="VarChar(255)")>
    Public Property MitarbeiterVorname() As String
        Get
            Return Me._MitarbeiterVorname
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MitarbeiterVorname, value) = False) Then
                Me._MitarbeiterVorname = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lsttext", DbType:="VarChar(1000)")>
    Public Property lsttext() As String
        Get
            Return Me._lsttext
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._lsttext, value) = False) Then
                Me._lsttext = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other Bit columns of this view, the value is three-state: True, False, or Nothing
    ''' when the view yields NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vlfIstRufBereitschaft", DbType:="Bit")>
    Public Property vlfIstRufBereitschaft() As System.Nullable(Of Boolean)
        Get
            Return Me._vlfIstRufBereitschaft
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._vlfIstRufBereitschaft.Equals(value) = False) Then
                Me._vlfIstRufBereitschaft = value
            End If
        End Set
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblReligionen")>
Public Class tblReligionen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event of the
    ''' class. This avoids an allocation per change, but handlers cannot tell from the arguments
    ''' which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _relid As Integer

    Private _relBezeichnung As String

    Private _relActive As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Holds the tblpersonen rows whose per_relid matches this row's relid. The set is created once
    ''' in the constructor and is never replaced afterwards.
    ''' </summary>
    Private _tblpersonen As System.Data.Linq.EntitySet(Of tblpersonen)

    Public Sub New()
        MyBase.New()
        ' The two callbacks run when an entity is added to or removed from the set. They keep the
        ' child's back-reference in step with the collection without the caller having to set both
        ' sides.
        Me._tblpersonen = New System.Data.Linq.EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the server supplies the identity value. After a
    ''' successful insert, the DataContext writes it back into _relid. Before that, a new instance
    ''' holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_relid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property relid() As Integer
        Get
            Return Me._relid
        End Get
        Set(ByVal value As Integer)
            If ((Me._relid = value) = False) Then
                ' PropertyChanging must fire before the field changes so the tracker can capture
                ' the old value. PropertyChanged follows once the new value is in place. Swapping
                ' the order would lose the original for the update.
                Me.SendPropertyChanging()
                Me._relid = value
                Me.SendPropertyChanged("relid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_relBezeichnung", DbType:="VarChar(255)")>
    Public Property relBezeichnung() As String
        Get
            Return Me._relBezeichnung
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._relBezeichnung, value) = False) Then
                Me.SendPropertyChanging()
                Me._relBezeichnung = value
                Me.SendPropertyChanged("relBezeichnung")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_relActive", DbType:="Bit")>
    Public Property relActive() As System.Nullable(Of Boolean)
        Get
            Return Me._relActive
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._relActive.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._relActive = value
                Me.SendPropertyChanged("relActive")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Ties this row's relid to per_relid on tblpersonen. Storage points at _tblpersonen, so
    ''' loading fills the existing EntitySet rather than calling the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblReligionen_tblpersonen", Storage:="_tblpersonen", ThisKey:="relid", OtherKey:="per_relid")>
    Public Property tblpersonen() As System.Data.Linq.EntitySet(Of tblpersonen)
        Get
            Return Me._tblpersonen
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of tblpersonen))
            ' Assign replaces the contents of the existing set instead of swapping in the given
            ' object. The attach and detach callbacks therefore stay wired and fire for each
            ' entity added or removed.
            Me._tblpersonen.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a subclass can change how the tracker is notified. Every setter above and
    ''' both relationship callbacks route through here.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Raised after each real change, carrying the property name. A property assigned an equal
    ''' value raises nothing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
        ' Notifies the tracker before the relationship changes. It then sets the child's
        ' back-reference to this row, so adding to the set also links the child. No
        ' PropertyChanged event follows.
        Me.SendPropertyChanging()
        entity.tblReligionen = Me
    End Sub

    Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
        ' Mirrors attach_tblpersonen: the child's back-reference is cleared to Nothing after the
        ' changing notification. The child's per_relid handling is left to the tblpersonen class.
        Me.SendPropertyChanging()
        entity.tblReligionen = Nothing
    End Sub
End Class

''' <summary>
''' Same notification pattern as tblReligionen, but with no associations. The constructor therefore
''' only calls the base constructor.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblErrortracking")>
Public Class tblErrortracking
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _etrid As Integer

    Private _etrText As String

    Private _etrErrID As String

    Private _etrDate As Date

    Private _etrUser As String

    Private _etrSQL As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The identity is generated on insert and copied back into _etrid by AutoSync. Until then a
    ''' new instance reports 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_etrid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property etrid() As Integer
        Get
            Return Me._etrid
        End Get
        Set(ByVal value As Integer)
            If ((Me._etrid = value) = False) Then
                Me.SendPropertyChanging()
                Me._etrid = value
                Me.SendPropertyChanged("etrid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_etrText", DbType:="VarChar(8000)")>
    Public Property etrText() As String
        Get
            Return Me._etrText
        End Get
        Set(ByVal value As String)
            ' Storing the same text again raises no events. Setting a different one raises
            ' PropertyChanging, assigns, then raises PropertyChanged("etrText").
            If (String.Equals(Me._etrText, value) = False) Then
                Me.SendPropertyChanging()
                Me._etrText = value
                Me.SendPropertyChanged("etrText")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_etrErrID", DbType:="VarChar(255)")>
    Public Property etrErrID() As String
        Get
            Return Me._etrErrID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._etrErrID, value) = False) Then
                Me.SendPropertyChanging()
                Me._etrErrID = value
                Me.SendPropertyChanged("etrErrID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other columns here, this one is a non-nullable Date. A new instance holds
    ''' Date.MinValue, which lies below the SQL Server DateTime range, so it must be assigned before
    ''' the row can be inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_etrDate", DbType:="DateTime NOT NULL")>
    Public Property etrDate() As Date
        Get
            Return Me._etrDate
        End Get
        Set(ByVal value As Date)
            ' The <> operator on Date compares ticks only. Reassigning the same moment with a
            ' different Kind raises no events and keeps the old Kind.
            If (Me._etrDate <> value) Then
                Me.SendPropertyChanging()
                Me._etrDate = value
                Me.SendPropertyChanged("etrDate")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_etrUser", DbType:="VarChar(255)")>
    Public Property etrUser() As String
        Get
            Return Me._etrUser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._etrUser, value) = False) Then
                Me.SendPropertyChanging()
                Me._etrUser = value
                Me.SendPropertyChanged("etrUser")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8000) is the widest column in this class, and this setter does not check its length.
    ''' Oversized text only fails when the database receives it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_etrSQL", DbType:="VarChar(8000)")>
    Public Property etrSQL() As String
        Get
            Return Me._etrSQL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._etrSQL, value) = False) Then
                Me.SendPropertyChanging()
                Me._etrSQL = value
                Me.SendPropertyChanged("etrSQL")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called by each etr setter just before the field is written. It uses the shared empty-name
    ''' arguments, as tblReligionen does.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new argument object is built per call so each event carries its own property name. If no
    ''' handler is attached, RaiseEvent does nothing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
