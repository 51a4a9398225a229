Partial Class uc_Patient
    Inherits dradedor.uc_detail

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_Patient))
        Me.Pat_kstidLabel = New System.Windows.Forms.Label()
        Me.Pat_gkvidLabel = New System.Windows.Forms.Label()
        Me.TblPatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbKK = New System.Windows.Forms.GroupBox()
        Me.bcpatIsPrivatPatient = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.lblAbgerechnetAm = New System.Windows.Forms.Label()
        Me.dtppatAbgerechnetAm = New System.Windows.Forms.DateTimePicker()
        Me.BinaryCheckBox1 = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.cbKKNummer = New System.Windows.Forms.ComboBox()
        Me.TblKrankenkassenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblKKNummer = New System.Windows.Forms.Label()
        Me.lblVersichertennummer = New System.Windows.Forms.Label()
        Me.VersichertenNummerTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.bcbZuzahlungsbefreit = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.Pat_kstidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblKassenStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pat_gkvidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.gbMitarbeiter = New System.Windows.Forms.GroupBox()
        Me.cbPatZuListen = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.cgSterbeOrt = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbGrundLetzteEinweisung = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblGrundLetzteEinweisungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.patMigration = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.pat_vmaidVV = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblVollmachtartenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.pat_mvaidPV = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblVollmachtartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbpatAktiv = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.cbSterbeort = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblSterbeortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblSterbeort = New System.Windows.Forms.Label()
        Me.dtpSterbedatum = New System.Windows.Forms.DateTimePicker()
        Me.lblSterbedatum = New System.Windows.Forms.Label()
        Me.PatErstkontaktDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PatGeburtstagDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblErstKontaktAm = New System.Windows.Forms.Label()
        Me.PatNummerLabel = New System.Windows.Forms.Label()
        Me.PatNummerTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PatGeburtstagLabel = New System.Windows.Forms.Label()
        Me.pbGeschlecht = New System.Windows.Forms.PictureBox()
        Me.radioGeschlechtM = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.radioGeschlechtW = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.UcPersonSmall = New dradedor.uc_person_small()
        Me.bTabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip()
        Me.tabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.UcRTFTextBox1 = New ucRTFTextBox()
        Me.lblVerordnendeInstanz = New System.Windows.Forms.Label()
        Me.pat_vinid = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblVerordnendeInstantenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbSterbeangaben = New System.Windows.Forms.GroupBox()
        Me.patSterbeAngabenTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.gbSterbekommentar = New System.Windows.Forms.GroupBox()
        Me.TextBoxpatSterbekommentar = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Ucpersonsmall_momentan = New dradedor.uc_person_small()
        Me.gbBemerkungen = New System.Windows.Forms.GroupBox()
        Me.PatKommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.tabAdresse = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.ucTabPerson = New dradedor.uc_person()
        Me.tabMediData = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.UcMedidata = New dradedor.Uc_Medidata()
        Me.gbAllergien = New System.Windows.Forms.GroupBox()
        Me.patAllergienTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.BinaryPointTip1 = New Binarymission.WinFormControls.BinaryPointTip(Me.components)
        CType(Me.TblPatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKK.SuspendLayout()
        CType(Me.TblKrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblKassenStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMitarbeiter.SuspendLayout()
        CType(Me.TblGrundLetzteEinweisungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVollmachtartenBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVollmachtartenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSterbeortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGeschlecht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bTabPatient.SuspendLayout()
        Me.tabPatient.SuspendLayout()
        CType(Me.TblVerordnendeInstantenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSterbeangaben.SuspendLayout()
        Me.gbSterbekommentar.SuspendLayout()
        Me.gbBemerkungen.SuspendLayout()
        Me.tabAdresse.SuspendLayout()
        Me.tabMediData.SuspendLayout()
        Me.gbAllergien.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pat_kstidLabel
        '
        Me.Pat_kstidLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_kstidLabel.Location = New System.Drawing.Point(4, 94)
        Me.Pat_kstidLabel.Name = "Pat_kstidLabel"
        Me.Pat_kstidLabel.Size = New System.Drawing.Size(79, 13)
        Me.Pat_kstidLabel.TabIndex = 15
        Me.Pat_kstidLabel.Text = "Mitgliedsstatus:"
        '
        'Pat_gkvidLabel
        '
        Me.Pat_gkvidLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_gkvidLabel.Location = New System.Drawing.Point(4, 29)
        Me.Pat_gkvidLabel.Name = "Pat_gkvidLabel"
        Me.Pat_gkvidLabel.Size = New System.Drawing.Size(72, 13)
        Me.Pat_gkvidLabel.TabIndex = 13
        Me.Pat_gkvidLabel.Text = "Bezeichnung:"
        '
        'TblPatientenBindingSource
        '
        Me.TblPatientenBindingSource.DataSource = GetType(dradedor.tblPatienten)
        '
        'gbKK
        '
        Me.gbKK.Controls.Add(Me.bcpatIsPrivatPatient)
        Me.gbKK.Controls.Add(Me.lblAbgerechnetAm)
        Me.gbKK.Controls.Add(Me.dtppatAbgerechnetAm)
        Me.gbKK.Controls.Add(Me.BinaryCheckBox1)
        Me.gbKK.Controls.Add(Me.cbKKNummer)
        Me.gbKK.Controls.Add(Me.lblKKNummer)
        Me.gbKK.Controls.Add(Me.lblVersichertennummer)
        Me.gbKK.Controls.Add(Me.VersichertenNummerTextBox)
        Me.gbKK.Controls.Add(Me.bcbZuzahlungsbefreit)
        Me.gbKK.Controls.Add(Me.Pat_kstidLabel)
        Me.gbKK.Controls.Add(Me.Pat_kstidComboBox)
        Me.gbKK.Controls.Add(Me.Pat_gkvidComboBox)
        Me.gbKK.Controls.Add(Me.Pat_gkvidLabel)
        Me.gbKK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!)
        Me.gbKK.Location = New System.Drawing.Point(3, 164)
        Me.gbKK.Name = "gbKK"
        Me.gbKK.Size = New System.Drawing.Size(443, 139)
        Me.gbKK.TabIndex = 1
        Me.gbKK.TabStop = False
        Me.gbKK.Text = "Krankenkasse"
        '
        'bcpatIsPrivatPatient
        '
        Me.bcpatIsPrivatPatient.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcpatIsPrivatPatient.CustomBackColor = System.Drawing.SystemColors.Window
        Me.bcpatIsPrivatPatient.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblPatientenBindingSource, "patIsPrivatPatient", True))
        Me.bcpatIsPrivatPatient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcpatIsPrivatPatient.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcpatIsPrivatPatient.Location = New System.Drawing.Point(369, 69)
        Me.bcpatIsPrivatPatient.Margin = New System.Windows.Forms.Padding(0)
        Me.bcpatIsPrivatPatient.Name = "bcpatIsPrivatPatient"
        Me.bcpatIsPrivatPatient.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.bcpatIsPrivatPatient.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.bcpatIsPrivatPatient.Size = New System.Drawing.Size(56, 18)
        Me.bcpatIsPrivatPatient.TabIndex = 25
        Me.bcpatIsPrivatPatient.Text = "privat"
        Me.bcpatIsPrivatPatient.UseVisualStyleBackColor = True
        '
        'lblAbgerechnetAm
        '
        Me.lblAbgerechnetAm.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbgerechnetAm.Location = New System.Drawing.Point(236, 114)
        Me.lblAbgerechnetAm.Name = "lblAbgerechnetAm"
        Me.lblAbgerechnetAm.Size = New System.Drawing.Size(31, 15)
        Me.lblAbgerechnetAm.TabIndex = 24
        Me.lblAbgerechnetAm.Text = "am:"
        '
        'dtppatAbgerechnetAm
        '
        Me.dtppatAbgerechnetAm.Checked = False
        Me.dtppatAbgerechnetAm.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPatientenBindingSource, "patAbgerechnetAm", True))
        Me.dtppatAbgerechnetAm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtppatAbgerechnetAm.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtppatAbgerechnetAm.Location = New System.Drawing.Point(268, 112)
        Me.dtppatAbgerechnetAm.Name = "dtppatAbgerechnetAm"
        Me.dtppatAbgerechnetAm.ShowCheckBox = True
        Me.dtppatAbgerechnetAm.Size = New System.Drawing.Size(157, 20)
        Me.dtppatAbgerechnetAm.TabIndex = 23
        '
        'BinaryCheckBox1
        '
        Me.BinaryCheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BinaryCheckBox1.CustomBackColor = System.Drawing.SystemColors.Window
        Me.BinaryCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblPatientenBindingSource, "patAbgerechnet", True))
        Me.BinaryCheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BinaryCheckBox1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinaryCheckBox1.Location = New System.Drawing.Point(157, 112)
        Me.BinaryCheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.BinaryCheckBox1.Name = "BinaryCheckBox1"
        Me.BinaryCheckBox1.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.BinaryCheckBox1.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.BinaryCheckBox1.Size = New System.Drawing.Size(76, 18)
        Me.BinaryCheckBox1.TabIndex = 22
        Me.BinaryCheckBox1.Text = "abgerechnet"
        Me.BinaryCheckBox1.UseVisualStyleBackColor = True
        '
        'cbKKNummer
        '
        Me.cbKKNummer.DataSource = Me.TblKrankenkassenBindingSource
        Me.cbKKNummer.DisplayMember = "gkvBetriebsNummer"
        Me.cbKKNummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbKKNummer.Enabled = False
        Me.cbKKNummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbKKNummer.FormattingEnabled = True
        Me.cbKKNummer.Location = New System.Drawing.Point(133, 43)
        Me.cbKKNummer.Name = "cbKKNummer"
        Me.cbKKNummer.Size = New System.Drawing.Size(293, 21)
        Me.cbKKNummer.TabIndex = 21
        '
        'TblKrankenkassenBindingSource
        '
        Me.TblKrankenkassenBindingSource.DataSource = GetType(dradedor.tblKrankenkassen)
        '
        'lblKKNummer
        '
        Me.lblKKNummer.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKKNummer.Location = New System.Drawing.Point(6, 50)
        Me.lblKKNummer.Name = "lblKKNummer"
        Me.lblKKNummer.Size = New System.Drawing.Size(69, 15)
        Me.lblKKNummer.TabIndex = 20
        Me.lblKKNummer.Text = "Nr. der KK:"
        '
        'lblVersichertennummer
        '
        Me.lblVersichertennummer.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersichertennummer.Location = New System.Drawing.Point(7, 73)
        Me.lblVersichertennummer.Name = "lblVersichertennummer"
        Me.lblVersichertennummer.Size = New System.Drawing.Size(69, 15)
        Me.lblVersichertennummer.TabIndex = 18
        Me.lblVersichertennummer.Text = "Vers-Nr.:"
        '
        'VersichertenNummerTextBox
        '
        Me.VersichertenNummerTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VersichertenNummerTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.VersichertenNummerTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.VersichertenNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientenBindingSource, "patVersichertennummer", True))
        Me.VersichertenNummerTextBox.DotBorderDepth = 4
        Me.VersichertenNummerTextBox.DotBorderGap = 5
        Me.VersichertenNummerTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.VersichertenNummerTextBox.ExtendedState = True
        Me.VersichertenNummerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersichertenNummerTextBox.Location = New System.Drawing.Point(132, 67)
        Me.VersichertenNummerTextBox.Name = "VersichertenNummerTextBox"
        Me.VersichertenNummerTextBox.ShowBorderAlways = True
        Me.VersichertenNummerTextBox.Size = New System.Drawing.Size(234, 20)
        Me.VersichertenNummerTextBox.TabIndex = 1
        Me.VersichertenNummerTextBox.UseEnhancedPasswordChar = False
        '
        'bcbZuzahlungsbefreit
        '
        Me.bcbZuzahlungsbefreit.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcbZuzahlungsbefreit.CustomBackColor = System.Drawing.SystemColors.Window
        Me.bcbZuzahlungsbefreit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblPatientenBindingSource, "patZuzahlungsBefreit", True))
        Me.bcbZuzahlungsbefreit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcbZuzahlungsbefreit.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcbZuzahlungsbefreit.Location = New System.Drawing.Point(2, 112)
        Me.bcbZuzahlungsbefreit.Margin = New System.Windows.Forms.Padding(0)
        Me.bcbZuzahlungsbefreit.Name = "bcbZuzahlungsbefreit"
        Me.bcbZuzahlungsbefreit.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbZuzahlungsbefreit.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbZuzahlungsbefreit.Size = New System.Drawing.Size(140, 18)
        Me.bcbZuzahlungsbefreit.TabIndex = 16
        Me.bcbZuzahlungsbefreit.Text = "zuzahlungsbefreit"
        Me.bcbZuzahlungsbefreit.UseVisualStyleBackColor = True
        '
        'Pat_kstidComboBox
        '
        Me.Pat_kstidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.Pat_kstidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.Pat_kstidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.Pat_kstidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.Pat_kstidComboBox.AutoComplete = True
        Me.Pat_kstidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.Pat_kstidComboBox.AutoCompleteIsCaseSensitive = True
        Me.Pat_kstidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Pat_kstidComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Pat_kstidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.Pat_kstidComboBox.BusyIndicatorText = "Processing..."
        Me.Pat_kstidComboBox.ColumnsToDisplay = Nothing
        Me.Pat_kstidComboBox.ColumnWidths = Nothing
        Me.Pat_kstidComboBox.ComboBoxIsReadOnly = False
        Me.Pat_kstidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.Pat_kstidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.Pat_kstidComboBox.CustomComparerImplementor = Nothing
        Me.Pat_kstidComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.Pat_kstidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.Pat_kstidComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.Pat_kstidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblPatientenBindingSource, "pat_kstid", True))
        Me.Pat_kstidComboBox.DataMember = Nothing
        Me.Pat_kstidComboBox.DataSource = Me.TblKassenStatusBindingSource
        Me.Pat_kstidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.Pat_kstidComboBox.DesiredFilterColumn = Nothing
        Me.Pat_kstidComboBox.DisplayMember = "kstStatus"
        Me.Pat_kstidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Pat_kstidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.Pat_kstidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.Pat_kstidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.Pat_kstidComboBox.DropStyleIsMultiColumn = False
        Me.Pat_kstidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.Pat_kstidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.Pat_kstidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.Pat_kstidComboBox.FilteringIsON = False
        Me.Pat_kstidComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_kstidComboBox.FormattingEnabled = True
        Me.Pat_kstidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.Pat_kstidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.Pat_kstidComboBox.HeadersToDisplay = Nothing
        Me.Pat_kstidComboBox.KeepBindingContextInSyncWithParent = False
        Me.Pat_kstidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.Pat_kstidComboBox.Location = New System.Drawing.Point(132, 89)
        Me.Pat_kstidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.Pat_kstidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.Pat_kstidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.Pat_kstidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_kstidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.Pat_kstidComboBox.MultiColumnDropListGridLines = True
        Me.Pat_kstidComboBox.MultiColumnDropListHoverSelection = False
        Me.Pat_kstidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.Pat_kstidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.Pat_kstidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.Pat_kstidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.Pat_kstidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.Pat_kstidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.Pat_kstidComboBox.Name = "Pat_kstidComboBox"
        Me.Pat_kstidComboBox.SelectedIndexFromDropList = -1
        Me.Pat_kstidComboBox.ShowBorderAlways = True
        Me.Pat_kstidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.Pat_kstidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.Pat_kstidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.Pat_kstidComboBox.Size = New System.Drawing.Size(294, 21)
        Me.Pat_kstidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.Pat_kstidComboBox.TabIndex = 2
        Me.Pat_kstidComboBox.TableToLoad = Nothing
        Me.Pat_kstidComboBox.ValueMember = "kstid"
        '
        'TblKassenStatusBindingSource
        '
        Me.TblKassenStatusBindingSource.DataSource = GetType(dradedor.tblKassenStatus)
        '
        'Pat_gkvidComboBox
        '
        Me.Pat_gkvidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.Pat_gkvidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.Pat_gkvidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.Pat_gkvidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.Pat_gkvidComboBox.AutoComplete = True
        Me.Pat_gkvidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.Pat_gkvidComboBox.AutoCompleteIsCaseSensitive = True
        Me.Pat_gkvidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Pat_gkvidComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Pat_gkvidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.Pat_gkvidComboBox.BusyIndicatorText = "Processing..."
        Me.Pat_gkvidComboBox.ColumnsToDisplay = Nothing
        Me.Pat_gkvidComboBox.ColumnWidths = Nothing
        Me.Pat_gkvidComboBox.ComboBoxIsReadOnly = False
        Me.Pat_gkvidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.Pat_gkvidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.Pat_gkvidComboBox.CustomComparerImplementor = Nothing
        Me.Pat_gkvidComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.Pat_gkvidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(200, 0)
        Me.Pat_gkvidComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.Pat_gkvidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblPatientenBindingSource, "pat_gkvid", True))
        Me.Pat_gkvidComboBox.DataMember = Nothing
        Me.Pat_gkvidComboBox.DataSource = Me.TblKrankenkassenBindingSource
        Me.Pat_gkvidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.Pat_gkvidComboBox.DesiredFilterColumn = Nothing
        Me.Pat_gkvidComboBox.DisplayMember = "gkvName"
        Me.Pat_gkvidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Pat_gkvidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.Pat_gkvidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.Pat_gkvidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.Pat_gkvidComboBox.DropStyleIsMultiColumn = False
        Me.Pat_gkvidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.Pat_gkvidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = True
        Me.Pat_gkvidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.Pat_gkvidComboBox.FilteringIsON = False
        Me.Pat_gkvidComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_gkvidComboBox.FormattingEnabled = True
        Me.Pat_gkvidComboBox.GroupItemsWhenInMultiColumnDisplayMode = True
        Me.Pat_gkvidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.Pat_gkvidComboBox.HeadersToDisplay = Nothing
        Me.Pat_gkvidComboBox.KeepBindingContextInSyncWithParent = True
        Me.Pat_gkvidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.Pat_gkvidComboBox.Location = New System.Drawing.Point(132, 21)
        Me.Pat_gkvidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.Pat_gkvidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.Pat_gkvidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.Pat_gkvidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pat_gkvidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.Pat_gkvidComboBox.MultiColumnDropListGridLines = True
        Me.Pat_gkvidComboBox.MultiColumnDropListHoverSelection = False
        Me.Pat_gkvidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.Pat_gkvidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.Pat_gkvidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.Pat_gkvidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.Pat_gkvidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip1")
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.Pat_gkvidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.Pat_gkvidComboBox.Name = "Pat_gkvidComboBox"
        Me.Pat_gkvidComboBox.SelectedIndexFromDropList = -1
        Me.Pat_gkvidComboBox.ShowBorderAlways = True
        Me.Pat_gkvidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.Pat_gkvidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.Pat_gkvidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.Pat_gkvidComboBox.Size = New System.Drawing.Size(294, 21)
        Me.Pat_gkvidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(50, 0)
        Me.Pat_gkvidComboBox.TabIndex = 0
        Me.Pat_gkvidComboBox.TableToLoad = Nothing
        Me.Pat_gkvidComboBox.ValueMember = "gkvid"
        '
        'gbMitarbeiter
        '
        Me.gbMitarbeiter.Controls.Add(Me.cbPatZuListen)
        Me.gbMitarbeiter.Controls.Add(Me.cgSterbeOrt)
        Me.gbMitarbeiter.Controls.Add(Me.Label3)
        Me.gbMitarbeiter.Controls.Add(Me.cbGrundLetzteEinweisung)
        Me.gbMitarbeiter.Controls.Add(Me.Label2)
        Me.gbMitarbeiter.Controls.Add(Me.Label1)
        Me.gbMitarbeiter.Controls.Add(Me.patMigration)
        Me.gbMitarbeiter.Controls.Add(Me.pat_vmaidVV)
        Me.gbMitarbeiter.Controls.Add(Me.pat_mvaidPV)
        Me.gbMitarbeiter.Controls.Add(Me.cbpatAktiv)
        Me.gbMitarbeiter.Controls.Add(Me.cbSterbeort)
        Me.gbMitarbeiter.Controls.Add(Me.lblSterbeort)
        Me.gbMitarbeiter.Controls.Add(Me.dtpSterbedatum)
        Me.gbMitarbeiter.Controls.Add(Me.lblSterbedatum)
        Me.gbMitarbeiter.Controls.Add(Me.PatErstkontaktDateTimePicker)
        Me.gbMitarbeiter.Controls.Add(Me.PatGeburtstagDateTimePicker)
        Me.gbMitarbeiter.Controls.Add(Me.lblErstKontaktAm)
        Me.gbMitarbeiter.Controls.Add(Me.PatNummerLabel)
        Me.gbMitarbeiter.Controls.Add(Me.PatNummerTextBox)
        Me.gbMitarbeiter.Controls.Add(Me.PatGeburtstagLabel)
        Me.gbMitarbeiter.Controls.Add(Me.pbGeschlecht)
        Me.gbMitarbeiter.Controls.Add(Me.radioGeschlechtM)
        Me.gbMitarbeiter.Controls.Add(Me.radioGeschlechtW)
        Me.gbMitarbeiter.Font = New System.Drawing.Font("Microsoft JhengHei", 7.75!)
        Me.gbMitarbeiter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.gbMitarbeiter.Location = New System.Drawing.Point(6, 303)
        Me.gbMitarbeiter.Name = "gbMitarbeiter"
        Me.gbMitarbeiter.Size = New System.Drawing.Size(440, 337)
        Me.gbMitarbeiter.TabIndex = 2
        Me.gbMitarbeiter.TabStop = False
        Me.gbMitarbeiter.Text = "Patientendaten"
        '
        'cbPatZuListen
        '
        Me.cbPatZuListen.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbPatZuListen.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbPatZuListen.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblPatientenBindingSource, "patZuListen", True))
        Me.cbPatZuListen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbPatZuListen.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPatZuListen.Location = New System.Drawing.Point(265, 158)
        Me.cbPatZuListen.Margin = New System.Windows.Forms.Padding(0)
        Me.cbPatZuListen.Name = "cbPatZuListen"
        Me.cbPatZuListen.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.cbPatZuListen.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.cbPatZuListen.Size = New System.Drawing.Size(157, 18)
        Me.cbPatZuListen.TabIndex = 32
        Me.cbPatZuListen.Text = "Patient auf Startseite anzeigen:"
        Me.cbPatZuListen.UseVisualStyleBackColor = True
        '
        'cgSterbeOrt
        '
        Me.cgSterbeOrt.AutoSize = True
        Me.cgSterbeOrt.Checked = True
        Me.cgSterbeOrt.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.cgSterbeOrt.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblPatientenBindingSource, "patSterbeOrtNachWunsch", True))
        Me.cgSterbeOrt.Location = New System.Drawing.Point(129, 318)
        Me.cgSterbeOrt.Name = "cgSterbeOrt"
        Me.cgSterbeOrt.Size = New System.Drawing.Size(147, 19)
        Me.cgSterbeOrt.TabIndex = 31
        Me.cgSterbeOrt.Text = "Sterbeort nach Wunsch"
        Me.cgSterbeOrt.ThreeState = True
        Me.cgSterbeOrt.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 19)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Grund lzt. stat. Einweisung:"
        '
        'cbGrundLetzteEinweisung
        '
        Me.cbGrundLetzteEinweisung.AlphaBlendFactorForControlPainting = 100
        Me.cbGrundLetzteEinweisung.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbGrundLetzteEinweisung.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbGrundLetzteEinweisung.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbGrundLetzteEinweisung.AutoComplete = True
        Me.cbGrundLetzteEinweisung.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbGrundLetzteEinweisung.AutoCompleteIsCaseSensitive = True
        Me.cbGrundLetzteEinweisung.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbGrundLetzteEinweisung.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbGrundLetzteEinweisung.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbGrundLetzteEinweisung.BusyIndicatorText = "Processing..."
        Me.cbGrundLetzteEinweisung.ColumnsToDisplay = Nothing
        Me.cbGrundLetzteEinweisung.ColumnWidths = Nothing
        Me.cbGrundLetzteEinweisung.ComboBoxIsReadOnly = False
        Me.cbGrundLetzteEinweisung.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbGrundLetzteEinweisung.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbGrundLetzteEinweisung.CustomComparerImplementor = Nothing
        Me.cbGrundLetzteEinweisung.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbGrundLetzteEinweisung.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbGrundLetzteEinweisung.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbGrundLetzteEinweisung.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblPatientenBindingSource, "tblGrundLetzteEinweisung", True))
        Me.cbGrundLetzteEinweisung.DataMember = Nothing
        Me.cbGrundLetzteEinweisung.DataSource = Me.TblGrundLetzteEinweisungBindingSource
        Me.cbGrundLetzteEinweisung.DataSourceViewCustomSortingExpression = Nothing
        Me.cbGrundLetzteEinweisung.DesiredFilterColumn = Nothing
        Me.cbGrundLetzteEinweisung.DisplayMember = "gleText"
        Me.cbGrundLetzteEinweisung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbGrundLetzteEinweisung.DrawTheControlBasedOnWindowsOS = True
        Me.cbGrundLetzteEinweisung.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbGrundLetzteEinweisung.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.cbGrundLetzteEinweisung.DropStyleIsMultiColumn = False
        Me.cbGrundLetzteEinweisung.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbGrundLetzteEinweisung.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbGrundLetzteEinweisung.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbGrundLetzteEinweisung.FilteringIsON = False
        Me.cbGrundLetzteEinweisung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGrundLetzteEinweisung.FormattingEnabled = True
        Me.cbGrundLetzteEinweisung.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbGrundLetzteEinweisung.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.cbGrundLetzteEinweisung.HeadersToDisplay = Nothing
        Me.cbGrundLetzteEinweisung.KeepBindingContextInSyncWithParent = False
        Me.cbGrundLetzteEinweisung.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbGrundLetzteEinweisung.Location = New System.Drawing.Point(129, 242)
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbGrundLetzteEinweisung.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbGrundLetzteEinweisung.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbGrundLetzteEinweisung.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGrundLetzteEinweisung.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbGrundLetzteEinweisung.MultiColumnDropListGridLines = True
        Me.cbGrundLetzteEinweisung.MultiColumnDropListHoverSelection = False
        Me.cbGrundLetzteEinweisung.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.cbGrundLetzteEinweisung.MultiColumnDropListWindowIsResizable = True
        Me.cbGrundLetzteEinweisung.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbGrundLetzteEinweisung.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbGrundLetzteEinweisung.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip2")
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbGrundLetzteEinweisung.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbGrundLetzteEinweisung.Name = "cbGrundLetzteEinweisung"
        Me.cbGrundLetzteEinweisung.SelectedIndexFromDropList = -1
        Me.cbGrundLetzteEinweisung.ShowBorderAlways = True
        Me.cbGrundLetzteEinweisung.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbGrundLetzteEinweisung.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbGrundLetzteEinweisung.ShowFilterOptionsInMultiColumnMode = True
        Me.cbGrundLetzteEinweisung.Size = New System.Drawing.Size(294, 21)
        Me.cbGrundLetzteEinweisung.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbGrundLetzteEinweisung.TabIndex = 10
        Me.cbGrundLetzteEinweisung.TableToLoad = Nothing
        Me.cbGrundLetzteEinweisung.ValueMember = "gleid"
        '
        'TblGrundLetzteEinweisungBindingSource
        '
        Me.TblGrundLetzteEinweisungBindingSource.DataSource = GetType(dradedor.tblGrundLetzteEinweisung)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 19)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Vorsorgevollmacht:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Patientenverfügung:"
        '
        'patMigration
        '
        Me.patMigration.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.patMigration.CustomBackColor = System.Drawing.SystemColors.Window
        Me.patMigration.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblPatientenBindingSource, "patMigrationshintergrund", True))
        Me.patMigration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.patMigration.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patMigration.Location = New System.Drawing.Point(3, 224)
        Me.patMigration.Margin = New System.Windows.Forms.Padding(0)
        Me.patMigration.Name = "patMigration"
        Me.patMigration.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.patMigration.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.patMigration.Size = New System.Drawing.Size(136, 18)
        Me.patMigration.TabIndex = 9
        Me.patMigration.Text = "Migrationshintergrund:"
        Me.patMigration.UseVisualStyleBackColor = True
        '
        'pat_vmaidVV
        '
        Me.pat_vmaidVV.AlphaBlendFactorForControlPainting = 100
        Me.pat_vmaidVV.AlphaBlendFactorForDropDownPressedColor = 70
        Me.pat_vmaidVV.AlphaBlendFactorForItemSelectionColor = 70
        Me.pat_vmaidVV.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.pat_vmaidVV.AutoComplete = True
        Me.pat_vmaidVV.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.pat_vmaidVV.AutoCompleteIsCaseSensitive = True
        Me.pat_vmaidVV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.pat_vmaidVV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.pat_vmaidVV.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.pat_vmaidVV.BusyIndicatorText = "Processing..."
        Me.pat_vmaidVV.ColumnsToDisplay = Nothing
        Me.pat_vmaidVV.ColumnWidths = Nothing
        Me.pat_vmaidVV.ComboBoxIsReadOnly = False
        Me.pat_vmaidVV.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.pat_vmaidVV.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.pat_vmaidVV.CustomComparerImplementor = Nothing
        Me.pat_vmaidVV.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.pat_vmaidVV.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.pat_vmaidVV.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.pat_vmaidVV.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblPatientenBindingSource, "tblVollmachtarten1", True))
        Me.pat_vmaidVV.DataMember = Nothing
        Me.pat_vmaidVV.DataSource = Me.TblVollmachtartenBindingSource1
        Me.pat_vmaidVV.DataSourceViewCustomSortingExpression = Nothing
        Me.pat_vmaidVV.DesiredFilterColumn = Nothing
        Me.pat_vmaidVV.DisplayMember = "vmaname"
        Me.pat_vmaidVV.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.pat_vmaidVV.DrawTheControlBasedOnWindowsOS = True
        Me.pat_vmaidVV.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.pat_vmaidVV.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.pat_vmaidVV.DropStyleIsMultiColumn = False
        Me.pat_vmaidVV.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.pat_vmaidVV.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.pat_vmaidVV.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.pat_vmaidVV.FilteringIsON = False
        Me.pat_vmaidVV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vmaidVV.FormattingEnabled = True
        Me.pat_vmaidVV.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.pat_vmaidVV.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.pat_vmaidVV.HeadersToDisplay = Nothing
        Me.pat_vmaidVV.KeepBindingContextInSyncWithParent = False
        Me.pat_vmaidVV.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.pat_vmaidVV.Location = New System.Drawing.Point(129, 201)
        Me.pat_vmaidVV.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.pat_vmaidVV.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.pat_vmaidVV.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.pat_vmaidVV.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vmaidVV.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_vmaidVV.MultiColumnDropListGridLines = True
        Me.pat_vmaidVV.MultiColumnDropListHoverSelection = False
        Me.pat_vmaidVV.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.pat_vmaidVV.MultiColumnDropListWindowIsResizable = True
        Me.pat_vmaidVV.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.pat_vmaidVV.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.pat_vmaidVV.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip3")
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.pat_vmaidVV.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.pat_vmaidVV.Name = "pat_vmaidVV"
        Me.pat_vmaidVV.SelectedIndexFromDropList = -1
        Me.pat_vmaidVV.ShowBorderAlways = True
        Me.pat_vmaidVV.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.pat_vmaidVV.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.pat_vmaidVV.ShowFilterOptionsInMultiColumnMode = True
        Me.pat_vmaidVV.Size = New System.Drawing.Size(294, 21)
        Me.pat_vmaidVV.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.pat_vmaidVV.TabIndex = 8
        Me.pat_vmaidVV.TableToLoad = Nothing
        Me.pat_vmaidVV.ValueMember = "vmaid"
        '
        'TblVollmachtartenBindingSource1
        '
        Me.TblVollmachtartenBindingSource1.DataSource = GetType(dradedor.tblVollmachtarten)
        '
        'pat_mvaidPV
        '
        Me.pat_mvaidPV.AlphaBlendFactorForControlPainting = 100
        Me.pat_mvaidPV.AlphaBlendFactorForDropDownPressedColor = 70
        Me.pat_mvaidPV.AlphaBlendFactorForItemSelectionColor = 70
        Me.pat_mvaidPV.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.pat_mvaidPV.AutoComplete = True
        Me.pat_mvaidPV.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.pat_mvaidPV.AutoCompleteIsCaseSensitive = True
        Me.pat_mvaidPV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.pat_mvaidPV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.pat_mvaidPV.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.pat_mvaidPV.BusyIndicatorText = "Processing..."
        Me.pat_mvaidPV.ColumnsToDisplay = Nothing
        Me.pat_mvaidPV.ColumnWidths = Nothing
        Me.pat_mvaidPV.ComboBoxIsReadOnly = False
        Me.pat_mvaidPV.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.pat_mvaidPV.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.pat_mvaidPV.CustomComparerImplementor = Nothing
        Me.pat_mvaidPV.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.pat_mvaidPV.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.pat_mvaidPV.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.pat_mvaidPV.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblPatientenBindingSource, "tblVollmachtarten", True))
        Me.pat_mvaidPV.DataMember = Nothing
        Me.pat_mvaidPV.DataSource = Me.TblVollmachtartenBindingSource
        Me.pat_mvaidPV.DataSourceViewCustomSortingExpression = Nothing
        Me.pat_mvaidPV.DesiredFilterColumn = Nothing
        Me.pat_mvaidPV.DisplayMember = "vmaname"
        Me.pat_mvaidPV.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.pat_mvaidPV.DrawTheControlBasedOnWindowsOS = True
        Me.pat_mvaidPV.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.pat_mvaidPV.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.pat_mvaidPV.DropStyleIsMultiColumn = False
        Me.pat_mvaidPV.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.pat_mvaidPV.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.pat_mvaidPV.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.pat_mvaidPV.FilteringIsON = False
        Me.pat_mvaidPV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_mvaidPV.FormattingEnabled = True
        Me.pat_mvaidPV.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.pat_mvaidPV.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.pat_mvaidPV.HeadersToDisplay = Nothing
        Me.pat_mvaidPV.KeepBindingContextInSyncWithParent = False
        Me.pat_mvaidPV.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.pat_mvaidPV.Location = New System.Drawing.Point(129, 177)
        Me.pat_mvaidPV.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.pat_mvaidPV.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.pat_mvaidPV.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.pat_mvaidPV.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_mvaidPV.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_mvaidPV.MultiColumnDropListGridLines = True
        Me.pat_mvaidPV.MultiColumnDropListHoverSelection = False
        Me.pat_mvaidPV.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.pat_mvaidPV.MultiColumnDropListWindowIsResizable = True
        Me.pat_mvaidPV.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.pat_mvaidPV.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.pat_mvaidPV.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip4")
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.pat_mvaidPV.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.pat_mvaidPV.Name = "pat_mvaidPV"
        Me.pat_mvaidPV.SelectedIndexFromDropList = -1
        Me.pat_mvaidPV.ShowBorderAlways = True
        Me.pat_mvaidPV.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.pat_mvaidPV.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.pat_mvaidPV.ShowFilterOptionsInMultiColumnMode = True
        Me.pat_mvaidPV.Size = New System.Drawing.Size(294, 21)
        Me.pat_mvaidPV.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.pat_mvaidPV.TabIndex = 8
        Me.pat_mvaidPV.TableToLoad = Nothing
        Me.pat_mvaidPV.ValueMember = "vmaid"
        '
        'TblVollmachtartenBindingSource
        '
        Me.TblVollmachtartenBindingSource.DataSource = GetType(dradedor.tblVollmachtarten)
        '
        'cbpatAktiv
        '
        Me.cbpatAktiv.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbpatAktiv.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbpatAktiv.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblPatientenBindingSource, "pataktiv", True))
        Me.cbpatAktiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbpatAktiv.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbpatAktiv.Location = New System.Drawing.Point(3, 158)
        Me.cbpatAktiv.Margin = New System.Windows.Forms.Padding(0)
        Me.cbpatAktiv.Name = "cbpatAktiv"
        Me.cbpatAktiv.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.cbpatAktiv.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.cbpatAktiv.Size = New System.Drawing.Size(136, 18)
        Me.cbpatAktiv.TabIndex = 6
        Me.cbpatAktiv.Text = "aktiv:"
        Me.cbpatAktiv.UseVisualStyleBackColor = True
        '
        'cbSterbeort
        '
        Me.cbSterbeort.AlphaBlendFactorForControlPainting = 100
        Me.cbSterbeort.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbSterbeort.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbSterbeort.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbSterbeort.AutoComplete = True
        Me.cbSterbeort.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbSterbeort.AutoCompleteIsCaseSensitive = True
        Me.cbSterbeort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbSterbeort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbSterbeort.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbSterbeort.BusyIndicatorText = "Processing..."
        Me.cbSterbeort.ColumnsToDisplay = Nothing
        Me.cbSterbeort.ColumnWidths = Nothing
        Me.cbSterbeort.ComboBoxIsReadOnly = False
        Me.cbSterbeort.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbSterbeort.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbSterbeort.CustomComparerImplementor = Nothing
        Me.cbSterbeort.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbSterbeort.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbSterbeort.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbSterbeort.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblPatientenBindingSource, "tblSterbeort", True))
        Me.cbSterbeort.DataMember = Nothing
        Me.cbSterbeort.DataSource = Me.TblSterbeortBindingSource
        Me.cbSterbeort.DataSourceViewCustomSortingExpression = Nothing
        Me.cbSterbeort.DesiredFilterColumn = Nothing
        Me.cbSterbeort.DisplayMember = "stoname"
        Me.cbSterbeort.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbSterbeort.DrawTheControlBasedOnWindowsOS = True
        Me.cbSterbeort.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbSterbeort.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.cbSterbeort.DropStyleIsMultiColumn = False
        Me.cbSterbeort.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbSterbeort.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbSterbeort.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbSterbeort.FilteringIsON = False
        Me.cbSterbeort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSterbeort.FormattingEnabled = True
        Me.cbSterbeort.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbSterbeort.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.cbSterbeort.HeadersToDisplay = Nothing
        Me.cbSterbeort.KeepBindingContextInSyncWithParent = False
        Me.cbSterbeort.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbSterbeort.Location = New System.Drawing.Point(130, 293)
        Me.cbSterbeort.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbSterbeort.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbSterbeort.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbSterbeort.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSterbeort.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbSterbeort.MultiColumnDropListGridLines = True
        Me.cbSterbeort.MultiColumnDropListHoverSelection = False
        Me.cbSterbeort.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.cbSterbeort.MultiColumnDropListWindowIsResizable = True
        Me.cbSterbeort.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbSterbeort.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbSterbeort.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip5")
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbSterbeort.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbSterbeort.Name = "cbSterbeort"
        Me.cbSterbeort.SelectedIndexFromDropList = -1
        Me.cbSterbeort.ShowBorderAlways = True
        Me.cbSterbeort.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbSterbeort.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbSterbeort.ShowFilterOptionsInMultiColumnMode = True
        Me.cbSterbeort.Size = New System.Drawing.Size(294, 21)
        Me.cbSterbeort.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbSterbeort.TabIndex = 13
        Me.cbSterbeort.TableToLoad = Nothing
        Me.cbSterbeort.ValueMember = "stoid"
        '
        'TblSterbeortBindingSource
        '
        Me.TblSterbeortBindingSource.DataSource = GetType(dradedor.tblSterbeort)
        '
        'lblSterbeort
        '
        Me.lblSterbeort.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSterbeort.Location = New System.Drawing.Point(5, 295)
        Me.lblSterbeort.Name = "lblSterbeort"
        Me.lblSterbeort.Size = New System.Drawing.Size(76, 19)
        Me.lblSterbeort.TabIndex = 20
        Me.lblSterbeort.Text = "Sterbeort:"
        '
        'dtpSterbedatum
        '
        Me.dtpSterbedatum.Checked = False
        Me.dtpSterbedatum.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPatientenBindingSource, "patSterbedatum", True))
        Me.dtpSterbedatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpSterbedatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSterbedatum.Location = New System.Drawing.Point(129, 267)
        Me.dtpSterbedatum.Name = "dtpSterbedatum"
        Me.dtpSterbedatum.ShowCheckBox = True
        Me.dtpSterbedatum.Size = New System.Drawing.Size(293, 20)
        Me.dtpSterbedatum.TabIndex = 12
        '
        'lblSterbedatum
        '
        Me.lblSterbedatum.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSterbedatum.Location = New System.Drawing.Point(5, 269)
        Me.lblSterbedatum.Name = "lblSterbedatum"
        Me.lblSterbedatum.Size = New System.Drawing.Size(76, 13)
        Me.lblSterbedatum.TabIndex = 18
        Me.lblSterbedatum.Text = "Todestag:"
        '
        'PatErstkontaktDateTimePicker
        '
        Me.PatErstkontaktDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPatientenBindingSource, "patErstkontakt", True))
        Me.PatErstkontaktDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatErstkontaktDateTimePicker.Location = New System.Drawing.Point(129, 112)
        Me.PatErstkontaktDateTimePicker.Name = "PatErstkontaktDateTimePicker"
        Me.PatErstkontaktDateTimePicker.Size = New System.Drawing.Size(294, 20)
        Me.PatErstkontaktDateTimePicker.TabIndex = 4
        '
        'PatGeburtstagDateTimePicker
        '
        Me.PatGeburtstagDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPatientenBindingSource, "patGeburtstag", True))
        Me.PatGeburtstagDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatGeburtstagDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PatGeburtstagDateTimePicker.Location = New System.Drawing.Point(130, 22)
        Me.PatGeburtstagDateTimePicker.Name = "PatGeburtstagDateTimePicker"
        Me.PatGeburtstagDateTimePicker.Size = New System.Drawing.Size(293, 20)
        Me.PatGeburtstagDateTimePicker.TabIndex = 1
        '
        'lblErstKontaktAm
        '
        Me.lblErstKontaktAm.AutoSize = True
        Me.lblErstKontaktAm.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErstKontaktAm.Location = New System.Drawing.Point(4, 118)
        Me.lblErstKontaktAm.Name = "lblErstKontaktAm"
        Me.lblErstKontaktAm.Size = New System.Drawing.Size(56, 14)
        Me.lblErstKontaktAm.TabIndex = 14
        Me.lblErstKontaktAm.Text = "Erstkontakt:"
        '
        'PatNummerLabel
        '
        Me.PatNummerLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatNummerLabel.Location = New System.Drawing.Point(4, 141)
        Me.PatNummerLabel.Name = "PatNummerLabel"
        Me.PatNummerLabel.Size = New System.Drawing.Size(69, 15)
        Me.PatNummerLabel.TabIndex = 11
        Me.PatNummerLabel.Text = "Patienten-ID:"
        '
        'PatNummerTextBox
        '
        Me.PatNummerTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PatNummerTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PatNummerTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.PatNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientenBindingSource, "patNummer", True))
        Me.PatNummerTextBox.DotBorderDepth = 4
        Me.PatNummerTextBox.DotBorderGap = 5
        Me.PatNummerTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.PatNummerTextBox.ExtendedState = True
        Me.PatNummerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatNummerTextBox.Location = New System.Drawing.Point(129, 137)
        Me.PatNummerTextBox.Name = "PatNummerTextBox"
        Me.PatNummerTextBox.ReadOnly = True
        Me.PatNummerTextBox.ShowBorderAlways = True
        Me.PatNummerTextBox.Size = New System.Drawing.Size(294, 20)
        Me.PatNummerTextBox.TabIndex = 5
        Me.PatNummerTextBox.UseEnhancedPasswordChar = False
        '
        'PatGeburtstagLabel
        '
        Me.PatGeburtstagLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatGeburtstagLabel.Location = New System.Drawing.Point(4, 22)
        Me.PatGeburtstagLabel.Name = "PatGeburtstagLabel"
        Me.PatGeburtstagLabel.Size = New System.Drawing.Size(76, 13)
        Me.PatGeburtstagLabel.TabIndex = 9
        Me.PatGeburtstagLabel.Text = "Geburtsdatum:"
        '
        'pbGeschlecht
        '
        Me.pbGeschlecht.Location = New System.Drawing.Point(7, 53)
        Me.pbGeschlecht.Name = "pbGeschlecht"
        Me.pbGeschlecht.Size = New System.Drawing.Size(48, 48)
        Me.pbGeschlecht.TabIndex = 9
        Me.pbGeschlecht.TabStop = False
        '
        'radioGeschlechtM
        '
        Me.radioGeschlechtM.AutoSize = True
        Me.radioGeschlechtM.CustomBackColor = System.Drawing.SystemColors.Window
        Me.radioGeschlechtM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGeschlechtM.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioGeschlechtM.Location = New System.Drawing.Point(129, 77)
        Me.radioGeschlechtM.Name = "radioGeschlechtM"
        Me.radioGeschlechtM.NormalBorderColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtM.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtM.Size = New System.Drawing.Size(60, 18)
        Me.radioGeschlechtM.TabIndex = 3
        Me.radioGeschlechtM.TabStop = True
        Me.radioGeschlechtM.Text = "männlich"
        Me.radioGeschlechtM.UseVisualStyleBackColor = True
        '
        'radioGeschlechtW
        '
        Me.radioGeschlechtW.AutoSize = True
        Me.radioGeschlechtW.Checked = True
        Me.radioGeschlechtW.CustomBackColor = System.Drawing.SystemColors.Window
        Me.radioGeschlechtW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGeschlechtW.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioGeschlechtW.Location = New System.Drawing.Point(129, 53)
        Me.radioGeschlechtW.Name = "radioGeschlechtW"
        Me.radioGeschlechtW.NormalBorderColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtW.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtW.Size = New System.Drawing.Size(57, 18)
        Me.radioGeschlechtW.TabIndex = 2
        Me.radioGeschlechtW.TabStop = True
        Me.radioGeschlechtW.Text = "weiblich"
        Me.radioGeschlechtW.UseVisualStyleBackColor = True
        '
        'UcPersonSmall
        '
        Me.UcPersonSmall.AllowAddAddress = True
        Me.UcPersonSmall.BackColor = System.Drawing.Color.Wheat
        Me.UcPersonSmall.fdiid = 0
        Me.UcPersonSmall.GroupBoxTitel = "Adresse"
        Me.UcPersonSmall.InfoOnly = False
        Me.UcPersonSmall.IstFachdienst = False
        Me.UcPersonSmall.Location = New System.Drawing.Point(-4, 3)
        Me.UcPersonSmall.Name = "UcPersonSmall"
        Me.UcPersonSmall.perid = 0
        Me.UcPersonSmall.Person = Nothing
        Me.UcPersonSmall.Size = New System.Drawing.Size(457, 155)
        Me.UcPersonSmall.TabIndex = 0
        '
        'bTabPatient
        '
        Me.bTabPatient.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabPatient.CustomEndColor = System.Drawing.Color.WhiteSmoke
        Me.bTabPatient.CustomStartColor = System.Drawing.SystemColors.Window
        Me.bTabPatient.DrawBorderAroundTabStrip = False
        Me.bTabPatient.DrawTabPageOnTopOfEachOther = False
        Me.bTabPatient.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabPatient.EnableAutomaticUpdateOfTabPagesHeaderSize = True
        Me.bTabPatient.EnableControlledLayoutRendering = True
        Me.bTabPatient.EnableDragAndDropOfTabPages = True
        Me.bTabPatient.EnableTabPageLevelCloseButtonRendering = False
        Me.bTabPatient.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabPatient.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabPatient.IsBackgroundTransparant = True
        Me.bTabPatient.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabPatient.Location = New System.Drawing.Point(3, 3)
        Me.bTabPatient.Name = "bTabPatient"
        Me.bTabPatient.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabPatient.PreventInvalidation = False
        Me.bTabPatient.RenderFullTextForTabPageHeader = True
        Me.bTabPatient.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabPatient.ShowCloseWindowButton = False
        Me.bTabPatient.ShowToolTip = True
        Me.bTabPatient.Size = New System.Drawing.Size(1015, 686)
        Me.bTabPatient.TabIndex = 3
        Me.bTabPatient.TabPageBorderColor = System.Drawing.Color.Transparent
        Me.bTabPatient.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabPatient.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCloseButtonRectangleFillColor = System.Drawing.Color.Gold
        Me.bTabPatient.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.Wheat
        Me.bTabPatient.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.FloralWhite
        Me.bTabPatient.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.bTabPatient.TabPageHeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.bTabPatient.TabPageHeaderHeight = 30
        Me.bTabPatient.TabPageHeaderShowsSideBar = False
        Me.bTabPatient.TabPageHeaderTextFontOverridesControlDefault = False
        Me.bTabPatient.TabPageHeaderWidth = 300
        Me.bTabPatient.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabPatient, Me.tabAdresse, Me.tabMediData})
        Me.bTabPatient.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesHaveGapBetweenThem = False
        Me.bTabPatient.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabPatient.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.Color.PeachPuff
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.Color.PeachPuff
        Me.bTabPatient.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.TopLeft
        Me.bTabPatient.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.Style3
        Me.bTabPatient.Text = "Patienten"
        Me.bTabPatient.ToolTipConfiguration.AutomaticDelay = 500
        Me.bTabPatient.ToolTipConfiguration.AutoPopDelay = 5000
        Me.bTabPatient.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.bTabPatient.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.ToolTipConfiguration.InitialDelay = 500
        Me.bTabPatient.ToolTipConfiguration.IsBalloon = False
        Me.bTabPatient.ToolTipConfiguration.ReshowDelay = 100
        Me.bTabPatient.ToolTipConfiguration.StripAmpersands = False
        Me.bTabPatient.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.bTabPatient.ToolTipConfiguration.ToolTipTitle = ""
        Me.bTabPatient.ToolTipConfiguration.UseAnimation = False
        Me.bTabPatient.ToolTipConfiguration.UseFading = False
        Me.bTabPatient.UseTabCurrentSelectionIndicatorColor = True
        '
        'tabPatient
        '
        Me.tabPatient.BackColor = System.Drawing.Color.Transparent
        Me.tabPatient.BorderColor = System.Drawing.Color.Transparent
        Me.tabPatient.Controls.Add(Me.UcRTFTextBox1)
        Me.tabPatient.Controls.Add(Me.lblVerordnendeInstanz)
        Me.tabPatient.Controls.Add(Me.pat_vinid)
        Me.tabPatient.Controls.Add(Me.gbSterbeangaben)
        Me.tabPatient.Controls.Add(Me.gbSterbekommentar)
        Me.tabPatient.Controls.Add(Me.Ucpersonsmall_momentan)
        Me.tabPatient.Controls.Add(Me.gbBemerkungen)
        Me.tabPatient.Controls.Add(Me.UcPersonSmall)
        Me.tabPatient.Controls.Add(Me.gbKK)
        Me.tabPatient.Controls.Add(Me.gbMitarbeiter)
        Me.tabPatient.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPatient.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPatient.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPatient.Image = CType(resources.GetObject("tabPatient.Image"), System.Drawing.Image)
        Me.tabPatient.IsBackgroundTransparant = True
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.Size = New System.Drawing.Size(1013, 654)
        Me.tabPatient.TabIndex = 0
        Me.tabPatient.TabPageContentIsDirty = False
        Me.tabPatient.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPatient.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPatient.Text = "Patientendaten"
        Me.tabPatient.ToolTipText = ""
        '
        'UcRTFTextBox1
        '
        Me.UcRTFTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcRTFTextBox1.Bold = False
        Me.UcRTFTextBox1.Italic = False
        Me.UcRTFTextBox1.Location = New System.Drawing.Point(459, 268)
        Me.UcRTFTextBox1.Name = "UcRTFTextBox1"
        Me.UcRTFTextBox1.ptSize = 8.25!
        Me.UcRTFTextBox1.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.UcRTFTextBox1.Size = New System.Drawing.Size(457, 184)
        Me.UcRTFTextBox1.Strikeout = False
        Me.UcRTFTextBox1.TabIndex = 20
        Me.UcRTFTextBox1.Underline = False
        '
        'lblVerordnendeInstanz
        '
        Me.lblVerordnendeInstanz.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerordnendeInstanz.Location = New System.Drawing.Point(467, 461)
        Me.lblVerordnendeInstanz.Name = "lblVerordnendeInstanz"
        Me.lblVerordnendeInstanz.Size = New System.Drawing.Size(102, 19)
        Me.lblVerordnendeInstanz.TabIndex = 18
        Me.lblVerordnendeInstanz.Text = "Erstkontakt durch:"
        '
        'pat_vinid
        '
        Me.pat_vinid.AlphaBlendFactorForControlPainting = 100
        Me.pat_vinid.AlphaBlendFactorForDropDownPressedColor = 70
        Me.pat_vinid.AlphaBlendFactorForItemSelectionColor = 70
        Me.pat_vinid.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.pat_vinid.AutoComplete = True
        Me.pat_vinid.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.pat_vinid.AutoCompleteIsCaseSensitive = True
        Me.pat_vinid.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.pat_vinid.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.pat_vinid.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.pat_vinid.BusyIndicatorText = "Processing..."
        Me.pat_vinid.ColumnsToDisplay = Nothing
        Me.pat_vinid.ColumnWidths = Nothing
        Me.pat_vinid.ComboBoxIsReadOnly = False
        Me.pat_vinid.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.pat_vinid.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.pat_vinid.CustomComparerImplementor = Nothing
        Me.pat_vinid.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.pat_vinid.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.pat_vinid.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.pat_vinid.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblPatientenBindingSource, "pat_vinid", True))
        Me.pat_vinid.DataMember = Nothing
        Me.pat_vinid.DataSource = Me.TblVerordnendeInstantenBindingSource
        Me.pat_vinid.DataSourceViewCustomSortingExpression = Nothing
        Me.pat_vinid.DesiredFilterColumn = Nothing
        Me.pat_vinid.DisplayMember = "vinBezeichnung"
        Me.pat_vinid.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.pat_vinid.DrawTheControlBasedOnWindowsOS = True
        Me.pat_vinid.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.pat_vinid.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.SystemDetermined
        Me.pat_vinid.DropStyleIsMultiColumn = False
        Me.pat_vinid.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.pat_vinid.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.pat_vinid.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.pat_vinid.FilteringIsON = False
        Me.pat_vinid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vinid.FormattingEnabled = True
        Me.pat_vinid.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.pat_vinid.GroupMultiColumnDisplayModeDataBasedOnThisColumn = Nothing
        Me.pat_vinid.HeadersToDisplay = Nothing
        Me.pat_vinid.KeepBindingContextInSyncWithParent = False
        Me.pat_vinid.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.pat_vinid.Location = New System.Drawing.Point(575, 458)
        Me.pat_vinid.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultImage
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.pat_vinid.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.pat_vinid.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.pat_vinid.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pat_vinid.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.pat_vinid.MultiColumnDropListGridLines = True
        Me.pat_vinid.MultiColumnDropListHoverSelection = False
        Me.pat_vinid.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.pat_vinid.MultiColumnDropListWindowIsResizable = True
        Me.pat_vinid.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.pat_vinid.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.pat_vinid.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip6")
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.pat_vinid.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.pat_vinid.Name = "pat_vinid"
        Me.pat_vinid.SelectedIndexFromDropList = -1
        Me.pat_vinid.ShowBorderAlways = True
        Me.pat_vinid.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.pat_vinid.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.pat_vinid.ShowFilterOptionsInMultiColumnMode = True
        Me.pat_vinid.Size = New System.Drawing.Size(338, 21)
        Me.pat_vinid.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.pat_vinid.TabIndex = 19
        Me.pat_vinid.TableToLoad = Nothing
        Me.pat_vinid.ValueMember = "vinid"
        '
        'TblVerordnendeInstantenBindingSource
        '
        Me.TblVerordnendeInstantenBindingSource.DataSource = GetType(dradedor.tblVerordnendeInstanten)
        '
        'gbSterbeangaben
        '
        Me.gbSterbeangaben.BackColor = System.Drawing.Color.Wheat
        Me.gbSterbeangaben.Controls.Add(Me.patSterbeAngabenTextBox)
        Me.gbSterbeangaben.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.gbSterbeangaben.Location = New System.Drawing.Point(462, 483)
        Me.gbSterbeangaben.Name = "gbSterbeangaben"
        Me.gbSterbeangaben.Size = New System.Drawing.Size(457, 60)
        Me.gbSterbeangaben.TabIndex = 11
        Me.gbSterbeangaben.TabStop = False
        Me.gbSterbeangaben.Text = "weitere Angaben zur letzten stationären Einweisung"
        '
        'patSterbeAngabenTextBox
        '
        Me.patSterbeAngabenTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.patSterbeAngabenTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.patSterbeAngabenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientenBindingSource, "patSterbeAngaben", True))
        Me.patSterbeAngabenTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.patSterbeAngabenTextBox.DotBorderDepth = 4
        Me.patSterbeAngabenTextBox.DotBorderGap = 5
        Me.patSterbeAngabenTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.patSterbeAngabenTextBox.ExtendedState = True
        Me.patSterbeAngabenTextBox.Location = New System.Drawing.Point(3, 14)
        Me.patSterbeAngabenTextBox.Multiline = True
        Me.patSterbeAngabenTextBox.Name = "patSterbeAngabenTextBox"
        Me.patSterbeAngabenTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.patSterbeAngabenTextBox.ShowBorderAlways = True
        Me.patSterbeAngabenTextBox.Size = New System.Drawing.Size(451, 43)
        Me.patSterbeAngabenTextBox.TabIndex = 1
        Me.patSterbeAngabenTextBox.UseEnhancedPasswordChar = False
        '
        'gbSterbekommentar
        '
        Me.gbSterbekommentar.BackColor = System.Drawing.Color.Wheat
        Me.gbSterbekommentar.Controls.Add(Me.TextBoxpatSterbekommentar)
        Me.gbSterbekommentar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.gbSterbekommentar.Location = New System.Drawing.Point(462, 544)
        Me.gbSterbekommentar.Name = "gbSterbekommentar"
        Me.gbSterbekommentar.Size = New System.Drawing.Size(457, 102)
        Me.gbSterbekommentar.TabIndex = 14
        Me.gbSterbekommentar.TabStop = False
        Me.gbSterbekommentar.Text = "Warum Patient ohne SAPV nicht zu Hause hätte sterben können"
        '
        'TextBoxpatSterbekommentar
        '
        Me.TextBoxpatSterbekommentar.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxpatSterbekommentar.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.TextBoxpatSterbekommentar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientenBindingSource, "patSterbekommentar", True))
        Me.TextBoxpatSterbekommentar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxpatSterbekommentar.DotBorderDepth = 4
        Me.TextBoxpatSterbekommentar.DotBorderGap = 5
        Me.TextBoxpatSterbekommentar.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.TextBoxpatSterbekommentar.ExtendedState = True
        Me.TextBoxpatSterbekommentar.Location = New System.Drawing.Point(3, 14)
        Me.TextBoxpatSterbekommentar.Multiline = True
        Me.TextBoxpatSterbekommentar.Name = "TextBoxpatSterbekommentar"
        Me.TextBoxpatSterbekommentar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxpatSterbekommentar.ShowBorderAlways = True
        Me.TextBoxpatSterbekommentar.Size = New System.Drawing.Size(451, 85)
        Me.TextBoxpatSterbekommentar.TabIndex = 15
        Me.TextBoxpatSterbekommentar.UseEnhancedPasswordChar = False
        '
        'Ucpersonsmall_momentan
        '
        Me.Ucpersonsmall_momentan.AllowAddAddress = True
        Me.Ucpersonsmall_momentan.BackColor = System.Drawing.Color.Wheat
        Me.Ucpersonsmall_momentan.fdiid = 0
        Me.Ucpersonsmall_momentan.GroupBoxTitel = "Adresse"
        Me.Ucpersonsmall_momentan.InfoOnly = False
        Me.Ucpersonsmall_momentan.IstFachdienst = False
        Me.Ucpersonsmall_momentan.Location = New System.Drawing.Point(459, 3)
        Me.Ucpersonsmall_momentan.Name = "Ucpersonsmall_momentan"
        Me.Ucpersonsmall_momentan.perid = 0
        Me.Ucpersonsmall_momentan.Person = Nothing
        Me.Ucpersonsmall_momentan.Size = New System.Drawing.Size(457, 167)
        Me.Ucpersonsmall_momentan.TabIndex = 7
        '
        'gbBemerkungen
        '
        Me.gbBemerkungen.BackColor = System.Drawing.Color.Wheat
        Me.gbBemerkungen.Controls.Add(Me.PatKommentarTextBox)
        Me.gbBemerkungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.gbBemerkungen.Location = New System.Drawing.Point(459, 167)
        Me.gbBemerkungen.Name = "gbBemerkungen"
        Me.gbBemerkungen.Size = New System.Drawing.Size(457, 94)
        Me.gbBemerkungen.TabIndex = 13
        Me.gbBemerkungen.TabStop = False
        Me.gbBemerkungen.Text = "Bemerkungen Patient intern"
        '
        'PatKommentarTextBox
        '
        Me.PatKommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PatKommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PatKommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientenBindingSource, "patKommentar", True))
        Me.PatKommentarTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PatKommentarTextBox.DotBorderDepth = 4
        Me.PatKommentarTextBox.DotBorderGap = 5
        Me.PatKommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.PatKommentarTextBox.ExtendedState = True
        Me.PatKommentarTextBox.Location = New System.Drawing.Point(3, 14)
        Me.PatKommentarTextBox.Multiline = True
        Me.PatKommentarTextBox.Name = "PatKommentarTextBox"
        Me.PatKommentarTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PatKommentarTextBox.ShowBorderAlways = True
        Me.PatKommentarTextBox.Size = New System.Drawing.Size(451, 77)
        Me.PatKommentarTextBox.TabIndex = 1
        Me.PatKommentarTextBox.UseEnhancedPasswordChar = False
        '
        'tabAdresse
        '
        Me.tabAdresse.BackColor = System.Drawing.Color.Transparent
        Me.tabAdresse.BorderColor = System.Drawing.Color.Transparent
        Me.tabAdresse.Controls.Add(Me.ucTabPerson)
        Me.tabAdresse.CustomEndColor = System.Drawing.Color.Empty
        Me.tabAdresse.CustomStartColor = System.Drawing.Color.Empty
        Me.tabAdresse.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAdresse.Image = CType(resources.GetObject("tabAdresse.Image"), System.Drawing.Image)
        Me.tabAdresse.IsBackgroundTransparant = True
        Me.tabAdresse.Name = "tabAdresse"
        Me.tabAdresse.Size = New System.Drawing.Size(1013, 654)
        Me.tabAdresse.TabIndex = 1
        Me.tabAdresse.TabPageContentIsDirty = False
        Me.tabAdresse.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabAdresse.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabAdresse.Text = "Adressdaten"
        Me.tabAdresse.ToolTipText = ""
        '
        'ucTabPerson
        '
        Me.ucTabPerson.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ucTabPerson.AutoScroll = True
        Me.ucTabPerson.BackColor = System.Drawing.Color.Wheat
        Me.ucTabPerson.CausesValidation = False
        Me.ucTabPerson.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ucTabPerson.id = 0
        Me.ucTabPerson.Location = New System.Drawing.Point(0, 3)
        Me.ucTabPerson.Margin = New System.Windows.Forms.Padding(4)
        Me.ucTabPerson.MinimumSize = New System.Drawing.Size(1221, 736)
        Me.ucTabPerson.Name = "ucTabPerson"
        Me.ucTabPerson.Size = New System.Drawing.Size(1227, 736)
        Me.ucTabPerson.TabIndex = 1
        '
        'tabMediData
        '
        Me.tabMediData.BackColor = System.Drawing.Color.Wheat
        Me.tabMediData.BorderColor = System.Drawing.Color.Transparent
        Me.tabMediData.Controls.Add(Me.UcMedidata)
        Me.tabMediData.Controls.Add(Me.gbAllergien)
        Me.tabMediData.CurrentlySelected = True
        Me.tabMediData.CustomEndColor = System.Drawing.Color.Empty
        Me.tabMediData.CustomStartColor = System.Drawing.Color.Empty
        Me.tabMediData.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMediData.Image = CType(resources.GetObject("tabMediData.Image"), System.Drawing.Image)
        Me.tabMediData.IsBackgroundTransparant = False
        Me.tabMediData.Name = "tabMediData"
        Me.tabMediData.Size = New System.Drawing.Size(1013, 654)
        Me.tabMediData.TabIndex = 2
        Me.tabMediData.TabPageContentIsDirty = False
        Me.tabMediData.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabMediData.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabMediData.Text = "Medizinische Angaben"
        Me.tabMediData.ToolTipText = ""
        '
        'UcMedidata
        '
        Me.UcMedidata.BackColor = System.Drawing.Color.Wheat
        Me.UcMedidata.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcMedidata.Location = New System.Drawing.Point(6, 167)
        Me.UcMedidata.Name = "UcMedidata"
        Me.UcMedidata.Size = New System.Drawing.Size(1004, 474)
        Me.UcMedidata.TabIndex = 18
        Me.UcMedidata.VerlaufPatientListe = Nothing
        '
        'gbAllergien
        '
        Me.gbAllergien.BackColor = System.Drawing.Color.Wheat
        Me.gbAllergien.Controls.Add(Me.patAllergienTextBox)
        Me.gbAllergien.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.gbAllergien.Location = New System.Drawing.Point(3, 3)
        Me.gbAllergien.Name = "gbAllergien"
        Me.gbAllergien.Size = New System.Drawing.Size(396, 158)
        Me.gbAllergien.TabIndex = 17
        Me.gbAllergien.TabStop = False
        Me.gbAllergien.Text = "Allergien und Unverträglichkeiten"
        '
        'patAllergienTextBox
        '
        Me.patAllergienTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.patAllergienTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.patAllergienTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientenBindingSource, "patAllergien", True))
        Me.patAllergienTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.patAllergienTextBox.DotBorderDepth = 4
        Me.patAllergienTextBox.DotBorderGap = 5
        Me.patAllergienTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.patAllergienTextBox.ExtendedState = True
        Me.patAllergienTextBox.Location = New System.Drawing.Point(3, 14)
        Me.patAllergienTextBox.Multiline = True
        Me.patAllergienTextBox.Name = "patAllergienTextBox"
        Me.patAllergienTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.patAllergienTextBox.ShowBorderAlways = True
        Me.patAllergienTextBox.Size = New System.Drawing.Size(390, 141)
        Me.patAllergienTextBox.TabIndex = 1
        Me.patAllergienTextBox.UseEnhancedPasswordChar = False
        '
        'BinaryPointTip1
        '
        Me.BinaryPointTip1.AutomaticMultiLineSupport = True
        Me.BinaryPointTip1.BackColor = System.Drawing.Color.LightYellow
        Me.BinaryPointTip1.BalloonEdgeCurveFactor = 15
        Me.BinaryPointTip1.BorderColor = System.Drawing.Color.Brown
        Me.BinaryPointTip1.CustomWidth = 100
        Me.BinaryPointTip1.Image = Nothing
        Me.BinaryPointTip1.PointTipText = Nothing
        Me.BinaryPointTip1.ShadowOffset = New System.Drawing.Point(7, 7)
        Me.BinaryPointTip1.ShowDelay = 5000.0!
        Me.BinaryPointTip1.TextForeColor = System.Drawing.SystemColors.WindowText
        Me.BinaryPointTip1.TitleForeColor = System.Drawing.SystemColors.WindowText
        Me.BinaryPointTip1.TitleWillBeBold = True
        Me.BinaryPointTip1.TitleWillBeUnderlined = False
        Me.BinaryPointTip1.ToolTipTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        '
        'uc_Patient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Wheat
        Me.Controls.Add(Me.bTabPatient)
        Me.Name = "uc_Patient"
        Me.Size = New System.Drawing.Size(1018, 689)
        CType(Me.TblPatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKK.ResumeLayout(False)
        Me.gbKK.PerformLayout()
        CType(Me.TblKrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblKassenStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMitarbeiter.ResumeLayout(False)
        Me.gbMitarbeiter.PerformLayout()
        CType(Me.TblGrundLetzteEinweisungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVollmachtartenBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVollmachtartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSterbeortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGeschlecht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bTabPatient.ResumeLayout(False)
        Me.tabPatient.ResumeLayout(False)
        CType(Me.TblVerordnendeInstantenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSterbeangaben.ResumeLayout(False)
        Me.gbSterbeangaben.PerformLayout()
        Me.gbSterbekommentar.ResumeLayout(False)
        Me.gbSterbekommentar.PerformLayout()
        Me.gbBemerkungen.ResumeLayout(False)
        Me.gbBemerkungen.PerformLayout()
        Me.tabAdresse.ResumeLayout(False)
        Me.tabMediData.ResumeLayout(False)
        Me.gbAllergien.ResumeLayout(False)
        Me.gbAllergien.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
