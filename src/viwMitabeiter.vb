' Maps rows of dbo.viwMitabeiter to LINQ to SQL objects: ten column values plus a collection of
' tblVerlauf rows whose vlf_mitid matches mitid. Each setter does nothing when the value is
' unchanged. Otherwise it raises PropertyChanging, writes the field and raises PropertyChanged
' with the property name, so listeners see exactly one pair of events per real change. The
' constructor ties the tblVerlauf collection to attach and detach callbacks that set each child's
' viwMitabeiter reference as it enters or leaves the collection. The key mitid has no
' IsDbGenerated flag, so the caller supplies it.
Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viwMitabeiter")> _
Public Class viwMitabeiter
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared, name-less argument is reused for every PropertyChanging raise on this type.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _mitid As Integer

    Private _perid As Integer

    Private _perName As String

    Private _perName1 As String

    Private _mitgeburtstag As Date

    Private _mitkommentar As String

    Private _mitistweiblich As Boolean

    Private _mitaktivab As Date

    Private _mitaktivbis As System.Nullable(Of Date)

    Private _mitdbuser As String

    Private _tblVerlauf As Global.System.Data.Linq.EntitySet(Of tblVerlauf)

    Public Sub New()
        MyBase.New()
        ' Because the collection is created here, tblVerlauf is never Nothing and every add or
        ' remove passes through the callbacks below.
        Me._tblVerlauf = New Global.System.Data.Linq.EntitySet(Of tblVerlauf)(AddressOf Me.attach_tblVerlauf, AddressOf Me.detach_tblVerlauf)

    End Sub

    ''' <summary>
    ''' This primary key has neither IsDbGenerated nor AutoSync, so whatever value is set here is
    ''' sent on insert. Two new instances left at 0 would carry the same key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitid", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property mitid() As Integer
        Get
            Return Me._mitid
        End Get
        Set(ByVal value As Integer)
            If ((Me._mitid = value) = False) Then
                Me.SendPropertyChanging()
                Me._mitid = value
                Me.SendPropertyChanged("mitid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No association is declared on perid here, so changing it touches no related object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perid", DbType:="Int NOT NULL")> _
    Public Property perid() As Integer
        Get
            Return Me._perid
        End Get
        Set(ByVal value As Integer)
            If ((Me._perid = value) = False) Then
                Me.SendPropertyChanging()
                Me._perid = value
                Me.SendPropertyChanged("perid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perName", DbType:="VarChar(1256)")> _
    Public Property perName() As String
        Get
            Return Me._perName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perName, value) = False) Then
                Me.SendPropertyChanging()
                Me._perName = value
                Me.SendPropertyChanged("perName")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perName1", DbType:="VarChar(1000)")> _
    Public Property perName1() As String
        Get
            Return Me._perName1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perName1, value) = False) Then
                Me.SendPropertyChanging()
                Me._perName1 = value
                Me.SendPropertyChanged("perName1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitgeburtstag", DbType:="DateTime NOT NULL")> _
    Public Property mitgeburtstag() As Date
        Get
            Return Me._mitgeburtstag
        End Get
        Set(ByVal value As Date)
            ' The = operator on Date compares both date and time, so the same day with a different
            ' time of day counts as a change.
            If ((Me._mitgeburtstag = value) = False) Then
                Me.SendPropertyChanging()
                Me._mitgeburtstag = value
                Me.SendPropertyChanged("mitgeburtstag")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitkommentar", DbType:="VarChar(8000)")> _
    Public Property mitkommentar() As String
        Get
            Return Me._mitkommentar
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._mitkommentar, value) = False) Then
                Me.SendPropertyChanging()
                Me._mitkommentar = value
                Me.SendPropertyChanged("mitkommentar")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so a new instance holds False until it is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitistweiblich", DbType:="Bit NOT NULL")> _
    Public Property mitistweiblich() As Boolean
        Get
            Return Me._mitistweiblich
        End Get
        Set(ByVal value As Boolean)
            If ((Me._mitistweiblich = value) = False) Then
                Me.SendPropertyChanging()
                Me._mitistweiblich = value
                Me.SendPropertyChanged("mitistweiblich")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitaktivab", DbType:="DateTime NOT NULL")> _
    Public Property mitaktivab() As Date
        Get
            Return Me._mitaktivab
        End Get
        Set(ByVal value As Date)
            If ((Me._mitaktivab = value) = False) Then
                Me.SendPropertyChanging()
                Me._mitaktivab = value
                Me.SendPropertyChanged("mitaktivab")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike mitaktivab, this date may be empty. Nullable Equals treats two empty values as equal,
    ''' so clearing an already empty date raises nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitaktivbis", DbType:="DateTime")> _
    Public Property mitaktivbis() As System.Nullable(Of Date)
        Get
            Return Me._mitaktivbis
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._mitaktivbis.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._mitaktivbis = value
                Me.SendPropertyChanged("mitaktivbis")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitdbuser", DbType:="VarChar(100)")> _
    Public Property mitdbuser() As String
        Get
            Return Me._mitdbuser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._mitdbuser, value) = False) Then
                Me.SendPropertyChanging()
                Me._mitdbuser = value
                Me.SendPropertyChanged("mitdbuser")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the non-key side of the link: ThisKey mitid is matched against vlf_mitid on
    ''' tblVerlauf, and no IsForeignKey flag is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="viwMitabeiter_tblVerlauf", Storage:="_tblVerlauf", ThisKey:="mitid", OtherKey:="vlf_mitid")> _
    Public Property tblVerlauf() As Global.System.Data.Linq.EntitySet(Of tblVerlauf)
        Get
            Return Me._tblVerlauf
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of tblVerlauf))
            ' Assign refills the existing collection rather than replacing the field, so the
            ' constructor's callbacks stay in place.
            Me._tblVerlauf.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Nothing is raised when no handler is attached, and the shared empty argument is always used
    ''' instead of a property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, viwMitabeiter.emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' The parent is notified first, then the child's viwMitabeiter reference is pointed at this
    ''' instance, so the child refers back to the collection's owner.
    ''' </summary>
    Private Sub attach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging()
        entity.viwMitabeiter = Me
    End Sub

    ''' <summary>
    ''' On removal the parent is notified first, then the child's viwMitabeiter reference is set to
    ''' Nothing.
    ''' </summary>
    Private Sub detach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging()
        entity.viwMitabeiter = Nothing
    End Sub

End Class
