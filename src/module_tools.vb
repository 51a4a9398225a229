' Gathers program-wide helpers: date and backup freshness checks, string encryption, SQL Server
' login management, person search and duplicate checks, body surface area formulas, deletion
' guards, a semicolon-separated statistics export, one-time data migrations and an Excel list of
' active patients. The login helpers share the module-level conn, ServerName and DataBaseName with
' the cached admin connection; each opens its own SqlConnection from AdminConnection's string, and
' ExistsUser opens and then closes conn. The statistics export writes one header line, then one
' line per care cycle that qualifies, and each line's field order must match the header. The two
' migration subs mark themselves as done by setting a flag on the passed parameter row and saving
' it through SetDefaultParameters.
Imports dradedor.database
Imports System.Reflection
Imports System.Text
Imports dradedor.module_main
Imports dradedor.ahoTools

''' <summary>
''' Module members are reachable from the whole program; _AdminConnection is the only state this
''' module keeps itself.
''' </summary>
Module module_tools

    ''' <summary>
    ''' Cache behind AdminConnection. It either carries the admin user's SQL login or a copy of
    ''' conn's string, and the property getter replaces or rewrites it on each read as needed.
    ''' </summary>
    Private _AdminConnection As SqlClient.SqlConnection

    ''' <summary>
    ''' True while Datum, moved forward by Anzahl units of Intervall, has not yet been passed by the
    ''' present moment. NurDatum compares calendar days only. Example: Datum 1 Mar, Month, 2,
    ''' NurDatum True gives 1 May &gt;= today, which stays True through the whole of 1 May. A
    ''' negative Anzahl moves Datum backwards.
    ''' </summary>
    Public Function IstAktuell(ByVal Datum As Date, ByVal Intervall As DateInterval, ByVal Anzahl As Integer, ByVal NurDatum As Boolean) As Boolean
        Dim res As Boolean
        Select Case Intervall
            Case DateInterval.Day
                If NurDatum Then
                    ' Both sides are cut to midnight, so the last day counts as current until it
                    ' ends.
                    res = Datum.Date.AddDays(Anzahl) >= Now.Date
                Else
                    ' Full timestamps: Datum 10:00 plus 1 day stops being current at 10:00 on the
                    ' following day.
                    res = Datum.AddDays(Anzahl) >= Now
                End If
            Case DateInterval.Month
                If NurDatum Then
                    res = Datum.Date.AddMonths(Anzahl) >= Now.Date
                Else
                    res = Datum.AddMonths(Anzahl) >= Now
                End If
            Case DateInterval.Year
                If NurDatum Then
                    res = Datum.Date.AddYears(Anzahl) >= Now.Date
                Else
                    res = Datum.AddYears(Anzahl) >= Now
                End If
            ' Week, Quarter, Hour and every other interval report not current.
            Case Else
                res = False
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Reports when the current database was last backed up and, if Warnung is set, offers to back
    ''' up now when the backup file is missing or older than the warning period. Nothing means no
    ''' backup date is known. Backups switched off in Defaults are reported as the present moment,
    ''' so callers see them as current.
    ''' </summary>
    Public ReadOnly Property AktuellesSicherungsDatum(ByVal Warnung As Boolean) As Nullable(Of Date)
        Get
            If Defaults.IstSicherungAktiv Then
                ' While the configured path still equals this literal, no file is checked and no
                ' prompt is shown.
                If Defaults.Sicherungspfad = "\\SERVER\VERZEICHNIS\" Then
                    Return Nothing
                Else
                    ' The path is joined by plain concatenation, so Sicherungspfad must already
                    ' end with a path separator for the file name to be correct.
                    Dim Filename As String = Defaults.Sicherungspfad & DataBaseName & "_backup.bak"
                    If System.IO.File.Exists(Filename) Then
                        Dim myfileInfo As New System.IO.FileInfo(Filename)
                        ' Stale when the last write time plus SicherungsWarnPeriode days lies
                        ' before now. Example: written 1 Mar 08:00 with a period of 7 is stale
                        ' from 8 Mar 08:00. A fresh file returns its date without any prompt.
                        If myfileInfo.LastWriteTime.AddDays(Defaults.SicherungsWarnPeriode) < Now Then
                            If Warnung Then
                                If msg(DialogArt.Nachfrage_Ja_Nein, "Die aktuelle Datensicherung ist veraltet (Stand: " & myfileInfo.LastWriteTime & "). " & vbCrLf & "Wollen Sie jetzt sichern?") = MsgBoxResult.Yes Then
                                    ' Yes runs the modal backup dialog and returns whatever date
                                    ' that dialog reports, in place of the old file date.
                                    Return Datensicherung()
                                Else
                                    Return myfileInfo.LastWriteTime
                                End If
                            Else
                                Return myfileInfo.LastWriteTime
                            End If
                        Else
                            Return myfileInfo.LastWriteTime
                        End If
                    Else
                        ' No file exists yet. Warnung decides whether the user is offered a first
                        ' backup or just gets Nothing.
                        If Warnung Then
                            If msg(DialogArt.Nachfrage_Ja_Nein, "Es wurde noch keine Datensicherung gemacht. " & "" & "Wollen Sie jetzt sichern?") = MsgBoxResult.Yes Then
                                Return Datensicherung()
                            Else
                                Return Nothing
                            End If
                        Else
                            Return Nothing
                        End If
                    End If
                End If
            Else
                ' Backups switched off count as up to date.
                Return Now
            End If
        End Get
    End Property

    ''' <summary>
    ''' Shows the backup form modally, so the call blocks until the form closes, then returns the
    ''' date the form exposes through Sicherungsdatum.
    ''' </summary>
    Public Function Datensicherung() As Nullable(Of Date)
        Dim myBackFrm As New fbackup
        myBackFrm.ShowDialog()
        Return myBackFrm.Sicherungsdatum
    End Function

    ''' <summary>
    ''' Encrypts UTF-8 text with Rijndael, using the MD5 hash of a fixed string as key and a fresh
    ''' random IV on each call, and returns Base64 of the IV followed by the ciphertext. Because the
    ''' IV is random, the same input gives different output each time. Decrytp_Rijndael relies on
    ''' exactly this layout: 16 IV bytes first, then the cipher blocks.
    ''' </summary>
    Public Function Encrytp_Rijndael(ByVal Eingabe As String) As String
        Dim rijAlg As New System.Security.Cryptography.RijndaelManaged
        Dim Key As String = "<ENCRYPTION_KEY>"

        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim md5Hash() As Byte
        ' MD5 yields 16 bytes, so the algorithm runs with a 128-bit key. The decrypt side derives
        ' the same key in the same way.
        md5Hash = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Key))

        md5.Clear()

        'den verschlüsselten Key, Öffentlichkeitsvektor (IV), und 
        'Verfahren auf den Algorithmus anwenden 
        rijAlg.Key = md5Hash
        ' RijndaelManaged defaults to a 128-bit block, so the generated IV is 16 bytes long. This
        ' matches Dlaenge in Decrytp_Rijndael.
        rijAlg.GenerateIV()
        Dim rijIV() As Byte = rijAlg.IV

        'einen MemoryStream anlegen, um die Daten zu halten 
        Dim ms As New System.IO.MemoryStream

        'verschlüsselte Key, IV, und verbundenen Verschlüsselungsdatenstrom mit dem 
        'MemoryStream anlegen, um die Daten zu sammeln 
        'und schließen, so daß der Stream den letzten Block holt
        ms.Write(rijIV, 0, rijIV.Length)

        ' The IV is already in ms before the CryptoStream wraps it, so the ciphertext follows
        ' directly after those 16 bytes.
        Dim cs As New System.Security.Cryptography.CryptoStream(ms, _
            rijAlg.CreateEncryptor(), _
            System.Security.Cryptography.CryptoStreamMode.Write)

        Dim sdata() As Byte = System.Text.Encoding.UTF8.GetBytes(Eingabe)
        cs.Write(sdata, 0, sdata.Length)
        ' Writes the padded last block. Without this call the final bytes would be missing from
        ' ms. Example: 5 input bytes pad to one 16-byte block, which with the IV gives 32 bytes
        ' and a 44-character Base64 string.
        cs.FlushFinalBlock()

        'und in einen "padded" String von Base64 umwandeln 
        Return System.Convert.ToBase64String(ms.ToArray)

    End Function

    ''' <summary>
    ''' Reverses Encrytp_Rijndael: decodes the Base64, reads the first 16 bytes as IV, derives the
    ''' same MD5 key and decrypts the rest as UTF-8. The return type is not declared, so the String
    ''' comes back typed as Object. Malformed Base64 or a padding mismatch raises an exception,
    ''' which is not caught here.
    ''' </summary>
    Public Function Decrytp_Rijndael(ByVal Eingabe As String)
        Dim key As String = "<ENCRYPTION_KEY>"
        Dim ret As String = ""
        Dim rijAlg As New System.Security.Cryptography.RijndaelManaged
        ' Length of the IV prefix that the encrypt side writes.
        Dim Dlaenge As Integer = 16

        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim md5Hash() As Byte
        md5Hash = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(key))
        md5.Clear()

        Dim sdata() As Byte
        sdata = System.Convert.FromBase64String(Eingabe)

        'MemoryStream anlegen, um die Eingabedaten zu holen 
        Dim ms As New System.IO.MemoryStream(sdata)

        'IV aus Datenstrom holen 
        Dim rijIV(15) As Byte
        ' Reading the IV leaves the stream positioned at the first cipher block, where the
        ' CryptoStream then starts reading.
        ms.Read(rijIV, 0, Dlaenge)

        'Decryptor anlegen und einen verbundenen Datenstrom machen 
        rijAlg.IV = rijIV
        ' Key and IV must both be set before CreateDecryptor is called, because the decryptor
        ' takes the values current at that moment.
        rijAlg.Key = md5Hash

        'den DecryptoStream erzeugen 
        Dim cs As New System.Security.Cryptography.CryptoStream(ms, _
            rijAlg.CreateDecryptor(), _
            System.Security.Cryptography.CryptoStreamMode.Read)

        'String aus dem decryptoStream extrahieren 
        Dim da(ms.Length - Dlaenge) As Byte
        ' The buffer is sized from the total length minus the IV, plus one element, so it can hold
        ' the whole plaintext. Padding is removed during decryption, and rRead gives the actual
        ' byte count that is decoded. Example: 32 bytes in gives a 17-byte buffer, and "Hallo"
        ' comes back as 5 bytes read.
        Dim rRead As Integer = cs.Read(da, 0, da.Length)
        ret = System.Text.Encoding.UTF8.GetString(da, 0, rRead)

        ' Closing the CryptoStream also closes the MemoryStream beneath it.
        cs.Close()
        ' Clear releases the algorithm object and its key material.
        rijAlg.Clear()

        Return ret

    End Function

    ''' <summary>
    ''' Checks whether a database user of this name exists in sys.sysusers of the database conn
    ''' points to. A null name is sent as an empty string. conn is opened if needed and is closed
    ''' afterwards even if it was open on entry, so callers cannot expect conn to stay open. Query
    ''' errors are shown to the user and reported as False.
    ''' </summary>
    Public Function ExistsUser(ByVal username As String) As Boolean
        Dim res As Boolean = False
        Dim Sql As String = "Select count(name) from sys.sysusers where name = @name"
        Dim mycmd As SqlClient.SqlCommand
        mycmd = New SqlClient.SqlCommand(Sql, conn)
        mycmd.Parameters.AddWithValue("@name", If(username, ""))
        If conn.State <> ConnectionState.Open Then conn.Open()
        Try
            ' ExecuteScalar returns the count as Object, and the late-bound comparison turns one
            ' or more matches into True.
            res = (mycmd.ExecuteScalar > 0)
        Catch ex As Exception
            msg(DialogArt.Systeminformation, "Fehler bei Userüberprüfung: " & username & vbCrLf & ex.Message)
            res = False
        End Try
        conn.Close()
        Return res
    End Function


    ''' <summary>
    ''' Creates a login by calling dbo.create_new_login on its own connection with the admin
    ''' credentials, passing the database name, user, password and admin flag. Success is then
    ''' confirmed with ExistsUser, so a call that raises no error but leaves no database user still
    ''' returns False and shows a hint about missing rights.
    ''' </summary>
    Public Function AddUserToDB(ByVal username As String, ByVal pwd As String, ByVal Isadmin As Integer) As Boolean

        Dim res As Boolean = False
        Dim Sql As String = "EXEC dbo.create_new_login @db, @user, @pwd, @admin"
        Dim mycmd As New SqlClient.SqlCommand
        mycmd.CommandText = Sql
        mycmd.Parameters.AddWithValue("@db", If(DataBaseName, ""))
        mycmd.Parameters.AddWithValue("@user", If(username, ""))
        mycmd.Parameters.AddWithValue("@pwd", If(pwd, ""))
        mycmd.Parameters.AddWithValue("@admin", Isadmin)
        Dim myconn As New SqlClient.SqlConnection
        ' A fresh connection copies the admin string, so the cached _AdminConnection keeps its own
        ' open or closed state.
        myconn.ConnectionString = AdminConnection.ConnectionString
        ' A new connection is always closed, so this always opens it. A failure to open is not
        ' caught here and reaches the caller.
        If myconn.State <> ConnectionState.Open Then myconn.Open()
        mycmd.Connection = myconn

        Try
            mycmd.ExecuteNonQuery()
            res = True
        Catch ex As Exception
            msg(DialogArt.Systeminformation, "Fehler bei Einfügen von : " & username & vbCrLf & ex.Message)
            res = False
        End Try

        ' The check runs through conn rather than myconn, and it closes conn again when it is
        ' done.
        If Not ExistsUser(username) Then
            res = False
            msg(DialogArt.Systeminformation_Ausrufezeichen, "User " & username & " konnte nicht angelegt werden. Überprüfen Sie, ob Sie über ausreichend Rechte verfügen.")
        End If
        myconn.Close()

        Return res
    End Function

    ''' <summary>
    ''' Returns a connection carrying the admin user's SQL login when that user exists according to
    ''' ExistsUser. Otherwise it returns a connection with conn's string. Each read therefore opens
    ''' and closes conn once. Callers copy ConnectionString from the result rather than using the
    ''' cached object directly.
    ''' </summary>
    Public ReadOnly Property AdminConnection As SqlClient.SqlConnection
        Get
            If ExistsUser(AdminUser.user) Then
                ' A cached string equal to conn's marks a fallback from an earlier read. Once the
                ' admin user exists, it is replaced by a connection using the admin credentials.
                If _AdminConnection Is Nothing OrElse _AdminConnection.ConnectionString = conn.ConnectionString Then
                    ' No database is set in the builder, so the connection uses the login's
                    ' default database on ServerName.
                    Dim cb As Common.DbConnectionStringBuilder = New SqlClient.SqlConnectionStringBuilder()
                    cb.Add("Data Source", ServerName)
                    ' Keeps the password in ConnectionString after the connection has been opened.
                    ' Callers copy that string into new connections, which would otherwise lose
                    ' the password once the cached connection had been opened.
                    cb("Persist Security Info") = "True"
                    cb.Add("User ID", AdminUser.user)
                    cb.Add("Password", AdminUser.pwd)
                    _AdminConnection = New SqlClient.SqlConnection()
                    _AdminConnection.ConnectionString = cb.ConnectionString
                End If
            Else
                If _AdminConnection Is Nothing Then
                    _AdminConnection = New SqlClient.SqlConnection()
                End If
                ' An open connection (fbackup opens it) refuses a new string.
                If _AdminConnection.State = ConnectionState.Closed Then _AdminConnection.ConnectionString = conn.ConnectionString
            End If
            Return _AdminConnection
        End Get
    End Property

    ''' <summary>
    ''' First checks the given credentials by opening and closing a throwaway connection to
    ''' ServerName. If that fails, a message is shown and False is returned before anything is
    ''' deleted. Then it runs dbo.DeleteInactivePatients through a new connection with the admin
    ''' string, not with the credentials just checked.
    ''' </summary>
    Public Function RemoveInactivePatientsFromDB(ByVal username As String, ByVal pwd As String, ByVal Isadmin As Integer) As Boolean
        Dim res As Boolean = False
        Dim cb As Common.DbConnectionStringBuilder = New SqlClient.SqlConnectionStringBuilder()
        cb.Add("Data Source", ServerName)
        cb("Persist Security Info") = "True"
        cb.Add("User ID", username)
        cb.Add("Password", pwd)

        Dim testConnection As New SqlClient.SqlConnection
        testConnection.ConnectionString = cb.ConnectionString

        Try
            testConnection.Open()
            testConnection.Close()
            testConnection.Dispose()
            testConnection = Nothing
        Catch ex As Exception
            ahoTools.msg(DialogArt.Systeminformation_Ausrufezeichen, "Falscher Benutzer oder falsches Kennwort - Patienten werden nicht gelöscht!")
            Return False
        End Try

        ' The command type stays Text. A batch made of just a procedure name executes that
        ' procedure with no parameters.
        Dim Sql As String = "dbo.DeleteInactivePatients"
        Dim mycmd As New SqlClient.SqlCommand
        mycmd.CommandText = Sql
        Dim myconn As New SqlClient.SqlConnection
        myconn.ConnectionString = AdminConnection.ConnectionString
        If myconn.State <> ConnectionState.Open Then myconn.Open()
        mycmd.Connection = myconn

        Try
            mycmd.ExecuteNonQuery()
            res = True
        Catch ex As Exception
            msg(DialogArt.Systeminformation, "Fehler bei Löschen von : " & username & vbCrLf & ex.Message)
            res = False
        End Try

        ' Any failure shows a second, generic message about rights, after the one from the catch.
        If Not res Then
            msg(DialogArt.Systeminformation_Ausrufezeichen, "User " & username & " konnte nicht gelöscht werden. Überprüfen Sie, ob Sie über ausreichend Rechte verfügen.")
        End If
        myconn.Close()

        Return res

    End Function

    ''' <summary>
    ''' Removes a login through dbo.drop_login, but only after the given user name and password have
    ''' opened a connection to ServerName. A user can therefore only be removed by someone who knows
    ''' that user's password. The call counts as successful only if ExistsUser no longer finds the
    ''' user afterwards.
    ''' </summary>
    Public Function RemoveUserFromDB(ByVal username As String, ByVal pwd As String, ByVal Isadmin As Integer) As Boolean
        Dim res As Boolean = False
        Dim cb As Common.DbConnectionStringBuilder = New SqlClient.SqlConnectionStringBuilder()
        cb.Add("Data Source", ServerName)
        cb("Persist Security Info") = "True"
        cb.Add("User ID", username)
        cb.Add("Password", pwd)

        Dim testConnection As New SqlClient.SqlConnection
        testConnection.ConnectionString = cb.ConnectionString

        Try
            testConnection.Open()
            testConnection.Close()
            testConnection.Dispose()
            testConnection = Nothing
        Catch ex As Exception
            ahoTools.msg(DialogArt.Systeminformation_Ausrufezeichen, "Falscher Benutzer oder falsches Kennwort - Benutzer <" & username & "> wird nicht gelöscht!")
            Return False
        End Try

        ' The database name, the user and the admin flag go to the procedure as parameters. Null
        ' strings are sent as empty strings.
        Dim Sql As String = "EXEC dbo.drop_login @db, @user, @admin"
        Dim mycmd As New SqlClient.SqlCommand
        mycmd.CommandText = Sql
        mycmd.Parameters.AddWithValue("@db", If(DataBaseName, ""))
        mycmd.Parameters.AddWithValue("@user", If(username, ""))
        mycmd.Parameters.AddWithValue("@admin", Isadmin)
        Dim myconn As New SqlClient.SqlConnection
        myconn.ConnectionString = AdminConnection.ConnectionString
        If myconn.State <> ConnectionState.Open Then myconn.Open()
        mycmd.Connection = myconn

        Try
            mycmd.ExecuteNonQuery()
            res = True
        Catch ex As Exception
            msg(DialogArt.Systeminformation, "Fehler bei Löschen von : " & username & vbCrLf & ex.Message)
            res = False
        End Try

        ' The removal is checked independently of the procedure call: a user who still exists
        ' turns the result into False even when no error was raised.
        If ExistsUser(username) Then
            res = False
            msg(DialogArt.Systeminformation_Ausrufezeichen, "User " & username & " konnte nicht gelöscht werden. Überprüfen Sie, ob Sie über ausreichend Rechte verfügen.")
        End If
        myconn.Close()

        Return res

    End Function


    ''' <summary>
    ''' Opens the call form without a modal loop, with the current time as start, so the caller
    ''' carries on at once.
    ''' </summary>
    Public Sub ShowTelefonat()
        Dim myFT As New fTelefonat
        myFT.TelStart = Now
        myFT.Show()
    End Sub

    ''' <summary>
    ''' Appends to the filter sel a clause that matches persons by name and, optionally, by place or
    ''' postal code. * in the search text becomes the SQL wildcard, and ; separates name from place.
    ''' Example: "Mei*;80" in mode 1 gives perName1 Like 'Mei%%', soundex('Mei') and perOrt or
    ''' perPLZ Like '80%'. SuchOptionen 0, 1 or 2 means pattern as typed, prefix or substring; any
    ''' other value returns sel unchanged.
    ''' </summary>
    Public Function MakePersonenSQL(ByVal st As String, ByVal sel As String)
        Dim res As String = sel
        st = Replace(st, "*", "%")
        ' Doubling single quotes keeps names such as O'Neil inside the SQL string literals.
        st = Replace(st, "'", "''")
        ' Only the first two parts are used; any further ; segments are ignored.
        Dim Suchstrings() As String = st.Split(";")
        Select Case My.Settings.SuchOptionen
            Case 0 'contains Wildcard
                ' Each of the three name columns also matches by Soundex of the term with all %
                ' removed, so similar-sounding names are found even without wildcards.
                res &= " and (perName1 Like '" & Suchstrings(0) & "' or Soundex(pername1) = soundex('" & Suchstrings(0).Replace("%", "") & "')"
                res &= " or perName2 Like '" & Suchstrings(0) & "' or Soundex(pername2) = soundex('" & Suchstrings(0).Replace("%", "") & "')"
                res &= " or perName3 Like '" & Suchstrings(0) & "' or Soundex(pername3) = soundex('" & Suchstrings(0).Replace("%", "") & "')) "
                If Suchstrings.Count > 1 Then
                    ' In this mode the place must match the pattern as typed, while the postal
                    ' code is always matched as a prefix.
                    res &= " and (perOrt Like '" & Suchstrings(1) & "' or perPLZ Like '" & Suchstrings(1) & "%') "
                End If
            Case 1 'begins with...
                res &= " and (perName1 Like '" & Suchstrings(0) & "%' or Soundex(pername1) = soundex('" & Suchstrings(0).Replace("%", "") & "')"
                res &= " or perName2 Like '" & Suchstrings(0) & "%' or Soundex(pername2) = soundex('" & Suchstrings(0).Replace("%", "") & "')"
                res &= " or perName3 Like '" & Suchstrings(0) & "%' or Soundex(pername3) = soundex('" & Suchstrings(0).Replace("%", "") & "')) "
                If Suchstrings.Count > 1 Then
                    res &= " and (perOrt Like '" & Suchstrings(1) & "%' or perPLZ Like '" & Suchstrings(1) & "%') "
                End If
            Case 2 '... contains '...' 
                res &= " and (perName1 Like '%" & Suchstrings(0) & "%' or Soundex(pername1) = soundex('" & Suchstrings(0).Replace("%", "") & "')"
                res &= " or perName2 Like '%" & Suchstrings(0) & "%' or Soundex(pername2) = soundex('" & Suchstrings(0).Replace("%", "") & "')"
                res &= " or perName3 Like '%" & Suchstrings(0) & "%' or Soundex(pername3) = soundex('" & Suchstrings(0).Replace("%", "") & "')) "
                If Suchstrings.Count > 1 Then
                    ' The place is matched as a substring, but the postal code is still matched
                    ' only as a prefix.
                    res &= " and (perOrt Like '%" & Suchstrings(1) & "%' or perPLZ Like '" & Suchstrings(1) & "%') "
                End If
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Doubles single quotes for SQL string literals. Replace fails on Nothing, so callers check
    ''' for Nothing before calling.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        Return s.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Looks for persons resembling the given one by Soundex of the names, exact postal code and
    ''' street, lists any matches and asks whether to enter the address anyway. Returns True only
    ''' when matches exist and the user answers No, which tells the caller to stop. Nothing, no
    ''' usable fields, no matches or a Yes all give False. The return type is not declared, so the
    ''' Boolean is typed as Object.
    ''' </summary>
    Public Function CheckDuplicates(ByVal pers As tblpersonen)
        Dim res As Boolean = False
        If pers Is Nothing Then Return res
        Dim sql As String = "Select * from tblPersonen where ("
        Dim mysqlAnhang As String = ""

        If pers.perName1 IsNot Nothing Then
            ' Each given name must sound like either stored name column, so swapped first and last
            ' names still match. With both names set, both conditions must hold.
            mysqlAnhang &= "(Soundex(perName1) = soundex('" & SqlText(pers.perName1) & "') or Soundex(perName2)=soundex('" & SqlText(pers.perName1) & "'))"
            If pers.perName2 IsNot Nothing Then
                mysqlAnhang &= " AND (Soundex(perName1) = soundex('" & SqlText(pers.perName2) & "') or Soundex(perName2)=soundex('" & SqlText(pers.perName2) & "'))"
            End If
        ElseIf pers.perName2 IsNot Nothing Then
            mysqlAnhang &= "(Soundex(perName1) = soundex('" & SqlText(pers.perName2) & "') or Soundex(perName2)=soundex('" & SqlText(pers.perName2) & "'))"
        End If

        If Not pers.perplz Is Nothing Then
            If mysqlAnhang.Length > 0 Then
                mysqlAnhang &= " AND "
            End If
            ' The postal code must match exactly.
            mysqlAnhang &= " (perplz = '" & SqlText(pers.perplz) & "')"
        End If

        If pers.perstr IsNot Nothing Then
            If mysqlAnhang.Length > 0 Then
                mysqlAnhang &= " AND "
            End If
            Dim SSA() As String
            Dim StrasseOhneHausnummer As String = ""

            ' Strips the house number. If the street contains a dot, the text before the first dot
            ' is kept ("Hauptstr. 5" becomes "Hauptstr"). Otherwise every word except the last is
            ' kept ("Am Markt 12" becomes "Am Markt "). A single word leaves nothing, so the LIKE
            ' below then matches every non-null street.
            If pers.perstr.Contains(".") Then
                SSA = pers.perstr.Split(".")
                StrasseOhneHausnummer = SSA(0)
            Else
                SSA = pers.perstr.Split(" ")
                For i As Integer = 0 To SSA.Length - 2
                    StrasseOhneHausnummer &= SSA(i) & " "
                Next
            End If
            ' Either the whole street sounds alike or the stored street starts with the stripped
            ' name.
            mysqlAnhang &= "(Soundex(perstr) = soundex('" & SqlText(pers.perstr) & "') or perstr LIKE '" & SqlText(StrasseOhneHausnummer.TrimEnd) & "%')"
        End If

        ' With no criteria at all, no query is run and False is returned.
        If mysqlAnhang.Length = 0 Then Return res
        ' Closes the bracket opened in sql.
        mysqlAnhang &= ")"
        sql &= mysqlAnhang
        Dim db As New PersonenDataContext
        ' ExecuteQuery maps the columns returned by SELECT * onto tblpersonen by name.
        Dim pl As List(Of tblpersonen) = db.ExecuteQuery(Of tblpersonen)(sql).ToList()
        If pl.Count > 0 Then
            Dim gefunden As String
            gefunden = "Es wurden Personen gefunden, die Ihren Eingaben ziemlich ähnlich sind. Sehen Sie sich bitte die Liste durch: " & vbCrLf & vbCrLf
            For Each tmpperson In pl
                If tmpperson.perName1 IsNot Nothing Then
                    gefunden &= tmpperson.perName1 & ","
                End If
                If tmpperson.perName2 IsNot Nothing Then
                    gefunden &= tmpperson.perName2 & ", "
                End If
                If tmpperson.perstr IsNot Nothing Then
                    gefunden &= tmpperson.perstr & ", "
                End If
                If tmpperson.perplz Is Nothing = False Then
                    gefunden &= tmpperson.perplz & " " & tmpperson.perort & vbCrLf
                End If
            Next
            gefunden &= vbCrLf & "Wollen Sie diese Adresse dennoch erfassen?"
            ' No becomes True, which tells the caller not to save.
            res = msg(DialogArt.Nachfrage_Ja_Nein, gefunden) = MsgBoxResult.No
        End If
        Return res
    End Function

    ''' <summary>
    ''' Body surface area using the formula chosen in Defaults. Geschlecht only matters for Schlich,
    ''' where 0 selects the first variant.
    ''' </summary>
    Public Function Hautoberflaeche(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double, Optional ByVal Geschlecht As Integer = 0) As Double
        Return BerechneOberflaeche(GroesseIncm, GewichtInKG, Geschlecht, Defaults.HautOberflächenBerechnungsFormel)
    End Function
    ''' <summary>
    ''' Same calculation, with the formula passed by the caller.
    ''' </summary>
    Public Function Hautoberflaeche(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double, ByVal Geschlecht As Integer, ByVal Berechnungsart As module_main.HautOberflächenBerechnungsart) As Double
        Return BerechneOberflaeche(GroesseIncm, GewichtInKG, Geschlecht, Berechnungsart)
    End Function
    ''' <summary>
    ''' Dispatches to one formula. Each formula takes height in cm and weight in kg. Example with
    ''' 180 cm and 80 kg: MostellerOriginal gives sqrt(180*80/3600) = 2.0. An enum value without a
    ''' case returns 0.
    ''' </summary>
    Private Function BerechneOberflaeche(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double, ByVal Geschlecht As Integer, ByVal Berechnungsart As module_main.HautOberflächenBerechnungsart) As Double
        Dim res As Double = 0
        Select Case Berechnungsart
            Case module_main.HautOberflächenBerechnungsart.Gehan_George 'Gehan&George original : 0,0235 x [ G ] 0,42246 x [ W ] 0,51456

                res = BerechneGehanGeorge(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.Boyd
                res = BerechneBoydAlternativ(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.BoydOriginal
                res = BerechneBoydOriginal(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.Haycock 'Haycock original : 0,024265 * (G ^ 0,3964) * (W ^ 0,5378),
                res = BerechneHaycock(GroesseIncm, GewichtInKG)

            Case module_main.HautOberflächenBerechnungsart.Mosteller '= BSA 0.016667 * G ½ * W ½ = SQRT(WKG * GrÖße Zentimeter / 3600);Mosteller = 0.016667(ht.5)(wt.5)
                res = BerechneMosteller(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.MostellerOriginal
                res = BerechneMostellerOriginal(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.Dubois 'bzw Adult formula 0,007184 * G ^ 0,725 * W ^ 0,425
                res = BerechneDubois(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.Fujimoto
                'Fujimoto : 0,008883 x [ G ] 0,663 x [ W ] 0,444 
                res = BerechneFujimoto(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.Takahira 'Takahira : 0,007241 x [ G ] 0,725 x [ W ] 0,425
                res = BerechneTakahira(GroesseIncm, GewichtInKG)
            Case module_main.HautOberflächenBerechnungsart.Schlich 'männlich=0.000975482 * G ^ 1.08 * W ^ 0.46 ;weiblich = 0,00057948 x [ G ] 1,24 x [ W ] 0,38 
                res = BerechneSchlich(GroesseIncm, GewichtInKG, Geschlecht)
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Weight is converted to grams, and the exponent shrinks with log10 of that weight. Example
    ''' with 80 kg: log10(80000) is about 4.903, so the exponent is about 0.636 and the result for
    ''' 180 cm is about 2.01.
    ''' </summary>
    Private Function BerechneBoydOriginal(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        'BSA 0.0003207 x (Body height in cm)^0.3 x (body weight in g ^ (0.7285 - (0.0188 x Log (body weight in g)))
        Dim myExp As Double = 0.7285 - (0.0188 * Math.Log10(GewichtInKG * 1000.0R))
        Dim [myBase] As Double = (GewichtInKG * 1000.0R) ^ myExp
        Return 0.0003207 * (GroesseIncm ^ 0.3) * [myBase]
    End Function
    ''' <summary>
    ''' Takes kilograms directly, with the natural log in the exponent and its own constants. For
    ''' 180 cm and 80 kg the exponent is about 0.580 and the result about 2.01, close to the
    ''' gram-based version.
    ''' </summary>
    Private Function BerechneBoydAlternativ(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        Dim myExp As Double = 0.6157 - (0.00816474 * Math.Log(GewichtInKG))
        Dim [myBase] As Double = GewichtInKG ^ myExp
        Return 0.0332965 * (GroesseIncm ^ 0.3) * [myBase]
    End Function

    Private Function BerechneHaycock(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        Return 0.024265 * (GroesseIncm ^ 0.3964) * (GewichtInKG ^ 0.5378)
    End Function
    ''' <summary>
    ''' 0.01666667 is roughly 1/60, so this equals sqrt(height*weight)/60 and matches
    ''' MostellerOriginal except for the rounding of the constant.
    ''' </summary>
    Private Function BerechneMosteller(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        Return (0.01666667 * (GroesseIncm ^ 0.5)) * (GewichtInKG ^ 0.5)
    End Function
    Private Function BerechneMostellerOriginal(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        ' 180 cm and 80 kg give 14400/3600 = 4, and its square root is 2.0.
        Return ((GroesseIncm * GewichtInKG) / 3600.0) ^ 0.5
    End Function
    ''' <summary>
    ''' Uses the same exponents as BerechneTakahira; only the leading constant differs.
    ''' </summary>
    Private Function BerechneDubois(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        Return 0.007184 * (GroesseIncm ^ 0.725) * (GewichtInKG ^ 0.425)
    End Function
    Private Function BerechneGehanGeorge(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        ' 180 cm and 80 kg give roughly 0.0235 * 8.97 * 9.55, about 2.01.
        Return 0.0235 * (GroesseIncm ^ 0.42246) * (GewichtInKG ^ 0.51456)
    End Function
    Private Function BerechneFujimoto(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        ' Exponents 0.663 and 0.444 with the constant 0.008883.
        Return 0.008883 * (GroesseIncm ^ 0.663) * (GewichtInKG ^ 0.444)
    End Function
    Private Function BerechneTakahira(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double) As Double
        ' The constant is about 0.8 percent larger than Dubois's, so results are about that much
        ' higher for the same input.
        Return 0.007241 * (GroesseIncm ^ 0.725) * (GewichtInKG ^ 0.425)
    End Function
    ''' <summary>
    ''' Geschlecht 0 selects the first set of constants; any other value selects the second.
    ''' </summary>
    Private Function BerechneSchlich(ByVal GroesseIncm As Double, ByVal GewichtInKG As Double, ByVal Geschlecht As Integer) As Double
        Dim res As Double = 0
        If Geschlecht = 0 Then
            res = 0.000975482 * (GroesseIncm ^ 1.08) * (GewichtInKG ^ 0.46)
        Else
            res = 0.000579479 * (GroesseIncm ^ 1.24) * (GewichtInKG ^ 0.38)
        End If
        Return res
    End Function


    ''' <summary>
    ''' Checks four kinds of references to perid: patient, relative of a patient, specialist service
    ''' and staff member. Each hit adds a reason line. With any reason, the combined text is shown
    ''' and False is returned; with none, True is returned without a message.
    ''' </summary>
    Function PersonCanBeDeleted(ByVal perid As Integer) As Boolean
        Dim db As New PersonenDataContext
        Dim showstring As String = ""
        If db.tblPatienten.Where(Function(p) p.pat_perid = perid).Count > 0 Then
            showstring = "Das ist ein(e) Patient(in) " & vbCrLf
        End If
        ' One line for each patient this person is registered as a relative of, using that
        ' patient's display name.
        For Each angehoeriger As tblAngehoerige In db.tblAngehoerige.Where(Function(ang) ang.ang_perID = perid)
            showstring &= "Diese Person ist Angehörige(r) von " & GetShowNameByPerson(angehoeriger.tblPatienten.tblpersonen) & vbCrLf
        Next
        If db.tblfachdienste.Where(Function(f) f.fdi_perid = perid).Count > 0 Then
            showstring &= "Diese Person ist als Fachdienst deklariert " & vbCrLf
        End If
        If db.tblMitarbeiter.Where(Function(m) m.mit_perid = perid).Count > 0 Then
            showstring &= "Das ist ein(e) Mitarbeiter(in) " & vbCrLf
        End If
        If showstring.Length > 0 Then
            showstring &= vbCrLf & " und darf daher nicht gelöscht werden."
            msg(DialogArt.Benutzerinformation, showstring)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Lists every patient whose care network uses this service. If there is any such patient the
    ''' reasons are shown and False is returned; otherwise True.
    ''' </summary>
    Function FachdienstCanBeDeleted(ByVal fdiid As Integer) As Boolean
        Dim db As New PersonenDataContext
        Dim displayString As String = ""
        For Each betreuende In db.tblBetreuungsnetzPatient.Where(Function(p) p.pfd_fdiid = fdiid)
            displayString &= "Dieser Fachdienst ist aktiv bei " & GetShowNameByPerson(betreuende.tblPatienten.tblpersonen) & vbCrLf
        Next

        If displayString.Length > 0 Then
            displayString &= vbCrLf & " und darf daher nicht gelöscht werden."
            msg(DialogArt.Benutzerinformation, displayString)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Reports every staff member as not deletable, without any message.
    ''' </summary>
    Function MitarbeiterCanBeDeleted(ByVal mitid As Integer) As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Effective end of a prescription cycle: its end date, or today when it is open, cut back to
    ''' the patient's death date when that is earlier. Example: cycle end 31 May and death 20 May
    ''' 14:00 give 20 May; an open cycle with no death date gives today.
    ''' </summary>
    Function GetEndate(ByRef fall As tblVerordnungsZyklen) As Date
        Dim dtEnde As Date = Now.Date
        If fall.vozDatumEnde IsNot Nothing AndAlso fall.vozDatumEnde.HasValue Then
            dtEnde = fall.vozDatumEnde
        End If
        If fall.tblPatienten.patSterbedatum Is Nothing = False Then
            If fall.tblPatienten.patSterbedatum.Value.Date < dtEnde Then
                dtEnde = fall.tblPatienten.patSterbedatum.Value.Date
            End If
        End If
        Return dtEnde
    End Function


    ''' <summary>
    ''' Writes a semicolon-separated statistics file. It has one line per care cycle that has a
    ''' prescription whose voi_stvid is 3, ordered by patient number and then cycle start. A line
    ''' holds patient data, four diagnoses, cycle length, dying-place fields, care times split
    ''' before and during the pump, on-call figures, procedure counts, three referral groups, the
    ''' first symptom evaluation, pump details and per-staff entry counts. If the file cannot be
    ''' opened, a message is shown and nothing is written.
    ''' </summary>
    Sub MakeQUATALINStatistik(ByVal myFile As String)
        Dim db As New PersonenDataContext()
        Dim sw As System.IO.StreamWriter
        Try
            ' Overwrites any existing file and writes in the system's default ANSI code page.
            sw = New System.IO.StreamWriter(myFile, False, Encoding.Default)
        Catch ex As Exception
            msg(DialogArt.Benutzerinformation, "Die Datei " & myFile & " ist gerade geöffnet." & vbCrLf & "Bitte schließen Sie diese Datei oder speichern Sie die Statistik unter einem anderen Namen ab.")
            Return
        End Try
        Try
        Dim counter As Integer = 1
        Dim sc As String = ";"
        Dim mystring As String
        mystring = "Aktiv;LfdNr;Name;Vorname;GebDatum;Alter(bei Aufnahme);Geschlecht;Aufnahmedatum;Sterbedatum;Einteilung (onko, innere, neuro);"
        ' Staff flagged as external. This query is enumerated for the header and again for every
        ' row, so it must yield the same staff in the same order each time for the columns to line
        ' up.
        Dim mitarbeiterlist = From mit In db.tblMitarbeiter Where mit.mitKZExtern = True

        mystring &= "Haupdiagnose;Nebendiagnose;Nebendiagnose;Nebendiagnose;" & vbTab & "H.a. Leberinsuff;" & vbTab & "Nierensinsuff;" & vbTab & "Dauer Versorgung ges;" & vbTab & "Wunschsterbeort; tatsächlicher Sterbeort; Grund letzte stat. Einweisung; Grund warum Pat. ohne SAPV n. z.H.; Sterbeort n. Wunsch;"
        mystring &= "Gesamtzeit am Patient;Gesamtzeit Angehörige;Gesamtzeit systemisches;Zeit vor Pumpe Pat;Zeit Angeh vor Pumpe;Zeit vor Pumpe Syst;Zeit während Pumpe Pat;Zeit während Pumpe Angeh;Zeit während Pumpe Syst;"
        mystring &= "Zeit Rufbereitschaft gesamt;Anzahl Rufbereitschaftseinsätze gesamt;Zeit Rufbereitschaft vor Pumpe;Anzahl Rufbreitschaftseinsätze vor Pumpe;Zeit Rufbereitschaft während Pumpe;Anzahl Rufbereitschaftseinsätze während Pumpe;"
        mystring &= "Zeit Rufbereitschaft vor Ort vor Pumpe;Anzahl Rufbreitschaftseinsätze vor Ort vor Pumpe;Zeit Rufbereitschaft vor Ort während Pumpe;Anzahl Rufbereitschaftseinsätze vor Ort während Pumpe;"
        mystring &= "Sonographien gesamt;Sonogr. in RB.;Punktionen;Punktionen in RB.;"
        mystring &= "KKH Einweisung;KKH Einw während Pumpe;KKH Ein Grund;Einw durch SAPV;"
        mystring &= "Hospizeinweisung;HosEin während Pumpe;Hospiz Ein Grund;Einweis d SAPV;"
        mystring &= "Notarzteinsätze;während Pumpe;Notarzteinsatz Grund;Einwei durch SAPV;"
        mystring &= "Schmerz;urogenital;Wunde;kardial/respiratorisch;neurologisch/psychisch;Gastrointestinal;ethisch;sozial rechtl;Unterstützungsbearf Bezugssystem;existentielle Krisen;"
        mystring &= "Pumpe ja nein;Pumpe alt vs. neu;Applikationsart (iv, sc);Beginn Pumpe;Dauer bis Pumpe;Pumpe Ende;Pumpe Dauer;Pumpe bis Versterben?;Pumpe in Terminalphase?;Pumpe Indikation;Pumpe Inhalt;"
        mystring &= "Hauptmedikament;Zusatzmedikament;Zusatzmedikament1;Zusatzmedikament2;Zusatzmedikament3;Zusatzmedikament4;"
        mystring &= "Verträglichkeit;Anzahl Anpassungen;Dosis erhöht/erniedrigt;Grund Anpassung;Nebenwirkungen Pumpe;zusätzl. Kurzinfusionen"

        ' Adds one "<Kürzel> involviert" header column per external staff member, after the fixed
        ' columns.
        For Each mit In mitarbeiterlist
            mystring &= ";" & mit.MitarbeiterKürzel & " involviert"
        Next
        sw.WriteLine(mystring)
        sw.Flush()
        ' Inner join of patients with their cycles. A patient with several cycles yields several
        ' rows; a patient without cycles yields none.
        Dim myfaelle = From p In db.tblPatienten Join vz In db.tblVerordnungsZyklen On p.patid Equals vz.voz_patID
                       Order By p.patNummer, vz.vozDatumBeginn

        For Each fallpatient In myfaelle
            'm/w;Aufn (Datum);Versterben (Datum);hat Pat Pumpe (j/n);
            Dim mychk As Boolean = True
            Dim sterbedatum As String = "-"
            Dim vozende As String = ""
            Dim fall As tblVerordnungsZyklen = fallpatient.vz
            'Verordnungszeitraum
            If fall.tblVerordnungen.Where(Function(x) x.voi_stvid.GetValueOrDefault = 3).Count > 0 Then
                ' Only cycles with at least one prescription whose voi_stvid is 3 get this far.
                ' Other cycles write no line and do not advance counter.
                Dim fallBeginn As Date
                Dim fallEnde As Date
                Dim pumpenBeginn As Nullable(Of Date)
                Dim pumpenEnde As Nullable(Of Date)
                fallBeginn = fall.vozDatumBeginn
                ' The window ends today unless the cycle's end date or an earlier death date cuts
                ' it short.
                fallEnde = Now.Date
                ' The Aufnahmedatum column gets the cycle start date, converted implicitly to
                ' text.
                vozende = fallBeginn.Date
                If fall.vozDatumEnde Is Nothing = False Then
                    fallEnde = fall.vozDatumEnde.Value.Date
                End If
                If fallpatient.p.patSterbedatum Is Nothing = False Then
                    sterbedatum = fallpatient.p.patSterbedatum.Value.ToShortDateString
                    ' The death cut keeps the time of death, while the later comparisons use
                    ' .Date.
                    If fallEnde > fallpatient.p.patSterbedatum Then
                        fallEnde = fallpatient.p.patSterbedatum.Value
                    End If
                End If

                'Medikamentendaten - Beginn bei Pumpen - wichtig zum Überprüfen, welche Pumpe das "ist"
                Dim myPumpen = fallpatient.p.tblPumpen.Where(Function(x) x.pmpuserChangeDate >= fallBeginn.Date And x.pmpuserChangeDate.Date <= fallEnde.Date).OrderByDescending(Function(y) y.pmpIstHauptmedikament)
                ' The new pump module is read only from the patient's first tblPumpeName entry.
                ' Its headers that start inside the window are sorted by start date. The
                ' old-module list above puts entries marked as main medication first. A patient
                ' without a name entry gets an empty list.
                Dim myPumpenNEU As List(Of tblPumpenHeader) = If(fallpatient.p.tblPumpeName.Count > 0, fallpatient.p.tblPumpeName.FirstOrDefault.tblPumpenHeader.Where(Function(y) y.pmhLaeuftab.Date >= fallBeginn.Date And y.pmhLaeuftab.Date <= fallEnde.Date).OrderBy(Function(z) z.pmhLaeuftab).ToList, New List(Of tblPumpenHeader))
                Dim pumpenAltVsNeu As String = "n.a."
                ' Gives "alt", "neu", "alt & neu" or "n.a.", depending on which module has entries
                ' in the window.
                If myPumpen.Count > 0 Then
                    pumpenAltVsNeu = "alt"
                    If myPumpenNEU.Count > 0 Then
                        pumpenAltVsNeu = "alt & neu"
                    End If
                ElseIf myPumpenNEU.Count > 0 Then
                    pumpenAltVsNeu = "neu"
                End If
                ' With no pump in either module, mychk becomes False, and every column split by
                ' pump period is written as n.a.
                If myPumpen.Count + myPumpenNEU.Count = 0 Then
                    mychk = False
                End If

                Dim patgeschlecht As String = "m"
                ' The classification column comes from the name of the cycle's diagnosis type.
                Dim einteilung As String = fall.tblDiagnosearten.dganame
                If fallpatient.p.patIstWeiblich = True Then patgeschlecht = "w"
                ' The first ten fields. The age is calculated by ExaktesAlter at cycle start, not
                ' today.
                mystring = fallpatient.p.pataktiv.ToString & sc & counter.ToString & sc &
                                    fallpatient.p.tblpersonen.perName1 & sc &
                                    fallpatient.p.tblpersonen.perName2 & sc &
                                    fallpatient.p.patGeburtstag.Date.ToShortDateString() & sc &
                                    ExaktesAlter(fallpatient.p.patGeburtstag, fallBeginn).ToString() & sc &
                                patgeschlecht & sc &
                                vozende & sc &
                                sterbedatum & sc &
                                einteilung & sc

                ' Main diagnoses come first. Exactly four diagnosis fields are written: an index
                ' past the end throws, and the catch writes n.a. instead. A patient with one
                ' diagnosis therefore gets it plus three n.a. fields.
                Dim diagnosen = fall.tblDiagnosenInVerordnungen.OrderByDescending(Function(x) x.vdgIstHauptdiagnose)
                For i As Integer = 0 To 3
                    Try
                        Dim Dia As tblDiagnosenInVerordnungen = diagnosen(i)
                        If Dia.vdgNummer Is Nothing = False Then
                            mystring &= Dia.vdgNummer.Trim
                            If Dia.vdgText IsNot Nothing Then mystring &= " " & Dia.vdgText
                            mystring &= sc
                        Else
                            mystring &= "n.a."
                            If Dia.vdgText IsNot Nothing Then mystring &= " " & Dia.vdgText
                            mystring &= sc
                        End If
                    Catch ex As Exception
                        mystring &= "n.a." & sc
                    End Try
                Next
                'VerordnungsZeitraum
                Dim tdiff As Integer = fallEnde.Date.Subtract(fall.vozDatumBeginn.Date).Days + 1

                ' tdiff counts both ends: 1 to 10 March gives 10. The two empty fields in front
                ' fill the liver and kidney columns of the header.
                mystring &= ";" & ";" & _
                                        tdiff.ToString() & sc

                ' Five dying-place fields. Each stays n.a. unless its condition below holds.
                Dim hausarzt As String = "n.a."
                Dim gkvam As String = "n.a."
                Dim pwamsterbe As String = "n.a."
                Dim pwamteamsterbe As String = "n.a."
                Dim sterbeort As String = "n.a."
                With fallpatient.p
                    If .patSterbeOrtNachWunsch IsNot Nothing Then
                        ' hausarzt takes the place name only when patSterbeOrtNachWunsch is True.
                        ' sterbeort records the flag itself.
                        If .patSterbeOrtNachWunsch AndAlso .tblSterbeort IsNot Nothing Then
                            hausarzt = .tblSterbeort.stoname.Trim
                        End If
                        sterbeort = .patSterbeOrtNachWunsch.ToString
                    End If
                    If .tblSterbeort IsNot Nothing Then
                        gkvam = .tblSterbeort.stoname.Trim
                    End If
                    ' Free text is put in double quotes, with inner double quotes turned into
                    ' apostrophes, so semicolons inside it do not split the field. This only
                    ' happens for pat_stoid 4; the comment below only for pat_stoid 1.
                    If .patSterbeAngaben IsNot Nothing And .tblSterbeort IsNot Nothing AndAlso .pat_stoid = 4 Then
                        pwamsterbe = """" & .patSterbeAngaben.Replace("""", "'") & """"
                    End If

                    If .patSterbekommentar IsNot Nothing And .tblSterbeort IsNot Nothing AndAlso .pat_stoid = 1 Then
                        pwamteamsterbe = """" & .patSterbekommentar.Replace("""", "'") & """"
                    End If
                End With

                ' These five fields fill the header's columns from Wunschsterbeort to Sterbeort n.
                ' Wunsch, in that order.
                mystring &= hausarzt & sc & gkvam & sc & pwamsterbe & sc & pwamteamsterbe & sc & sterbeort & sc
                'hier starten die Statistikdaten

                'Pumpendaten
                Dim pümpstr As String = "n.a."
                Dim lFpmp As String = "n.a."
                Dim pumpenDauer As String = "n.a."
                Dim tageZurPumpe As Integer
                Dim pmptage As Integer = 0
                ' Later overwritten with the count of new-module pump adjustments. Keeps this text
                ' when only the old module has data.
                Dim pmptageInKH As String = "n.a. bei altem Pumpenmodul"
                Dim bisversterben As String = "false"

                ' Old module: the pump starts at the earliest begin date and ends at the latest
                ' end date among the entries in the window.
                If myPumpen.Count > 0 Then
                    Dim myallePumpen = (From x In myPumpen Where x.pmpBeginnDatum IsNot Nothing)
                    If myallePumpen.Count > 0 Then pumpenBeginn = myallePumpen.Min(Function(y) CDate(y.pmpBeginnDatum).Date)

                    Dim myallePumpenEnde = From x In myPumpen Where x.pmpEndeDatum IsNot Nothing
                    If myallePumpenEnde.Count > 0 Then
                        pumpenEnde = myallePumpenEnde.Max(Function(y) CDate(y.pmpEndeDatum).Date)
                    End If
                End If
                ' The latest new-module header by start date. Its contents later fill the
                ' medication fields.
                Dim myletztePumpe As tblPumpenHeader = myPumpenNEU.OrderByDescending(Function(x) x.pmhLaeuftab).FirstOrDefault
                ' New-module data, when present, replaces the begin date with the earliest header
                ' start. The end date is replaced only when the latest header has one, so an end
                ' date taken from the old module can remain.
                If myPumpenNEU.Count > 0 Then
                    pumpenBeginn = myPumpenNEU.Min(Function(x) x.pmhLaeuftab)
                    If myPumpenNEU.Count > 0 Then
                        pumpenBeginn = myPumpenNEU.Min(Function(x) x.pmhLaeuftab)
                    End If
                    If myletztePumpe IsNot Nothing Then
                        If myletztePumpe.pmhLaeuftBis IsNot Nothing Then
                            pumpenEnde = myletztePumpe.pmhLaeuftBis
                        End If
                    End If
                End If
                If pumpenBeginn IsNot Nothing Then
                    pümpstr = pumpenBeginn.Value.ToShortDateString
                    ' Both counts include both ends: a pump starting on the first cycle day gives
                    ' 1 day to pump, and a pump from 3 to 5 May gives a duration of 3.
                    tageZurPumpe = pumpenBeginn.Value.Date.Subtract(fall.vozDatumBeginn.Date).Days + 1
                    If pumpenEnde IsNot Nothing Then
                        pmptage = pumpenEnde.Value.Date.Subtract(pumpenBeginn.Value.Date).Days + 1
                        lFpmp = pumpenEnde.Value.ToShortDateString
                        pumpenDauer = pmptage.ToString
                    End If
                End If

                ' True when the death date falls on or before the last pump end date.
                If fallpatient.p.patSterbedatum IsNot Nothing And pumpenEnde IsNot Nothing Then
                    If fallpatient.p.patSterbedatum.Value.Date <= pumpenEnde.Value.Date Then
                        bisversterben = "true"
                    End If
                End If

                ' Care entries whose start and end both lie inside the cycle window. Every time
                ' total below is taken from this set.
                Dim myet As IEnumerable(Of tblVerlauf) = fallpatient.p.tblVerlauf.Where(Function(x) x.vlfDatumVon.Value.Date >= fallBeginn.Date And x.vlfDatumBis.Date <= fallEnde.Date)

                Dim myetvorpumpe As IEnumerable(Of tblVerlauf) = Nothing
                Dim myetwaehrendpumpe As IEnumerable(Of tblVerlauf) = Nothing

                ' Split by entry end date: before pump start, and from pump start on, limited to
                ' pump end when that is known. Entries ending after the pump end fall into neither
                ' part but still count in the totals.
                If pumpenBeginn IsNot Nothing Then
                    myetvorpumpe = myet.Where(Function(x) x.vlfDatumBis.Date < pumpenBeginn.Value.Date)
                    myetwaehrendpumpe = myet.Where(Function(x) x.vlfDatumBis.Date >= pumpenBeginn.Value.Date)
                    If pumpenEnde IsNot Nothing Then
                        myetwaehrendpumpe = myet.Where(Function(x) x.vlfDatumBis.Date >= pumpenBeginn.Value.Date And x.vlfDatumBis.Date <= pumpenEnde.Value.Date)
                    End If
                End If
                Dim zeitAngehVorPumpe As Decimal = 0
                Dim zeitSystVorPumpe As Decimal = 0
                Dim zeitPatVorPumpe As Decimal = 0

                Dim zeitAngehWaehrendPumpe As Decimal = 0
                Dim zeitSystWaehrendPumpe As Decimal = 0
                Dim zeitPatWaehrendPumpe As Decimal = 0

                ' Without a pump start both parts stay Nothing, so these sums remain 0.
                If myetvorpumpe IsNot Nothing Then
                    zeitAngehVorPumpe = myetvorpumpe.Sum(Function(x) x.vlfZeitAngehoerige)
                    zeitSystVorPumpe = myetvorpumpe.Sum(Function(x) x.vlfZeitSystemisch)
                    zeitPatVorPumpe = myetvorpumpe.Sum(Function(x) x.vlfZeitPatient)
                End If
                If myetwaehrendpumpe IsNot Nothing Then
                    zeitAngehWaehrendPumpe = myetwaehrendpumpe.Sum(Function(x) x.vlfZeitAngehoerige)
                    zeitSystWaehrendPumpe = myetwaehrendpumpe.Sum(Function(x) x.vlfZeitSystemisch)
                    zeitPatWaehrendPumpe = myetwaehrendpumpe.Sum(Function(x) x.vlfZeitPatient)
                End If

                Dim zeitAngehGesamt As Decimal = myet.Sum(Function(x) x.vlfZeitAngehoerige)
                Dim zeitSystGesamt As Decimal = myet.Sum(Function(x) x.vlfZeitSystemisch)
                Dim zeitPatGesamt As Decimal = myet.Sum(Function(x) x.vlfZeitPatient)

                'Rufbereitschaftsdienstdaten
                Dim rbZeitVorPumpe As Decimal = 0
                Dim rbAnzahlVorPumpe As Integer = 0
                Dim rbZeitWaehrendPumpe As Decimal = 0
                Dim rbAnzahlWaehrendPumpe As Integer = 0
                Dim rbVorOrtZeitVorPumpe As Decimal = 0
                Dim rbVorOrtAnzahlVorPumpe As Integer = 0
                Dim rbVorOrtZeitWaehrendPumpe As Decimal = 0
                Dim rbVorOrtAnzahlWaehrendPumpe As Integer = 0

                'während Pumpe:
                If myetwaehrendpumpe IsNot Nothing Then
                    ' On-call entries; a missing flag counts as not on-call. Time means the sum of
                    ' the three time parts, and the on-site subsets are entries with vlfHausbesuch
                    ' True.
                    Dim rbWaehrendPumpe As IEnumerable(Of tblVerlauf) = myetwaehrendpumpe.Where(Function(x) If(x.vlfIstRufBereitschaft, False))
                    rbZeitWaehrendPumpe = rbWaehrendPumpe.Sum(Function(y) y.vlfZeitAngehoerige + y.vlfZeitPatient + y.vlfZeitSystemisch)
                    rbAnzahlWaehrendPumpe = rbWaehrendPumpe.Count
                    rbVorOrtZeitWaehrendPumpe = rbWaehrendPumpe.Where(Function(x) x.vlfHausbesuch = True).Sum(Function(y) y.vlfZeitAngehoerige + y.vlfZeitPatient + y.vlfZeitSystemisch)
                    rbVorOrtAnzahlWaehrendPumpe = rbWaehrendPumpe.Where(Function(x) x.vlfHausbesuch = True).Count
                End If
                'vor Pumpe
                If myetvorpumpe IsNot Nothing Then
                    Dim rbVorPumpe As IEnumerable(Of tblVerlauf) = myetvorpumpe.Where(Function(x) If(x.vlfIstRufBereitschaft, False))
                    rbZeitVorPumpe = rbVorPumpe.Sum(Function(y) y.vlfZeitAngehoerige + y.vlfZeitPatient + y.vlfZeitSystemisch)
                    rbAnzahlVorPumpe = rbVorPumpe.Count
                    rbVorOrtZeitVorPumpe = rbVorPumpe.Where(Function(x) x.vlfHausbesuch = True).Sum(Function(y) y.vlfZeitAngehoerige + y.vlfZeitPatient + y.vlfZeitSystemisch)
                    rbVorOrtAnzahlVorPumpe = rbVorPumpe.Where(Function(x) x.vlfHausbesuch = True).Count
                End If
                'gesamt:
                Dim rbGesamt As IEnumerable(Of tblVerlauf) = myet.Where(Function(x) If(x.vlfIstRufBereitschaft, False))
                Dim rbZeitGesamt As Decimal = rbGesamt.Sum(Function(y) y.vlfZeitAngehoerige + y.vlfZeitPatient + y.vlfZeitSystemisch)
                Dim rbAnzahlGesamt As Integer = rbGesamt.Count

                ' "0.#" keeps at most one decimal place: 12.25 is written as 12.3 and 3.0 as 3.
                mystring &= zeitPatGesamt.ToString("0.#") & sc
                mystring &= zeitAngehGesamt.ToString("0.#") & sc
                mystring &= zeitSystGesamt.ToString("0.#") & sc

                ' The before and during groups each follow the header's order of patient,
                ' relatives, systemic.
                If mychk Then
                    mystring &= zeitPatVorPumpe.ToString("0.#") & sc
                    mystring &= zeitAngehVorPumpe.ToString("0.#") & sc
                    mystring &= zeitSystVorPumpe.ToString("0.#") & sc
                Else
                    mystring &= "n.a.;n.a.;n.a.;"
                End If

                If mychk Then
                    mystring &= zeitPatWaehrendPumpe.ToString("0.#") & sc
                    mystring &= zeitAngehWaehrendPumpe.ToString("0.#") & sc
                    mystring &= zeitSystWaehrendPumpe.ToString("0.#") & sc
                Else
                    mystring &= "n.a.;n.a.;n.a.;"
                End If
                ' On-call totals are written even without a pump. The eight split figures that
                ' follow need mychk.
                mystring &= rbZeitGesamt.ToString("0.#") & sc
                mystring &= rbAnzahlGesamt.ToString() & sc
                If mychk Then
                    mystring &= rbZeitVorPumpe.ToString("0.#") & sc
                    mystring &= rbAnzahlVorPumpe.ToString() & sc
                    mystring &= rbZeitWaehrendPumpe.ToString("0.#") & sc
                    mystring &= rbAnzahlWaehrendPumpe.ToString() & sc
                    mystring &= rbVorOrtZeitVorPumpe.ToString("0.#") & sc
                    mystring &= rbVorOrtAnzahlVorPumpe.ToString() & sc
                    mystring &= rbVorOrtZeitWaehrendPumpe.ToString("0.#") & sc
                    mystring &= rbVorOrtAnzahlWaehrendPumpe.ToString() & sc
                Else
                    mystring &= "n.a.;n.a.;n.a.;n.a.;n.a.;n.a.;n.a.;n.a.;"
                End If

                ' Procedures are counted by matching vlf_lstID against the configured service ids.
                ' The "in Dienst" counts also require the on-call flag, with a missing flag
                ' treated as False.
                Dim sonographien As Integer = (From x In myet Where x.vlf_lstID.Equals(Defaults.IDSono)).Count
                Dim sonographieninDienst As Integer = (From x In myet Where If(Not x.vlf_lstID.Equals(Defaults.IDSono), False, If(x.vlfIstRufBereitschaft, False))).Count
                Dim punktionen As Integer = (From x In myet Where x.vlf_lstID.Equals(Defaults.IDPunktion)).Count
                Dim punktionenindienst As Integer = (From x In myet Where If(Not x.vlf_lstID.Equals(Defaults.IDPunktion), False, If(x.vlfIstRufBereitschaft, False))).Count

                mystring &= sonographien.ToString() & sc
                mystring &= sonographieninDienst.ToString() & sc
                mystring &= punktionen.ToString() & sc
                mystring &= punktionenindienst.ToString() & sc
                'Einweisungen gesamt vs. einweisungen vom Haus / anzahl
                Dim freji As IEnumerable(Of tblExterneLeistungen) = (From f In fallpatient.p.tblExterneLeistungen Where f.freDatum.Date >= fallBeginn.Date And f.freDatum.Date <= fallEnde And f.freart = 1)
                Dim freho As IEnumerable(Of tblExterneLeistungen) = (From f In fallpatient.p.tblExterneLeistungen Where f.freDatum.Date >= fallBeginn.Date And f.freDatum.Date <= fallEnde And f.freart = 0)

                mystring &= MakeEinweisungen(freji, pumpenBeginn, pumpenEnde, mychk, ";")
                mystring &= "Hospiz n.a.;Hospiz n.a.;Hospiz n.a.;Hospiz n.a.;"
                mystring &= MakeEinweisungen(freho, pumpenBeginn, pumpenEnde, mychk, ";")
                'Symptome:
                Dim mysym = fallpatient.p.tblSymptomeEvaluation.OrderBy(Function(x) x.ksgDatum).FirstOrDefault
                If mysym IsNot Nothing Then
                    With mysym
                        mystring &= .ksgSchmerzSymptomatik & sc
                        mystring &= .ksgUroGenitalSymptomatik & sc
                        mystring &= .ksgUlzerWundenTumore & sc
                        mystring &= .ksgRespiratKardialSymptomatik & sc
                        mystring &= .ksgNeuroPsychoSymptomatik & sc
                        mystring &= .ksgGastroSymptomatik & sc
                        mystring &= .ksgEthikKonflikte & sc
                        mystring &= .ksgsozialRechtlProbleme & sc
                        mystring &= .ksgUnterstBezugssystem & sc
                        mystring &= .ksgKrisePatient & sc

                    End With
                Else
                    For j As Integer = 0 To 9
                        mystring &= "n.a." & sc
                    Next
                End If

                'Applikationsart (JA | NEIN);Pumpe alt vs. neu;Applikationsart (iv, sc);Beginn Pumpe;Dauer bis Pumpe;Pumpe Ende;Pumpe Dauer;
                If mychk Then
                    ' Eleven pump fields: "true", module kind, an empty application type, start,
                    ' days to pump, end, duration, the until-death flag, then three empty fields
                    ' for terminal phase, indication and content.
                    mystring &= "true;" & pumpenAltVsNeu & sc & sc
                    mystring &= pümpstr & sc
                    mystring &= tageZurPumpe.ToString() & sc & lFpmp & sc & pumpenDauer & sc & bisversterben & sc & sc & sc & sc

                    'pumpeninhalte
                    Dim Medis(5) As String
                    ' Six medication slots, matching the main and five additional medication
                    ' columns, all starting as n.a.
                    For i As Integer = 0 To 5
                        Medis.SetValue("n.a.", i)
                    Next i
                    'bisheriges Pumpenmodul:
                    If myPumpen.Count > 0 Then
                        ' Old-module names fill the slots with main medications first. An entry
                        ' beyond the sixth throws, and the empty catch skips it.
                        For i As Integer = 0 To myPumpen.Count - 1
                            Try
                                Medis.SetValue(myPumpen(i).pmpName, i)
                            Catch ex As Exception

                            End Try
                        Next
                    End If
                    ' If a new-module pump exists, all slots are reset and refilled from the
                    ' latest header's contents, so old-module names never mix in.
                    If myletztePumpe IsNot Nothing Then
                        For i As Integer = 0 To 5
                            Medis.SetValue("n.a.", i)
                        Next i
                        For i As Integer = 0 To myletztePumpe.tblPumpenInhalte.Count - 1
                            Try
                                Medis.SetValue(myletztePumpe.tblPumpenInhalte(i).tblRoteListeLight.rllStandardMedikament, i)
                            Catch ex As Exception

                            End Try
                        Next i
                        ' Counts adjustments between consecutive headers in start order. A pair
                        ' counts once if their content counts differ, or at the first position
                        ' where the medication id or the 24-hour dose differs. Example: headers A,
                        ' B, C where only the dose changes from B to C give 1.
                        Dim anzahlanpassungen As Integer = 0
                        For i As Integer = 0 To myPumpenNEU.Count - 2
                            Dim vonp As tblPumpenHeader = myPumpenNEU(i)
                            Dim zurp As tblPumpenHeader = myPumpenNEU(i + 1)
                            If vonp.tblPumpenInhalte.Count <> zurp.tblPumpenInhalte.Count Then
                                anzahlanpassungen += 1
                            Else
                                For j As Integer = 0 To vonp.tblPumpenInhalte.Count - 1
                                    Try
                                        If vonp.tblPumpenInhalte(j).pmi_rllid <> zurp.tblPumpenInhalte(j).pmi_rllid Then
                                            anzahlanpassungen += 1
                                            Exit For
                                        Else
                                            If vonp.tblPumpenInhalte(j).pmiDosis24h <> zurp.tblPumpenInhalte(j).pmiDosis24h Then
                                                anzahlanpassungen += 1
                                                Exit For
                                            End If
                                        End If
                                    Catch ex As Exception
                                        ' Any error while comparing a pair also counts as one
                                        ' adjustment.
                                        anzahlanpassungen += 1
                                        Exit For
                                    End Try

                                Next
                            End If

                        Next
                        ' The count fills the Anzahl Anpassungen column, after the empty
                        ' Verträglichkeit field.
                        pmptageInKH = anzahlanpassungen.ToString()
                    End If
                    For j As Integer = 0 To 5
                        ' + with an Object and a String concatenates here.
                        mystring += Medis.GetValue(j) + sc
                    Next
                    mystring = mystring & sc & pmptageInKH & sc & sc & sc & sc
                Else
                    ' Without a pump, every pump, medication and adjustment field is written as
                    ' n.a., keeping the column count.
                    mystring &= "False;n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a." & sc
                    mystring &= "n.a." & sc & "n.a." & sc & "n.a." & sc
                    For j As Integer = 0 To 5
                        mystring &= "n.a." & sc
                    Next
                    mystring &= "n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a." & sc & "n.a."
                End If

                ' For each external staff member, the number of their care entries in the window,
                ' in the same order as the header columns.
                For Each mit As tblMitarbeiter In mitarbeiterlist
                    Dim anzahlVerlaufseintraegevomMitarbeiter As Integer = (From t As tblVerlauf In myet Where t.vlf_mitid.Equals(mit.mitid)).Count
                    mystring &= ";" & anzahlVerlaufseintraegevomMitarbeiter.ToString()
                Next

                ' Flushing after each line keeps rows already written in the file if a later row
                ' throws. The Finally closes the file, and the exception still reaches the caller.
                sw.WriteLine(mystring)
                sw.Flush()

                ' Numbers only the cycles that were written, so LfdNr has no gaps.
                counter += 1
            End If
        Next
        sw.Flush()
        Finally
        sw.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Returns four fields: count, count during pump, comments, and count of internal ones. The
    ''' second field counts the pump window only when both pump dates are known, and is n.a. when
    ''' IsPumpe is False.
    ''' </summary>
    Private Function MakeEinweisungen(ByVal Einweisungen As IEnumerable(Of tblExterneLeistungen), ByVal beginnPumpe As Nullable(Of Date),
                                        ByVal EndePumpe As Nullable(Of Date), Optional ByVal IsPumpe As Boolean = False, Optional ByVal sc As String = ";") As String
        Dim res As String = ""
        Dim eianzahl As Integer
        Dim pumpeninstartdatum As Nullable(Of Date) = beginnPumpe
        Dim pumpeninenddatum As Nullable(Of Date) = EndePumpe
        eianzahl = Einweisungen.Count
        Dim eianzahlwaehrendpumpe As Integer
        ' If either date is missing the count stays 0, and it is still written as 0 when IsPumpe
        ' is True.
        If pumpeninstartdatum IsNot Nothing And pumpeninenddatum IsNot Nothing Then
            eianzahlwaehrendpumpe = Einweisungen.Where(Function(x) x.freDatum.Date >= pumpeninstartdatum.Value.Date And x.freDatum <= pumpeninenddatum.Value.Date).Count
        End If
        ' Counts the services flagged with freIstIntern, for the fourth field.
        Dim eianzahlmindest1tag As Integer = Einweisungen.Where(Function(x) x.freIstIntern).Count
        Dim eikomm() As String = Einweisungen.Where(Function(x) x.freKommentar IsNot Nothing).Select(Function(y) y.freKommentar).ToArray
        ' Comments are joined with backslashes and put in double quotes, with inner double quotes
        ' turned into apostrophes. With no comments the field is an empty quoted string.
        Dim eicomm As String = String.Join("\", eikomm)
        eicomm = """" & eicomm.Replace("""", "'") & """"
        Dim towaehrendpumpen As String = "n.a."
        If IsPumpe Then
            towaehrendpumpen = eianzahlwaehrendpumpe.ToString
        End If
        res &= eianzahl.ToString() & sc & towaehrendpumpen & sc & eicomm & sc & eianzahlmindest1tag.ToString() & sc
        Return res
    End Function


    Private Function PumpenStart(ByVal pmp As tblPumpen) As Date
        ' Start date of an old-module pump at midnight, or today when no begin date is set.
        Return If(pmp.pmpBeginnDatum Is Nothing, Now.Date, pmp.pmpBeginnDatum.Value.Date)
    End Function

    ''' <summary>
    ''' Full years at admission. One is subtracted when the birthday's month and day lie after the
    ''' admission's. Example: born 15 Jun 1950 and admitted 1 Mar 2020 give 69.
    ''' </summary>
    Function ExaktesAlter(ByVal Datum As Date, ByVal Aufnahmedatum As Date) As Integer
        Dim myYear As Integer = Aufnahmedatum.Year - Datum.Year
        ' An identical month and day counts as the birthday already reached: born 1 Mar 1950 and
        ' admitted 1 Mar 2020 give 70. Someone born 29 Feb and admitted 28 Feb of a non-leap year
        ' is one year younger.
        If Datum.Month > Aufnahmedatum.Month OrElse (Datum.Month = Aufnahmedatum.Month AndAlso Datum.Day > Aufnahmedatum.Day) Then
            myYear -= 1
        End If
        Return myYear
    End Function

    ''' <summary>
    ''' Returns whether a service with the configured team-meeting id exists. On a hit, the found
    ''' id, equal to the one searched for, is written back into Defaults.
    ''' </summary>
    Function CheckDefaultIDTeambesprechung() As Boolean
        Dim db As New PersonenDataContext
        Dim pn As IQueryable(Of tblleistungen) = From l In db.tblleistungen Where l.lstid = Defaults.lstID_TeamBesprechung
        If pn.Count > 0 Then module_main.Defaults.lstID_TeamBesprechung = pn.FirstOrDefault.lstid
        Return pn.Count > 0
    End Function


    ''' <summary>
    ''' Renames each numeric subfolder of the document path to "Name1,Name2 Nummer" for the patient
    ''' with that number; for example, folder 123 becomes "Müller,Anna 123". Failures and folders
    ''' without a matching patient go to a log next to the executable. A log with any content
    ''' triggers a message and opens the log in notepad. Then parbool2 is set and saved, so the
    ''' rename is not repeated. If the document path does not exist, nothing happens and the flag
    ''' stays unset.
    ''' </summary>
    Public Sub ChangeDirectoryNamesOfPatients(ByVal par As tblParameter)
        Dim db As New PersonenDataContext
        Dim mysw As System.IO.StreamWriter
        Dim mylog As String = My.Application.Info.DirectoryPath & "\PatientenOrdnerRename.log"
        Dim text As String = ""
        With Defaults
            Dim Patientenpfad As String
            If IO.Directory.Exists(.DokumentenPfad) Then
                mysw = New System.IO.StreamWriter(mylog, False, Encoding.Default)
                For Each Patientenpfad In IO.Directory.GetDirectories(.DokumentenPfad)
                    Dim Patnummer As String = System.IO.Path.GetFileName(Patientenpfad)
                    ' Folders that are not numeric are logged for manual handling and left as they
                    ' are.
                    If IsNumeric(Patnummer) Then
                        ' The folder name is compared with patNummer, and the first matching
                        ' patient is used.
                        Dim mypat As tblPatienten = db.tblPatienten.Where(Function(p) p.patNummer = Patnummer).FirstOrDefault
                        If mypat IsNot Nothing Then
                            Dim myper As tblpersonen = mypat.tblpersonen
                            Dim myname As String = ""
                            If myper.perName1 IsNot Nothing Then myname &= myper.perName1.Trim
                            If myper.perName2 IsNot Nothing Then myname &= "," & myper.perName2.Trim
                            text = myname & " " & Patnummer
                            Try
                                ' A rename failure, such as an existing target or a locked file,
                                ' is logged, and the loop goes on with the next folder.
                                Rename(Patientenpfad, .DokumentenPfad & "\" & text)
                            Catch ex As Exception
                                mysw.WriteLine("Verzeichnis " & Patientenpfad & " konnte nicht in " & text & " umbenannt werden " & vbCrLf & "..." & ex.Message & vbCrLf)
                            End Try
                        Else
                            mysw.WriteLine("Verzeichnis " & Patnummer & "  ist keine Patientennummer, das Verzeichnis muss manuell umbenannt oder gelöscht werden." & vbCrLf)
                        End If
                    Else
                        mysw.WriteLine("Verzeichnis " & Patnummer & "  ist keine Nummer, das Verzeichnis muss manuell umbenannt werden." & vbCrLf)
                    End If
                Next

                With mysw
                    .Flush()
                    .Close()
                End With
                ' Reads the finished log back in. Any content at all means at least one folder
                ' needs attention.
                Dim myo As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(mylog)
                Dim mys As String = ""
                With myo
                    While Not .EndOfStream
                        mys &= .ReadLine()
                    End While
                End With
                myo.Close()
                If mys.Length > 0 Then
                    ahoTools.msg(DialogArt.Systeminformation, "Die Konvertierung der Patientenordner wies Fehler auf.")
                    System.Diagnostics.Process.Start("notepad", mylog)
                End If
                ' The flag is set even when the log reported errors.
                par.parbool2 = True
                SetDefaultParameters(par)
            End If
        End With


    End Sub

    ''' <summary>
    ''' For each patient with cycles, moves care-network entries and relatives that have no cycle to
    ''' the patient's latest cycle by start date, marking them as not active at start. Services or
    ''' persons already present in that cycle are skipped, which avoids duplicates there. Afterwards
    ''' parbool1 is set and saved.
    ''' </summary>
    Sub MergeBetreuung(ByVal par As tblParameter)
        Dim db As New PersonenDataContext
        'für jeden Patienten in der Liste iterieren
        For Each patient As tblPatienten In From p In db.tblPatienten Select p
            Dim patid As Integer = patient.patid
            ' The count is used as a Boolean, so any nonzero count counts as True.
            If patient.tblVerordnungsZyklen.Count Then
                Dim vzid As Integer = patient.tblVerordnungsZyklen.OrderByDescending(Function(x) x.vozDatumBeginn).FirstOrDefault.vozID
                Dim sqlstring As String = ""
                ' Both ids are integers formatted into the SQL text. The NOT IN subquery excludes
                ' services already assigned to the target cycle.
                sqlstring = "update tblBetreuungsnetzPatient set pfd_vozid =" & vzid.ToString & ", pfdAktivBeiStart = 0 where pfd_vozid is Null and pfd_patid = " & patid.ToString & " and pfd_fdiID not in (Select pfd_fdiid from tblBetreuungsnetzPatient where pfd_vozID = " & vzid & ")"
                db.ExecuteCommand(sqlstring)
                ' Same rule for relatives, keyed by the person id.
                sqlstring = "update tblAngehoerige set ang_vozid =" & vzid.ToString & ", angAktivBeiStart = 0 where ang_vozid is Null and ang_patid = " & patid.ToString & " and ang_perID not in (Select ang_perID from tblAngehoerige where ang_vozID = " & vzid & ")"
                db.ExecuteCommand(sqlstring)

            End If
        Next
        ' Set after all patients have been processed. An exception earlier leaves the flag unset,
        ' so the run is repeated.
        par.parbool1 = True
        SetDefaultParameters(par)
    End Sub

    ''' <summary>
    ''' Opens a new Excel workbook listing active patients. clsPatient's public properties, found by
    ''' reflection, give one column each, with the names in row 1 and one row per patient below.
    ''' Excel is made visible at the end and left open for the user. Without active patients only a
    ''' message is shown.
    ''' </summary>
    Sub ListPatientenInExcel()
        Dim plist As System.Collections.ObjectModel.Collection(Of clsPatient) = (New clsAktivePatientenListe).aktivePatienten
        ' Values assigned to the alignment properties below.
        Dim AlignCenter As Integer = -4108
        Dim Valigntop As Integer = -4160

        If plist.Count > 0 Then
            Dim myXL As New Microsoft.Office.Interop.Excel.Application
            Dim mysheet As Microsoft.Office.Interop.Excel.Worksheet
            ' Workbooks.Add creates a workbook, and Worksheets.Add inserts a new sheet into it,
            ' which becomes the target.
            mysheet = myXL.Workbooks.Add.Worksheets.Add
            Dim allproperties As PropertyInfo() = GetType(clsPatient).GetProperties
            myXL.StandardFont = "Verdana"
            myXL.StandardFontSize = 7

            For i As Integer = 0 To allproperties.Length - 1
                Dim myProp As PropertyInfo = allproperties(i)
                Try
                    Dim myRange As Microsoft.Office.Interop.Excel.Range = mysheet.Cells(1, i + 1)
                    Dim ColName As String = myProp.Name.ToString()

                    myRange.EntireColumn.VerticalAlignment = Valigntop

                    ' Columns whose property name contains genehmigt or gefaxt are centred
                    ' horizontally.
                    If ColName.Contains("genehmigt") Or ColName.Contains("gefaxt") Then
                        myRange.EntireColumn.HorizontalAlignment = AlignCenter
                    End If
                    ' Errors while formatting a header cell are swallowed, so one bad column does
                    ' not stop the others.
                    mysheet.Cells(1, i + 1) = ColName

                Catch ex As Exception

                End Try
            Next

            ' Freezes the first row, so the headers stay visible while scrolling.
            With myXL.ActiveWindow
                .SplitRow = 1
                .SplitColumn = 0
                .FreezePanes = True
                ' Colours the range A1:Z1 whatever the number of properties.
                mysheet.Range("A1:Z1").Select()
                With .Selection.Interior
                    .Pattern = 1
                    .PatternColorIndex = -4105
                    .Color = 16776960
                    .TintAndShade = 0
                    .PatternTintAndShade = 0
                End With
            End With

            For j As Integer = 0 To plist.Count - 1
                Dim p As clsPatient = plist.Item(j)
                For i As Integer = 0 To allproperties.Length - 1
                    Dim myProp As PropertyInfo = allproperties(i)
                    Dim k As Integer = i + 1
                    Dim value As String = ""
                    ' Null property values become empty cells; every other value is written with
                    ' ToString.
                    If myProp.GetValue(p, Nothing) IsNot Nothing Then
                        value = myProp.GetValue(p, Nothing).ToString
                    End If
                    Dim myRange2 As Microsoft.Office.Interop.Excel.Range = mysheet.Cells(j + 2, k)
                    myRange2.Value() = value
                    ' Columns whose name contains Diagnose get a fixed width of 20. Every other
                    ' column is auto-fitted again on each row.
                    If myProp.Name.ToString.Contains("Diagnose") Then
                        myRange2.ColumnWidth = "20"
                    Else
                        myRange2.EntireColumn.AutoFit()
                    End If
                Next
            Next
            ' Showing Excel only at the end avoids redrawing while the cells are filled.
            myXL.Visible = True

        Else
            ' No active patient means no workbook is created.
            msg(DialogArt.Benutzerinformation, "Keine aktiven Patienten mit Fall.")
        End If
    End Sub

End Module
