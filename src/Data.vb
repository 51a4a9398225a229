' Maps three lookup tables and one database view to LINQ to SQL entity classes. The three table
' classes raise PropertyChanging before and PropertyChanged after each column write, and they skip
' writes that leave the value unchanged, so a DataContext can snapshot original values and flag
' only real edits. Each one-to-many association is an EntitySet built with attach and detach
' callbacks, and those callbacks set or clear the child's back-reference. The view class has no
' notifications and no primary key, so it only carries query results.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Parent row for three child tables: its indid is matched against mdd_indid, mdb_indid and
''' rll_indid on the children.
''' </summary>
<Table(Name:="dbo.tblIndikationen")>
Public Class tblIndikationen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every PropertyChanging
    ''' raise, so listeners learn that something will change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _indid As Integer

    Private _indname As String

    ''' <summary>
    ''' These sets are created once in the constructor and never replaced; the property setters
    ''' below only change their contents.
    ''' </summary>
    Private _tblDauerMedikationen As EntitySet(Of tblDauerMedikationen)

    Private _tblBedarfsMedikationen As EntitySet(Of tblBedarfsMedikationen)

    Private _tblRoteListeLight As EntitySet(Of tblRoteListeLight)

    Public Sub New()
        MyBase.New()
        ' EntitySet calls the first callback when an entity is added to the set and the second
        ' when one is removed, and that is how the children's back-references stay in step with
        ' these collections.
        _tblDauerMedikationen = New EntitySet(Of tblDauerMedikationen)(AddressOf Me.attach_tblDauerMedikationen, AddressOf Me.detach_tblDauerMedikationen)
        _tblBedarfsMedikationen = New EntitySet(Of tblBedarfsMedikationen)(AddressOf Me.attach_tblBedarfsMedikationen, AddressOf Me.detach_tblBedarfsMedikationen)
        _tblRoteListeLight = New EntitySet(Of tblRoteListeLight)(AddressOf Me.attach_tblRoteListeLight, AddressOf Me.detach_tblRoteListeLight)
    End Sub

    ''' <summary>
    ''' The database assigns the identity value on insert, and AutoSync.OnInsert writes it back into
    ''' _indid after SubmitChanges, so a new unsaved instance holds 0 until then.
    ''' </summary>
    <Column(Storage:="_indid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>
    Public Property indid() As Integer
        Get
            Return Me._indid
        End Get
        Set(value As Integer)
            ' Writing the current value does nothing, so no events fire and the entity is not
            ' marked modified; setting 5 over 5 is ignored.
            If ((Me._indid = value)  _
                        = False) Then
                ' Changing has to come before the field write so the tracker can capture the old
                ' value; Changed follows with the property name.
                Me.SendPropertyChanging
                Me._indid = value
                Me.SendPropertyChanged("indid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' WhenChanged limits this column's optimistic-concurrency check to updates in which indname
    ''' itself was modified.
    ''' </summary>
    <Column(Storage:="_indname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property indname() As String
        Get
            Return Me._indname
        End Get
        Set(value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing, and two
            ' Nothing values count as equal, so no events fire.
            If ((String.Equals (Me._indname, value) )  _
                        = False) Then
                Me.SendPropertyChanging
                Me._indname = value
                Me.SendPropertyChanged("indname")
            End If
        End Set
    End Property

    <Association(Name:="tblIndikationen_tblDauerMedikationen", Storage:="_tblDauerMedikationen", ThisKey:="indid", OtherKey:="mdd_indid")>
    Public Property tblDauerMedikationen() As EntitySet(Of tblDauerMedikationen)
        Get
            Return Me._tblDauerMedikationen
        End Get
        Set(value As EntitySet(Of tblDauerMedikationen))
            ' Assign fills the existing set with the contents of value rather than replacing the
            ' field, so the same EntitySet and its attach/detach callbacks stay in place.
            Me._tblDauerMedikationen.Assign(value)
        End Set
    End Property

    <Association(Name:="tblIndikationen_tblBedarfsMedikationen", Storage:="_tblBedarfsMedikationen", ThisKey:="indid", OtherKey:="mdb_indid")>
    Public Property tblBedarfsMedikationen() As EntitySet(Of tblBedarfsMedikationen)
        Get
            Return Me._tblBedarfsMedikationen
        End Get
        Set(value As EntitySet(Of tblBedarfsMedikationen))
            Me._tblBedarfsMedikationen.Assign(value)
        End Set
    End Property

    <Association(Name:="tblIndikationen_tblRoteListeLight", Storage:="_tblRoteListeLight", ThisKey:="indid", OtherKey:="rll_indid")>
    Public Property tblRoteListeLight() As EntitySet(Of tblRoteListeLight)
        Get
            Return Me._tblRoteListeLight
        End Get
        Set(value As EntitySet(Of tblRoteListeLight))
            Me._tblRoteListeLight.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the backing delegate VB generates for the PropertyChanging event;
    ''' if nothing has subscribed, nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, each call builds new args carrying the property name, so
    ''' listeners can tell which column changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a child is added to _tblDauerMedikationen: it announces a pending change on this
    ''' parent, then points the child's back-reference at this row.
    ''' </summary>
    Private Sub attach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
        Me.SendPropertyChanging
        entity.tblIndikationen = Me
    End Sub

    ''' <summary>
    ''' Runs when a child leaves the set, and sets the child's back-reference to Nothing so it no
    ''' longer points at this row.
    ''' </summary>
    Private Sub detach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
        Me.SendPropertyChanging
        entity.tblIndikationen = Nothing
    End Sub

    ''' <summary>
    ''' Same attach step for the on-demand set, keeping the child's tblIndikationen pointed at this
    ''' parent.
    ''' </summary>
    Private Sub attach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
        Me.SendPropertyChanging
        entity.tblIndikationen = Me
    End Sub

    Private Sub detach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
        Me.SendPropertyChanging
        entity.tblIndikationen = Nothing
    End Sub

    ''' <summary>
    ''' Same attach step for the tblRoteListeLight children, which are joined through rll_indid.
    ''' </summary>
    Private Sub attach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
        Me.SendPropertyChanging
        entity.tblIndikationen = Me
    End Sub

    Private Sub detach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
        Me.SendPropertyChanging
        entity.tblIndikationen = Nothing
    End Sub
