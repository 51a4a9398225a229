' Maps three database tables to LINQ to SQL entity classes: a crisis table, its plan entries, and
' patient prescriptions. tblKrisen owns an EntitySet of tblKrisenplan rows, and each plan row
' holds an EntityRef back to its tblKrisen and another to tblPatienten; tblPatientenRezepte holds
' an EntityRef to tblPatienten as well. The two sides of the crisis-to-plan link are kept in step
' by the EntitySet attach/detach callbacks and the plan's association setter, which call each
' other, with equality guards that stop the loop. Every setter raises PropertyChanging before it
' writes and PropertyChanged after it, so a DataContext can snapshot originals and detect
' modifications.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
''' <summary>
''' Parent side of the association named tblKrisen_tblKrisenplan: its kriid is matched to
''' tblKrisenplan.krp_kriid.
''' </summary>
<Table(Name:="dbo.tblKrisen")> _
Public Class tblKrisen
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' Shared by all instances because PropertyChanging is always raised with an empty property
    ''' name, so no new args object is needed per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _kriid As Integer
    Private _kriName As String
    ''' <summary>
    ''' Child rows whose krp_kriid equals this kriid; membership changes flow through
    ''' attach_tblKrisenplan and detach_tblKrisenplan.
    ''' </summary>
    Private _tblKrisenplan As EntitySet(Of tblKrisenplan)

    
    Public Sub New()
        MyBase.New
        ' The callbacks run when an entity is added to or removed from the set, so that child's
        ' back reference to this object is updated as well.
        Me._tblKrisenplan = New EntitySet(Of tblKrisenplan)(AddressOf Me.attach_tblKrisenplan, AddressOf Me.detach_tblKrisenplan)
        
    End Sub

    
    ''' <summary>
    ''' Identity key: the database assigns the value, and AutoSync.OnInsert reads it back into
    ''' _kriid after insert, so before insert it keeps the Integer default of 0.
    ''' </summary>
    <Column(Storage:="_kriid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property kriid() As Integer
        Get
            Return Me._kriid
        End Get
        Set(ByVal value As Integer)
            ' Skipping equal values means no change events fire, so the entity is not marked
            ' modified when the same value is set again.
            If ((Me._kriid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._kriid = value
                Me.SendPropertyChanged("kriid")
            End If
            
        End Set
    End Property

    
    ''' <summary>
    ''' UpdateCheck.WhenChanged puts this column into the optimistic concurrency check of an UPDATE
    ''' only when its value was modified.
    ''' </summary>
    <Column(Storage:="_kriName", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property kriName() As String
        Get
            Return Me._kriName
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' Nothing to "" counts as a change.
            If (String.Equals(Me._kriName, value) = false) Then
                Me.SendPropertyChanging
                Me._kriName = value
                Me.SendPropertyChanged("kriName")
            End If
            
        End Set
    End Property

    
    ''' <summary>
    ''' Assign replaces the set's contents rather than the set object, so the callbacks wired in the
    ''' constructor stay attached.
    ''' </summary>
    <Association(Name:="tblKrisen_tblKrisenplan", Storage:="_tblKrisenplan", ThisKey:="kriid", OtherKey:="krp_kriid")>  _
    Public Property tblKrisenplan() As EntitySet(Of tblKrisenplan)
        Get
            Return Me._tblKrisenplan
        End Get
        Set(ByVal value As EntitySet(Of tblKrisenplan))
            Me._tblKrisenplan.Assign(value)
        End Set
    End Property

    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 

    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged 

    
    ''' <summary>
    ''' Must run before the field is written so that listeners can still read the old value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
        
    End Sub

    
    ''' <summary>
    ''' Raised after the write with the property name; the changing event before it carries an empty
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
        
    End Sub

    
    ''' <summary>
    ''' Setting the child's tblKrisen runs that setter, which calls tblKrisenplan.Add(Me) again;
    ''' because the child then already points to Me and its reference counts as assigned, that
    ''' setter skips the work, which ends the recursion.
    ''' </summary>
    Private Sub attach_tblKrisenplan(ByVal entity As tblKrisenplan)
        Me.SendPropertyChanging
        entity.tblKrisen = Me
    End Sub

    ''' <summary>
    ''' Clears the child's back reference and key; when reached from the child's own setter, the
    ''' reference is already Nothing there, so the nested call does nothing.
    ''' </summary>
    Private Sub detach_tblKrisenplan(ByVal entity As tblKrisenplan)
        Me.SendPropertyChanging
        entity.tblKrisen = Nothing
    End Sub

