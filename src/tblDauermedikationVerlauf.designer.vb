Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.tblDauermedikationVerlauf")>  _
Partial Public Class tblDauermedikationVerlauf
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _mdvid As Integer
	
	Private _mdvName As String
	
	Private _mdvGeneric As String
	
	Private _mdvDosis As String
	
	Private _mdv_mddid As Nullable(Of Integer)
	
	Private _mdvuser As String
	
	Private _mdvuserGenehmigt As String
	
	Private _mdvuserChangeDate As Date
	
	Private _mdvGenehmigtDatum As Nullable(Of Date)
	
	Private _mdvBemerkung As String
	
	Private _mdvAnlassAenderung As String
	
	Private _mdvAnzahlDarreichung As String
	
	Private _mdvZeitplan As String
	
	Private _mdvAnlassAbsetzung As String
	
	Private _mdvTagesDosis As Nullable(Of Double)
	
	Private _tblDauerMedikationen As EntityRef(Of tblDauerMedikationen)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnmdvidChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnmdvidChanged()
	End Sub
	Partial Private Sub OnmdvNameChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvNameChanged()
	End Sub
	Partial Private Sub OnmdvGenericChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvGenericChanged()
	End Sub
	Partial Private Sub OnmdvDosisChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvDosisChanged()
	End Sub
	Partial Private Sub Onmdv_mddidChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub Onmdv_mddidChanged()
	End Sub
	Partial Private Sub OnmdvuserChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvuserChanged()
	End Sub
	Partial Private Sub OnmdvuserGenehmigtChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvuserGenehmigtChanged()
	End Sub
	Partial Private Sub OnmdvuserChangeDateChanging(ByVal value As Date)
	End Sub
	Partial Private Sub OnmdvuserChangeDateChanged()
	End Sub
	Partial Private Sub OnmdvGenehmigtDatumChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnmdvGenehmigtDatumChanged()
	End Sub
	Partial Private Sub OnmdvBemerkungChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvBemerkungChanged()
	End Sub
	Partial Private Sub OnmdvAnlassAenderungChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvAnlassAenderungChanged()
	End Sub
	Partial Private Sub OnmdvAnzahlDarreichungChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvAnzahlDarreichungChanged()
	End Sub
	Partial Private Sub OnmdvZeitplanChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvZeitplanChanged()
	End Sub
	Partial Private Sub OnmdvAnlassAbsetzungChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnmdvAnlassAbsetzungChanged()
	End Sub
	Partial Private Sub OnmdvTagesDosisChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnmdvTagesDosisChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._tblDauerMedikationen = New EntityRef(Of tblDauerMedikationen)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property mdvid() As Integer
		Get
			Return Me._mdvid
		End Get
		Set
			If ((Me._mdvid _
						= value)  _
						= false) Then
				Me.OnmdvidChanging(value)
				Me.SendPropertyChanging
				Me._mdvid = value
				Me.SendPropertyChanged("mdvid")
				Me.OnmdvidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvName", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvName() As String
		Get
			Return Me._mdvName
		End Get
		Set
			If (String.Equals(Me._mdvName, value) = false) Then
				Me.OnmdvNameChanging(value)
				Me.SendPropertyChanging
				Me._mdvName = value
				Me.SendPropertyChanged("mdvName")
				Me.OnmdvNameChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvGeneric", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvGeneric() As String
		Get
			Return Me._mdvGeneric
		End Get
		Set
			If (String.Equals(Me._mdvGeneric, value) = false) Then
				Me.OnmdvGenericChanging(value)
				Me.SendPropertyChanging
				Me._mdvGeneric = value
				Me.SendPropertyChanged("mdvGeneric")
				Me.OnmdvGenericChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvDosis", DbType:="VarChar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvDosis() As String
		Get
			Return Me._mdvDosis
		End Get
		Set
			If (String.Equals(Me._mdvDosis, value) = false) Then
				Me.OnmdvDosisChanging(value)
				Me.SendPropertyChanging
				Me._mdvDosis = value
				Me.SendPropertyChanged("mdvDosis")
				Me.OnmdvDosisChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdv_mddid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdv_mddid() As Nullable(Of Integer)
		Get
			Return Me._mdv_mddid
		End Get
		Set
			If (Me._mdv_mddid.Equals(value) = false) Then
				If Me._tblDauerMedikationen.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.Onmdv_mddidChanging(value)
				Me.SendPropertyChanging
				Me._mdv_mddid = value
				Me.SendPropertyChanged("mdv_mddid")
				Me.Onmdv_mddidChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvuser() As String
		Get
			Return Me._mdvuser
		End Get
		Set
			If (String.Equals(Me._mdvuser, value) = false) Then
				Me.OnmdvuserChanging(value)
				Me.SendPropertyChanging
				Me._mdvuser = value
				Me.SendPropertyChanged("mdvuser")
				Me.OnmdvuserChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvuserGenehmigt", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvuserGenehmigt() As String
		Get
			Return Me._mdvuserGenehmigt
		End Get
		Set
			If (String.Equals(Me._mdvuserGenehmigt, value) = false) Then
				Me.OnmdvuserGenehmigtChanging(value)
				Me.SendPropertyChanging
				Me._mdvuserGenehmigt = value
				Me.SendPropertyChanged("mdvuserGenehmigt")
				Me.OnmdvuserGenehmigtChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvuserChangeDate", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvuserChangeDate() As Date
		Get
			Return Me._mdvuserChangeDate
		End Get
		Set
			If ((Me._mdvuserChangeDate = value)  _
						= false) Then
				Me.OnmdvuserChangeDateChanging(value)
				Me.SendPropertyChanging
				Me._mdvuserChangeDate = value
				Me.SendPropertyChanged("mdvuserChangeDate")
				Me.OnmdvuserChangeDateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvGenehmigtDatum", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvGenehmigtDatum() As Nullable(Of Date)
		Get
			Return Me._mdvGenehmigtDatum
		End Get
		Set
			If (Me._mdvGenehmigtDatum.Equals(value) = false) Then
				Me.OnmdvGenehmigtDatumChanging(value)
				Me.SendPropertyChanging
				Me._mdvGenehmigtDatum = value
				Me.SendPropertyChanged("mdvGenehmigtDatum")
				Me.OnmdvGenehmigtDatumChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvBemerkung", DbType:="VarChar(4000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvBemerkung() As String
		Get
			Return Me._mdvBemerkung
		End Get
		Set
			If (String.Equals(Me._mdvBemerkung, value) = false) Then
				Me.OnmdvBemerkungChanging(value)
				Me.SendPropertyChanging
				Me._mdvBemerkung = value
				Me.SendPropertyChanged("mdvBemerkung")
				Me.OnmdvBemerkungChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvAnlassAenderung", DbType:="VarChar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvAnlassAenderung() As String
		Get
			Return Me._mdvAnlassAenderung
		End Get
		Set
			If (String.Equals(Me._mdvAnlassAenderung, value) = false) Then
				Me.OnmdvAnlassAenderungChanging(value)
				Me.SendPropertyChanging
				Me._mdvAnlassAenderung = value
				Me.SendPropertyChanged("mdvAnlassAenderung")
				Me.OnmdvAnlassAenderungChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvAnzahlDarreichung", DbType:="VARCHAR(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvAnzahlDarreichung() As String
		Get
			Return Me._mdvAnzahlDarreichung
		End Get
		Set
			If (String.Equals(Me._mdvAnzahlDarreichung, value) = false) Then
				Me.OnmdvAnzahlDarreichungChanging(value)
				Me.SendPropertyChanging
				Me._mdvAnzahlDarreichung = value
				Me.SendPropertyChanged("mdvAnzahlDarreichung")
				Me.OnmdvAnzahlDarreichungChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvZeitplan", DbType:="varchar(255)", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvZeitplan() As String
		Get
			Return Me._mdvZeitplan
		End Get
		Set
			If (String.Equals(Me._mdvZeitplan, value) = false) Then
				Me.OnmdvZeitplanChanging(value)
				Me.SendPropertyChanging
				Me._mdvZeitplan = value
				Me.SendPropertyChanged("mdvZeitplan")
				Me.OnmdvZeitplanChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvAnlassAbsetzung", DbType:="Varchar(1000)", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvAnlassAbsetzung() As String
		Get
			Return Me._mdvAnlassAbsetzung
		End Get
		Set
			If (String.Equals(Me._mdvAnlassAbsetzung, value) = false) Then
				Me.OnmdvAnlassAbsetzungChanging(value)
				Me.SendPropertyChanging
				Me._mdvAnlassAbsetzung = value
				Me.SendPropertyChanged("mdvAnlassAbsetzung")
				Me.OnmdvAnlassAbsetzungChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdvTagesDosis", DbType:="FLOAT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property mdvTagesDosis() As Nullable(Of Double)
		Get
			Return Me._mdvTagesDosis
		End Get
		Set
			If (Me._mdvTagesDosis.Equals(value) = false) Then
				Me.OnmdvTagesDosisChanging(value)
				Me.SendPropertyChanging
				Me._mdvTagesDosis = value
				Me.SendPropertyChanged("mdvTagesDosis")
				Me.OnmdvTagesDosisChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDauerMedikationen_tblDauermedikationVerlauf", Storage:="_tblDauerMedikationen", ThisKey:="mdv_mddid", OtherKey:="mddid", IsForeignKey:=true)>  _
	Public Property tblDauerMedikationen() As tblDauerMedikationen
		Get
			Return Me._tblDauerMedikationen.Entity
		End Get
		Set
			Dim previousValue As tblDauerMedikationen = Me._tblDauerMedikationen.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblDauerMedikationen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._tblDauerMedikationen.Entity = Nothing
					previousValue.tblDauermedikationVerlauf.Remove(Me)
				End If
				Me._tblDauerMedikationen.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.tblDauermedikationVerlauf.Add(Me)
					Me._mdv_mddid = value.mddid
				Else
					Me._mdv_mddid = CType(Nothing, Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tblDauerMedikationen")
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
	
	Public Function NewClone() As tblDauermedikationVerlauf
		Return CType(Me.MemberwiseClone,tblDauermedikationVerlauf)
	End Function
End Class
