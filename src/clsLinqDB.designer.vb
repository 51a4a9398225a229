Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Table(Name:="dbo.tblWohnsituationen")>  _
Public Class tblWohnsituationen
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _wosID As Integer
	
	Private _wosBezeichnung As String
	
	Private _wosaktiv As System.Nullable(Of Boolean)
	
	Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)
	
	Public Sub New()
		MyBase.New
		Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
	End Sub
	
	<Column(Storage:="_wosID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property wosID() As Integer
		Get
			Return Me._wosID
		End Get
		Set
			If ((Me._wosID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._wosID = value
				Me.SendPropertyChanged("wosID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_wosBezeichnung", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property wosBezeichnung() As String
		Get
			Return Me._wosBezeichnung
		End Get
		Set
			If (String.Equals(Me._wosBezeichnung, value) = false) Then
				Me.SendPropertyChanging
				Me._wosBezeichnung = value
				Me.SendPropertyChanged("wosBezeichnung")
			End If
		End Set
	End Property
	
	<Column(Storage:="_wosaktiv", DbType:="Bit")>  _
	Public Property wosaktiv() As System.Nullable(Of Boolean)
		Get
			Return Me._wosaktiv
		End Get
		Set
			If (Me._wosaktiv.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._wosaktiv = value
				Me.SendPropertyChanged("wosaktiv")
			End If
		End Set
	End Property
	
	<Association(Name:="tblWohnsituationen_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="wosID", OtherKey:="voz_wosID")>  _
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
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblWohnsituationen = Me
	End Sub
	
	Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblWohnsituationen = Nothing
	End Sub
End Class

<Table(Name:="dbo.tblBetreuungsnetz")>  _
Public Class tblBetreuungsnetz
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _btnid As Integer
	
	Private _btnName As String
	
	Private _btnAuswertungsfeld As String
	
	Private _btnAktiv As System.Nullable(Of Boolean)
	
	Private _tblfachdienste As EntitySet(Of tblfachdienste)
	
	Private _tblBetreuungsnetzPatient As EntitySet(Of tblBetreuungsnetzPatient)
	
	Private _viwFachdienste As EntitySet(Of viwFachdienste)
	
	Public Sub New()
		MyBase.New
		Me._tblfachdienste = New EntitySet(Of tblfachdienste)(AddressOf Me.attach_tblfachdienste, AddressOf Me.detach_tblfachdienste)
		Me._tblBetreuungsnetzPatient = New EntitySet(Of tblBetreuungsnetzPatient)(AddressOf Me.attach_tblBetreuungsnetzPatient, AddressOf Me.detach_tblBetreuungsnetzPatient)
		Me._viwFachdienste = New EntitySet(Of viwFachdienste)(AddressOf Me.attach_viwFachdienste, AddressOf Me.detach_viwFachdienste)
	End Sub
	
	<Column(Storage:="_btnid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property btnid() As Integer
		Get
			Return Me._btnid
		End Get
		Set
			If ((Me._btnid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._btnid = value
				Me.SendPropertyChanged("btnid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_btnName", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property btnName() As String
		Get
			Return Me._btnName
		End Get
		Set
			If (String.Equals(Me._btnName, value) = false) Then
				Me.SendPropertyChanging
				Me._btnName = value
				Me.SendPropertyChanged("btnName")
			End If
		End Set
	End Property
	
	<Column(Storage:="_btnAuswertungsfeld", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property btnAuswertungsfeld() As String
		Get
			Return Me._btnAuswertungsfeld
		End Get
		Set
			If (String.Equals(Me._btnAuswertungsfeld, value) = false) Then
				Me.SendPropertyChanging
				Me._btnAuswertungsfeld = value
				Me.SendPropertyChanged("btnAuswertungsfeld")
			End If
		End Set
	End Property
	
	<Column(Storage:="_btnAktiv", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property btnAktiv() As System.Nullable(Of Boolean)
		Get
			Return Me._btnAktiv
		End Get
		Set
			If (Me._btnAktiv.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._btnAktiv = value
				Me.SendPropertyChanged("btnAktiv")
			End If
		End Set
	End Property
	
	<Association(Name:="tblBetreuungsnetz_tblfachdienste", Storage:="_tblfachdienste", ThisKey:="btnid", OtherKey:="fdi_btnID")>  _
	Public Property tblfachdienste() As EntitySet(Of tblfachdienste)
		Get
			Return Me._tblfachdienste
		End Get
		Set
			Me._tblfachdienste.Assign(value)
		End Set
	End Property
	
	<Association(Name:="tblBetreuungsnetz_tblBetreuungsnetzPatient", Storage:="_tblBetreuungsnetzPatient", ThisKey:="btnid", OtherKey:="pfd_btnid")>  _
	Public Property tblBetreuungsnetzPatient() As EntitySet(Of tblBetreuungsnetzPatient)
		Get
			Return Me._tblBetreuungsnetzPatient
		End Get
		Set
			Me._tblBetreuungsnetzPatient.Assign(value)
		End Set
	End Property
	
	<Association(Name:="tblBetreuungsnetz_viwFachdienste", Storage:="_viwFachdienste", ThisKey:="btnid", OtherKey:="fdi_btnid")>  _
	Public Property viwFachdienste() As EntitySet(Of viwFachdienste)
		Get
			Return Me._viwFachdienste
		End Get
		Set
			Me._viwFachdienste.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	Private Sub attach_tblfachdienste(ByVal entity As tblfachdienste)
		Me.SendPropertyChanging
		entity.tblBetreuungsnetz = Me
	End Sub
	
	Private Sub detach_tblfachdienste(ByVal entity As tblfachdienste)
		Me.SendPropertyChanging
		entity.tblBetreuungsnetz = Nothing
	End Sub
	
	Private Sub attach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
		Me.SendPropertyChanging
		entity.tblBetreuungsnetz = Me
	End Sub
	
	Private Sub detach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
		Me.SendPropertyChanging
		entity.tblBetreuungsnetz = Nothing
	End Sub
	
	Private Sub attach_viwFachdienste(ByVal entity As viwFachdienste)
		Me.SendPropertyChanging
		entity.tblBetreuungsnetz = Me
	End Sub
	
	Private Sub detach_viwFachdienste(ByVal entity As viwFachdienste)
		Me.SendPropertyChanging
		entity.tblBetreuungsnetz = Nothing
	End Sub
End Class

<Table(Name:="dbo.tblPostleitzahlen")>  _
Public Class tblPostleitzahlen
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _plzid As Integer
	
	Private _plzplz As String
	
	Private _plzOrt As String
	
	Private _pltKreisschluessel As System.Nullable(Of Integer)
	
	Private _plzKreis As String
	
	Private _plzLaenderschluessel As System.Nullable(Of Integer)
	
	Private _plzBundesland As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_plzid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property plzid() As Integer
		Get
			Return Me._plzid
		End Get
		Set
			If ((Me._plzid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._plzid = value
				Me.SendPropertyChanged("plzid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_plzplz", DbType:="VarChar(255)")>  _
	Public Property plzplz() As String
		Get
			Return Me._plzplz
		End Get
		Set
			If (String.Equals(Me._plzplz, value) = false) Then
				Me.SendPropertyChanging
				Me._plzplz = value
				Me.SendPropertyChanged("plzplz")
			End If
		End Set
	End Property
	
	<Column(Storage:="_plzOrt", DbType:="VarChar(255)")>  _
	Public Property plzOrt() As String
		Get
			Return Me._plzOrt
		End Get
		Set
			If (String.Equals(Me._plzOrt, value) = false) Then
				Me.SendPropertyChanging
				Me._plzOrt = value
				Me.SendPropertyChanged("plzOrt")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pltKreisschluessel", DbType:="Int")>  _
	Public Property pltKreisschluessel() As System.Nullable(Of Integer)
		Get
			Return Me._pltKreisschluessel
		End Get
		Set
			If (Me._pltKreisschluessel.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pltKreisschluessel = value
				Me.SendPropertyChanged("pltKreisschluessel")
			End If
		End Set
	End Property
	
	<Column(Storage:="_plzKreis", DbType:="VarChar(255)")>  _
	Public Property plzKreis() As String
		Get
			Return Me._plzKreis
		End Get
		Set
			If (String.Equals(Me._plzKreis, value) = false) Then
				Me.SendPropertyChanging
				Me._plzKreis = value
				Me.SendPropertyChanged("plzKreis")
			End If
		End Set
	End Property
	
	<Column(Storage:="_plzLaenderschluessel", DbType:="Int")>  _
	Public Property plzLaenderschluessel() As System.Nullable(Of Integer)
		Get
			Return Me._plzLaenderschluessel
		End Get
		Set
			If (Me._plzLaenderschluessel.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._plzLaenderschluessel = value
				Me.SendPropertyChanged("plzLaenderschluessel")
			End If
		End Set
	End Property
	
	<Column(Storage:="_plzBundesland", DbType:="VarChar(255)")>  _
	Public Property plzBundesland() As String
		Get
			Return Me._plzBundesland
		End Get
		Set
			If (String.Equals(Me._plzBundesland, value) = false) Then
				Me.SendPropertyChanging
				Me._plzBundesland = value
				Me.SendPropertyChanged("plzBundesland")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
