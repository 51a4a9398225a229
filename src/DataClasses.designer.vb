
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viwLeistungen")>  _
Public Class viwLeistungen
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _lstid As Integer
	
	Private _lsttext As String
	
	Private _bername As String
	
	Private _lst_berid As Integer
	
	Private _tblVerlauf As Global.System.Data.Linq.EntitySet(Of tblVerlauf)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._tblVerlauf = New Global.System.Data.Linq.EntitySet(Of tblVerlauf)(AddressOf Me.attach_tblVerlauf, AddressOf Me.detach_tblVerlauf)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lstid", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property lstid() As Integer
		Get
			Return Me._lstid
		End Get
		Set
			If ((Me._lstid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._lstid = value
				Me.SendPropertyChanged("lstid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lsttext", DbType:="VarChar(1000)")>  _
	Public Property lsttext() As String
		Get
			Return Me._lsttext
		End Get
		Set
			If (String.Equals(Me._lsttext, value) = false) Then
				Me.SendPropertyChanging
				Me._lsttext = value
				Me.SendPropertyChanged("lsttext")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_bername", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property bername() As String
		Get
			Return Me._bername
		End Get
		Set
			If (String.Equals(Me._bername, value) = false) Then
				Me.SendPropertyChanging
				Me._bername = value
				Me.SendPropertyChanged("bername")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lst_berid", DbType:="INT", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property lst_berid() As Integer
		Get
			Return Me._lst_berid
		End Get
		Set
			If ((Me._lst_berid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._lst_berid = value
				Me.SendPropertyChanged("lst_berid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="viwLeistungen_tblVerlauf", Storage:="_tblVerlauf", ThisKey:="lstid", OtherKey:="vlf_lstID")>  _
	Public Property tblVerlauf() As Global.System.Data.Linq.EntitySet(Of tblVerlauf)
		Get
			Return Me._tblVerlauf
		End Get
		Set
			Me._tblVerlauf.Assign(value)
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
	End Sub
	
	Private Sub attach_tblVerlauf(ByVal entity As tblVerlauf)
		Me.SendPropertyChanging
		entity.viwLeistungen = Me
	End Sub
	
	Private Sub detach_tblVerlauf(ByVal entity As tblVerlauf)
		Me.SendPropertyChanging
		entity.viwLeistungen = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblExterneLeistungen")>  _
Public Class tblExterneLeistungen
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _freid As Integer
	
	Private _freart As Integer
	
	Private _fre_patid As Integer
	
	Private _freDatum As Date
	
	Private _freKommentar As String
	
	Private _freIstIntern As Boolean
	
	Private _freNameAnforderer As String
	
	Private _tblPatienten As Global.System.Data.Linq.EntityRef(Of tblPatienten)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._tblPatienten = CType(Nothing,Global.System.Data.Linq.EntityRef(Of tblPatienten))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property freid() As Integer
		Get
			Return Me._freid
		End Get
		Set
			If ((Me._freid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._freid = value
				Me.SendPropertyChanged("freid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freart", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property freart() As Integer
		Get
			Return Me._freart
		End Get
		Set
			If ((Me._freart = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._freart = value
				Me.SendPropertyChanged("freart")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fre_patid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property fre_patid() As Integer
		Get
			Return Me._fre_patid
		End Get
		Set
			If ((Me._fre_patid = value)  _
						= false) Then
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._fre_patid = value
				Me.SendPropertyChanged("fre_patid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freDatum", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property freDatum() As Date
		Get
			Return Me._freDatum
		End Get
		Set
			If ((Me._freDatum = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._freDatum = value
				Me.SendPropertyChanged("freDatum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freKommentar", DbType:="VarChar(1000)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property freKommentar() As String
		Get
			Return Me._freKommentar
		End Get
		Set
			If (String.Equals(Me._freKommentar, value) = false) Then
				Me.SendPropertyChanging
				Me._freKommentar = value
				Me.SendPropertyChanged("freKommentar")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freIstIntern", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property freIstIntern() As Boolean
		Get
			Return Me._freIstIntern
		End Get
		Set
			If ((Me._freIstIntern = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._freIstIntern = value
				Me.SendPropertyChanged("freIstIntern")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freNameAnforderer", DbType:="VarChar(1000)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property freNameAnforderer() As String
		Get
			Return Me._freNameAnforderer
		End Get
		Set
			If (String.Equals(Me._freNameAnforderer, value) = false) Then
				Me.SendPropertyChanging
				Me._freNameAnforderer = value
				Me.SendPropertyChanged("freNameAnforderer")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblExterneLeistungen", Storage:="_tblPatienten", ThisKey:="fre_patid", OtherKey:="patid", IsForeignKey:=true)>  _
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
					previousValue.tblExterneLeistungen.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblExterneLeistungen.Add(Me)
					Me._fre_patid = value.patid
				Else
					Me._fre_patid = CType(0,Integer)
				End If
				Me.SendPropertyChanged("tblPatienten")
			End If
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblApplikationen")>  _
Public Class tblApplikationen
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _appid As Integer
	
	Private _appname As String
	
	Private _tblDauerMedikationen As Global.System.Data.Linq.EntitySet(Of tblDauerMedikationen)
	
	Private _tblBedarfsMedikationen As Global.System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)
	
	Private _tblRoteListeLight As Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._tblDauerMedikationen = New Global.System.Data.Linq.EntitySet(Of tblDauerMedikationen)(AddressOf Me.attach_tblDauerMedikationen, AddressOf Me.detach_tblDauerMedikationen)
		Me._tblBedarfsMedikationen = New Global.System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)(AddressOf Me.attach_tblBedarfsMedikationen, AddressOf Me.detach_tblBedarfsMedikationen)
		Me._tblRoteListeLight = New Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)(AddressOf Me.attach_tblRoteListeLight, AddressOf Me.detach_tblRoteListeLight)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_appid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property appid() As Integer
		Get
			Return Me._appid
		End Get
		Set
			If ((Me._appid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._appid = value
				Me.SendPropertyChanged("appid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_appname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property appname() As String
		Get
			Return Me._appname
		End Get
		Set
			If (String.Equals(Me._appname, value) = false) Then
				Me.SendPropertyChanging
				Me._appname = value
				Me.SendPropertyChanged("appname")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblApplikationen_tblDauerMedikationen", Storage:="_tblDauerMedikationen", ThisKey:="appid", OtherKey:="mdd_appid")>  _
	Public Property tblDauerMedikationen() As Global.System.Data.Linq.EntitySet(Of tblDauerMedikationen)
		Get
			Return Me._tblDauerMedikationen
		End Get
		Set
			Me._tblDauerMedikationen.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblApplikationen_tblBedarfsMedikationen", Storage:="_tblBedarfsMedikationen", ThisKey:="appid", OtherKey:="mdb_appid")>  _
	Public Property tblBedarfsMedikationen() As Global.System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)
		Get
			Return Me._tblBedarfsMedikationen
		End Get
		Set
			Me._tblBedarfsMedikationen.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblApplikationen_tblRoteListeLight", Storage:="_tblRoteListeLight", ThisKey:="appid", OtherKey:="rll_appid")>  _
	Public Property tblRoteListeLight() As Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)
		Get
			Return Me._tblRoteListeLight
		End Get
		Set
			Me._tblRoteListeLight.Assign(value)
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
	End Sub
	
	Private Sub attach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
		Me.SendPropertyChanging
		entity.tblApplikationen = Me
	End Sub
	
	Private Sub detach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
		Me.SendPropertyChanging
		entity.tblApplikationen = Nothing
	End Sub
	
	Private Sub attach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
		Me.SendPropertyChanging
		entity.tblApplikationen = Me
	End Sub
	
	Private Sub detach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
		Me.SendPropertyChanging
		entity.tblApplikationen = Nothing
	End Sub
	
	Private Sub attach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
		Me.SendPropertyChanging
		entity.tblApplikationen = Me
	End Sub
	
	Private Sub detach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
		Me.SendPropertyChanging
		entity.tblApplikationen = Nothing
	End Sub
End Class
