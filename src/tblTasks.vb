' Maps rows of the dbo.tblTasks table to objects for LINQ to SQL, one property per column. Each
' setter compares the new value with its storage field and, only when they differ, raises
' PropertyChanging before the write and PropertyChanged with the property name after it. Those
' events let a DataContext snapshot the original values and mark the entity as modified, so
' assigning an equal value never turns into an update. The storage fields named in the Column
' attributes are filled directly when rows are loaded, so loading raises no events.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


''' <summary>
''' The Table attribute ties this class to dbo.tblTasks; the column names come from the property
''' names, since no Column attribute sets a Name.
''' </summary>
<Table(Name:="dbo.tblTasks")> _
Public Class tblTasks
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification,
    ''' so no new object is allocated per setter call; listeners learn only that this entity is
    ''' about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Backing store for the identity key; it keeps Integer's default of 0 until an insert has been
    ''' submitted.
    ''' </summary>
    Private _tskid As Integer
    
    Private _tskUser As String
    
    Private _tskJob As String
    
    Private _tskTitel As String
    
    Private _tskInserUser As String
    
    ''' <summary>
    ''' Nullable dates hold Nothing where the DateTime column is NULL.
    ''' </summary>
    Private _tskEingstelltAm As System.Nullable(Of Date)
    
    Private _tskWarnenAm As System.Nullable(Of Date)
    
    Private _tskNaechsteWarnung As System.Nullable(Of Date)
    
    Private _tskErledigt As System.Nullable(Of Boolean)
    
    Private _tskGeloescht As System.Nullable(Of Boolean)
    
    Private _tscUserControl As String
    
    Private _tsk_ctlid As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create instances when reading query
    ''' results.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The database generates the key as an IDENTITY value, and AutoSync OnInsert copies the
    ''' generated value back into _tskid after the row is inserted.
    ''' </summary>
    <Column(Storage:="_tskid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property tskid() As Integer
        Get
            Return Me._tskid
        End Get
        Set
            ' Same-value guard: writing 5 over 5 raises nothing, so the entity is not marked as
            ' modified.
            If ((Me._tskid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._tskid = value
                Me.SendPropertyChanged("tskid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The only string column declared NOT NULL, but the setter itself does not reject Nothing.
    ''' </summary>
    <Column(Storage:="_tskUser", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property tskUser() As String
        Get
            Return Me._tskUser
        End Get
        Set
            ' The shared String.Equals treats Nothing and "" as different, so setting "" where the
            ' field holds Nothing raises both events.
            If (String.Equals(Me._tskUser, value) = false) Then
                Me.SendPropertyChanging
                Me._tskUser = value
                Me.SendPropertyChanged("tskUser")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskJob", DbType:="VarChar(1000)")>  _
    Public Property tskJob() As String
        Get
            Return Me._tskJob
        End Get
        Set
            If (String.Equals(Me._tskJob, value) = false) Then
                Me.SendPropertyChanging
                Me._tskJob = value
                Me.SendPropertyChanged("tskJob")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskTitel", DbType:="VarChar(255)")>  _
    Public Property tskTitel() As String
        Get
            Return Me._tskTitel
        End Get
        Set
            If (String.Equals(Me._tskTitel, value) = false) Then
                Me.SendPropertyChanging
                Me._tskTitel = value
                Me.SendPropertyChanged("tskTitel")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskInserUser", DbType:="VarChar(50)")>  _
    Public Property tskInserUser() As String
        Get
            Return Me._tskInserUser
        End Get
        Set
            If (String.Equals(Me._tskInserUser, value) = false) Then
                Me.SendPropertyChanging
                Me._tskInserUser = value
                Me.SendPropertyChanged("tskInserUser")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskEingstelltAm", DbType:="DateTime")>  _
    Public Property tskEingstelltAm() As System.Nullable(Of Date)
        Get
            Return Me._tskEingstelltAm
        End Get
        Set
            ' Nullable Equals returns True for Nothing against Nothing and False for Nothing
            ' against any date, so clearing or first setting a date always notifies.
            If (Me._tskEingstelltAm.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._tskEingstelltAm = value
                Me.SendPropertyChanged("tskEingstelltAm")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskWarnenAm", DbType:="DateTime")>  _
    Public Property tskWarnenAm() As System.Nullable(Of Date)
        Get
            Return Me._tskWarnenAm
        End Get
        Set
            If (Me._tskWarnenAm.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._tskWarnenAm = value
                Me.SendPropertyChanged("tskWarnenAm")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskNaechsteWarnung", DbType:="DateTime")>  _
    Public Property tskNaechsteWarnung() As System.Nullable(Of Date)
        Get
            Return Me._tskNaechsteWarnung
        End Get
        Set
            If (Me._tskNaechsteWarnung.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._tskNaechsteWarnung = value
                Me.SendPropertyChanged("tskNaechsteWarnung")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The nullable Bit column allows three states: True, False and Nothing for NULL.
    ''' </summary>
    <Column(Storage:="_tskErledigt", DbType:="Bit")>  _
    Public Property tskErledigt() As System.Nullable(Of Boolean)
        Get
            Return Me._tskErledigt
        End Get
        Set
            If (Me._tskErledigt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._tskErledigt = value
                Me.SendPropertyChanged("tskErledigt")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tskGeloescht", DbType:="Bit")>  _
    Public Property tskGeloescht() As System.Nullable(Of Boolean)
        Get
            Return Me._tskGeloescht
        End Get
        Set
            If (Me._tskGeloescht.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._tskGeloescht = value
                Me.SendPropertyChanged("tskGeloescht")
            End If
        End Set
    End Property
    
    <Column(Storage:="_tscUserControl", DbType:="VarChar(50)")>  _
    Public Property tscUserControl() As String
        Get
            Return Me._tscUserControl
        End Get
        Set
            If (String.Equals(Me._tscUserControl, value) = false) Then
                Me.SendPropertyChanging
                Me._tscUserControl = value
                Me.SendPropertyChanged("tscUserControl")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Integer column; Nothing stands for NULL.
    ''' </summary>
    <Column(Storage:="_tsk_ctlid", DbType:="Int")>  _
    Public Property tsk_ctlid() As System.Nullable(Of Integer)
        Get
            Return Me._tsk_ctlid
        End Get
        Set
            If (Me._tsk_ctlid.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._tsk_ctlid = value
                Me.SendPropertyChanged("tsk_ctlid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A DataContext that tracks this entity attaches to these two events; other listeners such as
    ''' data-binding code can attach as well.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event only when a handler is attached. Being Overridable, a subclass can replace
    ''' how the notification is sent.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing notification, a new args object is created on each call so that it
    ''' carries the specific property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
