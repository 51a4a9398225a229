Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Table(Name:="dbo.tblPatientenWunschErfuellt")>  _
Public Class tblPatientenWunschErfuellt
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _pweid As Integer
	
	Private _pweText As String
	
	Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)
	
	Public Sub New()
		MyBase.New
		Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pweid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property pweid() As Integer
		Get
			Return Me._pweid
		End Get
		Set
			If ((Me._pweid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pweid = value
				Me.SendPropertyChanged("pweid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pweText", DbType:="NVarChar(255)")>  _
	Public Property pweText() As String
		Get
			Return Me._pweText
		End Get
		Set
			If (String.Equals(Me._pweText, value) = false) Then
				Me.SendPropertyChanging
				Me._pweText = value
				Me.SendPropertyChanged("pweText")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatientenWunschErfuellt_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="pweid", OtherKey:="voz_pweid")>  _
	Public Property tblVerordnungsZyklen() As EntitySet(Of tblVerordnungsZyklen)
		Get
			Return Me._tblVerordnungsZyklen
		End Get
		Set
			Me._tblVerordnungsZyklen.Assign(value)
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
	
	Private Sub attach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblPatientenWunschErfuellt = Me
	End Sub
	
	Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblPatientenWunschErfuellt = Nothing
	End Sub
End Class

<Table(Name:="dbo.tblPumpen")>  _
Public Class tblPumpen
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _pmpid As Integer
	
	Private _pmpName As String
	
	Private _pmpGeneric As String
	
	Private _pmpDosis24h As String
	
	Private _pmpDosisml As String
	
	Private _pmpLaufrate As String
	
	Private _pmpBolus As String
	
	Private _pmpSperrzeit As String
	
	Private _pmpDosis24horg As String
	
	Private _pmpDosismlorg As String
	
	Private _pmpLaufrateorg As String
	
	Private _pmpBolusorg As String
	
	Private _pmpSperrzeitorg As String
	
	Private _pmpuser As String
	
	Private _pmpuserGenehmigt As String
	
	Private _pmpuserChangeDate As Date
	
	Private _pmpGenehmigtDatum As System.Nullable(Of Date)
	
	Private _pmp_patid As Integer
	
	Private _pmp_mgrid As Integer
	
	Private _pmpBemerkung As String
	
	Private _pmpBeginnDatum As System.Nullable(Of Date)
	
	Private _pmpEndeDatum As System.Nullable(Of Date)
	
	Private _pmpIstHauptmedikament As System.Nullable(Of Boolean)
	
	Private _tblMedikamentengruppe As EntityRef(Of tblMedikamentengruppe)
	
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	Public Sub New()
		MyBase.New
		Me._tblMedikamentengruppe = CType(Nothing,EntityRef(Of tblMedikamentengruppe))
		Me._tblPatienten = CType(Nothing,EntityRef(Of tblPatienten))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property pmpid() As Integer
		Get
			Return Me._pmpid
		End Get
		Set
			If ((Me._pmpid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pmpid = value
				Me.SendPropertyChanged("pmpid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpName", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpName() As String
		Get
			Return Me._pmpName
		End Get
		Set
			If (String.Equals(Me._pmpName, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpName = value
				Me.SendPropertyChanged("pmpName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpGeneric", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpGeneric() As String
		Get
			Return Me._pmpGeneric
		End Get
		Set
			If (String.Equals(Me._pmpGeneric, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpGeneric = value
				Me.SendPropertyChanged("pmpGeneric")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpDosis24h", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpDosis24h() As String
		Get
			Return Me._pmpDosis24h
		End Get
		Set
			If (String.Equals(Me._pmpDosis24h, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpDosis24h = value
				Me.SendPropertyChanged("pmpDosis24h")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpDosisml", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpDosisml() As String
		Get
			Return Me._pmpDosisml
		End Get
		Set
			If (String.Equals(Me._pmpDosisml, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpDosisml = value
				Me.SendPropertyChanged("pmpDosisml")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpLaufrate", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpLaufrate() As String
		Get
			Return Me._pmpLaufrate
		End Get
		Set
			If (String.Equals(Me._pmpLaufrate, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpLaufrate = value
				Me.SendPropertyChanged("pmpLaufrate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpBolus", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpBolus() As String
		Get
			Return Me._pmpBolus
		End Get
		Set
			If (String.Equals(Me._pmpBolus, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpBolus = value
				Me.SendPropertyChanged("pmpBolus")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpSperrzeit", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpSperrzeit() As String
		Get
			Return Me._pmpSperrzeit
		End Get
		Set
			If (String.Equals(Me._pmpSperrzeit, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpSperrzeit = value
				Me.SendPropertyChanged("pmpSperrzeit")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpDosis24horg", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpDosis24horg() As String
		Get
			Return Me._pmpDosis24horg
		End Get
		Set
			If (String.Equals(Me._pmpDosis24horg, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpDosis24horg = value
				Me.SendPropertyChanged("pmpDosis24horg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpDosismlorg", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpDosismlorg() As String
		Get
			Return Me._pmpDosismlorg
		End Get
		Set
			If (String.Equals(Me._pmpDosismlorg, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpDosismlorg = value
				Me.SendPropertyChanged("pmpDosismlorg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpLaufrateorg", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpLaufrateorg() As String
		Get
			Return Me._pmpLaufrateorg
		End Get
		Set
			If (String.Equals(Me._pmpLaufrateorg, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpLaufrateorg = value
				Me.SendPropertyChanged("pmpLaufrateorg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpBolusorg", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpBolusorg() As String
		Get
			Return Me._pmpBolusorg
		End Get
		Set
			If (String.Equals(Me._pmpBolusorg, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpBolusorg = value
				Me.SendPropertyChanged("pmpBolusorg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpSperrzeitorg", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpSperrzeitorg() As String
		Get
			Return Me._pmpSperrzeitorg
		End Get
		Set
			If (String.Equals(Me._pmpSperrzeitorg, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpSperrzeitorg = value
				Me.SendPropertyChanged("pmpSperrzeitorg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpuser() As String
		Get
			Return Me._pmpuser
		End Get
		Set
			If (String.Equals(Me._pmpuser, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpuser = value
				Me.SendPropertyChanged("pmpuser")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpuserGenehmigt", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpuserGenehmigt() As String
		Get
			Return Me._pmpuserGenehmigt
		End Get
		Set
			If (String.Equals(Me._pmpuserGenehmigt, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpuserGenehmigt = value
				Me.SendPropertyChanged("pmpuserGenehmigt")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpuserChangeDate", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpuserChangeDate() As Date
		Get
			Return Me._pmpuserChangeDate
		End Get
		Set
			If ((Me._pmpuserChangeDate = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pmpuserChangeDate = value
				Me.SendPropertyChanged("pmpuserChangeDate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpGenehmigtDatum", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpGenehmigtDatum() As System.Nullable(Of Date)
		Get
			Return Me._pmpGenehmigtDatum
		End Get
		Set
			If (Me._pmpGenehmigtDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmpGenehmigtDatum = value
				Me.SendPropertyChanged("pmpGenehmigtDatum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmp_patid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmp_patid() As Integer
		Get
			Return Me._pmp_patid
		End Get
		Set
			If ((Me._pmp_patid = value)  _
						= false) Then
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._pmp_patid = value
				Me.SendPropertyChanged("pmp_patid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmp_mgrid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmp_mgrid() As Integer
		Get
			Return Me._pmp_mgrid
		End Get
		Set
			If ((Me._pmp_mgrid = value)  _
						= false) Then
				If Me._tblMedikamentengruppe.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._pmp_mgrid = value
				Me.SendPropertyChanged("pmp_mgrid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpBemerkung", DbType:="NVarChar(4000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpBemerkung() As String
		Get
			Return Me._pmpBemerkung
		End Get
		Set
			If (String.Equals(Me._pmpBemerkung, value) = false) Then
				Me.SendPropertyChanging
				Me._pmpBemerkung = value
				Me.SendPropertyChanged("pmpBemerkung")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpBeginnDatum", DbType:="DateTime NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpBeginnDatum() As System.Nullable(Of Date)
		Get
			Return Me._pmpBeginnDatum
		End Get
		Set
			If (Me._pmpBeginnDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmpBeginnDatum = value
				Me.SendPropertyChanged("pmpBeginnDatum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpEndeDatum", DbType:="DateTime NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpEndeDatum() As System.Nullable(Of Date)
		Get
			Return Me._pmpEndeDatum
		End Get
		Set
			If (Me._pmpEndeDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmpEndeDatum = value
				Me.SendPropertyChanged("pmpEndeDatum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmpIstHauptmedikament", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property pmpIstHauptmedikament() As System.Nullable(Of Boolean)
		Get
			Return Me._pmpIstHauptmedikament
		End Get
		Set
			If (Me._pmpIstHauptmedikament.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmpIstHauptmedikament = value
				Me.SendPropertyChanged("pmpIstHauptmedikament")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblPumpen", Storage:="_tblMedikamentengruppe", ThisKey:="pmp_mgrid", OtherKey:="mgrid", IsForeignKey:=true)>  _
	Public Property tblMedikamentengruppe() As tblMedikamentengruppe
		Get
			Return Me._tblMedikamentengruppe.Entity
		End Get
		Set
			Dim previousValue As tblMedikamentengruppe = Me._tblMedikamentengruppe.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblMedikamentengruppe.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((Not (previousValue) Is Nothing)  _
							= true) Then
					Me._tblMedikamentengruppe.Entity = Nothing
					previousValue.tblPumpen.Remove(Me)
				End If
				Me._tblMedikamentengruppe.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblPumpen.Add(Me)
					Me._pmp_mgrid = value.mgrid
				Else
					Me._pmp_mgrid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblMedikamentengruppe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblPumpen", Storage:="_tblPatienten", ThisKey:="pmp_patid", OtherKey:="patid", IsForeignKey:=true)>  _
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
					previousValue.tblPumpen.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If ((Not (value) Is Nothing)  _
							= true) Then
					value.tblPumpen.Add(Me)
					Me._pmp_patid = value.patid
				Else
					Me._pmp_patid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblPatienten")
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
