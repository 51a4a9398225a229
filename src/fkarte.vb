''' <summary>
''' Navigates its web browser control to url, which must be set before loading.
''' </summary>
Public Class fKarte
    Inherits System.Windows.Forms.Form
    Public Property url As String
    Private Sub fKarte_Load(sender As Object, e As EventArgs) Handles Me.Load
        wbKarte.Navigate(_url)
    End Sub
End Class
