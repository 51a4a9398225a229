''' <summary>
''' Frontend zur Verwaltung von Veranstaltungen
''' </summary>
Public Class fEvents
    Private Sub fEvents_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub fEvents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before the user data and Initialize so the control has its
        ' database source when it starts up.
        Uc_Events.ConnectionString = My.Settings.pallicareConnectionString

        With PallicareUser
            Me.Uc_Events.InitUser(.UserID, .UserIstAdmin, .UserIstArzt, 2, .UserName, .UserPWD)
        End With

        ' Called last, once the connection and user are in place.
        Me.Uc_Events.Initialize()
    End Sub

    ''' <summary>
    ''' Closes the form when the embedded control raises CloseRequest.
    ''' </summary>
    Private Sub Uc_Events_CloseRequest() Handles Uc_Events.CloseRequest
        Close()
    End Sub
End Class
