' Brings a SQL Server database schema up to the layout the program expects, then keeps it there.
' It adds missing columns, tables, keys and views, and fills seed and backfill data. AddNewColumns
' is the driver and runs a long series of blocks, most of which are guarded by CheckCol on a
' marker column so they act only once. The blocks build their SQL through the AddCol, AddTable and
' AddConstraint helpers, which all use the shared connection conn. Parameter helpers read and
' upsert tblParameter rows keyed by parBereich and parName. CheckDBVersion and SetDBVersion use
' one such row to compare the stored schema version with the program's DBVersion.
Imports System.Data.SqlClient
Module database
    ''' <summary>
    ''' Scratch list of column definitions for AddTable. Each table block that uses it replaces it
    ''' with a New list first, and AddHilfsmittel appends to it, so the list must be created before
    ''' those calls.
    ''' </summary>
    Private _TableList As List(Of String)
    Private _ColumnCounter As Integer
    ''' <summary>
    ''' Runs every schema step in order on the shared connection. Later blocks assume the tables and
    ''' columns from earlier blocks exist, for example the foreign keys onto tblRoteListeLight or
    ''' tblPumpeName. New steps therefore belong at the end. Most blocks are guarded by CheckCol on
    ''' a column that the block itself creates, so a second run skips them. Most failing statements
    ''' only show a message, so the run continues past them.
    ''' </summary>
    Public Sub AddNewColumns()
        ' conn must be closed on entry, because SqlConnection.Open throws on a connection that is
        ' already open. The Finally at the end closes it again even if a step throws.
        conn.Open()
        Try
        ' Not guarded by CheckCol. It relies on AddCol's own IF NOT EXISTS test, so it runs
        ' harmlessly on every call.
        AddCol("tblFachdienste", "fdiLEGS", "VARCHAR(255) NULL")
        If CheckCol("patZuzahlungsBefreit") = False Then
            AddCol("tblPatienten", "patZuzahlungsBefreit", "BIT NULL")
            ' New BIT columns start as NULL. Existing rows are set to 0 so later code reads false
            ' rather than NULL.
            UpdateOnce("Update tblPatienten set patZuzahlungsBefreit = 0 where patZuzahlungsBefreit is null", False)
            ' The view is dropped first because the CREATE VIEW script from the resources would
            ' fail if the view still existed. If the view is already gone, only a message is shown
            ' and the create still runs.
            UpdateOnce("DROP VIEW [dbo].[viwPatienten]", False)
            UpdateOnce(My.Resources.create_viewPatienten, False)
        End If
        Dim strCol As String = "vozKeinSAPVBedarf"
        If CheckCol(strCol) = False Then
            AddCol("tblVerordnungsZyklen", strCol, "BIT NULL")
            UpdateOnce("Update tblVerordnungsZyklen set " & strCol & " = 0 where " & strCol & " is null", False)
        End If
        ' staPCPStellen is the marker for this block. The status row and patient backfill in the
        ' block run in the same one-time step as the statistics table.
        If CheckCol("staPCPStellen") = False Then
            UpdateOnce("Insert tblVerordnungsstatus  (stvName) values ('teilweise genehmigt(herabgstuft)')", False)
            ' Deceased patients (patsterbedatum set) whose flag is NULL or 0 are set to 1. Living
            ' patients keep their value.
            UpdateOnce("Update tblPatienten set patsterbeortnachwunsch = 1 where (patsterbeortnachwunsch is null or patsterbeortnachwunsch = 0) and not patsterbedatum is null ", False)
            ' Dim fields(13) gives 14 slots, indexes 0 to 13, one column definition each. The last
            ' entry has no trailing comma, and AddTable adds commas where they are missing anyway.
            Dim fields(13) As String
            Dim table As String = "tblStatistik"
            fields(0) = "staid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "staJahr varchar(255) NULL,"
            fields(2) = "staArztStellen decimal(9,1) NOT NULL Default(0),"
            fields(3) = "staPCPStellen decimal(9,1) NOT NULL Default(0),"
            fields(4) = "staSozialStellen decimal(9,1) NOT NULL Default(0),"
            fields(5) = "staWeitereBerufeStellen decimal(9,1) NOT NULL Default(0),"
            fields(6) = "staVerwaltungsstellen decimal(9,1) NOT NULL Default(0),"
            fields(7) = "staFortbildungsStunden decimal(9,1) NOT NULL Default(0),"
            fields(8) = "staSupervisionen INT NOT NULL Default(0),"
            fields(9) = "staWeitereLeistungen INT NOT NULL Default(0),"
            fields(10) = "staFortbildungsStundenDurchTeammitglieder decimal(9,1) NOT NULL Default(0),"
            fields(11) = "staErinnerungsfeierStunden decimal(9,1) NOT NULL Default(0),"
            fields(12) = "staWeitereStundenBesuche decimal(9,1) NOT NULL Default(0),"
            fields(13) = "staAnzahlZahlungsVerzoegerung Int NOT NULL Default(0)"
            AddTable(table, fields)
            ' The primary key is added as a separate statement after the table exists. The
            ' constraint name PK_tblStatistik is what makes a repeated call a no-op.
            AddConstraintPK("PK_" & table, table, "staid")
        End If

        strCol = "pat_vinid"
        If CheckCol(strCol) = False Then
            AddCol("tblPatienten", strCol, "INT NULL")
            ' Existing patients get 1, which points to the first seeded instance row ("nicht
            ' bekannt") once tblVerordnendeInstanten is filled below with identity values starting
            ' at 1.
            UpdateOnce("Update tblPatienten set " & strCol & " = 1 where " & strCol & " is null", False)
        End If
        If CheckCol("vinid") = False Then
            Dim fields(2) As String
            Dim table As String = "tblVerordnendeInstanten"
            fields(0) = "vinid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "vinBezeichnung varchar(255) NULL,"
            fields(2) = "vinActive BIT NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, "vinid")
        End If
        ' This one data context is reused by the later seeding blocks for religions, answers and
        ' communication priorities. Changes stay pending on it until the next SubmitChanges.
        Dim pdc As New PersonenDataContext
        Try

            ' Seeding happens only while the table is empty. Any exception in seeding or in adding
            ' the key is swallowed without a message.
            If (From vi In pdc.tblVerordnendeInstanten Select vi).Count = 0 Then
                Dim vi As New tblVerordnendeInstanten
                Dim Bezeichnung As String = "nicht bekannt"
                vi.vinActive = True
                vi.vinBezeichnung = Bezeichnung
                ' Four rows are queued in this order. On an empty table with IDENTITY (1,1) they
                ' get ids 1 to 4, and the earlier backfill of pat_vinid = 1 relies on that.
                pdc.tblVerordnendeInstanten.InsertOnSubmit(vi)
                vi = New tblVerordnendeInstanten
                Bezeichnung = "Krankenhaus"
                vi.vinBezeichnung = Bezeichnung
                vi.vinActive = True
                pdc.tblVerordnendeInstanten.InsertOnSubmit(vi)
                vi = New tblVerordnendeInstanten
                Bezeichnung = "Pflegedienst"
                vi.vinBezeichnung = Bezeichnung
                vi.vinActive = True
                pdc.tblVerordnendeInstanten.InsertOnSubmit(vi)
                vi = New tblVerordnendeInstanten
                Bezeichnung = "sonstige"
                vi.vinBezeichnung = Bezeichnung
                vi.vinActive = True
                pdc.tblVerordnendeInstanten.InsertOnSubmit(vi)
                pdc.SubmitChanges()
                ' The foreign key is added only after the rows are submitted. Otherwise the
                ' existing pat_vinid values of 1 would have no matching vinid, and SQL Server
                ' would reject the constraint. It is attempted only on a run that actually seeded.
                AddConstraintFK("FK_tblPatienten_tblVerordnendeInstanten", "tblVerordnendeInstanten", "tblPatienten", "vinid", "pat_vinid")
            End If
        Catch ex As Exception
        End Try

        strCol = "mddDarreichungsform"
        If CheckCol(strCol) = False Then
            AddCol("tblDauermedikationen", strCol, " varchar(255) NULL")
        End If

        strCol = "mddAnzahlDarreichung"
        If CheckCol(strCol) = False Then
            AddCol("tblDauermedikationen", strCol, " varchar(255) NULL")
        End If
        ' The foreign keys reference tblIndikationen, tblApplikationen and tblMedikamentengruppe,
        ' which must already exist when this block runs.
        If CheckCol("rllid") = False Then
            Dim fields(7) As String
            Dim table As String = "tblRoteListeLight"
            fields(0) = "rllid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "rllWirkstoffe varchar(1000) NULL,"
            fields(2) = "rllStandardMedikament varchar(255) NULL,"
            fields(3) = "rllDarreichungsform varchar(255) NULL,"
            fields(4) = "rll_indid INT NULL,"
            fields(5) = "rll_appid int NULL,"
            fields(6) = "rllWirkstoffMenge varchar(255) NULL,"
            fields(7) = "rll_mgrID INT NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, "rllid")
            AddConstraintFK("FK_tblRoteListeLight_tblIndikationen", "tblIndikationen", "tblRoteListeLight", "indid", "rll_indid")
            AddConstraintFK("FK_tblRoteListeLight_tblApplikationen", "tblApplikationen", "tblRoteListeLight", "appid", "rll_appid")
            AddConstraintFK("FK_tblRoteListeLight_tblMedikamentengruppe", "tblMedikamentengruppe", "tblRoteListeLight", "mgrid", "rll_mgrid")
        End If
        strCol = "mddAnlassAenderung"
        If CheckCol(strCol) = False Then
            AddCol("tblDauermedikationen", strCol, " varchar(1000) NULL")
        End If

        strCol = "patEinnahmeZeiten"
        If CheckCol(strCol) = False Then
            AddCol("tblPatienten", strCol, " varchar(255) NULL")
        End If
        strCol = "patAllergien"
        If CheckCol(strCol) = False Then
            AddCol("tblPatienten", strCol, " varchar(1000) NULL")
        End If
        If CheckCol("mdvid") = False Then
            Dim fields(13) As String
            Dim table As String = "tblDauermedikationVerlauf"
            fields(0) = "mdvid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "mdvName varchar(255) NULL,"
            fields(2) = "mdvGeneric varchar(255) NULL,"
            fields(3) = "mdvDosis varchar(1000) NULL,"
            fields(4) = "mdvZeitplan varchar(1000) NULL,"
            fields(5) = "mdv_mddid int NOT NULL,"
            fields(6) = "mdvuser varchar(255) NOT NULL,"
            fields(7) = "mdvuserGenehmigt varchar(255) NULL,"
            fields(8) = "mdvuserChangeDate DateTime NOT NULL,"
            fields(9) = "mdvGenehmigtDatum DateTime NULL,"
            fields(10) = "mdvBemerkung varchar(4000) NULL,"
            fields(11) = "mdvAnlassAenderung varchar(1000) NULL,"
            fields(12) = "mdvAnlassAbsetzung varchar(1000) NULL,"
            fields(13) = "mdvAnzahlDarreichung varchar(255) NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, "mdvid")
            AddConstraintFK("FK_tblDauermedikationen_tblDauermedikationVerlauf", "tblDauermedikationen", "tblDauermedikationVerlauf", "mddid", "mdv_mddid")
            ' A new medication-history table triggers ClearVerordnung, which turns the evaluation
            ' scores into 0/1 flags.
            ClearVerordnung()
        End If
        strCol = "mdvAnlassAbsetzung"
        If CheckCol(strCol) = False Then
            AddCol("tblDauermedikationVerlauf", strCol, " varchar(1000) NULL")
            ClearVerordnung()
        End If
        strCol = "vlfIstRufBereitschaft"
        If CheckCol(strCol) = False Then
            AddCol("tblVerlauf", strCol, " BIT NULL")
            ' There is no WHERE clause, so every existing row, including ones already set, gets 0
            ' here.
            UpdateOnce("Update tblVerlauf set vlfIstRufBereitschaft = 0 ", False)
            ' The view is dropped and recreated from the resource script in this order, because
            ' the create would fail while the old view exists.
            UpdateOnce("DROP   VIEW [dbo].[viwLeistungslisteDetail] ", False)
            UpdateOnce(My.Resources.CreateViewLeistungDetail, False)
        End If

        If CheckCol("vpaid") = False Then
            Dim fields(4) As String
            Dim table As String = "tblVerlaufPatient"
            fields(0) = "vpaid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "vpaDatum DateTime NOT NULL,"
            fields(2) = "vpaGewicht float NULL,"
            fields(3) = "vpaGroesse Float NULL,"
            fields(4) = "vpa_patID INT Not NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, "vpaid")
            AddConstraintFK("FK_tblPatienten_tblVerlaufPatient", "tblPatienten", "tblVerlaufPatient", "patid", "vpa_patid")
        End If
        ' Reads the declared length of mddHinweis from INFORMATION_SCHEMA. Any result other than
        ' the text "255", including an empty result after an error, triggers the ALTER to
        ' varchar(255).
        If GetDatabaseValue("select CHARACTER_MAXIMUM_LENGTH  From " & conn.Database & ".INFORMATION_SCHEMA.COLUMNS where Column_Name = 'mddhinweis' and TABLE_NAME = 'tbldauermedikationen'") <> "255" Then
            UpdateOnce("alter table tbldauermedikationen " & vbTab & "alter Column mddHinweis varchar(255) ", False)
        End If
        strCol = "per_relid"
        ' The guard tests relid, the key of the new religion table, rather than per_relid. Both
        ' new person columns and the table are created together.
        If CheckCol("relid") = False Then
            AddCol("tblPersonen", strCol, "INT NULL")
            AddCol("tblPersonen", "per_lndidHerkunft", "INT NULL")
            ' Existing persons point to religion id 1, which becomes "nicht bekannt", the first
            ' row seeded below.
            UpdateOnce("Update tblPersonen set " & strCol & " = 1 where " & strCol & " is null", False)
            ' Defaults.lndid is concatenated straight into the SQL. Existing persons get that
            ' country as their origin.
            UpdateOnce("Update tblPersonen set per_lndIdHerkunft = " & Defaults.lndid & "  where per_lndIdHerkunft is null", False)
            Dim fields(2) As String
            Dim table As String = "tblReligionen"
            fields(0) = "relid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "relBezeichnung varchar(255) NULL,"
            fields(2) = "relActive BIT NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, "relid")
            AddConstraintFK("FK_tblPersonen_tbllanderHerkunft", "tbllaender", "tblPersonen", "lndid", "per_lndidHerkunft")
        End If
        Try
            If (From re In pdc.tblReligionen Select re).Count = 0 Then
                ' The religion names come from a text resource with one name per line. Each piece
                ' is trimmed before insert, so surrounding whitespace is not stored.
                Dim lstreligionen() As String = My.Resources.ListeReligionen.Split(vbCrLf)
                Dim religionen As tblReligionen
                ' "nicht bekannt" is queued before the resource list, so on an empty table it
                ' receives id 1, matching the per_relid backfill.
                religionen = New tblReligionen
                Dim Bezeichnung As String = "nicht bekannt"
                religionen.relActive = True
                religionen.relBezeichnung = Bezeichnung
                pdc.tblReligionen.InsertOnSubmit(religionen)
                For Each rel In lstreligionen
                    religionen = New tblReligionen
                    religionen.relActive = True
                    Bezeichnung = rel.Trim
                    religionen.relBezeichnung = Bezeichnung
                    pdc.tblReligionen.InsertOnSubmit(religionen)

                Next
            End If
            ' SubmitChanges and the key are outside the If, so they run on every call. The key's
            ' existence check by name keeps the repeat harmless. Exceptions are swallowed
            ' silently.
            pdc.SubmitChanges()
            AddConstraintFK("FK_tblPersonen_tblReligionen", "tblReligionen", "tblPersonen", "relid", "per_relid")
        Catch ex As Exception

        End Try
        strCol = "pmnid"
        If CheckCol(strCol) = False Then
            Dim fields(5) As String
            Dim table As String = "tblPumpeName"
            fields(0) = "pmnid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "pmnName varchar(255) NULL,"
            fields(2) = "pmnIstMM BIT NOT NULL DEFAULT 0,"
            fields(3) = "pmnBemerkung varchar(2000) NULL,"
            fields(4) = "pmnExternalKey varchar(255) NULL,"
            fields(5) = "pmn_patid int NOT NULL"
            AddTable(table, fields)
            Dim pktable As String = "tblpatienten"
            ' strCol holds "pmnid" here, so the marker column doubles as the key column.
            AddConstraintPK("PK_" & table, table, strCol)
            ' Builds the constraint name FK_tblPumpeName_tblpatienten from the table names.
            AddConstraintFK("FK_" & table & "_" & pktable, pktable, table, "patid", "pmn_patid")
        End If

        strCol = "pmhid"
        If CheckCol(strCol) = False Then
            Dim fields(23) As String
            Dim table As String = "tblPumpenHeader"
            fields(0) = "pmhid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "pmh_pmnid int NOT NULL,"
            fields(2) = "pmhLaufrateml float Default 1,"
            ' Index 3 is never assigned. AddTable skips Nothing entries, so that slot adds no
            ' column.
            fields(4) = "pmhLaufratemm float Default 1,"
            fields(5) = "pmhSperrzeit Varchar(255) NULL,"
            fields(6) = "pmhBolus float Default 0,"
            fields(7) = "pmhKassettengroesse float Default 0,"
            fields(8) = "pmhLaufratemlOrg float Default 1,"
            fields(9) = "pmhLaufratemmOrg float Default 1,"
            fields(10) = "pmhSperrzeitOrg Varchar(255) NULL,"
            fields(11) = "pmhBolusOrg float Default 0,"
            fields(12) = "pmhBolusPerH INT Default 0,"
            fields(13) = "pmhBolusPerHOrg INT Default 0,"
            fields(14) = "pmhKassettengroesseOrg float Default 0,"
            fields(15) = "pmhAnzahlBolus float Default 0,"
            fields(16) = "pmhBolusVersuche float Default 0,"
            fields(17) = "pmhSchmerzverlauf varchar(2000) NULL,"
            fields(18) = "pmhBemerkung varchar(2000) NULL,"
            fields(19) = "pmhuser varchar(255) NOT NULL,"
            fields(20) = "pmhuserGenehmigt varchar(255) NULL,"
            fields(21) = "pmhuserChangeDate DateTime NOT NULL,"
            fields(22) = "pmhGenehmigtDatum DateTime NULL,"
            fields(23) = "pmhmlGesamt Float DEFAULT 0 "
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
            Dim pktable As String = "tblPumpeName"
            AddConstraintFK("FK_" & table & "_" & pktable, pktable, table, "pmnid", "pmh_pmnid")
        End If

        strCol = "pmiid"
        If CheckCol(strCol) = False Then
            ' viwPatienten is rebuilt again in this later step, using the same drop-then-create
            ' order as before.
            UpdateOnce("DROP VIEW [dbo].[viwPatienten]", False)
            UpdateOnce(My.Resources.create_viewPatienten, False)

            Dim fields(11) As String
            Dim table As String = "tblPumpenInhalte"
            fields(0) = "pmiid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "pmi_rllid INT Not NULL,"
            fields(2) = "pmiWirkstoff Varchar(255) NULL,"
            fields(3) = "pmiDosis24h float Default 1,"
            fields(4) = "pmiDosis24hOrg float Default 1,"
            fields(5) = "pmiSchmerzverlauf varchar(2000) NULL,"
            fields(6) = "pmiBemerkung varchar(2000) NULL,"
            fields(7) = "pmi_pmhid int NOT NULL,"
            fields(8) = "pmiuser varchar(255) NOT NULL,"
            fields(9) = "pmiuserGenehmigt varchar(255) NULL,"
            fields(10) = "pmiuserChangeDate DateTime NOT NULL,"
            fields(11) = "pmiGenehmigtDatum DateTime NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
            ' tblPumpenHeader must exist from the previous block, since pmi_pmhid references its
            ' pmhid.
            AddConstraintFK("FK__tblPumpenInhalte_tblPumpenHeader", "tblPumpenHeader", table, "pmhid", "pmi_pmhid")
            Dim pktable As String = "tblRoteListeLight"
            AddConstraintFK("FK_" & table & "_" & pktable, pktable, table, "rllid", "pmi_rllid")
        End If
        strCol = "pmnmlpromm"
        If CheckCol(strCol) = False Then
            UpdateOnce("Update tblkrankenkassen set gkvAktiv = 1 where gkvAktiv is Null", False)
            ' One marker column guards four changes: the insurance activity backfill and three
            ' pump columns.
            AddCol("tblPumpeName", strCol, " FLOAT  Default 1")
            AddCol("tblPumpenHeader", "pmhLaeuftab", " DateTime Not NULL Default GetDate()")
            AddCol("tblPumpenHeader", "pmhLaeuftBis", " DateTime NULL")
        End If
        ' Runs in reverse. While pmi_mgrid still exists, its constraint is dropped first, because
        ' SQL Server refuses to drop a column that a foreign key uses. The column is dropped after
        ' that. Once it is gone, CheckCol returns False and the block stops running.
        If CheckCol("pmi_mgrid") = True Then
            UpdateOnce("ALTER TABLE dbo.tblPumpenInhalte DROP CONSTRAINT FK_tblPumpenInhalte_tblMedikamentengruppe", False)
            UpdateOnce("ALTER TABLE dbo.tblMedikamentengruppe SET (LOCK_ESCALATION = TABLE)", False)
            UpdateOnce("ALTER TABLE dbo.tblPumpenInhalte DROP COLUMN pmi_mgrid", False)
            UpdateOnce("ALTER TABLE dbo.tblPumpenInhalte SET (LOCK_ESCALATION = TABLE)", False)
        End If
        ' On databases where tblPumpenHeader was just created with these columns, AddCol finds
        ' them by name and adds nothing.
        If CheckCol("pmhBolusPerH") = False Then
            AddCol("tblPumpenHeader", "pmhBolusPerH", " INT ")
            AddCol("tblPumpenHeader", "pmhBolusPerHOrg", " INT ")
            AddCol("tblPumpenHeader", "pmhmlGesamt", " Float ")
        End If
        If CheckCol("vpaBlutDruck") = False Then
            AddCol("tblVerlaufPatient", "vpaBlutDruck", " Varchar(255) NULL ")
            AddCol("tblVerlaufPatient", "vpaHerzFrequenz", " INT Default 0  ")
            AddCol("tblVerlaufPatient", "vpaAtemFrequenz", " INT Default 0")
            AddCol("tblVerlaufPatient", "vpaO2Saettigung", " Float Default 0")
            AddCol("tblVerlaufPatient", "vpaO2Bedarf", " Float Default 0")
            AddCol("tblVerlaufPatient", "vpaEinfuhr", " Float Default 0")
            AddCol("tblVerlaufPatient", "vpaAusfuhr", " Float Default 0")
            AddCol("tblVerlaufPatient", "vpaTemperatur", " Float Default 0")

        End If

        strCol = "etrid"
        If CheckCol(strCol) = False Then
            Dim fields(5) As String
            Dim table As String = "tblErrortracking"
            fields(0) = "etrid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "etrText varchar(8000) NULL,"
            fields(2) = "etrErrID varchar(255) NULL,"
            fields(3) = "etrDate Datetime NOT NULL DEFAULT GETDATE(),"
            fields(4) = "etrUser varchar(255) NULL,"
            fields(5) = "etrSQL varchar(8000) NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
        End If

        strCol = "ansid"
        If CheckCol(strCol) = False Then
            Dim fields(2) As String
            Dim table As String = "tblAnswers"
            fields(0) = "ansid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "ansText varchar(8000) NULL,"
            fields(2) = "ansAktiv BIT NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
        End If

        If CheckCol("vozPatientenWunschOhneAngabe") = False Then
            AddCol("tblVerordnungsZyklen", "vozPatientenWunschOhneAngabe", "BIT NULL")
            UpdateOnce("Update tblVerordnungsZyklen set vozPatientenWunschOhneAngabe = 0 where vozPatientenWunschOhneAngabe is null", False)
            ' Columns added as INT NOT NULL with a default are filled with 0 for existing rows by
            ' SQL Server, so no backfill UPDATE is needed for them.
            AddCol("tblVerordnungsZyklen", "vozPatientenWunschLevel", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozPalliativeRehabilitation", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozSymptomlinderung", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozKeinKrankenhaus", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozKeineLebensverlaengerndenMassnahmen", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozInRuhegelassenwerden", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozSelbstbestimmung", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozUnterstuetzungBetreuungsnetz", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozSicherungWohnumgebung", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "vozPalliativmedizinPflege", "INT NOT NULL Default 0")
            AddCol("tblVerordnungsZyklen", "voz_masidTatsaechlich", "INT NULL ")
            Try
                ' Seeds four answers only into an empty table. On IDENTITY (1,1) they become 1 =
                ' unbekannt, 2 = ja, 3 = nein, 4 = teilweise, and the updates below depend on
                ' those ids.
                If (From st In pdc.tblAnswers Select st).Count = 0 Then
                    Dim Bezeichnung As String
                    Dim st As tblAnswers
                    st = New tblAnswers
                    Bezeichnung = "unbekannt"
                    st.ansText = Bezeichnung
                    st.ansAktiv = True
                    pdc.tblAnswers.InsertOnSubmit(st)
                    st = New tblAnswers
                    Bezeichnung = "ja"
                    st.ansText = Bezeichnung
                    st.ansAktiv = True
                    pdc.tblAnswers.InsertOnSubmit(st)
                    st = New tblAnswers
                    Bezeichnung = "nein"
                    st.ansText = Bezeichnung
                    st.ansAktiv = True
                    pdc.tblAnswers.InsertOnSubmit(st)
                    st = New tblAnswers
                    Bezeichnung = "teilweise"
                    st.ansText = Bezeichnung
                    st.ansAktiv = True
                    pdc.tblAnswers.InsertOnSubmit(st)
                    pdc.SubmitChanges()
                End If
            Catch ex As Exception
            End Try
            ' Default 1 points new and existing rows at "unbekannt". The keys below need those ids
            ' to exist, which is why the seeding comes first.
            AddCol("tblVerordnungsZyklen", "voz_ansIDErwartungenKongruent", "INT NOT NULL Default 1")
            AddCol("tblVerordnungsZyklen", "voz_ansIDErwartungenRealisierbar", "INT NOT NULL Default 1")
            AddConstraintFK("FK__tblVerordungsZyklen_tblAnswerKongruent", "tblAnswers", "tblVerordnungsZyklen", "ansid", "voz_ansIDErwartungenKongruent")
            AddConstraintFK("FK__tblVerordungsZyklen_tblAnswerRealisierbar", "tblAnswers", "tblVerordnungsZyklen", "ansid", "voz_ansIDErwartungenRealisierbar")
            AddConstraintFK("FK__tblVerordungsZyklen_tblMassnahmen", "tblMassnahmen", "tblVerordnungsZyklen", "masid", "voz_masidTatsaechlich")
            UpdateOnce("Update tblVerordnungsZyklen set voz_ansIDErwartungenRealisierbar = 1 where voz_ansIDErwartungenRealisierbar is Null", False)
            UpdateOnce("Update tblVerordnungsZyklen set voz_ansIDErwartungenKongruent = 1 where voz_ansIDErwartungenKongruent is Null", False)
            ' Maps the old boolean onto the seeded answers. vozWunschIstSAPVZiel = 1 becomes 2
            ' ("ja"), and 0 becomes 3 ("nein"). Rows with NULL keep 1.
            UpdateOnce("Update tblVerordnungsZyklen set voz_ansIDErwartungenKongruent = 2 where vozWunschIstSAPVZiel = 1", False)
            UpdateOnce("Update tblVerordnungsZyklen set voz_ansIDErwartungenKongruent = 3 where vozWunschIstSAPVZiel = 0", False)
            ' The pump-contents view is created without a prior drop. If it already exists, the
            ' create fails with a message.
            UpdateOnce(My.Resources.create_viwPumpenInhalte, False)
        End If
        If CheckCol("patAbgerechnetAm") = False Then
            AddCol("tblPatienten", "patAbgerechnetAm", "DATETIME NULL")
        End If
        If CheckCol("pmpBeginnDatum") = False Then
            AddCol("tblPumpen", "pmpBeginnDatum", "DATETIME NULL")
            AddCol("tblPumpen", "pmpEndeDatum", "DATETIME NULL")
            AddCol("tblPumpen", "pmpIstHauptmedikament", "BIT NULL")
            UpdateOnce("Update tblPumpen set pmpIstHauptmedikament = 0 where pmpIstHauptmedikament is NULL", False)
        End If

        ' Runs on every call, not just once. It fills vlfDatumVon for entries that only have an
        ' end time. Exceptions here are not caught locally; they leave AddNewColumns after the
        ' Finally closes the connection.
        Dim vc As New PersonenDataContext
        Dim vlf As IQueryable(Of tblVerlauf) = From v As tblVerlauf In vc.tblVerlauf Where v.vlfDatumVon Is Nothing
        ' Count and the loop each run their own query against the database.
        If vlf.Count > 0 Then
            For Each vr As tblVerlauf In vlf
                Dim Stunden As Integer = 9
                Dim lngMinus As Decimal? = vr.vlfZeitSystemisch
                lngMinus = lngMinus * -1
                ' CType(9, DateInterval) is DateInterval.Second. The hours are converted to
                ' seconds and subtracted from vlfDatumBis. Example: vlfDatumBis 12:00 and
                ' vlfZeitSystemisch 1.5 give -5400 seconds, so vlfDatumVon becomes 10:30.
                Dim dte As Date = DateAdd(CType(Stunden, DateInterval), CDbl(lngMinus.Value) * 3600, vr.vlfDatumBis)
                vr.vlfDatumVon = dte
            Next
            ' Sends all the computed start times in one SubmitChanges.
            vc.SubmitChanges()
        End If

        strCol = "mdbDarreichungsform"
        If CheckCol(strCol) = False Then
            AddCol("tblBedarfsmedikationen", strCol, " varchar(255) NULL")
        End If

        strCol = "mdbAnzahlDarreichung"
        If CheckCol(strCol) = False Then
            AddCol("tblBedarfsmedikationen", strCol, " varchar(255) NULL")
        End If
        strCol = "mdb_rllID"
        If CheckCol(strCol) = False Then
            AddCol("tblBedarfsmedikationen", strCol, " INT NULL")
            ' strCol is reused for the nested check, so after this block it holds "mdd_rllID".
            strCol = "mdd_rllID"
            If CheckCol(strCol) = False Then
                AddCol("tblDauermedikationen", strCol, " INT NULL")
            End If
            AddConstraintFK("FK__tblDauermedikationen_tblRoteListeLight", "tblRoteListeLight", "tblDauermedikationen", "rllid", "mdd_rllID")
            AddConstraintFK("FK__tblBedarfsmedikationen_tblRoteListeLight", "tblRoteListeLight", "tblBedarfsmedikationen", "rllid", "mdb_rllID")
            ' Links medications to tblRoteListeLight by matching the name text. A name with no
            ' match sets NULL. More than one match makes SQL Server reject the subquery, and the
            ' silent flag hides that error.
            UpdateOnce("update tblDauerMedikationen set mdd_rllID =  (select rllid from tblRoteListeLight where rllStandardMedikament = tblDauerMedikationen.mddName )", True)
            UpdateOnce("update tblBedarfsMedikationen set mdb_rllID =  (select rllid from tblRoteListeLight where rllStandardMedikament = tblBedarfsMedikationen.mdbName )", True)
        End If
        strCol = "mddAbgesetztAm"
        If CheckCol(strCol) = False Then
            AddCol("tblDauermedikationen", strCol, " DATETIME NULL")
            ' strCol & "Old" yields the second column mddAbgesetztAmOld with the same type.
            AddCol("tblDauermedikationen", strCol & "Old", " DATETIME NULL")
            UpdateOnce("DROP VIEW [dbo].[viwDauerMedikation]", False)
            UpdateOnce(My.Resources.create_viwDauermedikation, False)
        End If
        strCol = "patZuListen"
        If CheckCol(strCol) = False Then
            AddCol("tblPatienten", strCol, " BIT NULL")
            ' The order matters. All rows are first set to 0, then active patients are raised to
            ' 1, so no row stays NULL.
            UpdateOnce("Update tblPatienten set patZuListen = 0", False)
            UpdateOnce("Update tblPatienten set patZuListen = 1 where pataktiv = 1", False)
        End If

        strCol = "evtid"
        If CheckCol(strCol) = False Then
            Dim fields(5) As String
            Dim table As String = "tblEvents"
            fields(0) = "evtid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "evtText varchar(8000) NULL,"
            fields(2) = "evtDate Datetime NOT NULL DEFAULT GETDATE(),"
            fields(3) = "evtOrt VARCHAR (2000) NULL,"
            fields(4) = "evtBemerkung VARCHAR (2000) NULL,"
            fields(5) = "evtUser VARCHAR (255) NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)

            ' ReDim without Preserve discards the previous entries and gives 11 empty slots,
            ' indexes 0 to 10, for the next table.
            ReDim fields(10)
            strCol = "evpid"
            table = "tblEventsPersons"
            fields(0) = "evpid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "evp_perID INT NOT NULL,"
            fields(2) = "evp_evtid INT NULL,"
            fields(3) = "evp_angid INT NULL,"
            fields(4) = "evp_fdiid INT NULL,"
            fields(5) = "evp_mitid INT NULL,"
            fields(6) = "evpZugesagtAm DATETIME NULL,"
            fields(7) = "evpAbgesagtAm DATETIME NULL,"
            fields(8) = "evpTeilgenommen BIT NULL,"
            fields(9) = "evpBemerkung VARCHAR (2000) NULL,"
            fields(10) = "evpUser VARCHAR (255) NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
            ' For example, this builds FK__tblEventsPersons_tblPersonen from evp_perid to
            ' tblPersonen(perid). The evp_ prefix must match the column names defined above.
            MakeFk("tblPersonen", table, "perid", "evp")
            MakeFk("tblEvents", table, "evtid", "evp")
            MakeFk("tblAngehoerige", table, "angid", "evp")
            MakeFk("tblFachdienste", table, "fdiid", "evp")
            MakeFk("tblMitarbeiter", table, "mitid", "evp")

            ReDim fields(6)
            strCol = "txtid"
            table = "tblTexte"
            fields(0) = "txtid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "txt_FremdID INT NOT NULL,"
            fields(2) = "txtTyp INT NOT NULL,"
            fields(3) = "txtTitel VARCHAR (255) NULL,"
            fields(4) = "txtText VARCHAR (8000) NULL,"
            fields(5) = "txtName VARCHAR (2000) NULL,"
            fields(6) = "txtUser VARCHAR (255) NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)

            ' Inserts a line break before each " (" in both dose texts. For example "5 mg
            ' (morgens)" becomes "5 mg" followed by a new line and "(morgens)". This runs only as
            ' part of the tblEvents step.
            UpdateOnce("Update tblDauerMedikationenZeitplanDosis set mzdDosisOld = REPLACE (mzddosisOld,' (','" & vbCrLf & "('), mzdDosis =  Replace (mzddosis,' (','" & vbCrLf & "(')", False)
            ' Re-ranks communication entries for every person. Each person's related entries are
            ' loaded through the navigation property.
            Dim pers As IQueryable(Of tblpersonen) = From p As tblpersonen In pdc.tblpersonen Select p
            For Each person As tblpersonen In pers
                Dim erg As IOrderedEnumerable(Of tblkommunikation)
                ' Only entries with text are considered, ordered by current priority from lowest
                ' to highest.
                erg = From y As tblkommunikation In person.tblkommunikation Where Not y.komeintrag Is Nothing Order By y.kompriorität
                If erg.Count > 0 Then
                    Dim kom As tblkommunikation
                    kom = erg.FirstOrDefault
                    If Not kom Is Nothing Then
                        ' The entry with the lowest priority number becomes 60.
                        kom.kompriorität = 60
                    End If
                    ' The first entry containing "@" then becomes 80. If it is the same entry that
                    ' just got 60, it ends up with 80.
                    kom = erg.Where(Function(x) x.komeintrag.Contains("@")).FirstOrDefault
                    If Not kom Is Nothing Then
                        kom.kompriorität = 80
                    End If
                End If
            Next
            pdc.SubmitChanges()
            AddCol("tblPatienten", "patIsPrivatPatient", "Bit NULL")
            UpdateOnce("Update tblPatienten set patIsPrivatPatient = 0", False)
            UpdateOnce(My.Resources.create_viw_serienbrief, False)
        End If

        strCol = "fmiID"
        If CheckCol(strCol) = False Then
            Dim fields(2) As String
            Dim table As String = "tblFallMitarbeiter"
            fields(0) = "fmiID int NOT NULL IDENTITY (1, 1),"
            fields(1) = "fmi_vozID INT NOT NULL,"
            fields(2) = "fmi_mitID INT NOT NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
            MakeFk("tblVerordnungsZyklen", table, "vozid", "fmi")
            MakeFk("tblMitarbeiter", table, "mitid", "fmi")
        End If

        strCol = "zuaID"
        If CheckCol(strCol) = False Then
            Dim fields(1) As String
            Dim table As String = "tblZugangsarten"
            fields(0) = "zuaID int NOT NULL IDENTITY (1, 1),"
            fields(1) = "zuaBezeichnung Varchar(255)"
            AddTable(table, fields)
            AddCol("tblPumpeName", "pmn_zuaID", "INT")
            ' On the newly created table these rows get ids 1 and 2. The existing pmn_zuaID values
            ' stay NULL, which the key added next allows.
            UpdateOnce("insert into tblZugangsarten (zuaBezeichnung) Values ('Subkutan'), ('Port')", False)
            AddConstraintPK("PK_" & table, table, strCol)
            ' Here the new table is the parent. pmn_zuaID in tblPumpeName references
            ' tblZugangsarten(zuaID).
            MakeFk(table, "tblPumpeName", "zuaID", "pmn")

        End If
        strCol = "mddTagesDosis"
        ' These three AddCol calls have no CheckCol guard and run on every call. Only AddCol's own
        ' existence test stops a duplicate add.
        AddCol("tblDauermedikationen", strCol, " FLOAT NULL default 0")
        AddCol("tblDauermedikationen", strCol & "Old", " FLOAT NULL default 0")
        AddCol("tblDauermedikationVerlauf", "mdvTagesDosis", " FLOAT NULL default 0")

        strCol = "angAktivBeiStart"
        If CheckCol(strCol) = False Then
            AddCol("tblAngehoerige", strCol, " BIT")
            ' Relatives linked to a prescription cycle (ang_vozid set) start as active, and all
            ' others as inactive.
            UpdateOnce("Update tblAngehoerige set angAktivBeiStart = 0 where ang_vozid is NULL", False)
            UpdateOnce("Update tblAngehoerige set angAktivBeiStart = 1 where ang_vozid is Not NULL", False)
        End If
        strCol = "pfdAktivBeiStart"
        If CheckCol(strCol) = False Then
            AddCol("tblBetreuungsnetzPatient", strCol, " BIT")
            UpdateOnce("Update tblBetreuungsnetzPatient set pfdAktivBeiStart = 0 where pfd_vozid is NULL", False)
            UpdateOnce("Update tblBetreuungsnetzPatient set pfdAktivBeiStart = 1 where pfd_vozid is Not NULL", False)
        End If
        strCol = "anrBriefBeginnVertraut"
        If CheckCol(strCol) = False Then
            AddCol("tblAnreden", strCol, "VARCHAR(255) NULL")
            ' Fills the informal letter salutation for anrid 1 to 3 only. Other rows keep NULL.
            UpdateOnce("Update tblAnreden set anrBriefBeginnVertraut = 'Lieber' where anrid = 1", False)
            UpdateOnce("Update tblAnreden set anrBriefBeginnVertraut = 'Liebe' where anrid = 2", False)
            UpdateOnce("Update tblAnreden set anrBriefBeginnVertraut = 'Liebe' where anrid = 3", False)

            ' The serial-letter view is rebuilt after the salutation column is added, dropping
            ' first so the create can succeed.
            UpdateOnce("DROP VIEW [dbo].[viw_serienbrief]", False)
            UpdateOnce(My.Resources.create_viw_serienbrief, False)
        End If

        ' These two calls are unguarded, like the daily-dose columns, and depend on AddCol's name
        ' check.
        AddCol("tblbedarfsmedikationen", "mdbBerechneteAnzahl", " VARCHAR (255)")
        AddCol("tblbedarfsmedikationen", "mdbBerechneteAnzahlOrg", " VARCHAR (255)")

        strCol = "vlf_gvlid"
        If CheckCol(strCol) = False Then
            Dim fields(1) As String
            AddCol("tblVerlauf", strCol, "INT Null")
            AddCol("tblVerlauf", "vlfGruppenSortierung", "INT Null")
            Dim table As String = "tblGruppenVerlauf"
            ' strCol is switched to the new table's key, so the PK uses gvlid while the guard
            ' tested vlf_gvlid.
            strCol = "gvlid"
            fields(0) = "gvlid int NOT NULL IDENTITY (1, 1),"
            fields(1) = "gvlText VARCHAR (255) NULL"
            AddTable(table, fields)
            AddConstraintPK("PK_" & table, table, strCol)
        End If

        If CheckCol("lstActive") = False Then
            AddCol("tblLeistungen", "lstActive", "BIT ")
            UpdateOnce("Update tblLeistungen set lstActive = 1", False)
        End If
        strCol = "vpaKopfUmfangO2O"

        If CheckCol(strCol) = False Then
            AddCol("tblVerlaufPatient", strCol, "float default 0")
            AddCol("tblVerlaufPatient", "vpaKopfUmfangZirkulaer", "float default 0")
            AddCol("tblVerlaufPatient", "vpaBauchUmfang", "float default 0")
            ' An explicit update to 0 is needed because ALTER TABLE ADD with a DEFAULT on a
            ' nullable column leaves existing rows NULL in SQL Server.
            UpdateOnce("Update tblVerlaufPatient set vpaKopfUmfangO2O = 0, vpaKopfUmfangZirkulaer = 0, vpaBauchumfang = 0", False)
        End If

        strCol = "komShowOnScreen"
        If CheckCol(strCol) = False Then
            Dim table = "tblkommunikation"
            AddCol(table, strCol, "BIT")
            AddCol(table, "komShowOnPrint", "BIT")
            UpdateOnce("Update " & table & " set komShowOnScreen = 0, komShowOnPrint = 0", False)
            ' Only entries with priority 50, 60, 70 or 80 are shown on screen and in print. This
            ' includes the 60 and 80 assigned in the events step.
            UpdateOnce("Update " & table & " set komShowOnScreen = 1, komShowOnPrint = 1 where kompriorität in (50,60,70,80)", False)
            UpdateOnce("DROP VIEW [dbo].[viwPatienten]", False)
            UpdateOnce(My.Resources.create_viewPatienten, False)
        End If

        strCol = "eihID"
        If CheckCol(strCol) = False Then
            Dim fields(2) As String
            Dim table As String = "tblEinheiten"
            fields(0) = "eihID int NOT NULL IDENTITY (1, 1),"
            fields(1) = "eihBezeichnung Varchar(255),"
            fields(2) = "eihFaktor Float Default 1000"
            AddTable(table, fields)
            AddCol("tblRoteListeLight", "rll_eihID", "INT")
            ' Inserts two units that get ids 1 and 2 on the new table. eihFaktor takes its default
            ' of 1000 because it is not given.
            UpdateOnce("insert into tblEinheiten (eihBezeichnung) Values ('mg'), ('IE')", False)
            ' Every existing drug entry is pointed at unit id 1 before the key is added, so the
            ' constraint is satisfied.
            UpdateOnce("Update tblRoteListeLight set rll_eihid = 1", False)
            AddConstraintPK("PK_" & table, table, strCol)
            ' Creates FK__tblRoteListeLight_tblEinheiten from rll_eihID to tblEinheiten(eihID).
            MakeFk(table, "tblRoteListeLight", strCol, "rll")
        End If

        strCol = "begId"
        If CheckCol(strCol) = False Then
            Dim table As String = "tblBeatmungsgeräte"
            ' One marker column guards three related tables: the device list, the ventilation
            ' settings and the colonization records. Each is built from a fresh _TableList.
            _TableList = New List(Of String)
            With _TableList
                .Add(strCol & " int NOT NULL IDENTITY (1, 1),")
                .Add("begName varchar(1000) NULL,")
                .Add("begKommentar varchar(1000) NULL")
            End With
            AddTable(table, _TableList.ToArray)
            AddConstraintPK("PK_" & table, table, strCol)
            ' Seeds seven device names. The first, 'Diverse', gets id 1.
            UpdateOnce("insert into " & table & " (begName) Values ('Diverse'),('Elisée'), ('Legendair'), ('Integra'),('Weinmann'), ('GR Breas'), ('ResMed') ", False)

            strCol = "beaId"
            table = "tblBeatmung"
            _TableList = New List(Of String)
            With _TableList
                .Add(strCol & " int NOT NULL IDENTITY (1, 1),")
                .Add("bea_patId int NOT NULL,")
                .Add("bea_begId int NOT NULL,")
                .Add("beabegNameIfDivers varchar(255) NULL,")
                .Add("beaInvasiv INT Not NULL Default 0,")
                .Add("beaInvasivText varchar(1000) NULL,")
                .Add("beaSchlauchsystem INT NOT NULL,")
                .Add("beaModus varchar(255) NULL,")
                .Add("beaPinsp Float Not NULL Default 0,")
                .Add("beaPEEP Float Not NULL Default 0,")
                .Add("beaFrequenz INT Not NULL Default 0,")
                .Add("beaTinp INT Not NULL Default 0,")
                .Add("beaVtMin Float Not NULL Default 0,")
                .Add("beaDruckTrigger Float Not NULL Default 0,")
                .Add("beaFlowTrigger Float Not NULL Default 0,")
                .Add("beaRampe  INT Not NULL Default 0,")
                .Add("beaSauerstoff  Float Not NULL Default 0,")
                .Add("beaAlarmFrequenzMin INT Not NULL Default 0,")
                .Add("beaAlarmFrequenzMax INT Not NULL Default 0,")
                .Add("beaAlarmPMin Float Not NULL Default 0,")
                .Add("beaAlarmPMax Float Not NULL Default 0,")
                .Add("beaAlarmVtMin Float Not NULL Default 0,")
                .Add("beaAlarmVtMax Float Not NULL Default 0,")
                .Add("beaAlarmSauerstoffMin Float Not NULL Default 0,")
                .Add("beaAlarmSauerstoffMax Float Not NULL Default 0,")
                .Add("beaMoniSättigungsgrenzeMin Float Not NULL Default 0,")
                .Add("beaMoniSättigungsgrenzeMax Float Not NULL Default 0,")
                .Add("beaMoniHerzfrequenzMin Float Not NULL Default 0,")
                .Add("beaMoniHerzfrequenzMax Float Not NULL Default 0,")
                .Add("beaMoniBlutdruckMin Float Not NULL Default 0,")
                .Add("beaMoniBlutdruckMax Float Not NULL Default 0,")
                .Add("beaMoniNotfallEinstellung Varchar(8000) NULL,")
                .Add("beaKanülenName Varchar(1000) NULL,")
                .Add("beaKanülenMarkierung Float Not NULL Default 0,")
                .Add("beaKanülenGröße Varchar(255) NULL Default '0',")
                .Add("beaKanüleGeblockt Float Not NULL Default 0,")
                .Add("beaKanüleUnGeblockt BIT NULL,")
                .Add("beaKanüleCuffDruck Float Not NULL Default 0,")
                .Add("beaIsCoughAssist BIT NULL,")
                .Add("beaCoughName Varchar(1000) NULL ,")
                .Add("beaCoughBetriebsmodus INt Not NULL Default 0,")
                .Add("beaCoughInhale Float Not NULL Default 0,")
                .Add("beaCoughExhale Float Not NULL Default 0,")
                .Add("beaCoughPause Float Not NULL Default 0,")
                .Add("beaCoughInhaleFlow INt Not NULL Default 0,")
                .Add("beaCoughInspirationsDruck Float Not NULL Default 0")
                ' The line before has no trailing comma. AddTable appends a comma to every entry
                ' that lacks one, so the generated column list stays valid.
                .Add("beaCoughExspirationsDruck Float Not NULL Default 0")

            End With
            AddTable(table, _TableList.ToArray)
            AddConstraintPK("PK_" & table, table, strCol)
            MakeFk("tblBeatmungsgeräte", table, "begId", "bea")
            ' Creates FK__tblBeatmung_tblPatienten from bea_patId to tblPatienten(patId).
            MakeFk("tblPatienten", table, "patId", "bea")

            strCol = "kbsId"
            table = "tblKeimBesiedlung"
            _TableList = New List(Of String)
            With _TableList
                .Add(strCol & " int NOT NULL IDENTITY (1, 1),")
                .Add("kbs_beaId int NOT NULL,")
                .Add("kbsDatum  DATETIME NOT NULL,")
                .Add("kbsMRSA BIT NULL,")
                .Add("kbsPseudomonas BIT NULL,")
                .Add("kbsESBL BIT NULL,")
                .Add("kbsDatumResistogramm  DATETIME  NULL,")
                .Add("kbsResistogrammPfad varchar (1000) NULL,")
                .Add("kbsKommentar varchar (1000) NULL")
            End With
            AddTable(table, _TableList.ToArray)
            AddConstraintPK("PK_" & table, table, strCol)
            ' Colonization records hang off a ventilation row through kbs_beaId and
            ' FK__tblKeimBesiedlung_tblBeatmung.
            MakeFk("tblBeatmung", table, "beaId", "kbs")
        End If

        strCol = "erzId"
        If CheckCol(strCol) = False Then
            Dim table As String = "tblErnährungsZugänge"
            _TableList = New List(Of String)
            With _TableList
                .Add(strCol & " int NOT NULL IDENTITY (1, 1),")
                ' This last entry ends with a comma. AddTable removes the final comma before
                ' closing the column list.
                .Add("erzName varchar(1000) NULL,")
            End With
            AddTable(table, _TableList.ToArray)
            AddConstraintPK("PK_" & table, table, strCol)
            UpdateOnce("insert into " & table & " (erzName) Values ('Nasogastralsonde'),('PEG gastral'), ('PEJ'), ('PEG zweischenklig'),('Button'), ('Gastrotube')", False)

            strCol = "erpId"
            table = "tblErnährungsPumpe"
            _TableList = New List(Of String)
            With _TableList
                ' None of these entries end with a comma, except the one for erpSondierung.
                ' AddTable adds the missing commas, so the CREATE TABLE stays well formed.
                .Add(strCol & " int NOT NULL IDENTITY (1, 1)")
                .Add("erp_patId int NOT NULL")
                .Add("erp_erzId int NOT NULL")
                .Add("erp_IsErnärungsPumpe BIT NULL")
                .Add("erpGerätename varchar(1000) NULL")
                .Add("erpSondenname varchar(1000) NULL")
                .Add("erpSondengröße varchar(1000) NULL")
                .Add("erpNahrung varchar(8000) NULL")
                .Add("erpSondierung INT NOT NULL,")
                .Add("erpNahrungsMenge varchar(8000) NULL")
            End With
            AddTable(table, _TableList.ToArray)
            AddConstraintPK("PK_" & table, table, strCol)
            MakeFk("tblErnährungsZugänge", table, "erzId", "erp")
            ' Creates FK__tblErnährungsPumpe_tblPatienten on erp_patId.
            MakeFk("tblPatienten", table, "patId", "erp")
        End If

        strCol = "himId"
        If CheckCol(strCol) = False Then
            Dim table As String = "tblHilfsmittel"
            _TableList = New List(Of String)
            With _TableList
                ' The aid table is wide: each AddHilfsmittel call appends three columns to
                ' _TableList. The table is created only once the list is complete.
                .Add(strCol & " int NOT NULL IDENTITY (1, 1)")
                .Add("him_patId int NOT NULL")
            End With
            ' Way 0 uses the ordered/delivered date pair. For example "Rollstuhl" adds
            ' himRollstuhl, himRollstuhlDatumBeauftragt and himRollstuhlDatumGeliefert.
            AddHilfsmittel("Rollstuhl", 0)
            AddHilfsmittel("Toilettenstuhl", 0)
            AddHilfsmittel("Duschstuhl", 0)
            AddHilfsmittel("Duschliege", 0)
            AddHilfsmittel("Pflegebett", 0)
            AddHilfsmittel("Dekubitusmatratze", 0)
            AddHilfsmittel("Patientenlifter", 0)
            AddHilfsmittel("Badelifter", 0)
            AddHilfsmittel("Autositz", 0)
            _TableList.Add("himKommentarHilfsmittel varchar(8000) NULL")

            ' From here Way 1 uses the from/to date pair, for example himBeatmungsgerätDatumAb and
            ' himBeatmungsgerätDatumBis.
            AddHilfsmittel("Beatmungsgerät", 1)
            AddHilfsmittel("Monitor", 1)
            AddHilfsmittel("Sauerstoff", 1)
            AddHilfsmittel("Cuffassist", 1)
            AddHilfsmittel("Absauggerät", 1)
            ' Extra columns can be put between AddHilfsmittel calls. Column order in the table
            ' follows the order of the calls.
            _TableList.Add("himAbsauggerätIsMobil BIT  NULL")
            AddHilfsmittel("Inhalationsgerät", 1)
            AddHilfsmittel("Aktivbefeuchter", 1)
            AddHilfsmittel("Vagusnervstimulator", 1)
            AddHilfsmittel("Kommunikationshilfe", 1)

            AddHilfsmittel("Orthesen", 1)
            AddHilfsmittel("Hörgeräte", 1)
            AddHilfsmittel("Cochleaimplantate", 1)
            With _TableList
                .Add("himSonstiges varchar(8000) NULL")
                .Add("himKommentarMedizinisch varchar(8000) NULL")
            End With

            AddTable(table, _TableList.ToArray)
            AddConstraintPK("PK_" & table, table, strCol)
            MakeFk("tblPatienten", table, "patId", "him")
        End If

        strCol = "angShowOnTree"
        If CheckCol(strCol) = False Then
            AddCol("tblAngehoerige", strCol, "BIT NULL")
            UpdateOnce("Update tblAngehoerige set angShowOnTree = 0", False)
            ' Adding a relatives column triggers a rebuild of the medication view, again dropping
            ' first.
            UpdateOnce("DROP VIEW [dbo].[viwDauerMedikation]", False)
            UpdateOnce(My.Resources.create_viwDauermedikation, False)
        End If

        strCol = "patExport"
        If CheckCol(strCol) = False Then
            AddCol("tblPatienten", strCol, "BIT")
            UpdateOnce("Update tblPatienten set patExport = 1", False)
        End If
        ' These three NULL cleanups are not guarded and run on every call. They catch rows written
        ' with NULL since the columns were added.
        UpdateOnce("Update tblkommunikation set komShowOnPrint = 0 where komShowOnPrint is Null", False)
        UpdateOnce("Update tblkommunikation set komShowOnScreen = 0 where komShowOnScreen is Null", False)
        UpdateOnce("Update tblDiagnosenInVerordnungen set vdgIstHauptdiagnose = 0 where vdgIstHauptdiagnose is Null", False)

        strCol = "vozPflegeGradBeginn"
        If CheckCol(strCol) = False Then
            AddCol("tblVerordnungsZyklen", strCol, "INT")
            AddCol("tblVerordnungsZyklen", "vozPflegeGradEnde", "INT")
            AddCol("tblVerordnungsZyklen", "vozPflegeGradBeginnBeantragt", "BIT")
            AddCol("tblVerordnungsZyklen", "vozPflegeGradEndeBeantragt", "BIT")
        End If
        Finally
        ' Closes the connection whether the steps finished or threw, so the next caller can open
        ' it again.
        conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Appends three column definitions for one aid to _TableList: a BIT flag and two DATETIME
    ''' columns. Way 1 selects the from/to date names, and any other value keeps the
    ''' ordered/delivered names.
    ''' </summary>
    Private Sub AddHilfsmittel(ByVal Mittel As String, ByVal Way As Integer)
        Dim s1 = "DatumBeauftragt"
        Dim s2 = "DatumGeliefert"
        If Way = 1 Then
            s1 = "DatumAb"
            s2 = "DatumBis"
        End If
        With _TableList
            ' This entry has no trailing comma, but AddTable adds one.
            .Add("him" & Mittel & " BIT  NULL")
            .Add("him" & Mittel & s1 & " DATETIME  NULL,")
            .Add("him" & Mittel & s2 & " DATETIME  NULL,")
        End With
    End Sub
    ''' <summary>
    ''' Reduces each symptom-evaluation score on rows linked to a voiid to a 0/1 flag. Any positive
    ''' value becomes 1, and 0 or less stays as is. For example a score of 3 becomes 1. All changes
    ''' are sent in one SubmitChanges.
    ''' </summary>
    Private Sub ClearVerordnung()
        Dim pdc As New PersonenDataContext
        ' Selects rows whose ksg_voiid is set, meaning non-zero or not NULL.
        Dim sevs As IQueryable(Of tblSymptomeEvaluation) = From se As tblSymptomeEvaluation In pdc.tblSymptomeEvaluation Where se.ksg_voiid <> 0 Or se.ksg_voiid Is Nothing = False
        For Each sev As tblSymptomeEvaluation In sevs
            If sev.ksgEthikKonflikte > 0 Then sev.ksgEthikKonflikte = 1
            If sev.ksgGastroSymptomatik > 0 Then sev.ksgGastroSymptomatik = 1
            If sev.ksgKrisePatient > 0 Then sev.ksgKrisePatient = 1
            If sev.ksgNeuroPsychoSymptomatik > 0 Then sev.ksgNeuroPsychoSymptomatik = 1
            If sev.ksgRespiratKardialSymptomatik > 0 Then sev.ksgRespiratKardialSymptomatik = 1
            If sev.ksgSchmerzSymptomatik > 0 Then sev.ksgSchmerzSymptomatik = 1
            If sev.ksgSonstigeSymptomatik > 0 Then sev.ksgSonstigeSymptomatik = 1
            If sev.ksgsozialRechtlProbleme > 0 Then sev.ksgsozialRechtlProbleme = 1
            If sev.ksgUlzerWundenTumore > 0 Then sev.ksgUlzerWundenTumore = 1
            If sev.ksgUnterstBezugssystem > 0 Then sev.ksgUnterstBezugssystem = 1
            If sev.ksgUroGenitalSymptomatik > 0 Then sev.ksgUroGenitalSymptomatik = 1
        Next
        pdc.SubmitChanges()
    End Sub
    ''' <summary>
    ''' Returns True when a column with this name exists in any table of the database named
    ''' DataBaseName. The table is not checked, so marker columns must have names unique across the
    ''' schema. On error it shows a message and returns False, so callers then attempt the add,
    ''' which AddCol's own check keeps harmless.
    ''' </summary>
    Public Function CheckCol(ByVal col As String) As Boolean
        Dim erg As Boolean = False
        Dim strSQL As String = "Select Count(Column_Name)From " & DataBaseName & ".INFORMATION_SCHEMA.COLUMNS where Column_Name = @col "
        Dim sqlcmd As New SqlCommand(strSQL, conn)
        ' The column name is passed as a parameter, and Nothing becomes an empty string.
        sqlcmd.Parameters.AddWithValue("@col", If(col, ""))
        Try
            If conn.State <> ConnectionState.Open Then conn.Open()
            erg = CInt(sqlcmd.ExecuteScalar) > 0
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Prüfen von Spalte " & col & vbCrLf & "(" & strSQL & "): " & vbCrLf & ex.Message)
        End Try
        Return erg
    End Function
    ''' <summary>
    ''' Runs the given SQL as is and returns the first column of the first row as a string. On any
    ''' error it shows the SQL with the message and returns an empty string.
    ''' </summary>
    Public Function GetDatabaseValue(ByVal SQL As String) As String
        Dim erg As String = ""
        Dim sqlcmd As New SqlCommand(SQL, conn)
        Try
            If conn.State <> ConnectionState.Open Then conn.Open()
            erg = sqlcmd.ExecuteScalar
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler bei:  " & SQL & vbCrLf & ex.Message)
        End Try
        Return erg
    End Function
    ''' <summary>
    ''' Adds a column unless a column with the same name exists anywhere in the database. Like
    ''' CheckCol, the existence test does not filter by table. It does not open conn itself, so the
    ''' connection must already be open, as it is inside AddNewColumns.
    ''' </summary>
    Public Sub AddCol(ByVal table As String, ByVal col As String, ByVal type As String)
        Dim strSQL As String = "If Not exists (Select * from  INFORMATION_SCHEMA.COLUMNS where Column_Name = '%%COLUMN%%') "
        strSQL = strSQL & " begin " & vbTab & "Alter Table %%TABLE%% " & vbTab & "ADD %%COLUMN%% %%TYPE%% END"
        ' The placeholders are replaced as plain text, so table, column and type go into the SQL
        ' unquoted. For example ("tblX", "colY", "INT NULL") yields IF NOT EXISTS … ALTER TABLE
        ' tblX ADD colY INT NULL END.
        strSQL = strSQL.Replace("%%TABLE%%", table)
        strSQL = strSQL.Replace("%%COLUMN%%", col)
        strSQL = strSQL.Replace("%%TYPE%%", type)

        Dim sqlcmd As New SqlCommand(strSQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Einfügen von Spalte " & col & "(" & strSQL & ")" & vbCrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Replaces a view in two statements: drop it if INFORMATION_SCHEMA.VIEWS lists it, then CREATE
    ''' VIEW with the given body. If the drop fails the create is skipped. The error message quotes
    ''' only the drop statement.
    ''' </summary>
    Public Sub AddView(ByVal ViewName As String, ByVal SQL As String)
        Dim strSQL As String = "If exists  (select TABLE_NAME  from INFORMATION_SCHEMA.VIEWS where TABLE_NAME = '%%VIEW%%') drop VIEW %%VIEW%% "
        Dim strSQL2 As String = "CREATE VIEW %%VIEW%% AS " & SQL
        strSQL = strSQL.Replace("%%VIEW%%", ViewName)
        strSQL2 = strSQL2.Replace("%%VIEW%%", ViewName)
        Dim sqlcmd As New SqlCommand(strSQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
            sqlcmd = New SqlCommand(strSQL2, conn)
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Einfügen vom View " & ViewName & "(" & strSQL & ")")
        End Try
    End Sub
    ''' <summary>
    ''' Adds a clustered primary key on one column. It is skipped when a constraint with the same
    ''' name already exists, so repeated calls are harmless only while the name stays the same.
    ''' </summary>
    Public Sub AddConstraintPK(ByVal CName As String, ByVal Table As String, ByVal Field As String)
        Dim strSQL As String = "If Not exists (Select * from  INFORMATION_SCHEMA.TABLE_CONSTRAINTS where CONSTRAINT_NAME = '%%CNAME%%') "
        strSQL = strSQL & " begin " & vbTab & "Alter Table %%TABLE%% " & vbTab & "ADD CONSTRAINT %%CNAME%% PRIMARY KEY CLUSTERED (%%FIELD%%) WITH "
        strSQL = strSQL & " ( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) END"
        strSQL = strSQL.Replace("%%CNAME%%", CName)
        strSQL = strSQL.Replace("%%TABLE%%", Table)
        strSQL = strSQL.Replace("%%FIELD%%", Field)
        Dim sqlcmd As New SqlCommand(strSQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Einfügen vom Primary Key " & CName & "(" & strSQL & ")")
        End Try
    End Sub
    ''' <summary>
    ''' Adds a foreign key from ChildTable(ChildID) to ParentTable(ParentID), skipped when the
    ''' constraint name already exists. SQL Server rejects it if existing child values have no
    ''' parent row, which is why seeding usually comes first.
    ''' </summary>
    Public Sub AddConstraintFK(ByVal CName As String, ByVal ParentTable As String, ByVal ChildTable As String, ByVal ParentID As String, ByVal ChildID As String)
        Dim strSQL As String = "If Not exists (Select * from  INFORMATION_SCHEMA.TABLE_CONSTRAINTS where CONSTRAINT_NAME = '%%CNAME%%') "
        strSQL = strSQL & " begin " & vbTab & "Alter Table %%CHILDTABLE%% " & vbTab & "ADD CONSTRAINT %%CNAME%% FOREIGN KEY (%%CHILDID%%) REFERENCES %%PARENTTABLE%% (%%PARENTID%%) END"
        strSQL = strSQL.Replace("%%CNAME%%", CName)
        strSQL = strSQL.Replace("%%PARENTTABLE%%", ParentTable)
        strSQL = strSQL.Replace("%%CHILDTABLE%%", ChildTable)
        strSQL = strSQL.Replace("%%PARENTID%%", ParentID)
        strSQL = strSQL.Replace("%%CHILDID%%", ChildID)
        Dim sqlcmd As New SqlCommand(strSQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Einfügen vom Constraint " & CName & "(" & strSQL & ")")
        End Try
    End Sub
    ''' <summary>
    ''' Adds a named DEFAULT constraint and, in the same batch, sets every existing row of the field
    ''' to that value. Both happen only when sysobjects has no object with that name. Value is
    ''' inserted literally, so string defaults must include their own quotes.
    ''' </summary>
    Public Sub AddConstraintDefault(ByVal CName As String, ByVal Table As String, ByVal Value As String, ByVal Field As String)
        Dim strSQL As String = "If Not exists (Select * from  sysobjects where name = '%%CNAME%%') "
        strSQL = strSQL & " begin " & vbTab & "Alter Table %%Table%% " & vbTab & "ADD CONSTRAINT %%CNAME%% DEFAULT %%Value%% For %%Field%%  Update %%Table%% set %%Field%% = %%Value%% END"
        strSQL = strSQL.Replace("%%CNAME%%", CName)
        strSQL = strSQL.Replace("%%Table%%", Table)
        strSQL = strSQL.Replace("%%Value%%", Value)
        strSQL = strSQL.Replace("%%Field%%", Field)
        Dim sqlcmd As New SqlCommand(strSQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Einfügen vom Default " & CName & "(" & strSQL & ")")
        End Try
    End Sub
    ''' <summary>
    ''' Creates the table only when INFORMATION_SCHEMA.TABLES does not list it. It never alters an
    ''' existing table, so later column changes need AddCol.
    ''' </summary>
    Public Sub AddTable(ByVal TableName As String, ByVal Fields() As String)
        Dim strSQL As String = "If not exists  (select TABLE_NAME  from INFORMATION_SCHEMA.TABLES where TABLE_NAME = '%%TableName%%') "
        strSQL = strSQL & "begin CREATE TABLE %%TableName%% ("
        For Each field As String In Fields
            ' Nothing entries, such as unassigned array slots, are skipped.
            If field Is Nothing Then Continue For
            ' Every entry is given a trailing comma and the last comma is removed afterwards, so
            ' callers may add commas or leave them out. For example {"a int", "b int,"} becomes "a
            ' int,b int".
            If field.Last <> "," Then field = field & ","
            strSQL = strSQL & field
        Next
        If strSQL.Last = "," Then strSQL = strSQL.Substring(0, strSQL.Length - 1)
        strSQL = strSQL & ") end"
        strSQL = strSQL.Replace("%%TableName%%", TableName)
        ' Unlike AddCol, this helper opens the connection itself when it is not open.
        If conn.State <> ConnectionState.Open Then conn.Open()
        Dim sqlcmd As New SqlCommand(strSQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Einfügen vom Table " & TableName & "(" & strSQL & ")")
        End Try
    End Sub
    ''' <summary>
    ''' List wrapper around AddTable with the same comma handling.
    ''' </summary>
    Public Sub AddListTable(ByVal TableName As String, ByVal Fields As List(Of String))
        Dim Felder() As String = Fields.ToArray
        AddTable(TableName, Felder)
    End Sub
    ''' <summary>
    ''' Get-or-create for a parameter row keyed by parBereich and parName. An existing row is
    ''' returned as stored and the passed values are ignored. Otherwise parm is inserted with
    ''' parVisible defaulting to True and returned.
    ''' </summary>
    Public Function CheckDefaultParameters(ByVal parm As tblParameter) As tblParameter

        With parm
            Dim pdc As New PersonenDataContext
            Dim lngParms As IQueryable(Of tblParameter) = From p As tblParameter In pdc.tblParameter _
               Where p.parBereich = parm.parBereich And p.parName = parm.parName

            ' The returned row belongs to a data context local to this call, not to the caller's
            ' context.
            If lngParms.Count > 0 Then Return lngParms.First
            If .parVisible Is Nothing = True Then .parVisible = True
            pdc.tblParameter.InsertOnSubmit(parm)
            pdc.SubmitChanges()
            Return parm
        End With
    End Function
    ''' <summary>
    ''' Upsert by parBereich and parName. It copies the name, area, default and the bool, float, int
    ''' and four string values onto the stored row, or onto a new one. Fields not listed, such as
    ''' parVisible and parBeschreibung, are not copied.
    ''' </summary>
    Public Sub SetDefaultParameters(ByVal parm As tblParameter)
        With parm
            Dim pdc As New PersonenDataContext
            Dim lngParms As IQueryable(Of tblParameter) = From p As tblParameter In pdc.tblParameter _
               Where p.parBereich = parm.parBereich And p.parName = parm.parName
            Dim ICDParm As tblParameter = lngParms.FirstOrDefault
            If lngParms.Count > 0 Then
                ICDParm = lngParms.FirstOrDefault
            Else
                ICDParm = New tblParameter
                pdc.tblParameter.InsertOnSubmit(ICDParm)
            End If

            With parm
                ICDParm.parName = .parName
                ICDParm.parBereich = .parBereich
                ICDParm.parbool1 = .parbool1
                ICDParm.parbool2 = .parbool2
                ICDParm.parDefault = .parDefault
                ICDParm.parfloat1 = .parfloat1
                ICDParm.parfloat2 = .parfloat2
                ICDParm.parint1 = .parint1
                ICDParm.parint2 = .parint2
                ICDParm.parStringValue1 = .parStringValue1
                ICDParm.parStringValue2 = .parStringValue2
                ICDParm.parStringValue3 = .parStringValue3
                ICDParm.parStringValue4 = .parStringValue4
            End With

            pdc.SubmitChanges()

        End With
    End Sub
    ''' <summary>
    ''' Returns True when a parameter row with the same parBereich and parName exists. No other
    ''' field is compared.
    ''' </summary>
    Public Function CheckICDNummer(ByVal parm As tblParameter) As Boolean
        With parm
            Dim pdc As New PersonenDataContext
            Dim lngParms As IQueryable(Of tblParameter) = From p As tblParameter In pdc.tblParameter _
               Where p.parBereich = .parBereich And p.parName = .parName
            If lngParms.Count > 0 Then Return True
            Return False
        End With
    End Function
    ''' <summary>
    ''' Compares the stored schema version with the program's DBVersion. The first call inserts the
    ''' SYSTEM/DBVERSION row with the current version, user and download path, through
    ''' CheckDefaultParameters. If the stored version is greater, it takes the stored path into
    ''' VersionURL, warns the user and returns False. Otherwise it returns True.
    ''' </summary>
    Public Function CheckDBVersion() As Boolean

        Dim DBParm As New tblParameter
        Dim Erg As Boolean = True
        With DBParm
            .parBereich = "SYSTEM"
            .parName = "DBVERSION"
            .parBeschreibung = "In Text1 steht die momentane Installationsversion, die notwendig ist, um sich mit pallicare.net zu verbinden."
            .parStringValue1 = DBVersion
            .parStringValue2 = PallicareUser.UserName
            .parStringValue3 = VersionURL
        End With
        DBParm = CheckDefaultParameters(DBParm)
        If DBParm.parStringValue1 > DBVersion Then
            VersionURL = DBParm.parStringValue3
            ' The warning names the user stored in parStringValue2, who raised the version last.
            msg(dradedor.ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Es tut pallicare.net sehr leid, Ihre Programmversion ist veraltet, " & DBParm.parStringValue2 & " hat durch ein Update die Datenbankstruktur verändert. Bitte laden sie dieses Update unter" & vbCrLf & "http://www.updates.example/setup/" & VersionURL & vbCrLf & " ebenfalls, da Sie sonst unvollständige und fehlerhafte Daten erzeugen.")
            Erg = False
        End If
        Return Erg
    End Function
    ''' <summary>
    ''' Raises the stored version when DBVersion is greater, recording the current user and
    ''' VersionURL. It does nothing when the row is missing, so CheckDBVersion, which creates the
    ''' row, has to have run first.
    ''' </summary>
    Public Sub SetDBVersion()

        Dim pdc As New PersonenDataContext
        Dim parms As IQueryable(Of tblParameter) = From p As tblParameter In pdc.tblParameter _
           Where p.parBereich = "SYSTEM" And p.parName = "DBVERSION"
        If parms.Count > 0 Then
            Dim parm As tblParameter = parms.First
            If DBVersion > parm.parStringValue1 Then
                parm.parStringValue1 = DBVersion
                parm.parStringValue2 = PallicareUser.UserName
                parm.parStringValue3 = VersionURL
                pdc.SubmitChanges()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs a non-query statement each time it is called. The run-once behaviour comes only from
    ''' the CheckCol guards around the calls. With silent True a failure is ignored; otherwise a
    ''' message shows the SQL. Needs conn already open.
    ''' </summary>
    Public Sub UpdateOnce(ByVal SQL As String, Optional ByVal silent As Boolean = False)
        Dim sqlcmd As New SqlCommand(SQL, conn)
        Try
            sqlcmd.ExecuteNonQuery()
        Catch ex As System.Exception
            If silent = False Then msg(dradedor.ahoTools.DialogArt.Systeminformation, "Fehler beim Ausführen von " & SQL)
        End Try
    End Sub
    ''' <summary>
    ''' Logs the exception text, current user, time and optional SQL to tblErrortracking, but only
    ''' while ErrorTracking is True. That table is created by AddNewColumns, so logging needs that
    ''' step done first.
    ''' </summary>
    Public Sub WriteException(ByVal ex As Exception, Optional ByVal SQL As String = "")
        If ErrorTracking = True Then
            Dim pdc As New PersonenDataContext
            Dim errt = New tblErrortracking
            errt.etrDate = Now
            errt.etrUser = PallicareUser.UserName
            errt.etrSQL = SQL
            errt.etrText = ex.Message
            pdc.tblErrortracking.InsertOnSubmit(errt)
            pdc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Builds a foreign key whose child column is fk_prefix &amp; "_" &amp; pk. For example
    ''' ("tblMitarbeiter", "tblFallMitarbeiter", "mitid", "fmi") creates
    ''' FK__tblFallMitarbeiter_tblMitarbeiter from fmi_mitid to tblMitarbeiter(mitid).
    ''' </summary>
    Private Sub MakeFk(ByVal PK_Table As String, ByVal FK_Table As String, ByVal pk As String, ByVal fk_prefix As String)
        AddConstraintFK("FK__" & FK_Table & "_" & PK_Table, PK_Table, FK_Table, pk, fk_prefix & "_" & pk)

    End Sub
End Module
