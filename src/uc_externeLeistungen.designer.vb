<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_externeLeistungen
    Inherits uc_detail

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_externeLeistungen))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TblExterneLeistungenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblExterneLeistungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.dgvExterneLeistungen = New System.Windows.Forms.DataGridView()
        Me.dgvtxtfreArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvFreDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvChIntern = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvtxtFreAnforderer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbfreArt = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.dtfreDatum = New System.Windows.Forms.DateTimePicker()
        Me.lblfreArt = New System.Windows.Forms.Label()
        Me.lblfreDatum = New System.Windows.Forms.Label()
        Me.cbEinsatzIntern = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.txtfreNameAnforderer = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.gbAdresseAnforderer = New System.Windows.Forms.GroupBox()
        Me.gbKommentar = New System.Windows.Forms.GroupBox()
        Me.txtfreKommentar = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        CType(Me.TblExterneLeistungenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblExterneLeistungenBindingNavigator.SuspendLayout()
        CType(Me.TblExterneLeistungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvExterneLeistungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAdresseAnforderer.SuspendLayout()
        Me.gbKommentar.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblExterneLeistungenBindingNavigator
        '
        Me.TblExterneLeistungenBindingNavigator.AddNewItem = Nothing
        Me.TblExterneLeistungenBindingNavigator.BindingSource = Me.TblExterneLeistungenBindingSource
        Me.TblExterneLeistungenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblExterneLeistungenBindingNavigator.DeleteItem = Nothing
        Me.TblExterneLeistungenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TblExterneLeistungenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblExterneLeistungenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblExterneLeistungenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblExterneLeistungenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblExterneLeistungenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblExterneLeistungenBindingNavigator.Name = "TblExterneLeistungenBindingNavigator"
        Me.TblExterneLeistungenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblExterneLeistungenBindingNavigator.Size = New System.Drawing.Size(1143, 25)
        Me.TblExterneLeistungenBindingNavigator.TabIndex = 0
        Me.TblExterneLeistungenBindingNavigator.Text = "BindingNavigator1"
        '
        'TblExterneLeistungenBindingSource
        '
        Me.TblExterneLeistungenBindingSource.DataSource = GetType(dradedor.tblExterneLeistungen)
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
        'dgvExterneLeistungen
        '
        Me.dgvExterneLeistungen.AllowUserToAddRows = False
        Me.dgvExterneLeistungen.AllowUserToDeleteRows = False
        Me.dgvExterneLeistungen.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvExterneLeistungen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvExterneLeistungen.AutoGenerateColumns = False
        Me.dgvExterneLeistungen.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvExterneLeistungen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvExterneLeistungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvExterneLeistungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvtxtfreArt, Me.dgvFreDatum, Me.dgvChIntern, Me.dgvtxtFreAnforderer})
        Me.dgvExterneLeistungen.DataSource = Me.TblExterneLeistungenBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvExterneLeistungen.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvExterneLeistungen.Location = New System.Drawing.Point(22, 284)
        Me.dgvExterneLeistungen.Name = "dgvExterneLeistungen"
        Me.dgvExterneLeistungen.Size = New System.Drawing.Size(754, 244)
        Me.dgvExterneLeistungen.TabIndex = 1
        '
        'dgvtxtfreArt
        '
        Me.dgvtxtfreArt.HeaderText = "Leistungsart"
        Me.dgvtxtfreArt.Name = "dgvtxtfreArt"
        Me.dgvtxtfreArt.ReadOnly = True
        Me.dgvtxtfreArt.Width = 200
        '
        'dgvFreDatum
        '
        Me.dgvFreDatum.DataPropertyName = "freDatum"
        Me.dgvFreDatum.HeaderText = "Datum"
        Me.dgvFreDatum.Name = "dgvFreDatum"
        Me.dgvFreDatum.ReadOnly = True
        '
        'dgvChIntern
        '
        Me.dgvChIntern.DataPropertyName = "freIstIntern"
        Me.dgvChIntern.FalseValue = "False"
        Me.dgvChIntern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dgvChIntern.HeaderText = "Intern?"
        Me.dgvChIntern.Name = "dgvChIntern"
        Me.dgvChIntern.ReadOnly = True
        Me.dgvChIntern.TrueValue = "True"
        '
        'dgvtxtFreAnforderer
        '
        Me.dgvtxtFreAnforderer.DataPropertyName = "freNameAnforderer"
        Me.dgvtxtFreAnforderer.HeaderText = "Anforderer"
        Me.dgvtxtFreAnforderer.Name = "dgvtxtFreAnforderer"
        Me.dgvtxtFreAnforderer.ReadOnly = True
        Me.dgvtxtFreAnforderer.Width = 300
        '
        'cbfreArt
        '
        Me.cbfreArt.AlphaBlendFactorForControlPainting = CType(100, Byte)
        Me.cbfreArt.AlphaBlendFactorForDropDownPressedColor = CType(70, Byte)
        Me.cbfreArt.AlphaBlendFactorForItemSelectionColor = CType(70, Byte)
        Me.cbfreArt.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Byte)
        Me.cbfreArt.AutoComplete = True
        Me.cbfreArt.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbfreArt.AutoCompleteIsCaseSensitive = True
        Me.cbfreArt.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbfreArt.BusyIndicatorText = "Processing..."
        Me.cbfreArt.ColumnsToDisplay = Nothing
        Me.cbfreArt.ColumnWidths = Nothing
        Me.cbfreArt.ComboBoxIsReadOnly = False
        Me.cbfreArt.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbfreArt.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbfreArt.CustomComparerImplementor = Nothing
        Me.cbfreArt.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbfreArt.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbfreArt.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbfreArt.DataMember = Nothing
        Me.cbfreArt.DataSourceViewCustomSortingExpression = Nothing
        Me.cbfreArt.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfreArt.DrawTheControlBasedOnWindowsOS = True
        Me.cbfreArt.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbfreArt.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.Bottom
        Me.cbfreArt.DropStyleIsMultiColumn = False
        Me.cbfreArt.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbfreArt.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbfreArt.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbfreArt.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbfreArt.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbfreArt.HeadersToDisplay = Nothing
        Me.cbfreArt.Items.AddRange(New Object() {"Notarzteinsatz", "Krankenhauseinweisung"})
        Me.cbfreArt.KeepBindingContextInSyncWithParent = False
        Me.cbfreArt.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbfreArt.Location = New System.Drawing.Point(111, 60)
        Me.cbfreArt.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbfreArt.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbfreArt.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbfreArt.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbfreArt.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbfreArt.MultiColumnDropListGridLines = True
        Me.cbfreArt.MultiColumnDropListHoverSelection = False
        Me.cbfreArt.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Blend_from_center
        Me.cbfreArt.MultiColumnDropListWindowIsResizable = True
        Me.cbfreArt.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbfreArt.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbfreArt.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbfreArt.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbfreArt.Name = "cbfreArt"
        Me.cbfreArt.SelectedIndexFromDropList = -1
        Me.cbfreArt.ShowBorderAlways = True
        Me.cbfreArt.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbfreArt.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbfreArt.ShowFilterOptionsInMultiColumnMode = True
        Me.cbfreArt.Size = New System.Drawing.Size(267, 21)
        Me.cbfreArt.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbfreArt.TabIndex = 0
        Me.cbfreArt.TableToLoad = Nothing
        '
        'dtfreDatum
        '
        Me.dtfreDatum.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblExterneLeistungenBindingSource, "freDatum", True))
        Me.dtfreDatum.Location = New System.Drawing.Point(111, 84)
        Me.dtfreDatum.Name = "dtfreDatum"
        Me.dtfreDatum.Size = New System.Drawing.Size(267, 20)
        Me.dtfreDatum.TabIndex = 3
        '
        'lblfreArt
        '
        Me.lblfreArt.AutoSize = True
        Me.lblfreArt.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfreArt.ForeColor = System.Drawing.Color.Black
        Me.lblfreArt.Location = New System.Drawing.Point(19, 68)
        Me.lblfreArt.Name = "lblfreArt"
        Me.lblfreArt.Size = New System.Drawing.Size(59, 14)
        Me.lblfreArt.TabIndex = 4
        Me.lblfreArt.Text = "Leistungsart:"
        '
        'lblfreDatum
        '
        Me.lblfreDatum.AutoSize = True
        Me.lblfreDatum.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfreDatum.ForeColor = System.Drawing.Color.Black
        Me.lblfreDatum.Location = New System.Drawing.Point(19, 90)
        Me.lblfreDatum.Name = "lblfreDatum"
        Me.lblfreDatum.Size = New System.Drawing.Size(37, 14)
        Me.lblfreDatum.TabIndex = 5
        Me.lblfreDatum.Text = "Datum:"
        '
        'cbEinsatzIntern
        '
        Me.cbEinsatzIntern.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEinsatzIntern.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbEinsatzIntern.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblExterneLeistungenBindingSource, "freIstIntern", True))
        Me.cbEinsatzIntern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbEinsatzIntern.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinsatzIntern.ForeColor = System.Drawing.Color.Black
        Me.cbEinsatzIntern.Location = New System.Drawing.Point(19, 110)
        Me.cbEinsatzIntern.Margin = New System.Windows.Forms.Padding(0)
        Me.cbEinsatzIntern.Name = "cbEinsatzIntern"
        Me.cbEinsatzIntern.NormalControlColor = System.Drawing.Color.DodgerBlue
        Me.cbEinsatzIntern.OnFocusControlColor = System.Drawing.Color.DodgerBlue
        Me.cbEinsatzIntern.Size = New System.Drawing.Size(358, 34)
        Me.cbEinsatzIntern.TabIndex = 7
        Me.cbEinsatzIntern.Text = "Ist der Einsatz / die Einweisung durch eine(n) Mitarbeiter(in) des eigenen SAPV-T" & _
            "eams angeordnet worden?"
        Me.cbEinsatzIntern.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbEinsatzIntern.UseVisualStyleBackColor = True
        '
        'txtfreNameAnforderer
        '
        Me.txtfreNameAnforderer.BackColor = System.Drawing.SystemColors.Window
        Me.txtfreNameAnforderer.BorderColor = System.Drawing.Color.DodgerBlue
        Me.txtfreNameAnforderer.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.DodgerBlue
        Me.txtfreNameAnforderer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblExterneLeistungenBindingSource, "freNameAnforderer", True))
        Me.txtfreNameAnforderer.DotBorderDepth = 4
        Me.txtfreNameAnforderer.DotBorderGap = 5
        Me.txtfreNameAnforderer.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Show
        Me.txtfreNameAnforderer.ExtendedState = True
        Me.txtfreNameAnforderer.ForeColor = System.Drawing.Color.Black
        Me.txtfreNameAnforderer.Location = New System.Drawing.Point(6, 18)
        Me.txtfreNameAnforderer.Multiline = True
        Me.txtfreNameAnforderer.Name = "txtfreNameAnforderer"
        Me.txtfreNameAnforderer.ShowBorderAlways = True
        Me.txtfreNameAnforderer.Size = New System.Drawing.Size(344, 98)
        Me.txtfreNameAnforderer.TabIndex = 8
        Me.txtfreNameAnforderer.UseEnhancedPasswordChar = False
        '
        'gbAdresseAnforderer
        '
        Me.gbAdresseAnforderer.Controls.Add(Me.txtfreNameAnforderer)
        Me.gbAdresseAnforderer.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAdresseAnforderer.ForeColor = System.Drawing.Color.Black
        Me.gbAdresseAnforderer.Location = New System.Drawing.Point(22, 147)
        Me.gbAdresseAnforderer.Name = "gbAdresseAnforderer"
        Me.gbAdresseAnforderer.Size = New System.Drawing.Size(356, 122)
        Me.gbAdresseAnforderer.TabIndex = 10
        Me.gbAdresseAnforderer.TabStop = False
        Me.gbAdresseAnforderer.Text = "Name/Adresse des Anfordernden (falls bekannt)"
        '
        'gbKommentar
        '
        Me.gbKommentar.Controls.Add(Me.txtfreKommentar)
        Me.gbKommentar.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbKommentar.ForeColor = System.Drawing.Color.Black
        Me.gbKommentar.Location = New System.Drawing.Point(397, 60)
        Me.gbKommentar.Name = "gbKommentar"
        Me.gbKommentar.Size = New System.Drawing.Size(364, 203)
        Me.gbKommentar.TabIndex = 11
        Me.gbKommentar.TabStop = False
        Me.gbKommentar.Text = "Kommentar"
        '
        'txtfreKommentar
        '
        Me.txtfreKommentar.BackColor = System.Drawing.SystemColors.Window
        Me.txtfreKommentar.BorderColor = System.Drawing.Color.DodgerBlue
        Me.txtfreKommentar.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.DodgerBlue
        Me.txtfreKommentar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblExterneLeistungenBindingSource, "freKommentar", True))
        Me.txtfreKommentar.DotBorderDepth = 4
        Me.txtfreKommentar.DotBorderGap = 5
        Me.txtfreKommentar.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Show
        Me.txtfreKommentar.ExtendedState = True
        Me.txtfreKommentar.ForeColor = System.Drawing.Color.Black
        Me.txtfreKommentar.Location = New System.Drawing.Point(6, 18)
        Me.txtfreKommentar.Multiline = True
        Me.txtfreKommentar.Name = "txtfreKommentar"
        Me.txtfreKommentar.ShowBorderAlways = True
        Me.txtfreKommentar.Size = New System.Drawing.Size(344, 179)
        Me.txtfreKommentar.TabIndex = 8
        Me.txtfreKommentar.UseEnhancedPasswordChar = False
        '
        'uc_externeLeistungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbKommentar)
        Me.Controls.Add(Me.gbAdresseAnforderer)
        Me.Controls.Add(Me.cbEinsatzIntern)
        Me.Controls.Add(Me.lblfreDatum)
        Me.Controls.Add(Me.lblfreArt)
        Me.Controls.Add(Me.dtfreDatum)
        Me.Controls.Add(Me.cbfreArt)
        Me.Controls.Add(Me.dgvExterneLeistungen)
        Me.Controls.Add(Me.TblExterneLeistungenBindingNavigator)
        Me.Name = "uc_externeLeistungen"
        Me.Size = New System.Drawing.Size(1143, 593)
        CType(Me.TblExterneLeistungenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblExterneLeistungenBindingNavigator.ResumeLayout(False)
        Me.TblExterneLeistungenBindingNavigator.PerformLayout()
        CType(Me.TblExterneLeistungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvExterneLeistungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAdresseAnforderer.ResumeLayout(False)
        Me.gbAdresseAnforderer.PerformLayout()
        Me.gbKommentar.ResumeLayout(False)
        Me.gbKommentar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblExterneLeistungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblExterneLeistungenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents dgvExterneLeistungen As System.Windows.Forms.DataGridView
    Friend WithEvents cbfreArt As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents dtfreDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblfreArt As System.Windows.Forms.Label
    Friend WithEvents lblfreDatum As System.Windows.Forms.Label
    Private WithEvents cbEinsatzIntern As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents txtfreNameAnforderer As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbAdresseAnforderer As System.Windows.Forms.GroupBox
    Friend WithEvents gbKommentar As System.Windows.Forms.GroupBox
    Friend WithEvents txtfreKommentar As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents dgvtxtfreArt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvFreDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvChIntern As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgvtxtFreAnforderer As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
