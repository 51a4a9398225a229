' Defines LINQ to SQL entity classes for the tblfachdienste and tblKrankenkassen tables, with
' attributes that map each property to a column or an association. Every column setter compares
' the new value with the stored one and only on a real change raises PropertyChanging, writes the
' field and raises PropertyChanged, so a DataContext tracking the object records the edit.
' Association setters and the EntitySet attach/detach callbacks keep both sides of each relation
' in step: the child's reference, the parent's collection and the raw key field. Once a reference
' such as tblpersonen has been loaded or assigned, its foreign-key property can no longer be set
' directly, so relations must then be changed through the navigation property.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


'''<summary>
'''Model for the tblfachdienste table
'''</summary>
<Table(Name:="dbo.tblfachdienste")> _
Public Class tblfachdienste
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	#Region "Fields and Properties"
	''' <summary>
	''' One instance is shared by all objects of the class and reused on every PropertyChanging
	''' raise, so no allocation happens per set; its empty property name means listeners learn only
	''' that the object is about to change, not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Identity primary key: the database generates it on insert, and AutoSync.OnInsert copies the
	''' generated value back into this field after the insert.
	''' </summary>
	Private _fdiid As Integer
	
	''' <summary>
	''' Foreign key to tblpersonen. The tblpersonen setter keeps it in step with _tblpersonen, and
	''' the fdi_perid setter refuses changes once that reference holds a value.
	''' </summary>
	Private _fdi_perid As Integer
	
	Private _fdiKommentar As String
	
	Private _fdiBetriebsstaettenNr As String
	
	Private _fdiArztNr As String
	
	Private _fdiaktiv As Boolean
	
	''' <summary>
	''' Nullable foreign key to tblBetreuungsnetz. Nothing maps to NULL, meaning no Betreuungsnetz
	''' is linked.
	''' </summary>
	Private _fdi_btnID As Nullable(Of Integer)
	
	Private _fdiIstKooperationspartner As Nullable(Of Boolean)
	
	Private _fdiInstKZ As String
	
	Private _fdiLEGS As String
	
	''' <summary>
	''' Child collections for the two back references, created in New with attach/detach callbacks
	''' so that adding or removing an item rewrites the item's own reference.
	''' </summary>
	Private _tblBetreuungsnetzPatient As EntitySet(Of tblBetreuungsnetzPatient)
	
	Private _tblVerordnungen As EntitySet(Of tblVerordnungen)
	
	''' <summary>
	''' EntityRef is a structure. Its default value is neither loaded nor assigned, which is what
	''' lets the matching key setter accept changes.
	''' </summary>
	Private _tblpersonen As EntityRef(Of tblpersonen)
	
	Private _tblBetreuungsnetz As EntityRef(Of tblBetreuungsnetz)
	
	'''<summary>
    '''Column: fdiid
    '''</summary>
	<Column(Storage:="_fdiid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property fdiid() As Integer
		Get
			Return Me._fdiid
		End Get
		Set(ByVal value As Integer)
			' Setting the current value again raises no events, so the entity is not reported as
			' changed.
			If ((Me._fdiid = value)  _
						= false) Then
				' PropertyChanging is raised before the field is written, so a tracker listening
				' to it can still capture the original values.
				Me.SendPropertyChanging
				Me._fdiid = value
				Me.SendPropertyChanged("fdiid")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdi_perid
    '''</summary>
	<Column(Storage:="_fdi_perid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdi_perid() As Integer
		Get
			Return Me._fdi_perid
		End Get
		Set(ByVal value As Integer)
			If ((Me._fdi_perid = value)  _
						= false) Then
				' With the related person already loaded or assigned, changing only the key would
				' contradict the reference, so it throws. Assigning the same key still passes
				' because this check sits inside the inequality test.
				If Me._tblpersonen.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._fdi_perid = value
				Me.SendPropertyChanged("fdi_perid")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiKommentar
    '''</summary>
	<Column(Storage:="_fdiKommentar", DbType:="VarChar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiKommentar() As String
		Get
			Return Me._fdiKommentar
		End Get
		Set(ByVal value As String)
			' The shared String.Equals accepts Nothing on either side: Nothing against Nothing
			' counts as equal and raises nothing, while Nothing against an empty string, or "abc"
			' against "ABC", counts as a change.
			If (String.Equals(Me._fdiKommentar, value) = false) Then
				Me.SendPropertyChanging
				Me._fdiKommentar = value
				Me.SendPropertyChanged("fdiKommentar")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiBetriebsstaettenNr
    '''</summary>
	<Column(Storage:="_fdiBetriebsstaettenNr", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiBetriebsstaettenNr() As String
		Get
			Return Me._fdiBetriebsstaettenNr
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._fdiBetriebsstaettenNr, value) = false) Then
				Me.SendPropertyChanging
				Me._fdiBetriebsstaettenNr = value
				Me.SendPropertyChanged("fdiBetriebsstaettenNr")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiArztNr
    '''</summary>
	<Column(Storage:="_fdiArztNr", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiArztNr() As String
		Get
			Return Me._fdiArztNr
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._fdiArztNr, value) = false) Then
				Me.SendPropertyChanging
				Me._fdiArztNr = value
				Me.SendPropertyChanged("fdiArztNr")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiaktiv
    '''</summary>
	<Column(Storage:="_fdiaktiv", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiaktiv() As Boolean
		Get
			Return Me._fdiaktiv
		End Get
		Set(ByVal value As Boolean)
			' Booleans compare by value, so re-setting True to True is a no-op.
			If ((Me._fdiaktiv = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fdiaktiv = value
				Me.SendPropertyChanged("fdiaktiv")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdi_btnid
    '''</summary>
	<Column(Name:="fdi_btnid", Storage:="_fdi_btnID", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdi_btnID() As Nullable(Of Integer)
		Get
			Return Me._fdi_btnID
		End Get
		Set(ByVal value As Nullable(Of Integer))
			' Nullable Equals treats two Nothing values as equal, but Nothing and 0 as different,
			' so clearing a key of 0 to Nothing raises both events.
			If (Me._fdi_btnID.Equals(value) = false) Then
				' Same guard as for fdi_perid: when the Betreuungsnetz reference is loaded or
				' assigned, the raw key cannot change underneath it.
				If Me._tblBetreuungsnetz.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._fdi_btnID = value
				Me.SendPropertyChanged("fdi_btnID")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiIstKooperationspartner
    '''</summary>
	<Column(Storage:="_fdiIstKooperationspartner", DbType:="BIT ", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiIstKooperationspartner() As Nullable(Of Boolean)
		Get
			Return Me._fdiIstKooperationspartner
		End Get
		Set(ByVal value As Nullable(Of Boolean))
			' Three states are kept apart here: Nothing, False and True. Nothing to False is a
			' change.
			If (Me._fdiIstKooperationspartner.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._fdiIstKooperationspartner = value
				Me.SendPropertyChanged("fdiIstKooperationspartner")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiInstKZ
    '''</summary>
	<Column(Storage:="_fdiInstKZ", DbType:="VARCHAR(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiInstKZ() As String
		Get
			Return Me._fdiInstKZ
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._fdiInstKZ, value) = false) Then
				Me.SendPropertyChanging
				Me._fdiInstKZ = value
				Me.SendPropertyChanged("fdiInstKZ")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: fdiLEGS
    '''</summary>
	<Column(Storage:="_fdiLEGS", DbType:="VARCHAR(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property fdiLEGS() As String
		Get
			Return Me._fdiLEGS
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._fdiLEGS, value) = false) Then
				Me.SendPropertyChanging
				Me._fdiLEGS = value
				Me.SendPropertyChanged("fdiLEGS")
			End If
		End Set
	End Property
	
	'''<summary>
    '''BackReference to the tblBetreuungsnetzPatient entity (FK: pfd_fdiid)
    '''</summary>
	<Association(Name:="tblfachdienste_tblBetreuungsnetzPatient", Storage:="_tblBetreuungsnetzPatient", ThisKey:="fdiid", OtherKey:="pfd_fdiid")>  _
	Public Property tblBetreuungsnetzPatient() As EntitySet(Of tblBetreuungsnetzPatient)
		Get
			Return Me._tblBetreuungsnetzPatient
		End Get
		Set(value As EntitySet(Of tblBetreuungsnetzPatient))
			' Assign refills the existing EntitySet instead of replacing it, so the instance
			' created in New, with its attach/detach callbacks, stays in place.
			Me._tblBetreuungsnetzPatient.Assign(value)
		End Set
	End Property
	
	'''<summary>
    '''BackReference to the tblVerordnungen entity (FK: voi_fdiid)
    '''</summary>
	<Association(Name:="tblfachdienste_tblVerordnungen", Storage:="_tblVerordnungen", ThisKey:="fdiid", OtherKey:="voi_fdiid")>  _
	Public Property tblVerordnungen() As EntitySet(Of tblVerordnungen)
		Get
			Return Me._tblVerordnungen
		End Get
		Set(value As EntitySet(Of tblVerordnungen))
			Me._tblVerordnungen.Assign(value)
		End Set
	End Property
	
	'''<summary>
    '''1:N Relation to the table: [dbo].[tblpersonen]
    '''</summary>
	<Association(Name:="tblpersonen_tblfachdienste", Storage:="_tblpersonen", ThisKey:="fdi_perid", OtherKey:="perid", IsForeignKey:=true)>  _
	Public Property tblpersonen() As tblpersonen
		Get
			' Reading Entity may trigger a deferred load of the related row when the object came
			' from a DataContext.
			Return Me._tblpersonen.Entity
		End Get
		Set(ByVal value As tblpersonen)
			' The old parent is captured first because Entity is overwritten further down.
			Dim previousValue As dradedor.tblpersonen = Me._tblpersonen.Entity
			' The block also runs when the reference was never loaded or assigned, so even
			' assigning Nothing marks the reference as assigned and later blocks direct edits of
			' fdi_perid.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' Entity is cleared before Remove, so if removing from the old parent's collection
				' re-enters this setter with Nothing, the comparison finds no change and the
				' recursion stops.
				If (Not (previousValue) Is Nothing) Then
					Me._tblpersonen.Entity = Nothing
					previousValue.tblfachdienste.Remove(Me)
				End If
				' The new parent is stored before it is told to Add this object, so a re-entrant
				' set with the same value sees equal, assigned state and returns at once.
				Me._tblpersonen.Entity = value
				If (value Is Nothing) Then
					' Clearing the person resets the non-nullable key to 0, the Integer default.
					Me._fdi_perid = CType(Nothing,Integer)
				Else
					value.tblfachdienste.Add(Me)
					' The key is copied from the parent, so fdi_perid always mirrors whatever
					' perid the assigned person holds at this moment.
					Me._fdi_perid = value.perid
				End If
				Me.SendPropertyChanged("tblpersonen")
			End If
		End Set
	End Property
	
	'''<summary>
    '''1:N Relation to the table: [dbo].[tblBetreuungsnetz]
    '''</summary>
	<Association(Name:="tblBetreuungsnetz_tblfachdienste", Storage:="_tblBetreuungsnetz", ThisKey:="fdi_btnID", OtherKey:="btnid", IsForeignKey:=true)>  _
	Public Property tblBetreuungsnetz() As tblBetreuungsnetz
		Get
			Return Me._tblBetreuungsnetz.Entity
		End Get
		Set(ByVal value As tblBetreuungsnetz)
			Dim previousValue As dradedor.tblBetreuungsnetz = Me._tblBetreuungsnetz.Entity
			' Same pattern as tblpersonen: act on a differing value or on a reference not yet
			' loaded or assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblBetreuungsnetz.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' The reference is cleared before leaving the old network's collection, for
					' the same re-entrancy reason as with tblpersonen.
					Me._tblBetreuungsnetz.Entity = Nothing
					previousValue.tblfachdienste.Remove(Me)
				End If
				Me._tblBetreuungsnetz.Entity = value
				If (value Is Nothing) Then
					' Unlike fdi_perid, this key is nullable, so clearing the network stores
					' Nothing (NULL) rather than 0.
					Me._fdi_btnID = CType(Nothing,Nullable(Of Integer))
				Else
					value.tblfachdienste.Add(Me)
					' The key follows the new network's btnid.
					Me._fdi_btnID = value.btnid
				End If
				Me.SendPropertyChanged("tblBetreuungsnetz")
			End If
		End Set
	End Property
	#End Region
	
	#Region "Standard Code of L2SEntitySupport"
	''' <summary>
	''' Each collection is wired to its callbacks, and both references start in the default state,
	''' so fdi_perid and fdi_btnID can be set directly until a related entity is assigned or loaded.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._tblBetreuungsnetzPatient = New EntitySet(Of tblBetreuungsnetzPatient)(AddressOf Me.attach_tblBetreuungsnetzPatient, AddressOf Me.detach_tblBetreuungsnetzPatient)
		Me._tblVerordnungen = New EntitySet(Of tblVerordnungen)(AddressOf Me.attach_tblVerordnungen, AddressOf Me.detach_tblVerordnungen)
		Me._tblpersonen = CType(Nothing,EntityRef(Of tblpersonen))
		Me._tblBetreuungsnetz = CType(Nothing,EntityRef(Of tblBetreuungsnetz))
	End Sub
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raises the event only when a handler is attached. PropertyChangingEvent is the delegate
	''' field that Visual Basic generates behind the event.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging() 
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If 
	End Sub
	
	''' <summary>
	''' Unlike the changing event, each call builds new arguments carrying the specific property
	''' name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String) 
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If 
	End Sub
	
	''' <summary>
	''' Runs when an item is added to tblBetreuungsnetzPatient. It signals that this parent is
	''' changing, then points the item's tblfachdienste reference at this object so the child's side
	''' matches the collection.
	''' </summary>
	Private Sub attach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
		Me.SendPropertyChanging
		entity.tblfachdienste = Me
	End Sub
	
	''' <summary>
	''' Runs on removal and sets the item's reference to Nothing, detaching the child from this
	''' Fachdienst.
	''' </summary>
	Private Sub detach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
		Me.SendPropertyChanging
		entity.tblfachdienste = Nothing
	End Sub
	
	''' <summary>
	''' Same attach logic for prescriptions: the added tblVerordnungen item gets this object as its
	''' tblfachdienste.
	''' </summary>
	Private Sub attach_tblVerordnungen(ByVal entity As tblVerordnungen)
		Me.SendPropertyChanging
		entity.tblfachdienste = Me
	End Sub
	
	''' <summary>
	''' Removal from tblVerordnungen sets the item's reference to Nothing.
	''' </summary>
	Private Sub detach_tblVerordnungen(ByVal entity As tblVerordnungen)
		Me.SendPropertyChanging
		entity.tblfachdienste = Nothing
	End Sub
	#End Region
	
