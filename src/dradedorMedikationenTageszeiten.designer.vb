Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblChangesInMedikaments")>  _
Public Partial Class tblChangesInMedikaments
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _mchid As Integer
	
	Private _mchChanges As String
	
	Private _mchuser As String
	
	Private _mchuserGenehmigt As String
	
	Private _mchuserChangeDate As System.DateTime
	
	Private _mchGenehmigtDatum As System.Nullable(Of Date)
	
	Private _mchGeloescht As String
	
	Private _mch_patid As Integer
	
	Private _mchChangesClass As Integer
	
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblPatienten = New EntityRef(Of tblPatienten)()
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property mchid() As Integer
		Get
			Return Me._mchid
		End Get
		Set
			If ((Me._mchid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mchid = value
				Me.SendPropertyChanged("mchid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchChanges", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchChanges() As String
		Get
			Return Me._mchChanges
		End Get
		Set
			If (String.Equals(Me._mchChanges, value) = false) Then
				Me.SendPropertyChanging
				Me._mchChanges = value
				Me.SendPropertyChanged("mchChanges")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchuser() As String
		Get
			Return Me._mchuser
		End Get
		Set
			If (String.Equals(Me._mchuser, value) = false) Then
				Me.SendPropertyChanging
				Me._mchuser = value
				Me.SendPropertyChanged("mchuser")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchuserGenehmigt", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchuserGenehmigt() As String
		Get
			Return Me._mchuserGenehmigt
		End Get
		Set
			If (String.Equals(Me._mchuserGenehmigt, value) = false) Then
				Me.SendPropertyChanging
				Me._mchuserGenehmigt = value
				Me.SendPropertyChanged("mchuserGenehmigt")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchuserChangeDate", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchuserChangeDate() As System.DateTime
		Get
			Return Me._mchuserChangeDate
		End Get
		Set
			If ((Me._mchuserChangeDate = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mchuserChangeDate = value
				Me.SendPropertyChanged("mchuserChangeDate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchGenehmigtDatum", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchGenehmigtDatum() As System.Nullable(Of Date)
		Get
			Return Me._mchGenehmigtDatum
		End Get
		Set
			If (_mchGenehmigtDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._mchGenehmigtDatum = value
				Me.SendPropertyChanged("mchGenehmigtDatum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchGeloescht", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchGeloescht() As String
		Get
			Return Me._mchGeloescht
		End Get
		Set
			If (String.Equals(Me._mchGeloescht, value) = false) Then
				Me.SendPropertyChanging
				Me._mchGeloescht = value
				Me.SendPropertyChanged("mchGeloescht")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mch_patid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mch_patid() As Integer
		Get
			Return Me._mch_patid
		End Get
		Set
			If ((Me._mch_patid = value)  _
						= false) Then
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mch_patid = value
				Me.SendPropertyChanged("mch_patid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mchChangesClass", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mchChangesClass() As Integer
		Get
			Return Me._mchChangesClass
		End Get
		Set
			If ((Me._mchChangesClass = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mchChangesClass = value
				Me.SendPropertyChanged("mchChangesClass")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblChangesInMedikaments", Storage:="_tblPatienten", ThisKey:="mch_patid", OtherKey:="patid", IsForeignKey:=true)>  _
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
					previousValue.tblChangesInMedikaments.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblChangesInMedikaments.Add(Me)
					Me._mch_patid = value.patid
				Else
					Me._mch_patid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblPatienten")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblDauerMedikationenZeitplanDosis")>  _
Public Partial Class tblDauerMedikationenZeitplanDosis
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _mzdid As Integer
	
	Private _mzd_mzpid As Integer
	
	Private _mzd_mddid As Integer
	
	Private _mzdDosis As String
	
	Private _mzdDosisOld As String
	
	Private _tblDauerMedikationen As EntityRef(Of tblDauerMedikationen)
	
	Private _tblDauerMedikationenZeitplan As EntityRef(Of tblDauerMedikationenZeitplan)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblDauerMedikationen = New EntityRef(Of tblDauerMedikationen)()
		Me._tblDauerMedikationenZeitplan = New EntityRef(Of tblDauerMedikationenZeitplan)()
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzdid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzdid() As Integer
		Get
			Return Me._mzdid
		End Get
		Set
			If ((Me._mzdid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mzdid = value
				Me.SendPropertyChanged("mzdid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzd_mzpid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzd_mzpid() As Integer
		Get
			Return Me._mzd_mzpid
		End Get
		Set
			If ((Me._mzd_mzpid = value)  _
						= false) Then
				If Me._tblDauerMedikationenZeitplan.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mzd_mzpid = value
				Me.SendPropertyChanged("mzd_mzpid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzd_mddid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzd_mddid() As Integer
		Get
			Return Me._mzd_mddid
		End Get
		Set
			If ((Me._mzd_mddid = value)  _
						= false) Then
				If Me._tblDauerMedikationen.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mzd_mddid = value
				Me.SendPropertyChanged("mzd_mddid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzdDosis", DbType:="NVarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzdDosis() As String
		Get
			Return Me._mzdDosis
		End Get
		Set
			If (String.Equals(Me._mzdDosis, value) = false) Then
				Me.SendPropertyChanging
				Me._mzdDosis = value
				Me.SendPropertyChanged("mzdDosis")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzdDosisOld", DbType:="NVarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzdDosisOld() As String
		Get
			Return Me._mzdDosisOld
		End Get
		Set
			If (String.Equals(Me._mzdDosisOld, value) = false) Then
				Me.SendPropertyChanging
				Me._mzdDosisOld = value
				Me.SendPropertyChanged("mzdDosisOld")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDauerMedikationen_tblDauerMedikationenZeitplanDosis", Storage:="_tblDauerMedikationen", ThisKey:="mzd_mddid", OtherKey:="mddid", IsForeignKey:=true)>  _
	Public Property tblDauerMedikationen() As tblDauerMedikationen
		Get
			Return Me._tblDauerMedikationen.Entity
		End Get
		Set
			Dim previousValue As tblDauerMedikationen = Me._tblDauerMedikationen.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblDauerMedikationen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblDauerMedikationen.Entity = Nothing
					previousValue.tblDauerMedikationenZeitplanDosis.Remove(Me)
				End If
				Me._tblDauerMedikationen.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblDauerMedikationenZeitplanDosis.Add(Me)
					Me._mzd_mddid = value.mddid
				Else
					Me._mzd_mddid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblDauerMedikationen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDauerMedikationenZeitplan_tblDauerMedikationenZeitplanDosis", Storage:="_tblDauerMedikationenZeitplan", ThisKey:="mzd_mzpid", OtherKey:="mzpid", IsForeignKey:=true)>  _
	Public Property tblDauerMedikationenZeitplan() As tblDauerMedikationenZeitplan
		Get
			Return Me._tblDauerMedikationenZeitplan.Entity
		End Get
		Set
			Dim previousValue As tblDauerMedikationenZeitplan = Me._tblDauerMedikationenZeitplan.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblDauerMedikationenZeitplan.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblDauerMedikationenZeitplan.Entity = Nothing
					previousValue.tblDauerMedikationenZeitplanDosis.Remove(Me)
				End If
				Me._tblDauerMedikationenZeitplan.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblDauerMedikationenZeitplanDosis.Add(Me)
					Me._mzd_mzpid = value.mzpid
				Else
					Me._mzd_mzpid = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tblDauerMedikationenZeitplan")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblDauerMedikationenZeitplan")>  _
Public Partial Class tblDauerMedikationenZeitplan
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _mzpid As Integer
	
	Private _mzpZeit As String
	
	Private _tblDauerMedikationenZeitplanDosis As EntitySet(Of tblDauerMedikationenZeitplanDosis)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblDauerMedikationenZeitplanDosis = New EntitySet(Of tblDauerMedikationenZeitplanDosis)(AddressOf Me.attach_tblDauerMedikationenZeitplanDosis, AddressOf Me.detach_tblDauerMedikationenZeitplanDosis)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzpid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzpid() As Integer
		Get
			Return Me._mzpid
		End Get
		Set
			If ((Me._mzpid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mzpid = value
				Me.SendPropertyChanged("mzpid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mzpZeit", DbType:="NVarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mzpZeit() As String
		Get
			Return Me._mzpZeit
		End Get
		Set
			If (String.Equals(Me._mzpZeit, value) = false) Then
				Me.SendPropertyChanging
				Me._mzpZeit = value
				Me.SendPropertyChanged("mzpZeit")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDauerMedikationenZeitplan_tblDauerMedikationenZeitplanDosis", Storage:="_tblDauerMedikationenZeitplanDosis", ThisKey:="mzpid", OtherKey:="mzd_mzpid")>  _
	Public Property tblDauerMedikationenZeitplanDosis() As EntitySet(Of tblDauerMedikationenZeitplanDosis)
		Get
			Return Me._tblDauerMedikationenZeitplanDosis
		End Get
		Set
			Me._tblDauerMedikationenZeitplanDosis.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
	
	Private Sub attach_tblDauerMedikationenZeitplanDosis(ByVal entity As tblDauerMedikationenZeitplanDosis)
		Me.SendPropertyChanging
		entity.tblDauerMedikationenZeitplan = Me
	End Sub
	
	Private Sub detach_tblDauerMedikationenZeitplanDosis(ByVal entity As tblDauerMedikationenZeitplanDosis)
		Me.SendPropertyChanging
		entity.tblDauerMedikationenZeitplan = Nothing
	End Sub
End Class
