<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_verordnung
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
        Dim VoiDatumBeginnLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_verordnung))
        Me.dgvVerordnungen = New System.Windows.Forms.DataGridView
        Me.VoiDatumBeginnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VoiDatumEndeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.voiIstErstverordnung = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.voistvid = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblVerordnungsstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblverordnungenBindingSource = New MonoBindingSource(Me.components) ' Mono: PositionChanged as on .NET.
        Me.gbVerordnungen = New System.Windows.Forms.GroupBox
        Me.tblverordnungenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripLabelTitel = New System.Windows.Forms.ToolStripLabel
        Me.TabStripVerordnungen = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.TabPageVerordnung1 = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.gbPatient = New System.Windows.Forms.GroupBox
        Me.ucpersonPatient = New dradedor.uc_person_small
        Me.cbIstOffen = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.gbOffeneFragen = New System.Windows.Forms.GroupBox
        Me.TextBoxIstProblemGrund = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbArzt = New System.Windows.Forms.GroupBox
        Me.ucpersonsmall = New dradedor.uc_person_small
        Me.rbVertragsarzt = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
        Me.rbKHArzt = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
        Me.gbMedikation = New System.Windows.Forms.GroupBox
        Me.voiMedikationTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblTitelVOZ = New System.Windows.Forms.Label
        Me.TabPageSymptome = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.UcgkvAssessment = New dradedor.uc_gkvAssessment
        Me.TabPageMassnahme = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cbMassnahmen = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.TblMassnahmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbBeratung = New System.Windows.Forms.GroupBox
        Me.GroupBoxAusrichtung = New System.Windows.Forms.GroupBox
        Me.voiAusrichtungTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.chkBeratungArzt = New System.Windows.Forms.CheckBox
        Me.chkBeratungPatient = New System.Windows.Forms.CheckBox
        Me.chkBeratungPflegekraft = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.voiAngabenZuMassnahmeTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.rbErstverordnung = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
        Me.rbFolgeverordnung = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
        Me.chkIstUnfallfolge = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.VoiDatumBeginnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.VoiDatumEndeDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.lblvoi_stvid = New System.Windows.Forms.Label
        Me.cbvoi_stvid = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.gbTopRight = New System.Windows.Forms.GroupBox
        VoiDatumBeginnLabel = New System.Windows.Forms.Label
        CType(Me.dgvVerordnungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVerordnungsstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblverordnungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbVerordnungen.SuspendLayout()
        CType(Me.tblverordnungenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblverordnungenBindingNavigator.SuspendLayout()
        Me.TabStripVerordnungen.SuspendLayout()
        Me.TabPageVerordnung1.SuspendLayout()
        Me.gbPatient.SuspendLayout()
        Me.gbOffeneFragen.SuspendLayout()
        Me.gbArzt.SuspendLayout()
        Me.gbMedikation.SuspendLayout()
        Me.TabPageSymptome.SuspendLayout()
        Me.TabPageMassnahme.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TblMassnahmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBeratung.SuspendLayout()
        Me.GroupBoxAusrichtung.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbTopRight.SuspendLayout()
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
        'dgvVerordnungen
        '
        Me.dgvVerordnungen.AllowUserToAddRows = False
        Me.dgvVerordnungen.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Red
        Me.dgvVerordnungen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvVerordnungen.AutoGenerateColumns = False
        Me.dgvVerordnungen.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.dgvVerordnungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVerordnungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VoiDatumBeginnDataGridViewTextBoxColumn, Me.VoiDatumEndeDataGridViewTextBoxColumn, Me.voiIstErstverordnung, Me.voistvid})
        Me.dgvVerordnungen.DataSource = Me.tblverordnungenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvVerordnungen.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvVerordnungen.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgvVerordnungen.Location = New System.Drawing.Point(6, 19)
        Me.dgvVerordnungen.Name = "dgvVerordnungen"
        Me.dgvVerordnungen.ReadOnly = True
        Me.dgvVerordnungen.Size = New System.Drawing.Size(1024, 193)
        Me.dgvVerordnungen.TabIndex = 2
        '
        'VoiDatumBeginnDataGridViewTextBoxColumn
        '
        Me.VoiDatumBeginnDataGridViewTextBoxColumn.DataPropertyName = "voiDatumBeginn"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.VoiDatumBeginnDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.VoiDatumBeginnDataGridViewTextBoxColumn.HeaderText = "Datum Beginn"
        Me.VoiDatumBeginnDataGridViewTextBoxColumn.Name = "VoiDatumBeginnDataGridViewTextBoxColumn"
        Me.VoiDatumBeginnDataGridViewTextBoxColumn.ReadOnly = True
        Me.VoiDatumBeginnDataGridViewTextBoxColumn.Width = 200
        '
        'VoiDatumEndeDataGridViewTextBoxColumn
        '
        Me.VoiDatumEndeDataGridViewTextBoxColumn.DataPropertyName = "voiDatumEnde"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.VoiDatumEndeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.VoiDatumEndeDataGridViewTextBoxColumn.HeaderText = "DatumEnde"
        Me.VoiDatumEndeDataGridViewTextBoxColumn.Name = "VoiDatumEndeDataGridViewTextBoxColumn"
        Me.VoiDatumEndeDataGridViewTextBoxColumn.ReadOnly = True
        Me.VoiDatumEndeDataGridViewTextBoxColumn.Width = 200
        '
        'voiIstErstverordnung
        '
        Me.voiIstErstverordnung.DataPropertyName = "voiIstErstverordnung"
        Me.voiIstErstverordnung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.voiIstErstverordnung.HeaderText = "Erstverordnung"
        Me.voiIstErstverordnung.Name = "voiIstErstverordnung"
        Me.voiIstErstverordnung.ReadOnly = True
        '
        'voistvid
        '
        Me.voistvid.DataPropertyName = "voi_stvid"
        Me.voistvid.DataSource = Me.TblVerordnungsstatusBindingSource
        Me.voistvid.DisplayMember = "stvname"
        Me.voistvid.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.voistvid.HeaderText = "Status"
        Me.voistvid.Name = "voistvid"
        Me.voistvid.ReadOnly = True
        Me.voistvid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.voistvid.ValueMember = "stvid"
        Me.voistvid.Width = 200
        '
        'TblVerordnungsstatusBindingSource
        '
        Me.TblVerordnungsstatusBindingSource.DataSource = GetType(dradedor.tblVerordnungsstatus)
        '
        'tblverordnungenBindingSource
        '
        Me.tblverordnungenBindingSource.DataSource = GetType(dradedor.tblVerordnungen)
        '
        'gbVerordnungen
        '
        Me.gbVerordnungen.Controls.Add(Me.dgvVerordnungen)
        Me.gbVerordnungen.ForeColor = System.Drawing.Color.Red
        Me.gbVerordnungen.Location = New System.Drawing.Point(4, 526)
        Me.gbVerordnungen.Name = "gbVerordnungen"
        Me.gbVerordnungen.Size = New System.Drawing.Size(1024, 227)
        Me.gbVerordnungen.TabIndex = 3
        Me.gbVerordnungen.TabStop = False
        Me.gbVerordnungen.Text = "Bisherige Verordnungen"
        '
        'tblverordnungenBindingNavigator
        '
        Me.tblverordnungenBindingNavigator.AddNewItem = Nothing
        Me.tblverordnungenBindingNavigator.AutoSize = False
        Me.tblverordnungenBindingNavigator.BindingSource = Me.tblverordnungenBindingSource
        Me.tblverordnungenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.tblverordnungenBindingNavigator.DeleteItem = Nothing
        Me.tblverordnungenBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.tblverordnungenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripLabelTitel})
        Me.tblverordnungenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.tblverordnungenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.tblverordnungenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.tblverordnungenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.tblverordnungenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.tblverordnungenBindingNavigator.Name = "tblverordnungenBindingNavigator"
        Me.tblverordnungenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.tblverordnungenBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.tblverordnungenBindingNavigator.Size = New System.Drawing.Size(1049, 25)
        Me.tblverordnungenBindingNavigator.TabIndex = 1
        Me.tblverordnungenBindingNavigator.Text = "BindingNavigator1"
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
        'ToolStripLabelTitel
        '
        Me.ToolStripLabelTitel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabelTitel.Name = "ToolStripLabelTitel"
        Me.ToolStripLabelTitel.Size = New System.Drawing.Size(89, 22)
        Me.ToolStripLabelTitel.Text = "ToolStripLabel1"
        '
        'TabStripVerordnungen
        '
        Me.TabStripVerordnungen.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabStripVerordnungen.CustomEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabStripVerordnungen.CustomStartColor = System.Drawing.Color.White
        Me.TabStripVerordnungen.DrawBorderAroundTabStrip = False
        Me.TabStripVerordnungen.DrawTabPageOnTopOfEachOther = False
        Me.TabStripVerordnungen.EmptySpaceLengthBeforeTheFirstTabPage = 8
        Me.TabStripVerordnungen.EnableAutomaticUpdateOfTabPagesHeaderSize = False
        Me.TabStripVerordnungen.EnableControlledLayoutRendering = False
        Me.TabStripVerordnungen.EnableDragAndDropOfTabPages = False
        Me.TabStripVerordnungen.EnableTabPageLevelCloseButtonRendering = False
        Me.TabStripVerordnungen.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.TabStripVerordnungen.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.LightBlue
        Me.TabStripVerordnungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStripVerordnungen.IsBackgroundTransparant = False
        Me.TabStripVerordnungen.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.TabStripVerordnungen.Location = New System.Drawing.Point(2, 28)
        Me.TabStripVerordnungen.Name = "TabStripVerordnungen"
        Me.TabStripVerordnungen.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.TabStripVerordnungen.PreventInvalidation = False
        Me.TabStripVerordnungen.RenderFullTextForTabPageHeader = False
        Me.TabStripVerordnungen.SelectedPageHeaderTextIsRenderedBold = False
        Me.TabStripVerordnungen.ShowCloseWindowButton = False
        Me.TabStripVerordnungen.ShowToolTip = True
        Me.TabStripVerordnungen.Size = New System.Drawing.Size(1044, 511)
        Me.TabStripVerordnungen.TabIndex = 0
        Me.TabStripVerordnungen.TabPageBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabStripVerordnungen.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.Red
        Me.TabStripVerordnungen.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.TabStripVerordnungen.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.TabStripVerordnungen.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.White
        Me.TabStripVerordnungen.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabStripVerordnungen.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.TabStripVerordnungen.TabPageHeaderForeColor = System.Drawing.Color.Red
        Me.TabStripVerordnungen.TabPageHeaderHeight = 30
        Me.TabStripVerordnungen.TabPageHeaderShowsSideBar = False
        Me.TabStripVerordnungen.TabPageHeaderTextFontOverridesControlDefault = False
        Me.TabStripVerordnungen.TabPageHeaderWidth = 200
        Me.TabStripVerordnungen.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.TabPageVerordnung1, Me.TabPageSymptome, Me.TabPageMassnahme})
        Me.TabStripVerordnungen.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.TabStripVerordnungen.TabPagesHaveGapBetweenThem = False
        Me.TabStripVerordnungen.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabStripVerordnungen.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.TabStripVerordnungen.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.TabStripVerordnungen.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.TabStripVerordnungen.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.Top
        Me.TabStripVerordnungen.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.Opera
        Me.TabStripVerordnungen.Text = "TabStripVerordnungen"
        Me.TabStripVerordnungen.ToolTipConfiguration.AutomaticDelay = 500
        Me.TabStripVerordnungen.ToolTipConfiguration.AutoPopDelay = 5000
        Me.TabStripVerordnungen.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.TabStripVerordnungen.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TabStripVerordnungen.ToolTipConfiguration.InitialDelay = 500
        Me.TabStripVerordnungen.ToolTipConfiguration.IsBalloon = False
        Me.TabStripVerordnungen.ToolTipConfiguration.ReshowDelay = 100
        Me.TabStripVerordnungen.ToolTipConfiguration.StripAmpersands = False
        Me.TabStripVerordnungen.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.TabStripVerordnungen.ToolTipConfiguration.ToolTipTitle = ""
        Me.TabStripVerordnungen.ToolTipConfiguration.UseAnimation = False
        Me.TabStripVerordnungen.ToolTipConfiguration.UseFading = False
        Me.TabStripVerordnungen.UseTabCurrentSelectionIndicatorColor = True
        '
        'TabPageVerordnung1
        '
        Me.TabPageVerordnung1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageVerordnung1.BorderColor = System.Drawing.Color.Transparent
        Me.TabPageVerordnung1.Controls.Add(Me.gbPatient)
        Me.TabPageVerordnung1.Controls.Add(Me.cbIstOffen)
        Me.TabPageVerordnung1.Controls.Add(Me.gbOffeneFragen)
        Me.TabPageVerordnung1.Controls.Add(Me.gbArzt)
        Me.TabPageVerordnung1.Controls.Add(Me.gbMedikation)
        Me.TabPageVerordnung1.Controls.Add(VoiDatumBeginnLabel)
        Me.TabPageVerordnung1.Controls.Add(Me.lblTitelVOZ)
        Me.TabPageVerordnung1.Controls.Add(Me.gbTopRight)
        Me.TabPageVerordnung1.CurrentlySelected = True
        Me.TabPageVerordnung1.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageVerordnung1.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageVerordnung1.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageVerordnung1.IsBackgroundTransparant = False
        Me.TabPageVerordnung1.Name = "TabPageVerordnung1"
        Me.TabPageVerordnung1.Size = New System.Drawing.Size(1042, 479)
        Me.TabPageVerordnung1.TabIndex = 0
        Me.TabPageVerordnung1.TabPageContentIsDirty = False
        Me.TabPageVerordnung1.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageVerordnung1.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageVerordnung1.Text = "Vertragsdaten / Medikation"
        Me.TabPageVerordnung1.ToolTipText = ""
        '
        'gbPatient
        '
        Me.gbPatient.Controls.Add(Me.ucpersonPatient)
        Me.gbPatient.ForeColor = System.Drawing.Color.Red
        Me.gbPatient.Location = New System.Drawing.Point(21, 6)
        Me.gbPatient.Name = "gbPatient"
        Me.gbPatient.Size = New System.Drawing.Size(474, 133)
        Me.gbPatient.TabIndex = 19
        Me.gbPatient.TabStop = False
        Me.gbPatient.Text = "Patient"
        '
        'ucpersonPatient
        '
        Me.ucpersonPatient.AllowAddAddress = True
        Me.ucpersonPatient.fdiid = 0
        Me.ucpersonPatient.GroupBoxTitel = "Adresse"
        Me.ucpersonPatient.InfoOnly = False
        Me.ucpersonPatient.IstFachdienst = False
        Me.ucpersonPatient.Location = New System.Drawing.Point(6, 13)
        Me.ucpersonPatient.Name = "ucpersonPatient"
        Me.ucpersonPatient.perid = 0
        Me.ucpersonPatient.Person = Nothing
        Me.ucpersonPatient.Size = New System.Drawing.Size(388, 114)
        Me.ucpersonPatient.TabIndex = 10
        '
        'cbIstOffen
        '
        Me.cbIstOffen.AutoSize = True
        Me.cbIstOffen.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbIstOffen.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblverordnungenBindingSource, "voiIstOffen", True))
        Me.cbIstOffen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbIstOffen.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIstOffen.ForeColor = System.Drawing.Color.Red
        Me.cbIstOffen.Location = New System.Drawing.Point(618, 248)
        Me.cbIstOffen.Name = "cbIstOffen"
        Me.cbIstOffen.NormalControlColor = System.Drawing.Color.Red
        Me.cbIstOffen.OnFocusControlColor = System.Drawing.Color.Red
        Me.cbIstOffen.Size = New System.Drawing.Size(259, 19)
        Me.cbIstOffen.TabIndex = 9
        Me.cbIstOffen.Text = "Verordnung zur Wiedervorlage kennzeichnen"
        Me.cbIstOffen.UseVisualStyleBackColor = True
        '
        'gbOffeneFragen
        '
        Me.gbOffeneFragen.Controls.Add(Me.TextBoxIstProblemGrund)
        Me.gbOffeneFragen.Font = New System.Drawing.Font("Microsoft JhengHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOffeneFragen.ForeColor = System.Drawing.Color.Red
        Me.gbOffeneFragen.Location = New System.Drawing.Point(598, 273)
        Me.gbOffeneFragen.Name = "gbOffeneFragen"
        Me.gbOffeneFragen.Size = New System.Drawing.Size(427, 90)
        Me.gbOffeneFragen.TabIndex = 18
        Me.gbOffeneFragen.TabStop = False
        Me.gbOffeneFragen.Text = "Nur für Interne Zwecke: Grund der Wiedervorlage. Notizen"
        '
        'TextBoxIstProblemGrund
        '
        Me.TextBoxIstProblemGrund.BorderColor = System.Drawing.Color.Red
        Me.TextBoxIstProblemGrund.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Red
        Me.TextBoxIstProblemGrund.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblverordnungenBindingSource, "voiIstOffenGrund", True))
        Me.TextBoxIstProblemGrund.DotBorderDepth = 4
        Me.TextBoxIstProblemGrund.DotBorderGap = 5
        Me.TextBoxIstProblemGrund.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.TextBoxIstProblemGrund.ExtendedState = True
        Me.TextBoxIstProblemGrund.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIstProblemGrund.Location = New System.Drawing.Point(6, 21)
        Me.TextBoxIstProblemGrund.Multiline = True
        Me.TextBoxIstProblemGrund.Name = "TextBoxIstProblemGrund"
        Me.TextBoxIstProblemGrund.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxIstProblemGrund.ShowBorderAlways = True
        Me.TextBoxIstProblemGrund.Size = New System.Drawing.Size(414, 63)
        Me.TextBoxIstProblemGrund.TabIndex = 0
        Me.TextBoxIstProblemGrund.UseEnhancedPasswordChar = False
        '
        'gbArzt
        '
        Me.gbArzt.Controls.Add(Me.ucpersonsmall)
        Me.gbArzt.Controls.Add(Me.rbVertragsarzt)
        Me.gbArzt.Controls.Add(Me.rbKHArzt)
        Me.gbArzt.ForeColor = System.Drawing.Color.Red
        Me.gbArzt.Location = New System.Drawing.Point(21, 152)
        Me.gbArzt.Name = "gbArzt"
        Me.gbArzt.Size = New System.Drawing.Size(474, 208)
        Me.gbArzt.TabIndex = 17
        Me.gbArzt.TabStop = False
        Me.gbArzt.Text = "verordnender Arzt"
        '
        'ucpersonsmall
        '
        Me.ucpersonsmall.AllowAddAddress = True
        Me.ucpersonsmall.fdiid = 0
        Me.ucpersonsmall.GroupBoxTitel = "Adresse"
        Me.ucpersonsmall.InfoOnly = False
        Me.ucpersonsmall.IstFachdienst = False
        Me.ucpersonsmall.Location = New System.Drawing.Point(6, 42)
        Me.ucpersonsmall.Name = "ucpersonsmall"
        Me.ucpersonsmall.perid = 0
        Me.ucpersonsmall.Person = Nothing
        Me.ucpersonsmall.Size = New System.Drawing.Size(460, 169)
        Me.ucpersonsmall.TabIndex = 10
        '
        'rbVertragsarzt
        '
        Me.rbVertragsarzt.AutoSize = True
        Me.rbVertragsarzt.CustomBackColor = System.Drawing.SystemColors.Window
        Me.rbVertragsarzt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbVertragsarzt.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVertragsarzt.Location = New System.Drawing.Point(208, 17)
        Me.rbVertragsarzt.Name = "rbVertragsarzt"
        Me.rbVertragsarzt.NormalBorderColor = System.Drawing.Color.Red
        Me.rbVertragsarzt.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.rbVertragsarzt.Size = New System.Drawing.Size(86, 19)
        Me.rbVertragsarzt.TabIndex = 9
        Me.rbVertragsarzt.Text = "Vertragsarzt"
        Me.rbVertragsarzt.UseVisualStyleBackColor = True
        '
        'rbKHArzt
        '
        Me.rbKHArzt.AutoSize = True
        Me.rbKHArzt.Checked = True
        Me.rbKHArzt.CustomBackColor = System.Drawing.SystemColors.Window
        Me.rbKHArzt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblverordnungenBindingSource, "voiIstKHArzt", True))
        Me.rbKHArzt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbKHArzt.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbKHArzt.Location = New System.Drawing.Point(22, 17)
        Me.rbKHArzt.Name = "rbKHArzt"
        Me.rbKHArzt.NormalBorderColor = System.Drawing.Color.Red
        Me.rbKHArzt.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.rbKHArzt.Size = New System.Drawing.Size(111, 19)
        Me.rbKHArzt.TabIndex = 8
        Me.rbKHArzt.TabStop = True
        Me.rbKHArzt.Text = "Krankenhausarzt"
        Me.rbKHArzt.UseVisualStyleBackColor = True
        '
        'gbMedikation
        '
        Me.gbMedikation.Controls.Add(Me.voiMedikationTextBox)
        Me.gbMedikation.Font = New System.Drawing.Font("Microsoft JhengHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMedikation.ForeColor = System.Drawing.Color.Red
        Me.gbMedikation.Location = New System.Drawing.Point(21, 362)
        Me.gbMedikation.Name = "gbMedikation"
        Me.gbMedikation.Size = New System.Drawing.Size(1004, 86)
        Me.gbMedikation.TabIndex = 16
        Me.gbMedikation.TabStop = False
        Me.gbMedikation.Text = "Medikation"
        '
        'voiMedikationTextBox
        '
        Me.voiMedikationTextBox.BorderColor = System.Drawing.Color.Red
        Me.voiMedikationTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Red
        Me.voiMedikationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblverordnungenBindingSource, "voiMedikation", True))
        Me.voiMedikationTextBox.DotBorderDepth = 4
        Me.voiMedikationTextBox.DotBorderGap = 5
        Me.voiMedikationTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.voiMedikationTextBox.ExtendedState = True
        Me.voiMedikationTextBox.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voiMedikationTextBox.Location = New System.Drawing.Point(6, 24)
        Me.voiMedikationTextBox.Multiline = True
        Me.voiMedikationTextBox.Name = "voiMedikationTextBox"
        Me.voiMedikationTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.voiMedikationTextBox.ShowBorderAlways = True
        Me.voiMedikationTextBox.Size = New System.Drawing.Size(991, 49)
        Me.voiMedikationTextBox.TabIndex = 0
        Me.voiMedikationTextBox.UseEnhancedPasswordChar = False
        '
        'lblTitelVOZ
        '
        Me.lblTitelVOZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitelVOZ.ForeColor = System.Drawing.Color.Red
        Me.lblTitelVOZ.Location = New System.Drawing.Point(597, 9)
        Me.lblTitelVOZ.Name = "lblTitelVOZ"
        Me.lblTitelVOZ.Size = New System.Drawing.Size(421, 62)
        Me.lblTitelVOZ.TabIndex = 14
        Me.lblTitelVOZ.Text = "Verordnung spezialisierter " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ambulanter Palliativversorgung  (SAPV) "
        '
        'TabPageSymptome
        '
        Me.TabPageSymptome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageSymptome.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageSymptome.Controls.Add(Me.UcgkvAssessment)
        Me.TabPageSymptome.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageSymptome.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageSymptome.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageSymptome.IsBackgroundTransparant = False
        Me.TabPageSymptome.Name = "TabPageSymptome"
        Me.TabPageSymptome.Size = New System.Drawing.Size(1042, 479)
        Me.TabPageSymptome.TabIndex = 1
        Me.TabPageSymptome.TabPageContentIsDirty = False
        Me.TabPageSymptome.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageSymptome.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageSymptome.Text = "Symptomgeschehen"
        Me.TabPageSymptome.ToolTipText = ""
        '
        'UcgkvAssessment
        '
        Me.UcgkvAssessment.ID = 0
        Me.UcgkvAssessment.Location = New System.Drawing.Point(6, 3)
        Me.UcgkvAssessment.Name = "UcgkvAssessment"
        Me.UcgkvAssessment.patid = 0
        Me.UcgkvAssessment.ShowAuswahl = False
        Me.UcgkvAssessment.Size = New System.Drawing.Size(907, 361)
        Me.UcgkvAssessment.TabIndex = 0
        Me.UcgkvAssessment.voiid = 0
        Me.UcgkvAssessment.vozid = 0
        '
        'TabPageMassnahme
        '
        Me.TabPageMassnahme.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageMassnahme.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageMassnahme.Controls.Add(Me.GroupBox3)
        Me.TabPageMassnahme.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageMassnahme.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageMassnahme.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageMassnahme.IsBackgroundTransparant = False
        Me.TabPageMassnahme.Name = "TabPageMassnahme"
        Me.TabPageMassnahme.Size = New System.Drawing.Size(1042, 460)
        Me.TabPageMassnahme.TabIndex = 2
        Me.TabPageMassnahme.TabPageContentIsDirty = False
        Me.TabPageMassnahme.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageMassnahme.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageMassnahme.Text = "Maßnahmen"
        Me.TabPageMassnahme.ToolTipText = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbMassnahmen)
        Me.GroupBox3.Controls.Add(Me.gbBeratung)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(987, 423)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Folgende Maßnahmen sind notwendig"
        '
        'cbMassnahmen
        '
        Me.cbMassnahmen.AlphaBlendFactorForControlPainting = CType(100, Short)
        Me.cbMassnahmen.AlphaBlendFactorForDropDownPressedColor = CType(70, Short)
        Me.cbMassnahmen.AlphaBlendFactorForItemSelectionColor = CType(70, Short)
        Me.cbMassnahmen.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Short)
        Me.cbMassnahmen.AutoComplete = True
        Me.cbMassnahmen.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbMassnahmen.AutoCompleteIsCaseSensitive = True
        Me.cbMassnahmen.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbMassnahmen.BusyIndicatorText = "Processing..."
        Me.cbMassnahmen.ColumnsToDisplay = Nothing
        Me.cbMassnahmen.ColumnWidths = Nothing
        Me.cbMassnahmen.ComboBoxIsReadOnly = False
        Me.cbMassnahmen.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbMassnahmen.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbMassnahmen.CustomComparerImplementor = Nothing
        Me.cbMassnahmen.CustomControlBorderColor = System.Drawing.Color.Red
        Me.cbMassnahmen.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbMassnahmen.CustomPaintingColor = System.Drawing.Color.Red
        Me.cbMassnahmen.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.tblverordnungenBindingSource, "tblMassnahmen", True))
        Me.cbMassnahmen.DataMember = Nothing
        Me.cbMassnahmen.DataSource = Me.TblMassnahmenBindingSource
        Me.cbMassnahmen.DataSourceViewCustomSortingExpression = Nothing
        Me.cbMassnahmen.DesiredFilterColumn = 0
        Me.cbMassnahmen.DisplayMember = "masText"
        Me.cbMassnahmen.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbMassnahmen.DrawTheControlBasedOnWindowsOS = True
        Me.cbMassnahmen.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbMassnahmen.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.BottomRight
        Me.cbMassnahmen.DropStyleIsMultiColumn = False
        Me.cbMassnahmen.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbMassnahmen.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbMassnahmen.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbMassnahmen.FilteringIsON = False
        Me.cbMassnahmen.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMassnahmen.ForeColor = System.Drawing.Color.Black
        Me.cbMassnahmen.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbMassnahmen.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbMassnahmen.HeadersToDisplay = Nothing
        Me.cbMassnahmen.KeepBindingContextInSyncWithParent = False
        Me.cbMassnahmen.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbMassnahmen.Location = New System.Drawing.Point(26, 39)
        Me.cbMassnahmen.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.SystemColors.HighlightText
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbMassnahmen.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbMassnahmen.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbMassnahmen.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMassnahmen.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMassnahmen.MultiColumnDropListGridLines = True
        Me.cbMassnahmen.MultiColumnDropListHoverSelection = False
        Me.cbMassnahmen.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.BottomToTop
        Me.cbMassnahmen.MultiColumnDropListWindowIsResizable = True
        Me.cbMassnahmen.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbMassnahmen.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbMassnahmen.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip1")
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbMassnahmen.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbMassnahmen.Name = "cbMassnahmen"
        Me.cbMassnahmen.SelectedIndexFromDropList = -1
        Me.cbMassnahmen.ShowBorderAlways = True
        Me.cbMassnahmen.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbMassnahmen.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbMassnahmen.ShowFilterOptionsInMultiColumnMode = True
        Me.cbMassnahmen.Size = New System.Drawing.Size(321, 23)
        Me.cbMassnahmen.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbMassnahmen.TabIndex = 29
        Me.cbMassnahmen.TableToLoad = Nothing
        Me.cbMassnahmen.ValueMember = "masid"
        '
        'TblMassnahmenBindingSource
        '
        Me.TblMassnahmenBindingSource.DataSource = GetType(dradedor.tblMassnahmen)
        '
        'gbBeratung
        '
        Me.gbBeratung.Controls.Add(Me.GroupBoxAusrichtung)
        Me.gbBeratung.Controls.Add(Me.chkBeratungArzt)
        Me.gbBeratung.Controls.Add(Me.chkBeratungPatient)
        Me.gbBeratung.Controls.Add(Me.chkBeratungPflegekraft)
        Me.gbBeratung.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBeratung.ForeColor = System.Drawing.Color.Red
        Me.gbBeratung.Location = New System.Drawing.Point(25, 68)
        Me.gbBeratung.Name = "gbBeratung"
        Me.gbBeratung.Size = New System.Drawing.Size(942, 158)
        Me.gbBeratung.TabIndex = 28
        Me.gbBeratung.TabStop = False
        Me.gbBeratung.Text = "bei Beratung"
        '
        'GroupBoxAusrichtung
        '
        Me.GroupBoxAusrichtung.Controls.Add(Me.voiAusrichtungTextBox)
        Me.GroupBoxAusrichtung.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAusrichtung.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxAusrichtung.Location = New System.Drawing.Point(268, 21)
        Me.GroupBoxAusrichtung.Name = "GroupBoxAusrichtung"
        Me.GroupBoxAusrichtung.Size = New System.Drawing.Size(668, 129)
        Me.GroupBoxAusrichtung.TabIndex = 27
        Me.GroupBoxAusrichtung.TabStop = False
        Me.GroupBoxAusrichtung.Text = "Mit folgender inhaltlicher Ausrichtung (Gegenstand, Häufigkeit, evtl. Beratung für" & _
            " Sonstige"
        '
        'voiAusrichtungTextBox
        '
        Me.voiAusrichtungTextBox.BorderColor = System.Drawing.Color.Red
        Me.voiAusrichtungTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Red
        Me.voiAusrichtungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblverordnungenBindingSource, "voiAusrichtung", True))
        Me.voiAusrichtungTextBox.DotBorderDepth = 4
        Me.voiAusrichtungTextBox.DotBorderGap = 5
        Me.voiAusrichtungTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.voiAusrichtungTextBox.ExtendedState = True
        Me.voiAusrichtungTextBox.Location = New System.Drawing.Point(7, 19)
        Me.voiAusrichtungTextBox.Multiline = True
        Me.voiAusrichtungTextBox.Name = "voiAusrichtungTextBox"
        Me.voiAusrichtungTextBox.ShowBorderAlways = True
        Me.voiAusrichtungTextBox.Size = New System.Drawing.Size(655, 104)
        Me.voiAusrichtungTextBox.TabIndex = 0
        Me.voiAusrichtungTextBox.UseEnhancedPasswordChar = False
        '
        'chkBeratungArzt
        '
        Me.chkBeratungArzt.AutoSize = True
        Me.chkBeratungArzt.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.tblverordnungenBindingSource, "voiBeratungArzt", True))
        Me.chkBeratungArzt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBeratungArzt.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBeratungArzt.Location = New System.Drawing.Point(39, 42)
        Me.chkBeratungArzt.Name = "chkBeratungArzt"
        Me.chkBeratungArzt.Size = New System.Drawing.Size(173, 19)
        Me.chkBeratungArzt.TabIndex = 24
        Me.chkBeratungArzt.Text = "a.   des behandelnden Arztes"
        Me.chkBeratungArzt.UseVisualStyleBackColor = True
        '
        'chkBeratungPatient
        '
        Me.chkBeratungPatient.AutoSize = True
        Me.chkBeratungPatient.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.tblverordnungenBindingSource, "voiBeratungPatient", True))
        Me.chkBeratungPatient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBeratungPatient.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBeratungPatient.Location = New System.Drawing.Point(39, 92)
        Me.chkBeratungPatient.Name = "chkBeratungPatient"
        Me.chkBeratungPatient.Size = New System.Drawing.Size(208, 19)
        Me.chkBeratungPatient.TabIndex = 26
        Me.chkBeratungPatient.Text = "c.   desPatienten / der Angehörigen"
        Me.chkBeratungPatient.UseVisualStyleBackColor = True
        '
        'chkBeratungPflegekraft
        '
        Me.chkBeratungPflegekraft.AutoSize = True
        Me.chkBeratungPflegekraft.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.tblverordnungenBindingSource, "voiBeratungPflegekraft", True))
        Me.chkBeratungPflegekraft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBeratungPflegekraft.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBeratungPflegekraft.Location = New System.Drawing.Point(39, 67)
        Me.chkBeratungPflegekraft.Name = "chkBeratungPflegekraft"
        Me.chkBeratungPflegekraft.Size = New System.Drawing.Size(198, 19)
        Me.chkBeratungPflegekraft.TabIndex = 25
        Me.chkBeratungPflegekraft.Text = "b.   der behandelnden Pflegekraft"
        Me.chkBeratungPflegekraft.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.voiAngabenZuMassnahmeTextBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft JhengHei", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(26, 246)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(948, 171)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nähere Angaben zu den notwendigen Maßnahmen der SAPV"
        '
        'voiAngabenZuMassnahmeTextBox
        '
        Me.voiAngabenZuMassnahmeTextBox.BorderColor = System.Drawing.Color.Red
        Me.voiAngabenZuMassnahmeTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Red
        Me.voiAngabenZuMassnahmeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblverordnungenBindingSource, "voiAngabeZuMassnahme", True))
        Me.voiAngabenZuMassnahmeTextBox.DotBorderDepth = 4
        Me.voiAngabenZuMassnahmeTextBox.DotBorderGap = 5
        Me.voiAngabenZuMassnahmeTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.voiAngabenZuMassnahmeTextBox.ExtendedState = True
        Me.voiAngabenZuMassnahmeTextBox.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voiAngabenZuMassnahmeTextBox.Location = New System.Drawing.Point(7, 22)
        Me.voiAngabenZuMassnahmeTextBox.Multiline = True
        Me.voiAngabenZuMassnahmeTextBox.Name = "voiAngabenZuMassnahmeTextBox"
        Me.voiAngabenZuMassnahmeTextBox.ShowBorderAlways = True
        Me.voiAngabenZuMassnahmeTextBox.Size = New System.Drawing.Size(935, 143)
        Me.voiAngabenZuMassnahmeTextBox.TabIndex = 0
        Me.voiAngabenZuMassnahmeTextBox.UseEnhancedPasswordChar = False
        '
        'rbErstverordnung
        '
        Me.rbErstverordnung.AutoSize = True
        Me.rbErstverordnung.Checked = True
        Me.rbErstverordnung.CustomBackColor = System.Drawing.SystemColors.Window
        Me.rbErstverordnung.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblverordnungenBindingSource, "voiIstErstverordnung", True))
        Me.rbErstverordnung.Enabled = False
        Me.rbErstverordnung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbErstverordnung.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbErstverordnung.Location = New System.Drawing.Point(16, 19)
        Me.rbErstverordnung.Name = "rbErstverordnung"
        Me.rbErstverordnung.NormalBorderColor = System.Drawing.Color.Red
        Me.rbErstverordnung.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.rbErstverordnung.Size = New System.Drawing.Size(105, 19)
        Me.rbErstverordnung.TabIndex = 6
        Me.rbErstverordnung.TabStop = True
        Me.rbErstverordnung.Text = "Erstverordnung"
        Me.rbErstverordnung.UseVisualStyleBackColor = True
        '
        'rbFolgeverordnung
        '
        Me.rbFolgeverordnung.AutoSize = True
        Me.rbFolgeverordnung.CustomBackColor = System.Drawing.SystemColors.Window
        Me.rbFolgeverordnung.Enabled = False
        Me.rbFolgeverordnung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbFolgeverordnung.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFolgeverordnung.Location = New System.Drawing.Point(202, 19)
        Me.rbFolgeverordnung.Name = "rbFolgeverordnung"
        Me.rbFolgeverordnung.NormalBorderColor = System.Drawing.Color.Red
        Me.rbFolgeverordnung.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.rbFolgeverordnung.Size = New System.Drawing.Size(115, 19)
        Me.rbFolgeverordnung.TabIndex = 7
        Me.rbFolgeverordnung.Text = "Folgeverordnung"
        Me.rbFolgeverordnung.UseVisualStyleBackColor = True
        '
        'chkIstUnfallfolge
        '
        Me.chkIstUnfallfolge.AutoSize = True
        Me.chkIstUnfallfolge.CustomBackColor = System.Drawing.SystemColors.Window
        Me.chkIstUnfallfolge.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.tblverordnungenBindingSource, "voiIstUnfallFolge", True))
        Me.chkIstUnfallfolge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkIstUnfallfolge.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIstUnfallfolge.Location = New System.Drawing.Point(16, 47)
        Me.chkIstUnfallfolge.Name = "chkIstUnfallfolge"
        Me.chkIstUnfallfolge.NormalControlColor = System.Drawing.Color.Red
        Me.chkIstUnfallfolge.OnFocusControlColor = System.Drawing.Color.LawnGreen
        Me.chkIstUnfallfolge.Size = New System.Drawing.Size(133, 19)
        Me.chkIstUnfallfolge.TabIndex = 8
        Me.chkIstUnfallfolge.Text = "Unfall  / Unfallfolgen"
        Me.chkIstUnfallfolge.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "von:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(199, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "bis:"
        '
        'VoiDatumBeginnDateTimePicker
        '
        Me.VoiDatumBeginnDateTimePicker.CalendarForeColor = System.Drawing.Color.Red
        Me.VoiDatumBeginnDateTimePicker.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.VoiDatumBeginnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.tblverordnungenBindingSource, "voiDatumBeginn", True))
        Me.VoiDatumBeginnDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VoiDatumBeginnDateTimePicker.Location = New System.Drawing.Point(49, 75)
        Me.VoiDatumBeginnDateTimePicker.Name = "VoiDatumBeginnDateTimePicker"
        Me.VoiDatumBeginnDateTimePicker.Size = New System.Drawing.Size(128, 22)
        Me.VoiDatumBeginnDateTimePicker.TabIndex = 12
        '
        'VoiDatumEndeDateTimePicker
        '
        Me.VoiDatumEndeDateTimePicker.CalendarForeColor = System.Drawing.Color.Red
        Me.VoiDatumEndeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.tblverordnungenBindingSource, "voiDatumEnde", True))
        Me.VoiDatumEndeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VoiDatumEndeDateTimePicker.Location = New System.Drawing.Point(230, 75)
        Me.VoiDatumEndeDateTimePicker.Name = "VoiDatumEndeDateTimePicker"
        Me.VoiDatumEndeDateTimePicker.Size = New System.Drawing.Size(128, 22)
        Me.VoiDatumEndeDateTimePicker.TabIndex = 13
        '
        'lblvoi_stvid
        '
        Me.lblvoi_stvid.AutoSize = True
        Me.lblvoi_stvid.Location = New System.Drawing.Point(13, 112)
        Me.lblvoi_stvid.Name = "lblvoi_stvid"
        Me.lblvoi_stvid.Size = New System.Drawing.Size(42, 15)
        Me.lblvoi_stvid.TabIndex = 15
        Me.lblvoi_stvid.Text = "Status:"
        '
        'cbvoi_stvid
        '
        Me.cbvoi_stvid.AlphaBlendFactorForControlPainting = CType(100, Short)
        Me.cbvoi_stvid.AlphaBlendFactorForDropDownPressedColor = CType(70, Short)
        Me.cbvoi_stvid.AlphaBlendFactorForItemSelectionColor = CType(70, Short)
        Me.cbvoi_stvid.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Short)
        Me.cbvoi_stvid.AutoComplete = True
        Me.cbvoi_stvid.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbvoi_stvid.AutoCompleteIsCaseSensitive = True
        Me.cbvoi_stvid.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbvoi_stvid.BusyIndicatorText = "Processing..."
        Me.cbvoi_stvid.ColumnsToDisplay = Nothing
        Me.cbvoi_stvid.ColumnWidths = Nothing
        Me.cbvoi_stvid.ComboBoxIsReadOnly = False
        Me.cbvoi_stvid.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbvoi_stvid.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbvoi_stvid.CustomComparerImplementor = Nothing
        Me.cbvoi_stvid.CustomControlBorderColor = System.Drawing.Color.Red
        Me.cbvoi_stvid.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbvoi_stvid.CustomPaintingColor = System.Drawing.Color.Red
        Me.cbvoi_stvid.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.tblverordnungenBindingSource, "tblVerordnungsstatus", True))
        Me.cbvoi_stvid.DataMember = Nothing
        Me.cbvoi_stvid.DataSource = Me.TblVerordnungsstatusBindingSource
        Me.cbvoi_stvid.DataSourceViewCustomSortingExpression = Nothing
        Me.cbvoi_stvid.DesiredFilterColumn = 0
        Me.cbvoi_stvid.DisplayMember = "stvname"
        Me.cbvoi_stvid.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbvoi_stvid.DrawTheControlBasedOnWindowsOS = True
        Me.cbvoi_stvid.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbvoi_stvid.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.BottomRight
        Me.cbvoi_stvid.DropStyleIsMultiColumn = False
        Me.cbvoi_stvid.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbvoi_stvid.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbvoi_stvid.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbvoi_stvid.FilteringIsON = False
        Me.cbvoi_stvid.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbvoi_stvid.ForeColor = System.Drawing.Color.Black
        Me.cbvoi_stvid.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbvoi_stvid.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbvoi_stvid.HeadersToDisplay = Nothing
        Me.cbvoi_stvid.KeepBindingContextInSyncWithParent = False
        Me.cbvoi_stvid.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbvoi_stvid.Location = New System.Drawing.Point(61, 109)
        Me.cbvoi_stvid.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.SystemColors.HighlightText
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbvoi_stvid.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbvoi_stvid.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbvoi_stvid.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbvoi_stvid.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbvoi_stvid.MultiColumnDropListGridLines = True
        Me.cbvoi_stvid.MultiColumnDropListHoverSelection = False
        Me.cbvoi_stvid.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.BottomToTop
        Me.cbvoi_stvid.MultiColumnDropListWindowIsResizable = True
        Me.cbvoi_stvid.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbvoi_stvid.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbvoi_stvid.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbvoi_stvid.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbvoi_stvid.Name = "cbvoi_stvid"
        Me.cbvoi_stvid.SelectedIndexFromDropList = -1
        Me.cbvoi_stvid.ShowBorderAlways = True
        Me.cbvoi_stvid.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbvoi_stvid.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbvoi_stvid.ShowFilterOptionsInMultiColumnMode = True
        Me.cbvoi_stvid.Size = New System.Drawing.Size(297, 23)
        Me.cbvoi_stvid.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbvoi_stvid.TabIndex = 30
        Me.cbvoi_stvid.TableToLoad = Nothing
        Me.cbvoi_stvid.ValueMember = "stvid"
        '
        'gbTopRight
        '
        Me.gbTopRight.Controls.Add(Me.cbvoi_stvid)
        Me.gbTopRight.Controls.Add(Me.lblvoi_stvid)
        Me.gbTopRight.Controls.Add(Me.VoiDatumEndeDateTimePicker)
        Me.gbTopRight.Controls.Add(Me.VoiDatumBeginnDateTimePicker)
        Me.gbTopRight.Controls.Add(Me.Label2)
        Me.gbTopRight.Controls.Add(Me.Label1)
        Me.gbTopRight.Controls.Add(Me.chkIstUnfallfolge)
        Me.gbTopRight.Controls.Add(Me.rbFolgeverordnung)
        Me.gbTopRight.Controls.Add(Me.rbErstverordnung)
        Me.gbTopRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbTopRight.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTopRight.ForeColor = System.Drawing.Color.Red
        Me.gbTopRight.Location = New System.Drawing.Point(602, 65)
        Me.gbTopRight.Name = "gbTopRight"
        Me.gbTopRight.Size = New System.Drawing.Size(423, 155)
        Me.gbTopRight.TabIndex = 13
        Me.gbTopRight.TabStop = False
        '
        'uc_verordnung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Controls.Add(Me.gbVerordnungen)
        Me.Controls.Add(Me.TabStripVerordnungen)
        Me.Controls.Add(Me.tblverordnungenBindingNavigator)
        Me.Name = "uc_verordnung"
        Me.Size = New System.Drawing.Size(1049, 767)
        CType(Me.dgvVerordnungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVerordnungsstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblverordnungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbVerordnungen.ResumeLayout(False)
        CType(Me.tblverordnungenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblverordnungenBindingNavigator.ResumeLayout(False)
        Me.tblverordnungenBindingNavigator.PerformLayout()
        Me.TabStripVerordnungen.ResumeLayout(False)
        Me.TabPageVerordnung1.ResumeLayout(False)
        Me.TabPageVerordnung1.PerformLayout()
        Me.gbPatient.ResumeLayout(False)
        Me.gbOffeneFragen.ResumeLayout(False)
        Me.gbOffeneFragen.PerformLayout()
        Me.gbArzt.ResumeLayout(False)
        Me.gbArzt.PerformLayout()
        Me.gbMedikation.ResumeLayout(False)
        Me.gbMedikation.PerformLayout()
        Me.TabPageSymptome.ResumeLayout(False)
        Me.TabPageMassnahme.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TblMassnahmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBeratung.ResumeLayout(False)
        Me.gbBeratung.PerformLayout()
        Me.GroupBoxAusrichtung.ResumeLayout(False)
        Me.GroupBoxAusrichtung.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbTopRight.ResumeLayout(False)
        Me.gbTopRight.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabStripVerordnungen As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents TabPageVerordnung1 As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents lblTitelVOZ As System.Windows.Forms.Label
    Friend WithEvents TabPageSymptome As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TabPageMassnahme As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents tblverordnungenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents dgvVerordnungen As System.Windows.Forms.DataGridView
    Friend WithEvents gbVerordnungen As System.Windows.Forms.GroupBox
    Friend WithEvents gbMedikation As System.Windows.Forms.GroupBox
    Friend WithEvents voiMedikationTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents UcgkvAssessment As dradedor.uc_gkvAssessment
    Friend WithEvents gbArzt As System.Windows.Forms.GroupBox
    Friend WithEvents rbVertragsarzt As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents rbKHArzt As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents tblverordnungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBeratungPflegekraft As System.Windows.Forms.CheckBox
    Friend WithEvents chkBeratungArzt As System.Windows.Forms.CheckBox
    Friend WithEvents chkBeratungPatient As System.Windows.Forms.CheckBox
    Friend WithEvents gbBeratung As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents voiAngabenZuMassnahmeTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GroupBoxAusrichtung As System.Windows.Forms.GroupBox
    Friend WithEvents voiAusrichtungTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents cbMassnahmen As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblMassnahmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripLabelTitel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents gbOffeneFragen As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxIstProblemGrund As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents cbIstOffen As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents ucpersonsmall As dradedor.uc_person_small
    Friend WithEvents gbPatient As System.Windows.Forms.GroupBox
    Friend WithEvents ucpersonPatient As dradedor.uc_person_small
    Friend WithEvents TblVerordnungsstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VoiDatumBeginnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoiDatumEndeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents voiIstErstverordnung As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents voistvid As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents gbTopRight As System.Windows.Forms.GroupBox
    Friend WithEvents cbvoi_stvid As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblvoi_stvid As System.Windows.Forms.Label
    Friend WithEvents VoiDatumEndeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VoiDatumBeginnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkIstUnfallfolge As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents rbFolgeverordnung As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents rbErstverordnung As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton

End Class
