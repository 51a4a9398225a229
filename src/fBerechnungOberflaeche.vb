''' <summary>
''' Declares a class that adds no fields, properties or methods of its own.
''' </summary>
Public Class fBerechnungOberflaeche

End Class
