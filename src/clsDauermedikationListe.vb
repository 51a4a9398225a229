Imports wclSelvolioControls

Public Class clsDauermedikationListe
    Private _Medikament As String
    Private _Dosierung As String
    Private _Applikation As String
    Private _Medikation As tblDauerMedikationenZeitplanDosis
    ''' <summary>
    ''' Sets nothing, so every field starts as Nothing until code inside the class assigns it.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Has no setter, so only code inside this class can change the value.
    ''' </summary>
    Public ReadOnly Property Medikament() As String
        Get
            Return _Medikament
        End Get
    End Property
End Class
