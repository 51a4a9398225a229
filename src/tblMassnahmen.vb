' Maps rows of dbo.tblMassnahmen to LINQ to SQL objects, holding three column values and two child
' collections keyed by masid. Each column setter compares the new value with the stored one and
' acts only on a real change. It raises PropertyChanging before writing the field and
' PropertyChanged after, so a change tracker can take a snapshot of the old state first. The
' constructor wires both EntitySets to attach and detach callbacks. Adding or removing a child
' through either collection therefore also sets or clears that child's tblMassnahmen reference.
Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblMassnahmen")> _
Public Class tblMassnahmen
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance is reused for every PropertyChanging raise, so no object is
    ''' allocated per change. Its empty property name says only that something on the object is
    ''' about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _masid As Integer

    Private _masText As String

    Private _masPreis As System.Nullable(Of Decimal)

    Private _tblVerordnungsZyklen As Global.System.Data.Linq.EntitySet(Of tblVerordnungsZyklen)

    Private _tblVerordnungen As Global.System.Data.Linq.EntitySet(Of tblVerordnungen)

    Public Sub New()
        MyBase.New()
        ' The callbacks must be registered before any child is added, since EntitySet calls them
        ' on each Add and Remove. The collections start empty and are never Nothing.
        Me._tblVerordnungsZyklen = New Global.System.Data.Linq.EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
        Me._tblVerordnungen = New Global.System.Data.Linq.EntitySet(Of tblVerordnungen)(AddressOf Me.attach_tblVerordnungen, AddressOf Me.detach_tblVerordnungen)

    End Sub

    ''' <summary>
    ''' The database assigns this identity key. AutoSync.OnInsert reads it back after the insert, so
    ''' a new instance holds 0 until its changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_masid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property masid() As Integer
        Get
            Return Me._masid
        End Get
        Set(ByVal value As Integer)
            If ((Me._masid = value) = False) Then
                Me.SendPropertyChanging()
                Me._masid = value
                Me.SendPropertyChanged("masid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_masText", DbType:="VarChar(255)")> _
    Public Property masText() As String
        Get
            Return Me._masText
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing and an empty string
            ' count as different, so replacing one with the other still raises both events.
            If (String.Equals(Me._masText, value) = False) Then
                Me.SendPropertyChanging()
                Me._masText = value
                Me.SendPropertyChanged("masText")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_masPreis", DbType:="Money")> _
    Public Property masPreis() As System.Nullable(Of Decimal)
        Get
            Return Me._masPreis
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Equals treats two empty values as equal, but an empty value and 12.50 as
            ' different. Clearing a price of 12.50 therefore raises the events once, and clearing
            ' it again raises nothing.
            If (Me._masPreis.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._masPreis = value
                Me.SendPropertyChanged("masPreis")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMassnahmen_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="masid", OtherKey:="voz_masidTatsaechlich")> _
    Public Property tblVerordnungsZyklen() As Global.System.Data.Linq.EntitySet(Of tblVerordnungsZyklen)
        Get
            Return Me._tblVerordnungsZyklen
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of tblVerordnungsZyklen))
            ' Assign replaces the contents of the existing collection, not the field itself. The
            ' callbacks wired in the constructor stay attached to the same EntitySet object.
            Me._tblVerordnungsZyklen.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMassnahmen_tblVerordnungen", Storage:="_tblVerordnungen", ThisKey:="masid", OtherKey:="voi_masid")> _
    Public Property tblVerordnungen() As Global.System.Data.Linq.EntitySet(Of tblVerordnungen)
        Get
            Return Me._tblVerordnungen
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of tblVerordnungen))
            Me._tblVerordnungen.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, tblMassnahmen.emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' Raising PropertyChanging on this parent first marks it as modified before the child's
    ''' back-reference is pointed at this instance.
    ''' </summary>
    Private Sub attach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
        Me.SendPropertyChanging()
        entity.tblMassnahmen = Me
    End Sub

    ''' <summary>
    ''' Removal keeps the same order: notify first, then set the child's tblMassnahmen reference to
    ''' Nothing.
    ''' </summary>
    Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
        Me.SendPropertyChanging()
        entity.tblMassnahmen = Nothing
    End Sub

    Private Sub attach_tblVerordnungen(ByVal entity As tblVerordnungen)
        Me.SendPropertyChanging()
        entity.tblMassnahmen = Me
    End Sub

    Private Sub detach_tblVerordnungen(ByVal entity As tblVerordnungen)
        Me.SendPropertyChanging()
        entity.tblMassnahmen = Nothing
    End Sub

End Class
