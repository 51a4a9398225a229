Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.tblVerlaufPatient")>  _
Partial Public Class tblVerlaufPatient
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _vpaid As Integer
	
	Private _vpaDatum As Nullable(Of Date)
	
	Private _vpaGewicht As Nullable(Of Double)
	
	Private _vpaGroesse As Nullable(Of Double)
	
	Private _vpa_patID As Integer
	
	Private _vpaBlutDruck As String
	
	Private _vpaHerzFrequenz As Nullable(Of Integer)
	
	Private _vpaAtemFrequenz As Nullable(Of Integer)
	
	Private _vpaO2Saettigung As Nullable(Of Double)
	
	Private _vpaO2Bedarf As Nullable(Of Double)
	
	Private _vpaEinfuhr As Nullable(Of Double)
	
	Private _vpaAusfuhr As Nullable(Of Double)
	
	Private _vpaTemperatur As Nullable(Of Double)
	
	Private _vpaKopfUmfangO2O As Nullable(Of Double)
	
	Private _vpaKopfUmfangZirkulaer As Nullable(Of Double)
	
	Private _vpaBauchUmfang As Nullable(Of Double)
	
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnvpaidChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnvpaidChanged()
	End Sub
	Partial Private Sub OnvpaDatumChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnvpaDatumChanged()
	End Sub
	Partial Private Sub OnvpaGewichtChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaGewichtChanged()
	End Sub
	Partial Private Sub OnvpaGroesseChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaGroesseChanged()
	End Sub
	Partial Private Sub Onvpa_patIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub Onvpa_patIDChanged()
	End Sub
	Partial Private Sub OnvpaBlutDruckChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnvpaBlutDruckChanged()
	End Sub
	Partial Private Sub OnvpaHerzFrequenzChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnvpaHerzFrequenzChanged()
	End Sub
	Partial Private Sub OnvpaAtemFrequenzChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnvpaAtemFrequenzChanged()
	End Sub
	Partial Private Sub OnvpaO2SaettigungChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaO2SaettigungChanged()
	End Sub
	Partial Private Sub OnvpaO2BedarfChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaO2BedarfChanged()
	End Sub
	Partial Private Sub OnvpaEinfuhrChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaEinfuhrChanged()
	End Sub
	Partial Private Sub OnvpaAusfuhrChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaAusfuhrChanged()
	End Sub
	Partial Private Sub OnvpaTemperaturChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaTemperaturChanged()
	End Sub
	Partial Private Sub OnvpaKopfUmfangO2OChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaKopfUmfangO2OChanged()
	End Sub
	Partial Private Sub OnvpaKopfUmfangZirkulaerChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaKopfUmfangZirkulaerChanged()
	End Sub
	Partial Private Sub OnvpaBauchUmfangChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnvpaBauchUmfangChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblPatienten = New EntityRef(Of tblPatienten)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property vpaid() As Integer
		Get
			Return Me._vpaid
		End Get
		Set
			If ((Me._vpaid _
						= value)  _
						= false) Then
				Me.OnvpaidChanging(value)
				Me.SendPropertyChanging
				Me._vpaid = value
				Me.SendPropertyChanged("vpaid")
				Me.OnvpaidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaDatum", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaDatum() As Nullable(Of Date)
		Get
			Return Me._vpaDatum
		End Get
		Set
			If (Me._vpaDatum.Equals(value) = false) Then
				Me.OnvpaDatumChanging(value)
				Me.SendPropertyChanging
				Me._vpaDatum = value
				Me.SendPropertyChanged("vpaDatum")
				Me.OnvpaDatumChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaGewicht", DbType:="Float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaGewicht() As Nullable(Of Double)
		Get
			Return Me._vpaGewicht
		End Get
		Set
			If (Me._vpaGewicht.Equals(value) = false) Then
				Me.OnvpaGewichtChanging(value)
				Me.SendPropertyChanging
				Me._vpaGewicht = value
				Me.SendPropertyChanged("vpaGewicht")
				Me.OnvpaGewichtChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaGroesse", DbType:="Float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaGroesse() As Nullable(Of Double)
		Get
			Return Me._vpaGroesse
		End Get
		Set
			If (Me._vpaGroesse.Equals(value) = false) Then
				Me.OnvpaGroesseChanging(value)
				Me.SendPropertyChanging
				Me._vpaGroesse = value
				Me.SendPropertyChanged("vpaGroesse")
				Me.OnvpaGroesseChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpa_patID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpa_patID() As Integer
		Get
			Return Me._vpa_patID
		End Get
		Set
			If ((Me._vpa_patID _
						= value)  _
						= false) Then
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.Onvpa_patIDChanging(value)
				Me.SendPropertyChanging
				Me._vpa_patID = value
				Me.SendPropertyChanged("vpa_patID")
				Me.Onvpa_patIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaBlutDruck", DbType:="varchar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaBlutDruck() As String
		Get
			Return Me._vpaBlutDruck
		End Get
		Set
			If (String.Equals(Me._vpaBlutDruck, value) = false) Then
				Me.OnvpaBlutDruckChanging(value)
				Me.SendPropertyChanging
				Me._vpaBlutDruck = value
				Me.SendPropertyChanged("vpaBlutDruck")
				Me.OnvpaBlutDruckChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaHerzFrequenz", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaHerzFrequenz() As Nullable(Of Integer)
		Get
			Return Me._vpaHerzFrequenz
		End Get
		Set
			If (Me._vpaHerzFrequenz.Equals(value) = false) Then
				Me.OnvpaHerzFrequenzChanging(value)
				Me.SendPropertyChanging
				Me._vpaHerzFrequenz = value
				Me.SendPropertyChanged("vpaHerzFrequenz")
				Me.OnvpaHerzFrequenzChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaAtemFrequenz", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaAtemFrequenz() As Nullable(Of Integer)
		Get
			Return Me._vpaAtemFrequenz
		End Get
		Set
			If (Me._vpaAtemFrequenz.Equals(value) = false) Then
				Me.OnvpaAtemFrequenzChanging(value)
				Me.SendPropertyChanging
				Me._vpaAtemFrequenz = value
				Me.SendPropertyChanged("vpaAtemFrequenz")
				Me.OnvpaAtemFrequenzChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaO2Saettigung", DbType:="FLOAT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaO2Saettigung() As Nullable(Of Double)
		Get
			Return Me._vpaO2Saettigung
		End Get
		Set
			If (Me._vpaO2Saettigung.Equals(value) = false) Then
				Me.OnvpaO2SaettigungChanging(value)
				Me.SendPropertyChanging
				Me._vpaO2Saettigung = value
				Me.SendPropertyChanged("vpaO2Saettigung")
				Me.OnvpaO2SaettigungChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaO2Bedarf", DbType:="Float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaO2Bedarf() As Nullable(Of Double)
		Get
			Return Me._vpaO2Bedarf
		End Get
		Set
			If (Me._vpaO2Bedarf.Equals(value) = false) Then
				Me.OnvpaO2BedarfChanging(value)
				Me.SendPropertyChanging
				Me._vpaO2Bedarf = value
				Me.SendPropertyChanged("vpaO2Bedarf")
				Me.OnvpaO2BedarfChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaEinfuhr", DbType:="Float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaEinfuhr() As Nullable(Of Double)
		Get
			Return Me._vpaEinfuhr
		End Get
		Set
			If (Me._vpaEinfuhr.Equals(value) = false) Then
				Me.OnvpaEinfuhrChanging(value)
				Me.SendPropertyChanging
				Me._vpaEinfuhr = value
				Me.SendPropertyChanged("vpaEinfuhr")
				Me.OnvpaEinfuhrChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaAusfuhr", DbType:="Float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaAusfuhr() As Nullable(Of Double)
		Get
			Return Me._vpaAusfuhr
		End Get
		Set
			If (Me._vpaAusfuhr.Equals(value) = false) Then
				Me.OnvpaAusfuhrChanging(value)
				Me.SendPropertyChanging
				Me._vpaAusfuhr = value
				Me.SendPropertyChanged("vpaAusfuhr")
				Me.OnvpaAusfuhrChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaTemperatur", DbType:="Float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaTemperatur() As Nullable(Of Double)
		Get
			Return Me._vpaTemperatur
		End Get
		Set
			If (Me._vpaTemperatur.Equals(value) = false) Then
				Me.OnvpaTemperaturChanging(value)
				Me.SendPropertyChanging
				Me._vpaTemperatur = value
				Me.SendPropertyChanged("vpaTemperatur")
				Me.OnvpaTemperaturChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaKopfUmfangO2O", DbType:="float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaKopfUmfangO2O() As Nullable(Of Double)
		Get
			Return Me._vpaKopfUmfangO2O
		End Get
		Set
			If (Me._vpaKopfUmfangO2O.Equals(value) = false) Then
				Me.OnvpaKopfUmfangO2OChanging(value)
				Me.SendPropertyChanging
				Me._vpaKopfUmfangO2O = value
				Me.SendPropertyChanged("vpaKopfUmfangO2O")
				Me.OnvpaKopfUmfangO2OChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaKopfUmfangZirkulaer", DbType:="float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaKopfUmfangZirkulaer() As Nullable(Of Double)
		Get
			Return Me._vpaKopfUmfangZirkulaer
		End Get
		Set
			If (Me._vpaKopfUmfangZirkulaer.Equals(value) = false) Then
				Me.OnvpaKopfUmfangZirkulaerChanging(value)
				Me.SendPropertyChanging
				Me._vpaKopfUmfangZirkulaer = value
				Me.SendPropertyChanged("vpaKopfUmfangZirkulaer")
				Me.OnvpaKopfUmfangZirkulaerChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vpaBauchUmfang", DbType:="float", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property vpaBauchUmfang() As Nullable(Of Double)
		Get
			Return Me._vpaBauchUmfang
		End Get
		Set
			If (Me._vpaBauchUmfang.Equals(value) = false) Then
				Me.OnvpaBauchUmfangChanging(value)
				Me.SendPropertyChanging
				Me._vpaBauchUmfang = value
				Me.SendPropertyChanged("vpaBauchUmfang")
				Me.OnvpaBauchUmfangChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblVerlaufPatient", Storage:="_tblPatienten", ThisKey:="vpa_patID", OtherKey:="patid", IsForeignKey:=true)>  _
	Public Property tblPatienten() As tblPatienten
		Get
			Return Me._tblPatienten.Entity
		End Get
		Set
			Dim previousValue As tblPatienten = Me._tblPatienten.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._tblPatienten.Entity = Nothing
					previousValue.tblVerlaufPatient.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.tblVerlaufPatient.Add(Me)
					Me._vpa_patID = value.patid
				Else
					Me._vpa_patID = CType(Nothing, Integer)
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
