<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_assessments
    Inherits uc_detail

    'Control overrides dispose on the component list to clean up
    'the component list.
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
        Dim VoiDatumBeginnLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_assessments))
        Me.TabStripAssessments = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.TabPageGKVAssessment = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.gbAssessments = New System.Windows.Forms.GroupBox
        Me.dgvksg = New System.Windows.Forms.DataGridView
        Me.ksgDatum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ksgUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblSymptomeEvaluationBindingSource = New MonoBindingSource(Me.components)
        Me.TblSymptomeEvaluationBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.UcgkvAssessment = New dradedor.uc_gkvAssessment
        Me.TabPageEigeneAssessments = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.TabStripEigeneAssessments = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.BinaryPowerTabPage1 = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.BinaryPowerTabPage2 = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        VoiDatumBeginnLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.TabStripAssessments.SuspendLayout()
        Me.TabPageGKVAssessment.SuspendLayout()
        Me.gbAssessments.SuspendLayout()
        CType(Me.dgvksg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSymptomeEvaluationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSymptomeEvaluationBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblSymptomeEvaluationBindingNavigator.SuspendLayout()
        Me.TabPageEigeneAssessments.SuspendLayout()
        Me.TabStripEigeneAssessments.SuspendLayout()
        Me.BinaryPowerTabPage1.SuspendLayout()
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
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(184, 299)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(0, 13)
        Label1.TabIndex = 14
        '
        'TabStripAssessments
        '
        Me.TabStripAssessments.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabStripAssessments.CustomEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripAssessments.CustomStartColor = System.Drawing.Color.White
        Me.TabStripAssessments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabStripAssessments.DrawBorderAroundTabStrip = False
        Me.TabStripAssessments.DrawTabPageOnTopOfEachOther = False
        Me.TabStripAssessments.EmptySpaceLengthBeforeTheFirstTabPage = 8
        Me.TabStripAssessments.EnableAutomaticUpdateOfTabPagesHeaderSize = False
        Me.TabStripAssessments.EnableControlledLayoutRendering = False
        Me.TabStripAssessments.EnableDragAndDropOfTabPages = False
        Me.TabStripAssessments.EnableTabPageLevelCloseButtonRendering = False
        Me.TabStripAssessments.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.TabStripAssessments.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.LightBlue
        Me.TabStripAssessments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStripAssessments.IsBackgroundTransparant = False
        Me.TabStripAssessments.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.TabStripAssessments.Location = New System.Drawing.Point(0, 0)
        Me.TabStripAssessments.Name = "TabStripAssessments"
        Me.TabStripAssessments.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.TabStripAssessments.PreventInvalidation = False
        Me.TabStripAssessments.RenderFullTextForTabPageHeader = False
        Me.TabStripAssessments.SelectedPageHeaderTextIsRenderedBold = False
        Me.TabStripAssessments.ShowCloseWindowButton = False
        Me.TabStripAssessments.ShowToolTip = True
        Me.TabStripAssessments.Size = New System.Drawing.Size(1098, 609)
        Me.TabStripAssessments.TabIndex = 1
        Me.TabStripAssessments.TabPageBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripAssessments.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.Red
        Me.TabStripAssessments.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.TabStripAssessments.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.TabStripAssessments.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.DarkKhaki
        Me.TabStripAssessments.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripAssessments.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.TabStripAssessments.TabPageHeaderForeColor = System.Drawing.Color.Black
        Me.TabStripAssessments.TabPageHeaderHeight = 30
        Me.TabStripAssessments.TabPageHeaderShowsSideBar = False
        Me.TabStripAssessments.TabPageHeaderTextFontOverridesControlDefault = False
        Me.TabStripAssessments.TabPageHeaderWidth = 200
        Me.TabStripAssessments.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.TabPageGKVAssessment, Me.TabPageEigeneAssessments})
        Me.TabStripAssessments.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.TabStripAssessments.TabPagesHaveGapBetweenThem = False
        Me.TabStripAssessments.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabStripAssessments.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.TabStripAssessments.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.TabStripAssessments.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.TabStripAssessments.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.TopOrRight
        Me.TabStripAssessments.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.X_P
        Me.TabStripAssessments.Text = "TabStripVerordnungen"
        Me.TabStripAssessments.ToolTipConfiguration.AutomaticDelay = 500
        Me.TabStripAssessments.ToolTipConfiguration.AutoPopDelay = 5000
        Me.TabStripAssessments.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.TabStripAssessments.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TabStripAssessments.ToolTipConfiguration.InitialDelay = 500
        Me.TabStripAssessments.ToolTipConfiguration.IsBalloon = False
        Me.TabStripAssessments.ToolTipConfiguration.ReshowDelay = 100
        Me.TabStripAssessments.ToolTipConfiguration.StripAmpersands = False
        Me.TabStripAssessments.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.TabStripAssessments.ToolTipConfiguration.ToolTipTitle = ""
        Me.TabStripAssessments.ToolTipConfiguration.UseAnimation = False
        Me.TabStripAssessments.ToolTipConfiguration.UseFading = False
        Me.TabStripAssessments.UseTabCurrentSelectionIndicatorColor = True
        '
        'TabPageGKVAssessment
        '
        Me.TabPageGKVAssessment.BackColor = System.Drawing.Color.DarkKhaki
        Me.TabPageGKVAssessment.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPageGKVAssessment.Controls.Add(Me.gbAssessments)
        Me.TabPageGKVAssessment.Controls.Add(Me.TblSymptomeEvaluationBindingNavigator)
        Me.TabPageGKVAssessment.Controls.Add(Me.UcgkvAssessment)
        Me.TabPageGKVAssessment.Controls.Add(VoiDatumBeginnLabel)
        Me.TabPageGKVAssessment.CurrentlySelected = True
        Me.TabPageGKVAssessment.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageGKVAssessment.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageGKVAssessment.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageGKVAssessment.IsBackgroundTransparant = False
        Me.TabPageGKVAssessment.Name = "TabPageGKVAssessment"
        Me.TabPageGKVAssessment.Size = New System.Drawing.Size(1096, 577)
        Me.TabPageGKVAssessment.TabIndex = 0
        Me.TabPageGKVAssessment.TabPageContentIsDirty = False
        Me.TabPageGKVAssessment.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageGKVAssessment.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageGKVAssessment.Text = "Assessments für Kassenevaluation"
        Me.TabPageGKVAssessment.ToolTipText = ""
        '
        'gbAssessments
        '
        Me.gbAssessments.Controls.Add(Me.dgvksg)
        Me.gbAssessments.Location = New System.Drawing.Point(855, 41)
        Me.gbAssessments.Name = "gbAssessments"
        Me.gbAssessments.Size = New System.Drawing.Size(232, 476)
        Me.gbAssessments.TabIndex = 16
        Me.gbAssessments.TabStop = False
        Me.gbAssessments.Text = "bisherige Assessments"
        '
        'dgvksg
        '
        Me.dgvksg.AllowUserToAddRows = False
        Me.dgvksg.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dgvksg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvksg.AutoGenerateColumns = False
        Me.dgvksg.BackgroundColor = System.Drawing.Color.DarkKhaki
        Me.dgvksg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvksg.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvksg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvksg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ksgDatum, Me.ksgUser})
        Me.dgvksg.DataSource = Me.TblSymptomeEvaluationBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkOliveGreen
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvksg.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvksg.GridColor = System.Drawing.Color.Olive
        Me.dgvksg.Location = New System.Drawing.Point(6, 17)
        Me.dgvksg.Name = "dgvksg"
        Me.dgvksg.RowHeadersVisible = False
        Me.dgvksg.Size = New System.Drawing.Size(205, 453)
        Me.dgvksg.TabIndex = 15
        '
        'ksgDatum
        '
        Me.ksgDatum.DataPropertyName = "ksgDatum"
        Me.ksgDatum.HeaderText = "erstellt am"
        Me.ksgDatum.Name = "ksgDatum"
        Me.ksgDatum.ReadOnly = True
        '
        'ksgUser
        '
        Me.ksgUser.DataPropertyName = "ksgUser"
        Me.ksgUser.HeaderText = "erstellt von"
        Me.ksgUser.Name = "ksgUser"
        Me.ksgUser.ReadOnly = True
        '
        'TblSymptomeEvaluationBindingSource
        '
        Me.TblSymptomeEvaluationBindingSource.DataSource = GetType(dradedor.tblSymptomeEvaluation)
        '
        'TblSymptomeEvaluationBindingNavigator
        '
        Me.TblSymptomeEvaluationBindingNavigator.AddNewItem = Nothing
        Me.TblSymptomeEvaluationBindingNavigator.AutoSize = False
        Me.TblSymptomeEvaluationBindingNavigator.BindingSource = Me.TblSymptomeEvaluationBindingSource
        Me.TblSymptomeEvaluationBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblSymptomeEvaluationBindingNavigator.DeleteItem = Nothing
        Me.TblSymptomeEvaluationBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblSymptomeEvaluationBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonPrint})
        Me.TblSymptomeEvaluationBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblSymptomeEvaluationBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblSymptomeEvaluationBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblSymptomeEvaluationBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblSymptomeEvaluationBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblSymptomeEvaluationBindingNavigator.Name = "TblSymptomeEvaluationBindingNavigator"
        Me.TblSymptomeEvaluationBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblSymptomeEvaluationBindingNavigator.Size = New System.Drawing.Size(1087, 25)
        Me.TblSymptomeEvaluationBindingNavigator.TabIndex = 2
        Me.TblSymptomeEvaluationBindingNavigator.Text = "BindingNavigator1"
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
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.Printer
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripButtonPrint.Text = "Druckansicht"
        '
        'UcgkvAssessment
        '
        Me.UcgkvAssessment.BackColor = System.Drawing.Color.DarkKhaki
        Me.UcgkvAssessment.ID = 0
        Me.UcgkvAssessment.Location = New System.Drawing.Point(3, 22)
        Me.UcgkvAssessment.Name = "UcgkvAssessment"
        Me.UcgkvAssessment.patid = 0
        Me.UcgkvAssessment.ShowAuswahl = False
        Me.UcgkvAssessment.Size = New System.Drawing.Size(846, 511)
        Me.UcgkvAssessment.TabIndex = 15
        Me.UcgkvAssessment.voiid = 0
        Me.UcgkvAssessment.vozid = 0
        '
        'TabPageEigeneAssessments
        '
        Me.TabPageEigeneAssessments.BackColor = System.Drawing.Color.DarkKhaki
        Me.TabPageEigeneAssessments.BorderColor = System.Drawing.Color.DarkKhaki
        Me.TabPageEigeneAssessments.Controls.Add(Me.TabStripEigeneAssessments)
        Me.TabPageEigeneAssessments.CustomEndColor = System.Drawing.Color.Empty
        Me.TabPageEigeneAssessments.CustomStartColor = System.Drawing.Color.Empty
        Me.TabPageEigeneAssessments.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageEigeneAssessments.IsBackgroundTransparant = False
        Me.TabPageEigeneAssessments.Name = "TabPageEigeneAssessments"
        Me.TabPageEigeneAssessments.Size = New System.Drawing.Size(1090, 531)
        Me.TabPageEigeneAssessments.TabIndex = 1
        Me.TabPageEigeneAssessments.TabPageContentIsDirty = False
        Me.TabPageEigeneAssessments.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.TabPageEigeneAssessments.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabPageEigeneAssessments.Text = "eigene Assessments"
        Me.TabPageEigeneAssessments.ToolTipText = ""
        '
        'TabStripEigeneAssessments
        '
        Me.TabStripEigeneAssessments.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabStripEigeneAssessments.CustomEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripEigeneAssessments.CustomStartColor = System.Drawing.Color.White
        Me.TabStripEigeneAssessments.DrawBorderAroundTabStrip = False
        Me.TabStripEigeneAssessments.DrawTabPageOnTopOfEachOther = False
        Me.TabStripEigeneAssessments.EmptySpaceLengthBeforeTheFirstTabPage = 8
        Me.TabStripEigeneAssessments.EnableAutomaticUpdateOfTabPagesHeaderSize = False
        Me.TabStripEigeneAssessments.EnableControlledLayoutRendering = False
        Me.TabStripEigeneAssessments.EnableDragAndDropOfTabPages = False
        Me.TabStripEigeneAssessments.EnableTabPageLevelCloseButtonRendering = False
        Me.TabStripEigeneAssessments.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.TabStripEigeneAssessments.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.LightBlue
        Me.TabStripEigeneAssessments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStripEigeneAssessments.IsBackgroundTransparant = False
        Me.TabStripEigeneAssessments.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.TabStripEigeneAssessments.Location = New System.Drawing.Point(3, 3)
        Me.TabStripEigeneAssessments.Name = "TabStripEigeneAssessments"
        Me.TabStripEigeneAssessments.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.TabStripEigeneAssessments.PreventInvalidation = False
        Me.TabStripEigeneAssessments.RenderFullTextForTabPageHeader = False
        Me.TabStripEigeneAssessments.SelectedPageHeaderTextIsRenderedBold = False
        Me.TabStripEigeneAssessments.ShowCloseWindowButton = False
        Me.TabStripEigeneAssessments.ShowToolTip = True
        Me.TabStripEigeneAssessments.Size = New System.Drawing.Size(1088, 640)
        Me.TabStripEigeneAssessments.TabIndex = 2
        Me.TabStripEigeneAssessments.TabPageBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripEigeneAssessments.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.Red
        Me.TabStripEigeneAssessments.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.TabStripEigeneAssessments.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.TabStripEigeneAssessments.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.DarkKhaki
        Me.TabStripEigeneAssessments.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabStripEigeneAssessments.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.TabStripEigeneAssessments.TabPageHeaderForeColor = System.Drawing.Color.Black
        Me.TabStripEigeneAssessments.TabPageHeaderHeight = 30
        Me.TabStripEigeneAssessments.TabPageHeaderShowsSideBar = False
        Me.TabStripEigeneAssessments.TabPageHeaderTextFontOverridesControlDefault = False
        Me.TabStripEigeneAssessments.TabPageHeaderWidth = 200
        Me.TabStripEigeneAssessments.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.BinaryPowerTabPage1, Me.BinaryPowerTabPage2})
        Me.TabStripEigeneAssessments.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.TabStripEigeneAssessments.TabPagesHaveGapBetweenThem = False
        Me.TabStripEigeneAssessments.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.TabStripEigeneAssessments.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.TabStripEigeneAssessments.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.TabStripEigeneAssessments.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.TabStripEigeneAssessments.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.TopOrRight
        Me.TabStripEigeneAssessments.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.X_P
        Me.TabStripEigeneAssessments.Text = "BinaryPowerTabStrip1"
        Me.TabStripEigeneAssessments.ToolTipConfiguration.AutomaticDelay = 500
        Me.TabStripEigeneAssessments.ToolTipConfiguration.AutoPopDelay = 5000
        Me.TabStripEigeneAssessments.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.TabStripEigeneAssessments.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TabStripEigeneAssessments.ToolTipConfiguration.InitialDelay = 500
        Me.TabStripEigeneAssessments.ToolTipConfiguration.IsBalloon = False
        Me.TabStripEigeneAssessments.ToolTipConfiguration.ReshowDelay = 100
        Me.TabStripEigeneAssessments.ToolTipConfiguration.StripAmpersands = False
        Me.TabStripEigeneAssessments.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.TabStripEigeneAssessments.ToolTipConfiguration.ToolTipTitle = ""
        Me.TabStripEigeneAssessments.ToolTipConfiguration.UseAnimation = False
        Me.TabStripEigeneAssessments.ToolTipConfiguration.UseFading = False
        Me.TabStripEigeneAssessments.UseTabCurrentSelectionIndicatorColor = True
        '
        'BinaryPowerTabPage1
        '
        Me.BinaryPowerTabPage1.BackColor = System.Drawing.Color.DarkKhaki
        Me.BinaryPowerTabPage1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BinaryPowerTabPage1.Controls.Add(Label1)
        Me.BinaryPowerTabPage1.CurrentlySelected = True
        Me.BinaryPowerTabPage1.CustomEndColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage1.CustomStartColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage1.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinaryPowerTabPage1.IsBackgroundTransparant = False
        Me.BinaryPowerTabPage1.Name = "BinaryPowerTabPage1"
        Me.BinaryPowerTabPage1.Size = New System.Drawing.Size(1086, 608)
        Me.BinaryPowerTabPage1.TabIndex = 0
        Me.BinaryPowerTabPage1.TabPageContentIsDirty = False
        Me.BinaryPowerTabPage1.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage1.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage1.Text = "medizinisch pflegerisch"
        Me.BinaryPowerTabPage1.ToolTipText = ""
        '
        'BinaryPowerTabPage2
        '
        Me.BinaryPowerTabPage2.BackColor = System.Drawing.Color.Olive
        Me.BinaryPowerTabPage2.BorderColor = System.Drawing.Color.Olive
        Me.BinaryPowerTabPage2.CustomEndColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage2.CustomStartColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage2.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinaryPowerTabPage2.IsBackgroundTransparant = False
        Me.BinaryPowerTabPage2.Name = "BinaryPowerTabPage2"
        Me.BinaryPowerTabPage2.Size = New System.Drawing.Size(1086, 608)
        Me.BinaryPowerTabPage2.TabIndex = 1
        Me.BinaryPowerTabPage2.TabPageContentIsDirty = False
        Me.BinaryPowerTabPage2.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage2.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.BinaryPowerTabPage2.Text = "psychosozial"
        Me.BinaryPowerTabPage2.ToolTipText = ""
        '
        'uc_assessments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkKhaki
        Me.Controls.Add(Me.TabStripAssessments)
        Me.Name = "uc_assessments"
        Me.Size = New System.Drawing.Size(1098, 609)
        Me.TabStripAssessments.ResumeLayout(False)
        Me.TabPageGKVAssessment.ResumeLayout(False)
        Me.TabPageGKVAssessment.PerformLayout()
        Me.gbAssessments.ResumeLayout(False)
        CType(Me.dgvksg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSymptomeEvaluationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSymptomeEvaluationBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblSymptomeEvaluationBindingNavigator.ResumeLayout(False)
        Me.TblSymptomeEvaluationBindingNavigator.PerformLayout()
        Me.TabPageEigeneAssessments.ResumeLayout(False)
        Me.TabStripEigeneAssessments.ResumeLayout(False)
        Me.BinaryPowerTabPage1.ResumeLayout(False)
        Me.BinaryPowerTabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabStripAssessments As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents TabPageGKVAssessment As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents UcgkvAssessment As dradedor.uc_gkvAssessment
    Friend WithEvents TabPageEigeneAssessments As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TblSymptomeEvaluationBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents TblSymptomeEvaluationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvksg As System.Windows.Forms.DataGridView
    Friend WithEvents gbAssessments As System.Windows.Forms.GroupBox
    Friend WithEvents ksgDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ksgUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabStripEigeneAssessments As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents BinaryPowerTabPage1 As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents BinaryPowerTabPage2 As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
End Class
