''' <summary>
''' Form whose load handler is empty.
''' </summary>
Public Class ftest

    Private Sub ftest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
