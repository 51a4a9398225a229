' Defines LINQ to SQL entity classes for two database tables, and each class reports its edits
' through INotifyPropertyChanging and INotifyPropertyChanged. Every column setter compares the new
' value with the stored one, raises PropertyChanging, writes the field and then raises
' PropertyChanged, so assigning an equal value leaves the entity unmarked. tblkommunikation holds
' one tblpersonen through an EntityRef and keeps kom_perid in step with it. tblArbeitsbereiche
' holds two EntitySets whose attach and detach callbacks set or clear each child's back reference
' whenever the set gains or loses an item.
Option Strict Off
Option Explicit On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


<Table(Name:="dbo.tblkommunikation")> _
Public Class tblkommunikation
    Implements INotifyPropertyChanging, INotifyPropertyChanged


#Region "Private fields for all columns in the table"
    ''' <summary>
    ''' Identity primary key generated by the database; AutoSync.OnInsert reads the generated value
    ''' back into this field after an insert.
    ''' </summary>
    Private _komid As Integer

    Private _komtyp As String

    Private _komeintrag As String

    ''' <summary>
    ''' Key matched against tblpersonen.perid; while a person is loaded or assigned, only the
    ''' association setter changes it.
    ''' </summary>
    Private _kom_perid As Integer

    ''' <summary>
    ''' A Nullable compared with Equals, so assigning Nothing over Nothing counts as unchanged and
    ''' raises no events.
    ''' </summary>
    Private _kompriorität As System.Nullable(Of Integer)

    Private _komShowOn As System.Nullable(Of Boolean)

    Private _komShowOnPrint As System.Nullable(Of Boolean)
#End Region

#Region "Private fields for all associations in the table"
    Private _tblpersonen As EntityRef(Of tblpersonen)
#End Region

    Public Sub New()

        ' Starts with no loaded or assigned person, so kom_perid may be set directly until
        ' tblpersonen is loaded or assigned.
        _tblpersonen = New EntityRef(Of tblpersonen)()

    End Sub


