' Exposes two read-only text forms of the Hautoberflaeche result for _vpaGroesse and _vpaGewicht;
' both recompute it on every read, so they track later changes to those fields.
Partial Public Class tblVerlaufPatient
    Dim _HautOberFlaeche As String

    Public ReadOnly Property vpaHautOberFlaeche As String
        Get
            ' Overwrites the cached field on each read; the format gives four decimals and group
            ' separators, e.g. 1.8 becomes "1.8000", with separators set by the current culture.
            Me._HautOberFlaeche = Hautoberflaeche(Me._vpaGroesse, Me._vpaGewicht, 0).ToString("##,##0.0000")
            Return Me._HautOberFlaeche
        End Get
    End Property

    Public ReadOnly Property vpaHautOberFlaecheFormatiert As String
        Get
            ' Same value and format with an "m²" suffix; this one is not stored in
            ' _HautOberFlaeche.
            Return Hautoberflaeche(Me._vpaGroesse, Me._vpaGewicht, 0).ToString("##,##0.0000 m²")
        End Get
    End Property


End Class