End Class

''' <summary>
''' Child row linking one tblKrisen and one tblPatienten through the foreign key columns krp_kriid
''' and krp_patid.
''' </summary>
<Table(Name:="dbo.tblKrisenplan")> _
Public Class tblKrisenplan
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _krpid As Integer
    Private _krp_patid As Integer
    Private _krp_kriid As Integer
    Private _krpMassnahme As String
    Private _krpuser As String
    Private _krpuserGenehmigt As String
    Private _krpuserChangeDate As Date
    Private _krpGenehmigtDatum As Nullable(Of Date)
    Private _krpBemerkung As String
    Private _krpMassnahmeOrg As String
    ''' <summary>
    ''' Each EntityRef holds the related object that matches its key column; the key setters refuse
    ''' changes once it has been loaded or assigned.
    ''' </summary>
    Private _tblKrisen As EntityRef(Of tblKrisen)
    Private _tblPatienten As EntityRef(Of tblPatienten)

    
    Public Sub New()
        MyBase.New
        Me._tblKrisen = New EntityRef(Of tblKrisen)
        Me._tblPatienten = New EntityRef(Of tblPatienten)
        
    End Sub

    
    ''' <summary>
    ''' Identity key read back after insert through AutoSync.OnInsert.
    ''' </summary>
    <Column(Storage:="_krpid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property krpid() As Integer
        Get
            Return Me._krpid
        End Get
        Set(ByVal value As Integer)
            If ((Me._krpid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._krpid = value
                Me.SendPropertyChanged("krpid")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krp_patid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krp_patid() As Integer
        Get
            Return Me._krp_patid
        End Get
        Set(ByVal value As Integer)
            If ((Me._krp_patid = value)  _
                        = false) Then
                ' Once the patient reference is loaded or assigned, the raw key may not change on
                ' its own, since it would then disagree with the object; change tblPatienten
                ' instead, which writes _krp_patid directly.
                If Me._tblPatienten.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._krp_patid = value
                Me.SendPropertyChanged("krp_patid")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krp_kriid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krp_kriid() As Integer
        Get
            Return Me._krp_kriid
        End Get
        Set(ByVal value As Integer)
            If ((Me._krp_kriid = value)  _
                        = false) Then
                ' Same rule for the crisis link: after tblKrisen is set, krp_kriid changes only
                ' through that property.
                If Me._tblKrisen.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._krp_kriid = value
                Me.SendPropertyChanged("krp_kriid")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krpMassnahme", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpMassnahme() As String
        Get
            Return Me._krpMassnahme
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._krpMassnahme, value) = false) Then
                Me.SendPropertyChanging
                Me._krpMassnahme = value
                Me.SendPropertyChanged("krpMassnahme")
            End If
            
        End Set
    End Property

    
    ''' <summary>
    ''' CanBeNull false declares the column as non-nullable, although the setter itself accepts
    ''' Nothing.
    ''' </summary>
    <Column(Storage:="_krpuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpuser() As String
        Get
            Return Me._krpuser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._krpuser, value) = false) Then
                Me.SendPropertyChanging
                Me._krpuser = value
                Me.SendPropertyChanged("krpuser")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krpuserGenehmigt", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpuserGenehmigt() As String
        Get
            Return Me._krpuserGenehmigt
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._krpuserGenehmigt, value) = false) Then
                Me.SendPropertyChanging
                Me._krpuserGenehmigt = value
                Me.SendPropertyChanged("krpuserGenehmigt")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krpuserChangeDate", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpuserChangeDate() As Date
        Get
            Return Me._krpuserChangeDate
        End Get
        Set(ByVal value As Date)
            If ((Me._krpuserChangeDate = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._krpuserChangeDate = value
                Me.SendPropertyChanged("krpuserChangeDate")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krpGenehmigtDatum", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpGenehmigtDatum() As Nullable(Of Date)
        Get
            Return Me._krpGenehmigtDatum
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal and an empty value as unequal to
            ' any date, so clearing or setting the approval date both count as changes.
            If (Me._krpGenehmigtDatum.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._krpGenehmigtDatum = value
                Me.SendPropertyChanged("krpGenehmigtDatum")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krpBemerkung", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpBemerkung() As String
        Get
            Return Me._krpBemerkung
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._krpBemerkung, value) = false) Then
                Me.SendPropertyChanging
                Me._krpBemerkung = value
                Me.SendPropertyChanged("krpBemerkung")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_krpMassnahmeOrg", DbType:="varchar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property krpMassnahmeOrg() As String
        Get
            Return Me._krpMassnahmeOrg
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._krpMassnahmeOrg, value) = false) Then
                Me.SendPropertyChanging
                Me._krpMassnahmeOrg = value
                Me.SendPropertyChanged("krpMassnahmeOrg")
            End If
            
        End Set
    End Property

    
    ''' <summary>
    ''' IsForeignKey marks this end as the side holding the key column krp_kriid.
    ''' </summary>
    <Association(Name:="tblKrisen_tblKrisenplan", Storage:="_tblKrisen", ThisKey:="krp_kriid", OtherKey:="kriid", IsForeignKey:=true)>  _
    Public Property tblKrisen() As tblKrisen
        Get
            Return Me._tblKrisen.Entity
        End Get
        Set(ByVal value As tblKrisen)
            Dim previousValue As tblKrisen = Me._tblKrisen.Entity
            ' The second condition makes the first assignment run even when the value equals the
            ' current default Nothing, so the reference becomes marked as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblKrisen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove, so the detach callback's nested call
                    ' to this setter finds Nothing equal to Nothing and does nothing.
                    Me._tblKrisen.Entity = Nothing
                    previousValue.tblKrisenplan.Remove(Me)
                End If
                
                Me._tblKrisen.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Add invokes the parent's attach callback, which sets this property to value
                    ' again; the equality guard above turns that nested call into a no-op.
                    value.tblKrisenplan.Add(Me)
                    ' The key field is written directly, not through krp_kriid, whose setter would
                    ' throw because the reference was just assigned.
                    Me._krp_kriid = value.kriid
                Else
                    ' Nothing assigned to an Integer gives 0, so removing the crisis leaves
                    ' krp_kriid at 0.
                    Me._krp_kriid = Nothing
                End If
                
                Me.SendPropertyChanged("tblKrisen")
            End If
            
        End Set
    End Property

    
    <Association(Name:="tblPatienten_tblKrisenplan", Storage:="_tblPatienten", ThisKey:="krp_patid", OtherKey:="patid", IsForeignKey:=true)>  _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set(ByVal value As tblPatienten)
            Dim previousValue As tblPatienten = Me._tblPatienten.Entity
            ' Same guard as for tblKrisen, applied to the patient reference and its tblKrisenplan
            ' collection.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPatienten.Entity = Nothing
                    ' Detaching from the old patient happens after the reference is cleared, in
                    ' the same order as the crisis link.
                    previousValue.tblKrisenplan.Remove(Me)
                End If
                
                Me._tblPatienten.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblKrisenplan.Add(Me)
                    ' Copies the patient's patid into the key field so that krp_patid matches the
                    ' assigned object without going through the guarded setter.
                    Me._krp_patid = value.patid
                Else
                    Me._krp_patid = Nothing
                End If
                
                Me.SendPropertyChanged("tblPatienten")
            End If
            
        End Set
    End Property

    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 

    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged 

    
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

