Option Strict On
Option Explicit On

Namespace My
Partial Friend Class MyApplication

    ' The login and the defaults come first; InitDefaults ends the program when the login fails.
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        Global.dradedor.MonoBindings.Register()
        InitDefaults()
    End Sub

End Class
End Namespace
