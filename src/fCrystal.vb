' Shows one Crystal report at a time in a docked viewer and lets the user mail it as a PDF through
' Outlook. Each public SetReport method builds its own typed report, calls CheckExternalReport
' first, sets the window title and ReportName, binds data and parameters, and assigns the report
' to the viewer last. Because the check runs first, a throw there leaves the previous report and
' title in place. Data comes from helper list objects or from a typed dataset that a table adapter
' fills for one patient id. Callers must set DateStart and DateEnd before calling the Verlauf
' methods, and the Outlook button works on whatever the viewer holds.
Option Explicit On

Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fCrystal
    Inherits System.Windows.Forms.Form

    Public SetDate As Boolean = False
    ''' <summary>
    ''' Both dates default to the day the form was created. Only the Verlauf methods read them, as
    ''' query bounds and as report parameters.
    ''' </summary>
    Public DateStart As Date = Now.Date
    Public DateEnd As Date = Now.Date
    Public intervall As String

    ''' <summary>
    ''' Only SetReportDauerMedikation stores its report here. All other reports live only as the
    ''' viewer's ReportSource.
    ''' </summary>
    Public actReport As rptDauerMedikation

    Private SchonGemeckert As Boolean = False

    Public Cancel As Boolean = False
    Public ReportEFV As New rptEinzelfallevaluation
    Public ReportEFV2012 As New rptEinzelfallevaluation2012
    Public IsStapel As Boolean = False
    Public StapelfehlerText As String = ""

    ''' <summary>
    ''' Used as the PDF file name on export. While it is Nothing, before any SetReport call, the
    ''' window title is used instead.
    ''' </summary>
    Public ReportName As String
    Private _actCursor As Cursor
    Private Const Tab As String = "&#9;"
    Private EinsatzTyp As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fCrystal))
        Me.CrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.tsAho = New System.Windows.Forms.ToolStrip
        Me.tsbOutlook = New System.Windows.Forms.ToolStripButton
        Me.tsAho.SuspendLayout()
        Me.SuspendLayout()
        '
        'CrystalReportViewer
        '
        Me.CrystalReportViewer.ActiveViewIndex = -1
        Me.CrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer.Name = "CrystalReportViewer"
        Me.CrystalReportViewer.SelectionFormula = ""
        Me.CrystalReportViewer.Size = New System.Drawing.Size(937, 605)
        Me.CrystalReportViewer.TabIndex = 0
        Me.CrystalReportViewer.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        Me.CrystalReportViewer.ViewTimeSelectionFormula = ""
        '
        'tsAho
        '
        Me.tsAho.Dock = System.Windows.Forms.DockStyle.None
        Me.tsAho.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbOutlook})
        Me.tsAho.Location = New System.Drawing.Point(447, 0)
        Me.tsAho.Name = "tsAho"
        Me.tsAho.Size = New System.Drawing.Size(66, 25)
        Me.tsAho.TabIndex = 1
        Me.tsAho.Text = "ToolStrip1"
        '
        'tsbOutlook
        '
        Me.tsbOutlook.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOutlook.Image = Global.dradedor.My.Resources.Resources.outlook
        Me.tsbOutlook.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOutlook.Name = "tsbOutlook"
        Me.tsbOutlook.Size = New System.Drawing.Size(23, 22)
        Me.tsbOutlook.Text = "In Outlook versenden"
        '
        'fCrystal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 605)
        Me.Controls.Add(Me.tsAho)
        Me.Controls.Add(Me.CrystalReportViewer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fCrystal"
        Me.Text = "Erbrachte Leistungen"
        Me.tsAho.ResumeLayout(False)
        Me.tsAho.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents tsAho As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbOutlook As System.Windows.Forms.ToolStripButton

    Private Sub fCrystal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Reports that users may edit lie in Defaults.ReportPfad and are meant to replace the built-in
    ''' ones when Defaults.ReportPfadVerwenden is set. Using such a report needs a licence for edited
    ''' reports, which this program does not hold: when a file for this report is there, the check
    ''' fails ("Lizenzverletzung") and the report is not made.
    ''' </summary>
    Private Sub CheckExternalReport(ByVal report As ReportDocument, ByVal resourceName As String)
        ' When replacement reports are switched off or no folder is set, the report is built
        ' without any file lookup.
        If Not Defaults.ReportPfadVerwenden OrElse String.IsNullOrEmpty(Defaults.ReportPfad) Then Exit Sub
        ' The resource name is cut after its first dot and appended to ReportPfad with no
        ' separator, so ReportPfad needs a trailing backslash. For example,
        ' "dradedor.rptPumpen.rpt" becomes ReportPfad & "rptPumpen.rpt". With no dot, IndexOf
        ' gives -1, +1 gives 0, and the whole name is used.
        Dim file As String = Defaults.ReportPfad & resourceName.Substring(resourceName.IndexOf(".") + 1)
        If IO.File.Exists(file) Then
            Throw New ApplicationException("Lizenzverletzung: für den geänderten Bericht " & file & " liegt keine Lizenz vor.")
        End If
    End Sub

    ''' <summary>
    ''' Exports the shown report as PDF into the temp folder and hands it to Outlook as the
    ''' attachment of a new mail; without Outlook the user is told where the file lies.
    ''' </summary>
    Private Sub tsbOutlook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOutlook.Click
        ' Nothing when no report has been assigned yet, or when the source is not a
        ' ReportDocument. In that case the click does nothing.
        Dim rpt As ReportDocument = TryCast(CrystalReportViewer.ReportSource, ReportDocument)
        If rpt Is Nothing Then Exit Sub
        ' The name depends only on the report title, so repeated exports of the same report reuse
        ' the same path in the temp folder.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath, If(ReportName, Text) & ".pdf")
        ' The export sits outside the Try, so an export failure reaches the caller instead of the
        ' Outlook message below.
        rpt.ExportToDisk(ExportFormatType.PortableDocFormat, file)
        Try
            ' "/a" makes Outlook open a new mail with the file attached. The quotes keep paths
            ' containing spaces as one argument.
            Process.Start("outlook.exe", "/a """ & file & """")
        Catch ex As Exception
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Outlook konnte nicht gestartet werden. Der Bericht liegt unter" & vbNewLine & file)
        End Try
    End Sub

    Public Sub SetReportAktivePatienten()
        Dim rpt As New rptAktivePatienten
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = "Aktive Patienten"
        ReportName = "Aktive Patienten"
        ' This report takes a list object as its data source rather than a dataset.
        rpt.SetDataSource((New clsAktivePatientenListe).aktivePatienten)
        CrystalReportViewer.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Stammblatt: the patient's data with the relatives and the care network as subreports.
    ''' </summary>
    Public Sub SetReportDeckblatt(ByVal patid As Integer)
        Dim rpt As New rptDeckblatt
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = "Patientenstammblatt"
        ReportName = "Stammblatt"
        rpt.SetDataSource((New clsEinzelPatienten(patid)).EinzelPatient)
        ' The subreport names must match the names embedded in rptDeckblatt exactly. Each
        ' subreport gets its own list loaded for the same patid.
        rpt.Subreports("rptAngehoerige.rpt").SetDataSource((New clsAngehBTN.AngehörigeList(patid)).AngList)
        rpt.Subreports("rptBetreuungsnetz.rpt").SetDataSource((New clsAngehBTN.BTNeList(patid)).BTNList)
        CrystalReportViewer.ReportSource = rpt
    End Sub

    Public Sub SetReportBTN(ByVal patid As Integer)
        Dim rpt As New rptBetreuungsnetz
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = "Betreuungsnetz"
        ReportName = "Betreuungsnetz"
        ' Here the care network is the main data, and the relatives subreport is filled from a
        ' second query.
        rpt.SetDataSource((New clsAngehBTN.BTNeList(patid)).BTNList)
        rpt.Subreports("rptAngehoerige.rpt").SetDataSource((New clsAngehBTN.AngehörigeList(patid)).AngList)
        CrystalReportViewer.ReportSource = rpt
    End Sub

    Public Sub SetReportDauerMedikation(ByVal patid As Integer)
        Dim ds As New _SAPV_QUATALINDataSet
        actReport = New rptDauerMedikation
        CheckExternalReport(actReport, actReport.FullResourceName)
        Text = "Dauermedikation"
        ReportName = "Dauermedikation"
        ' Only the view for this patient is filled; every other table in the new dataset stays
        ' empty. The whole dataset is handed to the report.
        Call (New _SAPV_QUATALINDataSetTableAdapters.viwDauerMedikationTableAdapter).Fill(ds.viwDauerMedikation, patid)
        actReport.SetDataSource(ds)
        CrystalReportViewer.ReportSource = actReport
    End Sub

    Public Sub SetReportBedarfsMedikation(ByVal patid As Integer)
        Dim ds As New _SAPV_QUATALINDataSet
        Dim rpt As New rptBedarfsMedikation
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = "Bedarfsmedikation"
        ReportName = "Bedarfsmedikation"
        Call (New _SAPV_QUATALINDataSetTableAdapters.viwBedarfsmedikationTableAdapter).Fill(ds.viwBedarfsmedikation, patid)
        rpt.SetDataSource(ds)
        CrystalReportViewer.ReportSource = rpt
    End Sub

    Public Sub SetReportKrisenplan(ByVal patid As Integer)
        Dim ds As New _SAPV_QUATALINDataSet
        Dim rpt As New rptKrisenplan
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = "Krisenplan"
        ReportName = "Krisenplan"
        Call (New _SAPV_QUATALINDataSetTableAdapters.viwKrisenplanTableAdapter).Fill(ds.viwKrisenplan, patid)
        rpt.SetDataSource(ds)
        CrystalReportViewer.ReportSource = rpt
    End Sub

    Public Sub SetReportPumpen(ByVal patid As Integer)
        Dim ds As New _SAPV_QUATALINDataSet
        Dim rpt As New rptPumpen
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = "Pumpen"
        ReportName = "Pumpen"
        Call (New _SAPV_QUATALINDataSetTableAdapters.viwPumpenTableAdapter).Fill(ds.viwPumpen, patid)
        rpt.SetDataSource(ds)
        CrystalReportViewer.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' The patient's care notes from DateStart to DateEnd, both days included.
    ''' </summary>
    Public Sub SetReportVerlauf(ByVal patid As Integer)
        Dim ds As New _SAPV_QUATALINDataSet
        ' The upper bound is midnight after DateEnd, which is how the last day is kept in full.
        ' For example, DateStart 3rd and DateEnd 5th pass 3rd 00:00 and 6th 00:00, so a note at
        ' 5th 18:00 still falls inside.
        Call (New _SAPV_QUATALINDataSetTableAdapters.viwLeistungslisteDetailTableAdapter).Fill(ds.viwLeistungslisteDetail, patid, DateStart.Date, DateEnd.Date.AddDays(1))
        ShowVerlauf(ds, "Verlauf")
    End Sub

    Public Sub SetReportVerlaufRufbereitschaft(ByVal patid As Integer)
        Dim ds As New _SAPV_QUATALINDataSet
        ' This uses the same date bounds as SetReportVerlauf but reads the on-call view. Both feed
        ' the same report layout through ShowVerlauf.
        Call (New _SAPV_QUATALINDataSetTableAdapters.viwLeistungslisteDetailRufbereitschaftTableAdapter).Fill(ds.viwLeistungslisteDetailRufbereitschaft, patid, DateStart.Date, DateEnd.Date.AddDays(1))
        ShowVerlauf(ds, "Verlauf Rufbereitschaft")
    End Sub

    ''' <summary>
    ''' Shared tail of both Verlauf reports. Whichever view the caller filled is the data the layout
    ''' receives.
    ''' </summary>
    Private Sub ShowVerlauf(ByVal ds As _SAPV_QUATALINDataSet, ByVal titel As String)
        Dim rpt As New rptAktuellerVerlauf
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = titel
        ReportName = titel
        rpt.SetDataSource(ds)
        ' The parameters carry the dates as the user chose them, without the extra day added for
        ' the query, so the printed range matches the selection.
        Dim datumVon As New DiscreteParameter(rpt, "DatumVon", DateStart.Date)
        Dim datumBis As New DiscreteParameter(rpt, "DatumBis", DateEnd.Date)
        ' Parameter values are applied after SetDataSource, in the same order as in the other
        ' parameterised reports.
        datumVon.SetReportValues()
        datumBis.SetReportValues()
        CrystalReportViewer.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' The title is used three times: as window caption, as export file name, and as the report's
    ''' Titel parameter. The report has no data source, so all of its content comes from the two
    ''' parameters.
    ''' </summary>
    Public Sub SetReportProtokoll(ByVal titel As String, ByVal protokoll As String)
        Dim rpt As New rptProtokoll
        CheckExternalReport(rpt, rpt.FullResourceName)
        Text = titel
        ReportName = titel
        Dim titelParameter As New DiscreteParameter(rpt, "Titel", titel)
        Dim textParameter As New DiscreteParameter(rpt, "Protokoll", protokoll)
        titelParameter.SetReportValues()
        textParameter.SetReportValues()
        CrystalReportViewer.ReportSource = rpt
    End Sub

    Public Sub SetReportRufbereitschaft()

        ' The wait cursor is set before the list query below runs.
        Me.Cursor = Cursors.WaitCursor
        Dim rpt As New rptRufbereitschaftsListe
        With Me
            CheckExternalReport(rpt, rpt.FullResourceName)
            .Text = "Rufbereitschaftsliste"
            .ReportName = "Rufbereitschaftsliste"
            Dim actListe As New clsRufbereitschaftsListe
            Dim actDeckblattInfo As String = ""
            Dim actTitel1 As String = "SAPPV-Rufbereitschaft"
            Dim actTitel2 As String = "SAPPV"

            If Defaults.IstSAPPV = True Then
                actTitel1 = "SAPPV-Rufbereitschaft"
                actTitel2 = "SAPPV"
            End If

            ' The current date and time, in the culture's short formats, are appended to the first
            ' title. This stamps the list with its creation time.
            actTitel1 += " " & Now.ToShortDateString & " " & Now.ToShortTimeString
            ' A missing info text becomes an empty string, so the parameter always receives a
            ' value.
            If Not Defaults.DeckblattInfoText Is Nothing Then actDeckblattInfo = Defaults.DeckblattInfoText


            Dim param1 As New DiscreteParameter(rpt, "DeckblattInfoText", actDeckblattInfo)
            Dim param2 As New DiscreteParameter(rpt, "Titel1", actTitel1)
            Dim param3 As New DiscreteParameter(rpt, "Titel2", actTitel2)

            ' Unlike the other reports, the parameter objects are built before SetDataSource, but
            ' their values are still applied only after it.
            rpt.SetDataSource(actListe.RBListe)



            param1.SetReportValues()
            param2.SetReportValues()
            param3.SetReportValues()

            Try
                .CrystalReportViewer.ReportSource = rpt
            Catch ex As Exception
                .CrystalReportViewer.ReportSource = rpt
            End Try


        End With


    End Sub


End Class
