Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' A fresh database for the job tests: the SQL Server stand-in from stubs/ on a free local port,
''' created from the project's schema; the program logs in to it through FLogin.CheckLogin as the
''' first user, which sets the connection strings every job reads.
''' </summary>
Public Class Datenbank
    Implements IDisposable

    Public ReadOnly Port As Integer
    Public ReadOnly Server As String
    Public ReadOnly AnmeldeName As String
    Private ReadOnly _prozess As Process

    Public Sub New()
        Dim frei As New TcpListener(IPAddress.Loopback, 0)
        frei.Start()
        Port = CType(frei.LocalEndpoint, IPEndPoint).Port
        frei.Stop()
        Server = "127.0.0.1," & Port
        Dim root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim datei As String = Path.Combine(Path.GetTempPath(), "dradedor-test-" & Port & ".db")
        File.Delete(datei)
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""",
            Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"), Port, datei,
            Path.Combine(root, "src", "Datenbank", "schema.sql"))) With {.UseShellExecute = False}
        _prozess = Process.Start(info)
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(200)
            End Try
        Next
        ' As the program's Startup: Mono's binding mends first.
        MonoBindings.Register()
        Dim login As New FLogin
        AnmeldeName = login.CheckLogin(Server, "admin", "admin")
        ' As InitDefaults: the user's staff member is the one whose entries the jobs store.
        PallicareUser.UserMitarbeiterID = login.mitid
        ' As InitDefaults: the shared connection takes the login's string, names the database and loads the defaults.
        module_main.conn.ConnectionString = Global.dradedor.My.MySettings.Default.pallicareConnectionString
        module_main.conn.Open()
        DataBaseName = module_main.conn.Database
        ServerName = module_main.conn.DataSource
        Get_DefaultIDs()
        module_main.conn.Close()
        ' As InitDefaults: the upgrade fills the lists a new person's defaults point at (Religion 1), then the environment.
        AddNewColumns()
        AddEnvironment()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not _prozess.HasExited Then _prozess.Kill()
    End Sub
End Class

<CollectionDefinition("Datenbank")>
Public Class DatenbankSammlung
    Implements ICollectionFixture(Of Datenbank)
End Class

''' <summary>
''' Answers the program's message boxes as a user would (Enter on the default button, or the
''' answer given) while an action runs, and gives back their texts; a file dialog gets the file.
''' </summary>
Public Module Dialoge
    Public Function Beantworte(ByVal aktion As Action, Optional ByVal antwort As Windows.Forms.DialogResult = Windows.Forms.DialogResult.None, Optional ByVal datei As String = Nothing) As List(Of String)
        Dim texte As New List(Of String)
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList
                                   If f.GetType.Name.Contains("MessageBox") Then
                                       ' Mono's message box draws its text itself and keeps it in a private field.
                                       Dim feld = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                       texte.Add(If(feld Is Nothing, f.Text, CStr(feld.GetValue(f))))
                                       If antwort = Windows.Forms.DialogResult.None Then f.Close() Else f.DialogResult = antwort
                                   ElseIf TypeOf f Is Windows.Forms.ThreadExceptionDialog Then
                                       ' An exception that reached the program's exception dialog: its text is taken, the dialog closed (Weiter).
                                       texte.Add(String.Join(" ", f.Controls.OfType(Of Windows.Forms.Control).Select(Function(c) c.Text)))
                                       f.Close()
                                   ElseIf f.GetType.Name = "DialogForm" AndAlso datei IsNot Nothing Then
                                       ' Mono's file dialog is a form whose owner keeps the name box and the Speichern button.
                                       Dim d = f.GetType.GetField("owner", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)
                                       Dim teil = Function(n As String) GetType(Windows.Forms.FileDialog).GetField(n, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(d)
                                       teil("fileNameComboBox").Text = datei
                                       teil("openSaveButton").PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            aktion()
        Finally
            t.Stop()
        End Try
        Return texte
    End Function
End Module

''' <summary>
''' Leaves a field as Tab does: its bindings write its value into the record (a test's PerformClick
''' sends no click through Mono's EndEditFilter, which writes it for a user's click).
''' </summary>
Public Module Eingaben
    Public Sub Verlassen(ByVal feld As Windows.Forms.Control)
        For Each b As Windows.Forms.Binding In feld.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Types each value into the field before it and leaves the field.</summary>
    Public Sub Ausfuellen(ByVal ParamArray felderUndWerte() As Object)
        For i As Integer = 0 To felderUndWerte.Length - 1 Step 2
            CType(felderUndWerte(i), Windows.Forms.Control).Text = CStr(felderUndWerte(i + 1))
            Verlassen(felderUndWerte(i))
        Next
    End Sub
End Module
