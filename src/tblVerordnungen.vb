' Maps one row of dbo.tblVerordnungen to an object that LINQ to SQL can query, track and write
' back. Each scalar property stores into a private backing field and, only when the value really
' differs, raises PropertyChanging before the write and PropertyChanged after it, which is how a
' DataContext learns of edits. Four key columns are paired with EntityRef parent references, and
' the setters keep each pair in step: assigning a parent copies its key into the column field and
' adds this record to the parent's tblVerordnungen collection, while writing the key column
' directly is refused once that reference holds a value. One EntitySet holds child evaluation
' rows, and its attach and detach callbacks set or clear each child's back-reference to this
' record.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' The mapping attribute binds the class to the dbo.tblVerordnungen table, so every ColumnAttribute
''' below names a column of that table and every AssociationAttribute a relationship from it.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblVerordnungen")>  _
Public Class tblVerordnungen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging event of every record; because its
    ''' property name is empty, handlers learn only that this object is about to change, not which
    ''' member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _voiid As Integer
    
    Private _voi_vozid As Integer
    
    Private _voiDatumBeginn As Date
    
    Private _voiDatumEnde As Date
    
    Private _voiIstErverordnung As System.Nullable(Of Boolean)
    
    Private _voiIstUnfallFolge As System.Nullable(Of Boolean)
    
    Private _voiBeratung As System.Nullable(Of Boolean)
    
    Private _voiBeratungArzt As System.Nullable(Of Boolean)
    
    Private _voiBeratungPflegekraft As System.Nullable(Of Boolean)
    
    Private _voiBeratungPatient As System.Nullable(Of Boolean)
    
    Private _voiIstVollversorgung As System.Nullable(Of Boolean)
    
    Private _voiMedikation As String
    
    Private _voiGenehmigt As System.Nullable(Of Boolean)
    
    Private _voiIstAbgeschlossen As System.Nullable(Of Boolean)
    
    Private _voiAbschlussUser As String
    
    Private _voiIstKHArzt As System.Nullable(Of Boolean)
    
    Private _voiAusrichtung As String
    
    Private _voiAngabeZuMassnahme As String
    
    Private _voiKoordination As System.Nullable(Of Boolean)
    
    Private _voi_masid As System.Nullable(Of Integer)
    
    Private _voiIstOffen As System.Nullable(Of Boolean)
    
    Private _voiIstOffenGrund As String
    
    Private _voi_fdiid As System.Nullable(Of Integer)
    
    Private _voiIstVersandt As System.Nullable(Of Boolean)
    
    Private _voi_stvid As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Child rows whose ksg_voiid equals this record's voiid; filled through the EntitySet and kept
    ''' consistent by the attach and detach callbacks at the end of the class.
    ''' </summary>
    Private _tblSymptomeEvaluation As EntitySet(Of tblSymptomeEvaluation)
    
    ''' <summary>
    ''' Each EntityRef holds the parent object behind one key column; once it has a loaded or
    ''' assigned value, the matching key property setter throws instead of changing the column.
    ''' </summary>
    Private _tblVerordnungsZyklen As EntityRef(Of tblVerordnungsZyklen)
    
    Private _tblMassnahmen As EntityRef(Of tblMassnahmen)
    
    Private _tblfachdienste As EntityRef(Of tblfachdienste)
    
    Private _tblVerordnungsstatus As EntityRef(Of tblVerordnungsstatus)
    
    Public Sub New()
        MyBase.New
        ' The two callbacks run whenever a child is added to or removed from the set, so adding an
        ' evaluation here also points that evaluation back at this record.
        Me._tblSymptomeEvaluation = New EntitySet(Of tblSymptomeEvaluation)(AddressOf Me.attach_tblSymptomeEvaluation, AddressOf Me.detach_tblSymptomeEvaluation)
        ' The four references start empty with no loaded or assigned value, so the key columns can
        ' be set freely on a new record until a parent is assigned or loaded.
        Me._tblVerordnungsZyklen = New EntityRef(Of tblVerordnungsZyklen)
        Me._tblMassnahmen = New EntityRef(Of tblMassnahmen)
        Me._tblfachdienste = New EntityRef(Of tblfachdienste)
        Me._tblVerordnungsstatus = New EntityRef(Of tblVerordnungsstatus)
    End Sub
    
    ''' <summary>
    ''' Primary key filled by the database identity; AutoSync.OnInsert makes LINQ to SQL read the
    ''' generated number back into this field after the insert is submitted.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property voiid() As Integer
        Get
            Return Me._voiid
        End Get
        Set
            ' Plain integer comparison; assigning the current value raises no events and marks
            ' nothing as changed.
            If ((Me._voiid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._voiid = value
                Me.SendPropertyChanged("voiid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.WhenChanged puts this column into the optimistic concurrency check of an update
    ''' only when its value was modified; the same setting recurs on every column below.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voi_vozid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voi_vozid() As Integer
        Get
            Return Me._voi_vozid
        End Get
        Set
            ' The equality test comes first, so writing the value already stored never throws even
            ' when the parent reference is loaded.
            If ((Me._voi_vozid = value)  _
                        = false) Then
                ' Once the tblVerordnungsZyklen reference has been read or assigned, the key can
                ' only change through that reference; for example, with voi_vozid 5 and the parent
                ' loaded, setting 7 throws, while setting 5 does nothing.
                If Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                ' The changing event is raised before this write so a tracker can capture the old
                ' value first; raising it afterwards would let the old value be lost.
                Me._voi_vozid = value
                Me.SendPropertyChanged("voi_vozid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Begin and end dates are compared with the Date equality operator, which compares ticks only,
    ''' so two values at the same instant but with different Kind count as equal and raise nothing.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiDatumBeginn", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiDatumBeginn() As Date
        Get
            Return Me._voiDatumBeginn
        End Get
        Set
            If ((Me._voiDatumBeginn = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._voiDatumBeginn = value
                Me.SendPropertyChanged("voiDatumBeginn")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiDatumEnde", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiDatumEnde() As Date
        Get
            Return Me._voiDatumEnde
        End Get
        Set
            If ((Me._voiDatumEnde = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._voiDatumEnde = value
                Me.SendPropertyChanged("voiDatumEnde")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The property name and its storage field are spelled differently; the Storage argument must
    ''' keep naming the field exactly as declared, or the mapping fails.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstErverordnung", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstErstverordnung() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstErverordnung
        End Get
        Set
            ' Nullable comparison treats Nothing as a distinct value: Nothing to False raises both
            ' events, Nothing to Nothing raises none; every Bit property below follows this rule.
            If (Me._voiIstErverordnung.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstErverordnung = value
                Me.SendPropertyChanged("voiIstErstverordnung")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstUnfallFolge", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstUnfallFolge() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstUnfallFolge
        End Get
        Set
            If (Me._voiIstUnfallFolge.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstUnfallFolge = value
                Me.SendPropertyChanged("voiIstUnfallFolge")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiBeratung", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiBeratung() As System.Nullable(Of Boolean)
        Get
            Return Me._voiBeratung
        End Get
        Set
            If (Me._voiBeratung.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiBeratung = value
                Me.SendPropertyChanged("voiBeratung")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiBeratungArzt", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiBeratungArzt() As System.Nullable(Of Boolean)
        Get
            Return Me._voiBeratungArzt
        End Get
        Set
            If (Me._voiBeratungArzt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiBeratungArzt = value
                Me.SendPropertyChanged("voiBeratungArzt")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiBeratungPflegekraft", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiBeratungPflegekraft() As System.Nullable(Of Boolean)
        Get
            Return Me._voiBeratungPflegekraft
        End Get
        Set
            If (Me._voiBeratungPflegekraft.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiBeratungPflegekraft = value
                Me.SendPropertyChanged("voiBeratungPflegekraft")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiBeratungPatient", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiBeratungPatient() As System.Nullable(Of Boolean)
        Get
            Return Me._voiBeratungPatient
        End Get
        Set
            If (Me._voiBeratungPatient.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiBeratungPatient = value
                Me.SendPropertyChanged("voiBeratungPatient")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstVollversorgung", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstVollversorgung() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstVollversorgung
        End Get
        Set
            If (Me._voiIstVollversorgung.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstVollversorgung = value
                Me.SendPropertyChanged("voiIstVollversorgung")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' String columns compare with the shared String.Equals, which accepts Nothing on either side;
    ''' Nothing against any text counts as a change, and the ordinal comparison means a change of
    ''' letter case also counts.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiMedikation", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiMedikation() As String
        Get
            Return Me._voiMedikation
        End Get
        Set
            If (String.Equals(Me._voiMedikation, value) = false) Then
                Me.SendPropertyChanging
                Me._voiMedikation = value
                Me.SendPropertyChanged("voiMedikation")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiGenehmigt", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiGenehmigt() As System.Nullable(Of Boolean)
        Get
            Return Me._voiGenehmigt
        End Get
        Set
            If (Me._voiGenehmigt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiGenehmigt = value
                Me.SendPropertyChanged("voiGenehmigt")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstAbgeschlossen", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstAbgeschlossen() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstAbgeschlossen
        End Get
        Set
            If (Me._voiIstAbgeschlossen.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstAbgeschlossen = value
                Me.SendPropertyChanged("voiIstAbgeschlossen")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiAbschlussUser", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiAbschlussUser() As String
        Get
            Return Me._voiAbschlussUser
        End Get
        Set
            If (String.Equals(Me._voiAbschlussUser, value) = false) Then
                Me.SendPropertyChanging
                Me._voiAbschlussUser = value
                Me.SendPropertyChanged("voiAbschlussUser")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstKHArzt", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstKHArzt() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstKHArzt
        End Get
        Set
            If (Me._voiIstKHArzt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstKHArzt = value
                Me.SendPropertyChanged("voiIstKHArzt")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiAusrichtung", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiAusrichtung() As String
        Get
            Return Me._voiAusrichtung
        End Get
        Set
            If (String.Equals(Me._voiAusrichtung, value) = false) Then
                Me.SendPropertyChanging
                Me._voiAusrichtung = value
                Me.SendPropertyChanged("voiAusrichtung")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiAngabeZuMassnahme", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiAngabeZuMassnahme() As String
        Get
            Return Me._voiAngabeZuMassnahme
        End Get
        Set
            If (String.Equals(Me._voiAngabeZuMassnahme, value) = false) Then
                Me.SendPropertyChanging
                Me._voiAngabeZuMassnahme = value
                Me.SendPropertyChanged("voiAngabeZuMassnahme")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiKoordination", DbType:="bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiKoordination() As System.Nullable(Of Boolean)
        Get
            Return Me._voiKoordination
        End Get
        Set
            If (Me._voiKoordination.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiKoordination = value
                Me.SendPropertyChanged("voiKoordination")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Key of the tblMassnahmen parent; it is Nullable here, so clearing that parent leaves Nothing
    ''' rather than zero.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voi_masid", DbType:="int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voi_masid() As System.Nullable(Of Integer)
        Get
            Return Me._voi_masid
        End Get
        Set
            If (Me._voi_masid.Equals(value) = false) Then
                ' Same guard as voi_vozid: after the tblMassnahmen reference has been read or
                ' assigned, this column can only change through that reference.
                If Me._tblMassnahmen.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._voi_masid = value
                Me.SendPropertyChanged("voi_masid")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstOffen", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstOffen() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstOffen
        End Get
        Set
            If (Me._voiIstOffen.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstOffen = value
                Me.SendPropertyChanged("voiIstOffen")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstOffenGrund", DbType:="varchar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstOffenGrund() As String
        Get
            Return Me._voiIstOffenGrund
        End Get
        Set
            If (String.Equals(Me._voiIstOffenGrund, value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstOffenGrund = value
                Me.SendPropertyChanged("voiIstOffenGrund")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Key of the tblfachdienste parent, guarded like the other key columns and cleared to Nothing
    ''' when that parent is set to Nothing.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voi_fdiid", DbType:="int null", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voi_fdiid() As System.Nullable(Of Integer)
        Get
            Return Me._voi_fdiid
        End Get
        Set
            If (Me._voi_fdiid.Equals(value) = false) Then
                If Me._tblfachdienste.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._voi_fdiid = value
                Me.SendPropertyChanged("voi_fdiid")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voiIstVersandt", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voiIstVersandt() As System.Nullable(Of Boolean)
        Get
            Return Me._voiIstVersandt
        End Get
        Set
            If (Me._voiIstVersandt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._voiIstVersandt = value
                Me.SendPropertyChanged("voiIstVersandt")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Key of the tblVerordnungsstatus parent, with the same guard and the same Nothing on
    ''' clearing.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voi_stvid", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
    Public Property voi_stvid() As System.Nullable(Of Integer)
        Get
            Return Me._voi_stvid
        End Get
        Set
            If (Me._voi_stvid.Equals(value) = false) Then
                If Me._tblVerordnungsstatus.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._voi_stvid = value
                Me.SendPropertyChanged("voi_stvid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ThisKey voiid and OtherKey ksg_voiid define the child rows; reading the property returns the
    ''' live set rather than a copy.
    ''' </summary>
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungen_tblSymptomeEvaluation", Storage:="_tblSymptomeEvaluation", ThisKey:="voiid", OtherKey:="ksg_voiid")>  _
    Public Property tblSymptomeEvaluation() As EntitySet(Of tblSymptomeEvaluation)
        Get
            Return Me._tblSymptomeEvaluation
        End Get
        Set
            ' Assign replaces the set's contents with the given items, so detach runs for removed
            ' children and attach for added ones instead of swapping the set object.
            Me._tblSymptomeEvaluation.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Navigation to the parent row whose vozID equals voi_vozid; reading it on an attached record
    ''' may load the parent, after which voi_vozid can no longer be set directly.
    ''' </summary>
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblVerordnungen", Storage:="_tblVerordnungsZyklen", ThisKey:="voi_vozid", OtherKey:="vozID", IsForeignKey:=true)>  _
    Public Property tblVerordnungsZyklen() As tblVerordnungsZyklen
        Get
            Return Me._tblVerordnungsZyklen.Entity
        End Get
        Set
            ' Reading Entity may trigger the deferred load, so previousValue reflects the stored
            ' parent even if it had not been fetched yet.
            Dim previousValue As tblVerordnungsZyklen = Me._tblVerordnungsZyklen.Entity
            ' The second test lets an assignment proceed when the reference was never loaded or
            ' assigned, so even setting Nothing on a new record marks it assigned and zeroes
            ' voi_vozid.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Detaching from the old parent happens only when there was one; a first
                ' assignment skips straight to the new parent.
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before removal from the old parent's collection, so
                    ' if that removal calls back into this setter with Nothing, the guard finds no
                    ' change and returns without recursing.
                    Me._tblVerordnungsZyklen.Entity = Nothing
                    previousValue.tblVerordnungen.Remove(Me)
                End If
                ' Storing the new parent before adding to its collection means a callback that
                ' sets this property to the same parent meets the guard and does nothing.
                Me._tblVerordnungsZyklen.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adding this record to the new parent's collection keeps both sides of the
                    ' relationship in agreement in memory before anything is submitted.
                    value.tblVerordnungen.Add(Me)
                    ' The key field is written directly, not through voi_vozid, because the
                    ' reference now has a value and the property setter would throw; no separate
                    ' voi_vozid change event is raised.
                    Me._voi_vozid = value.vozID
                Else
                    ' The column is not Nullable, so clearing the parent leaves voi_vozid at 0
                    ' rather than Nothing.
                    Me._voi_vozid = CType(Nothing,Integer)
                End If
                ' Only this navigation property is reported as changed; the matching key column
                ' change reaches listeners solely through this event.
                Me.SendPropertyChanged("tblVerordnungsZyklen")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as tblVerordnungsZyklen: replacing the parent detaches this record from the old
    ''' one, attaches it to the new one and copies masid into voi_masid.
    ''' </summary>
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMassnahmen_tblVerordnungen", Storage:="_tblMassnahmen", ThisKey:="voi_masid", OtherKey:="masid", IsForeignKey:=true)>  _
    Public Property tblMassnahmen() As tblMassnahmen
        Get
            Return Me._tblMassnahmen.Entity
        End Get
        Set
            Dim previousValue As tblMassnahmen = Me._tblMassnahmen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblMassnahmen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMassnahmen.Entity = Nothing
                    previousValue.tblVerordnungen.Remove(Me)
                End If
                Me._tblMassnahmen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerordnungen.Add(Me)
                    ' Written to the field to bypass the key setter's guard; a parent with masid
                    ' 12 leaves voi_masid at 12.
                    Me._voi_masid = value.masid
                Else
                    Me._voi_masid = CType(Nothing,Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblMassnahmen")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for the tblfachdienste parent, keeping voi_fdiid equal to the assigned parent's
    ''' fdiid.
    ''' </summary>
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tblfachdienste_tblVerordnungen", Storage:="_tblfachdienste", ThisKey:="voi_fdiid", OtherKey:="fdiid", IsForeignKey:=true)>  _
    Public Property tblfachdienste() As tblfachdienste
        Get
            Return Me._tblfachdienste.Entity
        End Get
        Set
            Dim previousValue As tblfachdienste = Me._tblfachdienste.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblfachdienste.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblfachdienste.Entity = Nothing
                    previousValue.tblVerordnungen.Remove(Me)
                End If
                Me._tblfachdienste.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerordnungen.Add(Me)
                    Me._voi_fdiid = value.fdiid
                Else
                    ' With no parent the key becomes Nothing, so the row is stored with a NULL in
                    ' this column.
                    Me._voi_fdiid = CType(Nothing,Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblfachdienste")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for the tblVerordnungsstatus parent, keeping voi_stvid equal to the assigned
    ''' parent's stvid.
    ''' </summary>
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsstatus_tblVerordnungen", Storage:="_tblVerordnungsstatus", ThisKey:="voi_stvid", OtherKey:="stvid", IsForeignKey:=true)>  _
    Public Property tblVerordnungsstatus() As tblVerordnungsstatus
        Get
            Return Me._tblVerordnungsstatus.Entity
        End Get
        Set
            Dim previousValue As tblVerordnungsstatus = Me._tblVerordnungsstatus.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblVerordnungsstatus.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblVerordnungsstatus.Entity = Nothing
                    previousValue.tblVerordnungen.Remove(Me)
                End If
                Me._tblVerordnungsstatus.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerordnungen.Add(Me)
                    Me._voi_stvid = value.stvid
                Else
                    ' Clearing the status parent leaves voi_stvid as Nothing, matching the
                    ' nullable INT column.
                    Me._voi_stvid = CType(Nothing,Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblVerordnungsstatus")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised before any mapped value or reference changes; a DataContext listens to it to record
    ''' original values only for records that actually change.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a derived class can add its own work around every change; the event is raised
    ''' only if some handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            ' Passes the shared empty-name arguments, so no per-change allocation happens here.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Reports a completed change under the property name passed in; for references this is the
    ''' navigation property name, not the key column name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a child is added; the changing event goes out first because the
    ''' set, and so this record, is about to change.
    ''' </summary>
    Private Sub attach_tblSymptomeEvaluation(ByVal entity As tblSymptomeEvaluation)
        Me.SendPropertyChanging
        ' Setting the child's reference makes it point at this record, keeping both ends of the
        ' relationship consistent.
        entity.tblVerordnungen = Me
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a child is removed, including removals caused by Assign.
    ''' </summary>
    Private Sub detach_tblSymptomeEvaluation(ByVal entity As tblSymptomeEvaluation)
        Me.SendPropertyChanging
        ' Clearing the child's reference detaches it from this record; whatever happens to its
        ' ksg_voiid then depends on that class's own setter.
        entity.tblVerordnungen = Nothing
    End Sub
End Class
