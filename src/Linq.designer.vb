Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblVollmachtarten")>  _
Partial Public Class tblVollmachtarten
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _vmaid As Integer
	
	Private _vmaname As String
	
	Private _tblPatienten As EntitySet(Of tblPatienten)
	
	Private _tblPatienten1 As EntitySet(Of tblPatienten)
	
   #Region "Extensibility Method Definitions"
   Partial Private Sub OnLoaded()
   End Sub
   Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
   End Sub
   Partial Private Sub OnCreated()
   End Sub
   Partial Private Sub OnvmaidChanging(value As Integer)
   End Sub
   Partial Private Sub OnvmaidChanged()
   End Sub
   Partial Private Sub OnvmanameChanging(value As String)
   End Sub
   Partial Private Sub OnvmanameChanged()
   End Sub
   #End Region
	
	Public Sub New()
		MyBase.New
		Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
		Me._tblPatienten1 = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten1, AddressOf Me.detach_tblPatienten1)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vmaid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property vmaid() As Integer
		Get
			Return Me._vmaid
		End Get
		Set
			If ((Me._vmaid = value)  _
						= false) Then
				Me.OnvmaidChanging(value)
				Me.SendPropertyChanging
				Me._vmaid = value
				Me.SendPropertyChanged("vmaid")
				Me.OnvmaidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vmaname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property vmaname() As String
		Get
			Return Me._vmaname
		End Get
		Set
			If (String.Equals(Me._vmaname, value) = false) Then
				Me.OnvmanameChanging(value)
				Me.SendPropertyChanging
				Me._vmaname = value
				Me.SendPropertyChanged("vmaname")
				Me.OnvmanameChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVollmachtarten_tblPatienten", Storage:="_tblPatienten", ThisKey:="vmaid", OtherKey:="pat_vmaidPV")>  _
	Public Property tblPatienten() As EntitySet(Of tblPatienten)
		Get
			Return Me._tblPatienten
		End Get
		Set
			Me._tblPatienten.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVollmachtarten_tblPatienten1", Storage:="_tblPatienten1", ThisKey:="vmaid", OtherKey:="pat_vmaidVV")>  _
	Public Property tblPatienten1() As EntitySet(Of tblPatienten)
		Get
			Return Me._tblPatienten1
		End Get
		Set
			Me._tblPatienten1.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblVollmachtarten = Me
	End Sub
	
	Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblVollmachtarten = Nothing
	End Sub
	
	Private Sub attach_tblPatienten1(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblVollmachtarten1 = Me
	End Sub
	
	Private Sub detach_tblPatienten1(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblVollmachtarten1 = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblARGEStatus")>  _
Partial Public Class tblARGEStatus
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _agsid As Integer
	
	Private _agsname As String
	
	Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)
	
   #Region "Extensibility Method Definitions"
   Partial Private Sub OnLoaded()
   End Sub
   Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
   End Sub
   Partial Private Sub OnCreated()
   End Sub
   Partial Private Sub OnagsidChanging(value As Integer)
   End Sub
   Partial Private Sub OnagsidChanged()
   End Sub
   Partial Private Sub OnagsnameChanging(value As String)
   End Sub
   Partial Private Sub OnagsnameChanged()
   End Sub
   #End Region
	
	Public Sub New()
		MyBase.New
		Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_agsid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property agsid() As Integer
		Get
			Return Me._agsid
		End Get
		Set
			If ((Me._agsid = value)  _
						= false) Then
				Me.OnagsidChanging(value)
				Me.SendPropertyChanging
				Me._agsid = value
				Me.SendPropertyChanged("agsid")
				Me.OnagsidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_agsname", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property agsname() As String
		Get
			Return Me._agsname
		End Get
		Set
			If (String.Equals(Me._agsname, value) = false) Then
				Me.OnagsnameChanging(value)
				Me.SendPropertyChanging
				Me._agsname = value
				Me.SendPropertyChanged("agsname")
				Me.OnagsnameChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblARGEStatus_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="agsid", OtherKey:="voz_agsid")>  _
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
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblARGEStatus = Me
	End Sub
	
	Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblARGEStatus = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblDiagnosearten")>  _
