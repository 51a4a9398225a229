' Maps two SQL Server tables to classes for LINQ to SQL: rows of dbo.tblAngehoerige, which point
' to six other rows, and rows of dbo.tblRechsStati, which hold a collection of the tblAngehoerige
' rows that point to them. Every property setter checks whether the value really changes, raises
' PropertyChanging before storing and PropertyChanged after, so a listening change tracker can
' record original values and mark the row dirty. The reference and collection sides of each link
' keep each other in step. Setting a reference on tblAngehoerige removes the row from the old
' parent's collection, adds it to the new one and copies the parent's key into the foreign-key
' field. Adding to or removing from a tblRechsStati collection runs its attach or detach callback,
' which sets the child's reference in turn. Once a reference has been loaded or assigned, the
' matching key property can no longer be set directly.
Imports System.Data.Linq
Imports System.Data.Linq.mapping
Imports System.ComponentModel
''' <summary>
''' Each row carries a non-nullable ang_patid key and five nullable keys, and each key is paired
''' with an EntityRef field that holds the referenced object once loaded or assigned.
''' </summary>
<Table(Name:="dbo.tblAngehoerige")> Public Class tblAngehoerige
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance is reused for every PropertyChanging event, so no allocation
    ''' happens per change. Its empty property name means the object as a whole is changing, not one
    ''' named member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Filled by the database on insert and copied back through AutoSync.OnInsert, so it reads 0 on
    ''' a new object until SubmitChanges has run.
    ''' </summary>
    Private _angid As Integer

    ''' <summary>
    ''' Nullable key fields such as this one hold Nothing when no row is referenced. Each must
    ''' always agree with the key of the object in its paired EntityRef.
    ''' </summary>
    Private _ang_Perid As System.Nullable(Of Integer)

    Private _ang_astid As System.Nullable(Of Integer)

    Private _ang_jusid As System.Nullable(Of Integer)

    Private _ang_spfID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Unlike the other keys, this one cannot be Nothing, so a patient link that is cleared or
    ''' never set leaves it at 0.
    ''' </summary>
    Private _ang_patid As Integer

    Private _angKommentar As String

    Private _ang_vozid As System.Nullable(Of Integer)

    Private _angaktiv As System.Nullable(Of Boolean)
    Private _angAktivBeiStart As System.Nullable(Of Boolean)
    Private _angShowOnTree As System.Nullable(Of Boolean)


    ''' <summary>
    ''' HasLoadedOrAssignedValue on these references decides both whether the key setters may run
    ''' and whether an association setter may skip as a no-op.
    ''' </summary>
    Private _tblAngehoerigenBeziehung As EntityRef(Of tblAngehoerigenBeziehung)

    Private _tblPatienten As EntityRef(Of tblPatienten)

    Private _tblpersonen As EntityRef(Of tblpersonen)

    Private _tblRechsStati As EntityRef(Of tblRechsStati)

    Private _tblPflegeStati As EntityRef(Of tblPflegeStati)

    Private _tblVerordnungsZyklen As EntityRef(Of tblVerordnungsZyklen)

    Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Starts every reference empty, so HasLoadedOrAssignedValue is False until LINQ to SQL loads
    ''' the related row or code assigns one.
    ''' </summary>
    Public Sub New()
        _tblAngehoerigenBeziehung = New EntityRef(Of tblAngehoerigenBeziehung)
        _tblPatienten = New EntityRef(Of tblPatienten)
        _tblpersonen = New EntityRef(Of tblpersonen)
        _tblRechsStati = New EntityRef(Of tblRechsStati)
        _tblPflegeStati = New EntityRef(Of tblPflegeStati)
        _tblVerordnungsZyklen = New EntityRef(Of tblVerordnungsZyklen)
    End Sub

    <Column(Storage:="_angid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property angid() As Integer
        Get
            Return Me._angid
        End Get
        Set(ByVal value As Integer)
            ' The guard means that assigning the value already held raises no events, so the
            ' change tracker does not treat the row as modified.
            If ((Me._angid = value) = False) Then
                Me.SendPropertyChanging()
                Me._angid = value
                Me.SendPropertyChanged("angid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_Perid", DbType:="Int")> Public Property ang_Perid() As System.Nullable(Of Integer)
        Get
            Return Me._ang_Perid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats Nothing and Nothing as equal and Nothing and 5 as different.
            ' Setting Nothing on a field that is already Nothing is therefore a no-op.
            If (Me._ang_Perid.Equals(value) = False) Then
                ' Once tblpersonen is loaded or assigned, the reference owns this key and a direct
                ' change would let the two disagree. The exception forces callers to change the
                ' link through the tblpersonen property instead.
                If (Me._tblpersonen.HasLoadedOrAssignedValue = True) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                ' PropertyChanging must come before the assignment, because a listener taking a
                ' snapshot of original values at that moment still has to see the old key.
                Me.SendPropertyChanging()
                Me._ang_Perid = value
                Me.SendPropertyChanged("ang_Perid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_astid", DbType:="Int")> Public Property ang_astid() As System.Nullable(Of Integer)
        Get
            Return Me._ang_astid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ang_astid.Equals(value) = False) Then
                ' Same ownership rule as ang_Perid, with the key guarded by the
                ' tblAngehoerigenBeziehung reference.
                If (Me._tblAngehoerigenBeziehung.HasLoadedOrAssignedValue = True) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ang_astid = value
                Me.SendPropertyChanged("ang_astid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_jusid", DbType:="Int")> Public Property ang_jusid() As System.Nullable(Of Integer)
        Get
            Return Me._ang_jusid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ang_jusid.Equals(value) = False) Then
                ' Throws once tblRechsStati is loaded or assigned, for the same reason as the
                ' other key setters.
                If (Me._tblRechsStati.HasLoadedOrAssignedValue = True) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ang_jusid = value
                Me.SendPropertyChanged("ang_jusid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_spfID", DbType:="Int")> Public Property ang_spfID() As System.Nullable(Of Integer)
        Get
            Return Me._ang_spfID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ang_spfID.Equals(value) = False) Then
                ' Guarded by the tblPflegeStati reference in the same way.
                If (Me._tblPflegeStati.HasLoadedOrAssignedValue = True) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ang_spfID = value
                Me.SendPropertyChanged("ang_spfID")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_patid", DbType:="Int NOT NULL")> Public Property ang_patid() As Integer
        Get
            Return Me._ang_patid
        End Get
        Set(ByVal value As Integer)
            ' An Integer compare is used here because the column is NOT NULL and the field is a
            ' plain Integer, not a Nullable.
            If ((Me._ang_patid = value) = False) Then
                ' Throws once tblPatienten is loaded or assigned, for the same reason as the other
                ' key setters.
                If (Me._tblPatienten.HasLoadedOrAssignedValue = True) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ang_patid = value
                Me.SendPropertyChanged("ang_patid")
            End If
        End Set
    End Property

    <Column(Storage:="_angKommentar", DbType:="VarChar(8000)")> Public Property angKommentar() As String
        Get
            Return Me._angKommentar
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so Nothing to Nothing
            ' counts as no change and never throws.
            If (String.Equals(Me._angKommentar, value) = False) Then
                Me.SendPropertyChanging()
                Me._angKommentar = value
                Me.SendPropertyChanged("angKommentar")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With UpdateCheck.WhenChanged, this column takes part in the optimistic concurrency check of
    ''' an UPDATE only when its value was modified.
    ''' </summary>
    <Column(Storage:="_ang_vozid", DbType:="int", UpdateCheck:=UpdateCheck.WhenChanged)> Public Property ang_vozid() As System.Nullable(Of Integer)
        Get
            Return Me._ang_vozid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ang_vozid.Equals(value) = False) Then
                ' Throws once tblVerordnungsZyklen is loaded or assigned, for the same reason as
                ' the other key setters.
                If (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = True) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ang_vozid = value
                Me.SendPropertyChanged("ang_vozid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No DbType is given, so the column type is inferred from Nullable(Of Boolean).
    ''' </summary>
    <Column(Storage:="_angaktiv", UpdateCheck:=UpdateCheck.WhenChanged)> Public Property angaktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._angaktiv
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._angaktiv.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._angaktiv = value
                Me.SendPropertyChanged("angaktiv")
            End If
        End Set
    End Property
    <Column(Storage:="_angAktivBeiStart", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> Public Property angAktivBeiStart() As System.Nullable(Of Boolean)
        Get
            Return Me._angAktivBeiStart
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._angAktivBeiStart.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._angAktivBeiStart = value
                Me.SendPropertyChanged("angAktivBeiStart")
            End If
        End Set
    End Property

    <Column(Storage:="_angShowOnTree", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> Public Property angShowOnTree() As System.Nullable(Of Boolean)
        Get
            Return Me._angShowOnTree
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._angShowOnTree.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._angShowOnTree = value
                Me.SendPropertyChanged("angShowOnTree")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Besides a real change, the setter also runs when nothing has been loaded or assigned yet, so
    ''' an assignment of Nothing still marks the reference as assigned. For example, with jusid 3
    ''' currently linked and a status with astid 7 assigned, the old object loses this row, the new
    ''' one gains it and _ang_astid becomes 7.
    ''' </summary>
    <Association(name:="tblAngehoerigenBeziehung_tblAngehoerige", Storage:="_tblAngehoerigenBeziehung", ThisKey:="ang_astid", OtherKey:="astid", IsForeignKey:=True)> Public Property tblAngehoerigenBeziehung() As tblAngehoerigenBeziehung
        Get
            Return Me._tblAngehoerigenBeziehung.Entity
        End Get
        Set(ByVal value As tblAngehoerigenBeziehung)
            Dim previousValue As tblAngehoerigenBeziehung
            previousValue = Me._tblAngehoerigenBeziehung.Entity

            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblAngehoerigenBeziehung.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before Remove. Remove makes the parent's detach
                ' callback set this property to Nothing again, and that nested call finds Nothing
                ' already assigned, so its condition is False and it returns without recursing.
                If (Not (previousValue) Is Nothing) Then
                    Me._tblAngehoerigenBeziehung.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                ' The reference is set before Add for the same reason. The parent's attach
                ' callback assigns Me back to this property, sees an equal and assigned value and
                ' does nothing.
                Me._tblAngehoerigenBeziehung.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblAngehoerige.Add(Me)
                    ' Writes the backing field directly, because the ang_astid property would
                    ' throw now that the reference counts as assigned.
                    Me._ang_astid = value.astid
                Else
                    ' A cleared link leaves the nullable key as Nothing, which is stored as NULL.
                    Me._ang_astid = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblAngehoerigenBeziehung")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as tblAngehoerigenBeziehung, with patid copied into ang_patid.
    ''' </summary>
    <Association(name:="tblPatienten_tblAngehoerige", Storage:="_tblPatienten", ThisKey:="ang_patid", OtherKey:="patid", IsForeignKey:=True)> _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set(ByVal value As tblPatienten)
            Dim previousValue As tblPatienten
            previousValue = Me._tblPatienten.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPatienten.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblPatienten.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblAngehoerige.Add(Me)
                    Me._ang_patid = value.patid
                Else
                    ' Because the key is a plain Integer, clearing the link sets it to 0, the
                    ' Integer default, rather than Nothing.
                    Me._ang_patid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblPatienten")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern, with perid copied into ang_Perid and the key cleared to Nothing when the link
    ''' is removed.
    ''' </summary>
    <Association(name:="tblpersonen_tblAngehoerige", Storage:="_tblpersonen", ThisKey:="ang_Perid", OtherKey:="perid", IsForeignKey:=True)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen
            previousValue = Me._tblpersonen.Entity

            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblAngehoerige.Add(Me)
                    Me._ang_Perid = value.perid
                Else
                    Me._ang_Perid = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern, with jusid copied into ang_jusid. Its counterpart on the other side is the
    ''' collection and callbacks of tblRechsStati.
    ''' </summary>
    <Association(name:="tblRechsStati_tblAngehoerige", Storage:="_tblRechsStati", ThisKey:="ang_jusid", OtherKey:="jusid", IsForeignKey:=True)> Public Property tblRechsStati() As tblRechsStati
        Get
            Return Me._tblRechsStati.Entity
        End Get
        Set(ByVal value As tblRechsStati)
            Dim previousValue As tblRechsStati
            previousValue = Me._tblRechsStati.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblRechsStati.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblRechsStati.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblRechsStati.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblAngehoerige.Add(Me)
                    Me._ang_jusid = value.jusid
                Else
                    Me._ang_jusid = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblRechsStati")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern, with spfid copied into ang_spfID.
    ''' </summary>
    <Association(name:="tblPflegeStati_tblAngehoerige", Storage:="_tblPflegeStati", ThisKey:="ang_spfID", OtherKey:="spfid", IsForeignKey:=True)> Public Property tblPflegeStati() As tblPflegeStati
        Get
            Return Me._tblPflegeStati.Entity
        End Get
        Set(ByVal value As tblPflegeStati)
            Dim previousValue As tblPflegeStati
            previousValue = Me._tblPflegeStati.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblPflegeStati.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPflegeStati.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblPflegeStati.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblAngehoerige.Add(Me)
                    Me._ang_spfID = value.spfid
                Else
                    Me._ang_spfID = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblPflegeStati")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern, with vozID copied into ang_vozid.
    ''' </summary>
    <Association(name:="tblVerordnungsZyklen_tblAngehoerige", Storage:="_tblVerordnungsZyklen", ThisKey:="ang_vozid", OtherKey:="vozID", IsForeignKey:=True)> Public Property tblVerordnungsZyklen() As tblVerordnungsZyklen
        Get
            Return Me._tblVerordnungsZyklen.Entity
        End Get
        Set(ByVal value As tblVerordnungsZyklen)
            Dim previousValue As tblVerordnungsZyklen
            previousValue = Me._tblVerordnungsZyklen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblVerordnungsZyklen.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblVerordnungsZyklen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblAngehoerige.Add(Me)
                    Me._ang_vozid = value.vozID
                Else
                    Me._ang_vozid = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblVerordnungsZyklen")
            End If
        End Set
    End Property
    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate behind the event, so the test skips the call
    ''' when no handler is attached. Being Overridable, a derived class can hook every change here.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike PropertyChanging, this allocates new arguments on each call so that listeners get the
    ''' exact property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
''' <summary>
''' Each row of this table can be referenced by any number of tblAngehoerige rows, matched by jusid
''' against ang_jusid.
''' </summary>
<Table(Name:="dbo.tblRechsStati")> Public Class tblRechsStati
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _jusid As Integer

    Private _jusName As [String]

    Private _jusaktiv As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Holds the referencing tblAngehoerige rows, and its two callbacks keep each child's
    ''' back-reference in step with membership.
    ''' </summary>
    Private _tblAngehoerige As EntitySet(Of tblAngehoerige)

    Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        ' Wires the callbacks so that every Add and Remove on the collection passes through
        ' attach_tblAngehoerige or detach_tblAngehoerige.
        Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf attach_tblAngehoerige, AddressOf detach_tblAngehoerige)
    End Sub

    ''' <summary>
    ''' This is the identity primary key, filled by the database and read back on insert. It is the
    ''' value copied into ang_jusid of attached children.
    ''' </summary>
    <Column(storage:="_jusid", autoSync:=AutoSync.OnInsert, dbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property jusid() As Integer
        Get
            Return Me._jusid
        End Get
        Set(ByVal value As Integer)
            If ((Me._jusid _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._jusid = value
                Me.SendPropertyChanged("jusid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is mapped as NOT NULL with CanBeNull False, but the setter itself does not reject
    ''' Nothing. String.Equals only decides whether a change is reported.
    ''' </summary>
    <Column(storage:="_jusName", dbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property jusName() As [String]
        Get
            Return Me._jusName
        End Get
        Set(ByVal value As [String])
            If (String.Equals(Me._jusName, _
                        value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._jusName = value
                Me.SendPropertyChanged("jusName")
            End If
        End Set
    End Property

    <Column(storage:="_jusaktiv", dbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property jusaktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._jusaktiv
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._jusaktiv.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._jusaktiv = value
                Me.SendPropertyChanged("jusaktiv")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter calls Assign, which replaces the contents of the existing set instead of the
    ''' instance itself, so the callbacks wired in the constructor stay in place. Each removed item
    ''' goes through detach and each added item through attach.
    ''' </summary>
    <Association(name:="tblRechsStati_tblAngehoerige", storage:="_tblAngehoerige", ThisKey:="jusid", OtherKey:="ang_jusid")> _
    Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
        Get
            Return Me._tblAngehoerige
        End Get
        Set(ByVal value As EntitySet(Of tblAngehoerige))
            Me._tblAngehoerige.Assign(value)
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

    ''' <summary>
    ''' Raises PropertyChanging on the parent, then sets the child's reference to Me. The child's
    ''' setter takes the child out of any previous parent's collection and copies jusid into
    ''' ang_jusid.
    ''' </summary>
    Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging()
        entity.tblRechsStati = Me
    End Sub

    ''' <summary>
    ''' Setting the child's reference to Nothing makes its setter clear ang_jusid to Nothing.
    ''' Because the child's Entity is cleared first, a nested detach from the child's own setter
    ''' ends as a no-op.
    ''' </summary>
    Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging()
        entity.tblRechsStati = Nothing
    End Sub

End Class
