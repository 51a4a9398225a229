''' <summary>
''' Maps two database tables to LINQ to SQL entity classes whose setters report edits so that a
''' change tracker can follow them. Each setter compares the old and new value and, only on a real
''' change, raises PropertyChanging before the field is written and PropertyChanged with the
''' property name after it. In tblEinheiten an EntitySet holds the related tblRoteListeLight rows,
''' joined where eihID equals rll_eihID. Its attach and detach callbacks set or clear each child's
''' tblEinheiten reference so that both sides of the link agree.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblGruppenVerlauf")> _
Public Class tblGruppenVerlauf
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging event, so
	''' listeners learn that something is about to change but not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _gvlid As Integer
	
	Private _gvlText As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The key is a database identity column: IsDbGenerated together with AutoSync.OnInsert means
	''' the value is read back from the database after an insert.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_gvlid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property gvlid() As Integer
		Get
			Return Me._gvlid
		End Get
		Set
			' A value equal to the stored one raises no events. For example, assigning 5 while
			' _gvlid is already 5 changes nothing.
			If ((Me._gvlid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._gvlid = value
				Me.SendPropertyChanged("gvlid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_gvlText", DbType:="VarChar(255)")>  _
	Public Property gvlText() As String
		Get
			Return Me._gvlText
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side, so Nothing versus Nothing
			' counts as equal, while Nothing versus an empty string counts as a change.
			If (String.Equals(Me._gvlText, value) = false) Then
				Me.SendPropertyChanging
				Me._gvlText = value
				Me.SendPropertyChanged("gvlText")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the event's implicit backing field, so the event is raised only
		' when at least one handler is attached.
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblEinheiten")> _
Public Class tblEinheiten
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _eihID As Integer
	
	Private _eihBezeichnung As String
	
	Private _eihFaktor As System.Nullable(Of Double)
	
	Private _tblRoteListeLight As System.Data.Linq.EntitySet(Of tblRoteListeLight)
	
	Public Sub New()
		MyBase.New
		' The two callbacks run when an entity is added to or removed from this collection, which
		' keeps each child's back-reference in line with the set.
		Me._tblRoteListeLight = New System.Data.Linq.EntitySet(Of tblRoteListeLight)(AddressOf Me.attach_tblRoteListeLight, AddressOf Me.detach_tblRoteListeLight)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_eihID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property eihID() As Integer
		Get
			Return Me._eihID
		End Get
		Set
			If ((Me._eihID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._eihID = value
				Me.SendPropertyChanged("eihID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_eihBezeichnung", DbType:="VarChar(255)")>  _
	Public Property eihBezeichnung() As String
		Get
			Return Me._eihBezeichnung
		End Get
		Set
			If (String.Equals(Me._eihBezeichnung, value) = false) Then
				Me.SendPropertyChanging
				Me._eihBezeichnung = value
				Me.SendPropertyChanged("eihBezeichnung")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_eihFaktor", DbType:="Float")>  _
	Public Property eihFaktor() As System.Nullable(Of Double)
		Get
			Return Me._eihFaktor
		End Get
		Set
			' Nullable.Equals treats two empty values as equal, while an empty value and 0.0
			' differ. Clearing a stored factor of 0.0 to Nothing therefore raises both events.
			If ((Me._eihFaktor.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._eihFaktor = value
				Me.SendPropertyChanged("eihFaktor")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblEinheiten_tblRoteListeLight", Storage:="_tblRoteListeLight", ThisKey:="eihID", OtherKey:="rll_eihID")>  _
	Public Property tblRoteListeLight() As Global.System.Data.Linq.EntitySet(Of tblRoteListeLight)
		Get
			Return Me._tblRoteListeLight
		End Get
		Set
			' Assign replaces the collection's contents while keeping the same EntitySet instance,
			' so the callbacks wired in the constructor stay attached.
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
	
	Private Sub attach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
		' The parent announces a change before the child is pointed back at this instance.
		Me.SendPropertyChanging
		entity.tblEinheiten = Me
	End Sub
	
	Private Sub detach_tblRoteListeLight(ByVal entity As tblRoteListeLight)
		Me.SendPropertyChanging
		' Removing a child from the set clears its reference to this unit.
		entity.tblEinheiten = CType(Nothing,tblEinheiten)
	End Sub
End Class