Partial Public Class tblDiagnosearten
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _dgaid As Integer
	
	Private _dganame As String
	
	Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)
	
   #Region "Extensibility Method Definitions"
   Partial Private Sub OnLoaded()
   End Sub
   Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
   End Sub
   Partial Private Sub OnCreated()
   End Sub
   Partial Private Sub OndgaidChanging(value As Integer)
   End Sub
   Partial Private Sub OndgaidChanged()
   End Sub
   Partial Private Sub OndganameChanging(value As String)
   End Sub
   Partial Private Sub OndganameChanged()
   End Sub
   #End Region
	
	Public Sub New()
		MyBase.New
		Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_dgaid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property dgaid() As Integer
		Get
			Return Me._dgaid
		End Get
		Set
			If ((Me._dgaid = value)  _
						= false) Then
				Me.OndgaidChanging(value)
				Me.SendPropertyChanging
				Me._dgaid = value
				Me.SendPropertyChanged(( "dgaid"))
				Me.OndgaidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_dganame", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property dganame() As String
		Get
			Return Me._dganame
		End Get
		Set
			If (String.Equals(Me._dganame, value) = false) Then
				Me.OndganameChanging(value)
				Me.SendPropertyChanging
				Me._dganame = value
				Me.SendPropertyChanged("dganame")
				Me.OndganameChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDiagnosearten_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="dgaid", OtherKey:="voz_dgaid")>  _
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
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblDiagnosearten = Me
	End Sub
	
	Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
		Me.SendPropertyChanging
		entity.tblDiagnosearten = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.icd10_2010")>  _
Partial Public Class icd10_2010
	
	Private _icdTyp As Global.System.Nullable(Of Double)
	
	Private _icdDIMDINummer As Global.System.Nullable(Of Double)
	
	Private _icdDruckKennzeichen As Global.System.Nullable(Of Double)
	
	Private _icdNummer As String
	
	Private _icdSternNummer As String
	
	Private _icdZusatzNummer As String
	
	Private _icdText As String
	
	Private _icdAnzeige As String
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdTyp", DbType:="Float")>  _
	Public Property icdTyp() As Global.System.Nullable(Of Double)
		Get
			Return Me._icdTyp
		End Get
		Set
			If (Me._icdTyp.Equals(value) = false) Then
				Me._icdTyp = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdDIMDINummer", DbType:="Float")>  _
	Public Property icdDIMDINummer() As Global.System.Nullable(Of Double)
		Get
			Return Me._icdDIMDINummer
		End Get
		Set
			If (Me._icdDIMDINummer.Equals(value) = false) Then
				Me._icdDIMDINummer = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdDruckKennzeichen", DbType:="Float")>  _
	Public Property icdDruckKennzeichen() As Global.System.Nullable(Of Double)
		Get
			Return Me._icdDruckKennzeichen
		End Get
		Set
			If (Me._icdDruckKennzeichen.Equals(value) = false) Then
				Me._icdDruckKennzeichen = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdNummer", DbType:="NVarChar(255)")>  _
	Public Property icdNummer() As String
		Get
			Return Me._icdNummer
		End Get
		Set
			If (String.Equals(Me._icdNummer, value) = false) Then
				Me._icdNummer = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdSternNummer", DbType:="NVarChar(255)")>  _
	Public Property icdSternNummer() As String
		Get
			Return Me._icdSternNummer
		End Get
		Set
			If (String.Equals(Me._icdSternNummer, value) = false) Then
				Me._icdSternNummer = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdZusatzNummer", DbType:="NVarChar(255)")>  _
	Public Property icdZusatzNummer() As String
		Get
			Return Me._icdZusatzNummer
		End Get
		Set
			If (String.Equals(Me._icdZusatzNummer, value) = false) Then
				Me._icdZusatzNummer = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdText", DbType:="NVarChar(255)")>  _
	Public Property icdText() As String
		Get
			Return Me._icdText
		End Get
		Set
			If (String.Equals(Me._icdText, value) = false) Then
				Me._icdText = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_icdAnzeige", AutoSync:=AutoSync.Always, DbType:="NVarChar(1022)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property icdAnzeige() As String
		Get
			Return Me._icdAnzeige
		End Get
		Set
			If (String.Equals(Me._icdAnzeige, value) = false) Then
				Me._icdAnzeige = value
			End If
		End Set
	End Property
End Class
