Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' One value for a parameter field of a report, held until SetReportValues hands it to the report
''' by the field's name.
''' </summary>
Public Class DiscreteParameter
    Private ReadOnly _report As ReportDocument
    Private ReadOnly _name As String
    Public Value As Object

    Public Sub New(ByVal report As ReportDocument, ByVal name As String, ByVal value As Object)
        _report = report
        _name = name
        Me.Value = value
    End Sub

    Public Sub SetReportValues()
        _report.SetParameterValue(_name, Value)
    End Sub
End Class