End Class

''' <summary>
''' Prescription row for one patient, linked through pre_patid to tblPatienten by the association
''' tblPatienten_tblPatientenRezepte.
''' </summary>
<Table(Name:="dbo.tblPatientenRezepte")> _
Public Class tblPatientenRezepte
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _preid As Integer
    Private _pre_patid As Integer
    Private _pretext As String
    Private _preDatum As Date
    Private _preTyp As Integer
    Private _tblPatienten As EntityRef(Of tblPatienten)

    
    Public Sub New()
        MyBase.New
        Me._tblPatienten = New EntityRef(Of tblPatienten)
        
    End Sub

    
    ''' <summary>
    ''' Identity key filled in by the database on insert and synced back.
    ''' </summary>
    <Column(Storage:="_preid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property preid() As Integer
        Get
            Return Me._preid
        End Get
        Set(ByVal value As Integer)
            If ((Me._preid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._preid = value
                Me.SendPropertyChanged("preid")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_pre_patid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pre_patid() As Integer
        Get
            Return Me._pre_patid
        End Get
        Set(ByVal value As Integer)
            If ((Me._pre_patid = value)  _
                        = false) Then
                ' After tblPatienten is loaded or assigned, pre_patid changes only through that
                ' property.
                If Me._tblPatienten.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pre_patid = value
                Me.SendPropertyChanged("pre_patid")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_pretext", DbType:="VarChar(512)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pretext() As String
        Get
            Return Me._pretext
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._pretext, value) = false) Then
                Me.SendPropertyChanging
                Me._pretext = value
                Me.SendPropertyChanged("pretext")
            End If
            
        End Set
    End Property

    
    ''' <summary>
    ''' Date comparison with = is by value, so equal timestamps raise no events.
    ''' </summary>
    <Column(Storage:="_preDatum", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property preDatum() As Date
        Get
            Return Me._preDatum
        End Get
        Set(ByVal value As Date)
            If ((Me._preDatum = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._preDatum = value
                Me.SendPropertyChanged("preDatum")
            End If
            
        End Set
    End Property

    
    <Column(Storage:="_preTyp", DbType:="Int NotNull", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property preTyp() As Integer
        Get
            Return Me._preTyp
        End Get
        Set(ByVal value As Integer)
            If ((Me._preTyp = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._preTyp = value
                Me.SendPropertyChanged("preTyp")
            End If
            
        End Set
    End Property

    
    <Association(Name:="tblPatienten_tblPatientenRezepte", Storage:="_tblPatienten", ThisKey:="pre_patid", OtherKey:="patid", IsForeignKey:=true)>  _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set(ByVal value As tblPatienten)
            Dim previousValue As tblPatienten = Me._tblPatienten.Entity
            ' Runs on the first assignment even if value is Nothing, so the reference is then
            ' marked as assigned and later key changes throw.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPatienten.Entity = Nothing
                    ' Removes this row from the old patient's tblPatientenRezepte collection only
                    ' after the reference is cleared.
                    previousValue.tblPatientenRezepte.Remove(Me)
                End If
                
                Me._tblPatienten.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblPatientenRezepte.Add(Me)
                    ' Keeps pre_patid in step with the assigned patient without the guarded
                    ' setter.
                    Me._pre_patid = value.patid
                Else
                    ' Clearing the patient sets pre_patid to 0, the Integer default.
                    Me._pre_patid = Nothing
                End If
                
                Me.SendPropertyChanged("tblPatienten")
            End If
            
        End Set
    End Property

    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 

    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged 

    
    ''' <summary>
    ''' Reuses the shared empty-name arguments, like the other classes.
    ''' </summary>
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

End Class
