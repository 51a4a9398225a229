' Maps two database tables, dbo.tblFilter and dbo.tblKassenStatus, to LINQ to SQL entity classes,
' with one property per column. Each setter stores a new value only when it differs from the
' current one. It raises PropertyChanging before the store and PropertyChanged after it, which is
' how a DataContext tracks the entity and captures original values before an update.
' tblKassenStatus also holds the one-to-many link to tblPatienten rows in an EntitySet. The set's
' attach and detach callbacks keep each patient's back-reference pointing at the owning status.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblFilter")> _
Public Class tblFilter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise of every tblFilter, so no arguments
    ''' object is allocated per change; its property name is empty because SendPropertyChanging
    ''' takes no name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _filid As Integer
    
    Private _filControl As String
    
    Private _filName As String
    
    ''' <summary>
    ''' Nullable because the Int column allows NULL, so a row with no sort value reads back as
    ''' Nothing rather than 0.
    ''' </summary>
    Private _filSort As System.Nullable(Of Integer)
    
    Private _filFilter As String
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Identity primary key: the database assigns it on insert, and AutoSync.OnInsert copies the
    ''' generated number back into _filid after the insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_filid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DBType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property filid() As Integer
        Get
            Return Me._filid
        End Get
        Set
            ' Assigning the value already held raises no events, so the entity is not marked as
            ' changed; Changing must come before the store so the tracker sees the old value.
            If ((Me._filid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._filid = value
                Me.SendPropertyChanged("filid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is NOT NULL, so leaving this as Nothing lets the object exist but fails when the
    ''' row is written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_filControl", DBType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property filControl() As String
        Get
            Return Me._filControl
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side: Nothing equals Nothing, but
            ' Nothing versus "" counts as a change.
            If (String.Equals(Me._filControl, value) = false) Then
                Me.SendPropertyChanging
                Me._filControl = value
                Me.SendPropertyChanged("filControl")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_filName", DBType:="VarChar(50)")>  _
    Public Property filName() As String
        Get
            Return Me._filName
        End Get
        Set
            If (String.Equals(Me._filName, value) = false) Then
                Me.SendPropertyChanging
                Me._filName = value
                Me.SendPropertyChanged("filName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_filSort", DBType:="Int")>  _
    Public Property filSort() As System.Nullable(Of Integer)
        Get
            Return Me._filSort
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and never throws on an empty
            ' _filSort; for example, Nothing versus 5 is a change, while 5 versus 5 is not.
            If (Me._filSort.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._filSort = value
                Me.SendPropertyChanged("filSort")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_filFilter", DBType:="VarChar(1000)")>  _
    Public Property filFilter() As String
        Get
            Return Me._filFilter
        End Get
        Set
            If (String.Equals(Me._filFilter, value) = false) Then
                Me.SendPropertyChanging
                Me._filFilter = value
                Me.SendPropertyChanged("filFilter")
            End If
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate field VB creates for the event; it is
        ' Nothing while no handler, such as a DataContext, is subscribed.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing side, each call builds fresh arguments carrying the property name, so
    ''' listeners know which column changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblKassenStatus")> _
Public Class tblKassenStatus
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _kstid As Integer
    
    Private _kstStatus As String
    
    Private _kstAktiv As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Holds the patient rows whose pat_kstid refers to this status's kstid.
    ''' </summary>
    Private _tblPatienten As EntitySet(Of tblPatienten)
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        ' Built in the constructor so the tblPatienten getter never returns Nothing; the two
        ' callbacks run whenever a patient is added to or removed from the set.
        Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_kstid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DBType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property kstid() As Integer
        Get
            Return Me._kstid
        End Get
        Set
            If ((Me._kstid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._kstid = value
                Me.SendPropertyChanged("kstid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_kstStatus", DBType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property kstStatus() As String
        Get
            Return Me._kstStatus
        End Get
        Set
            If (String.Equals(Me._kstStatus, value) = false) Then
                Me.SendPropertyChanging
                Me._kstStatus = value
                Me.SendPropertyChanged("kstStatus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_kstAktiv", DBType:="Bit")>  _
    Public Property kstAktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._kstAktiv
        End Get
        Set
            ' True, False and Nothing are three distinct states here, so changing Nothing to False
            ' raises both events.
            If (Me._kstAktiv.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._kstAktiv = value
                Me.SendPropertyChanged("kstAktiv")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' One status has many patients, matched on this kstid equal to each patient's pat_kstid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKassenStatus_tblPatienten", Storage:="_tblPatienten", ThisKey:="kstid", OtherKey:="pat_kstid")>  _
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set
            ' Assign copies the given items into the existing set instead of replacing the
            ' instance, so the attach and detach callbacks stay wired and fire for each patient
            ' added or dropped.
            Me._tblPatienten.Assign(value)
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Runs when a patient joins the set: this status first signals a change, then sets the
    ''' patient's reference to itself so both sides of the link agree.
    ''' </summary>
    Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging
        entity.tblKassenStatus = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a patient leaves the set and clears its reference, so the patient no longer points
    ''' at this status.
    ''' </summary>
    Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging
        entity.tblKassenStatus = Nothing
    End Sub
End Class
