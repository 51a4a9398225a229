Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Table(Name:="dbo.tblAnswers")>  _
Public Class tblAnswers
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ansid As Integer
	
	Private _ansText As String
	
	Private _ansAktiv As Nullable(Of Boolean)
	
	Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)
	
	Private _tblVerordnungsZyklen1 As EntitySet(Of tblVerordnungsZyklen)
	
	Public Sub New()
		MyBase.New
		Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
		Me._tblVerordnungsZyklen1 = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen1, AddressOf Me.detach_tblVerordnungsZyklen1)
	End Sub
	
	<Column(Storage:="_ansid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ansid() As Integer
		Get
			Return Me._ansid
		End Get
		Set
			If ((Me._ansid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ansid = value
				Me.SendPropertyChanged("ansid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ansText", DbType:="VarChar(8000)")>  _
	Public Property ansText() As String
		Get
			Return Me._ansText
		End Get
		Set
			If (String.Equals(Me._ansText, value) = false) Then
				Me.SendPropertyChanging
				Me._ansText = value
				Me.SendPropertyChanged("ansText")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ansAktiv", DbType:="Bit")>  _
	Public Property ansAktiv() As Nullable(Of Boolean)
		Get
			Return Me._ansAktiv
		End Get
		Set
			If (Me._ansAktiv.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ansAktiv = value
				Me.SendPropertyChanged("ansAktiv")
			End If
		End Set
	End Property
	
	<Association(Name:="tblAnswers_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="ansid", OtherKey:="voz_ansIDErwartungenKongruent")>  _
	Public Property tblVerordnungsZyklen() As EntitySet(Of tblVerordnungsZyklen)
		Get
			Return Me._tblVerordnungsZyklen
		End Get
		Set
			Me._tblVerordnungsZyklen.Assign(value)
		End Set
	End Property
	
	<Association(Name:="tblAnswers_tblVerordnungsZyklen1", Storage:="_tblVerordnungsZyklen1", ThisKey:="ansid", OtherKey:="voz_ansIDErwartungenRealisierbar")>  _
	Public Property tblVerordnungsZyklen1() As EntitySet(Of tblVerordnungsZyklen)
		Get
			Return Me._tblVerordnungsZyklen1
		End Get
		Set
			Me._tblVerordnungsZyklen1.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging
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
		entity.tblAnswers = Me
	End Sub
	
	Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblAnswers = Nothing
	End Sub
	
	Private Sub attach_tblVerordnungsZyklen1(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblAnswers1 = Me
	End Sub
	
	Private Sub detach_tblVerordnungsZyklen1(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblAnswers1 = Nothing
	End Sub
End Class

<Table(Name:="dbo.tblPumpeName")>  _
Public Class tblPumpeName
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _pmnid As Integer
	
	Private _pmnName As String
	
	Private _pmnIstMM As Boolean
	
	Private _pmnBemerkung As String
	
	Private _pmn_patid As Integer
	
	Private _pmnExternalKey As String
	
	Private _pmnmlpromm As Nullable(Of Double)
	
	Private _tblPumpenHeader As EntitySet(Of tblPumpenHeader)
	
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	Public Sub New()
		MyBase.New
		Me._tblPumpenHeader = New EntitySet(Of tblPumpenHeader)(AddressOf Me.attach_tblPumpenHeader, AddressOf Me.detach_tblPumpenHeader)
		Me._tblPatienten = New EntityRef(Of tblPatienten)
	End Sub
	
	<Column(Storage:="_pmnid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property pmnid() As Integer
		Get
			Return Me._pmnid
		End Get
		Set
			If ((Me._pmnid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pmnid = value
				Me.SendPropertyChanged("pmnid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmnName", DbType:="VarChar(255)")>  _
	Public Property pmnName() As String
		Get
			Return Me._pmnName
		End Get
		Set
			If (String.Equals(Me._pmnName, value) = false) Then
				Me.SendPropertyChanging
				Me._pmnName = value
				Me.SendPropertyChanged("pmnName")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmnIstMM", DbType:="Bit NOT NULL")>  _
	Public Property pmnIstMM() As Boolean
		Get
			Return Me._pmnIstMM
		End Get
		Set
			If ((Me._pmnIstMM = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pmnIstMM = value
				Me.SendPropertyChanged("pmnIstMM")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmnBemerkung", DbType:="VarChar(2000)")>  _
	Public Property pmnBemerkung() As String
		Get
			Return Me._pmnBemerkung
		End Get
		Set
			If (String.Equals(Me._pmnBemerkung, value) = false) Then
				Me.SendPropertyChanging
				Me._pmnBemerkung = value
				Me.SendPropertyChanged("pmnBemerkung")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmn_patid", DbType:="Int NOT NULL")>  _
	Public Property pmn_patid() As Integer
		Get
			Return Me._pmn_patid
		End Get
		Set
			If ((Me._pmn_patid = value)  _
						= false) Then
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._pmn_patid = value
				Me.SendPropertyChanged("pmn_patid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmnExternalKey", DbType:="VarChar(255)")>  _
	Public Property pmnExternalKey() As String
		Get
			Return Me._pmnExternalKey
		End Get
		Set
			If (String.Equals(Me._pmnExternalKey, value) = false) Then
				Me.SendPropertyChanging
				Me._pmnExternalKey = value
				Me.SendPropertyChanged("pmnExternalKey")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmnmlpromm", DbType:="Float")>  _
	Public Property pmnmlpromm() As Nullable(Of Double)
		Get
			Return Me._pmnmlpromm
		End Get
		Set
			If (Me._pmnmlpromm.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmnmlpromm = value
				Me.SendPropertyChanged("pmnmlpromm")
			End If
		End Set
	End Property
	
	<Association(Name:="tblPumpeName_tblPumpenHeader", Storage:="_tblPumpenHeader", ThisKey:="pmnid", OtherKey:="pmh_pmnid")>  _
	Public Property tblPumpenHeader() As EntitySet(Of tblPumpenHeader)
		Get
			Return Me._tblPumpenHeader
		End Get
		Set
			Me._tblPumpenHeader.Assign(value)
		End Set
	End Property
	
	<Association(Name:="tblPatienten_tblPumpeName", Storage:="_tblPatienten", ThisKey:="pmn_patid", OtherKey:="patid", IsForeignKey:=true)>  _
	Public Property tblPatienten() As tblPatienten
		Get
			Return Me._tblPatienten.Entity
		End Get
		Set
			Dim previousValue As tblPatienten = Me._tblPatienten.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblPatienten.Entity = Nothing
					previousValue.tblPumpeName.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblPumpeName.Add(Me)
					Me._pmn_patid = value.patid
				Else
					Me._pmn_patid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblPatienten")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblPumpenHeader(ByVal entity As tblPumpenHeader)
		Me.SendPropertyChanging
		entity.tblPumpeName = Me
	End Sub
	
	Private Sub detach_tblPumpenHeader(ByVal entity As tblPumpenHeader)
		Me.SendPropertyChanging
		entity.tblPumpeName = Nothing
	End Sub
End Class

<Table(Name:="dbo.tblPumpenInhalte")>  _
Public Class tblPumpenInhalte
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _pmiid As Integer
	
	Private _pmi_rllid As Integer
	
	Private _pmiDosis24h As Nullable(Of Double)
	
	Private _pmiDosis24hOrg As Nullable(Of Double)
	
	Private _pmiSchmerzverlauf As String
	
	Private _pmiBemerkung As String
	
	Private _pmi_pmhid As Integer
	
	Private _pmiuser As String
	
	Private _pmiuserGenehmigt As String
	
	Private _pmiuserChangeDate As Date
	
	Private _pmiGenehmigtDatum As Nullable(Of Date)
	
	Private _tblRoteListeLight As EntityRef(Of tblRoteListeLight)
	
	Private _tblPumpenHeader As EntityRef(Of tblPumpenHeader)
	
	Public Sub New()
		MyBase.New
		Me._tblRoteListeLight = New EntityRef(Of tblRoteListeLight)
		Me._tblPumpenHeader = New EntityRef(Of tblPumpenHeader)
	End Sub
	
	<Column(Storage:="_pmiid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property pmiid() As Integer
		Get
			Return Me._pmiid
		End Get
		Set
			If ((Me._pmiid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pmiid = value
				Me.SendPropertyChanged("pmiid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmi_rllid", DbType:="Int NOT NULL")>  _
	Public Property pmi_rllid() As Integer
		Get
			Return Me._pmi_rllid
		End Get
		Set
			If ((Me._pmi_rllid = value)  _
						= false) Then
				If Me._tblRoteListeLight.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._pmi_rllid = value
				Me.SendPropertyChanged("pmi_rllid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiDosis24h", DbType:="Float")>  _
	Public Property pmiDosis24h() As Nullable(Of Double)
		Get
			Return Me._pmiDosis24h
		End Get
		Set
			If (Me._pmiDosis24h.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmiDosis24h = value
				Me.SendPropertyChanged("pmiDosis24h")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiDosis24hOrg", DbType:="Float")>  _
	Public Property pmiDosis24hOrg() As Nullable(Of Double)
		Get
			Return Me._pmiDosis24hOrg
		End Get
		Set
			If (Me._pmiDosis24hOrg.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmiDosis24hOrg = value
				Me.SendPropertyChanged("pmiDosis24hOrg")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiSchmerzverlauf", DbType:="VarChar(2000)")>  _
	Public Property pmiSchmerzverlauf() As String
		Get
			Return Me._pmiSchmerzverlauf
		End Get
		Set
			If (String.Equals(Me._pmiSchmerzverlauf, value) = false) Then
				Me.SendPropertyChanging
				Me._pmiSchmerzverlauf = value
				Me.SendPropertyChanged("pmiSchmerzverlauf")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiBemerkung", DbType:="VarChar(2000)")>  _
	Public Property pmiBemerkung() As String
		Get
			Return Me._pmiBemerkung
		End Get
		Set
			If (String.Equals(Me._pmiBemerkung, value) = false) Then
				Me.SendPropertyChanging
				Me._pmiBemerkung = value
				Me.SendPropertyChanged("pmiBemerkung")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmi_pmhid", DbType:="Int NOT NULL")>  _
	Public Property pmi_pmhid() As Integer
		Get
			Return Me._pmi_pmhid
		End Get
		Set
			If ((Me._pmi_pmhid = value)  _
						= false) Then
				If Me._tblPumpenHeader.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._pmi_pmhid = value
				Me.SendPropertyChanged("pmi_pmhid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property pmiuser() As String
		Get
			Return Me._pmiuser
		End Get
		Set
			If (String.Equals(Me._pmiuser, value) = false) Then
				Me.SendPropertyChanging
				Me._pmiuser = value
				Me.SendPropertyChanged("pmiuser")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiuserGenehmigt", DbType:="VarChar(255)")>  _
	Public Property pmiuserGenehmigt() As String
		Get
			Return Me._pmiuserGenehmigt
		End Get
		Set
			If (String.Equals(Me._pmiuserGenehmigt, value) = false) Then
				Me.SendPropertyChanging
				Me._pmiuserGenehmigt = value
				Me.SendPropertyChanged("pmiuserGenehmigt")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiuserChangeDate", DbType:="DateTime NOT NULL")>  _
	Public Property pmiuserChangeDate() As Date
		Get
			Return Me._pmiuserChangeDate
		End Get
		Set
			If ((Me._pmiuserChangeDate = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._pmiuserChangeDate = value
				Me.SendPropertyChanged("pmiuserChangeDate")
			End If
		End Set
	End Property
	
	<Column(Storage:="_pmiGenehmigtDatum", DbType:="DateTime")>  _
	Public Property pmiGenehmigtDatum() As Nullable(Of Date)
		Get
			Return Me._pmiGenehmigtDatum
		End Get
		Set
			If (Me._pmiGenehmigtDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._pmiGenehmigtDatum = value
				Me.SendPropertyChanged("pmiGenehmigtDatum")
			End If
		End Set
	End Property
	
	<Association(Name:="tblRoteListeLight_tblPumpenInhalte", Storage:="_tblRoteListeLight", ThisKey:="pmi_rllid", OtherKey:="rllid", IsForeignKey:=true)>  _
	Public Property tblRoteListeLight() As tblRoteListeLight
		Get
			Return Me._tblRoteListeLight.Entity
		End Get
		Set
			Dim previousValue As tblRoteListeLight = Me._tblRoteListeLight.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblRoteListeLight.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblRoteListeLight.Entity = Nothing
					previousValue.tblPumpenInhalte.Remove(Me)
				End If
				Me._tblRoteListeLight.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblPumpenInhalte.Add(Me)
					Me._pmi_rllid = value.rllid
				Else
					Me._pmi_rllid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblRoteListeLight")
			End If
		End Set
	End Property
	
	<Association(Name:="tblPumpenHeader_tblPumpenInhalte", Storage:="_tblPumpenHeader", ThisKey:="pmi_pmhid", OtherKey:="pmhid", IsForeignKey:=true)>  _
	Public Property tblPumpenHeader() As tblPumpenHeader
		Get
			Return Me._tblPumpenHeader.Entity
		End Get
		Set
			Dim previousValue As tblPumpenHeader = Me._tblPumpenHeader.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblPumpenHeader.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblPumpenHeader.Entity = Nothing
					previousValue.tblPumpenInhalte.Remove(Me)
				End If
				Me._tblPumpenHeader.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblPumpenInhalte.Add(Me)
					Me._pmi_pmhid = value.pmhid
				Else
					Me._pmi_pmhid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblPumpenHeader")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging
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
