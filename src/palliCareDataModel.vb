' LINQ to SQL entity classes that map two tables and one view to objects. tblSymptomeEvaluation
' holds one evaluation row with integer scores, free text, a date and three optional keys pointing
' at a patient, a cycle and a prescription. Its association properties keep each key field in step
' with the matching related object, and keep the related object's collection in step too.
' tblAngehoerigenBeziehung owns a set of tblAngehoerige and sets their back reference through
' attach and detach callbacks. In both tables, every setter raises PropertyChanging before writing
' and PropertyChanged after, which lets a DataContext record the original values for change
' tracking; viwAngehoerige maps its columns without any notification.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel



''' <summary>
''' Maps one row of dbo.tblSymptomeEvaluation. The three EntityRef fields and the three nullable key
''' fields describe the same links, so changes to a link should go through the association
''' properties, which update both.
''' </summary>
<Table(Name:="dbo.tblSymptomeEvaluation")>  _
Public Class tblSymptomeEvaluation
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' A single shared instance is reused for every PropertyChanging event, because the changing
	''' notification here never names the property; only PropertyChanged carries a name.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ksgid As Integer
	
	''' <summary>
	''' Holds the raw key of the linked tblVerordnungsZyklen row. The tblVerordnungsZyklen setter
	''' writes it directly; the ksg_vozid setter may only change it while no related object is
	''' loaded or assigned.
	''' </summary>
	Private _ksg_vozid As System.Nullable(Of Integer)
	
	Private _ksg_voiid As System.Nullable(Of Integer)
	
	Private _ksg_patid As System.Nullable(Of Integer)
	
	Private _ksgUroGenitalSymptomatik As Integer
	
	Private _ksgUlzerWundenTumore As Integer
	
	Private _ksgSchmerzSymptomatik As Integer
	
	Private _ksgRespiratKardialSymptomatik As Integer
	
	Private _ksgNeuroPsychoSymptomatik As Integer
	
	Private _ksgGastroSymptomatik As Integer
	
	Private _ksgSonstigeSymptomatik As Integer
	
	Private _ksgSonstiges As String
	
	Private _ksgEthikKonflikte As Integer
	
	Private _ksgsozialRechtlProbleme As Integer
	
	Private _ksgUnterstBezugssystem As Integer
	
	Private _ksgKrisePatient As Integer
	
	Private _ksgSymptomBeschreibung As String
	
	Private _ksgDatum As System.Nullable(Of Date)
	
	Private _ksgUser As String
	
	''' <summary>
	''' Each EntityRef holds the related object once it has been loaded or assigned; its
	''' HasLoadedOrAssignedValue flag decides whether the matching key property may still be set
	''' directly.
	''' </summary>
	Private _tblPatienten As EntityRef(Of tblPatienten)
	
	Private _tblVerordnungsZyklen As EntityRef(Of tblVerordnungsZyklen)
	
	Private _tblverordnungen As EntityRef(Of tblVerordnungen)
	
	''' <summary>
	''' Creates empty references so that every HasLoadedOrAssignedValue flag starts false; until an
	''' association is touched, the key properties can be set freely.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._tblPatienten = New EntityRef(Of tblPatienten)()
		Me._tblVerordnungsZyklen = New EntityRef(Of tblVerordnungsZyklen)()
		Me._tblverordnungen = New EntityRef(Of tblVerordnungen)()
	End Sub
	
	''' <summary>
	''' Identity column: the database generates the value, and AutoSync.OnInsert reads it back into
	''' _ksgid after an insert, so a new instance shows 0 until it is submitted.
	''' </summary>
	<Column(Storage:="_ksgid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ksgid() As Integer
		Get
			Return Me._ksgid
		End Get
		Set
			' Returning early on an equal value means reassigning the same number raises no events
			' and does not mark the entity as changed.
			If ((Me._ksgid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgid = value
				Me.SendPropertyChanged("ksgid")
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.WhenChanged includes this column in the optimistic-concurrency check of an
	''' UPDATE only when the member was changed on this instance.
	''' </summary>
	<Column(Storage:="_ksg_vozid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksg_vozid() As System.Nullable(Of Integer)
		Get
			Return Me._ksg_vozid
		End Get
		Set
			' Nullable Equals treats two empty values as equal and an empty value as unequal to
			' any number, so setting Nothing over Nothing is a no-op.
			If (Me._ksg_vozid.Equals(value) = false) Then
				' Once the cycle object is loaded or assigned, changing only the key would leave
				' the object and the key pointing at different rows, so this throws; assign
				' tblVerordnungsZyklen instead.
				If Me._tblVerordnungsZyklen.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				' The order matters: PropertyChanging must fire while the old value is still
				' stored so a tracker can snapshot it, and PropertyChanged fires only after the
				' write.
				Me.SendPropertyChanging
				Me._ksg_vozid = value
				Me.SendPropertyChanged("ksg_vozid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksg_voiid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksg_voiid() As System.Nullable(Of Integer)
		Get
			Return Me._ksg_voiid
		End Get
		Set
			If (Me._ksg_voiid.Equals(value) = false) Then
				' Same guard as for ksg_vozid, tied to the prescription reference: after
				' _tblverordnungen is loaded or assigned, the key can only change through the
				' tblVerordnungen property.
				If Me._tblverordnungen.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ksg_voiid = value
				Me.SendPropertyChanged("ksg_voiid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksg_patid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksg_patid() As System.Nullable(Of Integer)
		Get
			Return Me._ksg_patid
		End Get
		Set
			If (Me._ksg_patid.Equals(value) = false) Then
				' Same guard for the patient link; after tblPatienten is loaded or assigned, set
				' the patient object rather than this key.
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ksg_patid = value
				Me.SendPropertyChanged("ksg_patid")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NOT NULL integer score; a new instance carries 0 here until a value is set, and that 0 is
	''' what gets inserted.
	''' </summary>
	<Column(Storage:="_ksgUroGenitalSymptomatik", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgUroGenitalSymptomatik() As Integer
		Get
			Return Me._ksgUroGenitalSymptomatik
		End Get
		Set
			If ((Me._ksgUroGenitalSymptomatik = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgUroGenitalSymptomatik = value
				Me.SendPropertyChanged("ksgUroGenitalSymptomatik")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgUlzerWundenTumore", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgUlzerWundenTumore() As Integer
		Get
			Return Me._ksgUlzerWundenTumore
		End Get
		Set
			If ((Me._ksgUlzerWundenTumore = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgUlzerWundenTumore = value
				Me.SendPropertyChanged("ksgUlzerWundenTumore")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgSchmerzSymptomatik", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgSchmerzSymptomatik() As Integer
		Get
			Return Me._ksgSchmerzSymptomatik
		End Get
		Set
			If ((Me._ksgSchmerzSymptomatik = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgSchmerzSymptomatik = value
				Me.SendPropertyChanged("ksgSchmerzSymptomatik")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgRespiratKardialSymptomatik", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgRespiratKardialSymptomatik() As Integer
		Get
			Return Me._ksgRespiratKardialSymptomatik
		End Get
		Set
			If ((Me._ksgRespiratKardialSymptomatik = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgRespiratKardialSymptomatik = value
				Me.SendPropertyChanged("ksgRespiratKardialSymptomatik")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgNeuroPsychoSymptomatik", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgNeuroPsychoSymptomatik() As Integer
		Get
			Return Me._ksgNeuroPsychoSymptomatik
		End Get
		Set
			If ((Me._ksgNeuroPsychoSymptomatik = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgNeuroPsychoSymptomatik = value
				Me.SendPropertyChanged("ksgNeuroPsychoSymptomatik")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgGastroSymptomatik", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgGastroSymptomatik() As Integer
		Get
			Return Me._ksgGastroSymptomatik
		End Get
		Set
			If ((Me._ksgGastroSymptomatik = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgGastroSymptomatik = value
				Me.SendPropertyChanged("ksgGastroSymptomatik")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgSonstigeSymptomatik", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgSonstigeSymptomatik() As Integer
		Get
			Return Me._ksgSonstigeSymptomatik
		End Get
		Set
			If ((Me._ksgSonstigeSymptomatik = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgSonstigeSymptomatik = value
				Me.SendPropertyChanged("ksgSonstigeSymptomatik")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The VarChar(255) length is only declared for mapping; this setter does not check or cut the
	''' string.
	''' </summary>
	<Column(Storage:="_ksgSonstiges", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgSonstiges() As String
		Get
			Return Me._ksgSonstiges
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side, so comparing against an
			' unset field cannot throw.
			If (String.Equals(Me._ksgSonstiges, value) = false) Then
				Me.SendPropertyChanging
				Me._ksgSonstiges = value
				Me.SendPropertyChanged("ksgSonstiges")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgEthikKonflikte", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgEthikKonflikte() As Integer
		Get
			Return Me._ksgEthikKonflikte
		End Get
		Set
			If ((Me._ksgEthikKonflikte = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgEthikKonflikte = value
				Me.SendPropertyChanged("ksgEthikKonflikte")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgsozialRechtlProbleme", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgsozialRechtlProbleme() As Integer
		Get
			Return Me._ksgsozialRechtlProbleme
		End Get
		Set
			If ((Me._ksgsozialRechtlProbleme = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgsozialRechtlProbleme = value
				Me.SendPropertyChanged("ksgsozialRechtlProbleme")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgUnterstBezugssystem", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgUnterstBezugssystem() As Integer
		Get
			Return Me._ksgUnterstBezugssystem
		End Get
		Set
			If ((Me._ksgUnterstBezugssystem = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgUnterstBezugssystem = value
				Me.SendPropertyChanged("ksgUnterstBezugssystem")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgKrisePatient", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgKrisePatient() As Integer
		Get
			Return Me._ksgKrisePatient
		End Get
		Set
			If ((Me._ksgKrisePatient = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ksgKrisePatient = value
				Me.SendPropertyChanged("ksgKrisePatient")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgSymptomBeschreibung", DbType:="VarChar(8000) ", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgSymptomBeschreibung() As String
		Get
			Return Me._ksgSymptomBeschreibung
		End Get
		Set
			If (String.Equals(Me._ksgSymptomBeschreibung, value) = false) Then
				Me.SendPropertyChanging
				Me._ksgSymptomBeschreibung = value
				Me.SendPropertyChanged("ksgSymptomBeschreibung")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable date: Nothing is stored as SQL NULL, and Equals compares both presence and value.
	''' </summary>
	<Column(Storage:="_ksgDatum", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgDatum() As System.Nullable(Of Date)
		Get
			Return Me._ksgDatum
		End Get
		Set
			If (Me._ksgDatum.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ksgDatum = value
				Me.SendPropertyChanged("ksgDatum")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ksgUser", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property ksgUser() As String
		Get
			Return Me._ksgUser
		End Get
		Set
			If (String.Equals(Me._ksgUser, value) = false) Then
				Me.SendPropertyChanging
				Me._ksgUser = value
				Me.SendPropertyChanged("ksgUser")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Many-to-one link to the patient: ksg_patid on this row matches patid on tblPatienten, and
	''' this side holds the foreign key.
	''' </summary>
	<Association(Name:="tblPatienten_tblSymptomeEvaluation", Storage:="_tblPatienten", ThisKey:="ksg_patid", OtherKey:="patid", IsForeignKey:=true)>  _
	Public Property tblPatienten() As tblPatienten
		Get
			Return Me._tblPatienten.Entity
		End Get
		Set
			Dim previousValue As tblPatienten = Me._tblPatienten.Entity
			' The setter proceeds when the object differs, or when the reference was never loaded
			' or assigned; the second case lets a first assignment of Nothing still mark the
			' reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The old patient is unlinked first. The reference is cleared before Remove, so
				' anything that Remove triggers sees no previous value here and does not unlink a
				' second time.
				If (Not (previousValue) Is Nothing) Then
					Me._tblPatienten.Entity = Nothing
					previousValue.tblSymptomeEvaluation.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If (Not (value) Is Nothing) Then
					' Adding to the new patient's collection keeps the other side of the link
					' consistent with this reference without a separate call.
					value.tblSymptomeEvaluation.Add(Me)
					' The key is copied into the field directly, not through ksg_patid, whose
					' setter would throw now that the reference has a value. For example,
					' assigning a patient whose patid is 42 leaves both ksg_patid and the
					' reference at that row.
					Me._ksg_patid = value.patid
				Else
					' Assigning Nothing to a Nullable(Of Integer) leaves it without a value, which
					' is stored as NULL, not as 0.
					Me._ksg_patid = Nothing
				End If
				Me.SendPropertyChanged("tblPatienten")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Many-to-one link to the cycle via ksg_vozid and vozID; it follows the same steps as
	''' tblPatienten: unlink the old object, link the new one, then copy vozID into _ksg_vozid or
	''' clear it.
	''' </summary>
	<Association(Name:="tblVerordnungsZyklen_tblSymptomeEvaluation", Storage:="_tblVerordnungsZyklen", ThisKey:="ksg_vozid", OtherKey:="vozID", IsForeignKey:=true)>  _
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
					Me._tblVerordnungsZyklen.Entity = Nothing
					previousValue.tblSymptomeEvaluation.Remove(Me)
				End If
				Me._tblVerordnungsZyklen.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblSymptomeEvaluation.Add(Me)
					Me._ksg_vozid = value.vozID
				Else
					Me._ksg_vozid = Nothing
				End If
				Me.SendPropertyChanged("tblVerordnungsZyklen")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Many-to-one link to the prescription via ksg_voiid and voiid, with the same unlink, link and
	''' key-copy steps; the backing field is spelled _tblverordnungen.
	''' </summary>
	<Association(Name:="tblVerordnungen_tblSymptomeEvaluation", Storage:="_tblverordnungen", ThisKey:="ksg_voiid", OtherKey:="voiid", IsForeignKey:=true)>  _
	Public Property tblVerordnungen() As tblVerordnungen
		Get
			Return Me._tblverordnungen.Entity
		End Get
		Set
			Dim previousValue As tblVerordnungen = Me._tblverordnungen.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblverordnungen.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblverordnungen.Entity = Nothing
					previousValue.tblSymptomeEvaluation.Remove(Me)
				End If
				Me._tblverordnungen.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblSymptomeEvaluation.Add(Me)
					Me._ksg_voiid = value.voiid
				Else
					Me._ksg_voiid = Nothing
				End If
				Me.SendPropertyChanged("tblVerordnungen")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the backing delegate that VB creates for the event; checking it
	''' skips raising when nothing is subscribed.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, tblSymptomeEvaluation.emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the changing event, this creates new arguments on each call, because each call
	''' carries the name of the property that changed.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Maps dbo.tblAngehoerigenBeziehung, a lookup row with text and an active flag. It is the one side
''' of a one-to-many link to tblAngehoerige through ang_astid.
''' </summary>
<Table(Name:="dbo.tblAngehoerigenBeziehung")>  _
Public Class tblAngehoerigenBeziehung
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _astid As Integer
	
	Private _astText As String
	
	Private _astaktiv As System.Nullable(Of Boolean)
	
	''' <summary>
	''' The collection of tblAngehoerige rows whose ang_astid matches astid; it calls back into this
	''' class whenever an item is added or removed.
	''' </summary>
	Private _tblAngehoerige As EntitySet(Of tblAngehoerige)
	
	Public Sub New()
		MyBase.New
		' The two delegates run for each item added to or removed from the set, which keeps each
		' child's back reference pointing at this row.
		Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
	End Sub
	
	''' <summary>
	''' Identity primary key, filled from the database on insert; the tblAngehoerige association
	''' uses it as ThisKey.
	''' </summary>
	<Column(Storage:="_astid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property astid() As Integer
		Get
			Return Me._astid
		End Get
		Set
			If ((Me._astid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._astid = value
				Me.SendPropertyChanged("astid")
			End If
		End Set
	End Property
	
	<Column(Storage:="_astText", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property astText() As String
		Get
			Return Me._astText
		End Get
		Set
			If (String.Equals(Me._astText, value) = false) Then
				Me.SendPropertyChanging
				Me._astText = value
				Me.SendPropertyChanged("astText")
			End If
		End Set
	End Property
	
	<Column(Storage:="_astaktiv", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)>  _
	Public Property astaktiv() As System.Nullable(Of Boolean)
		Get
			Return Me._astaktiv
		End Get
		Set
			' Nullable Boolean, so Nothing, True and False are three distinct states, and only a
			' real change notifies.
			If (Me._astaktiv.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._astaktiv = value
				Me.SendPropertyChanged("astaktiv")
			End If
		End Set
	End Property
	
	<Association(Name:="tblAngehoerigenBeziehung_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="astid", OtherKey:="ang_astid")>  _
	Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
		Get
			Return Me._tblAngehoerige
		End Get
		Set
			' Assign replaces the contents with the given items, and the attach and detach
			' callbacks run for the items that enter and leave.
			Me._tblAngehoerige.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, tblAngehoerigenBeziehung.emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Marks this parent as changing, then sets the child's back reference so the child's own
	''' foreign key follows this row.
	''' </summary>
	Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging
		entity.tblAngehoerigenBeziehung = Me
	End Sub
	
	Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
		' PropertyChanging is raised on the parent before the child's reference is cleared,
		' matching the notify-before-write order of the other setters.
		Me.SendPropertyChanging
		entity.tblAngehoerigenBeziehung = Nothing
	End Sub
End Class

''' <summary>
''' Maps the view dbo.viwAngehoerige. It implements neither notification interface and declares no
''' primary key, so its setters write fields without notifying anything.
''' </summary>
<Table(Name:="dbo.viwAngehoerige")>  _
Public Class viwAngehoerige
	
	Private _perName As String
	
	Private _perOrt As String
	
	Private _perRolle As String
	
	Private _ang_patid As Integer
	
	Private _ang_astid As System.Nullable(Of Integer)
	
	Private _ang_Perid As System.Nullable(Of Integer)
	
	Private _angid As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The declared length is kept as mapped and is not checked in this setter.
	''' </summary>
	<Column(Storage:="_perName", DbType:="VarChar(1257)")>  _
	Public Property perName() As String
		Get
			Return Me._perName
		End Get
		Set
			' As in every setter of this class, the comparison only skips redundant writes,
			' because there are no events to suppress.
			If (String.Equals(Me._perName, value) = false) Then
				Me._perName = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_perOrt", DbType:="VarChar(276)")>  _
	Public Property perOrt() As String
		Get
			Return Me._perOrt
		End Get
		Set
			If (String.Equals(Me._perOrt, value) = false) Then
				Me._perOrt = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_perRolle", DbType:="VarChar(255)")>  _
	Public Property perRolle() As String
		Get
			Return Me._perRolle
		End Get
		Set
			If (String.Equals(Me._perRolle, value) = false) Then
				Me._perRolle = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The only NOT NULL column in this view; a new instance holds 0 until a value is set.
	''' </summary>
	<Column(Storage:="_ang_patid", DbType:="Int NOT NULL")>  _
	Public Property ang_patid() As Integer
		Get
			Return Me._ang_patid
		End Get
		Set
			If ((Me._ang_patid = value)  _
						= false) Then
				Me._ang_patid = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ang_astid", DbType:="Int")>  _
	Public Property ang_astid() As System.Nullable(Of Integer)
		Get
			Return Me._ang_astid
		End Get
		Set
			If (Me._ang_astid.Equals(value) = false) Then
				Me._ang_astid = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ang_Perid", DbType:="Int")>  _
	Public Property ang_Perid() As System.Nullable(Of Integer)
		Get
			Return Me._ang_Perid
		End Get
		Set
			If (Me._ang_Perid.Equals(value) = false) Then
				Me._ang_Perid = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike the other tables' key columns, angid is nullable here, so rows read from the view may
	''' have no angid value.
	''' </summary>
	<Column(Storage:="_angid", DbType:="int")>  _
	Public Property angid() As System.Nullable(Of Integer)
		Get
			Return Me._angid
		End Get
		Set
			If (Me._angid.Equals(value) = false) Then
				Me._angid = value
			End If
		End Set
	End Property
End Class
