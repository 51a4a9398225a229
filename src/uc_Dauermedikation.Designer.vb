Partial Class uc_Dauermedikation
    Inherits dradedor.uc_detail

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_Dauermedikation))
        Me.TblDauerMedikationenBindingSource = New MonoBindingSource(Me.components)
        Me.TblDauerMedikationenZeitplanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDauerMedikationenZeitplanDosisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblRoteListeLightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.TblMedikamentengruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblApplikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblIndikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblRoteListeLightTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblRoteListeLightTableAdapter
        Me.dgvmddGenehmigtDatum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmdduserGenehmigt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmdduserChangeDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmdduser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmddGeneric = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmddName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.dgvmzdDosisOld = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmzdDosis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvmzd_mzpid = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.bTabDauerMedikation = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.tabAktuell = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.rbAllMedicaments = New System.Windows.Forms.RadioButton
        Me.rbInActiveMedicaments = New System.Windows.Forms.RadioButton
        Me.rbActiveMedicaments = New System.Windows.Forms.RadioButton
        Me.dgvDauerMedikationen = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvColVerordnetAm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mddTagesDosisOldText = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelEinheit3 = New System.Windows.Forms.Label
        Me.LabelEinheit4 = New System.Windows.Forms.Label
        Me.lblTagesDosis = New System.Windows.Forms.Label
        Me.mddTagesdosisText = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbZeitenDosis = New System.Windows.Forms.GroupBox
        Me.dgvZeitDosis = New System.Windows.Forms.DataGridView
        Me.dgvEinnahmeZeit = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbAllgemein = New System.Windows.Forms.GroupBox
        Me.LabelEinheit1 = New System.Windows.Forms.Label
        Me.lblAbgesetztAm = New System.Windows.Forms.Label
        Me.DateTimePickerAbgesetztAm = New System.Windows.Forms.DateTimePicker
        Me.lblDarreichungsform = New System.Windows.Forms.Label
        Me.mddBerechneteAnzahTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.LabelEinheit2 = New System.Windows.Forms.Label
        Me.DateTimemddUserChangeDate = New System.Windows.Forms.DateTimePicker
        Me.cbAuswahlMedikament = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.btnRoteListe = New System.Windows.Forms.Button
        Me.btnApplikation = New System.Windows.Forms.Button
        Me.btnIndikation = New System.Windows.Forms.Button
        Me.mddAnzahlDarreichungTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblAnzahlDarreichung = New System.Windows.Forms.Label
        Me.lblDarreichung = New System.Windows.Forms.Label
        Me.mddDarreichungsformTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblRoteListe = New System.Windows.Forms.Label
        Me.mddGenehmigtDatumTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblGenehmigAm = New System.Windows.Forms.Label
        Me.lbluserChangeDate = New System.Windows.Forms.Label
        Me.lblUserGenehmigt = New System.Windows.Forms.Label
        Me.mddUserGenehmigtTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmddUser = New System.Windows.Forms.Label
        Me.mdduserTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmdd_mgrid = New System.Windows.Forms.Label
        Me.mdd_mgridComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.lblmdd_appID = New System.Windows.Forms.Label
        Me.mdd_appidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.lblmddDosis = New System.Windows.Forms.Label
        Me.mddDosisTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmddGeneric = New System.Windows.Forms.Label
        Me.mddGenericTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmdd_indID = New System.Windows.Forms.Label
        Me.lblmddMedikament = New System.Windows.Forms.Label
        Me.mddNameTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.mdd_indidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.gbAnlassAenderung = New System.Windows.Forms.GroupBox
        Me.BinaryExtendedText12 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbHinweis = New System.Windows.Forms.GroupBox
        Me.BinaryExtendedText11 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.BinaryExtendedText10 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.tabVerlaufMedikament = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.UcDauermedikationVerlauf = New dradedor.uc_DauermedikationVerlauf
        Me.TabDauermedVerlaufOptionen = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.Uc_DauerMedikationsOptionen1 = New dradedor.Uc_DauerMedikationsOptionen
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.btnHistory = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.TblDauerMedikationenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tsbAlleGenehmigen = New System.Windows.Forms.ToolStripButton
        CType(Me.TblDauerMedikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDauerMedikationenZeitplanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDauerMedikationenZeitplanDosisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRoteListeLightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bTabDauerMedikation.SuspendLayout()
        Me.tabAktuell.SuspendLayout()
        CType(Me.dgvDauerMedikationen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbZeitenDosis.SuspendLayout()
        CType(Me.dgvZeitDosis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAllgemein.SuspendLayout()
        Me.gbAnlassAenderung.SuspendLayout()
        Me.gbHinweis.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tabVerlaufMedikament.SuspendLayout()
        Me.TabDauermedVerlaufOptionen.SuspendLayout()
        CType(Me.TblDauerMedikationenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblDauerMedikationenBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblDauerMedikationenBindingSource
        '
        Me.TblDauerMedikationenBindingSource.DataSource = GetType(dradedor.tblDauerMedikationen)
        '
        'TblDauerMedikationenZeitplanBindingSource
        '
        Me.TblDauerMedikationenZeitplanBindingSource.DataSource = GetType(dradedor.tblDauerMedikationenZeitplan)
        '
        'TblDauerMedikationenZeitplanDosisBindingSource
        '
        Me.TblDauerMedikationenZeitplanDosisBindingSource.DataSource = GetType(dradedor.tblDauerMedikationenZeitplanDosis)
        '
        'TblRoteListeLightBindingSource
        '
        Me.TblRoteListeLightBindingSource.DataMember = "tblRoteListeLight"
        Me.TblRoteListeLightBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMedikamentengruppeBindingSource
        '
        Me.TblMedikamentengruppeBindingSource.DataSource = GetType(dradedor.tblMedikamentengruppe)
        '
        'TblApplikationenBindingSource
        '
        Me.TblApplikationenBindingSource.DataSource = GetType(dradedor.tblApplikationen)
        '
        'TblIndikationenBindingSource
        '
        Me.TblIndikationenBindingSource.DataSource = GetType(dradedor.tblIndikationen)
        '
        'TblRoteListeLightTableAdapter
        '
        Me.TblRoteListeLightTableAdapter.ClearBeforeFill = True
        '
        'dgvmddGenehmigtDatum
        '
        Me.dgvmddGenehmigtDatum.DataPropertyName = "mddGenehmigtDatum"
        Me.dgvmddGenehmigtDatum.HeaderText = "Genehmigt am"
        Me.dgvmddGenehmigtDatum.Name = "dgvmddGenehmigtDatum"
        Me.dgvmddGenehmigtDatum.ReadOnly = True
        '
        'dgvmdduserGenehmigt
        '
        Me.dgvmdduserGenehmigt.DataPropertyName = "mdduserGenehmigt"
        Me.dgvmdduserGenehmigt.HeaderText = "Genehmigt durch"
        Me.dgvmdduserGenehmigt.Name = "dgvmdduserGenehmigt"
        Me.dgvmdduserGenehmigt.ReadOnly = True
        Me.dgvmdduserGenehmigt.Width = 160
        '
        'dgvmdduserChangeDate
        '
        Me.dgvmdduserChangeDate.DataPropertyName = "mdduserChangeDate"
        Me.dgvmdduserChangeDate.HeaderText = "Verordnet am"
        Me.dgvmdduserChangeDate.Name = "dgvmdduserChangeDate"
        Me.dgvmdduserChangeDate.ReadOnly = True
        '
        'dgvmdduser
        '
        Me.dgvmdduser.DataPropertyName = "mdduser"
        Me.dgvmdduser.HeaderText = "Verordnet von"
        Me.dgvmdduser.Name = "dgvmdduser"
        Me.dgvmdduser.ReadOnly = True
        Me.dgvmdduser.Width = 160
        '
        'dgvmddGeneric
        '
        Me.dgvmddGeneric.DataPropertyName = "mddGeneric"
        Me.dgvmddGeneric.HeaderText = "Generikum"
        Me.dgvmddGeneric.Name = "dgvmddGeneric"
        Me.dgvmddGeneric.ReadOnly = True
        Me.dgvmddGeneric.Width = 170
        '
        'dgvmddName
        '
        Me.dgvmddName.DataPropertyName = "mddName"
        Me.dgvmddName.HeaderText = "Medikament"
        Me.dgvmddName.Name = "dgvmddName"
        Me.dgvmddName.ReadOnly = True
        Me.dgvmddName.Width = 180
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Moccasin
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvmddName, Me.dgvmddGeneric, Me.dgvmdduser, Me.dgvmdduserChangeDate, Me.dgvmdduserGenehmigt, Me.dgvmddGenehmigtDatum})
        Me.DataGridView2.DataSource = Me.TblDauerMedikationenBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.IndianRed
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.GridColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView2.Location = New System.Drawing.Point(3, 14)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(922, 271)
        Me.DataGridView2.TabIndex = 0
        '
        'dgvmzdDosisOld
        '
        Me.dgvmzdDosisOld.DataPropertyName = "mzdDosisOld"
        Me.dgvmzdDosisOld.FillWeight = 110.0!
        Me.dgvmzdDosisOld.HeaderText = "ltz. gen. Dosis"
        Me.dgvmzdDosisOld.Name = "dgvmzdDosisOld"
        Me.dgvmzdDosisOld.ReadOnly = True
        Me.dgvmzdDosisOld.Width = 90
        '
        'dgvmzdDosis
        '
        Me.dgvmzdDosis.DataPropertyName = "mzdDosis"
        Me.dgvmzdDosis.HeaderText = "Dosis aktuell"
        Me.dgvmzdDosis.Name = "dgvmzdDosis"
        Me.dgvmzdDosis.Width = 90
        '
        'dgvmzd_mzpid
        '
        Me.dgvmzd_mzpid.DataPropertyName = "mzd_mzpid"
        Me.dgvmzd_mzpid.DataSource = Me.TblDauerMedikationenZeitplanBindingSource
        Me.dgvmzd_mzpid.DisplayMember = "mzpZeit"
        Me.dgvmzd_mzpid.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.dgvmzd_mzpid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dgvmzd_mzpid.HeaderText = "Einnahmezeit"
        Me.dgvmzd_mzpid.Name = "dgvmzd_mzpid"
        Me.dgvmzd_mzpid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmzd_mzpid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgvmzd_mzpid.ValueMember = "mzpid"
        Me.dgvmzd_mzpid.Width = 80
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvmzd_mzpid, Me.dgvmzdDosis, Me.dgvmzdDosisOld})
        Me.DataGridView1.DataSource = Me.TblDauerMedikationenZeitplanDosisBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 14)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.Size = New System.Drawing.Size(291, 289)
        Me.DataGridView1.TabIndex = 0
        '
        'bTabDauerMedikation
        '
        Me.bTabDauerMedikation.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabDauerMedikation.CustomEndColor = System.Drawing.Color.Chocolate
        Me.bTabDauerMedikation.CustomStartColor = System.Drawing.Color.DarkGoldenrod
        Me.bTabDauerMedikation.DrawBorderAroundTabStrip = True
        Me.bTabDauerMedikation.DrawTabPageOnTopOfEachOther = True
        Me.bTabDauerMedikation.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabDauerMedikation.EnableAutomaticUpdateOfTabPagesHeaderSize = True
        Me.bTabDauerMedikation.EnableControlledLayoutRendering = False
        Me.bTabDauerMedikation.EnableDragAndDropOfTabPages = True
        Me.bTabDauerMedikation.EnableTabPageLevelCloseButtonRendering = False
        Me.bTabDauerMedikation.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabDauerMedikation.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabDauerMedikation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabDauerMedikation.IsBackgroundTransparant = False
        Me.bTabDauerMedikation.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabDauerMedikation.Location = New System.Drawing.Point(3, 28)
        Me.bTabDauerMedikation.Name = "bTabDauerMedikation"
        Me.bTabDauerMedikation.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabDauerMedikation.PreventInvalidation = False
        Me.bTabDauerMedikation.RenderFullTextForTabPageHeader = False
        Me.bTabDauerMedikation.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabDauerMedikation.ShowCloseWindowButton = False
        Me.bTabDauerMedikation.ShowToolTip = True
        Me.bTabDauerMedikation.Size = New System.Drawing.Size(943, 647)
        Me.bTabDauerMedikation.TabIndex = 2
        Me.bTabDauerMedikation.TabPageBorderColor = System.Drawing.SystemColors.ControlDark
        Me.bTabDauerMedikation.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabDauerMedikation.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabDauerMedikation.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabDauerMedikation.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.Maroon
        Me.bTabDauerMedikation.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.Silver
        Me.bTabDauerMedikation.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.bTabDauerMedikation.TabPageHeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.bTabDauerMedikation.TabPageHeaderHeight = 27
        Me.bTabDauerMedikation.TabPageHeaderShowsSideBar = False
        Me.bTabDauerMedikation.TabPageHeaderTextFontOverridesControlDefault = False
        Me.bTabDauerMedikation.TabPageHeaderWidth = 200
        Me.bTabDauerMedikation.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabAktuell, Me.tabVerlaufMedikament, Me.TabDauermedVerlaufOptionen})
        Me.bTabDauerMedikation.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabDauerMedikation.TabPagesHaveGapBetweenThem = False
        Me.bTabDauerMedikation.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabDauerMedikation.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabDauerMedikation.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabDauerMedikation.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabDauerMedikation.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.Top
        Me.bTabDauerMedikation.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.MicrosoftOffice2007VistaStyleLight
        Me.bTabDauerMedikation.Text = "DauerMedikation"
        Me.bTabDauerMedikation.ToolTipConfiguration.AutomaticDelay = 500
        Me.bTabDauerMedikation.ToolTipConfiguration.AutoPopDelay = 5000
        Me.bTabDauerMedikation.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.bTabDauerMedikation.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bTabDauerMedikation.ToolTipConfiguration.InitialDelay = 500
        Me.bTabDauerMedikation.ToolTipConfiguration.IsBalloon = False
        Me.bTabDauerMedikation.ToolTipConfiguration.ReshowDelay = 100
        Me.bTabDauerMedikation.ToolTipConfiguration.StripAmpersands = False
        Me.bTabDauerMedikation.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.bTabDauerMedikation.ToolTipConfiguration.ToolTipTitle = ""
        Me.bTabDauerMedikation.ToolTipConfiguration.UseAnimation = False
        Me.bTabDauerMedikation.ToolTipConfiguration.UseFading = False
        Me.bTabDauerMedikation.UseTabCurrentSelectionIndicatorColor = True
        '
        'tabAktuell
        '
        Me.tabAktuell.BackColor = System.Drawing.SystemColors.Control
        Me.tabAktuell.BorderColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.tabAktuell.Controls.Add(Me.rbAllMedicaments)
        Me.tabAktuell.Controls.Add(Me.rbInActiveMedicaments)
        Me.tabAktuell.Controls.Add(Me.rbActiveMedicaments)
        Me.tabAktuell.Controls.Add(Me.dgvDauerMedikationen)
        Me.tabAktuell.Controls.Add(Me.mddTagesDosisOldText)
        Me.tabAktuell.Controls.Add(Me.Label3)
        Me.tabAktuell.Controls.Add(Me.LabelEinheit3)
        Me.tabAktuell.Controls.Add(Me.LabelEinheit4)
        Me.tabAktuell.Controls.Add(Me.lblTagesDosis)
        Me.tabAktuell.Controls.Add(Me.mddTagesdosisText)
        Me.tabAktuell.Controls.Add(Me.gbZeitenDosis)
        Me.tabAktuell.Controls.Add(Me.gbAllgemein)
        Me.tabAktuell.Controls.Add(Me.gbAnlassAenderung)
        Me.tabAktuell.Controls.Add(Me.gbHinweis)
        Me.tabAktuell.Controls.Add(Me.GroupBox4)
        Me.tabAktuell.CurrentlySelected = True
        Me.tabAktuell.CustomEndColor = System.Drawing.Color.Empty
        Me.tabAktuell.CustomStartColor = System.Drawing.Color.Empty
        Me.tabAktuell.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAktuell.IsBackgroundTransparant = False
        Me.tabAktuell.Name = "tabAktuell"
        Me.tabAktuell.Size = New System.Drawing.Size(941, 618)
        Me.tabAktuell.TabIndex = 0
        Me.tabAktuell.TabPageContentIsDirty = False
        Me.tabAktuell.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabAktuell.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabAktuell.Text = "Aktuell"
        Me.tabAktuell.ToolTipText = ""
        '
        'rbAllMedicaments
        '
        Me.rbAllMedicaments.AutoSize = True
        Me.rbAllMedicaments.Location = New System.Drawing.Point(155, 334)
        Me.rbAllMedicaments.Name = "rbAllMedicaments"
        Me.rbAllMedicaments.Size = New System.Drawing.Size(41, 17)
        Me.rbAllMedicaments.TabIndex = 22
        Me.rbAllMedicaments.Text = "alle"
        Me.rbAllMedicaments.UseVisualStyleBackColor = True
        '
        'rbInActiveMedicaments
        '
        Me.rbInActiveMedicaments.AutoSize = True
        Me.rbInActiveMedicaments.Location = New System.Drawing.Point(85, 334)
        Me.rbInActiveMedicaments.Name = "rbInActiveMedicaments"
        Me.rbInActiveMedicaments.Size = New System.Drawing.Size(71, 17)
        Me.rbInActiveMedicaments.TabIndex = 21
        Me.rbInActiveMedicaments.Text = "abgesetzt"
        Me.rbInActiveMedicaments.UseVisualStyleBackColor = True
        '
        'rbActiveMedicaments
        '
        Me.rbActiveMedicaments.AutoSize = True
        Me.rbActiveMedicaments.Checked = True
        Me.rbActiveMedicaments.Location = New System.Drawing.Point(16, 334)
        Me.rbActiveMedicaments.Name = "rbActiveMedicaments"
        Me.rbActiveMedicaments.Size = New System.Drawing.Size(56, 17)
        Me.rbActiveMedicaments.TabIndex = 20
        Me.rbActiveMedicaments.TabStop = True
        Me.rbActiveMedicaments.Text = "aktuell"
        Me.rbActiveMedicaments.UseVisualStyleBackColor = True
        '
        'dgvDauerMedikationen
        '
        Me.dgvDauerMedikationen.AllowUserToAddRows = False
        Me.dgvDauerMedikationen.AllowUserToDeleteRows = False
        Me.dgvDauerMedikationen.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        Me.dgvDauerMedikationen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvDauerMedikationen.AutoGenerateColumns = False
        Me.dgvDauerMedikationen.BackgroundColor = System.Drawing.Color.White
        Me.dgvDauerMedikationen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvDauerMedikationen.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Moccasin
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDauerMedikationen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvDauerMedikationen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDauerMedikationen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.dgvColVerordnetAm, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvDauerMedikationen.DataSource = Me.TblDauerMedikationenBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.IndianRed
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDauerMedikationen.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvDauerMedikationen.GridColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dgvDauerMedikationen.Location = New System.Drawing.Point(8, 356)
        Me.dgvDauerMedikationen.MultiSelect = False
        Me.dgvDauerMedikationen.Name = "dgvDauerMedikationen"
        Me.dgvDauerMedikationen.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDauerMedikationen.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvDauerMedikationen.Size = New System.Drawing.Size(922, 248)
        Me.dgvDauerMedikationen.TabIndex = 19
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "mddName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Medikament"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "mddGeneric"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Wirkstoff"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 170
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "mdduser"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mitarbeiter"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'dgvColVerordnetAm
        '
        Me.dgvColVerordnetAm.DataPropertyName = "mdduserChangeDate"
        Me.dgvColVerordnetAm.HeaderText = "Verordnet am"
        Me.dgvColVerordnetAm.Name = "dgvColVerordnetAm"
        Me.dgvColVerordnetAm.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "mdduserGenehmigt"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Genehmigt von"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 160
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "mddGenehmigtDatum"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Genehmigt am"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'mddTagesDosisOldText
        '
        Me.mddTagesDosisOldText.BackColor = System.Drawing.Color.White
        Me.mddTagesDosisOldText.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddTagesDosisOldText.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddTagesDosisOldText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddTagesDosisOld", True))
        Me.mddTagesDosisOldText.DotBorderDepth = 4
        Me.mddTagesDosisOldText.DotBorderGap = 5
        Me.mddTagesDosisOldText.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddTagesDosisOldText.ExtendedState = True
        Me.mddTagesDosisOldText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mddTagesDosisOldText.ForeColor = System.Drawing.Color.Black
        Me.mddTagesDosisOldText.Location = New System.Drawing.Point(541, 10)
        Me.mddTagesDosisOldText.Name = "mddTagesDosisOldText"
        Me.mddTagesDosisOldText.ReadOnly = True
        Me.mddTagesDosisOldText.ShowBorderAlways = True
        Me.mddTagesDosisOldText.Size = New System.Drawing.Size(47, 18)
        Me.mddTagesDosisOldText.TabIndex = 14
        Me.mddTagesDosisOldText.UseEnhancedPasswordChar = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(484, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "genehmigt:"
        '
        'LabelEinheit3
        '
        Me.LabelEinheit3.AutoSize = True
        Me.LabelEinheit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddEinheit", True))
        Me.LabelEinheit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEinheit3.Location = New System.Drawing.Point(446, 13)
        Me.LabelEinheit3.Name = "LabelEinheit3"
        Me.LabelEinheit3.Size = New System.Drawing.Size(18, 12)
        Me.LabelEinheit3.TabIndex = 12
        Me.LabelEinheit3.Text = "mg"
        '
        'LabelEinheit4
        '
        Me.LabelEinheit4.AutoSize = True
        Me.LabelEinheit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddEinheit", True))
        Me.LabelEinheit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEinheit4.Location = New System.Drawing.Point(591, 13)
        Me.LabelEinheit4.Name = "LabelEinheit4"
        Me.LabelEinheit4.Size = New System.Drawing.Size(18, 12)
        Me.LabelEinheit4.TabIndex = 11
        Me.LabelEinheit4.Text = "mg"
        '
        'lblTagesDosis
        '
        Me.lblTagesDosis.AutoSize = True
        Me.lblTagesDosis.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTagesDosis.Location = New System.Drawing.Point(332, 13)
        Me.lblTagesDosis.Name = "lblTagesDosis"
        Me.lblTagesDosis.Size = New System.Drawing.Size(55, 12)
        Me.lblTagesDosis.TabIndex = 10
        Me.lblTagesDosis.Text = "Tagesdosis:"
        '
        'mddTagesdosisText
        '
        Me.mddTagesdosisText.BackColor = System.Drawing.Color.White
        Me.mddTagesdosisText.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddTagesdosisText.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddTagesdosisText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddTagesDosis", True))
        Me.mddTagesdosisText.DotBorderDepth = 4
        Me.mddTagesdosisText.DotBorderGap = 5
        Me.mddTagesdosisText.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddTagesdosisText.ExtendedState = True
        Me.mddTagesdosisText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mddTagesdosisText.ForeColor = System.Drawing.Color.Black
        Me.mddTagesdosisText.Location = New System.Drawing.Point(396, 10)
        Me.mddTagesdosisText.Name = "mddTagesdosisText"
        Me.mddTagesdosisText.ShowBorderAlways = True
        Me.mddTagesdosisText.Size = New System.Drawing.Size(48, 18)
        Me.mddTagesdosisText.TabIndex = 9
        Me.mddTagesdosisText.UseEnhancedPasswordChar = False
        '
        'gbZeitenDosis
        '
        Me.gbZeitenDosis.Controls.Add(Me.dgvZeitDosis)
        Me.gbZeitenDosis.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbZeitenDosis.ForeColor = System.Drawing.Color.Black
        Me.gbZeitenDosis.Location = New System.Drawing.Point(328, 36)
        Me.gbZeitenDosis.Name = "gbZeitenDosis"
        Me.gbZeitenDosis.Size = New System.Drawing.Size(297, 288)
        Me.gbZeitenDosis.TabIndex = 8
        Me.gbZeitenDosis.TabStop = False
        Me.gbZeitenDosis.Text = "Dosis / Zeitplan"
        '
        'dgvZeitDosis
        '
        Me.dgvZeitDosis.AllowUserToOrderColumns = True
        Me.dgvZeitDosis.AutoGenerateColumns = False
        Me.dgvZeitDosis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvZeitDosis.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvEinnahmeZeit, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvZeitDosis.DataSource = Me.TblDauerMedikationenZeitplanDosisBindingSource
        Me.dgvZeitDosis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvZeitDosis.Location = New System.Drawing.Point(3, 14)
        Me.dgvZeitDosis.Name = "dgvZeitDosis"
        Me.dgvZeitDosis.RowHeadersWidth = 25
        Me.dgvZeitDosis.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvZeitDosis.Size = New System.Drawing.Size(291, 271)
        Me.dgvZeitDosis.TabIndex = 0
        '
        'dgvEinnahmeZeit
        '
        Me.dgvEinnahmeZeit.DataPropertyName = "mzd_mzpid"
        Me.dgvEinnahmeZeit.DataSource = Me.TblDauerMedikationenZeitplanBindingSource
        Me.dgvEinnahmeZeit.DisplayMember = "mzpZeit"
        Me.dgvEinnahmeZeit.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.dgvEinnahmeZeit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dgvEinnahmeZeit.HeaderText = "Einnahmezeit"
        Me.dgvEinnahmeZeit.Name = "dgvEinnahmeZeit"
        Me.dgvEinnahmeZeit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEinnahmeZeit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgvEinnahmeZeit.ValueMember = "mzpid"
        Me.dgvEinnahmeZeit.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "mzdDosis"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dosis aktuell"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "mzdDosisOld"
        Me.DataGridViewTextBoxColumn8.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "ltz. gen. Dosis"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 90
        '
        'gbAllgemein
        '
        Me.gbAllgemein.Controls.Add(Me.LabelEinheit1)
        Me.gbAllgemein.Controls.Add(Me.lblAbgesetztAm)
        Me.gbAllgemein.Controls.Add(Me.DateTimePickerAbgesetztAm)
        Me.gbAllgemein.Controls.Add(Me.lblDarreichungsform)
        Me.gbAllgemein.Controls.Add(Me.mddBerechneteAnzahTextBox)
        Me.gbAllgemein.Controls.Add(Me.LabelEinheit2)
        Me.gbAllgemein.Controls.Add(Me.DateTimemddUserChangeDate)
        Me.gbAllgemein.Controls.Add(Me.cbAuswahlMedikament)
        Me.gbAllgemein.Controls.Add(Me.btnRoteListe)
        Me.gbAllgemein.Controls.Add(Me.btnApplikation)
        Me.gbAllgemein.Controls.Add(Me.btnIndikation)
        Me.gbAllgemein.Controls.Add(Me.mddAnzahlDarreichungTextbox)
        Me.gbAllgemein.Controls.Add(Me.lblAnzahlDarreichung)
        Me.gbAllgemein.Controls.Add(Me.lblDarreichung)
        Me.gbAllgemein.Controls.Add(Me.mddDarreichungsformTextbox)
        Me.gbAllgemein.Controls.Add(Me.lblRoteListe)
        Me.gbAllgemein.Controls.Add(Me.mddGenehmigtDatumTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblGenehmigAm)
        Me.gbAllgemein.Controls.Add(Me.lbluserChangeDate)
        Me.gbAllgemein.Controls.Add(Me.lblUserGenehmigt)
        Me.gbAllgemein.Controls.Add(Me.mddUserGenehmigtTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblmddUser)
        Me.gbAllgemein.Controls.Add(Me.mdduserTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_mgrid)
        Me.gbAllgemein.Controls.Add(Me.mdd_mgridComboBox)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_appID)
        Me.gbAllgemein.Controls.Add(Me.mdd_appidComboBox)
        Me.gbAllgemein.Controls.Add(Me.lblmddDosis)
        Me.gbAllgemein.Controls.Add(Me.mddDosisTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblmddGeneric)
        Me.gbAllgemein.Controls.Add(Me.mddGenericTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_indID)
        Me.gbAllgemein.Controls.Add(Me.lblmddMedikament)
        Me.gbAllgemein.Controls.Add(Me.mddNameTextBox)
        Me.gbAllgemein.Controls.Add(Me.mdd_indidComboBox)
        Me.gbAllgemein.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAllgemein.ForeColor = System.Drawing.Color.Black
        Me.gbAllgemein.Location = New System.Drawing.Point(4, 1)
        Me.gbAllgemein.Name = "gbAllgemein"
        Me.gbAllgemein.Size = New System.Drawing.Size(317, 327)
        Me.gbAllgemein.TabIndex = 7
        Me.gbAllgemein.TabStop = False
        Me.gbAllgemein.Text = "Medikation"
        '
        'LabelEinheit1
        '
        Me.LabelEinheit1.AutoSize = True
        Me.LabelEinheit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddEinheit", True))
        Me.LabelEinheit1.Location = New System.Drawing.Point(140, 161)
        Me.LabelEinheit1.Name = "LabelEinheit1"
        Me.LabelEinheit1.Size = New System.Drawing.Size(18, 12)
        Me.LabelEinheit1.TabIndex = 36
        Me.LabelEinheit1.Text = "mg"
        '
        'lblAbgesetztAm
        '
        Me.lblAbgesetztAm.AutoSize = True
        Me.lblAbgesetztAm.Location = New System.Drawing.Point(6, 300)
        Me.lblAbgesetztAm.Name = "lblAbgesetztAm"
        Me.lblAbgesetztAm.Size = New System.Drawing.Size(66, 12)
        Me.lblAbgesetztAm.TabIndex = 35
        Me.lblAbgesetztAm.Text = "Abgesetzt am:"
        '
        'DateTimePickerAbgesetztAm
        '
        Me.DateTimePickerAbgesetztAm.Checked = False
        Me.DateTimePickerAbgesetztAm.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DateTimePickerAbgesetztAm.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblDauerMedikationenBindingSource, "mddAbgesetztAm", True))
        Me.DateTimePickerAbgesetztAm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerAbgesetztAm.Location = New System.Drawing.Point(78, 297)
        Me.DateTimePickerAbgesetztAm.Name = "DateTimePickerAbgesetztAm"
        Me.DateTimePickerAbgesetztAm.ShowCheckBox = True
        Me.DateTimePickerAbgesetztAm.Size = New System.Drawing.Size(213, 18)
        Me.DateTimePickerAbgesetztAm.TabIndex = 34
        '
        'lblDarreichungsform
        '
        Me.lblDarreichungsform.AutoSize = True
        Me.lblDarreichungsform.Location = New System.Drawing.Point(175, 184)
        Me.lblDarreichungsform.Name = "lblDarreichungsform"
        Me.lblDarreichungsform.Size = New System.Drawing.Size(37, 12)
        Me.lblDarreichungsform.TabIndex = 33
        Me.lblDarreichungsform.Text = "Menge:"
        Me.lblDarreichungsform.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mddBerechneteAnzahTextBox
        '
        Me.mddBerechneteAnzahTextBox.BackColor = System.Drawing.Color.White
        Me.mddBerechneteAnzahTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddBerechneteAnzahTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddBerechneteAnzahTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddBerechneteAnzahl", True))
        Me.mddBerechneteAnzahTextBox.DotBorderDepth = 4
        Me.mddBerechneteAnzahTextBox.DotBorderGap = 5
        Me.mddBerechneteAnzahTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddBerechneteAnzahTextBox.ExtendedState = True
        Me.mddBerechneteAnzahTextBox.ForeColor = System.Drawing.Color.Black
        Me.mddBerechneteAnzahTextBox.Location = New System.Drawing.Point(215, 181)
        Me.mddBerechneteAnzahTextBox.Name = "mddBerechneteAnzahTextBox"
        Me.mddBerechneteAnzahTextBox.ShowBorderAlways = True
        Me.mddBerechneteAnzahTextBox.Size = New System.Drawing.Size(76, 18)
        Me.mddBerechneteAnzahTextBox.TabIndex = 10
        Me.mddBerechneteAnzahTextBox.UseEnhancedPasswordChar = False
        '
        'LabelEinheit2
        '
        Me.LabelEinheit2.AutoSize = True
        Me.LabelEinheit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddEinheit", True))
        Me.LabelEinheit2.Location = New System.Drawing.Point(140, 184)
        Me.LabelEinheit2.Name = "LabelEinheit2"
        Me.LabelEinheit2.Size = New System.Drawing.Size(18, 12)
        Me.LabelEinheit2.TabIndex = 31
        Me.LabelEinheit2.Text = "mg"
        '
        'DateTimemddUserChangeDate
        '
        Me.DateTimemddUserChangeDate.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DateTimemddUserChangeDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblDauerMedikationenBindingSource, "mdduserChangeDate", True))
        Me.DateTimemddUserChangeDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimemddUserChangeDate.Location = New System.Drawing.Point(78, 227)
        Me.DateTimemddUserChangeDate.Name = "DateTimemddUserChangeDate"
        Me.DateTimemddUserChangeDate.Size = New System.Drawing.Size(213, 18)
        Me.DateTimemddUserChangeDate.TabIndex = 30
        '
        'cbAuswahlMedikament
        '
        Me.cbAuswahlMedikament.AlphaBlendFactorForControlPainting = 100
        Me.cbAuswahlMedikament.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbAuswahlMedikament.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbAuswahlMedikament.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Byte)
        Me.cbAuswahlMedikament.AnimateDropDownWindow = True
        Me.cbAuswahlMedikament.AutoComplete = True
        Me.cbAuswahlMedikament.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbAuswahlMedikament.AutoCompleteIsCaseSensitive = True
        Me.cbAuswahlMedikament.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbAuswahlMedikament.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAuswahlMedikament.AutoCompleteStyleForMultiColumnModeIsMultiColumn = True
        Me.cbAuswahlMedikament.BackColor = System.Drawing.Color.White
        Me.cbAuswahlMedikament.BusyIndicatorText = "Berabeite..."
        Me.cbAuswahlMedikament.ColumnsToDisplay = New String() {"rllid", "rllWirkstoffe", "rllStandardMedikament", "rllWirkstoffMenge"}
        Me.cbAuswahlMedikament.ColumnWidths = New Integer() {5, 200, 200, 100}
        Me.cbAuswahlMedikament.ComboBoxIsReadOnly = False
        Me.cbAuswahlMedikament.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbAuswahlMedikament.CustomComparerImplementor = Nothing
        Me.cbAuswahlMedikament.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbAuswahlMedikament.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbAuswahlMedikament.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbAuswahlMedikament.DataMember = Nothing
        Me.cbAuswahlMedikament.DataSource = Me.TblRoteListeLightBindingSource
        Me.cbAuswahlMedikament.DataSourceViewCustomSortingExpression = Nothing
        Me.cbAuswahlMedikament.DesiredFilterColumn = 1
        Me.cbAuswahlMedikament.DisplayMember = "rllStandardMedikament"
        Me.cbAuswahlMedikament.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbAuswahlMedikament.DrawTheControlBasedOnWindowsOS = True
        Me.cbAuswahlMedikament.DropDownWidth = 200
        Me.cbAuswahlMedikament.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbAuswahlMedikament.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.FullScreenCoverage
        Me.cbAuswahlMedikament.DropStyleIsMultiColumn = True
        Me.cbAuswahlMedikament.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbAuswahlMedikament.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbAuswahlMedikament.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbAuswahlMedikament.FilteringIsON = True
        Me.cbAuswahlMedikament.ForeColor = System.Drawing.Color.Black
        Me.cbAuswahlMedikament.GroupItemsWhenInMultiColumnDisplayMode = True
        Me.cbAuswahlMedikament.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 1
        Me.cbAuswahlMedikament.HeadersToDisplay = New String() {"ID", "Wirkstoff(e)", "Medikament", "Dosis"}
        Me.cbAuswahlMedikament.IntegralHeight = False
        Me.cbAuswahlMedikament.KeepBindingContextInSyncWithParent = False
        Me.cbAuswahlMedikament.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbAuswahlMedikament.Location = New System.Drawing.Point(78, 15)
        Me.cbAuswahlMedikament.MultiColumnDropDownSize = New System.Drawing.Size(600, 350)
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "sorry, ichts gefunden."
        Me.cbAuswahlMedikament.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbAuswahlMedikament.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuswahlMedikament.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnDropListGridLines = True
        Me.cbAuswahlMedikament.MultiColumnDropListHoverSelection = False
        Me.cbAuswahlMedikament.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.[Default]
        Me.cbAuswahlMedikament.MultiColumnDropListWindowIsResizable = True
        Me.cbAuswahlMedikament.MultiColumnViewBusyProcessingText = "Bearbeitung aktiv - einen kleinen Moment, bitte"
        Me.cbAuswahlMedikament.MultiColumnViewNoDataFoundText = "sorry, ichts gefunden."
        Me.cbAuswahlMedikament.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Gruppierung an"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Filter aktiv"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Daten in CSV-Datei eportieren"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Menü anzeigen"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Eingebauter Filter"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Filter anpassen"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter auf Spalte:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Gruppierung akrivieren"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Daten während der Eingabe filtern?"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter Ausdruck:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter Ausdruck Typ:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filterstatus: Filter benutzt momentan"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Gruppierung auf Spalte:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Filter und Gruppierung ausblenden"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Filter und Gruppierung einblenden"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Filter anwenden"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Der benutzerdefinierte Filter ist nicht korrekt."
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Ergrbnid: CSV Export erfolgreich."
        Me.cbAuswahlMedikament.Name = "cbAuswahlMedikament"
        Me.cbAuswahlMedikament.SelectedIndexFromDropList = -1
        Me.cbAuswahlMedikament.ShouldAllowDragDropOfColumns = True
        Me.cbAuswahlMedikament.ShowBorderAlways = True
        Me.cbAuswahlMedikament.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbAuswahlMedikament.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbAuswahlMedikament.ShowFilterOptionsInMultiColumnMode = True
        Me.cbAuswahlMedikament.Size = New System.Drawing.Size(213, 19)
        Me.cbAuswahlMedikament.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbAuswahlMedikament.TabIndex = 0
        Me.cbAuswahlMedikament.ValueMember = "rllid"
        '
        'btnRoteListe
        '
        Me.btnRoteListe.ForeColor = System.Drawing.Color.Black
        Me.btnRoteListe.Location = New System.Drawing.Point(292, 13)
        Me.btnRoteListe.Name = "btnRoteListe"
        Me.btnRoteListe.Size = New System.Drawing.Size(22, 23)
        Me.btnRoteListe.TabIndex = 29
        Me.btnRoteListe.Text = "..."
        Me.btnRoteListe.UseVisualStyleBackColor = True
        '
        'btnApplikation
        '
        Me.btnApplikation.ForeColor = System.Drawing.Color.Black
        Me.btnApplikation.Location = New System.Drawing.Point(292, 108)
        Me.btnApplikation.Name = "btnApplikation"
        Me.btnApplikation.Size = New System.Drawing.Size(22, 23)
        Me.btnApplikation.TabIndex = 22
        Me.btnApplikation.Text = "..."
        Me.btnApplikation.UseVisualStyleBackColor = True
        '
        'btnIndikation
        '
        Me.btnIndikation.ForeColor = System.Drawing.Color.Black
        Me.btnIndikation.Location = New System.Drawing.Point(292, 84)
        Me.btnIndikation.Name = "btnIndikation"
        Me.btnIndikation.Size = New System.Drawing.Size(22, 23)
        Me.btnIndikation.TabIndex = 21
        Me.btnIndikation.Text = "..."
        Me.btnIndikation.UseVisualStyleBackColor = True
        '
        'mddAnzahlDarreichungTextbox
        '
        Me.mddAnzahlDarreichungTextbox.BackColor = System.Drawing.Color.White
        Me.mddAnzahlDarreichungTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddAnzahlDarreichungTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddAnzahlDarreichungTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddAnzahlDarreichung", True))
        Me.mddAnzahlDarreichungTextbox.DotBorderDepth = 4
        Me.mddAnzahlDarreichungTextbox.DotBorderGap = 5
        Me.mddAnzahlDarreichungTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddAnzahlDarreichungTextbox.ExtendedState = True
        Me.mddAnzahlDarreichungTextbox.ForeColor = System.Drawing.Color.Black
        Me.mddAnzahlDarreichungTextbox.Location = New System.Drawing.Point(78, 181)
        Me.mddAnzahlDarreichungTextbox.Name = "mddAnzahlDarreichungTextbox"
        Me.mddAnzahlDarreichungTextbox.ShowBorderAlways = True
        Me.mddAnzahlDarreichungTextbox.Size = New System.Drawing.Size(59, 18)
        Me.mddAnzahlDarreichungTextbox.TabIndex = 9
        Me.mddAnzahlDarreichungTextbox.UseEnhancedPasswordChar = False
        '
        'lblAnzahlDarreichung
        '
        Me.lblAnzahlDarreichung.AutoSize = True
        Me.lblAnzahlDarreichung.Location = New System.Drawing.Point(7, 184)
        Me.lblAnzahlDarreichung.Name = "lblAnzahlDarreichung"
        Me.lblAnzahlDarreichung.Size = New System.Drawing.Size(32, 12)
        Me.lblAnzahlDarreichung.TabIndex = 28
        Me.lblAnzahlDarreichung.Text = "Dosis:"
        '
        'lblDarreichung
        '
        Me.lblDarreichung.AutoSize = True
        Me.lblDarreichung.Location = New System.Drawing.Point(157, 161)
        Me.lblDarreichung.Name = "lblDarreichung"
        Me.lblDarreichung.Size = New System.Drawing.Size(18, 12)
        Me.lblDarreichung.TabIndex = 26
        Me.lblDarreichung.Text = "pro"
        '
        'mddDarreichungsformTextbox
        '
        Me.mddDarreichungsformTextbox.BackColor = System.Drawing.Color.White
        Me.mddDarreichungsformTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddDarreichungsformTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddDarreichungsformTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddDarreichungsform", True))
        Me.mddDarreichungsformTextbox.DotBorderDepth = 4
        Me.mddDarreichungsformTextbox.DotBorderGap = 5
        Me.mddDarreichungsformTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddDarreichungsformTextbox.ExtendedState = True
        Me.mddDarreichungsformTextbox.ForeColor = System.Drawing.Color.Black
        Me.mddDarreichungsformTextbox.Location = New System.Drawing.Point(177, 157)
        Me.mddDarreichungsformTextbox.Name = "mddDarreichungsformTextbox"
        Me.mddDarreichungsformTextbox.ShowBorderAlways = True
        Me.mddDarreichungsformTextbox.Size = New System.Drawing.Size(114, 18)
        Me.mddDarreichungsformTextbox.TabIndex = 8
        Me.mddDarreichungsformTextbox.UseEnhancedPasswordChar = False
        '
        'lblRoteListe
        '
        Me.lblRoteListe.AutoSize = True
        Me.lblRoteListe.Location = New System.Drawing.Point(5, 18)
        Me.lblRoteListe.Name = "lblRoteListe"
        Me.lblRoteListe.Size = New System.Drawing.Size(34, 12)
        Me.lblRoteListe.TabIndex = 24
        Me.lblRoteListe.Text = "Suche:"
        '
        'mddGenehmigtDatumTextBox
        '
        Me.mddGenehmigtDatumTextBox.BackColor = System.Drawing.Color.White
        Me.mddGenehmigtDatumTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddGenehmigtDatumTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddGenehmigtDatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddGenehmigtDatum", True))
        Me.mddGenehmigtDatumTextBox.DotBorderDepth = 4
        Me.mddGenehmigtDatumTextBox.DotBorderGap = 5
        Me.mddGenehmigtDatumTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddGenehmigtDatumTextBox.ExtendedState = True
        Me.mddGenehmigtDatumTextBox.ForeColor = System.Drawing.Color.Black
        Me.mddGenehmigtDatumTextBox.Location = New System.Drawing.Point(78, 273)
        Me.mddGenehmigtDatumTextBox.Name = "mddGenehmigtDatumTextBox"
        Me.mddGenehmigtDatumTextBox.ShowBorderAlways = True
        Me.mddGenehmigtDatumTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mddGenehmigtDatumTextBox.TabIndex = 15
        Me.mddGenehmigtDatumTextBox.TabStop = False
        Me.mddGenehmigtDatumTextBox.UseEnhancedPasswordChar = False
        '
        'lblGenehmigAm
        '
        Me.lblGenehmigAm.AutoSize = True
        Me.lblGenehmigAm.Location = New System.Drawing.Point(5, 278)
        Me.lblGenehmigAm.Name = "lblGenehmigAm"
        Me.lblGenehmigAm.Size = New System.Drawing.Size(68, 12)
        Me.lblGenehmigAm.TabIndex = 19
        Me.lblGenehmigAm.Text = "Genehmigt am:"
        '
        'lbluserChangeDate
        '
        Me.lbluserChangeDate.AutoSize = True
        Me.lbluserChangeDate.Location = New System.Drawing.Point(5, 232)
        Me.lbluserChangeDate.Name = "lbluserChangeDate"
        Me.lbluserChangeDate.Size = New System.Drawing.Size(61, 12)
        Me.lbluserChangeDate.TabIndex = 17
        Me.lbluserChangeDate.Text = "Geändert am:"
        '
        'lblUserGenehmigt
        '
        Me.lblUserGenehmigt.AutoSize = True
        Me.lblUserGenehmigt.Location = New System.Drawing.Point(5, 255)
        Me.lblUserGenehmigt.Name = "lblUserGenehmigt"
        Me.lblUserGenehmigt.Size = New System.Drawing.Size(53, 12)
        Me.lblUserGenehmigt.TabIndex = 15
        Me.lblUserGenehmigt.Text = "Genehmigt:"
        '
        'mddUserGenehmigtTextBox
        '
        Me.mddUserGenehmigtTextBox.BackColor = System.Drawing.Color.White
        Me.mddUserGenehmigtTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddUserGenehmigtTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddUserGenehmigtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mdduserGenehmigt", True))
        Me.mddUserGenehmigtTextBox.DotBorderDepth = 4
        Me.mddUserGenehmigtTextBox.DotBorderGap = 5
        Me.mddUserGenehmigtTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddUserGenehmigtTextBox.ExtendedState = True
        Me.mddUserGenehmigtTextBox.ForeColor = System.Drawing.Color.Black
        Me.mddUserGenehmigtTextBox.Location = New System.Drawing.Point(78, 250)
        Me.mddUserGenehmigtTextBox.Name = "mddUserGenehmigtTextBox"
        Me.mddUserGenehmigtTextBox.ShowBorderAlways = True
        Me.mddUserGenehmigtTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mddUserGenehmigtTextBox.TabIndex = 14
        Me.mddUserGenehmigtTextBox.TabStop = False
        Me.mddUserGenehmigtTextBox.UseEnhancedPasswordChar = False
        '
        'lblmddUser
        '
        Me.lblmddUser.AutoSize = True
        Me.lblmddUser.Location = New System.Drawing.Point(6, 207)
        Me.lblmddUser.Name = "lblmddUser"
        Me.lblmddUser.Size = New System.Drawing.Size(53, 12)
        Me.lblmddUser.TabIndex = 13
        Me.lblmddUser.Text = "Mitarbeiter:"
        '
        'mdduserTextBox
        '
        Me.mdduserTextBox.BackColor = System.Drawing.Color.White
        Me.mdduserTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdduserTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdduserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mdduser", True))
        Me.mdduserTextBox.DotBorderDepth = 4
        Me.mdduserTextBox.DotBorderGap = 5
        Me.mdduserTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mdduserTextBox.ExtendedState = True
        Me.mdduserTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdduserTextBox.Location = New System.Drawing.Point(78, 204)
        Me.mdduserTextBox.Name = "mdduserTextBox"
        Me.mdduserTextBox.ShowBorderAlways = True
        Me.mdduserTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mdduserTextBox.TabIndex = 7
        Me.mdduserTextBox.TabStop = False
        Me.mdduserTextBox.UseEnhancedPasswordChar = False
        '
        'lblmdd_mgrid
        '
        Me.lblmdd_mgrid.AutoSize = True
        Me.lblmdd_mgrid.Location = New System.Drawing.Point(6, 137)
        Me.lblmdd_mgrid.Name = "lblmdd_mgrid"
        Me.lblmdd_mgrid.Size = New System.Drawing.Size(61, 12)
        Me.lblmdd_mgrid.TabIndex = 11
        Me.lblmdd_mgrid.Text = "Med.-gruppe:"
        '
        'mdd_mgridComboBox
        '
        Me.mdd_mgridComboBox.AlphaBlendFactorForControlPainting = 100
        Me.mdd_mgridComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.mdd_mgridComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.mdd_mgridComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Byte)
        Me.mdd_mgridComboBox.AutoComplete = True
        Me.mdd_mgridComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.mdd_mgridComboBox.AutoCompleteIsCaseSensitive = True
        Me.mdd_mgridComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.mdd_mgridComboBox.BackColor = System.Drawing.Color.White
        Me.mdd_mgridComboBox.BusyIndicatorText = "Processing..."
        Me.mdd_mgridComboBox.ColumnsToDisplay = Nothing
        Me.mdd_mgridComboBox.ColumnWidths = Nothing
        Me.mdd_mgridComboBox.ComboBoxIsReadOnly = False
        Me.mdd_mgridComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.mdd_mgridComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.mdd_mgridComboBox.CustomComparerImplementor = Nothing
        Me.mdd_mgridComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdd_mgridComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.mdd_mgridComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdd_mgridComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblDauerMedikationenBindingSource, "tblMedikamentengruppe", True))
        Me.mdd_mgridComboBox.DataMember = Nothing
        Me.mdd_mgridComboBox.DataSource = Me.TblMedikamentengruppeBindingSource
        Me.mdd_mgridComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.mdd_mgridComboBox.DesiredFilterColumn = 0
        Me.mdd_mgridComboBox.DisplayMember = "mgrName"
        Me.mdd_mgridComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mdd_mgridComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.mdd_mgridComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.mdd_mgridComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.FullScreenCoverage
        Me.mdd_mgridComboBox.DropStyleIsMultiColumn = False
        Me.mdd_mgridComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.mdd_mgridComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.mdd_mgridComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.mdd_mgridComboBox.FilteringIsON = False
        Me.mdd_mgridComboBox.ForeColor = System.Drawing.Color.Black
        Me.mdd_mgridComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.mdd_mgridComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.mdd_mgridComboBox.HeadersToDisplay = Nothing
        Me.mdd_mgridComboBox.KeepBindingContextInSyncWithParent = False
        Me.mdd_mgridComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.mdd_mgridComboBox.Location = New System.Drawing.Point(78, 133)
        Me.mdd_mgridComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.mdd_mgridComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.mdd_mgridComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.mdd_mgridComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_mgridComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_mgridComboBox.MultiColumnDropListGridLines = True
        Me.mdd_mgridComboBox.MultiColumnDropListHoverSelection = False
        Me.mdd_mgridComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.[Default]
        Me.mdd_mgridComboBox.MultiColumnDropListWindowIsResizable = True
        Me.mdd_mgridComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.mdd_mgridComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.mdd_mgridComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip1")
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.mdd_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.mdd_mgridComboBox.Name = "mdd_mgridComboBox"
        Me.mdd_mgridComboBox.SelectedIndexFromDropList = -1
        Me.mdd_mgridComboBox.ShowBorderAlways = True
        Me.mdd_mgridComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.mdd_mgridComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.mdd_mgridComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.mdd_mgridComboBox.Size = New System.Drawing.Size(213, 19)
        Me.mdd_mgridComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.mdd_mgridComboBox.TabIndex = 6
        Me.mdd_mgridComboBox.TableToLoad = Nothing
        '
        'lblmdd_appID
        '
        Me.lblmdd_appID.AutoSize = True
        Me.lblmdd_appID.Location = New System.Drawing.Point(6, 113)
        Me.lblmdd_appID.Name = "lblmdd_appID"
        Me.lblmdd_appID.Size = New System.Drawing.Size(54, 12)
        Me.lblmdd_appID.TabIndex = 9
        Me.lblmdd_appID.Text = "Applikation:"
        '
        'mdd_appidComboBox
        '
        Me.mdd_appidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.mdd_appidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.mdd_appidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.mdd_appidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Byte)
        Me.mdd_appidComboBox.AutoComplete = True
        Me.mdd_appidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.mdd_appidComboBox.AutoCompleteIsCaseSensitive = True
        Me.mdd_appidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.mdd_appidComboBox.BackColor = System.Drawing.Color.White
        Me.mdd_appidComboBox.BusyIndicatorText = "Processing..."
        Me.mdd_appidComboBox.ColumnsToDisplay = Nothing
        Me.mdd_appidComboBox.ColumnWidths = Nothing
        Me.mdd_appidComboBox.ComboBoxIsReadOnly = False
        Me.mdd_appidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.mdd_appidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.mdd_appidComboBox.CustomComparerImplementor = Nothing
        Me.mdd_appidComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdd_appidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.mdd_appidComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdd_appidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblDauerMedikationenBindingSource, "tblApplikationen", True))
        Me.mdd_appidComboBox.DataMember = Nothing
        Me.mdd_appidComboBox.DataSource = Me.TblApplikationenBindingSource
        Me.mdd_appidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.mdd_appidComboBox.DesiredFilterColumn = 0
        Me.mdd_appidComboBox.DisplayMember = "appname"
        Me.mdd_appidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mdd_appidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.mdd_appidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.mdd_appidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.FullScreenCoverage
        Me.mdd_appidComboBox.DropStyleIsMultiColumn = False
        Me.mdd_appidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.mdd_appidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.mdd_appidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.mdd_appidComboBox.FilteringIsON = False
        Me.mdd_appidComboBox.ForeColor = System.Drawing.Color.Black
        Me.mdd_appidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.mdd_appidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.mdd_appidComboBox.HeadersToDisplay = Nothing
        Me.mdd_appidComboBox.KeepBindingContextInSyncWithParent = False
        Me.mdd_appidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.mdd_appidComboBox.Location = New System.Drawing.Point(78, 109)
        Me.mdd_appidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.mdd_appidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.mdd_appidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.mdd_appidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_appidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_appidComboBox.MultiColumnDropListGridLines = True
        Me.mdd_appidComboBox.MultiColumnDropListHoverSelection = False
        Me.mdd_appidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.[Default]
        Me.mdd_appidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.mdd_appidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.mdd_appidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.mdd_appidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip2")
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.mdd_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.mdd_appidComboBox.Name = "mdd_appidComboBox"
        Me.mdd_appidComboBox.SelectedIndexFromDropList = -1
        Me.mdd_appidComboBox.ShowBorderAlways = True
        Me.mdd_appidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.mdd_appidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.mdd_appidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.mdd_appidComboBox.Size = New System.Drawing.Size(213, 19)
        Me.mdd_appidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.mdd_appidComboBox.TabIndex = 5
        Me.mdd_appidComboBox.TableToLoad = Nothing
        '
        'lblmddDosis
        '
        Me.lblmddDosis.AutoSize = True
        Me.lblmddDosis.Location = New System.Drawing.Point(6, 161)
        Me.lblmddDosis.Name = "lblmddDosis"
        Me.lblmddDosis.Size = New System.Drawing.Size(65, 12)
        Me.lblmddDosis.TabIndex = 7
        Me.lblmddDosis.Text = "Konzentration:"
        '
        'mddDosisTextBox
        '
        Me.mddDosisTextBox.BackColor = System.Drawing.Color.White
        Me.mddDosisTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddDosisTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddDosisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddDosis", True))
        Me.mddDosisTextBox.DotBorderDepth = 4
        Me.mddDosisTextBox.DotBorderGap = 5
        Me.mddDosisTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddDosisTextBox.ExtendedState = True
        Me.mddDosisTextBox.ForeColor = System.Drawing.Color.Black
        Me.mddDosisTextBox.Location = New System.Drawing.Point(78, 157)
        Me.mddDosisTextBox.Name = "mddDosisTextBox"
        Me.mddDosisTextBox.ShowBorderAlways = True
        Me.mddDosisTextBox.Size = New System.Drawing.Size(59, 18)
        Me.mddDosisTextBox.TabIndex = 7
        Me.mddDosisTextBox.UseEnhancedPasswordChar = False
        '
        'lblmddGeneric
        '
        Me.lblmddGeneric.AutoSize = True
        Me.lblmddGeneric.Location = New System.Drawing.Point(7, 65)
        Me.lblmddGeneric.Name = "lblmddGeneric"
        Me.lblmddGeneric.Size = New System.Drawing.Size(46, 12)
        Me.lblmddGeneric.TabIndex = 5
        Me.lblmddGeneric.Text = "Wirkstoff:"
        '
        'mddGenericTextBox
        '
        Me.mddGenericTextBox.BackColor = System.Drawing.Color.White
        Me.mddGenericTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddGenericTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddGenericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddGeneric", True))
        Me.mddGenericTextBox.DotBorderDepth = 4
        Me.mddGenericTextBox.DotBorderGap = 5
        Me.mddGenericTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddGenericTextBox.ExtendedState = True
        Me.mddGenericTextBox.ForeColor = System.Drawing.Color.Black
        Me.mddGenericTextBox.Location = New System.Drawing.Point(78, 62)
        Me.mddGenericTextBox.Name = "mddGenericTextBox"
        Me.mddGenericTextBox.ShowBorderAlways = True
        Me.mddGenericTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mddGenericTextBox.TabIndex = 2
        Me.mddGenericTextBox.UseEnhancedPasswordChar = False
        '
        'lblmdd_indID
        '
        Me.lblmdd_indID.AutoSize = True
        Me.lblmdd_indID.Location = New System.Drawing.Point(6, 89)
        Me.lblmdd_indID.Name = "lblmdd_indID"
        Me.lblmdd_indID.Size = New System.Drawing.Size(48, 12)
        Me.lblmdd_indID.TabIndex = 3
        Me.lblmdd_indID.Text = "Indikation:"
        '
        'lblmddMedikament
        '
        Me.lblmddMedikament.AutoSize = True
        Me.lblmddMedikament.Location = New System.Drawing.Point(6, 43)
        Me.lblmddMedikament.Name = "lblmddMedikament"
        Me.lblmddMedikament.Size = New System.Drawing.Size(60, 12)
        Me.lblmddMedikament.TabIndex = 2
        Me.lblmddMedikament.Text = "Medikament:"
        '
        'mddNameTextBox
        '
        Me.mddNameTextBox.BackColor = System.Drawing.Color.White
        Me.mddNameTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mddNameTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mddNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddName", True))
        Me.mddNameTextBox.DotBorderDepth = 4
        Me.mddNameTextBox.DotBorderGap = 5
        Me.mddNameTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.mddNameTextBox.ExtendedState = True
        Me.mddNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.mddNameTextBox.Location = New System.Drawing.Point(78, 39)
        Me.mddNameTextBox.Name = "mddNameTextBox"
        Me.mddNameTextBox.ShowBorderAlways = True
        Me.mddNameTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mddNameTextBox.TabIndex = 1
        Me.mddNameTextBox.UseEnhancedPasswordChar = False
        '
        'mdd_indidComboBox
        '
        Me.mdd_indidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.mdd_indidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.mdd_indidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.mdd_indidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Byte)
        Me.mdd_indidComboBox.AutoComplete = True
        Me.mdd_indidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.mdd_indidComboBox.AutoCompleteIsCaseSensitive = True
        Me.mdd_indidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.mdd_indidComboBox.BackColor = System.Drawing.Color.White
        Me.mdd_indidComboBox.BusyIndicatorText = "Processing..."
        Me.mdd_indidComboBox.ColumnsToDisplay = Nothing
        Me.mdd_indidComboBox.ColumnWidths = Nothing
        Me.mdd_indidComboBox.ComboBoxIsReadOnly = False
        Me.mdd_indidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.mdd_indidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.mdd_indidComboBox.CustomComparerImplementor = Nothing
        Me.mdd_indidComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdd_indidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.mdd_indidComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdd_indidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblDauerMedikationenBindingSource, "tblIndikationen", True))
        Me.mdd_indidComboBox.DataMember = Nothing
        Me.mdd_indidComboBox.DataSource = Me.TblIndikationenBindingSource
        Me.mdd_indidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.mdd_indidComboBox.DesiredFilterColumn = 0
        Me.mdd_indidComboBox.DisplayMember = "indname"
        Me.mdd_indidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mdd_indidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.mdd_indidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.mdd_indidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.FullScreenCoverage
        Me.mdd_indidComboBox.DropStyleIsMultiColumn = False
        Me.mdd_indidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.mdd_indidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.mdd_indidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.mdd_indidComboBox.FilteringIsON = False
        Me.mdd_indidComboBox.ForeColor = System.Drawing.Color.Black
        Me.mdd_indidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.mdd_indidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.mdd_indidComboBox.HeadersToDisplay = Nothing
        Me.mdd_indidComboBox.KeepBindingContextInSyncWithParent = False
        Me.mdd_indidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.mdd_indidComboBox.Location = New System.Drawing.Point(78, 85)
        Me.mdd_indidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.mdd_indidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.mdd_indidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.mdd_indidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdd_indidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.mdd_indidComboBox.MultiColumnDropListGridLines = True
        Me.mdd_indidComboBox.MultiColumnDropListHoverSelection = False
        Me.mdd_indidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.[Default]
        Me.mdd_indidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.mdd_indidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.mdd_indidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.mdd_indidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = CType(Nothing, String)
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.mdd_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.mdd_indidComboBox.Name = "mdd_indidComboBox"
        Me.mdd_indidComboBox.SelectedIndexFromDropList = -1
        Me.mdd_indidComboBox.ShowBorderAlways = True
        Me.mdd_indidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.mdd_indidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.mdd_indidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.mdd_indidComboBox.Size = New System.Drawing.Size(213, 19)
        Me.mdd_indidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.mdd_indidComboBox.TabIndex = 4
        Me.mdd_indidComboBox.TableToLoad = Nothing
        '
        'gbAnlassAenderung
        '
        Me.gbAnlassAenderung.Controls.Add(Me.BinaryExtendedText12)
        Me.gbAnlassAenderung.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAnlassAenderung.ForeColor = System.Drawing.Color.Black
        Me.gbAnlassAenderung.Location = New System.Drawing.Point(629, 187)
        Me.gbAnlassAenderung.Name = "gbAnlassAenderung"
        Me.gbAnlassAenderung.Size = New System.Drawing.Size(305, 143)
        Me.gbAnlassAenderung.TabIndex = 6
        Me.gbAnlassAenderung.TabStop = False
        Me.gbAnlassAenderung.Text = "Bei Änderung: Anlass der Änderung"
        '
        'BinaryExtendedText12
        '
        Me.BinaryExtendedText12.BackColor = System.Drawing.Color.Cornsilk
        Me.BinaryExtendedText12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BinaryExtendedText12.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BinaryExtendedText12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddAnlassAenderung", True))
        Me.BinaryExtendedText12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BinaryExtendedText12.DotBorderDepth = 4
        Me.BinaryExtendedText12.DotBorderGap = 5
        Me.BinaryExtendedText12.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.BinaryExtendedText12.ExtendedState = True
        Me.BinaryExtendedText12.Location = New System.Drawing.Point(3, 14)
        Me.BinaryExtendedText12.MaxLength = 0
        Me.BinaryExtendedText12.Multiline = True
        Me.BinaryExtendedText12.Name = "BinaryExtendedText12"
        Me.BinaryExtendedText12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BinaryExtendedText12.ShowBorderAlways = True
        Me.BinaryExtendedText12.Size = New System.Drawing.Size(299, 126)
        Me.BinaryExtendedText12.TabIndex = 1
        Me.BinaryExtendedText12.UseEnhancedPasswordChar = False
        '
        'gbHinweis
        '
        Me.gbHinweis.Controls.Add(Me.BinaryExtendedText11)
        Me.gbHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbHinweis.ForeColor = System.Drawing.Color.Black
        Me.gbHinweis.Location = New System.Drawing.Point(628, 1)
        Me.gbHinweis.Name = "gbHinweis"
        Me.gbHinweis.Size = New System.Drawing.Size(305, 59)
        Me.gbHinweis.TabIndex = 4
        Me.gbHinweis.TabStop = False
        Me.gbHinweis.Text = "Hinweis an Patienten(max.  150  Zeichen)"
        '
        'BinaryExtendedText11
        '
        Me.BinaryExtendedText11.BackColor = System.Drawing.Color.Cornsilk
        Me.BinaryExtendedText11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BinaryExtendedText11.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BinaryExtendedText11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddHinweis", True))
        Me.BinaryExtendedText11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BinaryExtendedText11.DotBorderDepth = 4
        Me.BinaryExtendedText11.DotBorderGap = 5
        Me.BinaryExtendedText11.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.BinaryExtendedText11.ExtendedState = True
        Me.BinaryExtendedText11.Location = New System.Drawing.Point(3, 14)
        Me.BinaryExtendedText11.MaxLength = 150
        Me.BinaryExtendedText11.Multiline = True
        Me.BinaryExtendedText11.Name = "BinaryExtendedText11"
        Me.BinaryExtendedText11.ShowBorderAlways = True
        Me.BinaryExtendedText11.Size = New System.Drawing.Size(299, 42)
        Me.BinaryExtendedText11.TabIndex = 1
        Me.BinaryExtendedText11.UseEnhancedPasswordChar = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BinaryExtendedText10)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(628, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(305, 116)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bemerkung"
        '
        'BinaryExtendedText10
        '
        Me.BinaryExtendedText10.BackColor = System.Drawing.Color.Cornsilk
        Me.BinaryExtendedText10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BinaryExtendedText10.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BinaryExtendedText10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDauerMedikationenBindingSource, "mddBemerkung", True))
        Me.BinaryExtendedText10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BinaryExtendedText10.DotBorderDepth = 4
        Me.BinaryExtendedText10.DotBorderGap = 5
        Me.BinaryExtendedText10.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NeverDraw
        Me.BinaryExtendedText10.ExtendedState = True
        Me.BinaryExtendedText10.Location = New System.Drawing.Point(3, 14)
        Me.BinaryExtendedText10.MaxLength = 0
        Me.BinaryExtendedText10.Multiline = True
        Me.BinaryExtendedText10.Name = "BinaryExtendedText10"
        Me.BinaryExtendedText10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BinaryExtendedText10.ShowBorderAlways = True
        Me.BinaryExtendedText10.Size = New System.Drawing.Size(299, 99)
        Me.BinaryExtendedText10.TabIndex = 1
        Me.BinaryExtendedText10.UseEnhancedPasswordChar = False
        '
        'tabVerlaufMedikament
        '
        Me.tabVerlaufMedikament.BackColor = System.Drawing.SystemColors.Control
        Me.tabVerlaufMedikament.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabVerlaufMedikament.Controls.Add(Me.UcDauermedikationVerlauf)
        Me.tabVerlaufMedikament.CustomEndColor = System.Drawing.Color.Empty
        Me.tabVerlaufMedikament.CustomStartColor = System.Drawing.Color.Empty
        Me.tabVerlaufMedikament.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabVerlaufMedikament.IsBackgroundTransparant = False
        Me.tabVerlaufMedikament.Name = "tabVerlaufMedikament"
        Me.tabVerlaufMedikament.Size = New System.Drawing.Size(937, 618)
        Me.tabVerlaufMedikament.TabIndex = 1
        Me.tabVerlaufMedikament.TabPageContentIsDirty = False
        Me.tabVerlaufMedikament.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabVerlaufMedikament.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabVerlaufMedikament.Text = "Verlauf Medikament"
        Me.tabVerlaufMedikament.ToolTipText = ""
        '
        'UcDauermedikationVerlauf
        '
        Me.UcDauermedikationVerlauf.AutoScroll = True
        Me.UcDauermedikationVerlauf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcDauermedikationVerlauf.ForeColor = System.Drawing.Color.Black
        Me.UcDauermedikationVerlauf.Location = New System.Drawing.Point(0, 0)
        Me.UcDauermedikationVerlauf.Name = "UcDauermedikationVerlauf"
        Me.UcDauermedikationVerlauf.Size = New System.Drawing.Size(937, 618)
        Me.UcDauermedikationVerlauf.TabIndex = 0
        Me.UcDauermedikationVerlauf.VerlaufListe = Nothing
        '
        'TabDauermedVerlaufOptionen
        '
        Me.TabDauermedVerlaufOptionen.BackColor = System.Drawing.SystemColors.Control
        Me.TabDauermedVerlaufOptionen.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.TabDauermedVerlaufOptionen.Controls.Add(Me.Uc_DauerMedikationsOptionen1)
        Me.TabDauermedVerlaufOptionen.CustomEndColor = System.Drawing.Color.Empty
        Me.TabDauermedVerlaufOptionen.CustomStartColor = System.Drawing.Color.Empty
        Me.TabDauermedVerlaufOptionen.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDauermedVerlaufOptionen.IsBackgroundTransparant = False
        Me.TabDauermedVerlaufOptionen.Name = "TabDauermedVerlaufOptionen"
        Me.TabDauermedVerlaufOptionen.Size = New System.Drawing.Size(937, 618)
        Me.TabDauermedVerlaufOptionen.TabIndex = 2
        Me.TabDauermedVerlaufOptionen.TabPageContentIsDirty = False
        Me.TabDauermedVerlaufOptionen.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabDauermedVerlaufOptionen.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabDauermedVerlaufOptionen.Text = "Optionen"
        Me.TabDauermedVerlaufOptionen.ToolTipText = ""
        '
        'Uc_DauerMedikationsOptionen1
        '
        Me.Uc_DauerMedikationsOptionen1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_DauerMedikationsOptionen1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_DauerMedikationsOptionen1.Name = "Uc_DauerMedikationsOptionen1"
        Me.Uc_DauerMedikationsOptionen1.patid = 0
        Me.Uc_DauerMedikationsOptionen1.Size = New System.Drawing.Size(937, 618)
        Me.Uc_DauerMedikationsOptionen1.TabIndex = 0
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        'btnHistory
        '
        Me.btnHistory.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnHistory.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.btnHistory.ForeColor = System.Drawing.Color.Black
        Me.btnHistory.Image = My.Resources.Resources.document_lock
        Me.btnHistory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHistory.Name = "btnHistory"
        Me.btnHistory.Size = New System.Drawing.Size(107, 22)
        Me.btnHistory.Text = "Medikationsverlauf"
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.Printer
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPrint.Text = "Drucken"
        '
        'TblDauerMedikationenBindingNavigator
        '
        Me.TblDauerMedikationenBindingNavigator.AddNewItem = Nothing
        Me.TblDauerMedikationenBindingNavigator.AutoSize = False
        Me.TblDauerMedikationenBindingNavigator.BindingSource = Me.TblDauerMedikationenBindingSource
        Me.TblDauerMedikationenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblDauerMedikationenBindingNavigator.DeleteItem = Nothing
        Me.TblDauerMedikationenBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblDauerMedikationenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.btnHistory, Me.ToolStripButtonPrint, Me.tsbAlleGenehmigen})
        Me.TblDauerMedikationenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblDauerMedikationenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblDauerMedikationenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblDauerMedikationenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblDauerMedikationenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblDauerMedikationenBindingNavigator.Name = "TblDauerMedikationenBindingNavigator"
        Me.TblDauerMedikationenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblDauerMedikationenBindingNavigator.Size = New System.Drawing.Size(942, 25)
        Me.TblDauerMedikationenBindingNavigator.TabIndex = 1
        Me.TblDauerMedikationenBindingNavigator.Text = "BindingNavigator1"
        '
        'tsbAlleGenehmigen
        '
        Me.tsbAlleGenehmigen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbAlleGenehmigen.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsbAlleGenehmigen.Image = CType(resources.GetObject("tsbAlleGenehmigen.Image"), System.Drawing.Image)
        Me.tsbAlleGenehmigen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlleGenehmigen.Name = "tsbAlleGenehmigen"
        Me.tsbAlleGenehmigen.Size = New System.Drawing.Size(92, 22)
        Me.tsbAlleGenehmigen.Text = "Alle genehmigen"
        '
        'uc_Dauermedikation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 10.0!)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.bTabDauerMedikation)
        Me.Controls.Add(Me.TblDauerMedikationenBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "uc_Dauermedikation"
        Me.Size = New System.Drawing.Size(952, 679)
        CType(Me.TblDauerMedikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDauerMedikationenZeitplanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDauerMedikationenZeitplanDosisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRoteListeLightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bTabDauerMedikation.ResumeLayout(False)
        Me.tabAktuell.ResumeLayout(False)
        Me.tabAktuell.PerformLayout()
        CType(Me.dgvDauerMedikationen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbZeitenDosis.ResumeLayout(False)
        CType(Me.dgvZeitDosis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAllgemein.ResumeLayout(False)
        Me.gbAllgemein.PerformLayout()
        Me.gbAnlassAenderung.ResumeLayout(False)
        Me.gbAnlassAenderung.PerformLayout()
        Me.gbHinweis.ResumeLayout(False)
        Me.gbHinweis.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tabVerlaufMedikament.ResumeLayout(False)
        Me.TabDauermedVerlaufOptionen.ResumeLayout(False)
        CType(Me.TblDauerMedikationenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblDauerMedikationenBindingNavigator.ResumeLayout(False)
        Me.TblDauerMedikationenBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
