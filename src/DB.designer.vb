Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblPflegeStati")>  _
Partial Public Class tblPflegeStati
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _spfid As Integer
	
	Private _spfname As String
	
	Private _spfaktiv As System.Nullable(Of Boolean)
	
	Private _tblAngehoerige As EntitySet(Of tblAngehoerige)
	
#Region "Extensibility Method Definitions"
   Partial Private Sub OnLoaded()
   End Sub
   Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
   End Sub
   Partial Private Sub OnCreated()
   End Sub
   Partial Private Sub OnspfidChanging(ByVal value As Integer)
   End Sub
   Partial Private Sub OnspfidChanged()
   End Sub
   Partial Private Sub OnspfnameChanging(ByVal value As String)
   End Sub
   Partial Private Sub OnspfnameChanged()
   End Sub
   Partial Private Sub OnspfaktivChanging(ByVal value As System.Nullable(Of Boolean))
   End Sub
   Partial Private Sub OnspfaktivChanged()
   End Sub
#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_spfid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property spfid() As Integer
		Get
			Return Me._spfid
		End Get
		Set
			If ((Me._spfid = value)  _
						= false) Then
				Me.OnspfidChanging(value)
				Me.SendPropertyChanging
				Me._spfid = value
				Me.SendPropertyChanged("spfid")
				Me.OnspfidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_spfname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property spfname() As String
		Get
			Return Me._spfname
		End Get
		Set
			If (String.Equals(Me._spfname, value) = false) Then
				Me.OnspfnameChanging(value)
				Me.SendPropertyChanging
				Me._spfname = value
				Me.SendPropertyChanged("spfname")
				Me.OnspfnameChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_spfaktiv", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property spfaktiv() As System.Nullable(Of Boolean)
		Get
			Return Me._spfaktiv
		End Get
		Set
			If (Me._spfaktiv.Equals(value) = false) Then
				Me.OnspfaktivChanging(value)
				Me.SendPropertyChanging
				Me._spfaktiv = value
				Me.SendPropertyChanged("spfaktiv")
				Me.OnspfaktivChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPflegeStati_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="spfid", OtherKey:="ang_spfID")>  _
	Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
		Get
			Return Me._tblAngehoerige
		End Get
		Set
			Me._tblAngehoerige.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging
		entity.tblPflegeStati = Me
	End Sub
	
	Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging
		entity.tblPflegeStati = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblBetreuungsnetzPatient")>  _
Partial Public Class tblBetreuungsnetzPatient
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _pfdid As Integer
	
	Private _pfd_fdiid As Integer
	
	Private _pfd_patid As Integer
	
	Private _pfd_vozid As System.Nullable(Of Integer)
	
	Private _pfd_btnid As Integer
	
	Private _pfdKommentar As String
	
	Private _pfdAktiv As System.Nullable(Of Boolean)
	
	Private _pfdAktivBeiStart As System.Nullable(Of Boolean)
	
	Private _tblBetreuungsnetz As EntityRef(Of tblBetreuungsnetz)
	
	Private _tblfachdienste As EntityRef(Of tblfachdienste)
	
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	Private _tblVerordnungsZyklen As EntityRef(Of tblVerordnungsZyklen)
	
	Private _viwFachdienste As EntityRef(Of viwFachdienste)
	
#Region "Extensibility Method Definitions"
   Partial Private Sub OnLoaded()
   End Sub
   Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
   End Sub
   Partial Private Sub OnCreated()
   End Sub
   Partial Private Sub OnpfdidChanging(ByVal value As Integer)
   End Sub
   Partial Private Sub OnpfdidChanged()
   End Sub
   Partial Private Sub Onpfd_fdiidChanging(ByVal value As Integer)
   End Sub
   Partial Private Sub Onpfd_fdiidChanged()
   End Sub
   Partial Private Sub Onpfd_patidChanging(ByVal value As Integer)
   End Sub
   Partial Private Sub Onpfd_patidChanged()
   End Sub
   Partial Private Sub Onpfd_vozidChanging(ByVal value As System.Nullable(Of Integer))
   End Sub
   Partial Private Sub Onpfd_vozidChanged()
   End Sub
   Partial Private Sub Onpfd_btnidChanging(ByVal value As Integer)
   End Sub
   Partial Private Sub Onpfd_btnidChanged()
   End Sub
   Partial Private Sub OnpfdKommentarChanging(ByVal value As String)
   End Sub
   Partial Private Sub OnpfdKommentarChanged()
   End Sub
   Partial Private Sub OnpfdAktivChanging(ByVal value As System.Nullable(Of Boolean))
   End Sub
   Partial Private Sub OnpfdAktivChanged()
   End Sub
   Partial Private Sub OnpfdAktivBeiStartChanging(ByVal value As System.Nullable(Of Boolean))
   End Sub
   Partial Private Sub OnpfdAktivBeiStartChanged()
   End Sub
