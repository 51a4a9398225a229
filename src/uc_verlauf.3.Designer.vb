Partial Class uc_verlauf
    Inherits dradedor.uc_detail

End Class
