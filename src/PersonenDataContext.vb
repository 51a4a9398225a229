''' <summary>
''' Exposes one LINQ to SQL table accessor per mapped entity type over a single data context, so
''' callers query and change records of many tables through one unit of work. Every constructor
''' hands a connection and a mapping source to the base DataContext. Constructors without a mapping
''' argument use one attribute-based source shared by all instances, which reads the mapping from
''' attributes on the entity classes. Each property only calls GetTable for its type, so no database
''' work happens until a query is enumerated or SubmitChanges is called on the same instance.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="quatanexSAPPV_neu")>
Public Class PersonenDataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared across all instances, so the attribute mapping of the entity classes is reflected
    ''' into a model once and reused by every context built through the constructors that take no
    ''' mapping argument.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

#Region "Konstruktoren"
    Public Sub New()
        ' Takes the connection string from the application settings, so a changed setting affects
        ' every context created this way; an unreachable server only shows up when the first
        ' command opens the connection.
        MyBase.New(My.MySettings.Default.quatanexConnectionString, mappingSource)
    End Sub

    ''' <summary>
    ''' Accepts a connection string or, as LINQ to SQL allows, a database file path, and keeps the
    ''' shared attribute mapping.
    ''' </summary>
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Uses the given connection object instead of building one, which lets this context work over
    ''' a connection that other data access code also uses.
    ''' </summary>
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' The mappingSource parameter shadows the shared field, so the argument is used, not the
    ''' attribute source. Every element type of the properties below must be mapped in that source,
    ''' or the matching GetTable call throws.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Same as the previous constructor but over an existing connection object, pairing a
    ''' caller-chosen mapping with that connection.
    ''' </summary>
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
#End Region

    ''' <summary>
    ''' GetTable returns the same Table instance on every call for a given context, so repeated
    ''' reads of this property are cheap. Building a query on it sends nothing to the database until
    ''' the query is enumerated.
    ''' </summary>
    Public ReadOnly Property tblpersonen() As System.Data.Linq.Table(Of tblpersonen)
        Get
            Return Me.GetTable(Of tblpersonen)()
        End Get
    End Property

    ''' <summary>
    ''' The element type shares its name with the property; inside Of, the name resolves to the
    ''' entity class, so renaming that class requires changing the type argument here as well.
    ''' </summary>
    Public ReadOnly Property tbltitel() As System.Data.Linq.Table(Of tbltitel)
        Get
            Return Me.GetTable(Of tbltitel)()
        End Get
    End Property

    Public ReadOnly Property tbllaender() As System.Data.Linq.Table(Of tbllaender)
        Get
            Return Me.GetTable(Of tbllaender)()
        End Get
    End Property

    Public ReadOnly Property tblanreden() As System.Data.Linq.Table(Of tblanreden)
        Get
            Return Me.GetTable(Of tblanreden)()
        End Get
    End Property

    Public ReadOnly Property tbladressarten() As System.Data.Linq.Table(Of tbladressarten)
        Get
            Return Me.GetTable(Of tbladressarten)()
        End Get
    End Property

    ''' <summary>
    ''' Rows inserted through InsertOnSubmit on this table are only queued; they reach the database
    ''' when SubmitChanges runs on this same context instance.
    ''' </summary>
    Public ReadOnly Property tblkommunikation() As System.Data.Linq.Table(Of tblkommunikation)
        Get
            Return Me.GetTable(Of tblkommunikation)()
        End Get
    End Property

    Public ReadOnly Property tblArbeitsbereiche() As System.Data.Linq.Table(Of tblArbeitsbereiche)
        Get
            Return Me.GetTable(Of tblArbeitsbereiche)()
        End Get
    End Property

    Public ReadOnly Property tblMitarbeiter() As System.Data.Linq.Table(Of tblMitarbeiter)
        Get
            Return Me.GetTable(Of tblMitarbeiter)()
        End Get
    End Property

    Public ReadOnly Property tblParameter() As System.Data.Linq.Table(Of tblParameter)
        Get
            Return Me.GetTable(Of tblParameter)()
        End Get
    End Property

    ''' <summary>
    ''' Each accessor adds no state of its own and delegates to the base class. Adding a table
    ''' therefore means adding an entity class with mapping attributes plus a property of this same
    ''' shape.
    ''' </summary>
    Public ReadOnly Property tblfachdienste() As System.Data.Linq.Table(Of tblfachdienste)
        Get
            Return Me.GetTable(Of tblfachdienste)()
        End Get
    End Property

    Public ReadOnly Property tblKrankenkassen() As System.Data.Linq.Table(Of tblKrankenkassen)
        Get
            Return Me.GetTable(Of tblKrankenkassen)()
        End Get
    End Property

    Public ReadOnly Property tblFilter() As System.Data.Linq.Table(Of tblFilter)
        Get
            Return Me.GetTable(Of tblFilter)()
        End Get
    End Property

    Public ReadOnly Property tblKassenStatus() As System.Data.Linq.Table(Of tblKassenStatus)
        Get
            Return Me.GetTable(Of tblKassenStatus)()
        End Get
    End Property

    ''' <summary>
    ''' Within one context, rows with the same primary key come back as the same tracked object. A
    ''' long-lived context can therefore return values read earlier rather than the current database
    ''' state.
    ''' </summary>
    Public ReadOnly Property tblPatienten() As System.Data.Linq.Table(Of tblPatienten)
        Get
            Return Me.GetTable(Of tblPatienten)()
        End Get
    End Property

    Public ReadOnly Property tblWohnsituationen() As System.Data.Linq.Table(Of tblWohnsituationen)
        Get
            Return Me.GetTable(Of tblWohnsituationen)()
        End Get
    End Property

    Public ReadOnly Property tblBetreuungsnetz() As System.Data.Linq.Table(Of tblBetreuungsnetz)
        Get
            Return Me.GetTable(Of tblBetreuungsnetz)()
        End Get
    End Property

    Public ReadOnly Property tblPostleitzahlen() As System.Data.Linq.Table(Of tblPostleitzahlen)
        Get
            Return Me.GetTable(Of tblPostleitzahlen)()
        End Get
    End Property

    Public ReadOnly Property tblDiagnosenInVerordnungen() As System.Data.Linq.Table(Of tblDiagnosenInVerordnungen)
        Get
            Return Me.GetTable(Of tblDiagnosenInVerordnungen)()
        End Get
    End Property

    Public ReadOnly Property tblMitarbeiterArbeitsbereiche() As System.Data.Linq.Table(Of tblMitarbeiterArbeitsbereiche)
        Get
            Return Me.GetTable(Of tblMitarbeiterArbeitsbereiche)()
        End Get
    End Property

    Public ReadOnly Property tblVerordnungsZyklen() As System.Data.Linq.Table(Of tblVerordnungsZyklen)
        Get
            Return Me.GetTable(Of tblVerordnungsZyklen)()
        End Get
    End Property

    ''' <summary>
    ''' Queries from this accessor follow the mapping declared on its element type; if that type
    ''' lacks a table mapping, the first access throws InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property viwPatienten() As System.Data.Linq.Table(Of viwPatienten)
        Get
            Return Me.GetTable(Of viwPatienten)()
        End Get
    End Property

    Public ReadOnly Property tblSymptomeEvaluation() As System.Data.Linq.Table(Of tblSymptomeEvaluation)
        Get
            Return Me.GetTable(Of tblSymptomeEvaluation)()
        End Get
    End Property

    Public ReadOnly Property tblAngehoerigenBeziehung() As System.Data.Linq.Table(Of tblAngehoerigenBeziehung)
        Get
            Return Me.GetTable(Of tblAngehoerigenBeziehung)()
        End Get
    End Property

    Public ReadOnly Property viwAngehoerige() As System.Data.Linq.Table(Of viwAngehoerige)
        Get
            Return Me.GetTable(Of viwAngehoerige)()
        End Get
    End Property

    Public ReadOnly Property tblAngehoerige() As System.Data.Linq.Table(Of tblAngehoerige)
        Get
            Return Me.GetTable(Of tblAngehoerige)()
        End Get
    End Property

    Public ReadOnly Property tblRechsStati() As System.Data.Linq.Table(Of tblRechsStati)
        Get
            Return Me.GetTable(Of tblRechsStati)()
        End Get
    End Property

    ''' <summary>
    ''' Because the getter creates no query, a caller wanting only a count or a filtered subset
    ''' should compose it on this table so the database does the work, instead of enumerating all
    ''' rows first.
    ''' </summary>
    Public ReadOnly Property tblPflegeStati() As System.Data.Linq.Table(Of tblPflegeStati)
        Get
            Return Me.GetTable(Of tblPflegeStati)()
        End Get
    End Property

    Public ReadOnly Property tblBetreuungsnetzPatient() As System.Data.Linq.Table(Of tblBetreuungsnetzPatient)
        Get
            Return Me.GetTable(Of tblBetreuungsnetzPatient)()
        End Get
    End Property

    Public ReadOnly Property viwFachdienste() As System.Data.Linq.Table(Of viwFachdienste)
        Get
            Return Me.GetTable(Of viwFachdienste)()
        End Get
    End Property

    ''' <summary>
    ''' Entities read through one context are tracked by it. To update them through another context
    ''' they must be attached there first, since each context only submits the changes it tracks.
    ''' </summary>
    Public ReadOnly Property tblVerordnungen() As System.Data.Linq.Table(Of tblVerordnungen)
        Get
            Return Me.GetTable(Of tblVerordnungen)()
        End Get
    End Property

    Public ReadOnly Property tblTasks() As System.Data.Linq.Table(Of tblTasks)
        Get
            Return Me.GetTable(Of tblTasks)()
        End Get
    End Property

    Public ReadOnly Property tblVerlauf() As System.Data.Linq.Table(Of tblVerlauf)
        Get
            Return Me.GetTable(Of tblVerlauf)()
        End Get
    End Property

    Public ReadOnly Property viwMitabeiter() As System.Data.Linq.Table(Of viwMitabeiter)
        Get
            Return Me.GetTable(Of viwMitabeiter)()
        End Get
    End Property

    Public ReadOnly Property tblleistungen() As System.Data.Linq.Table(Of tblleistungen)
        Get
            Return Me.GetTable(Of tblleistungen)()
        End Get
    End Property

    Public ReadOnly Property tblMassnahmen() As System.Data.Linq.Table(Of tblMassnahmen)
        Get
            Return Me.GetTable(Of tblMassnahmen)()
        End Get
    End Property

    Public ReadOnly Property viwLeistungen() As System.Data.Linq.Table(Of viwLeistungen)
        Get
            Return Me.GetTable(Of viwLeistungen)()
        End Get
    End Property

    Public ReadOnly Property tblExterneLeistungen() As System.Data.Linq.Table(Of tblExterneLeistungen)
        Get
            Return Me.GetTable(Of tblExterneLeistungen)()
        End Get
    End Property

    Public ReadOnly Property tblApplikationen() As System.Data.Linq.Table(Of tblApplikationen)
        Get
            Return Me.GetTable(Of tblApplikationen)()
        End Get
    End Property

    Public ReadOnly Property tblIndikationen() As System.Data.Linq.Table(Of tblIndikationen)
        Get
            Return Me.GetTable(Of tblIndikationen)()
        End Get
    End Property

    Public ReadOnly Property tblSterbeort() As System.Data.Linq.Table(Of tblSterbeort)
        Get
            Return Me.GetTable(Of tblSterbeort)()
        End Get
    End Property

    ''' <summary>
    ''' A query built from this table and enumerated after the context is disposed fails, because
    ''' execution is deferred until enumeration and needs the live context.
    ''' </summary>
    Public ReadOnly Property viwLeistungsnachweis() As System.Data.Linq.Table(Of viwLeistungsnachweis)
        Get
            Return Me.GetTable(Of viwLeistungsnachweis)()
        End Get
    End Property

    Public ReadOnly Property tblVerordnungsstatus() As System.Data.Linq.Table(Of tblVerordnungsstatus)
        Get
            Return Me.GetTable(Of tblVerordnungsstatus)()
        End Get
    End Property

    Public ReadOnly Property tblVollmachtarten() As System.Data.Linq.Table(Of tblVollmachtarten)
        Get
            Return Me.GetTable(Of tblVollmachtarten)()
        End Get
    End Property

    Public ReadOnly Property tblARGEStatus() As System.Data.Linq.Table(Of tblARGEStatus)
        Get
            Return Me.GetTable(Of tblARGEStatus)()
        End Get
    End Property

    Public ReadOnly Property tblDiagnosearten() As System.Data.Linq.Table(Of tblDiagnosearten)
        Get
            Return Me.GetTable(Of tblDiagnosearten)()
        End Get
    End Property

    ''' <summary>
    ''' A DataContext is not safe to share between threads, so code using this or any other accessor
    ''' from parallel work should create one context per thread.
    ''' </summary>
    Public ReadOnly Property icd10_2010() As System.Data.Linq.Table(Of icd10_2010)
        Get
            Return Me.GetTable(Of icd10_2010)()
        End Get
    End Property

    Public ReadOnly Property tblMedikamentengruppe() As System.Data.Linq.Table(Of tblMedikamentengruppe)
        Get
            Return Me.GetTable(Of tblMedikamentengruppe)()
        End Get
    End Property

    Public ReadOnly Property tblDauerMedikationen() As System.Data.Linq.Table(Of tblDauerMedikationen)
        Get
            Return Me.GetTable(Of tblDauerMedikationen)()
        End Get
    End Property

    Public ReadOnly Property tblChangesInMedikaments() As System.Data.Linq.Table(Of tblChangesInMedikaments)
        Get
            Return Me.GetTable(Of tblChangesInMedikaments)()
        End Get
    End Property

    Public ReadOnly Property tblDauerMedikationenZeitplanDosis() As System.Data.Linq.Table(Of tblDauerMedikationenZeitplanDosis)
        Get
            Return Me.GetTable(Of tblDauerMedikationenZeitplanDosis)()
        End Get
    End Property

    Public ReadOnly Property tblDauerMedikationenZeitplan() As System.Data.Linq.Table(Of tblDauerMedikationenZeitplan)
        Get
            Return Me.GetTable(Of tblDauerMedikationenZeitplan)()
        End Get
    End Property

    ''' <summary>
    ''' SubmitChanges on this context writes the pending changes of all its tables in one
    ''' transaction unless a transaction is already set. Changes queued here therefore commit
    ''' together with those queued through other accessors.
    ''' </summary>
    Public ReadOnly Property tblBedarfsMedikationen() As System.Data.Linq.Table(Of tblBedarfsMedikationen)
        Get
            Return Me.GetTable(Of tblBedarfsMedikationen)()
        End Get
    End Property

    Public ReadOnly Property tblGrundLetzteEinweisung() As System.Data.Linq.Table(Of tblGrundLetzteEinweisung)
        Get
            Return Me.GetTable(Of tblGrundLetzteEinweisung)()
        End Get
    End Property

    Public ReadOnly Property tblPatientenWunschErfuellt() As System.Data.Linq.Table(Of tblPatientenWunschErfuellt)
        Get
            Return Me.GetTable(Of tblPatientenWunschErfuellt)()
        End Get
    End Property

    Public ReadOnly Property tblPumpen() As System.Data.Linq.Table(Of tblPumpen)
        Get
            Return Me.GetTable(Of tblPumpen)()
        End Get
    End Property

    Public ReadOnly Property tblKrisen() As System.Data.Linq.Table(Of tblKrisen)
        Get
            Return Me.GetTable(Of tblKrisen)()
        End Get
    End Property

    Public ReadOnly Property tblKrisenplan() As System.Data.Linq.Table(Of tblKrisenplan)
        Get
            Return Me.GetTable(Of tblKrisenplan)()
        End Get
    End Property

    Public ReadOnly Property tblPatientenRezepte() As System.Data.Linq.Table(Of tblPatientenRezepte)
        Get
            Return Me.GetTable(Of tblPatientenRezepte)()
        End Get
    End Property

    Public ReadOnly Property tblStatistik() As System.Data.Linq.Table(Of tblStatistik)
        Get
            Return Me.GetTable(Of tblStatistik)()
        End Get
    End Property

    Public ReadOnly Property tblVerordnendeInstanten() As System.Data.Linq.Table(Of tblVerordnendeInstanten)
        Get
            Return Me.GetTable(Of tblVerordnendeInstanten)()
        End Get
    End Property

    ''' <summary>
    ''' DeleteOnSubmit only marks the tracked object. A failing SubmitChanges leaves the pending
    ''' changes queued on the context, so the caller can retry or discard the context.
    ''' </summary>
    Public ReadOnly Property tblRoteListeLight() As System.Data.Linq.Table(Of tblRoteListeLight)
        Get
            Return Me.GetTable(Of tblRoteListeLight)()
        End Get
    End Property

    Public ReadOnly Property tblDauermedikationVerlauf() As System.Data.Linq.Table(Of tblDauermedikationVerlauf)
        Get
            Return Me.GetTable(Of tblDauermedikationVerlauf)()
        End Get
    End Property

    Public ReadOnly Property tblVerlaufPatient() As System.Data.Linq.Table(Of tblVerlaufPatient)
        Get
            Return Me.GetTable(Of tblVerlaufPatient)()
        End Get
    End Property

    Public ReadOnly Property viwLeistungslisteDetail() As System.Data.Linq.Table(Of viwLeistungslisteDetail)
        Get
            Return Me.GetTable(Of viwLeistungslisteDetail)()
        End Get
    End Property

    Public ReadOnly Property tblReligionen() As System.Data.Linq.Table(Of tblReligionen)
        Get
            Return Me.GetTable(Of tblReligionen)()
        End Get
    End Property

    Public ReadOnly Property tblErrortracking() As System.Data.Linq.Table(Of tblErrortracking)
        Get
            Return Me.GetTable(Of tblErrortracking)()
        End Get
    End Property

    Public ReadOnly Property tblAnswers() As System.Data.Linq.Table(Of tblAnswers)
        Get
            Return Me.GetTable(Of tblAnswers)()
        End Get
    End Property

    Public ReadOnly Property tblPumpeName() As System.Data.Linq.Table(Of tblPumpeName)
        Get
            Return Me.GetTable(Of tblPumpeName)()
        End Get
    End Property

    Public ReadOnly Property tblPumpenInhalte() As System.Data.Linq.Table(Of tblPumpenInhalte)
        Get
            Return Me.GetTable(Of tblPumpenInhalte)()
        End Get
    End Property

    Public ReadOnly Property tblPumpenHeader() As System.Data.Linq.Table(Of tblPumpenHeader)
        Get
            Return Me.GetTable(Of tblPumpenHeader)()
        End Get
    End Property

    Public ReadOnly Property tblFallMitarbeiter() As System.Data.Linq.Table(Of tblFallMitarbeiter)
        Get
            Return Me.GetTable(Of tblFallMitarbeiter)()
        End Get
    End Property

    Public ReadOnly Property tblGruppenVerlauf() As System.Data.Linq.Table(Of tblGruppenVerlauf)
        Get
            Return Me.GetTable(Of tblGruppenVerlauf)()
        End Get
    End Property

    ''' <summary>
    ''' The Table returned is bound to this context. A query joining it with tables from a different
    ''' context instance cannot be translated into one SQL statement and fails when it runs.
    ''' </summary>
    Public ReadOnly Property tblEinheiten() As System.Data.Linq.Table(Of tblEinheiten)
        Get
            Return Me.GetTable(Of tblEinheiten)()
        End Get
    End Property

End Class
