' Maps one row of dbo.tblMitarbeiter to an object whose column properties a LINQ to SQL
' DataContext reads and writes through the private fields named in each Storage setting, so
' loading a row bypasses the setters. A setter that changes a value raises PropertyChanging before
' the write and PropertyChanged after it, which lets change tracking record the old value first.
' The row links to one tblpersonen through mit_perid and to five child collections through mitid,
' and attach and detach callbacks keep the children's back reference in step with those sets.
' Read-only name, initials and activity properties derive their results from the linked person and
' the date columns.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblMitarbeiter")> _
Public Class tblMitarbeiter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise, so
    ''' no object is allocated per change, but listeners cannot tell from it which property is about
    ''' to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _mitid As Integer

    ''' <summary>
    ''' Foreign key to tblpersonen.perid; the tblpersonen setter writes this field directly to keep
    ''' it equal to the linked person's perid.
    ''' </summary>
    Private _mit_perid As Integer

    Private _mitgeburtstag As Date

    Private _mitkommentar As String

    Private _mitistweiblich As Boolean

    Private _mitaktivab As Date

    Private _mitaktivbis As System.Nullable(Of Date)

    Private _mitdbuser As String

    Private _mitdbpwd As String

    Private _mitIsAdmin As System.Nullable(Of Boolean)

    Private _mitKZExtern As System.Nullable(Of Boolean)

    Private _tblPatienten As EntitySet(Of tblPatienten)

    Private _tblMitarbeiterArbeitsbereiche As EntitySet(Of tblMitarbeiterArbeitsbereiche)

    Private _tblVerordnungsZyklen As EntitySet(Of tblVerordnungsZyklen)

    Private _tblVerlauf As EntitySet(Of tblVerlauf)

    Private _tblFallMitarbeiter As EntitySet(Of tblFallMitarbeiter)

    Private _tblpersonen As EntityRef(Of tblpersonen)

    ''' <summary>
    ''' Each of these five fields is overwritten by its matching property's getter on every read
    ''' before being returned.
    ''' </summary>
    Private _TitelZunameVorname As String

    Private _TitelVornameZuname As String

    Private _MitarbeiterKürzel As String

    Private _ZuName As String

    Private _Vorname As String

    Public Sub New()
        MyBase.New()
        ' Each child set gets an attach and a detach callback, so adding an entity to the set
        ' points its tblMitarbeiter back at this row and removing it clears that reference.
        Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
        Me._tblMitarbeiterArbeitsbereiche = New EntitySet(Of tblMitarbeiterArbeitsbereiche)(AddressOf Me.attach_tblMitarbeiterArbeitsbereiche, AddressOf Me.detach_tblMitarbeiterArbeitsbereiche)
        Me._tblVerordnungsZyklen = New EntitySet(Of tblVerordnungsZyklen)(AddressOf Me.attach_tblVerordnungsZyklen, AddressOf Me.detach_tblVerordnungsZyklen)
        Me._tblVerlauf = New EntitySet(Of tblVerlauf)(AddressOf Me.attach_tblVerlauf, AddressOf Me.detach_tblVerlauf)
        Me._tblFallMitarbeiter = New EntitySet(Of tblFallMitarbeiter)(AddressOf Me.attach_tblFallMitarbeiter, AddressOf Me.detach_tblFallMitarbeiter)
        ' A default EntityRef holds no loaded or assigned person, so HasLoadedOrAssignedValue is
        ' False and mit_perid can be changed freely until tblpersonen is set or loaded.
        Me._tblpersonen = CType(Nothing, EntityRef(Of tblpersonen))
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the database assigns the key and it is copied
    ''' back into _mitid after SubmitChanges inserts the row, so a new, unsaved object holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property mitid() As Integer
        Get
            Return Me._mitid
        End Get
        Set(ByVal value As Integer)
            ' The equality guard skips both events when the value is unchanged, so assigning the
            ' same number does not mark the row as modified.
            If ((Me._mitid = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._mitid = value
                Me.SendPropertyChanged("mitid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.WhenChanged puts this column into the optimistic concurrency check of an update
    ''' only when its value was changed; the other WhenChanged columns below follow the same rule.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mit_perid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mit_perid() As Integer
        Get
            Return Me._mit_perid
        End Get
        Set(ByVal value As Integer)
            If ((Me._mit_perid = value) _
                        = False) Then
                ' Once the person reference is loaded or assigned, a changed raw key would
                ' disagree with it, so such a change must go through tblpersonen; here it throws
                ' instead.
                If Me._tblpersonen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._mit_perid = value
                Me.SendPropertyChanged("mit_perid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitgeburtstag", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitgeburtstag() As Date
        Get
            Return Me._mitgeburtstag
        End Get
        Set(ByVal value As Date)
            ' Date equality compares the full date and time, so moving only the time on the same
            ' day, such as 00:00 to 08:00, still counts as a change.
            If ((Me._mitgeburtstag = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._mitgeburtstag = value
                Me.SendPropertyChanged("mitgeburtstag")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitkommentar", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitkommentar() As String
        Get
            Return Me._mitkommentar
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally and treats two Nothing values as equal, so Nothing
            ' to Nothing raises no events, while a change in letter case alone, such as "a" to
            ' "A", counts as a change.
            If (String.Equals(Me._mitkommentar, value) = False) Then
                Me.SendPropertyChanging()
                Me._mitkommentar = value
                Me.SendPropertyChanged("mitkommentar")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitistweiblich", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitistweiblich() As Boolean
        Get
            Return Me._mitistweiblich
        End Get
        Set(ByVal value As Boolean)
            If ((Me._mitistweiblich = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._mitistweiblich = value
                Me.SendPropertyChanged("mitistweiblich")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitaktivab", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitaktivab() As Date
        Get
            Return Me._mitaktivab
        End Get
        Set(ByVal value As Date)
            If ((Me._mitaktivab = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._mitaktivab = value
                Me.SendPropertyChanged("mitaktivab")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitaktivbis", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitaktivbis() As System.Nullable(Of Date)
        Get
            Return Me._mitaktivbis
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal and an empty value as different
            ' from any date, so clearing a set end date raises both events.
            If (Me._mitaktivbis.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._mitaktivbis = value
                Me.SendPropertyChanged("mitaktivbis")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitdbuser", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitdbuser() As String
        Get
            Return Me._mitdbuser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._mitdbuser, value) = False) Then
                Me.SendPropertyChanging()
                Me._mitdbuser = value
                Me.SendPropertyChanged("mitdbuser")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitdbpwd", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitdbpwd() As String
        Get
            Return Me._mitdbpwd
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._mitdbpwd, value) = False) Then
                Me.SendPropertyChanging()
                Me._mitdbpwd = value
                Me.SendPropertyChanged("mitdbpwd")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitIsAdmin", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitIsAdmin() As System.Nullable(Of Boolean)
        Get
            Return Me._mitIsAdmin
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._mitIsAdmin.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._mitIsAdmin = value
                Me.SendPropertyChanged("mitIsAdmin")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mitKZExtern", DbType:="BIT ", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitKZExtern() As System.Nullable(Of Boolean)
        Get
            Return Me._mitKZExtern
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._mitKZExtern.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._mitKZExtern = value
                Me.SendPropertyChanged("mitKZExtern")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Children whose pat_mitid equals this row's mitid; the setter keeps the same EntitySet object
    ''' and fills it from value through Assign instead of replacing it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblPatienten", Storage:="_tblPatienten", ThisKey:="mitid", OtherKey:="pat_mitid")> _
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set(ByVal value As EntitySet(Of tblPatienten))
            Me._tblPatienten.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblMitarbeiterArbeitsbereiche", Storage:="_tblMitarbeiterArbeitsbereiche", ThisKey:="mitid", OtherKey:="mtt_mitID")> _
    Public Property tblMitarbeiterArbeitsbereiche() As EntitySet(Of tblMitarbeiterArbeitsbereiche)
        Get
            Return Me._tblMitarbeiterArbeitsbereiche
        End Get
        Set(ByVal value As EntitySet(Of tblMitarbeiterArbeitsbereiche))
            Me._tblMitarbeiterArbeitsbereiche.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblVerordnungsZyklen", Storage:="_tblVerordnungsZyklen", ThisKey:="mitid", OtherKey:="voz_mitID")> _
    Public Property tblVerordnungsZyklen() As EntitySet(Of tblVerordnungsZyklen)
        Get
            Return Me._tblVerordnungsZyklen
        End Get
        Set(ByVal value As EntitySet(Of tblVerordnungsZyklen))
            Me._tblVerordnungsZyklen.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblVerlauf", Storage:="_tblVerlauf", ThisKey:="mitid", OtherKey:="vlf_mitid")> _
    Public Property tblVerlauf() As EntitySet(Of tblVerlauf)
        Get
            Return Me._tblVerlauf
        End Get
        Set(ByVal value As EntitySet(Of tblVerlauf))
            Me._tblVerlauf.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblFallMitarbeiter", Storage:="_tblFallMitarbeiter", ThisKey:="mitid", OtherKey:="fmi_mitID")> _
    Public Property tblFallMitarbeiter() As EntitySet(Of tblFallMitarbeiter)
        Get
            Return Me._tblFallMitarbeiter
        End Get
        Set(ByVal value As EntitySet(Of tblFallMitarbeiter))
            Me._tblFallMitarbeiter.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks mit_perid on this row as the key that holds the link, with perid as the
    ''' other end.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblMitarbeiter", Storage:="_tblpersonen", ThisKey:="mit_perid", OtherKey:="perid", IsForeignKey:=True)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen = Me._tblpersonen.Entity
            ' The body runs when the person differs or when nothing has been loaded or assigned
            ' yet, so even assigning Nothing to a fresh object proceeds and sets mit_perid to 0.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old link is cleared before the old person's collection drops this row, so if
                ' Remove calls back into this setter, it finds no previous person and does not
                ' remove again.
                If (Not (previousValue) Is Nothing) Then
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblMitarbeiter.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblMitarbeiter.Add(Me)
                    ' The key is written to the field directly, skipping the mit_perid setter,
                    ' which would throw now that the reference has a value.
                    Me._mit_perid = value.perid
                Else
                    ' With no person the key falls back to the Integer default 0.
                    Me._mit_perid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Testing the backing delegate first skips the raise when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, tblMitarbeiter.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike PropertyChanging, each raise here builds new args that carry the changed property's
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a patient enters the set: PropertyChanging for this row is raised first, then the
    ''' child's tblMitarbeiter is pointed here; every detach callback below mirrors this by clearing
    ''' that reference.
    ''' </summary>
    Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub

    Private Sub attach_tblMitarbeiterArbeitsbereiche(ByVal entity As tblMitarbeiterArbeitsbereiche)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblMitarbeiterArbeitsbereiche(ByVal entity As tblMitarbeiterArbeitsbereiche)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub

    Private Sub attach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblVerordnungsZyklen(ByVal entity As tblVerordnungsZyklen)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub

    Private Sub attach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblVerlauf(ByVal entity As tblVerlauf)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub

    Private Sub attach_tblFallMitarbeiter(ByVal entity As tblFallMitarbeiter)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblFallMitarbeiter(ByVal entity As tblFallMitarbeiter)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub


    ''' <summary>
    ''' Name des Mitarbeiters
    ''' </summary>
    Public ReadOnly Property TitelZunameVorname() As String
        Get
            ' Needs a linked person, since with tblpersonen Nothing the member access throws;
            ' ZunameTitel "X" and perName2 "Y" give "X, Y", and with perName2 Nothing the result
            ' is just "X".
            _TitelZunameVorname = Me.tblpersonen.ZunameTitel
            If Me.tblpersonen.perName2 IsNot Nothing Then _TitelZunameVorname += ", " & Me.tblpersonen.perName2
            Return _TitelZunameVorname
        End Get
    End Property

    ''' <summary>
    ''' Name des Mitarbeiters
    ''' </summary>
    Public Property TitelVornameZuname() As String
        Get
            ' Same pattern with VornameTitel, a space and perName1: "Y" and "X" give "Y X".
            _TitelVornameZuname = Me.tblpersonen.VornameTitel
            If Me.tblpersonen.perName1 IsNot Nothing Then _TitelVornameZuname += " " & Me.tblpersonen.perName1
            Return _TitelVornameZuname
        End Get
        Set(value As String)
            _TitelVornameZuname = value
        End Set
    End Property


    ''' <summary>
    ''' Mitarbeiter ist aktiv
    ''' </summary>
    Public ReadOnly Property mitaktiv() As Boolean
        Get
            ' Aktivierungsbereich
            If Me._mitaktivab.Date > Now.Date Then Return False
            ' The start check above also drops the time, so an mitaktivab of today at 23:00
            ' already counts as active all of today; a missing end date means the row stays active
            ' from then on.
            If _mitaktivbis Is Nothing Then Return True
            ' Only date parts are compared, so the end is inclusive: an mitaktivbis of today at
            ' 09:00 keeps the row active all of today and inactive from tomorrow.
            If _mitaktivbis.Value.Date < Now.Date Then Return False
            ' Default
            Return True
        End Get
    End Property


    ''' <summary>
    ''' Zuname des Personennamens
    ''' </summary>
    Public ReadOnly Property Zuname() As String
        Get
            ' perName1 serves as the surname here and in MitarbeiterKürzel; like every name
            ' property, this one needs a linked person.
            _ZuName = Me.tblpersonen.perName1
            Return _ZuName
        End Get
    End Property

    Public ReadOnly Property SortName() As String
        Get
            ' VB's & treats Nothing as no text, so a missing first name yields the surname
            ' followed by a trailing space.
            Return Zuname & " " & Vorname
        End Get

    End Property

    ''' <summary>
    ''' Vorname des Personennamens
    ''' </summary>
    Public ReadOnly Property Vorname() As String
        Get
            _Vorname = Me.tblpersonen.perName2
            Return _Vorname
        End Get
    End Property

    ''' <summary>
    ''' Kürzel des Mitarbeiters aus Vorname und Zuname
    ''' </summary>
    Public ReadOnly Property MitarbeiterKürzel() As String
        Get
            ' Initials are up to one character of perName2 followed by up to two of perName1, with
            ' Math.Min keeping Substring within each string; "Karla" and "Lind" give "KLi".
            _MitarbeiterKürzel = ""
            ' An empty perName2 adds nothing.
            If Me.tblpersonen.perName2 IsNot Nothing Then _MitarbeiterKürzel += Me.tblpersonen.perName2.Substring(0, Math.Min(1, Me.tblpersonen.perName2.Length))
            ' A perName1 shorter than 2 characters, for example "D", adds what it has.
            If Me.tblpersonen.perName1 IsNot Nothing Then _MitarbeiterKürzel += Me.tblpersonen.perName1.Substring(0, Math.Min(2, Me.tblpersonen.perName1.Length))
            Return _MitarbeiterKürzel
        End Get
    End Property

End Class
