<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_patientenbetreuung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_patientenbetreuung))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.bTabPatBetreuung = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip()
        Me.tabPageBetreuung = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.ckAkktiveBeiStart = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.TblBetreuungsnetzPatientBindingSource = New MonoBindingSource(Me.components) ' Mono: PositionChanged as on .NET.
        Me.Ucpersonsmall = New dradedor.uc_person_small()
        Me.chkAktiv = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.TblBetreuungsnetzPatientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.lblBetreuungsart = New System.Windows.Forms.Label()
        Me.cbBetreuungsnetz = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TblBetreuungsnetzBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbKommentar = New System.Windows.Forms.GroupBox()
        Me.pfdKommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.dgvBetreuungPatient = New System.Windows.Forms.DataGridView()
        Me.tabPageAdresse = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.ucTabPerson = New dradedor.uc_person()
        Me.ViwFachdiensteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblpersonenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvfdiName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_btnName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bTabPatBetreuung.SuspendLayout()
        Me.tabPageBetreuung.SuspendLayout()
        CType(Me.TblBetreuungsnetzPatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBetreuungsnetzPatientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblBetreuungsnetzPatientBindingNavigator.SuspendLayout()
        CType(Me.TblBetreuungsnetzBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKommentar.SuspendLayout()
        CType(Me.dgvBetreuungPatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageAdresse.SuspendLayout()
        CType(Me.ViwFachdiensteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bTabPatBetreuung
        '
        Me.bTabPatBetreuung.AutoScroll = True
        Me.bTabPatBetreuung.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabPatBetreuung.CustomEndColor = System.Drawing.Color.Chocolate
        Me.bTabPatBetreuung.CustomStartColor = System.Drawing.Color.DarkGoldenrod
        Me.bTabPatBetreuung.DrawBorderAroundTabStrip = True
        Me.bTabPatBetreuung.DrawTabPageOnTopOfEachOther = True
        Me.bTabPatBetreuung.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabPatBetreuung.EnableAutomaticUpdateOfTabPagesHeaderSize = True
        Me.bTabPatBetreuung.EnableControlledLayoutRendering = False
        Me.bTabPatBetreuung.EnableDragAndDropOfTabPages = True
        Me.bTabPatBetreuung.EnableTabPageLevelCloseButtonRendering = False
        Me.bTabPatBetreuung.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabPatBetreuung.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabPatBetreuung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabPatBetreuung.IsBackgroundTransparant = False
        Me.bTabPatBetreuung.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabPatBetreuung.Location = New System.Drawing.Point(0, 0)
        Me.bTabPatBetreuung.Name = "bTabPatBetreuung"
        Me.bTabPatBetreuung.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabPatBetreuung.PreventInvalidation = False
        Me.bTabPatBetreuung.RenderFullTextForTabPageHeader = False
        Me.bTabPatBetreuung.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabPatBetreuung.ShowCloseWindowButton = False
        Me.bTabPatBetreuung.ShowToolTip = True
        Me.bTabPatBetreuung.Size = New System.Drawing.Size(953, 489)
        Me.bTabPatBetreuung.TabIndex = 1
        Me.bTabPatBetreuung.TabPageBorderColor = System.Drawing.SystemColors.ControlDark
        Me.bTabPatBetreuung.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabPatBetreuung.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatBetreuung.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatBetreuung.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.Maroon
        Me.bTabPatBetreuung.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.Silver
        Me.bTabPatBetreuung.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.bTabPatBetreuung.TabPageHeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.bTabPatBetreuung.TabPageHeaderHeight = 27
        Me.bTabPatBetreuung.TabPageHeaderShowsSideBar = False
        Me.bTabPatBetreuung.TabPageHeaderTextFontOverridesControlDefault = False
        Me.bTabPatBetreuung.TabPageHeaderWidth = 200
        Me.bTabPatBetreuung.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabPageBetreuung, Me.tabPageAdresse})
        Me.bTabPatBetreuung.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatBetreuung.TabPagesHaveGapBetweenThem = False
        Me.bTabPatBetreuung.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabPatBetreuung.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatBetreuung.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatBetreuung.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatBetreuung.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.TopLeft
        Me.bTabPatBetreuung.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.Office2007
        Me.bTabPatBetreuung.Text = "Patienten"
        Me.bTabPatBetreuung.ToolTipConfiguration.AutomaticDelay = 500
        Me.bTabPatBetreuung.ToolTipConfiguration.AutoPopDelay = 5000
        Me.bTabPatBetreuung.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.bTabPatBetreuung.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatBetreuung.ToolTipConfiguration.InitialDelay = 500
        Me.bTabPatBetreuung.ToolTipConfiguration.IsBalloon = False
        Me.bTabPatBetreuung.ToolTipConfiguration.ReshowDelay = 100
        Me.bTabPatBetreuung.ToolTipConfiguration.StripAmpersands = False
        Me.bTabPatBetreuung.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.bTabPatBetreuung.ToolTipConfiguration.ToolTipTitle = ""
        Me.bTabPatBetreuung.ToolTipConfiguration.UseAnimation = False
        Me.bTabPatBetreuung.ToolTipConfiguration.UseFading = False
        Me.bTabPatBetreuung.UseTabCurrentSelectionIndicatorColor = True
        '
        'tabPageBetreuung
        '
        Me.tabPageBetreuung.BackColor = System.Drawing.SystemColors.Control
        Me.tabPageBetreuung.BorderColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.tabPageBetreuung.Controls.Add(Me.ckAkktiveBeiStart)
        Me.tabPageBetreuung.Controls.Add(Me.Ucpersonsmall)
        Me.tabPageBetreuung.Controls.Add(Me.chkAktiv)
        Me.tabPageBetreuung.Controls.Add(Me.TblBetreuungsnetzPatientBindingNavigator)
        Me.tabPageBetreuung.Controls.Add(Me.lblBetreuungsart)
        Me.tabPageBetreuung.Controls.Add(Me.cbBetreuungsnetz)
        Me.tabPageBetreuung.Controls.Add(Me.gbKommentar)
        Me.tabPageBetreuung.Controls.Add(Me.dgvBetreuungPatient)
        Me.tabPageBetreuung.CurrentlySelected = True
        Me.tabPageBetreuung.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPageBetreuung.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPageBetreuung.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPageBetreuung.IsBackgroundTransparant = False
        Me.tabPageBetreuung.Name = "tabPageBetreuung"
        Me.tabPageBetreuung.Size = New System.Drawing.Size(951, 460)
        Me.tabPageBetreuung.TabIndex = 0
        Me.tabPageBetreuung.TabPageContentIsDirty = False
        Me.tabPageBetreuung.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPageBetreuung.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPageBetreuung.Text = "Fachdienste"
        Me.tabPageBetreuung.ToolTipText = ""
        '
        'ckAkktiveBeiStart
        '
        Me.ckAkktiveBeiStart.BackColor = System.Drawing.Color.Transparent
        Me.ckAkktiveBeiStart.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ckAkktiveBeiStart.Checked = True
        Me.ckAkktiveBeiStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAkktiveBeiStart.CustomBackColor = System.Drawing.Color.White
        Me.ckAkktiveBeiStart.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblBetreuungsnetzPatientBindingSource, "pfdAktivBeiStart", True))
        Me.ckAkktiveBeiStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ckAkktiveBeiStart.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAkktiveBeiStart.Location = New System.Drawing.Point(124, 221)
        Me.ckAkktiveBeiStart.Name = "ckAkktiveBeiStart"
        Me.ckAkktiveBeiStart.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.ckAkktiveBeiStart.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.ckAkktiveBeiStart.Size = New System.Drawing.Size(131, 17)
        Me.ckAkktiveBeiStart.TabIndex = 9
        Me.ckAkktiveBeiStart.Text = "von Fallbeginn an dabei:"
        Me.ckAkktiveBeiStart.UseVisualStyleBackColor = False
        '
        'TblBetreuungsnetzPatientBindingSource
        '
        Me.TblBetreuungsnetzPatientBindingSource.DataSource = GetType(dradedor.tblBetreuungsnetzPatient)
        '
        'Ucpersonsmall
        '
        Me.Ucpersonsmall.AllowAddAddress = True
        Me.Ucpersonsmall.fdiid = 0
        Me.Ucpersonsmall.GroupBoxTitel = "Adresse"
        Me.Ucpersonsmall.InfoOnly = False
        Me.Ucpersonsmall.IstFachdienst = False
        Me.Ucpersonsmall.Location = New System.Drawing.Point(4, 29)
        Me.Ucpersonsmall.Name = "Ucpersonsmall"
        Me.Ucpersonsmall.perid = 0
        Me.Ucpersonsmall.Person = Nothing
        Me.Ucpersonsmall.Size = New System.Drawing.Size(460, 166)
        Me.Ucpersonsmall.TabIndex = 8
        '
        'chkAktiv
        '
        Me.chkAktiv.BackColor = System.Drawing.Color.Transparent
        Me.chkAktiv.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAktiv.Checked = True
        Me.chkAktiv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAktiv.CustomBackColor = System.Drawing.Color.White
        Me.chkAktiv.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblBetreuungsnetzPatientBindingSource, "pfdAktiv", True))
        Me.chkAktiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAktiv.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAktiv.Location = New System.Drawing.Point(1, 220)
        Me.chkAktiv.Name = "chkAktiv"
        Me.chkAktiv.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.chkAktiv.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.chkAktiv.Size = New System.Drawing.Size(105, 17)
        Me.chkAktiv.TabIndex = 7
        Me.chkAktiv.Text = "Aktiv:"
        Me.chkAktiv.UseVisualStyleBackColor = False
        '
        'TblBetreuungsnetzPatientBindingNavigator
        '
        Me.TblBetreuungsnetzPatientBindingNavigator.AddNewItem = Nothing
        Me.TblBetreuungsnetzPatientBindingNavigator.BindingSource = Me.TblBetreuungsnetzPatientBindingSource
        Me.TblBetreuungsnetzPatientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblBetreuungsnetzPatientBindingNavigator.DeleteItem = Nothing
        Me.TblBetreuungsnetzPatientBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblBetreuungsnetzPatientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TblBetreuungsnetzPatientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblBetreuungsnetzPatientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblBetreuungsnetzPatientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblBetreuungsnetzPatientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblBetreuungsnetzPatientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblBetreuungsnetzPatientBindingNavigator.Name = "TblBetreuungsnetzPatientBindingNavigator"
        Me.TblBetreuungsnetzPatientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblBetreuungsnetzPatientBindingNavigator.Size = New System.Drawing.Size(264, 25)
        Me.TblBetreuungsnetzPatientBindingNavigator.TabIndex = 2
        Me.TblBetreuungsnetzPatientBindingNavigator.Text = "BindingNavigator1"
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
        'lblBetreuungsart
        '
        Me.lblBetreuungsart.AutoSize = True
        Me.lblBetreuungsart.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetreuungsart.Location = New System.Drawing.Point(1, 201)
        Me.lblBetreuungsart.Name = "lblBetreuungsart"
        Me.lblBetreuungsart.Size = New System.Drawing.Size(67, 14)
        Me.lblBetreuungsart.TabIndex = 6
        Me.lblBetreuungsart.Text = "Betreuungsart:"
        '
        'cbBetreuungsnetz
        '
        Me.cbBetreuungsnetz.AlphaBlendFactorForControlPainting = 100
        Me.cbBetreuungsnetz.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbBetreuungsnetz.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbBetreuungsnetz.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbBetreuungsnetz.AutoComplete = True
        Me.cbBetreuungsnetz.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbBetreuungsnetz.AutoCompleteIsCaseSensitive = True
        Me.cbBetreuungsnetz.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbBetreuungsnetz.BusyIndicatorText = "Processing..."
        Me.cbBetreuungsnetz.ColumnsToDisplay = Nothing
        Me.cbBetreuungsnetz.ColumnWidths = Nothing
        Me.cbBetreuungsnetz.ComboBoxIsReadOnly = False
        Me.cbBetreuungsnetz.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbBetreuungsnetz.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbBetreuungsnetz.CustomComparerImplementor = Nothing
        Me.cbBetreuungsnetz.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbBetreuungsnetz.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbBetreuungsnetz.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbBetreuungsnetz.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblBetreuungsnetzPatientBindingSource, "tblBetreuungsnetz", True))
        Me.cbBetreuungsnetz.DataMember = Nothing
        Me.cbBetreuungsnetz.DataSource = Me.TblBetreuungsnetzBindingSource
        Me.cbBetreuungsnetz.DataSourceViewCustomSortingExpression = Nothing
        Me.cbBetreuungsnetz.DesiredFilterColumn = 0
        Me.cbBetreuungsnetz.DisplayMember = "btnName"
        Me.cbBetreuungsnetz.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbBetreuungsnetz.DrawTheControlBasedOnWindowsOS = True
        Me.cbBetreuungsnetz.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbBetreuungsnetz.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.BottomLeft
        Me.cbBetreuungsnetz.DropStyleIsMultiColumn = False
        Me.cbBetreuungsnetz.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbBetreuungsnetz.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbBetreuungsnetz.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbBetreuungsnetz.FilteringIsON = False
        Me.cbBetreuungsnetz.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbBetreuungsnetz.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbBetreuungsnetz.HeadersToDisplay = Nothing
        Me.cbBetreuungsnetz.KeepBindingContextInSyncWithParent = False
        Me.cbBetreuungsnetz.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbBetreuungsnetz.Location = New System.Drawing.Point(96, 196)
        Me.cbBetreuungsnetz.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Image
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbBetreuungsnetz.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbBetreuungsnetz.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbBetreuungsnetz.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBetreuungsnetz.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbBetreuungsnetz.MultiColumnDropListGridLines = True
        Me.cbBetreuungsnetz.MultiColumnDropListHoverSelection = False
        Me.cbBetreuungsnetz.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.SlideDown
        Me.cbBetreuungsnetz.MultiColumnDropListWindowIsResizable = True
        Me.cbBetreuungsnetz.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbBetreuungsnetz.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbBetreuungsnetz.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbBetreuungsnetz.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbBetreuungsnetz.Name = "cbBetreuungsnetz"
        Me.cbBetreuungsnetz.SelectedIndexFromDropList = -1
        Me.cbBetreuungsnetz.ShowBorderAlways = True
        Me.cbBetreuungsnetz.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbBetreuungsnetz.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbBetreuungsnetz.ShowFilterOptionsInMultiColumnMode = True
        Me.cbBetreuungsnetz.Size = New System.Drawing.Size(343, 21)
        Me.cbBetreuungsnetz.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbBetreuungsnetz.TabIndex = 4
        Me.cbBetreuungsnetz.TableToLoad = Nothing
        Me.cbBetreuungsnetz.ValueMember = "btnid"
        '
        'TblBetreuungsnetzBindingSource
        '
        Me.TblBetreuungsnetzBindingSource.DataSource = GetType(dradedor.tblBetreuungsnetz)
        '
        'gbKommentar
        '
        Me.gbKommentar.Controls.Add(Me.pfdKommentarTextBox)
        Me.gbKommentar.Font = New System.Drawing.Font("Microsoft JhengHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbKommentar.Location = New System.Drawing.Point(460, 28)
        Me.gbKommentar.Name = "gbKommentar"
        Me.gbKommentar.Size = New System.Drawing.Size(472, 196)
        Me.gbKommentar.TabIndex = 3
        Me.gbKommentar.TabStop = False
        Me.gbKommentar.Text = "Bemerkungen"
        '
        'pfdKommentarTextBox
        '
        Me.pfdKommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.pfdKommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.pfdKommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBetreuungsnetzPatientBindingSource, "pfdKommentar", True))
        Me.pfdKommentarTextBox.DotBorderDepth = 4
        Me.pfdKommentarTextBox.DotBorderGap = 5
        Me.pfdKommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.pfdKommentarTextBox.ExtendedState = True
        Me.pfdKommentarTextBox.Location = New System.Drawing.Point(6, 22)
        Me.pfdKommentarTextBox.Multiline = True
        Me.pfdKommentarTextBox.Name = "pfdKommentarTextBox"
        Me.pfdKommentarTextBox.ShowBorderAlways = True
        Me.pfdKommentarTextBox.Size = New System.Drawing.Size(460, 152)
        Me.pfdKommentarTextBox.TabIndex = 0
        Me.pfdKommentarTextBox.UseEnhancedPasswordChar = False
        '
        'dgvBetreuungPatient
        '
        Me.dgvBetreuungPatient.AllowUserToAddRows = False
        Me.dgvBetreuungPatient.AllowUserToDeleteRows = False
        Me.dgvBetreuungPatient.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.dgvBetreuungPatient.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvBetreuungPatient.AutoGenerateColumns = False
        Me.dgvBetreuungPatient.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvBetreuungPatient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBetreuungPatient.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvfdiName, Me.dgv_btnName})
        Me.dgvBetreuungPatient.DataSource = Me.TblBetreuungsnetzPatientBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvBetreuungPatient.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvBetreuungPatient.Location = New System.Drawing.Point(4, 243)
        Me.dgvBetreuungPatient.Name = "dgvBetreuungPatient"
        Me.dgvBetreuungPatient.Size = New System.Drawing.Size(928, 183)
        Me.dgvBetreuungPatient.TabIndex = 1
        '
        'tabPageAdresse
        '
        Me.tabPageAdresse.BackColor = System.Drawing.SystemColors.Control
        Me.tabPageAdresse.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabPageAdresse.Controls.Add(Me.ucTabPerson)
        Me.tabPageAdresse.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPageAdresse.IsBackgroundTransparant = False
        Me.tabPageAdresse.Name = "tabPageAdresse"
        Me.tabPageAdresse.Size = New System.Drawing.Size(951, 460)
        Me.tabPageAdresse.TabIndex = 1
        Me.tabPageAdresse.TabPageContentIsDirty = False
        Me.tabPageAdresse.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPageAdresse.Text = "Adressdaten"
        Me.tabPageAdresse.ToolTipText = ""
        '
        'ucTabPerson
        '
        Me.ucTabPerson.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ucTabPerson.AutoScroll = True
        Me.ucTabPerson.BackColor = System.Drawing.SystemColors.Control
        Me.ucTabPerson.CausesValidation = False
        Me.ucTabPerson.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ucTabPerson.id = 0
        Me.ucTabPerson.Location = New System.Drawing.Point(0, 0)
        Me.ucTabPerson.Name = "ucTabPerson"
        Me.ucTabPerson.Size = New System.Drawing.Size(930, 457)
        Me.ucTabPerson.TabIndex = 0
        '
        'ViwFachdiensteBindingSource
        '
        Me.ViwFachdiensteBindingSource.DataSource = GetType(dradedor.viwFachdienste)
        '
        'TblpersonenBindingSource
        '
        Me.TblpersonenBindingSource.DataSource = GetType(dradedor.tblpersonen)
        '
        'dgvfdiName
        '
        Me.dgvfdiName.DataPropertyName = "fdiName"
        Me.dgvfdiName.HeaderText = "Fachdienst"
        Me.dgvfdiName.Name = "dgvfdiName"
        Me.dgvfdiName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvfdiName.Width = 400
        '
        'dgv_btnName
        '
        Me.dgv_btnName.DataPropertyName = "btnName"
        Me.dgv_btnName.HeaderText = "Betreuungsart"
        Me.dgv_btnName.Name = "dgv_btnName"
        Me.dgv_btnName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_btnName.Width = 400
        '
        'uc_patientenbetreuung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bTabPatBetreuung)
        Me.Name = "uc_patientenbetreuung"
        Me.Size = New System.Drawing.Size(953, 492)
        Me.bTabPatBetreuung.ResumeLayout(False)
        Me.tabPageBetreuung.ResumeLayout(False)
        Me.tabPageBetreuung.PerformLayout()
        CType(Me.TblBetreuungsnetzPatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBetreuungsnetzPatientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblBetreuungsnetzPatientBindingNavigator.ResumeLayout(False)
        Me.TblBetreuungsnetzPatientBindingNavigator.PerformLayout()
        CType(Me.TblBetreuungsnetzBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKommentar.ResumeLayout(False)
        Me.gbKommentar.PerformLayout()
        CType(Me.dgvBetreuungPatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageAdresse.ResumeLayout(False)
        CType(Me.ViwFachdiensteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bTabPatBetreuung As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents tabPageBetreuung As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents tabPageAdresse As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TblBetreuungsnetzPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dgvBetreuungPatient As System.Windows.Forms.DataGridView
    Friend WithEvents TblBetreuungsnetzPatientBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents gbKommentar As System.Windows.Forms.GroupBox
    Friend WithEvents lblBetreuungsart As System.Windows.Forms.Label
    Friend WithEvents cbBetreuungsnetz As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblBetreuungsnetzBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblpersonenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViwFachdiensteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pfdKommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents chkAktiv As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents ucTabPerson As uc_person
    Friend WithEvents Ucpersonsmall As uc_person_small
    Friend WithEvents dgv_fdiName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ckAkktiveBeiStart As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents dgvfdiName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_btnName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
