<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fStatistik
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BelabelStaJahr As System.Windows.Forms.Label
        Dim StaFortbildungsStundenLabel As System.Windows.Forms.Label
        Dim StaSupervisionenLabel As System.Windows.Forms.Label
        Dim StaWeitereLeistungenLabel As System.Windows.Forms.Label
        Dim StaFortbildungsStundenDurchTeammitgliederLabel As System.Windows.Forms.Label
        Dim StaErinnerungsfeierStundenLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim StaArztStellenLabel As System.Windows.Forms.Label
        Dim StaPCPStellenLabel As System.Windows.Forms.Label
        Dim StaSozialStellenLabel As System.Windows.Forms.Label
        Dim StaWeitereBerufeStellenLabel As System.Windows.Forms.Label
        Dim StaVerwaltungsstellenLabel As System.Windows.Forms.Label
        Dim StaWeitereStundenBesucheLabel As System.Windows.Forms.Label
        Dim lblHausbesuche As System.Windows.Forms.Label
        Dim lblOhneVerordnung As System.Windows.Forms.Label
        Dim lblFahrtzeit As System.Windows.Forms.Label
        Dim lblkm As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fStatistik))
        Me.StaAnzahlZahlungsVerzoegerungLabel = New System.Windows.Forms.Label
        Me.grpBesetzteStellen = New System.Windows.Forms.GroupBox
        Me.StaVerwaltungsstellenTextBox = New System.Windows.Forms.TextBox
        Me.TblStatistikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.StaWeitereBerufeStellenTextBox = New System.Windows.Forms.TextBox
        Me.StaSozialStellenTextBox = New System.Windows.Forms.TextBox
        Me.StaPCPStellenTextBox = New System.Windows.Forms.TextBox
        Me.StaArztStellenTextBox = New System.Windows.Forms.TextBox
        Me.SummeStellen = New System.Windows.Forms.TextBox
        Me.grpArbeit = New System.Windows.Forms.GroupBox
        Me.StaWeitereStundenBesucheTextBox = New System.Windows.Forms.TextBox
        Me.StaErinnerungsfeierStundenTextBox = New System.Windows.Forms.TextBox
        Me.StaFortbildungsStundenDurchTeammitgliederTextBox = New System.Windows.Forms.TextBox
        Me.StaWeitereLeistungenTextBox = New System.Windows.Forms.TextBox
        Me.StaSupervisionenTextBox = New System.Windows.Forms.TextBox
        Me.StaFortbildungsStundenTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpHausbesuche = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.FahrtzeitO = New System.Windows.Forms.TextBox
        Me.KilometerO = New System.Windows.Forms.TextBox
        Me.ZeitHausbesucheO = New System.Windows.Forms.TextBox
        Me.HausbesucheO = New System.Windows.Forms.TextBox
        Me.TblStatistikBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblStatistikBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.tbRefresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tbPrint = New System.Windows.Forms.ToolStripButton
        Me.StaJahrTextBox = New System.Windows.Forms.TextBox
        Me.StaAnzahlZahlungsVerzoegerungTextBox = New System.Windows.Forms.TextBox
        Me.TblStatistikTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblStatistikTableAdapter
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        BelabelStaJahr = New System.Windows.Forms.Label
        StaFortbildungsStundenLabel = New System.Windows.Forms.Label
        StaSupervisionenLabel = New System.Windows.Forms.Label
        StaWeitereLeistungenLabel = New System.Windows.Forms.Label
        StaFortbildungsStundenDurchTeammitgliederLabel = New System.Windows.Forms.Label
        StaErinnerungsfeierStundenLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        StaArztStellenLabel = New System.Windows.Forms.Label
        StaPCPStellenLabel = New System.Windows.Forms.Label
        StaSozialStellenLabel = New System.Windows.Forms.Label
        StaWeitereBerufeStellenLabel = New System.Windows.Forms.Label
        StaVerwaltungsstellenLabel = New System.Windows.Forms.Label
        StaWeitereStundenBesucheLabel = New System.Windows.Forms.Label
        lblHausbesuche = New System.Windows.Forms.Label
        lblOhneVerordnung = New System.Windows.Forms.Label
        lblFahrtzeit = New System.Windows.Forms.Label
        lblkm = New System.Windows.Forms.Label
        Me.grpBesetzteStellen.SuspendLayout()
        CType(Me.TblStatistikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpArbeit.SuspendLayout()
        Me.grpHausbesuche.SuspendLayout()
        CType(Me.TblStatistikBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblStatistikBindingNavigator.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BelabelStaJahr
        '
        BelabelStaJahr.AutoSize = True
        BelabelStaJahr.Location = New System.Drawing.Point(5, 31)
        BelabelStaJahr.Name = "StaJahrLabel"
        BelabelStaJahr.Size = New System.Drawing.Size(30, 13)
        BelabelStaJahr.TabIndex = 3
        BelabelStaJahr.Text = "Jahr:"
        '
        'StaFortbildungsStundenLabel
        '
        StaFortbildungsStundenLabel.AutoSize = True
        StaFortbildungsStundenLabel.Location = New System.Drawing.Point(40, 22)
        StaFortbildungsStundenLabel.Name = "StaFortbildungsStundenLabel"
        StaFortbildungsStundenLabel.Size = New System.Drawing.Size(117, 13)
        StaFortbildungsStundenLabel.TabIndex = 13
        StaFortbildungsStundenLabel.Text = "Fortbildung des Teams:"
        '
        'StaSupervisionenLabel
        '
        StaSupervisionenLabel.AutoSize = True
        StaSupervisionenLabel.Location = New System.Drawing.Point(40, 48)
        StaSupervisionenLabel.Name = "StaSupervisionenLabel"
        StaSupervisionenLabel.Size = New System.Drawing.Size(112, 13)
        StaSupervisionenLabel.TabIndex = 15
        StaSupervisionenLabel.Text = "Anzahl Supervisionen:"
        '
        'StaWeitereLeistungenLabel
        '
        StaWeitereLeistungenLabel.AutoSize = True
        StaWeitereLeistungenLabel.Location = New System.Drawing.Point(40, 75)
        StaWeitereLeistungenLabel.Name = "StaWeitereLeistungenLabel"
        StaWeitereLeistungenLabel.Size = New System.Drawing.Size(225, 13)
        StaWeitereLeistungenLabel.TabIndex = 17
        StaWeitereLeistungenLabel.Text = "Weitere Leistungen (z.B. Einzelsupervisionen):"
        '
        'StaFortbildungsStundenDurchTeammitgliederLabel
        '
        StaFortbildungsStundenDurchTeammitgliederLabel.AutoSize = True
        StaFortbildungsStundenDurchTeammitgliederLabel.Location = New System.Drawing.Point(40, 101)
        StaFortbildungsStundenDurchTeammitgliederLabel.Name = "StaFortbildungsStundenDurchTeammitgliederLabel"
        StaFortbildungsStundenDurchTeammitgliederLabel.Size = New System.Drawing.Size(213, 13)
        StaFortbildungsStundenDurchTeammitgliederLabel.TabIndex = 19
        StaFortbildungsStundenDurchTeammitgliederLabel.Text = "Fortbildungsstunden durch Teammitglieder*:"
        '
        'StaErinnerungsfeierStundenLabel
        '
        StaErinnerungsfeierStundenLabel.AutoSize = True
        StaErinnerungsfeierStundenLabel.Location = New System.Drawing.Point(40, 127)
        StaErinnerungsfeierStundenLabel.Name = "StaErinnerungsfeierStundenLabel"
        StaErinnerungsfeierStundenLabel.Size = New System.Drawing.Size(177, 13)
        StaErinnerungsfeierStundenLabel.TabIndex = 21
        StaErinnerungsfeierStundenLabel.Text = "Erinnerungsfeier(n) für Verstorbene*:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(13, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(57, 13)
        Label1.TabIndex = 34
        Label1.Text = "insgesamt:"
        '
        'StaArztStellenLabel
        '
        StaArztStellenLabel.AutoSize = True
        StaArztStellenLabel.Location = New System.Drawing.Point(40, 42)
        StaArztStellenLabel.Name = "StaArztStellenLabel"
        StaArztStellenLabel.Size = New System.Drawing.Size(91, 13)
        StaArztStellenLabel.TabIndex = 26
        StaArztStellenLabel.Text = "davon Arztstellen:"
        '
        'StaPCPStellenLabel
        '
        StaPCPStellenLabel.AutoSize = True
        StaPCPStellenLabel.Location = New System.Drawing.Point(40, 68)
        StaPCPStellenLabel.Name = "StaPCPStellenLabel"
        StaPCPStellenLabel.Size = New System.Drawing.Size(125, 13)
        StaPCPStellenLabel.TabIndex = 28
        StaPCPStellenLabel.Text = "davon PC-Pflege Stellen:"
        '
        'StaSozialStellenLabel
        '
        StaSozialStellenLabel.AutoSize = True
        StaSozialStellenLabel.Location = New System.Drawing.Point(40, 94)
        StaSozialStellenLabel.Name = "StaSozialStellenLabel"
        StaSozialStellenLabel.Size = New System.Drawing.Size(103, 13)
        StaSozialStellenLabel.TabIndex = 30
        StaSozialStellenLabel.Text = "davon Sozialabeiter:"
        '
        'StaWeitereBerufeStellenLabel
        '
        StaWeitereBerufeStellenLabel.AutoSize = True
        StaWeitereBerufeStellenLabel.Location = New System.Drawing.Point(41, 120)
        StaWeitereBerufeStellenLabel.Name = "StaWeitereBerufeStellenLabel"
        StaWeitereBerufeStellenLabel.Size = New System.Drawing.Size(149, 13)
        StaWeitereBerufeStellenLabel.TabIndex = 32
        StaWeitereBerufeStellenLabel.Text = "davon weitere Berufsgruppen:"
        '
        'StaVerwaltungsstellenLabel
        '
        StaVerwaltungsstellenLabel.AutoSize = True
        StaVerwaltungsstellenLabel.Location = New System.Drawing.Point(41, 146)
        StaVerwaltungsstellenLabel.Name = "StaVerwaltungsstellenLabel"
        StaVerwaltungsstellenLabel.Size = New System.Drawing.Size(131, 13)
        StaVerwaltungsstellenLabel.TabIndex = 35
        StaVerwaltungsstellenLabel.Text = "davon Verwaltungsstellen:"
        '
        'StaWeitereStundenBesucheLabel
        '
        StaWeitereStundenBesucheLabel.AutoSize = True
        StaWeitereStundenBesucheLabel.Location = New System.Drawing.Point(40, 153)
        StaWeitereStundenBesucheLabel.Name = "StaWeitereStundenBesucheLabel"
        StaWeitereStundenBesucheLabel.Size = New System.Drawing.Size(164, 13)
        StaWeitereStundenBesucheLabel.TabIndex = 22
        StaWeitereStundenBesucheLabel.Text = "Weitere ehrenamtliche Besuche :"
        '
        'lblHausbesuche
        '
        lblHausbesuche.AutoSize = True
        lblHausbesuche.Location = New System.Drawing.Point(6, 24)
        lblHausbesuche.Name = "lblHausbesuche"
        lblHausbesuche.Size = New System.Drawing.Size(42, 13)
        lblHausbesuche.TabIndex = 34
        lblHausbesuche.Text = "Anzahl:"
        '
        'lblOhneVerordnung
        '
        lblOhneVerordnung.AutoSize = True
        lblOhneVerordnung.Location = New System.Drawing.Point(6, 46)
        lblOhneVerordnung.Name = "lblOhneVerordnung"
        lblOhneVerordnung.Size = New System.Drawing.Size(28, 13)
        lblOhneVerordnung.TabIndex = 36
        lblOhneVerordnung.Text = "Zeit:"
        '
        'lblFahrtzeit
        '
        lblFahrtzeit.AutoSize = True
        lblFahrtzeit.Location = New System.Drawing.Point(6, 98)
        lblFahrtzeit.Name = "lblFahrtzeit"
        lblFahrtzeit.Size = New System.Drawing.Size(50, 13)
        lblFahrtzeit.TabIndex = 40
        lblFahrtzeit.Text = "Fahrtzeit:"
        '
        'lblkm
        '
        lblkm.AutoSize = True
        lblkm.Location = New System.Drawing.Point(6, 72)
        lblkm.Name = "lblkm"
        lblkm.Size = New System.Drawing.Size(53, 13)
        lblkm.TabIndex = 38
        lblkm.Text = "Kilometer:"
        '
        'StaAnzahlZahlungsVerzoegerungLabel
        '
        Me.StaAnzahlZahlungsVerzoegerungLabel.AutoSize = True
        Me.StaAnzahlZahlungsVerzoegerungLabel.Location = New System.Drawing.Point(25, 468)
        Me.StaAnzahlZahlungsVerzoegerungLabel.Name = "StaAnzahlZahlungsVerzoegerungLabel"
        Me.StaAnzahlZahlungsVerzoegerungLabel.Size = New System.Drawing.Size(183, 13)
        Me.StaAnzahlZahlungsVerzoegerungLabel.TabIndex = 27
        Me.StaAnzahlZahlungsVerzoegerungLabel.Text = "Anzahl verzögerter Zahlungseingang:"
        '
        'grpBesetzteStellen
        '
        Me.grpBesetzteStellen.Controls.Add(Me.StaVerwaltungsstellenTextBox)
        Me.grpBesetzteStellen.Controls.Add(Me.StaWeitereBerufeStellenTextBox)
        Me.grpBesetzteStellen.Controls.Add(Me.StaSozialStellenTextBox)
        Me.grpBesetzteStellen.Controls.Add(Me.StaPCPStellenTextBox)
        Me.grpBesetzteStellen.Controls.Add(Me.StaArztStellenTextBox)
        Me.grpBesetzteStellen.Controls.Add(StaVerwaltungsstellenLabel)
        Me.grpBesetzteStellen.Controls.Add(Me.SummeStellen)
        Me.grpBesetzteStellen.Controls.Add(Label1)
        Me.grpBesetzteStellen.Controls.Add(StaArztStellenLabel)
        Me.grpBesetzteStellen.Controls.Add(StaPCPStellenLabel)
        Me.grpBesetzteStellen.Controls.Add(StaSozialStellenLabel)
        Me.grpBesetzteStellen.Controls.Add(StaWeitereBerufeStellenLabel)
        Me.grpBesetzteStellen.Location = New System.Drawing.Point(12, 54)
        Me.grpBesetzteStellen.Name = "grpBesetzteStellen"
        Me.grpBesetzteStellen.Size = New System.Drawing.Size(544, 189)
        Me.grpBesetzteStellen.TabIndex = 1
        Me.grpBesetzteStellen.TabStop = False
        Me.grpBesetzteStellen.Text = "Besetzte Stellen"
        '
        'StaVerwaltungsstellenTextBox
        '
        Me.StaVerwaltungsstellenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staVerwaltungsstellen", True))
        Me.StaVerwaltungsstellenTextBox.Location = New System.Drawing.Point(280, 143)
        Me.StaVerwaltungsstellenTextBox.Name = "StaVerwaltungsstellenTextBox"
        Me.StaVerwaltungsstellenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaVerwaltungsstellenTextBox.TabIndex = 6
        '
        'TblStatistikBindingSource
        '
        Me.TblStatistikBindingSource.DataMember = "tblStatistik"
        Me.TblStatistikBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StaWeitereBerufeStellenTextBox
        '
        Me.StaWeitereBerufeStellenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staWeitereBerufeStellen", True))
        Me.StaWeitereBerufeStellenTextBox.Location = New System.Drawing.Point(280, 117)
        Me.StaWeitereBerufeStellenTextBox.Name = "StaWeitereBerufeStellenTextBox"
        Me.StaWeitereBerufeStellenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaWeitereBerufeStellenTextBox.TabIndex = 5
        '
        'StaSozialStellenTextBox
        '
        Me.StaSozialStellenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staSozialStellen", True))
        Me.StaSozialStellenTextBox.Location = New System.Drawing.Point(280, 91)
        Me.StaSozialStellenTextBox.Name = "StaSozialStellenTextBox"
        Me.StaSozialStellenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaSozialStellenTextBox.TabIndex = 4
        '
        'StaPCPStellenTextBox
        '
        Me.StaPCPStellenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staPCPStellen", True))
        Me.StaPCPStellenTextBox.Location = New System.Drawing.Point(280, 65)
        Me.StaPCPStellenTextBox.Name = "StaPCPStellenTextBox"
        Me.StaPCPStellenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaPCPStellenTextBox.TabIndex = 3
        '
        'StaArztStellenTextBox
        '
        Me.StaArztStellenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staArztStellen", True))
        Me.StaArztStellenTextBox.Location = New System.Drawing.Point(280, 39)
        Me.StaArztStellenTextBox.Name = "StaArztStellenTextBox"
        Me.StaArztStellenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaArztStellenTextBox.TabIndex = 2
        '
        'SummeStellen
        '
        Me.SummeStellen.Location = New System.Drawing.Point(280, 13)
        Me.SummeStellen.Name = "SummeStellen"
        Me.SummeStellen.ReadOnly = True
        Me.SummeStellen.Size = New System.Drawing.Size(100, 20)
        Me.SummeStellen.TabIndex = 2
        Me.SummeStellen.TabStop = False
        Me.SummeStellen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpArbeit
        '
        Me.grpArbeit.Controls.Add(Me.StaWeitereStundenBesucheTextBox)
        Me.grpArbeit.Controls.Add(Me.StaErinnerungsfeierStundenTextBox)
        Me.grpArbeit.Controls.Add(Me.StaFortbildungsStundenDurchTeammitgliederTextBox)
        Me.grpArbeit.Controls.Add(Me.StaWeitereLeistungenTextBox)
        Me.grpArbeit.Controls.Add(Me.StaSupervisionenTextBox)
        Me.grpArbeit.Controls.Add(Me.StaFortbildungsStundenTextBox)
        Me.grpArbeit.Controls.Add(Me.Label7)
        Me.grpArbeit.Controls.Add(Me.Label6)
        Me.grpArbeit.Controls.Add(Me.Label5)
        Me.grpArbeit.Controls.Add(Me.Label4)
        Me.grpArbeit.Controls.Add(Me.Label3)
        Me.grpArbeit.Controls.Add(Me.Label2)
        Me.grpArbeit.Controls.Add(StaWeitereStundenBesucheLabel)
        Me.grpArbeit.Controls.Add(StaSupervisionenLabel)
        Me.grpArbeit.Controls.Add(StaFortbildungsStundenLabel)
        Me.grpArbeit.Controls.Add(StaErinnerungsfeierStundenLabel)
        Me.grpArbeit.Controls.Add(StaWeitereLeistungenLabel)
        Me.grpArbeit.Controls.Add(StaFortbildungsStundenDurchTeammitgliederLabel)
        Me.grpArbeit.Location = New System.Drawing.Point(12, 234)
        Me.grpArbeit.Name = "grpArbeit"
        Me.grpArbeit.Size = New System.Drawing.Size(785, 212)
        Me.grpArbeit.TabIndex = 7
        Me.grpArbeit.TabStop = False
        Me.grpArbeit.Text = "Weitere Leistungen"
        '
        'StaWeitereStundenBesucheTextBox
        '
        Me.StaWeitereStundenBesucheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staWeitereStundenBesuche", True))
        Me.StaWeitereStundenBesucheTextBox.Location = New System.Drawing.Point(280, 149)
        Me.StaWeitereStundenBesucheTextBox.Name = "StaWeitereStundenBesucheTextBox"
        Me.StaWeitereStundenBesucheTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaWeitereStundenBesucheTextBox.TabIndex = 13
        '
        'StaErinnerungsfeierStundenTextBox
        '
        Me.StaErinnerungsfeierStundenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staErinnerungsfeierStunden", True))
        Me.StaErinnerungsfeierStundenTextBox.Location = New System.Drawing.Point(280, 123)
        Me.StaErinnerungsfeierStundenTextBox.Name = "StaErinnerungsfeierStundenTextBox"
        Me.StaErinnerungsfeierStundenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaErinnerungsfeierStundenTextBox.TabIndex = 12
        '
        'StaFortbildungsStundenDurchTeammitgliederTextBox
        '
        Me.StaFortbildungsStundenDurchTeammitgliederTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staFortbildungsStundenDurchTeammitglieder", True))
        Me.StaFortbildungsStundenDurchTeammitgliederTextBox.Location = New System.Drawing.Point(279, 97)
        Me.StaFortbildungsStundenDurchTeammitgliederTextBox.Name = "StaFortbildungsStundenDurchTeammitgliederTextBox"
        Me.StaFortbildungsStundenDurchTeammitgliederTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaFortbildungsStundenDurchTeammitgliederTextBox.TabIndex = 11
        '
        'StaWeitereLeistungenTextBox
        '
        Me.StaWeitereLeistungenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staWeitereLeistungen", True))
        Me.StaWeitereLeistungenTextBox.Location = New System.Drawing.Point(280, 71)
        Me.StaWeitereLeistungenTextBox.Name = "StaWeitereLeistungenTextBox"
        Me.StaWeitereLeistungenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaWeitereLeistungenTextBox.TabIndex = 10
        '
        'StaSupervisionenTextBox
        '
        Me.StaSupervisionenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staSupervisionen", True))
        Me.StaSupervisionenTextBox.Location = New System.Drawing.Point(280, 45)
        Me.StaSupervisionenTextBox.Name = "StaSupervisionenTextBox"
        Me.StaSupervisionenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaSupervisionenTextBox.TabIndex = 9
        '
        'StaFortbildungsStundenTextBox
        '
        Me.StaFortbildungsStundenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staFortbildungsStunden", True))
        Me.StaFortbildungsStundenTextBox.Location = New System.Drawing.Point(280, 19)
        Me.StaFortbildungsStundenTextBox.Name = "StaFortbildungsStundenTextBox"
        Me.StaFortbildungsStundenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaFortbildungsStundenTextBox.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(385, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Std."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(385, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Std."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(385, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Std."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(385, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Std."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(385, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Std."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 189)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "*) auch außerhalb der Arbeitszeit"
        '
        'grpHausbesuche
        '
        Me.grpHausbesuche.Controls.Add(Me.Label10)
        Me.grpHausbesuche.Controls.Add(Me.Label9)
        Me.grpHausbesuche.Controls.Add(Me.Label8)
        Me.grpHausbesuche.Controls.Add(Me.FahrtzeitO)
        Me.grpHausbesuche.Controls.Add(lblFahrtzeit)
        Me.grpHausbesuche.Controls.Add(Me.KilometerO)
        Me.grpHausbesuche.Controls.Add(lblkm)
        Me.grpHausbesuche.Controls.Add(Me.ZeitHausbesucheO)
        Me.grpHausbesuche.Controls.Add(lblOhneVerordnung)
        Me.grpHausbesuche.Controls.Add(Me.HausbesucheO)
        Me.grpHausbesuche.Controls.Add(lblHausbesuche)
        Me.grpHausbesuche.Location = New System.Drawing.Point(435, 54)
        Me.grpHausbesuche.Name = "grpHausbesuche"
        Me.grpHausbesuche.Size = New System.Drawing.Size(226, 122)
        Me.grpHausbesuche.TabIndex = 15
        Me.grpHausbesuche.TabStop = False
        Me.grpHausbesuche.Text = "Hausbesuche ohne Verordnung"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(187, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Std."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(187, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "km"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(188, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Std."
        '
        'FahrtzeitO
        '
        Me.FahrtzeitO.Location = New System.Drawing.Point(81, 95)
        Me.FahrtzeitO.Name = "FahrtzeitO"
        Me.FahrtzeitO.ReadOnly = True
        Me.FahrtzeitO.Size = New System.Drawing.Size(100, 20)
        Me.FahrtzeitO.TabIndex = 41
        Me.FahrtzeitO.TabStop = False
        Me.FahrtzeitO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KilometerO
        '
        Me.KilometerO.Location = New System.Drawing.Point(81, 69)
        Me.KilometerO.Name = "KilometerO"
        Me.KilometerO.ReadOnly = True
        Me.KilometerO.Size = New System.Drawing.Size(100, 20)
        Me.KilometerO.TabIndex = 39
        Me.KilometerO.TabStop = False
        Me.KilometerO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZeitHausbesucheO
        '
        Me.ZeitHausbesucheO.Location = New System.Drawing.Point(82, 43)
        Me.ZeitHausbesucheO.Name = "ZeitHausbesucheO"
        Me.ZeitHausbesucheO.ReadOnly = True
        Me.ZeitHausbesucheO.Size = New System.Drawing.Size(100, 20)
        Me.ZeitHausbesucheO.TabIndex = 37
        Me.ZeitHausbesucheO.TabStop = False
        Me.ZeitHausbesucheO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HausbesucheO
        '
        Me.HausbesucheO.Location = New System.Drawing.Point(81, 17)
        Me.HausbesucheO.Name = "HausbesucheO"
        Me.HausbesucheO.ReadOnly = True
        Me.HausbesucheO.Size = New System.Drawing.Size(100, 20)
        Me.HausbesucheO.TabIndex = 35
        Me.HausbesucheO.TabStop = False
        Me.HausbesucheO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TblStatistikBindingNavigator
        '
        Me.TblStatistikBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblStatistikBindingNavigator.BindingSource = Me.TblStatistikBindingSource
        Me.TblStatistikBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblStatistikBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblStatistikBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblStatistikBindingNavigatorSaveItem, Me.tbRefresh, Me.ToolStripSeparator1, Me.tbPrint})
        Me.TblStatistikBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblStatistikBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblStatistikBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblStatistikBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblStatistikBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblStatistikBindingNavigator.Name = "TblStatistikBindingNavigator"
        Me.TblStatistikBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblStatistikBindingNavigator.Size = New System.Drawing.Size(1092, 25)
        Me.TblStatistikBindingNavigator.TabIndex = 30
        Me.TblStatistikBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblStatistikBindingNavigatorSaveItem
        '
        Me.TblStatistikBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblStatistikBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblStatistikBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblStatistikBindingNavigatorSaveItem.Name = "TblStatistikBindingNavigatorSaveItem"
        Me.TblStatistikBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblStatistikBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'tbRefresh
        '
        Me.tbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbRefresh.Image = My.Resources.Resources.refresh
        Me.tbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbRefresh.Name = "tbRefresh"
        Me.tbRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tbRefresh.Text = "Daten aktualisieren"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tbPrint
        '
        Me.tbPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbPrint.Image = My.Resources.Resources.Printer
        Me.tbPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbPrint.Name = "tbPrint"
        Me.tbPrint.Size = New System.Drawing.Size(23, 22)
        Me.tbPrint.Text = "Drucken"
        '
        'StaJahrTextBox
        '
        Me.StaJahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staJahr", True))
        Me.StaJahrTextBox.Location = New System.Drawing.Point(41, 28)
        Me.StaJahrTextBox.Name = "StaJahrTextBox"
        Me.StaJahrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaJahrTextBox.TabIndex = 0
        '
        'StaAnzahlZahlungsVerzoegerungTextBox
        '
        Me.StaAnzahlZahlungsVerzoegerungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblStatistikBindingSource, "staAnzahlZahlungsVerzoegerung", True))
        Me.StaAnzahlZahlungsVerzoegerungTextBox.Location = New System.Drawing.Point(291, 465)
        Me.StaAnzahlZahlungsVerzoegerungTextBox.Name = "StaAnzahlZahlungsVerzoegerungTextBox"
        Me.StaAnzahlZahlungsVerzoegerungTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StaAnzahlZahlungsVerzoegerungTextBox.TabIndex = 14
        '
        'TblStatistikTableAdapter
        '
        Me.TblStatistikTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.icd10_2010TableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblIndikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblkommunikationTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblKrisenTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblStatistikTableAdapter = Me.TblStatistikTableAdapter
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 517)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1092, 22)
        Me.StatusStrip1.TabIndex = 46
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'fStatistik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 539)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.StaAnzahlZahlungsVerzoegerungTextBox)
        Me.Controls.Add(Me.StaJahrTextBox)
        Me.Controls.Add(Me.TblStatistikBindingNavigator)
        Me.Controls.Add(Me.grpHausbesuche)
        Me.Controls.Add(Me.StaAnzahlZahlungsVerzoegerungLabel)
        Me.Controls.Add(Me.grpArbeit)
        Me.Controls.Add(Me.grpBesetzteStellen)
        Me.Controls.Add(BelabelStaJahr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fStatistik"
        Me.Text = "Statistische Jahresauswertung"
        Me.grpBesetzteStellen.ResumeLayout(False)
        Me.grpBesetzteStellen.PerformLayout()
        CType(Me.TblStatistikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpArbeit.ResumeLayout(False)
        Me.grpArbeit.PerformLayout()
        Me.grpHausbesuche.ResumeLayout(False)
        Me.grpHausbesuche.PerformLayout()
        CType(Me.TblStatistikBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblStatistikBindingNavigator.ResumeLayout(False)
        Me.TblStatistikBindingNavigator.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpBesetzteStellen As System.Windows.Forms.GroupBox
    Friend WithEvents SummeStellen As System.Windows.Forms.TextBox
    Friend WithEvents grpArbeit As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StaAnzahlZahlungsVerzoegerungLabel As System.Windows.Forms.Label
    Friend WithEvents grpHausbesuche As System.Windows.Forms.GroupBox
    Friend WithEvents HausbesucheO As System.Windows.Forms.TextBox
    Friend WithEvents FahrtzeitO As System.Windows.Forms.TextBox
    Friend WithEvents KilometerO As System.Windows.Forms.TextBox
    Friend WithEvents ZeitHausbesucheO As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblStatistikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblStatistikTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblStatistikTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblStatistikBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblStatistikBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents StaPCPStellenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaArztStellenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaJahrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaVerwaltungsstellenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaWeitereBerufeStellenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaSozialStellenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaWeitereStundenBesucheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaErinnerungsfeierStundenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaFortbildungsStundenDurchTeammitgliederTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaWeitereLeistungenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaSupervisionenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaFortbildungsStundenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaAnzahlZahlungsVerzoegerungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
