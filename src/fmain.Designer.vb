Partial Class fmain
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinzelfallevaluationStapelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerwaltungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdressverwaltungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MitarbeiterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FachdiensteÄrzteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatientenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KrankenkassenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatistikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.SystemeinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArbeitsbereicheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeistungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Applikationen = New System.Windows.Forms.ToolStripMenuItem
        Me.Indikationen = New System.Windows.Forms.ToolStripMenuItem
        Me.EinheitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErnährungszugängeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeatmungsgeräteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KrisensituationenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoteListeLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZugangsartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.KassenstatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerordnendeInstanzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.AngehoerigenBeziehnung = New System.Windows.Forms.ToolStripMenuItem
        Me.BetreuungsnetzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EthischeHintergründeReligionen = New System.Windows.Forms.ToolStripMenuItem
        Me.ICDDiagnosenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Laender = New System.Windows.Forms.ToolStripMenuItem
        Me.Sterbeorte = New System.Windows.Forms.ToolStripMenuItem
        Me.WohnsituationenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScannerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParameterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminaccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VeranstaltungenPlanenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextbausteineArztbriefeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArztbriefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KrankenkassenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KassenimportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatensicherungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeinKennwortÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TelefonatSchnellerfassungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineLeitfadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.imgMain = New System.Windows.Forms.ImageList(Me.components)
        Me.binfoPanel = New System.Windows.Forms.Panel
        Me.ucinfo = New dradedor.uc_info
        Me.ContextMenubpbarMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ctm_bpbarMainAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.TimerMedikation = New System.Windows.Forms.Timer(Me.components)
        Me.tsMainLeft = New System.Windows.Forms.ToolStrip
        Me.tssbNeu = New System.Windows.Forms.ToolStripSplitButton
        Me.tssbNeuerPatient = New System.Windows.Forms.ToolStripMenuItem
        Me.tssbTermin = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmlPrint = New System.Windows.Forms.ToolStripDropDownButton
        Me.ListeAktiverPatientenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinzelfallevaluationStapelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatistikQUATALINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RufbereitschaftslisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatientenInExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButtonPhone = New System.Windows.Forms.ToolStripButton
        Me.TSBBesprechungsAssistent = New System.Windows.Forms.ToolStripButton
        Me.tsmainRight = New System.Windows.Forms.ToolStrip
        Me.tsbPatientNeu = New System.Windows.Forms.ToolStripButton
        Me.TSButtonSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabelAnzeigen = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBoxAktive = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButtonSearch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBoxFilter = New MonoToolStripTextBox ' Mono: keeps its width, see MonoToolStripTextBox
        Me.tbVerstorben = New System.Windows.Forms.ToolStripDropDownButton
        Me.AusblendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TblPatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bpabMedikationen = New Binarymission.WinFormControls.NavigationControls.BinaryPanelBarButton
        Me.bpaMedikationen = New Binarymission.WinFormControls.NavigationControls.BinaryPanelBarButton
        Me.bpabMedikationnen = New Binarymission.WinFormControls.NavigationControls.BinaryPanelBarButton
        Me.StatusStripBottom = New System.Windows.Forms.StatusStrip
        Me.StatusLabelLeft = New System.Windows.Forms.ToolStripStatusLabel
        Me.SFDAblageStatistik = New System.Windows.Forms.SaveFileDialog
        Me.OFDAblageStatistik = New System.Windows.Forms.OpenFileDialog
        Me.scMainLeft = New System.Windows.Forms.SplitContainer
        Me.lblTitel = New System.Windows.Forms.Label
        Me.tvLeft = New System.Windows.Forms.TreeView
        Me.cmdButtonMedikationen = New System.Windows.Forms.Button
        Me.cmdButtonVerordnungen = New System.Windows.Forms.Button
        Me.cmdAktuell = New System.Windows.Forms.Button
        Me.cmdButtonPatienten = New System.Windows.Forms.Button
        Me.DatenexportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.binfoPanel.SuspendLayout()
        Me.ContextMenubpbarMain.SuspendLayout()
        Me.tsMainLeft.SuspendLayout()
        Me.tsmainRight.SuspendLayout()
        CType(Me.TblPatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripBottom.SuspendLayout()
        Me.scMainLeft.Panel1.SuspendLayout()
        Me.scMainLeft.Panel2.SuspendLayout()
        Me.scMainLeft.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.VerwaltungToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1225, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.DruckenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatientToolStripMenuItem})
        Me.NeuToolStripMenuItem.Image = My.Resources.Resources.document_new
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.NeuToolStripMenuItem.Text = "&Neu"
        '
        'PatientToolStripMenuItem
        '
        Me.PatientToolStripMenuItem.Image = My.Resources.Resources.bed
        Me.PatientToolStripMenuItem.Name = "PatientToolStripMenuItem"
        Me.PatientToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.PatientToolStripMenuItem.Text = "&Patient"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Image = My.Resources.Resources.disk_yellow
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeyDisplayString = "Strg+S"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinzelfallevaluationStapelToolStripMenuItem})
        Me.DruckenToolStripMenuItem.Image = My.Resources.Resources.Printer
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'EinzelfallevaluationStapelToolStripMenuItem
        '
        Me.EinzelfallevaluationStapelToolStripMenuItem.Name = "EinzelfallevaluationStapelToolStripMenuItem"
        Me.EinzelfallevaluationStapelToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.EinzelfallevaluationStapelToolStripMenuItem.Text = "Einzelfallevaluation (Stapel)"
        '
        'VerwaltungToolStripMenuItem
        '
        Me.VerwaltungToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdressverwaltungToolStripMenuItem, Me.MitarbeiterToolStripMenuItem, Me.FachdiensteÄrzteToolStripMenuItem, Me.PatientenToolStripMenuItem, Me.KrankenkassenToolStripMenuItem, Me.StatistikToolStripMenuItem, Me.ToolStripMenuItem1, Me.SystemeinstellungenToolStripMenuItem})
        Me.VerwaltungToolStripMenuItem.Name = "VerwaltungToolStripMenuItem"
        Me.VerwaltungToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.VerwaltungToolStripMenuItem.Text = "&Verwaltung"
        '
        'AdressverwaltungToolStripMenuItem
        '
        Me.AdressverwaltungToolStripMenuItem.Image = My.Resources.Resources.houses
        Me.AdressverwaltungToolStripMenuItem.Name = "AdressverwaltungToolStripMenuItem"
        Me.AdressverwaltungToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AdressverwaltungToolStripMenuItem.Text = "&Adressverwaltung"
        '
        'MitarbeiterToolStripMenuItem
        '
        Me.MitarbeiterToolStripMenuItem.Image = My.Resources.Resources.users2
        Me.MitarbeiterToolStripMenuItem.Name = "MitarbeiterToolStripMenuItem"
        Me.MitarbeiterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.MitarbeiterToolStripMenuItem.Text = "&Mitarbeiter"
        '
        'FachdiensteÄrzteToolStripMenuItem
        '
        Me.FachdiensteÄrzteToolStripMenuItem.Image = My.Resources.Resources.ambulance
        Me.FachdiensteÄrzteToolStripMenuItem.Name = "FachdiensteÄrzteToolStripMenuItem"
        Me.FachdiensteÄrzteToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.FachdiensteÄrzteToolStripMenuItem.Text = "&Fachdienste / Ärzte"
        '
        'PatientenToolStripMenuItem
        '
        Me.PatientenToolStripMenuItem.Image = My.Resources.Resources.bed
        Me.PatientenToolStripMenuItem.Name = "PatientenToolStripMenuItem"
        Me.PatientenToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.PatientenToolStripMenuItem.Text = "&Patienten"
        '
        'KrankenkassenToolStripMenuItem
        '
        Me.KrankenkassenToolStripMenuItem.Image = My.Resources.Resources.kk1
        Me.KrankenkassenToolStripMenuItem.Name = "KrankenkassenToolStripMenuItem"
        Me.KrankenkassenToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.KrankenkassenToolStripMenuItem.Text = "Krankenkassen"
        '
        'StatistikToolStripMenuItem
        '
        Me.StatistikToolStripMenuItem.Image = My.Resources.Resources.document_chart
        Me.StatistikToolStripMenuItem.Name = "StatistikToolStripMenuItem"
        Me.StatistikToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.StatistikToolStripMenuItem.Text = "Statistik"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(172, 6)
        '
        'SystemeinstellungenToolStripMenuItem
        '
        Me.SystemeinstellungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArbeitsbereicheToolStripMenuItem, Me.LeistungenToolStripMenuItem, Me.ToolStripSeparator1, Me.Applikationen, Me.Indikationen, Me.EinheitenToolStripMenuItem, Me.ErnährungszugängeToolStripMenuItem, Me.BeatmungsgeräteToolStripMenuItem, Me.KrisensituationenToolStripMenuItem, Me.RoteListeLightToolStripMenuItem, Me.ZugangsartenToolStripMenuItem, Me.ToolStripSeparator2, Me.KassenstatusToolStripMenuItem, Me.VerordnendeInstanzenToolStripMenuItem, Me.ToolStripSeparator3, Me.AngehoerigenBeziehnung, Me.BetreuungsnetzToolStripMenuItem, Me.EthischeHintergründeReligionen, Me.ICDDiagnosenToolStripMenuItem, Me.Laender, Me.Sterbeorte, Me.WohnsituationenToolStripMenuItem})
        Me.SystemeinstellungenToolStripMenuItem.Image = My.Resources.Resources.document_refresh
        Me.SystemeinstellungenToolStripMenuItem.Name = "SystemeinstellungenToolStripMenuItem"
        Me.SystemeinstellungenToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SystemeinstellungenToolStripMenuItem.Text = "Auswahllisten"
        '
        'ArbeitsbereicheToolStripMenuItem
        '
        Me.ArbeitsbereicheToolStripMenuItem.Image = My.Resources.Resources.documents_gear
        Me.ArbeitsbereicheToolStripMenuItem.Name = "ArbeitsbereicheToolStripMenuItem"
        Me.ArbeitsbereicheToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ArbeitsbereicheToolStripMenuItem.Text = "Arbeitsbereiche"
        '
        'LeistungenToolStripMenuItem
        '
        Me.LeistungenToolStripMenuItem.Image = My.Resources.Resources.first_aid_box
        Me.LeistungenToolStripMenuItem.Name = "LeistungenToolStripMenuItem"
        Me.LeistungenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.LeistungenToolStripMenuItem.Text = "Leistungen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(250, 6)
        '
        'Applikationen
        '
        Me.Applikationen.Image = My.Resources.Resources.injection48
        Me.Applikationen.Name = "Applikationen"
        Me.Applikationen.Size = New System.Drawing.Size(253, 22)
        Me.Applikationen.Text = "Applikationen"
        '
        'Indikationen
        '
        Me.Indikationen.Image = My.Resources.Resources.thermometer2
        Me.Indikationen.Name = "Indikationen"
        Me.Indikationen.Size = New System.Drawing.Size(253, 22)
        Me.Indikationen.Text = "Indikationen"
        '
        'EinheitenToolStripMenuItem
        '
        Me.EinheitenToolStripMenuItem.Image = My.Resources.Resources.tape_measure1
        Me.EinheitenToolStripMenuItem.Name = "EinheitenToolStripMenuItem"
        Me.EinheitenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.EinheitenToolStripMenuItem.Text = "Einheiten(mg,IE etc)"
        '
        'ErnährungszugängeToolStripMenuItem
        '
        Me.ErnährungszugängeToolStripMenuItem.Image = CType(resources.GetObject("ErnährungszugängeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ErnährungszugängeToolStripMenuItem.Name = "ErnährungszugängeToolStripMenuItem"
        Me.ErnährungszugängeToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ErnährungszugängeToolStripMenuItem.Text = "Ernährungszugänge"
        '
        'BeatmungsgeräteToolStripMenuItem
        '
        Me.BeatmungsgeräteToolStripMenuItem.Name = "BeatmungsgeräteToolStripMenuItem"
        Me.BeatmungsgeräteToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.BeatmungsgeräteToolStripMenuItem.Text = "Beatmungsgeräte"
        '
        'KrisensituationenToolStripMenuItem
        '
        Me.KrisensituationenToolStripMenuItem.Image = My.Resources.Resources.flash
        Me.KrisensituationenToolStripMenuItem.Name = "KrisensituationenToolStripMenuItem"
        Me.KrisensituationenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.KrisensituationenToolStripMenuItem.Text = "Krisensituationen"
        '
        'RoteListeLightToolStripMenuItem
        '
        Me.RoteListeLightToolStripMenuItem.Image = My.Resources.Resources.pill_red48
        Me.RoteListeLightToolStripMenuItem.Name = "RoteListeLightToolStripMenuItem"
        Me.RoteListeLightToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.RoteListeLightToolStripMenuItem.Text = "Rote Liste Light"
        '
        'ZugangsartenToolStripMenuItem
        '
        Me.ZugangsartenToolStripMenuItem.Name = "ZugangsartenToolStripMenuItem"
        Me.ZugangsartenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ZugangsartenToolStripMenuItem.Text = "Zugangsarten"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(250, 6)
        '
        'KassenstatusToolStripMenuItem
        '
        Me.KassenstatusToolStripMenuItem.Image = My.Resources.Resources.id_card
        Me.KassenstatusToolStripMenuItem.Name = "KassenstatusToolStripMenuItem"
        Me.KassenstatusToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.KassenstatusToolStripMenuItem.Text = "Kassenstatus"
        '
        'VerordnendeInstanzenToolStripMenuItem
        '
        Me.VerordnendeInstanzenToolStripMenuItem.Image = My.Resources.Resources.pda_write
        Me.VerordnendeInstanzenToolStripMenuItem.Name = "VerordnendeInstanzenToolStripMenuItem"
        Me.VerordnendeInstanzenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.VerordnendeInstanzenToolStripMenuItem.Text = "Verordnende Instanzen"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(250, 6)
        '
        'AngehoerigenBeziehnung
        '
        Me.AngehoerigenBeziehnung.Image = My.Resources.Resources.users2
        Me.AngehoerigenBeziehnung.Name = "AngehoerigenBeziehnung"
        Me.AngehoerigenBeziehnung.Size = New System.Drawing.Size(253, 22)
        Me.AngehoerigenBeziehnung.Text = "Angehörigenbeziehung"
        '
        'BetreuungsnetzToolStripMenuItem
        '
        Me.BetreuungsnetzToolStripMenuItem.Image = My.Resources.Resources.cube_molecule
        Me.BetreuungsnetzToolStripMenuItem.Name = "BetreuungsnetzToolStripMenuItem"
        Me.BetreuungsnetzToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.BetreuungsnetzToolStripMenuItem.Text = "Betreuungsnetz"
        '
        'EthischeHintergründeReligionen
        '
        Me.EthischeHintergründeReligionen.Image = CType(resources.GetObject("EthischeHintergründeReligionen.Image"), System.Drawing.Image)
        Me.EthischeHintergründeReligionen.Name = "EthischeHintergründeReligionen"
        Me.EthischeHintergründeReligionen.Size = New System.Drawing.Size(253, 22)
        Me.EthischeHintergründeReligionen.Text = "Ethische Hintergründe-Religionen"
        '
        'ICDDiagnosenToolStripMenuItem
        '
        Me.ICDDiagnosenToolStripMenuItem.Image = CType(resources.GetObject("ICDDiagnosenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ICDDiagnosenToolStripMenuItem.Name = "ICDDiagnosenToolStripMenuItem"
        Me.ICDDiagnosenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ICDDiagnosenToolStripMenuItem.Text = "ICD-Diagnosen"
        Me.ICDDiagnosenToolStripMenuItem.Visible = False
        '
        'Laender
        '
        Me.Laender.Image = CType(resources.GetObject("Laender.Image"), System.Drawing.Image)
        Me.Laender.Name = "Laender"
        Me.Laender.Size = New System.Drawing.Size(253, 22)
        Me.Laender.Text = "Länder"
        '
        'Sterbeorte
        '
        Me.Sterbeorte.Image = My.Resources.Resources.candle48
        Me.Sterbeorte.Name = "Sterbeorte"
        Me.Sterbeorte.Size = New System.Drawing.Size(253, 22)
        Me.Sterbeorte.Text = "Sterbeorte"
        '
        'WohnsituationenToolStripMenuItem
        '
        Me.WohnsituationenToolStripMenuItem.Image = My.Resources.Resources.house
        Me.WohnsituationenToolStripMenuItem.Name = "WohnsituationenToolStripMenuItem"
        Me.WohnsituationenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.WohnsituationenToolStripMenuItem.Text = "Wohnsituation"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScannerToolStripMenuItem, Me.ToolStripMenuItem2, Me.OptionenToolStripMenuItem, Me.VeranstaltungenPlanenToolStripMenuItem, Me.TextbausteineArztbriefeToolStripMenuItem, Me.KassenimportToolStripMenuItem, Me.DatensicherungToolStripMenuItem, Me.MeinKennwortÄndernToolStripMenuItem, Me.InfoToolStripMenuItem, Me.TelefonatSchnellerfassungToolStripMenuItem, Me.DatenexportToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ExtrasToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.ExtrasToolStripMenuItem.Text = "&Extras"
        '
        'ScannerToolStripMenuItem
        '
        Me.ScannerToolStripMenuItem.Name = "ScannerToolStripMenuItem"
        Me.ScannerToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ScannerToolStripMenuItem.Text = "Scanner"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(260, 6)
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParameterToolStripMenuItem, Me.AdminaccountToolStripMenuItem, Me.EinstellungenToolStripMenuItem})
        Me.OptionenToolStripMenuItem.Image = My.Resources.Resources.gears
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.OptionenToolStripMenuItem.Text = "Optionen"
        '
        'ParameterToolStripMenuItem
        '
        Me.ParameterToolStripMenuItem.Name = "ParameterToolStripMenuItem"
        Me.ParameterToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ParameterToolStripMenuItem.Text = "&Parameter"
        '
        'AdminaccountToolStripMenuItem
        '
        Me.AdminaccountToolStripMenuItem.Name = "AdminaccountToolStripMenuItem"
        Me.AdminaccountToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.AdminaccountToolStripMenuItem.Text = "&Adminaccount"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'VeranstaltungenPlanenToolStripMenuItem
        '
        Me.VeranstaltungenPlanenToolStripMenuItem.Name = "VeranstaltungenPlanenToolStripMenuItem"
        Me.VeranstaltungenPlanenToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.VeranstaltungenPlanenToolStripMenuItem.Text = "Veranstaltungen planen"
        '
        'TextbausteineArztbriefeToolStripMenuItem
        '
        Me.TextbausteineArztbriefeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArztbriefToolStripMenuItem, Me.KrankenkassenToolStripMenuItem1})
        Me.TextbausteineArztbriefeToolStripMenuItem.Name = "TextbausteineArztbriefeToolStripMenuItem"
        Me.TextbausteineArztbriefeToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.TextbausteineArztbriefeToolStripMenuItem.Text = "Dokumentenvorlagen"
        '
        'ArztbriefToolStripMenuItem
        '
        Me.ArztbriefToolStripMenuItem.Name = "ArztbriefToolStripMenuItem"
        Me.ArztbriefToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ArztbriefToolStripMenuItem.Text = "Arztbrief"
        '
        'KrankenkassenToolStripMenuItem1
        '
        Me.KrankenkassenToolStripMenuItem1.Name = "KrankenkassenToolStripMenuItem1"
        Me.KrankenkassenToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.KrankenkassenToolStripMenuItem1.Text = "Krankenkassen"
        '
        'KassenimportToolStripMenuItem
        '
        Me.KassenimportToolStripMenuItem.Name = "KassenimportToolStripMenuItem"
        Me.KassenimportToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.KassenimportToolStripMenuItem.Text = "Kassenimport"
        Me.KassenimportToolStripMenuItem.Visible = False
        '
        'DatensicherungToolStripMenuItem
        '
        Me.DatensicherungToolStripMenuItem.Image = My.Resources.Resources.server_to_client
        Me.DatensicherungToolStripMenuItem.Name = "DatensicherungToolStripMenuItem"
        Me.DatensicherungToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.DatensicherungToolStripMenuItem.Text = "Datensicherung"
        '
        'MeinKennwortÄndernToolStripMenuItem
        '
        Me.MeinKennwortÄndernToolStripMenuItem.Image = CType(resources.GetObject("MeinKennwortÄndernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MeinKennwortÄndernToolStripMenuItem.Name = "MeinKennwortÄndernToolStripMenuItem"
        Me.MeinKennwortÄndernToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.MeinKennwortÄndernToolStripMenuItem.Text = "Mein &Kennwort ändern"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Image = My.Resources.Resources.help2
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'TelefonatSchnellerfassungToolStripMenuItem
        '
        Me.TelefonatSchnellerfassungToolStripMenuItem.Name = "TelefonatSchnellerfassungToolStripMenuItem"
        Me.TelefonatSchnellerfassungToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.TelefonatSchnellerfassungToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.TelefonatSchnellerfassungToolStripMenuItem.Text = "Telefonat-Schnellerfassung"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineLeitfadenToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'OnlineLeitfadenToolStripMenuItem
        '
        Me.OnlineLeitfadenToolStripMenuItem.Name = "OnlineLeitfadenToolStripMenuItem"
        Me.OnlineLeitfadenToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.OnlineLeitfadenToolStripMenuItem.Text = "&Online Leitfaden"
        '
        'imgMain
        '
        Me.imgMain.ImageStream = CType(resources.GetObject("imgMain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMain.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMain.Images.SetKeyName(0, "mann_inaktiv")
        Me.imgMain.Images.SetKeyName(1, "mann_aktiv")
        Me.imgMain.Images.SetKeyName(2, "frau_inaktiv")
        Me.imgMain.Images.SetKeyName(3, "frau_aktiv")
        Me.imgMain.Images.SetKeyName(4, "diagnose")
        Me.imgMain.Images.SetKeyName(5, "arzt")
        Me.imgMain.Images.SetKeyName(6, "verordnung")
        Me.imgMain.Images.SetKeyName(7, "verlauf")
        Me.imgMain.Images.SetKeyName(8, "aufnahme")
        Me.imgMain.Images.SetKeyName(9, "pflege")
        Me.imgMain.Images.SetKeyName(10, "kerze")
        Me.imgMain.Images.SetKeyName(11, "achtung")
        Me.imgMain.Images.SetKeyName(12, "assessment")
        Me.imgMain.Images.SetKeyName(13, "ambulanz")
        Me.imgMain.Images.SetKeyName(14, "arbeiter")
        Me.imgMain.Images.SetKeyName(15, "ampelgrün")
        Me.imgMain.Images.SetKeyName(16, "ampelaus")
        Me.imgMain.Images.SetKeyName(17, "ampelrot")
        Me.imgMain.Images.SetKeyName(18, "ampelgelb")
        Me.imgMain.Images.SetKeyName(19, "pill_red")
        Me.imgMain.Images.SetKeyName(20, "flash")
        '
        'binfoPanel
        '
        Me.binfoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.binfoPanel.Controls.Add(Me.ucinfo)
        Me.binfoPanel.Location = New System.Drawing.Point(243, 152)
        Me.binfoPanel.Name = "binfoPanel"
        Me.binfoPanel.Size = New System.Drawing.Size(788, 467)
        Me.binfoPanel.TabIndex = 5
        '
        'ucinfo
        '
        Me.ucinfo.BackColor = System.Drawing.Color.Transparent
        Me.ucinfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucinfo.Location = New System.Drawing.Point(0, 0)
        Me.ucinfo.Name = "ucinfo"
        Me.ucinfo.Size = New System.Drawing.Size(788, 467)
        Me.ucinfo.TabIndex = 0
        '
        'ContextMenubpbarMain
        '
        Me.ContextMenubpbarMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ctm_bpbarMainAdd})
        Me.ContextMenubpbarMain.Name = "ContextMenubpbarMain"
        Me.ContextMenubpbarMain.Size = New System.Drawing.Size(137, 26)
        '
        'ctm_bpbarMainAdd
        '
        Me.ctm_bpbarMainAdd.Name = "ctm_bpbarMainAdd"
        Me.ctm_bpbarMainAdd.Size = New System.Drawing.Size(136, 22)
        Me.ctm_bpbarMainAdd.Text = "Hinzufügen"
        '
        'TimerMedikation
        '
        Me.TimerMedikation.Interval = 1000
        '
        'tsMainLeft
        '
        Me.tsMainLeft.AutoSize = False
        Me.tsMainLeft.BackgroundImage = My.Resources.Resources.bg_toolsstrip_wide
        Me.tsMainLeft.Dock = System.Windows.Forms.DockStyle.None
        Me.tsMainLeft.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssbNeu, Me.tsmlPrint, Me.ToolStripButtonPhone, Me.TSBBesprechungsAssistent})
        Me.tsMainLeft.Location = New System.Drawing.Point(1, 24)
        Me.tsMainLeft.Name = "tsMainLeft"
        Me.tsMainLeft.Size = New System.Drawing.Size(239, 25)
        Me.tsMainLeft.TabIndex = 7
        Me.tsMainLeft.Text = "ToolStrip1"
        '
        'tssbNeu
        '
        Me.tssbNeu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssbNeuerPatient, Me.tssbTermin})
        Me.tssbNeu.Image = My.Resources.Resources.bed
        Me.tssbNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tssbNeu.Name = "tssbNeu"
        Me.tssbNeu.Size = New System.Drawing.Size(61, 22)
        Me.tssbNeu.Text = "&Neu"
        '
        'tssbNeuerPatient
        '
        Me.tssbNeuerPatient.Image = My.Resources.Resources.bed
        Me.tssbNeuerPatient.Name = "tssbNeuerPatient"
        Me.tssbNeuerPatient.Size = New System.Drawing.Size(146, 22)
        Me.tssbNeuerPatient.Text = "Neuer &Patient"
        '
        'tssbTermin
        '
        Me.tssbTermin.Enabled = False
        Me.tssbTermin.Image = CType(resources.GetObject("tssbTermin.Image"), System.Drawing.Image)
        Me.tssbTermin.Name = "tssbTermin"
        Me.tssbTermin.Size = New System.Drawing.Size(146, 22)
        Me.tssbTermin.Text = "Termin"
        '
        'tsmlPrint
        '
        Me.tsmlPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsmlPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeAktiverPatientenToolStripMenuItem, Me.EinzelfallevaluationStapelToolStripMenuItem1, Me.StatistikQUATALINToolStripMenuItem, Me.RufbereitschaftslisteToolStripMenuItem, Me.PatientenInExcelToolStripMenuItem})
        Me.tsmlPrint.Image = My.Resources.Resources.Printer
        Me.tsmlPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmlPrint.Name = "tsmlPrint"
        Me.tsmlPrint.Size = New System.Drawing.Size(29, 22)
        Me.tsmlPrint.Text = "Drucken"
        '
        'ListeAktiverPatientenToolStripMenuItem
        '
        Me.ListeAktiverPatientenToolStripMenuItem.Name = "ListeAktiverPatientenToolStripMenuItem"
        Me.ListeAktiverPatientenToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ListeAktiverPatientenToolStripMenuItem.Text = "Liste aktiver Patienten"
        '
        'EinzelfallevaluationStapelToolStripMenuItem1
        '
        Me.EinzelfallevaluationStapelToolStripMenuItem1.Name = "EinzelfallevaluationStapelToolStripMenuItem1"
        Me.EinzelfallevaluationStapelToolStripMenuItem1.Size = New System.Drawing.Size(218, 22)
        Me.EinzelfallevaluationStapelToolStripMenuItem1.Text = "Einzelfallevaluation (Stapel)"
        '
        'StatistikQUATALINToolStripMenuItem
        '
        Me.StatistikQUATALINToolStripMenuItem.Name = "StatistikQUATALINToolStripMenuItem"
        Me.StatistikQUATALINToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.StatistikQUATALINToolStripMenuItem.Text = "Statistik QUATALIN"
        '
        'RufbereitschaftslisteToolStripMenuItem
        '
        Me.RufbereitschaftslisteToolStripMenuItem.Name = "RufbereitschaftslisteToolStripMenuItem"
        Me.RufbereitschaftslisteToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.RufbereitschaftslisteToolStripMenuItem.Text = "Rufbereitschaftsliste"
        '
        'PatientenInExcelToolStripMenuItem
        '
        Me.PatientenInExcelToolStripMenuItem.Name = "PatientenInExcelToolStripMenuItem"
        Me.PatientenInExcelToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.PatientenInExcelToolStripMenuItem.Text = "Patienten in Excel"
        '
        'ToolStripButtonPhone
        '
        Me.ToolStripButtonPhone.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPhone.Image = My.Resources.Resources.telephone
        Me.ToolStripButtonPhone.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPhone.Name = "ToolStripButtonPhone"
        Me.ToolStripButtonPhone.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPhone.Text = "Schnell-Leistungserfassung Telefon"
        '
        'TSBBesprechungsAssistent
        '
        Me.TSBBesprechungsAssistent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBBesprechungsAssistent.Image = CType(resources.GetObject("TSBBesprechungsAssistent.Image"), System.Drawing.Image)
        Me.TSBBesprechungsAssistent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBBesprechungsAssistent.Name = "TSBBesprechungsAssistent"
        Me.TSBBesprechungsAssistent.Size = New System.Drawing.Size(23, 22)
        Me.TSBBesprechungsAssistent.Text = "Team- / Besprechungs - Assistent"
        '
        'tsmainRight
        '
        Me.tsmainRight.AutoSize = False
        Me.tsmainRight.BackgroundImage = My.Resources.Resources.bg_toolsstrip_wide
        Me.tsmainRight.Dock = System.Windows.Forms.DockStyle.None
        Me.tsmainRight.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPatientNeu, Me.TSButtonSave, Me.ToolStripLabelAnzeigen, Me.ToolStripComboBoxAktive, Me.ToolStripButtonSearch, Me.ToolStripTextBoxFilter, Me.tbVerstorben})
        Me.tsmainRight.Location = New System.Drawing.Point(246, 24)
        Me.tsmainRight.Name = "tsmainRight"
        Me.tsmainRight.Size = New System.Drawing.Size(785, 25)
        Me.tsmainRight.TabIndex = 6
        Me.tsmainRight.Text = "ToolStrip1"
        '
        'tsbPatientNeu
        '
        Me.tsbPatientNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPatientNeu.Image = My.Resources.Resources.bed
        Me.tsbPatientNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPatientNeu.Name = "tsbPatientNeu"
        Me.tsbPatientNeu.Size = New System.Drawing.Size(23, 22)
        Me.tsbPatientNeu.Text = "Neuer Patient"
        '
        'TSButtonSave
        '
        Me.TSButtonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSButtonSave.Image = My.Resources.Resources.disk_yellow
        Me.TSButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSButtonSave.Name = "TSButtonSave"
        Me.TSButtonSave.Size = New System.Drawing.Size(23, 22)
        Me.TSButtonSave.Text = "Speichern"
        '
        'ToolStripLabelAnzeigen
        '
        Me.ToolStripLabelAnzeigen.Name = "ToolStripLabelAnzeigen"
        Me.ToolStripLabelAnzeigen.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ToolStripLabelAnzeigen.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripLabelAnzeigen.Text = "Patientenauswahl:"
        '
        'ToolStripComboBoxAktive
        '
        Me.ToolStripComboBoxAktive.AutoSize = False
        Me.ToolStripComboBoxAktive.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripComboBoxAktive.DropDownWidth = 120
        Me.ToolStripComboBoxAktive.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBoxAktive.IntegralHeight = False
        Me.ToolStripComboBoxAktive.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.ToolStripComboBoxAktive.Name = "ToolStripComboBoxAktive"
        Me.ToolStripComboBoxAktive.Size = New System.Drawing.Size(160, 23)
        '
        'ToolStripButtonSearch
        '
        Me.ToolStripButtonSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonSearch.Image = My.Resources.Resources.search
        Me.ToolStripButtonSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSearch.Name = "ToolStripButtonSearch"
        Me.ToolStripButtonSearch.Size = New System.Drawing.Size(66, 22)
        Me.ToolStripButtonSearch.Text = "Suchen"
        '
        'ToolStripTextBoxFilter
        '
        Me.ToolStripTextBoxFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBoxFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBoxFilter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBoxFilter.Name = "ToolStripTextBoxFilter"
        Me.ToolStripTextBoxFilter.Size = New System.Drawing.Size(200, 25)
        '
        'tbVerstorben
        '
        Me.tbVerstorben.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbVerstorben.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AusblendenToolStripMenuItem})
        Me.tbVerstorben.Image = CType(resources.GetObject("tbVerstorben.Image"), System.Drawing.Image)
        Me.tbVerstorben.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbVerstorben.Name = "tbVerstorben"
        Me.tbVerstorben.Size = New System.Drawing.Size(83, 22)
        Me.tbVerstorben.Text = "Verstorbene"
        Me.tbVerstorben.ToolTipText = "Verstorbene aus/einblenden"
        '
        'AusblendenToolStripMenuItem
        '
        Me.AusblendenToolStripMenuItem.CheckOnClick = True
        Me.AusblendenToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AusblendenToolStripMenuItem.Name = "AusblendenToolStripMenuItem"
        Me.AusblendenToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.AusblendenToolStripMenuItem.Text = "ausblenden"
        '
        'TblPatientenBindingSource
        '
        Me.TblPatientenBindingSource.DataSource = GetType(System.Data.Linq.EntitySet(Of dradedor.tblPatienten))
        '
        'bpabMedikationen
        '
        Me.bpabMedikationen.BackgroundImage = CType(resources.GetObject("bpabMedikationen.BackgroundImage"), System.Drawing.Image)
        Me.bpabMedikationen.ButtonBorderStyle = Binarymission.WinFormControls.NavigationControls.BorderStyle.Bevel
        Me.bpabMedikationen.ButtonImage = Nothing
        Me.bpabMedikationen.ButtonSmallImage = Nothing
        Me.bpabMedikationen.ButtonText = "Medikationen (nicht bestätigt)"
        Me.bpabMedikationen.ContainedPanel = Nothing
        Me.bpabMedikationen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bpabMedikationen.EndColor = System.Drawing.Color.White
        Me.bpabMedikationen.ItemColorRenderingStyle = Binarymission.WinFormControls.NavigationControls.ItemColorRenderingStyle.DarkGradient
        Me.bpabMedikationen.Location = New System.Drawing.Point(0, 0)
        Me.bpabMedikationen.Name = "bpabMedikationen"
        Me.bpabMedikationen.NotAvailableForUse = False
        Me.bpabMedikationen.ParentControl = Nothing
        Me.bpabMedikationen.Size = New System.Drawing.Size(100, 48)
        Me.bpabMedikationen.StartColor = System.Drawing.Color.IndianRed
        Me.bpabMedikationen.TabIndex = 0
        Me.bpabMedikationen.WirePanelBarButtonClickEventToBaseBarButton = True
        '
        'bpaMedikationen
        '
        Me.bpaMedikationen.BackgroundImage = CType(resources.GetObject("bpaMedikationen.BackgroundImage"), System.Drawing.Image)
        Me.bpaMedikationen.ButtonBorderStyle = Binarymission.WinFormControls.NavigationControls.BorderStyle.Bevel
        Me.bpaMedikationen.ButtonImage = Nothing
        Me.bpaMedikationen.ButtonSmallImage = Nothing
        Me.bpaMedikationen.ButtonText = "Medikationen (n. bestätigt)"
        Me.bpaMedikationen.ContainedPanel = Nothing
        Me.bpaMedikationen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bpaMedikationen.EndColor = System.Drawing.Color.White
        Me.bpaMedikationen.ItemColorRenderingStyle = Binarymission.WinFormControls.NavigationControls.ItemColorRenderingStyle.DarkGradient
        Me.bpaMedikationen.Location = New System.Drawing.Point(0, 0)
        Me.bpaMedikationen.Name = "bpaMedikationen"
        Me.bpaMedikationen.NotAvailableForUse = False
        Me.bpaMedikationen.ParentControl = Nothing
        Me.bpaMedikationen.Size = New System.Drawing.Size(100, 48)
        Me.bpaMedikationen.StartColor = System.Drawing.Color.IndianRed
        Me.bpaMedikationen.TabIndex = 0
        Me.bpaMedikationen.WirePanelBarButtonClickEventToBaseBarButton = True
        '
        'bpabMedikationnen
        '
        Me.bpabMedikationnen.BackgroundImage = CType(resources.GetObject("bpabMedikationnen.BackgroundImage"), System.Drawing.Image)
        Me.bpabMedikationnen.ButtonBorderStyle = Binarymission.WinFormControls.NavigationControls.BorderStyle.Bevel
        Me.bpabMedikationnen.ButtonImage = Nothing
        Me.bpabMedikationnen.ButtonSmallImage = Nothing
        Me.bpabMedikationnen.ButtonText = "Medikationen (n. bestätigt)"
        Me.bpabMedikationnen.ContainedPanel = Nothing
        Me.bpabMedikationnen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bpabMedikationnen.EndColor = System.Drawing.Color.White
        Me.bpabMedikationnen.ItemColorRenderingStyle = Binarymission.WinFormControls.NavigationControls.ItemColorRenderingStyle.DarkGradient
        Me.bpabMedikationnen.Location = New System.Drawing.Point(0, 0)
        Me.bpabMedikationnen.Name = "bpabMedikationnen"
        Me.bpabMedikationnen.NotAvailableForUse = False
        Me.bpabMedikationnen.ParentControl = Nothing
        Me.bpabMedikationnen.Size = New System.Drawing.Size(100, 48)
        Me.bpabMedikationnen.StartColor = System.Drawing.Color.IndianRed
        Me.bpabMedikationnen.TabIndex = 0
        Me.bpabMedikationnen.WirePanelBarButtonClickEventToBaseBarButton = True
        '
        'StatusStripBottom
        '
        Me.StatusStripBottom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabelLeft})
        Me.StatusStripBottom.Location = New System.Drawing.Point(0, 627)
        Me.StatusStripBottom.Name = "StatusStripBottom"
        Me.StatusStripBottom.Size = New System.Drawing.Size(1225, 22)
        Me.StatusStripBottom.TabIndex = 9
        Me.StatusStripBottom.Text = "StatusStrip1"
        '
        'StatusLabelLeft
        '
        Me.StatusLabelLeft.Name = "StatusLabelLeft"
        Me.StatusLabelLeft.Size = New System.Drawing.Size(0, 17)
        '
        'SFDAblageStatistik
        '
        Me.SFDAblageStatistik.CheckFileExists = True
        Me.SFDAblageStatistik.CreatePrompt = True
        Me.SFDAblageStatistik.DefaultExt = "csv"
        '
        'OFDAblageStatistik
        '
        Me.OFDAblageStatistik.DefaultExt = "csv"
        Me.OFDAblageStatistik.FileName = "OpenFileDialog1"
        Me.OFDAblageStatistik.Title = "Statistische Auswertungen"
        '
        'scMainLeft
        '
        Me.scMainLeft.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.scMainLeft.Location = New System.Drawing.Point(0, 52)
        Me.scMainLeft.Name = "scMainLeft"
        Me.scMainLeft.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scMainLeft.Panel1
        '
        Me.scMainLeft.Panel1.BackColor = System.Drawing.SystemColors.Info
        Me.scMainLeft.Panel1.Controls.Add(Me.lblTitel)
        Me.scMainLeft.Panel1.Controls.Add(Me.tvLeft)
        Me.scMainLeft.Panel1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 3)
        '
        'scMainLeft.Panel2
        '
        Me.scMainLeft.Panel2.Controls.Add(Me.cmdButtonMedikationen)
        Me.scMainLeft.Panel2.Controls.Add(Me.cmdButtonVerordnungen)
        Me.scMainLeft.Panel2.Controls.Add(Me.cmdAktuell)
        Me.scMainLeft.Panel2.Controls.Add(Me.cmdButtonPatienten)
        Me.scMainLeft.Size = New System.Drawing.Size(241, 572)
        Me.scMainLeft.SplitterDistance = 445
        Me.scMainLeft.SplitterWidth = 1
        Me.scMainLeft.TabIndex = 10
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.Location = New System.Drawing.Point(13, 5)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(0, 13)
        Me.lblTitel.TabIndex = 11
        '
        'tvLeft
        '
        Me.tvLeft.BackColor = System.Drawing.SystemColors.Info
        Me.tvLeft.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgMain
        Me.tvLeft.Location = New System.Drawing.Point(0, 21)
        Me.tvLeft.Name = "tvLeft"
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.Size = New System.Drawing.Size(241, 399)
        Me.tvLeft.TabIndex = 10
        '
        'cmdButtonMedikationen
        '
        Me.cmdButtonMedikationen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdButtonMedikationen.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdButtonMedikationen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdButtonMedikationen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.cmdButtonMedikationen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonMedikationen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonMedikationen.Image = My.Resources.Resources.first_aid_box1
        Me.cmdButtonMedikationen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdButtonMedikationen.Location = New System.Drawing.Point(0, 97)
        Me.cmdButtonMedikationen.Name = "cmdButtonMedikationen"
        Me.cmdButtonMedikationen.Size = New System.Drawing.Size(240, 30)
        Me.cmdButtonMedikationen.TabIndex = 3
        Me.cmdButtonMedikationen.Text = "     Medikationen (n. bestätigt)"
        Me.cmdButtonMedikationen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonMedikationen.UseVisualStyleBackColor = False
        '
        'cmdButtonVerordnungen
        '
        Me.cmdButtonVerordnungen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdButtonVerordnungen.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdButtonVerordnungen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdButtonVerordnungen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.cmdButtonVerordnungen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonVerordnungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonVerordnungen.Image = My.Resources.Resources.form_red1
        Me.cmdButtonVerordnungen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdButtonVerordnungen.Location = New System.Drawing.Point(0, 65)
        Me.cmdButtonVerordnungen.Name = "cmdButtonVerordnungen"
        Me.cmdButtonVerordnungen.Size = New System.Drawing.Size(240, 30)
        Me.cmdButtonVerordnungen.TabIndex = 2
        Me.cmdButtonVerordnungen.Text = "     Verordnungen"
        Me.cmdButtonVerordnungen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonVerordnungen.UseVisualStyleBackColor = False
        '
        'cmdAktuell
        '
        Me.cmdAktuell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAktuell.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdAktuell.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdAktuell.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.cmdAktuell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAktuell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAktuell.Image = My.Resources.Resources.clipboard1
        Me.cmdAktuell.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAktuell.Location = New System.Drawing.Point(0, 33)
        Me.cmdAktuell.Name = "cmdAktuell"
        Me.cmdAktuell.Size = New System.Drawing.Size(240, 30)
        Me.cmdAktuell.TabIndex = 1
        Me.cmdAktuell.Text = "     Aktueller Verlauf"
        Me.cmdAktuell.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdAktuell.UseVisualStyleBackColor = False
        '
        'cmdButtonPatienten
        '
        Me.cmdButtonPatienten.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdButtonPatienten.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdButtonPatienten.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdButtonPatienten.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.cmdButtonPatienten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdButtonPatienten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButtonPatienten.Image = My.Resources.Resources.bed
        Me.cmdButtonPatienten.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdButtonPatienten.Location = New System.Drawing.Point(1, 1)
        Me.cmdButtonPatienten.Name = "cmdButtonPatienten"
        Me.cmdButtonPatienten.Size = New System.Drawing.Size(240, 30)
        Me.cmdButtonPatienten.TabIndex = 0
        Me.cmdButtonPatienten.Text = "     Patienten"
        Me.cmdButtonPatienten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdButtonPatienten.UseVisualStyleBackColor = False
        '
        'DatenexportToolStripMenuItem
        '
        Me.DatenexportToolStripMenuItem.Name = "DatenexportToolStripMenuItem"
        Me.DatenexportToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.DatenexportToolStripMenuItem.Text = "Datenexport"
        '
        'fmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1225, 649)
        Me.Controls.Add(Me.scMainLeft)
        Me.Controls.Add(Me.StatusStripBottom)
        Me.Controls.Add(Me.tsMainLeft)
        Me.Controls.Add(Me.tsmainRight)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.binfoPanel)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fmain"
        Me.Text = "pallicare.net - info-center"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.binfoPanel.ResumeLayout(False)
        Me.ContextMenubpbarMain.ResumeLayout(False)
        Me.tsMainLeft.ResumeLayout(False)
        Me.tsMainLeft.PerformLayout()
        Me.tsmainRight.ResumeLayout(False)
        Me.tsmainRight.PerformLayout()
        CType(Me.TblPatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripBottom.ResumeLayout(False)
        Me.StatusStripBottom.PerformLayout()
        Me.scMainLeft.Panel1.ResumeLayout(False)
        Me.scMainLeft.Panel1.PerformLayout()
        Me.scMainLeft.Panel2.ResumeLayout(False)
        Me.scMainLeft.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
