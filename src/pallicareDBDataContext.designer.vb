Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblDiagnosenInVerordnungen")> _
Public Class tblDiagnosenInVerordnungen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _vdgid As Integer
    
    Private _vdg_vozid As System.Nullable(Of Integer)
    
    Private _vdgIstHauptdiagnose As System.Nullable(Of Boolean)
    
    Private _vdgVersion As String
    
    Private _vdgNummer As String
    
    Private _vdgText As String
    
    Private _tblVerordnungsZyklen As EntityRef(Of tblVerordnungsZyklen)
    
    Public Sub New()
        MyBase.New
        Me._tblVerordnungsZyklen = CType(Nothing,EntityRef(Of tblVerordnungsZyklen))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vdgid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property vdgid() As Integer
        Get
            Return Me._vdgid
        End Get
        Set
            If ((Me._vdgid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._vdgid = value
                Me.SendPropertyChanged("vdgid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vdg_vozid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property vdg_vozid() As System.Nullable(Of Integer)
        Get
            Return Me._vdg_vozid
        End Get
        Set
            If (Me._vdg_vozid.Equals(value) = false) Then
                If Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._vdg_vozid = value
                Me.SendPropertyChanged("vdg_vozid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vdgIstHauptdiagnose", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property vdgIstHauptdiagnose() As System.Nullable(Of Boolean)
        Get
            Return Me._vdgIstHauptdiagnose
        End Get
        Set
            If (Me._vdgIstHauptdiagnose.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._vdgIstHauptdiagnose = value
                Me.SendPropertyChanged("vdgIstHauptdiagnose")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vdgVersion", DbType:="nvarchar(10)", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property vdgVersion() As String
        Get
            Return Me._vdgVersion
        End Get
        Set
            If (String.Equals(Me._vdgVersion, value) = false) Then
                Me.SendPropertyChanging
                Me._vdgVersion = value
                Me.SendPropertyChanged("vdgVersion")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vdgNummer", DbType:="nvarchar(50)", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property vdgNummer() As String
        Get
            Return Me._vdgNummer
        End Get
        Set
            If (String.Equals(Me._vdgNummer, value) = false) Then
                Me.SendPropertyChanging
                Me._vdgNummer = value
                Me.SendPropertyChanged("vdgNummer")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vdgText", DbType:="nvarchar(1000)", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property vdgText() As String
        Get
            Return Me._vdgText
        End Get
        Set
            If (String.Equals(Me._vdgText, value) = false) Then
                Me.SendPropertyChanging
                Me._vdgText = value
                Me.SendPropertyChanged("vdgText")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblDiagnosenInVerordnungen", Storage:="_tblVerordnungsZyklen", ThisKey:="vdg_vozid", OtherKey:="vozID", IsForeignKey:=true)>  _
    Public Property tblVerordnungsZyklen() As tblVerordnungsZyklen
        Get
            Return Me._tblVerordnungsZyklen.Entity
        End Get
        Set
            Dim previousValue As tblVerordnungsZyklen = Me._tblVerordnungsZyklen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblVerordnungsZyklen.Entity = Nothing
                    previousValue.tblDiagnosenInVerordnungen.Remove(Me)
                End If
                Me._tblVerordnungsZyklen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblDiagnosenInVerordnungen.Add(Me)
                    Me._vdg_vozid = value.vozID
                Else
                    Me._vdg_vozid = CType(Nothing,System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblVerordnungsZyklen")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    AndAlso (Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    AndAlso (Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblMitarbeiterArbeitsbereiche")> _
Public Class tblMitarbeiterArbeitsbereiche
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _mttid As Integer
    
    Private _mtt_mitID As System.Nullable(Of Integer)
    
    Private _mtt_berid As System.Nullable(Of Integer)
    
    Private _tblArbeitsbereiche As EntityRef(Of tblArbeitsbereiche)
    
    Private _tblMitarbeiter As EntityRef(Of tblMitarbeiter)
    
    Public Sub New()
        MyBase.New
        Me._tblArbeitsbereiche = CType(Nothing,EntityRef(Of tblArbeitsbereiche))
        Me._tblMitarbeiter = CType(Nothing,EntityRef(Of tblMitarbeiter))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mttid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property mttid() As Integer
        Get
            Return Me._mttid
        End Get
        Set
            If ((Me._mttid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._mttid = value
                Me.SendPropertyChanged("mttid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mtt_mitID", DbType:="Int NOT NULL")>  _
    Public Property mtt_mitID() As System.Nullable(Of Integer)
        Get
            Return Me._mtt_mitID
        End Get
        Set
            If (Me._mtt_mitID.Equals(value) = false) Then
                If Me._tblMitarbeiter.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._mtt_mitID = value
                Me.SendPropertyChanged("mtt_mitID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mtt_berid", DbType:="Int NOT NULL")>  _
    Public Property mtt_berid() As System.Nullable(Of Integer)
        Get
            Return Me._mtt_berid
        End Get
        Set
            If (Me._mtt_berid.Equals(value) = false) Then
                If Me._tblArbeitsbereiche.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._mtt_berid = value
                Me.SendPropertyChanged("mtt_berid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblArbeitsbereiche_tblMitarbeiterArbeitsbereiche", Storage:="_tblArbeitsbereiche", ThisKey:="mtt_berid", OtherKey:="berid", IsForeignKey:=true)>  _
    Public Property tblArbeitsbereiche() As tblArbeitsbereiche
        Get
            Return Me._tblArbeitsbereiche.Entity
        End Get
        Set
            Dim previousValue As tblArbeitsbereiche = Me._tblArbeitsbereiche.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblArbeitsbereiche.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblArbeitsbereiche.Entity = Nothing
                    previousValue.tblMitarbeiterArbeitsbereiche.Remove(Me)
                End If
                Me._tblArbeitsbereiche.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblMitarbeiterArbeitsbereiche.Add(Me)
                    Me._mtt_berid = value.berid
                Else
                    Me._mtt_berid = CType(Nothing,System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblArbeitsbereiche")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblMitarbeiterArbeitsbereiche", Storage:="_tblMitarbeiter", ThisKey:="mtt_mitID", OtherKey:="mitid", IsForeignKey:=true)>  _
    Public Property tblMitarbeiter() As tblMitarbeiter
        Get
            Return Me._tblMitarbeiter.Entity
        End Get
        Set
            Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMitarbeiter.Entity = Nothing
                    previousValue.tblMitarbeiterArbeitsbereiche.Remove(Me)
                End If
                Me._tblMitarbeiter.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblMitarbeiterArbeitsbereiche.Add(Me)
                    Me._mtt_mitID = value.mitid
                Else
                    Me._mtt_mitID = CType(Nothing,System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblMitarbeiter")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    AndAlso (Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    AndAlso (Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
