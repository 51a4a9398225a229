-- The pallicare database: every table, view, stored procedure and first row the program needs.
-- T-SQL as SQL Server takes it, run inside the (empty) database pallicare, batches separated by GO.
-- Tables and columns follow the LINQ to SQL mappings, the typed DataSet _SAPV_QUATALINDataSet and
-- the tables that database.vb's AddNewColumns creates, so that AddNewColumns finds every marker
-- column and skips its blocks; the rows those blocks would seed are inserted below instead.
-- The view texts of create_viewPatienten.sql, create_viwDauermedikation.sql, create_viw_serienbrief.sql,
-- create_viwPumpenInhalte.sql and CreateViewLeistungDetail.sql are the same as here.

CREATE TABLE [dbo].[icd10_2010] (
    [icdTyp] float NULL,
    [icdDIMDINummer] float NULL,
    [icdDruckKennzeichen] float NULL,
    [icdNummer] nvarchar(255) NULL,
    [icdSternNummer] nvarchar(255) NULL,
    [icdZusatzNummer] nvarchar(255) NULL,
    [icdText] nvarchar(255) NULL,
    [icdAnzeige] nvarchar(1022) NULL
)
GO
CREATE TABLE [dbo].[tbladressarten] (
    [adaid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [adaname] varchar(255) NOT NULL,
    [adaaktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblAngehoerigenBeziehung] (
    [astid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [astText] varchar(255) NULL,
    [astaktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblGrundLetzteEinweisung] (
    [gleid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [gleText] nvarchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblKassenStatus] (
    [kstid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [kstStatus] varchar(50) NOT NULL,
    [kstAktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblKrankenkassen] (
    [gkvid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [gkvName] varchar(255) NULL,
    [gkvStrasse] varchar(255) NULL,
    [gkvPLZ] varchar(10) NULL,
    [gkvOrt] varchar(255) NULL,
    [gkvTelefon] varchar(255) NULL,
    [gkvFax] varchar(255) NULL,
    [gkvEmail] varchar(255) NULL,
    [gkvNameASP] varchar(255) NULL,
    [gkvTelefonASP] varchar(255) NULL,
    [gkvFaxASP] varchar(255) NULL,
    [gkvEmailASP] varchar(255) NULL,
    [gkvURL] varchar(255) NULL,
    [gkvBetriebsNummer] varchar(50) NULL,
    [gkvBetriebsNummerOst] varchar(50) NULL,
    [gkvKommentar] varchar(8000) NULL,
    [gkvaktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblanreden] (
    [anrid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [anranrede] varchar(255) NULL,
    [anrtext] varchar(255) NULL,
    [anrBriefBeginnVertraut] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tbllaender] (
    [lndid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [lndname] varchar(255) NULL,
    [lndaktiv] bit NOT NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[tblReligionen] (
    [relid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [relBezeichnung] varchar(255) NULL,
    [relActive] bit NULL
)
GO
CREATE TABLE [dbo].[tbltitel] (
    [titid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [titname] varchar(100) NULL
)
GO
CREATE TABLE [dbo].[tblpersonen] (
    [perid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [perName1] varchar(1000) NULL,
    [perName2] varchar(255) NULL,
    [pername3] varchar(1000) NULL,
    [perfirma1] varchar(255) NULL,
    [perfirma2] varchar(255) NULL,
    [perfirma3] varchar(255) NULL,
    [perplz] varchar(20) NULL,
    [perplz_pf] varchar(20) NULL,
    [perstr] varchar(255) NULL,
    [peradresszusatz] varchar(255) NULL,
    [perpostfach] varchar(255) NULL,
    [perort] varchar(255) NULL,
    [persprache] varchar(255) NULL,
    [per_lndid] int NOT NULL,
    [per_adaid] int NOT NULL,
    [perabteilung] varchar(255) NULL,
    [per_anrid] int NOT NULL,
    [per_titid] int NULL,
    [perkommentar] varchar(8000) NULL,
    [perKilometer] float NULL,
    [per_lndidHerkunft] int NULL,
    [per_relid] int NULL,
    [permoddate] int NULL,
    [perinsertdate] datetime NOT NULL DEFAULT GETDATE(),
    [perinsertuser] varchar(100) NULL,
    CONSTRAINT [FK_tblpersonen_tbladressarten_per_adaid] FOREIGN KEY ([per_adaid]) REFERENCES [dbo].[tbladressarten] ([adaid]),
    CONSTRAINT [FK_tblpersonen_tblanreden_per_anrid] FOREIGN KEY ([per_anrid]) REFERENCES [dbo].[tblanreden] ([anrid]),
    CONSTRAINT [FK_tblpersonen_tbllaender_per_lndid] FOREIGN KEY ([per_lndid]) REFERENCES [dbo].[tbllaender] ([lndid]),
    CONSTRAINT [FK_tblPersonen_tbllanderHerkunft] FOREIGN KEY ([per_lndidHerkunft]) REFERENCES [dbo].[tbllaender] ([lndid]),
    CONSTRAINT [FK_tblPersonen_tblReligionen] FOREIGN KEY ([per_relid]) REFERENCES [dbo].[tblReligionen] ([relid]),
    CONSTRAINT [FK_tblpersonen_tbltitel_per_titid] FOREIGN KEY ([per_titid]) REFERENCES [dbo].[tbltitel] ([titid])
)
GO
CREATE TABLE [dbo].[tblMitarbeiter] (
    [mitid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mit_perid] int NOT NULL,
    [mitgeburtstag] datetime NOT NULL,
    [mitkommentar] varchar(8000) NULL,
    [mitistweiblich] bit NOT NULL DEFAULT 0,
    [mitaktivab] datetime NOT NULL,
    [mitaktivbis] datetime NULL,
    [mitdbuser] varchar(100) NULL,
    [mitdbpwd] varchar(100) NULL,
    [mitIsAdmin] bit NULL,
    [mitKZExtern] bit NULL,
    CONSTRAINT [FK_tblMitarbeiter_tblpersonen_mit_perid] FOREIGN KEY ([mit_perid]) REFERENCES [dbo].[tblpersonen] ([perid])
)
GO
CREATE TABLE [dbo].[tblSterbeort] (
    [stoid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [stoname] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblVerordnendeInstanten] (
    [vinid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [vinBezeichnung] varchar(255) NULL,
    [vinActive] bit NULL
)
GO
CREATE TABLE [dbo].[tblVollmachtarten] (
    [vmaid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [vmaname] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblPatienten] (
    [patid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [patNummer] varchar(50) NOT NULL,
    [pat_perid] int NOT NULL,
    [pat_gkvid] int NOT NULL,
    [pat_kstid] int NOT NULL,
    [patIstWeiblich] bit NOT NULL DEFAULT 0,
    [patGeburtstag] datetime NOT NULL,
    [patErstkontakt] datetime NULL,
    [patKommentar] varchar(8000) NULL,
    [patAbgerechnet] bit NULL,
    [pat_mitid] int NULL,
    [patErstKontaktKH] bit NULL,
    [pataktiv] bit NULL,
    [patVersichertennummer] varchar(255) NULL,
    [patSterbedatum] datetime NULL,
    [pat_peridMomentan] int NULL,
    [patSterbekommentar] varchar(1000) NULL,
    [pat_stoid] int NULL,
    [pat_vmaidVV] int NOT NULL,
    [pat_vmaidPV] int NOT NULL,
    [patMigrationshintergrund] bit NULL,
    [patBemDeckblatt] varchar(8000) NULL,
    [pat_gleid] int NULL,
    [patSterbeOrtNachWunsch] bit NULL,
    [patSterbeAngaben] varchar(1000) NULL,
    [patZuzahlungsBefreit] bit NULL,
    [pat_vinid] int NULL,
    [patEinnahmeZeiten] varchar(255) NULL,
    [patAllergien] varchar(1000) NULL,
    [patAbgerechnetAm] datetime NULL,
    [patZuListen] bit NULL,
    [patIsPrivatPatient] bit NULL,
    [patExport] bit NULL,
    CONSTRAINT [FK_tblPatienten_tblKrankenkassen_pat_gkvid] FOREIGN KEY ([pat_gkvid]) REFERENCES [dbo].[tblKrankenkassen] ([gkvid]),
    CONSTRAINT [FK_tblPatienten_tblGrundLetzteEinweisung_pat_gleid] FOREIGN KEY ([pat_gleid]) REFERENCES [dbo].[tblGrundLetzteEinweisung] ([gleid]),
    CONSTRAINT [FK_tblPatienten_tblKassenStatus_pat_kstid] FOREIGN KEY ([pat_kstid]) REFERENCES [dbo].[tblKassenStatus] ([kstid]),
    CONSTRAINT [FK_tblPatienten_tblMitarbeiter_pat_mitid] FOREIGN KEY ([pat_mitid]) REFERENCES [dbo].[tblMitarbeiter] ([mitid]),
    CONSTRAINT [FK_tblPatienten_tblpersonen_pat_perid] FOREIGN KEY ([pat_perid]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK_tblPatienten_tblpersonen_pat_peridMomentan] FOREIGN KEY ([pat_peridMomentan]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK_tblPatienten_tblSterbeort_pat_stoid] FOREIGN KEY ([pat_stoid]) REFERENCES [dbo].[tblSterbeort] ([stoid]),
    CONSTRAINT [FK_tblPatienten_tblVerordnendeInstanten] FOREIGN KEY ([pat_vinid]) REFERENCES [dbo].[tblVerordnendeInstanten] ([vinid]),
    CONSTRAINT [FK_tblPatienten_tblVollmachtarten_pat_vmaidPV] FOREIGN KEY ([pat_vmaidPV]) REFERENCES [dbo].[tblVollmachtarten] ([vmaid]),
    CONSTRAINT [FK_tblPatienten_tblVollmachtarten_pat_vmaidVV] FOREIGN KEY ([pat_vmaidVV]) REFERENCES [dbo].[tblVollmachtarten] ([vmaid])
)
GO
CREATE TABLE [dbo].[tblPflegeStati] (
    [spfid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [spfname] varchar(255) NOT NULL,
    [spfaktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblRechsStati] (
    [jusid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [jusName] varchar(50) NOT NULL,
    [jusaktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblAnswers] (
    [ansid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ansText] varchar(8000) NULL,
    [ansAktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblARGEStatus] (
    [agsid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [agsname] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblDiagnosearten] (
    [dgaid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [dganame] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblMassnahmen] (
    [masid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [masText] varchar(255) NULL,
    [masPreis] money NULL
)
GO
CREATE TABLE [dbo].[tblPatientenWunschErfuellt] (
    [pweid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pweText] nvarchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblWohnsituationen] (
    [wosID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [wosBezeichnung] varchar(255) NOT NULL,
    [wosaktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblVerordnungsZyklen] (
    [vozID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [voz_patID] int NOT NULL,
    [vozIstKH] bit NULL,
    [vozDatumBeginn] datetime NOT NULL,
    [vozDatumEnde] datetime NULL,
    [vozPflegestufeBeginn] int NULL,
    [vozPflegestufeBeginnBeantragt] bit NULL,
    [vozWunschIstSAPVZiel] bit NULL,
    [vozPatientenWunsch] varchar(1000) NULL,
    [vozStabilisierung] bit NULL,
    [vozKausalerTherapieEinsatz] bit NULL,
    [vozVerlegung] bit NULL,
    [vozAblaufVerordnung] bit NULL,
    [vozVerstorben] bit NULL,
    [vozGrundEndeSonstiges] varchar(100) NULL,
    [vozPflegestufeEnde] int NULL,
    [vozPflegestufeEndeBeantragt] bit NULL,
    [vozVersorbenInSAPV] bit NULL,
    [vozVerstorbenImKH] bit NULL,
    [vozVerstorbenImHeim] bit NULL,
    [vozGrundDekompPat] bit NULL,
    [vozGrundDekompAng] bit NULL,
    [vozGrundWunschPatient] bit NULL,
    [vozWeitereAngaben] varchar(100) NULL,
    [vozSterbeortNachWunsch] bit NULL,
    [vozPatWunschErfuellt] int NULL,
    [vozIstAbgeschlossen] bit NULL,
    [vozAbschlussUser] varchar(255) NULL,
    [voz_wosID] int NULL,
    [voz_mitID] int NULL,
    [voz_agsid] int NOT NULL,
    [voz_dgaid] int NOT NULL,
    [vozGrundSonstiges] bit NULL,
    [voz_pweid] int NULL,
    [vozKeinSAPVBedarf] bit NULL,
    [vozPatientenWunschOhneAngabe] bit NULL,
    [vozPatientenWunschLevel] int NOT NULL DEFAULT 0,
    [vozPalliativeRehabilitation] int NOT NULL DEFAULT 0,
    [vozSymptomlinderung] int NOT NULL DEFAULT 0,
    [vozKeinKrankenhaus] int NOT NULL DEFAULT 0,
    [vozKeineLebensverlaengerndenMassnahmen] int NOT NULL DEFAULT 0,
    [vozInRuhegelassenwerden] int NOT NULL DEFAULT 0,
    [vozSelbstbestimmung] int NOT NULL DEFAULT 0,
    [vozUnterstuetzungBetreuungsnetz] int NOT NULL DEFAULT 0,
    [vozSicherungWohnumgebung] int NOT NULL DEFAULT 0,
    [vozPalliativmedizinPflege] int NOT NULL DEFAULT 0,
    [voz_ansIDErwartungenKongruent] int NOT NULL DEFAULT 1,
    [voz_ansIDErwartungenRealisierbar] int NOT NULL DEFAULT 1,
    [voz_masidTatsaechlich] int NULL,
    [vozPflegeGradBeginn] int NULL,
    [vozPflegeGradEnde] int NULL,
    [vozPflegeGradBeginnBeantragt] bit NULL,
    [vozPflegeGradEndeBeantragt] bit NULL,
    CONSTRAINT [FK_tblVerordnungsZyklen_tblARGEStatus_voz_agsid] FOREIGN KEY ([voz_agsid]) REFERENCES [dbo].[tblARGEStatus] ([agsid]),
    CONSTRAINT [FK__tblVerordungsZyklen_tblAnswerKongruent] FOREIGN KEY ([voz_ansIDErwartungenKongruent]) REFERENCES [dbo].[tblAnswers] ([ansid]),
    CONSTRAINT [FK__tblVerordungsZyklen_tblAnswerRealisierbar] FOREIGN KEY ([voz_ansIDErwartungenRealisierbar]) REFERENCES [dbo].[tblAnswers] ([ansid]),
    CONSTRAINT [FK_tblVerordnungsZyklen_tblDiagnosearten_voz_dgaid] FOREIGN KEY ([voz_dgaid]) REFERENCES [dbo].[tblDiagnosearten] ([dgaid]),
    CONSTRAINT [FK__tblVerordungsZyklen_tblMassnahmen] FOREIGN KEY ([voz_masidTatsaechlich]) REFERENCES [dbo].[tblMassnahmen] ([masid]),
    CONSTRAINT [FK_tblVerordnungsZyklen_tblMitarbeiter_voz_mitID] FOREIGN KEY ([voz_mitID]) REFERENCES [dbo].[tblMitarbeiter] ([mitid]),
    CONSTRAINT [FK_tblVerordnungsZyklen_tblPatienten_voz_patID] FOREIGN KEY ([voz_patID]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK_tblVerordnungsZyklen_tblPatientenWunschErfuellt_voz_pweid] FOREIGN KEY ([voz_pweid]) REFERENCES [dbo].[tblPatientenWunschErfuellt] ([pweid]),
    CONSTRAINT [FK_tblVerordnungsZyklen_tblWohnsituationen_voz_wosID] FOREIGN KEY ([voz_wosID]) REFERENCES [dbo].[tblWohnsituationen] ([wosID])
)
GO
CREATE TABLE [dbo].[tblAngehoerige] (
    [angid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ang_Perid] int NULL,
    [ang_astid] int NULL,
    [ang_jusid] int NULL,
    [ang_spfID] int NULL,
    [ang_patid] int NOT NULL,
    [angKommentar] varchar(8000) NULL,
    [ang_vozid] int NULL,
    [angaktiv] bit NULL,
    [angAktivBeiStart] bit NULL,
    [angShowOnTree] bit NULL,
    CONSTRAINT [FK_tblAngehoerige_tblpersonen_ang_Perid] FOREIGN KEY ([ang_Perid]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK_tblAngehoerige_tblAngehoerigenBeziehung_ang_astid] FOREIGN KEY ([ang_astid]) REFERENCES [dbo].[tblAngehoerigenBeziehung] ([astid]),
    CONSTRAINT [FK_tblAngehoerige_tblRechsStati_ang_jusid] FOREIGN KEY ([ang_jusid]) REFERENCES [dbo].[tblRechsStati] ([jusid]),
    CONSTRAINT [FK_tblAngehoerige_tblPatienten_ang_patid] FOREIGN KEY ([ang_patid]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK_tblAngehoerige_tblPflegeStati_ang_spfID] FOREIGN KEY ([ang_spfID]) REFERENCES [dbo].[tblPflegeStati] ([spfid]),
    CONSTRAINT [FK_tblAngehoerige_tblVerordnungsZyklen_ang_vozid] FOREIGN KEY ([ang_vozid]) REFERENCES [dbo].[tblVerordnungsZyklen] ([vozID])
)
GO
CREATE TABLE [dbo].[tblApplikationen] (
    [appid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [appname] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblArbeitsbereiche] (
    [berid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [bername] varchar(50) NOT NULL
)
GO
CREATE TABLE [dbo].[tblBeatmungsgeräte] (
    [begId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [begName] varchar(1000) NULL,
    [begKommentar] varchar(1000) NULL
)
GO
CREATE TABLE [dbo].[tblBeatmung] (
    [beaId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [bea_patId] int NOT NULL,
    [bea_begId] int NOT NULL,
    [beabegNameIfDivers] varchar(255) NULL,
    [beaInvasiv] int NOT NULL DEFAULT 0,
    [beaInvasivText] varchar(1000) NULL,
    [beaSchlauchsystem] int NOT NULL,
    [beaModus] varchar(255) NULL,
    [beaPinsp] float NOT NULL DEFAULT 0,
    [beaPEEP] float NOT NULL DEFAULT 0,
    [beaFrequenz] int NOT NULL DEFAULT 0,
    [beaTinp] int NOT NULL DEFAULT 0,
    [beaVtMin] float NOT NULL DEFAULT 0,
    [beaDruckTrigger] float NOT NULL DEFAULT 0,
    [beaFlowTrigger] float NOT NULL DEFAULT 0,
    [beaRampe] int NOT NULL DEFAULT 0,
    [beaSauerstoff] float NOT NULL DEFAULT 0,
    [beaAlarmFrequenzMin] int NOT NULL DEFAULT 0,
    [beaAlarmFrequenzMax] int NOT NULL DEFAULT 0,
    [beaAlarmPMin] float NOT NULL DEFAULT 0,
    [beaAlarmPMax] float NOT NULL DEFAULT 0,
    [beaAlarmVtMin] float NOT NULL DEFAULT 0,
    [beaAlarmVtMax] float NOT NULL DEFAULT 0,
    [beaAlarmSauerstoffMin] float NOT NULL DEFAULT 0,
    [beaAlarmSauerstoffMax] float NOT NULL DEFAULT 0,
    [beaMoniSättigungsgrenzeMin] float NOT NULL DEFAULT 0,
    [beaMoniSättigungsgrenzeMax] float NOT NULL DEFAULT 0,
    [beaMoniHerzfrequenzMin] float NOT NULL DEFAULT 0,
    [beaMoniHerzfrequenzMax] float NOT NULL DEFAULT 0,
    [beaMoniBlutdruckMin] float NOT NULL DEFAULT 0,
    [beaMoniBlutdruckMax] float NOT NULL DEFAULT 0,
    [beaMoniNotfallEinstellung] varchar(8000) NULL,
    [beaKanülenName] varchar(1000) NULL,
    [beaKanülenMarkierung] float NOT NULL DEFAULT 0,
    [beaKanülenGröße] varchar(255) NULL DEFAULT '0',
    [beaKanüleGeblockt] float NOT NULL DEFAULT 0,
    [beaKanüleUnGeblockt] bit NULL,
    [beaKanüleCuffDruck] float NOT NULL DEFAULT 0,
    [beaIsCoughAssist] bit NULL,
    [beaCoughName] varchar(1000) NULL,
    [beaCoughBetriebsmodus] int NOT NULL DEFAULT 0,
    [beaCoughInhale] float NOT NULL DEFAULT 0,
    [beaCoughExhale] float NOT NULL DEFAULT 0,
    [beaCoughPause] float NOT NULL DEFAULT 0,
    [beaCoughInhaleFlow] int NOT NULL DEFAULT 0,
    [beaCoughInspirationsDruck] float NOT NULL DEFAULT 0,
    [beaCoughExspirationsDruck] float NOT NULL DEFAULT 0,
    CONSTRAINT [FK__tblBeatmung_tblBeatmungsgeräte] FOREIGN KEY ([bea_begId]) REFERENCES [dbo].[tblBeatmungsgeräte] ([begId]),
    CONSTRAINT [FK__tblBeatmung_tblPatienten] FOREIGN KEY ([bea_patId]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblIndikationen] (
    [indid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [indname] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblMedikamentengruppe] (
    [mgrid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mgrName] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblEinheiten] (
    [eihID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [eihBezeichnung] varchar(255) NULL,
    [eihFaktor] float NULL DEFAULT 1000
)
GO
CREATE TABLE [dbo].[tblRoteListeLight] (
    [rllid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [rllWirkstoffe] varchar(1000) NOT NULL,
    [rllStandardMedikament] varchar(255) NOT NULL,
    [rllDarreichungsform] varchar(255) NULL,
    [rll_indid] int NULL,
    [rll_appid] int NULL,
    [rllWirkstoffMenge] varchar(255) NOT NULL,
    [rll_mgrID] int NULL,
    [rll_eihID] int NULL,
    CONSTRAINT [FK_tblRoteListeLight_tblApplikationen] FOREIGN KEY ([rll_appid]) REFERENCES [dbo].[tblApplikationen] ([appid]),
    CONSTRAINT [FK_tblRoteListeLight_tblEinheiten_rll_eihID] FOREIGN KEY ([rll_eihID]) REFERENCES [dbo].[tblEinheiten] ([eihID]),
    CONSTRAINT [FK_tblRoteListeLight_tblIndikationen] FOREIGN KEY ([rll_indid]) REFERENCES [dbo].[tblIndikationen] ([indid]),
    CONSTRAINT [FK_tblRoteListeLight_tblMedikamentengruppe] FOREIGN KEY ([rll_mgrID]) REFERENCES [dbo].[tblMedikamentengruppe] ([mgrid])
)
GO
CREATE TABLE [dbo].[tblBedarfsMedikationen] (
    [mdbid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mdbName] varchar(255) NULL,
    [mdbGeneric] varchar(255) NULL,
    [mdbDosis] varchar(255) NULL,
    [mdbIntervall] varchar(255) NULL,
    [mdb_appid] int NOT NULL,
    [mdb_indid] int NOT NULL,
    [mdbuser] varchar(255) NOT NULL,
    [mdbuserGenehmigt] varchar(255) NULL,
    [mdbuserChangeDate] datetime NOT NULL,
    [mdbGenehmigtDatum] datetime NULL,
    [mdb_patid] int NOT NULL,
    [mdb_mgrid] int NOT NULL,
    [mdbBemerkung] nvarchar(4000) NULL,
    [mdbDosisOrg] varchar(255) NULL,
    [mdbIntervallOrg] varchar(255) NULL,
    [mdbDarreichungsform] varchar(255) NULL,
    [mdbAnzahlDarreichung] varchar(255) NULL,
    [mdb_rllID] int NULL,
    [mdbBerechneteAnzahl] varchar(255) NULL,
    [mdbBerechneteAnzahlOrg] varchar(255) NULL,
    CONSTRAINT [FK_tblBedarfsMedikationen_tblApplikationen_mdb_appid] FOREIGN KEY ([mdb_appid]) REFERENCES [dbo].[tblApplikationen] ([appid]),
    CONSTRAINT [FK_tblBedarfsMedikationen_tblIndikationen_mdb_indid] FOREIGN KEY ([mdb_indid]) REFERENCES [dbo].[tblIndikationen] ([indid]),
    CONSTRAINT [FK_tblBedarfsMedikationen_tblMedikamentengruppe_mdb_mgrid] FOREIGN KEY ([mdb_mgrid]) REFERENCES [dbo].[tblMedikamentengruppe] ([mgrid]),
    CONSTRAINT [FK_tblBedarfsMedikationen_tblPatienten_mdb_patid] FOREIGN KEY ([mdb_patid]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK__tblBedarfsmedikationen_tblRoteListeLight] FOREIGN KEY ([mdb_rllID]) REFERENCES [dbo].[tblRoteListeLight] ([rllid])
)
GO
CREATE TABLE [dbo].[tblBetreuungsnetz] (
    [btnid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [btnName] varchar(255) NOT NULL,
    [btnAuswertungsfeld] varchar(50) NULL,
    [btnAktiv] bit NULL
)
GO
CREATE TABLE [dbo].[tblfachdienste] (
    [fdiid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fdi_perid] int NOT NULL,
    [fdiKommentar] varchar(1000) NULL,
    [fdiBetriebsstaettenNr] varchar(50) NULL,
    [fdiArztNr] varchar(50) NULL,
    [fdiaktiv] bit NOT NULL DEFAULT 0,
    [fdi_btnid] int NULL,
    [fdiIstKooperationspartner] bit NULL,
    [fdiInstKZ] varchar(255) NULL,
    [fdiLEGS] varchar(255) NULL,
    CONSTRAINT [FK_tblfachdienste_tblBetreuungsnetz_fdi_btnID] FOREIGN KEY ([fdi_btnID]) REFERENCES [dbo].[tblBetreuungsnetz] ([btnid]),
    CONSTRAINT [FK_tblfachdienste_tblpersonen_fdi_perid] FOREIGN KEY ([fdi_perid]) REFERENCES [dbo].[tblpersonen] ([perid])
)
GO
CREATE TABLE [dbo].[tblBetreuungsnetzPatient] (
    [pfdid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pfd_fdiid] int NOT NULL,
    [pfd_patid] int NOT NULL,
    [pfd_vozid] int NULL,
    [pfd_btnid] int NOT NULL,
    [pfdKommentar] varchar(8000) NULL,
    [pfdAktiv] bit NULL,
    [pfdAktivBeiStart] bit NULL,
    CONSTRAINT [FK_tblBetreuungsnetzPatient_tblBetreuungsnetz_pfd_btnid] FOREIGN KEY ([pfd_btnid]) REFERENCES [dbo].[tblBetreuungsnetz] ([btnid]),
    CONSTRAINT [FK_tblBetreuungsnetzPatient_tblfachdienste_pfd_fdiid] FOREIGN KEY ([pfd_fdiid]) REFERENCES [dbo].[tblfachdienste] ([fdiid]),
    CONSTRAINT [FK_tblBetreuungsnetzPatient_tblPatienten_pfd_patid] FOREIGN KEY ([pfd_patid]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK_tblBetreuungsnetzPatient_tblVerordnungsZyklen_pfd_vozid] FOREIGN KEY ([pfd_vozid]) REFERENCES [dbo].[tblVerordnungsZyklen] ([vozID])
)
GO
CREATE TABLE [dbo].[tblChangesInMedikaments] (
    [mchid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mchChanges] varchar(8000) NULL,
    [mchuser] varchar(255) NOT NULL,
    [mchuserGenehmigt] varchar(255) NULL,
    [mchuserChangeDate] datetime NOT NULL,
    [mchGenehmigtDatum] datetime NULL,
    [mchGeloescht] varchar(255) NULL,
    [mch_patid] int NOT NULL,
    [mchChangesClass] int NOT NULL DEFAULT 0,
    CONSTRAINT [FK_tblChangesInMedikaments_tblPatienten_mch_patid] FOREIGN KEY ([mch_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblDauerMedikationen] (
    [mddid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mddName] nvarchar(255) NULL,
    [mddGeneric] nvarchar(255) NULL,
    [mddDosis] nvarchar(255) NULL,
    [mdd_appid] int NOT NULL,
    [mdd_indid] int NOT NULL,
    [mdduser] nvarchar(255) NOT NULL,
    [mdduserGenehmigt] nvarchar(255) NULL,
    [mdduserChangeDate] datetime NOT NULL,
    [mddGenehmigtDatum] datetime NULL,
    [mdd_patid] int NOT NULL,
    [mdd_mgrid] int NOT NULL,
    [mddBemerkung] nvarchar(4000) NULL,
    [mddHinweis] varchar(255) NULL,
    [mddDarreichungsform] varchar(255) NULL,
    [mddAnzahlDarreichung] varchar(255) NULL,
    [mddAnlassAenderung] varchar(1000) NULL,
    [mdd_rllID] int NULL,
    [mddAbgesetztAm] datetime NULL,
    [mddAbgesetztAmOld] datetime NULL,
    [mddTagesDosis] float NULL,
    [mddTagesDosisOld] float NULL,
    CONSTRAINT [FK_tblDauerMedikationen_tblApplikationen_mdd_appid] FOREIGN KEY ([mdd_appid]) REFERENCES [dbo].[tblApplikationen] ([appid]),
    CONSTRAINT [FK_tblDauerMedikationen_tblIndikationen_mdd_indid] FOREIGN KEY ([mdd_indid]) REFERENCES [dbo].[tblIndikationen] ([indid]),
    CONSTRAINT [FK_tblDauerMedikationen_tblMedikamentengruppe_mdd_mgrid] FOREIGN KEY ([mdd_mgrid]) REFERENCES [dbo].[tblMedikamentengruppe] ([mgrid]),
    CONSTRAINT [FK_tblDauerMedikationen_tblPatienten_mdd_patid] FOREIGN KEY ([mdd_patid]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK__tblDauermedikationen_tblRoteListeLight] FOREIGN KEY ([mdd_rllID]) REFERENCES [dbo].[tblRoteListeLight] ([rllid])
)
GO
CREATE TABLE [dbo].[tblDauerMedikationenZeitplan] (
    [mzpid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mzpZeit] nvarchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblDauerMedikationenZeitplanDosis] (
    [mzdid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mzd_mzpid] int NOT NULL,
    [mzd_mddid] int NOT NULL,
    [mzdDosis] nvarchar(255) NULL,
    [mzdDosisOld] nvarchar(255) NULL,
    CONSTRAINT [FK_tblDauerMedikationenZeitplanDosis_tblDauerMedikationen_mzd_mddid] FOREIGN KEY ([mzd_mddid]) REFERENCES [dbo].[tblDauerMedikationen] ([mddid]),
    CONSTRAINT [FK_tblDauerMedikationenZeitplanDosis_tblDauerMedikationenZeitplan_mzd_mzpid] FOREIGN KEY ([mzd_mzpid]) REFERENCES [dbo].[tblDauerMedikationenZeitplan] ([mzpid])
)
GO
CREATE TABLE [dbo].[tblDauermedikationVerlauf] (
    [mdvid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mdvName] varchar(255) NULL,
    [mdvGeneric] varchar(255) NULL,
    [mdvDosis] varchar(1000) NULL,
    [mdv_mddid] int NOT NULL,
    [mdvuser] varchar(255) NOT NULL,
    [mdvuserGenehmigt] varchar(255) NULL,
    [mdvuserChangeDate] datetime NOT NULL,
    [mdvGenehmigtDatum] datetime NULL,
    [mdvBemerkung] varchar(4000) NULL,
    [mdvAnlassAenderung] varchar(1000) NULL,
    [mdvAnzahlDarreichung] varchar(255) NULL,
    [mdvZeitplan] varchar(255) NULL,
    [mdvAnlassAbsetzung] varchar(1000) NULL,
    [mdvTagesDosis] float NULL,
    CONSTRAINT [FK_tblDauermedikationen_tblDauermedikationVerlauf] FOREIGN KEY ([mdv_mddid]) REFERENCES [dbo].[tblDauerMedikationen] ([mddid])
)
GO
CREATE TABLE [dbo].[tblDiagnosenInVerordnungen] (
    [vdgid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [vdg_vozid] int NULL,
    [vdgIstHauptdiagnose] bit NULL,
    [vdgVersion] nvarchar(10) NULL,
    [vdgNummer] nvarchar(50) NULL,
    [vdgText] nvarchar(1000) NULL,
    CONSTRAINT [FK_tblDiagnosenInVerordnungen_tblVerordnungsZyklen_vdg_vozid] FOREIGN KEY ([vdg_vozid]) REFERENCES [dbo].[tblVerordnungsZyklen] ([vozID])
)
GO
CREATE TABLE [dbo].[tblErnährungsZugänge] (
    [erzId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [erzName] varchar(1000) NULL
)
GO
CREATE TABLE [dbo].[tblErnährungsPumpe] (
    [erpId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [erp_patId] int NOT NULL,
    [erp_erzId] int NOT NULL,
    [erp_IsErnärungsPumpe] bit NULL,
    [erpGerätename] varchar(1000) NULL,
    [erpSondenname] varchar(1000) NULL,
    [erpSondengröße] varchar(1000) NULL,
    [erpNahrung] varchar(8000) NULL,
    [erpSondierung] int NOT NULL,
    [erpNahrungsMenge] varchar(8000) NULL,
    CONSTRAINT [FK__tblErnährungsPumpe_tblErnährungsZugänge] FOREIGN KEY ([erp_erzId]) REFERENCES [dbo].[tblErnährungsZugänge] ([erzId]),
    CONSTRAINT [FK__tblErnährungsPumpe_tblPatienten] FOREIGN KEY ([erp_patId]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblErrortracking] (
    [etrid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [etrText] varchar(8000) NULL,
    [etrErrID] varchar(255) NULL,
    [etrDate] datetime NOT NULL DEFAULT GETDATE(),
    [etrUser] varchar(255) NULL,
    [etrSQL] varchar(8000) NULL
)
GO
CREATE TABLE [dbo].[tblEvents] (
    [evtid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [evtText] varchar(8000) NULL,
    [evtDate] datetime NOT NULL DEFAULT GETDATE(),
    [evtOrt] varchar(2000) NULL,
    [evtBemerkung] varchar(2000) NULL,
    [evtUser] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblEventsPersons] (
    [evpid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [evp_perid] int NOT NULL,
    [evp_evtid] int NULL,
    [evp_angid] int NULL,
    [evp_fdiid] int NULL,
    [evp_mitid] int NULL,
    [evpZugesagtAm] datetime NULL,
    [evpAbgesagtAm] datetime NULL,
    [evpTeilgenommen] bit NULL,
    [evpBemerkung] varchar(2000) NULL,
    [evpUser] varchar(255) NULL,
    CONSTRAINT [FK__tblEventsPersons_tblPersonen] FOREIGN KEY ([evp_perid]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK__tblEventsPersons_tblEvents] FOREIGN KEY ([evp_evtid]) REFERENCES [dbo].[tblEvents] ([evtid]),
    CONSTRAINT [FK__tblEventsPersons_tblAngehoerige] FOREIGN KEY ([evp_angid]) REFERENCES [dbo].[tblAngehoerige] ([angid]),
    CONSTRAINT [FK__tblEventsPersons_tblFachdienste] FOREIGN KEY ([evp_fdiid]) REFERENCES [dbo].[tblfachdienste] ([fdiid]),
    CONSTRAINT [FK__tblEventsPersons_tblMitarbeiter] FOREIGN KEY ([evp_mitid]) REFERENCES [dbo].[tblMitarbeiter] ([mitid])
)
GO
CREATE TABLE [dbo].[tblExterneLeistungen] (
    [freid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [freart] int NOT NULL DEFAULT 0,
    [fre_patid] int NOT NULL,
    [freDatum] datetime NOT NULL,
    [freKommentar] varchar(1000) NULL,
    [freIstIntern] bit NOT NULL DEFAULT 0,
    [freNameAnforderer] varchar(1000) NULL,
    CONSTRAINT [FK_tblExterneLeistungen_tblPatienten_fre_patid] FOREIGN KEY ([fre_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblFallMitarbeiter] (
    [fmiID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fmi_vozID] int NOT NULL,
    [fmi_mitID] int NOT NULL,
    CONSTRAINT [FK_tblFallMitarbeiter_tblMitarbeiter_fmi_mitID] FOREIGN KEY ([fmi_mitID]) REFERENCES [dbo].[tblMitarbeiter] ([mitid]),
    CONSTRAINT [FK_tblFallMitarbeiter_tblVerordnungsZyklen_fmi_vozID] FOREIGN KEY ([fmi_vozID]) REFERENCES [dbo].[tblVerordnungsZyklen] ([vozID])
)
GO
CREATE TABLE [dbo].[tblFilter] (
    [filid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [filControl] varchar(50) NOT NULL,
    [filName] varchar(50) NULL,
    [filSort] int NULL,
    [filFilter] varchar(1000) NULL
)
GO
CREATE TABLE [dbo].[tblGruppenVerlauf] (
    [gvlid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [gvlText] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblHilfsmittel] (
    [himId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [him_patId] int NOT NULL,
    [himRollstuhl] bit NULL,
    [himRollstuhlDatumBeauftragt] datetime NULL,
    [himRollstuhlDatumGeliefert] datetime NULL,
    [himToilettenstuhl] bit NULL,
    [himToilettenstuhlDatumBeauftragt] datetime NULL,
    [himToilettenstuhlDatumGeliefert] datetime NULL,
    [himDuschstuhl] bit NULL,
    [himDuschstuhlDatumBeauftragt] datetime NULL,
    [himDuschstuhlDatumGeliefert] datetime NULL,
    [himDuschliege] bit NULL,
    [himDuschliegeDatumBeauftragt] datetime NULL,
    [himDuschliegeDatumGeliefert] datetime NULL,
    [himPflegebett] bit NULL,
    [himPflegebettDatumBeauftragt] datetime NULL,
    [himPflegebettDatumGeliefert] datetime NULL,
    [himDekubitusmatratze] bit NULL,
    [himDekubitusmatratzeDatumBeauftragt] datetime NULL,
    [himDekubitusmatratzeDatumGeliefert] datetime NULL,
    [himPatientenlifter] bit NULL,
    [himPatientenlifterDatumBeauftragt] datetime NULL,
    [himPatientenlifterDatumGeliefert] datetime NULL,
    [himBadelifter] bit NULL,
    [himBadelifterDatumBeauftragt] datetime NULL,
    [himBadelifterDatumGeliefert] datetime NULL,
    [himAutositz] bit NULL,
    [himAutositzDatumBeauftragt] datetime NULL,
    [himAutositzDatumGeliefert] datetime NULL,
    [himKommentarHilfsmittel] varchar(8000) NULL,
    [himBeatmungsgerät] bit NULL,
    [himBeatmungsgerätDatumAb] datetime NULL,
    [himBeatmungsgerätDatumBis] datetime NULL,
    [himMonitor] bit NULL,
    [himMonitorDatumAb] datetime NULL,
    [himMonitorDatumBis] datetime NULL,
    [himSauerstoff] bit NULL,
    [himSauerstoffDatumAb] datetime NULL,
    [himSauerstoffDatumBis] datetime NULL,
    [himCuffassist] bit NULL,
    [himCuffassistDatumAb] datetime NULL,
    [himCuffassistDatumBis] datetime NULL,
    [himAbsauggerät] bit NULL,
    [himAbsauggerätDatumAb] datetime NULL,
    [himAbsauggerätDatumBis] datetime NULL,
    [himAbsauggerätIsMobil] bit NULL,
    [himInhalationsgerät] bit NULL,
    [himInhalationsgerätDatumAb] datetime NULL,
    [himInhalationsgerätDatumBis] datetime NULL,
    [himAktivbefeuchter] bit NULL,
    [himAktivbefeuchterDatumAb] datetime NULL,
    [himAktivbefeuchterDatumBis] datetime NULL,
    [himVagusnervstimulator] bit NULL,
    [himVagusnervstimulatorDatumAb] datetime NULL,
    [himVagusnervstimulatorDatumBis] datetime NULL,
    [himKommunikationshilfe] bit NULL,
    [himKommunikationshilfeDatumAb] datetime NULL,
    [himKommunikationshilfeDatumBis] datetime NULL,
    [himOrthesen] bit NULL,
    [himOrthesenDatumAb] datetime NULL,
    [himOrthesenDatumBis] datetime NULL,
    [himHörgeräte] bit NULL,
    [himHörgeräteDatumAb] datetime NULL,
    [himHörgeräteDatumBis] datetime NULL,
    [himCochleaimplantate] bit NULL,
    [himCochleaimplantateDatumAb] datetime NULL,
    [himCochleaimplantateDatumBis] datetime NULL,
    [himSonstiges] varchar(8000) NULL,
    [himKommentarMedizinisch] varchar(8000) NULL,
    CONSTRAINT [FK__tblHilfsmittel_tblPatienten] FOREIGN KEY ([him_patId]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblicddiagnosen] (
    [icdid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [icdtext] varchar(255) NULL,
    [icdnummer] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[tblKeimBesiedlung] (
    [kbsId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [kbs_beaId] int NOT NULL,
    [kbsDatum] datetime NOT NULL,
    [kbsMRSA] bit NULL,
    [kbsPseudomonas] bit NULL,
    [kbsESBL] bit NULL,
    [kbsDatumResistogramm] datetime NULL,
    [kbsResistogrammPfad] varchar(1000) NULL,
    [kbsKommentar] varchar(1000) NULL,
    CONSTRAINT [FK__tblKeimBesiedlung_tblBeatmung] FOREIGN KEY ([kbs_beaId]) REFERENCES [dbo].[tblBeatmung] ([beaId])
)
GO
CREATE TABLE [dbo].[tblkommunikation] (
    [komid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [komtyp] varchar(255) NULL,
    [komeintrag] varchar(255) NULL,
    [kom_perid] int NOT NULL,
    [kompriorität] int NULL,
    [komShowOnScreen] bit NULL,
    [komShowOnPrint] bit NULL,
    CONSTRAINT [FK_tblkommunikation_tblpersonen_kom_perid] FOREIGN KEY ([kom_perid]) REFERENCES [dbo].[tblpersonen] ([perid])
)
GO
CREATE TABLE [dbo].[tblKrisen] (
    [kriid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [kriName] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblKrisenplan] (
    [krpid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [krp_patid] int NOT NULL,
    [krp_kriid] int NOT NULL,
    [krpMassnahme] varchar(8000) NULL,
    [krpuser] varchar(255) NOT NULL,
    [krpuserGenehmigt] varchar(255) NULL,
    [krpuserChangeDate] datetime NOT NULL,
    [krpGenehmigtDatum] datetime NULL,
    [krpBemerkung] varchar(8000) NULL,
    [krpMassnahmeOrg] varchar(8000) NULL,
    CONSTRAINT [FK_tblKrisenplan_tblKrisen_krp_kriid] FOREIGN KEY ([krp_kriid]) REFERENCES [dbo].[tblKrisen] ([kriid]),
    CONSTRAINT [FK_tblKrisenplan_tblPatienten_krp_patid] FOREIGN KEY ([krp_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblleistungen] (
    [lstid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [lsttext] varchar(1000) NULL,
    [lstZiffer] varchar(50) NULL,
    [lst_berID] int NULL,
    [lstDruckSumme] bit NULL,
    [lstDruckAnzahl] bit NULL,
    [lstDruckReihenfolge] int NULL,
    [lstActive] bit NULL,
    CONSTRAINT [FK_tblleistungen_tblArbeitsbereiche_lst_berID] FOREIGN KEY ([lst_berID]) REFERENCES [dbo].[tblArbeitsbereiche] ([berid])
)
GO
CREATE TABLE [dbo].[tblMitarbeiterArbeitsbereiche] (
    [mttid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mtt_mitID] int NOT NULL,
    [mtt_berid] int NOT NULL,
    CONSTRAINT [FK_tblMitarbeiterArbeitsbereiche_tblArbeitsbereiche_mtt_berid] FOREIGN KEY ([mtt_berid]) REFERENCES [dbo].[tblArbeitsbereiche] ([berid]),
    CONSTRAINT [FK_tblMitarbeiterArbeitsbereiche_tblMitarbeiter_mtt_mitID] FOREIGN KEY ([mtt_mitID]) REFERENCES [dbo].[tblMitarbeiter] ([mitid])
)
GO
CREATE TABLE [dbo].[tblParameter] (
    [parid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [parBeschreibung] varchar(1000) NULL,
    [parBereich] varchar(255) NOT NULL,
    [parName] varchar(255) NOT NULL,
    [parStringValue1] varchar(1000) NULL,
    [parStringValue2] varchar(1000) NULL,
    [parStringValue3] varchar(1000) NULL,
    [parStringValue4] varchar(1000) NULL,
    [parint1] int NOT NULL DEFAULT 0,
    [parint2] int NOT NULL DEFAULT 0,
    [parfloat1] float NOT NULL DEFAULT 0,
    [parfloat2] float NOT NULL DEFAULT 0,
    [parbool1] bit NOT NULL DEFAULT 0,
    [parbool2] bit NOT NULL DEFAULT 0,
    [parDefault] bit NOT NULL DEFAULT 0,
    [parVisible] bit NULL
)
GO
CREATE TABLE [dbo].[tblPatientenRezepte] (
    [preid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pre_patid] int NOT NULL,
    [pretext] varchar(512) NULL,
    [preDatum] datetime NOT NULL,
    [preTyp] int NOT NULL DEFAULT 0,
    CONSTRAINT [FK_tblPatientenRezepte_tblPatienten_pre_patid] FOREIGN KEY ([pre_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblPostleitzahlen] (
    [plzid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [plzplz] varchar(255) NULL,
    [plzOrt] varchar(255) NULL,
    [pltKreisschluessel] int NULL,
    [plzKreis] varchar(255) NULL,
    [plzLaenderschluessel] int NULL,
    [plzBundesland] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblPumpen] (
    [pmpid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pmpName] varchar(255) NULL,
    [pmpGeneric] varchar(255) NULL,
    [pmpDosis24h] varchar(255) NULL,
    [pmpDosisml] varchar(255) NULL,
    [pmpLaufrate] varchar(255) NULL,
    [pmpBolus] varchar(255) NULL,
    [pmpSperrzeit] varchar(255) NULL,
    [pmpDosis24horg] varchar(255) NULL,
    [pmpDosismlorg] varchar(255) NULL,
    [pmpLaufrateorg] varchar(255) NULL,
    [pmpBolusorg] varchar(255) NULL,
    [pmpSperrzeitorg] varchar(255) NULL,
    [pmpuser] varchar(255) NOT NULL,
    [pmpuserGenehmigt] varchar(255) NULL,
    [pmpuserChangeDate] datetime NOT NULL,
    [pmpGenehmigtDatum] datetime NULL,
    [pmp_patid] int NOT NULL,
    [pmp_mgrid] int NOT NULL,
    [pmpBemerkung] nvarchar(4000) NULL,
    [pmpBeginnDatum] datetime NULL,
    [pmpEndeDatum] datetime NULL,
    [pmpIstHauptmedikament] bit NULL,
    CONSTRAINT [FK_tblPumpen_tblMedikamentengruppe_pmp_mgrid] FOREIGN KEY ([pmp_mgrid]) REFERENCES [dbo].[tblMedikamentengruppe] ([mgrid]),
    CONSTRAINT [FK_tblPumpen_tblPatienten_pmp_patid] FOREIGN KEY ([pmp_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblZugangsarten] (
    [zuaID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [zuaBezeichnung] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblPumpeName] (
    [pmnid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pmnName] varchar(255) NULL,
    [pmnIstMM] bit NOT NULL DEFAULT 0,
    [pmnBemerkung] varchar(2000) NULL,
    [pmn_patid] int NOT NULL,
    [pmnExternalKey] varchar(255) NULL,
    [pmnmlpromm] float NULL DEFAULT 1,
    [pmn_zuaID] int NULL,
    CONSTRAINT [FK_tblPumpeName_tblpatienten] FOREIGN KEY ([pmn_patid]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK__tblPumpeName_tblZugangsarten] FOREIGN KEY ([pmn_zuaID]) REFERENCES [dbo].[tblZugangsarten] ([zuaID])
)
GO
CREATE TABLE [dbo].[tblPumpenHeader] (
    [pmhid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pmh_pmnid] int NULL,
    [pmhLaufrateml] float NOT NULL DEFAULT 0,
    [pmhLaufratemm] float NOT NULL DEFAULT 0,
    [pmhSperrzeit] varchar(255) NOT NULL,
    [pmhBolus] float NOT NULL DEFAULT 0,
    [pmhKassettengroesse] float NOT NULL DEFAULT 0,
    [pmhLaufratemlOrg] float NOT NULL DEFAULT 0,
    [pmhLaufratemmOrg] float NOT NULL DEFAULT 0,
    [pmhSperrzeitOrg] varchar(255) NULL,
    [pmhBolusOrg] float NOT NULL DEFAULT 0,
    [pmhKassettengroesseOrg] float NULL,
    [pmhAnzahlBolus] float NULL,
    [pmhBolusVersuche] float NULL,
    [pmhSchmerzverlauf] varchar(2000) NULL,
    [pmhBemerkung] varchar(2000) NULL,
    [pmhuser] varchar(255) NOT NULL,
    [pmhuserGenehmigt] varchar(255) NULL,
    [pmhuserChangeDate] datetime NOT NULL,
    [pmhGenehmigtDatum] datetime NULL,
    [pmhLaeuftab] datetime NOT NULL DEFAULT GETDATE(),
    [pmhLaeuftBis] datetime NULL,
    [pmhBolusPerH] int NULL,
    [pmhBolusPerHOrg] int NULL,
    [pmhmlGesamt] float NULL,
    CONSTRAINT [FK_tblPumpenHeader_tblPumpeName] FOREIGN KEY ([pmh_pmnid]) REFERENCES [dbo].[tblPumpeName] ([pmnid])
)
GO
CREATE TABLE [dbo].[tblPumpenInhalte] (
    [pmiid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pmi_rllid] int NOT NULL,
    [pmiDosis24h] float NULL,
    [pmiDosis24hOrg] float NULL,
    [pmiSchmerzverlauf] varchar(2000) NULL,
    [pmiBemerkung] varchar(2000) NULL,
    [pmi_pmhid] int NOT NULL,
    [pmiuser] varchar(255) NOT NULL,
    [pmiuserGenehmigt] varchar(255) NULL,
    [pmiuserChangeDate] datetime NOT NULL,
    [pmiGenehmigtDatum] datetime NULL,
    [pmiWirkstoff] varchar(255) NULL,
    CONSTRAINT [FK__tblPumpenInhalte_tblPumpenHeader] FOREIGN KEY ([pmi_pmhid]) REFERENCES [dbo].[tblPumpenHeader] ([pmhid]),
    CONSTRAINT [FK_tblPumpenInhalte_tblRoteListeLight] FOREIGN KEY ([pmi_rllid]) REFERENCES [dbo].[tblRoteListeLight] ([rllid])
)
GO
CREATE TABLE [dbo].[tblStatistik] (
    [staid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [staJahr] varchar(255) NULL,
    [staArztStellen] decimal(9,1) NOT NULL DEFAULT 0,
    [staPCPStellen] decimal(9,1) NOT NULL DEFAULT 0,
    [staSozialStellen] decimal(9,1) NOT NULL DEFAULT 0,
    [staWeitereBerufeStellen] decimal(9,1) NOT NULL DEFAULT 0,
    [staFortbildungsStunden] decimal(9,1) NOT NULL DEFAULT 0,
    [staSupervisionen] int NOT NULL DEFAULT 0,
    [staWeitereLeistungen] int NOT NULL DEFAULT 0,
    [staFortbildungsStundenDurchTeammitglieder] decimal(9,1) NOT NULL DEFAULT 0,
    [staErinnerungsfeierStunden] decimal(9,1) NOT NULL DEFAULT 0,
    [staAnzahlZahlungsVerzoegerung] int NOT NULL DEFAULT 0,
    [staVerwaltungsstellen] decimal(9,1) NOT NULL DEFAULT 0,
    [staWeitereStundenBesuche] decimal(9,1) NOT NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[tblVerordnungsstatus] (
    [stvid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [stvname] varchar(255) NOT NULL
)
GO
CREATE TABLE [dbo].[tblVerordnungen] (
    [voiid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [voi_vozid] int NOT NULL,
    [voiDatumBeginn] datetime NOT NULL,
    [voiDatumEnde] datetime NULL,
    [voiIstErstverordnung] bit NULL,
    [voiIstUnfallFolge] bit NULL,
    [voiBeratung] bit NULL,
    [voiBeratungArzt] bit NULL,
    [voiBeratungPflegekraft] bit NULL,
    [voiBeratungPatient] bit NULL,
    [voiIstVollversorgung] bit NULL,
    [voiMedikation] varchar(8000) NULL,
    [voiGenehmigt] bit NULL,
    [voiIstAbgeschlossen] bit NULL,
    [voiAbschlussUser] varchar(50) NULL,
    [voiIstKHArzt] bit NULL,
    [voiAusrichtung] varchar(8000) NULL,
    [voiAngabeZuMassnahme] varchar(8000) NULL,
    [voiKoordination] bit NULL,
    [voi_masid] int NOT NULL,
    [voiIstOffen] bit NULL,
    [voiIstOffenGrund] varchar(1000) NULL,
    [voi_fdiid] int NULL,
    [voiIstVersandt] bit NULL,
    [voi_stvid] int NULL,
    CONSTRAINT [FK_tblVerordnungen_tblfachdienste_voi_fdiid] FOREIGN KEY ([voi_fdiid]) REFERENCES [dbo].[tblfachdienste] ([fdiid]),
    CONSTRAINT [FK_tblVerordnungen_tblMassnahmen_voi_masid] FOREIGN KEY ([voi_masid]) REFERENCES [dbo].[tblMassnahmen] ([masid]),
    CONSTRAINT [FK_tblVerordnungen_tblVerordnungsstatus_voi_stvid] FOREIGN KEY ([voi_stvid]) REFERENCES [dbo].[tblVerordnungsstatus] ([stvid]),
    CONSTRAINT [FK_tblVerordnungen_tblVerordnungsZyklen_voi_vozid] FOREIGN KEY ([voi_vozid]) REFERENCES [dbo].[tblVerordnungsZyklen] ([vozID])
)
GO
CREATE TABLE [dbo].[tblSymptomeEvaluation] (
    [ksgid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ksg_vozid] int NULL,
    [ksg_voiid] int NULL,
    [ksg_patid] int NULL,
    [ksgUroGenitalSymptomatik] int NOT NULL DEFAULT 0,
    [ksgUlzerWundenTumore] int NOT NULL DEFAULT 0,
    [ksgSchmerzSymptomatik] int NOT NULL DEFAULT 0,
    [ksgRespiratKardialSymptomatik] int NOT NULL DEFAULT 0,
    [ksgNeuroPsychoSymptomatik] int NOT NULL DEFAULT 0,
    [ksgGastroSymptomatik] int NOT NULL DEFAULT 0,
    [ksgSonstigeSymptomatik] int NOT NULL DEFAULT 0,
    [ksgSonstiges] varchar(255) NULL,
    [ksgEthikKonflikte] int NOT NULL DEFAULT 0,
    [ksgsozialRechtlProbleme] int NOT NULL DEFAULT 0,
    [ksgUnterstBezugssystem] int NOT NULL DEFAULT 0,
    [ksgKrisePatient] int NOT NULL DEFAULT 0,
    [ksgSymptomBeschreibung] varchar(8000) NULL,
    [ksgDatum] datetime NULL,
    [ksgUser] varchar(255) NULL,
    CONSTRAINT [FK_tblSymptomeEvaluation_tblPatienten_ksg_patid] FOREIGN KEY ([ksg_patid]) REFERENCES [dbo].[tblPatienten] ([patid]),
    CONSTRAINT [FK_tblSymptomeEvaluation_tblVerordnungen_ksg_voiid] FOREIGN KEY ([ksg_voiid]) REFERENCES [dbo].[tblVerordnungen] ([voiid]),
    CONSTRAINT [FK_tblSymptomeEvaluation_tblVerordnungsZyklen_ksg_vozid] FOREIGN KEY ([ksg_vozid]) REFERENCES [dbo].[tblVerordnungsZyklen] ([vozID])
)
GO
CREATE TABLE [dbo].[tblTasks] (
    [tskid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [tskUser] varchar(50) NOT NULL,
    [tskJob] varchar(1000) NULL,
    [tskTitel] varchar(255) NULL,
    [tskInserUser] varchar(50) NULL,
    [tskEingstelltAm] datetime NULL,
    [tskWarnenAm] datetime NULL,
    [tskNaechsteWarnung] datetime NULL,
    [tskErledigt] bit NULL,
    [tskGeloescht] bit NULL,
    [tscUserControl] varchar(50) NULL,
    [tsk_ctlid] int NULL
)
GO
CREATE TABLE [dbo].[tblTexte] (
    [txtid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [txt_FremdID] int NOT NULL,
    [txtTyp] int NOT NULL,
    [txtTitel] varchar(255) NULL,
    [txtText] varchar(8000) NULL,
    [txtName] varchar(2000) NULL,
    [txtUser] varchar(255) NULL
)
GO
CREATE TABLE [dbo].[tblVerlauf] (
    [vlfid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [vlf_lstID] int NOT NULL,
    [vlf_patid] int NOT NULL,
    [vlf_mitid] int NOT NULL,
    [vlfDatumVon] datetime NULL,
    [vlfZeitPatient] decimal(16,2) NULL,
    [vlfZeitAngehoerige] decimal(16,2) NULL,
    [vlfZeitSystemisch] decimal(16,2) NULL,
    [vlfBeschreibung] varchar(max) NULL,
    [vlfKilometer] decimal(16,1) NULL,
    [vlfKommentar] varchar(max) NULL,
    [vlfHausbesuch] bit NULL,
    [vlfDatumBis] datetime NULL,
    [vlfFahrtZeit] decimal(16,2) NULL,
    [vlfIstRufBereitschaft] bit NULL,
    [vlf_gvlid] int NULL,
    [vlfGruppenSortierung] int NULL,
    CONSTRAINT [FK_tblVerlauf_tblleistungen_vlf_lstID] FOREIGN KEY ([vlf_lstID]) REFERENCES [dbo].[tblleistungen] ([lstid]),
    CONSTRAINT [FK_tblVerlauf_tblMitarbeiter_vlf_mitid] FOREIGN KEY ([vlf_mitid]) REFERENCES [dbo].[tblMitarbeiter] ([mitid]),
    CONSTRAINT [FK_tblVerlauf_tblPatienten_vlf_patid] FOREIGN KEY ([vlf_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE TABLE [dbo].[tblVerlaufPatient] (
    [vpaid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [vpaDatum] datetime NOT NULL,
    [vpaGewicht] float NULL,
    [vpaGroesse] float NULL,
    [vpa_patID] int NOT NULL,
    [vpaBlutDruck] varchar(255) NULL,
    [vpaHerzFrequenz] int NULL,
    [vpaAtemFrequenz] int NULL,
    [vpaO2Saettigung] float NULL,
    [vpaO2Bedarf] float NULL,
    [vpaEinfuhr] float NULL,
    [vpaAusfuhr] float NULL,
    [vpaTemperatur] float NULL,
    [vpaKopfUmfangO2O] float NULL,
    [vpaKopfUmfangZirkulaer] float NULL,
    [vpaBauchUmfang] float NULL,
    CONSTRAINT [FK_tblPatienten_tblVerlaufPatient] FOREIGN KEY ([vpa_patID]) REFERENCES [dbo].[tblPatienten] ([patid])
)
GO
CREATE VIEW [dbo].[viw_serienbrief] AS
SELECT p.perid, p.per_adaid, ad.adaname, an.anranrede, an.anrtext, an.anrBriefBeginnVertraut, t.titname, p.perName1, p.perName2,
    p.pername3, p.perfirma1, p.perfirma2, p.perfirma3, p.perabteilung, p.perstr, p.peradresszusatz, p.perpostfach, p.perplz_pf, p.perplz,
    p.perort, l.lndname, k.komeintrag AS Email
FROM dbo.tblpersonen p
    LEFT JOIN dbo.tbladressarten ad ON p.per_adaid = ad.adaid
    LEFT JOIN dbo.tblanreden an ON p.per_anrid = an.anrid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tbllaender l ON p.per_lndid = l.lndid
    LEFT JOIN dbo.tblkommunikation k ON k.kom_perid = p.perid AND k.kompriorität = 80
GO
CREATE VIEW [dbo].[viwAktivePatienten] AS
SELECT pat.patid, pat.patNummer, p.perName1, p.perName2, ks.kstStatus, t.titname, kk.gkvName, pat.patIstWeiblich, pat.patGeburtstag,
    pat.patVersichertennummer, pat.patBemDeckblatt, p.perort, p.perstr, p.perplz, pat.pataktiv, ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS Patientenname, kk.gkvBetriebsNummer
FROM dbo.tblPatienten pat
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblKassenStatus ks ON pat.pat_kstid = ks.kstid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
WHERE pat.pataktiv = 1
GO
CREATE VIEW [dbo].[viwAngehoerige] AS
SELECT ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS perName, ISNULL(p.perplz, '') + ' ' + ISNULL(p.perort, '') AS perOrt, ab.astText AS perRolle, a.ang_patid, a.ang_astid,
    p.perName1, p.perName2, p.perort AS Expr1, p.perstr, p.perplz, k.komtyp, k.komeintrag, k.kompriorität, p.perid, a.ang_Perid, a.angid, t.titname
FROM dbo.tblAngehoerige a
    INNER JOIN dbo.tblpersonen p ON a.ang_Perid = p.perid
    LEFT JOIN dbo.tblAngehoerigenBeziehung ab ON a.ang_astid = ab.astid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tblkommunikation k ON k.kom_perid = p.perid
GO
CREATE VIEW [dbo].[viwAngehoerigenListeHauptTel] AS
SELECT ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS perName, ISNULL(p.perplz, '') + ' ' + ISNULL(p.perort, '') AS perOrt, ab.astText AS perRolle, a.ang_patid, a.ang_astid,
    p.perName1, p.perName2, ISNULL(p.perplz, '') + ' ' + ISNULL(p.perort, '') AS Ort, p.perstr, p.perid, a.ang_Perid, a.angid, t.titname,
    ps.spfname AS Pflegestatus, rs.jusName AS Rechtsstatus, k.komeintrag
FROM dbo.tblAngehoerige a
    INNER JOIN dbo.tblpersonen p ON a.ang_Perid = p.perid
    LEFT JOIN dbo.tblAngehoerigenBeziehung ab ON a.ang_astid = ab.astid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tblPflegeStati ps ON a.ang_spfID = ps.spfid
    LEFT JOIN dbo.tblRechsStati rs ON a.ang_jusid = rs.jusid
    LEFT JOIN dbo.tblkommunikation k ON k.kom_perid = p.perid AND k.kompriorität = (SELECT MIN(k2.kompriorität) FROM dbo.tblkommunikation k2 WHERE k2.kom_perid = p.perid)
GO
CREATE VIEW [dbo].[viwAngehoerigeOhneTel] AS
SELECT ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS perName, ISNULL(p.perplz, '') + ' ' + ISNULL(p.perort, '') AS perOrt, ab.astText AS perRolle, a.ang_patid, a.ang_astid,
    p.perName1, p.perName2, p.perort AS Expr1, p.perstr, p.perplz, p.perid, a.ang_Perid, a.angid, t.titname
FROM dbo.tblAngehoerige a
    INNER JOIN dbo.tblpersonen p ON a.ang_Perid = p.perid
    LEFT JOIN dbo.tblAngehoerigenBeziehung ab ON a.ang_astid = ab.astid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
GO
CREATE VIEW [dbo].[viwAnzahlVerordnungenNachMassnahmen] AS
SELECT v.voi_masid, COUNT(v.voiid) AS Anzahl, v.voi_vozid AS vozID, CONVERT(varchar(50), m.masText) AS masPrintText
FROM dbo.tblVerordnungen v
    INNER JOIN dbo.tblMassnahmen m ON v.voi_masid = m.masid
GROUP BY v.voi_masid, v.voi_vozid, m.masText
GO
CREATE VIEW [dbo].[viwBedarfsmedikation] AS
SELECT b.mdbName, b.mdbDosisOrg, b.mdbIntervallOrg, b.mdbGeneric, a.appname, i.indname, p.perName1, p.perName2, pat.patid, b.mdbBemerkung
FROM dbo.tblBedarfsMedikationen b
    INNER JOIN dbo.tblPatienten pat ON b.mdb_patid = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblApplikationen a ON b.mdb_appid = a.appid
    LEFT JOIN dbo.tblIndikationen i ON b.mdb_indid = i.indid
GO
CREATE VIEW [dbo].[viwDauerMedikation] AS
SELECT d.mddid, d.mddName, d.mddGeneric, zd.mzdDosisOld, zd.mzdDosis, d.mdd_patid, d.mdd_mgrid, d.mddBemerkung, zd.mzdid, zp.mzpZeit,
    p.perName1, p.perName2, a.appname, i.indname, d.mddHinweis
FROM dbo.tblDauerMedikationen d
    INNER JOIN dbo.tblDauerMedikationenZeitplanDosis zd ON zd.mzd_mddid = d.mddid
    INNER JOIN dbo.tblDauerMedikationenZeitplan zp ON zd.mzd_mzpid = zp.mzpid
    INNER JOIN dbo.tblPatienten pat ON d.mdd_patid = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblApplikationen a ON d.mdd_appid = a.appid
    LEFT JOIN dbo.tblIndikationen i ON d.mdd_indid = i.indid
WHERE d.mddAbgesetztAm IS NULL
GO
CREATE VIEW [dbo].[viwDiagnosen] AS
SELECT d.vdgNummer, d.vdgText, d.vdgIstHauptdiagnose, z.voz_patID
FROM dbo.tblDiagnosenInVerordnungen d
    INNER JOIN dbo.tblVerordnungsZyklen z ON d.vdg_vozid = z.vozID
GO
CREATE VIEW [dbo].[viwEinzelfallEvaluation_I] AS
SELECT pat.patNummer, z.vozID, kk.gkvName, kk.gkvBetriebsNummer, d.vdgIstHauptdiagnose, d.vdgNummer, d.vdgText,
    v.voiIstErstverordnung, v.voiDatumBeginn, z.vozPflegestufeBeginn, z.vozPflegestufeBeginnBeantragt, z.vozWunschIstSAPVZiel,
    z.vozPatientenWunsch, v.voiIstKHArzt, ISNULL(w.wosBezeichnung, '') AS wosBezeichnung, z.voz_wosID, z.vozIstKH, z.vozPatWunschErfuellt, z.vozSterbeortNachWunsch,
    g.gleText, pat.pat_gleid, z.voz_pweid, v.voi_masid, pat.patSterbedatum, YEAR(pat.patGeburtstag) AS Geburtsjahr, pat.patIstWeiblich
FROM dbo.tblVerordnungsZyklen z
    INNER JOIN dbo.tblPatienten pat ON z.voz_patID = pat.patid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
    LEFT JOIN dbo.tblDiagnosenInVerordnungen d ON d.vdg_vozid = z.vozID
    INNER JOIN dbo.tblVerordnungen v ON v.voi_vozid = z.vozID
    LEFT JOIN dbo.tblWohnsituationen w ON z.voz_wosID = w.wosID
    LEFT JOIN dbo.tblGrundLetzteEinweisung g ON pat.pat_gleid = g.gleid
GO
CREATE VIEW [dbo].[viwFachdienste] AS
SELECT p.perName1, p.perName2, f.fdiid, f.fdi_btnid, p.perplz, p.perort, p.perid
FROM dbo.tblfachdienste f
    INNER JOIN dbo.tblpersonen p ON f.fdi_perid = p.perid
GO
CREATE VIEW [dbo].[viwFachdienstListeDeckblatt] AS
SELECT bn.btnName, f.fdiid, p.perName1, p.perName2, p.pername3, p.perplz, p.perstr, k.komtyp, k.komeintrag, k.kompriorität, p.perid, bp.pfd_patid, p.perort
FROM dbo.tblBetreuungsnetzPatient bp
    INNER JOIN dbo.tblfachdienste f ON bp.pfd_fdiid = f.fdiid
    INNER JOIN dbo.tblpersonen p ON f.fdi_perid = p.perid
    LEFT JOIN dbo.tblBetreuungsnetz bn ON bp.pfd_btnid = bn.btnid
    LEFT JOIN dbo.tblkommunikation k ON k.kom_perid = p.perid AND k.komShowOnPrint = 1
GO
CREATE VIEW [dbo].[viwFachdienstListeHauptTel] AS
SELECT bn.btnName, f.fdiid, p.perName1, p.perName2, p.pername3, p.perplz, p.perstr, k.komtyp, k.komeintrag, k.kompriorität, p.perid, bp.pfd_patid, p.perort
FROM dbo.tblBetreuungsnetzPatient bp
    INNER JOIN dbo.tblfachdienste f ON bp.pfd_fdiid = f.fdiid
    INNER JOIN dbo.tblpersonen p ON f.fdi_perid = p.perid
    LEFT JOIN dbo.tblBetreuungsnetz bn ON bp.pfd_btnid = bn.btnid
    LEFT JOIN dbo.tblkommunikation k ON k.kom_perid = p.perid AND k.kompriorität = (SELECT MIN(k2.kompriorität) FROM dbo.tblkommunikation k2 WHERE k2.kom_perid = p.perid)
GO
CREATE VIEW [dbo].[viwFachdienstListeOhneTel] AS
SELECT bn.btnName, f.fdiid, p.perName1, p.perName2, p.pername3, p.perplz, p.perstr, p.perid, bp.pfd_patid, p.perort
FROM dbo.tblBetreuungsnetzPatient bp
    INNER JOIN dbo.tblfachdienste f ON bp.pfd_fdiid = f.fdiid
    INNER JOIN dbo.tblpersonen p ON f.fdi_perid = p.perid
    LEFT JOIN dbo.tblBetreuungsnetz bn ON bp.pfd_btnid = bn.btnid
GO
CREATE VIEW [dbo].[viwFallstatistikVerordnungen] AS
SELECT m.masText AS Massnahme, m.masPreis AS Preis, v.voiDatumBeginn AS [Datum Beginn], v.voiDatumEnde AS [Datum Ende], v.voi_vozid,
    v.voiIstErstverordnung AS Erstversorgung, s.stvname AS Genehmigungsstatus,
    CASE WHEN v.voiIstKHArzt = 1 THEN 'KH-Arzt' ELSE 'Vertragsarzt' END AS [Verordnet durch]
FROM dbo.tblVerordnungen v
    INNER JOIN dbo.tblMassnahmen m ON v.voi_masid = m.masid
    INNER JOIN dbo.tblVerordnungsstatus s ON v.voi_stvid = s.stvid
GO
CREATE VIEW [dbo].[viwKrisenplan] AS
SELECT k.kriName, kp.krp_patid, kp.krpMassnahmeOrg, p.perName1, p.perName2, t.titname
FROM dbo.tblKrisenplan kp
    INNER JOIN dbo.tblKrisen k ON kp.krp_kriid = k.kriid
    INNER JOIN dbo.tblPatienten pat ON kp.krp_patid = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
GO
CREATE VIEW [dbo].[viwLeistungen] AS
SELECT l.lstid, l.lsttext, b.bername, l.lst_berID AS lst_berid
FROM dbo.tblleistungen l
    LEFT JOIN dbo.tblArbeitsbereiche b ON l.lst_berID = b.berid
GO
CREATE VIEW [dbo].[viwLeistungslisteDetail] AS
SELECT pat.patid, pat.patNummer, pat.patIstWeiblich, pat.patGeburtstag, pat.patErstkontakt, pat.pataktiv, pat.patVersichertennummer,
    kk.gkvName AS KV, pp.perName1 AS PatientZuname, pp.perName2 AS PatientVorname, pp.perstr AS PatientStrasse, pp.perplz AS PatientPLZ,
    pp.perort AS PatientOrt, v.vlfDatumVon, v.vlfDatumBis, v.vlfZeitPatient, v.vlfZeitAngehoerige, v.vlfZeitSystemisch, v.vlfBeschreibung,
    v.vlfFahrtZeit, v.vlfKilometer, v.vlfHausbesuch, pt.titname AS PatientTitel, mt.titname AS MitarbeiterTitel,
    mp.perName1 AS MitarbeiterZuname, mp.perName2 AS MitarbeiterVorname, l.lsttext, v.vlfIstRufBereitschaft
FROM dbo.tblVerlauf v
    INNER JOIN dbo.tblPatienten pat ON v.vlf_patid = pat.patid
    INNER JOIN dbo.tblpersonen pp ON pat.pat_perid = pp.perid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
    LEFT JOIN dbo.tbltitel pt ON pp.per_titid = pt.titid
    LEFT JOIN dbo.tblMitarbeiter m ON v.vlf_mitid = m.mitid
    LEFT JOIN dbo.tblpersonen mp ON m.mit_perid = mp.perid
    LEFT JOIN dbo.tbltitel mt ON mp.per_titid = mt.titid
    LEFT JOIN dbo.tblleistungen l ON v.vlf_lstID = l.lstid
GO
CREATE VIEW [dbo].[viwLeistungslisteDetailRufbereitschaft] AS
SELECT pat.patid, pat.patNummer, pat.patIstWeiblich, pat.patGeburtstag, pat.patErstkontakt, pat.pataktiv, pat.patVersichertennummer,
    kk.gkvName AS KV, pp.perName1 AS PatientZuname, pp.perName2 AS PatientVorname, pp.perstr AS PatientStrasse, pp.perplz AS PatientPLZ,
    pp.perort AS PatientOrt, v.vlfDatumVon, v.vlfDatumBis, v.vlfZeitPatient, v.vlfZeitAngehoerige, v.vlfZeitSystemisch, v.vlfBeschreibung,
    v.vlfFahrtZeit, v.vlfKilometer, v.vlfHausbesuch, pt.titname AS PatientTitel, mt.titname AS MitarbeiterTitel,
    mp.perName1 AS MitarbeiterZuname, mp.perName2 AS MitarbeiterVorname, l.lsttext, v.vlfIstRufBereitschaft
FROM dbo.tblVerlauf v
    INNER JOIN dbo.tblPatienten pat ON v.vlf_patid = pat.patid
    INNER JOIN dbo.tblpersonen pp ON pat.pat_perid = pp.perid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
    LEFT JOIN dbo.tbltitel pt ON pp.per_titid = pt.titid
    LEFT JOIN dbo.tblMitarbeiter m ON v.vlf_mitid = m.mitid
    LEFT JOIN dbo.tblpersonen mp ON m.mit_perid = mp.perid
    LEFT JOIN dbo.tbltitel mt ON mp.per_titid = mt.titid
    LEFT JOIN dbo.tblleistungen l ON v.vlf_lstID = l.lstid
WHERE v.vlfIstRufBereitschaft = 1
GO
CREATE VIEW [dbo].[viwLeistungsnachweis] AS
SELECT CONVERT(decimal(10,2), (SELECT SUM(ISNULL(v.vlfZeitPatient, 0) + ISNULL(v.vlfZeitAngehoerige, 0) + ISNULL(v.vlfZeitSystemisch, 0))
        FROM dbo.tblVerlauf v WHERE v.vlf_patid = z.voz_patID AND v.vlfDatumVon >= z.vozDatumBeginn
        AND (z.vozDatumEnde IS NULL OR v.vlfDatumVon <= z.vozDatumEnde))) AS Zeit,
    z.vozID, p.perName1, p.perName2, p.perstr, p.perort, p.perplz, pat.patGeburtstag, kk.gkvName, pat.patVersichertennummer
FROM dbo.tblVerordnungsZyklen z
    INNER JOIN dbo.tblPatienten pat ON z.voz_patID = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
GO
CREATE VIEW [dbo].[viwMedikamentenHistory] AS
SELECT ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS Patient, c.mchChanges AS [Änderungen], c.mchuser AS Mitarbeiter, c.mchuserChangeDate AS [Geändert am],
    c.mchuserGenehmigt AS [Genehmigt von], c.mchGenehmigtDatum AS [Genehmigt am], c.mch_patid, c.mchChangesClass, c.mchid
FROM dbo.tblChangesInMedikaments c
    INNER JOIN dbo.tblPatienten pat ON c.mch_patid = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
GO
CREATE VIEW [dbo].[viwMitabeiter] AS
SELECT m.mitid, p.perid, ISNULL(p.perName2, '') + ' ' + ISNULL(p.perName1, '') AS perName, p.perName1, m.mitgeburtstag, m.mitkommentar,
    m.mitistweiblich, m.mitaktivab, m.mitaktivbis, m.mitdbuser
FROM dbo.tblMitarbeiter m
    INNER JOIN dbo.tblpersonen p ON m.mit_perid = p.perid
GO
CREATE VIEW [dbo].[viwPatienten] AS
SELECT pat.patid, pat.patNummer, p.perid, p.perName1, p.perName2, ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS patName, p.pername3, p.perfirma1, p.perfirma2, p.perfirma3,
    p.perplz, p.perplz_pf, p.perstr, p.peradresszusatz, p.perpostfach, p.perort, p.persprache, p.per_lndid, p.per_adaid, p.perabteilung,
    p.per_anrid, p.per_titid, p.perkommentar, p.permoddate, p.perinsertdate, p.perinsertuser, ks.kstStatus, t.titname, kk.gkvName,
    kk.gkvBetriebsNummer, pat.patIstWeiblich, pat.patGeburtstag, pat.patVersichertennummer, pat.patBemDeckblatt, pat.patAbgerechnet,
    pat.patErstkontakt, pat.pataktiv, pat.patZuzahlungsBefreit, pat.pat_vmaidVV, pat.pat_vmaidPV
FROM dbo.tblPatienten pat
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblKassenStatus ks ON pat.pat_kstid = ks.kstid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
GO
CREATE VIEW [dbo].[viwPumpen] AS
SELECT pat.patid, pu.pmpName, pu.pmpGeneric, pu.pmpDosis24horg, pu.pmpDosismlorg, pu.pmpLaufrateorg, pu.pmpBolusorg, pu.pmpSperrzeitorg,
    pu.pmpBemerkung, p.perName1, p.perName2
FROM dbo.tblPumpen pu
    INNER JOIN dbo.tblPatienten pat ON pu.pmp_patid = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
GO
CREATE VIEW [dbo].[viwPumpenInhalte] AS
SELECT pn.pmn_patid, pn.pmnid, pn.pmnName, pn.pmnIstMM, pn.pmnmlpromm, ph.pmhid, ph.pmhLaufrateml, ph.pmhLaufratemm, ph.pmhBolus,
    ph.pmhSperrzeit, ph.pmhKassettengroesse, ph.pmhBolusPerH, ph.pmhmlGesamt, ph.pmhLaeuftab, ph.pmhLaeuftBis, inh.pmiid, inh.pmi_rllid,
    r.rllStandardMedikament, r.rllWirkstoffe, r.rllWirkstoffMenge, r.rllDarreichungsform, e.eihBezeichnung, inh.pmiDosis24h, inh.pmiDosis24hOrg,
    inh.pmiSchmerzverlauf, inh.pmiBemerkung, inh.pmiuser, inh.pmiuserChangeDate, inh.pmiuserGenehmigt, inh.pmiGenehmigtDatum
FROM dbo.tblPumpeName pn
    INNER JOIN dbo.tblPumpenHeader ph ON ph.pmh_pmnid = pn.pmnid
    INNER JOIN dbo.tblPumpenInhalte inh ON inh.pmi_pmhid = ph.pmhid
    LEFT JOIN dbo.tblRoteListeLight r ON inh.pmi_rllid = r.rllid
    LEFT JOIN dbo.tblEinheiten e ON r.rll_eihID = e.eihID
GO
CREATE VIEW [dbo].[viwSymptome] AS
SELECT s.ksgUlzerWundenTumore, s.ksgSchmerzSymptomatik, s.ksgRespiratKardialSymptomatik, s.ksgNeuroPsychoSymptomatik,
    s.ksgUroGenitalSymptomatik, s.ksgGastroSymptomatik, s.ksgSonstigeSymptomatik, s.ksgSonstiges, s.ksg_patid
FROM dbo.tblSymptomeEvaluation s
GO
CREATE VIEW [dbo].[viwVerlaufPatienten] AS
SELECT pat.patid, pat.patNummer, p.perName1, p.perName2, t.titname
FROM dbo.tblPatienten pat
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
GO
-- ---------------------------------------------------------------------------------------------
-- Rows the start needs. The identities are given by the insert order (1, 2, 3 ...); the
-- DEFAULTIDS and SYSTEM parameters below point at them.
-- ---------------------------------------------------------------------------------------------
INSERT INTO [dbo].[tbladressarten] ([adaname], [adaaktiv]) VALUES ('Person', 1), ('Institution', 1);
INSERT INTO [dbo].[tblanreden] ([anranrede], [anrtext], [anrBriefBeginnVertraut]) VALUES ('Herr', 'Sehr geehrter Herr', 'Lieber'), ('Frau', 'Sehr geehrte Frau', 'Liebe'), ('Familie', 'Sehr geehrte Familie', 'Liebe');
INSERT INTO [dbo].[tbllaender] ([lndname], [lndaktiv]) VALUES ('Deutschland', 1);
INSERT INTO [dbo].[tbltitel] ([titname]) VALUES ('Dr.'), ('Prof. Dr.');
INSERT INTO [dbo].[tblKassenStatus] ([kstStatus], [kstAktiv]) VALUES ('Mitglied', 1), ('Familienversichert', 1), ('Rentner', 1);
INSERT INTO [dbo].[tblKrankenkassen] ([gkvName], [gkvaktiv]) VALUES ('nicht bekannt', 1);
-- voi_stvid: 3 genehmigt, 5 abgelehnt, 6 teilweise genehmigt (the statistics count these ids).
INSERT INTO [dbo].[tblVerordnungsstatus] ([stvname]) VALUES ('beantragt'), ('in Prüfung'), ('genehmigt'), ('zurückgezogen'), ('abgelehnt'), ('teilweise genehmigt(herabgstuft)');
-- voi_masid: 1 Beratung, 2 Koordination, 3 Teilversorgung, 4 Vollversorgung (as the statistics label them).
INSERT INTO [dbo].[tblMassnahmen] ([masText], [masPreis]) VALUES ('Beratung', 0), ('Koordination', 0), ('additiv unterstützende Teilversorgung', 0), ('vollständige Versorgung', 0);
-- SYSTEM/ARZT_PFLEGEID: 1 Arzt, 2 Pflege.
INSERT INTO [dbo].[tblArbeitsbereiche] ([bername]) VALUES ('Arzt'), ('Pflege');
-- SYSTEM/STERBEORT: 1 is dying at home.
INSERT INTO [dbo].[tblSterbeort] ([stoname]) VALUES ('zu Hause'), ('Krankenhaus'), ('Pflegeheim'), ('Hospiz'), ('Palliativstation');
-- A new patient gets pat_vmaidVV = pat_vmaidPV = 1 and pat_vinid = 1.
INSERT INTO [dbo].[tblVollmachtarten] ([vmaname]) VALUES ('nicht bekannt'), ('vorhanden'), ('nicht vorhanden');
INSERT INTO [dbo].[tblVerordnendeInstanten] ([vinBezeichnung], [vinActive]) VALUES ('nicht bekannt', 1), ('Krankenhaus', 1), ('Pflegedienst', 1), ('sonstige', 1);
INSERT INTO [dbo].[tblARGEStatus] ([agsname]) VALUES ('nicht bekannt');
INSERT INTO [dbo].[tblRechsStati] ([jusName], [jusaktiv]) VALUES ('nicht bekannt', 1);
INSERT INTO [dbo].[tblPflegeStati] ([spfname], [spfaktiv]) VALUES ('nicht bekannt', 1);
INSERT INTO [dbo].[tblAngehoerigenBeziehung] ([astText], [astaktiv]) VALUES ('nicht bekannt', 1);
INSERT INTO [dbo].[tblBetreuungsnetz] ([btnName], [btnAktiv]) VALUES ('Hausarzt', 1), ('Pflegedienst', 1), ('Apotheke', 1), ('Hospizdienst', 1);
INSERT INTO [dbo].[tblWohnsituationen] ([wosBezeichnung], [wosaktiv]) VALUES ('allein lebend', 1), ('mit Angehörigen', 1), ('Pflegeheim', 1);
INSERT INTO [dbo].[tblDiagnosearten] ([dganame]) VALUES ('Tumorerkrankung'), ('Nicht-Tumorerkrankung');
-- No screen keeps this pick list of the case's end (Patientenwunsch erfüllt).
INSERT INTO [dbo].[tblPatientenWunschErfuellt] ([pweText]) VALUES ('ja'), ('nein'), ('teilweise'), ('nicht bekannt');
-- The rows AddNewColumns seeds in the blocks that a complete schema skips.
INSERT INTO [dbo].[tblAnswers] ([ansText], [ansAktiv]) VALUES ('unbekannt', 1), ('ja', 1), ('nein', 1), ('teilweise', 1);
INSERT INTO [dbo].[tblZugangsarten] ([zuaBezeichnung]) VALUES ('Subkutan'), ('Port');
INSERT INTO [dbo].[tblEinheiten] ([eihBezeichnung]) VALUES ('mg'), ('IE');
INSERT INTO [dbo].[tblBeatmungsgeräte] ([begName]) VALUES ('Diverse'), ('Elisée'), ('Legendair'), ('Integra'), ('Weinmann'), ('GR Breas'), ('ResMed');
INSERT INTO [dbo].[tblErnährungsZugänge] ([erzName]) VALUES ('Nasogastralsonde'), ('PEG gastral'), ('PEJ'), ('PEG zweischenklig'), ('Button'), ('Gastrotube');
-- Medication look-ups (mdd_appid, mdd_indid, mdd_mgrid are required).
INSERT INTO [dbo].[tblApplikationen] ([appname]) VALUES ('oral'), ('subkutan'), ('intravenös'), ('transdermal'), ('rektal');
INSERT INTO [dbo].[tblIndikationen] ([indname]) VALUES ('Schmerz'), ('Übelkeit'), ('Atemnot'), ('Unruhe');
INSERT INTO [dbo].[tblMedikamentengruppe] ([mgrName]) VALUES ('Analgetika'), ('Antiemetika'), ('Sedativa');
-- Intake hours: a patient's schedule ("8;12;16;20") names hours 1 to 24, i.e. these ids.
INSERT INTO [dbo].[tblDauerMedikationenZeitplan] ([mzpZeit]) VALUES ('01:00'), ('02:00'), ('03:00'), ('04:00'), ('05:00'), ('06:00'), ('07:00'), ('08:00'), ('09:00'), ('10:00'), ('11:00'), ('12:00'), ('13:00'), ('14:00'), ('15:00'), ('16:00'), ('17:00'), ('18:00'), ('19:00'), ('20:00'), ('21:00'), ('22:00'), ('23:00'), ('24:00');
-- Services: SYSTEM/TELEFON-ID points at 2, DEFAULTIDS/lstid_Teambesprechung at 3.
INSERT INTO [dbo].[tblleistungen] ([lsttext], [lst_berID], [lstDruckSumme], [lstDruckAnzahl], [lstDruckReihenfolge], [lstActive]) VALUES ('Hausbesuch', 1, 1, 1, 1, 1), ('Telefonat', 1, 1, 1, 2, 1), ('Teambesprechung', 1, 1, 1, 3, 1);

-- The ICD catalogue that the Diagnosen page offers: the malignant neoplasms C00-C97 and the other
-- diagnoses a palliative team meets most. InitDefaults fills icdAnzeige (ExpandICDNummern).
INSERT INTO [dbo].[icd10_2010] ([icdNummer], [icdText]) VALUES
 ('C00', 'Bösartige Neubildung der Lippe'),
 ('C01', 'Bösartige Neubildung des Zungengrundes'),
 ('C02', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter Teile der Zunge'),
 ('C03', 'Bösartige Neubildung des Zahnfleisches'),
 ('C04', 'Bösartige Neubildung des Mundbodens'),
 ('C05', 'Bösartige Neubildung des Gaumens'),
 ('C06', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter Teile des Mundes'),
 ('C07', 'Bösartige Neubildung der Parotis'),
 ('C08', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter großer Speicheldrüsen'),
 ('C09', 'Bösartige Neubildung der Tonsille'),
 ('C10', 'Bösartige Neubildung des Oropharynx'),
 ('C11', 'Bösartige Neubildung des Nasopharynx'),
 ('C12', 'Bösartige Neubildung des Recessus piriformis'),
 ('C13', 'Bösartige Neubildung des Hypopharynx'),
 ('C14', 'Bösartige Neubildung sonstiger und ungenau bezeichneter Lokalisationen der Lippe, der Mundhöhle und des Pharynx'),
 ('C15', 'Bösartige Neubildung des Ösophagus'),
 ('C16', 'Bösartige Neubildung des Magens'),
 ('C17', 'Bösartige Neubildung des Dünndarmes'),
 ('C18', 'Bösartige Neubildung des Kolons'),
 ('C19', 'Bösartige Neubildung am Rektosigmoid, Übergang'),
 ('C20', 'Bösartige Neubildung des Rektums'),
 ('C21', 'Bösartige Neubildung des Anus und des Analkanals'),
 ('C22', 'Bösartige Neubildung der Leber und der intrahepatischen Gallengänge'),
 ('C23', 'Bösartige Neubildung der Gallenblase'),
 ('C24', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter Teile der Gallenwege'),
 ('C25', 'Bösartige Neubildung des Pankreas'),
 ('C26', 'Bösartige Neubildung sonstiger und ungenau bezeichneter Verdauungsorgane'),
 ('C30', 'Bösartige Neubildung der Nasenhöhle und des Mittelohres'),
 ('C31', 'Bösartige Neubildung der Nasennebenhöhlen'),
 ('C32', 'Bösartige Neubildung des Larynx'),
 ('C33', 'Bösartige Neubildung der Trachea'),
 ('C34', 'Bösartige Neubildung der Bronchien und der Lunge'),
 ('C37', 'Bösartige Neubildung des Thymus'),
 ('C38', 'Bösartige Neubildung des Herzens, des Mediastinums und der Pleura'),
 ('C39', 'Bösartige Neubildung sonstiger und ungenau bezeichneter Lokalisationen des Atmungssystems und sonstiger intrathorakaler Organe'),
 ('C40', 'Bösartige Neubildung des Knochens und des Gelenkknorpels der Extremitäten'),
 ('C41', 'Bösartige Neubildung des Knochens und des Gelenkknorpels sonstiger und nicht näher bezeichneter Lokalisationen'),
 ('C43', 'Bösartiges Melanom der Haut'),
 ('C44', 'Sonstige bösartige Neubildungen der Haut'),
 ('C45', 'Mesotheliom'),
 ('C46', 'Kaposi-Sarkom [Sarcoma idiopathicum multiplex haemorrhagicum]'),
 ('C47', 'Bösartige Neubildung der peripheren Nerven und des autonomen Nervensystems'),
 ('C48', 'Bösartige Neubildung des Retroperitoneums und des Peritoneums'),
 ('C49', 'Bösartige Neubildung sonstigen Bindegewebes und anderer Weichteilgewebe'),
 ('C50', 'Bösartige Neubildung der Brustdrüse [Mamma]'),
 ('C51', 'Bösartige Neubildung der Vulva'),
 ('C52', 'Bösartige Neubildung der Vagina'),
 ('C53', 'Bösartige Neubildung der Cervix uteri'),
 ('C54', 'Bösartige Neubildung des Corpus uteri'),
 ('C55', 'Bösartige Neubildung des Uterus, Teil nicht näher bezeichnet'),
 ('C56', 'Bösartige Neubildung des Ovars'),
 ('C57', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter weiblicher Genitalorgane'),
 ('C58', 'Bösartige Neubildung der Plazenta'),
 ('C60', 'Bösartige Neubildung des Penis'),
 ('C61', 'Bösartige Neubildung der Prostata'),
 ('C62', 'Bösartige Neubildung des Hodens'),
 ('C63', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter männlicher Genitalorgane'),
 ('C64', 'Bösartige Neubildung der Niere, ausgenommen Nierenbecken'),
 ('C65', 'Bösartige Neubildung des Nierenbeckens'),
 ('C66', 'Bösartige Neubildung des Ureters'),
 ('C67', 'Bösartige Neubildung der Harnblase'),
 ('C68', 'Bösartige Neubildung sonstiger und nicht näher bezeichneter Harnorgane'),
 ('C69', 'Bösartige Neubildung des Auges und der Augenanhangsgebilde'),
 ('C70', 'Bösartige Neubildung der Meningen'),
 ('C71', 'Bösartige Neubildung des Gehirns'),
 ('C72', 'Bösartige Neubildung des Rückenmarkes, der Hirnnerven und anderer Teile des Zentralnervensystems'),
 ('C73', 'Bösartige Neubildung der Schilddrüse'),
 ('C74', 'Bösartige Neubildung der Nebenniere'),
 ('C75', 'Bösartige Neubildung sonstiger endokriner Drüsen und verwandter Strukturen'),
 ('C76', 'Bösartige Neubildung sonstiger und ungenau bezeichneter Lokalisationen'),
 ('C77', 'Sekundäre und nicht näher bezeichnete bösartige Neubildung der Lymphknoten'),
 ('C78', 'Sekundäre bösartige Neubildung der Atmungs- und Verdauungsorgane'),
 ('C79', 'Sekundäre bösartige Neubildung an sonstigen und nicht näher bezeichneten Lokalisationen'),
 ('C80', 'Bösartige Neubildung ohne Angabe der Lokalisation'),
 ('C81', 'Hodgkin-Krankheit [Lymphogranulomatose]'),
 ('C82', 'Follikuläres [noduläres] Non-Hodgkin-Lymphom'),
 ('C83', 'Diffuses Non-Hodgkin-Lymphom'),
 ('C84', 'Periphere und kutane T-Zell-Lymphome'),
 ('C85', 'Sonstige und nicht näher bezeichnete Typen des Non-Hodgkin-Lymphoms'),
 ('C88', 'Bösartige immunproliferative Krankheiten'),
 ('C90', 'Plasmozytom und bösartige Plasmazellen-Neubildungen'),
 ('C91', 'Lymphatische Leukämie'),
 ('C92', 'Myeloische Leukämie'),
 ('C93', 'Monozytenleukämie'),
 ('C94', 'Sonstige Leukämien näher bezeichneten Zelltyps'),
 ('C95', 'Leukämie nicht näher bezeichneten Zelltyps'),
 ('C96', 'Sonstige und nicht näher bezeichnete bösartige Neubildungen des lymphatischen, blutbildenden und verwandten Gewebes'),
 ('C97', 'Bösartige Neubildungen als Primärtumoren an mehreren Lokalisationen'),
 ('F03', 'Nicht näher bezeichnete Demenz'),
 ('G12.2', 'Motoneuron-Krankheit (amyotrophe Lateralsklerose)'),
 ('G20', 'Primäres Parkinson-Syndrom'),
 ('G30', 'Alzheimer-Krankheit'),
 ('G35', 'Multiple Sklerose [Encephalomyelitis disseminata]'),
 ('I50', 'Herzinsuffizienz'),
 ('I63', 'Hirninfarkt'),
 ('J44', 'Sonstige chronische obstruktive Lungenkrankheit'),
 ('J84', 'Sonstige interstitielle Lungenkrankheiten'),
 ('K74', 'Fibrose und Zirrhose der Leber'),
 ('N18', 'Chronische Nierenkrankheit');

-- German postal codes for the address forms (GetOrt, ValidateOrt): the main code of larger towns.
INSERT INTO [dbo].[tblPostleitzahlen] ([plzplz], [plzOrt]) VALUES
 ('01067', 'Dresden'),
 ('04109', 'Leipzig'),
 ('06108', 'Halle (Saale)'),
 ('09111', 'Chemnitz'),
 ('10115', 'Berlin'),
 ('14467', 'Potsdam'),
 ('18055', 'Rostock'),
 ('20095', 'Hamburg'),
 ('23552', 'Lübeck'),
 ('24103', 'Kiel'),
 ('26122', 'Oldenburg'),
 ('28195', 'Bremen'),
 ('30159', 'Hannover'),
 ('33098', 'Paderborn'),
 ('33602', 'Bielefeld'),
 ('34117', 'Kassel'),
 ('37073', 'Göttingen'),
 ('38100', 'Braunschweig'),
 ('39104', 'Magdeburg'),
 ('40213', 'Düsseldorf'),
 ('41061', 'Mönchengladbach'),
 ('41460', 'Neuss'),
 ('42103', 'Wuppertal'),
 ('42651', 'Solingen'),
 ('44135', 'Dortmund'),
 ('44623', 'Herne'),
 ('44787', 'Bochum'),
 ('45127', 'Essen'),
 ('45468', 'Mülheim an der Ruhr'),
 ('45879', 'Gelsenkirchen'),
 ('46045', 'Oberhausen'),
 ('47051', 'Duisburg'),
 ('47798', 'Krefeld'),
 ('48143', 'Münster'),
 ('49074', 'Osnabrück'),
 ('50667', 'Köln'),
 ('51373', 'Leverkusen'),
 ('52062', 'Aachen'),
 ('53111', 'Bonn'),
 ('55116', 'Mainz'),
 ('58095', 'Hagen'),
 ('59065', 'Hamm'),
 ('60311', 'Frankfurt am Main'),
 ('64283', 'Darmstadt'),
 ('65183', 'Wiesbaden'),
 ('66111', 'Saarbrücken'),
 ('67059', 'Ludwigshafen am Rhein'),
 ('68159', 'Mannheim'),
 ('69117', 'Heidelberg'),
 ('70173', 'Stuttgart'),
 ('74072', 'Heilbronn'),
 ('76133', 'Karlsruhe'),
 ('79098', 'Freiburg im Breisgau'),
 ('80331', 'München'),
 ('85049', 'Ingolstadt'),
 ('86150', 'Augsburg'),
 ('89073', 'Ulm'),
 ('90402', 'Nürnberg'),
 ('93047', 'Regensburg'),
 ('97070', 'Würzburg'),
 ('99084', 'Erfurt');

-- The team's own address (SYSTEM/Heimadresse, parint1 = fdiid 1) and the first user's person.
INSERT INTO [dbo].[tblpersonen] ([perName1], [perName2], [pername3], [perstr], [perplz], [perort], [per_lndid], [per_adaid], [per_anrid], [perinsertuser]) VALUES ('Palliativteam', NULL, 'Ansprechpartner', 'Straße 1', '00000', 'Ort', 1, 2, 1, 'admin');
INSERT INTO [dbo].[tblfachdienste] ([fdi_perid], [fdiKommentar], [fdiaktiv], [fdiIstKooperationspartner]) VALUES (1, 'eigene Adresse', 1, 0);
INSERT INTO [dbo].[tblpersonen] ([perName1], [perName2], [per_lndid], [per_adaid], [per_anrid], [perinsertuser]) VALUES ('Administrator', 'System', 1, 1, 1, 'admin');

-- The first user's staff row (its SQL login admin, password admin, is created at the end).
INSERT INTO [dbo].[tblMitarbeiter] ([mit_perid], [mitgeburtstag], [mitkommentar], [mitistweiblich], [mitaktivab], [mitdbuser], [mitIsAdmin], [mitKZExtern]) VALUES (2, '1970-01-01', 'erster Benutzer', 0, '2000-01-01', 'admin', 1, 0);
-- Both working areas (SYSTEM/ARZT_PFLEGEID), so the first user reaches every part of the program.
INSERT INTO [dbo].[tblMitarbeiterArbeitsbereiche] ([mtt_mitID], [mtt_berid]) VALUES (1, 1), (1, 2);

-- Parameters that InitDefaults reads before anything could create them.
INSERT INTO [dbo].[tblParameter] ([parBeschreibung], [parBereich], [parName], [parStringValue1], [parStringValue2], [parint1], [parint2], [parfloat1], [parfloat2], [parbool1], [parbool2], [parDefault], [parVisible]) VALUES
 ('Land für neue Adressen', 'DEFAULTIDS', 'lndid', NULL, NULL, 1, 0, 0, 0, 0, 0, 1, 1),
 ('Anrede für neue Adressen', 'DEFAULTIDS', 'anrid', NULL, NULL, 1, 0, 0, 0, 0, 0, 1, 1),
 ('Adressart für neue Adressen', 'DEFAULTIDS', 'adaid', NULL, NULL, 1, 0, 0, 0, 0, 0, 1, 1),
 ('Kassenstatus für neue Patienten', 'DEFAULTIDS', 'kst', NULL, NULL, 1, 0, 0, 0, 0, 0, 1, 1),
 ('In Wert 1 steht die ID des standardmäßig vorgeschlagenen Verordnungsstatuses.', 'DEFAULTIDS', 'stvid', NULL, NULL, 1, 0, 0, 0, 0, 0, 1, 1),
 ('Geburtsdatum für neue Patienten', 'DEFAULTIDS', 'GeburtsdatumPatient', '1940-01-01', NULL, 0, 0, 0, 0, 0, 0, 1, 1),
 ('Geburtsdatum für neue Mitarbeiter', 'DEFAULTIDS', 'GeburtsdatumMitarbeiter', '1970-01-01', NULL, 0, 0, 0, 0, 0, 0, 1, 1),
 ('Leistung der Teambesprechung', 'DEFAULTIDS', 'lstid_Teambesprechung', NULL, NULL, 3, 0, 0, 0, 0, 0, 1, 1),
 ('In Wert 1 steht die ID der eigenen Adresse (Fachdienst).', 'SYSTEM', 'Heimadresse', NULL, NULL, 1, 0, 0, 0, 0, 0, 1, 1),
 ('Ja/Nein 1: Verordnungen prüfen; Wert 1: Tage KH-Arzt, Wert 2: Tage Vertragsarzt; Zahl 1: maximale Anzahl Verordnungen', 'SYSTEM', 'VERORDNUNG', NULL, NULL, 7, 28, 3, 0, 1, 0, 1, 1),
 ('Text 1: Werte der Assessment-Schieber, Text 2: Trennzeichen, Wert 1/2: Minimum/Maximum, Zahl 1: Faktor', 'SYSTEM', 'ASS_TRACKBAR', 'keine;leicht;mittel;stark', ';', 0, 3, 1, 0, 0, 0, 1, 1),
 ('In Wert 1 steht die ID der Telefon-Leistungs-ID .', 'SYSTEM', 'TELEFON-ID', NULL, NULL, 2, 0, 0, 0, 0, 0, 1, 1);
GO
-- The first user: SQL login admin with password admin (mitdbuser of tblMitarbeiter row 1).
CREATE LOGIN [admin] WITH PASSWORD = 'admin';
-- The program's own administrator account (SYSTEM/AU: the database name and "admin", first password setup).
CREATE LOGIN [pallicareadmin] WITH PASSWORD = 'setup';
GO
-- ---------------------------------------------------------------------------------------------
-- Stored procedures the program calls (module_tools.vb, fbackup.vb), as SQL Server holds them.
-- The SQL Server stand-in does their work itself and does not run these bodies.
-- ---------------------------------------------------------------------------------------------
-- EXEC dbo.create_new_login @db, @user, @pwd, @admin: a new SQL login with a user in @db; @admin = 1
-- also makes it a database owner and lets it manage logins.
CREATE PROCEDURE [dbo].[create_new_login] @db nvarchar(128), @user nvarchar(128), @pwd nvarchar(128), @admin int
AS
BEGIN
    DECLARE @sql nvarchar(max)
    SET @sql = N'CREATE LOGIN ' + QUOTENAME(@user) + N' WITH PASSWORD = ' + QUOTENAME(@pwd, '''') + N', DEFAULT_DATABASE = ' + QUOTENAME(@db) + N', CHECK_POLICY = OFF'
    EXEC (@sql)
    SET @sql = N'USE ' + QUOTENAME(@db) + N'; CREATE USER ' + QUOTENAME(@user) + N' FOR LOGIN ' + QUOTENAME(@user)
        + N'; EXEC sp_addrolemember ''db_datareader'', ' + QUOTENAME(@user, '''')
        + N'; EXEC sp_addrolemember ''db_datawriter'', ' + QUOTENAME(@user, '''')
    IF @admin = 1
        SET @sql = @sql + N'; EXEC sp_addrolemember ''db_owner'', ' + QUOTENAME(@user, '''')
            + N'; EXEC sp_addsrvrolemember ' + QUOTENAME(@user, '''') + N', ''securityadmin'''
    EXEC (@sql)
END
GO
-- EXEC dbo.drop_login @db, @user, @admin: removes the user from @db and its login.
CREATE PROCEDURE [dbo].[drop_login] @db nvarchar(128), @user nvarchar(128), @admin int
AS
BEGIN
    DECLARE @sql nvarchar(max)
    SET @sql = N'USE ' + QUOTENAME(@db) + N'; DROP USER ' + QUOTENAME(@user)
    EXEC (@sql)
    SET @sql = N'DROP LOGIN ' + QUOTENAME(@user)
    EXEC (@sql)
END
GO
-- dbo.DeleteInactivePatients: deletes the inactive patients (pataktiv = 0) with everything that
-- hangs on them, and the patients' own person rows.
CREATE PROCEDURE [dbo].[DeleteInactivePatients]
AS
BEGIN
    SET NOCOUNT ON
    BEGIN TRANSACTION
    DECLARE @pat TABLE (patid int PRIMARY KEY, perid int)
    INSERT INTO @pat (patid, perid) SELECT patid, pat_perid FROM dbo.tblPatienten WHERE pataktiv = 0
    DELETE FROM dbo.tblSymptomeEvaluation WHERE ksg_patid IN (SELECT patid FROM @pat) OR ksg_vozid IN (SELECT vozID FROM dbo.tblVerordnungsZyklen WHERE voz_patID IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblDiagnosenInVerordnungen WHERE vdg_vozid IN (SELECT vozID FROM dbo.tblVerordnungsZyklen WHERE voz_patID IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblFallMitarbeiter WHERE fmi_vozID IN (SELECT vozID FROM dbo.tblVerordnungsZyklen WHERE voz_patID IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblVerordnungen WHERE voi_vozid IN (SELECT vozID FROM dbo.tblVerordnungsZyklen WHERE voz_patID IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblEventsPersons WHERE evp_angid IN (SELECT angid FROM dbo.tblAngehoerige WHERE ang_patid IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblAngehoerige WHERE ang_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblBetreuungsnetzPatient WHERE pfd_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblVerordnungsZyklen WHERE voz_patID IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblDauermedikationVerlauf WHERE mdv_mddid IN (SELECT mddid FROM dbo.tblDauerMedikationen WHERE mdd_patid IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblDauerMedikationenZeitplanDosis WHERE mzd_mddid IN (SELECT mddid FROM dbo.tblDauerMedikationen WHERE mdd_patid IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblDauerMedikationen WHERE mdd_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblBedarfsMedikationen WHERE mdb_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblChangesInMedikaments WHERE mch_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblPumpen WHERE pmp_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblPumpenInhalte WHERE pmi_pmhid IN (SELECT pmhid FROM dbo.tblPumpenHeader WHERE pmh_pmnid IN (SELECT pmnid FROM dbo.tblPumpeName WHERE pmn_patid IN (SELECT patid FROM @pat)))
    DELETE FROM dbo.tblPumpenHeader WHERE pmh_pmnid IN (SELECT pmnid FROM dbo.tblPumpeName WHERE pmn_patid IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblPumpeName WHERE pmn_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblKrisenplan WHERE krp_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblPatientenRezepte WHERE pre_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblExterneLeistungen WHERE fre_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblVerlauf WHERE vlf_patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblVerlaufPatient WHERE vpa_patID IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblKeimBesiedlung WHERE kbs_beaId IN (SELECT beaId FROM dbo.tblBeatmung WHERE bea_patId IN (SELECT patid FROM @pat))
    DELETE FROM dbo.tblBeatmung WHERE bea_patId IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblErnährungsPumpe WHERE erp_patId IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblHilfsmittel WHERE him_patId IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblPatienten WHERE patid IN (SELECT patid FROM @pat)
    DELETE FROM dbo.tblkommunikation WHERE kom_perid IN (SELECT perid FROM @pat)
    DELETE FROM dbo.tblEventsPersons WHERE evp_perid IN (SELECT perid FROM @pat)
    DELETE FROM dbo.tblpersonen WHERE perid IN (SELECT perid FROM @pat)
    COMMIT TRANSACTION
END
GO
-- EXEC dbo.sicherung_pallicare @DatenbankName, @SicherungsPfad: a full backup of the database
-- into <SicherungsPfad><DatenbankName>_backup.bak, which fbackup then looks for.
CREATE PROCEDURE [dbo].[sicherung_pallicare] @DatenbankName nvarchar(128), @SicherungsPfad nvarchar(1000)
AS
BEGIN
    DECLARE @datei nvarchar(1200)
    SET @datei = @SicherungsPfad + @DatenbankName + N'_backup.bak'
    BACKUP DATABASE @DatenbankName TO DISK = @datei WITH INIT
END
GO
