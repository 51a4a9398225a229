' Maps one row of dbo.tblVerordnungsZyklen to an object that LINQ to SQL can load, track and save.
' Each column has a private field and a property whose attribute names the column. Each foreign
' key has a scalar property and an EntityRef navigation property, and each child table is reached
' through an EntitySet collection. Every setter compares the old and new values, raises
' PropertyChanging before it writes and PropertyChanged after. Navigation setters keep both ends
' in step by moving this object between the parents' collections and copying the parent's key into
' the scalar field, and the attach and detach callbacks wired in the constructor do the same from
' the child side.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' The Table attribute binds the class to dbo.tblVerordnungsZyklen. Only members that carry Column
''' or Association attributes take part in the mapping, so the events and the notification helpers
''' further down are not mapped.
''' </summary>
<Table(Name:="dbo.tblVerordnungsZyklen")> _
Public Class tblVerordnungsZyklen
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every property and every object. Its empty property name tells
    ''' listeners only that something on the object is about to change, and reusing it avoids a new
    ''' allocation in each setter.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	''' <summary>
	''' Primary key produced by the IDENTITY column. It stays 0 on a new object until the insert has
	''' run and the generated value has been copied back.
	''' </summary>
	Private _vozID As Integer

	''' <summary>
	''' Plain Integer foreign key to the patient, so a case with no patient set holds 0 rather than
	''' NULL.
	''' </summary>
	Private _voz_patID As Integer

	Private _vozIstKH As System.Nullable(Of Boolean)

	''' <summary>
	''' NOT NULL date with no initializer, so a new object carries Date's default value until a
	''' start date is assigned.
	''' </summary>
	Private _vozDatumBeginn As Date

	Private _vozDatumEnde As System.Nullable(Of Date)

	Private _vozPflegestufeBeginn As System.Nullable(Of Integer)

	Private _vozPflegestufeBeginnBeantragt As System.Nullable(Of Boolean)

	Private _vozWunschIstSAPVZiel As System.Nullable(Of Boolean)

	Private _vozPatientenWunsch As String

	Private _vozStabilisierung As System.Nullable(Of Boolean)

	Private _vozKausalerTherapieEinsatz As System.Nullable(Of Boolean)

	Private _vozVerlegung As System.Nullable(Of Boolean)

	Private _vozAblaufVerordnung As System.Nullable(Of Boolean)

	Private _vozVerstorben As System.Nullable(Of Boolean)

	Private _vozGrundEndeSonstiges As String

	Private _vozPflegestufeEnde As System.Nullable(Of Integer)

	Private _vozPflegestufeEndeBeantragt As System.Nullable(Of Boolean)

	Private _vozVersorbenInSAPV As System.Nullable(Of Boolean)

	Private _vozVerstorbenImKH As System.Nullable(Of Boolean)

	Private _vozVerstorbenImHeim As System.Nullable(Of Boolean)

	Private _vozGrundDekompPat As System.Nullable(Of Boolean)

	Private _vozGrundDekompAng As System.Nullable(Of Boolean)

	Private _vozGrundWunschPatient As System.Nullable(Of Boolean)

	Private _vozWeitereAngaben As String

	Private _vozSterbeortNachWunsch As System.Nullable(Of Boolean)

	Private _vozPatWunschErfuellt As System.Nullable(Of Integer)

	Private _vozIstAbgeschlossen As System.Nullable(Of Boolean)

	Private _vozAbschlussUser As String

	''' <summary>
	''' This field and the three after it are foreign keys mirrored by EntityRef fields below. A
	''' value of Nothing is stored as NULL, and each setter refuses a change once its reference has
	''' been loaded or assigned.
	''' </summary>
	Private _voz_wosID As System.Nullable(Of Integer)

	Private _voz_mitID As System.Nullable(Of Integer)

	Private _voz_agsid As System.Nullable(Of Integer)

	Private _voz_dgaid As System.Nullable(Of Integer)

	''' <summary>
	''' Ordinary nullable flag with no matching reference, unlike its neighbours; its setter has no
	''' foreign-key guard.
	''' </summary>
	Private _vozGrundSonstiges As System.Nullable(Of Boolean)

	''' <summary>
	''' Foreign key behind tblPatientenWunschErfuellt. It is a separate column from
	''' _vozPatWunschErfuellt above, and only this one is tied to a reference.
	''' </summary>
	Private _voz_pweid As System.Nullable(Of Integer)

    Private _vozKeinSAPVBedarf As System.Nullable(Of Boolean)

    Private _vozPatientenWunschOhneAngabe As System.Nullable(Of Boolean)

    ' A new case holds the defaults of the database upgrade (INT NOT NULL Default 0, the answers
    ' Default 1, "unbekannt"): LINQ to SQL writes every column, an empty one as NULL.
    Private _vozPatientenWunschLevel As System.Nullable(Of Integer) = 0

    Private _vozPalliativeRehabilitation As System.Nullable(Of Integer) = 0

    Private _vozSymptomlinderung As System.Nullable(Of Integer) = 0

    Private _vozKeinKrankenhaus As System.Nullable(Of Integer) = 0

    Private _vozKeineLebensverlaengerndenMassnahmen As System.Nullable(Of Integer) = 0

    Private _vozInRuhegelassenwerden As System.Nullable(Of Integer) = 0

    Private _vozSelbstbestimmung As System.Nullable(Of Integer) = 0

    Private _vozUnterstuetzungBetreuungsnetz As System.Nullable(Of Integer) = 0

    Private _vozSicherungWohnumgebung As System.Nullable(Of Integer) = 0

    Private _vozPalliativmedizinPflege As System.Nullable(Of Integer) = 0

    ''' <summary>
    ''' This and the next field are foreign keys into tblAnswers, so a new case already points at
    ''' the answer row with key 1 until another answer is chosen.
    ''' </summary>
    Private _voz_ansIDErwartungenKongruent As System.Nullable(Of Integer) = 1

    Private _voz_ansIDErwartungenRealisierbar As System.Nullable(Of Integer) = 1

    ''' <summary>
    ''' No initializer, unlike the fields above, so a new case stores NULL here until a measure is
    ''' assigned.
    ''' </summary>
    Private _voz_masidTatsaechlich As System.Nullable(Of Integer)

	Private _vozPflegeGradBeginn As System.Nullable(Of Integer)

	Private _vozPflegeGradEnde As System.Nullable(Of Integer)

	Private _vozPflegeGradBeginnBeantragt As System.Nullable(Of Boolean)

	Private _vozPflegeGradEndeBeantragt As System.Nullable(Of Boolean)

	''' <summary>
	''' Child collections keyed on vozID. Each is created once in the constructor with its attach
	''' and detach callbacks and is never replaced, which is why the collection setters copy into it
	''' with Assign.
	''' </summary>
	Private _tblDiagnosenInVerordnungen As EntitySet(Of tblDiagnosenInVerordnungen)

	Private _tblSymptomeEvaluation As EntitySet(Of tblSymptomeEvaluation)

	Private _tblAngehoerige As EntitySet(Of tblAngehoerige)

	Private _tblBetreuungsnetzPatient As EntitySet(Of tblBetreuungsnetzPatient)

	Private _tblverordnungen As EntitySet(Of tblVerordnungen)

	Private _tblFallMitarbeiter As EntitySet(Of tblFallMitarbeiter)

	''' <summary>
	''' Parent references. Each EntityRef holds the loaded or assigned parent for one foreign-key
	''' field, and HasLoadedOrAssignedValue tells the setters whether that parent has been touched
	''' yet.
	''' </summary>
	Private _tblMitarbeiter As EntityRef(Of tblMitarbeiter)

	Private _tblPatienten As EntityRef(Of tblPatienten)

	Private _tblWohnsituationen As EntityRef(Of tblWohnsituationen)

	Private _tblARGEStatus As EntityRef(Of tblARGEStatus)

	Private _tblDiagnosearten As EntityRef(Of tblDiagnosearten)


	Private _tblPatientenWunschErfuellt As EntityRef(Of tblPatientenWunschErfuellt)

	''' <summary>
	''' Two references into the same tblAnswers table, one per answer column. The second is paired
	''' with the parent's tblVerordnungsZyklen1 collection so that the two links stay apart.
	''' </summary>
	Private _tblAnswers As EntityRef(Of tblAnswers)


	Private _tblAnswers1 As EntityRef(Of tblAnswers)

    Private _tblMassnahmen As EntityRef(Of tblMassnahmen)

	''' <summary>
	''' Raised through SendPropertyChanging before any mapped field or link changes; a change
	''' tracker listening here can record the old values first.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	''' <summary>
	''' Raised after a field is written, carrying the name of the property that changed.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


	''' <summary>
	''' Wires every child EntitySet to this object's attach and detach handlers, so adding or
	''' removing an item sets or clears its back-reference. Resetting each EntityRef structure to
	''' Nothing leaves it empty and unloaded, so the foreign-key setters accept changes until a
	''' parent is read or assigned.
	''' </summary>
	Public Sub New()

		Me._tblDiagnosenInVerordnungen = New EntitySet(Of tblDiagnosenInVerordnungen)(AddressOf Me.attach_tblDiagnosenInVerordnungen, AddressOf Me.detach_tblDiagnosenInVerordnungen)
		Me._tblSymptomeEvaluation = New EntitySet(Of tblSymptomeEvaluation)(AddressOf Me.attach_tblSymptomeEvaluation, AddressOf Me.detach_tblSymptomeEvaluation)
		Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
		Me._tblBetreuungsnetzPatient = New EntitySet(Of tblBetreuungsnetzPatient)(AddressOf Me.attach_tblBetreuungsnetzPatient, AddressOf Me.detach_tblBetreuungsnetzPatient)
		Me._tblverordnungen = New EntitySet(Of tblVerordnungen)(AddressOf Me.attach_tblverordnungen, AddressOf Me.detach_tblverordnungen)
		Me._tblFallMitarbeiter = New EntitySet(Of tblFallMitarbeiter)(AddressOf Me.attach_tblFallMitarbeiter, AddressOf Me.detach_tblFallMitarbeiter)
		Me._tblMitarbeiter = Nothing
		Me._tblPatienten = Nothing
		Me._tblWohnsituationen = Nothing
		Me._tblARGEStatus = Nothing
		Me._tblDiagnosearten = Nothing
		Me._tblPatientenWunschErfuellt = Nothing
		Me._tblAnswers = Nothing
		Me._tblAnswers1 = Nothing
		Me._tblMassnahmen = Nothing
	End Sub

	''' <summary>
	''' IsDbGenerated together with AutoSync.OnInsert means the database chooses this value and it
	''' is read back after the insert. A value set by hand on a new object is not used as the key.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
	Public Property vozID() As Integer
		Get
			Return Me._vozID
		End Get
		Set(ByVal value As Integer)
			' Only a real change raises the events, so assigning the current value again is
			' silent.
			If ((Me._vozID = value) _
						= False) Then
				SendPropertyChanging()
				Me._vozID = value
				SendPropertyChanged("vozID")
			End If
		End Set
	End Property

	''' <summary>
	''' WhenChanged puts this column into the optimistic-concurrency check of an UPDATE only when
	''' its value was changed on this object; untouched columns are not compared.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_patID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property voz_patID() As Integer
		Get
			Return Me._voz_patID
		End Get
		Set(ByVal value As Integer)
			If ((Me._voz_patID = value) _
						= False) Then
				' Once the patient reference has been read or assigned, the key has to follow it.
				' Changing the number alone would leave the two out of step, so the setter throws
				' before any event is raised; change the patient through tblPatienten instead.
				If Me._tblPatienten.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				SendPropertyChanging()
				Me._voz_patID = value
				SendPropertyChanged("voz_patID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozIstKH", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozIstKH() As System.Nullable(Of Boolean)
		Get
			Return Me._vozIstKH
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			' Nullable Equals treats two Nothing values as equal and Nothing as different from
			' False. Setting False on a column that holds NULL therefore counts as a change and
			' raises both events.
			If (Me._vozIstKH.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozIstKH = value
				SendPropertyChanged("vozIstKH")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozDatumBeginn", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozDatumBeginn() As Date
		Get
			Return Me._vozDatumBeginn
		End Get
		Set(ByVal value As Date)
			' Dates compare to the tick, so the same day with a different time of day counts as a
			' change and is written back.
			If ((Me._vozDatumBeginn = value) _
						= False) Then
				SendPropertyChanging()
				Me._vozDatumBeginn = value
				SendPropertyChanged("vozDatumBeginn")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozDatumEnde", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozDatumEnde() As System.Nullable(Of Date)
		Get
			Return Me._vozDatumEnde
		End Get
		Set(ByVal value As System.Nullable(Of Date))
			' An end date of Nothing is written as NULL. Going from a date to Nothing, or the
			' other way, fails the Equals test and raises the events.
			If (Me._vozDatumEnde.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozDatumEnde = value
				SendPropertyChanged("vozDatumEnde")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegestufeBeginn", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegestufeBeginn() As System.Nullable(Of Integer)
		Get
			Return Me._vozPflegestufeBeginn
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._vozPflegestufeBeginn.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegestufeBeginn = value
				SendPropertyChanged("vozPflegestufeBeginn")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegestufeBeginnBeantragt", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegestufeBeginnBeantragt() As System.Nullable(Of Boolean)
		Get
			Return Me._vozPflegestufeBeginnBeantragt
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozPflegestufeBeginnBeantragt.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegestufeBeginnBeantragt = value
				SendPropertyChanged("vozPflegestufeBeginnBeantragt")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozWunschIstSAPVZiel", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozWunschIstSAPVZiel() As System.Nullable(Of Boolean)
		Get
			Return Me._vozWunschIstSAPVZiel
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozWunschIstSAPVZiel.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozWunschIstSAPVZiel = value
				SendPropertyChanged("vozWunschIstSAPVZiel")
			End If
		End Set
	End Property

	''' <summary>
	''' The setter does not check the VarChar(1000) length; text that is too long is only rejected
	''' by the database when changes are submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPatientenWunsch", DbType:="VarChar(1000)", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPatientenWunsch() As String
		Get
			Return Me._vozPatientenWunsch
		End Get
		Set(ByVal value As String)
			' The shared String.Equals is ordinal and case-sensitive, and it treats Nothing and an
			' empty string as different. "abc" replaced by "ABC" counts as a change, and so does
			' Nothing replaced by "".
			If (String.Equals(Me._vozPatientenWunsch, value) = False) Then
				SendPropertyChanging()
				Me._vozPatientenWunsch = value
				SendPropertyChanged("vozPatientenWunsch")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozStabilisierung", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozStabilisierung() As System.Nullable(Of Boolean)
		Get
			Return Me._vozStabilisierung
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozStabilisierung.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozStabilisierung = value
				SendPropertyChanged("vozStabilisierung")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozKausalerTherapieEinsatz", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozKausalerTherapieEinsatz() As System.Nullable(Of Boolean)
		Get
			Return Me._vozKausalerTherapieEinsatz
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozKausalerTherapieEinsatz.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozKausalerTherapieEinsatz = value
				SendPropertyChanged("vozKausalerTherapieEinsatz")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozVerlegung", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozVerlegung() As System.Nullable(Of Boolean)
		Get
			Return Me._vozVerlegung
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozVerlegung.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozVerlegung = value
				SendPropertyChanged("vozVerlegung")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozAblaufVerordnung", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozAblaufVerordnung() As System.Nullable(Of Boolean)
		Get
			Return Me._vozAblaufVerordnung
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozAblaufVerordnung.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozAblaufVerordnung = value
				SendPropertyChanged("vozAblaufVerordnung")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozVerstorben", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozVerstorben() As System.Nullable(Of Boolean)
		Get
			Return Me._vozVerstorben
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozVerstorben.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozVerstorben = value
				SendPropertyChanged("vozVerstorben")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozGrundEndeSonstiges", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozGrundEndeSonstiges() As String
		Get
			Return Me._vozGrundEndeSonstiges
		End Get
		Set(ByVal value As String)
			' Same string comparison as above; the limit here is VarChar(100), again left to the
			' database.
			If (String.Equals(Me._vozGrundEndeSonstiges, value) = False) Then
				SendPropertyChanging()
				Me._vozGrundEndeSonstiges = value
				SendPropertyChanged("vozGrundEndeSonstiges")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegestufeEnde", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegestufeEnde() As System.Nullable(Of Integer)
		Get
			Return Me._vozPflegestufeEnde
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._vozPflegestufeEnde.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegestufeEnde = value
				SendPropertyChanged("vozPflegestufeEnde")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegestufeEndeBeantragt", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegestufeEndeBeantragt() As System.Nullable(Of Boolean)
		Get
			Return Me._vozPflegestufeEndeBeantragt
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozPflegestufeEndeBeantragt.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegestufeEndeBeantragt = value
				SendPropertyChanged("vozPflegestufeEndeBeantragt")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozVersorbenInSAPV", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozVersorbenInSAPV() As System.Nullable(Of Boolean)
		Get
			Return Me._vozVersorbenInSAPV
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozVersorbenInSAPV.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozVersorbenInSAPV = value
				SendPropertyChanged("vozVersorbenInSAPV")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozVerstorbenImKH", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozVerstorbenImKH() As System.Nullable(Of Boolean)
		Get
			Return Me._vozVerstorbenImKH
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozVerstorbenImKH.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozVerstorbenImKH = value
				SendPropertyChanged("vozVerstorbenImKH")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozVerstorbenImHeim", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozVerstorbenImHeim() As System.Nullable(Of Boolean)
		Get
			Return Me._vozVerstorbenImHeim
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozVerstorbenImHeim.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozVerstorbenImHeim = value
				SendPropertyChanged("vozVerstorbenImHeim")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozGrundDekompPat", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozGrundDekompPat() As System.Nullable(Of Boolean)
		Get
			Return Me._vozGrundDekompPat
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozGrundDekompPat.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozGrundDekompPat = value
				SendPropertyChanged("vozGrundDekompPat")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozGrundDekompAng", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozGrundDekompAng() As System.Nullable(Of Boolean)
		Get
			Return Me._vozGrundDekompAng
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozGrundDekompAng.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozGrundDekompAng = value
				SendPropertyChanged("vozGrundDekompAng")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozGrundWunschPatient", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozGrundWunschPatient() As System.Nullable(Of Boolean)
		Get
			Return Me._vozGrundWunschPatient
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozGrundWunschPatient.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozGrundWunschPatient = value
				SendPropertyChanged("vozGrundWunschPatient")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozWeitereAngaben", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozWeitereAngaben() As String
		Get
			Return Me._vozWeitereAngaben
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._vozWeitereAngaben, value) = False) Then
				SendPropertyChanging()
				Me._vozWeitereAngaben = value
				SendPropertyChanged("vozWeitereAngaben")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozSterbeortNachWunsch", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozSterbeortNachWunsch() As System.Nullable(Of Boolean)
		Get
			Return Me._vozSterbeortNachWunsch
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozSterbeortNachWunsch.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozSterbeortNachWunsch = value
				SendPropertyChanged("vozSterbeortNachWunsch")
			End If
		End Set
	End Property

	''' <summary>
	''' Int column with no reference in this class, so any number is accepted without a guard. The
	''' linked lookup goes through voz_pweid instead.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPatWunschErfuellt", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPatWunschErfuellt() As System.Nullable(Of Integer)
		Get
			Return Me._vozPatWunschErfuellt
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._vozPatWunschErfuellt.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPatWunschErfuellt = value
				SendPropertyChanged("vozPatWunschErfuellt")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozIstAbgeschlossen", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozIstAbgeschlossen() As System.Nullable(Of Boolean)
		Get
			Return Me._vozIstAbgeschlossen
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozIstAbgeschlossen.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozIstAbgeschlossen = value
				SendPropertyChanged("vozIstAbgeschlossen")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozAbschlussUser", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozAbschlussUser() As String
		Get
			Return Me._vozAbschlussUser
		End Get
		Set(ByVal value As String)
			' Free-text column without a reference; the VarChar(255) limit is checked only by the
			' database.
			If (String.Equals(Me._vozAbschlussUser, value) = False) Then
				SendPropertyChanging()
				Me._vozAbschlussUser = value
				SendPropertyChanged("vozAbschlussUser")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_wosID", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property voz_wosID() As System.Nullable(Of Integer)
		Get
			Return Me._voz_wosID
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._voz_wosID.Equals(value) = False) Then
				' Throws once tblWohnsituationen has been read or assigned. After that point, set
				' the reference itself, which writes this key directly without going through this
				' setter.
				If Me._tblWohnsituationen.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				SendPropertyChanging()
				Me._voz_wosID = value
				SendPropertyChanged("voz_wosID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_mitID", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property voz_mitID() As System.Nullable(Of Integer)
		Get
			Return Me._voz_mitID
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._voz_mitID.Equals(value) = False) Then
				' Same guard for the staff reference. A case loaded from the database whose
				' tblMitarbeiter was already read can only be reassigned through tblMitarbeiter.
				If Me._tblMitarbeiter.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				SendPropertyChanging()
				Me._voz_mitID = value
				SendPropertyChanged("voz_mitID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_agsid", DbType:="INT NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property voz_agsid() As System.Nullable(Of Integer)
		Get
			Return Me._voz_agsid
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._voz_agsid.Equals(value) = False) Then
				' The check runs before SendPropertyChanging, so a refused change leaves no
				' half-announced edit behind.
				If Me._tblARGEStatus.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				SendPropertyChanging()
				Me._voz_agsid = value
				SendPropertyChanged("voz_agsid")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_dgaid", DbType:="INT NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property voz_dgaid() As System.Nullable(Of Integer)
		Get
			Return Me._voz_dgaid
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._voz_dgaid.Equals(value) = False) Then
				' Same rule for the diagnosis type reference: change the key only while
				' tblDiagnosearten is still untouched.
				If Me._tblDiagnosearten.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				SendPropertyChanging()
				Me._voz_dgaid = value
				SendPropertyChanged("voz_dgaid")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozGrundSonstiges", DbType:="BIT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozGrundSonstiges() As System.Nullable(Of Boolean)
		Get
			Return Me._vozGrundSonstiges
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozGrundSonstiges.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozGrundSonstiges = value
				SendPropertyChanged("vozGrundSonstiges")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_pweid", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property voz_pweid() As System.Nullable(Of Integer)
		Get
			Return Me._voz_pweid
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._voz_pweid.Equals(value) = False) Then
				' Guard for the tblPatientenWunschErfuellt reference; the key and the reference
				' must name the same row when changes are submitted.
				If Me._tblPatientenWunschErfuellt.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				SendPropertyChanging()
				Me._voz_pweid = value
				SendPropertyChanged("voz_pweid")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozKeinSAPVBedarf", DbType:="BIT Null", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozKeinSAPVBedarf() As System.Nullable(Of Boolean)
		Get
			Return Me._vozKeinSAPVBedarf
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozKeinSAPVBedarf.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozKeinSAPVBedarf = value
				SendPropertyChanged("vozKeinSAPVBedarf")
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPatientenWunschOhneAngabe", DbType:="BIT Null", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozPatientenWunschOhneAngabe() As System.Nullable(Of Boolean)
        Get
            Return Me._vozPatientenWunschOhneAngabe
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._vozPatientenWunschOhneAngabe.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozPatientenWunschOhneAngabe = value
                SendPropertyChanged("vozPatientenWunschOhneAngabe")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPatientenWunschLevel", DbType:="INT ", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozPatientenWunschLevel() As System.Nullable(Of Integer)
        Get
            Return Me._vozPatientenWunschLevel
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' This and the following Int answers start at 0 from their field initializers. Setting
            ' one back to Nothing is a change and stores NULL.
            If (Me._vozPatientenWunschLevel.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozPatientenWunschLevel = value
                SendPropertyChanged("vozPatientenWunschLevel")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPalliativeRehabilitation", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozPalliativeRehabilitation() As System.Nullable(Of Integer)
        Get
            Return Me._vozPalliativeRehabilitation
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozPalliativeRehabilitation.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozPalliativeRehabilitation = value
                SendPropertyChanged("vozPalliativeRehabilitation")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozSymptomlinderung", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozSymptomlinderung() As System.Nullable(Of Integer)
        Get
            Return Me._vozSymptomlinderung
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozSymptomlinderung.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozSymptomlinderung = value
                SendPropertyChanged("vozSymptomlinderung")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozKeinKrankenhaus", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozKeinKrankenhaus() As System.Nullable(Of Integer)
        Get
            Return Me._vozKeinKrankenhaus
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozKeinKrankenhaus.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozKeinKrankenhaus = value
                SendPropertyChanged("vozKeinKrankenhaus")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozKeineLebensverlaengerndenMassnahmen", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozKeineLebensverlaengerndenMassnahmen() As System.Nullable(Of Integer)
        Get
            Return Me._vozKeineLebensverlaengerndenMassnahmen
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozKeineLebensverlaengerndenMassnahmen.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozKeineLebensverlaengerndenMassnahmen = value
                SendPropertyChanged("vozKeineLebensverlaengerndenMassnahmen")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozInRuhegelassenwerden", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozInRuhegelassenwerden() As System.Nullable(Of Integer)
        Get
            Return Me._vozInRuhegelassenwerden
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozInRuhegelassenwerden.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozInRuhegelassenwerden = value
                SendPropertyChanged("vozInRuhegelassenwerden")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozSelbstbestimmung", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozSelbstbestimmung() As System.Nullable(Of Integer)
        Get
            Return Me._vozSelbstbestimmung
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozSelbstbestimmung.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozSelbstbestimmung = value
                SendPropertyChanged("vozSelbstbestimmung")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozUnterstuetzungBetreuungsnetz", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozUnterstuetzungBetreuungsnetz() As System.Nullable(Of Integer)
        Get
            Return Me._vozUnterstuetzungBetreuungsnetz
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozUnterstuetzungBetreuungsnetz.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozUnterstuetzungBetreuungsnetz = value
                SendPropertyChanged("vozUnterstuetzungBetreuungsnetz")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozSicherungWohnumgebung", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozSicherungWohnumgebung() As System.Nullable(Of Integer)
        Get
            Return Me._vozSicherungWohnumgebung
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozSicherungWohnumgebung.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozSicherungWohnumgebung = value
                SendPropertyChanged("vozSicherungWohnumgebung")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPalliativmedizinPflege", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property vozPalliativmedizinPflege() As System.Nullable(Of Integer)
        Get
            Return Me._vozPalliativmedizinPflege
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._vozPalliativmedizinPflege.Equals(value) = False) Then
                SendPropertyChanging()
                Me._vozPalliativmedizinPflege = value
                SendPropertyChanged("vozPalliativmedizinPflege")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_ansIDErwartungenKongruent", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property voz_ansIDErwartungenKongruent() As System.Nullable(Of Integer)
        Get
            Return Me._voz_ansIDErwartungenKongruent
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._voz_ansIDErwartungenKongruent.Equals(value) = False) Then
                ' Starts at 1 for a new case. To point at another answer, set this number before
                ' tblAnswers is touched, or assign tblAnswers, which writes this field itself.
                If Me._tblAnswers.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                Me._voz_ansIDErwartungenKongruent = value
                SendPropertyChanged("voz_ansIDErwartungenKongruent")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_ansIDErwartungenRealisierbar", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property voz_ansIDErwartungenRealisierbar() As System.Nullable(Of Integer)
        Get
            Return Me._voz_ansIDErwartungenRealisierbar
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._voz_ansIDErwartungenRealisierbar.Equals(value) = False) Then
                ' Guarded by tblAnswers1, not tblAnswers: each answer column has its own
                ' reference, so changing one key never trips the other's guard.
                If Me._tblAnswers1.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                Me._voz_ansIDErwartungenRealisierbar = value
                SendPropertyChanged("voz_ansIDErwartungenRealisierbar")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_voz_masidTatsaechlich", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property voz_masidTatsaechlich() As System.Nullable(Of Integer)
        Get
            Return Me._voz_masidTatsaechlich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._voz_masidTatsaechlich.Equals(value) = False) Then
                ' Guard for the measure reference. Until tblMassnahmen is read or assigned the
                ' number can change freely, starting from NULL on a new case.
                If Me._tblMassnahmen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                Me._voz_masidTatsaechlich = value
                SendPropertyChanged("voz_masidTatsaechlich")
            End If
        End Set
    End Property

	''' <summary>
	''' This and the next three properties are separate columns from the Pflegestufe ones above; the
	''' class keeps no link between the two sets.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegeGradBeginn", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegeGradBeginn() As System.Nullable(Of Integer)
		Get
			Return Me._vozPflegeGradBeginn
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._vozPflegeGradBeginn.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegeGradBeginn = value
				SendPropertyChanged("vozPflegeGradBeginn")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegeGradEnde", DbType:="INT", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegeGradEnde() As System.Nullable(Of Integer)
		Get
			Return Me._vozPflegeGradEnde
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._vozPflegeGradEnde.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegeGradEnde = value
				SendPropertyChanged("vozPflegeGradEnde")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegeGradBeginnBeantragt", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegeGradBeginnBeantragt() As System.Nullable(Of Boolean)
		Get
			Return Me._vozPflegeGradBeginnBeantragt
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozPflegeGradBeginnBeantragt.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegeGradBeginnBeantragt = value
				SendPropertyChanged("vozPflegeGradBeginnBeantragt")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_vozPflegeGradEndeBeantragt", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> _
	Public Property vozPflegeGradEndeBeantragt() As System.Nullable(Of Boolean)
		Get
			Return Me._vozPflegeGradEndeBeantragt
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If (Me._vozPflegeGradEndeBeantragt.Equals(value) = False) Then
				SendPropertyChanging()
				Me._vozPflegeGradEndeBeantragt = value
				SendPropertyChanged("vozPflegeGradEndeBeantragt")
			End If
		End Set
	End Property

	''' <summary>
	''' Holds the rows whose vdg_vozid equals this case's vozID. Under deferred loading the set is
	''' filled on first access.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblDiagnosenInVerordnungen", Storage:="_tblDiagnosenInVerordnungen", ThisKey:="vozID", OtherKey:="vdg_vozid")> _
	Public Property tblDiagnosenInVerordnungen() As EntitySet(Of tblDiagnosenInVerordnungen)
		Get
			Return Me._tblDiagnosenInVerordnungen
		End Get
		Set(ByVal value As EntitySet(Of tblDiagnosenInVerordnungen))
			' Assign copies the given items into the existing set instead of replacing the field,
			' so the attach and detach callbacks stay wired and run for each item.
			Me._tblDiagnosenInVerordnungen.Assign(value)
		End Set
	End Property

	''' <summary>
	''' Rows of tblSymptomeEvaluation whose ksg_vozid equals vozID; the setter below copies into the
	''' same set.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblSymptomeEvaluation", Storage:="_tblSymptomeEvaluation", ThisKey:="vozID", OtherKey:="ksg_vozid")> _
	Public Property tblSymptomeEvaluation() As EntitySet(Of tblSymptomeEvaluation)
		Get
			Return Me._tblSymptomeEvaluation
		End Get
		Set(ByVal value As EntitySet(Of tblSymptomeEvaluation))
			Me._tblSymptomeEvaluation.Assign(value)
		End Set
	End Property

	''' <summary>
	''' Rows of tblAngehoerige whose ang_vozid equals vozID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="vozID", OtherKey:="ang_vozid")> _
	Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
		Get
			Return Me._tblAngehoerige
		End Get
		Set(ByVal value As EntitySet(Of tblAngehoerige))
			Me._tblAngehoerige.Assign(value)
		End Set
	End Property

	''' <summary>
	''' Rows of tblBetreuungsnetzPatient whose pfd_vozid equals vozID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblBetreuungsnetzPatient", Storage:="_tblBetreuungsnetzPatient", ThisKey:="vozID", OtherKey:="pfd_vozid")> _
	Public Property tblBetreuungsnetzPatient() As EntitySet(Of tblBetreuungsnetzPatient)
		Get
			Return Me._tblBetreuungsnetzPatient
		End Get
		Set(ByVal value As EntitySet(Of tblBetreuungsnetzPatient))
			Me._tblBetreuungsnetzPatient.Assign(value)
		End Set
	End Property

	''' <summary>
	''' The property is spelled tblVerordnungen while its storage field is _tblverordnungen; Storage
	''' names that field, so the mapping reads and writes it directly.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblVerordnungen", Storage:="_tblverordnungen", ThisKey:="vozID", OtherKey:="voi_vozid")> _
	Public Property tblVerordnungen() As EntitySet(Of tblVerordnungen)
		Get
			Return Me._tblverordnungen
		End Get
		Set(ByVal value As EntitySet(Of tblVerordnungen))
			Me._tblverordnungen.Assign(value)
		End Set
	End Property

	''' <summary>
	''' Rows of tblFallMitarbeiter whose fmi_vozID equals vozID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblVerordnungsZyklen_tblFallMitarbeiter", Storage:="_tblFallMitarbeiter", ThisKey:="vozID", OtherKey:="fmi_vozID")> _
	Public Property tblFallMitarbeiter() As EntitySet(Of tblFallMitarbeiter)
		Get
			Return Me._tblFallMitarbeiter
		End Get
		Set(ByVal value As EntitySet(Of tblFallMitarbeiter))
			Me._tblFallMitarbeiter.Assign(value)
		End Set
	End Property

	''' <summary>
	''' IsForeignKey marks this side as the one that holds the key: ThisKey voz_mitID points at the
	''' parent's mitid.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblVerordnungsZyklen", Storage:="_tblMitarbeiter", ThisKey:="voz_mitID", OtherKey:="mitid", IsForeignKey:=True)> _
	Public Property tblMitarbeiter() As tblMitarbeiter
		Get
			Return Me._tblMitarbeiter.Entity
		End Get
		Set(ByVal value As tblMitarbeiter)
			Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
			' The second test lets the setter run even when the same value is assigned to a
			' reference that was never loaded. Assigning Nothing to an untouched reference still
			' marks it as assigned, which turns on the guard in voz_mitID.
			If ((Object.Equals(previousValue, value) _
						= False) _
						OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = False)) Then
				SendPropertyChanging()
				If (Not (previousValue) Is Nothing) Then
					' The reference is cleared before this object is removed from the old parent's
					' set. A re-entrant assignment of Nothing during the Remove then finds Nothing
					' equal to Nothing on an assigned reference and returns without doing
					' anything.
					Me._tblMitarbeiter.Entity = Nothing
					previousValue.tblVerordnungsZyklen.Remove(Me)
				End If
				Me._tblMitarbeiter.Entity = value
				If (Not (value) Is Nothing) Then
					' Adding to the new parent's collection keeps the parent's side in step, and
					' the key is copied straight into the field. Going through voz_mitID would
					' throw here, because the reference now has an assigned value.
					value.tblVerordnungsZyklen.Add(Me)
					Me._voz_mitID = value.mitid
				Else
					' Detaching the staff member stores Nothing in the key, so the column is
					' written as NULL.
					Me._voz_mitID = Nothing
				End If
				' Only the navigation name is announced; no PropertyChanged is raised for
				' voz_mitID even though its field changed.
				SendPropertyChanged("tblMitarbeiter")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblVerordnungsZyklen", Storage:="_tblPatienten", ThisKey:="voz_patID", OtherKey:="patid", IsForeignKey:=True)> _
	Public Property tblPatienten() As tblPatienten
		Get
			Return Me._tblPatienten.Entity
		End Get
		Set(ByVal value As tblPatienten)
			Dim previousValue As tblPatienten = Me._tblPatienten.Entity
			' Example: a case loaded with patient A that is set to patient B fails the Equals test
			' and goes through the whole sequence; setting A again on a loaded reference does
			' nothing.
			If ((Object.Equals(previousValue, value) _
						= False) _
						OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = False)) Then
				SendPropertyChanging()
				If (Not (previousValue) Is Nothing) Then
					Me._tblPatienten.Entity = Nothing
					previousValue.tblVerordnungsZyklen.Remove(Me)
				End If
				Me._tblPatienten.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblVerordnungsZyklen.Add(Me)
					Me._voz_patID = value.patid
				Else
					' _voz_patID is a plain Integer, so Nothing stores 0 here rather than NULL.
					Me._voz_patID = Nothing
				End If
				SendPropertyChanged("tblPatienten")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblWohnsituationen_tblVerordnungsZyklen", Storage:="_tblWohnsituationen", ThisKey:="voz_wosID", OtherKey:="wosID", IsForeignKey:=True)> _
	Public Property tblWohnsituationen() As tblWohnsituationen
		Get
			Return Me._tblWohnsituationen.Entity
		End Get
		Set(ByVal value As tblWohnsituationen)
			Dim previousValue As tblWohnsituationen = Me._tblWohnsituationen.Entity
			' Same move sequence as tblMitarbeiter: drop from the old parent's set, attach to the
			' new one, then copy wosID into voz_wosID.
			If ((Object.Equals(previousValue, value) _
						= False) _
						OrElse (Me._tblWohnsituationen.HasLoadedOrAssignedValue = False)) Then
				SendPropertyChanging()
				If (Not (previousValue) Is Nothing) Then
					Me._tblWohnsituationen.Entity = Nothing
					previousValue.tblVerordnungsZyklen.Remove(Me)
				End If
				Me._tblWohnsituationen.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblVerordnungsZyklen.Add(Me)
					Me._voz_wosID = value.wosID
				Else
					Me._voz_wosID = Nothing
				End If
				SendPropertyChanged("tblWohnsituationen")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblARGEStatus_tblVerordnungsZyklen", Storage:="_tblARGEStatus", ThisKey:="voz_agsid", OtherKey:="agsid", IsForeignKey:=True)> _
	Public Property tblARGEStatus() As tblARGEStatus
		Get
			Return Me._tblARGEStatus.Entity
		End Get
		Set(ByVal value As tblARGEStatus)
			Dim previousValue As tblARGEStatus = Me._tblARGEStatus.Entity
			' Setting a status copies its agsid into voz_agsid; setting Nothing clears the key to
			' Nothing.
			If ((Object.Equals(previousValue, value) _
						= False) _
						OrElse (Me._tblARGEStatus.HasLoadedOrAssignedValue = False)) Then
				SendPropertyChanging()
				If (Not (previousValue) Is Nothing) Then
					Me._tblARGEStatus.Entity = Nothing
					previousValue.tblVerordnungsZyklen.Remove(Me)
				End If
				Me._tblARGEStatus.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblVerordnungsZyklen.Add(Me)
					Me._voz_agsid = value.agsid
				Else
					Me._voz_agsid = Nothing
				End If
				SendPropertyChanged("tblARGEStatus")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblDiagnosearten_tblVerordnungsZyklen", Storage:="_tblDiagnosearten", ThisKey:="voz_dgaid", OtherKey:="dgaid", IsForeignKey:=True)> _
	Public Property tblDiagnosearten() As tblDiagnosearten
		Get
			Return Me._tblDiagnosearten.Entity
		End Get
		Set(ByVal value As tblDiagnosearten)
			Dim previousValue As tblDiagnosearten = Me._tblDiagnosearten.Entity
			' Copies the parent's dgaid into voz_dgaid once the reference has moved.
			If ((Object.Equals(previousValue, value) _
						= False) _
						OrElse (Me._tblDiagnosearten.HasLoadedOrAssignedValue = False)) Then
				SendPropertyChanging()
				If (Not (previousValue) Is Nothing) Then
					Me._tblDiagnosearten.Entity = Nothing
					previousValue.tblVerordnungsZyklen.Remove(Me)
				End If
				Me._tblDiagnosearten.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblVerordnungsZyklen.Add(Me)
					Me._voz_dgaid = value.dgaid
				Else
					Me._voz_dgaid = Nothing
				End If
				SendPropertyChanged("tblDiagnosearten")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatientenWunschErfuellt_tblVerordnungsZyklen", Storage:="_tblPatientenWunschErfuellt", ThisKey:="voz_pweid", OtherKey:="pweid", IsForeignKey:=True)> _
	Public Property tblPatientenWunschErfuellt() As tblPatientenWunschErfuellt
		Get
			Return Me._tblPatientenWunschErfuellt.Entity
		End Get
		Set(ByVal value As tblPatientenWunschErfuellt)
			Dim previousValue As tblPatientenWunschErfuellt = Me._tblPatientenWunschErfuellt.Entity
			' Keeps voz_pweid equal to the assigned parent's pweid, or Nothing when the parent is
			' cleared.
			If ((Object.Equals(previousValue, value) _
						= False) _
						OrElse (Me._tblPatientenWunschErfuellt.HasLoadedOrAssignedValue = False)) Then
				SendPropertyChanging()
				If (Not (previousValue) Is Nothing) Then
					Me._tblPatientenWunschErfuellt.Entity = Nothing
					previousValue.tblVerordnungsZyklen.Remove(Me)
				End If
				Me._tblPatientenWunschErfuellt.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblVerordnungsZyklen.Add(Me)
					Me._voz_pweid = value.pweid
				Else
					Me._voz_pweid = Nothing
				End If
				SendPropertyChanged("tblPatientenWunschErfuellt")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblAnswers_tblVerordnungsZyklen", Storage:="_tblAnswers", ThisKey:="voz_ansIDErwartungenKongruent", OtherKey:="ansid", IsForeignKey:=True)> _
	Public Property tblAnswers() As tblAnswers
        Get
            Return Me._tblAnswers.Entity
        End Get
        Set(ByVal value As tblAnswers)
            Dim previousValue As tblAnswers = Me._tblAnswers.Entity
            ' Moves this case between parents' tblVerordnungsZyklen collections and overwrites the
            ' initial answer key of 1 with the new parent's ansid.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._tblAnswers.HasLoadedOrAssignedValue = False)) Then
                SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblAnswers.Entity = Nothing
                    previousValue.tblVerordnungsZyklen.Remove(Me)
                End If
                Me._tblAnswers.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerordnungsZyklen.Add(Me)
                    Me._voz_ansIDErwartungenKongruent = value.ansid
                Else
                    Me._voz_ansIDErwartungenKongruent = Nothing
                End If
                SendPropertyChanged("tblAnswers")
            End If
        End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblAnswers_tblVerordnungsZyklen1", Storage:="_tblAnswers1", ThisKey:="voz_ansIDErwartungenRealisierbar", OtherKey:="ansid", IsForeignKey:=True)> _
	Public Property tblAnswers1() As tblAnswers
        Get
            Return Me._tblAnswers1.Entity
        End Get
        Set(ByVal value As tblAnswers)
            Dim previousValue As tblAnswers = Me._tblAnswers1.Entity
            ' Uses the parent's tblVerordnungsZyklen1 collection rather than tblVerordnungsZyklen,
            ' so a case listed under an answer as realistic is kept apart from cases listed under
            ' it as congruent.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._tblAnswers1.HasLoadedOrAssignedValue = False)) Then
                SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblAnswers1.Entity = Nothing
                    previousValue.tblVerordnungsZyklen1.Remove(Me)
                End If
                Me._tblAnswers1.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerordnungsZyklen1.Add(Me)
                    Me._voz_ansIDErwartungenRealisierbar = value.ansid
                Else
                    Me._voz_ansIDErwartungenRealisierbar = Nothing
                End If
                SendPropertyChanged("tblAnswers1")
            End If
        End Set
	End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMassnahmen_tblVerordnungsZyklen", Storage:="_tblMassnahmen", ThisKey:="voz_masidTatsaechlich", OtherKey:="masid", IsForeignKey:=True)> _
    Public Property tblMassnahmen() As tblMassnahmen
        Get
            Return Me._tblMassnahmen.Entity
        End Get
        Set(ByVal value As tblMassnahmen)
            Dim previousValue As tblMassnahmen = Me._tblMassnahmen.Entity
            ' Copies masid into voz_masidTatsaechlich, or Nothing when the measure is cleared.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._tblMassnahmen.HasLoadedOrAssignedValue = False)) Then
                SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMassnahmen.Entity = Nothing
                    previousValue.tblVerordnungsZyklen.Remove(Me)
                End If
                Me._tblMassnahmen.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tblVerordnungsZyklen.Add(Me)
                    Me._voz_masidTatsaechlich = value.masid
                Else
                    Me._voz_masidTatsaechlich = Nothing
                End If
                SendPropertyChanged("tblMassnahmen")
            End If
        End Set
    End Property



	#Region "Zu ignorierende Eigenschaften"
		''' <summary>
		''' Protected and Overridable, so a derived class can change how the pre-change notice is
		''' raised. Every setter and every attach or detach callback calls it before writing.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the delegate field behind the PropertyChanging event; it is
		' Nothing while no handler is attached, and then no event is raised.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		End Sub

		''' <summary>
		''' Creates new arguments on each call because, unlike the changing notice, this one names
		''' the property that was written.
		''' </summary>
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		' Skips building the arguments when nobody is listening.
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
		End Sub
	#End Region

	''' <summary>
	''' Runs when an item is added to the diagnoses set. Announcing a change on this object and then
	''' pointing the child's tblVerordnungsZyklen at Me keeps both ends of the link in step.
	''' </summary>
	Private Sub attach_tblDiagnosenInVerordnungen(ByVal entity As tblDiagnosenInVerordnungen)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Me
	End Sub

	''' <summary>
	''' Runs on removal and clears the child's reference to this case, so the child no longer points
	''' at a case whose set it has left.
	''' </summary>
	Private Sub detach_tblDiagnosenInVerordnungen(ByVal entity As tblDiagnosenInVerordnungen)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Nothing
	End Sub

	''' <summary>
	''' Same attach pattern for symptom evaluations: announce, then set the child's back-reference.
	''' </summary>
	Private Sub attach_tblSymptomeEvaluation(ByVal entity As tblSymptomeEvaluation)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Me
	End Sub

	''' <summary>
	''' Clears the back-reference of a symptom evaluation taken out of the set.
	''' </summary>
	Private Sub detach_tblSymptomeEvaluation(ByVal entity As tblSymptomeEvaluation)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Nothing
	End Sub

	''' <summary>
	''' Attach callback for relatives added to this case's set.
	''' </summary>
	Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Me
	End Sub

	''' <summary>
	''' Detach callback for relatives; the child's case reference becomes Nothing.
	''' </summary>
	Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Nothing
	End Sub

	''' <summary>
	''' Attach callback for the care-network set.
	''' </summary>
	Private Sub attach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Me
	End Sub

	''' <summary>
	''' Detach callback for the care-network set.
	''' </summary>
	Private Sub detach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Nothing
	End Sub

	''' <summary>
	''' Attach callback for tblVerordnungen, wired to the field _tblverordnungen in the constructor.
	''' </summary>
	Private Sub attach_tblverordnungen(ByVal entity As tblVerordnungen)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Me
	End Sub

	''' <summary>
	''' Detach callback for tblVerordnungen; clears the child's case reference.
	''' </summary>
	Private Sub detach_tblverordnungen(ByVal entity As tblVerordnungen)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Nothing
	End Sub

	''' <summary>
	''' Attach callback for staff assigned to this case through tblFallMitarbeiter.
	''' </summary>
	Private Sub attach_tblFallMitarbeiter(ByVal entity As tblFallMitarbeiter)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Me
	End Sub

	''' <summary>
	''' Detach callback for tblFallMitarbeiter; like every detach handler here, it announces the
	''' change before clearing the child's reference.
	''' </summary>
	Private Sub detach_tblFallMitarbeiter(ByVal entity As tblFallMitarbeiter)
		Me.SendPropertyChanging()
		entity.tblVerordnungsZyklen = Nothing
	End Sub
End Class
