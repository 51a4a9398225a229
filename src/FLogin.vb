''' <summary>
''' Login dialog. On OK, the entered user name and password are checked by CheckLogin against the
''' selected or typed server. CheckLogin opens a SQL connection to the pallicare catalog, copies
''' that connection string into three settings, and then looks up the staff member, the admin flag
''' and the doctor flag. Only when it returns a non-empty name are the server and user saved and
''' LoginOK set before the dialog closes, so callers should read LoginOK and the read-only
''' properties after it closes. On load, a saved server is offered on its own with the saved user
''' filled in; otherwise the network is searched for SQL Server instances.
''' </summary>
Public Class FLogin
    Private _ServerString As String
    Private _Anmeldung As String
    Private _PwdString As String
    Private _UserName As String
    Private _mitid As Integer
    Private _istArzt As Boolean
    Private seltext As String = ""
    Private _istAdmin As Boolean
    Public LoginOK As Boolean = False

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Ok Button Control Code...
        If UsernameTextBox.Text.Length = 0 Then
            msg(DialogArt.Systeminformation, "Bitte Benutzer eingeben")
            UsernameTextBox.Focus()
            Exit Sub
        End If

        _Anmeldung = UsernameTextBox.Text
        _PwdString = PasswordTextBox.Text

        ' CheckLogin shows its own message on failure and returns "", so the failure branch only
        ' moves focus and leaves the dialog open for another try.
        _UserName = CheckLogin(Me.ServerString, Me.Anmeldung, _PwdString)


        If _UserName.Length > 0 Then
            ' Settings are written only after a successful login, so a failed attempt never
            ' overwrites the last working server and user.
            My.Settings.SQLServer = Me.ServerString
            My.Settings.SQLServerUser = Me.Anmeldung
            My.Settings.Save()
            Me.LoginOK = True
        Else
            UsernameTextBox.Focus()
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Cancel Button Control Code...
        Me.Close()
    End Sub

    Private Sub FLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing saved server and an empty one both lead to enumeration. A saved server becomes
        ' the only list item, so the network scan is skipped until btnServer is pressed.
        If My.Settings.SQLServer Is Nothing = False Then
            seltext = My.Settings.SQLServer
            If seltext.Length > 0 Then

                UsernameTextBox.Text = My.Settings.SQLServerUser
                cbserver.Items.Add(seltext)
            Else
                Me.GetSQLServers()
            End If
        Else
            Me.GetSQLServers()
        End If
        ' With an empty list (no saved server and none found), setting index 0 throws. The
        ' exception is swallowed, so the combo stays blank and the server name can be typed in.
        Try
            cbserver.SelectedIndex = 0
        Catch ex As Exception

        End Try

        ' Focus set during Load may not take effect because the form is not yet visible, which is
        ' why FLogin_Shown repeats this step.
        If UsernameTextBox.Text.Length > 0 Then PasswordTextBox.Focus()
        
    End Sub

    Public ReadOnly Property ServerString() As String
        Get
            ' An index of -1 means the text was typed rather than picked, so the raw text is used.
            ' The field is refreshed on every read.
            If cbserver.SelectedIndex = -1 Then
                _ServerString = cbserver.Text
            Else
                _ServerString = cbserver.Items(cbserver.SelectedIndex)
            End If

            Return _ServerString
        End Get
    End Property

    Public ReadOnly Property Anmeldung() As String
        Get
            Return _Anmeldung
        End Get
    End Property

    Public ReadOnly Property UserName() As String
        Get
            Return _UserName
        End Get
    End Property

    Public ReadOnly Property mitid() As Integer
        Get
            Return _mitid
        End Get
    End Property

    Public ReadOnly Property Kennwort() As String
        Get
            Return _PwdString
        End Get
    End Property

    Public ReadOnly Property IstArzt() As Boolean
        Get
            Return _istArzt
        End Get
    End Property

    Public ReadOnly Property IstAdmin() As Boolean
        Get
            Return _istAdmin
        End Get
    End Property


    ''' <summary>
    ''' Checks the SQL login by opening a connection to the pallicare database, stores the
    ''' connection strings for the program and reads the staff member behind the login. Returns
    ''' the display name, or "" after a message when the login fails.
    ''' </summary>
    Public Function CheckLogin(ByVal Server As String, ByVal User As String, ByVal Passwort As String) As String
        Dim csb As New SqlClient.SqlConnectionStringBuilder
        csb.DataSource = Server
        csb.InitialCatalog = "pallicare"
        csb.UserID = User
        csb.Password = Passwort
        ' conn and AdminConnection copy the string after opening, so it keeps the password.
        csb.PersistSecurityInfo = True
        ' These fields are set before connecting, so Anmeldung and Kennwort reflect this attempt
        ' even when it fails.
        _Anmeldung = User
        _PwdString = Passwort

        Using cn As New SqlClient.SqlConnection(csb.ConnectionString)
            Try
                cn.Open()
            Catch ex As Exception
                msg(DialogArt.Systeminformation, "Anmeldung fehlgeschlagen: " & ex.Message)
                Return ""
            End Try
            ' This runs only after Open succeeded, and the same string, password included, goes
            ' into all three settings.
            My.Settings.pallicareConnectionString = csb.ConnectionString
            My.Settings.quatanexConnectionString = csb.ConnectionString
            My.Settings.ConnectionString = csb.ConnectionString

            ' The administrator account of the AU parameter needs no staff member.
            If IsAdminUser(User) Then
                AdminUser.LoggedIn = True
                _istAdmin = True
                Return User
            End If

            ' The inner join needs a matching person row. The left join keeps staff without a
            ' title, giving a DBNull titname. If several staff rows match the login, only the
            ' first is used.
            Dim cmd As New SqlClient.SqlCommand("Select mitid, mitIsAdmin, pername1, pername2, titname from tblmitarbeiter inner join tblpersonen on mit_perid = perid left join tbltitel on per_titid = titid where mitdbuser = @user", cn)
            cmd.Parameters.AddWithValue("@user", User)
            Dim dt As New DataTable
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                msg(DialogArt.Systeminformation, "Der Benutzer " & User & " ist keinem Mitarbeiter zugeordnet.")
                Return ""
            End If
            Dim dr As DataRow = dt.Rows(0)
            _mitid = dr("mitid")
            ' A NULL mitIsAdmin counts as not admin.
            _istAdmin = Not IsDBNull(dr("mitIsAdmin")) AndAlso CBool(dr("mitIsAdmin"))

            ' A doctor works in the area that parameter ARZT_PFLEGEID names in Wert 1.
            cmd = New SqlClient.SqlCommand("Select count(*) from tblMitarbeiterArbeitsbereiche inner join tblparameter on mtt_berid = parint1 where parbereich = 'SYSTEM' and parname = 'ARZT_PFLEGEID' and mtt_mitid = @mitid", cn)
            cmd.Parameters.AddWithValue("@mitid", _mitid)
            _istArzt = CInt(cmd.ExecuteScalar()) > 0

            ' DBNull parts concatenate as empty, and Trim removes the leftover space. For example,
            ' pername2 "Anna", pername1 "Muster" and titname "Dr." give "Dr. Anna Muster", while a
            ' missing pername2 gives "Muster".
            Dim Name As String = ("" & dr("pername2") & " " & dr("pername1")).Trim
            If Not IsDBNull(dr("titname")) Then Name = dr("titname") & " " & Name
            Return Name
        End Using
    End Function

    Private Sub btnServer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnServer.Click
        Me.GetSQLServers()
    End Sub

    Private Sub GetSQLServers()
        Me.Cursor = Cursors.WaitCursor
        ' Retrieve the enumerator instance and then the data.
        Dim servers As DataTable = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources()

        ' Display the contents of the table.
        If servers.Rows.Count <> 0 Or cbserver.Items.Count <> -1 Then

            For Each row As DataRow In servers.Rows
                Dim Item As String = row("ServerName").ToString()
                ' For example, ServerName "SRV1" with InstanceName "SQLEXPRESS" gives
                ' "SRV1\SQLEXPRESS", while a default instance stays "SRV1".
                If row("InstanceName").ToString().Length > 0 Then Item &= "\" & row("InstanceName").ToString()
                ' The saved server that Load already added is skipped, so it does not appear
                ' twice.
                If seltext.Length = 0 OrElse Item <> seltext Then cbserver.Items.Add(Item)

            Next

            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub FLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If UsernameTextBox.Text.Length > 0 Then PasswordTextBox.Focus()
    End Sub
End Class
