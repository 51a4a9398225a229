' Stand-in for Crystal Reports (CrystalDecisions.Shared): parameter values, page margins, paper
' orientation, export options and the request context, as far as the program uses them. A plain
' stand-in; no report is rendered.

Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        Property Name() As String
        Property CurrentValues() As ParameterValues
    End Interface

    ''' <summary>
    ''' ParameterValue has no members in this stub; in Crystal Reports it also exposes Kind, which
    ''' tells a discrete value from a range value.
    ''' </summary>
    Public MustInherit Class ParameterValue
    End Class

    Public Class ParameterDiscreteValue
        Inherits ParameterValue
        Public Property Value() As Object
    End Class

    Public Class ParameterValues
        Inherits System.Collections.ObjectModel.Collection(Of ParameterValue)

        Public Sub AddValue(ByVal value As Object)
            Add(New ParameterDiscreteValue With {.Value = value})
        End Sub

        ''' <summary>The values as text, several joined by "; ".</summary>
        Public Overrides Function ToString() As String
            Dim parts As New List(Of String)
            For Each v As ParameterValue In Me
                Dim d = TryCast(v, ParameterDiscreteValue)
                If d IsNot Nothing AndAlso d.Value IsNot Nothing Then parts.Add(d.Value.ToString) Else parts.Add("")
            Next
            Return String.Join("; ", parts)
        End Function
    End Class

    Public Structure PageMargins
        Public leftMargin As Integer
        Public topMargin As Integer
        Public rightMargin As Integer
        Public bottomMargin As Integer

        Public Sub New(ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer, ByVal bottomMargin As Integer)
            Me.leftMargin = leftMargin
            Me.topMargin = topMargin
            Me.rightMargin = rightMargin
            Me.bottomMargin = bottomMargin
        End Sub
    End Structure

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum ExportFormatType
        NoFormat = 0
        CrystalReport = 1
        RichText = 2
        WordForWindows = 3
        Excel = 4
        PortableDocFormat = 5
        HTML32 = 6
        HTML40 = 7
        ExcelRecord = 8
        Text = 9
        CharacterSeparatedValues = 10
        TabSeperatedText = 11
    End Enum

    Public Enum ExportDestinationType
        NoDestination = 0
        DiskFile = 1
        ExchangeFolder = 2
        MicrosoftMail = 3
    End Enum

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName() As String
    End Class

    Public Class ExportOptions
        Public Property ExportFormatType() As ExportFormatType
        Public Property ExportDestinationType() As ExportDestinationType
        Public Property ExportDestinationOptions() As Object
        Public Property ExportFormatOptions() As Object
    End Class

    Public Class RequestContext
    End Class

End Namespace