#Region "Public properties that map to the columns of the table"
    <Column(Storage:="_komid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property komid() As Integer
        Get
            Return _komid
        End Get
        Set(ByVal value As Integer)

            ' Assigning the same value returns without events, so the entity is not marked as
            ' modified.
            If ((_komid = value)) = False Then

                ' Raised before the field is written, so a listener can still read the old value.
                SendPropertyChanging()

                _komid = value

                SendPropertyChanged("komid")


            End If

        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.WhenChanged includes this column in the optimistic concurrency check only when
    ''' it was modified.
    ''' </summary>
    <Column(Storage:="_komtyp", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property komtyp() As String
        Get
            Return _komtyp
        End Get
        Set(ByVal value As String)

            ' The shared String.Equals accepts Nothing on either side; Nothing and an empty string
            ' count as different.
            If (String.Equals(_komtyp, value) = False) Then

                SendPropertyChanging()

                _komtyp = value

                SendPropertyChanged("komtyp")


            End If

        End Set
    End Property

    <Column(Storage:="_komeintrag", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property komeintrag() As String
        Get
            Return _komeintrag
        End Get
        Set(ByVal value As String)

            If (String.Equals(_komeintrag, value) = False) Then

                SendPropertyChanging()

                _komeintrag = value

                SendPropertyChanged("komeintrag")


            End If

        End Set
    End Property

    <Column(Storage:="_kom_perid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property kom_perid() As Integer
        Get
            Return _kom_perid
        End Get
        Set(ByVal value As Integer)

            If ((_kom_perid = value)) = False Then

                ' The key must agree with the person reference: once a person is loaded or
                ' assigned, changing the key directly throws before any event fires, for example
                ' setting 7 while the reference holds person 3.
                If _tblpersonen.HasLoadedOrAssignedValue Then

                    Throw New ForeignKeyReferenceAlreadyHasValueException()

                End If

                SendPropertyChanging()

                _kom_perid = value

                SendPropertyChanged("kom_perid")


            End If

        End Set
    End Property

    <Column(Storage:="_kompriorität", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property kompriorität() As System.Nullable(Of Integer)
        Get
            Return _kompriorität
        End Get
        Set(ByVal value As System.Nullable(Of Integer))

            If (_kompriorität.Equals(value) = False) Then

                SendPropertyChanging()

                _kompriorität = value

                SendPropertyChanged("kompriorität")


            End If

        End Set
    End Property

    ''' <summary>
    ''' The property name differs from the storage field, so the change event names komShowOnScreen
    ''' while the column maps through _komShowOn.
    ''' </summary>
    <Column(Storage:="_komShowOn", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property komShowOnScreen() As System.Nullable(Of Boolean)
        Get
            Return _komShowOn
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))

            If (_komShowOn.Equals(value) = False) Then

                SendPropertyChanging()

                _komShowOn = value

                SendPropertyChanged("komShowOnScreen")


            End If

        End Set
    End Property

    <Column(Storage:="_komShowOnPrint", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property komShowOnPrint() As System.Nullable(Of Boolean)
        Get
            Return _komShowOnPrint
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))

            If (_komShowOnPrint.Equals(value) = False) Then

                SendPropertyChanging()

                _komShowOnPrint = value

                SendPropertyChanged("komShowOnPrint")


            End If

        End Set
    End Property

#End Region

#Region "Public properties that map to the associations of the table"
    ''' <summary>
    ''' IsForeignKey marks this side as holding the key: kom_perid is matched to perid of the
    ''' referenced person.
    ''' </summary>
    <Association(Name:="tblpersonen_tblkommunikation", Storage:="_tblpersonen", ThisKey:="kom_perid", OtherKey:="perid", IsForeignKey:=True)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return _tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)

            ' Kept so the old person can drop this entry from its collection.
            Dim previousValue As tblpersonen = _tblpersonen.Entity

            ' Also runs when the value is equal but nothing was ever loaded or assigned, so
            ' assigning Nothing first marks the reference as assigned and zeroes the key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (_tblpersonen.HasLoadedOrAssignedValue = False)) Then

                SendPropertyChanging()

                If (Not (previousValue Is Nothing)) Then

                    ' Cleared before Remove. If the collection's detach handler sets this property
                    ' back to Nothing, as the handlers in tblArbeitsbereiche do for their
                    ' children, the re-entrant call finds the value unchanged and returns.
                    _tblpersonen.Entity = Nothing

                    previousValue.tblkommunikation.Remove(Me)

                End If

                ' Stored before Add for the same reason: a re-entrant assignment of the same
                ' person is then a no-op.
                _tblpersonen.Entity = value

                If (Not (value) Is Nothing) Then

                    value.tblkommunikation.Add(Me)

                    ' Copies the person's key, so kom_perid always follows the reference.
                    _kom_perid = value.perid

                Else

                    ' CType(Nothing, Integer) is 0; the column is NOT NULL, so unlinking leaves
                    ' the key at 0.
                    _kom_perid = CType(Nothing, Integer)

                End If

                SendPropertyChanged("tblpersonen")


            End If

        End Set
    End Property

#End Region

#Region "Notify property changing support"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Protected Overridable Sub SendPropertyChanging()

        ' PropertyChangingEvent is the hidden field behind the event; with no handlers, nothing is
        ' raised.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then

            ' Reuses one shared args object with an empty property name instead of allocating a
            ' new one on every change.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)

        End If

    End Sub

#End Region

#Region "Notify property changed support"
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])

        If ((Me.PropertyChangedEvent Is Nothing) = False) Then

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))

        End If

    End Sub

#End Region

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs([String].Empty)

End Class

