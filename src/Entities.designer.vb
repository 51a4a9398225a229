Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblBedarfsMedikationen")>  _
Partial Public Class tblBedarfsMedikationen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _mdbid As Integer
	
	Private _mdbName As String
	
	Private _mdbGeneric As String
	
	Private _mdbDosis As String
	
	Private _mdbIntervall As String
	
	Private _mdb_appid As Integer
	
	Private _mdb_indid As Integer
	
	Private _mdbuser As String
	
	Private _mdbuserGenehmigt As String
	
	Private _mdbuserChangeDate As Date
	
	Private _mdbGenehmigtDatum As Nullable(Of Date)
	
	Private _mdb_patid As Integer
	
	Private _mdb_mgrid As Integer
	
	Private _mdbBemerkung As String
	
	Private _mdbDosisOrg As String
	
	Private _mdbIntervallOrg As String
	
	Private _mdbDarreichungsform As String
	
	Private _mdbAnzahlDarreichung As String
	
  Private _mdb_rllID As Nullable(Of Integer)
	
	Private _mdbBerechneteAnzahl As String
	
	Private _mdbBerechneteAnzahlOrg As String
	
	Private _tblApplikationen As EntityRef(Of tblApplikationen)
	
	Private _tblIndikationen As EntityRef(Of tblIndikationen)
	
	Private _tblMedikamentengruppe As EntityRef(Of tblMedikamentengruppe)
	
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	Private _tblRoteListeLight As EntityRef(Of tblRoteListeLight)
	
	Public Sub New()
		MyBase.New
		Me._tblApplikationen = CType(Nothing,EntityRef(Of tblApplikationen))
		Me._tblIndikationen = CType(Nothing,EntityRef(Of tblIndikationen))
		Me._tblMedikamentengruppe = CType(Nothing,EntityRef(Of tblMedikamentengruppe))
		Me._tblPatienten = CType(Nothing,EntityRef(Of tblPatienten))
		Me._tblRoteListeLight = CType(Nothing,EntityRef(Of tblRoteListeLight))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbid() As Integer
        Get
            Return Me._mdbid
        End Get
		Set
			If ((Me._mdbid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mdbid = value
				Me.SendPropertyChanged("mdbid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbName", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbName() As String
        Get
            Return Me._mdbName
        End Get
		Set
			If (String.Equals(Me._mdbName, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbName = value
				Me.SendPropertyChanged("mdbName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbGeneric", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbGeneric() As String
        Get
            Return Me._mdbGeneric
        End Get
		Set
			If (String.Equals(Me._mdbGeneric, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbGeneric = value
				Me.SendPropertyChanged("mdbGeneric")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbDosis", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbDosis() As String
        Get
            Return Me._mdbDosis
        End Get
		Set
			If (String.Equals(Me._mdbDosis, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbDosis = value
				Me.SendPropertyChanged("mdbDosis")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbIntervall", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbIntervall() As String
        Get
            Return Me._mdbIntervall
        End Get
		Set
			If (String.Equals(Me._mdbIntervall, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbIntervall = value
				Me.SendPropertyChanged("mdbIntervall")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdb_appid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdb_appid() As Integer
        Get
            Return Me._mdb_appid
        End Get
		Set
			If ((Me._mdb_appid = value)  _
						= false) Then
				If Me._tblApplikationen.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mdb_appid = value
				Me.SendPropertyChanged("mdb_appid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdb_indid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdb_indid() As Integer
        Get
            Return Me._mdb_indid
        End Get
		Set
			If ((Me._mdb_indid = value)  _
						= false) Then
				If Me._tblIndikationen.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mdb_indid = value
				Me.SendPropertyChanged("mdb_indid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbuser() As String
        Get
            Return Me._mdbuser
        End Get
		Set
			If (String.Equals(Me._mdbuser, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbuser = value
				Me.SendPropertyChanged("mdbuser")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbuserGenehmigt", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbuserGenehmigt() As String
        Get
            Return Me._mdbuserGenehmigt
        End Get
		Set
			If (String.Equals(Me._mdbuserGenehmigt, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbuserGenehmigt = value
				Me.SendPropertyChanged("mdbuserGenehmigt")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbuserChangeDate", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbuserChangeDate() As Date
        Get
            Return Me._mdbuserChangeDate
        End Get
		Set
			If ((Me._mdbuserChangeDate = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._mdbuserChangeDate = value
				Me.SendPropertyChanged("mdbuserChangeDate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbGenehmigtDatum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbGenehmigtDatum() As Nullable(Of Date)
        Get
            Return Me._mdbGenehmigtDatum
        End Get
		Set
			If (Me._mdbGenehmigtDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._mdbGenehmigtDatum = value
				Me.SendPropertyChanged("mdbGenehmigtDatum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdb_patid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdb_patid() As Integer
        Get
            Return Me._mdb_patid
        End Get
		Set
			If ((Me._mdb_patid = value)  _
						= false) Then
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mdb_patid = value
				Me.SendPropertyChanged("mdb_patid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdb_mgrid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdb_mgrid() As Integer
        Get
            Return Me._mdb_mgrid
        End Get
		Set
			If ((Me._mdb_mgrid = value)  _
						= false) Then
				If Me._tblMedikamentengruppe.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._mdb_mgrid = value
				Me.SendPropertyChanged("mdb_mgrid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbBemerkung", DbType:="nvarchar(4000)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbBemerkung() As String
        Get
            Return Me._mdbBemerkung
        End Get
		Set
			If (String.Equals(Me._mdbBemerkung, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbBemerkung = value
				Me.SendPropertyChanged("mdbBemerkung")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbDosisOrg", DbType:="varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbDosisOrg() As String
        Get
            Return Me._mdbDosisOrg
        End Get
		Set
			If (String.Equals(Me._mdbDosisOrg, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbDosisOrg = value
				Me.SendPropertyChanged("mdbDosisOrg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbIntervallOrg", DbType:="varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbIntervallOrg() As String
        Get
            Return Me._mdbIntervallOrg
        End Get
		Set
			If (String.Equals(Me._mdbIntervallOrg, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbIntervallOrg = value
				Me.SendPropertyChanged("mdbIntervallOrg")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbDarreichungsform", DbType:="Varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbDarreichungsform() As String
        Get
            Return Me._mdbDarreichungsform
        End Get
		Set
			If (String.Equals(Me._mdbDarreichungsform, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbDarreichungsform = value
				Me.SendPropertyChanged("mdbDarreichungsform")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbAnzahlDarreichung", DbType:="Varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbAnzahlDarreichung() As String
        Get
            Return Me._mdbAnzahlDarreichung
        End Get
		Set
			If (String.Equals(Me._mdbAnzahlDarreichung, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbAnzahlDarreichung = value
				Me.SendPropertyChanged("mdbAnzahlDarreichung")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdb_rllID", DbType:="INT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>
    Public Property mdb_rllID() As Nullable(Of Integer)
        Get
            Return Me._mdb_rllID
        End Get
        Set
            If (Me._mdb_rllID.Equals(value) = False) Then
                If Me._tblRoteListeLight.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._mdb_rllID = value
                Me.SendPropertyChanged("mdb_rllID")
            End If
        End Set
    End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbBerechneteAnzahl", DbType:="Varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbBerechneteAnzahl() As String
		Get
			Return Me._mdbBerechneteAnzahl
		End Get
		Set
			If (String.Equals(Me._mdbBerechneteAnzahl, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbBerechneteAnzahl = value
				Me.SendPropertyChanged("mdbBerechneteAnzahl")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdbBerechneteAnzahlOrg", DbType:="Varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
	Public Property mdbBerechneteAnzahlOrg() As String
		Get
			Return Me._mdbBerechneteAnzahlOrg
		End Get
		Set
			If (String.Equals(Me._mdbBerechneteAnzahlOrg, value) = false) Then
				Me.SendPropertyChanging
				Me._mdbBerechneteAnzahlOrg = value
				Me.SendPropertyChanged("mdbBerechneteAnzahlOrg")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblApplikationen_tblBedarfsMedikationen", Storage:="_tblApplikationen", ThisKey:="mdb_appid", OtherKey:="appid", IsForeignKey:=true)> _
    Public Property tblApplikationen() As tblApplikationen
        Get
            Return Me._tblApplikationen.Entity
        End Get
        Set
            Dim previousValue As tblApplikationen = Me._tblApplikationen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblApplikationen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblApplikationen.Entity = Nothing
                    previousValue.tblBedarfsMedikationen.Remove(Me)
                End If
                Me._tblApplikationen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblBedarfsMedikationen.Add(Me)
                    Me._mdb_appid = value.appid
                Else
                    Me._mdb_appid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblApplikationen")
            End If
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblIndikationen_tblBedarfsMedikationen", Storage:="_tblIndikationen", ThisKey:="mdb_indid", OtherKey:="indid", IsForeignKey:=true)> _
    Public Property tblIndikationen() As tblIndikationen
        Get
            Return Me._tblIndikationen.Entity
        End Get
        Set
            Dim previousValue As tblIndikationen = Me._tblIndikationen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblIndikationen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblIndikationen.Entity = Nothing
                    previousValue.tblBedarfsMedikationen.Remove(Me)
                End If
                Me._tblIndikationen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblBedarfsMedikationen.Add(Me)
                    Me._mdb_indid = value.indid
                Else
                    Me._mdb_indid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblIndikationen")
            End If
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblBedarfsMedikationen", Storage:="_tblMedikamentengruppe", ThisKey:="mdb_mgrid", OtherKey:="mgrid", IsForeignKey:=true)> _
    Public Property tblMedikamentengruppe() As tblMedikamentengruppe
        Get
            Return Me._tblMedikamentengruppe.Entity
        End Get
        Set
            Dim previousValue As tblMedikamentengruppe = Me._tblMedikamentengruppe.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblMedikamentengruppe.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMedikamentengruppe.Entity = Nothing
                    previousValue.tblBedarfsMedikationen.Remove(Me)
                End If
                Me._tblMedikamentengruppe.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblBedarfsMedikationen.Add(Me)
                    Me._mdb_mgrid = value.mgrid
                Else
                    Me._mdb_mgrid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblMedikamentengruppe")
            End If
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblBedarfsMedikationen", Storage:="_tblPatienten", ThisKey:="mdb_patid", OtherKey:="patid", IsForeignKey:=true)> _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set
            Dim previousValue As tblPatienten = Me._tblPatienten.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPatienten.Entity = Nothing
                    previousValue.tblBedarfsMedikationen.Remove(Me)
                End If
                Me._tblPatienten.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblBedarfsMedikationen.Add(Me)
                    Me._mdb_patid = value.patid
                Else
                    Me._mdb_patid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblPatienten")
            End If
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblRoteListeLight_tblBedarfsMedikationen", Storage:="_tblRoteListeLight", ThisKey:="mdb_rllID", OtherKey:="rllid", IsForeignKey:=true)> _
    Public Property tblRoteListeLight() As tblRoteListeLight
        Get
            Return Me._tblRoteListeLight.Entity
        End Get
        Set
            Dim previousValue As tblRoteListeLight = Me._tblRoteListeLight.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblRoteListeLight.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblRoteListeLight.Entity = Nothing
                    previousValue.tblBedarfsMedikationen.Remove(Me)
                End If
                Me._tblRoteListeLight.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblBedarfsMedikationen.Add(Me)
                    Me._mdb_rllID = CType(value.rllid, Integer?)
                Else
                    Me._mdb_rllID = CType(Nothing, Integer?)
                End If
                Me.SendPropertyChanged("tblRoteListeLight")
            End If
        End Set
    End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub

    Private _mdbEinheit As String
    Public ReadOnly Property mdbEinheit() As String
        Get
            _mdbEinheit = "mg"
            If _mdb_rllID > 0 Then
                Dim rll As tblRoteListeLight = _tblRoteListeLight.Entity
                If rll IsNot Nothing AndAlso rll.tblEinheiten IsNot Nothing Then _mdbEinheit = rll.tblEinheiten.eihBezeichnung
            End If
            Return _mdbEinheit
        End Get
    End Property

End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblGrundLetzteEinweisung")>  _
Partial Public Class tblGrundLetzteEinweisung
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _gleid As Integer
	
	Private _gleText As String
	
	Private _tblPatienten As EntitySet(Of tblPatienten)
	
	Public Sub New()
		MyBase.New
		Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_gleid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property gleid() As Integer
		Get
			Return Me._gleid
		End Get
		Set
			If ((Me._gleid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._gleid = value
				Me.SendPropertyChanged("gleid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_gleText", DbType:="NVarChar(255)")>  _
	Public Property gleText() As String
        Get
            Return Me._gleText
        End Get
		Set
			If (String.Equals(Me._gleText, value) = false) Then
				Me.SendPropertyChanging
				Me._gleText = value
				Me.SendPropertyChanged("gleText")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblGrundLetzteEinweisung_tblPatienten", Storage:="_tblPatienten", ThisKey:="gleid", OtherKey:="pat_gleid")> _
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set
            Me._tblPatienten.Assign(value)
        End Set
    End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblGrundLetzteEinweisung = Me
	End Sub
	
	Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblGrundLetzteEinweisung = Nothing
	End Sub
End Class