End Class

''' <summary>
''' Lookup table whose rows are referenced by patients through pat_stoid; it uses the same
''' notification and back-reference pattern as tblIndikationen, with a single child collection.
''' </summary>
<Table(Name:="dbo.tblSterbeort")>
Public Class tblSterbeort
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _stoid As Integer

    Private _stoname As String

    Private _tblPatienten As EntitySet(Of tblPatienten)

    Public Sub New()
        MyBase.New()
        _tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
    End Sub

    ''' <summary>
    ''' Identity key filled in by the database on insert and read back by AutoSync; it stays 0 on a
    ''' new instance until it is saved.
    ''' </summary>
    <Column(Storage:="_stoid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>
    Public Property stoid() As Integer
        Get
            Return Me._stoid
        End Get
        Set(value As Integer)
            If ((Me._stoid = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._stoid = value
                Me.SendPropertyChanged("stoid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No UpdateCheck is given here, so LINQ to SQL applies its default (Always) and includes this
    ''' column in concurrency checks on every update.
    ''' </summary>
    <Column(Storage:="_stoname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>
    Public Property stoname() As String
        Get
            Return Me._stoname
        End Get
        Set(value As String)
            ' The equality guard means repeated assignment of the same name produces no
            ' notifications.
            If ((String.Equals (Me._stoname, value) )  _
                        = False) Then
                Me.SendPropertyChanging
                Me._stoname = value
                Me.SendPropertyChanged("stoname")
            End If
        End Set
    End Property

    <Association(Name:="tblSterbeort_tblPatienten", Storage:="_tblPatienten", ThisKey:="stoid", OtherKey:="pat_stoid")>
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set(value As EntitySet(Of tblPatienten))
            ' Swaps the contents while keeping the same set, so adding or removing patients still
            ' runs attach_tblPatienten and detach_tblPatienten.
            Me._tblPatienten.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet on add: it raises this row's changing notification, then sets the
    ''' patient's tblSterbeort to this row.
    ''' </summary>
    Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging
        entity.tblSterbeort = Me
    End Sub

    Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging
        entity.tblSterbeort = Nothing
    End Sub
End Class

''' <summary>
''' Maps a database view: there is no Implements clause, no change notifications and no IsPrimaryKey
''' column, so LINQ to SQL can read these rows but cannot insert, update or delete them.
''' </summary>
<Table(Name:="dbo.viwLeistungsnachweis")>
Public Class viwLeistungsnachweis

    ''' <summary>
    ''' Decimal(10,2) holds up to eight digits before the point and two after; a NULL column value
    ''' arrives as Nothing.
    ''' </summary>
    Private _Zeit As Nullable(Of Decimal)

    ''' <summary>
    ''' The only integer column here, and declared NOT NULL, so it maps to a plain Integer rather
    ''' than Nullable.
    ''' </summary>
    Private _vozID As Integer

    Private _perName1 As String

    Private _perName2 As String

    Private _perstr As String

    Private _perort As String

    Private _perplz As String

    ''' <summary>
    ''' Declared DateTime NOT NULL, so it maps to a non-nullable Date.
    ''' </summary>
    Private _patGeburtstag As Date

    Private _gkvName As String

    Private _patVersichertennummer As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_Zeit", DbType:="Decimal(10,2)")>
    Public Property Zeit() As Nullable(Of Decimal)
        Get
            Return Me._Zeit
        End Get
        Set(value As Nullable(Of Decimal))
            ' Nullable.Equals treats two Nothing values as equal and otherwise compares the
            ' values. The guard only skips redundant writes, because this class raises no events.
            If ((Me._Zeit.Equals(value) = false)  _
                        = True) Then
                Me._Zeit = value
            End If
        End Set
    End Property

    <Column(Storage:="_vozID", DbType:="Int NOT NULL")>
    Public Property vozID() As Integer
        Get
            Return Me._vozID
        End Get
        Set(value As Integer)
            If ((Me._vozID = value)  _
                        = False) Then
                Me._vozID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The columns from here on are nullable VarChar, so any of these strings may be Nothing after
    ''' a query.
    ''' </summary>
    <Column(Storage:="_perName1", DbType:="VarChar(1000)")>
    Public Property perName1() As String
        Get
            Return Me._perName1
        End Get
        Set(value As String)
            If ((String.Equals (Me._perName1, value) )  _
                        = false) Then
                Me._perName1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_perName2", DbType:="VarChar(255)")>
    Public Property perName2() As String
        Get
            Return Me._perName2
        End Get
        Set(value As String)
            If ((String.Equals (Me._perName2, value) )  _
                        = false) Then
                Me._perName2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_perstr", DbType:="VarChar(255)")>
    Public Property perstr() As String
        Get
            Return Me._perstr
        End Get
        Set(value As String)
            If ((String.Equals (Me._perstr, value) )  _
                        = false) Then
                Me._perstr = value
            End If
        End Set
    End Property

    <Column(Storage:="_perort", DbType:="VarChar(255)")>
    Public Property perort() As String
        Get
            Return Me._perort
        End Get
        Set(value As String)
            If ((String.Equals (Me._perort, value) )  _
                        = false) Then
                Me._perort = value
            End If
        End Set
    End Property

    <Column(Storage:="_perplz", DbType:="VarChar(20)")>
    Public Property perplz() As String
        Get
            Return Me._perplz
        End Get
        Set(value As String)
            If ((String.Equals (Me._perplz, value) )  _
                        = false) Then
                Me._perplz = value
            End If
        End Set
    End Property

    <Column(Storage:="_patGeburtstag", DbType:="DateTime NOT NULL")>
    Public Property patGeburtstag() As Date
        Get
            Return Me._patGeburtstag
        End Get
        Set(value As Date)
            ' Compare returns 0 only for identical tick values, so only an identical date and time
            ' is skipped.
            If ((Date.Compare(Me._patGeburtstag, value) = 0)  _
                        = false) Then
                Me._patGeburtstag = value
            End If
        End Set
    End Property

    <Column(Storage:="_gkvName", DbType:="VarChar(255)")>
    Public Property gkvName() As String
        Get
            Return Me._gkvName
        End Get
        Set(value As String)
            If ((String.Equals (Me._gkvName, value) )  _
                        = false) Then
                Me._gkvName = value
            End If
        End Set
    End Property

    <Column(Storage:="_patVersichertennummer", DbType:="VarChar(255)")>
    Public Property patVersichertennummer() As String
        Get
            Return Me._patVersichertennummer
        End Get
        Set(value As String)
            If ((String.Equals (Me._patVersichertennummer, value) )  _
                        = false) Then
                Me._patVersichertennummer = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Status lookup whose rows are referenced by tblVerordnungen through voi_stvid; it follows the
''' same tracking pattern as the other table classes.
''' </summary>
<Table(Name:="dbo.tblVerordnungsstatus")>
Public Class tblVerordnungsstatus
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _stvid As Integer

    Private _stvname As String

    Private _tblVerordnungen As EntitySet(Of tblVerordnungen)

    Public Sub New()
        MyBase.New()
        _tblVerordnungen = New EntitySet(Of tblVerordnungen)(AddressOf Me.attach_tblVerordnungen, AddressOf Me.detach_tblVerordnungen)
    End Sub

    ''' <summary>
    ''' Database-generated primary key, synchronized back after insert through AutoSync.OnInsert.
    ''' </summary>
    <Column(Storage:="_stvid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>
    Public Property stvid() As Integer
        Get
            Return Me._stvid
        End Get
        Set(value As Integer)
            If ((Me._stvid = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._stvid = value
                Me.SendPropertyChanged("stvid")
            End If
        End Set
    End Property

    <Column(Storage:="_stvname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>
    Public Property stvname() As String
        Get
            Return Me._stvname
        End Get
        Set(value As String)
            ' Equal strings, including two Nothing values, skip both notifications.
            If ((String.Equals (Me._stvname, value) )  _
                        = False) Then
                Me.SendPropertyChanging
                Me._stvname = value
                Me.SendPropertyChanged("stvname")
            End If
        End Set
    End Property

    <Association(Name:="tblVerordnungsstatus_tblVerordnungen", Storage:="_tblVerordnungen", ThisKey:="stvid", OtherKey:="voi_stvid")>
    Public Property tblVerordnungen() As EntitySet(Of tblVerordnungen)
        Get
            Return Me._tblVerordnungen
        End Get
        Set(value As EntitySet(Of tblVerordnungen))
            ' Assign keeps the EntitySet created in the constructor, so its callbacks continue to
            ' handle each added or removed prescription.
            Me._tblVerordnungen.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only when at least one handler is attached; every raise reuses the shared empty-name
    ''' args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a prescription joins this status's set, and sets its tblVerordnungsstatus
    ''' reference to this row so both ends agree.
    ''' </summary>
    Private Sub attach_tblVerordnungen(ByVal entity As tblVerordnungen)
        Me.SendPropertyChanging
        entity.tblVerordnungsstatus = Me
    End Sub

    ''' <summary>
    ''' Runs when a prescription is removed from the set, and clears its status reference to Nothing
    ''' after raising the changing notification.
    ''' </summary>
    Private Sub detach_tblVerordnungen(ByVal entity As tblVerordnungen)
        Me.SendPropertyChanging
        entity.tblVerordnungsstatus = Nothing
    End Sub
End Class
