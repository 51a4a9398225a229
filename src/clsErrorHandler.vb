' Declares a StreamWriter field, _wrtStream, for this partial error handler class.
Imports System.IO
Partial Public Class clsErrorHandler
    Dim _wrtStream As StreamWriter

End Class
