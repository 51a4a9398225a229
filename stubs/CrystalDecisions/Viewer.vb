' Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms): the CrystalReportViewer control.
' A plain stand-in, no renderer: it shows what the report was given, the parameters by name as
' text and each table (also the subreports') as a grid.

Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
        ParameterPanel = 2
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private _reportSource As Object
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}

        Public Property ActiveViewIndex() As Integer
        ''' <summary>
        ''' The selection formulas and ToolPanelView are only stored and never filter or change what
        ''' is shown, whereas the Crystal Reports viewer applies a selection formula to the records
        ''' it displays.
        ''' </summary>
        Public Property SelectionFormula() As String = ""
        Public Property ViewTimeSelectionFormula() As String = ""
        Public Property ToolPanelView() As ToolPanelViewType

        Public Sub New()
            Controls.Add(_tabs)
        End Sub

        ''' <summary>A ReportDocument (or an ICachedReport that makes one); shown at once, and again
        ''' whenever its data or parameter values change.</summary>
        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                Dim old = TryCast(_reportSource, ReportDocument)
                If old IsNot Nothing Then RemoveHandler old.Changed, AddressOf ReportChanged
                ' A file path string, which the Crystal Reports viewer accepts and loads as a
                ' report, is kept here but shows nothing, because RefreshReport only handles a
                ' ReportDocument.
                If TypeOf value Is CrystalDecisions.ReportSource.ICachedReport Then
                    value = CType(value, CrystalDecisions.ReportSource.ICachedReport).CreateReport
                End If
                _reportSource = value
                Dim report = TryCast(value, ReportDocument)
                If report IsNot Nothing Then AddHandler report.Changed, AddressOf ReportChanged
                RefreshReport()
            End Set
        End Property

        Private Sub ReportChanged(ByVal sender As Object, ByVal e As EventArgs)
            RefreshReport()
        End Sub

        Public Sub RefreshReport()
            _tabs.TabPages.Clear()
            Dim report = TryCast(_reportSource, ReportDocument)
            If report Is Nothing Then Exit Sub
            Dim text As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                                          .WordWrap = False, .Dock = DockStyle.Fill, .Name = "ReportText",
                                          .Text = report.ToText.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)}
            Dim page As New TabPage(report.ResourceName)
            page.Controls.Add(text)
            _tabs.TabPages.Add(page)
            AddTables(report)
        End Sub

        Private Sub AddTables(ByVal report As ReportDocument)
            For Each t In report.GetTables
                Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                   .DataSource = t}
                Dim page As New TabPage(t.TableName)
                page.Controls.Add(grid)
                _tabs.TabPages.Add(page)
            Next
            For Each s In report.Subreports
                AddTables(s)
            Next
        End Sub
    End Class

End Namespace
