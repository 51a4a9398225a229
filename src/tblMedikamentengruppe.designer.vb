<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblMedikamentengruppe")>  _
Public Class tblMedikamentengruppe
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _mgrid As Integer
    
    Private _mgrName As String
    
    Private _tblDauerMedikationen As Global.System.Data.Linq.EntitySet(Of tblDauerMedikationen)
    
    Private _tblBedarfsMedikationen As Global.System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)
    
    Private _tblPumpen As Global.System.Data.Linq.EntitySet(Of tblPumpen)
    
    Private _tblRoteListeLight As Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)
    
    Public Sub New()
        MyBase.New
        Me._tblDauerMedikationen = New Global.System.Data.Linq.EntitySet(Of tblDauerMedikationen)(AddressOf Me.attach_tblDauerMedikationen, AddressOf Me.detach_tblDauerMedikationen)
        Me._tblBedarfsMedikationen = New Global.System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)(AddressOf Me.attach_tblBedarfsMedikationen, AddressOf Me.detach_tblBedarfsMedikationen)
        Me._tblPumpen = New Global.System.Data.Linq.EntitySet(Of tblPumpen)(AddressOf Me.attach_tblPumpen, AddressOf Me.detach_tblPumpen)
        Me._tblRoteListeLight = New Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)(AddressOf Me.attach_tblRoteListeLight, AddressOf Me.detach_tblRoteListeLight)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mgrid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property mgrid() As Integer
        Get
            Return Me._mgrid
        End Get
        Set
            If ((Me._mgrid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._mgrid = value
                Me.SendPropertyChanged("mgrid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mgrName", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mgrName() As String
        Get
            Return Me._mgrName
        End Get
        Set
            If (String.Equals(Me._mgrName, value) = false) Then
                Me.SendPropertyChanging
                Me._mgrName = value
                Me.SendPropertyChanged("mgrName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblDauerMedikationen", Storage:="_tblDauerMedikationen", ThisKey:="mgrid", OtherKey:="mdd_mgrid")>  _
    Public Property tblDauerMedikationen() As Global.System.Data.Linq.EntitySet(Of tblDauerMedikationen)
        Get
            Return Me._tblDauerMedikationen
        End Get
        Set
            Me._tblDauerMedikationen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblBedarfsMedikationen", Storage:="_tblBedarfsMedikationen", ThisKey:="mgrid", OtherKey:="mdb_mgrid")>  _
    Public Property tblBedarfsMedikationen() As Global.System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)
        Get
            Return Me._tblBedarfsMedikationen
        End Get
        Set
            Me._tblBedarfsMedikationen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblPumpen", Storage:="_tblPumpen", ThisKey:="mgrid", OtherKey:="pmp_mgrid")>  _
    Public Property tblPumpen() As Global.System.Data.Linq.EntitySet(Of tblPumpen)
        Get
            Return Me._tblPumpen
        End Get
        Set
            Me._tblPumpen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblRoteListeLight", Storage:="_tblRoteListeLight", ThisKey:="mgrid", OtherKey:="rll_mgrID")>  _
    Public Property tblRoteListeLight() As Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)
        Get
            Return Me._tblRoteListeLight
        End Get
        Set
            Me._tblRoteListeLight.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Me
    End Sub
    
    Private Sub detach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Nothing
    End Sub
    
    Private Sub attach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Me
    End Sub
    
    Private Sub detach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Nothing
    End Sub
    
    Private Sub attach_tblPumpen(ByVal entity As tblPumpen)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Me
    End Sub
    
    Private Sub detach_tblPumpen(ByVal entity As tblPumpen)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Nothing
    End Sub
    
    Private Sub attach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Me
    End Sub
    
    Private Sub detach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
        Me.SendPropertyChanging
        entity.tblMedikamentengruppe = Nothing
    End Sub
End Class
