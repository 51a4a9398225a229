' Maps one row of dbo.tblpersonen for LINQ to SQL and adds read-only properties that build display
' text for a person's address and contacts. Column setters raise a nameless changing notification,
' store the value, then raise a changed notification carrying the property name. A local handler
' appends each such name to tblpersonen_changes. Foreign-key id setters refuse changes once the
' matching reference holds an entity. Reference setters keep the parent's collection and the id in
' step, and the child collections' attach and detach callbacks set the back reference on each
' added or removed child. The text properties read the name, title, street and communication
' entries each time they are called.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' The table name binds the class to its row source; property names must match the Storage and key
''' strings in the attributes below, or mapping fails when the context loads the class.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblpersonen")>
Public Class tblpersonen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every changing notification, so listeners
    ''' learn only that this object is about to change, never which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing fields named in each Column Storage argument; LINQ to SQL fills these directly when
    ''' materializing a row, so loading raises no notifications and adds nothing to
    ''' tblpersonen_changes.
    ''' </summary>
    Private _perid As Integer
    Private _perName1 As String
    Private _perName2 As String
    Private _pername3 As String
    Private _perfirma1 As String
    Private _perfirma2 As String
    Private _perfirma3 As String
    Private _perplz As String
    Private _perplz_pf As String
    Private _perstr As String
    Private _peradresszusatz As String
    Private _perpostfach As String
    Private _perort As String
    Private _persprache As String
    ''' <summary>
    ''' Also written directly by the tbllaender setter, bypassing the guard in per_lndid.
    ''' </summary>
    Private _per_lndid As Integer
    Private _per_adaid As Integer
    Private _perabteilung As String
    Private _per_anrid As Integer
    Private _per_titid As Nullable(Of Integer)
    Private _perkommentar As String
    Private _perKilometer As Nullable(Of Double)
    Private _per_lndidHerkunft As Nullable(Of Integer)
    Private _per_relid As Nullable(Of Integer)
    ''' <summary>
    ''' One EntitySet per child association, created once in the constructor; the property setters
    ''' below replace their contents, never the set objects, so the attach and detach callbacks stay
    ''' wired.
    ''' </summary>
    Private _tblkommunikation As EntitySet(Of tblkommunikation)
    Private _tblMitarbeiter As EntitySet(Of tblMitarbeiter)
    Private _tblfachdienste As EntitySet(Of tblfachdienste)
    Private _tblPatienten As EntitySet(Of tblPatienten)
    Private _tblPatienten1 As EntitySet(Of tblPatienten)
    Private _tblAngehoerige As EntitySet(Of tblAngehoerige)
    ''' <summary>
    ''' EntityRef structures whose default state holds no entity and counts as neither loaded nor
    ''' assigned; the reference setters and the id guards test that state.
    ''' </summary>
    Private _tbltitel As EntityRef(Of tbltitel)
    Private _tbllaender As EntityRef(Of tbllaender)
    Private _tblanreden As EntityRef(Of tblanreden)
    Private _tbladressarten As EntityRef(Of tbladressarten)
    Private _tbllaender1 As EntityRef(Of tbllaender)
    Private _tblReligionen As EntityRef(Of tblReligionen)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' A VisualBasic Collection of property names that grows by one string per changed
    ''' notification, duplicates included; nothing in this class clears it.
    ''' </summary>
    Public tblpersonen_changes As New Collection

    ''' <summary>
    ''' Wires each child collection to its attach and detach callbacks, then puts every parent
    ''' reference in the empty default state so the first reference assignment always passes the
    ''' setter's change check.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._tblkommunikation = New EntitySet(Of tblkommunikation)(AddressOf Me.attach_tblkommunikation, AddressOf Me.detach_tblkommunikation)
        Me._tblMitarbeiter = New EntitySet(Of tblMitarbeiter)(AddressOf Me.attach_tblMitarbeiter, AddressOf Me.detach_tblMitarbeiter)
        Me._tblfachdienste = New EntitySet(Of tblfachdienste)(AddressOf Me.attach_tblfachdienste, AddressOf Me.detach_tblfachdienste)
        Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
        Me._tblPatienten1 = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten1, AddressOf Me.detach_tblPatienten1)
        Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
        Me._tbltitel = CType(Nothing, EntityRef(Of tbltitel))
        Me._tbllaender = CType(Nothing, EntityRef(Of tbllaender))
        Me._tblanreden = CType(Nothing, EntityRef(Of tblanreden))
        Me._tbladressarten = CType(Nothing, EntityRef(Of tbladressarten))
        Me._tbllaender1 = CType(Nothing, EntityRef(Of tbllaender))
        Me._tblReligionen = CType(Nothing, EntityRef(Of tblReligionen))
    End Sub

    ''' <summary>
    ''' Identity primary key: the database generates it and AutoSync.OnInsert copies it back after
    ''' an insert, and UpdateCheck.Never leaves it out of the concurrency comparison.
    ''' </summary>
    <Column(Storage:="_perid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property perid() As Integer
        Get
            Return Me._perid
        End Get
        Set(ByVal value As Integer)
            ' Events fire only for a real change; setting the same value is silent, which holds
            ' for every column setter here.
            If ((Me._perid = value) = False) Then
                Me.SendPropertyChanging()
                Me._perid = value
                Me.SendPropertyChanged("perid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' WhenChanged puts this column's original value into the update's concurrency check only when
    ''' the column was modified.
    ''' </summary>
    <Column(Storage:="_perName1", DbType:="VarChar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perName1() As String
        Get
            Return Me._perName1
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on both sides, but Nothing and an empty string
            ' differ, so swapping one for the other still counts as a change.
            If (String.Equals(Me._perName1, value) = False) Then
                Me.SendPropertyChanging()
                Me._perName1 = value
                Me.SendPropertyChanged("perName1")
            End If
        End Set
    End Property

    <Column(Storage:="_perName2", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perName2() As String
        Get
            Return Me._perName2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perName2, value) = False) Then
                Me.SendPropertyChanging()
                Me._perName2 = value
                Me.SendPropertyChanged("perName2")
            End If
        End Set
    End Property

    <Column(Storage:="_pername3", DbType:="VarChar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property pername3() As String
        Get
            Return Me._pername3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._pername3, value) = False) Then
                Me.SendPropertyChanging()
                Me._pername3 = value
                Me.SendPropertyChanged("pername3")
            End If
        End Set
    End Property

    <Column(Storage:="_perfirma1", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perfirma1() As String
        Get
            Return Me._perfirma1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perfirma1, value) = False) Then
                Me.SendPropertyChanging()
                Me._perfirma1 = value
                Me.SendPropertyChanged("perfirma1")
            End If
        End Set
    End Property

    <Column(Storage:="_perfirma2", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perfirma2() As String
        Get
            Return Me._perfirma2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perfirma2, value) = False) Then
                Me.SendPropertyChanging()
                Me._perfirma2 = value
                Me.SendPropertyChanged("perfirma2")
            End If
        End Set
    End Property

    <Column(Storage:="_perfirma3", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perfirma3() As String
        Get
            Return Me._perfirma3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perfirma3, value) = False) Then
                Me.SendPropertyChanging()
                Me._perfirma3 = value
                Me.SendPropertyChanged("perfirma3")
            End If
        End Set
    End Property

    <Column(Storage:="_perplz", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perplz() As String
        Get
            Return Me._perplz
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perplz, value) = False) Then
                Me.SendPropertyChanging()
                Me._perplz = value
                Me.SendPropertyChanged("perplz")
            End If
        End Set
    End Property

    <Column(Storage:="_perplz_pf", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perplz_pf() As String
        Get
            Return Me._perplz_pf
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perplz_pf, value) = False) Then
                Me.SendPropertyChanging()
                Me._perplz_pf = value
                Me.SendPropertyChanged("perplz_pf")
            End If
        End Set
    End Property

    <Column(Storage:="_perstr", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perstr() As String
        Get
            Return Me._perstr
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perstr, value) = False) Then
                Me.SendPropertyChanging()
                Me._perstr = value
                Me.SendPropertyChanged("perstr")
            End If
        End Set
    End Property

    <Column(Storage:="_peradresszusatz", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property peradresszusatz() As String
        Get
            Return Me._peradresszusatz
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._peradresszusatz, value) = False) Then
                Me.SendPropertyChanging()
                Me._peradresszusatz = value
                Me.SendPropertyChanged("peradresszusatz")
            End If
        End Set
    End Property

    <Column(Storage:="_perpostfach", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perpostfach() As String
        Get
            Return Me._perpostfach
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perpostfach, value) = False) Then
                Me.SendPropertyChanging()
                Me._perpostfach = value
                Me.SendPropertyChanged("perpostfach")
            End If
        End Set
    End Property

    <Column(Storage:="_perort", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perort() As String
        Get
            Return Me._perort
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perort, value) = False) Then
                Me.SendPropertyChanging()
                Me._perort = value
                Me.SendPropertyChanged("perort")
            End If
        End Set
    End Property

    <Column(Storage:="_persprache", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property persprache() As String
        Get
            Return Me._persprache
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._persprache, value) = False) Then
                Me.SendPropertyChanging()
                Me._persprache = value
                Me.SendPropertyChanged("persprache")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable key of the country reached through tbllaender.
    ''' </summary>
    <Column(Storage:="_per_lndid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property per_lndid() As Integer
        Get
            Return Me._per_lndid
        End Get
        Set(ByVal value As Integer)
            If ((Me._per_lndid = value) = False) Then
                ' Once tbllaender holds a loaded or assigned entity, writing the raw id would
                ' leave the two out of step, so it throws; change the country through tbllaender,
                ' whose setter writes the field directly.
                If Me._tbllaender.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._per_lndid = value
                Me.SendPropertyChanged("per_lndid")
            End If
        End Set
    End Property

    <Column(Storage:="_per_adaid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property per_adaid() As Integer
        Get
            Return Me._per_adaid
        End Get
        Set(ByVal value As Integer)
            ' Same guard as per_lndid, here against the tbladressarten reference; per_adaid also
            ' drives the name layout in the text properties below.
            If ((Me._per_adaid = value) = False) Then
                If Me._tbladressarten.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._per_adaid = value
                Me.SendPropertyChanged("per_adaid")
            End If
        End Set
    End Property

    <Column(Storage:="_perabteilung", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perabteilung() As String
        Get
            Return Me._perabteilung
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perabteilung, value) = False) Then
                Me.SendPropertyChanging()
                Me._perabteilung = value
                Me.SendPropertyChanged("perabteilung")
            End If
        End Set
    End Property

    <Column(Storage:="_per_anrid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property per_anrid() As Integer
        Get
            Return Me._per_anrid
        End Get
        Set(ByVal value As Integer)
            If ((Me._per_anrid = value) = False) Then
                If Me._tblanreden.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._per_anrid = value
                Me.SendPropertyChanged("per_anrid")
            End If
        End Set
    End Property

    <Column(Storage:="_per_titid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property per_titid() As Nullable(Of Integer)
        Get
            Return Me._per_titid
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal, so clearing an already empty title
            ' id raises nothing.
            If (Me._per_titid.Equals(value) = False) Then
                If Me._tbltitel.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._per_titid = value
                Me.SendPropertyChanged("per_titid")
            End If
        End Set
    End Property

    <Column(Storage:="_perkommentar", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perkommentar() As String
        Get
            Return Me._perkommentar
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perkommentar, value) = False) Then
                Me.SendPropertyChanging()
                Me._perkommentar = value
                Me.SendPropertyChanged("perkommentar")
            End If
        End Set
    End Property

    <Column(Storage:="_perKilometer", DbType:="float", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property perKilometer() As Nullable(Of Double)
        Get
            Return Me._perKilometer
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._perKilometer.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._perKilometer = value
                Me.SendPropertyChanged("perKilometer")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable key to a second country, reached through tbllaender1 rather than tbllaender.
    ''' </summary>
    <Column(Storage:="_per_lndidHerkunft", DbType:="INT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property per_lndidHerkunft() As Nullable(Of Integer)
        Get
            Return Me._per_lndidHerkunft
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._per_lndidHerkunft.Equals(value) = False) Then
                If Me._tbllaender1.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._per_lndidHerkunft = value
                Me.SendPropertyChanged("per_lndidHerkunft")
            End If
        End Set
    End Property

    <Column(Storage:="_per_relid", DbType:="INT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>
    Public Property per_relid() As Nullable(Of Integer)
        Get
            Return Me._per_relid
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._per_relid.Equals(value) = False) Then
                If Me._tblReligionen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._per_relid = value
                Me.SendPropertyChanged("per_relid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Children whose kom_perid equals this perid; GetTelEntry, TelefonKomplettStringPrint and the
    ''' contact properties below all read this set.
    ''' </summary>
    <Association(Name:="tblpersonen_tblkommunikation", Storage:="_tblkommunikation", ThisKey:="perid", OtherKey:="kom_perid")>
    Public Property tblkommunikation() As EntitySet(Of tblkommunikation)
        Get
            Return Me._tblkommunikation
        End Get
        Set(ByVal value As EntitySet(Of tblkommunikation))
            ' Assign swaps the contents of the existing set; removed and added items pass through
            ' the detach and attach callbacks one by one.
            Me._tblkommunikation.Assign(value)
        End Set
    End Property

    <Association(Name:="tblpersonen_tblMitarbeiter", Storage:="_tblMitarbeiter", ThisKey:="perid", OtherKey:="mit_perid")>
    Public Property tblMitarbeiter() As EntitySet(Of tblMitarbeiter)
        Get
            Return Me._tblMitarbeiter
        End Get
        Set(ByVal value As EntitySet(Of tblMitarbeiter))
            Me._tblMitarbeiter.Assign(value)
        End Set
    End Property

    <Association(Name:="tblpersonen_tblfachdienste", Storage:="_tblfachdienste", ThisKey:="perid", OtherKey:="fdi_perid")>
    Public Property tblfachdienste() As EntitySet(Of tblfachdienste)
        Get
            Return Me._tblfachdienste
        End Get
        Set(ByVal value As EntitySet(Of tblfachdienste))
            Me._tblfachdienste.Assign(value)
        End Set
    End Property

    <Association(Name:="tblpersonen_tblPatienten", Storage:="_tblPatienten", ThisKey:="perid", OtherKey:="pat_perid")>
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set(ByVal value As EntitySet(Of tblPatienten))
            Me._tblPatienten.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' A second patient set keyed on pat_peridMomentan, separate from tblPatienten keyed on
    ''' pat_perid; its callbacks set tblpersonen1 on the patient.
    ''' </summary>
    <Association(Name:="tblpersonen_tblPatienten1", Storage:="_tblPatienten1", ThisKey:="perid", OtherKey:="pat_peridMomentan")>
    Public Property tblPatienten1() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten1
        End Get
        Set(ByVal value As EntitySet(Of tblPatienten))
            Me._tblPatienten1.Assign(value)
        End Set
    End Property

    <Association(Name:="tblpersonen_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="perid", OtherKey:="ang_Perid")>
    Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
        Get
            Return Me._tblAngehoerige
        End Get
        Set(ByVal value As EntitySet(Of tblAngehoerige))
            Me._tblAngehoerige.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Parent reference for the title; the setter below is the only way to change per_titid once a
    ''' title is loaded or assigned.
    ''' </summary>
    <Association(Name:="tbltitel_tblpersonen", Storage:="_tbltitel", ThisKey:="per_titid", OtherKey:="titid", IsForeignKey:=True)>
    Public Property tbltitel() As tbltitel
        Get
            Return Me._tbltitel.Entity
        End Get
        Set(ByVal value As tbltitel)
            Dim previousValue As tbltitel = Me._tbltitel.Entity
            ' Runs when the entity differs or when the reference was never loaded or assigned, so
            ' even a first assignment of Nothing marks the reference assigned and resets the id.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._tbltitel.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is emptied before the old parent drops this person, so if that
                ' removal calls back into this setter with Nothing, the check above finds no
                ' change and returns.
                If ((previousValue Is Nothing) = False) Then
                    Me._tbltitel.Entity = Nothing
                    previousValue.tblpersonen.Remove(Me)
                End If
                ' After joining the new parent's collection the key goes straight into the backing
                ' field, because per_titid's own setter would throw now that the reference holds a
                ' value; only "tbltitel" is announced, not "per_titid".
                Me._tbltitel.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblpersonen.Add(Me)
                    Me._per_titid = value.titid
                Else
                    ' Clearing the title also clears the nullable id, so per_titid becomes empty.
                    Me._per_titid = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tbltitel")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as tbltitel for the non-nullable country key.
    ''' </summary>
    <Association(Name:="tbllaender_tblpersonen", Storage:="_tbllaender", ThisKey:="per_lndid", OtherKey:="lndid", IsForeignKey:=True, DeleteRule:="SET DEFAULT")>
    Public Property tbllaender() As tbllaender
        Get
            Return Me._tbllaender.Entity
        End Get
        Set(ByVal value As tbllaender)
            Dim previousValue As tbllaender = Me._tbllaender.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._tbllaender.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._tbllaender.Entity = Nothing
                    previousValue.tblpersonen.Remove(Me)
                End If
                Me._tbllaender.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblpersonen.Add(Me)
                    Me._per_lndid = value.lndid
                Else
                    ' The key cannot be empty, so CType(Nothing, Integer) yields 0: clearing the
                    ' country leaves per_lndid at 0.
                    Me._per_lndid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tbllaender")
            End If
        End Set
    End Property

    <Association(Name:="tblanreden_tblpersonen", Storage:="_tblanreden", ThisKey:="per_anrid", OtherKey:="anrid", IsForeignKey:=True)>
    Public Property tblanreden() As tblanreden
        Get
            Return Me._tblanreden.Entity
        End Get
        Set(ByVal value As tblanreden)
            Dim previousValue As tblanreden = Me._tblanreden.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._tblanreden.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._tblanreden.Entity = Nothing
                    previousValue.tblpersonen.Remove(Me)
                End If
                Me._tblanreden.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblpersonen.Add(Me)
                    Me._per_anrid = value.anrid
                Else
                    Me._per_anrid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblanreden")
            End If
        End Set
    End Property

    <Association(Name:="tbladressarten_tblpersonen", Storage:="_tbladressarten", ThisKey:="per_adaid", OtherKey:="adaid", IsForeignKey:=True, DeleteRule:="SET DEFAULT")>
    Public Property tbladressarten() As tbladressarten
        Get
            Return Me._tbladressarten.Entity
        End Get
        Set(ByVal value As tbladressarten)
            Dim previousValue As tbladressarten = Me._tbladressarten.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._tbladressarten.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._tbladressarten.Entity = Nothing
                    previousValue.tblpersonen.Remove(Me)
                End If
                Me._tbladressarten.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblpersonen.Add(Me)
                    Me._per_adaid = value.adaid
                Else
                    ' As with the country, clearing the address type leaves per_adaid at 0, which
                    ' the name layout below treats like any value other than 1.
                    Me._per_adaid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tbladressarten")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Origin-country reference; unlike tbllaender it joins the parent's tblpersonen1 collection
    ''' and writes per_lndidHerkunft.
    ''' </summary>
    <Association(Name:="tbllaender_tblpersonen1", Storage:="_tbllaender1", ThisKey:="per_lndidHerkunft", OtherKey:="lndid", IsForeignKey:=True)>
    Public Property tbllaender1() As tbllaender
        Get
            Return Me._tbllaender1.Entity
        End Get
        Set(ByVal value As tbllaender)
            Dim previousValue As tbllaender = Me._tbllaender1.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._tbllaender1.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._tbllaender1.Entity = Nothing
                    previousValue.tblpersonen1.Remove(Me)
                End If
                Me._tbllaender1.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblpersonen1.Add(Me)
                    Me._per_lndidHerkunft = value.lndid
                Else
                    Me._per_lndidHerkunft = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tbllaender1")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Religion reference; clearing it empties the nullable per_relid.
    ''' </summary>
    <Association(Name:="tblReligionen_tblpersonen", Storage:="_tblReligionen", ThisKey:="per_relid", OtherKey:="relid", IsForeignKey:=True)>
    Public Property tblReligionen() As tblReligionen
        Get
            Return Me._tblReligionen.Entity
        End Get
        Set(ByVal value As tblReligionen)
            Dim previousValue As tblReligionen = Me._tblReligionen.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._tblReligionen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._tblReligionen.Entity = Nothing
                    previousValue.tblpersonen.Remove(Me)
                End If
                Me._tblReligionen.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblpersonen.Add(Me)
                    Me._per_relid = value.relid
                Else
                    Me._per_relid = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblReligionen")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Tests the hidden event field VB creates for PropertyChanging, so with no subscribers nothing
    ''' is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A fresh argument object carries the name; the local handler below is subscribed through
    ''' Handles, so each call here reaches tblpersonen_changes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' The collection calls this when a child is added: this person announces a change, then the
    ''' child's parent reference is pointed here; only a changing notification is raised, so
    ''' tblpersonen_changes gains nothing.
    ''' </summary>
    Private Sub attach_tblkommunikation(ByVal entity As tblkommunikation)
        Me.SendPropertyChanging()
        entity.tblpersonen = Me
    End Sub

    ''' <summary>
    ''' Called on removal from the set; announces a change and empties the child's parent reference.
    ''' </summary>
    Private Sub detach_tblkommunikation(ByVal entity As tblkommunikation)
        Me.SendPropertyChanging()
        entity.tblpersonen = Nothing
    End Sub

    Private Sub attach_tblMitarbeiter(ByVal entity As tblMitarbeiter)
        Me.SendPropertyChanging()
        entity.tblpersonen = Me
    End Sub

    Private Sub detach_tblMitarbeiter(ByVal entity As tblMitarbeiter)
        Me.SendPropertyChanging()
        entity.tblpersonen = Nothing
    End Sub

    Private Sub attach_tblfachdienste(ByVal entity As tblfachdienste)
        Me.SendPropertyChanging()
        entity.tblpersonen = Me
    End Sub

    Private Sub detach_tblfachdienste(ByVal entity As tblfachdienste)
        Me.SendPropertyChanging()
        entity.tblpersonen = Nothing
    End Sub

    Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblpersonen = Me
    End Sub

    Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblpersonen = Nothing
    End Sub

    ''' <summary>
    ''' Sets tblpersonen1, the reference belonging to the pat_peridMomentan association, not
    ''' tblpersonen.
    ''' </summary>
    Private Sub attach_tblPatienten1(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblpersonen1 = Me
    End Sub

    Private Sub detach_tblPatienten1(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblpersonen1 = Nothing
    End Sub

    Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging()
        entity.tblpersonen = Me
    End Sub

    Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging()
        entity.tblpersonen = Nothing
    End Sub

    ''' <summary>
    ''' Appends the name of each changed notification, including reference names such as "tbltitel";
    ''' changing notifications and the attach and detach callbacks add nothing.
    ''' </summary>
    Private Sub tblpersonen_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
        tblpersonen_changes.Add(e.PropertyName)
    End Sub

    ''' <summary>
    ''' Like the other underscore fields beside the text properties, this keeps only the last
    ''' computed result and is rebuilt on every read.
    ''' </summary>
    Private _adresse As String
    ''' <summary>
    ''' The optional flag chooses the name layout; the street block follows with no separator of its
    ''' own, relying on the name part ending with a line break.
    ''' </summary>
    Public ReadOnly Property Adresse(Optional ByVal ZunameVorne As Boolean = False) As String
        Get


            ' With the flag set, or with any per_adaid other than 1, the layout is surname first;
            ' only per_adaid 1 without the flag uses VornameName. Example: per_adaid 1, title
            ' "Dr.", perName2 "X", perName1 "Y", perstr "S 1", perplz "1000", perort "O" gives
            ' "Dr. X Y" CRLF "S 1" CRLF "1000 O".
            If ZunameVorne Then
                _adresse = NameVorName
            Else
                If _per_adaid = 1 Then
                    _adresse = VornameName
                Else
                    _adresse = NameVorName
                End If
            End If

            ' NameVorName always ends with a line break, but VornameName does only when perName1
            ' is set, so with per_adaid 1 and no perName1 the street runs straight after the first
            ' name.
            _adresse &= StrasseOrt



            Return _adresse
        End Get
    End Property

    Private _NameVorname As String
    ''' <summary>
    ''' For per_adaid 1 this builds one line "title perName1, perName2"; for other values perName1
    ''' sits on one line and "title perName2" on the next. Example: per_adaid 2, title "Dr.",
    ''' perName1 "F", perName2 "D" gives "F" CRLF "Dr. D" CRLF.
    ''' </summary>
    Public ReadOnly Property NameVorName As String
        Get
            _NameVorname = ""
            ' The private field and the per_adaid property hold the same value; both are used
            ' interchangeably in these text properties.
            If _per_adaid = 1 Then
                If tbltitel IsNot Nothing Then
                    _NameVorname &= tbltitel.titname & " "
                End If
            End If
            If perName1 IsNot Nothing Then
                _NameVorname &= perName1

            End If
            If perName2 IsNot Nothing Then
                If per_adaid = 1 Then
                    _NameVorname &= ", " & perName2 & vbCrLf
                Else
                    _NameVorname &= vbCrLf
                    If tbltitel IsNot Nothing Then
                        _NameVorname &= tbltitel.titname & " "
                    End If
                    _NameVorname &= perName2 & vbCrLf
                End If
            Else
                ' With no perName2 the line still ends, so the street in Adresse begins on its own
                ' line.
                _NameVorname &= vbCrLf

            End If

            Return _NameVorname
        End Get
    End Property

    Private _VornameName As String
    ''' <summary>
    ''' Only per_adaid 1 adds the title and perName2; for any other value this returns just perName1
    ''' and a line break, or an empty string when perName1 is Nothing.
    ''' </summary>
    Public ReadOnly Property VornameName As String
        Get
            _VornameName = ""
            If _per_adaid = 1 Then
                If tbltitel IsNot Nothing Then _VornameName &= tbltitel.titname & " "
                If perName2 IsNot Nothing Then _VornameName &= perName2 & " "
            End If
            If perName1 IsNot Nothing Then _VornameName &= perName1 & vbCrLf

            Return _VornameName
        End Get
    End Property

    Private _StrasseOrt As String
    ''' <summary>
    ''' Nothing parts are skipped, but empty strings still add their separators; with a postcode and
    ''' no place the result ends in a space.
    ''' </summary>
    Public ReadOnly Property StrasseOrt As String
        Get
            _StrasseOrt = ""
            If perstr IsNot Nothing Then _StrasseOrt &= perstr & vbCrLf
            If perplz IsNot Nothing Then _StrasseOrt &= perplz & " "
            If perort IsNot Nothing Then _StrasseOrt &= perort

            Return _StrasseOrt
        End Get
    End Property

    Private _ZunameTitel As String
    Public ReadOnly Property ZunameTitel As String
        Get
            ' With a title and no perName1 this returns the title plus a trailing space; with no
            ' title it returns perName1, which may be Nothing.
            _ZunameTitel = Nothing
            If tbltitel IsNot Nothing Then
                _ZunameTitel = tbltitel.titname & " " & perName1
            Else
                _ZunameTitel = perName1
            End If
            Return _ZunameTitel
        End Get
    End Property

    Private _VornameTitel As String
    Public ReadOnly Property VornameTitel As String
        Get
            ' Same pattern as ZunameTitel, using perName2 instead of perName1.
            _VornameTitel = Nothing
            If tbltitel IsNot Nothing Then
                _VornameTitel = tbltitel.titname & " " & perName2
            Else
                _VornameTitel = perName2
            End If
            Return _VornameTitel
        End Get
    End Property

    ''' <summary>
    ''' Uses the default surname-first flag and turns each line break into ", ". Example: per_adaid
    ''' 2, perName1 "F", no perName2, no street or place gives "F, " with a trailing separator.
    ''' </summary>
    Public ReadOnly Property AdresseString As String
        Get
            Return Adresse.Replace(vbCrLf, ", ")
        End Get
    End Property


    Private _TelefonKomplettString As String
    Public ReadOnly Property TelefonKomplettStringPrint As String
        Get
            _TelefonKomplettString = ""
            ' Only entries marked for printing, ascending by priority; each adds "type entry " and
            ' OrderBy keeps equal-priority entries in set order.
            For Each entry In _tblkommunikation.Where(Function(x) x.komShowOnPrint = True).OrderBy(Function(y) y.kompriorität)
                _TelefonKomplettString &= entry.komtyp & " " & entry.komeintrag & " "
            Next
            ' Trim drops the trailing space; with no printable entries the result is an empty
            ' string, unlike the contact properties below, which return Nothing.
            If _TelefonKomplettString IsNot Nothing Then _TelefonKomplettString = _TelefonKomplettString.Trim

            Return _TelefonKomplettString
        End Get
    End Property

    Private _Fax As String
    Public ReadOnly Property Fax As String
        Get
            ' Returns "type entry" of the best entry whose type contains "fax", or Nothing.
            _Fax = GetTelEntry("fax")
            Return _Fax
        End Get
    End Property

    Private _Telefon As String
    Public ReadOnly Property Telefon As String
        Get
            ' Matching is by substring, so a type such as "Mobiltelefon" also contains "tel" and
            ' can be returned here ahead of a plain telephone entry with a higher priority number.
            _Telefon = GetTelEntry("tel")
            ' A mobile number still stands in when no telephone entry exists.
            If _Telefon Is Nothing Then _Telefon = Handy
            Return _Telefon
        End Get
    End Property

    Private _Email As String
    Public ReadOnly Property Email As String
        Get
            ' The at-sign search is the one case that also looks at the entry text, so an address
            ' is found even when its type names no mail.
            _Email = GetTelEntry("@")
            Return _Email
        End Get
    End Property

    Private _Handy As String
    Public ReadOnly Property Handy As String
        Get
            ' Any "handy" entry wins over every "mobil" entry regardless of priority, since
            ' "mobil" is searched only when no "handy" type exists.
            _Handy = GetTelEntry("handy")
            If _Handy Is Nothing Then _Handy = GetTelEntry("mobil")

            Return _Handy
        End Get
    End Property


    ''' <summary>
    ''' Search must be lower case because only komtyp is lowered before matching; an upper-case
    ''' Search can match a type only through the at-sign path.
    ''' </summary>
    Private Function GetTelEntry(ByVal Search As String) As String
        Dim ret As String = Nothing

        ' The lowest-priority-number entry whose komtyp contains Search wins; an entry without a
        ' type matches no type. The komtyp match ignores case, and komeintrag is searched only for
        ' the at-sign. komShowOnPrint is ignored here. With no match the result is Nothing, not an
        ' empty string.
        Dim tel As tblkommunikation = tblkommunikation.Where(Function(x) (x.komtyp IsNot Nothing AndAlso x.komtyp.ToLowerInvariant.Contains(Search)) OrElse (Search = "@" AndAlso x.komeintrag IsNot Nothing AndAlso x.komeintrag.Contains(Search))).OrderBy(Function(y) y.kompriorität).FirstOrDefault
        If tel IsNot Nothing Then
            ' Result is type and entry joined by a space, for example type "Fax" and entry "123"
            ' give "Fax 123"; a missing entry leaves the type and a trailing space.
            ret = tel.komtyp & " " & tel.komeintrag
        End If

        Return ret
    End Function

End Class
