' Lets the user change their own SQL Server login password. After a confirmation prompt, the old
' entry is checked against the cached user password, and the new one must be at least four
' characters long and typed identically twice. The change is made on the server first. Only if
' that succeeds is the cached password updated, the stored connection string rebuilt with the new
' password, and the application restarted. Cancel just closes the form.
Imports System.Data.SqlClient
Public Class fchangeKennwort


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Versucht das Nutzerkennwort zu ändern
        If ahoTools.msg(ahoTools.DialogArt.Sicherheitsnachfrage_Ja_Nein, "Wollen Sie wirklich Ihr Kennwort ändern?") = MsgBoxResult.Yes Then
            ' Compared with the password held in memory, so a wrong old password is rejected
            ' without any server round trip.
            If KennwortAlt.Text = PallicareUser.UserPWD Then
                ' For example "abc" is rejected and "abcd" is accepted.
                If KennwortNeu.Text.Length >= 4 Then
                    If KennwortNeu.Text = Bestaetigung.Text Then

                        'Setzen des neuen Kennworts
                        Dim cnConnection As New SqlConnection
                        cnConnection.ConnectionString = My.Settings.pallicareConnectionString
                        Try
                            ' Opening first logs in with the current credentials, so a failed
                            ' login raises the SqlException handled below before any change is
                            ' attempted.
                            cnConnection.Open()
                            SqlConnection.ChangePassword(cnConnection.ConnectionString, KennwortNeu.Text)
                        Catch ex As SqlException
                            ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Sorry, das Kennwort konnte nicht geändert werden: " & ex.Message)
                            ' Leaving here skips the cache and settings updates, while Finally
                            ' still closes and disposes the connection.
                            Exit Sub
                        Finally
                            cnConnection.Close()
                            cnConnection.Dispose()
                        End Try

                        'Setzen der Usereigenschaft im entsprechenden User
                        PallicareUser.UserPWD = KennwortNeu.Text


                        'Eintragen des Connectionstrings in App.config
                        Dim simpleCs As New Data.Common.DbConnectionStringBuilder()
                        simpleCs.ConnectionString = My.Settings.pallicareConnectionString
                        ' Only the Password key is replaced; the server, database, user and any
                        ' other keys from the original string are kept.
                        simpleCs.Item("Password") = KennwortNeu.Text
                        My.Settings.ConnectionString = simpleCs.ConnectionString


                        'Neustart der Anwendung mit neuen Parametern
                        ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Kennwort erfolgreich geändert -  pallicare.net wird nun neu gestartet, um die Änderungen wirksam zu machen.")
                        'Close Anwendung
                        Me.Close()
                        Application.Restart()

                    Else
                        ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Sorry, die Kennwörter stimmen nicht überein, bitte ändern!")
                        KennwortNeu.Focus()
                    End If
                Else
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Sorry, aber das Kennwort sollte mindestens 4 Zeichen lang sein.")
                End If
            Else
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Sorry, aber das alte Kennwort stimmt so nicht.")
            End If
        End If

    End Sub

    Private Sub btnAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbruch.Click
        'Form schließen
        Me.Close()
    End Sub
End Class
