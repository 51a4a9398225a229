Partial Class uc_verlauf
    Inherits dradedor.uc_detail

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim VoiDatumBeginnLabel As System.Windows.Forms.Label
        Dim vlfDatumLabel As System.Windows.Forms.Label
        Dim lblZeitamPatienten As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim lblDatumBis As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim lblFahrtzeit As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_verlauf))
        Me.TabStripVerlauf = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip()
        Me.TabPageVerlaufIntern = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.btnFilter = New System.Windows.Forms.Button()
        Me.LblSuchbegriff = New System.Windows.Forms.Label()
        Me.TextBoxSuchbegriff = New System.Windows.Forms.TextBox()
        Me.lblLeistungenFilternBis = New System.Windows.Forms.Label()
        Me.DatumFilterBis = New System.Windows.Forms.DateTimePicker()
        Me.TCLeistungen = New System.Windows.Forms.TabControl()
        Me.TabPageLeistungen = New System.Windows.Forms.TabPage()
        Me.dgvVerlauf = New System.Windows.Forms.DataGridView()
        Me.dgvmitname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lstBezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlfIstRufBereitschaft = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.vlfDatumVon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlfDatumBis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlfZeitPatient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlfZeitAngehoerige = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlfZeitSystemisch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStripdgvVerlauf = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSGruppeAnlegen = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSGruppeAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.TblVerlaufBindingSource = New MonoBindingSource(Me.components)
        Me.pbTabPage1 = New System.Windows.Forms.PictureBox()
        Me.TabPageTeilnehmer = New System.Windows.Forms.TabPage()
        Me.dgvTeilnehmer = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStripdgvTeilnehmer = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSTeilnehmerHerausnehmen = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSTitelÄndern = New System.Windows.Forms.ToolStripMenuItem()
        Me.pbTabpage2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.vlfKommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Zeiten = New System.Windows.Forms.GroupBox()
        Me.cbIstRufbereitschaft = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.vlfFahrtZeitextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.vlfKilometerTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.vlfDatumBisDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ZeitGesamt = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.vlfZeitSystemischTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.vlfZeitAngehoerigeTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.vlfZeitPatientTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.cbHausbesuch = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.VlfDatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.gbLeistungsbeschreibung = New System.Windows.Forms.GroupBox()
        Me.UcRTFTextBoxBeschreibung = New ucRTFTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMitarbeiter = New System.Windows.Forms.Label()
        Me.cbLeistung = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.cbMitarbeiter = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.ViwMitabeiterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblVerlaufBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LeistungsberichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeistungenInRufbereitschaftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBBesprechungsAssistent = New System.Windows.Forms.ToolStripButton()
        Me.TabPageAngeoerige = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.ucAngehoerige = New dradedor.uc_angehoerige()
        Me.TabPageBetreuungsnetz = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.Ucpatientenbetreuung = New dradedor.uc_patientenbetreuung()
        Me.TabPageExterneLeistungen = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.UcExterneLeistungen = New dradedor.uc_externeLeistungen()
        Me.TbaPageVitalDaten = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.UcMedidata = New dradedor.Uc_Medidata()
        Me.TblLeistungenBindingSourceGrid = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblleistungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViwLeistungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblVerordnungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        VoiDatumBeginnLabel = New System.Windows.Forms.Label()
        vlfDatumLabel = New System.Windows.Forms.Label()
        lblZeitamPatienten = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        lblDatumBis = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        lblFahrtzeit = New System.Windows.Forms.Label()
        Me.TabStripVerlauf.SuspendLayout()
        Me.TabPageVerlaufIntern.SuspendLayout()
        Me.TCLeistungen.SuspendLayout()
        Me.TabPageLeistungen.SuspendLayout()
        CType(Me.dgvVerlauf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripdgvVerlauf.SuspendLayout()
        CType(Me.TblVerlaufBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTabPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTeilnehmer.SuspendLayout()
        CType(Me.dgvTeilnehmer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripdgvTeilnehmer.SuspendLayout()
        CType(Me.pbTabpage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Zeiten.SuspendLayout()
        Me.gbLeistungsbeschreibung.SuspendLayout()
        CType(Me.ViwMitabeiterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVerlaufBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblVerlaufBindingNavigator.SuspendLayout()
        Me.TabPageAngeoerige.SuspendLayout()
        Me.TabPageBetreuungsnetz.SuspendLayout()
        Me.TabPageExterneLeistungen.SuspendLayout()
        Me.TbaPageVitalDaten.SuspendLayout()
        CType(Me.TblLeistungenBindingSourceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblleistungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViwLeistungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVerordnungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VoiDatumBeginnLabel
        '
        VoiDatumBeginnLabel.AutoSize = True
        VoiDatumBeginnLabel.Location = New System.Drawing.Point(184, 299)
        VoiDatumBeginnLabel.Name = "VoiDatumBeginnLabel"
        VoiDatumBeginnLabel.Size = New System.Drawing.Size(0, 13)
        VoiDatumBeginnLabel.TabIndex = 14
        '
        'vlfDatumLabel
        '
        vlfDatumLabel.AutoSize = True
        vlfDatumLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vlfDatumLabel.Location = New System.Drawing.Point(6, 23)
        vlfDatumLabel.Name = "vlfDatumLabel"
        vlfDatumLabel.Size = New System.Drawing.Size(55, 14)
        vlfDatumLabel.TabIndex = 19
        vlfDatumLabel.Text = "Datum von:"
        '
        'lblZeitamPatienten
        '
        lblZeitamPatienten.AutoSize = True
        lblZeitamPatienten.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblZeitamPatienten.Location = New System.Drawing.Point(6, 86)
        lblZeitamPatienten.Name = "lblZeitamPatienten"
        lblZeitamPatienten.Size = New System.Drawing.Size(80, 14)
        lblZeitamPatienten.TabIndex = 25
        lblZeitamPatienten.Text = "Zeit am Patienten:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(6, 110)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(89, 14)
        Label2.TabIndex = 27
        Label2.Text = "Zeit für Angehörige:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(6, 134)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(96, 14)
        Label3.TabIndex = 29
        Label3.Text = "Zeit für Systemisches :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(6, 158)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 14)
        Label4.TabIndex = 31
        Label4.Text = "Gesamt:"
        '
        'lblDatumBis
        '
        lblDatumBis.AutoSize = True
        lblDatumBis.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDatumBis.Location = New System.Drawing.Point(6, 44)
        lblDatumBis.Name = "lblDatumBis"
        lblDatumBis.Size = New System.Drawing.Size(51, 14)
        lblDatumBis.TabIndex = 33
        lblDatumBis.Text = "Datum bis:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(6, 189)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(96, 14)
        Label5.TabIndex = 35
        Label5.Text = "Gefahrene Kilometer :"
        '
        'lblFahrtzeit
        '
        lblFahrtzeit.AutoSize = True
        lblFahrtzeit.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFahrtzeit.Location = New System.Drawing.Point(6, 212)
        lblFahrtzeit.Name = "lblFahrtzeit"
        lblFahrtzeit.Size = New System.Drawing.Size(44, 14)
        lblFahrtzeit.TabIndex = 42
        lblFahrtzeit.Text = "Fahrtzeit:"
        '
        'TabStripVerlauf
        '
        Me.TabStripVerlauf.AllowDrop = True
        Me.TabStripVerlauf.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabStripVerlauf.CustomEndColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TabStripVerlauf.CustomStartColor = System.Drawing.Color.White
        Me.TabStripVerlauf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabStripVerlauf.DrawBorderAroundTabStrip = False
        Me.TabStripVerlauf.DrawTabPageOnTopOfEachOther = False
        Me.TabStripVerlauf.EmptySpaceLengthBeforeTheFirstTabPage = 8
        Me.TabStripVerlauf.EnableAutomaticUpdateOfTabPagesHeaderSize = False
        Me.TabStripVerlauf.EnableControlledLayoutRendering = False
        Me.TabStripVerlauf.EnableDragAndDropOfTabPages = False
        Me.TabStripVerlauf.EnableTabPageLevelCloseButtonRendering = False
        Me.TabStripVerlauf.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.TabStripVerlauf.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.LightBlue
        Me.TabStripVerlauf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStripVerlauf.IsBackgroundTransparant = False
        Me.TabStripVerlauf.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.TabStripVerlauf.Location = New System.Drawing.Point(0, 0)
        Me.TabStripVerlauf.Name = "TabStripVerlauf"
        Me.TabStripVerlauf.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.TabStripVerlauf.PreventInvalidation = False
        Me.TabStripVerlauf.RenderFullTextForTabPageHeader = False
        Me.TabStripVerlauf.SelectedPageHeaderTextIsRenderedBold = False
        Me.TabStripVerlauf.ShowCloseWindowButton = False
        Me.TabStripVerlauf.ShowToolTip = True
        Me.TabStripVerlauf.Size = New System.Drawing.Size(1021, 592)
        Me.TabStripVerlauf.TabIndex = 2
        Me.TabStripVerlauf.TabPageBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripVerlauf.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.Red
        Me.TabStripVerlauf.TabPageCloseButtonRectangleBorderColor = System.Drawing.Color.LemonChiffon
        Me.TabStripVerlauf.TabPageCloseButtonRectangleFillColor = System.Drawing.Color.LemonChiffon
        Me.TabStripVerlauf.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.LemonChiffon
        Me.TabStripVerlauf.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TabStripVerlauf.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.TabStripVerlauf.TabPageHeaderForeColor = System.Drawing.Color.Black
        Me.TabStripVerlauf.TabPageHeaderHeight = 30
        Me.TabStripVerlauf.TabPageHeaderShowsSideBar = False
        Me.TabStripVerlauf.TabPageHeaderTextFontOverridesControlDefault = False
        Me.TabStripVerlauf.TabPageHeaderWidth = 200
        Me.TabStripVerlauf.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.TabPageVerlaufIntern, Me.TabPageAngeoerige, Me.TabPageBetreuungsnetz, Me.TabPageExterneLeistungen, Me.TbaPageVitalDaten})
        Me.TabStripVerlauf.TabPagesCloseButtonColor = System.Drawing.Color.Black
        Me.TabStripVerlauf.TabPagesHaveGapBetweenThem = False
        Me.TabStripVerlauf.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabStripVerlauf.TabPagesOverFlowMenuDropDownColor = System.Drawing.Color.Black
        Me.TabStripVerlauf.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.Color.Blue
        Me.TabStripVerlauf.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.Color.Blue
        Me.TabStripVerlauf.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.Top
        Me.TabStripVerlauf.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.WindowsXPRenderingFirstColor
        Me.TabStripVerlauf.Text = "TabStripVerordnungen"
        Me.TabStripVerlauf.ToolTipConfiguration.AutomaticDelay = 500
        Me.TabStripVerlauf.ToolTipConfiguration.AutoPopDelay = 5000
        Me.TabStripVerlauf.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.TabStripVerlauf.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TabStripVerlauf.ToolTipConfiguration.InitialDelay = 500
        Me.TabStripVerlauf.ToolTipConfiguration.IsBalloon = False
        Me.TabStripVerlauf.ToolTipConfiguration.ReshowDelay = 100
        Me.TabStripVerlauf.ToolTipConfiguration.StripAmpersands = False
        Me.TabStripVerlauf.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.TabStripVerlauf.ToolTipConfiguration.ToolTipTitle = ""
        Me.TabStripVerlauf.ToolTipConfiguration.UseAnimation = False
        Me.TabStripVerlauf.ToolTipConfiguration.UseFading = False
        Me.TabStripVerlauf.UseTabCurrentSelectionIndicatorColor = True
        '
        'TabPageVerlaufIntern
        '
        Me.TabPageVerlaufIntern.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPageVerlaufIntern.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageVerlaufIntern.Controls.Add(Me.btnFilter)
        Me.TabPageVerlaufIntern.Controls.Add(Me.LblSuchbegriff)
        Me.TabPageVerlaufIntern.Controls.Add(Me.TextBoxSuchbegriff)
        Me.TabPageVerlaufIntern.Controls.Add(Me.lblLeistungenFilternBis)
        Me.TabPageVerlaufIntern.Controls.Add(Me.DatumFilterBis)
        Me.TabPageVerlaufIntern.Controls.Add(Me.TCLeistungen)
        Me.TabPageVerlaufIntern.Controls.Add(Me.GroupBox2)
        Me.TabPageVerlaufIntern.Controls.Add(Me.Zeiten)
        Me.TabPageVerlaufIntern.Controls.Add(Me.gbLeistungsbeschreibung)
        Me.TabPageVerlaufIntern.Controls.Add(Me.Label1)
        Me.TabPageVerlaufIntern.Controls.Add(Me.lblMitarbeiter)
        Me.TabPageVerlaufIntern.Controls.Add(Me.cbLeistung)
        Me.TabPageVerlaufIntern.Controls.Add(Me.cbMitarbeiter)
        Me.TabPageVerlaufIntern.Controls.Add(Me.TblVerlaufBindingNavigator)
        Me.TabPageVerlaufIntern.Controls.Add(VoiDatumBeginnLabel)
        Me.TabPageVerlaufIntern.CurrentlySelected = True
        Me.TabPageVerlaufIntern.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageVerlaufIntern.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageVerlaufIntern.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageVerlaufIntern.IsBackgroundTransparant = False
        Me.TabPageVerlaufIntern.Name = "TabPageVerlaufIntern"
        Me.TabPageVerlaufIntern.Size = New System.Drawing.Size(1019, 560)
        Me.TabPageVerlaufIntern.TabIndex = 0
        Me.TabPageVerlaufIntern.TabPageContentIsDirty = False
        Me.TabPageVerlaufIntern.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageVerlaufIntern.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageVerlaufIntern.Text = "Verlauf "
        Me.TabPageVerlaufIntern.ToolTipText = ""
        '
        'btnFilter
        '
        Me.btnFilter.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilter.Location = New System.Drawing.Point(580, 288)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(107, 23)
        Me.btnFilter.TabIndex = 25
        Me.btnFilter.Text = "Filter Anwenden"
        Me.btnFilter.UseVisualStyleBackColor = False
        '
        'LblSuchbegriff
        '
        Me.LblSuchbegriff.AutoSize = True
        Me.LblSuchbegriff.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSuchbegriff.Location = New System.Drawing.Point(10, 293)
        Me.LblSuchbegriff.Name = "LblSuchbegriff"
        Me.LblSuchbegriff.Size = New System.Drawing.Size(65, 12)
        Me.LblSuchbegriff.TabIndex = 24
        Me.LblSuchbegriff.Text = "Freitextsuche:"
        '
        'TextBoxSuchbegriff
        '
        Me.TextBoxSuchbegriff.Location = New System.Drawing.Point(78, 288)
        Me.TextBoxSuchbegriff.Name = "TextBoxSuchbegriff"
        Me.TextBoxSuchbegriff.Size = New System.Drawing.Size(217, 20)
        Me.TextBoxSuchbegriff.TabIndex = 23
        '
        'lblLeistungenFilternBis
        '
        Me.lblLeistungenFilternBis.AutoSize = True
        Me.lblLeistungenFilternBis.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeistungenFilternBis.Location = New System.Drawing.Point(302, 293)
        Me.lblLeistungenFilternBis.Name = "lblLeistungenFilternBis"
        Me.lblLeistungenFilternBis.Size = New System.Drawing.Size(106, 12)
        Me.lblLeistungenFilternBis.TabIndex = 22
        Me.lblLeistungenFilternBis.Text = "Leistungen anzeigen bis:"
        '
        'DatumFilterBis
        '
        Me.DatumFilterBis.Checked = False
        Me.DatumFilterBis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatumFilterBis.Location = New System.Drawing.Point(414, 289)
        Me.DatumFilterBis.Name = "DatumFilterBis"
        Me.DatumFilterBis.ShowCheckBox = True
        Me.DatumFilterBis.Size = New System.Drawing.Size(148, 20)
        Me.DatumFilterBis.TabIndex = 21
        '
        'TCLeistungen
        '
        Me.TCLeistungen.AllowDrop = True
        Me.TCLeistungen.Controls.Add(Me.TabPageLeistungen)
        Me.TCLeistungen.Controls.Add(Me.TabPageTeilnehmer)
        Me.TCLeistungen.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCLeistungen.Location = New System.Drawing.Point(3, 315)
        Me.TCLeistungen.Name = "TCLeistungen"
        Me.TCLeistungen.SelectedIndex = 0
        Me.TCLeistungen.Size = New System.Drawing.Size(1013, 245)
        Me.TCLeistungen.TabIndex = 19
        '
        'TabPageLeistungen
        '
        Me.TabPageLeistungen.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPageLeistungen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageLeistungen.Controls.Add(Me.dgvVerlauf)
        Me.TabPageLeistungen.Controls.Add(Me.pbTabPage1)
        Me.TabPageLeistungen.Location = New System.Drawing.Point(4, 21)
        Me.TabPageLeistungen.Name = "TabPageLeistungen"
        Me.TabPageLeistungen.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLeistungen.Size = New System.Drawing.Size(1005, 220)
        Me.TabPageLeistungen.TabIndex = 0
        Me.TabPageLeistungen.Text = "Leistungsübersicht"
        '
        'dgvVerlauf
        '
        Me.dgvVerlauf.AllowDrop = True
        Me.dgvVerlauf.AllowUserToAddRows = False
        Me.dgvVerlauf.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvVerlauf.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvVerlauf.AutoGenerateColumns = False
        Me.dgvVerlauf.BackgroundColor = System.Drawing.Color.LemonChiffon
        Me.dgvVerlauf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvVerlauf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVerlauf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvmitname, Me.lstBezeichnung, Me.vlfIstRufBereitschaft, Me.vlfDatumVon, Me.vlfDatumBis, Me.vlfZeitPatient, Me.vlfZeitAngehoerige, Me.vlfZeitSystemisch})
        Me.dgvVerlauf.ContextMenuStrip = Me.ContextMenuStripdgvVerlauf
        Me.dgvVerlauf.DataSource = Me.TblVerlaufBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvVerlauf.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvVerlauf.GridColor = System.Drawing.Color.DarkOrange
        Me.dgvVerlauf.Location = New System.Drawing.Point(-2, -1)
        Me.dgvVerlauf.MultiSelect = False
        Me.dgvVerlauf.Name = "dgvVerlauf"
        Me.dgvVerlauf.ReadOnly = True
        Me.dgvVerlauf.RowHeadersWidth = 20
        Me.dgvVerlauf.Size = New System.Drawing.Size(999, 201)
        Me.dgvVerlauf.TabIndex = 14
        '
        'dgvmitname
        '
        Me.dgvmitname.DataPropertyName = "mitName"
        Me.dgvmitname.HeaderText = "Mitarbeiter"
        Me.dgvmitname.Name = "dgvmitname"
        Me.dgvmitname.ReadOnly = True
        Me.dgvmitname.Width = 200
        '
        'lstBezeichnung
        '
        Me.lstBezeichnung.DataPropertyName = "lstBezeichnung"
        Me.lstBezeichnung.HeaderText = "Leistungsart"
        Me.lstBezeichnung.Name = "lstBezeichnung"
        Me.lstBezeichnung.ReadOnly = True
        Me.lstBezeichnung.Width = 200
        '
        'vlfIstRufBereitschaft
        '
        Me.vlfIstRufBereitschaft.DataPropertyName = "vlfIstRufBereitschaft"
        Me.vlfIstRufBereitschaft.HeaderText = "Rufb."
        Me.vlfIstRufBereitschaft.Name = "vlfIstRufBereitschaft"
        Me.vlfIstRufBereitschaft.ReadOnly = True
        Me.vlfIstRufBereitschaft.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vlfIstRufBereitschaft.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.vlfIstRufBereitschaft.Width = 50
        '
        'vlfDatumVon
        '
        Me.vlfDatumVon.DataPropertyName = "vlfDatumVon"
        DataGridViewCellStyle5.Format = "g"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.vlfDatumVon.DefaultCellStyle = DataGridViewCellStyle5
        Me.vlfDatumVon.HeaderText = "Beginn"
        Me.vlfDatumVon.Name = "vlfDatumVon"
        Me.vlfDatumVon.ReadOnly = True
        '
        'vlfDatumBis
        '
        Me.vlfDatumBis.DataPropertyName = "vlfDatumBis"
        DataGridViewCellStyle6.Format = "g"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.vlfDatumBis.DefaultCellStyle = DataGridViewCellStyle6
        Me.vlfDatumBis.HeaderText = "Bis"
        Me.vlfDatumBis.Name = "vlfDatumBis"
        Me.vlfDatumBis.ReadOnly = True
        '
        'vlfZeitPatient
        '
        Me.vlfZeitPatient.DataPropertyName = "vlfZeitPatient"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.vlfZeitPatient.DefaultCellStyle = DataGridViewCellStyle7
        Me.vlfZeitPatient.HeaderText = "Zeit Patient"
        Me.vlfZeitPatient.Name = "vlfZeitPatient"
        Me.vlfZeitPatient.ReadOnly = True
        '
        'vlfZeitAngehoerige
        '
        Me.vlfZeitAngehoerige.DataPropertyName = "vlfZeitAngehoerige"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.vlfZeitAngehoerige.DefaultCellStyle = DataGridViewCellStyle1
        Me.vlfZeitAngehoerige.HeaderText = "Zeit Angeh."
        Me.vlfZeitAngehoerige.Name = "vlfZeitAngehoerige"
        Me.vlfZeitAngehoerige.ReadOnly = True
        '
        'vlfZeitSystemisch
        '
        Me.vlfZeitSystemisch.DataPropertyName = "vlfZeitSystemisch"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.vlfZeitSystemisch.DefaultCellStyle = DataGridViewCellStyle8
        Me.vlfZeitSystemisch.HeaderText = "Zeit Syst."
        Me.vlfZeitSystemisch.Name = "vlfZeitSystemisch"
        Me.vlfZeitSystemisch.ReadOnly = True
        '
        'ContextMenuStripdgvVerlauf
        '
        Me.ContextMenuStripdgvVerlauf.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSGruppeAnlegen, Me.TSGruppeAdd})
        Me.ContextMenuStripdgvVerlauf.Name = "ContextMenuStripdgvVerlauf"
        Me.ContextMenuStripdgvVerlauf.Size = New System.Drawing.Size(194, 48)
        '
        'TSGruppeAnlegen
        '
        Me.TSGruppeAnlegen.Name = "TSGruppeAnlegen"
        Me.TSGruppeAnlegen.Size = New System.Drawing.Size(193, 22)
        Me.TSGruppeAnlegen.Text = "Neue Gruppe anlegen"
        '
        'TSGruppeAdd
        '
        Me.TSGruppeAdd.Name = "TSGruppeAdd"
        Me.TSGruppeAdd.Size = New System.Drawing.Size(193, 22)
        Me.TSGruppeAdd.Text = "Zu Gruppe hinzufügen"
        '
        'TblVerlaufBindingSource
        '
        Me.TblVerlaufBindingSource.DataSource = GetType(tblVerlauf)
        '
        'pbTabPage1
        '
        Me.pbTabPage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbTabPage1.Location = New System.Drawing.Point(3, 3)
        Me.pbTabPage1.Name = "pbTabPage1"
        Me.pbTabPage1.Size = New System.Drawing.Size(997, 212)
        Me.pbTabPage1.TabIndex = 0
        Me.pbTabPage1.TabStop = False
        '
        'TabPageTeilnehmer
        '
        Me.TabPageTeilnehmer.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPageTeilnehmer.Controls.Add(Me.dgvTeilnehmer)
        Me.TabPageTeilnehmer.Controls.Add(Me.pbTabpage2)
        Me.TabPageTeilnehmer.Location = New System.Drawing.Point(4, 21)
        Me.TabPageTeilnehmer.Name = "TabPageTeilnehmer"
        Me.TabPageTeilnehmer.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTeilnehmer.Size = New System.Drawing.Size(1005, 220)
        Me.TabPageTeilnehmer.TabIndex = 1
        Me.TabPageTeilnehmer.Text = "Teilnehmer"
        '
        'dgvTeilnehmer
        '
        Me.dgvTeilnehmer.AllowUserToAddRows = False
        Me.dgvTeilnehmer.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvTeilnehmer.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvTeilnehmer.AutoGenerateColumns = False
        Me.dgvTeilnehmer.BackgroundColor = System.Drawing.Color.LemonChiffon
        Me.dgvTeilnehmer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvTeilnehmer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTeilnehmer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.dgvTeilnehmer.ContextMenuStrip = Me.ContextMenuStripdgvTeilnehmer
        Me.dgvTeilnehmer.DataSource = Me.TblVerlaufBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTeilnehmer.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvTeilnehmer.GridColor = System.Drawing.Color.DarkOrange
        Me.dgvTeilnehmer.Location = New System.Drawing.Point(-1, 0)
        Me.dgvTeilnehmer.Name = "dgvTeilnehmer"
        Me.dgvTeilnehmer.ReadOnly = True
        Me.dgvTeilnehmer.RowHeadersVisible = False
        Me.dgvTeilnehmer.Size = New System.Drawing.Size(980, 198)
        Me.dgvTeilnehmer.TabIndex = 15
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "mitName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Mitarbeiter"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 200
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "lstBezeichnung"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Leistungsart"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 200
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "vlfIstRufBereitschaft"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Rufb."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "vlfDatumVon"
        DataGridViewCellStyle11.Format = "g"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn14.HeaderText = "Beginn"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "vlfDatumBis"
        DataGridViewCellStyle12.Format = "g"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn15.HeaderText = "Bis"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "vlfZeitPatient"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn16.HeaderText = "Zeit Patient"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "vlfZeitAngehoerige"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn17.HeaderText = "Zeit Angeh."
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "vlfZeitSystemisch"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn18.HeaderText = "Zeit Syst."
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'ContextMenuStripdgvTeilnehmer
        '
        Me.ContextMenuStripdgvTeilnehmer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSTeilnehmerHerausnehmen, Me.TSTitelÄndern})
        Me.ContextMenuStripdgvTeilnehmer.Name = "ContextMenuStripdgvTeilnehmer"
        Me.ContextMenuStripdgvTeilnehmer.Size = New System.Drawing.Size(216, 48)
        '
        'TSTeilnehmerHerausnehmen
        '
        Me.TSTeilnehmerHerausnehmen.Name = "TSTeilnehmerHerausnehmen"
        Me.TSTeilnehmerHerausnehmen.Size = New System.Drawing.Size(215, 22)
        Me.TSTeilnehmerHerausnehmen.Text = "Teilnehmer herausnehmen"
        '
        'TSTitelÄndern
        '
        Me.TSTitelÄndern.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.TSTitelÄndern.Name = "TSTitelÄndern"
        Me.TSTitelÄndern.Size = New System.Drawing.Size(215, 22)
        Me.TSTitelÄndern.Text = "Gruppentitel ändern"
        '
        'pbTabpage2
        '
        Me.pbTabpage2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbTabpage2.Location = New System.Drawing.Point(3, 3)
        Me.pbTabpage2.Name = "pbTabpage2"
        Me.pbTabpage2.Size = New System.Drawing.Size(999, 214)
        Me.pbTabpage2.TabIndex = 1
        Me.pbTabpage2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.vlfKommentarTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(376, 182)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bemerkungen - Sonstiges"
        '
        'vlfKommentarTextBox
        '
        Me.vlfKommentarTextBox.BorderColor = System.Drawing.Color.DarkOrange
        Me.vlfKommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.vlfKommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfKommentar", True))
        Me.vlfKommentarTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vlfKommentarTextBox.DotBorderDepth = 4
        Me.vlfKommentarTextBox.DotBorderGap = 5
        Me.vlfKommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.vlfKommentarTextBox.ExtendedState = True
        Me.vlfKommentarTextBox.Location = New System.Drawing.Point(3, 16)
        Me.vlfKommentarTextBox.Multiline = True
        Me.vlfKommentarTextBox.Name = "vlfKommentarTextBox"
        Me.vlfKommentarTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfKommentarTextBox.ShowBorderAlways = True
        Me.vlfKommentarTextBox.Size = New System.Drawing.Size(370, 163)
        Me.vlfKommentarTextBox.TabIndex = 3
        Me.vlfKommentarTextBox.UseEnhancedPasswordChar = False
        '
        'Zeiten
        '
        Me.Zeiten.Controls.Add(Me.cbIstRufbereitschaft)
        Me.Zeiten.Controls.Add(Me.Label11)
        Me.Zeiten.Controls.Add(lblFahrtzeit)
        Me.Zeiten.Controls.Add(Me.vlfFahrtZeitextBox)
        Me.Zeiten.Controls.Add(Me.Label10)
        Me.Zeiten.Controls.Add(Me.Label9)
        Me.Zeiten.Controls.Add(Me.Label8)
        Me.Zeiten.Controls.Add(Me.Label7)
        Me.Zeiten.Controls.Add(Me.Label6)
        Me.Zeiten.Controls.Add(Label5)
        Me.Zeiten.Controls.Add(Me.vlfKilometerTextBox)
        Me.Zeiten.Controls.Add(Me.vlfDatumBisDateTimePicker)
        Me.Zeiten.Controls.Add(lblDatumBis)
        Me.Zeiten.Controls.Add(Label4)
        Me.Zeiten.Controls.Add(Me.ZeitGesamt)
        Me.Zeiten.Controls.Add(Label3)
        Me.Zeiten.Controls.Add(Me.vlfZeitSystemischTextBox)
        Me.Zeiten.Controls.Add(Label2)
        Me.Zeiten.Controls.Add(Me.vlfZeitAngehoerigeTextBox)
        Me.Zeiten.Controls.Add(lblZeitamPatienten)
        Me.Zeiten.Controls.Add(Me.vlfZeitPatientTextBox)
        Me.Zeiten.Controls.Add(Me.cbHausbesuch)
        Me.Zeiten.Controls.Add(Me.VlfDatumDateTimePicker)
        Me.Zeiten.Controls.Add(vlfDatumLabel)
        Me.Zeiten.Location = New System.Drawing.Point(388, 31)
        Me.Zeiten.Name = "Zeiten"
        Me.Zeiten.Size = New System.Drawing.Size(203, 256)
        Me.Zeiten.TabIndex = 3
        Me.Zeiten.TabStop = False
        Me.Zeiten.Text = "Leistungsdaten für Evaluation"
        '
        'cbIstRufbereitschaft
        '
        Me.cbIstRufbereitschaft.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbIstRufbereitschaft.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbIstRufbereitschaft.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblVerlaufBindingSource, "vlfIstRufBereitschaft", True))
        Me.cbIstRufbereitschaft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbIstRufbereitschaft.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIstRufbereitschaft.Location = New System.Drawing.Point(4, 229)
        Me.cbIstRufbereitschaft.Name = "cbIstRufbereitschaft"
        Me.cbIstRufbereitschaft.NormalControlColor = System.Drawing.Color.SandyBrown
        Me.cbIstRufbereitschaft.OnFocusControlColor = System.Drawing.Color.Orange
        Me.cbIstRufbereitschaft.Size = New System.Drawing.Size(117, 25)
        Me.cbIstRufbereitschaft.TabIndex = 44
        Me.cbIstRufbereitschaft.Text = "Rufbereitschaft:"
        Me.cbIstRufbereitschaft.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(174, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 14)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Std."
        '
        'vlfFahrtZeitextBox
        '
        Me.vlfFahrtZeitextBox.BorderColor = System.Drawing.Color.DarkOrange
        Me.vlfFahrtZeitextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.vlfFahrtZeitextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfFahrtZeit", True))
        Me.vlfFahrtZeitextBox.DotBorderDepth = 4
        Me.vlfFahrtZeitextBox.DotBorderGap = 5
        Me.vlfFahrtZeitextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.vlfFahrtZeitextBox.ExtendedState = True
        Me.vlfFahrtZeitextBox.Location = New System.Drawing.Point(111, 208)
        Me.vlfFahrtZeitextBox.Name = "vlfFahrtZeitextBox"
        Me.vlfFahrtZeitextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfFahrtZeitextBox.ShowBorderAlways = True
        Me.vlfFahrtZeitextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfFahrtZeitextBox.TabIndex = 41
        Me.vlfFahrtZeitextBox.UseEnhancedPasswordChar = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(174, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 14)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "km"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(174, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 14)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Std."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(174, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 14)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Std."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(174, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 14)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Std."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(174, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 14)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Std."
        '
        'vlfKilometerTextBox
        '
        Me.vlfKilometerTextBox.BorderColor = System.Drawing.Color.DarkOrange
        Me.vlfKilometerTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.vlfKilometerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfKilometer", True))
        Me.vlfKilometerTextBox.DotBorderDepth = 4
        Me.vlfKilometerTextBox.DotBorderGap = 5
        Me.vlfKilometerTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.vlfKilometerTextBox.ExtendedState = True
        Me.vlfKilometerTextBox.Location = New System.Drawing.Point(111, 185)
        Me.vlfKilometerTextBox.Name = "vlfKilometerTextBox"
        Me.vlfKilometerTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfKilometerTextBox.ShowBorderAlways = True
        Me.vlfKilometerTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfKilometerTextBox.TabIndex = 6
        Me.vlfKilometerTextBox.UseEnhancedPasswordChar = False
        '
        'vlfDatumBisDateTimePicker
        '
        Me.vlfDatumBisDateTimePicker.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.vlfDatumBisDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerlaufBindingSource, "vlfDatumBis", True))
        Me.vlfDatumBisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.vlfDatumBisDateTimePicker.Location = New System.Drawing.Point(63, 41)
        Me.vlfDatumBisDateTimePicker.Name = "vlfDatumBisDateTimePicker"
        Me.vlfDatumBisDateTimePicker.Size = New System.Drawing.Size(121, 20)
        Me.vlfDatumBisDateTimePicker.TabIndex = 1
        '
        'ZeitGesamt
        '
        Me.ZeitGesamt.BorderColor = System.Drawing.Color.DarkOrange
        Me.ZeitGesamt.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.ZeitGesamt.DotBorderDepth = 4
        Me.ZeitGesamt.DotBorderGap = 5
        Me.ZeitGesamt.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.ZeitGesamt.ExtendedState = True
        Me.ZeitGesamt.Location = New System.Drawing.Point(111, 154)
        Me.ZeitGesamt.Name = "ZeitGesamt"
        Me.ZeitGesamt.ReadOnly = True
        Me.ZeitGesamt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ZeitGesamt.ShowBorderAlways = True
        Me.ZeitGesamt.Size = New System.Drawing.Size(57, 20)
        Me.ZeitGesamt.TabIndex = 30
        Me.ZeitGesamt.TabStop = False
        Me.ZeitGesamt.UseEnhancedPasswordChar = False
        '
        'vlfZeitSystemischTextBox
        '
        Me.vlfZeitSystemischTextBox.BorderColor = System.Drawing.Color.DarkOrange
        Me.vlfZeitSystemischTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.vlfZeitSystemischTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfZeitSystemisch", True))
        Me.vlfZeitSystemischTextBox.DotBorderDepth = 4
        Me.vlfZeitSystemischTextBox.DotBorderGap = 5
        Me.vlfZeitSystemischTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.vlfZeitSystemischTextBox.ExtendedState = True
        Me.vlfZeitSystemischTextBox.Location = New System.Drawing.Point(111, 130)
        Me.vlfZeitSystemischTextBox.Name = "vlfZeitSystemischTextBox"
        Me.vlfZeitSystemischTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfZeitSystemischTextBox.ShowBorderAlways = True
        Me.vlfZeitSystemischTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfZeitSystemischTextBox.TabIndex = 5
        Me.vlfZeitSystemischTextBox.UseEnhancedPasswordChar = False
        '
        'vlfZeitAngehoerigeTextBox
        '
        Me.vlfZeitAngehoerigeTextBox.BorderColor = System.Drawing.Color.DarkOrange
        Me.vlfZeitAngehoerigeTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.vlfZeitAngehoerigeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfZeitAngehoerige", True))
        Me.vlfZeitAngehoerigeTextBox.DotBorderDepth = 4
        Me.vlfZeitAngehoerigeTextBox.DotBorderGap = 5
        Me.vlfZeitAngehoerigeTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.vlfZeitAngehoerigeTextBox.ExtendedState = True
        Me.vlfZeitAngehoerigeTextBox.Location = New System.Drawing.Point(111, 106)
        Me.vlfZeitAngehoerigeTextBox.Name = "vlfZeitAngehoerigeTextBox"
        Me.vlfZeitAngehoerigeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfZeitAngehoerigeTextBox.ShowBorderAlways = True
        Me.vlfZeitAngehoerigeTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfZeitAngehoerigeTextBox.TabIndex = 4
        Me.vlfZeitAngehoerigeTextBox.UseEnhancedPasswordChar = False
        '
        'vlfZeitPatientTextBox
        '
        Me.vlfZeitPatientTextBox.BorderColor = System.Drawing.Color.DarkOrange
        Me.vlfZeitPatientTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.vlfZeitPatientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfZeitPatient", True))
        Me.vlfZeitPatientTextBox.DotBorderDepth = 4
        Me.vlfZeitPatientTextBox.DotBorderGap = 5
        Me.vlfZeitPatientTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.vlfZeitPatientTextBox.ExtendedState = True
        Me.vlfZeitPatientTextBox.Location = New System.Drawing.Point(111, 82)
        Me.vlfZeitPatientTextBox.Name = "vlfZeitPatientTextBox"
        Me.vlfZeitPatientTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfZeitPatientTextBox.ShowBorderAlways = True
        Me.vlfZeitPatientTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfZeitPatientTextBox.TabIndex = 3
        Me.vlfZeitPatientTextBox.UseEnhancedPasswordChar = False
        '
        'cbHausbesuch
        '
        Me.cbHausbesuch.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbHausbesuch.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbHausbesuch.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblVerlaufBindingSource, "vlfHausbesuch", True))
        Me.cbHausbesuch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbHausbesuch.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbHausbesuch.Location = New System.Drawing.Point(4, 59)
        Me.cbHausbesuch.Name = "cbHausbesuch"
        Me.cbHausbesuch.NormalControlColor = System.Drawing.Color.SandyBrown
        Me.cbHausbesuch.OnFocusControlColor = System.Drawing.Color.Orange
        Me.cbHausbesuch.Size = New System.Drawing.Size(117, 25)
        Me.cbHausbesuch.TabIndex = 2
        Me.cbHausbesuch.Text = "Hausbesuch:"
        Me.cbHausbesuch.UseVisualStyleBackColor = True
        '
        'VlfDatumDateTimePicker
        '
        Me.VlfDatumDateTimePicker.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.VlfDatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerlaufBindingSource, "vlfDatumVon", True))
        Me.VlfDatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.VlfDatumDateTimePicker.Location = New System.Drawing.Point(63, 18)
        Me.VlfDatumDateTimePicker.Name = "VlfDatumDateTimePicker"
        Me.VlfDatumDateTimePicker.Size = New System.Drawing.Size(121, 20)
        Me.VlfDatumDateTimePicker.TabIndex = 0
        '
        'gbLeistungsbeschreibung
        '
        Me.gbLeistungsbeschreibung.Controls.Add(Me.UcRTFTextBoxBeschreibung)
        Me.gbLeistungsbeschreibung.Location = New System.Drawing.Point(597, 31)
        Me.gbLeistungsbeschreibung.Name = "gbLeistungsbeschreibung"
        Me.gbLeistungsbeschreibung.Size = New System.Drawing.Size(415, 256)
        Me.gbLeistungsbeschreibung.TabIndex = 4
        Me.gbLeistungsbeschreibung.TabStop = False
        Me.gbLeistungsbeschreibung.Text = "detaillierte Leistungsbeschreibung"
        '
        'UcRTFTextBoxBeschreibung
        '
        Me.UcRTFTextBoxBeschreibung.Bold = False
        Me.UcRTFTextBoxBeschreibung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcRTFTextBoxBeschreibung.Italic = False
        Me.UcRTFTextBoxBeschreibung.Location = New System.Drawing.Point(3, 16)
        Me.UcRTFTextBoxBeschreibung.Name = "UcRTFTextBoxBeschreibung"
        Me.UcRTFTextBoxBeschreibung.ptSize = 8.25!
        Me.UcRTFTextBoxBeschreibung.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.UcRTFTextBoxBeschreibung.Size = New System.Drawing.Size(409, 237)
        Me.UcRTFTextBoxBeschreibung.Strikeout = False
        Me.UcRTFTextBoxBeschreibung.TabIndex = 2
        Me.UcRTFTextBoxBeschreibung.Underline = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 14)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Leistungsart:"
        '
        'lblMitarbeiter
        '
        Me.lblMitarbeiter.AutoSize = True
        Me.lblMitarbeiter.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMitarbeiter.Location = New System.Drawing.Point(9, 51)
        Me.lblMitarbeiter.Name = "lblMitarbeiter"
        Me.lblMitarbeiter.Size = New System.Drawing.Size(55, 14)
        Me.lblMitarbeiter.TabIndex = 17
        Me.lblMitarbeiter.Text = "Mitarbeiter:"
        '
        'cbLeistung
        '
        Me.cbLeistung.AlphaBlendFactorForControlPainting = 100
        Me.cbLeistung.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbLeistung.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbLeistung.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbLeistung.AutoComplete = True
        Me.cbLeistung.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbLeistung.AutoCompleteIsCaseSensitive = True
        Me.cbLeistung.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbLeistung.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbLeistung.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbLeistung.BusyIndicatorText = "Arbeite..."
        Me.cbLeistung.ColumnsToDisplay = Nothing
        Me.cbLeistung.ColumnWidths = New Integer(-1) {}
        Me.cbLeistung.ComboBoxIsReadOnly = False
        Me.cbLeistung.ControlArrowColor = System.Drawing.Color.Black
        Me.cbLeistung.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbLeistung.CustomComparerImplementor = Nothing
        Me.cbLeistung.CustomControlBorderColor = System.Drawing.Color.DarkOrange
        Me.cbLeistung.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbLeistung.CustomPaintingColor = System.Drawing.Color.SandyBrown
        Me.cbLeistung.DataMember = Nothing
        Me.cbLeistung.DataSourceViewCustomSortingExpression = Nothing
        Me.cbLeistung.DesiredFilterColumn = 0
        Me.cbLeistung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbLeistung.DrawTheControlBasedOnWindowsOS = True
        Me.cbLeistung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLeistung.DropDownWindowBackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.cbLeistung.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.Auto
        Me.cbLeistung.DropStyleIsMultiColumn = False
        Me.cbLeistung.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbLeistung.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbLeistung.EnforceItemsInList = True
        Me.cbLeistung.FilterAndGroupingPanelBackColor = System.Drawing.Color.WhiteSmoke
        Me.cbLeistung.FilteringIsON = False
        Me.cbLeistung.ForeColor = System.Drawing.Color.Black
        Me.cbLeistung.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbLeistung.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbLeistung.HeadersToDisplay = New String() {"Bereich", "Leistungen"}
        Me.cbLeistung.KeepBindingContextInSyncWithParent = True
        Me.cbLeistung.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = False
        Me.cbLeistung.Location = New System.Drawing.Point(91, 73)
        Me.cbLeistung.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.FooterText = "Mit Doppelclick übernehmen Sie die Diagnos, mit ESC schließen Sie das Fenster"
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.Color.Black
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.Color.Khaki
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Wheat
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.RegularWindowFormIcon
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbLeistung.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "Nichts gefunden"
        Me.cbLeistung.MultiColumnDropListBackColor = System.Drawing.Color.WhiteSmoke
        Me.cbLeistung.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLeistung.MultiColumnDropListForeColor = System.Drawing.Color.Black
        Me.cbLeistung.MultiColumnDropListGridLines = True
        Me.cbLeistung.MultiColumnDropListHoverSelection = False
        Me.cbLeistung.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.EaseOut
        Me.cbLeistung.MultiColumnDropListWindowIsResizable = True
        Me.cbLeistung.MultiColumnViewBusyProcessingText = "Auswertung ist in Arbeit"
        Me.cbLeistung.MultiColumnViewNoDataFoundText = "Nichts gefunden"
        Me.cbLeistung.MultiColumnViewSortingGlyphColor = System.Drawing.Color.Black
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Gruppierung einschalten"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Filter einschalten"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Daten als CSV-Datei exportieren"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Befehlsleiste anzeigen"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Standardfilter"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Eigener Ausdruck"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter über diese Spalte:"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Gruppierung einschalten"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Sollen die Daten nach Ihren Kriteriern gefiltert werden?"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter Ausdruck (*=Joker):"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filterausdruck Typ:"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = "Der Standardfilter wird die Daten nach der von Ihnen gewählten Spalte Filtern."
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Momentan wird gefiltert nach:"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Spalte:"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Filter und Gruppierung ausblenden"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Filter und Gruppierung einblenden"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Daten filtern"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Ihr Filterausdruck ist nicht ok. Bitte korrigieren"
        Me.cbLeistung.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "               CSV Export erfolgreich."
        Me.cbLeistung.Name = "cbLeistung"
        Me.cbLeistung.SelectedIndexFromDropList = -1
        Me.cbLeistung.ShowBorderAlways = True
        Me.cbLeistung.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbLeistung.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbLeistung.ShowFilterOptionsInMultiColumnMode = True
        Me.cbLeistung.Size = New System.Drawing.Size(287, 21)
        Me.cbLeistung.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbLeistung.TabIndex = 1
        Me.cbLeistung.TableToLoad = Nothing
        '
        'cbMitarbeiter
        '
        Me.cbMitarbeiter.AlphaBlendFactorForControlPainting = 100
        Me.cbMitarbeiter.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbMitarbeiter.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbMitarbeiter.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbMitarbeiter.AutoComplete = True
        Me.cbMitarbeiter.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbMitarbeiter.AutoCompleteIsCaseSensitive = True
        Me.cbMitarbeiter.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbMitarbeiter.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbMitarbeiter.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbMitarbeiter.BusyIndicatorText = "Processing..."
        Me.cbMitarbeiter.ColumnsToDisplay = Nothing
        Me.cbMitarbeiter.ColumnWidths = New Integer(-1) {}
        Me.cbMitarbeiter.ComboBoxIsReadOnly = False
        Me.cbMitarbeiter.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbMitarbeiter.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbMitarbeiter.CustomComparerImplementor = Nothing
        Me.cbMitarbeiter.CustomControlBorderColor = System.Drawing.Color.DarkOrange
        Me.cbMitarbeiter.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbMitarbeiter.CustomPaintingColor = System.Drawing.Color.SandyBrown
        Me.cbMitarbeiter.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblVerlaufBindingSource, "viwMitabeiter", True))
        Me.cbMitarbeiter.DataMember = Nothing
        Me.cbMitarbeiter.DataSource = Me.ViwMitabeiterBindingSource
        Me.cbMitarbeiter.DataSourceViewCustomSortingExpression = Nothing
        Me.cbMitarbeiter.DesiredFilterColumn = 0
        Me.cbMitarbeiter.DisplayMember = "perName"
        Me.cbMitarbeiter.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbMitarbeiter.DrawTheControlBasedOnWindowsOS = True
        Me.cbMitarbeiter.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbMitarbeiter.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.Auto
        Me.cbMitarbeiter.DropStyleIsMultiColumn = False
        Me.cbMitarbeiter.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbMitarbeiter.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbMitarbeiter.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbMitarbeiter.FilteringIsON = False
        Me.cbMitarbeiter.GroupItemsWhenInMultiColumnDisplayMode = True
        Me.cbMitarbeiter.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbMitarbeiter.HeadersToDisplay = Nothing
        Me.cbMitarbeiter.KeepBindingContextInSyncWithParent = False
        Me.cbMitarbeiter.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbMitarbeiter.Location = New System.Drawing.Point(91, 48)
        Me.cbMitarbeiter.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.SandyBrown
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.RegularWindowFormIcon
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbMitarbeiter.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbMitarbeiter.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbMitarbeiter.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMitarbeiter.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMitarbeiter.MultiColumnDropListGridLines = True
        Me.cbMitarbeiter.MultiColumnDropListHoverSelection = False
        Me.cbMitarbeiter.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.EaseOut
        Me.cbMitarbeiter.MultiColumnDropListWindowIsResizable = True
        Me.cbMitarbeiter.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbMitarbeiter.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbMitarbeiter.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbMitarbeiter.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbMitarbeiter.Name = "cbMitarbeiter"
        Me.cbMitarbeiter.SelectedIndexFromDropList = -1
        Me.cbMitarbeiter.ShowBorderAlways = True
        Me.cbMitarbeiter.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbMitarbeiter.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbMitarbeiter.ShowFilterOptionsInMultiColumnMode = True
        Me.cbMitarbeiter.Size = New System.Drawing.Size(287, 21)
        Me.cbMitarbeiter.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbMitarbeiter.TabIndex = 0
        Me.cbMitarbeiter.TableToLoad = Nothing
        Me.cbMitarbeiter.ValueMember = "mitid"
        '
        'ViwMitabeiterBindingSource
        '
        Me.ViwMitabeiterBindingSource.DataSource = GetType(viwMitabeiter)
        '
        'TblVerlaufBindingNavigator
        '
        Me.TblVerlaufBindingNavigator.AddNewItem = Nothing
        Me.TblVerlaufBindingNavigator.AutoSize = False
        Me.TblVerlaufBindingNavigator.BindingSource = Me.TblVerlaufBindingSource
        Me.TblVerlaufBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblVerlaufBindingNavigator.DeleteItem = Nothing
        Me.TblVerlaufBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblVerlaufBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonPrint, Me.TSBBesprechungsAssistent})
        Me.TblVerlaufBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblVerlaufBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblVerlaufBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblVerlaufBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblVerlaufBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblVerlaufBindingNavigator.Name = "TblVerlaufBindingNavigator"
        Me.TblVerlaufBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblVerlaufBindingNavigator.Size = New System.Drawing.Size(1012, 25)
        Me.TblVerlaufBindingNavigator.TabIndex = 3
        Me.TblVerlaufBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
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
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeistungsberichtToolStripMenuItem, Me.LeistungenInRufbereitschaftToolStripMenuItem})
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.Printer
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripButtonPrint.Text = "Drucken"
        '
        'LeistungsberichtToolStripMenuItem
        '
        Me.LeistungsberichtToolStripMenuItem.Name = "LeistungsberichtToolStripMenuItem"
        Me.LeistungsberichtToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.LeistungsberichtToolStripMenuItem.Text = "Leistungsbericht"
        '
        'LeistungenInRufbereitschaftToolStripMenuItem
        '
        Me.LeistungenInRufbereitschaftToolStripMenuItem.Name = "LeistungenInRufbereitschaftToolStripMenuItem"
        Me.LeistungenInRufbereitschaftToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.LeistungenInRufbereitschaftToolStripMenuItem.Text = "Leistungen in Rufbereitschaft"
        '
        'TSBBesprechungsAssistent
        '
        Me.TSBBesprechungsAssistent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBBesprechungsAssistent.Image = CType(resources.GetObject("TSBBesprechungsAssistent.Image"), System.Drawing.Image)
        Me.TSBBesprechungsAssistent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBBesprechungsAssistent.Name = "TSBBesprechungsAssistent"
        Me.TSBBesprechungsAssistent.Size = New System.Drawing.Size(23, 22)
        Me.TSBBesprechungsAssistent.Text = "Besprechungs - Assistent"
        '
        'TabPageAngeoerige
        '
        Me.TabPageAngeoerige.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPageAngeoerige.BorderColor = System.Drawing.SystemColors.WindowText
        Me.TabPageAngeoerige.Controls.Add(Me.ucAngehoerige)
        Me.TabPageAngeoerige.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageAngeoerige.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageAngeoerige.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageAngeoerige.IsBackgroundTransparant = False
        Me.TabPageAngeoerige.Name = "TabPageAngeoerige"
        Me.TabPageAngeoerige.Size = New System.Drawing.Size(1019, 560)
        Me.TabPageAngeoerige.TabIndex = 2
        Me.TabPageAngeoerige.TabPageContentIsDirty = False
        Me.TabPageAngeoerige.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageAngeoerige.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageAngeoerige.Text = "Angehörige"
        Me.TabPageAngeoerige.ToolTipText = ""
        Me.TabPageAngeoerige.Visible = False
        '
        'ucAngehoerige
        '
        Me.ucAngehoerige.AutoScroll = True
        Me.ucAngehoerige.BackColor = System.Drawing.Color.LemonChiffon
        Me.ucAngehoerige.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucAngehoerige.id = 0
        Me.ucAngehoerige.IstAufnahme = False
        Me.ucAngehoerige.Location = New System.Drawing.Point(0, 0)
        Me.ucAngehoerige.Name = "ucAngehoerige"
        Me.ucAngehoerige.patID = 0
        Me.ucAngehoerige.perIDPatient = 0
        Me.ucAngehoerige.Size = New System.Drawing.Size(1019, 560)
        Me.ucAngehoerige.TabIndex = 0
        Me.ucAngehoerige.vozid = 0
        '
        'TabPageBetreuungsnetz
        '
        Me.TabPageBetreuungsnetz.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPageBetreuungsnetz.BorderColor = System.Drawing.Color.LemonChiffon
        Me.TabPageBetreuungsnetz.Controls.Add(Me.Ucpatientenbetreuung)
        Me.TabPageBetreuungsnetz.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageBetreuungsnetz.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageBetreuungsnetz.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageBetreuungsnetz.IsBackgroundTransparant = False
        Me.TabPageBetreuungsnetz.Name = "TabPageBetreuungsnetz"
        Me.TabPageBetreuungsnetz.Size = New System.Drawing.Size(1019, 560)
        Me.TabPageBetreuungsnetz.TabIndex = 1
        Me.TabPageBetreuungsnetz.TabPageContentIsDirty = False
        Me.TabPageBetreuungsnetz.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageBetreuungsnetz.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageBetreuungsnetz.Text = "Betreuungnetz"
        Me.TabPageBetreuungsnetz.ToolTipText = ""
        Me.TabPageBetreuungsnetz.Visible = False
        '
        'Ucpatientenbetreuung
        '
        Me.Ucpatientenbetreuung.AutoScroll = True
        Me.Ucpatientenbetreuung.BackColor = System.Drawing.SystemColors.Control
        Me.Ucpatientenbetreuung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucpatientenbetreuung.ForeColor = System.Drawing.Color.Black
        Me.Ucpatientenbetreuung.id = 0
        Me.Ucpatientenbetreuung.IstAufnahme = False
        Me.Ucpatientenbetreuung.Location = New System.Drawing.Point(0, 0)
        Me.Ucpatientenbetreuung.Name = "Ucpatientenbetreuung"
        Me.Ucpatientenbetreuung.patID = 0
        Me.Ucpatientenbetreuung.perIDPatient = 0
        Me.Ucpatientenbetreuung.Size = New System.Drawing.Size(1019, 560)
        Me.Ucpatientenbetreuung.TabIndex = 0
        Me.Ucpatientenbetreuung.vozid = 0
        '
        'TabPageExterneLeistungen
        '
        Me.TabPageExterneLeistungen.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPageExterneLeistungen.BorderColor = System.Drawing.Color.LemonChiffon
        Me.TabPageExterneLeistungen.Controls.Add(Me.UcExterneLeistungen)
        Me.TabPageExterneLeistungen.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageExterneLeistungen.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageExterneLeistungen.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageExterneLeistungen.IsBackgroundTransparant = False
        Me.TabPageExterneLeistungen.Name = "TabPageExterneLeistungen"
        Me.TabPageExterneLeistungen.Size = New System.Drawing.Size(1019, 560)
        Me.TabPageExterneLeistungen.TabIndex = 3
        Me.TabPageExterneLeistungen.TabPageContentIsDirty = False
        Me.TabPageExterneLeistungen.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageExterneLeistungen.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageExterneLeistungen.Text = "Externe Leistungen"
        Me.TabPageExterneLeistungen.ToolTipText = ""
        '
        'UcExterneLeistungen
        '
        Me.UcExterneLeistungen.AutoScroll = True
        Me.UcExterneLeistungen.BackColor = System.Drawing.SystemColors.Control
        Me.UcExterneLeistungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcExterneLeistungen.id = 0
        Me.UcExterneLeistungen.Location = New System.Drawing.Point(0, 0)
        Me.UcExterneLeistungen.Name = "UcExterneLeistungen"
        Me.UcExterneLeistungen.patID = 0
        Me.UcExterneLeistungen.Size = New System.Drawing.Size(1019, 560)
        Me.UcExterneLeistungen.TabIndex = 0
        '
        'TbaPageVitalDaten
        '
        Me.TbaPageVitalDaten.BackColor = System.Drawing.SystemColors.Window
        Me.TbaPageVitalDaten.BorderColor = System.Drawing.SystemColors.WindowText
        Me.TbaPageVitalDaten.Controls.Add(Me.UcMedidata)
        Me.TbaPageVitalDaten.CustomEndColor = System.Drawing.Color.Empty
        Me.TbaPageVitalDaten.CustomStartColor = System.Drawing.Color.Empty
        Me.TbaPageVitalDaten.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbaPageVitalDaten.IsBackgroundTransparant = False
        Me.TbaPageVitalDaten.Name = "TbaPageVitalDaten"
        Me.TbaPageVitalDaten.Size = New System.Drawing.Size(1019, 560)
        Me.TbaPageVitalDaten.TabIndex = 4
        Me.TbaPageVitalDaten.TabPageContentIsDirty = False
        Me.TbaPageVitalDaten.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TbaPageVitalDaten.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TbaPageVitalDaten.Text = "Vitalparameter"
        Me.TbaPageVitalDaten.ToolTipText = ""
        '
        'UcMedidata
        '
        Me.UcMedidata.BackColor = System.Drawing.Color.LemonChiffon
        Me.UcMedidata.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcMedidata.Location = New System.Drawing.Point(3, 0)
        Me.UcMedidata.Name = "UcMedidata"
        Me.UcMedidata.Size = New System.Drawing.Size(1021, 558)
        Me.UcMedidata.TabIndex = 0
        Me.UcMedidata.VerlaufPatientListe = Nothing
        '
        'TblLeistungenBindingSourceGrid
        '
        Me.TblLeistungenBindingSourceGrid.DataSource = GetType(tblleistungen)
        '
        'TblleistungenBindingSource
        '
        Me.TblleistungenBindingSource.DataSource = GetType(tblleistungen)
        '
        'ViwLeistungenBindingSource
        '
        Me.ViwLeistungenBindingSource.DataSource = GetType(viwLeistungen)
        '
        'TblVerordnungenBindingSource
        '
        Me.TblVerordnungenBindingSource.DataSource = GetType(tblVerordnungen)
        '
        'uc_verlauf
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.Controls.Add(Me.TabStripVerlauf)
        Me.Name = "uc_verlauf"
        Me.Size = New System.Drawing.Size(1021, 592)
        Me.TabStripVerlauf.ResumeLayout(False)
        Me.TabPageVerlaufIntern.ResumeLayout(False)
        Me.TabPageVerlaufIntern.PerformLayout()
        Me.TCLeistungen.ResumeLayout(False)
        Me.TabPageLeistungen.ResumeLayout(False)
        CType(Me.dgvVerlauf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripdgvVerlauf.ResumeLayout(False)
        CType(Me.TblVerlaufBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTabPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTeilnehmer.ResumeLayout(False)
        CType(Me.dgvTeilnehmer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripdgvTeilnehmer.ResumeLayout(False)
        CType(Me.pbTabpage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Zeiten.ResumeLayout(False)
        Me.Zeiten.PerformLayout()
        Me.gbLeistungsbeschreibung.ResumeLayout(False)
        CType(Me.ViwMitabeiterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVerlaufBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblVerlaufBindingNavigator.ResumeLayout(False)
        Me.TblVerlaufBindingNavigator.PerformLayout()
        Me.TabPageAngeoerige.ResumeLayout(False)
        Me.TabPageBetreuungsnetz.ResumeLayout(False)
        Me.TabPageExterneLeistungen.ResumeLayout(False)
        Me.TbaPageVitalDaten.ResumeLayout(False)
        CType(Me.TblLeistungenBindingSourceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblleistungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViwLeistungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVerordnungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
