<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_fachdienst
    Inherits dradedor.uc_detail

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim lblLEGS As System.Windows.Forms.Label
        Dim lblInstKZ As System.Windows.Forms.Label
        Dim FdiArztNrLabel As System.Windows.Forms.Label
        Dim FdiBetriebsstaettenNrLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_fachdienst))
        Me.TblfachdiensteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CachedrptAngehoerige1 = New dradedor.CachedrptAngehoerige
        Me.bTabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.tabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.gbFachdienstDetails = New System.Windows.Forms.GroupBox
        Me.txtLEGS = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.cbKooperationspartner = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.fdiInstKZTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.fdiAktivCheckbox = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FdiArztNrTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.FdiBetriebsstaettenNrTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbFachDienstKommentar = New System.Windows.Forms.GroupBox
        Me.FdiKommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.tabAdresse = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.tabRel = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.cbbbtn = New dradedor.cb_Betreuungsnetz
        Me.UcPersonSmall = New dradedor.uc_person_small
        Me.ucTabPerson = New dradedor.uc_person
        Me.Ucbeziehungen = New dradedor.uc_beziehungen
        lblLEGS = New System.Windows.Forms.Label
        lblInstKZ = New System.Windows.Forms.Label
        FdiArztNrLabel = New System.Windows.Forms.Label
        FdiBetriebsstaettenNrLabel = New System.Windows.Forms.Label
        CType(Me.TblfachdiensteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bTabPatient.SuspendLayout()
        Me.tabPatient.SuspendLayout()
        Me.gbFachdienstDetails.SuspendLayout()
        Me.gbFachDienstKommentar.SuspendLayout()
        Me.tabAdresse.SuspendLayout()
        Me.tabRel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLEGS
        '
        lblLEGS.AutoSize = True
        lblLEGS.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLEGS.Location = New System.Drawing.Point(14, 120)
        lblLEGS.Name = "lblLEGS"
        lblLEGS.Size = New System.Drawing.Size(31, 14)
        lblLEGS.TabIndex = 12
        lblLEGS.Text = "LEGS:"
        '
        'lblInstKZ
        '
        lblInstKZ.AutoSize = True
        lblInstKZ.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInstKZ.Location = New System.Drawing.Point(14, 97)
        lblInstKZ.Name = "lblInstKZ"
        lblInstKZ.Size = New System.Drawing.Size(91, 14)
        lblInstKZ.TabIndex = 9
        lblInstKZ.Text = "Institutskennzeichen:"
        '
        'FdiArztNrLabel
        '
        FdiArztNrLabel.AutoSize = True
        FdiArztNrLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FdiArztNrLabel.Location = New System.Drawing.Point(14, 74)
        FdiArztNrLabel.Name = "FdiArztNrLabel"
        FdiArztNrLabel.Size = New System.Drawing.Size(96, 14)
        FdiArztNrLabel.TabIndex = 4
        FdiArztNrLabel.Text = "Arzt-Nr (sofern vorh.):"
        '
        'FdiBetriebsstaettenNrLabel
        '
        FdiBetriebsstaettenNrLabel.AutoSize = True
        FdiBetriebsstaettenNrLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FdiBetriebsstaettenNrLabel.Location = New System.Drawing.Point(14, 52)
        FdiBetriebsstaettenNrLabel.Name = "FdiBetriebsstaettenNrLabel"
        FdiBetriebsstaettenNrLabel.Size = New System.Drawing.Size(85, 14)
        FdiBetriebsstaettenNrLabel.TabIndex = 3
        FdiBetriebsstaettenNrLabel.Text = "Betriebsstätten-Nr:"
        '
        'TblfachdiensteBindingSource
        '
        Me.TblfachdiensteBindingSource.DataSource = GetType(tblfachdienste)
        '
        'bTabPatient
        '
        Me.bTabPatient.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabPatient.CustomEndColor = System.Drawing.Color.Chocolate
        Me.bTabPatient.CustomStartColor = System.Drawing.Color.DarkGoldenrod
        Me.bTabPatient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bTabPatient.DrawBorderAroundTabStrip = True
        Me.bTabPatient.DrawTabPageOnTopOfEachOther = True
        Me.bTabPatient.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabPatient.EnableAutomaticUpdateOfTabPagesHeaderSize = True
        Me.bTabPatient.EnableControlledLayoutRendering = False
        Me.bTabPatient.EnableDragAndDropOfTabPages = True
        Me.bTabPatient.EnableTabPageLevelCloseButtonRendering = False
        Me.bTabPatient.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabPatient.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabPatient.IsBackgroundTransparant = True
        Me.bTabPatient.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabPatient.Location = New System.Drawing.Point(0, 0)
        Me.bTabPatient.Name = "bTabPatient"
        Me.bTabPatient.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabPatient.PreventInvalidation = False
        Me.bTabPatient.RenderFullTextForTabPageHeader = False
        Me.bTabPatient.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabPatient.ShowCloseWindowButton = False
        Me.bTabPatient.ShowToolTip = True
        Me.bTabPatient.Size = New System.Drawing.Size(1065, 640)
        Me.bTabPatient.TabIndex = 1
        Me.bTabPatient.TabPageBorderColor = System.Drawing.SystemColors.ControlDark
        Me.bTabPatient.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabPatient.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.Maroon
        Me.bTabPatient.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.Silver
        Me.bTabPatient.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.bTabPatient.TabPageHeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.bTabPatient.TabPageHeaderHeight = 27
        Me.bTabPatient.TabPageHeaderShowsSideBar = False
        Me.bTabPatient.TabPageHeaderTextFontOverridesControlDefault = False
        Me.bTabPatient.TabPageHeaderWidth = 200
        Me.bTabPatient.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabPatient, Me.tabAdresse, Me.tabRel})
        Me.bTabPatient.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesHaveGapBetweenThem = False
        Me.bTabPatient.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabPatient.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.TopLeft
        Me.bTabPatient.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.Office2003Style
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
        Me.tabPatient.BorderColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.tabPatient.Controls.Add(Me.gbFachdienstDetails)
        Me.tabPatient.Controls.Add(Me.gbFachDienstKommentar)
        Me.tabPatient.Controls.Add(Me.UcPersonSmall)
        Me.tabPatient.CurrentlySelected = True
        Me.tabPatient.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPatient.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPatient.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPatient.IsBackgroundTransparant = True
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.Size = New System.Drawing.Size(1063, 611)
        Me.tabPatient.TabIndex = 0
        Me.tabPatient.TabPageContentIsDirty = False
        Me.tabPatient.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPatient.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPatient.Text = "Fachdienstdaten"
        Me.tabPatient.ToolTipText = ""
        '
        'gbFachdienstDetails
        '
        Me.gbFachdienstDetails.Controls.Add(lblLEGS)
        Me.gbFachdienstDetails.Controls.Add(Me.txtLEGS)
        Me.gbFachdienstDetails.Controls.Add(Me.cbKooperationspartner)
        Me.gbFachdienstDetails.Controls.Add(lblInstKZ)
        Me.gbFachdienstDetails.Controls.Add(Me.fdiInstKZTextBox)
        Me.gbFachdienstDetails.Controls.Add(Me.fdiAktivCheckbox)
        Me.gbFachdienstDetails.Controls.Add(Me.Label1)
        Me.gbFachdienstDetails.Controls.Add(Me.cbbbtn)
        Me.gbFachdienstDetails.Controls.Add(FdiArztNrLabel)
        Me.gbFachdienstDetails.Controls.Add(Me.FdiArztNrTextBox)
        Me.gbFachdienstDetails.Controls.Add(FdiBetriebsstaettenNrLabel)
        Me.gbFachdienstDetails.Controls.Add(Me.FdiBetriebsstaettenNrTextBox)
        Me.gbFachdienstDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFachdienstDetails.Location = New System.Drawing.Point(4, 179)
        Me.gbFachdienstDetails.Name = "gbFachdienstDetails"
        Me.gbFachdienstDetails.Size = New System.Drawing.Size(447, 235)
        Me.gbFachdienstDetails.TabIndex = 5
        Me.gbFachdienstDetails.TabStop = False
        Me.gbFachdienstDetails.Text = "Fachdienst-Details"
        '
        'txtLEGS
        '
        Me.txtLEGS.BorderColor = System.Drawing.SystemColors.Highlight
        Me.txtLEGS.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.txtLEGS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblfachdiensteBindingSource, "fdiLEGS", True))
        Me.txtLEGS.DotBorderDepth = 4
        Me.txtLEGS.DotBorderGap = 5
        Me.txtLEGS.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.txtLEGS.ExtendedState = True
        Me.txtLEGS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLEGS.Location = New System.Drawing.Point(128, 118)
        Me.txtLEGS.Name = "txtLEGS"
        Me.txtLEGS.ShowBorderAlways = True
        Me.txtLEGS.Size = New System.Drawing.Size(250, 20)
        Me.txtLEGS.TabIndex = 13
        Me.txtLEGS.UseEnhancedPasswordChar = False
        '
        'cbKooperationspartner
        '
        Me.cbKooperationspartner.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbKooperationspartner.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbKooperationspartner.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblfachdiensteBindingSource, "fdiIstKooperationspartner", True))
        Me.cbKooperationspartner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKooperationspartner.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbKooperationspartner.Location = New System.Drawing.Point(11, 144)
        Me.cbKooperationspartner.Name = "cbKooperationspartner"
        Me.cbKooperationspartner.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.cbKooperationspartner.OnFocusControlColor = System.Drawing.Color.Red
        Me.cbKooperationspartner.Size = New System.Drawing.Size(128, 17)
        Me.cbKooperationspartner.TabIndex = 11
        Me.cbKooperationspartner.Text = "Kooperationspartner"
        Me.cbKooperationspartner.UseVisualStyleBackColor = True
        '
        'fdiInstKZTextBox
        '
        Me.fdiInstKZTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.fdiInstKZTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.fdiInstKZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblfachdiensteBindingSource, "fdiInstKZ", True))
        Me.fdiInstKZTextBox.DotBorderDepth = 4
        Me.fdiInstKZTextBox.DotBorderGap = 5
        Me.fdiInstKZTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.fdiInstKZTextBox.ExtendedState = True
        Me.fdiInstKZTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fdiInstKZTextBox.Location = New System.Drawing.Point(128, 95)
        Me.fdiInstKZTextBox.Name = "fdiInstKZTextBox"
        Me.fdiInstKZTextBox.ShowBorderAlways = True
        Me.fdiInstKZTextBox.Size = New System.Drawing.Size(250, 20)
        Me.fdiInstKZTextBox.TabIndex = 10
        Me.fdiInstKZTextBox.UseEnhancedPasswordChar = False
        '
        'fdiAktivCheckbox
        '
        Me.fdiAktivCheckbox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fdiAktivCheckbox.CustomBackColor = System.Drawing.SystemColors.Window
        Me.fdiAktivCheckbox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblfachdiensteBindingSource, "fdiaktiv", True))
        Me.fdiAktivCheckbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fdiAktivCheckbox.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fdiAktivCheckbox.Location = New System.Drawing.Point(12, 31)
        Me.fdiAktivCheckbox.Name = "fdiAktivCheckbox"
        Me.fdiAktivCheckbox.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.fdiAktivCheckbox.OnFocusControlColor = System.Drawing.Color.Red
        Me.fdiAktivCheckbox.Size = New System.Drawing.Size(128, 17)
        Me.fdiAktivCheckbox.TabIndex = 8
        Me.fdiAktivCheckbox.Text = "Fachdienst aktiv"
        Me.fdiAktivCheckbox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 14)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "zugeh. Betreuungsnetz"
        '
        'FdiArztNrTextBox
        '
        Me.FdiArztNrTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.FdiArztNrTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.FdiArztNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblfachdiensteBindingSource, "fdiArztNr", True))
        Me.FdiArztNrTextBox.DotBorderDepth = 4
        Me.FdiArztNrTextBox.DotBorderGap = 5
        Me.FdiArztNrTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.FdiArztNrTextBox.ExtendedState = True
        Me.FdiArztNrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FdiArztNrTextBox.Location = New System.Drawing.Point(128, 72)
        Me.FdiArztNrTextBox.Name = "FdiArztNrTextBox"
        Me.FdiArztNrTextBox.ShowBorderAlways = True
        Me.FdiArztNrTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FdiArztNrTextBox.TabIndex = 5
        Me.FdiArztNrTextBox.UseEnhancedPasswordChar = False
        '
        'FdiBetriebsstaettenNrTextBox
        '
        Me.FdiBetriebsstaettenNrTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.FdiBetriebsstaettenNrTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.FdiBetriebsstaettenNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblfachdiensteBindingSource, "fdiBetriebsstaettenNr", True))
        Me.FdiBetriebsstaettenNrTextBox.DotBorderDepth = 4
        Me.FdiBetriebsstaettenNrTextBox.DotBorderGap = 5
        Me.FdiBetriebsstaettenNrTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.FdiBetriebsstaettenNrTextBox.ExtendedState = True
        Me.FdiBetriebsstaettenNrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FdiBetriebsstaettenNrTextBox.Location = New System.Drawing.Point(128, 49)
        Me.FdiBetriebsstaettenNrTextBox.Name = "FdiBetriebsstaettenNrTextBox"
        Me.FdiBetriebsstaettenNrTextBox.ShowBorderAlways = True
        Me.FdiBetriebsstaettenNrTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FdiBetriebsstaettenNrTextBox.TabIndex = 4
        Me.FdiBetriebsstaettenNrTextBox.UseEnhancedPasswordChar = False
        '
        'gbFachDienstKommentar
        '
        Me.gbFachDienstKommentar.BackColor = System.Drawing.SystemColors.Control
        Me.gbFachDienstKommentar.Controls.Add(Me.FdiKommentarTextBox)
        Me.gbFachDienstKommentar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFachDienstKommentar.Location = New System.Drawing.Point(470, 7)
        Me.gbFachDienstKommentar.Name = "gbFachDienstKommentar"
        Me.gbFachDienstKommentar.Size = New System.Drawing.Size(447, 407)
        Me.gbFachDienstKommentar.TabIndex = 4
        Me.gbFachDienstKommentar.TabStop = False
        Me.gbFachDienstKommentar.Text = "Bemerkungen"
        '
        'FdiKommentarTextBox
        '
        Me.FdiKommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.FdiKommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.FdiKommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblfachdiensteBindingSource, "fdiKommentar", True))
        Me.FdiKommentarTextBox.DotBorderDepth = 4
        Me.FdiKommentarTextBox.DotBorderGap = 5
        Me.FdiKommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.FdiKommentarTextBox.ExtendedState = True
        Me.FdiKommentarTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FdiKommentarTextBox.Location = New System.Drawing.Point(9, 32)
        Me.FdiKommentarTextBox.Multiline = True
        Me.FdiKommentarTextBox.Name = "FdiKommentarTextBox"
        Me.FdiKommentarTextBox.ShowBorderAlways = True
        Me.FdiKommentarTextBox.Size = New System.Drawing.Size(438, 369)
        Me.FdiKommentarTextBox.TabIndex = 1
        Me.FdiKommentarTextBox.UseEnhancedPasswordChar = False
        '
        'tabAdresse
        '
        Me.tabAdresse.BackColor = System.Drawing.Color.Transparent
        Me.tabAdresse.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabAdresse.Controls.Add(Me.ucTabPerson)
        Me.tabAdresse.CustomEndColor = System.Drawing.Color.Empty
        Me.tabAdresse.CustomStartColor = System.Drawing.Color.Empty
        Me.tabAdresse.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAdresse.IsBackgroundTransparant = True
        Me.tabAdresse.Name = "tabAdresse"
        Me.tabAdresse.Size = New System.Drawing.Size(1063, 611)
        Me.tabAdresse.TabIndex = 1
        Me.tabAdresse.TabPageContentIsDirty = False
        Me.tabAdresse.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabAdresse.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabAdresse.Text = "Adressdaten"
        Me.tabAdresse.ToolTipText = ""
        '
        'tabRel
        '
        Me.tabRel.BackColor = System.Drawing.Color.Transparent
        Me.tabRel.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabRel.Controls.Add(Me.Ucbeziehungen)
        Me.tabRel.CustomEndColor = System.Drawing.Color.Empty
        Me.tabRel.CustomStartColor = System.Drawing.Color.Empty
        Me.tabRel.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabRel.IsBackgroundTransparant = True
        Me.tabRel.Name = "tabRel"
        Me.tabRel.Size = New System.Drawing.Size(1063, 611)
        Me.tabRel.TabIndex = 2
        Me.tabRel.TabPageContentIsDirty = False
        Me.tabRel.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabRel.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabRel.Text = "eingebunden bei..."
        Me.tabRel.ToolTipText = ""
        '
        'cbbbtn
        '
        Me.cbbbtn.AlphaBlendFactorForControlPainting = 100
        Me.cbbbtn.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbbbtn.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbbbtn.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbbbtn.AutoComplete = True
        Me.cbbbtn.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbbbtn.AutoCompleteIsCaseSensitive = True
        Me.cbbbtn.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbbbtn.BusyIndicatorText = "Processing..."
        Me.cbbbtn.ColumnsToDisplay = Nothing
        Me.cbbbtn.ColumnWidths = Nothing
        Me.cbbbtn.ComboBoxIsReadOnly = False
        Me.cbbbtn.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbbbtn.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbbbtn.CustomComparerImplementor = Nothing
        Me.cbbbtn.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbbbtn.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbbbtn.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbbbtn.DataMember = Nothing
        Me.cbbbtn.DataSourceViewCustomSortingExpression = Nothing
        Me.cbbbtn.DesiredFilterColumn = 0
        Me.cbbbtn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbbbtn.DrawTheControlBasedOnWindowsOS = True
        Me.cbbbtn.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbbbtn.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.Center
        Me.cbbbtn.DropStyleIsMultiColumn = False
        Me.cbbbtn.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbbbtn.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbbbtn.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbbbtn.FilteringIsON = False
        Me.cbbbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbbbtn.FormattingEnabled = True
        Me.cbbbtn.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbbbtn.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbbbtn.HeadersToDisplay = Nothing
        Me.cbbbtn.KeepBindingContextInSyncWithParent = False
        Me.cbbbtn.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbbbtn.Location = New System.Drawing.Point(128, 164)
        Me.cbbbtn.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.AssignedBitmap
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbbbtn.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbbbtn.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbbbtn.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbbbtn.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbbtn.MultiColumnDropListGridLines = True
        Me.cbbbtn.MultiColumnDropListHoverSelection = False
        Me.cbbbtn.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.AnimateSlideInRightAndBlend
        Me.cbbbtn.MultiColumnDropListWindowIsResizable = True
        Me.cbbbtn.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbbbtn.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbbbtn.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbbbtn.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbbbtn.Name = "cbbbtn"
        Me.cbbbtn.Nullable = False
        Me.cbbbtn.NullID = 0
        Me.cbbbtn.NullText = Nothing
        Me.cbbbtn.SelectedID = 0
        Me.cbbbtn.SelectedIndexFromDropList = -1
        Me.cbbbtn.ShowBorderAlways = True
        Me.cbbbtn.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbbbtn.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbbbtn.ShowFilterOptionsInMultiColumnMode = True
        Me.cbbbtn.Size = New System.Drawing.Size(250, 21)
        Me.cbbbtn.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbbbtn.TabIndex = 6
        Me.cbbbtn.TableToLoad = Nothing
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
        Me.UcPersonSmall.Location = New System.Drawing.Point(4, 4)
        Me.UcPersonSmall.Margin = New System.Windows.Forms.Padding(4)
        Me.UcPersonSmall.Name = "UcPersonSmall"
        Me.UcPersonSmall.perid = 0
        Me.UcPersonSmall.Person = Nothing
        Me.UcPersonSmall.Size = New System.Drawing.Size(460, 169)
        Me.UcPersonSmall.TabIndex = 3
        '
        'ucTabPerson
        '
        Me.ucTabPerson.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ucTabPerson.AutoScroll = True
        Me.ucTabPerson.BackColor = System.Drawing.SystemColors.Control
        Me.ucTabPerson.CausesValidation = False
        Me.ucTabPerson.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ucTabPerson.id = 0
        Me.ucTabPerson.Location = New System.Drawing.Point(0, 3)
        Me.ucTabPerson.MinimumSize = New System.Drawing.Size(916, 563)
        Me.ucTabPerson.Name = "ucTabPerson"
        Me.ucTabPerson.Size = New System.Drawing.Size(920, 563)
        Me.ucTabPerson.TabIndex = 1
        '
        'Ucbeziehungen
        '
        Me.Ucbeziehungen.BackColor = System.Drawing.SystemColors.Control
        Me.Ucbeziehungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucbeziehungen.Location = New System.Drawing.Point(0, 0)
        Me.Ucbeziehungen.Name = "Ucbeziehungen"
        Me.Ucbeziehungen.Size = New System.Drawing.Size(1063, 611)
        Me.Ucbeziehungen.TabIndex = 0
        '
        'uc_fachdienst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bTabPatient)
        Me.Name = "uc_fachdienst"
        Me.Size = New System.Drawing.Size(1065, 640)
        CType(Me.TblfachdiensteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bTabPatient.ResumeLayout(False)
        Me.tabPatient.ResumeLayout(False)
        Me.gbFachdienstDetails.ResumeLayout(False)
        Me.gbFachdienstDetails.PerformLayout()
        Me.gbFachDienstKommentar.ResumeLayout(False)
        Me.gbFachDienstKommentar.PerformLayout()
        Me.tabAdresse.ResumeLayout(False)
        Me.tabRel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblfachdiensteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bTabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents tabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents gbFachdienstDetails As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbbbtn As dradedor.cb_Betreuungsnetz
    Friend WithEvents FdiArztNrTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents FdiBetriebsstaettenNrTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbFachDienstKommentar As System.Windows.Forms.GroupBox
    Friend WithEvents FdiKommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents UcPersonSmall As dradedor.uc_person_small
    Friend WithEvents tabAdresse As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents ucTabPerson As dradedor.uc_person
    Friend WithEvents fdiAktivCheckbox As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents fdiInstKZTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents cbKooperationspartner As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents txtLEGS As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents tabRel As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents Ucbeziehungen As dradedor.uc_beziehungen
    Friend WithEvents CachedrptAngehoerige1 As CachedrptAngehoerige
End Class
