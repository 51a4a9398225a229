<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_angehoerige
    Inherits uc_detail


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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_angehoerige))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim tblpersonen2 As tblpersonen = New tblpersonen
        Me.bTabAngehoerige = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.tabPageAngehoeriger = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.TblAngehoerigeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblAngehoerigeBindingSource = New MonoBindingSource(Me.components) ' Mono: PositionChanged as on .NET.
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.dgvAngehoerige = New System.Windows.Forms.DataGridView
        Me.Perzuname = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblpersonenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vorname = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ang_astid = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblAngehoerigenBeziehungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ang_jusid = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblRechsStatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ang_spfID = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblPflegeStatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbBemerkungen = New System.Windows.Forms.GroupBox
        Me.BinaryExtendedText1 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.UcPersonSmall = New uc_person_small
        Me.gbBeziehungen = New System.Windows.Forms.GroupBox
        Me.chkShowOnTree = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.BinaryCheckBox1 = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.chkAktiv = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.cbBeziehung = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.lblBeziehung = New System.Windows.Forms.Label
        Me.cbStatusJus = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.lblStatusJus = New System.Windows.Forms.Label
        Me.cbStatusPflege = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.lblStatusPflege = New System.Windows.Forms.Label
        Me.tabPageAdresse = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.ucTabPerson = New uc_person
        Me.bTabAngehoerige.SuspendLayout()
        Me.tabPageAngehoeriger.SuspendLayout()
        CType(Me.TblAngehoerigeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblAngehoerigeBindingNavigator.SuspendLayout()
        CType(Me.TblAngehoerigeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAngehoerige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAngehoerigenBeziehungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRechsStatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPflegeStatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBemerkungen.SuspendLayout()
        Me.gbBeziehungen.SuspendLayout()
        Me.tabPageAdresse.SuspendLayout()
        Me.SuspendLayout()
        '
        'bTabAngehoerige
        '
        Me.bTabAngehoerige.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabAngehoerige.CustomEndColor = System.Drawing.Color.Chocolate
        Me.bTabAngehoerige.CustomStartColor = System.Drawing.Color.DarkGoldenrod
        Me.bTabAngehoerige.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bTabAngehoerige.DrawBorderAroundTabStrip = False
        Me.bTabAngehoerige.DrawTabPageOnTopOfEachOther = True
        Me.bTabAngehoerige.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabAngehoerige.EnableAutomaticUpdateOfTabPagesHeaderSize = True
        Me.bTabAngehoerige.EnableControlledLayoutRendering = False
        Me.bTabAngehoerige.EnableDragAndDropOfTabPages = True
        Me.bTabAngehoerige.EnableTabPageLevelCloseButtonRendering = False
        Me.bTabAngehoerige.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabAngehoerige.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabAngehoerige.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabAngehoerige.IsBackgroundTransparant = False
        Me.bTabAngehoerige.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabAngehoerige.Location = New System.Drawing.Point(0, 0)
        Me.bTabAngehoerige.Name = "bTabAngehoerige"
        Me.bTabAngehoerige.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabAngehoerige.PreventInvalidation = False
        Me.bTabAngehoerige.RenderFullTextForTabPageHeader = False
        Me.bTabAngehoerige.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabAngehoerige.ShowCloseWindowButton = False
        Me.bTabAngehoerige.ShowToolTip = True
        Me.bTabAngehoerige.Size = New System.Drawing.Size(970, 526)
        Me.bTabAngehoerige.TabIndex = 3
        Me.bTabAngehoerige.TabPageBorderColor = System.Drawing.SystemColors.ControlDark
        Me.bTabAngehoerige.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabAngehoerige.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabAngehoerige.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabAngehoerige.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.Maroon
        Me.bTabAngehoerige.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.Silver
        Me.bTabAngehoerige.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.bTabAngehoerige.TabPageHeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.bTabAngehoerige.TabPageHeaderHeight = 27
        Me.bTabAngehoerige.TabPageHeaderShowsSideBar = False
        Me.bTabAngehoerige.TabPageHeaderTextFontOverridesControlDefault = False
        Me.bTabAngehoerige.TabPageHeaderWidth = 200
        Me.bTabAngehoerige.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabPageAngehoeriger, Me.tabPageAdresse})
        Me.bTabAngehoerige.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabAngehoerige.TabPagesHaveGapBetweenThem = False
        Me.bTabAngehoerige.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabAngehoerige.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabAngehoerige.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabAngehoerige.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabAngehoerige.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.RenderTabPagesAtTheBottomOfTheTabStrip
        Me.bTabAngehoerige.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.WindowsXP
        Me.bTabAngehoerige.Text = "Patienten"
        Me.bTabAngehoerige.ToolTipConfiguration.AutomaticDelay = 500
        Me.bTabAngehoerige.ToolTipConfiguration.AutoPopDelay = 5000
        Me.bTabAngehoerige.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.bTabAngehoerige.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bTabAngehoerige.ToolTipConfiguration.InitialDelay = 500
        Me.bTabAngehoerige.ToolTipConfiguration.IsBalloon = False
        Me.bTabAngehoerige.ToolTipConfiguration.ReshowDelay = 100
        Me.bTabAngehoerige.ToolTipConfiguration.StripAmpersands = False
        Me.bTabAngehoerige.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.bTabAngehoerige.ToolTipConfiguration.ToolTipTitle = ""
        Me.bTabAngehoerige.ToolTipConfiguration.UseAnimation = False
        Me.bTabAngehoerige.ToolTipConfiguration.UseFading = False
        Me.bTabAngehoerige.UseTabCurrentSelectionIndicatorColor = True
        '
        'tabPageAngehoeriger
        '
        Me.tabPageAngehoeriger.BackColor = System.Drawing.SystemColors.Control
        Me.tabPageAngehoeriger.BorderColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.tabPageAngehoeriger.Controls.Add(Me.TblAngehoerigeBindingNavigator)
        Me.tabPageAngehoeriger.Controls.Add(Me.dgvAngehoerige)
        Me.tabPageAngehoeriger.Controls.Add(Me.gbBemerkungen)
        Me.tabPageAngehoeriger.Controls.Add(Me.UcPersonSmall)
        Me.tabPageAngehoeriger.Controls.Add(Me.gbBeziehungen)
        Me.tabPageAngehoeriger.CurrentlySelected = True
        Me.tabPageAngehoeriger.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPageAngehoeriger.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPageAngehoeriger.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPageAngehoeriger.IsBackgroundTransparant = False
        Me.tabPageAngehoeriger.Name = "tabPageAngehoeriger"
        Me.tabPageAngehoeriger.Size = New System.Drawing.Size(968, 497)
        Me.tabPageAngehoeriger.TabIndex = 0
        Me.tabPageAngehoeriger.TabPageContentIsDirty = False
        Me.tabPageAngehoeriger.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPageAngehoeriger.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPageAngehoeriger.Text = "Beziehungsdaten"
        Me.tabPageAngehoeriger.ToolTipText = "Angehörigen hinzufügen"
        '
        'TblAngehoerigeBindingNavigator
        '
        Me.TblAngehoerigeBindingNavigator.AddNewItem = Nothing
        Me.TblAngehoerigeBindingNavigator.BindingSource = Me.TblAngehoerigeBindingSource
        Me.TblAngehoerigeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblAngehoerigeBindingNavigator.DeleteItem = Nothing
        Me.TblAngehoerigeBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblAngehoerigeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TblAngehoerigeBindingNavigator.Location = New System.Drawing.Point(4, 0)
        Me.TblAngehoerigeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblAngehoerigeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblAngehoerigeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblAngehoerigeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblAngehoerigeBindingNavigator.Name = "TblAngehoerigeBindingNavigator"
        Me.TblAngehoerigeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblAngehoerigeBindingNavigator.Size = New System.Drawing.Size(264, 25)
        Me.TblAngehoerigeBindingNavigator.TabIndex = 4
        Me.TblAngehoerigeBindingNavigator.Text = "BindingNavigator1"
        '
        'TblAngehoerigeBindingSource
        '
        Me.TblAngehoerigeBindingSource.DataSource = GetType(tblAngehoerige)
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
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.delete1
        Me.BindingNavigatorDeleteItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Angehörigen löschen"
        '
        'dgvAngehoerige
        '
        Me.dgvAngehoerige.AllowUserToAddRows = False
        Me.dgvAngehoerige.AllowUserToDeleteRows = False
        Me.dgvAngehoerige.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAngehoerige.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAngehoerige.AutoGenerateColumns = False
        Me.dgvAngehoerige.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAngehoerige.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAngehoerige.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Perzuname, Me.Vorname, Me.ang_astid, Me.ang_jusid, Me.ang_spfID})
        Me.dgvAngehoerige.DataSource = Me.TblAngehoerigeBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAngehoerige.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvAngehoerige.Location = New System.Drawing.Point(4, 336)
        Me.dgvAngehoerige.Name = "dgvAngehoerige"
        Me.dgvAngehoerige.Size = New System.Drawing.Size(933, 136)
        Me.dgvAngehoerige.TabIndex = 13
        '
        'Perzuname
        '
        Me.Perzuname.DataPropertyName = "ang_Perid"
        Me.Perzuname.DataSource = Me.TblpersonenBindingSource
        Me.Perzuname.DisplayMember = "perName1"
        Me.Perzuname.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Perzuname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Perzuname.HeaderText = "Zuname"
        Me.Perzuname.Name = "Perzuname"
        Me.Perzuname.ReadOnly = True
        Me.Perzuname.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Perzuname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Perzuname.ValueMember = "perid"
        Me.Perzuname.Width = 200
        '
        'TblpersonenBindingSource
        '
        Me.TblpersonenBindingSource.DataSource = GetType(tblpersonen)
        '
        'Vorname
        '
        Me.Vorname.DataPropertyName = "ang_Perid"
        Me.Vorname.DataSource = Me.TblpersonenBindingSource
        Me.Vorname.DisplayMember = "perName2"
        Me.Vorname.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Vorname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vorname.HeaderText = "Vorname"
        Me.Vorname.Name = "Vorname"
        Me.Vorname.ReadOnly = True
        Me.Vorname.ValueMember = "perid"
        Me.Vorname.Width = 200
        '
        'ang_astid
        '
        Me.ang_astid.DataPropertyName = "ang_astid"
        Me.ang_astid.DataSource = Me.TblAngehoerigenBeziehungBindingSource
        Me.ang_astid.DisplayMember = "astText"
        Me.ang_astid.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ang_astid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ang_astid.HeaderText = "Beziehung"
        Me.ang_astid.Name = "ang_astid"
        Me.ang_astid.ReadOnly = True
        Me.ang_astid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ang_astid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ang_astid.ValueMember = "astid"
        Me.ang_astid.Width = 160
        '
        'TblAngehoerigenBeziehungBindingSource
        '
        Me.TblAngehoerigenBeziehungBindingSource.DataSource = GetType(tblAngehoerigenBeziehung)
        '
        'ang_jusid
        '
        Me.ang_jusid.DataPropertyName = "ang_jusid"
        Me.ang_jusid.DataSource = Me.TblRechsStatiBindingSource
        Me.ang_jusid.DisplayMember = "jusName"
        Me.ang_jusid.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ang_jusid.HeaderText = "Rechtl Stellung"
        Me.ang_jusid.Name = "ang_jusid"
        Me.ang_jusid.ReadOnly = True
        Me.ang_jusid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ang_jusid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ang_jusid.ValueMember = "jusid"
        Me.ang_jusid.Width = 160
        '
        'TblRechsStatiBindingSource
        '
        Me.TblRechsStatiBindingSource.DataSource = GetType(tblRechsStati)
        '
        'ang_spfID
        '
        Me.ang_spfID.DataPropertyName = "ang_spfID"
        Me.ang_spfID.DataSource = Me.TblPflegeStatiBindingSource
        Me.ang_spfID.DisplayMember = "spfname"
        Me.ang_spfID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ang_spfID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ang_spfID.HeaderText = "Pflegestatus"
        Me.ang_spfID.Name = "ang_spfID"
        Me.ang_spfID.ReadOnly = True
        Me.ang_spfID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ang_spfID.ValueMember = "spfid"
        Me.ang_spfID.Width = 160
        '
        'TblPflegeStatiBindingSource
        '
        Me.TblPflegeStatiBindingSource.DataSource = GetType(tblPflegeStati)
        '
        'gbBemerkungen
        '
        Me.gbBemerkungen.Controls.Add(Me.BinaryExtendedText1)
        Me.gbBemerkungen.Font = New System.Drawing.Font("Microsoft JhengHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBemerkungen.Location = New System.Drawing.Point(480, 44)
        Me.gbBemerkungen.Name = "gbBemerkungen"
        Me.gbBemerkungen.Size = New System.Drawing.Size(457, 286)
        Me.gbBemerkungen.TabIndex = 11
        Me.gbBemerkungen.TabStop = False
        Me.gbBemerkungen.Text = "Bemerkungen"
        '
        'BinaryExtendedText1
        '
        Me.BinaryExtendedText1.BorderColor = System.Drawing.SystemColors.Highlight
        Me.BinaryExtendedText1.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.BinaryExtendedText1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAngehoerigeBindingSource, "angKommentar", True))
        Me.BinaryExtendedText1.DotBorderDepth = 4
        Me.BinaryExtendedText1.DotBorderGap = 5
        Me.BinaryExtendedText1.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.DrawAllExceptTheBottomBorder
        Me.BinaryExtendedText1.ExtendedState = True
        Me.BinaryExtendedText1.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinaryExtendedText1.Location = New System.Drawing.Point(6, 26)
        Me.BinaryExtendedText1.Multiline = True
        Me.BinaryExtendedText1.Name = "BinaryExtendedText1"
        Me.BinaryExtendedText1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BinaryExtendedText1.ShowBorderAlways = True
        Me.BinaryExtendedText1.Size = New System.Drawing.Size(445, 241)
        Me.BinaryExtendedText1.TabIndex = 0
        Me.BinaryExtendedText1.UseEnhancedPasswordChar = False
        '
        'UcPersonSmall
        '
        Me.UcPersonSmall.AllowAddAddress = True
        Me.UcPersonSmall.BackColor = System.Drawing.SystemColors.Control
        Me.UcPersonSmall.fdiid = 0
        Me.UcPersonSmall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcPersonSmall.GroupBoxTitel = "Adresse"
        Me.UcPersonSmall.InfoOnly = False
        Me.UcPersonSmall.IstFachdienst = False
        Me.UcPersonSmall.Location = New System.Drawing.Point(4, 29)
        Me.UcPersonSmall.Margin = New System.Windows.Forms.Padding(4)
        Me.UcPersonSmall.Name = "UcPersonSmall"
        Me.UcPersonSmall.perid = 0
        Me.UcPersonSmall.Person = Nothing
        Me.UcPersonSmall.Size = New System.Drawing.Size(460, 169)
        Me.UcPersonSmall.TabIndex = 0
        '
        'gbBeziehungen
        '
        Me.gbBeziehungen.Controls.Add(Me.chkShowOnTree)
        Me.gbBeziehungen.Controls.Add(Me.BinaryCheckBox1)
        Me.gbBeziehungen.Controls.Add(Me.chkAktiv)
        Me.gbBeziehungen.Controls.Add(Me.cbBeziehung)
        Me.gbBeziehungen.Controls.Add(Me.lblBeziehung)
        Me.gbBeziehungen.Controls.Add(Me.cbStatusJus)
        Me.gbBeziehungen.Controls.Add(Me.lblStatusJus)
        Me.gbBeziehungen.Controls.Add(Me.cbStatusPflege)
        Me.gbBeziehungen.Controls.Add(Me.lblStatusPflege)
        Me.gbBeziehungen.Font = New System.Drawing.Font("Microsoft JhengHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBeziehungen.Location = New System.Drawing.Point(4, 196)
        Me.gbBeziehungen.Name = "gbBeziehungen"
        Me.gbBeziehungen.Size = New System.Drawing.Size(446, 134)
        Me.gbBeziehungen.TabIndex = 13
        Me.gbBeziehungen.TabStop = False
        Me.gbBeziehungen.Text = "Beziehungen"
        '
        'chkShowOnTree
        '
        Me.chkShowOnTree.BackColor = System.Drawing.Color.Transparent
        Me.chkShowOnTree.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkShowOnTree.Checked = True
        Me.chkShowOnTree.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowOnTree.CustomBackColor = System.Drawing.Color.White
        Me.chkShowOnTree.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblAngehoerigeBindingSource, "angShowOnTree", True))
        Me.chkShowOnTree.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkShowOnTree.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowOnTree.Location = New System.Drawing.Point(299, 105)
        Me.chkShowOnTree.Name = "chkShowOnTree"
        Me.chkShowOnTree.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.chkShowOnTree.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.chkShowOnTree.Size = New System.Drawing.Size(141, 17)
        Me.chkShowOnTree.TabIndex = 9
        Me.chkShowOnTree.Text = "In Patinfo anzeigen:"
        Me.chkShowOnTree.UseVisualStyleBackColor = False
        '
        'BinaryCheckBox1
        '
        Me.BinaryCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.BinaryCheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BinaryCheckBox1.Checked = True
        Me.BinaryCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BinaryCheckBox1.CustomBackColor = System.Drawing.Color.White
        Me.BinaryCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblAngehoerigeBindingSource, "angAktivBeiStart", True))
        Me.BinaryCheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BinaryCheckBox1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinaryCheckBox1.Location = New System.Drawing.Point(123, 105)
        Me.BinaryCheckBox1.Name = "BinaryCheckBox1"
        Me.BinaryCheckBox1.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.BinaryCheckBox1.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.BinaryCheckBox1.Size = New System.Drawing.Size(141, 17)
        Me.BinaryCheckBox1.TabIndex = 8
        Me.BinaryCheckBox1.Text = "von Fallbeginn an dabei:"
        Me.BinaryCheckBox1.UseVisualStyleBackColor = False
        '
        'chkAktiv
        '
        Me.chkAktiv.BackColor = System.Drawing.Color.Transparent
        Me.chkAktiv.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAktiv.Checked = True
        Me.chkAktiv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAktiv.CustomBackColor = System.Drawing.Color.White
        Me.chkAktiv.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblAngehoerigeBindingSource, "angaktiv", True))
        Me.chkAktiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAktiv.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAktiv.Location = New System.Drawing.Point(12, 105)
        Me.chkAktiv.Name = "chkAktiv"
        Me.chkAktiv.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.chkAktiv.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.chkAktiv.Size = New System.Drawing.Size(105, 17)
        Me.chkAktiv.TabIndex = 3
        Me.chkAktiv.Text = "Aktiv:"
        Me.chkAktiv.UseVisualStyleBackColor = False
        '
        'cbBeziehung
        '
        Me.cbBeziehung.AlphaBlendFactorForControlPainting = 100
        Me.cbBeziehung.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbBeziehung.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbBeziehung.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbBeziehung.AutoComplete = True
        Me.cbBeziehung.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbBeziehung.AutoCompleteIsCaseSensitive = True
        Me.cbBeziehung.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbBeziehung.BusyIndicatorText = "Processing..."
        Me.cbBeziehung.ColumnsToDisplay = Nothing
        Me.cbBeziehung.ColumnWidths = Nothing
        Me.cbBeziehung.ComboBoxIsReadOnly = False
        Me.cbBeziehung.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbBeziehung.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbBeziehung.CustomComparerImplementor = Nothing
        Me.cbBeziehung.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbBeziehung.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbBeziehung.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbBeziehung.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblAngehoerigeBindingSource, "ang_astid", True))
        Me.cbBeziehung.DataMember = Nothing
        Me.cbBeziehung.DataSource = Me.TblAngehoerigenBeziehungBindingSource
        Me.cbBeziehung.DataSourceViewCustomSortingExpression = Nothing
        Me.cbBeziehung.DesiredFilterColumn = 0
        Me.cbBeziehung.DisplayMember = "astText"
        Me.cbBeziehung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbBeziehung.DrawTheControlBasedOnWindowsOS = True
        Me.cbBeziehung.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbBeziehung.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.WindowExpandsEitherToTheLeftOrTheRight
        Me.cbBeziehung.DropStyleIsMultiColumn = False
        Me.cbBeziehung.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbBeziehung.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbBeziehung.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbBeziehung.FilteringIsON = False
        Me.cbBeziehung.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBeziehung.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbBeziehung.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbBeziehung.HeadersToDisplay = Nothing
        Me.cbBeziehung.KeepBindingContextInSyncWithParent = False
        Me.cbBeziehung.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbBeziehung.Location = New System.Drawing.Point(106, 23)
        Me.cbBeziehung.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.UseIcon
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbBeziehung.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbBeziehung.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbBeziehung.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBeziehung.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbBeziehung.MultiColumnDropListGridLines = True
        Me.cbBeziehung.MultiColumnDropListHoverSelection = False
        Me.cbBeziehung.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.SlideVerticalPositive
        Me.cbBeziehung.MultiColumnDropListWindowIsResizable = True
        Me.cbBeziehung.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbBeziehung.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbBeziehung.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbBeziehung.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbBeziehung.Name = "cbBeziehung"
        Me.cbBeziehung.SelectedIndexFromDropList = -1
        Me.cbBeziehung.ShowBorderAlways = True
        Me.cbBeziehung.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbBeziehung.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbBeziehung.ShowFilterOptionsInMultiColumnMode = True
        Me.cbBeziehung.Size = New System.Drawing.Size(335, 23)
        Me.cbBeziehung.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbBeziehung.TabIndex = 0
        Me.cbBeziehung.TableToLoad = Nothing
        Me.cbBeziehung.ValueMember = "astid"
        '
        'lblBeziehung
        '
        Me.lblBeziehung.AutoSize = True
        Me.lblBeziehung.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeziehung.Location = New System.Drawing.Point(13, 23)
        Me.lblBeziehung.Name = "lblBeziehung"
        Me.lblBeziehung.Size = New System.Drawing.Size(72, 14)
        Me.lblBeziehung.TabIndex = 7
        Me.lblBeziehung.Text = "Angehöriger ist:"
        '
        'cbStatusJus
        '
        Me.cbStatusJus.AlphaBlendFactorForControlPainting = 100
        Me.cbStatusJus.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbStatusJus.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbStatusJus.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbStatusJus.AutoComplete = True
        Me.cbStatusJus.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbStatusJus.AutoCompleteIsCaseSensitive = True
        Me.cbStatusJus.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbStatusJus.BusyIndicatorText = "Processing..."
        Me.cbStatusJus.ColumnsToDisplay = Nothing
        Me.cbStatusJus.ColumnWidths = Nothing
        Me.cbStatusJus.ComboBoxIsReadOnly = False
        Me.cbStatusJus.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusJus.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbStatusJus.CustomComparerImplementor = Nothing
        Me.cbStatusJus.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbStatusJus.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbStatusJus.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbStatusJus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblAngehoerigeBindingSource, "ang_jusid", True))
        Me.cbStatusJus.DataMember = Nothing
        Me.cbStatusJus.DataSource = Me.TblRechsStatiBindingSource
        Me.cbStatusJus.DataSourceViewCustomSortingExpression = Nothing
        Me.cbStatusJus.DesiredFilterColumn = 0
        Me.cbStatusJus.DisplayMember = "jusName"
        Me.cbStatusJus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbStatusJus.DrawTheControlBasedOnWindowsOS = True
        Me.cbStatusJus.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbStatusJus.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.WindowExpandsEitherToTheLeftOrTheRight
        Me.cbStatusJus.DropStyleIsMultiColumn = False
        Me.cbStatusJus.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbStatusJus.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbStatusJus.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbStatusJus.FilteringIsON = False
        Me.cbStatusJus.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusJus.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbStatusJus.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbStatusJus.HeadersToDisplay = Nothing
        Me.cbStatusJus.KeepBindingContextInSyncWithParent = False
        Me.cbStatusJus.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbStatusJus.Location = New System.Drawing.Point(106, 49)
        Me.cbStatusJus.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.UseIcon
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbStatusJus.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbStatusJus.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbStatusJus.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusJus.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusJus.MultiColumnDropListGridLines = True
        Me.cbStatusJus.MultiColumnDropListHoverSelection = False
        Me.cbStatusJus.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.SlideVerticalPositive
        Me.cbStatusJus.MultiColumnDropListWindowIsResizable = True
        Me.cbStatusJus.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbStatusJus.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbStatusJus.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip1")
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbStatusJus.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbStatusJus.Name = "cbStatusJus"
        Me.cbStatusJus.SelectedIndexFromDropList = -1
        Me.cbStatusJus.ShowBorderAlways = True
        Me.cbStatusJus.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbStatusJus.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbStatusJus.ShowFilterOptionsInMultiColumnMode = True
        Me.cbStatusJus.Size = New System.Drawing.Size(335, 23)
        Me.cbStatusJus.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbStatusJus.TabIndex = 1
        Me.cbStatusJus.TableToLoad = Nothing
        Me.cbStatusJus.ValueMember = "jusid"
        '
        'lblStatusJus
        '
        Me.lblStatusJus.AutoSize = True
        Me.lblStatusJus.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusJus.Location = New System.Drawing.Point(13, 49)
        Me.lblStatusJus.Name = "lblStatusJus"
        Me.lblStatusJus.Size = New System.Drawing.Size(83, 14)
        Me.lblStatusJus.TabIndex = 2
        Me.lblStatusJus.Text = "Rechtliche Stellung"
        '
        'cbStatusPflege
        '
        Me.cbStatusPflege.AlphaBlendFactorForControlPainting = 100
        Me.cbStatusPflege.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbStatusPflege.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbStatusPflege.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbStatusPflege.AutoComplete = True
        Me.cbStatusPflege.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbStatusPflege.AutoCompleteIsCaseSensitive = True
        Me.cbStatusPflege.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbStatusPflege.BusyIndicatorText = "Processing..."
        Me.cbStatusPflege.ColumnsToDisplay = Nothing
        Me.cbStatusPflege.ColumnWidths = Nothing
        Me.cbStatusPflege.ComboBoxIsReadOnly = False
        Me.cbStatusPflege.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusPflege.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbStatusPflege.CustomComparerImplementor = Nothing
        Me.cbStatusPflege.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbStatusPflege.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbStatusPflege.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbStatusPflege.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblAngehoerigeBindingSource, "ang_spfID", True))
        Me.cbStatusPflege.DataMember = Nothing
        Me.cbStatusPflege.DataSource = Me.TblPflegeStatiBindingSource
        Me.cbStatusPflege.DataSourceViewCustomSortingExpression = Nothing
        Me.cbStatusPflege.DesiredFilterColumn = 0
        Me.cbStatusPflege.DisplayMember = "spfname"
        Me.cbStatusPflege.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbStatusPflege.DrawTheControlBasedOnWindowsOS = True
        Me.cbStatusPflege.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbStatusPflege.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.WindowExpandsEitherToTheLeftOrTheRight
        Me.cbStatusPflege.DropStyleIsMultiColumn = False
        Me.cbStatusPflege.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbStatusPflege.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbStatusPflege.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbStatusPflege.FilteringIsON = False
        Me.cbStatusPflege.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusPflege.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbStatusPflege.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbStatusPflege.HeadersToDisplay = Nothing
        Me.cbStatusPflege.KeepBindingContextInSyncWithParent = False
        Me.cbStatusPflege.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbStatusPflege.Location = New System.Drawing.Point(106, 76)
        Me.cbStatusPflege.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.UseIcon
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbStatusPflege.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbStatusPflege.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbStatusPflege.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatusPflege.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusPflege.MultiColumnDropListGridLines = True
        Me.cbStatusPflege.MultiColumnDropListHoverSelection = False
        Me.cbStatusPflege.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.SlideVerticalPositive
        Me.cbStatusPflege.MultiColumnDropListWindowIsResizable = True
        Me.cbStatusPflege.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbStatusPflege.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbStatusPflege.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip2")
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbStatusPflege.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbStatusPflege.Name = "cbStatusPflege"
        Me.cbStatusPflege.SelectedIndexFromDropList = -1
        Me.cbStatusPflege.ShowBorderAlways = True
        Me.cbStatusPflege.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbStatusPflege.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbStatusPflege.ShowFilterOptionsInMultiColumnMode = True
        Me.cbStatusPflege.Size = New System.Drawing.Size(335, 23)
        Me.cbStatusPflege.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbStatusPflege.TabIndex = 2
        Me.cbStatusPflege.TableToLoad = Nothing
        Me.cbStatusPflege.ValueMember = "spfid"
        '
        'lblStatusPflege
        '
        Me.lblStatusPflege.AutoSize = True
        Me.lblStatusPflege.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPflege.Location = New System.Drawing.Point(13, 75)
        Me.lblStatusPflege.Name = "lblStatusPflege"
        Me.lblStatusPflege.Size = New System.Drawing.Size(57, 14)
        Me.lblStatusPflege.TabIndex = 5
        Me.lblStatusPflege.Text = "Pflegestatus"
        '
        'tabPageAdresse
        '
        Me.tabPageAdresse.BackColor = System.Drawing.SystemColors.Window
        Me.tabPageAdresse.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabPageAdresse.Controls.Add(Me.ucTabPerson)
        Me.tabPageAdresse.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPageAdresse.IsBackgroundTransparant = False
        Me.tabPageAdresse.Name = "tabPageAdresse"
        Me.tabPageAdresse.Size = New System.Drawing.Size(968, 497)
        Me.tabPageAdresse.TabIndex = 1
        Me.tabPageAdresse.TabPageContentIsDirty = False
        Me.tabPageAdresse.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.Text = "Adresse"
        Me.tabPageAdresse.ToolTipText = ""
        '
        'ucTabPerson
        '
        Me.ucTabPerson.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ucTabPerson.AutoScroll = True
        Me.ucTabPerson.BackColor = System.Drawing.SystemColors.Control
        Me.ucTabPerson.CausesValidation = False
        Me.ucTabPerson.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucTabPerson.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ucTabPerson.id = 0
        Me.ucTabPerson.Location = New System.Drawing.Point(0, 0)
        Me.ucTabPerson.MinimumSize = New System.Drawing.Size(916, 563)
        Me.ucTabPerson.Name = "ucTabPerson"
        tblpersonen2.per_adaid = 0
        tblpersonen2.per_anrid = 0
        tblpersonen2.per_lndid = 0
        tblpersonen2.per_lndidHerkunft = Nothing
        tblpersonen2.per_relid = Nothing
        tblpersonen2.per_titid = Nothing
        tblpersonen2.perabteilung = Nothing
        tblpersonen2.peradresszusatz = Nothing
        tblpersonen2.perfirma1 = Nothing
        tblpersonen2.perfirma2 = Nothing
        tblpersonen2.perfirma3 = Nothing
        tblpersonen2.perid = 0
        tblpersonen2.perKilometer = Nothing
        tblpersonen2.perkommentar = Nothing
        tblpersonen2.perName1 = Nothing
        tblpersonen2.perName2 = Nothing
        tblpersonen2.pername3 = Nothing
        tblpersonen2.perort = Nothing
        tblpersonen2.perplz = Nothing
        tblpersonen2.perplz_pf = Nothing
        tblpersonen2.perpostfach = Nothing
        tblpersonen2.persprache = Nothing
        tblpersonen2.perstr = Nothing
        tblpersonen2.tbladressarten = Nothing
        tblpersonen2.tblanreden = Nothing
        tblpersonen2.tbllaender = Nothing
        tblpersonen2.tbllaender1 = Nothing
        tblpersonen2.tblReligionen = Nothing
        tblpersonen2.tbltitel = Nothing
        Me.ucTabPerson.Person = tblpersonen2
        Me.ucTabPerson.Size = New System.Drawing.Size(968, 563)
        Me.ucTabPerson.TabIndex = 0
        '
        'uc_angehoerige
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Controls.Add(Me.bTabAngehoerige)
        Me.Name = "uc_angehoerige"
        Me.Size = New System.Drawing.Size(970, 526)
        Me.bTabAngehoerige.ResumeLayout(False)
        Me.tabPageAngehoeriger.ResumeLayout(False)
        Me.tabPageAngehoeriger.PerformLayout()
        CType(Me.TblAngehoerigeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblAngehoerigeBindingNavigator.ResumeLayout(False)
        Me.TblAngehoerigeBindingNavigator.PerformLayout()
        CType(Me.TblAngehoerigeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAngehoerige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAngehoerigenBeziehungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRechsStatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPflegeStatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBemerkungen.ResumeLayout(False)
        Me.gbBemerkungen.PerformLayout()
        Me.gbBeziehungen.ResumeLayout(False)
        Me.gbBeziehungen.PerformLayout()
        Me.tabPageAdresse.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bTabAngehoerige As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents tabPageAngehoeriger As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents dgvAngehoerige As System.Windows.Forms.DataGridView
    Friend WithEvents TblAngehoerigeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbBeziehungen As System.Windows.Forms.GroupBox
    Friend WithEvents cbBeziehung As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblBeziehung As System.Windows.Forms.Label
    Friend WithEvents cbStatusJus As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblStatusJus As System.Windows.Forms.Label
    Friend WithEvents cbStatusPflege As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblStatusPflege As System.Windows.Forms.Label
    Friend WithEvents gbBemerkungen As System.Windows.Forms.GroupBox
    Friend WithEvents BinaryExtendedText1 As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents UcPersonSmall As uc_person_small
    Friend WithEvents TblAngehoerigeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblAngehoerigenBeziehungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tabPageAdresse As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TblpersonenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblRechsStatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPflegeStatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkAktiv As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents ucTabPerson As uc_person
    Friend WithEvents Perzuname As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Vorname As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ang_astid As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ang_jusid As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ang_spfID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BinaryCheckBox1 As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents chkShowOnTree As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
End Class
