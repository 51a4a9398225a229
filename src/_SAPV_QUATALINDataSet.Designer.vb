'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_SAPV_QUATALINDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblParameter As tblParameterDataTable
    
    Private tabletblWohnsituationen As tblWohnsituationenDataTable
    
    Private tabletblKrankenkassen As tblKrankenkassenDataTable
    
    Private tabletblKassenStatus As tblKassenStatusDataTable
    
    Private tabletblBetreuungsnetz As tblBetreuungsnetzDataTable
    
    Private tabletblArbeitsbereiche As tblArbeitsbereicheDataTable
    
    Private tabletblicddiagnosen As tblicddiagnosenDataTable
    
    Private tabletblAngehoerigenBeziehung As tblAngehoerigenBeziehungDataTable
    
    Private tabletblApplikationen As tblApplikationenDataTable
    
    Private tabletblIndikationen As tblIndikationenDataTable
    
    Private tabletblSterbeort As tblSterbeortDataTable
    
    Private tableviwLeistungsnachweis As viwLeistungsnachweisDataTable
    
    Private tableicd10_2010 As icd10_2010DataTable
    
    Private tableviwMedikamentenHistory As viwMedikamentenHistoryDataTable
    
    Private tabletblKrisen As tblKrisenDataTable
    
    Private tableviwVerlaufPatienten As viwVerlaufPatientenDataTable
    
    Private tableviwBedarfsmedikation As viwBedarfsmedikationDataTable
    
    Private tableviwPumpen As viwPumpenDataTable
    
    Private tableviwSymptome As viwSymptomeDataTable
    
    Private tabletblkommunikation As tblkommunikationDataTable
    
    Private tableviwFachdienstListeDeckblatt As viwFachdienstListeDeckblattDataTable
    
    Private tableviwFachdienstListeOhneTel As viwFachdienstListeOhneTelDataTable
    
    Private tableviwFachdienstListeHauptTel As viwFachdienstListeHauptTelDataTable
    
    Private tableviwAngehoerige As viwAngehoerigeDataTable
    
    Private tableviwAngehoerigeOhneTel As viwAngehoerigeOhneTelDataTable
    
    Private tableviwAngehoerigenListeHauptTel As viwAngehoerigenListeHauptTelDataTable
    
    Private tableviwDiagnosen As viwDiagnosenDataTable
    
    Private tableviwKrisenplan As viwKrisenplanDataTable
    
    Private tableviwAktivePatienten As viwAktivePatientenDataTable
    
    Private tableviwDauerMedikation As viwDauerMedikationDataTable
    
    Private tableviwEinzelfallEvaluation_I As viwEinzelfallEvaluation_IDataTable
    
    Private tableviwAnzahlVerordnungenNachMassnahmen As viwAnzahlVerordnungenNachMassnahmenDataTable
    
    Private tableviwPatienten As viwPatientenDataTable
    
    Private tabletblStatistik As tblStatistikDataTable
    
    Private tabletblVerordnendeInstanten As tblVerordnendeInstantenDataTable
    
    Private tabletblDauermedikationVerlauf As tblDauermedikationVerlaufDataTable
    
    Private tableviwLeistungslisteDetail As viwLeistungslisteDetailDataTable
    
    Private tableviwLeistungslisteDetailRufbereitschaft As viwLeistungslisteDetailRufbereitschaftDataTable
    
    Private tabletblReligionen As tblReligionenDataTable
    
    Private tabletbllaender As tbllaenderDataTable
    
    Private tableviwFallstatistikVerordnungen As viwFallstatistikVerordnungenDataTable
    
    Private tabletblZugangsarten As tblZugangsartenDataTable
    
    Private tabletblleistungen As tblleistungenDataTable
    
    Private tabletblEinheiten As tblEinheitenDataTable
    
    Private tabletblRoteListeLight As tblRoteListeLightDataTable
    
    Private tabletblErnährungsZugänge As tblErnährungsZugängeDataTable
    
    Private tabletblBeatmungsgeräte As tblBeatmungsgeräteDataTable
    
    Private relationtblArbeitsbereiche_tblleistungen As Global.System.Data.DataRelation
    
    Private relationtblEinheiten_tblRoteListeLight As Global.System.Data.DataRelation
    
    Private relationtblIndikationen_tblRoteListeLight As Global.System.Data.DataRelation
    
    Private relationtblApplikationen_tblRoteListeLight As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblParameter")) Is Nothing) Then
                MyBase.Tables.Add(New tblParameterDataTable(ds.Tables("tblParameter")))
            End If
            If (Not (ds.Tables("tblWohnsituationen")) Is Nothing) Then
                MyBase.Tables.Add(New tblWohnsituationenDataTable(ds.Tables("tblWohnsituationen")))
            End If
            If (Not (ds.Tables("tblKrankenkassen")) Is Nothing) Then
                MyBase.Tables.Add(New tblKrankenkassenDataTable(ds.Tables("tblKrankenkassen")))
            End If
            If (Not (ds.Tables("tblKassenStatus")) Is Nothing) Then
                MyBase.Tables.Add(New tblKassenStatusDataTable(ds.Tables("tblKassenStatus")))
            End If
            If (Not (ds.Tables("tblBetreuungsnetz")) Is Nothing) Then
                MyBase.Tables.Add(New tblBetreuungsnetzDataTable(ds.Tables("tblBetreuungsnetz")))
            End If
            If (Not (ds.Tables("tblArbeitsbereiche")) Is Nothing) Then
                MyBase.Tables.Add(New tblArbeitsbereicheDataTable(ds.Tables("tblArbeitsbereiche")))
            End If
            If (Not (ds.Tables("tblicddiagnosen")) Is Nothing) Then
                MyBase.Tables.Add(New tblicddiagnosenDataTable(ds.Tables("tblicddiagnosen")))
            End If
            If (Not (ds.Tables("tblAngehoerigenBeziehung")) Is Nothing) Then
                MyBase.Tables.Add(New tblAngehoerigenBeziehungDataTable(ds.Tables("tblAngehoerigenBeziehung")))
            End If
            If (Not (ds.Tables("tblApplikationen")) Is Nothing) Then
                MyBase.Tables.Add(New tblApplikationenDataTable(ds.Tables("tblApplikationen")))
            End If
            If (Not (ds.Tables("tblIndikationen")) Is Nothing) Then
                MyBase.Tables.Add(New tblIndikationenDataTable(ds.Tables("tblIndikationen")))
            End If
            If (Not (ds.Tables("tblSterbeort")) Is Nothing) Then
                MyBase.Tables.Add(New tblSterbeortDataTable(ds.Tables("tblSterbeort")))
            End If
            If (Not (ds.Tables("viwLeistungsnachweis")) Is Nothing) Then
                MyBase.Tables.Add(New viwLeistungsnachweisDataTable(ds.Tables("viwLeistungsnachweis")))
            End If
            If (Not (ds.Tables("icd10_2010")) Is Nothing) Then
                MyBase.Tables.Add(New icd10_2010DataTable(ds.Tables("icd10_2010")))
            End If
            If (Not (ds.Tables("viwMedikamentenHistory")) Is Nothing) Then
                MyBase.Tables.Add(New viwMedikamentenHistoryDataTable(ds.Tables("viwMedikamentenHistory")))
            End If
            If (Not (ds.Tables("tblKrisen")) Is Nothing) Then
                MyBase.Tables.Add(New tblKrisenDataTable(ds.Tables("tblKrisen")))
            End If
            If (Not (ds.Tables("viwVerlaufPatienten")) Is Nothing) Then
                MyBase.Tables.Add(New viwVerlaufPatientenDataTable(ds.Tables("viwVerlaufPatienten")))
            End If
            If (Not (ds.Tables("viwBedarfsmedikation")) Is Nothing) Then
                MyBase.Tables.Add(New viwBedarfsmedikationDataTable(ds.Tables("viwBedarfsmedikation")))
            End If
            If (Not (ds.Tables("viwPumpen")) Is Nothing) Then
                MyBase.Tables.Add(New viwPumpenDataTable(ds.Tables("viwPumpen")))
            End If
            If (Not (ds.Tables("viwSymptome")) Is Nothing) Then
                MyBase.Tables.Add(New viwSymptomeDataTable(ds.Tables("viwSymptome")))
            End If
            If (Not (ds.Tables("tblkommunikation")) Is Nothing) Then
                MyBase.Tables.Add(New tblkommunikationDataTable(ds.Tables("tblkommunikation")))
            End If
            If (Not (ds.Tables("viwFachdienstListeDeckblatt")) Is Nothing) Then
                MyBase.Tables.Add(New viwFachdienstListeDeckblattDataTable(ds.Tables("viwFachdienstListeDeckblatt")))
            End If
            If (Not (ds.Tables("viwFachdienstListeOhneTel")) Is Nothing) Then
                MyBase.Tables.Add(New viwFachdienstListeOhneTelDataTable(ds.Tables("viwFachdienstListeOhneTel")))
            End If
            If (Not (ds.Tables("viwFachdienstListeHauptTel")) Is Nothing) Then
                MyBase.Tables.Add(New viwFachdienstListeHauptTelDataTable(ds.Tables("viwFachdienstListeHauptTel")))
            End If
            If (Not (ds.Tables("viwAngehoerige")) Is Nothing) Then
                MyBase.Tables.Add(New viwAngehoerigeDataTable(ds.Tables("viwAngehoerige")))
            End If
            If (Not (ds.Tables("viwAngehoerigeOhneTel")) Is Nothing) Then
                MyBase.Tables.Add(New viwAngehoerigeOhneTelDataTable(ds.Tables("viwAngehoerigeOhneTel")))
            End If
            If (Not (ds.Tables("viwAngehoerigenListeHauptTel")) Is Nothing) Then
                MyBase.Tables.Add(New viwAngehoerigenListeHauptTelDataTable(ds.Tables("viwAngehoerigenListeHauptTel")))
            End If
            If (Not (ds.Tables("viwDiagnosen")) Is Nothing) Then
                MyBase.Tables.Add(New viwDiagnosenDataTable(ds.Tables("viwDiagnosen")))
            End If
            If (Not (ds.Tables("viwKrisenplan")) Is Nothing) Then
                MyBase.Tables.Add(New viwKrisenplanDataTable(ds.Tables("viwKrisenplan")))
            End If
            If (Not (ds.Tables("viwAktivePatienten")) Is Nothing) Then
                MyBase.Tables.Add(New viwAktivePatientenDataTable(ds.Tables("viwAktivePatienten")))
            End If
            If (Not (ds.Tables("viwDauerMedikation")) Is Nothing) Then
                MyBase.Tables.Add(New viwDauerMedikationDataTable(ds.Tables("viwDauerMedikation")))
            End If
            If (Not (ds.Tables("viwEinzelfallEvaluation_I")) Is Nothing) Then
                MyBase.Tables.Add(New viwEinzelfallEvaluation_IDataTable(ds.Tables("viwEinzelfallEvaluation_I")))
            End If
            If (Not (ds.Tables("viwAnzahlVerordnungenNachMassnahmen")) Is Nothing) Then
                MyBase.Tables.Add(New viwAnzahlVerordnungenNachMassnahmenDataTable(ds.Tables("viwAnzahlVerordnungenNachMassnahmen")))
            End If
            If (Not (ds.Tables("viwPatienten")) Is Nothing) Then
                MyBase.Tables.Add(New viwPatientenDataTable(ds.Tables("viwPatienten")))
            End If
            If (Not (ds.Tables("tblStatistik")) Is Nothing) Then
                MyBase.Tables.Add(New tblStatistikDataTable(ds.Tables("tblStatistik")))
            End If
            If (Not (ds.Tables("tblVerordnendeInstanten")) Is Nothing) Then
                MyBase.Tables.Add(New tblVerordnendeInstantenDataTable(ds.Tables("tblVerordnendeInstanten")))
            End If
            If (Not (ds.Tables("tblDauermedikationVerlauf")) Is Nothing) Then
                MyBase.Tables.Add(New tblDauermedikationVerlaufDataTable(ds.Tables("tblDauermedikationVerlauf")))
            End If
            If (Not (ds.Tables("viwLeistungslisteDetail")) Is Nothing) Then
                MyBase.Tables.Add(New viwLeistungslisteDetailDataTable(ds.Tables("viwLeistungslisteDetail")))
            End If
            If (Not (ds.Tables("viwLeistungslisteDetailRufbereitschaft")) Is Nothing) Then
                MyBase.Tables.Add(New viwLeistungslisteDetailRufbereitschaftDataTable(ds.Tables("viwLeistungslisteDetailRufbereitschaft")))
            End If
            If (Not (ds.Tables("tblReligionen")) Is Nothing) Then
                MyBase.Tables.Add(New tblReligionenDataTable(ds.Tables("tblReligionen")))
            End If
            If (Not (ds.Tables("tbllaender")) Is Nothing) Then
                MyBase.Tables.Add(New tbllaenderDataTable(ds.Tables("tbllaender")))
            End If
            If (Not (ds.Tables("viwFallstatistikVerordnungen")) Is Nothing) Then
                MyBase.Tables.Add(New viwFallstatistikVerordnungenDataTable(ds.Tables("viwFallstatistikVerordnungen")))
            End If
            If (Not (ds.Tables("tblZugangsarten")) Is Nothing) Then
                MyBase.Tables.Add(New tblZugangsartenDataTable(ds.Tables("tblZugangsarten")))
            End If
            If (Not (ds.Tables("tblleistungen")) Is Nothing) Then
                MyBase.Tables.Add(New tblleistungenDataTable(ds.Tables("tblleistungen")))
            End If
            If (Not (ds.Tables("tblEinheiten")) Is Nothing) Then
                MyBase.Tables.Add(New tblEinheitenDataTable(ds.Tables("tblEinheiten")))
            End If
            If (Not (ds.Tables("tblRoteListeLight")) Is Nothing) Then
                MyBase.Tables.Add(New tblRoteListeLightDataTable(ds.Tables("tblRoteListeLight")))
            End If
            If (Not (ds.Tables("tblErnährungsZugänge")) Is Nothing) Then
                MyBase.Tables.Add(New tblErnährungsZugängeDataTable(ds.Tables("tblErnährungsZugänge")))
            End If
            If (Not (ds.Tables("tblBeatmungsgeräte")) Is Nothing) Then
                MyBase.Tables.Add(New tblBeatmungsgeräteDataTable(ds.Tables("tblBeatmungsgeräte")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblParameter() As tblParameterDataTable
        Get
            Return Me.tabletblParameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWohnsituationen() As tblWohnsituationenDataTable
        Get
            Return Me.tabletblWohnsituationen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblKrankenkassen() As tblKrankenkassenDataTable
        Get
            Return Me.tabletblKrankenkassen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblKassenStatus() As tblKassenStatusDataTable
        Get
            Return Me.tabletblKassenStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBetreuungsnetz() As tblBetreuungsnetzDataTable
        Get
            Return Me.tabletblBetreuungsnetz
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblArbeitsbereiche() As tblArbeitsbereicheDataTable
        Get
            Return Me.tabletblArbeitsbereiche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblicddiagnosen() As tblicddiagnosenDataTable
        Get
            Return Me.tabletblicddiagnosen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAngehoerigenBeziehung() As tblAngehoerigenBeziehungDataTable
        Get
            Return Me.tabletblAngehoerigenBeziehung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblApplikationen() As tblApplikationenDataTable
        Get
            Return Me.tabletblApplikationen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblIndikationen() As tblIndikationenDataTable
        Get
            Return Me.tabletblIndikationen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSterbeort() As tblSterbeortDataTable
        Get
            Return Me.tabletblSterbeort
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwLeistungsnachweis() As viwLeistungsnachweisDataTable
        Get
            Return Me.tableviwLeistungsnachweis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property icd10_2010() As icd10_2010DataTable
        Get
            Return Me.tableicd10_2010
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwMedikamentenHistory() As viwMedikamentenHistoryDataTable
        Get
            Return Me.tableviwMedikamentenHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblKrisen() As tblKrisenDataTable
        Get
            Return Me.tabletblKrisen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwVerlaufPatienten() As viwVerlaufPatientenDataTable
        Get
            Return Me.tableviwVerlaufPatienten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwBedarfsmedikation() As viwBedarfsmedikationDataTable
        Get
            Return Me.tableviwBedarfsmedikation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwPumpen() As viwPumpenDataTable
        Get
            Return Me.tableviwPumpen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwSymptome() As viwSymptomeDataTable
        Get
            Return Me.tableviwSymptome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblkommunikation() As tblkommunikationDataTable
        Get
            Return Me.tabletblkommunikation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwFachdienstListeDeckblatt() As viwFachdienstListeDeckblattDataTable
        Get
            Return Me.tableviwFachdienstListeDeckblatt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwFachdienstListeOhneTel() As viwFachdienstListeOhneTelDataTable
        Get
            Return Me.tableviwFachdienstListeOhneTel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwFachdienstListeHauptTel() As viwFachdienstListeHauptTelDataTable
        Get
            Return Me.tableviwFachdienstListeHauptTel
        End Get
    End Property
    
End Class
