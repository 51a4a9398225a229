<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTelefonat
    Inherits System.Windows.Forms.Form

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
        Dim Vlf_patidLabel As System.Windows.Forms.Label
        Dim VlfDatumVonLabel As System.Windows.Forms.Label
        Dim VlfDatumBisLabel As System.Windows.Forms.Label
        Dim VlfZeitAngehoerigeLabel As System.Windows.Forms.Label
        Dim VlfZeitPatientLabel As System.Windows.Forms.Label
        Dim VlfZeitSystemischLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTelefonat))
        Me.TblVerlaufBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblVerlaufBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblVerlaufBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ExitButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonClock = New System.Windows.Forms.ToolStripButton
        Me.Vlf_patidComboBox = New System.Windows.Forms.ComboBox
        Me.ViwAktivePatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet
        Me.ViwPatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VlfDatumVonDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.VlfDatumBisDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.VlfZeitAngehoerigeTextBox = New System.Windows.Forms.TextBox
        Me.VlfZeitPatientTextBox = New System.Windows.Forms.TextBox
        Me.VlfZeitSystemischTextBox = New System.Windows.Forms.TextBox
        Me.gbKommentar = New System.Windows.Forms.GroupBox
        Me.VlfKommentarTextBox = New System.Windows.Forms.TextBox
        Me.SummeTextBox = New System.Windows.Forms.TextBox
        Me.ViwPatientenTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.viwPatientenTableAdapter
        Me.btnClock = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
        Me.ViwAktivePatientenTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.viwAktivePatientenTableAdapter
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TelefonatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBoxTalking = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.UcRTFTextBoxBeschreibung = New ucRTFTextBox
        Vlf_patidLabel = New System.Windows.Forms.Label
        VlfDatumVonLabel = New System.Windows.Forms.Label
        VlfDatumBisLabel = New System.Windows.Forms.Label
        VlfZeitAngehoerigeLabel = New System.Windows.Forms.Label
        VlfZeitPatientLabel = New System.Windows.Forms.Label
        VlfZeitSystemischLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.TblVerlaufBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVerlaufBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblVerlaufBindingNavigator.SuspendLayout()
        CType(Me.ViwAktivePatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViwPatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKommentar.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBoxTalking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Vlf_patidLabel
        '
        Vlf_patidLabel.AutoSize = True
        Vlf_patidLabel.Location = New System.Drawing.Point(43, 60)
        Vlf_patidLabel.Name = "Vlf_patidLabel"
        Vlf_patidLabel.Size = New System.Drawing.Size(43, 13)
        Vlf_patidLabel.TabIndex = 1
        Vlf_patidLabel.Text = "Patient:"
        '
        'VlfDatumVonLabel
        '
        VlfDatumVonLabel.AutoSize = True
        VlfDatumVonLabel.Location = New System.Drawing.Point(9, 88)
        VlfDatumVonLabel.Name = "VlfDatumVonLabel"
        VlfDatumVonLabel.Size = New System.Drawing.Size(77, 13)
        VlfDatumVonLabel.TabIndex = 3
        VlfDatumVonLabel.Text = "Gespräch von:"
        '
        'VlfDatumBisLabel
        '
        VlfDatumBisLabel.AutoSize = True
        VlfDatumBisLabel.Location = New System.Drawing.Point(14, 114)
        VlfDatumBisLabel.Name = "VlfDatumBisLabel"
        VlfDatumBisLabel.Size = New System.Drawing.Size(72, 13)
        VlfDatumBisLabel.TabIndex = 5
        VlfDatumBisLabel.Text = "Gespräch bis:"
        '
        'VlfZeitAngehoerigeLabel
        '
        VlfZeitAngehoerigeLabel.AutoSize = True
        VlfZeitAngehoerigeLabel.Location = New System.Drawing.Point(1, 166)
        VlfZeitAngehoerigeLabel.Name = "VlfZeitAngehoerigeLabel"
        VlfZeitAngehoerigeLabel.Size = New System.Drawing.Size(85, 13)
        VlfZeitAngehoerigeLabel.TabIndex = 7
        VlfZeitAngehoerigeLabel.Text = "Zeit Angehörige:"
        '
        'VlfZeitPatientLabel
        '
        VlfZeitPatientLabel.AutoSize = True
        VlfZeitPatientLabel.Location = New System.Drawing.Point(22, 138)
        VlfZeitPatientLabel.Name = "VlfZeitPatientLabel"
        VlfZeitPatientLabel.Size = New System.Drawing.Size(64, 13)
        VlfZeitPatientLabel.TabIndex = 9
        VlfZeitPatientLabel.Text = "Zeit Patient:"
        '
        'VlfZeitSystemischLabel
        '
        VlfZeitSystemischLabel.AutoSize = True
        VlfZeitSystemischLabel.Location = New System.Drawing.Point(2, 192)
        VlfZeitSystemischLabel.Name = "VlfZeitSystemischLabel"
        VlfZeitSystemischLabel.Size = New System.Drawing.Size(84, 13)
        VlfZeitSystemischLabel.TabIndex = 11
        VlfZeitSystemischLabel.Text = "Zeit Systemisch:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(19, 218)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(67, 13)
        Label1.TabIndex = 15
        Label1.Text = "Zeit Gesamt:"
        '
        'TblVerlaufBindingSource
        '
        Me.TblVerlaufBindingSource.DataSource = GetType(dradedor.tblVerlauf)
        '
        'TblVerlaufBindingNavigator
        '
        Me.TblVerlaufBindingNavigator.AddNewItem = Nothing
        Me.TblVerlaufBindingNavigator.BindingSource = Me.TblVerlaufBindingSource
        Me.TblVerlaufBindingNavigator.CountItem = Nothing
        Me.TblVerlaufBindingNavigator.DeleteItem = Nothing
        Me.TblVerlaufBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TblVerlaufBindingNavigatorSaveItem, Me.ExitButton, Me.ToolStripButtonClock})
        Me.TblVerlaufBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.TblVerlaufBindingNavigator.MoveFirstItem = Nothing
        Me.TblVerlaufBindingNavigator.MoveLastItem = Nothing
        Me.TblVerlaufBindingNavigator.MoveNextItem = Nothing
        Me.TblVerlaufBindingNavigator.MovePreviousItem = Nothing
        Me.TblVerlaufBindingNavigator.Name = "TblVerlaufBindingNavigator"
        Me.TblVerlaufBindingNavigator.PositionItem = Nothing
        Me.TblVerlaufBindingNavigator.Size = New System.Drawing.Size(928, 25)
        Me.TblVerlaufBindingNavigator.TabIndex = 0
        Me.TblVerlaufBindingNavigator.Text = "BindingNavigator1"
        '
        'TblVerlaufBindingNavigatorSaveItem
        '
        Me.TblVerlaufBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblVerlaufBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblVerlaufBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblVerlaufBindingNavigatorSaveItem.Name = "TblVerlaufBindingNavigatorSaveItem"
        Me.TblVerlaufBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblVerlaufBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ExitButton
        '
        Me.ExitButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = Global.dradedor.My.Resources.Resources.door
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(23, 22)
        Me.ExitButton.Text = "Schließen"
        '
        'ToolStripButtonClock
        '
        Me.ToolStripButtonClock.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonClock.Image = Global.dradedor.My.Resources.Resources.alarmclock_pause
        Me.ToolStripButtonClock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClock.Name = "ToolStripButtonClock"
        Me.ToolStripButtonClock.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonClock.Text = "Telefonat beenden"
        '
        'Vlf_patidComboBox
        '
        Me.Vlf_patidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Vlf_patidComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Vlf_patidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerlaufBindingSource, "vlf_patid", True))
        Me.Vlf_patidComboBox.DataSource = Me.ViwAktivePatientenBindingSource
        Me.Vlf_patidComboBox.DisplayMember = "Patientenname"
        Me.Vlf_patidComboBox.FormattingEnabled = True
        Me.Vlf_patidComboBox.Location = New System.Drawing.Point(92, 57)
        Me.Vlf_patidComboBox.Name = "Vlf_patidComboBox"
        Me.Vlf_patidComboBox.Size = New System.Drawing.Size(209, 21)
        Me.Vlf_patidComboBox.TabIndex = 0
        Me.Vlf_patidComboBox.ValueMember = "patid"
        '
        'ViwAktivePatientenBindingSource
        '
        Me.ViwAktivePatientenBindingSource.DataMember = "viwAktivePatienten"
        Me.ViwAktivePatientenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViwPatientenBindingSource
        '
        Me.ViwPatientenBindingSource.DataMember = "viwPatienten"
        Me.ViwPatientenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'VlfDatumVonDateTimePicker
        '
        Me.VlfDatumVonDateTimePicker.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.VlfDatumVonDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerlaufBindingSource, "vlfDatumVon", True))
        Me.VlfDatumVonDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.VlfDatumVonDateTimePicker.Location = New System.Drawing.Point(92, 82)
        Me.VlfDatumVonDateTimePicker.Name = "VlfDatumVonDateTimePicker"
        Me.VlfDatumVonDateTimePicker.Size = New System.Drawing.Size(209, 20)
        Me.VlfDatumVonDateTimePicker.TabIndex = 1
        '
        'VlfDatumBisDateTimePicker
        '
        Me.VlfDatumBisDateTimePicker.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.VlfDatumBisDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerlaufBindingSource, "vlfDatumBis", True))
        Me.VlfDatumBisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.VlfDatumBisDateTimePicker.Location = New System.Drawing.Point(92, 108)
        Me.VlfDatumBisDateTimePicker.Name = "VlfDatumBisDateTimePicker"
        Me.VlfDatumBisDateTimePicker.Size = New System.Drawing.Size(209, 20)
        Me.VlfDatumBisDateTimePicker.TabIndex = 2
        '
        'VlfZeitAngehoerigeTextBox
        '
        Me.VlfZeitAngehoerigeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfZeitAngehoerige", True))
        Me.VlfZeitAngehoerigeTextBox.Location = New System.Drawing.Point(92, 163)
        Me.VlfZeitAngehoerigeTextBox.Name = "VlfZeitAngehoerigeTextBox"
        Me.VlfZeitAngehoerigeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VlfZeitAngehoerigeTextBox.TabIndex = 4
        '
        'VlfZeitPatientTextBox
        '
        Me.VlfZeitPatientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfZeitPatient", True))
        Me.VlfZeitPatientTextBox.Location = New System.Drawing.Point(92, 135)
        Me.VlfZeitPatientTextBox.Name = "VlfZeitPatientTextBox"
        Me.VlfZeitPatientTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VlfZeitPatientTextBox.TabIndex = 3
        '
        'VlfZeitSystemischTextBox
        '
        Me.VlfZeitSystemischTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfZeitSystemisch", True))
        Me.VlfZeitSystemischTextBox.Location = New System.Drawing.Point(92, 189)
        Me.VlfZeitSystemischTextBox.Name = "VlfZeitSystemischTextBox"
        Me.VlfZeitSystemischTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VlfZeitSystemischTextBox.TabIndex = 5
        '
        'gbKommentar
        '
        Me.gbKommentar.Controls.Add(Me.VlfKommentarTextBox)
        Me.gbKommentar.Location = New System.Drawing.Point(321, 306)
        Me.gbKommentar.Name = "gbKommentar"
        Me.gbKommentar.Size = New System.Drawing.Size(593, 111)
        Me.gbKommentar.TabIndex = 14
        Me.gbKommentar.TabStop = False
        Me.gbKommentar.Text = "interner Kommentar"
        '
        'VlfKommentarTextBox
        '
        Me.VlfKommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufBindingSource, "vlfKommentar", True))
        Me.VlfKommentarTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VlfKommentarTextBox.Location = New System.Drawing.Point(3, 16)
        Me.VlfKommentarTextBox.Multiline = True
        Me.VlfKommentarTextBox.Name = "VlfKommentarTextBox"
        Me.VlfKommentarTextBox.Size = New System.Drawing.Size(587, 92)
        Me.VlfKommentarTextBox.TabIndex = 7
        '
        'SummeTextBox
        '
        Me.SummeTextBox.Location = New System.Drawing.Point(92, 215)
        Me.SummeTextBox.Name = "SummeTextBox"
        Me.SummeTextBox.ReadOnly = True
        Me.SummeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SummeTextBox.TabIndex = 6
        Me.SummeTextBox.TabStop = False
        '
        'ViwPatientenTableAdapter
        '
        Me.ViwPatientenTableAdapter.ClearBeforeFill = True
        '
        'btnClock
        '
        Me.btnClock.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.btnClock.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnClock.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnClock.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.RoundedCorners
        Me.btnClock.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnClock.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnClock.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnClock.ContextMenuProperties.UseGradientPainting = True
        Me.btnClock.DefaultTheme = True
        Me.btnClock.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnClock.DrawMenuButtonSeparator = True
        Me.btnClock.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnClock.DropDownMenuItems = Nothing
        Me.btnClock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClock.Image = CType(resources.GetObject("btnClock.Image"), System.Drawing.Image)
        Me.btnClock.Location = New System.Drawing.Point(12, 247)
        Me.btnClock.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.btnClock.MenuButtonSeparatorLineHeight = -1
        Me.btnClock.Name = "btnClock"
        Me.btnClock.Size = New System.Drawing.Size(125, 53)
        Me.btnClock.TabIndex = 17
        Me.btnClock.Text = "STOP (Strg + Q)"
        Me.btnClock.TextStringFormat = Nothing
        Me.btnClock.TransparentColor = System.Drawing.Color.Empty
        Me.btnClock.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnClock.UseCustomTextStringFormat = False
        Me.btnClock.UseUserDefinedColorForArrowMark = True
        Me.btnClock.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnClock.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Metallic
        '
        'ViwAktivePatientenTableAdapter
        '
        Me.ViwAktivePatientenTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TelefonatToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(928, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TelefonatToolStripMenuItem
        '
        Me.TelefonatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem, Me.SpeichernToolStripMenuItem})
        Me.TelefonatToolStripMenuItem.Name = "TelefonatToolStripMenuItem"
        Me.TelefonatToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.TelefonatToolStripMenuItem.Text = "Telefonat"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BeendenToolStripMenuItem.Text = "&beenden"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SpeichernToolStripMenuItem.Text = "&Speichern"
        '
        'PictureBoxTalking
        '
        Me.PictureBoxTalking.Image = Global.dradedor.My.Resources.Resources.quatschkopf
        Me.PictureBoxTalking.Location = New System.Drawing.Point(240, 166)
        Me.PictureBoxTalking.Name = "PictureBoxTalking"
        Me.PictureBoxTalking.Size = New System.Drawing.Size(69, 69)
        Me.PictureBoxTalking.TabIndex = 19
        Me.PictureBoxTalking.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(199, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Std."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(198, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Std."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(199, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Std."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(199, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Std."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.dradedor.My.Resources.Resources.lightbulb_on
        Me.PictureBox1.Location = New System.Drawing.Point(13, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 37)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 314)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 100)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipp"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(55, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(215, 68)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Beenden Sie die Zeitnahme ruhig erst dann, wenn Sie mit der Dokumentation fertig s" & _
            "ind. Schließlich gehört diese Arbeit ja auch zum Telefonat."
        '
        'UcRTFTextBoxBeschreibung
        '
        Me.UcRTFTextBoxBeschreibung.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcRTFTextBoxBeschreibung.Bold = False
        Me.UcRTFTextBoxBeschreibung.Italic = False
        Me.UcRTFTextBoxBeschreibung.Location = New System.Drawing.Point(324, 57)
        Me.UcRTFTextBoxBeschreibung.Name = "UcRTFTextBoxBeschreibung"
        Me.UcRTFTextBoxBeschreibung.ptSize = 8.25!
        Me.UcRTFTextBoxBeschreibung.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.UcRTFTextBoxBeschreibung.Size = New System.Drawing.Size(587, 243)
        Me.UcRTFTextBoxBeschreibung.Strikeout = False
        Me.UcRTFTextBoxBeschreibung.TabIndex = 0
        Me.UcRTFTextBoxBeschreibung.Underline = False
        '
        'fTelefonat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(928, 429)
        Me.Controls.Add(Me.UcRTFTextBoxBeschreibung)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBoxTalking)
        Me.Controls.Add(Me.btnClock)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.SummeTextBox)
        Me.Controls.Add(Me.gbKommentar)
        Me.Controls.Add(VlfZeitSystemischLabel)
        Me.Controls.Add(Me.VlfZeitSystemischTextBox)
        Me.Controls.Add(VlfZeitPatientLabel)
        Me.Controls.Add(Me.VlfZeitPatientTextBox)
        Me.Controls.Add(VlfZeitAngehoerigeLabel)
        Me.Controls.Add(Me.VlfZeitAngehoerigeTextBox)
        Me.Controls.Add(VlfDatumBisLabel)
        Me.Controls.Add(Me.VlfDatumBisDateTimePicker)
        Me.Controls.Add(VlfDatumVonLabel)
        Me.Controls.Add(Me.VlfDatumVonDateTimePicker)
        Me.Controls.Add(Vlf_patidLabel)
        Me.Controls.Add(Me.Vlf_patidComboBox)
        Me.Controls.Add(Me.TblVerlaufBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fTelefonat"
        Me.Text = "Schnellprotokoll Telefonat"
        CType(Me.TblVerlaufBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVerlaufBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblVerlaufBindingNavigator.ResumeLayout(False)
        Me.TblVerlaufBindingNavigator.PerformLayout()
        CType(Me.ViwAktivePatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViwPatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKommentar.ResumeLayout(False)
        Me.gbKommentar.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBoxTalking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblVerlaufBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVerlaufBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents TblVerlaufBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vlf_patidComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VlfDatumVonDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VlfDatumBisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VlfZeitAngehoerigeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VlfZeitPatientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VlfZeitSystemischTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents gbKommentar As System.Windows.Forms.GroupBox
    Friend WithEvents SummeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VlfKommentarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButtonClock As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViwPatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents ViwPatientenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.viwPatientenTableAdapter
    Friend WithEvents btnClock As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents ViwAktivePatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViwAktivePatientenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.viwAktivePatientenTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TelefonatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBoxTalking As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UcRTFTextBoxBeschreibung As ucRTFTextBox

End Class
