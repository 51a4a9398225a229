' Maps one row of dbo.tblDauerMedikationen for LINQ to SQL and keeps the in-memory object graph
' consistent with it. Every column property raises PropertyChanging before and PropertyChanged
' after a real value change, which is how a DataContext tracking the object notices edits. Key
' columns that point to other tables refuse direct edits once their association is loaded or
' assigned, so a key and its associated object cannot disagree. The association setters write
' those keys themselves and update the other side's collection, while the two child sets use
' attach/detach callbacks to set each child's back-reference. Two read-only properties derive
' display text from other columns.
Option Strict On
Option Explicit On

''' <summary>
''' Only members carrying Column or Association attributes take part in loading and saving, so
''' mddBerechneteAnzahl and mddEinheit exist in memory only.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblDauerMedikationen")>  _
Public Class tblDauerMedikationen
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances and used for every PropertyChanging raise, so listeners get an empty
    ''' property name and learn only that the object is about to change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Identity key, which stays 0 on a new object until an insert is submitted, because the
    ''' mapping on mddid reads the database-generated value back only then.
    ''' </summary>
    Private _mddid As Integer
    
    Private _mddName As String
    
    Private _mddGeneric As String
    
    Private _mddDosis As String
    
    Private _mdd_appid As Integer
    
    Private _mdd_indid As Integer
    
    Private _mdduser As String
    
    Private _mdduserGenehmigt As String
    
    Private _mdduserChangeDate As Date
    
    Private _mddGenehmigtDatum As Global.System.Nullable(Of Date)
    
    Private _mdd_patid As Integer
    
    Private _mdd_mgrid As Integer
    
    Private _mddBemerkung As String
    
    Private _mddHinweis As String
    
    Private _mddDarreichungsform As String
    
    Private _mddAnzahlDarreichung As String
    
    Private _mddAnlassAenderung As String
    
    ''' <summary>
    ''' The only foreign key here that may hold no value; mddEinheit keeps its default unit while it
    ''' is empty.
    ''' </summary>
    Private _mdd_rllID As Global.System.Nullable(Of Integer)
    
    Private _mddAbgesetztAm As Global.System.Nullable(Of Date)
    
    Private _mddAbgesetztAmOld As Global.System.Nullable(Of Date)
    
    Private _mddTagesDosis As Global.System.Nullable(Of Double)
    
    Private _mddTagesDosisOld As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' The callbacks given to these sets in the constructor keep each child's back-reference
    ''' pointing at this object.
    ''' </summary>
    Private _tblDauerMedikationenZeitplanDosis As Global.System.Data.Linq.EntitySet(Of tblDauerMedikationenZeitplanDosis)
    
    Private _tblDauermedikationVerlauf As Global.System.Data.Linq.EntitySet(Of tblDauermedikationVerlauf)
    
    ''' <summary>
    ''' A default EntityRef holds no value, so HasLoadedOrAssignedValue is false until the reference
    ''' is loaded or set, and that flag is what locks the matching key setter.
    ''' </summary>
    Private _tblApplikationen As Global.System.Data.Linq.EntityRef(Of tblApplikationen)
    
    Private _tblIndikationen As Global.System.Data.Linq.EntityRef(Of tblIndikationen)
    
    Private _tblMedikamentengruppe As Global.System.Data.Linq.EntityRef(Of tblMedikamentengruppe)
    
    Private _tblPatienten As Global.System.Data.Linq.EntityRef(Of tblPatienten)
    
    Private _tblRoteListeLight As Global.System.Data.Linq.EntityRef(Of tblRoteListeLight)
    
    Public Sub New()
        MyBase.New
        ' Passing the attach/detach callbacks ties membership in each set to the child's
        ' tblDauerMedikationen property: adding a child sets it to Me, removing it sets it to
        ' Nothing.
        Me._tblDauerMedikationenZeitplanDosis = New Global.System.Data.Linq.EntitySet(Of tblDauerMedikationenZeitplanDosis)(AddressOf Me.attach_tblDauerMedikationenZeitplanDosis, AddressOf Me.detach_tblDauerMedikationenZeitplanDosis)
        Me._tblDauermedikationVerlauf = New Global.System.Data.Linq.EntitySet(Of tblDauermedikationVerlauf)(AddressOf Me.attach_tblDauermedikationVerlauf, AddressOf Me.detach_tblDauermedikationVerlauf)
        ' Resetting to the default value leaves each reference unloaded and unassigned, so the raw
        ' key columns can be set freely on a fresh object.
        Me._tblApplikationen = CType(Nothing, Global.System.Data.Linq.EntityRef(Of tblApplikationen))
        Me._tblIndikationen = CType(Nothing, Global.System.Data.Linq.EntityRef(Of tblIndikationen))
        Me._tblMedikamentengruppe = CType(Nothing, Global.System.Data.Linq.EntityRef(Of tblMedikamentengruppe))
        Me._tblPatienten = CType(Nothing, Global.System.Data.Linq.EntityRef(Of tblPatienten))
        Me._tblRoteListeLight = CType(Nothing, Global.System.Data.Linq.EntityRef(Of tblRoteListeLight))
    End Sub
    
    ''' <summary>
    ''' AutoSync OnInsert copies the identity value into _mddid after the insert, and both child
    ''' associations join on this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddid() As Integer
        Get
            Return Me._mddid
        End Get
        Set
            ' Only an actual change raises the events, so assigning the same number again is
            ' silent and does not mark the object as modified.
            If ((Me._mddid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._mddid = value
                Me.SendPropertyChanged("mddid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddName", DbType:="NVarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddName() As String
        Get
            Return Me._mddName
        End Get
        Set
            ' String.Equals here is ordinal and case-sensitive, and it treats Nothing and an empty
            ' string as different, so replacing Nothing with an empty string counts as a change;
            ' every string column below uses the same test.
            If (String.Equals(Me._mddName, value) = false) Then
                Me.SendPropertyChanging
                Me._mddName = value
                Me.SendPropertyChanged("mddName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddGeneric", DbType:="NVarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddGeneric() As String
        Get
            Return Me._mddGeneric
        End Get
        Set
            If (String.Equals(Me._mddGeneric, value) = false) Then
                Me.SendPropertyChanging
                Me._mddGeneric = value
                Me.SendPropertyChanged("mddGeneric")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddDosis", DbType:="NVarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddDosis() As String
        Get
            Return Me._mddDosis
        End Get
        Set
            If (String.Equals(Me._mddDosis, value) = false) Then
                Me.SendPropertyChanging
                Me._mddDosis = value
                Me.SendPropertyChanged("mddDosis")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Key to tblApplikationen; UpdateCheck WhenChanged puts it in the optimistic concurrency check
    ''' whenever it was modified.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdd_appid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mdd_appid() As Integer
        Get
            Return Me._mdd_appid
        End Get
        Set
            If ((Me._mdd_appid = value)  _
                        = false) Then
                ' Once the tblApplikationen reference is loaded or assigned, this key may only
                ' change through that association property, which writes _mdd_appid directly.
                ' Setting a different number here then throws, but setting the same number is
                ' still allowed because the equality test runs first.
                If Me._tblApplikationen.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._mdd_appid = value
                Me.SendPropertyChanged("mdd_appid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdd_indid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mdd_indid() As Integer
        Get
            Return Me._mdd_indid
        End Get
        Set
            If ((Me._mdd_indid = value)  _
                        = false) Then
                If Me._tblIndikationen.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._mdd_indid = value
                Me.SendPropertyChanged("mdd_indid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck Never leaves this column out of the optimistic concurrency check, so a
    ''' concurrent change to it alone causes no conflict on submit; the three columns that follow
    ''' are mapped the same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdduser", DbType:="NVarChar(255) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property mdduser() As String
        Get
            Return Me._mdduser
        End Get
        Set
            If (String.Equals(Me._mdduser, value) = false) Then
                Me.SendPropertyChanging
                Me._mdduser = value
                Me.SendPropertyChanged("mdduser")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdduserGenehmigt", DbType:="NVarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property mdduserGenehmigt() As String
        Get
            Return Me._mdduserGenehmigt
        End Get
        Set
            If (String.Equals(Me._mdduserGenehmigt, value) = false) Then
                Me.SendPropertyChanging
                Me._mdduserGenehmigt = value
                Me.SendPropertyChanged("mdduserGenehmigt")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Date equality compares the full value, time included, so a value that differs only in its
    ''' time part still counts as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdduserChangeDate", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property mdduserChangeDate() As Date
        Get
            Return Me._mdduserChangeDate
        End Get
        Set
            If ((Me._mdduserChangeDate = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._mdduserChangeDate = value
                Me.SendPropertyChanged("mdduserChangeDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddGenehmigtDatum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property mddGenehmigtDatum() As Global.System.Nullable(Of Date)
        Get
            Return Me._mddGenehmigtDatum
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal and an empty value versus a set one
            ' as different, so clearing an already empty date raises no events; the other nullable
            ' columns use the same test.
            If (Me._mddGenehmigtDatum.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._mddGenehmigtDatum = value
                Me.SendPropertyChanged("mddGenehmigtDatum")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdd_patid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mdd_patid() As Integer
        Get
            Return Me._mdd_patid
        End Get
        Set
            If ((Me._mdd_patid = value)  _
                        = false) Then
                ' Same guard as mdd_appid, tied to the tblPatienten reference.
                If Me._tblPatienten.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._mdd_patid = value
                Me.SendPropertyChanged("mdd_patid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdd_mgrid", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mdd_mgrid() As Integer
        Get
            Return Me._mdd_mgrid
        End Get
        Set
            If ((Me._mdd_mgrid = value)  _
                        = false) Then
                ' Same guard, tied to the tblMedikamentengruppe reference.
                If Me._tblMedikamentengruppe.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._mdd_mgrid = value
                Me.SendPropertyChanged("mdd_mgrid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The length in DbType is not checked by the setter; a longer string is accepted here and only
    ''' the database can reject it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddBemerkung", DbType:="nvarchar(4000)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddBemerkung() As String
        Get
            Return Me._mddBemerkung
        End Get
        Set
            If (String.Equals(Me._mddBemerkung, value) = false) Then
                Me.SendPropertyChanging
                Me._mddBemerkung = value
                Me.SendPropertyChanged("mddBemerkung")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped as varchar rather than nvarchar, so characters outside the database code page may not
    ''' survive a round trip; the next three columns are mapped the same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddHinweis", DbType:="varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddHinweis() As String
        Get
            Return Me._mddHinweis
        End Get
        Set
            If (String.Equals(Me._mddHinweis, value) = false) Then
                Me.SendPropertyChanging
                Me._mddHinweis = value
                Me.SendPropertyChanged("mddHinweis")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddDarreichungsform", DbType:="Varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddDarreichungsform() As String
        Get
            Return Me._mddDarreichungsform
        End Get
        Set
            If (String.Equals(Me._mddDarreichungsform, value) = false) Then
                Me.SendPropertyChanging
                Me._mddDarreichungsform = value
                Me.SendPropertyChanged("mddDarreichungsform")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddAnzahlDarreichung", DbType:="Varchar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddAnzahlDarreichung() As String
        Get
            Return Me._mddAnzahlDarreichung
        End Get
        Set
            If (String.Equals(Me._mddAnzahlDarreichung, value) = false) Then
                Me.SendPropertyChanging
                Me._mddAnzahlDarreichung = value
                Me.SendPropertyChanged("mddAnzahlDarreichung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddAnlassAenderung", DbType:="Varchar(1000)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddAnlassAenderung() As String
        Get
            Return Me._mddAnlassAenderung
        End Get
        Set
            If (String.Equals(Me._mddAnlassAenderung, value) = false) Then
                Me.SendPropertyChanging
                Me._mddAnlassAenderung = value
                Me.SendPropertyChanged("mddAnlassAenderung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mdd_rllID", DbType:="INT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mdd_rllID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._mdd_rllID
        End Get
        Set
            If (Me._mdd_rllID.Equals(value) = false) Then
                ' Because the column is nullable, clearing it to no value also counts as a change,
                ' and it is refused while tblRoteListeLight is loaded or assigned.
                If Me._tblRoteListeLight.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._mdd_rllID = value
                Me.SendPropertyChanged("mdd_rllID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddAbgesetztAm", DbType:="DATETIME", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddAbgesetztAm() As Global.System.Nullable(Of Date)
        Get
            Return Me._mddAbgesetztAm
        End Get
        Set
            If (Me._mddAbgesetztAm.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._mddAbgesetztAm = value
                Me.SendPropertyChanged("mddAbgesetztAm")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This class never copies mddAbgesetztAm into this column, nor mddTagesDosis into
    ''' mddTagesDosisOld; each is set only through its own property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddAbgesetztAmOld", DbType:="DATETIME", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddAbgesetztAmOld() As Global.System.Nullable(Of Date)
        Get
            Return Me._mddAbgesetztAmOld
        End Get
        Set
            If (Me._mddAbgesetztAmOld.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._mddAbgesetztAmOld = value
                Me.SendPropertyChanged("mddAbgesetztAmOld")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddTagesDosis", DbType:="Float", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddTagesDosis() As Global.System.Nullable(Of Double)
        Get
            Return Me._mddTagesDosis
        End Get
        Set
            If (Me._mddTagesDosis.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._mddTagesDosis = value
                Me.SendPropertyChanged("mddTagesDosis")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mddTagesDosisOld", DbType:="Float", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)>  _
    Public Property mddTagesDosisOld() As Global.System.Nullable(Of Double)
        Get
            Return Me._mddTagesDosisOld
        End Get
        Set
            If (Me._mddTagesDosisOld.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._mddTagesDosisOld = value
                Me.SendPropertyChanged("mddTagesDosisOld")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Child rows whose mzd_mddid equals this object's mddid; the getter always returns the set
    ''' instance built in the constructor.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDauerMedikationen_tblDauerMedikationenZeitplanDosis", Storage:="_tblDauerMedikationenZeitplanDosis", ThisKey:="mddid", OtherKey:="mzd_mddid")>  _
    Public Property tblDauerMedikationenZeitplanDosis() As Global.System.Data.Linq.EntitySet(Of tblDauerMedikationenZeitplanDosis)
        Get
            Return Me._tblDauerMedikationenZeitplanDosis
        End Get
        Set
            ' Assign replaces the contents of the existing set rather than the set itself, so the
            ' instance built in the constructor, with its callbacks, stays in place.
            Me._tblDauerMedikationenZeitplanDosis.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDauerMedikationen_tblDauermedikationVerlauf", Storage:="_tblDauermedikationVerlauf", ThisKey:="mddid", OtherKey:="mdv_mddid")>  _
    Public Property tblDauermedikationVerlauf() As Global.System.Data.Linq.EntitySet(Of tblDauermedikationVerlauf)
        Get
            Return Me._tblDauermedikationVerlauf
        End Get
        Set
            Me._tblDauermedikationVerlauf.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Reading the getter on an unloaded reference may trigger a deferred load when the object came
    ''' from a DataContext.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblApplikationen_tblDauerMedikationen", Storage:="_tblApplikationen", ThisKey:="mdd_appid", OtherKey:="appid", IsForeignKey:=true)>  _
    Public Property tblApplikationen() As tblApplikationen
        Get
            Return Me._tblApplikationen.Entity
        End Get
        Set
            Dim previousValue As tblApplikationen = Me._tblApplikationen.Entity
            ' The setter also proceeds when the reference was never loaded or assigned, so on a
            ' fresh object assigning Nothing still runs, marks the reference as assigned and sets
            ' mdd_appid to 0.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblApplikationen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The old parent is detached first, and Entity is cleared before Remove. If that
                ' parent's set calls back into this setter the way the detach callbacks below do,
                ' the reentrant call sees Nothing as both old and new value with the reference
                ' already assigned, and it returns without doing anything.
                If (Not (previousValue) Is Nothing) Then
                    Me._tblApplikationen.Entity = Nothing
                    previousValue.tblDauerMedikationen.Remove(Me)
                End If
                ' Storing the new parent before Add has the same purpose: a callback that assigns
                ' this same parent again finds it already stored and returns.
                Me._tblApplikationen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblDauerMedikationen.Add(Me)
                    ' Writing the field directly bypasses mdd_appid's setter, which would throw
                    ' now that the reference is assigned, and raises no separate event for
                    ' mdd_appid. For example, a parent with appid 12 leaves mdd_appid at 12.
                    Me._mdd_appid = value.appid
                Else
                    ' Without a parent, the non-nullable key falls back to 0.
                    Me._mdd_appid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblApplikationen")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as tblApplikationen, keeping mdd_indid in step with the indid of the assigned
    ''' object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblIndikationen_tblDauerMedikationen", Storage:="_tblIndikationen", ThisKey:="mdd_indid", OtherKey:="indid", IsForeignKey:=true)>  _
    Public Property tblIndikationen() As tblIndikationen
        Get
            Return Me._tblIndikationen.Entity
        End Get
        Set
            Dim previousValue As tblIndikationen = Me._tblIndikationen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblIndikationen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblIndikationen.Entity = Nothing
                    previousValue.tblDauerMedikationen.Remove(Me)
                End If
                Me._tblIndikationen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblDauerMedikationen.Add(Me)
                    Me._mdd_indid = value.indid
                Else
                    Me._mdd_indid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblIndikationen")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern, keeping mdd_mgrid in step with the assigned object's mgrid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMedikamentengruppe_tblDauerMedikationen", Storage:="_tblMedikamentengruppe", ThisKey:="mdd_mgrid", OtherKey:="mgrid", IsForeignKey:=true)>  _
    Public Property tblMedikamentengruppe() As tblMedikamentengruppe
        Get
            Return Me._tblMedikamentengruppe.Entity
        End Get
        Set
            Dim previousValue As tblMedikamentengruppe = Me._tblMedikamentengruppe.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblMedikamentengruppe.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMedikamentengruppe.Entity = Nothing
                    previousValue.tblDauerMedikationen.Remove(Me)
                End If
                Me._tblMedikamentengruppe.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblDauerMedikationen.Add(Me)
                    Me._mdd_mgrid = value.mgrid
                Else
                    Me._mdd_mgrid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblMedikamentengruppe")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern, keeping mdd_patid in step with the assigned object's patid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblDauerMedikationen", Storage:="_tblPatienten", ThisKey:="mdd_patid", OtherKey:="patid", IsForeignKey:=true)>  _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set
            Dim previousValue As tblPatienten = Me._tblPatienten.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblPatienten.Entity = Nothing
                    previousValue.tblDauerMedikationen.Remove(Me)
                End If
                Me._tblPatienten.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblDauerMedikationen.Add(Me)
                    Me._mdd_patid = value.patid
                Else
                    Me._mdd_patid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblPatienten")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern, but the key is nullable, so removing the parent leaves mdd_rllID with no value
    ''' instead of 0, and mddEinheit then returns its default.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblRoteListeLight_tblDauerMedikationen", Storage:="_tblRoteListeLight", ThisKey:="mdd_rllID", OtherKey:="rllid", IsForeignKey:=true)>  _
    Public Property tblRoteListeLight() As tblRoteListeLight
        Get
            Return Me._tblRoteListeLight.Entity
        End Get
        Set
            Dim previousValue As tblRoteListeLight = Me._tblRoteListeLight.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblRoteListeLight.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tblRoteListeLight.Entity = Nothing
                    previousValue.tblDauerMedikationen.Remove(Me)
                End If
                Me._tblRoteListeLight.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblDauerMedikationen.Add(Me)
                    Me._mdd_rllID = value.rllid
                Else
                    Me._mdd_rllID = CType(Nothing, Global.System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblRoteListeLight")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A DataContext that tracks this object subscribes here to learn that a change is coming.
    ''' </summary>
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called before every field write so a listener can capture the object's state before the
    ''' change; raising it after the write would let the new value be taken as the original.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, tblDauerMedikationen.emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike SendPropertyChanging, this passes the property's name and builds a new args object on
    ''' each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Invoked by the EntitySet when a child is added; setting the child's back-reference keeps
    ''' both sides of the relation in agreement.
    ''' </summary>
    Private Sub attach_tblDauerMedikationenZeitplanDosis(ByVal entity As tblDauerMedikationenZeitplanDosis)
        Me.SendPropertyChanging
        entity.tblDauerMedikationen = Me
    End Sub
    
    ''' <summary>
    ''' Invoked when a child is removed from the set; it clears the child's back-reference and,
    ''' unlike the association setters above, raises no PropertyChanged.
    ''' </summary>
    Private Sub detach_tblDauerMedikationenZeitplanDosis(ByVal entity As tblDauerMedikationenZeitplanDosis)
        Me.SendPropertyChanging
        entity.tblDauerMedikationen = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pair of callbacks as above, for the tblDauermedikationVerlauf set.
    ''' </summary>
    Private Sub attach_tblDauermedikationVerlauf(ByVal entity As tblDauermedikationVerlauf)
        Me.SendPropertyChanging
        entity.tblDauerMedikationen = Me
    End Sub
    
    Private Sub detach_tblDauermedikationVerlauf(ByVal entity As tblDauermedikationVerlauf)
        Me.SendPropertyChanging
        entity.tblDauerMedikationen = Nothing
    End Sub
    
    ''' <summary>
    ''' Holds only the result of the last read; the getter recomputes and overwrites it every time,
    ''' so it never acts as a cache.
    ''' </summary>
    Dim _mddBerechneteAnzahl As String
    ''' <summary>
    ''' It raises no change events, so a bound display is not refreshed when mddAnzahlDarreichung,
    ''' mddDosis or mddDarreichungsform change.
    ''' </summary>
    Public ReadOnly Property mddBerechneteAnzahl As String
        Get
            Dim Berechnung As Double = 0
            Try
                ' CDbl follows the current culture's number format; for example,
                ' mddAnzahlDarreichung 100 and mddDosis 50 give 2. Text that cannot be parsed
                ' throws and lands in the Catch. A mddDosis of 0 does not throw, because Double
                ' division yields an infinite or NaN value, which is then formatted as text.
                Berechnung = CDbl(Me.mddAnzahlDarreichung) / CDbl(Me.mddDosis)
                ' The result is the number, a space and the form, such as 2 followed by the
                ' mddDarreichungsform text; a form of Nothing is concatenated as empty, so the
                ' text then ends with the space.
                _mddBerechneteAnzahl = CStr(Berechnung) & " " & mddDarreichungsform
            Catch ex As Exception
                ' Any failure in parsing or formatting yields an empty string instead of an
                ' exception.
                _mddBerechneteAnzahl = ""
            End Try
            Return _mddBerechneteAnzahl
        End Get
    End Property


    Dim _mddEinheit As String
    Public ReadOnly Property mddEinheit As String
        Get
            ' The default unit, returned whenever no specific unit can be found.
            _mddEinheit = "mg"
            ' Comparing the nullable key with > gives Nothing when the key has no value, and If
            ' treats that as False, so a missing key keeps the default; a key of 0 or less keeps
            ' it too.
            If Me._mdd_rllID > 0 Then
                ' Reading Entity may load the referenced row on demand for an object that came
                ' from a DataContext; on a new object it is Nothing unless it was assigned.
                Dim rll As tblRoteListeLight = Me._tblRoteListeLight.Entity
                ' Both the reference and its tblEinheiten must be present; otherwise the default
                ' stays.
                If rll IsNot Nothing AndAlso rll.tblEinheiten IsNot Nothing Then
                    ' The text is returned as stored, so it can be Nothing or empty if the
                    ' referenced row holds that.
                    _mddEinheit = rll.tblEinheiten.eihBezeichnung
                End If
            End If
            Return _mddEinheit
        End Get
    End Property

End Class
