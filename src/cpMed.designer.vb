Option Strict On
Option Explicit On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblPumpenHeader")>  _
Public Class tblPumpenHeader
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _pmhid As Integer
    
    Private _pmh_pmnid As System.Nullable(Of Integer)
    
    Private _pmhLaufrateml As Double
    
    Private _pmhLaufratemm As Double
    
    Private _pmhSperrzeit As String
    
    Private _pmhBolus As Double
    
    Private _pmhKassettengroesse As Double
    
    Private _pmhLaufratemlOrg As Double
    
    Private _pmhLaufratemmOrg As Double
    
    Private _pmhSperrzeitOrg As String
    
    Private _pmhBolusOrg As Double
    
    Private _pmhKassettengroesseOrg As System.Nullable(Of Double)
    
    Private _pmhAnzahlBolus As System.Nullable(Of Double)
    
    Private _pmhBolusVersuche As System.Nullable(Of Double)
    
    Private _pmhSchmerzverlauf As String
    
    Private _pmhBemerkung As String
    
    Private _pmhuser As String
    
    Private _pmhuserGenehmigt As String
    
    Private _pmhuserChangeDate As Date
    
    Private _pmhGenehmigtDatum As System.Nullable(Of Date)
    
    Private _pmhLaeuftab As Date
    
    Private _pmhLaeuftBis As System.Nullable(Of Date)
    
    Private _pmhBolusPerH As System.Nullable(Of Integer)
    
    Private _pmhBolusPerHOrg As System.Nullable(Of Integer)
    
    Private _pmhmlGesamt As System.Nullable(Of Double)
    
    Private _tblPumpenInhalte As EntitySet(Of tblPumpenInhalte)
    
    Private _tblPumpeName As EntityRef(Of tblPumpeName)
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._tblPumpenInhalte = New EntitySet(Of tblPumpenInhalte)(AddressOf Me.attach_tblPumpenInhalte, AddressOf Me.detach_tblPumpenInhalte)
        Me._tblPumpeName = CType(Nothing, EntityRef(Of tblPumpeName))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property pmhid() As Integer
        Get
            Return Me._pmhid
        End Get
        Set
            If (Me._pmhid <> value) Then
                Me.SendPropertyChanging
                Me._pmhid = value
                Me.SendPropertyChanged("pmhid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmh_pmnid", DbType:="Int")>  _
    Public Property pmh_pmnid() As System.Nullable(Of Integer)
        Get
            Return Me._pmh_pmnid
        End Get
        Set
            If (Me._pmh_pmnid.Equals(value) = false) Then
                If Me._tblPumpeName.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pmh_pmnid = value
                Me.SendPropertyChanged("pmh_pmnid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhLaufrateml", DbType:="Float NOT NULL")>  _
    Public Property pmhLaufrateml() As Double
        Get
            Return Me._pmhLaufrateml
        End Get
        Set
            If ((Me._pmhLaufrateml = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhLaufrateml = value
                Me.SendPropertyChanged("pmhLaufrateml")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhLaufratemm", DbType:="Float NOT NULL")>  _
    Public Property pmhLaufratemm() As Double
        Get
            Return Me._pmhLaufratemm
        End Get
        Set
            If ((Me._pmhLaufratemm = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhLaufratemm = value
                Me.SendPropertyChanged("pmhLaufratemm")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhSperrzeit", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property pmhSperrzeit() As String
        Get
            Return Me._pmhSperrzeit
        End Get
        Set
            If (String.Equals(Me._pmhSperrzeit, value) = false) Then
                Me.SendPropertyChanging
                Me._pmhSperrzeit = value
                Me.SendPropertyChanged("pmhSperrzeit")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhBolus", DbType:="Float NOT NULL")>  _
    Public Property pmhBolus() As Double
        Get
            Return Me._pmhBolus
        End Get
        Set
            If ((Me._pmhBolus = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhBolus = value
                Me.SendPropertyChanged("pmhBolus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhKassettengroesse", DbType:="Float NOT NULL")>  _
    Public Property pmhKassettengroesse() As Double
        Get
            Return Me._pmhKassettengroesse
        End Get
        Set
            If ((Me._pmhKassettengroesse = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhKassettengroesse = value
                Me.SendPropertyChanged("pmhKassettengroesse")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhLaufratemlOrg", DbType:="Float NOT NULL")>  _
    Public Property pmhLaufratemlOrg() As Double
        Get
            Return Me._pmhLaufratemlOrg
        End Get
        Set
            If ((Me._pmhLaufratemlOrg = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhLaufratemlOrg = value
                Me.SendPropertyChanged("pmhLaufratemlOrg")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhLaufratemmOrg", DbType:="Float NOT NULL")>  _
    Public Property pmhLaufratemmOrg() As Double
        Get
            Return Me._pmhLaufratemmOrg
        End Get
        Set
            If ((Me._pmhLaufratemmOrg = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhLaufratemmOrg = value
                Me.SendPropertyChanged("pmhLaufratemmOrg")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhSperrzeitOrg", DbType:="VarChar(255)")>  _
    Public Property pmhSperrzeitOrg() As String
        Get
            Return Me._pmhSperrzeitOrg
        End Get
        Set
            If (String.Equals(Me._pmhSperrzeitOrg, value) = false) Then
                Me.SendPropertyChanging
                Me._pmhSperrzeitOrg = value
                Me.SendPropertyChanged("pmhSperrzeitOrg")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhBolusOrg", DbType:="Float NOT NULL")>  _
    Public Property pmhBolusOrg() As Double
        Get
            Return Me._pmhBolusOrg
        End Get
        Set
            If ((Me._pmhBolusOrg = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhBolusOrg = value
                Me.SendPropertyChanged("pmhBolusOrg")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhKassettengroesseOrg", DbType:="Float")>  _
    Public Property pmhKassettengroesseOrg() As System.Nullable(Of Double)
        Get
            Return Me._pmhKassettengroesseOrg
        End Get
        Set
            If (Me._pmhKassettengroesseOrg.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhKassettengroesseOrg = value
                Me.SendPropertyChanged("pmhKassettengroesseOrg")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhAnzahlBolus", DbType:="Float")>  _
    Public Property pmhAnzahlBolus() As System.Nullable(Of Double)
        Get
            Return Me._pmhAnzahlBolus
        End Get
        Set
            If (Me._pmhAnzahlBolus.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhAnzahlBolus = value
                Me.SendPropertyChanged("pmhAnzahlBolus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhBolusVersuche", DbType:="Float")>  _
    Public Property pmhBolusVersuche() As System.Nullable(Of Double)
        Get
            Return Me._pmhBolusVersuche
        End Get
        Set
            If (Me._pmhBolusVersuche.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhBolusVersuche = value
                Me.SendPropertyChanged("pmhBolusVersuche")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhSchmerzverlauf", DbType:="VarChar(2000)")>  _
    Public Property pmhSchmerzverlauf() As String
        Get
            Return Me._pmhSchmerzverlauf
        End Get
        Set
            If (String.Equals(Me._pmhSchmerzverlauf, value) = false) Then
                Me.SendPropertyChanging
                Me._pmhSchmerzverlauf = value
                Me.SendPropertyChanged("pmhSchmerzverlauf")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhBemerkung", DbType:="VarChar(2000)")>  _
    Public Property pmhBemerkung() As String
        Get
            Return Me._pmhBemerkung
        End Get
        Set
            If (String.Equals(Me._pmhBemerkung, value) = false) Then
                Me.SendPropertyChanging
                Me._pmhBemerkung = value
                Me.SendPropertyChanged("pmhBemerkung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhuser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property pmhuser() As String
        Get
            Return Me._pmhuser
        End Get
        Set
            If (String.Equals(Me._pmhuser, value) = false) Then
                Me.SendPropertyChanging
                Me._pmhuser = value
                Me.SendPropertyChanged("pmhuser")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhuserGenehmigt", DbType:="VarChar(255)")>  _
    Public Property pmhuserGenehmigt() As String
        Get
            Return Me._pmhuserGenehmigt
        End Get
        Set
            If (String.Equals(Me._pmhuserGenehmigt, value) = false) Then
                Me.SendPropertyChanging
                Me._pmhuserGenehmigt = value
                Me.SendPropertyChanged("pmhuserGenehmigt")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhuserChangeDate", DbType:="DateTime NOT NULL")>  _
    Public Property pmhuserChangeDate() As Date
        Get
            Return Me._pmhuserChangeDate
        End Get
        Set
            If ((Me._pmhuserChangeDate = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhuserChangeDate = value
                Me.SendPropertyChanged("pmhuserChangeDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhGenehmigtDatum", DbType:="DateTime")>  _
    Public Property pmhGenehmigtDatum() As System.Nullable(Of Date)
        Get
            Return Me._pmhGenehmigtDatum
        End Get
        Set
            If (Me._pmhGenehmigtDatum.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhGenehmigtDatum = value
                Me.SendPropertyChanged("pmhGenehmigtDatum")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhLaeuftab", DbType:="DateTime NOT NULL")>  _
    Public Property pmhLaeuftab() As Date
        Get
            Return Me._pmhLaeuftab
        End Get
        Set
            If ((Me._pmhLaeuftab = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pmhLaeuftab = value
                Me.SendPropertyChanged("pmhLaeuftab")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhLaeuftBis", DbType:="DateTime")>  _
    Public Property pmhLaeuftBis() As System.Nullable(Of Date)
        Get
            Return Me._pmhLaeuftBis
        End Get
        Set
            If (Me._pmhLaeuftBis.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhLaeuftBis = value
                Me.SendPropertyChanged("pmhLaeuftBis")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhBolusPerH", DbType:="Int")>  _
    Public Property pmhBolusPerH() As System.Nullable(Of Integer)
        Get
            Return Me._pmhBolusPerH
        End Get
        Set
            If (Me._pmhBolusPerH.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhBolusPerH = value
                Me.SendPropertyChanged("pmhBolusPerH")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhBolusPerHOrg", DbType:="Int")>  _
    Public Property pmhBolusPerHOrg() As System.Nullable(Of Integer)
        Get
            Return Me._pmhBolusPerHOrg
        End Get
        Set
            If (Me._pmhBolusPerHOrg.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhBolusPerHOrg = value
                Me.SendPropertyChanged("pmhBolusPerHOrg")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pmhmlGesamt", DbType:="Float")>  _
    Public Property pmhmlGesamt() As System.Nullable(Of Double)
        Get
            Return Me._pmhmlGesamt
        End Get
        Set
            If (Me._pmhmlGesamt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pmhmlGesamt = value
                Me.SendPropertyChanged("pmhmlGesamt")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPumpenHeader_tblPumpenInhalte", Storage:="_tblPumpenInhalte", ThisKey:="pmhid", OtherKey:="pmi_pmhid")>  _
    Public Property tblPumpenInhalte() As EntitySet(Of tblPumpenInhalte)
        Get
            Return Me._tblPumpenInhalte
        End Get
        Set
            Me._tblPumpenInhalte.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPumpeName_tblPumpenHeader", Storage:="_tblPumpeName", ThisKey:="pmh_pmnid", OtherKey:="pmnid", IsForeignKey:=true)>  _
    Public Property tblPumpeName() As tblPumpeName
        Get
            Return Me._tblPumpeName.Entity
        End Get
        Set
            Dim previousValue As tblPumpeName = Me._tblPumpeName.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblPumpeName.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPumpeName.Entity = CType(Nothing, tblPumpeName)
                    previousValue.tblPumpenHeader.Remove(Me)
                End If
                Me._tblPumpeName.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblPumpenHeader.Add(Me)
                    Me._pmh_pmnid = value.pmnid
                Else
                    Me._pmh_pmnid = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblPumpeName")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_tblPumpenInhalte(ByVal entity As tblPumpenInhalte)
        Me.SendPropertyChanging
        entity.tblPumpenHeader = Me
    End Sub
    
    Private Sub detach_tblPumpenInhalte(ByVal entity As tblPumpenInhalte)
        Me.SendPropertyChanging
        entity.tblPumpenHeader = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblFallMitarbeiter")>  _
Public Class tblFallMitarbeiter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _fmiID As Integer
    
    Private _fmi_vozID As Integer
    
    Private _fmi_mitID As Integer
    
    Private _tblMitarbeiter As EntityRef(Of tblMitarbeiter)
    
    Private _tblVerordnungsZyklen As EntityRef(Of tblVerordnungsZyklen)
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Private _SortName As String
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._tblMitarbeiter = CType(Nothing, EntityRef(Of tblMitarbeiter))
        Me._tblVerordnungsZyklen = CType(Nothing, EntityRef(Of tblVerordnungsZyklen))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fmiID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property fmiID() As Integer
        Get
            Return Me._fmiID
        End Get
        Set
            If (Me._fmiID <> value) Then
                Me.SendPropertyChanging
                Me._fmiID = value
                Me.SendPropertyChanged("fmiID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fmi_vozID", DbType:="Int NOT NULL")>  _
    Public Property fmi_vozID() As Integer
        Get
            Return Me._fmi_vozID
        End Get
        Set
            If ((Me._fmi_vozID = value)  _
                        = false) Then
                If Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._fmi_vozID = value
                Me.SendPropertyChanged("fmi_vozID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fmi_mitID", DbType:="Int NOT NULL")>  _
    Public Property fmi_mitID() As Integer
        Get
            Return Me._fmi_mitID
        End Get
        Set
            If ((Me._fmi_mitID = value)  _
                        = false) Then
                If Me._tblMitarbeiter.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._fmi_mitID = value
                Me.SendPropertyChanged("fmi_mitID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblFallMitarbeiter", Storage:="_tblMitarbeiter", ThisKey:="fmi_mitID", OtherKey:="mitid", IsForeignKey:=true)>  _
    Public Property tblMitarbeiter() As tblMitarbeiter
        Get
            Return Me._tblMitarbeiter.Entity
        End Get
        Set
            Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMitarbeiter.Entity = CType(Nothing, tblMitarbeiter)
                    previousValue.tblFallMitarbeiter.Remove(Me)
                End If
                Me._tblMitarbeiter.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblFallMitarbeiter.Add(Me)
                    Me._fmi_mitID = value.mitid
                Else
                    Me._fmi_mitID = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblMitarbeiter")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblFallMitarbeiter", Storage:="_tblVerordnungsZyklen", ThisKey:="fmi_vozID", OtherKey:="vozID", IsForeignKey:=true)>  _
    Public Property tblVerordnungsZyklen() As tblVerordnungsZyklen
        Get
            Return Me._tblVerordnungsZyklen.Entity
        End Get
        Set
            Dim previousValue As tblVerordnungsZyklen = Me._tblVerordnungsZyklen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblVerordnungsZyklen.Entity = CType(Nothing, tblVerordnungsZyklen)
                    previousValue.tblFallMitarbeiter.Remove(Me)
                End If
                Me._tblVerordnungsZyklen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblFallMitarbeiter.Add(Me)
                    Me._fmi_vozID = value.vozID
                Else
                    Me._fmi_vozID = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblVerordnungsZyklen")
            End If
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Public Property SortName() As String
        Get
            If Me.tblMitarbeiter IsNot Nothing Then _SortName = tblMitarbeiter.SortName
            Return _SortName
        End Get
        Set(ByVal value As String)
            _SortName = value
        End Set
    End Property
End Class