End Class

'''<summary>
'''Model for the tblKrankenkassen table
'''</summary>
<Table(Name:="dbo.tblKrankenkassen")> _
Public Class tblKrankenkassen
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	#Region "Fields and Properties"
	''' <summary>
	''' A separate shared instance for this class, used the same way: one empty-named argument for
	''' all PropertyChanging raises.
	''' </summary>
	Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Identity primary key, generated by the database and synced back on insert, like fdiid.
	''' </summary>
	Private _gkvid As Integer
	
	Private _gkvName As String
	
	Private _gkvStrasse As String
	
	Private _gkvPLZ As String
	
	Private _gkvOrt As String
	
	Private _gkvTelefon As String
	
	Private _gkvFax As String
	
	Private _gkvEmail As String
	
	Private _gkvNameASP As String
	
	Private _gkvTelefonASP As String
	
	Private _gkvFaxASP As String
	
	Private _gkvEmailASP As String
	
	Private _gkvURL As String
	
	Private _gkvBetriebsNummer As String
	
	Private _gkvBetriebsNummerOst As String
	
	Private _gkvKommentar As String
	
	''' <summary>
	''' Nullable active flag, so an unknown state (Nothing) is kept apart from False.
	''' </summary>
	Private _gkvaktiv As Nullable(Of Boolean)
	
	''' <summary>
	''' Back-reference collection of patients whose pat_gkvid matches gkvid, created in New with its
	''' callbacks.
	''' </summary>
	Private _tblPatienten As EntitySet(Of tblPatienten)
	
	'''<summary>
    '''Column: gkvid
    '''</summary>
	<Column(Storage:="_gkvid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property gkvid() As Integer
		Get
			Return Me._gkvid
		End Get
		Set(ByVal value As Integer)
			' An unchanged key raises no events and leaves the entity unmodified.
			If ((Me._gkvid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._gkvid = value
				Me.SendPropertyChanged("gkvid")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvName
    '''</summary>
	<Column(Storage:="_gkvName", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvName() As String
		Get
			Return Me._gkvName
		End Get
		Set(ByVal value As String)
			' Null-tolerant, case-sensitive comparison; the same pattern is used in every string
			' setter below.
			If (String.Equals(Me._gkvName, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvName = value
				Me.SendPropertyChanged("gkvName")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvStrasse
    '''</summary>
	<Column(Storage:="_gkvStrasse", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvStrasse() As String
		Get
			Return Me._gkvStrasse
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvStrasse, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvStrasse = value
				Me.SendPropertyChanged("gkvStrasse")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvPLZ
    '''</summary>
	<Column(Storage:="_gkvPLZ", DbType:="VarChar(10)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvPLZ() As String
		Get
			Return Me._gkvPLZ
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvPLZ, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvPLZ = value
				Me.SendPropertyChanged("gkvPLZ")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvOrt
    '''</summary>
	<Column(Storage:="_gkvOrt", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvOrt() As String
		Get
			Return Me._gkvOrt
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvOrt, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvOrt = value
				Me.SendPropertyChanged("gkvOrt")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvTelefon
    '''</summary>
	<Column(Storage:="_gkvTelefon", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvTelefon() As String
		Get
			Return Me._gkvTelefon
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvTelefon, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvTelefon = value
				Me.SendPropertyChanged("gkvTelefon")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvFax
    '''</summary>
	<Column(Storage:="_gkvFax", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvFax() As String
		Get
			Return Me._gkvFax
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvFax, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvFax = value
				Me.SendPropertyChanged("gkvFax")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvEmail
    '''</summary>
	<Column(Storage:="_gkvEmail", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvEmail() As String
		Get
			Return Me._gkvEmail
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvEmail, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvEmail = value
				Me.SendPropertyChanged("gkvEmail")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvNameASP
    '''</summary>
	<Column(Storage:="_gkvNameASP", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvNameASP() As String
		Get
			Return Me._gkvNameASP
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvNameASP, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvNameASP = value
				Me.SendPropertyChanged("gkvNameASP")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvTelefonASP
    '''</summary>
	<Column(Storage:="_gkvTelefonASP", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvTelefonASP() As String
		Get
			Return Me._gkvTelefonASP
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvTelefonASP, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvTelefonASP = value
				Me.SendPropertyChanged("gkvTelefonASP")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvFaxASP
    '''</summary>
	<Column(Storage:="_gkvFaxASP", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvFaxASP() As String
		Get
			Return Me._gkvFaxASP
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvFaxASP, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvFaxASP = value
				Me.SendPropertyChanged("gkvFaxASP")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvEmailASP
    '''</summary>
	<Column(Storage:="_gkvEmailASP", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvEmailASP() As String
		Get
			Return Me._gkvEmailASP
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvEmailASP, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvEmailASP = value
				Me.SendPropertyChanged("gkvEmailASP")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvURL
    '''</summary>
	<Column(Storage:="_gkvURL", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvURL() As String
		Get
			Return Me._gkvURL
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvURL, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvURL = value
				Me.SendPropertyChanged("gkvURL")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvBetriebsNummer
    '''</summary>
	<Column(Storage:="_gkvBetriebsNummer", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvBetriebsNummer() As String
		Get
			Return Me._gkvBetriebsNummer
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvBetriebsNummer, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvBetriebsNummer = value
				Me.SendPropertyChanged("gkvBetriebsNummer")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvBetriebsNummerOst
    '''</summary>
	<Column(Storage:="_gkvBetriebsNummerOst", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvBetriebsNummerOst() As String
		Get
			Return Me._gkvBetriebsNummerOst
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvBetriebsNummerOst, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvBetriebsNummerOst = value
				Me.SendPropertyChanged("gkvBetriebsNummerOst")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvKommentar
    '''</summary>
	<Column(Storage:="_gkvKommentar", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvKommentar() As String
		Get
			Return Me._gkvKommentar
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._gkvKommentar, value) = false) Then
				Me.SendPropertyChanging
				Me._gkvKommentar = value
				Me.SendPropertyChanged("gkvKommentar")
			End If
		End Set
	End Property
	
	'''<summary>
    '''Column: gkvaktiv
    '''</summary>
	<Column(Storage:="_gkvaktiv", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property gkvaktiv() As Nullable(Of Boolean)
		Get
			Return Me._gkvaktiv
		End Get
		Set(ByVal value As Nullable(Of Boolean))
			' Nullable equality: Nothing against Nothing is no change, Nothing against False is a
			' change.
			If (Me._gkvaktiv.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._gkvaktiv = value
				Me.SendPropertyChanged("gkvaktiv")
			End If
		End Set
	End Property
	
	'''<summary>
    '''BackReference to the tblPatienten entity (FK: pat_gkvid)
    '''</summary>
	<Association(Name:="tblKrankenkassen_tblPatienten", Storage:="_tblPatienten", ThisKey:="gkvid", OtherKey:="pat_gkvid")>  _
	Public Property tblPatienten() As EntitySet(Of tblPatienten)
		Get
			Return Me._tblPatienten
		End Get
		Set(value As EntitySet(Of tblPatienten))
			' Assign refills the existing set, so the attach/detach callbacks created in New stay
			' in effect.
			Me._tblPatienten.Assign(value)
		End Set
	End Property
	#End Region
	
	#Region "Standard Code of L2SEntitySupport"
	''' <summary>
	''' Only the patient collection needs setting up; this class has no EntityRef fields to reset.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
	End Sub
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Fires only when a handler is attached, passing the shared empty-named arguments.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging() 
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If 
	End Sub
	
	''' <summary>
	''' Creates new arguments per call so listeners receive the changed property's name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String) 
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If 
	End Sub
	
	''' <summary>
	''' Called when a patient is added to tblPatienten; it sets that patient's tblKrankenkassen to
	''' this object, keeping both sides of the relation consistent.
	''' </summary>
	Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblKrankenkassen = Me
	End Sub
	
	''' <summary>
	''' Called when a patient is removed; clearing the patient's reference detaches it from this
	''' health insurer.
	''' </summary>
	Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblKrankenkassen = Nothing
	End Sub
	#End Region
	
End Class
