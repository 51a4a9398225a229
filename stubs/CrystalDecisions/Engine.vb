' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine): ReportDocument/ReportClass,
' sections, parameter fields, subreports and print options. A plain stand-in, no renderer: a report
' keeps the data source, the parameter values and the subreports' data that the program sets, and
' its text (parameters by name, each table's rows) is what the viewer shows and what export and
' print write.

Imports System.ComponentModel
Imports System.Reflection
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
        Public Property Name() As String
    End Class

    Public Class Sections
        Inherits System.Collections.ObjectModel.Collection(Of Section)

        ''' <summary>Sections are made as they are asked for; a stand-in report has no layout.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                ' Unlike Crystal Reports, where the index must name a section the report layout
                ' defines, this stub never fails on a large index; it creates blank sections up to
                ' that position.
                While Count <= index
                    Add(New Section With {.Name = "Section" & (Count + 1)})
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New Sections
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Public Property Name() As String Implements IParameterField.Name
        Public Property CurrentValues() As New ParameterValues Implements IParameterField.CurrentValues

        Public ReadOnly Property ParameterFieldName() As String
            Get
                Return Name
            End Get
        End Property

        Public Sub ApplyCurrentValues(ByVal values As ParameterValues)
            CurrentValues = values
        End Sub
    End Class

    ''' <summary>The report's parameter fields, by position or by name; a name not yet known is added.</summary>
    Public Class ParameterFieldDefinitions
        Inherits System.Collections.ObjectModel.Collection(Of ParameterFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                ' An index past the end gives Nothing in this stub, whereas the Crystal Reports
                ' collection throws.
                If index < Count Then Return MyBase.Item(index)
                Return Nothing
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                For Each p In Me
                    If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                ' Crystal Reports throws for a parameter name the report does not define, whereas
                ' this stub adds a new field under that name and returns it.
                Dim field As New ParameterFieldDefinition With {.Name = name}
                Add(field)
                Return field
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields() As New ParameterFieldDefinitions
    End Class

    Public Class PrintOptions
        Public Property PrinterName() As String = ""
        Public Property PaperOrientation() As PaperOrientation = PaperOrientation.DefaultPaperOrientation
        Public Property PageMargins() As PageMargins

        Public Sub ApplyPageMargins(ByVal margins As PageMargins)
            PageMargins = margins
        End Sub
    End Class

    ''' <summary>The subreports of a report, by the name the report file gives them.</summary>
    Public Class Subreports
        Inherits System.Collections.ObjectModel.Collection(Of ReportDocument)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportDocument
            Get
                For Each r In Me
                    If r.Name = name Then Return r
                Next
                Dim subreport As New ReportDocument With {.Name = name}
                Add(subreport)
                Return subreport
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits Component

        Private _dataSource As Object

        Public Property Name() As String = ""
        Public ReadOnly Property ReportDefinition() As New ReportDefinition
        Public ReadOnly Property DataDefinition() As New DataDefinition
        Public ReadOnly Property PrintOptions() As New PrintOptions
        Public ReadOnly Property Subreports() As New Subreports
        Public Property ExportOptions() As New ExportOptions

        ''' <summary>Raised when data or parameter values change, so a viewer can show them again.</summary>
        Public Event Changed As EventHandler

        Public Overridable Property ResourceName() As String
            Get
                Return Name
            End Get
            Set(ByVal value As String)
                Name = value
            End Set
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            SetSource(dataSet)
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            SetSource(dataTable)
        End Sub

        Public Sub SetDataSource(ByVal enumerable As System.Collections.IEnumerable)
            SetSource(enumerable)
        End Sub

        Private Sub SetSource(ByVal source As Object)
            _dataSource = source
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            Dim values As New ParameterValues
            values.AddValue(value)
            ' Because the lookup by name adds unknown names, setting a parameter the report lacks
            ' succeeds silently in this stub, whereas Crystal Reports throws.
            DataDefinition.ParameterFields(name).ApplyCurrentValues(values)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The data the program set, as tables: a DataSet's filled tables, a DataTable, or a
        ''' list whose items' public properties become the columns.</summary>
        Public Function GetTables() As List(Of DataTable)
            Dim result As New List(Of DataTable)
            If TypeOf _dataSource Is DataSet Then
                For Each t As DataTable In CType(_dataSource, DataSet).Tables
                    If t.Rows.Count > 0 Then result.Add(t)
                Next
            ElseIf TypeOf _dataSource Is DataTable Then
                result.Add(CType(_dataSource, DataTable))
            ElseIf TypeOf _dataSource Is System.Collections.IEnumerable Then
                result.Add(ListToTable(CType(_dataSource, System.Collections.IEnumerable)))
            End If
            Return result
        End Function

        Private Shared Function ListToTable(ByVal items As System.Collections.IEnumerable) As DataTable
            Dim table As New DataTable
            Dim props As PropertyInfo() = Nothing
            For Each item In items
                If props Is Nothing Then
                    table.TableName = item.GetType.Name
                    props = item.GetType.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                    props = Array.FindAll(props, Function(p) p.CanRead AndAlso p.GetIndexParameters.Length = 0)
                    For Each p In props
                        table.Columns.Add(p.Name, GetType(String))
                    Next
                End If
                Dim row = table.NewRow
                For i As Integer = 0 To props.Length - 1
                    Dim v As Object = Nothing
                    Try
                        v = props(i).GetValue(item, Nothing)
                    Catch ex As Exception
                    End Try
                    If v IsNot Nothing Then row(i) = v.ToString
                Next
                table.Rows.Add(row)
            Next
            Return table
        End Function

        ''' <summary>The report as text: its name, each parameter with its value, each table's rows
        ''' (tab-separated, with a header line) and the subreports in the same form.</summary>
        Public Function ToText() As String
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("Bericht: " & ResourceName)
            For Each p In DataDefinition.ParameterFields
                sb.AppendLine(p.Name & ": " & p.CurrentValues.ToString)
            Next
            For Each t In GetTables()
                sb.AppendLine()
                sb.AppendLine("Tabelle " & t.TableName & " (" & t.Rows.Count & " Zeilen)")
                Dim names As New List(Of String)
                For Each c As DataColumn In t.Columns
                    names.Add(c.ColumnName)
                Next
                sb.AppendLine(String.Join(vbTab, names))
                For Each r As DataRow In t.Rows
                    Dim cells As New List(Of String)
                    For Each v In r.ItemArray
                        cells.Add(Convert.ToString(v).Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " "))
                    Next
                    sb.AppendLine(String.Join(vbTab, cells))
                Next
            Next
            For Each s In Subreports
                sb.AppendLine()
                sb.Append("Unter").Append(s.ToText)
            Next
            Return sb.ToString
        End Function

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            ' The format argument is ignored: every format yields the same UTF-8 text from ToText,
            ' whereas Crystal Reports writes a file in the requested format, such as PDF or Excel.
            IO.File.WriteAllText(fileName, ToText, New System.Text.UTF8Encoding(False))
        End Sub

        Public Sub Export()
            Dim disk = TryCast(ExportOptions.ExportDestinationOptions, DiskFileDestinationOptions)
            If disk Is Nothing OrElse String.IsNullOrEmpty(disk.DiskFileName) Then
                Throw New InvalidOperationException("Kein Dateiname für den Export angegeben.")
            End If
            ExportToDisk(ExportOptions.ExportFormatType, disk.DiskFileName)
        End Sub

        ''' <summary>Prints the report's text on the printer named in PrintOptions (the default
        ''' printer when empty); the page range is not used, the whole text is printed.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim lines = ToText.Split({vbCrLf, vbLf}, StringSplitOptions.None)
            Dim pos As Integer = 0
            ' PrintOptions.PageMargins is not applied here; the page's default margin bounds
            ' decide where the lines fall, whereas Crystal Reports prints with the report's
            ' margins.
            Using doc As New System.Drawing.Printing.PrintDocument, font As New Font("Courier New", 9)
                If PrintOptions.PrinterName.Length > 0 Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
                doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
                doc.PrinterSettings.Collate = collated
                doc.DefaultPageSettings.Landscape = PrintOptions.PaperOrientation = PaperOrientation.Landscape
                doc.DocumentName = ResourceName
                AddHandler doc.PrintPage, Sub(sender, e)
                                              Dim y As Single = e.MarginBounds.Top
                                              While pos < lines.Length AndAlso y + font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                                                  e.Graphics.DrawString(lines(pos), font, Brushes.Black, e.MarginBounds.Left, y)
                                                  y += font.GetHeight(e.Graphics)
                                                  pos += 1
                                              End While
                                              e.HasMorePages = pos < lines.Length
                                          End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' Empty in this stub, whereas Crystal Reports' Close releases the report and its
        ''' resources, so a closed document here stays fully usable.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    ''' <summary>Base of the generated report classes; the name of the report file comes from the
    ''' overriding class.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property NewGenerator() As Boolean

        Public Overridable Property FullResourceName() As String
    End Class

End Namespace
