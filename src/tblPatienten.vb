' Adds display properties to the partial patient class: a shortened patient number and name
' strings read from the linked person record.
Option Strict Off

Partial Public Class tblPatienten
    Private _patNummerFormatiert As String
    Private _ZunameVorname As String
    Private _VornameZuname As String

    Public ReadOnly Property patNummerFormatiert As String
        Get
            _patNummerFormatiert = patNummer
            Try
                ' Takes characters 2–3 and 5–7, so "AB05X123" becomes "05-123"; a shorter or
                ' missing number throws here and the unformatted value is returned.
                Dim monat As String = patNummer.Substring(2, 2)
                Dim lfd As String = patNummer.Substring(5, 3)

                _patNummerFormatiert = monat & "-" & lfd
            Catch ex As Exception

            End Try
            Return _patNummerFormatiert
        End Get
    End Property
    Public ReadOnly Property ZunameVorname As String
        Get
            _ZunameVorname = Me.tblpersonen.NameVorName
            Return _ZunameVorname
        End Get
    End Property
    Public Property VornameZuname As String
        Get
            _VornameZuname = Me.tblpersonen.VornameName
            Return _VornameZuname
        End Get
        Set(value As String)
            _VornameZuname = value
        End Set
    End Property
End Class
