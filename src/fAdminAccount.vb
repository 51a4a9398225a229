''' <summary>
''' Lets the user change the stored administrator name and password. The name field is prefilled
''' from AdminUser.user on load. OK saves only when both password entries match and the user
''' confirms, writing both values encrypted as the SYSTEM/AU parameter.
''' </summary>
Public Class fAdminAccount

    Private Sub fAdminAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.tbUser.Text = AdminUser.user
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' On a mismatch the form stays open for correction. Once the passwords match, the form
        ' closes whether or not the user confirmed saving.
        If CheckKennwort() Then
            If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, "Die Daten des Administrators werden nun geändert. Sie müssen diese Änderungen anschließend in der Datenbank bestätigen!" & vbNewLine & "Möchten Sie das?") = MsgBoxResult.Yes Then
                ' Name and password are each encrypted separately and stored as the two string
                ' values of one parameter.
                database.SetDefaultParameters(New tblParameter With {.parBereich = "SYSTEM", .parName = "AU", .parStringValue1 = Encrytp_Rijndael(Me.tbUser.Text), .parStringValue2 = Encrytp_Rijndael(Me.tbpwd.Text)})
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Die Admindaten wurden gändert")
            End If
            Me.Close()
        End If

    End Sub

    Private Function CheckKennwort() As Boolean
        ' Two empty password fields count as matching.
        If Me.tbpwd.Text <> Me.tbpwd1.Text Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, Defaults.KommentarUpps & "die beiden Kennwörter stimmen nicht überein...")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
