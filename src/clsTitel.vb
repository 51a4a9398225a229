''' <summary>
''' Holds one title record: an optional id, its name and a sort position.
''' </summary>
Public Class clsTitel
    Public Property titid As Nullable(Of Integer)
    Public Property titname As String
    Public Property titPosition As Integer
End Class
