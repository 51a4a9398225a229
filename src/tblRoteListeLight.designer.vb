Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblRoteListeLight")>  _
Public Class tblRoteListeLight
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _rllid As Integer
	
	Private _rllWirkstoffe As String
	
	Private _rllStandardMedikament As String
	
	Private _rllDarreichungsform As String
	
	Private _rll_indid As System.Nullable(Of Integer)
	
	Private _rll_appid As System.Nullable(Of Integer)
	
	Private _rllWirkstoffMenge As String
	
	Private _rll_mgrID As System.Nullable(Of Integer)
	
	Private _rll_eihID As System.Nullable(Of Integer)
	
	Private _tblDauerMedikationen As System.Data.Linq.EntitySet(Of tblDauerMedikationen)
	
	Private _tblBedarfsMedikationen As System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)
	
	Private _tblPumpenInhalte As System.Data.Linq.EntitySet(Of tblPumpenInhalte)
	
	Private _tblApplikationen As System.Data.Linq.EntityRef(Of tblApplikationen)
	
	Private _tblIndikationen As System.Data.Linq.EntityRef(Of tblIndikationen)
	
	Private _tblMedikamentengruppe As System.Data.Linq.EntityRef(Of tblMedikamentengruppe)
	
	Private _tblEinheiten As System.Data.Linq.EntityRef(Of tblEinheiten)
	
	Public Sub New()
		MyBase.New
		Me._tblDauerMedikationen = New System.Data.Linq.EntitySet(Of tblDauerMedikationen)(AddressOf Me.attach_tblDauerMedikationen, AddressOf Me.detach_tblDauerMedikationen)
		Me._tblBedarfsMedikationen = New System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)(AddressOf Me.attach_tblBedarfsMedikationen, AddressOf Me.detach_tblBedarfsMedikationen)
		Me._tblPumpenInhalte = New System.Data.Linq.EntitySet(Of tblPumpenInhalte)(AddressOf Me.attach_tblPumpenInhalte, AddressOf Me.detach_tblPumpenInhalte)
		Me._tblApplikationen = New System.Data.Linq.EntityRef(Of tblApplikationen)
		Me._tblIndikationen = New System.Data.Linq.EntityRef(Of tblIndikationen)
		Me._tblMedikamentengruppe = New System.Data.Linq.EntityRef(Of tblMedikamentengruppe)
		Me._tblEinheiten = New System.Data.Linq.EntityRef(Of tblEinheiten)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rllid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property rllid() As Integer
		Get
			Return Me._rllid
		End Get
		Set
			If ((Me._rllid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._rllid = value
				Me.SendPropertyChanged("rllid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rllWirkstoffe", DbType:="VarChar(1000) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rllWirkstoffe() As String
		Get
			Return Me._rllWirkstoffe
		End Get
		Set
			If (String.Equals(Me._rllWirkstoffe, value) = false) Then
				Me.SendPropertyChanging
				Me._rllWirkstoffe = value
				Me.SendPropertyChanged("rllWirkstoffe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rllStandardMedikament", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rllStandardMedikament() As String
		Get
			Return Me._rllStandardMedikament
		End Get
		Set
			If (String.Equals(Me._rllStandardMedikament, value) = false) Then
				Me.SendPropertyChanging
				Me._rllStandardMedikament = value
				Me.SendPropertyChanged("rllStandardMedikament")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rllDarreichungsform", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rllDarreichungsform() As String
		Get
			Return Me._rllDarreichungsform
		End Get
		Set
			If (String.Equals(Me._rllDarreichungsform, value) = false) Then
				Me.SendPropertyChanging
				Me._rllDarreichungsform = value
				Me.SendPropertyChanged("rllDarreichungsform")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rll_indid", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rll_indid() As System.Nullable(Of Integer)
		Get
			Return Me._rll_indid
		End Get
		Set
			If (Me._rll_indid.Equals(value) = false) Then
				If Me._tblIndikationen.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._rll_indid = value
				Me.SendPropertyChanged("rll_indid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rll_appid", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rll_appid() As System.Nullable(Of Integer)
		Get
			Return Me._rll_appid
		End Get
		Set
			If (Me._rll_appid.Equals(value) = false) Then
				If Me._tblApplikationen.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._rll_appid = value
				Me.SendPropertyChanged("rll_appid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rllWirkstoffMenge", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rllWirkstoffMenge() As String
		Get
			Return Me._rllWirkstoffMenge
		End Get
		Set
			If (String.Equals(Me._rllWirkstoffMenge, value) = false) Then
				Me.SendPropertyChanging
				Me._rllWirkstoffMenge = value
				Me.SendPropertyChanged("rllWirkstoffMenge")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rll_mgrID", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rll_mgrID() As System.Nullable(Of Integer)
		Get
			Return Me._rll_mgrID
		End Get
		Set
			If (Me._rll_mgrID.Equals(value) = false) Then
				If Me._tblMedikamentengruppe.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._rll_mgrID = value
				Me.SendPropertyChanged("rll_mgrID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rll_eihID", DbType:="INT", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property rll_eihID() As System.Nullable(Of Integer)
		Get
			Return Me._rll_eihID
		End Get
		Set
			If (Me._rll_eihID.Equals(value) = false) Then
				If Me._tblEinheiten.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._rll_eihID = value
				Me.SendPropertyChanged("rll_eihID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblRoteListeLight_tblDauerMedikationen", Storage:="_tblDauerMedikationen", ThisKey:="rllid", OtherKey:="mdd_rllID")>  _
	Public Property tblDauerMedikationen() As System.Data.Linq.EntitySet(Of tblDauerMedikationen)
		Get
			Return Me._tblDauerMedikationen
		End Get
		Set
			Me._tblDauerMedikationen.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblRoteListeLight_tblBedarfsMedikationen", Storage:="_tblBedarfsMedikationen", ThisKey:="rllid", OtherKey:="mdb_rllID")>  _
	Public Property tblBedarfsMedikationen() As System.Data.Linq.EntitySet(Of tblBedarfsMedikationen)
		Get
			Return Me._tblBedarfsMedikationen
		End Get
		Set
			Me._tblBedarfsMedikationen.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblRoteListeLight_tblPumpenInhalte", Storage:="_tblPumpenInhalte", ThisKey:="rllid", OtherKey:="pmi_rllid")>  _
	Public Property tblPumpenInhalte() As System.Data.Linq.EntitySet(Of tblPumpenInhalte)
		Get
			Return Me._tblPumpenInhalte
		End Get
		Set
			Me._tblPumpenInhalte.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblApplikationen_tblRoteListeLight", Storage:="_tblApplikationen", ThisKey:="rll_appid", OtherKey:="appid", IsForeignKey:=true)>  _
	Public Property tblApplikationen() As tblApplikationen
		Get
			Return Me._tblApplikationen.Entity
		End Get
		Set
			Dim previousValue As tblApplikationen = Me._tblApplikationen.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblApplikationen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblApplikationen.Entity = Nothing
					previousValue.tblRoteListeLight.Remove(Me)
				End If
				Me._tblApplikationen.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblRoteListeLight.Add(Me)
					Me._rll_appid = CType(value.appid,Integer)
				Else
					Me._rll_appid = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tblApplikationen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblIndikationen_tblRoteListeLight", Storage:="_tblIndikationen", ThisKey:="rll_indid", OtherKey:="indid", IsForeignKey:=true)>  _
	Public Property tblIndikationen() As tblIndikationen
		Get
			Return Me._tblIndikationen.Entity
		End Get
		Set
			Dim previousValue As tblIndikationen = Me._tblIndikationen.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblIndikationen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblIndikationen.Entity = Nothing
					previousValue.tblRoteListeLight.Remove(Me)
				End If
				Me._tblIndikationen.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblRoteListeLight.Add(Me)
					Me._rll_indid = CType(value.indid,Integer)
				Else
					Me._rll_indid = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tblIndikationen")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblRoteListeLight", Storage:="_tblMedikamentengruppe", ThisKey:="rll_mgrID", OtherKey:="mgrid", IsForeignKey:=true)>  _
	Public Property tblMedikamentengruppe() As tblMedikamentengruppe
		Get
			Return Me._tblMedikamentengruppe.Entity
		End Get
		Set
			Dim previousValue As tblMedikamentengruppe = Me._tblMedikamentengruppe.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblMedikamentengruppe.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblMedikamentengruppe.Entity = Nothing
					previousValue.tblRoteListeLight.Remove(Me)
				End If
				Me._tblMedikamentengruppe.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblRoteListeLight.Add(Me)
					Me._rll_mgrID = CType(value.mgrid,Integer)
				Else
					Me._rll_mgrID = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tblMedikamentengruppe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblEinheiten_tblRoteListeLight", Storage:="_tblEinheiten", ThisKey:="rll_eihID", OtherKey:="eihID", IsForeignKey:=true)>  _
	Public Property tblEinheiten() As tblEinheiten
		Get
			Return Me._tblEinheiten.Entity
		End Get
		Set
			Dim previousValue As tblEinheiten = Me._tblEinheiten.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblEinheiten.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblEinheiten.Entity = Nothing
					previousValue.tblRoteListeLight.Remove(Me)
				End If
				Me._tblEinheiten.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblRoteListeLight.Add(Me)
					Me._rll_eihID = CType(value.eihID,Integer)
				Else
					Me._rll_eihID = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tblEinheiten")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, Global.dradedor.tblRoteListeLight.emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
		Me.SendPropertyChanging
		entity.tblRoteListeLight = Me
	End Sub
	
	Private Sub detach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
		Me.SendPropertyChanging
		entity.tblRoteListeLight = Nothing
	End Sub
	
	Private Sub attach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
		Me.SendPropertyChanging
		entity.tblRoteListeLight = Me
	End Sub
	
	Private Sub detach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
		Me.SendPropertyChanging
		entity.tblRoteListeLight = Nothing
	End Sub
	
	Private Sub attach_tblPumpenInhalte(ByVal entity As tblPumpenInhalte)
		Me.SendPropertyChanging
		entity.tblRoteListeLight = Me
	End Sub
	
	Private Sub detach_tblPumpenInhalte(ByVal entity As tblPumpenInhalte)
		Me.SendPropertyChanging
		entity.tblRoteListeLight = Nothing
	End Sub
End Class