''' <summary>
''' Parent side of two one-to-many associations; the children keep the key columns.
''' </summary>
<Table(Name:="dbo.tblArbeitsbereiche")> _
Public Class tblArbeitsbereiche
    Implements INotifyPropertyChanging, INotifyPropertyChanged


#Region "Private fields for all columns in the table"
    Private _berid As Integer

    Private _bername As String
#End Region

#Region "Private fields for all associations in the table"
    Private _tblMitarbeiterArbeitsbereiche As EntitySet(Of tblMitarbeiterArbeitsbereiche)

    Private _tblleistungen As EntitySet(Of tblleistungen)
#End Region

    Public Sub New()

        ' Passing the callbacks makes each Add or Remove on the set run attach or detach for that
        ' child.
        _tblMitarbeiterArbeitsbereiche = New EntitySet(Of tblMitarbeiterArbeitsbereiche)(New Action(Of tblMitarbeiterArbeitsbereiche)(AddressOf attach_tblMitarbeiterArbeitsbereiche), New Action(Of tblMitarbeiterArbeitsbereiche)(AddressOf detach_tblMitarbeiterArbeitsbereiche))

        _tblleistungen = New EntitySet(Of tblleistungen)(New Action(Of tblleistungen)(AddressOf attach_tblleistungen), New Action(Of tblleistungen)(AddressOf detach_tblleistungen))

    End Sub


#Region "Public properties that map to the columns of the table"
    <Column(Storage:="_berid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property berid() As Integer
        Get
            Return _berid
        End Get
        Set(ByVal value As Integer)

            If ((_berid = value)) = False Then

                SendPropertyChanging()

                _berid = value

                SendPropertyChanged("berid")


            End If

        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False matches the NOT NULL column, so the mapping does not expect Nothing here.
    ''' </summary>
    <Column(Storage:="_bername", DbType:="VarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property bername() As String
        Get
            Return _bername
        End Get
        Set(ByVal value As String)

            If (String.Equals(_bername, value) = False) Then

                SendPropertyChanging()

                _bername = value

                SendPropertyChanged("bername")


            End If

        End Set
    End Property

#End Region

#Region "Public properties that map to the associations of the table"
    ''' <summary>
    ''' Children are matched by their mtt_berid column against berid; without IsForeignKey, the key
    ''' lives on the child.
    ''' </summary>
    <Association(Name:="tblArbeitsbereiche_tblMitarbeiterArbeitsbereiche", Storage:="_tblMitarbeiterArbeitsbereiche", ThisKey:="berid", OtherKey:="mtt_berid")> _
     Public Property tblMitarbeiterArbeitsbereiche() As EntitySet(Of tblMitarbeiterArbeitsbereiche)
        Get
            Return Me._tblMitarbeiterArbeitsbereiche
        End Get
        Set(ByVal value As EntitySet(Of tblMitarbeiterArbeitsbereiche))
            ' Assign replaces the contents of the existing set rather than the instance, so the
            ' callbacks wired in New stay in place.
            Me._tblMitarbeiterArbeitsbereiche.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Children are matched by their lst_berID column against berid.
    ''' </summary>
    <Association(Name:="tblArbeitsbereiche_tblleistungen", Storage:="_tblleistungen", ThisKey:="berid", OtherKey:="lst_berID")> _
    Public Property tblleistungen() As EntitySet(Of tblleistungen)
        Get
            Return Me._tblleistungen
        End Get
        Set(ByVal value As EntitySet(Of tblleistungen))
            Me._tblleistungen.Assign(value)
        End Set
    End Property

#End Region

#Region "Notify property changing support"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Protected Overridable Sub SendPropertyChanging()

        If ((Me.PropertyChangingEvent Is Nothing) = False) Then

            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)

        End If

    End Sub

#End Region

#Region "Notify property changed support"
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])

        If ((Me.PropertyChangedEvent Is Nothing) = False) Then

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))

        End If

    End Sub

#End Region

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs([String].Empty)

#Region "Attachment handlers for all associations in the table"
    Private Sub attach_tblMitarbeiterArbeitsbereiche(entity As tblMitarbeiterArbeitsbereiche)

        ' The parent is notified before the child's back reference changes.
        SendPropertyChanging()

        ' Points the new child at this parent, keeping both sides of the link consistent.
        entity.tblArbeitsbereiche = Me

    End Sub

    Private Sub detach_tblMitarbeiterArbeitsbereiche(entity As tblMitarbeiterArbeitsbereiche)

        SendPropertyChanging()

        ' Clears the removed child's back reference, so it no longer points at this parent.
        entity.tblArbeitsbereiche = Nothing

    End Sub

    Private Sub attach_tblleistungen(entity As tblleistungen)

        SendPropertyChanging()

        entity.tblArbeitsbereiche = Me

    End Sub

    Private Sub detach_tblleistungen(entity As tblleistungen)

        ' As with the other set, the parent is notified first and then the child is unlinked.
        SendPropertyChanging()

        entity.tblArbeitsbereiche = Nothing

    End Sub
#End Region

End Class
