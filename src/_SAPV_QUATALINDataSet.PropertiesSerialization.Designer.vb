Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwAngehoerige() As viwAngehoerigeDataTable
        Get
            Return Me.tableviwAngehoerige
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwAngehoerigeOhneTel() As viwAngehoerigeOhneTelDataTable
        Get
            Return Me.tableviwAngehoerigeOhneTel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwAngehoerigenListeHauptTel() As viwAngehoerigenListeHauptTelDataTable
        Get
            Return Me.tableviwAngehoerigenListeHauptTel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwDiagnosen() As viwDiagnosenDataTable
        Get
            Return Me.tableviwDiagnosen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwKrisenplan() As viwKrisenplanDataTable
        Get
            Return Me.tableviwKrisenplan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwAktivePatienten() As viwAktivePatientenDataTable
        Get
            Return Me.tableviwAktivePatienten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwDauerMedikation() As viwDauerMedikationDataTable
        Get
            Return Me.tableviwDauerMedikation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwEinzelfallEvaluation_I() As viwEinzelfallEvaluation_IDataTable
        Get
            Return Me.tableviwEinzelfallEvaluation_I
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwAnzahlVerordnungenNachMassnahmen() As viwAnzahlVerordnungenNachMassnahmenDataTable
        Get
            Return Me.tableviwAnzahlVerordnungenNachMassnahmen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwPatienten() As viwPatientenDataTable
        Get
            Return Me.tableviwPatienten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblStatistik() As tblStatistikDataTable
        Get
            Return Me.tabletblStatistik
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblVerordnendeInstanten() As tblVerordnendeInstantenDataTable
        Get
            Return Me.tabletblVerordnendeInstanten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDauermedikationVerlauf() As tblDauermedikationVerlaufDataTable
        Get
            Return Me.tabletblDauermedikationVerlauf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwLeistungslisteDetail() As viwLeistungslisteDetailDataTable
        Get
            Return Me.tableviwLeistungslisteDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwLeistungslisteDetailRufbereitschaft() As viwLeistungslisteDetailRufbereitschaftDataTable
        Get
            Return Me.tableviwLeistungslisteDetailRufbereitschaft
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblReligionen() As tblReligionenDataTable
        Get
            Return Me.tabletblReligionen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbllaender() As tbllaenderDataTable
        Get
            Return Me.tabletbllaender
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viwFallstatistikVerordnungen() As viwFallstatistikVerordnungenDataTable
        Get
            Return Me.tableviwFallstatistikVerordnungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblZugangsarten() As tblZugangsartenDataTable
        Get
            Return Me.tabletblZugangsarten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblleistungen() As tblleistungenDataTable
        Get
            Return Me.tabletblleistungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEinheiten() As tblEinheitenDataTable
        Get
            Return Me.tabletblEinheiten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRoteListeLight() As tblRoteListeLightDataTable
        Get
            Return Me.tabletblRoteListeLight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblErnährungsZugänge() As tblErnährungsZugängeDataTable
        Get
            Return Me.tabletblErnährungsZugänge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBeatmungsgeräte() As tblBeatmungsgeräteDataTable
        Get
            Return Me.tabletblBeatmungsgeräte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As _SAPV_QUATALINDataSet = CType(MyBase.Clone,_SAPV_QUATALINDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
