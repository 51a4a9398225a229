' Maps rows of dbo.tblleistungen to LINQ to SQL objects. Each object holds scalar columns, a
' collection of tblVerlauf rows keyed by lstid, and one parent tblArbeitsbereiche reached through
' the foreign key lst_berID. Scalar setters all compare the values, raise PropertyChanging, write
' the field, then raise PropertyChanged with the property name. The foreign key and the parent
' reference are kept in step: the tblArbeitsbereiche setter writes _lst_berID itself and updates
' both parents' tblleistungen collections, while the lst_berID setter refuses changes once the
' reference is loaded or assigned. Callers must therefore set the id before touching the
' reference, or work only through the reference.
Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblleistungen")> _
Public Class tblleistungen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared, name-less argument is reused for every PropertyChanging raise on this type.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _lstid As Integer

    Private _lsttext As String

    Private _lstZiffer As String

    Private _lst_berID As Nullable(Of Integer)

    Private _lstDruckSumme As System.Nullable(Of Boolean)

    Private _lstDruckAnzahl As System.Nullable(Of Boolean)

    Private _lstDruckReihenfolge As System.Nullable(Of Integer)

    Private _lstActive As Boolean

    Private _tblVerlauf As Global.System.Data.Linq.EntitySet(Of tblVerlauf)

    Private _tblArbeitsbereiche As Global.System.Data.Linq.EntityRef(Of tblArbeitsbereiche)

    Public Sub New()
        MyBase.New()
        Me._tblVerlauf = New Global.System.Data.Linq.EntitySet(Of tblVerlauf)(AddressOf Me.attach_tblVerlauf, AddressOf Me.detach_tblVerlauf)
        ' EntityRef is a structure, and its default value has nothing loaded or assigned.
        ' HasLoadedOrAssignedValue starts as False, so lst_berID can be set freely at first.
        Me._tblArbeitsbereiche = CType(Nothing, Global.System.Data.Linq.EntityRef(Of tblArbeitsbereiche))

    End Sub

    ''' <summary>
    ''' The database generates this identity key and AutoSync.OnInsert copies it back after the
    ''' insert. Until then a new instance holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property lstid() As Integer
        Get
            Return Me._lstid
        End Get
        Set(ByVal value As Integer)
            If ((Me._lstid = value) = False) Then
                Me.SendPropertyChanging()
                Me._lstid = value
                Me.SendPropertyChanged("lstid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lsttext", DbType:="VarChar(1000)")> _
    Public Property lsttext() As String
        Get
            Return Me._lsttext
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._lsttext, value) = False) Then
                Me.SendPropertyChanging()
                Me._lsttext = value
                Me.SendPropertyChanged("lsttext")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstZiffer", DbType:="VarChar(50)")> _
    Public Property lstZiffer() As String
        Get
            Return Me._lstZiffer
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string compare as different, so switching between them raises
            ' both events.
            If Not (String.Equals(_lstZiffer, value)) Then
                SendPropertyChanging()
                Me._lstZiffer = value
                SendPropertyChanged("lstZiffer")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lst_berID", DbType:="Int")> _
    Public Property lst_berID() As System.Nullable(Of Integer)
        Get
            Return Me._lst_berID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats 4 and Nothing as different but two empty values as equal.
            ' Clearing an already empty id does nothing.
            If Not (Me._lst_berID.Equals(value)) Then
                ' Once the parent reference holds an entity or an explicit Nothing, changing the
                ' raw id would put the two out of step, so the setter throws instead. The check
                ' sits inside the change test, so assigning the value already stored never throws.
                If Me._tblArbeitsbereiche.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._lst_berID = value
                Me.SendPropertyChanged("lst_berID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With UpdateCheck.WhenChanged, this column joins the optimistic concurrency check of an
    ''' update only when its value was modified. lstDruckAnzahl uses the same setting.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstDruckSumme", DbType:="BIT", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)> _
    Public Property lstDruckSumme() As System.Nullable(Of Boolean)
        Get
            Return Me._lstDruckSumme
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If ((Me._lstDruckSumme.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._lstDruckSumme = value
                Me.SendPropertyChanged("lstDruckSumme")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstDruckAnzahl", DbType:="BIT", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)> _
    Public Property lstDruckAnzahl() As System.Nullable(Of Boolean)
        Get
            Return Me._lstDruckAnzahl
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If ((Me._lstDruckAnzahl.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._lstDruckAnzahl = value
                Me.SendPropertyChanged("lstDruckAnzahl")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstDruckReihenfolge", DbType:="INT")> _
    Public Property lstDruckReihenfolge() As System.Nullable(Of Integer)
        Get
            Return Me._lstDruckReihenfolge
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If ((Me._lstDruckReihenfolge.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._lstDruckReihenfolge = value
                Me.SendPropertyChanged("lstDruckReihenfolge")
            End If
        End Set
    End Property


    ''' <summary>
    ''' UpdateCheck.Never keeps this column out of concurrency checks entirely. A concurrent change
    ''' to it in the database does not cause an update conflict.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstActive", DbType:="BIT", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property lstActive() As Boolean
        Get
            Return Me._lstActive
        End Get
        Set(ByVal value As Boolean)
            If ((Me._lstActive = value) = False) Then
                Me.SendPropertyChanging()
                Me._lstActive = value
                Me.SendPropertyChanged("lstActive")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblleistungen_tblVerlauf", Storage:="_tblVerlauf", ThisKey:="lstid", OtherKey:="vlf_lstID")> _
    Public Property tblVerlauf() As Global.System.Data.Linq.EntitySet(Of tblVerlauf)
        Get
            Return Me._tblVerlauf
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of tblVerlauf))
            Me._tblVerlauf.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as the one holding the key: lst_berID here refers to berid in
    ''' tblArbeitsbereiche.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblArbeitsbereiche_tblleistungen", Storage:="_tblArbeitsbereiche", ThisKey:="lst_berID", OtherKey:="berid", IsForeignKey:=True)> _
    Public Property tblArbeitsbereiche() As tblArbeitsbereiche
        Get
            Return Me._tblArbeitsbereiche.Entity
        End Get
        Set(ByVal value As tblArbeitsbereiche)
            Dim previousValue As tblArbeitsbereiche = Me._tblArbeitsbereiche.Entity
            ' The second test lets the first assignment go through even when it matches the
            ' current entity. For example, assigning Nothing to a fresh instance still runs the
            ' body, marks the reference as assigned and sets _lst_berID to Nothing.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblArbeitsbereiche.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before the row is removed from the old parent's
                    ' collection. If that removal calls back into this setter with Nothing,
                    ' previousValue is already Nothing with a value assigned, so the condition
                    ' fails and nothing is removed twice.
                    Me._tblArbeitsbereiche.Entity = Nothing
                    previousValue.tblleistungen.Remove(Me)
                End If
                Me._tblArbeitsbereiche.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblleistungen.Add(Me)
                    ' Worked case: moving from a parent with berid 3 to one with berid 7 removes
                    ' this row from the first parent's tblleistungen and adds it to the second's,
                    ' leaving _lst_berID at 7. The field is written directly, which skips the
                    ' lst_berID setter, its exception and its own notification.
                    Me._lst_berID = value.berid
                Else
                    Me._lst_berID = CType(Nothing, Nullable(Of Integer))
                End If
                ' Only tblArbeitsbereiche is reported as changed, even when _lst_berID changed
                ' along with it.
                Me.SendPropertyChanged("tblArbeitsbereiche")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Nothing is raised when no handler is subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, tblleistungen.emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' The parent is notified first, then the child's tblleistungen reference is pointed at this
    ''' instance.
    ''' </summary>
    Private Sub attach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging()
        entity.tblleistungen = Me
    End Sub

    ''' <summary>
    ''' On removal the parent is again notified first, then the child's tblleistungen reference is
    ''' set to Nothing.
    ''' </summary>
    Private Sub detach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging()
        entity.tblleistungen = Nothing
    End Sub

End Class
