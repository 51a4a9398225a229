' Maps two SQL Server tables to LINQ to SQL entity classes, one object per row, so a DataContext
' can load, track and write back their columns. Each mapped property writes through to its private
' field only when the new value differs: it raises PropertyChanging first, assigns, then raises
' PropertyChanged with the property's name, and LINQ to SQL change tracking relies on that order.
' tblVerordnendeInstanten also owns an EntitySet of tblPatienten whose attach and detach callbacks
' keep each patient's back-reference to its instance in step with the set's contents.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' One row of dbo.tblStatistik; apart from the identity key and the optional text column, every
''' column is NOT NULL, so a new object inserts zeros unless its properties are set first.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblStatistik")> _
Public Class tblStatistik
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances and every setter, so a change notification allocates nothing; it
    ''' carries no specific property name, so PropertyChanging subscribers cannot tell which column
    ''' is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' LINQ to SQL reads and writes these fields directly through each ColumnAttribute's Storage
    ''' name when materializing rows, so loading from the database raises no change events.
    ''' </summary>
    Private _staid As Integer
    
    ''' <summary>
    ''' The only nullable column in this class; Nothing here is written as SQL NULL.
    ''' </summary>
    Private _staJahr As String
    
    ''' <summary>
    ''' Decimal(9,1) columns hold at most nine digits with one after the point, so the largest
    ''' storable value is 99999999.9.
    ''' </summary>
    Private _staArztStellen As Decimal
    
    Private _staPCPStellen As Decimal
    
    Private _staSozialStellen As Decimal
    
    Private _staWeitereBerufeStellen As Decimal
    
    Private _staFortbildungsStunden As Decimal
    
    ''' <summary>
    ''' Whole-number counts mapped to Int NOT NULL columns.
    ''' </summary>
    Private _staSupervisionen As Integer
    
    Private _staWeitereLeistungen As Integer
    
    Private _staFortbildungsStundenDurchTeammitglieder As Decimal
    
    Private _staErinnerungsfeierStunden As Decimal
    
    Private _staAnzahlZahlungsVerzoegerung As Integer
    
    Private _staVerwaltungsstellen As Decimal
    
    Private _staWeitereStundenBesuche As Decimal
    
    ''' <summary>
    ''' Unlike tblVerordnendeInstanten, this class has no associations, so the constructor has
    ''' nothing to set up.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The database assigns the identity value; with AutoSync.OnInsert the DataContext copies it
    ''' back into _staid after SubmitChanges inserts the row, so it stays 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property staid() As Integer
        Get
            Return Me._staid
        End Get
        Set
            ' Guarding on inequality means assigning the current value again raises no events and
            ' leaves the entity unmodified for the DataContext.
            If ((Me._staid = value) _
                        = false) Then
                ' PropertyChanging must fire before the field changes so the DataContext can
                ' capture the original value for its update and concurrency checks.
                Me.SendPropertyChanging
                Me._staid = value
                Me.SendPropertyChanged("staid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(255) with no NOT NULL, so the column accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staJahr", DbType:="VarChar(255)")> _
    Public Property staJahr() As String
        Get
            Return Me._staJahr
        End Get
        Set
            ' The shared String.Equals treats two Nothing values as equal and compares ordinally,
            ' so changing "abc" to "ABC" counts as a change and raises both events.
            If (String.Equals(Me._staJahr, value) = false) Then
                Me.SendPropertyChanging
                Me._staJahr = value
                Me.SendPropertyChanged("staJahr")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Maps to a NOT NULL decimal column with one digit after the point.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staArztStellen", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staArztStellen() As Decimal
        Get
            Return Me._staArztStellen
        End Get
        Set
            ' Decimal equality compares numeric value, not scale, so setting 1.00 when the field
            ' holds 1.0 is treated as no change and raises no events.
            If ((Me._staArztStellen = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staArztStellen = value
                Me.SendPropertyChanged("staArztStellen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staPCPStellen", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staPCPStellen() As Decimal
        Get
            Return Me._staPCPStellen
        End Get
        Set
            If ((Me._staPCPStellen = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staPCPStellen = value
                Me.SendPropertyChanged("staPCPStellen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staSozialStellen", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staSozialStellen() As Decimal
        Get
            Return Me._staSozialStellen
        End Get
        Set
            If ((Me._staSozialStellen = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staSozialStellen = value
                Me.SendPropertyChanged("staSozialStellen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staWeitereBerufeStellen", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staWeitereBerufeStellen() As Decimal
        Get
            Return Me._staWeitereBerufeStellen
        End Get
        Set
            If ((Me._staWeitereBerufeStellen = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staWeitereBerufeStellen = value
                Me.SendPropertyChanged("staWeitereBerufeStellen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staFortbildungsStunden", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staFortbildungsStunden() As Decimal
        Get
            Return Me._staFortbildungsStunden
        End Get
        Set
            If ((Me._staFortbildungsStunden = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staFortbildungsStunden = value
                Me.SendPropertyChanged("staFortbildungsStunden")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL column; the setter follows the same compare-then-notify pattern as the decimal
    ''' properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staSupervisionen", DbType:="Int NOT NULL")> _
    Public Property staSupervisionen() As Integer
        Get
            Return Me._staSupervisionen
        End Get
        Set
            If ((Me._staSupervisionen = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._staSupervisionen = value
                Me.SendPropertyChanged("staSupervisionen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staWeitereLeistungen", DbType:="Int NOT NULL")> _
    Public Property staWeitereLeistungen() As Integer
        Get
            Return Me._staWeitereLeistungen
        End Get
        Set
            If ((Me._staWeitereLeistungen = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._staWeitereLeistungen = value
                Me.SendPropertyChanged("staWeitereLeistungen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staFortbildungsStundenDurchTeammitglieder", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staFortbildungsStundenDurchTeammitglieder() As Decimal
        Get
            Return Me._staFortbildungsStundenDurchTeammitglieder
        End Get
        Set
            If ((Me._staFortbildungsStundenDurchTeammitglieder = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staFortbildungsStundenDurchTeammitglieder = value
                Me.SendPropertyChanged("staFortbildungsStundenDurchTeammitglieder")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staErinnerungsfeierStunden", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staErinnerungsfeierStunden() As Decimal
        Get
            Return Me._staErinnerungsfeierStunden
        End Get
        Set
            If ((Me._staErinnerungsfeierStunden = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staErinnerungsfeierStunden = value
                Me.SendPropertyChanged("staErinnerungsfeierStunden")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staAnzahlZahlungsVerzoegerung", DbType:="Int NOT NULL")> _
    Public Property staAnzahlZahlungsVerzoegerung() As Integer
        Get
            Return Me._staAnzahlZahlungsVerzoegerung
        End Get
        Set
            If ((Me._staAnzahlZahlungsVerzoegerung = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staAnzahlZahlungsVerzoegerung = value
                Me.SendPropertyChanged("staAnzahlZahlungsVerzoegerung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staVerwaltungsstellen", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staVerwaltungsstellen() As Decimal
        Get
            Return Me._staVerwaltungsstellen
        End Get
        Set
            If ((Me._staVerwaltungsstellen = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._staVerwaltungsstellen = value
                Me.SendPropertyChanged("staVerwaltungsstellen")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_staWeitereStundenBesuche", DbType:="Decimal(9,1) NOT NULL")> _
    Public Property staWeitereStundenBesuche() As Decimal
        Get
            Return Me._staWeitereStundenBesuche
        End Get
        Set
            If ((Me._staWeitereStundenBesuche = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._staWeitereStundenBesuche = value
                Me.SendPropertyChanged("staWeitereStundenBesuche")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The DataContext subscribes here to learn that an entity is about to be modified.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Raised after a field changes, carrying the property name, for data binding and other
    ''' listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanging only when a handler is attached; Overridable lets a subclass add
    ''' behaviour around the notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raises PropertyChanged only when a handler is attached, passing a new args object that names
    ''' the changed property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One row of dbo.tblVerordnendeInstanten together with the patients that reference it through
''' pat_vinid.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblVerordnendeInstanten")> _
Public Class tblVerordnendeInstanten
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shared, name-less args instance as in tblStatistik, reused by both the setters and the
    ''' association callbacks.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _vinid As Integer
    
    Private _vinBezeichnung As String
    
    ''' <summary>
    ''' Nullable bit column, so the value can be True, False or Nothing.
    ''' </summary>
    Private _vinActive As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Child rows in tblPatienten whose pat_vinid equals this row's vinid; created once in the
    ''' constructor and kept for the object's lifetime.
    ''' </summary>
    Private _tblPatienten As EntitySet(Of tblPatienten)
    
    Public Sub New()
        MyBase.New
        ' Wires the callbacks before any patient can be added, so every Add and Remove on the set
        ' also updates the patient's side of the link.
        Me._tblPatienten = New EntitySet(Of tblPatienten)(New Action(Of tblPatienten)(AddressOf Me.attach_tblPatienten), New Action(Of tblPatienten)(AddressOf Me.detach_tblPatienten))
    End Sub
    
    ''' <summary>
    ''' Database-generated identity key; UpdateCheck.WhenChanged includes it in the optimistic
    ''' concurrency check only when its value has changed since loading.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vinid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vinid() As Integer
        Get
            Return Me._vinid
        End Get
        Set
            If ((Me._vinid = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._vinid = value
                Me.SendPropertyChanged("vinid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Optional VarChar(255) text, compared with the same null-tolerant ordinal String.Equals as
    ''' staJahr.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vinBezeichnung", DbType:="VarChar(255)")> _
    Public Property vinBezeichnung() As String
        Get
            Return Me._vinBezeichnung
        End Get
        Set
            If (String.Equals(Me._vinBezeichnung, value) = false) Then
                Me.SendPropertyChanging
                Me._vinBezeichnung = value
                Me.SendPropertyChanged("vinBezeichnung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vinActive", DbType:="Bit")> _
    Public Property vinActive() As System.Nullable(Of Boolean)
        Get
            Return Me._vinActive
        End Get
        Set
            ' Nullable Equals treats Nothing and Nothing as equal, but Nothing against False as
            ' different, so moving from Nothing to False raises both events.
            If (Me._vinActive.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._vinActive = value
                Me.SendPropertyChanged("vinActive")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Declares the one-to-many link: this row's vinid is matched against pat_vinid in
    ''' tblPatienten.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnendeInstanten_tblPatienten", Storage:="_tblPatienten", ThisKey:="vinid", OtherKey:="pat_vinid")> _
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set
            ' Assign replaces the set's contents with the given patients instead of swapping the
            ' EntitySet instance, so the attach and detach callbacks stay wired and fire for each
            ' patient added or removed.
            Me._tblPatienten.Assign(value)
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
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a patient is added; raising PropertyChanging marks this entity
    ''' as modified before the patient's back-reference is pointed at this instance.
    ''' </summary>
    Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging
        entity.tblVerordnendeInstanten = Me
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a patient is removed; clears the patient's back-reference so
    ''' the removed patient no longer points at this instance.
    ''' </summary>
    Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging
        entity.tblVerordnendeInstanten = Nothing
    End Sub
End Class
