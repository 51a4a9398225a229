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

        ' CheckLogin returns the user's name, and an empty result means the login failed.
        _UserName = CheckLogin(Me.ServerString, Me.Anmeldung, _PwdString)


        If _UserName.Length > 0 Then
            ' Server and user are stored only after a successful check, so a failed attempt keeps
            ' the previous values; the password is never stored.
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
        ' A remembered server is listed alone; the network is only searched when none is stored or
        ' on the button.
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
        ' This throws when the list is empty and is ignored, so the user can still type a server
        ' name.
        Try
            cbserver.SelectedIndex = 0
        Catch ex As Exception

        End Try

        ' Load runs before the form is visible, so this focus may not take; Shown repeats it.
        If UsernameTextBox.Text.Length > 0 Then PasswordTextBox.Focus()
        
    End Sub

    Public ReadOnly Property ServerString() As String
        Get
            ' With no list entry selected, the typed text is the server.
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
                Dim Item As String = row("ServerName") & "\" & row("InstanceName")
                ' Skips the remembered server, which is already in the list.
                If seltext.Length = 0 OrElse Item <> seltext Then cbserver.Items.Add(Item)

            Next

            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub FLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If UsernameTextBox.Text.Length > 0 Then PasswordTextBox.Focus()
    End Sub
End Class
