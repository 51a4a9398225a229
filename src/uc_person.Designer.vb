Partial Class uc_person
    Inherits uc_detail

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Per_adaidLabel As System.Windows.Forms.Label
        Dim Per_anridLabel As System.Windows.Forms.Label
        Dim PerabteilungLabel As System.Windows.Forms.Label
        Dim Per_lndidLabel As System.Windows.Forms.Label
        Dim PerstrLabel As System.Windows.Forms.Label
        Dim PerplzLabel As System.Windows.Forms.Label
        Dim PerortLabel As System.Windows.Forms.Label
        Dim PeradresszusatzLabel As System.Windows.Forms.Label
        Dim Perplz_pfLabel As System.Windows.Forms.Label
        Dim PerpostfachLabel As System.Windows.Forms.Label
        Dim PerspracheLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_person))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PerName1Label = New System.Windows.Forms.Label()
        Me.PerName2Label = New System.Windows.Forms.Label()
        Me.Pername3Label = New System.Windows.Forms.Label()
        Me.PerName1TextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.TblpersonenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbName = New System.Windows.Forms.GroupBox()
        Me.PerabteilungTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Per_anridComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblanredenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Per_titidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.Per_titidLabel = New System.Windows.Forms.Label()
        Me.Pername3TextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PerName2TextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Per_adaidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TbladressartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTitelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GbAdresse = New System.Windows.Forms.GroupBox()
        Me.PerPLZTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.perKilometerTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.ButtonKarte = New System.Windows.Forms.Button()
        Me.pbPostfach = New System.Windows.Forms.PictureBox()
        Me.PerspracheTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PerpostfachTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Perplz_pfTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PeradresszusatzTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PerortTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PerstrTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Per_lndIdComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TbllaenderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPostleitzahlenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbBemerkungen = New System.Windows.Forms.GroupBox()
        Me.PerkommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.TblkommunikationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbKommunikation = New System.Windows.Forms.GroupBox()
        Me.TblkommunikationDataGridView = New System.Windows.Forms.DataGridView()
        Me.gbEthnik = New System.Windows.Forms.GroupBox()
        Me.per_relidCombobox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblReligionenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblHerkunftsland = New System.Windows.Forms.Label()
        Me.per_lndidHerkunftComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TbllaenderHerkunftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumnkomPrioritaet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumnkomTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.komShowOnScreen = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.komShowOnPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumnkomEintrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Per_adaidLabel = New System.Windows.Forms.Label()
        Per_anridLabel = New System.Windows.Forms.Label()
        PerabteilungLabel = New System.Windows.Forms.Label()
        Per_lndidLabel = New System.Windows.Forms.Label()
        PerstrLabel = New System.Windows.Forms.Label()
        PerplzLabel = New System.Windows.Forms.Label()
        PerortLabel = New System.Windows.Forms.Label()
        PeradresszusatzLabel = New System.Windows.Forms.Label()
        Perplz_pfLabel = New System.Windows.Forms.Label()
        PerpostfachLabel = New System.Windows.Forms.Label()
        PerspracheLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbName.SuspendLayout()
        CType(Me.TblanredenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbladressartenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTitelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbAdresse.SuspendLayout()
        CType(Me.pbPostfach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllaenderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPostleitzahlenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBemerkungen.SuspendLayout()
        CType(Me.TblkommunikationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKommunikation.SuspendLayout()
        CType(Me.TblkommunikationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEthnik.SuspendLayout()
        CType(Me.TblReligionenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllaenderHerkunftBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Per_adaidLabel
        '
        Per_adaidLabel.AutoSize = True
        Per_adaidLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Per_adaidLabel.ForeColor = System.Drawing.Color.Black
        Per_adaidLabel.Location = New System.Drawing.Point(12, 14)
        Per_adaidLabel.Name = "Per_adaidLabel"
        Per_adaidLabel.Size = New System.Drawing.Size(48, 14)
        Per_adaidLabel.TabIndex = 6
        Per_adaidLabel.Text = "Adressart:"
        '
        'Per_anridLabel
        '
        Per_anridLabel.AutoSize = True
        Per_anridLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Per_anridLabel.ForeColor = System.Drawing.Color.Black
        Per_anridLabel.Location = New System.Drawing.Point(9, 28)
        Per_anridLabel.Name = "Per_anridLabel"
        Per_anridLabel.Size = New System.Drawing.Size(39, 14)
        Per_anridLabel.TabIndex = 51
        Per_anridLabel.Text = "Anrede:"
        '
        'PerabteilungLabel
        '
        PerabteilungLabel.AutoSize = True
        PerabteilungLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PerabteilungLabel.Location = New System.Drawing.Point(9, 187)
        PerabteilungLabel.Name = "PerabteilungLabel"
        PerabteilungLabel.Size = New System.Drawing.Size(49, 14)
        PerabteilungLabel.TabIndex = 52
        PerabteilungLabel.Text = "Abteilung:"
        '
        'Per_lndidLabel
        '
        Per_lndidLabel.AutoSize = True
        Per_lndidLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Per_lndidLabel.ForeColor = System.Drawing.Color.Black
        Per_lndidLabel.Location = New System.Drawing.Point(6, 19)
        Per_lndidLabel.Name = "Per_lndidLabel"
        Per_lndidLabel.Size = New System.Drawing.Size(30, 14)
        Per_lndidLabel.TabIndex = 0
        Per_lndidLabel.Text = "Land:"
        '
        'PerstrLabel
        '
        PerstrLabel.AutoSize = True
        PerstrLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PerstrLabel.ForeColor = System.Drawing.Color.Black
        PerstrLabel.Location = New System.Drawing.Point(6, 41)
        PerstrLabel.Name = "PerstrLabel"
        PerstrLabel.Size = New System.Drawing.Size(94, 14)
        PerstrLabel.TabIndex = 2
        PerstrLabel.Text = "Straße/Hausnummer:"
        '
        'PerplzLabel
        '
        PerplzLabel.AutoSize = True
        PerplzLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PerplzLabel.ForeColor = System.Drawing.Color.Black
        PerplzLabel.Location = New System.Drawing.Point(6, 63)
        PerplzLabel.Name = "PerplzLabel"
        PerplzLabel.Size = New System.Drawing.Size(25, 14)
        PerplzLabel.TabIndex = 4
        PerplzLabel.Text = "PLZ:"
        '
        'PerortLabel
        '
        PerortLabel.AutoSize = True
        PerortLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PerortLabel.ForeColor = System.Drawing.Color.Black
        PerortLabel.Location = New System.Drawing.Point(6, 85)
        PerortLabel.Name = "PerortLabel"
        PerortLabel.Size = New System.Drawing.Size(22, 14)
        PerortLabel.TabIndex = 6
        PerortLabel.Text = "Ort:"
        '
        'PeradresszusatzLabel
        '
        PeradresszusatzLabel.AutoSize = True
        PeradresszusatzLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PeradresszusatzLabel.ForeColor = System.Drawing.Color.Black
        PeradresszusatzLabel.Location = New System.Drawing.Point(6, 108)
        PeradresszusatzLabel.Name = "PeradresszusatzLabel"
        PeradresszusatzLabel.Size = New System.Drawing.Size(62, 14)
        PeradresszusatzLabel.TabIndex = 8
        PeradresszusatzLabel.Text = "Adresszusatz:"
        '
        'Perplz_pfLabel
        '
        Perplz_pfLabel.AutoSize = True
        Perplz_pfLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Perplz_pfLabel.ForeColor = System.Drawing.Color.Black
        Perplz_pfLabel.Location = New System.Drawing.Point(6, 157)
        Perplz_pfLabel.Name = "Perplz_pfLabel"
        Perplz_pfLabel.Size = New System.Drawing.Size(62, 14)
        Perplz_pfLabel.TabIndex = 10
        Perplz_pfLabel.Text = "PLZ Postfach:"
        '
        'PerpostfachLabel
        '
        PerpostfachLabel.AutoSize = True
        PerpostfachLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PerpostfachLabel.ForeColor = System.Drawing.Color.Black
        PerpostfachLabel.Location = New System.Drawing.Point(6, 178)
        PerpostfachLabel.Name = "PerpostfachLabel"
        PerpostfachLabel.Size = New System.Drawing.Size(44, 14)
        PerpostfachLabel.TabIndex = 12
        PerpostfachLabel.Text = "Postfach:"
        '
        'PerspracheLabel
        '
        PerspracheLabel.AutoSize = True
        PerspracheLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PerspracheLabel.ForeColor = System.Drawing.Color.Black
        PerspracheLabel.Location = New System.Drawing.Point(6, 200)
        PerspracheLabel.Name = "PerspracheLabel"
        PerspracheLabel.Size = New System.Drawing.Size(42, 14)
        PerspracheLabel.TabIndex = 14
        PerspracheLabel.Text = "Sprache:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(8, 222)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(61, 14)
        Label1.TabIndex = 19
        Label1.Text = "Anfahrtsweg:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(168, 223)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(20, 14)
        Label2.TabIndex = 20
        Label2.Text = "km"
        '
        'PerName1Label
        '
        Me.PerName1Label.AutoSize = True
        Me.PerName1Label.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerName1Label.ForeColor = System.Drawing.Color.Black
        Me.PerName1Label.Location = New System.Drawing.Point(9, 80)
        Me.PerName1Label.Name = "PerName1Label"
        Me.PerName1Label.Size = New System.Drawing.Size(43, 14)
        Me.PerName1Label.TabIndex = 50
        Me.PerName1Label.Text = "Zuname:"
        '
        'PerName2Label
        '
        Me.PerName2Label.AutoSize = True
        Me.PerName2Label.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerName2Label.ForeColor = System.Drawing.Color.Black
        Me.PerName2Label.Location = New System.Drawing.Point(9, 142)
        Me.PerName2Label.Name = "PerName2Label"
        Me.PerName2Label.Size = New System.Drawing.Size(39, 14)
        Me.PerName2Label.TabIndex = 2
        Me.PerName2Label.Text = "Name2:"
        '
        'Pername3Label
        '
        Me.Pername3Label.AutoSize = True
        Me.Pername3Label.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pername3Label.ForeColor = System.Drawing.Color.Black
        Me.Pername3Label.Location = New System.Drawing.Point(9, 165)
        Me.Pername3Label.Name = "Pername3Label"
        Me.Pername3Label.Size = New System.Drawing.Size(86, 14)
        Me.Pername3Label.TabIndex = 4
        Me.Pername3Label.Text = "Weitere Vornamen:"
        '
        'PerName1TextBox
        '
        Me.PerName1TextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerName1TextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerName1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perName1", True))
        Me.PerName1TextBox.DotBorderDepth = 4
        Me.PerName1TextBox.DotBorderGap = 5
        Me.PerName1TextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerName1TextBox.ExtendedState = True
        Me.PerName1TextBox.Location = New System.Drawing.Point(118, 78)
        Me.PerName1TextBox.Multiline = True
        Me.PerName1TextBox.Name = "PerName1TextBox"
        Me.PerName1TextBox.ShowBorderAlways = True
        Me.PerName1TextBox.Size = New System.Drawing.Size(285, 55)
        Me.PerName1TextBox.TabIndex = 2
        Me.PerName1TextBox.UseEnhancedPasswordChar = False
        '
        'TblpersonenBindingSource
        '
        Me.TblpersonenBindingSource.DataSource = GetType(dradedor.tblpersonen)
        '
        'gbName
        '
        Me.gbName.Controls.Add(PerabteilungLabel)
        Me.gbName.Controls.Add(Me.PerabteilungTextBox)
        Me.gbName.Controls.Add(Per_anridLabel)
        Me.gbName.Controls.Add(Me.Per_anridComboBox)
        Me.gbName.Controls.Add(Me.Per_titidComboBox)
        Me.gbName.Controls.Add(Me.Per_titidLabel)
        Me.gbName.Controls.Add(Me.Pername3Label)
        Me.gbName.Controls.Add(Me.Pername3TextBox)
        Me.gbName.Controls.Add(Me.PerName2Label)
        Me.gbName.Controls.Add(Me.PerName2TextBox)
        Me.gbName.Controls.Add(Me.PerName1TextBox)
        Me.gbName.Controls.Add(Me.PerName1Label)
        Me.gbName.Cursor = System.Windows.Forms.Cursors.Default
        Me.gbName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.gbName.Location = New System.Drawing.Point(3, 38)
        Me.gbName.Name = "gbName"
        Me.gbName.Size = New System.Drawing.Size(428, 229)
        Me.gbName.TabIndex = 1
        Me.gbName.TabStop = False
        Me.gbName.Text = "Name"
        '
        'PerabteilungTextBox
        '
        Me.PerabteilungTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerabteilungTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerabteilungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perabteilung", True))
        Me.PerabteilungTextBox.DotBorderDepth = 4
        Me.PerabteilungTextBox.DotBorderGap = 5
        Me.PerabteilungTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerabteilungTextBox.ExtendedState = True
        Me.PerabteilungTextBox.Location = New System.Drawing.Point(118, 187)
        Me.PerabteilungTextBox.Name = "PerabteilungTextBox"
        Me.PerabteilungTextBox.ShowBorderAlways = True
        Me.PerabteilungTextBox.Size = New System.Drawing.Size(285, 20)
        Me.PerabteilungTextBox.TabIndex = 5
        Me.PerabteilungTextBox.UseEnhancedPasswordChar = False
        '
        'Per_anridComboBox
        '
        Me.Per_anridComboBox.AlphaBlendFactorForControlPainting = 100
        Me.Per_anridComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.Per_anridComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.Per_anridComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.Per_anridComboBox.AutoComplete = True
        Me.Per_anridComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.Per_anridComboBox.AutoCompleteIsCaseSensitive = True
        Me.Per_anridComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Per_anridComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Per_anridComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.Per_anridComboBox.BusyIndicatorText = "Processing..."
        Me.Per_anridComboBox.ColumnsToDisplay = Nothing
        Me.Per_anridComboBox.ColumnWidths = Nothing
        Me.Per_anridComboBox.ComboBoxIsReadOnly = False
        Me.Per_anridComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.Per_anridComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.Per_anridComboBox.CustomComparerImplementor = Nothing
        Me.Per_anridComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.Per_anridComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.Per_anridComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.Per_anridComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblpersonenBindingSource, "per_anrid", True))
        Me.Per_anridComboBox.DataMember = Nothing
        Me.Per_anridComboBox.DataSource = Me.TblanredenBindingSource
        Me.Per_anridComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.Per_anridComboBox.DesiredFilterColumn = 0
        Me.Per_anridComboBox.DisplayMember = "anranrede"
        Me.Per_anridComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Per_anridComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.Per_anridComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Per_anridComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.Per_anridComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.RightBottom
        Me.Per_anridComboBox.DropStyleIsMultiColumn = False
        Me.Per_anridComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.Per_anridComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.Per_anridComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.Per_anridComboBox.FilteringIsON = False
        Me.Per_anridComboBox.FormattingEnabled = True
        Me.Per_anridComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.Per_anridComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.Per_anridComboBox.HeadersToDisplay = Nothing
        Me.Per_anridComboBox.KeepBindingContextInSyncWithParent = False
        Me.Per_anridComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.Per_anridComboBox.Location = New System.Drawing.Point(118, 25)
        Me.Per_anridComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultHeaderImage
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.Per_anridComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.Per_anridComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.Per_anridComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_anridComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_anridComboBox.MultiColumnDropListGridLines = True
        Me.Per_anridComboBox.MultiColumnDropListHoverSelection = False
        Me.Per_anridComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.Per_anridComboBox.MultiColumnDropListWindowIsResizable = True
        Me.Per_anridComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.Per_anridComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.Per_anridComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.Per_anridComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.Per_anridComboBox.Name = "Per_anridComboBox"
        Me.Per_anridComboBox.SelectedIndexFromDropList = -1
        Me.Per_anridComboBox.ShowBorderAlways = True
        Me.Per_anridComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.Per_anridComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.Per_anridComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.Per_anridComboBox.Size = New System.Drawing.Size(285, 21)
        Me.Per_anridComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.Per_anridComboBox.TabIndex = 0
        Me.Per_anridComboBox.TableToLoad = Nothing
        Me.Per_anridComboBox.ValueMember = "anrid"
        '
        'TblanredenBindingSource
        '
        Me.TblanredenBindingSource.DataSource = GetType(dradedor.tblanreden)
        '
        'Per_titidComboBox
        '
        Me.Per_titidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.Per_titidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.Per_titidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.Per_titidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.Per_titidComboBox.AutoComplete = True
        Me.Per_titidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.Per_titidComboBox.AutoCompleteIsCaseSensitive = True
        Me.Per_titidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Per_titidComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Per_titidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.Per_titidComboBox.BusyIndicatorText = "Processing..."
        Me.Per_titidComboBox.ColumnsToDisplay = Nothing
        Me.Per_titidComboBox.ColumnWidths = Nothing
        Me.Per_titidComboBox.ComboBoxIsReadOnly = False
        Me.Per_titidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.Per_titidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.Per_titidComboBox.CustomComparerImplementor = Nothing
        Me.Per_titidComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.Per_titidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.Per_titidComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.Per_titidComboBox.DataMember = Nothing
        Me.Per_titidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.Per_titidComboBox.DesiredFilterColumn = 0
        Me.Per_titidComboBox.DisplayMember = "titname"
        Me.Per_titidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Per_titidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.Per_titidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.Per_titidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.RightBottom
        Me.Per_titidComboBox.DropStyleIsMultiColumn = False
        Me.Per_titidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.Per_titidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.Per_titidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.Per_titidComboBox.FilteringIsON = False
        Me.Per_titidComboBox.FormattingEnabled = True
        Me.Per_titidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.Per_titidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.Per_titidComboBox.HeadersToDisplay = Nothing
        Me.Per_titidComboBox.KeepBindingContextInSyncWithParent = False
        Me.Per_titidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.Per_titidComboBox.Location = New System.Drawing.Point(118, 51)
        Me.Per_titidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultHeaderImage
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.Per_titidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.Per_titidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.Per_titidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_titidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_titidComboBox.MultiColumnDropListGridLines = True
        Me.Per_titidComboBox.MultiColumnDropListHoverSelection = False
        Me.Per_titidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.Per_titidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.Per_titidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.Per_titidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.Per_titidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip1")
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.Per_titidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.Per_titidComboBox.Name = "Per_titidComboBox"
        Me.Per_titidComboBox.SelectedIndexFromDropList = -1
        Me.Per_titidComboBox.ShowBorderAlways = True
        Me.Per_titidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.Per_titidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.Per_titidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.Per_titidComboBox.Size = New System.Drawing.Size(285, 21)
        Me.Per_titidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.Per_titidComboBox.TabIndex = 1
        Me.Per_titidComboBox.TableToLoad = Nothing
        Me.Per_titidComboBox.ValueMember = "titid"
        '
        'Per_titidLabel
        '
        Me.Per_titidLabel.AutoSize = True
        Me.Per_titidLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_titidLabel.ForeColor = System.Drawing.Color.Black
        Me.Per_titidLabel.Location = New System.Drawing.Point(9, 53)
        Me.Per_titidLabel.Name = "Per_titidLabel"
        Me.Per_titidLabel.Size = New System.Drawing.Size(24, 14)
        Me.Per_titidLabel.TabIndex = 50
        Me.Per_titidLabel.Text = "Titel"
        '
        'Pername3TextBox
        '
        Me.Pername3TextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.Pername3TextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.Pername3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "pername3", True))
        Me.Pername3TextBox.DotBorderDepth = 4
        Me.Pername3TextBox.DotBorderGap = 5
        Me.Pername3TextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.Pername3TextBox.ExtendedState = True
        Me.Pername3TextBox.Location = New System.Drawing.Point(118, 162)
        Me.Pername3TextBox.Name = "Pername3TextBox"
        Me.Pername3TextBox.ShowBorderAlways = True
        Me.Pername3TextBox.Size = New System.Drawing.Size(285, 20)
        Me.Pername3TextBox.TabIndex = 4
        Me.Pername3TextBox.UseEnhancedPasswordChar = False
        '
        'PerName2TextBox
        '
        Me.PerName2TextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerName2TextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perName2", True))
        Me.PerName2TextBox.DotBorderDepth = 4
        Me.PerName2TextBox.DotBorderGap = 5
        Me.PerName2TextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerName2TextBox.ExtendedState = True
        Me.PerName2TextBox.Location = New System.Drawing.Point(118, 139)
        Me.PerName2TextBox.Name = "PerName2TextBox"
        Me.PerName2TextBox.ShowBorderAlways = True
        Me.PerName2TextBox.Size = New System.Drawing.Size(285, 20)
        Me.PerName2TextBox.TabIndex = 3
        Me.PerName2TextBox.UseEnhancedPasswordChar = False
        '
        'Per_adaidComboBox
        '
        Me.Per_adaidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.Per_adaidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.Per_adaidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.Per_adaidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.Per_adaidComboBox.AutoComplete = True
        Me.Per_adaidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.Per_adaidComboBox.AutoCompleteIsCaseSensitive = True
        Me.Per_adaidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Per_adaidComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Per_adaidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.Per_adaidComboBox.BusyIndicatorText = "Processing..."
        Me.Per_adaidComboBox.ColumnsToDisplay = Nothing
        Me.Per_adaidComboBox.ColumnWidths = Nothing
        Me.Per_adaidComboBox.ComboBoxIsReadOnly = False
        Me.Per_adaidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.Per_adaidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.Per_adaidComboBox.CustomComparerImplementor = Nothing
        Me.Per_adaidComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.Per_adaidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.Per_adaidComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.Per_adaidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblpersonenBindingSource, "per_adaid", True))
        Me.Per_adaidComboBox.DataMember = Nothing
        Me.Per_adaidComboBox.DataSource = Me.TbladressartenBindingSource
        Me.Per_adaidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.Per_adaidComboBox.DesiredFilterColumn = 0
        Me.Per_adaidComboBox.DisplayMember = "adaname"
        Me.Per_adaidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Per_adaidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.Per_adaidComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Per_adaidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.Per_adaidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.RightBottom
        Me.Per_adaidComboBox.DropStyleIsMultiColumn = False
        Me.Per_adaidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.Per_adaidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.Per_adaidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.Per_adaidComboBox.FilteringIsON = False
        Me.Per_adaidComboBox.FormattingEnabled = True
        Me.Per_adaidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.Per_adaidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.Per_adaidComboBox.HeadersToDisplay = Nothing
        Me.Per_adaidComboBox.KeepBindingContextInSyncWithParent = False
        Me.Per_adaidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.Per_adaidComboBox.Location = New System.Drawing.Point(121, 11)
        Me.Per_adaidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultHeaderImage
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.Per_adaidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.Per_adaidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.Per_adaidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_adaidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_adaidComboBox.MultiColumnDropListGridLines = True
        Me.Per_adaidComboBox.MultiColumnDropListHoverSelection = False
        Me.Per_adaidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.Per_adaidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.Per_adaidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.Per_adaidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.Per_adaidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip2")
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.Per_adaidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.Per_adaidComboBox.Name = "Per_adaidComboBox"
        Me.Per_adaidComboBox.SelectedIndexFromDropList = -1
        Me.Per_adaidComboBox.ShowBorderAlways = True
        Me.Per_adaidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.Per_adaidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.Per_adaidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.Per_adaidComboBox.Size = New System.Drawing.Size(285, 21)
        Me.Per_adaidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.Per_adaidComboBox.TabIndex = 0
        Me.Per_adaidComboBox.TableToLoad = Nothing
        Me.Per_adaidComboBox.ValueMember = "adaid"
        '
        'TbladressartenBindingSource
        '
        Me.TbladressartenBindingSource.DataSource = GetType(dradedor.tbladressarten)
        '
        'TblTitelBindingSource
        '
        Me.TblTitelBindingSource.DataSource = GetType(dradedor.tbltitel)
        '
        'GbAdresse
        '
        Me.GbAdresse.Controls.Add(Me.PerPLZTextBox)
        Me.GbAdresse.Controls.Add(Me.perKilometerTextBox)
        Me.GbAdresse.Controls.Add(Label2)
        Me.GbAdresse.Controls.Add(Label1)
        Me.GbAdresse.Controls.Add(Me.ButtonKarte)
        Me.GbAdresse.Controls.Add(Me.pbPostfach)
        Me.GbAdresse.Controls.Add(PerspracheLabel)
        Me.GbAdresse.Controls.Add(Me.PerspracheTextBox)
        Me.GbAdresse.Controls.Add(PerpostfachLabel)
        Me.GbAdresse.Controls.Add(Me.PerpostfachTextBox)
        Me.GbAdresse.Controls.Add(Perplz_pfLabel)
        Me.GbAdresse.Controls.Add(Me.Perplz_pfTextBox)
        Me.GbAdresse.Controls.Add(PeradresszusatzLabel)
        Me.GbAdresse.Controls.Add(Me.PeradresszusatzTextBox)
        Me.GbAdresse.Controls.Add(PerortLabel)
        Me.GbAdresse.Controls.Add(Me.PerortTextBox)
        Me.GbAdresse.Controls.Add(PerplzLabel)
        Me.GbAdresse.Controls.Add(PerstrLabel)
        Me.GbAdresse.Controls.Add(Me.PerstrTextBox)
        Me.GbAdresse.Controls.Add(Me.Per_lndIdComboBox)
        Me.GbAdresse.Controls.Add(Per_lndidLabel)
        Me.GbAdresse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GbAdresse.ForeColor = System.Drawing.Color.Black
        Me.GbAdresse.Location = New System.Drawing.Point(452, 3)
        Me.GbAdresse.Name = "GbAdresse"
        Me.GbAdresse.Size = New System.Drawing.Size(442, 264)
        Me.GbAdresse.TabIndex = 2
        Me.GbAdresse.TabStop = False
        Me.GbAdresse.Text = "Anschrift"
        '
        'PerPLZTextBox
        '
        Me.PerPLZTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PerPLZTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.PerPLZTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerPLZTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerPLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perplz", True))
        Me.PerPLZTextBox.DotBorderDepth = 4
        Me.PerPLZTextBox.DotBorderGap = 5
        Me.PerPLZTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerPLZTextBox.ExtendedState = True
        Me.PerPLZTextBox.Location = New System.Drawing.Point(122, 60)
        Me.PerPLZTextBox.MaxLength = 5
        Me.PerPLZTextBox.Name = "PerPLZTextBox"
        Me.PerPLZTextBox.ShowBorderAlways = True
        Me.PerPLZTextBox.Size = New System.Drawing.Size(299, 20)
        Me.PerPLZTextBox.TabIndex = 2
        Me.PerPLZTextBox.UseEnhancedPasswordChar = False
        '
        'perKilometerTextBox
        '
        Me.perKilometerTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.perKilometerTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.perKilometerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perKilometer", True))
        Me.perKilometerTextBox.DotBorderDepth = 4
        Me.perKilometerTextBox.DotBorderGap = 5
        Me.perKilometerTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.perKilometerTextBox.ExtendedState = True
        Me.perKilometerTextBox.Location = New System.Drawing.Point(122, 221)
        Me.perKilometerTextBox.Name = "perKilometerTextBox"
        Me.perKilometerTextBox.ShowBorderAlways = True
        Me.perKilometerTextBox.Size = New System.Drawing.Size(40, 20)
        Me.perKilometerTextBox.TabIndex = 8
        Me.perKilometerTextBox.UseEnhancedPasswordChar = False
        '
        'ButtonKarte
        '
        Me.ButtonKarte.Image = My.Resources.Resources.car_compact_orange
        Me.ButtonKarte.Location = New System.Drawing.Point(194, 221)
        Me.ButtonKarte.Name = "ButtonKarte"
        Me.ButtonKarte.Size = New System.Drawing.Size(58, 42)
        Me.ButtonKarte.TabIndex = 17
        Me.ButtonKarte.TabStop = False
        Me.ButtonKarte.UseVisualStyleBackColor = True
        '
        'pbPostfach
        '
        Me.pbPostfach.Image = My.Resources.Resources.about
        Me.pbPostfach.Location = New System.Drawing.Point(88, 157)
        Me.pbPostfach.Name = "pbPostfach"
        Me.pbPostfach.Size = New System.Drawing.Size(28, 29)
        Me.pbPostfach.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbPostfach.TabIndex = 16
        Me.pbPostfach.TabStop = False
        Me.pbPostfach.Visible = False
        '
        'PerspracheTextBox
        '
        Me.PerspracheTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerspracheTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerspracheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "persprache", True))
        Me.PerspracheTextBox.DotBorderDepth = 4
        Me.PerspracheTextBox.DotBorderGap = 5
        Me.PerspracheTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerspracheTextBox.ExtendedState = True
        Me.PerspracheTextBox.Location = New System.Drawing.Point(122, 197)
        Me.PerspracheTextBox.Name = "PerspracheTextBox"
        Me.PerspracheTextBox.ShowBorderAlways = True
        Me.PerspracheTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PerspracheTextBox.TabIndex = 7
        Me.PerspracheTextBox.UseEnhancedPasswordChar = False
        '
        'PerpostfachTextBox
        '
        Me.PerpostfachTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerpostfachTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerpostfachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perpostfach", True))
        Me.PerpostfachTextBox.DotBorderDepth = 4
        Me.PerpostfachTextBox.DotBorderGap = 5
        Me.PerpostfachTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerpostfachTextBox.ExtendedState = True
        Me.PerpostfachTextBox.Location = New System.Drawing.Point(122, 175)
        Me.PerpostfachTextBox.Name = "PerpostfachTextBox"
        Me.PerpostfachTextBox.ShowBorderAlways = True
        Me.PerpostfachTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PerpostfachTextBox.TabIndex = 6
        Me.PerpostfachTextBox.UseEnhancedPasswordChar = False
        '
        'Perplz_pfTextBox
        '
        Me.Perplz_pfTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.Perplz_pfTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.Perplz_pfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perplz_pf", True))
        Me.Perplz_pfTextBox.DotBorderDepth = 4
        Me.Perplz_pfTextBox.DotBorderGap = 5
        Me.Perplz_pfTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.Perplz_pfTextBox.ExtendedState = True
        Me.Perplz_pfTextBox.Location = New System.Drawing.Point(122, 154)
        Me.Perplz_pfTextBox.Name = "Perplz_pfTextBox"
        Me.Perplz_pfTextBox.ShowBorderAlways = True
        Me.Perplz_pfTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Perplz_pfTextBox.TabIndex = 5
        Me.Perplz_pfTextBox.UseEnhancedPasswordChar = False
        '
        'PeradresszusatzTextBox
        '
        Me.PeradresszusatzTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PeradresszusatzTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PeradresszusatzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "peradresszusatz", True))
        Me.PeradresszusatzTextBox.DotBorderDepth = 4
        Me.PeradresszusatzTextBox.DotBorderGap = 5
        Me.PeradresszusatzTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PeradresszusatzTextBox.ExtendedState = True
        Me.PeradresszusatzTextBox.Location = New System.Drawing.Point(122, 105)
        Me.PeradresszusatzTextBox.Multiline = True
        Me.PeradresszusatzTextBox.Name = "PeradresszusatzTextBox"
        Me.PeradresszusatzTextBox.ShowBorderAlways = True
        Me.PeradresszusatzTextBox.Size = New System.Drawing.Size(300, 46)
        Me.PeradresszusatzTextBox.TabIndex = 4
        Me.PeradresszusatzTextBox.UseEnhancedPasswordChar = False
        '
        'PerortTextBox
        '
        Me.PerortTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PerortTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.PerortTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerortTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perort", True))
        Me.PerortTextBox.DotBorderDepth = 4
        Me.PerortTextBox.DotBorderGap = 5
        Me.PerortTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerortTextBox.ExtendedState = True
        Me.PerortTextBox.Location = New System.Drawing.Point(122, 82)
        Me.PerortTextBox.Name = "PerortTextBox"
        Me.PerortTextBox.ShowBorderAlways = True
        Me.PerortTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PerortTextBox.TabIndex = 3
        Me.PerortTextBox.UseEnhancedPasswordChar = False
        '
        'PerstrTextBox
        '
        Me.PerstrTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerstrTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.PerstrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perstr", True))
        Me.PerstrTextBox.DotBorderDepth = 4
        Me.PerstrTextBox.DotBorderGap = 5
        Me.PerstrTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerstrTextBox.ExtendedState = True
        Me.PerstrTextBox.Location = New System.Drawing.Point(122, 38)
        Me.PerstrTextBox.Name = "PerstrTextBox"
        Me.PerstrTextBox.ShowBorderAlways = True
        Me.PerstrTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PerstrTextBox.TabIndex = 1
        Me.PerstrTextBox.UseEnhancedPasswordChar = False
        '
        'Per_lndIdComboBox
        '
        Me.Per_lndIdComboBox.AlphaBlendFactorForControlPainting = 100
        Me.Per_lndIdComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.Per_lndIdComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.Per_lndIdComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.Per_lndIdComboBox.AutoComplete = True
        Me.Per_lndIdComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.Per_lndIdComboBox.AutoCompleteIsCaseSensitive = True
        Me.Per_lndIdComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Per_lndIdComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Per_lndIdComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.Per_lndIdComboBox.BusyIndicatorText = "Processing..."
        Me.Per_lndIdComboBox.ColumnsToDisplay = Nothing
        Me.Per_lndIdComboBox.ColumnWidths = Nothing
        Me.Per_lndIdComboBox.ComboBoxIsReadOnly = False
        Me.Per_lndIdComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.Per_lndIdComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.Per_lndIdComboBox.CustomComparerImplementor = Nothing
        Me.Per_lndIdComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.Per_lndIdComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.Per_lndIdComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.Per_lndIdComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblpersonenBindingSource, "per_lndid", True))
        Me.Per_lndIdComboBox.DataMember = Nothing
        Me.Per_lndIdComboBox.DataSource = Me.TbllaenderBindingSource
        Me.Per_lndIdComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.Per_lndIdComboBox.DesiredFilterColumn = 0
        Me.Per_lndIdComboBox.DisplayMember = "lndname"
        Me.Per_lndIdComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Per_lndIdComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.Per_lndIdComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Per_lndIdComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.Per_lndIdComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.RightBottom
        Me.Per_lndIdComboBox.DropStyleIsMultiColumn = False
        Me.Per_lndIdComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.Per_lndIdComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.Per_lndIdComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.Per_lndIdComboBox.FilteringIsON = False
        Me.Per_lndIdComboBox.FormattingEnabled = True
        Me.Per_lndIdComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.Per_lndIdComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.Per_lndIdComboBox.HeadersToDisplay = Nothing
        Me.Per_lndIdComboBox.KeepBindingContextInSyncWithParent = False
        Me.Per_lndIdComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.Per_lndIdComboBox.Location = New System.Drawing.Point(122, 16)
        Me.Per_lndIdComboBox.MaxDropDownItems = 100
        Me.Per_lndIdComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultHeaderImage
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.Per_lndIdComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.Per_lndIdComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.Per_lndIdComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Per_lndIdComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.Per_lndIdComboBox.MultiColumnDropListGridLines = True
        Me.Per_lndIdComboBox.MultiColumnDropListHoverSelection = False
        Me.Per_lndIdComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.Per_lndIdComboBox.MultiColumnDropListWindowIsResizable = True
        Me.Per_lndIdComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.Per_lndIdComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.Per_lndIdComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip3")
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.Per_lndIdComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.Per_lndIdComboBox.Name = "Per_lndIdComboBox"
        Me.Per_lndIdComboBox.SelectedIndexFromDropList = -1
        Me.Per_lndIdComboBox.ShowBorderAlways = True
        Me.Per_lndIdComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.Per_lndIdComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.Per_lndIdComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.Per_lndIdComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Per_lndIdComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.Per_lndIdComboBox.TabIndex = 0
        Me.Per_lndIdComboBox.TableToLoad = Nothing
        Me.Per_lndIdComboBox.ValueMember = "lndid"
        '
        'TbllaenderBindingSource
        '
        Me.TbllaenderBindingSource.DataSource = GetType(dradedor.tbllaender)
        '
        'TblPostleitzahlenBindingSource
        '
        Me.TblPostleitzahlenBindingSource.DataSource = GetType(dradedor.tblPostleitzahlen)
        '
        'gbBemerkungen
        '
        Me.gbBemerkungen.Controls.Add(Me.PerkommentarTextBox)
        Me.gbBemerkungen.ForeColor = System.Drawing.Color.Black
        Me.gbBemerkungen.Location = New System.Drawing.Point(15, 325)
        Me.gbBemerkungen.Name = "gbBemerkungen"
        Me.gbBemerkungen.Size = New System.Drawing.Size(879, 47)
        Me.gbBemerkungen.TabIndex = 3
        Me.gbBemerkungen.TabStop = False
        Me.gbBemerkungen.Text = "Bemerkungen allgemeiner Art (patienten- oder dienstbezogene können Sie im entspre" & _
            "chenden Kontext pflegen)"
        '
        'PerkommentarTextBox
        '
        Me.PerkommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PerkommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PerkommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblpersonenBindingSource, "perkommentar", True))
        Me.PerkommentarTextBox.DotBorderDepth = 4
        Me.PerkommentarTextBox.DotBorderGap = 5
        Me.PerkommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Never
        Me.PerkommentarTextBox.ExtendedState = True
        Me.PerkommentarTextBox.Location = New System.Drawing.Point(6, 19)
        Me.PerkommentarTextBox.Multiline = True
        Me.PerkommentarTextBox.Name = "PerkommentarTextBox"
        Me.PerkommentarTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PerkommentarTextBox.ShowBorderAlways = True
        Me.PerkommentarTextBox.Size = New System.Drawing.Size(850, 24)
        Me.PerkommentarTextBox.TabIndex = 0
        Me.PerkommentarTextBox.UseEnhancedPasswordChar = False
        '
        'TblkommunikationBindingSource
        '
        ' Mono: typed, not chained to TblpersonenBindingSource, where Mono keeps a stale position; the code binds the contacts.
        Me.TblkommunikationBindingSource.DataSource = GetType(dradedor.tblkommunikation)
        '
        'gbKommunikation
        '
        Me.gbKommunikation.Controls.Add(Me.TblkommunikationDataGridView)
        Me.gbKommunikation.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbKommunikation.ForeColor = System.Drawing.Color.Black
        Me.gbKommunikation.Location = New System.Drawing.Point(15, 378)
        Me.gbKommunikation.Name = "gbKommunikation"
        Me.gbKommunikation.Size = New System.Drawing.Size(856, 112)
        Me.gbKommunikation.TabIndex = 4
        Me.gbKommunikation.TabStop = False
        Me.gbKommunikation.Text = "Kommunikationsmöglichkeiten"
        '
        'TblkommunikationDataGridView
        '
        Me.TblkommunikationDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.TblkommunikationDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TblkommunikationDataGridView.AutoGenerateColumns = False
        Me.TblkommunikationDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblkommunikationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumnkomPrioritaet, Me.DataGridViewTextBoxColumnkomTyp, Me.komShowOnScreen, Me.komShowOnPrint, Me.DataGridViewTextBoxColumnkomEintrag})
        Me.TblkommunikationDataGridView.DataSource = Me.TblkommunikationBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblkommunikationDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.TblkommunikationDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblkommunikationDataGridView.Location = New System.Drawing.Point(3, 14)
        Me.TblkommunikationDataGridView.Name = "TblkommunikationDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblkommunikationDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.TblkommunikationDataGridView.Size = New System.Drawing.Size(850, 95)
        Me.TblkommunikationDataGridView.TabIndex = 0
        '
        'gbEthnik
        '
        Me.gbEthnik.Controls.Add(Me.per_relidCombobox)
        Me.gbEthnik.Controls.Add(Me.Label3)
        Me.gbEthnik.Controls.Add(Me.lblHerkunftsland)
        Me.gbEthnik.Controls.Add(Me.per_lndidHerkunftComboBox)
        Me.gbEthnik.Location = New System.Drawing.Point(4, 274)
        Me.gbEthnik.Name = "gbEthnik"
        Me.gbEthnik.Size = New System.Drawing.Size(890, 45)
        Me.gbEthnik.TabIndex = 7
        Me.gbEthnik.TabStop = False
        Me.gbEthnik.Text = "Ethnischer Hintergrund"
        '
        'per_relidCombobox
        '
        Me.per_relidCombobox.AlphaBlendFactorForControlPainting = 100
        Me.per_relidCombobox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.per_relidCombobox.AlphaBlendFactorForItemSelectionColor = 70
        Me.per_relidCombobox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.per_relidCombobox.AutoComplete = True
        Me.per_relidCombobox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.per_relidCombobox.AutoCompleteIsCaseSensitive = True
        Me.per_relidCombobox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.per_relidCombobox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.per_relidCombobox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.per_relidCombobox.BusyIndicatorText = "Processing..."
        Me.per_relidCombobox.ColumnsToDisplay = Nothing
        Me.per_relidCombobox.ColumnWidths = Nothing
        Me.per_relidCombobox.ComboBoxIsReadOnly = False
        Me.per_relidCombobox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.per_relidCombobox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.per_relidCombobox.CustomComparerImplementor = Nothing
        Me.per_relidCombobox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.per_relidCombobox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.per_relidCombobox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.per_relidCombobox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblpersonenBindingSource, "tblReligionen", True))
        Me.per_relidCombobox.DataMember = Nothing
        Me.per_relidCombobox.DataSource = Me.TblReligionenBindingSource
        Me.per_relidCombobox.DataSourceViewCustomSortingExpression = Nothing
        Me.per_relidCombobox.DesiredFilterColumn = 0
        Me.per_relidCombobox.DisplayMember = "relBezeichnung"
        Me.per_relidCombobox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.per_relidCombobox.DrawTheControlBasedOnWindowsOS = True
        Me.per_relidCombobox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.per_relidCombobox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.RightBottom
        Me.per_relidCombobox.DropStyleIsMultiColumn = False
        Me.per_relidCombobox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.per_relidCombobox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.per_relidCombobox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.per_relidCombobox.FilteringIsON = False
        Me.per_relidCombobox.FormattingEnabled = True
        Me.per_relidCombobox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.per_relidCombobox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.per_relidCombobox.HeadersToDisplay = Nothing
        Me.per_relidCombobox.KeepBindingContextInSyncWithParent = False
        Me.per_relidCombobox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.per_relidCombobox.Location = New System.Drawing.Point(570, 18)
        Me.per_relidCombobox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultHeaderImage
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.per_relidCombobox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.per_relidCombobox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.per_relidCombobox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_relidCombobox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.per_relidCombobox.MultiColumnDropListGridLines = True
        Me.per_relidCombobox.MultiColumnDropListHoverSelection = False
        Me.per_relidCombobox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.per_relidCombobox.MultiColumnDropListWindowIsResizable = True
        Me.per_relidCombobox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.per_relidCombobox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.per_relidCombobox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip4")
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.per_relidCombobox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.per_relidCombobox.Name = "per_relidCombobox"
        Me.per_relidCombobox.SelectedIndexFromDropList = -1
        Me.per_relidCombobox.ShowBorderAlways = True
        Me.per_relidCombobox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.per_relidCombobox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.per_relidCombobox.ShowFilterOptionsInMultiColumnMode = True
        Me.per_relidCombobox.Size = New System.Drawing.Size(299, 21)
        Me.per_relidCombobox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.per_relidCombobox.TabIndex = 54
        Me.per_relidCombobox.TableToLoad = Nothing
        Me.per_relidCombobox.ValueMember = "relid"
        '
        'TblReligionenBindingSource
        '
        Me.TblReligionenBindingSource.DataSource = GetType(dradedor.tblReligionen)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(456, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 14)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Eth. Umfeld - Religion"
        '
        'lblHerkunftsland
        '
        Me.lblHerkunftsland.AutoSize = True
        Me.lblHerkunftsland.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHerkunftsland.ForeColor = System.Drawing.Color.Black
        Me.lblHerkunftsland.Location = New System.Drawing.Point(8, 25)
        Me.lblHerkunftsland.Name = "lblHerkunftsland"
        Me.lblHerkunftsland.Size = New System.Drawing.Size(65, 14)
        Me.lblHerkunftsland.TabIndex = 51
        Me.lblHerkunftsland.Text = "Herkunftsland"
        '
        'per_lndidHerkunftComboBox
        '
        Me.per_lndidHerkunftComboBox.AlphaBlendFactorForControlPainting = 100
        Me.per_lndidHerkunftComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.per_lndidHerkunftComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.per_lndidHerkunftComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.per_lndidHerkunftComboBox.AutoComplete = True
        Me.per_lndidHerkunftComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.per_lndidHerkunftComboBox.AutoCompleteIsCaseSensitive = True
        Me.per_lndidHerkunftComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.per_lndidHerkunftComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.per_lndidHerkunftComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.per_lndidHerkunftComboBox.BusyIndicatorText = "Processing..."
        Me.per_lndidHerkunftComboBox.ColumnsToDisplay = Nothing
        Me.per_lndidHerkunftComboBox.ColumnWidths = Nothing
        Me.per_lndidHerkunftComboBox.ComboBoxIsReadOnly = False
        Me.per_lndidHerkunftComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.per_lndidHerkunftComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.per_lndidHerkunftComboBox.CustomComparerImplementor = Nothing
        Me.per_lndidHerkunftComboBox.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.per_lndidHerkunftComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.per_lndidHerkunftComboBox.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.per_lndidHerkunftComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblpersonenBindingSource, "tbllaender1", True))
        Me.per_lndidHerkunftComboBox.DataMember = Nothing
        Me.per_lndidHerkunftComboBox.DataSource = Me.TbllaenderHerkunftBindingSource
        Me.per_lndidHerkunftComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.per_lndidHerkunftComboBox.DesiredFilterColumn = 0
        Me.per_lndidHerkunftComboBox.DisplayMember = "lndname"
        Me.per_lndidHerkunftComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.per_lndidHerkunftComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.per_lndidHerkunftComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.per_lndidHerkunftComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.RightBottom
        Me.per_lndidHerkunftComboBox.DropStyleIsMultiColumn = False
        Me.per_lndidHerkunftComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.per_lndidHerkunftComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.per_lndidHerkunftComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.per_lndidHerkunftComboBox.FilteringIsON = False
        Me.per_lndidHerkunftComboBox.FormattingEnabled = True
        Me.per_lndidHerkunftComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.per_lndidHerkunftComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.per_lndidHerkunftComboBox.HeadersToDisplay = Nothing
        Me.per_lndidHerkunftComboBox.KeepBindingContextInSyncWithParent = False
        Me.per_lndidHerkunftComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.per_lndidHerkunftComboBox.Location = New System.Drawing.Point(117, 18)
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.DefaultHeaderImage
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.per_lndidHerkunftComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.per_lndidHerkunftComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.per_lndidHerkunftComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_lndidHerkunftComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.per_lndidHerkunftComboBox.MultiColumnDropListGridLines = True
        Me.per_lndidHerkunftComboBox.MultiColumnDropListHoverSelection = False
        Me.per_lndidHerkunftComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Roll
        Me.per_lndidHerkunftComboBox.MultiColumnDropListWindowIsResizable = True
        Me.per_lndidHerkunftComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.per_lndidHerkunftComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.per_lndidHerkunftComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip5")
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.per_lndidHerkunftComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.per_lndidHerkunftComboBox.Name = "per_lndidHerkunftComboBox"
        Me.per_lndidHerkunftComboBox.SelectedIndexFromDropList = -1
        Me.per_lndidHerkunftComboBox.ShowBorderAlways = True
        Me.per_lndidHerkunftComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.per_lndidHerkunftComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.per_lndidHerkunftComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.per_lndidHerkunftComboBox.Size = New System.Drawing.Size(285, 21)
        Me.per_lndidHerkunftComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.per_lndidHerkunftComboBox.TabIndex = 2
        Me.per_lndidHerkunftComboBox.TableToLoad = Nothing
        Me.per_lndidHerkunftComboBox.ValueMember = "lndid"
        '
        'TbllaenderHerkunftBindingSource
        '
        Me.TbllaenderHerkunftBindingSource.DataSource = GetType(dradedor.tbllaender)
        '
        'DataGridViewTextBoxColumnkomPrioritaet
        '
        Me.DataGridViewTextBoxColumnkomPrioritaet.DataPropertyName = "kompriorität"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumnkomPrioritaet.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumnkomPrioritaet.HeaderText = "Reihenfolge"
        Me.DataGridViewTextBoxColumnkomPrioritaet.Name = "DataGridViewTextBoxColumnkomPrioritaet"
        Me.DataGridViewTextBoxColumnkomPrioritaet.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumnkomPrioritaet.ToolTipText = "Hier entscheiden Sie, in welcher Reihenfolge die Einträge angezeigt werden. Der n" & _
            "iedrigste Nummer wird in Schnell-Infos angezeigt."
        Me.DataGridViewTextBoxColumnkomPrioritaet.Width = 90
        '
        'DataGridViewTextBoxColumnkomTyp
        '
        Me.DataGridViewTextBoxColumnkomTyp.DataPropertyName = "komtyp"
        Me.DataGridViewTextBoxColumnkomTyp.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumnkomTyp.Name = "DataGridViewTextBoxColumnkomTyp"
        Me.DataGridViewTextBoxColumnkomTyp.ToolTipText = "Hier können Sie einen eigenen Text vergeben: z.B. ""Telefon-Nr."", ""Email"" ""Telefo" & _
            "n-Nr. der Tochter"" etc."
        Me.DataGridViewTextBoxColumnkomTyp.Width = 275
        '
        'komShowOnScreen
        '
        Me.komShowOnScreen.DataPropertyName = "komShowOnScreen"
        Me.komShowOnScreen.HeaderText = "Adressfeld"
        Me.komShowOnScreen.Name = "komShowOnScreen"
        Me.komShowOnScreen.ToolTipText = "Wenn aktiviert, wird die Nummer  im Adressfeld angezeigt"
        Me.komShowOnScreen.Width = 75
        '
        'komShowOnPrint
        '
        Me.komShowOnPrint.DataPropertyName = "komShowOnPrint"
        Me.komShowOnPrint.HeaderText = "Druck"
        Me.komShowOnPrint.Name = "komShowOnPrint"
        Me.komShowOnPrint.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.komShowOnPrint.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.komShowOnPrint.ToolTipText = "Wenn aktiviert, wird die Nummer auf den Ausdrucken gelistet"
        Me.komShowOnPrint.Width = 75
        '
        'DataGridViewTextBoxColumnkomEintrag
        '
        Me.DataGridViewTextBoxColumnkomEintrag.DataPropertyName = "komeintrag"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumnkomEintrag.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumnkomEintrag.HeaderText = "Eintrag"
        Me.DataGridViewTextBoxColumnkomEintrag.Name = "DataGridViewTextBoxColumnkomEintrag"
        Me.DataGridViewTextBoxColumnkomEintrag.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumnkomEintrag.ToolTipText = "Hier steht der eigentliche Eintrag. "
        Me.DataGridViewTextBoxColumnkomEintrag.Width = 283
        '
        'uc_person
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CausesValidation = False
        Me.Controls.Add(Me.gbEthnik)
        Me.Controls.Add(Me.gbKommunikation)
        Me.Controls.Add(Me.gbBemerkungen)
        Me.Controls.Add(Me.GbAdresse)
        Me.Controls.Add(Me.Per_adaidComboBox)
        Me.Controls.Add(Per_adaidLabel)
        Me.Controls.Add(Me.gbName)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Name = "uc_person"
        Me.Size = New System.Drawing.Size(899, 515)
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbName.ResumeLayout(False)
        Me.gbName.PerformLayout()
        CType(Me.TblanredenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbladressartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTitelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbAdresse.ResumeLayout(False)
        Me.GbAdresse.PerformLayout()
        CType(Me.pbPostfach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllaenderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPostleitzahlenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBemerkungen.ResumeLayout(False)
        Me.gbBemerkungen.PerformLayout()
        CType(Me.TblkommunikationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKommunikation.ResumeLayout(False)
        CType(Me.TblkommunikationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEthnik.ResumeLayout(False)
        Me.gbEthnik.PerformLayout()
        CType(Me.TblReligionenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllaenderHerkunftBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