#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblBetreuungsnetz = New EntityRef(Of tblBetreuungsnetz)
		Me._tblfachdienste = New EntityRef(Of tblfachdienste)
		Me._tblPatienten = New EntityRef(Of tblPatienten)
		Me._tblVerordnungsZyklen = New EntityRef(Of tblVerordnungsZyklen)
		Me._viwFachdienste = New EntityRef(Of viwFachdienste)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfdid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property pfdid() As Integer
		Get
			Return Me._pfdid
		End Get
		Set
			If ((Me._pfdid = value)  _
						= false) Then
				Me.OnpfdidChanging(value)
				Me.SendPropertyChanging
				Me._pfdid = value
				Me.SendPropertyChanged("pfdid")
				Me.OnpfdidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfd_fdiid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pfd_fdiid() As Integer
		Get
			Return Me._pfd_fdiid
		End Get
		Set
			If ((Me._pfd_fdiid = value)  _
						= false) Then
				If ((Me._tblfachdienste.HasLoadedOrAssignedValue _
							OrElse Me._viwFachdienste.HasLoadedOrAssignedValue)  _
							= true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.Onpfd_fdiidChanging(value)
				Me.SendPropertyChanging
				Me._pfd_fdiid = value
				Me.SendPropertyChanged("pfd_fdiid")
				Me.Onpfd_fdiidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfd_patid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pfd_patid() As Integer
		Get
			Return Me._pfd_patid
		End Get
		Set
			If ((Me._pfd_patid = value)  _
						= false) Then
				If (Me._tblPatienten.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.Onpfd_patidChanging(value)
				Me.SendPropertyChanging
				Me._pfd_patid = value
				Me.SendPropertyChanged("pfd_patid")
				Me.Onpfd_patidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfd_vozid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pfd_vozid() As System.Nullable(Of Integer)
		Get
			Return Me._pfd_vozid
		End Get
		Set
			If (Me._pfd_vozid.Equals(value) = false) Then
				If (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.Onpfd_vozidChanging(value)
				Me.SendPropertyChanging
				Me._pfd_vozid = value
				Me.SendPropertyChanged("pfd_vozid")
				Me.Onpfd_vozidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfd_btnid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pfd_btnid() As Integer
		Get
			Return Me._pfd_btnid
		End Get
		Set
			If ((Me._pfd_btnid = value)  _
						= false) Then
				If (Me._tblBetreuungsnetz.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.Onpfd_btnidChanging(value)
				Me.SendPropertyChanging
				Me._pfd_btnid = value
				Me.SendPropertyChanged("pfd_btnid")
				Me.Onpfd_btnidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfdKommentar", DbType:="VarChar(8000)")>  _
	Public Property pfdKommentar() As String
		Get
			Return Me._pfdKommentar
		End Get
		Set
			If (String.Equals(Me._pfdKommentar, value) = false) Then
				Me.OnpfdKommentarChanging(value)
				Me.SendPropertyChanging
				Me._pfdKommentar = value
				Me.SendPropertyChanged("pfdKommentar")
				Me.OnpfdKommentarChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfdAktiv", DbType:="BIT ", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pfdAktiv() As System.Nullable(Of Boolean)
		Get
			Return Me._pfdAktiv
		End Get
		Set
			If (Me._pfdAktiv.Equals(value) = false) Then
				Me.OnpfdAktivChanging(value)
				Me.SendPropertyChanging
				Me._pfdAktiv = value
				Me.SendPropertyChanged("pfdAktiv")
				Me.OnpfdAktivChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pfdAktivBeiStart", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pfdAktivBeiStart() As System.Nullable(Of Boolean)
		Get
			Return Me._pfdAktivBeiStart
		End Get
		Set
			If (Me._pfdAktivBeiStart.Equals(value) = false) Then
				Me.OnpfdAktivBeiStartChanging(value)
				Me.SendPropertyChanging
				Me._pfdAktivBeiStart = value
				Me.SendPropertyChanged("pfdAktivBeiStart")
				Me.OnpfdAktivBeiStartChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblBetreuungsnetz_tblBetreuungsnetzPatient", Storage:="_tblBetreuungsnetz", ThisKey:="pfd_btnid", OtherKey:="btnid", IsForeignKey:=true)>  _
	Public Property tblBetreuungsnetz() As tblBetreuungsnetz
		Get
			Return Me._tblBetreuungsnetz.Entity
		End Get
		Set
			Dim previousValue As tblBetreuungsnetz = Me._tblBetreuungsnetz.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblBetreuungsnetz.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((Not (previousValue) Is Nothing)  _
							= true) Then
					Me._tblBetreuungsnetz.Entity = Nothing
					previousValue.tblBetreuungsnetzPatient.Remove(Me)
				End If
				Me._tblBetreuungsnetz.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblBetreuungsnetzPatient.Add(Me)
					Me._pfd_btnid = value.btnid
				Else
					Me._pfd_btnid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblBetreuungsnetz")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblfachdienste_tblBetreuungsnetzPatient", Storage:="_tblfachdienste", ThisKey:="pfd_fdiid", OtherKey:="fdiid", IsForeignKey:=true)>  _
	Public Property tblfachdienste() As tblfachdienste
		Get
			Return Me._tblfachdienste.Entity
		End Get
		Set
			Dim previousValue As tblfachdienste = Me._tblfachdienste.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblfachdienste.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((Not (previousValue) Is Nothing)  _
							= true) Then
					Me._tblfachdienste.Entity = Nothing
					previousValue.tblBetreuungsnetzPatient.Remove(Me)
				End If
				Me._tblfachdienste.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblBetreuungsnetzPatient.Add(Me)
					Me._pfd_fdiid = value.fdiid
				Else
					Me._pfd_fdiid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblfachdienste")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblBetreuungsnetzPatient", Storage:="_tblPatienten", ThisKey:="pfd_patid", OtherKey:="patid", IsForeignKey:=true)>  _
	Public Property tblPatienten() As tblPatienten
		Get
			Return Me._tblPatienten.Entity
		End Get
		Set
			Dim previousValue As tblPatienten = Me._tblPatienten.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((Not (previousValue) Is Nothing)  _
							= true) Then
					Me._tblPatienten.Entity = Nothing
					previousValue.tblBetreuungsnetzPatient.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblBetreuungsnetzPatient.Add(Me)
					Me._pfd_patid = value.patid
				Else
					Me._pfd_patid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblPatienten")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblBetreuungsnetzPatient", Storage:="_tblVerordnungsZyklen", ThisKey:="pfd_vozid", OtherKey:="vozID", IsForeignKey:=true)>  _
	Public Property tblVerordnungsZyklen() As tblVerordnungsZyklen
		Get
			Return Me._tblVerordnungsZyklen.Entity
		End Get
		Set
			Dim previousValue As tblVerordnungsZyklen = Me._tblVerordnungsZyklen.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((Not (previousValue) Is Nothing)  _
							= true) Then
					Me._tblVerordnungsZyklen.Entity = Nothing
					previousValue.tblBetreuungsnetzPatient.Remove(Me)
				End If
				Me._tblVerordnungsZyklen.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblBetreuungsnetzPatient.Add(Me)
					Me._pfd_vozid = New Global.System.Nullable(Of Integer)(value.vozID)
				Else
					Me._pfd_vozid = CType(Nothing,Global.System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tblVerordnungsZyklen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="viwFachdienste_tblBetreuungsnetzPatient", Storage:="_viwFachdienste", ThisKey:="pfd_fdiid", OtherKey:="fdiid", IsForeignKey:=true)>  _
	Public Property viwFachdienste() As viwFachdienste
		Get
			Return Me._viwFachdienste.Entity
		End Get
		Set
			Dim previousValue As viwFachdienste = Me._viwFachdienste.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._viwFachdienste.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((Not (previousValue) Is Nothing)  _
							= true) Then
					Me._viwFachdienste.Entity = Nothing
					previousValue.tblBetreuungsnetzPatient.Remove(Me)
				End If
				Me._viwFachdienste.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblBetreuungsnetzPatient.Add(Me)
					Me._pfd_fdiid = value.fdiid
				Else
					Me._pfd_fdiid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("viwFachdienste")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
