Option Strict Off
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

<Table(Name:="dbo.tblPatienten")> _
Partial Public Class tblPatienten
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _patid As Integer
    
    Private _patNummer As String
    
    Private _pat_perid As Integer
    
    Private _pat_gkvid As Integer
    
    Private _pat_kstid As Integer
    
    Private _patIstWeiblich As Boolean
    
    Private _patGeburtstag As Date
    
    Private _patErstkontakt As System.Nullable(Of Date)
    
    Private _patKommentar As String
    
    Private _patAbgerechnet As System.Nullable(Of Boolean)
    
    Private _pat_mitid As System.Nullable(Of Integer)
    
    Private _patErstKontaktKH As System.Nullable(Of Boolean)
    
    Private _pataktiv As System.Nullable(Of Boolean)
    
    Private _patVersichertennummer As String
    
    Private _patSterbedatum As System.Nullable(Of Date)
    
    Private _pat_peridMomentan As System.Nullable(Of Integer)
    
    Private _patSterbekommentar As String
    
    Private _pat_stoid As System.Nullable(Of Integer)
    
    Private _pat_vmaidVV As System.Nullable(Of Integer)
    
    Private _pat_vmaidPV As System.Nullable(Of Integer)
    
    Private _patMigrationshintergrund As Boolean
    
    Private _patBemDeckblatt As String
    
    Private _pat_gleid As System.Nullable(Of Integer)
    
    Private _patSterbeOrtNachWunsch As System.Nullable(Of Boolean)
    
    Private _patSterbeAngaben As String
    
    Private _patZuzahlungsBefreit As System.Nullable(Of Boolean)
    
    Private _pat_vinid As System.Nullable(Of Integer)
    
    Private _patEinnahmeZeiten As String
    
    Private _patAllergien As String
    
    Private _patAbgerechnetAm As System.Nullable(Of Date)
    
    Private _patZuListen As System.Nullable(Of Boolean)
    
    Private _patIsPrivatPatient As System.Nullable(Of Boolean)
    
    Private _patExport As System.Nullable(Of Boolean)
    
    Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)
    
    Private _tblSymptomeEvaluation As EntitySet(Of tblSymptomeEvaluation)
    
    Private _tblAngehoerige As EntitySet(Of tblAngehoerige)
    
    Private _tblBetreuungsnetzPatient As EntitySet(Of tblBetreuungsnetzPatient)
    
    Private _tblVerlauf As EntitySet(Of tblVerlauf)
    
    Private _tblExterneLeistungen As EntitySet(Of tblExterneLeistungen)
    
    Private _tblDauerMedikationen As EntitySet(Of tblDauerMedikationen)
    
    Private _tblChangesInMedikaments As EntitySet(Of tblChangesInMedikaments)
    
    Private _tblBedarfsMedikationen As EntitySet(Of tblBedarfsMedikationen)
    
    Private _tblPumpen As EntitySet(Of tblPumpen)
    
    Private _tblKrisenplan As EntitySet(Of tblKrisenplan)
    
    Private _tblPatientenRezepte As EntitySet(Of tblPatientenRezepte)
    
    Private _tblVerlaufPatient As EntitySet(Of tblVerlaufPatient)
    
    Private _tblPumpeName As EntitySet(Of tblPumpeName)
    
    Private _tblKassenStatus As EntityRef(Of tblKassenStatus)
    
    Private _tblKrankenkassen As EntityRef(Of tblKrankenkassen)
    
    Private _tblpersonen As EntityRef(Of tblpersonen)
    
    Private _tblMitarbeiter As EntityRef(Of tblMitarbeiter)
    
    Private _tblpersonen1 As EntityRef(Of tblpersonen)
    
    Private _tblSterbeort As EntityRef(Of tblSterbeort)
    
    Private _tblVollmachtarten As EntityRef(Of tblVollmachtarten)
    
    Private _tblVollmachtarten1 As EntityRef(Of tblVollmachtarten)
    
    Private _tblGrundLetzteEinweisung As EntityRef(Of tblGrundLetzteEinweisung)
    
    Private _tblVerordnendeInstanten As EntityRef(Of tblVerordnendeInstanten)
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
        Me._tblSymptomeEvaluation = New EntitySet(Of tblSymptomeEvaluation)(AddressOf Me.attach_tblSymptomeEvaluation, AddressOf Me.detach_tblSymptomeEvaluation)
        Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
        Me._tblBetreuungsnetzPatient = New EntitySet(Of tblBetreuungsnetzPatient)(AddressOf Me.attach_tblBetreuungsnetzPatient, AddressOf Me.detach_tblBetreuungsnetzPatient)
        Me._tblVerlauf = New EntitySet(Of tblVerlauf)(AddressOf Me.attach_tblVerlauf, AddressOf Me.detach_tblVerlauf)
        Me._tblExterneLeistungen = New EntitySet(Of tblExterneLeistungen)(AddressOf Me.attach_tblExterneLeistungen, AddressOf Me.detach_tblExterneLeistungen)
        Me._tblDauerMedikationen = New EntitySet(Of tblDauerMedikationen)(AddressOf Me.attach_tblDauerMedikationen, AddressOf Me.detach_tblDauerMedikationen)
        Me._tblChangesInMedikaments = New EntitySet(Of tblChangesInMedikaments)(AddressOf Me.attach_tblChangesInMedikaments, AddressOf Me.detach_tblChangesInMedikaments)
        Me._tblBedarfsMedikationen = New EntitySet(Of tblBedarfsMedikationen)(AddressOf Me.attach_tblBedarfsMedikationen, AddressOf Me.detach_tblBedarfsMedikationen)
        Me._tblPumpen = New EntitySet(Of tblPumpen)(AddressOf Me.attach_tblPumpen, AddressOf Me.detach_tblPumpen)
        Me._tblKrisenplan = New EntitySet(Of tblKrisenplan)(AddressOf Me.attach_tblKrisenplan, AddressOf Me.detach_tblKrisenplan)
        Me._tblPatientenRezepte = New EntitySet(Of tblPatientenRezepte)(AddressOf Me.attach_tblPatientenRezepte, AddressOf Me.detach_tblPatientenRezepte)
        Me._tblVerlaufPatient = New EntitySet(Of tblVerlaufPatient)(AddressOf Me.attach_tblVerlaufPatient, AddressOf Me.detach_tblVerlaufPatient)
        Me._tblPumpeName = New EntitySet(Of tblPumpeName)(AddressOf Me.attach_tblPumpeName, AddressOf Me.detach_tblPumpeName)
        Me._tblKassenStatus = CType(Nothing, EntityRef(Of tblKassenStatus))
        Me._tblKrankenkassen = CType(Nothing, EntityRef(Of tblKrankenkassen))
        Me._tblpersonen = CType(Nothing, EntityRef(Of tblpersonen))
        Me._tblMitarbeiter = CType(Nothing, EntityRef(Of tblMitarbeiter))
        Me._tblpersonen1 = CType(Nothing, EntityRef(Of tblpersonen))
        Me._tblSterbeort = CType(Nothing, EntityRef(Of tblSterbeort))
        Me._tblVollmachtarten = CType(Nothing, EntityRef(Of tblVollmachtarten))
        Me._tblVollmachtarten1 = CType(Nothing, EntityRef(Of tblVollmachtarten))
        Me._tblGrundLetzteEinweisung = CType(Nothing, EntityRef(Of tblGrundLetzteEinweisung))
        Me._tblVerordnendeInstanten = CType(Nothing, EntityRef(Of tblVerordnendeInstanten))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property patid() As Integer
        Get
            Return Me._patid
        End Get
        Set
            If ((Me._patid = value)  _
                        <> true) Then
                Me.SendPropertyChanging
                Me._patid = value
                Me.SendPropertyChanged("patid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patNummer", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patNummer() As String
        Get
            Return Me._patNummer
        End Get
        Set
            If (String.Equals(Me._patNummer, value) = false) Then
                Me.SendPropertyChanging
                Me._patNummer = value
                Me.SendPropertyChanged("patNummer")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_perid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_perid() As Integer
        Get
            Return Me._pat_perid
        End Get
        Set
            If ((Me._pat_perid = value)  _
                        <> true) Then
                If Me._tblpersonen.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_perid = value
                Me.SendPropertyChanged("pat_perid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_gkvid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_gkvid() As Integer
        Get
            Return Me._pat_gkvid
        End Get
        Set
            If ((Me._pat_gkvid = value)  _
                        <> true) Then
                If Me._tblKrankenkassen.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_gkvid = value
                Me.SendPropertyChanged("pat_gkvid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_kstid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_kstid() As Integer
        Get
            Return Me._pat_kstid
        End Get
        Set
            If ((Me._pat_kstid = value)  _
                        <> true) Then
                If Me._tblKassenStatus.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_kstid = value
                Me.SendPropertyChanged("pat_kstid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patIstWeiblich", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patIstWeiblich() As Boolean
        Get
            Return Me._patIstWeiblich
        End Get
        Set
            If ((Me._patIstWeiblich = value)  _
                        <> true) Then
                Me.SendPropertyChanging
                Me._patIstWeiblich = value
                Me.SendPropertyChanged("patIstWeiblich")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patGeburtstag", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patGeburtstag() As Date
        Get
            Return Me._patGeburtstag
        End Get
        Set
            If ((Me._patGeburtstag = value)  _
                        <> true) Then
                Me.SendPropertyChanging
                Me._patGeburtstag = value
                Me.SendPropertyChanged("patGeburtstag")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patErstkontakt", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patErstkontakt() As System.Nullable(Of Date)
        Get
            Return Me._patErstkontakt
        End Get
        Set
            If (Me._patErstkontakt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patErstkontakt = value
                Me.SendPropertyChanged("patErstkontakt")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patKommentar", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patKommentar() As String
        Get
            Return Me._patKommentar
        End Get
        Set
            If (String.Equals(Me._patKommentar, value) = false) Then
                Me.SendPropertyChanging
                Me._patKommentar = value
                Me.SendPropertyChanged("patKommentar")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAbgerechnet", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patAbgerechnet() As System.Nullable(Of Boolean)
        Get
            Return Me._patAbgerechnet
        End Get
        Set
            If (Me._patAbgerechnet.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patAbgerechnet = value
                Me.SendPropertyChanged("patAbgerechnet")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_mitid", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_mitid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_mitid
        End Get
        Set
            If (Me._pat_mitid.Equals(value) = false) Then
                If Me._tblMitarbeiter.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_mitid = value
                Me.SendPropertyChanged("pat_mitid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patErstKontaktKH", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patErstKontaktKH() As System.Nullable(Of Boolean)
        Get
            Return Me._patErstKontaktKH
        End Get
        Set
            If (Me._patErstKontaktKH.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patErstKontaktKH = value
                Me.SendPropertyChanged("patErstKontaktKH")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pataktiv", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pataktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._pataktiv
        End Get
        Set
            If (Me._pataktiv.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pataktiv = value
                Me.SendPropertyChanged("pataktiv")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patVersichertennummer", DbType:="varchar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patVersichertennummer() As String
        Get
            Return Me._patVersichertennummer
        End Get
        Set
            If (String.Equals(Me._patVersichertennummer, value) = false) Then
                Me.SendPropertyChanging
                Me._patVersichertennummer = value
                Me.SendPropertyChanged("patVersichertennummer")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbedatum", DbType:="DATETIME", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patSterbedatum() As System.Nullable(Of Date)
        Get
            Return Me._patSterbedatum
        End Get
        Set
            If (Me._patSterbedatum.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbedatum = value
                Me.SendPropertyChanged("patSterbedatum")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_peridMomentan", DbType:="INT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_peridMomentan() As System.Nullable(Of Integer)
        Get
            Return Me._pat_peridMomentan
        End Get
        Set
            If (Me._pat_peridMomentan.Equals(value) = false) Then
                If Me._tblpersonen1.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_peridMomentan = value
                Me.SendPropertyChanged("pat_peridMomentan")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbekommentar", DbType:="varchar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patSterbekommentar() As String
        Get
            Return Me._patSterbekommentar
        End Get
        Set
            If (String.Equals(Me._patSterbekommentar, value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbekommentar = value
                Me.SendPropertyChanged("patSterbekommentar")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_stoid", DbType:="INT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_stoid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_stoid
        End Get
        Set
            If (Me._pat_stoid.Equals(value) = false) Then
                If Me._tblSterbeort.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_stoid = value
                Me.SendPropertyChanged("pat_stoid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vmaidVV", DbType:="INT NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_vmaidVV() As System.Nullable(Of Integer)
        Get
            Return Me._pat_vmaidVV
        End Get
        Set
            If (Me._pat_vmaidVV.Equals(value) = false) Then
                If Me._tblVollmachtarten1.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_vmaidVV = value
                Me.SendPropertyChanged("pat_vmaidVV")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vmaidPV", DbType:="INT NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_vmaidPV() As System.Nullable(Of Integer)
        Get
            Return Me._pat_vmaidPV
        End Get
        Set
            If (Me._pat_vmaidPV.Equals(value) = false) Then
                If Me._tblVollmachtarten.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_vmaidPV = value
                Me.SendPropertyChanged("pat_vmaidPV")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patMigrationshintergrund", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patMigrationshintergrund() As Boolean
        Get
            Return Me._patMigrationshintergrund
        End Get
        Set
            If ((Me._patMigrationshintergrund = value)  _
                        <> true) Then
                Me.SendPropertyChanging
                Me._patMigrationshintergrund = value
                Me.SendPropertyChanged("patMigrationshintergrund")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patBemDeckblatt", DbType:="varchar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patBemDeckblatt() As String
        Get
            Return Me._patBemDeckblatt
        End Get
        Set
            If (String.Equals(Me._patBemDeckblatt, value) = false) Then
                Me.SendPropertyChanging
                Me._patBemDeckblatt = value
                Me.SendPropertyChanged("patBemDeckblatt")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_gleid", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_gleid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_gleid
        End Get
        Set
            If (Me._pat_gleid.Equals(value) = false) Then
                If Me._tblGrundLetzteEinweisung.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_gleid = value
                Me.SendPropertyChanged("pat_gleid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbeOrtNachWunsch", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patSterbeOrtNachWunsch() As System.Nullable(Of Boolean)
        Get
            Return Me._patSterbeOrtNachWunsch
        End Get
        Set
            If (Me._patSterbeOrtNachWunsch.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbeOrtNachWunsch = value
                Me.SendPropertyChanged("patSterbeOrtNachWunsch")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbeAngaben", DbType:="varchar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patSterbeAngaben() As String
        Get
            Return Me._patSterbeAngaben
        End Get
        Set
            If (String.Equals(Me._patSterbeAngaben, value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbeAngaben = value
                Me.SendPropertyChanged("patSterbeAngaben")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patZuzahlungsBefreit", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patZuzahlungsBefreit() As System.Nullable(Of Boolean)
        Get
            Return Me._patZuzahlungsBefreit
        End Get
        Set
            If (Me._patZuzahlungsBefreit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patZuzahlungsBefreit = value
                Me.SendPropertyChanged("patZuzahlungsBefreit")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vinid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property pat_vinid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_vinid
        End Get
        Set
            If (Me._pat_vinid.Equals(value) = false) Then
                If Me._tblVerordnendeInstanten.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_vinid = value
                Me.SendPropertyChanged("pat_vinid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patEinnahmeZeiten", DbType:="Varchar(255) NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patEinnahmeZeiten() As String
        Get
            Return Me._patEinnahmeZeiten
        End Get
        Set
            If (String.Equals(Me._patEinnahmeZeiten, value) = false) Then
                Me.SendPropertyChanging
                Me._patEinnahmeZeiten = value
                Me.SendPropertyChanged("patEinnahmeZeiten")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAllergien", DbType:="varchar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patAllergien() As String
        Get
            Return Me._patAllergien
        End Get
        Set
            If (String.Equals(Me._patAllergien, value) = false) Then
                Me.SendPropertyChanging
                Me._patAllergien = value
                Me.SendPropertyChanged("patAllergien")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAbgerechnetAm", DbType:="Datetime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patAbgerechnetAm() As System.Nullable(Of Date)
        Get
            Return Me._patAbgerechnetAm
        End Get
        Set
            If (Me._patAbgerechnetAm.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patAbgerechnetAm = value
                Me.SendPropertyChanged("patAbgerechnetAm")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patZuListen", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patZuListen() As System.Nullable(Of Boolean)
        Get
            Return Me._patZuListen
        End Get
        Set
            If (Me._patZuListen.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patZuListen = value
                Me.SendPropertyChanged("patZuListen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patIsPrivatPatient", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patIsPrivatPatient() As System.Nullable(Of Boolean)
        Get
            Return Me._patIsPrivatPatient
        End Get
        Set
            If (Me._patIsPrivatPatient.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patIsPrivatPatient = value
                Me.SendPropertyChanged("patIsPrivatPatient")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patExport", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property patExport() As System.Nullable(Of Boolean)
        Get
            Return Me._patExport
        End Get
        Set
            If (Me._patExport.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patExport = value
                Me.SendPropertyChanged("patExport")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="patid", OtherKey:="voz_patID")>  _
    Public Property tblVerordnungsZyklen() As EntitySet(Of tblVerordnungsZyklen)
        Get
            Return Me._tblVerordnungsZyklen
        End Get
        Set
            Me._tblVerordnungsZyklen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblSymptomeEvaluation", Storage:="_tblSymptomeEvaluation", ThisKey:="patid", OtherKey:="ksg_patid")>  _
    Public Property tblSymptomeEvaluation() As EntitySet(Of tblSymptomeEvaluation)
        Get
            Return Me._tblSymptomeEvaluation
        End Get
        Set
            Me._tblSymptomeEvaluation.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="patid", OtherKey:="ang_patid")>  _
    Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
        Get
            Return Me._tblAngehoerige
        End Get
        Set
            Me._tblAngehoerige.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblBetreuungsnetzPatient", Storage:="_tblBetreuungsnetzPatient", ThisKey:="patid", OtherKey:="pfd_patid")>  _
    Public Property tblBetreuungsnetzPatient() As EntitySet(Of tblBetreuungsnetzPatient)
        Get
            Return Me._tblBetreuungsnetzPatient
        End Get
        Set
            Me._tblBetreuungsnetzPatient.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblVerlauf", Storage:="_tblVerlauf", ThisKey:="patid", OtherKey:="vlf_patid")>  _
    Public Property tblVerlauf() As EntitySet(Of tblVerlauf)
        Get
            Return Me._tblVerlauf
        End Get
        Set
            Me._tblVerlauf.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblExterneLeistungen", Storage:="_tblExterneLeistungen", ThisKey:="patid", OtherKey:="fre_patid")>  _
    Public Property tblExterneLeistungen() As EntitySet(Of tblExterneLeistungen)
        Get
            Return Me._tblExterneLeistungen
        End Get
        Set
            Me._tblExterneLeistungen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblDauerMedikationen", Storage:="_tblDauerMedikationen", ThisKey:="patid", OtherKey:="mdd_patid")>  _
    Public Property tblDauerMedikationen() As EntitySet(Of tblDauerMedikationen)
        Get
            Return Me._tblDauerMedikationen
        End Get
        Set
            Me._tblDauerMedikationen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblChangesInMedikaments", Storage:="_tblChangesInMedikaments", ThisKey:="patid", OtherKey:="mch_patid")>  _
    Public Property tblChangesInMedikaments() As EntitySet(Of tblChangesInMedikaments)
        Get
            Return Me._tblChangesInMedikaments
        End Get
        Set
            Me._tblChangesInMedikaments.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblBedarfsMedikationen", Storage:="_tblBedarfsMedikationen", ThisKey:="patid", OtherKey:="mdb_patid")>  _
    Public Property tblBedarfsMedikationen() As EntitySet(Of tblBedarfsMedikationen)
        Get
            Return Me._tblBedarfsMedikationen
        End Get
        Set
            Me._tblBedarfsMedikationen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblPumpen", Storage:="_tblPumpen", ThisKey:="patid", OtherKey:="pmp_patid")>  _
    Public Property tblPumpen() As EntitySet(Of tblPumpen)
        Get
            Return Me._tblPumpen
        End Get
        Set
            Me._tblPumpen.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblKrisenplan", Storage:="_tblKrisenplan", ThisKey:="patid", OtherKey:="krp_patid")>  _
    Public Property tblKrisenplan() As EntitySet(Of tblKrisenplan)
        Get
            Return Me._tblKrisenplan
        End Get
        Set
            Me._tblKrisenplan.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblPatientenRezepte", Storage:="_tblPatientenRezepte", ThisKey:="patid", OtherKey:="pre_patid")>  _
    Public Property tblPatientenRezepte() As EntitySet(Of tblPatientenRezepte)
        Get
            Return Me._tblPatientenRezepte
        End Get
        Set
            Me._tblPatientenRezepte.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblVerlaufPatient", Storage:="_tblVerlaufPatient", ThisKey:="patid", OtherKey:="vpa_patID")>  _
    Public Property tblVerlaufPatient() As EntitySet(Of tblVerlaufPatient)
        Get
            Return Me._tblVerlaufPatient
        End Get
        Set
            Me._tblVerlaufPatient.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblPumpeName", Storage:="_tblPumpeName", ThisKey:="patid", OtherKey:="pmn_patid")>  _
    Public Property tblPumpeName() As EntitySet(Of tblPumpeName)
        Get
            Return Me._tblPumpeName
        End Get
        Set
            Me._tblPumpeName.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKassenStatus_tblPatienten", Storage:="_tblKassenStatus", ThisKey:="pat_kstid", OtherKey:="kstid", IsForeignKey:=true)>  _
    Public Property tblKassenStatus() As tblKassenStatus
        Get
            Return Me._tblKassenStatus.Entity
        End Get
        Set
            Dim previousValue As tblKassenStatus = Me._tblKassenStatus.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblKassenStatus.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblKassenStatus.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblKassenStatus.Entity = value
                If (value Is Nothing) Then
                    Me._pat_kstid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_kstid = value.kstid
                End If
                Me.SendPropertyChanged("tblKassenStatus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKrankenkassen_tblPatienten", Storage:="_tblKrankenkassen", ThisKey:="pat_gkvid", OtherKey:="gkvid", IsForeignKey:=true)>  _
    Public Property tblKrankenkassen() As tblKrankenkassen
        Get
            Return Me._tblKrankenkassen.Entity
        End Get
        Set
            Dim previousValue As tblKrankenkassen = Me._tblKrankenkassen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblKrankenkassen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblKrankenkassen.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblKrankenkassen.Entity = value
                If (value Is Nothing) Then
                    Me._pat_gkvid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_gkvid = value.gkvid
                End If
                Me.SendPropertyChanged("tblKrankenkassen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblPatienten", Storage:="_tblpersonen", ThisKey:="pat_perid", OtherKey:="perid", IsForeignKey:=true)>  _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set
            Dim previousValue As tblpersonen = Me._tblpersonen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If (value Is Nothing) Then
                    Me._pat_perid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_perid = value.perid
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblPatienten", Storage:="_tblMitarbeiter", ThisKey:="pat_mitid", OtherKey:="mitid", IsForeignKey:=true)>  _
    Public Property tblMitarbeiter() As tblMitarbeiter
        Get
            Return Me._tblMitarbeiter.Entity
        End Get
        Set
            Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblMitarbeiter.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblMitarbeiter.Entity = value
                If (value Is Nothing) Then
                    Me._pat_mitid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_mitid = value.mitid
                End If
                Me.SendPropertyChanged("tblMitarbeiter")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblPatienten1", Storage:="_tblpersonen1", ThisKey:="pat_peridMomentan", OtherKey:="perid", IsForeignKey:=true)>  _
    Public Property tblpersonen1() As tblpersonen
        Get
            Return Me._tblpersonen1.Entity
        End Get
        Set
            Dim previousValue As tblpersonen = Me._tblpersonen1.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblpersonen1.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblpersonen1.Entity = Nothing
                    previousValue.tblPatienten1.Remove(Me)
                End If
                Me._tblpersonen1.Entity = value
                If (value Is Nothing) Then
                    Me._pat_peridMomentan = Nothing
                Else
                    value.tblPatienten1.Add(Me)
                    Me._pat_peridMomentan = value.perid
                End If
                Me.SendPropertyChanged("tblpersonen1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblSterbeort_tblPatienten", Storage:="_tblSterbeort", ThisKey:="pat_stoid", OtherKey:="stoid", IsForeignKey:=true)>  _
    Public Property tblSterbeort() As tblSterbeort
        Get
            Return Me._tblSterbeort.Entity
        End Get
        Set
            Dim previousValue As tblSterbeort = Me._tblSterbeort.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblSterbeort.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblSterbeort.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblSterbeort.Entity = value
                If (value Is Nothing) Then
                    Me._pat_stoid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_stoid = value.stoid
                End If
                Me.SendPropertyChanged("tblSterbeort")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVollmachtarten_tblPatienten", Storage:="_tblVollmachtarten", ThisKey:="pat_vmaidPV", OtherKey:="vmaid", IsForeignKey:=true)>  _
    Public Property tblVollmachtarten() As tblVollmachtarten
        Get
            Return Me._tblVollmachtarten.Entity
        End Get
        Set
            Dim previousValue As tblVollmachtarten = Me._tblVollmachtarten.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVollmachtarten.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblVollmachtarten.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblVollmachtarten.Entity = value
                If (value Is Nothing) Then
                    Me._pat_vmaidPV = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_vmaidPV = value.vmaid
                End If
                Me.SendPropertyChanged("tblVollmachtarten")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVollmachtarten_tblPatienten1", Storage:="_tblVollmachtarten1", ThisKey:="pat_vmaidVV", OtherKey:="vmaid", IsForeignKey:=true)>  _
    Public Property tblVollmachtarten1() As tblVollmachtarten
        Get
            Return Me._tblVollmachtarten1.Entity
        End Get
        Set
            Dim previousValue As tblVollmachtarten = Me._tblVollmachtarten1.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVollmachtarten1.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblVollmachtarten1.Entity = Nothing
                    previousValue.tblPatienten1.Remove(Me)
                End If
                Me._tblVollmachtarten1.Entity = value
                If (value Is Nothing) Then
                    Me._pat_vmaidVV = Nothing
                Else
                    value.tblPatienten1.Add(Me)
                    Me._pat_vmaidVV = value.vmaid
                End If
                Me.SendPropertyChanged("tblVollmachtarten1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblGrundLetzteEinweisung_tblPatienten", Storage:="_tblGrundLetzteEinweisung", ThisKey:="pat_gleid", OtherKey:="gleid", IsForeignKey:=true)>  _
    Public Property tblGrundLetzteEinweisung() As tblGrundLetzteEinweisung
        Get
            Return Me._tblGrundLetzteEinweisung.Entity
        End Get
        Set
            Dim previousValue As tblGrundLetzteEinweisung = Me._tblGrundLetzteEinweisung.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblGrundLetzteEinweisung.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblGrundLetzteEinweisung.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblGrundLetzteEinweisung.Entity = value
                If (value Is Nothing) Then
                    Me._pat_gleid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_gleid = value.gleid
                End If
                Me.SendPropertyChanged("tblGrundLetzteEinweisung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnendeInstanten_tblPatienten", Storage:="_tblVerordnendeInstanten", ThisKey:="pat_vinid", OtherKey:="vinid", IsForeignKey:=true)>  _
    Public Property tblVerordnendeInstanten() As tblVerordnendeInstanten
        Get
            Return Me._tblVerordnendeInstanten.Entity
        End Get
        Set
            Dim previousValue As tblVerordnendeInstanten = Me._tblVerordnendeInstanten.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVerordnendeInstanten.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._tblVerordnendeInstanten.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblVerordnendeInstanten.Entity = value
                If (value Is Nothing) Then
                    Me._pat_vinid = Nothing
                Else
                    value.tblPatienten.Add(Me)
                    Me._pat_vinid = value.vinid
                End If
                Me.SendPropertyChanged("tblVerordnendeInstanten")
            End If
        End Set
    End Property
    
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
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblSymptomeEvaluation(ByVal entity As tblSymptomeEvaluation)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblSymptomeEvaluation(ByVal entity As tblSymptomeEvaluation)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblExterneLeistungen(ByVal entity As tblExterneLeistungen)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblExterneLeistungen(ByVal entity As tblExterneLeistungen)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblDauerMedikationen(ByVal entity As tblDauerMedikationen)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblChangesInMedikaments(ByVal entity As tblChangesInMedikaments)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblChangesInMedikaments(ByVal entity As tblChangesInMedikaments)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblBedarfsMedikationen(ByVal entity As tblBedarfsMedikationen)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblPumpen(ByVal entity As tblPumpen)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblPumpen(ByVal entity As tblPumpen)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblKrisenplan(ByVal entity As tblKrisenplan)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblKrisenplan(ByVal entity As tblKrisenplan)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblPatientenRezepte(ByVal entity As tblPatientenRezepte)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblPatientenRezepte(ByVal entity As tblPatientenRezepte)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblVerlaufPatient(ByVal entity As tblVerlaufPatient)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblVerlaufPatient(ByVal entity As tblVerlaufPatient)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
    
    Private Sub attach_tblPumpeName(ByVal entity As tblPumpeName)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub
    
    Private Sub detach_tblPumpeName(ByVal entity As tblPumpeName)
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
End Class
