Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbltitel")>  _
Public Class tbltitel
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _titid As Integer
	
	Private _titname As String
	
	Private _tblpersonen As EntitySet(Of tblpersonen)
	
	Public Sub New()
		MyBase.New
		Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_titid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property titid() As Integer
		Get
			Return Me._titid
		End Get
		Set
			If ((Me._titid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._titid = value
				Me.SendPropertyChanged("titid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_titname", DbType:="VarChar(100)")>  _
	Public Property titname() As String
		Get
			Return Me._titname
		End Get
		Set
			If (String .Equals( Me._titname,value) = false) Then
				Me.SendPropertyChanging
				Me._titname = value
				Me.SendPropertyChanged("titname")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbltitel_tblpersonen", Storage:="_tblpersonen", ThisKey:="titid", OtherKey:="per_titid")>  _
	Public Property tblpersonen() As EntitySet(Of tblpersonen)
		Get
			Return Me._tblpersonen
		End Get
		Set
			Me._tblpersonen.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbltitel = Me
	End Sub
	
	Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbltitel = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbllaender")>  _
Public Class tbllaender
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _lndid As Integer
	
	Private _lndname As String
	
	Private _lndaktiv As Boolean
	
	Private _tblpersonen As EntitySet(Of tblpersonen)
	
	Private _tblpersonen1 As EntitySet(Of tblpersonen)
	
	Public Sub New()
		MyBase.New
		Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
		Me._tblpersonen1 = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen1, AddressOf Me.detach_tblpersonen1)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lndid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property lndid() As Integer
		Get
			Return Me._lndid
		End Get
		Set
			If ((Me._lndid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._lndid = value
				Me.SendPropertyChanged("lndid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lndname", DbType:="VarChar(255)")>  _
	Public Property lndname() As String
		Get
			Return Me._lndname
		End Get
		Set
			If (String .Equals( Me._lndname,value) = false) Then
				Me.SendPropertyChanging
				Me._lndname = value
				Me.SendPropertyChanged("lndname")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lndaktiv", DbType:="Bit NOT NULL")>  _
	Public Property lndaktiv() As Boolean
		Get
			Return Me._lndaktiv
		End Get
		Set
			If ((Me._lndaktiv = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._lndaktiv = value
				Me.SendPropertyChanged("lndaktiv")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbllaender_tblpersonen", Storage:="_tblpersonen", ThisKey:="lndid", OtherKey:="per_lndid")>  _
	Public Property tblpersonen() As EntitySet(Of tblpersonen)
		Get
			Return Me._tblpersonen
		End Get
		Set
			Me._tblpersonen.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbllaender_tblpersonen1", Storage:="_tblpersonen1", ThisKey:="lndid", OtherKey:="per_lndidHerkunft")>  _
	Public Property tblpersonen1() As EntitySet(Of tblpersonen)
		Get
			Return Me._tblpersonen1
		End Get
		Set
			Me._tblpersonen1.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbllaender = Me
	End Sub
	
	Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbllaender = Nothing
	End Sub
	
	Private Sub attach_tblpersonen1(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbllaender1 = Me
	End Sub
	
	Private Sub detach_tblpersonen1(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbllaender1 = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblanreden")>  _
Public Class tblanreden
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _anrid As Integer
	
	Private _anranrede As String
	
	Private _anrtext As String
	
	Private _tblpersonen As EntitySet(Of tblpersonen)
	
	Public Sub New()
		MyBase.New
		Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_anrid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property anrid() As Integer
		Get
			Return Me._anrid
		End Get
		Set
			If ((Me._anrid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._anrid = value
				Me.SendPropertyChanged("anrid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_anranrede", DbType:="VarChar(255)")>  _
	Public Property anranrede() As String
		Get
			Return Me._anranrede
		End Get
		Set
			If (String .Equals( Me._anranrede,value) = false) Then
				Me.SendPropertyChanging
				Me._anranrede = value
				Me.SendPropertyChanged("anranrede")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_anrtext", DbType:="VarChar(255)")>  _
	Public Property anrtext() As String
		Get
			Return Me._anrtext
		End Get
		Set
			If (String .Equals( Me._anrtext,value) = false) Then
				Me.SendPropertyChanging
				Me._anrtext = value
				Me.SendPropertyChanged("anrtext")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblanreden_tblpersonen", Storage:="_tblpersonen", ThisKey:="anrid", OtherKey:="per_anrid")>  _
	Public Property tblpersonen() As EntitySet(Of tblpersonen)
		Get
			Return Me._tblpersonen
		End Get
		Set
			Me._tblpersonen.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tblanreden = Me
	End Sub
	
	Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tblanreden = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbladressarten")>  _
Public Class tbladressarten
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _adaid As Integer
	
	Private _adaname As String
	
	Private _adaaktiv As Global.System.Nullable(Of Boolean)
	
	Private _tblpersonen As EntitySet(Of tblpersonen)
	
	Public Sub New()
		MyBase.New
		Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_adaid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property adaid() As Integer
		Get
			Return Me._adaid
		End Get
		Set
			If ((Me._adaid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._adaid = value
				Me.SendPropertyChanged("adaid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_adaname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property adaname() As String
		Get
			Return Me._adaname
		End Get
		Set
			If (String .Equals( Me._adaname,value) = false) Then
				Me.SendPropertyChanging
				Me._adaname = value
				Me.SendPropertyChanged("adaname")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_adaaktiv", DbType:="Bit")>  _
	Public Property adaaktiv() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._adaaktiv
		End Get
		Set
			If (Me._adaaktiv.Equals( value) = false) Then
				Me.SendPropertyChanging
				Me._adaaktiv = value
				Me.SendPropertyChanged("adaaktiv")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbladressarten_tblpersonen", Storage:="_tblpersonen", ThisKey:="adaid", OtherKey:="per_adaid")>  _
	Public Property tblpersonen() As EntitySet(Of tblpersonen)
		Get
			Return Me._tblpersonen
		End Get
		Set
			Me._tblpersonen.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbladressarten = Me
	End Sub
	
	Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
		Me.SendPropertyChanging
		entity.tbladressarten = Nothing
	End Sub
End Class
