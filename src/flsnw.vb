''' <summary>
''' Other partial part inherits fDatum and adds both option checkboxes.
''' </summary>
Public Class flsnw

#Region "public base methods and events"
    ''' <summary>
    ''' Class constructor
    ''' </summary>
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

End Class
