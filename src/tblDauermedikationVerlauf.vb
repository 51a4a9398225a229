Partial Public Class tblDauermedikationVerlauf

End Class
