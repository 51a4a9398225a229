' Maps rows of the dbo.tblVerlauf table to objects for LINQ to SQL and adds a few display values
' computed from related records. Every mapped setter raises PropertyChanging before and
' PropertyChanged after a real change, which is how a DataContext notices edits. Raw foreign-key
' integers are locked once their association holds an entity, and each association setter keeps
' both sides in step by moving this row between the related entities' tblVerlauf collections and
' copying the key. The unmapped properties at the end build an employee or group label and a
' service text from these associations and from a group record fetched on demand.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
''' <summary>
''' The Table attribute binds the class to dbo.tblVerlauf; only members with Column or Association
''' attributes take part in loading and saving.
''' </summary>
<Table(Name:="dbo.tblVerlauf")> _
Public Class tblVerlauf
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared PropertyChangingEventArgs with an empty property name is reused for every
    ''' change, so no object is allocated per setter call; listeners learn which property changed
    ''' only from PropertyChanged.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each Column attribute below names one of these fields as its Storage, so LINQ to SQL writes
    ''' loaded values straight into the field, bypassing the setters, their guards and their
    ''' notifications.
    ''' </summary>
    Private _vlfid As Integer

    Private _vlf_lstID As Integer

    Private _vlf_patid As Integer

    Private _vlf_mitid As Integer

    Private _vlfDatumVon As System.Nullable(Of Date)

    Private _vlfZeitPatient As System.Nullable(Of Decimal)

    Private _vlfZeitAngehoerige As System.Nullable(Of Decimal)

    Private _vlfZeitSystemisch As System.Nullable(Of Decimal)

    Private _vlfBeschreibung As String

    Private _vlfKilometer As System.Nullable(Of Decimal)

    Private _vlfKommentar As String

    Private _vlfHausbesuch As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Unlike _vlfDatumVon this end date is not nullable, so it holds the default Date value until
    ''' it is set or loaded.
    ''' </summary>
    Private _vlfDatumBis As Date

    Private _vlfFahrtZeit As System.Nullable(Of Decimal)

    Private _vlfIstRufBereitschaft As System.Nullable(Of Boolean)

    Private _vlf_gvlid As System.Nullable(Of Integer)

    Private _vlfGruppenSortierung As System.Nullable(Of Integer)

    ''' <summary>
    ''' Holders for the five foreign-key associations; two pairs share one key field: tblMitarbeiter
    ''' and viwMitabeiter both use vlf_mitid, and tblleistungen and viwLeistungen both use
    ''' vlf_lstID.
    ''' </summary>
    Private _tblMitarbeiter As EntityRef(Of tblMitarbeiter)

    Private _tblPatienten As EntityRef(Of tblPatienten)

    Private _viwMitabeiter As EntityRef(Of viwMitabeiter)

    Private _tblleistungen As EntityRef(Of tblleistungen)

    Private _viwLeistungen As EntityRef(Of viwLeistungen)

    ''' <summary>
    ''' These fields have no Column attribute and are never persisted; they only hold the latest
    ''' result of the computed properties at the end of the class.
    ''' </summary>
    Private _mitName As String
    Private _lstBezeichnung As String
    Private _istTeilnehmerSeite As Boolean
    Private _tblGruppenVerlauf As tblGruppenVerlauf

    ''' <summary>
    ''' Every EntityRef starts empty, so HasLoadedOrAssignedValue is False and the raw key setters
    ''' may still change their key on a fresh instance.
    ''' </summary>
    Public Sub New()
        Me._tblMitarbeiter = New EntityRef(Of tblMitarbeiter)
        Me._tblPatienten = New EntityRef(Of tblPatienten)
        Me._viwMitabeiter = New EntityRef(Of viwMitabeiter)
        Me._tblleistungen = New EntityRef(Of tblleistungen)
        Me._viwLeistungen = New EntityRef(Of viwLeistungen)
    End Sub

    ''' <summary>
    ''' The database assigns the identity value; AutoSync.OnInsert has LINQ to SQL read it back into
    ''' _vlfid after an insert is submitted, so a new, unsaved instance holds 0.
    ''' </summary>
    <Column(Storage:="_vlfid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property vlfid() As Integer
        Get
            Return Me._vlfid
        End Get
        Set(ByVal value As Integer)
            ' The pattern shared by all column setters: nothing happens for an equal value,
            ' otherwise PropertyChanging comes first so a tracking DataContext can record the
            ' original state, then the field is stored and PropertyChanged names the property.
            ' Skipping equal values keeps an unchanged row from being marked modified.
            If ((Me._vlfid = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._vlfid = value
                Me.SendPropertyChanged("vlfid")
            End If

        End Set
    End Property

    ''' <summary>
    ''' With UpdateCheck.WhenChanged this column joins the optimistic concurrency check of an UPDATE
    ''' only when its value was changed on this instance.
    ''' </summary>
    <Column(Storage:="_vlf_lstID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlf_lstID() As Integer
        Get
            Return Me._vlf_lstID
        End Get
        Set(ByVal value As Integer)
            If ((Me._vlf_lstID = value) _
                        = False) Then
                ' Once either service association holds an entity, the key may change only through
                ' that association; for example, after tblleistungen has been read and loaded,
                ' setting vlf_lstID to another number throws instead of leaving the key and the
                ' loaded entity out of step.
                If (Me._tblleistungen.HasLoadedOrAssignedValue OrElse Me._viwLeistungen.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()

                End If

                Me.SendPropertyChanging()
                Me._vlf_lstID = value
                Me.SendPropertyChanged("vlf_lstID")
            End If

        End Set
    End Property

    <Column(Storage:="_vlf_patid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlf_patid() As Integer
        Get
            Return Me._vlf_patid
        End Get
        Set(ByVal value As Integer)
            If ((Me._vlf_patid = value) _
                        = False) Then
                ' The same lock for the patient key: after tblPatienten is loaded or assigned,
                ' change the patient through that association.
                If (Me._tblPatienten.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()

                End If

                Me.SendPropertyChanging()
                Me._vlf_patid = value
                Me.SendPropertyChanged("vlf_patid")
            End If

        End Set
    End Property

    <Column(Storage:="_vlf_mitid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlf_mitid() As Integer
        Get
            Return Me._vlf_mitid
        End Get
        Set(ByVal value As Integer)
            If ((Me._vlf_mitid = value) _
                        = False) Then
                ' Both employee associations share this key, so a value in either one blocks
                ' direct changes.
                If (Me._tblMitarbeiter.HasLoadedOrAssignedValue OrElse Me._viwMitabeiter.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()

                End If

                Me.SendPropertyChanging()
                Me._vlf_mitid = value
                Me.SendPropertyChanged("vlf_mitid")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfDatumVon", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfDatumVon() As System.Nullable(Of Date)
        Get
            Return Me._vlfDatumVon
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals counts two Nothing values as equal and Nothing against a date as
            ' different, so clearing a set date is reported as a change.
            If (Me._vlfDatumVon.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfDatumVon = value
                Me.SendPropertyChanged("vlfDatumVon")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfZeitPatient", DbType:="Decimal(16,2)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfZeitPatient() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfZeitPatient
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale, so setting 1.50 where 1.5 is stored counts as
            ' unchanged and raises no events.
            If (Me._vlfZeitPatient.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfZeitPatient = value
                Me.SendPropertyChanged("vlfZeitPatient")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfZeitAngehoerige", DbType:="Decimal(16,2)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfZeitAngehoerige() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfZeitAngehoerige
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfZeitAngehoerige.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfZeitAngehoerige = value
                Me.SendPropertyChanged("vlfZeitAngehoerige")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfZeitSystemisch", DbType:="Decimal(16,2)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfZeitSystemisch() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfZeitSystemisch
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfZeitSystemisch.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfZeitSystemisch = value
                Me.SendPropertyChanged("vlfZeitSystemisch")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfBeschreibung", DbType:="VarChar(MAX)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfBeschreibung() As String
        Get
            Return Me._vlfBeschreibung
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive and accepts Nothing on either side, so a
            ' change in letter case alone counts as a change.
            If (String.Equals(Me._vlfBeschreibung, value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfBeschreibung = value
                Me.SendPropertyChanged("vlfBeschreibung")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Stored with one decimal place in the database, unlike the time columns, which keep two.
    ''' </summary>
    <Column(Storage:="_vlfKilometer", DbType:="Decimal(16,1)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfKilometer() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfKilometer
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfKilometer.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfKilometer = value
                Me.SendPropertyChanged("vlfKilometer")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfKommentar", DbType:="VarChar(MAX)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfKommentar() As String
        Get
            Return Me._vlfKommentar
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._vlfKommentar, value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfKommentar = value
                Me.SendPropertyChanged("vlfKommentar")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfHausbesuch", DbType:="bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfHausbesuch() As System.Nullable(Of Boolean)
        Get
            Return Me._vlfHausbesuch
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._vlfHausbesuch.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfHausbesuch = value
                Me.SendPropertyChanged("vlfHausbesuch")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfDatumBis", DbType:="Datetime", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfDatumBis() As Date
        Get
            Return Me._vlfDatumBis
        End Get
        Set(ByVal value As Date)
            ' Date.Compare looks only at ticks and ignores Kind, so two dates with the same ticks
            ' but a different Kind count as unchanged.
            If (Date.Compare(Me._vlfDatumBis, value) <> 0) Then
                Me.SendPropertyChanging()
                Me._vlfDatumBis = value
                Me.SendPropertyChanged("vlfDatumBis")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfFahrtZeit", DbType:="Decimal(16,2)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfFahrtZeit() As System.Nullable(Of Decimal)
        Get
            Return Me._vlfFahrtZeit
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._vlfFahrtZeit.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfFahrtZeit = value
                Me.SendPropertyChanged("vlfFahrtZeit")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfIstRufBereitschaft", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vlfIstRufBereitschaft() As System.Nullable(Of Boolean)
        Get
            Return Me._vlfIstRufBereitschaft
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._vlfIstRufBereitschaft.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfIstRufBereitschaft = value
                Me.SendPropertyChanged("vlfIstRufBereitschaft")
            End If

        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never keeps the group link and sort order out of the concurrency check; no
    ''' association maps this column, so unlike the other key fields it has no lock and may always
    ''' be set directly.
    ''' </summary>
    <Column(Storage:="_vlf_gvlid", DbType:="INT", UpdateCheck:=UpdateCheck.Never)> _
    Public Property vlf_gvlid() As System.Nullable(Of Integer)
        Get
            Return Me._vlf_gvlid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vlf_gvlid.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlf_gvlid = value
                Me.SendPropertyChanged("vlf_gvlid")
            End If

        End Set
    End Property

    <Column(Storage:="_vlfGruppenSortierung", DbType:="INT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property vlfGruppenSortierung() As System.Nullable(Of Integer)
        Get
            Return Me._vlfGruppenSortierung
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vlfGruppenSortierung.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._vlfGruppenSortierung = value
                Me.SendPropertyChanged("vlfGruppenSortierung")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The pattern shared by all association setters: it proceeds when the entity differs or when
    ''' nothing was loaded or assigned yet, so even assigning Nothing to an unloaded reference marks
    ''' it as assigned. The old parent loses this row from its tblVerlauf collection, the new parent
    ''' gains it, and the key is copied. For example, moving a row from employee 3 to employee 7
    ''' removes it from 3's collection, adds it to 7's and sets _vlf_mitid to 7.
    ''' </summary>
    <Association(Name:="tblMitarbeiter_tblVerlauf", Storage:="_tblMitarbeiter", ThisKey:="vlf_mitid", OtherKey:="mitid", IsForeignKey:=True)> _
    Public Property tblMitarbeiter() As tblMitarbeiter
        Get
            Return Me._tblMitarbeiter.Entity
        End Get
        Set(ByVal value As tblMitarbeiter)
            Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove, so this side already reads as
                    ' detached while the old parent's collection is updated.
                    Me._tblMitarbeiter.Entity = Nothing
                    previousValue.tblVerlauf.Remove(Me)
                End If

                Me._tblMitarbeiter.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerlauf.Add(Me)
                    ' The key is written to the backing field, not through vlf_mitid, whose lock
                    ' would throw because this association now holds a value; no vlf_mitid
                    ' notification is raised.
                    Me._vlf_mitid = value.mitid
                Else
                    ' CType(Nothing, Integer) is 0, so detaching leaves a key of 0 in this NOT
                    ' NULL column until another association or the key setter supplies one.
                    Me._vlf_mitid = CType(Nothing, Integer)
                End If

                Me.SendPropertyChanged("tblMitarbeiter")
            End If

        End Set
    End Property

    <Association(Name:="tblPatienten_tblVerlauf", Storage:="_tblPatienten", ThisKey:="vlf_patid", OtherKey:="patid", IsForeignKey:=True)> _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set(ByVal value As tblPatienten)
            Dim previousValue As tblPatienten = Me._tblPatienten.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPatienten.Entity = Nothing
                    previousValue.tblVerlauf.Remove(Me)
                End If

                Me._tblPatienten.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerlauf.Add(Me)
                    Me._vlf_patid = value.patid
                Else
                    Me._vlf_patid = CType(Nothing, Integer)
                End If

                Me.SendPropertyChanged("tblPatienten")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Shares vlf_mitid with tblMitarbeiter; assigning one does not touch the other's EntityRef,
    ''' and the key follows whichever of the two was assigned last.
    ''' </summary>
    <Association(Name:="viwMitabeiter_tblVerlauf", Storage:="_viwMitabeiter", ThisKey:="vlf_mitid", OtherKey:="mitid", IsForeignKey:=True)> _
    Public Property viwMitabeiter() As viwMitabeiter
        Get
            Return Me._viwMitabeiter.Entity
        End Get
        Set(ByVal value As viwMitabeiter)
            Dim previousValue As viwMitabeiter = Me._viwMitabeiter.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._viwMitabeiter.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._viwMitabeiter.Entity = Nothing
                    previousValue.tblVerlauf.Remove(Me)
                End If

                Me._viwMitabeiter.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerlauf.Add(Me)
                    Me._vlf_mitid = value.mitid
                Else
                    Me._vlf_mitid = CType(Nothing, Integer)
                End If

                Me.SendPropertyChanged("viwMitabeiter")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the service association; its key field vlf_lstID is shared with
    ''' viwLeistungen, so the last of the two assigned decides it.
    ''' </summary>
    <Association(Name:="tblleistungen_tblVerlauf", Storage:="_tblleistungen", ThisKey:="vlf_lstID", OtherKey:="lstid", IsForeignKey:=True)> _
    Public Property tblleistungen() As tblleistungen
        Get
            Return Me._tblleistungen.Entity
        End Get
        Set(ByVal value As tblleistungen)
            Dim previousValue As tblleistungen = Me._tblleistungen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblleistungen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblleistungen.Entity = Nothing
                    previousValue.tblVerlauf.Remove(Me)
                End If

                Me._tblleistungen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerlauf.Add(Me)
                    Me._vlf_lstID = value.lstid
                Else
                    Me._vlf_lstID = CType(Nothing, Integer)
                End If

                Me.SendPropertyChanged("tblleistungen")
            End If

        End Set
    End Property

    <Association(Name:="viwLeistungen_tblVerlauf", Storage:="_viwLeistungen", ThisKey:="vlf_lstID", OtherKey:="lstid", IsForeignKey:=True)> _
    Public Property viwLeistungen() As viwLeistungen
        Get
            Return Me._viwLeistungen.Entity
        End Get
        Set(ByVal value As viwLeistungen)
            Dim previousValue As viwLeistungen = Me._viwLeistungen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._viwLeistungen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._viwLeistungen.Entity = Nothing
                    previousValue.tblVerlauf.Remove(Me)
                End If

                Me._viwLeistungen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerlauf.Add(Me)
                    Me._vlf_lstID = value.lstid
                Else
                    Me._vlf_lstID = CType(Nothing, Integer)
                End If

                Me.SendPropertyChanged("viwLeistungen")
            End If

        End Set
    End Property
#Region "Notification Events"
    ''' <summary>
    ''' A DataContext that tracks this object subscribes to both events; the Changing event is what
    ''' lets it take a snapshot before the first edit.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate Visual Basic generates for the event; it
        ' is Nothing while no handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' MemberwiseClone makes a shallow copy: the clone shares the related entity objects, the
    ''' cached strings and group record, and the handlers attached to both events at the time of
    ''' cloning.
    ''' </summary>
    Public Function NewClone() As tblVerlauf
        Return DirectCast(Me.MemberwiseClone, tblVerlauf)
    End Function


    ''' <summary>
    ''' An unmapped flag that callers set; only mitName reads it, to show the employee name instead
    ''' of the group text.
    ''' </summary>
    Public Property istTeilNehmerSeite As Boolean
        Get
            Return _istTeilnehmerSeite
        End Get
        Set(value As Boolean)
            _istTeilnehmerSeite = value
        End Set
    End Property

    ''' <summary>
    ''' The employee view's perName is the default label. A row is labelled with its group text only
    ''' if it has a sort order of exactly 0, is not on the participant side and a group record is
    ''' found; for example, a sort order of 0 and vlf_gvlid 12 with a matching group give gvlText,
    ''' while a sort order of 1 or Nothing keeps perName.
    ''' </summary>
    Public ReadOnly Property mitName As String
        Get
            _mitName = Me.viwMitabeiter.perName
            If Me._vlfGruppenSortierung.HasValue Then
                ' AndAlso stops early, so the database query behind tblGruppenVerlauf runs only
                ' when the first two tests pass; that read also fills _tblGruppenVerlauf, which
                ' the next line uses directly.
                If Me._vlfGruppenSortierung = 0 AndAlso istTeilNehmerSeite = False AndAlso Me.tblGruppenVerlauf IsNot Nothing Then
                    _mitName = _tblGruppenVerlauf.gvlText
                End If
            End If
            Return _mitName
        End Get
    End Property

    ''' <summary>
    ''' Reads the service text through the tblleistungen association, which may first load the
    ''' related row through the DataContext that loaded this one.
    ''' </summary>
    Public ReadOnly Property lstBezeichnung As String
        Get
            _lstBezeichnung = Me.tblleistungen.lsttext
            Return _lstBezeichnung
        End Get
    End Property


    ''' <summary>
    ''' Each read rebuilds the cached group record: with no vlf_gvlid it is Nothing, otherwise a new
    ''' PersonenDataContext queries tblGruppenVerlauf for the matching gvlid and takes the first
    ''' match, or Nothing if none exists. Because the query runs again on every read, repeated reads
    ''' cost a round trip each, and the returned entity belongs to that new context, not to the one
    ''' tracking this row.
    ''' </summary>
    Public ReadOnly Property tblGruppenVerlauf As tblGruppenVerlauf
        Get
            If Not Me.vlf_gvlid.HasValue Then
                _tblGruppenVerlauf = Nothing
            Else
                Dim db As New PersonenDataContext()
                _tblGruppenVerlauf = (From grp In db.tblGruppenVerlauf Where grp.gvlid = Me.vlf_gvlid).FirstOrDefault
            End If

            Return _tblGruppenVerlauf
        End Get

    End Property

End Class
