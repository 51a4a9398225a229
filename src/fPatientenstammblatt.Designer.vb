<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPatientenstammblatt
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPatientenstammblatt))
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TelefonatSchnellstartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AufnahmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerordnungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerlaufToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedikationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.AngehörigeNeuMenuStripItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bInfoPanel = New System.Windows.Forms.Panel
        Me.tsMain = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton
        Me.Drucken = New System.Windows.Forms.ToolStripDropDownButton
        Me.StammblattKomplettToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SymptomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DauermedikationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BedarfsmedikationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PumpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KrisenplanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RezeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ArztbriefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BriefAnKrankenkasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BetreungsnetzDesPatientenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownScanner = New System.Windows.Forms.ToolStripDropDownButton
        Me.scannermenue = New System.Windows.Forms.ToolStripMenuItem
        Me.scan_verordnung = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsAufnahmeNeu = New System.Windows.Forms.ToolStripButton
        Me.tsVerordnungNeu = New System.Windows.Forms.ToolStripButton
        Me.tsAssessment = New System.Windows.Forms.ToolStripButton
        Me.tsVerlaufNeu = New System.Windows.Forms.ToolStripButton
        Me.tsMedikamentNeu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddAngehoerige = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonBerechneOberflaeche = New System.Windows.Forms.ToolStripButton
        Me.StatusStripPatient = New System.Windows.Forms.StatusStrip
        Me.ToolStripSave = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripID = New System.Windows.Forms.ToolStripStatusLabel
        Me.scLeftSide = New System.Windows.Forms.SplitContainer
        Me.lblBeschreibung = New System.Windows.Forms.Label
        Me.lblAdresse = New System.Windows.Forms.Label
        Me.cmdButtonBeatErnHilf = New System.Windows.Forms.Button
        Me.cmdDokumente = New System.Windows.Forms.Button
        Me.cmdMedikation = New System.Windows.Forms.Button
        Me.cmdVerlauf = New System.Windows.Forms.Button
        Me.cmdButtonAssessment = New System.Windows.Forms.Button
        Me.cmdButtonVerordnung = New System.Windows.Forms.Button
        Me.cmdButtonAufnahme = New System.Windows.Forms.Button
        Me.cmdButtonAdresse = New System.Windows.Forms.Button
        Me.MainMenu.SuspendLayout()
        Me.tsMain.SuspendLayout()
        Me.StatusStripPatient.SuspendLayout()
        Me.scLeftSide.Panel1.SuspendLayout()
        Me.scLeftSide.Panel2.SuspendLayout()
        Me.scLeftSide.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.SystemColors.ControlDark
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.NeuToolStripMenuItem1})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(1264, 24)
        Me.MainMenu.TabIndex = 2
        Me.MainMenu.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.ToolStripMenuItem1, Me.SchließenToolStripMenuItem, Me.TelefonatSchnellstartToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Image = My.Resources.Resources.document_new
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.ShortcutKeyDisplayString = "Strg+N"
        Me.NeuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.NeuToolStripMenuItem.Text = "&Neu"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Image = My.Resources.Resources.disk_yellow
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeyDisplayString = "Strg+S"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Image = My.Resources.Resources.Printer
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.ShortcutKeyDisplayString = "Strg+P"
        Me.DruckenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.DruckenToolStripMenuItem.Text = "&Drucken"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(259, 6)
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Image = My.Resources.Resources.door
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.ShortcutKeyDisplayString = "Strg+W"
        Me.SchließenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'TelefonatSchnellstartToolStripMenuItem
        '
        Me.TelefonatSchnellstartToolStripMenuItem.Name = "TelefonatSchnellstartToolStripMenuItem"
        Me.TelefonatSchnellstartToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.TelefonatSchnellstartToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.TelefonatSchnellstartToolStripMenuItem.Text = "Telefonat-Schnellerfassung"
        '
        'NeuToolStripMenuItem1
        '
        Me.NeuToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AufnahmeToolStripMenuItem, Me.VerordnungToolStripMenuItem, Me.AssessmentToolStripMenuItem, Me.VerlaufToolStripMenuItem, Me.MedikationToolStripMenuItem, Me.ToolStripMenuItem2, Me.AngehörigeNeuMenuStripItem})
        Me.NeuToolStripMenuItem1.Name = "NeuToolStripMenuItem1"
        Me.NeuToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.NeuToolStripMenuItem1.Text = "&Neu"
        '
        'AufnahmeToolStripMenuItem
        '
        Me.AufnahmeToolStripMenuItem.Enabled = False
        Me.AufnahmeToolStripMenuItem.Image = CType(resources.GetObject("AufnahmeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AufnahmeToolStripMenuItem.Name = "AufnahmeToolStripMenuItem"
        Me.AufnahmeToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.AufnahmeToolStripMenuItem.Text = "&Fall"
        '
        'VerordnungToolStripMenuItem
        '
        Me.VerordnungToolStripMenuItem.Enabled = False
        Me.VerordnungToolStripMenuItem.Image = My.Resources.Resources.document_notebook
        Me.VerordnungToolStripMenuItem.Name = "VerordnungToolStripMenuItem"
        Me.VerordnungToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.VerordnungToolStripMenuItem.Text = "&Verordnung"
        '
        'AssessmentToolStripMenuItem
        '
        Me.AssessmentToolStripMenuItem.Enabled = False
        Me.AssessmentToolStripMenuItem.Image = My.Resources.Resources.document_chart
        Me.AssessmentToolStripMenuItem.Name = "AssessmentToolStripMenuItem"
        Me.AssessmentToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.AssessmentToolStripMenuItem.Text = "A&ssessment"
        '
        'VerlaufToolStripMenuItem
        '
        Me.VerlaufToolStripMenuItem.Enabled = False
        Me.VerlaufToolStripMenuItem.Image = My.Resources.Resources.paste
        Me.VerlaufToolStripMenuItem.Name = "VerlaufToolStripMenuItem"
        Me.VerlaufToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.VerlaufToolStripMenuItem.Text = "Ver&lauf"
        '
        'MedikationToolStripMenuItem
        '
        Me.MedikationToolStripMenuItem.Enabled = False
        Me.MedikationToolStripMenuItem.Image = My.Resources.Resources.bottle_of_pills
        Me.MedikationToolStripMenuItem.Name = "MedikationToolStripMenuItem"
        Me.MedikationToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.MedikationToolStripMenuItem.Text = "Medikation"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(133, 6)
        '
        'AngehörigeNeuMenuStripItem
        '
        Me.AngehörigeNeuMenuStripItem.Enabled = False
        Me.AngehörigeNeuMenuStripItem.Image = My.Resources.Resources.users2
        Me.AngehörigeNeuMenuStripItem.Name = "AngehörigeNeuMenuStripItem"
        Me.AngehörigeNeuMenuStripItem.Size = New System.Drawing.Size(136, 22)
        Me.AngehörigeNeuMenuStripItem.Text = "An&gehörige"
        Me.AngehörigeNeuMenuStripItem.Visible = False
        '
        'bInfoPanel
        '
        Me.bInfoPanel.AllowDrop = True
        Me.bInfoPanel.BackColor = System.Drawing.Color.Transparent
        Me.bInfoPanel.Location = New System.Drawing.Point(211, 27)
        Me.bInfoPanel.Name = "bInfoPanel"
        Me.bInfoPanel.Size = New System.Drawing.Size(987, 538)
        Me.bInfoPanel.TabIndex = 3
        '
        'tsMain
        '
        Me.tsMain.AutoSize = False
        Me.tsMain.BackgroundImage = My.Resources.Resources.bg_toolsstrip_wide
        Me.tsMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsMain.Dock = System.Windows.Forms.DockStyle.None
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSave, Me.Drucken, Me.ToolStripSeparator1, Me.ToolStripDropDownScanner, Me.ToolStripSeparator2, Me.tsAufnahmeNeu, Me.tsVerordnungNeu, Me.tsAssessment, Me.tsVerlaufNeu, Me.tsMedikamentNeu, Me.ToolStripSeparator3, Me.tsbAddAngehoerige, Me.ToolStripButton1, Me.ToolStripButtonBerechneOberflaeche})
        Me.tsMain.Location = New System.Drawing.Point(0, 31)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(552, 25)
        Me.tsMain.TabIndex = 4
        Me.tsMain.Text = "ToolStrip1"
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSave.Image = My.Resources.Resources.disk_yellow
        Me.ToolStripButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSave.Text = "Speichern"
        '
        'Drucken
        '
        Me.Drucken.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Drucken.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StammblattKomplettToolStripMenuItem, Me.SymptomeToolStripMenuItem, Me.DauermedikationToolStripMenuItem, Me.BedarfsmedikationToolStripMenuItem, Me.PumpenToolStripMenuItem, Me.KrisenplanToolStripMenuItem, Me.ToolStripSeparator4, Me.RezeToolStripMenuItem, Me.ToolStripSeparator5, Me.ArztbriefToolStripMenuItem, Me.BriefAnKrankenkasseToolStripMenuItem, Me.BetreungsnetzDesPatientenToolStripMenuItem})
        Me.Drucken.Enabled = False
        Me.Drucken.Image = My.Resources.Resources.Printer
        Me.Drucken.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Drucken.Name = "Drucken"
        Me.Drucken.Size = New System.Drawing.Size(29, 22)
        Me.Drucken.Text = "pte"
        Me.Drucken.ToolTipText = "Patienten-Stammblatt Drucken"
        '
        'StammblattKomplettToolStripMenuItem
        '
        Me.StammblattKomplettToolStripMenuItem.Name = "StammblattKomplettToolStripMenuItem"
        Me.StammblattKomplettToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.StammblattKomplettToolStripMenuItem.Text = "Deckblatt &Patientenakte"
        '
        'SymptomeToolStripMenuItem
        '
        Me.SymptomeToolStripMenuItem.Name = "SymptomeToolStripMenuItem"
        Me.SymptomeToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.SymptomeToolStripMenuItem.Text = "&Symptome (letztes Assessment)"
        '
        'DauermedikationToolStripMenuItem
        '
        Me.DauermedikationToolStripMenuItem.Name = "DauermedikationToolStripMenuItem"
        Me.DauermedikationToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.DauermedikationToolStripMenuItem.Text = "&Dauermedikation"
        '
        'BedarfsmedikationToolStripMenuItem
        '
        Me.BedarfsmedikationToolStripMenuItem.Name = "BedarfsmedikationToolStripMenuItem"
        Me.BedarfsmedikationToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.BedarfsmedikationToolStripMenuItem.Text = "&Bedarfsmedikation"
        '
        'PumpenToolStripMenuItem
        '
        Me.PumpenToolStripMenuItem.Name = "PumpenToolStripMenuItem"
        Me.PumpenToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.PumpenToolStripMenuItem.Text = "P&umpen"
        '
        'KrisenplanToolStripMenuItem
        '
        Me.KrisenplanToolStripMenuItem.Name = "KrisenplanToolStripMenuItem"
        Me.KrisenplanToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.KrisenplanToolStripMenuItem.Text = "&Krisenplan"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(238, 6)
        '
        'RezeToolStripMenuItem
        '
        Me.RezeToolStripMenuItem.Name = "RezeToolStripMenuItem"
        Me.RezeToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RezeToolStripMenuItem.Text = "&Rezepte"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(238, 6)
        '
        'ArztbriefToolStripMenuItem
        '
        Me.ArztbriefToolStripMenuItem.Name = "ArztbriefToolStripMenuItem"
        Me.ArztbriefToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.ArztbriefToolStripMenuItem.Text = "Arztbrief"
        '
        'BriefAnKrankenkasseToolStripMenuItem
        '
        Me.BriefAnKrankenkasseToolStripMenuItem.Name = "BriefAnKrankenkasseToolStripMenuItem"
        Me.BriefAnKrankenkasseToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.BriefAnKrankenkasseToolStripMenuItem.Text = "Brief an Krankenkasse"
        '
        'BetreungsnetzDesPatientenToolStripMenuItem
        '
        Me.BetreungsnetzDesPatientenToolStripMenuItem.Name = "BetreungsnetzDesPatientenToolStripMenuItem"
        Me.BetreungsnetzDesPatientenToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.BetreungsnetzDesPatientenToolStripMenuItem.Text = "Betreungsnetz PatientIn"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownScanner
        '
        Me.ToolStripDropDownScanner.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownScanner.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.scannermenue, Me.scan_verordnung})
        Me.ToolStripDropDownScanner.Image = My.Resources.Resources.camera
        Me.ToolStripDropDownScanner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownScanner.Name = "ToolStripDropDownScanner"
        Me.ToolStripDropDownScanner.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownScanner.Text = "Scannermenü"
        '
        'scannermenue
        '
        Me.scannermenue.Name = "scannermenue"
        Me.scannermenue.Size = New System.Drawing.Size(294, 22)
        Me.scannermenue.Text = "Scannermenü"
        '
        'scan_verordnung
        '
        Me.scan_verordnung.Name = "scan_verordnung"
        Me.scan_verordnung.Size = New System.Drawing.Size(294, 22)
        Me.scan_verordnung.Text = "Verordnung direkt in Dokumente scannen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsAufnahmeNeu
        '
        Me.tsAufnahmeNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsAufnahmeNeu.Enabled = False
        Me.tsAufnahmeNeu.Image = My.Resources.Resources.id_card
        Me.tsAufnahmeNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAufnahmeNeu.Name = "tsAufnahmeNeu"
        Me.tsAufnahmeNeu.Size = New System.Drawing.Size(23, 22)
        Me.tsAufnahmeNeu.Text = "Neuer Fall"
        '
        'tsVerordnungNeu
        '
        Me.tsVerordnungNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsVerordnungNeu.Enabled = False
        Me.tsVerordnungNeu.Image = My.Resources.Resources.document_notebook
        Me.tsVerordnungNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsVerordnungNeu.Name = "tsVerordnungNeu"
        Me.tsVerordnungNeu.Size = New System.Drawing.Size(23, 22)
        Me.tsVerordnungNeu.Text = "Neue Verordnung"
        '
        'tsAssessment
        '
        Me.tsAssessment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsAssessment.Enabled = False
        Me.tsAssessment.Image = My.Resources.Resources.document_chart
        Me.tsAssessment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAssessment.Name = "tsAssessment"
        Me.tsAssessment.Size = New System.Drawing.Size(23, 22)
        Me.tsAssessment.Text = "neues Assessment"
        '
        'tsVerlaufNeu
        '
        Me.tsVerlaufNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsVerlaufNeu.Enabled = False
        Me.tsVerlaufNeu.Image = My.Resources.Resources.paste
        Me.tsVerlaufNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsVerlaufNeu.Name = "tsVerlaufNeu"
        Me.tsVerlaufNeu.Size = New System.Drawing.Size(23, 22)
        Me.tsVerlaufNeu.Text = "neue Verlaufszeile"
        '
        'tsMedikamentNeu
        '
        Me.tsMedikamentNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsMedikamentNeu.Enabled = False
        Me.tsMedikamentNeu.Image = My.Resources.Resources.bottle_of_pills
        Me.tsMedikamentNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsMedikamentNeu.Name = "tsMedikamentNeu"
        Me.tsMedikamentNeu.Size = New System.Drawing.Size(23, 22)
        Me.tsMedikamentNeu.Text = "neue Mediamentierung"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbAddAngehoerige
        '
        Me.tsbAddAngehoerige.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddAngehoerige.Enabled = False
        Me.tsbAddAngehoerige.Image = My.Resources.Resources.users2
        Me.tsbAddAngehoerige.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddAngehoerige.Name = "tsbAddAngehoerige"
        Me.tsbAddAngehoerige.Size = New System.Drawing.Size(23, 22)
        Me.tsbAddAngehoerige.Text = "Angehörige hinzufügen"
        Me.tsbAddAngehoerige.Visible = False
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.telephone
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Leistungs-Schnellerfassung Telefon"
        '
        'ToolStripButtonBerechneOberflaeche
        '
        Me.ToolStripButtonBerechneOberflaeche.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonBerechneOberflaeche.Image = My.Resources.Resources.bottle_of_pills
        Me.ToolStripButtonBerechneOberflaeche.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBerechneOberflaeche.Name = "ToolStripButtonBerechneOberflaeche"
        Me.ToolStripButtonBerechneOberflaeche.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonBerechneOberflaeche.Text = "Hautoberfläche berechnen"
        Me.ToolStripButtonBerechneOberflaeche.ToolTipText = "Hautoberfläche berechnen"
        '
        'StatusStripPatient
        '
        Me.StatusStripPatient.AutoSize = False
        Me.StatusStripPatient.BackColor = System.Drawing.SystemColors.ControlDark
        Me.StatusStripPatient.BackgroundImage = My.Resources.Resources.bg_tabreiter1
        Me.StatusStripPatient.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStripPatient.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSave, Me.ToolStripID})
        Me.StatusStripPatient.Location = New System.Drawing.Point(0, 742)
        Me.StatusStripPatient.Name = "StatusStripPatient"
        Me.StatusStripPatient.Size = New System.Drawing.Size(1264, 22)
        Me.StatusStripPatient.Stretch = False
        Me.StatusStripPatient.TabIndex = 5
        Me.StatusStripPatient.Text = "StatusStrip1"
        '
        'ToolStripSave
        '
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripID
        '
        Me.ToolStripID.Name = "ToolStripID"
        Me.ToolStripID.Size = New System.Drawing.Size(0, 17)
        '
        'scLeftSide
        '
        Me.scLeftSide.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.scLeftSide.IsSplitterFixed = True
        Me.scLeftSide.Location = New System.Drawing.Point(0, 59)
        Me.scLeftSide.Name = "scLeftSide"
        Me.scLeftSide.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scLeftSide.Panel1
        '
        Me.scLeftSide.Panel1.Controls.Add(Me.lblBeschreibung)
        Me.scLeftSide.Panel1.Controls.Add(Me.lblAdresse)
        '
        'scLeftSide.Panel2
        '
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdButtonBeatErnHilf)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdDokumente)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdMedikation)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdVerlauf)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdButtonAssessment)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdButtonVerordnung)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdButtonAufnahme)
        Me.scLeftSide.Panel2.Controls.Add(Me.cmdButtonAdresse)
        Me.scLeftSide.Size = New System.Drawing.Size(205, 680)
        Me.scLeftSide.SplitterDistance = 404
        Me.scLeftSide.SplitterWidth = 1
        Me.scLeftSide.TabIndex = 6
        '
        'lblBeschreibung
        '
        Me.lblBeschreibung.Location = New System.Drawing.Point(20, 133)
        Me.lblBeschreibung.Name = "lblBeschreibung"
        Me.lblBeschreibung.Size = New System.Drawing.Size(148, 106)
        Me.lblBeschreibung.TabIndex = 1
        '
        'lblAdresse
        '
        Me.lblAdresse.Location = New System.Drawing.Point(21, 29)
        Me.lblAdresse.Name = "lblAdresse"
        Me.lblAdresse.Size = New System.Drawing.Size(144, 54)
        Me.lblAdresse.TabIndex = 0
        '
        'cmdButtonBeatErnHilf
        '
        Me.cmdButtonBeatErnHilf.BackColor = System.Drawing.Color.White
        Me.cmdButtonBeatErnHilf.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdButtonBeatErnHilf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Ivory
        Me.cmdButtonBeatErnHilf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdButtonBeatErnHilf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonBeatErnHilf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonBeatErnHilf.Image = My.Resources.Resources.funnel
        Me.cmdButtonBeatErnHilf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdButtonBeatErnHilf.Location = New System.Drawing.Point(1, 213)
        Me.cmdButtonBeatErnHilf.Name = "cmdButtonBeatErnHilf"
        Me.cmdButtonBeatErnHilf.Size = New System.Drawing.Size(204, 34)
        Me.cmdButtonBeatErnHilf.TabIndex = 7
        Me.cmdButtonBeatErnHilf.Text = "   Beatm./ Ernährg. /Hilfsmit-"
        Me.cmdButtonBeatErnHilf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonBeatErnHilf.UseVisualStyleBackColor = False
        '
        'cmdDokumente
        '
        Me.cmdDokumente.BackColor = System.Drawing.Color.White
        Me.cmdDokumente.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdDokumente.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Ivory
        Me.cmdDokumente.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdDokumente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDokumente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDokumente.Image = My.Resources.Resources.folder1
        Me.cmdDokumente.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdDokumente.Location = New System.Drawing.Point(0, 248)
        Me.cmdDokumente.Name = "cmdDokumente"
        Me.cmdDokumente.Size = New System.Drawing.Size(204, 34)
        Me.cmdDokumente.TabIndex = 6
        Me.cmdDokumente.Text = "   Dokumente"
        Me.cmdDokumente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDokumente.UseVisualStyleBackColor = False
        '
        'cmdMedikation
        '
        Me.cmdMedikation.BackColor = System.Drawing.Color.Linen
        Me.cmdMedikation.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdMedikation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdMedikation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdMedikation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMedikation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMedikation.Image = My.Resources.Resources.first_aid_box1
        Me.cmdMedikation.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdMedikation.Location = New System.Drawing.Point(1, 178)
        Me.cmdMedikation.Name = "cmdMedikation"
        Me.cmdMedikation.Size = New System.Drawing.Size(204, 34)
        Me.cmdMedikation.TabIndex = 5
        Me.cmdMedikation.Text = "   Medikation"
        Me.cmdMedikation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdMedikation.UseVisualStyleBackColor = False
        '
        'cmdVerlauf
        '
        Me.cmdVerlauf.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.cmdVerlauf.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdVerlauf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdVerlauf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdVerlauf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdVerlauf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerlauf.Image = My.Resources.Resources.document_dirty1
        Me.cmdVerlauf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdVerlauf.Location = New System.Drawing.Point(1, 143)
        Me.cmdVerlauf.Name = "cmdVerlauf"
        Me.cmdVerlauf.Size = New System.Drawing.Size(204, 34)
        Me.cmdVerlauf.TabIndex = 4
        Me.cmdVerlauf.Text = "   Verlauf"
        Me.cmdVerlauf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdVerlauf.UseVisualStyleBackColor = False
        '
        'cmdButtonAssessment
        '
        Me.cmdButtonAssessment.BackColor = System.Drawing.Color.DarkKhaki
        Me.cmdButtonAssessment.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdButtonAssessment.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdButtonAssessment.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleGoldenrod
        Me.cmdButtonAssessment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonAssessment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonAssessment.Image = My.Resources.Resources.document_chart24
        Me.cmdButtonAssessment.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdButtonAssessment.Location = New System.Drawing.Point(1, 108)
        Me.cmdButtonAssessment.Name = "cmdButtonAssessment"
        Me.cmdButtonAssessment.Size = New System.Drawing.Size(204, 34)
        Me.cmdButtonAssessment.TabIndex = 3
        Me.cmdButtonAssessment.Text = "   Assessments"
        Me.cmdButtonAssessment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonAssessment.UseVisualStyleBackColor = False
        '
        'cmdButtonVerordnung
        '
        Me.cmdButtonVerordnung.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmdButtonVerordnung.Enabled = False
        Me.cmdButtonVerordnung.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdButtonVerordnung.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdButtonVerordnung.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmdButtonVerordnung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonVerordnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonVerordnung.Image = My.Resources.Resources.form_red1
        Me.cmdButtonVerordnung.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdButtonVerordnung.Location = New System.Drawing.Point(1, 73)
        Me.cmdButtonVerordnung.Name = "cmdButtonVerordnung"
        Me.cmdButtonVerordnung.Size = New System.Drawing.Size(204, 34)
        Me.cmdButtonVerordnung.TabIndex = 2
        Me.cmdButtonVerordnung.Text = "   Verordnungen"
        Me.cmdButtonVerordnung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonVerordnung.UseVisualStyleBackColor = False
        '
        'cmdButtonAufnahme
        '
        Me.cmdButtonAufnahme.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdButtonAufnahme.Enabled = False
        Me.cmdButtonAufnahme.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdButtonAufnahme.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdButtonAufnahme.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmdButtonAufnahme.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonAufnahme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonAufnahme.ForeColor = System.Drawing.Color.Black
        Me.cmdButtonAufnahme.Image = My.Resources.Resources.form_green1
        Me.cmdButtonAufnahme.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdButtonAufnahme.Location = New System.Drawing.Point(1, 38)
        Me.cmdButtonAufnahme.Name = "cmdButtonAufnahme"
        Me.cmdButtonAufnahme.Size = New System.Drawing.Size(204, 34)
        Me.cmdButtonAufnahme.TabIndex = 1
        Me.cmdButtonAufnahme.Text = "   Fälle"
        Me.cmdButtonAufnahme.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonAufnahme.UseVisualStyleBackColor = False
        '
        'cmdButtonAdresse
        '
        Me.cmdButtonAdresse.BackColor = System.Drawing.Color.Wheat
        Me.cmdButtonAdresse.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdButtonAdresse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdButtonAdresse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.OldLace
        Me.cmdButtonAdresse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonAdresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonAdresse.Image = My.Resources.Resources.bed
        Me.cmdButtonAdresse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdButtonAdresse.Location = New System.Drawing.Point(1, 3)
        Me.cmdButtonAdresse.Name = "cmdButtonAdresse"
        Me.cmdButtonAdresse.Size = New System.Drawing.Size(204, 34)
        Me.cmdButtonAdresse.TabIndex = 0
        Me.cmdButtonAdresse.Text = "   Patientendaten"
        Me.cmdButtonAdresse.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonAdresse.UseVisualStyleBackColor = False
        '
        'fPatientenstammblatt
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1264, 764)
        Me.Controls.Add(Me.scLeftSide)
        Me.Controls.Add(Me.StatusStripPatient)
        Me.Controls.Add(Me.tsMain)
        Me.Controls.Add(Me.bInfoPanel)
        Me.Controls.Add(Me.MainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fPatientenstammblatt"
        Me.Text = "pallicare.net Patientenstammblatt"
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.StatusStripPatient.ResumeLayout(False)
        Me.StatusStripPatient.PerformLayout()
        Me.scLeftSide.Panel1.ResumeLayout(False)
        Me.scLeftSide.Panel2.ResumeLayout(False)
        Me.scLeftSide.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bInfoPanel As System.Windows.Forms.Panel
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownScanner As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents scannermenue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents scan_verordnung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStripPatient As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripID As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NeuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AufnahmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerordnungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssessmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerlaufToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedikationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsAufnahmeNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsVerordnungNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsAssessment As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsVerlaufNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsMedikamentNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddAngehoerige As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AngehörigeNeuMenuStripItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Drucken As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents StammblattKomplettToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DauermedikationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymptomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedarfsmedikationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KrisenplanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PumpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RezeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TelefonatSchnellstartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonBerechneOberflaeche As System.Windows.Forms.ToolStripButton
    Friend WithEvents ArztbriefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BriefAnKrankenkasseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents scLeftSide As System.Windows.Forms.SplitContainer
    Friend WithEvents cmdButtonAdresse As System.Windows.Forms.Button
    Friend WithEvents cmdButtonAufnahme As System.Windows.Forms.Button
    Friend WithEvents cmdButtonVerordnung As System.Windows.Forms.Button
    Friend WithEvents cmdButtonAssessment As System.Windows.Forms.Button
    Friend WithEvents cmdVerlauf As System.Windows.Forms.Button
    Friend WithEvents cmdMedikation As System.Windows.Forms.Button
    Friend WithEvents cmdDokumente As System.Windows.Forms.Button
    Friend WithEvents lblBeschreibung As System.Windows.Forms.Label
    Friend WithEvents lblAdresse As System.Windows.Forms.Label
    Friend WithEvents cmdButtonBeatErnHilf As System.Windows.Forms.Button
    Friend WithEvents BetreungsnetzDesPatientenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
