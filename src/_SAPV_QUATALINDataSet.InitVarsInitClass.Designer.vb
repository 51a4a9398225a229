Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblParameter = CType(MyBase.Tables("tblParameter"), tblParameterDataTable)
        If initTable AndAlso Me.tabletblParameter IsNot Nothing Then
            Me.tabletblParameter.InitVars()
        End If
        Me.tabletblWohnsituationen = CType(MyBase.Tables("tblWohnsituationen"), tblWohnsituationenDataTable)
        If initTable AndAlso Me.tabletblWohnsituationen IsNot Nothing Then
            Me.tabletblWohnsituationen.InitVars()
        End If
        Me.tabletblKrankenkassen = CType(MyBase.Tables("tblKrankenkassen"), tblKrankenkassenDataTable)
        If initTable AndAlso Me.tabletblKrankenkassen IsNot Nothing Then
            Me.tabletblKrankenkassen.InitVars()
        End If
        Me.tabletblKassenStatus = CType(MyBase.Tables("tblKassenStatus"), tblKassenStatusDataTable)
        If initTable AndAlso Me.tabletblKassenStatus IsNot Nothing Then
            Me.tabletblKassenStatus.InitVars()
        End If
        Me.tabletblBetreuungsnetz = CType(MyBase.Tables("tblBetreuungsnetz"), tblBetreuungsnetzDataTable)
        If initTable AndAlso Me.tabletblBetreuungsnetz IsNot Nothing Then
            Me.tabletblBetreuungsnetz.InitVars()
        End If
        Me.tabletblArbeitsbereiche = CType(MyBase.Tables("tblArbeitsbereiche"), tblArbeitsbereicheDataTable)
        If initTable AndAlso Me.tabletblArbeitsbereiche IsNot Nothing Then
            Me.tabletblArbeitsbereiche.InitVars()
        End If
        Me.tabletblicddiagnosen = CType(MyBase.Tables("tblicddiagnosen"), tblicddiagnosenDataTable)
        If initTable AndAlso Me.tabletblicddiagnosen IsNot Nothing Then
            Me.tabletblicddiagnosen.InitVars()
        End If
        Me.tabletblAngehoerigenBeziehung = CType(MyBase.Tables("tblAngehoerigenBeziehung"), tblAngehoerigenBeziehungDataTable)
        If initTable AndAlso Me.tabletblAngehoerigenBeziehung IsNot Nothing Then
            Me.tabletblAngehoerigenBeziehung.InitVars()
        End If
        Me.tabletblApplikationen = CType(MyBase.Tables("tblApplikationen"), tblApplikationenDataTable)
        If initTable AndAlso Me.tabletblApplikationen IsNot Nothing Then
            Me.tabletblApplikationen.InitVars()
        End If
        Me.tabletblIndikationen = CType(MyBase.Tables("tblIndikationen"), tblIndikationenDataTable)
        If initTable AndAlso Me.tabletblIndikationen IsNot Nothing Then
            Me.tabletblIndikationen.InitVars()
        End If
        Me.tabletblSterbeort = CType(MyBase.Tables("tblSterbeort"), tblSterbeortDataTable)
        If initTable AndAlso Me.tabletblSterbeort IsNot Nothing Then
            Me.tabletblSterbeort.InitVars()
        End If
        Me.tableviwLeistungsnachweis = CType(MyBase.Tables("viwLeistungsnachweis"), viwLeistungsnachweisDataTable)
        If initTable AndAlso Me.tableviwLeistungsnachweis IsNot Nothing Then
            Me.tableviwLeistungsnachweis.InitVars()
        End If
        Me.tableicd10_2010 = CType(MyBase.Tables("icd10_2010"), icd10_2010DataTable)
        If initTable AndAlso Me.tableicd10_2010 IsNot Nothing Then
            Me.tableicd10_2010.InitVars()
        End If
        Me.tableviwMedikamentenHistory = CType(MyBase.Tables("viwMedikamentenHistory"), viwMedikamentenHistoryDataTable)
        If initTable AndAlso Me.tableviwMedikamentenHistory IsNot Nothing Then
            Me.tableviwMedikamentenHistory.InitVars()
        End If
        Me.tabletblKrisen = CType(MyBase.Tables("tblKrisen"), tblKrisenDataTable)
        If initTable AndAlso Me.tabletblKrisen IsNot Nothing Then
            Me.tabletblKrisen.InitVars()
        End If
        Me.tableviwVerlaufPatienten = CType(MyBase.Tables("viwVerlaufPatienten"), viwVerlaufPatientenDataTable)
        If initTable AndAlso Me.tableviwVerlaufPatienten IsNot Nothing Then
            Me.tableviwVerlaufPatienten.InitVars()
        End If
        Me.tableviwBedarfsmedikation = CType(MyBase.Tables("viwBedarfsmedikation"), viwBedarfsmedikationDataTable)
        If initTable AndAlso Me.tableviwBedarfsmedikation IsNot Nothing Then
            Me.tableviwBedarfsmedikation.InitVars()
        End If
        Me.tableviwPumpen = CType(MyBase.Tables("viwPumpen"), viwPumpenDataTable)
        If initTable AndAlso Me.tableviwPumpen IsNot Nothing Then
            Me.tableviwPumpen.InitVars()
        End If
        Me.tableviwSymptome = CType(MyBase.Tables("viwSymptome"), viwSymptomeDataTable)
        If initTable AndAlso Me.tableviwSymptome IsNot Nothing Then
            Me.tableviwSymptome.InitVars()
        End If
        Me.tabletblkommunikation = CType(MyBase.Tables("tblkommunikation"), tblkommunikationDataTable)
        If initTable AndAlso Me.tabletblkommunikation IsNot Nothing Then
            Me.tabletblkommunikation.InitVars()
        End If
        Me.tableviwFachdienstListeDeckblatt = CType(MyBase.Tables("viwFachdienstListeDeckblatt"), viwFachdienstListeDeckblattDataTable)
        If initTable AndAlso Me.tableviwFachdienstListeDeckblatt IsNot Nothing Then
            Me.tableviwFachdienstListeDeckblatt.InitVars()
        End If
        Me.tableviwFachdienstListeOhneTel = CType(MyBase.Tables("viwFachdienstListeOhneTel"), viwFachdienstListeOhneTelDataTable)
        If initTable AndAlso Me.tableviwFachdienstListeOhneTel IsNot Nothing Then
            Me.tableviwFachdienstListeOhneTel.InitVars()
        End If
        Me.tableviwFachdienstListeHauptTel = CType(MyBase.Tables("viwFachdienstListeHauptTel"), viwFachdienstListeHauptTelDataTable)
        If initTable AndAlso Me.tableviwFachdienstListeHauptTel IsNot Nothing Then
            Me.tableviwFachdienstListeHauptTel.InitVars()
        End If
        Me.tableviwAngehoerige = CType(MyBase.Tables("viwAngehoerige"), viwAngehoerigeDataTable)
        If initTable AndAlso Me.tableviwAngehoerige IsNot Nothing Then
            Me.tableviwAngehoerige.InitVars()
        End If
        Me.tableviwAngehoerigeOhneTel = CType(MyBase.Tables("viwAngehoerigeOhneTel"), viwAngehoerigeOhneTelDataTable)
        If initTable AndAlso Me.tableviwAngehoerigeOhneTel IsNot Nothing Then
            Me.tableviwAngehoerigeOhneTel.InitVars()
        End If
        Me.tableviwAngehoerigenListeHauptTel = CType(MyBase.Tables("viwAngehoerigenListeHauptTel"), viwAngehoerigenListeHauptTelDataTable)
        If initTable AndAlso Me.tableviwAngehoerigenListeHauptTel IsNot Nothing Then
            Me.tableviwAngehoerigenListeHauptTel.InitVars()
        End If
        Me.tableviwDiagnosen = CType(MyBase.Tables("viwDiagnosen"), viwDiagnosenDataTable)
        If initTable AndAlso Me.tableviwDiagnosen IsNot Nothing Then
            Me.tableviwDiagnosen.InitVars()
        End If
        Me.tableviwKrisenplan = CType(MyBase.Tables("viwKrisenplan"), viwKrisenplanDataTable)
        If initTable AndAlso Me.tableviwKrisenplan IsNot Nothing Then
            Me.tableviwKrisenplan.InitVars()
        End If
        Me.tableviwAktivePatienten = CType(MyBase.Tables("viwAktivePatienten"), viwAktivePatientenDataTable)
        If initTable AndAlso Me.tableviwAktivePatienten IsNot Nothing Then
            Me.tableviwAktivePatienten.InitVars()
        End If
        Me.tableviwDauerMedikation = CType(MyBase.Tables("viwDauerMedikation"), viwDauerMedikationDataTable)
        If initTable AndAlso Me.tableviwDauerMedikation IsNot Nothing Then
            Me.tableviwDauerMedikation.InitVars()
        End If
        Me.tableviwEinzelfallEvaluation_I = CType(MyBase.Tables("viwEinzelfallEvaluation_I"), viwEinzelfallEvaluation_IDataTable)
        If initTable AndAlso Me.tableviwEinzelfallEvaluation_I IsNot Nothing Then
            Me.tableviwEinzelfallEvaluation_I.InitVars()
        End If
        Me.tableviwAnzahlVerordnungenNachMassnahmen = CType(MyBase.Tables("viwAnzahlVerordnungenNachMassnahmen"), viwAnzahlVerordnungenNachMassnahmenDataTable)
        If initTable AndAlso Me.tableviwAnzahlVerordnungenNachMassnahmen IsNot Nothing Then
            Me.tableviwAnzahlVerordnungenNachMassnahmen.InitVars()
        End If
        Me.tableviwPatienten = CType(MyBase.Tables("viwPatienten"), viwPatientenDataTable)
        If initTable AndAlso Me.tableviwPatienten IsNot Nothing Then
            Me.tableviwPatienten.InitVars()
        End If
        Me.tabletblStatistik = CType(MyBase.Tables("tblStatistik"), tblStatistikDataTable)
        If initTable AndAlso Me.tabletblStatistik IsNot Nothing Then
            Me.tabletblStatistik.InitVars()
        End If
        Me.tabletblVerordnendeInstanten = CType(MyBase.Tables("tblVerordnendeInstanten"), tblVerordnendeInstantenDataTable)
        If initTable AndAlso Me.tabletblVerordnendeInstanten IsNot Nothing Then
            Me.tabletblVerordnendeInstanten.InitVars()
        End If
        Me.tabletblDauermedikationVerlauf = CType(MyBase.Tables("tblDauermedikationVerlauf"), tblDauermedikationVerlaufDataTable)
        If initTable AndAlso Me.tabletblDauermedikationVerlauf IsNot Nothing Then
            Me.tabletblDauermedikationVerlauf.InitVars()
        End If
        Me.tableviwLeistungslisteDetail = CType(MyBase.Tables("viwLeistungslisteDetail"), viwLeistungslisteDetailDataTable)
        If initTable AndAlso Me.tableviwLeistungslisteDetail IsNot Nothing Then
            Me.tableviwLeistungslisteDetail.InitVars()
        End If
        Me.tableviwLeistungslisteDetailRufbereitschaft = CType(MyBase.Tables("viwLeistungslisteDetailRufbereitschaft"), viwLeistungslisteDetailRufbereitschaftDataTable)
        If initTable AndAlso Me.tableviwLeistungslisteDetailRufbereitschaft IsNot Nothing Then
            Me.tableviwLeistungslisteDetailRufbereitschaft.InitVars()
        End If
        Me.tabletblReligionen = CType(MyBase.Tables("tblReligionen"), tblReligionenDataTable)
        If initTable AndAlso Me.tabletblReligionen IsNot Nothing Then
            Me.tabletblReligionen.InitVars()
        End If
        Me.tabletbllaender = CType(MyBase.Tables("tbllaender"), tbllaenderDataTable)
        If initTable AndAlso Me.tabletbllaender IsNot Nothing Then
            Me.tabletbllaender.InitVars()
        End If
        Me.tableviwFallstatistikVerordnungen = CType(MyBase.Tables("viwFallstatistikVerordnungen"), viwFallstatistikVerordnungenDataTable)
        If initTable AndAlso Me.tableviwFallstatistikVerordnungen IsNot Nothing Then
            Me.tableviwFallstatistikVerordnungen.InitVars()
        End If
        Me.tabletblZugangsarten = CType(MyBase.Tables("tblZugangsarten"), tblZugangsartenDataTable)
        If initTable AndAlso Me.tabletblZugangsarten IsNot Nothing Then
            Me.tabletblZugangsarten.InitVars()
        End If
        Me.tabletblleistungen = CType(MyBase.Tables("tblleistungen"), tblleistungenDataTable)
        If initTable AndAlso Me.tabletblleistungen IsNot Nothing Then
            Me.tabletblleistungen.InitVars()
        End If
        Me.tabletblEinheiten = CType(MyBase.Tables("tblEinheiten"), tblEinheitenDataTable)
        If initTable AndAlso Me.tabletblEinheiten IsNot Nothing Then
            Me.tabletblEinheiten.InitVars()
        End If
        Me.tabletblRoteListeLight = CType(MyBase.Tables("tblRoteListeLight"), tblRoteListeLightDataTable)
        If initTable AndAlso Me.tabletblRoteListeLight IsNot Nothing Then
            Me.tabletblRoteListeLight.InitVars()
        End If
        Me.tabletblErnährungsZugänge = CType(MyBase.Tables("tblErnährungsZugänge"), tblErnährungsZugängeDataTable)
        If initTable AndAlso Me.tabletblErnährungsZugänge IsNot Nothing Then
            Me.tabletblErnährungsZugänge.InitVars()
        End If
        Me.tabletblBeatmungsgeräte = CType(MyBase.Tables("tblBeatmungsgeräte"), tblBeatmungsgeräteDataTable)
        If initTable AndAlso Me.tabletblBeatmungsgeräte IsNot Nothing Then
            Me.tabletblBeatmungsgeräte.InitVars()
        End If
        Me.relationtblArbeitsbereiche_tblleistungen = Me.Relations("tblArbeitsbereiche_tblleistungen")
        Me.relationtblEinheiten_tblRoteListeLight = Me.Relations("tblEinheiten_tblRoteListeLight")
        Me.relationtblIndikationen_tblRoteListeLight = Me.Relations("tblIndikationen_tblRoteListeLight")
        Me.relationtblApplikationen_tblRoteListeLight = Me.Relations("tblApplikationen_tblRoteListeLight")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "_SAPV_QUATALINDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_SAPV_QUATALINDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblParameter = New tblParameterDataTable()
        MyBase.Tables.Add(Me.tabletblParameter)
        Me.tabletblWohnsituationen = New tblWohnsituationenDataTable()
        MyBase.Tables.Add(Me.tabletblWohnsituationen)
        Me.tabletblKrankenkassen = New tblKrankenkassenDataTable()
        MyBase.Tables.Add(Me.tabletblKrankenkassen)
        Me.tabletblKassenStatus = New tblKassenStatusDataTable()
        MyBase.Tables.Add(Me.tabletblKassenStatus)
        Me.tabletblBetreuungsnetz = New tblBetreuungsnetzDataTable()
        MyBase.Tables.Add(Me.tabletblBetreuungsnetz)
        Me.tabletblArbeitsbereiche = New tblArbeitsbereicheDataTable()
        MyBase.Tables.Add(Me.tabletblArbeitsbereiche)
        Me.tabletblicddiagnosen = New tblicddiagnosenDataTable()
        MyBase.Tables.Add(Me.tabletblicddiagnosen)
        Me.tabletblAngehoerigenBeziehung = New tblAngehoerigenBeziehungDataTable()
        MyBase.Tables.Add(Me.tabletblAngehoerigenBeziehung)
        Me.tabletblApplikationen = New tblApplikationenDataTable()
        MyBase.Tables.Add(Me.tabletblApplikationen)
        Me.tabletblIndikationen = New tblIndikationenDataTable()
        MyBase.Tables.Add(Me.tabletblIndikationen)
        Me.tabletblSterbeort = New tblSterbeortDataTable()
        MyBase.Tables.Add(Me.tabletblSterbeort)
        Me.tableviwLeistungsnachweis = New viwLeistungsnachweisDataTable()
        MyBase.Tables.Add(Me.tableviwLeistungsnachweis)
        Me.tableicd10_2010 = New icd10_2010DataTable()
        MyBase.Tables.Add(Me.tableicd10_2010)
        Me.tableviwMedikamentenHistory = New viwMedikamentenHistoryDataTable()
        MyBase.Tables.Add(Me.tableviwMedikamentenHistory)
        Me.tabletblKrisen = New tblKrisenDataTable()
        MyBase.Tables.Add(Me.tabletblKrisen)
        Me.tableviwVerlaufPatienten = New viwVerlaufPatientenDataTable()
        MyBase.Tables.Add(Me.tableviwVerlaufPatienten)
        Me.tableviwBedarfsmedikation = New viwBedarfsmedikationDataTable()
        MyBase.Tables.Add(Me.tableviwBedarfsmedikation)
        Me.tableviwPumpen = New viwPumpenDataTable()
        MyBase.Tables.Add(Me.tableviwPumpen)
        Me.tableviwSymptome = New viwSymptomeDataTable()
        MyBase.Tables.Add(Me.tableviwSymptome)
        Me.tabletblkommunikation = New tblkommunikationDataTable()
        MyBase.Tables.Add(Me.tabletblkommunikation)
        Me.tableviwFachdienstListeDeckblatt = New viwFachdienstListeDeckblattDataTable()
        MyBase.Tables.Add(Me.tableviwFachdienstListeDeckblatt)
        Me.tableviwFachdienstListeOhneTel = New viwFachdienstListeOhneTelDataTable()
        MyBase.Tables.Add(Me.tableviwFachdienstListeOhneTel)
        Me.tableviwFachdienstListeHauptTel = New viwFachdienstListeHauptTelDataTable()
        MyBase.Tables.Add(Me.tableviwFachdienstListeHauptTel)
        Me.tableviwAngehoerige = New viwAngehoerigeDataTable()
        MyBase.Tables.Add(Me.tableviwAngehoerige)
        Me.tableviwAngehoerigeOhneTel = New viwAngehoerigeOhneTelDataTable()
        MyBase.Tables.Add(Me.tableviwAngehoerigeOhneTel)
        Me.tableviwAngehoerigenListeHauptTel = New viwAngehoerigenListeHauptTelDataTable()
        MyBase.Tables.Add(Me.tableviwAngehoerigenListeHauptTel)
        Me.tableviwDiagnosen = New viwDiagnosenDataTable()
        MyBase.Tables.Add(Me.tableviwDiagnosen)
        Me.tableviwKrisenplan = New viwKrisenplanDataTable()
        MyBase.Tables.Add(Me.tableviwKrisenplan)
        Me.tableviwAktivePatienten = New viwAktivePatientenDataTable()
        MyBase.Tables.Add(Me.tableviwAktivePatienten)
        Me.tableviwDauerMedikation = New viwDauerMedikationDataTable()
        MyBase.Tables.Add(Me.tableviwDauerMedikation)
        Me.tableviwEinzelfallEvaluation_I = New viwEinzelfallEvaluation_IDataTable()
        MyBase.Tables.Add(Me.tableviwEinzelfallEvaluation_I)
        Me.tableviwAnzahlVerordnungenNachMassnahmen = New viwAnzahlVerordnungenNachMassnahmenDataTable()
        MyBase.Tables.Add(Me.tableviwAnzahlVerordnungenNachMassnahmen)
        Me.tableviwPatienten = New viwPatientenDataTable()
        MyBase.Tables.Add(Me.tableviwPatienten)
        Me.tabletblStatistik = New tblStatistikDataTable()
        MyBase.Tables.Add(Me.tabletblStatistik)
        Me.tabletblVerordnendeInstanten = New tblVerordnendeInstantenDataTable()
        MyBase.Tables.Add(Me.tabletblVerordnendeInstanten)
        Me.tabletblDauermedikationVerlauf = New tblDauermedikationVerlaufDataTable()
        MyBase.Tables.Add(Me.tabletblDauermedikationVerlauf)
        Me.tableviwLeistungslisteDetail = New viwLeistungslisteDetailDataTable()
        MyBase.Tables.Add(Me.tableviwLeistungslisteDetail)
        Me.tableviwLeistungslisteDetailRufbereitschaft = New viwLeistungslisteDetailRufbereitschaftDataTable()
        MyBase.Tables.Add(Me.tableviwLeistungslisteDetailRufbereitschaft)
        Me.tabletblReligionen = New tblReligionenDataTable()
        MyBase.Tables.Add(Me.tabletblReligionen)
        Me.tabletbllaender = New tbllaenderDataTable()
        MyBase.Tables.Add(Me.tabletbllaender)
        Me.tableviwFallstatistikVerordnungen = New viwFallstatistikVerordnungenDataTable()
        MyBase.Tables.Add(Me.tableviwFallstatistikVerordnungen)
        Me.tabletblZugangsarten = New tblZugangsartenDataTable()
        MyBase.Tables.Add(Me.tabletblZugangsarten)
        Me.tabletblleistungen = New tblleistungenDataTable()
        MyBase.Tables.Add(Me.tabletblleistungen)
        Me.tabletblEinheiten = New tblEinheitenDataTable()
        MyBase.Tables.Add(Me.tabletblEinheiten)
        Me.tabletblRoteListeLight = New tblRoteListeLightDataTable()
        MyBase.Tables.Add(Me.tabletblRoteListeLight)
        Me.tabletblErnährungsZugänge = New tblErnährungsZugängeDataTable()
        MyBase.Tables.Add(Me.tabletblErnährungsZugänge)
        Me.tabletblBeatmungsgeräte = New tblBeatmungsgeräteDataTable()
        MyBase.Tables.Add(Me.tabletblBeatmungsgeräte)
        Me.relationtblArbeitsbereiche_tblleistungen = New Global.System.Data.DataRelation("tblArbeitsbereiche_tblleistungen", New Global.System.Data.DataColumn() {Me.tabletblArbeitsbereiche.beridColumn}, New Global.System.Data.DataColumn() {Me.tabletblleistungen.lst_berIDColumn}, False)
        Me.Relations.Add(Me.relationtblArbeitsbereiche_tblleistungen)
        Me.relationtblEinheiten_tblRoteListeLight = New Global.System.Data.DataRelation("tblEinheiten_tblRoteListeLight", New Global.System.Data.DataColumn() {Me.tabletblEinheiten.eihIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblRoteListeLight.rll_eihIDColumn}, False)
        Me.Relations.Add(Me.relationtblEinheiten_tblRoteListeLight)
        Me.relationtblIndikationen_tblRoteListeLight = New Global.System.Data.DataRelation("tblIndikationen_tblRoteListeLight", New Global.System.Data.DataColumn() {Me.tabletblIndikationen.indidColumn}, New Global.System.Data.DataColumn() {Me.tabletblRoteListeLight.rll_indidColumn}, False)
        Me.Relations.Add(Me.relationtblIndikationen_tblRoteListeLight)
        Me.relationtblApplikationen_tblRoteListeLight = New Global.System.Data.DataRelation("tblApplikationen_tblRoteListeLight", New Global.System.Data.DataColumn() {Me.tabletblApplikationen.appidColumn}, New Global.System.Data.DataColumn() {Me.tabletblRoteListeLight.rll_appidColumn}, False)
        Me.Relations.Add(Me.relationtblApplikationen_tblRoteListeLight)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblParameter() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblWohnsituationen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblKrankenkassen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblKassenStatus() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblBetreuungsnetz() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblArbeitsbereiche() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblicddiagnosen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblAngehoerigenBeziehung() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblApplikationen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblIndikationen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblSterbeort() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwLeistungsnachweis() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeicd10_2010() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwMedikamentenHistory() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblKrisen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwVerlaufPatienten() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwBedarfsmedikation() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwPumpen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwSymptome() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblkommunikation() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwFachdienstListeDeckblatt() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwFachdienstListeOhneTel() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwFachdienstListeHauptTel() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwAngehoerige() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwAngehoerigeOhneTel() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeviwAngehoerigenListeHauptTel() As Boolean
        Return False
    End Function

End Class
