<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_mitarbeiter
    Inherits dradedor.uc_detail

    'Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim MitdbpwdLabel As System.Windows.Forms.Label
        Dim MitdbuserLabel As System.Windows.Forms.Label
        Dim MitaktivbisLabel As System.Windows.Forms.Label
        Dim MitaktivabLabel As System.Windows.Forms.Label
        Dim MitgeburtstagLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.bTabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.tabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.GbRechte = New System.Windows.Forms.GroupBox
        Me.dgvmtt = New System.Windows.Forms.DataGridView
        Me.TblMitarbeiterArbeitsbereicheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbMitarbeiterDatenbank = New System.Windows.Forms.GroupBox
        Me.btnAddToServer = New System.Windows.Forms.Button
        Me.bcbIsAdmin = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.txtKennwortBest = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.MitdbpwdTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.MitdbuserTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbMitarbeiter = New System.Windows.Forms.GroupBox
        Me.pbGeschlecht = New System.Windows.Forms.PictureBox
        Me.radioGeschlechtM = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
        Me.MitaktivbisDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.radioGeschlechtW = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
        Me.MitaktivabDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.MitgeburtstagDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.gbFachDienstDetails = New System.Windows.Forms.GroupBox
        Me.MitkommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.UcPersonSmall = New dradedor.uc_person_small
        Me.tabAdresse = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.ucTabPerson = New dradedor.uc_person
        Me.bcbKZExtern = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.cbmtt_berid = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblArbeitsbereicheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMitarbeiterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        MitdbpwdLabel = New System.Windows.Forms.Label
        MitdbuserLabel = New System.Windows.Forms.Label
        MitaktivbisLabel = New System.Windows.Forms.Label
        MitaktivabLabel = New System.Windows.Forms.Label
        MitgeburtstagLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Me.bTabPatient.SuspendLayout()
        Me.tabPatient.SuspendLayout()
        Me.GbRechte.SuspendLayout()
        CType(Me.dgvmtt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMitarbeiterArbeitsbereicheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMitarbeiterDatenbank.SuspendLayout()
        Me.gbMitarbeiter.SuspendLayout()
        CType(Me.pbGeschlecht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFachDienstDetails.SuspendLayout()
        Me.tabAdresse.SuspendLayout()
        CType(Me.TblArbeitsbereicheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMitarbeiterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MitdbpwdLabel
        '
        MitdbpwdLabel.AutoSize = True
        MitdbpwdLabel.Location = New System.Drawing.Point(6, 81)
        MitdbpwdLabel.Name = "MitdbpwdLabel"
        MitdbpwdLabel.Size = New System.Drawing.Size(55, 13)
        MitdbpwdLabel.TabIndex = 2
        MitdbpwdLabel.Text = "Kennwort:"
        '
        'MitdbuserLabel
        '
        MitdbuserLabel.AutoSize = True
        MitdbuserLabel.Location = New System.Drawing.Point(6, 33)
        MitdbuserLabel.Name = "MitdbuserLabel"
        MitdbuserLabel.Size = New System.Drawing.Size(83, 13)
        MitdbuserLabel.TabIndex = 0
        MitdbuserLabel.Text = "Anmeldenname:"
        '
        'MitaktivbisLabel
        '
        MitaktivbisLabel.AutoSize = True
        MitaktivbisLabel.Location = New System.Drawing.Point(9, 67)
        MitaktivbisLabel.Name = "MitaktivbisLabel"
        MitaktivbisLabel.Size = New System.Drawing.Size(67, 13)
        MitaktivbisLabel.TabIndex = 7
        MitaktivbisLabel.Text = "Im Team bis:"
        '
        'MitaktivabLabel
        '
        MitaktivabLabel.AutoSize = True
        MitaktivabLabel.Location = New System.Drawing.Point(9, 46)
        MitaktivabLabel.Name = "MitaktivabLabel"
        MitaktivabLabel.Size = New System.Drawing.Size(70, 13)
        MitaktivabLabel.TabIndex = 6
        MitaktivabLabel.Text = "Im Team seit:"
        '
        'MitgeburtstagLabel
        '
        MitgeburtstagLabel.AutoSize = True
        MitgeburtstagLabel.Location = New System.Drawing.Point(9, 22)
        MitgeburtstagLabel.Name = "MitgeburtstagLabel"
        MitgeburtstagLabel.Size = New System.Drawing.Size(62, 13)
        MitgeburtstagLabel.TabIndex = 5
        MitgeburtstagLabel.Text = "Geburtstag:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(6, 105)
        Label3.Name = "lblKennwort2"
        Label3.Size = New System.Drawing.Size(118, 13)
        Label3.TabIndex = 4
        Label3.Text = "Kennwortwiederholung:"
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
        Me.bTabPatient.IsBackgroundTransparant = False
        Me.bTabPatient.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabPatient.Location = New System.Drawing.Point(0, 0)
        Me.bTabPatient.Name = "bTabPatient"
        Me.bTabPatient.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabPatient.PreventInvalidation = False
        Me.bTabPatient.RenderFullTextForTabPageHeader = False
        Me.bTabPatient.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabPatient.ShowCloseWindowButton = False
        Me.bTabPatient.ShowToolTip = True
        Me.bTabPatient.Size = New System.Drawing.Size(1086, 560)
        Me.bTabPatient.TabIndex = 2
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
        Me.bTabPatient.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabPatient, Me.tabAdresse})
        Me.bTabPatient.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesHaveGapBetweenThem = False
        Me.bTabPatient.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabPatient.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.Top
        Me.bTabPatient.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.Normal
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
        Me.tabPatient.BackColor = System.Drawing.SystemColors.Control
        Me.tabPatient.BorderColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.tabPatient.Controls.Add(Me.GbRechte)
        Me.tabPatient.Controls.Add(Me.gbMitarbeiterDatenbank)
        Me.tabPatient.Controls.Add(Me.gbMitarbeiter)
        Me.tabPatient.Controls.Add(Me.gbFachDienstDetails)
        Me.tabPatient.Controls.Add(Me.UcPersonSmall)
        Me.tabPatient.CurrentlySelected = True
        Me.tabPatient.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPatient.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPatient.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPatient.IsBackgroundTransparant = False
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.Size = New System.Drawing.Size(1084, 531)
        Me.tabPatient.TabIndex = 0
        Me.tabPatient.TabPageContentIsDirty = False
        Me.tabPatient.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPatient.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPatient.Text = "Mitarbeiterdaten"
        Me.tabPatient.ToolTipText = ""
        '
        'GbRechte
        '
        Me.GbRechte.Controls.Add(Me.dgvmtt)
        Me.GbRechte.Location = New System.Drawing.Point(4, 353)
        Me.GbRechte.Name = "GbRechte"
        Me.GbRechte.Size = New System.Drawing.Size(444, 144)
        Me.GbRechte.TabIndex = 2
        Me.GbRechte.TabStop = False
        Me.GbRechte.Text = "Erlaubte Arbeitsfelder"
        '
        'dgvmtt
        '
        Me.dgvmtt.AutoGenerateColumns = False
        Me.dgvmtt.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvmtt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvmtt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cbmtt_berid})
        Me.dgvmtt.DataSource = Me.TblMitarbeiterArbeitsbereicheBindingSource
        Me.dgvmtt.Location = New System.Drawing.Point(6, 19)
        Me.dgvmtt.Name = "dgvmtt"
        Me.dgvmtt.Size = New System.Drawing.Size(419, 138)
        Me.dgvmtt.TabIndex = 0
        '
        'TblMitarbeiterArbeitsbereicheBindingSource
        '
        Me.TblMitarbeiterArbeitsbereicheBindingSource.DataMember = "tblMitarbeiterArbeitsbereiche"
        Me.TblMitarbeiterArbeitsbereicheBindingSource.DataSource = Me.TblMitarbeiterBindingSource
        '
        'gbMitarbeiterDatenbank
        '
        Me.gbMitarbeiterDatenbank.Controls.Add(Me.btnAddToServer)
        Me.gbMitarbeiterDatenbank.Controls.Add(Me.bcbIsAdmin)
        Me.gbMitarbeiterDatenbank.Controls.Add(Label3)
        Me.gbMitarbeiterDatenbank.Controls.Add(Me.txtKennwortBest)
        Me.gbMitarbeiterDatenbank.Controls.Add(MitdbpwdLabel)
        Me.gbMitarbeiterDatenbank.Controls.Add(Me.MitdbpwdTextBox)
        Me.gbMitarbeiterDatenbank.Controls.Add(MitdbuserLabel)
        Me.gbMitarbeiterDatenbank.Controls.Add(Me.MitdbuserTextBox)
        Me.gbMitarbeiterDatenbank.Location = New System.Drawing.Point(480, 339)
        Me.gbMitarbeiterDatenbank.Name = "gbMitarbeiterDatenbank"
        Me.gbMitarbeiterDatenbank.Size = New System.Drawing.Size(465, 168)
        Me.gbMitarbeiterDatenbank.TabIndex = 4
        Me.gbMitarbeiterDatenbank.TabStop = False
        Me.gbMitarbeiterDatenbank.Text = "dradedor Zugangsdaten"
        '
        'btnAddToServer
        '
        Me.btnAddToServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.btnAddToServer.Image = My.Resources.Resources.server_add
        Me.btnAddToServer.Location = New System.Drawing.Point(295, 131)
        Me.btnAddToServer.Name = "btnAddToServer"
        Me.btnAddToServer.Size = New System.Drawing.Size(136, 37)
        Me.btnAddToServer.TabIndex = 18
        Me.btnAddToServer.Text = "User in Datenbank anlegen"
        Me.btnAddToServer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddToServer.UseVisualStyleBackColor = True
        '
        'bcbIsAdmin
        '
        Me.bcbIsAdmin.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcbIsAdmin.CustomBackColor = System.Drawing.SystemColors.Window
        Me.bcbIsAdmin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblMitarbeiterBindingSource, "mitIsAdmin", True))
        Me.bcbIsAdmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcbIsAdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcbIsAdmin.Location = New System.Drawing.Point(4, 53)
        Me.bcbIsAdmin.Margin = New System.Windows.Forms.Padding(0)
        Me.bcbIsAdmin.Name = "bcbIsAdmin"
        Me.bcbIsAdmin.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbIsAdmin.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbIsAdmin.Size = New System.Drawing.Size(140, 18)
        Me.bcbIsAdmin.TabIndex = 17
        Me.bcbIsAdmin.Text = "Adminrechte"
        Me.bcbIsAdmin.UseVisualStyleBackColor = True
        '
        'txtKennwortBest
        '
        Me.txtKennwortBest.BorderColor = System.Drawing.SystemColors.Highlight
        Me.txtKennwortBest.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.txtKennwortBest.DotBorderDepth = 4
        Me.txtKennwortBest.DotBorderGap = 5
        Me.txtKennwortBest.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Standard
        Me.txtKennwortBest.ExtendedState = True
        Me.txtKennwortBest.Location = New System.Drawing.Point(131, 105)
        Me.txtKennwortBest.Name = "txtKennwortBest"
        Me.txtKennwortBest.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtKennwortBest.ShowBorderAlways = True
        Me.txtKennwortBest.Size = New System.Drawing.Size(300, 20)
        Me.txtKennwortBest.TabIndex = 3
        Me.txtKennwortBest.UseEnhancedPasswordChar = False
        Me.txtKennwortBest.UseSystemPasswordChar = True
        '
        'MitdbpwdTextBox
        '
        Me.MitdbpwdTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.MitdbpwdTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.MitdbpwdTextBox.DotBorderDepth = 4
        Me.MitdbpwdTextBox.DotBorderGap = 5
        Me.MitdbpwdTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Standard
        Me.MitdbpwdTextBox.ExtendedState = True
        Me.MitdbpwdTextBox.Location = New System.Drawing.Point(131, 78)
        Me.MitdbpwdTextBox.Name = "MitdbpwdTextBox"
        Me.MitdbpwdTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MitdbpwdTextBox.ShowBorderAlways = True
        Me.MitdbpwdTextBox.Size = New System.Drawing.Size(300, 20)
        Me.MitdbpwdTextBox.TabIndex = 1
        Me.MitdbpwdTextBox.UseEnhancedPasswordChar = False
        Me.MitdbpwdTextBox.UseSystemPasswordChar = True
        '
        'MitdbuserTextBox
        '
        Me.MitdbuserTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.MitdbuserTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.MitdbuserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMitarbeiterBindingSource, "mitdbuser", True))
        Me.MitdbuserTextBox.DotBorderDepth = 4
        Me.MitdbuserTextBox.DotBorderGap = 5
        Me.MitdbuserTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Standard
        Me.MitdbuserTextBox.ExtendedState = True
        Me.MitdbuserTextBox.Location = New System.Drawing.Point(131, 30)
        Me.MitdbuserTextBox.Name = "MitdbuserTextBox"
        Me.MitdbuserTextBox.ShowBorderAlways = True
        Me.MitdbuserTextBox.Size = New System.Drawing.Size(300, 20)
        Me.MitdbuserTextBox.TabIndex = 0
        Me.MitdbuserTextBox.UseEnhancedPasswordChar = False
        '
        'gbMitarbeiter
        '
        Me.gbMitarbeiter.Controls.Add(Me.bcbKZExtern)
        Me.gbMitarbeiter.Controls.Add(Me.pbGeschlecht)
        Me.gbMitarbeiter.Controls.Add(Me.radioGeschlechtM)
        Me.gbMitarbeiter.Controls.Add(MitaktivbisLabel)
        Me.gbMitarbeiter.Controls.Add(Me.MitaktivbisDateTimePicker)
        Me.gbMitarbeiter.Controls.Add(Me.radioGeschlechtW)
        Me.gbMitarbeiter.Controls.Add(MitaktivabLabel)
        Me.gbMitarbeiter.Controls.Add(Me.MitaktivabDateTimePicker)
        Me.gbMitarbeiter.Controls.Add(MitgeburtstagLabel)
        Me.gbMitarbeiter.Controls.Add(Me.MitgeburtstagDateTimePicker)
        Me.gbMitarbeiter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.gbMitarbeiter.Location = New System.Drawing.Point(3, 164)
        Me.gbMitarbeiter.Name = "gbMitarbeiter"
        Me.gbMitarbeiter.Size = New System.Drawing.Size(445, 183)
        Me.gbMitarbeiter.TabIndex = 1
        Me.gbMitarbeiter.TabStop = False
        Me.gbMitarbeiter.Text = "Mitarbeiterdaten"
        '
        'pbGeschlecht
        '
        Me.pbGeschlecht.Image = My.Resources.Resources.doctor48
        Me.pbGeschlecht.Location = New System.Drawing.Point(12, 126)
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
        Me.radioGeschlechtM.Location = New System.Drawing.Point(134, 150)
        Me.radioGeschlechtM.Name = "radioGeschlechtM"
        Me.radioGeschlechtM.NormalBorderColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtM.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtM.Size = New System.Drawing.Size(66, 17)
        Me.radioGeschlechtM.TabIndex = 4
        Me.radioGeschlechtM.TabStop = True
        Me.radioGeschlechtM.Text = "männlich"
        Me.radioGeschlechtM.UseVisualStyleBackColor = True
        '
        'MitaktivbisDateTimePicker
        '
        Me.MitaktivbisDateTimePicker.Checked = False
        Me.MitaktivbisDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblMitarbeiterBindingSource, "mitaktivbis", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "kein Ende"))
        Me.MitaktivbisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MitaktivbisDateTimePicker.Location = New System.Drawing.Point(134, 65)
        Me.MitaktivbisDateTimePicker.Name = "MitaktivbisDateTimePicker"
        Me.MitaktivbisDateTimePicker.ShowCheckBox = True
        Me.MitaktivbisDateTimePicker.Size = New System.Drawing.Size(300, 20)
        Me.MitaktivbisDateTimePicker.TabIndex = 2
        '
        'radioGeschlechtW
        '
        Me.radioGeschlechtW.AutoSize = True
        Me.radioGeschlechtW.Checked = True
        Me.radioGeschlechtW.CustomBackColor = System.Drawing.SystemColors.Window
        Me.radioGeschlechtW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioGeschlechtW.Location = New System.Drawing.Point(134, 126)
        Me.radioGeschlechtW.Name = "radioGeschlechtW"
        Me.radioGeschlechtW.NormalBorderColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtW.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.radioGeschlechtW.Size = New System.Drawing.Size(62, 17)
        Me.radioGeschlechtW.TabIndex = 3
        Me.radioGeschlechtW.TabStop = True
        Me.radioGeschlechtW.Text = "weiblich"
        Me.radioGeschlechtW.UseVisualStyleBackColor = True
        '
        'MitaktivabDateTimePicker
        '
        Me.MitaktivabDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblMitarbeiterBindingSource, "mitaktivab", True))
        Me.MitaktivabDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MitaktivabDateTimePicker.Location = New System.Drawing.Point(134, 40)
        Me.MitaktivabDateTimePicker.Name = "MitaktivabDateTimePicker"
        Me.MitaktivabDateTimePicker.Size = New System.Drawing.Size(300, 20)
        Me.MitaktivabDateTimePicker.TabIndex = 1
        '
        'MitgeburtstagDateTimePicker
        '
        Me.MitgeburtstagDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblMitarbeiterBindingSource, "mitgeburtstag", True))
        Me.MitgeburtstagDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MitgeburtstagDateTimePicker.Location = New System.Drawing.Point(134, 16)
        Me.MitgeburtstagDateTimePicker.Name = "MitgeburtstagDateTimePicker"
        Me.MitgeburtstagDateTimePicker.Size = New System.Drawing.Size(300, 20)
        Me.MitgeburtstagDateTimePicker.TabIndex = 0
        '
        'gbFachDienstDetails
        '
        Me.gbFachDienstDetails.BackColor = System.Drawing.SystemColors.Control
        Me.gbFachDienstDetails.Controls.Add(Me.MitkommentarTextBox)
        Me.gbFachDienstDetails.Location = New System.Drawing.Point(478, 18)
        Me.gbFachDienstDetails.Name = "gbFachDienstDetails"
        Me.gbFachDienstDetails.Size = New System.Drawing.Size(467, 315)
        Me.gbFachDienstDetails.TabIndex = 3
        Me.gbFachDienstDetails.TabStop = False
        Me.gbFachDienstDetails.Text = "Bemerkungen"
        '
        'MitkommentarTextBox
        '
        Me.MitkommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.MitkommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.MitkommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMitarbeiterBindingSource, "mitkommentar", True))
        Me.MitkommentarTextBox.DotBorderDepth = 4
        Me.MitkommentarTextBox.DotBorderGap = 5
        Me.MitkommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Standard
        Me.MitkommentarTextBox.ExtendedState = True
        Me.MitkommentarTextBox.Location = New System.Drawing.Point(6, 23)
        Me.MitkommentarTextBox.Multiline = True
        Me.MitkommentarTextBox.Name = "MitkommentarTextBox"
        Me.MitkommentarTextBox.ShowBorderAlways = True
        Me.MitkommentarTextBox.Size = New System.Drawing.Size(441, 283)
        Me.MitkommentarTextBox.TabIndex = 1
        Me.MitkommentarTextBox.UseEnhancedPasswordChar = False
        '
        'UcPersonSmall
        '
        Me.UcPersonSmall.AllowAddAddress = True
        Me.UcPersonSmall.BackColor = System.Drawing.SystemColors.Control
        Me.UcPersonSmall.fdiid = 0
        Me.UcPersonSmall.GroupBoxTitel = "Adresse"
        Me.UcPersonSmall.InfoOnly = False
        Me.UcPersonSmall.IstFachdienst = False
        Me.UcPersonSmall.Location = New System.Drawing.Point(0, 0)
        Me.UcPersonSmall.Name = "UcPersonSmall"
        Me.UcPersonSmall.perid = 0
        Me.UcPersonSmall.Person = Nothing
        Me.UcPersonSmall.Size = New System.Drawing.Size(460, 169)
        Me.UcPersonSmall.TabIndex = 0
        '
        'tabAdresse
        '
        Me.tabAdresse.BackColor = System.Drawing.SystemColors.Control
        Me.tabAdresse.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabAdresse.Controls.Add(Me.ucTabPerson)
        Me.tabAdresse.CustomEndColor = System.Drawing.Color.Empty
        Me.tabAdresse.CustomStartColor = System.Drawing.Color.Empty
        Me.tabAdresse.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAdresse.IsBackgroundTransparant = False
        Me.tabAdresse.Name = "tabAdresse"
        Me.tabAdresse.Size = New System.Drawing.Size(1084, 508)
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
        Me.ucTabPerson.BackColor = System.Drawing.SystemColors.Control
        Me.ucTabPerson.CausesValidation = False
        Me.ucTabPerson.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ucTabPerson.id = 0
        Me.ucTabPerson.Location = New System.Drawing.Point(3, 3)
        Me.ucTabPerson.MinimumSize = New System.Drawing.Size(916, 563)
        Me.ucTabPerson.Name = "ucTabPerson"
        Me.ucTabPerson.Size = New System.Drawing.Size(920, 563)
        Me.ucTabPerson.TabIndex = 1
        '
        'bcbKZExtern
        '
        Me.bcbKZExtern.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcbKZExtern.CustomBackColor = System.Drawing.SystemColors.Window
        Me.bcbKZExtern.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblMitarbeiterBindingSource, "mitKZExtern", True))
        Me.bcbKZExtern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcbKZExtern.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcbKZExtern.Location = New System.Drawing.Point(7, 88)
        Me.bcbKZExtern.Margin = New System.Windows.Forms.Padding(0)
        Me.bcbKZExtern.Name = "bcbKZExtern"
        Me.bcbKZExtern.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbKZExtern.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbKZExtern.Size = New System.Drawing.Size(140, 18)
        Me.bcbKZExtern.TabIndex = 18
        Me.bcbKZExtern.Text = "Externer Mitarbeiter:"
        Me.bcbKZExtern.UseVisualStyleBackColor = True
        '
        'cbmtt_berid
        '
        Me.cbmtt_berid.AutoComplete = False
        Me.cbmtt_berid.DataPropertyName = "mtt_berid"
        Me.cbmtt_berid.DataSource = Me.TblArbeitsbereicheBindingSource
        Me.cbmtt_berid.DisplayMember = "bername"
        Me.cbmtt_berid.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.cbmtt_berid.HeaderText = "Arbeitsfeld"
        Me.cbmtt_berid.Name = "cbmtt_berid"
        Me.cbmtt_berid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cbmtt_berid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cbmtt_berid.ValueMember = "berid"
        Me.cbmtt_berid.Width = 350
        '
        'TblArbeitsbereicheBindingSource
        '
        Me.TblArbeitsbereicheBindingSource.DataSource = GetType(dradedor.tblArbeitsbereiche)
        '
        'TblMitarbeiterBindingSource
        '
        Me.TblMitarbeiterBindingSource.DataSource = GetType(dradedor.tblMitarbeiter)
        '
        'uc_mitarbeiter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bTabPatient)
        Me.Name = "uc_mitarbeiter"
        Me.Size = New System.Drawing.Size(1086, 560)
        Me.bTabPatient.ResumeLayout(False)
        Me.tabPatient.ResumeLayout(False)
        Me.GbRechte.ResumeLayout(False)
        CType(Me.dgvmtt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMitarbeiterArbeitsbereicheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMitarbeiterDatenbank.ResumeLayout(False)
        Me.gbMitarbeiterDatenbank.PerformLayout()
        Me.gbMitarbeiter.ResumeLayout(False)
        Me.gbMitarbeiter.PerformLayout()
        CType(Me.pbGeschlecht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFachDienstDetails.ResumeLayout(False)
        Me.gbFachDienstDetails.PerformLayout()
        Me.tabAdresse.ResumeLayout(False)
        CType(Me.TblArbeitsbereicheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMitarbeiterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblMitarbeiterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblArbeitsbereicheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bTabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents tabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents gbMitarbeiterDatenbank As System.Windows.Forms.GroupBox
    Friend WithEvents MitdbpwdTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents MitdbuserTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbMitarbeiter As System.Windows.Forms.GroupBox
    Friend WithEvents pbGeschlecht As System.Windows.Forms.PictureBox
    Friend WithEvents radioGeschlechtM As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents MitaktivbisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents radioGeschlechtW As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents MitaktivabDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MitgeburtstagDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbFachDienstDetails As System.Windows.Forms.GroupBox
    Friend WithEvents MitkommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents UcPersonSmall As dradedor.uc_person_small
    Friend WithEvents tabAdresse As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents ucTabPerson As dradedor.uc_person
    Friend WithEvents GbRechte As System.Windows.Forms.GroupBox
    Friend WithEvents dgvmtt As System.Windows.Forms.DataGridView
    Friend WithEvents TblMitarbeiterArbeitsbereicheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtKennwortBest As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents cbmtt_berid As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents bcbIsAdmin As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents btnAddToServer As System.Windows.Forms.Button
    Friend WithEvents bcbKZExtern As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
End Class
