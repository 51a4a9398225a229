' Holds the program-wide state and fills it at startup: the logged-in user, one shared
' SqlConnection, the home address, default IDs, prescription rules, the staff list and many
' settings read from the parameter table. InitDefaults sets the order: login, connection string,
' version check, opening the connection, then the four loaders while it is open, then
' AddEnvironment after it is closed. AddEnvironment repeats one pattern per setting: build a
' tblParameter with area, name, description and fallback values, pass it to
' CheckDefaultParameters, and copy fields of the returned object into the globals. The loaders
' share the module-level DataTable dt. The remaining helpers read these globals or query the
' database on demand.
Imports System.IO
Imports System.Data.SqlClient
Imports ahoTools.ahoAuth
Imports System.Data.Sql
Imports System.Security.Cryptography

Module module_main
    Public ErrorControlsCollection As Collection
    ''' <summary>
    ''' ANSI entry point of the Windows networking API that writes the remote name of a mapped local
    ''' drive into the caller's buffer. Drive2UNC passes a 260-character buffer and its length by
    ''' reference.
    ''' </summary>
    Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer


    Public DBVersion As String = "002.00"
    Public VersionURL As String = "version203"
    ''' <summary>
    ''' Filled from the opened connection in InitDefaults. AddEnvironment builds the fallback of
    ''' SYSTEM/AU from its lowercased form, so it must be set before AddEnvironment runs.
    ''' </summary>
    Public DataBaseName As String = ""
    Public ServerName As String = ""
    ''' <summary>
    ''' Copied from the first logical value of SYSTEM/ERRORTRACKING in AddEnvironment.
    ''' </summary>
    Public ErrorTracking As Boolean

    Enum ShowCommunication
        Nirgends
        ImProgramm
        ImAusdruck
        Immer
    End Enum

    Enum JuristischerStatusDesAngehoerigen
        ohne
        Vollmacht
        Betreuer
    End Enum
    Enum PflegeStatusDesAngehoerigen
        ohne
        Grundpflege
        Behandlungspflege
    End Enum

    ''' <summary>
    ''' States handled by SetToolStripButtons, each mapping to a fixed set of enabled buttons.
    ''' </summary>
    Enum ButtonState
        Normal
        Locked
        NewRecord
        Locked_NewPossible
    End Enum

    ''' <summary>
    ''' The explicit numbers 1 to 10 are the values stored in the first integer of
    ''' SYSTEM/HAUTBERECHNUNGSFORMEL. AddEnvironment assigns that integer directly to
    ''' Defaults.HautOberflächenBerechnungsFormel, with 5 (Boyd) as fallback.
    ''' </summary>
    Enum HautOberflächenBerechnungsart
        Mosteller = 1
        Haycock = 2
        Dubois = 3
        Gehan_George = 4
        Boyd = 5
        Fujimoto = 6
        Takahira = 7
        MostellerOriginal = 8
        BoydOriginal = 9
        Schlich = 10
    End Enum

    Public Const panel2_frame_width = 15 'breite der rahmenelemente (obere may, untere may, linke max for frames)
    ''' <summary>
    ''' Starting values only. InitDefaults overwrites ID, staff ID, name, password and admin flag
    ''' from the login dialog, and AddEnvironment sets UserIstArzt.
    ''' </summary>
    Public PallicareUser As New UserStruktur With {.UserID = "sapv_user", .UserMitarbeiterID = 4, .UserName = "test"}
    Public id_Heimatadresse As Integer
    Public Structure UserStruktur
        Public UserID As String
        Public UserMitarbeiterID As Integer
        Public UserName As String
        Public UserPWD As String
        Public UserIstArzt As Boolean
        Public UserIstAdmin As Boolean
    End Structure

    ''' <summary>
    ''' Get_DefaultIDs fills the DEFAULTIDS fields and AddEnvironment fills the rest. AddEnvironment
    ''' also overwrites stvid afterwards.
    ''' </summary>
    Public Defaults As New DefaultStructure
    Public Structure DefaultStructure
        Public lndid As Integer
        Public adaid As Integer
        Public anrid As Integer
        Public kstid As Integer
        Public stvid As Integer
        Public lstID_TeamBesprechung As Integer
        Public GeburtsdatumPatient As String
        Public GeburtsdatumMitarbeiter As String
        Public IstSAPPV As Boolean
        Public DruckeSummeInLeistungsnachweis As Boolean
        Public LeistungsNachweiMarginLeft As Integer
        Public LeistungsNachweiMarginTop As Integer
        Public MaximumGelesen As Integer
        Public Zeitplan As String
        Public TimerIntervall As Integer
        Public IstSicherungAktiv As Boolean
        Public Sicherungspfad As String
        Public SicherungsWarnPeriode As Integer
        Public DokumentenPfad As String
        Public ReportPfad As String
        Public ReportPfadVerwenden As Boolean
        Public Dokumentunterodner As String
        Public Verlaufstage_Aktuell As Integer
        Public EinzelVerordnungenAndrucken As Boolean
        Public AlleFachdiensteAndrucken As Boolean
        Public KommentarUpps As String
        Public HautOberflächenBerechnungsFormel As HautOberflächenBerechnungsart
        Public FallStatistikDrucken As Boolean
        Public PrioHandy As Integer
        Public PrioTel As Integer
        Public PrioFax As Integer
        Public PrioEmail As Integer
        Public DeckblattInfoText As String
        Public Arztbriefvorlagenpfad As String
        Public IDSono As Integer
        Public IDPunktion As Integer
        Public ArbeitStart As String
        Public ArbeitEnde As String
        Public IstArbeitszeitPrüfung As Boolean
        Public ShowLeistungsFenster As Boolean
    End Structure

    ''' <summary>
    ''' Cached home address. Get_Heimatadresse queries only while id is 0, so once an address has
    ''' loaded it is not read again during the session.
    ''' </summary>
    Public Heimatadresse As New Adresse
    Public Structure Adresse
        Public id As Integer
        Public Name1 As String
        Public Name2 As String
        Public Name3 As String
        Public Strasse As String
        Public PLZ As String
        Public Ort As String
        Public ArztNummer As String
        Public Betriebsstaettennummer As String
        Public Institutskennzeichen As String
        Public LEGS As String
        Public Ansprechpartner As String
        Public RufbereitschaftTelefon As String
    End Structure
    ''' <summary>
    ''' Set when opening the connection in InitDefaults fails. Startup continues after the message
    ''' anyway.
    ''' </summary>
    Public ErrorOpeningDB As Boolean = False

    ''' <summary>
    ''' Shared by every loader in this module. Each loader replaces it with a new table before
    ''' filling, so it holds only the result of the latest query.
    ''' </summary>
    Private dt As DataTable
    ''' <summary>
    ''' Set to True at the end of InitDefaults, after AddEnvironment has run.
    ''' </summary>
    Private DefaultsSet As Boolean = False

    ''' <summary>
    ''' Filled by GetAssessmentTrackBar from the SYSTEM/ASS_TRACKBAR parameter row.
    ''' </summary>
    Public AssessmentTrackbar As tbAssStructure
    Public Structure tbAssStructure
        Public Wertestring As String
        Public Delimiter As String
        Public Minimum As Integer
        Public Maximum As Integer
        Public Faktor As Double
    End Structure

    ''' <summary>
    ''' TageKHArzt, TageVertragsarzt, MaximaleAnzahlVerordnungen and Pruefen come from
    ''' SYSTEM/VERORDNUNG in GetVerordnungsregeln. The two traffic-light day counts come from
    ''' SYSTEM/VERORDNUNG_2 in AddEnvironment.
    ''' </summary>
    Public Verordnungsregeln As Verordnungsregel_Struktur
    Public Structure Verordnungsregel_Struktur
        Public TageKHArzt As Integer
        Public TageVertragsarzt As Integer
        Public MaximaleAnzahlVerordnungen As Integer
        Public Pruefen As Boolean
        Public TageAmpelGelb As Integer
        Public TageAmpelRot As Integer
    End Structure
    ''' <summary>
    ''' IDs of the doctor and nursing work areas, the home place of death and the phone service.
    ''' AddEnvironment reads them from SYSTEM parameters with fallbacks 1, 2, 1 and 147.
    ''' </summary>
    Public SystemIDs As New SystemIDStructure
    Public Structure SystemIDStructure
        Public ArztKennung As Integer
        Public PflegeKennung As Integer
        Public ZuHauseSterbeOrt As Integer
        Public TelefonatLeistung As Integer
    End Structure
    ''' <summary>
    ''' InitMitarbeiter appends to this list without clearing it, so calling it twice lists each
    ''' staff member twice.
    ''' </summary>
    Public MitarbeiterListe As List(Of Mitarbeiter) = New List(Of Mitarbeiter)
    ''' <summary>
    ''' Single connection shared by the ADO.NET loaders. InitDefaults sets its connection string,
    ''' opens it before the loaders and closes it after them.
    ''' </summary>
    Public conn As New SqlConnection
    ''' <summary>
    ''' Holds the decrypted user and password of SYSTEM/AU, filled in AddEnvironment. IsAdminUser
    ''' reads the stored value again instead of using this copy.
    ''' </summary>
    Public AdminUser As New Administrator
    Public Structure Administrator
        Public user As String
        Public pwd As String
        Public LoggedIn As Boolean
    End Structure

    Public IsDebug As Boolean = False
    ''' <summary>
    ''' Copied from the first logical value of SYSTEM/PUMPEOHNEANZEIGE in AddEnvironment.
    ''' </summary>
    Public PumpenOhneDatumAnzeigen As Boolean = False
    Public Sub Login()

    End Sub
    Public Sub Change_Kennwort(ByVal Kennwort As String)

    End Sub

    ''' <summary>
    ''' Startup sequence, and its order matters. CheckDBVersion needs the connection string, the
    ''' loaders need the open connection, and AddEnvironment needs DataBaseName read from that
    ''' connection. A failed login or a failed version check ends the process with End.
    ''' </summary>
    Sub InitDefaults()
        Dim iLogin As New FLogin
        ' Both branches assign False, so IsDebug stays False here and the login dialog below is
        ' shown.
        If My.Computer.Name = "dev-laptop.example" Or My.Computer.Name = "devbox.example" Then
            IsDebug = False
        Else
            IsDebug = False
        End If
        If IsDebug Then
            iLogin.CheckLogin("devbox.example\SQLEXPRESS", "devuser", "test")
        Else
            iLogin.ShowDialog()
        End If
        ' End stops the whole application at once when the login was cancelled or rejected. No
        ' later startup step runs.
        If Not iLogin.LoginOK Then
            End
        End If
        With PallicareUser
            .UserID = iLogin.Anmeldung
            .UserMitarbeiterID = iLogin.mitid
            .UserName = iLogin.UserName
            .UserPWD = iLogin.Kennwort
            .UserIstAdmin = iLogin.IstAdmin
        End With

        ' The connection string comes from the application settings, not from the login dialog.
        ' The login values only fill PallicareUser.
        conn.ConnectionString = My.Settings.pallicareConnectionString


        ' The version check runs before the connection is opened here. If it returns False, the
        ' application ends.
        If Not CheckDBVersion() Then End

        Try
            ' Opened once so the four loaders below share one open connection. DataBaseName and
            ' ServerName are read from it for later use.
            If conn.State <> ConnectionState.Open Then conn.Open()
            DataBaseName = conn.Database
            ServerName = conn.DataSource

        Catch ex As Exception
            ' Startup continues after a failure, and the loaders still run. SqlDataAdapter.Fill
            ' opens a closed connection itself, so each loader tries the connection again on its
            ' own.
            ErrorOpeningDB = True
            MsgBox("Keine Verbindung " & conn.ConnectionString, MsgBoxStyle.Critical, Nothing)
        End Try
        Get_DefaultIDs()
        Get_Heimatadresse()
        GetVerordnungsregeln()
        InitMitarbeiter()

        ' Closed before AddNewColumns, SetDBVersion and AddEnvironment, so these start with a
        ' closed shared connection.
        conn.Close()
        AddNewColumns()
        SetDBVersion()
        AddEnvironment()
        DefaultsSet = True

        ' Runs after AddEnvironment has handled the same SYSTEM/DOKUMENTENPFAD row. Here only the
        ' first logical value of the returned object is examined, and MergeBetreuung is called
        ' while it is False.
        Dim tblpar As New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "DOKUMENTENPFAD"
        tblpar.parVisible = False
        tblpar = CheckDefaultParameters(tblpar)
        If tblpar.parbool1 = False Then MergeBetreuung(tblpar)
    End Sub
    ''' <summary>
    ''' Loads the home address once. The parameter row SYSTEM/Heimadresse holds in its first integer
    ''' the ID of the own specialist service, which is joined to its person and title. A second
    ''' query on that person's communication entries supplies the on-call number. Returns the cached
    ''' structure whether or not loading succeeded. An error in the first fill ends the application,
    ''' while later errors only show a message.
    ''' </summary>
    Function Get_Heimatadresse()
        If Heimatadresse.id = 0 Then
            ' A person without a title (per_titid null) matches every title row and so yields
            ' several rows. That is why only Rows(0) is read, and the title is applied only when
            ' per_titid is above 0.
            Dim cmd As New SqlCommand("Select tblpersonen.*, tblfachdienste.*,tbltitel.* from tblparameter,tblpersonen,tblfachdienste,tbltitel where fdi_perid = perid and (per_titid = titid or per_titid is null)  and parbereich = 'SYSTEM' and parName ='Heimadresse' and parint1 = fdiid", conn)
            Dim da As New SqlDataAdapter(cmd)
            dt = New DataTable("tblpersonen")
            ' When the shared connection is closed, the table is filled with an explicit open and
            ' close. The Try below then fills it again.
            If conn.State <> ConnectionState.Open Then
                conn.Open() : dt = New DataTable("tblpersonen") : da.Fill(dt) : conn.Close()
            End If

            Try
                da.Fill(dt)
            Catch ex As Exception
                ' A failed query here ends the whole application after the message, not just this
                ' call.
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, ex.Message & vbNewLine & "Die Anwednung wird aus Sicherheitsgründen geschlossen")
                End
            End Try
            Try
                If dt.Rows.Count > 0 Then
                    With Heimatadresse
                        .id = dt.Rows(0)("fdiid")
                        ' Prefixing "" turns a DBNull column into an empty string instead of
                        ' raising a cast error.
                        .Name1 = "" & dt.Rows(0)("pername1")
                        .Name2 = "" & dt.Rows(0)("pername2")
                        .Name3 = "" & dt.Rows(0)("pername3")
                        Dim tit = "" & dt.Rows(0)("titname")

                        ' 0 & value turns DBNull into "0" and 5 into "05", so CInt yields 0 or 5.
                        ' The title goes in front of Name3 only for a positive ID and a non-empty
                        ' title name, e.g. title "Dr." and Name3 "X" give "Dr. X".
                        If CInt(0 & dt.Rows(0)("per_titid")) > 0 AndAlso tit.Length > 0 Then
                            .Name3 = tit & " " & .Name3
                        End If
                        ' The contact person equals Name3, including any title prefix added just
                        ' above.
                        .Ansprechpartner = .Name3
                        .Ort = "" & dt.Rows(0)("perort")
                        .PLZ = "" & dt.Rows(0)("perplz")
                        .Strasse = "" & dt.Rows(0)("perstr")
                        .ArztNummer = "" & dt.Rows(0)("fdiArztNr")
                        .LEGS = "" & dt.Rows(0)("fdiLEGS")
                        .Betriebsstaettennummer = "" & dt.Rows(0)("fdiBetriebsstaettenNr")
                        .Institutskennzeichen = "" & dt.Rows(0)("fdiInstKZ")
                        ' Takes the first communication entry of the same person whose type
                        ' contains "Rufbereit". @fdiid carries the service ID just read.
                        cmd = New SqlCommand("Select komeintrag from tblFachdienste inner join tblpersonen on fdi_perid = perid inner join tblKommunikation on kom_perid = perid where fdiid = @fdiid and  komtyp like '%Rufbereit%'", conn)
                        cmd.Parameters.AddWithValue("@fdiid", .id)
                        da = New SqlDataAdapter(cmd)
                        dt = New DataTable("tblKommunikation")

                        If conn.State <> ConnectionState.Open Then
                            conn.Open() : dt = New DataTable("tblpersonen") : da.Fill(dt) : conn.Close()
                        Else
                            dt = New DataTable("tblpersonen") : da.Fill(dt)
                        End If
                        If dt.Rows.Count > 0 Then
                            ' When several entries match, the first returned row is used. A DBNull
                            ' entry cannot be assigned to the string and lands in the outer Catch.
                            .RufbereitschaftTelefon = dt.Rows(0)("komeintrag")
                        Else
                            ' Without a matching entry, the field holds an instruction text
                            ' instead of a phone number.
                            .RufbereitschaftTelefon = "bitte Kommunikationsart <Rufbereitschaft> in der eigenen Adresse anlegen!"
                        End If
                    End With
                Else
                    ' No row means the parameter's ID matches no specialist service. id stays 0,
                    ' so the next call queries again.
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, "Fehler beim Lesen derHausadresse!" & vbNewLine & _
                                 "Bitte überprüfen Sie die Hausadresse, die dort eingetragene ID muss Ihrer Adresse entsprechen. ")
                End If

            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, "Fehler beim Lesen der Hausadresse!" & vbNewLine & ex.Message)
            End Try
        End If
        ' Returned as Object because the function declares no type. Callers receive a copy of the
        ' structure.
        Return Heimatadresse
    End Function
    ''' <summary>
    ''' Copies DEFAULTIDS parameter rows into Defaults by name: parName selects the field, and
    ''' parInt1 or parStringValue1 supplies the value. Names not listed are ignored. Only
    ''' lstID_TeamBesprechung is reset first, so it is 0 when its row is missing, while the other
    ''' fields keep their previous values.
    ''' </summary>
    Sub Get_DefaultIDs()
        Dim cmd As New SqlCommand("Select * from tblparameter where parbereich = 'DEFAULTIDS'", conn)
        Dim da As New SqlDataAdapter(cmd)

        dt = New DataTable("tblparameter")
        ' Fill opens and closes the shared connection itself if it is closed.
        da.Fill(dt)
        With Defaults
            .lstID_TeamBesprechung = 0
            For Each dr As DataRow In dt.Rows
                Select Case dr("parName")

                    Case "lndid" : .lndid = dr("parInt1")
                    Case "anrid" : .anrid = dr("parInt1")
                    Case "adaid" : .adaid = dr("parInt1")
                    ' The row named "kst" feeds kstid.
                    Case "kst" : .kstid = dr("parInt1")
                    ' AddEnvironment later reads DEFAULTIDS/stvid again through
                    ' CheckDefaultParameters and overwrites this value.
                    Case "stvid" : .stvid = dr("parInt1")
                    Case "GeburtsdatumPatient" : .GeburtsdatumPatient = dr("parStringValue1")
                    Case "GeburtsdatumMitarbeiter" : .GeburtsdatumMitarbeiter = dr("parStringValue1")
                    Case "lstid_Teambesprechung" : .lstID_TeamBesprechung = dr("parInt1")
                End Select
            Next
        End With
    End Sub
    ''' <summary>
    ''' Reads SYSTEM/ASS_TRACKBAR into AssessmentTrackbar: value string and delimiter from the two
    ''' text fields, minimum and maximum from the two integers, and the factor from the first float.
    ''' At least one row must exist, otherwise Rows(0) throws. A DBNull number becomes "" and fails
    ''' conversion to Integer or Double.
    ''' </summary>
    Sub GetAssessmentTrackBar()
        Dim cmd As New SqlCommand("Select * from tblparameter where parbereich = 'SYSTEM' and parname = 'ASS_TRACKBAR'", conn)
        Dim da As New SqlDataAdapter(cmd)

        dt = New DataTable("tblparameter")
        da.Fill(dt)
        With AssessmentTrackbar
            .Wertestring = "" & dt.Rows(0)("parStringValue1")
            .Delimiter = "" & dt.Rows(0)("parStringValue2")
            .Minimum = "" & dt.Rows(0)("parint1")
            .Maximum = "" & dt.Rows(0)("parint2")
            .Faktor = "" & dt.Rows(0)("parfloat1")
        End With

    End Sub
    ''' <summary>
    ''' Reads SYSTEM/VERORDNUNG into Verordnungsregeln. The row must exist and parbool1 must not be
    ''' DBNull, because Rows(0) and the direct Boolean assignment would throw.
    ''' </summary>
    Sub GetVerordnungsregeln()
        Dim cmd As New SqlCommand("Select * from tblparameter where parbereich = 'SYSTEM' and parname = 'VERORDNUNG'", conn)
        Dim da As New SqlDataAdapter(cmd)

        dt = New DataTable("tblparameter")
        da.Fill(dt)
        With Verordnungsregeln
            .Pruefen = dt.Rows(0)("parbool1")
            .TageKHArzt = "" & dt.Rows(0)("parint1")
            .TageVertragsarzt = "" & dt.Rows(0)("parint2")
            ' The float passes through a string into an Integer, so fractions are rounded to the
            ' nearest whole number with ties to even: 3.0 gives 3, 2.5 gives 2.
            .MaximaleAnzahlVerordnungen = "" & dt.Rows(0)("parfloat1")
        End With
    End Sub
    ''' <summary>
    ''' Handles one block per setting. A fresh tblParameter gets area, name, description, visibility
    ''' and fallback values, CheckDefaultParameters returns the object to use, and the needed fields
    ''' are copied into Defaults, SystemIDs, Verordnungsregeln and other globals. Blocks depend on
    ''' each other only where noted, e.g. the doctor check uses SystemIDs.ArztKennung from the block
    ''' before it.
    ''' </summary>
    Sub AddEnvironment()
        Dim tblpar As New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "VERORDNUNG_2"
        tblpar.parBeschreibung = "In Wert 1 stehen die Tage bis zum Ablauf, bevor die Ampel im vor der Verordnung auf gelb springt. In Wert 2 und kleiner sprint sie auf rot. "
        tblpar.parint1 = 1
        tblpar.parint2 = 0
        tblpar = CheckDefaultParameters(tblpar)
        ' GetVerordnungsregeln has already filled the other fields of this structure. This block
        ' only adds the two traffic-light day counts, with fallbacks 1 and 0.
        With Verordnungsregeln
            .TageAmpelGelb = tblpar.parint1
            .TageAmpelRot = tblpar.parint2
        End With
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "ARZT_PFLEGEID"
        tblpar.parBeschreibung = "In Wert 1 steht die ID der Arzt-Arbeitsbereiches, in Wert 2 die des Pflegebereiches. Bestimmte Bereiche im System sind nur Mitarbeitern in vollem Maße zugänglich, denen dieser Bereich zugeteilt ist (in der Mitarbeiterverwaltung)."
        tblpar.parint1 = 1
        tblpar.parint2 = 2
        tblpar = CheckDefaultParameters(tblpar)
        With SystemIDs
            .ArztKennung = tblpar.parint1
            .PflegeKennung = tblpar.parint2
        End With
        ' The case-statistics print flag comes from the first logical value of the same
        ' ARZT_PFLEGEID row.
        Defaults.FallStatistikDrucken = tblpar.parbool1
        tblpar = Nothing

        tblpar = New tblParameter
        Dim pac As New PersonenDataContext
        ' The query is deferred and runs when Count is called inside the Try. It matches the
        ' user's work-area rows whose area ID equals the ArztKennung set just above.
        Dim SProp = From p In pac.tblMitarbeiterArbeitsbereiche Where CBool(p.mtt_mitID = PallicareUser.UserMitarbeiterID) AndAlso _
                    CBool(p.mtt_berid = SystemIDs.ArztKennung)

        Try
            ' If the query fails, UserIstArzt keeps its earlier value. The login step does not set
            ' it, so that value is False.
            PallicareUser.UserIstArzt = SProp.Count > 0
        Catch ex As Exception

        End Try
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "STERBEORT"
        tblpar.parBeschreibung = "In Wert 1 steht die ID des Sterbeortes, der das <Zu Hause>-Sterben darstellt - Default ist 1 ."
        tblpar.parint1 = 1
        tblpar = CheckDefaultParameters(tblpar)
        SystemIDs.ZuHauseSterbeOrt = tblpar.parint1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "TELEFON-ID"
        tblpar.parBeschreibung = "In Wert 1 steht die ID der Telefon-Leistungs-ID ."
        tblpar.parint1 = 147
        tblpar = CheckDefaultParameters(tblpar)
        SystemIDs.TelefonatLeistung = tblpar.parint1
        tblpar = Nothing
        tblpar = New tblParameter

        tblpar.parBereich = "DEFAULTIDS"
        tblpar.parName = "stvid"
        tblpar.parBeschreibung = "In Wert 1 steht die ID des standardmäßig vorgeschlagenen Verordnungsstatuses."
        tblpar.parint1 = 1
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.stvid = tblpar.parint1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "ICD_EINGELESEN"
        tblpar.parBeschreibung = "Bitte NICHTS Ändern!!!!"
        tblpar.parint1 = 1
        ' The ICD numbers are expanded and the parameter row passed to CheckDefaultParameters only
        ' when CheckICDNummer returns False. Otherwise this block calls neither.
        If Not CheckICDNummer(tblpar) Then
            ExpandICDNummern()
            tblpar = CheckDefaultParameters(tblpar)

        End If
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "SAPPV"
        tblpar.parBeschreibung = "Soll mit dem Program SAPPV bearbeitet werden, muss in Wert 1 eine '1' stehen"
        tblpar.parint1 = 0
        tblpar = CheckDefaultParameters(tblpar)
        ' Exactly 1 enables the flag. Zero or any other number disables it, and the same rule
        ' applies to the other parint1 = 1 checks below.
        Defaults.IstSAPPV = tblpar.parint1 = 1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "SUMME_IN_NACHWEIS"
        tblpar.parBeschreibung = "Soll in der Letzten Spalte die Summe der Gesamtleistungen stehen, dann muss Wert 1 eine 1 stehen"
        tblpar.parint1 = 1
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.DruckeSummeInLeistungsnachweis = tblpar.parint1 = 1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "RAND_IN_NACHWEIS"
        tblpar.parBeschreibung = "In Wert 1 steht der linke Rand, in Wert 2 der obere Rand im Leistungsnachweis"
        tblpar.parint1 = 6
        tblpar.parint2 = 50
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.LeistungsNachweiMarginLeft = tblpar.parint1
        Defaults.LeistungsNachweiMarginTop = tblpar.parint2
        tblpar = Nothing


        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "DRUCK_IN_NACHWEIS"
        tblpar.parBeschreibung = "In Logischer Wert wird angegeben, ob alle Verordnungen angedruckt werden, in Logisch2, ob alle Fachdienste ausgewisen werden."
        tblpar.parbool1 = True
        tblpar.parbool2 = True
        tblpar.parVisible = True

        tblpar = CheckDefaultParameters(tblpar)
        Defaults.EinzelVerordnungenAndrucken = tblpar.parbool1
        Defaults.AlleFachdiensteAndrucken = tblpar.parbool2
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "MAXIMUMGELESEN"
        tblpar.parBeschreibung = "In Wert 1 steht die maximale Anzahl von Datensätzen, die das System zurückgibt"
        tblpar.parint1 = 1000
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.MaximumGelesen = tblpar.parint1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "Zeitplan"
        tblpar.parBeschreibung = "In Text 1 wird der Zeitplan mit Semikolon getrennt eingegeben, der standardmäßig angelegt wird. "
        tblpar.parStringValue1 = "8;12;16;20"
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.Zeitplan = tblpar.parStringValue1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "TIMERINTERVALL"
        tblpar.parBeschreibung = "In Wert 1 wird die Zeitspanne in Minuten eingetragen, in der der Timer für anstehende Aufgaben abgerufen wird. "
        tblpar.parint1 = 60
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.TimerIntervall = tblpar.parint1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "DATENSICHERUNG"
        tblpar.parBeschreibung = "In Text 1 steht der Pfad zur Datensicherung. In Wert 1 wird angegeben, ob die Datensicherung aktiviert ist(1) oder nicht(0). In Wert 2 wird die maximal geduldete Zeit in Tagen ohne Sicherung angegeben "
        tblpar.parint1 = 1
        tblpar.parint2 = 2
        tblpar.parStringValue1 = "\\SERVER\VERZEICHNIS\"
        tblpar = CheckDefaultParameters(tblpar)
        With Defaults
            .IstSicherungAktiv = tblpar.parint1 = 1
            .SicherungsWarnPeriode = tblpar.parint2
            .Sicherungspfad = tblpar.parStringValue1
        End With
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "DOKUMENTENPFAD"
        tblpar.parBeschreibung = "In Text 1 steht der Pfad zu den Dokumenten, die in pallicare für Patienten hinterlegt sind. In Text 2 hinterlegen Sie die Ordner, die standardmäßig immer erstellt werden sollen, getrennt durch Semikolon."
        tblpar.parint1 = 1
        tblpar.parint2 = 2
        tblpar.parStringValue1 = "D:\Dokumentationen"
        tblpar.parStringValue2 = "Arztbriefe;Eingescannte Verordnungen;Sonstige Dokumente"
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        With tblpar
            ' An empty stored path is replaced by the same fallback values and written back with
            ' SetDefaultParameters. This keeps the path used below non-empty, so .Last has a
            ' character to read.
            If .parStringValue1.Length = 0 Then
                .parBereich = "SYSTEM"
                .parName = "DOKUMENTENPFAD"
                .parBeschreibung = "In Text 1 steht der Pfad zu den Dokumenten, die in pallicare für Patienten hinterlegt sind. In Text 2 hinterlegen Sie die Ordner, die standardmäßig immer erstellt werden sollen, getrennt durch Semikolon."
                .parint1 = 1
                .parint2 = 2
                .parStringValue1 = "D:\Dokumentationen"
                .parStringValue2 = "Arztbriefe;Eingescannte Verordnungen;Sonstige Dokumente"
                .parVisible = True
                SetDefaultParameters(tblpar)
            End If
        End With
        With Defaults
            .DokumentenPfad = tblpar.parStringValue1
            ' Ensures a trailing backslash, e.g. "D:\Dokumentationen" becomes
            ' "D:\Dokumentationen\", so file names can be appended directly.
            If CStr(.DokumentenPfad.Last) <> "\" Then .DokumentenPfad &= "\"
            .Dokumentunterodner = tblpar.parStringValue2
        End With
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "REPORTPFAD"
        tblpar.parBeschreibung = "In Text 1 steht der Pfad zu den Reports, die vom User vearbeitet werden können. Zahl1=1 => Reposrt werden verwendet, Zahl1=0 => Reports im Verzeichnis werden ignoriert."
        tblpar.parint1 = 1
        tblpar.parStringValue1 = "F:\Reports\"
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        With Defaults
            .ReportPfad = tblpar.parStringValue1
            ' An empty report path is allowed and stays empty. Otherwise a missing backslash is
            ' appended, e.g. "F:\Reports" becomes "F:\Reports\".
            If .ReportPfad.Length > 0 AndAlso CStr(.ReportPfad.Last) <> "\" Then .ReportPfad &= "\"
            .ReportPfadVerwenden = tblpar.parint1 = 1
        End With

        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "AU"
        tblpar.parBeschreibung = "Interner Gebrauch"
        ' The fallback pair is encrypted before the check and decrypted afterwards, so the
        ' parameter row holds encrypted text. The user fallback is built from the lowercased
        ' database name that InitDefaults read from the open connection.
        tblpar.parStringValue1 = Encrytp_Rijndael(DataBaseName.ToLower & "admin")
        tblpar.parStringValue2 = Encrytp_Rijndael("setup")
        tblpar = CheckDefaultParameters(tblpar)
        With AdminUser
            .user = Decrytp_Rijndael(tblpar.parStringValue1)
            .pwd = Decrytp_Rijndael(tblpar.parStringValue2)
        End With
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "VERLAUFSTAGEAKTUELL"
        tblpar.parBeschreibung = "Anzahl Tage, die im aktuellen Verlauf angezeigt werden, können in Zahl 1 hinterlegt werden."
        tblpar.parint1 = 2
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.Verlaufstage_Aktuell = tblpar.parint1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "KOMMENTARART"
        tblpar.parBeschreibung = "Wenn in Text1 nichts steht, werden sachliche Kommentare ausgegeben,"
        tblpar.parStringValue1 = "Upps..."
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.KommentarUpps = tblpar.parStringValue1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "HAUTBERECHNUNGSFORMEL"
        tblpar.parBeschreibung = "In Ganzzahl1 steht die Formel, wie die Hautoberfläche berechnet wird:    Mosteller = 1, Haycock = 2, Dubois = 3, Gehan_George = 4,Boyd = 5"
        tblpar.parint1 = 5
        tblpar = CheckDefaultParameters(tblpar)
        ' The integer is assigned straight to the enum, so 1 to 10 map to the named formulas.
        ' Other numbers are stored without a check.
        Defaults.HautOberflächenBerechnungsFormel = tblpar.parint1
        tblpar = Nothing


        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "ERRORTRACKING"
        tblpar.parBeschreibung = "Schaltet das automatisch Errortracking ein, wenn Logischer Wert 1 angecklickt ist"
        tblpar.parbool1 = False
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        ErrorTracking = tblpar.parbool1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "ISKONZFIX"
        tblpar.parBeschreibung = "Schaltet die Berechnung der Konzentration auf 24-Stunden-Menge um. , wenn Logischer Wert 1 angecklickt ist. Die Konzentration ist dann fix"
        tblpar.parbool1 = False
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "PUMPEOHNEANZEIGE"
        tblpar.parBeschreibung = "Zeigt im Medikationsbaum die Pumpen ohne Hauptmedikament an , wenn Logischer Wert 1 angeklickt ist."
        tblpar.parbool1 = False
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        PumpenOhneDatumAnzeigen = tblpar.parbool1
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "SCHLUESSELTELPRIO"
        tblpar.parBeschreibung = "Angabe für Schlüsse-Prioritätten bei Telefonnummer: " & _
            "In ""Text 1"" stehen mit "";"" getrennt nacheinnander die Werte für auf dem Patientendeckblatt anzuzeigende Telefonnummern für ""<Handy>;<Festnetz>;<Fax>;<Email>" & _
            "  Bitte immer darauf achten, dass dieses Format einghalten wird, sonst führt das zu Programmfehlern!"
        tblpar.parStringValue1 = "50;60;70;80"
        tblpar.parbool1 = False
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        Try
            ' Expects four semicolon-separated numbers for mobile, landline, fax and email, e.g.
            ' "50;60;70;80" sets 50, 60, 70 and 80. With fewer parts or a non-number, the
            ' exception is swallowed and the fields from the failing one onward keep their
            ' previous values. For example, "50;60" sets only PrioHandy and PrioTel.
            Dim s() = tblpar.parStringValue1.Split(";")
            With Defaults
                .PrioHandy = CInt(s(0))
                .PrioTel = CInt(s(1))
                .PrioFax = CInt(s(2))
                .PrioEmail = CInt(s(3))
            End With
        Catch ex As Exception

        End Try

        tblpar = CheckDefaultParameters(tblpar)
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "DECKBLATTINFOTEXT"
        tblpar.parBeschreibung = "Infotext, der auf dem Patientendeckblatt angedruckt wird."
        tblpar.parbool1 = False
        tblpar.parVisible = False
        tblpar = CheckDefaultParameters(tblpar)
        ' The four text fields are joined so the info text can be longer than one field. Unset
        ' fields add nothing, because & treats Nothing as an empty string.
        Defaults.DeckblattInfoText = tblpar.parStringValue1 & tblpar.parStringValue2 & tblpar.parStringValue3 & tblpar.parStringValue4
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "ARZTBRIEFVORLAGENPFAD"
        tblpar.parBeschreibung = "Speicherort der Arztbriefvorlage in Text 1"
        tblpar.parbool1 = False
        tblpar.parVisible = False
        tblpar = CheckDefaultParameters(tblpar)
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "LeistungsIDs"
        tblpar.parBeschreibung = "ID für Sono in Ganzzahl1, ID für Punktion in Ganzzahl2"
        tblpar.parbool1 = False
        tblpar.parVisible = True
        tblpar.parint1 = 151
        tblpar.parint2 = 152
        tblpar = CheckDefaultParameters(tblpar)
        With Defaults
            .IDSono = tblpar.parint1
            .IDPunktion = tblpar.parint2
        End With
        tblpar = Nothing
        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "Arbeitszeit"
        tblpar.parBeschreibung = "Arbeitszeit Montags-Freitags (Für Ermittlung der Rufbereitschaftszeit), In Text1 Beginn im Format hh:mm, in Text2 Ende im Format hh:mm. Funktion aus/einschalten mit logischem Wert1"
        tblpar.parbool1 = True
        tblpar.parVisible = True
        tblpar.parStringValue1 = "08:30"
        tblpar.parStringValue2 = "17:30"
        tblpar = CheckDefaultParameters(tblpar)
        With Defaults
            ' Start and end stay strings in the hh:mm form of the fallback. They are not parsed
            ' here.
            .ArbeitStart = tblpar.parStringValue1
            .ArbeitEnde = tblpar.parStringValue2
            .IstArbeitszeitPrüfung = tblpar.parbool1
        End With
        tblpar = Nothing

        tblpar = New tblParameter
        tblpar.parBereich = "SYSTEM"
        tblpar.parName = "ShowLeistungsauswahl"
        tblpar.parBeschreibung = "Zeigt das Leistungsauswahlfenster vor dem Start der Teambesprechung an."

        tblpar.parbool1 = True
        tblpar.parVisible = True
        tblpar = CheckDefaultParameters(tblpar)
        Defaults.ShowLeistungsFenster = tblpar.parbool1
        tblpar = Nothing

    End Sub
    ''' <summary>
    ''' Compares the given name exactly and case-sensitively with the decrypted first text of
    ''' SYSTEM/AU, read fresh through LINQ. A missing row gives False, and any exception during the
    ''' query or the decryption also leaves the result False.
    ''' </summary>
    Public Function IsAdminUser(ByVal userName As String) As Boolean
        IsAdminUser = False
        Dim pac As New PersonenDataContext
        Dim MeineParameters = From par In pac.tblParameter Where (par.parBereich = "SYSTEM") AndAlso _
            (par.parName = "AU")
        Dim r As tblParameter
        Try
            r = MeineParameters.FirstOrDefault

            If r Is Nothing Then
                IsAdminUser = False
            Else
                IsAdminUser = userName = Decrytp_Rijndael(r.parStringValue1)
            End If
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Sets the standard editing buttons of a tool strip for one of four states. Save, Delete,
    ''' Print, Add and Undo must exist under exactly these item names; a missing one raises an
    ''' exception that is shown as a message and stops the remaining assignments. Copy and Karte are
    ''' optional and checked for Nothing first.
    ''' </summary>
    Public Sub SetToolStripButtons(ByVal ts As ToolStrip, ByVal State As ButtonState)
        Try
            Select Case State
                ' Every button is enabled, including the optional ones.
                Case ButtonState.Normal
                    ts.Items("ToolStripButton_Save").Enabled = True
                    ts.Items("ToolStripButton_Delete").Enabled = True
                    ts.Items("ToolStripButton_Print").Enabled = True
                    ts.Items("ToolStripButton_Add").Enabled = True
                    ts.Items("ToolStripButton_Undo").Enabled = True
                    If ts.Items("ToolStripButton_Copy") IsNot Nothing Then ts.Items("ToolStripButton_Copy").Enabled = True
                    If ts.Items("ToolStripButton_Karte") IsNot Nothing Then ts.Items("ToolStripButton_Karte").Enabled = True

                ' Only Save and Delete stay enabled while a new record is being edited.
                Case ButtonState.NewRecord 'neuer datensatz
                    ts.Items("ToolStripButton_Save").Enabled = True
                    ts.Items("ToolStripButton_Delete").Enabled = True
                    ts.Items("ToolStripButton_Print").Enabled = False
                    ts.Items("ToolStripButton_Add").Enabled = False
                    ts.Items("ToolStripButton_Undo").Enabled = False
                    If ts.Items("ToolStripButton_Copy") IsNot Nothing Then ts.Items("ToolStripButton_Copy").Enabled = False
                    If ts.Items("ToolStripButton_Karte") IsNot Nothing Then ts.Items("ToolStripButton_Karte").Enabled = False
                ' Only Add stays enabled.
                Case ButtonState.Locked_NewPossible 'Box ist gesperrt, es kann aber ein neuer datensatz angelegt werden
                    ts.Items("ToolStripButton_Save").Enabled = False
                    ts.Items("ToolStripButton_Delete").Enabled = False
                    ts.Items("ToolStripButton_Print").Enabled = False
                    ts.Items("ToolStripButton_Add").Enabled = True
                    ts.Items("ToolStripButton_Undo").Enabled = False
                    If ts.Items("ToolStripButton_Copy") IsNot Nothing Then ts.Items("ToolStripButton_Copy").Enabled = False
                    If ts.Items("ToolStripButton_Karte") IsNot Nothing Then ts.Items("ToolStripButton_Karte").Enabled = False
                ' Everything is disabled except the optional Karte button, which stays enabled.
                Case ButtonState.Locked 'Box ist gesperrt
                    ts.Items("ToolStripButton_Save").Enabled = False
                    ts.Items("ToolStripButton_Delete").Enabled = False
                    ts.Items("ToolStripButton_Print").Enabled = False
                    ts.Items("ToolStripButton_Add").Enabled = False
                    ts.Items("ToolStripButton_Undo").Enabled = False
                    If ts.Items("ToolStripButton_Copy") IsNot Nothing Then ts.Items("ToolStripButton_Copy").Enabled = False
                    If ts.Items("ToolStripButton_Karte") IsNot Nothing Then ts.Items("ToolStripButton_Karte").Enabled = True
            End Select
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Systeminformation_Kritisch, "Fehler beim Setzen der Toolstrip-Buttuns: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the vozID of a cycle for the patient that has begun and has not ended, an open end
    ''' counting as still running. With no match, Nothing converts to 0 for the Integer result. The
    ''' query runs twice, for Count and then First. With several running cycles, the first row the
    ''' database returns is taken, since no order is given.
    ''' </summary>
    Public Function GetIDOfActualAufnahme(ByVal patID As Integer) As Integer
        Dim pac As New PersonenDataContext
        Dim az = From v In pac.tblVerordnungsZyklen Where (v.voz_patID = patID) AndAlso _
            (v.vozDatumBeginn <= Now AndAlso (v.vozDatumEnde >= Now Or v.vozDatumEnde Is Nothing))
        GetIDOfActualAufnahme = If(az.Count > 0, az.First.vozID, Nothing)
    End Function

    ''' <summary>
    ''' Returns the publish version read from the manifest next to the executable. When the manifest
    ''' is missing, unreadable or has no recognisable version, it returns the assembly version
    ''' without its last part.
    ''' </summary>
    Public Function Veröffentlichungsversion() As String
        Dim assemblyInfo = My.Application.Info
        ' Versionsnummer ohne letzten Punkt und letzte Zahl, die bei der Veröffentlichung hinzugefügt wird
        Dim version = assemblyInfo.Version.ToString
        version = version.Substring(0, version.LastIndexOf("."))

        ' Veröffentlichungsversion muss aus dem Manifest herausgelesen werden, da bei der Veröffentlichung 
        ' eine zusätzliche Version angehängt wird, die im Applikation.version nicht enthalten ist
        Dim manifest As String = assemblyInfo.DirectoryPath & "\" & assemblyInfo.AssemblyName & ".exe.manifest"
        ' Without a manifest file, the shortened assembly version is returned.
        If Not My.Computer.FileSystem.FileExists(manifest) Then Return version

        Dim content As String
        Try
            content = My.Computer.FileSystem.ReadAllText(manifest)
        Catch ex As Exception
            Return version
        End Try

        ' Die gesuchte ClickOnce-Version ist im XML-Element 'assemblyIdentity' als Attribut 'version' abgelegt
        ' Marker in der Datei suchen, um die Version zu lokalisieren
        Dim markerStartIndex = content.IndexOf("<asmv1:assemblyIdentity version=")
        If markerStartIndex = -1 Then Return version

        Dim versionStartIndex = content.IndexOf("""", markerStartIndex)
        Dim versionEndIndex = content.IndexOf("""", versionStartIndex + 1)

        ' A missing closing quote gives -1, which is below the start index, so the fallback is
        ' returned.
        If versionEndIndex < versionStartIndex Then Return version

        Return content.Substring(versionStartIndex + 1, versionEndIndex - versionStartIndex - 1)
    End Function

    ''' <summary>
    ''' Loads each staff member with name, optional title and active flag into MitarbeiterListe,
    ''' sorted by the first and then the second name column. An exception on any row shows a message
    ''' and ends the loop, so staff after that row are missing from the list.
    ''' </summary>
    Public Sub InitMitarbeiter()
        Dim cmd As New SqlCommand("Select pername1, pername2, titName, mitid,mitaktivab, mitaktivbis from tblmitarbeiter inner join tblpersonen on mit_perid = perid Left join tbltitel on per_titid = titid order by pername1,pername2", conn)
        Dim da As New SqlDataAdapter(cmd)

        dt = New DataTable("tblpersonen")
        Try
            ' Fill handles a closed connection itself. The Catch retries once with an explicitly
            ' opened connection and closes it afterwards.
            da.Fill(dt)
        Catch ex As Exception
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            dt = New DataTable("tblpersonen")
            da.Fill(dt)
            conn.Close()
        End Try

        Try
            For Each dr As DataRow In dt.Rows
                Dim mit As New Mitarbeiter
                mit.mitID = dr("mitid")
                ' The display name is the second name column, a space, then the first, with the
                ' title put in front when present.
                mit.MitName = dr("perName2") & " " & dr("pername1")

                If Not IsDBNull(dr("titname")) Then
                    mit.MitName = dr("titname") & " " & mit.MitName
                End If

                ' Active means the start date is today or earlier and, if an end date exists, that
                ' it is today or later, so an end date of yesterday makes the member inactive.
                ' Only date parts are compared, so the time of day plays no role.
                mit.mitaktiv = False
                If IsDBNull(dr("mitaktivbis")) Then
                    If (dr("mitaktivab").Date) <= Now.Date Then mit.mitaktiv = True
                Else
                    If CBool(dr("mitaktivab").Date <= Now.Date And dr("mitaktivbis").Date >= Now.Date) Then mit.mitaktiv = True
                End If
                MitarbeiterListe.Add(mit)
            Next
        Catch ex As Exception
            msg(DialogArt.Systeminformation, ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resolves a mapped network drive to its UNC path through WNetGetConnection. For a drive that
    ''' is not a network drive, the input is returned unchanged. The result is typed Object because
    ''' no return type is declared.
    ''' </summary>
    Public Function Drive2UNC(ByVal Drive As String)
        ' A 260-character buffer of spaces. Its length is passed by reference as the buffer size.
        Dim UNCPath As String = New String(CChar(" "), 260)
        Dim UNCPathLen As Integer = 260
        Dim MyDrive As New System.IO.DriveInfo(Drive)
        If MyDrive.DriveType = IO.DriveType.Network Then
            WNetGetConnection(Drive, UNCPath, UNCPathLen)
            UNCPath = UNCPath.Trim()
            ' After trimming spaces, a trailing NUL character, if present, is removed so the path
            ' can be used directly as a string.
            If UNCPath.Length > 0 AndAlso Asc(UNCPath.Substring(UNCPath.Length - 1, 1)) = 0 Then UNCPath = UNCPath.Substring(0, UNCPath.Length - 1)

        Else
            UNCPath = Drive
        End If
        Return UNCPath
    End Function

End Module
