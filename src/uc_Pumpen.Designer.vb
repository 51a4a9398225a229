<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_Pumpen
    Inherits uc_detail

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_Pumpen))
        Me.TblPumpenBindingSource = New MonoBindingSource(Me.components)
        Me.TblPumpenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.btnHistory = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.dgvPumpen = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbAllgemein = New System.Windows.Forms.GroupBox
        Me.lblPumpeLiefBis = New System.Windows.Forms.Label
        Me.dtpEndeDatum = New System.Windows.Forms.DateTimePicker
        Me.lblBeginnPumpe = New System.Windows.Forms.Label
        Me.dtpBeginnDatum = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pmpBemerkungTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbGenehmigung = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.pmpBolusOrgTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label8 = New System.Windows.Forms.Label
        Me.pmpLaufrateOrgTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.pmpUserGenehmigtDatumTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.pmpSperrzeitOrgTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.pmpUserGenehmigtTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label12 = New System.Windows.Forms.Label
        Me.pmpDosismlorgTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label13 = New System.Windows.Forms.Label
        Me.pmpDosis24horgTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbEinstellungen = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.pmpBolusTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label5 = New System.Windows.Forms.Label
        Me.pmpLaufrateTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.pmpUserChangeDateTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.pmpSperrzeitTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.pmpUserTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label4 = New System.Windows.Forms.Label
        Me.pmpDosismlTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblDosis24h = New System.Windows.Forms.Label
        Me.pmpDosis24hTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmdd_mgrid = New System.Windows.Forms.Label
        Me.pmp_mgridComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.TblMedikamentengruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblmddGeneric = New System.Windows.Forms.Label
        Me.pmpGenericTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmddMedikament = New System.Windows.Forms.Label
        Me.pmpNameTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbdgvPumpen = New System.Windows.Forms.GroupBox
        Me.cbIstHauptmedikament = New System.Windows.Forms.CheckBox
        CType(Me.TblPumpenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPumpenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblPumpenBindingNavigator.SuspendLayout()
        CType(Me.dgvPumpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAllgemein.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbGenehmigung.SuspendLayout()
        Me.gbEinstellungen.SuspendLayout()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbdgvPumpen.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblPumpenBindingSource
        '
        Me.TblPumpenBindingSource.DataSource = GetType(dradedor.tblPumpen)
        '
        'TblPumpenBindingNavigator
        '
        Me.TblPumpenBindingNavigator.AddNewItem = Nothing
        Me.TblPumpenBindingNavigator.AutoSize = False
        Me.TblPumpenBindingNavigator.BindingSource = Me.TblPumpenBindingSource
        Me.TblPumpenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblPumpenBindingNavigator.DeleteItem = Nothing
        Me.TblPumpenBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblPumpenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.btnHistory, Me.ToolStripButtonPrint})
        Me.TblPumpenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblPumpenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblPumpenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblPumpenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblPumpenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblPumpenBindingNavigator.Name = "TblPumpenBindingNavigator"
        Me.TblPumpenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblPumpenBindingNavigator.Size = New System.Drawing.Size(942, 25)
        Me.TblPumpenBindingNavigator.TabIndex = 0
        Me.TblPumpenBindingNavigator.Text = "BindingNavigator1"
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
        'btnHistory
        '
        Me.btnHistory.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnHistory.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.btnHistory.ForeColor = System.Drawing.Color.Black
        Me.btnHistory.Image = My.Resources.Resources.document_lock
        Me.btnHistory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHistory.Name = "btnHistory"
        Me.btnHistory.Size = New System.Drawing.Size(107, 22)
        Me.btnHistory.Text = "Medikationsverlauf"
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.Printer
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPrint.Text = "Drucken"
        '
        'dgvPumpen
        '
        Me.dgvPumpen.AutoGenerateColumns = False
        Me.dgvPumpen.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvPumpen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPumpen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn17})
        Me.dgvPumpen.DataSource = Me.TblPumpenBindingSource
        Me.dgvPumpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPumpen.GridColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dgvPumpen.Location = New System.Drawing.Point(3, 15)
        Me.dgvPumpen.Name = "dgvPumpen"
        Me.dgvPumpen.Size = New System.Drawing.Size(930, 289)
        Me.dgvPumpen.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "pmpName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Medikament"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "pmpGeneric"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Generikum"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "pmpuser"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Mitarbeiter"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 160
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "pmpuserChangeDate"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Datum geändert"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "pmpuserGenehmigt"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Genehmigt von"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 160
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "pmpGenehmigtDatum"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Genehmigt am"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'gbAllgemein
        '
        Me.gbAllgemein.Controls.Add(Me.cbIstHauptmedikament)
        Me.gbAllgemein.Controls.Add(Me.lblPumpeLiefBis)
        Me.gbAllgemein.Controls.Add(Me.dtpEndeDatum)
        Me.gbAllgemein.Controls.Add(Me.lblBeginnPumpe)
        Me.gbAllgemein.Controls.Add(Me.dtpBeginnDatum)
        Me.gbAllgemein.Controls.Add(Me.GroupBox1)
        Me.gbAllgemein.Controls.Add(Me.gbGenehmigung)
        Me.gbAllgemein.Controls.Add(Me.gbEinstellungen)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_mgrid)
        Me.gbAllgemein.Controls.Add(Me.pmp_mgridComboBox)
        Me.gbAllgemein.Controls.Add(Me.lblmddGeneric)
        Me.gbAllgemein.Controls.Add(Me.pmpGenericTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblmddMedikament)
        Me.gbAllgemein.Controls.Add(Me.pmpNameTextBox)
        Me.gbAllgemein.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAllgemein.ForeColor = System.Drawing.Color.Black
        Me.gbAllgemein.Location = New System.Drawing.Point(3, 25)
        Me.gbAllgemein.Name = "gbAllgemein"
        Me.gbAllgemein.Size = New System.Drawing.Size(936, 286)
        Me.gbAllgemein.TabIndex = 5
        Me.gbAllgemein.TabStop = False
        Me.gbAllgemein.Text = "Medikation"
        '
        'lblPumpeLiefBis
        '
        Me.lblPumpeLiefBis.AutoSize = True
        Me.lblPumpeLiefBis.Location = New System.Drawing.Point(303, 39)
        Me.lblPumpeLiefBis.Name = "lblPumpeLiefBis"
        Me.lblPumpeLiefBis.Size = New System.Drawing.Size(65, 12)
        Me.lblPumpeLiefBis.TabIndex = 17
        Me.lblPumpeLiefBis.Text = "Pumpe lief bis:"
        '
        'dtpEndeDatum
        '
        Me.dtpEndeDatum.Checked = False
        Me.dtpEndeDatum.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.dtpEndeDatum.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPumpenBindingSource, "pmpEndeDatum", True))
        Me.dtpEndeDatum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEndeDatum.Location = New System.Drawing.Point(378, 37)
        Me.dtpEndeDatum.Name = "dtpEndeDatum"
        Me.dtpEndeDatum.ShowCheckBox = True
        Me.dtpEndeDatum.Size = New System.Drawing.Size(200, 18)
        Me.dtpEndeDatum.TabIndex = 16
        '
        'lblBeginnPumpe
        '
        Me.lblBeginnPumpe.AutoSize = True
        Me.lblBeginnPumpe.Location = New System.Drawing.Point(303, 17)
        Me.lblBeginnPumpe.Name = "lblBeginnPumpe"
        Me.lblBeginnPumpe.Size = New System.Drawing.Size(63, 12)
        Me.lblBeginnPumpe.TabIndex = 15
        Me.lblBeginnPumpe.Text = "Pumpe lief ab:"
        '
        'dtpBeginnDatum
        '
        Me.dtpBeginnDatum.Checked = False
        Me.dtpBeginnDatum.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.dtpBeginnDatum.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPumpenBindingSource, "pmpBeginnDatum", True))
        Me.dtpBeginnDatum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBeginnDatum.Location = New System.Drawing.Point(378, 15)
        Me.dtpBeginnDatum.Name = "dtpBeginnDatum"
        Me.dtpBeginnDatum.ShowCheckBox = True
        Me.dtpBeginnDatum.Size = New System.Drawing.Size(200, 18)
        Me.dtpBeginnDatum.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pmpBemerkungTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(584, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 182)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bemerkung"
        '
        'pmpBemerkungTextBox
        '
        Me.pmpBemerkungTextBox.BackColor = System.Drawing.Color.White
        Me.pmpBemerkungTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpBemerkungTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpBemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpBemerkung", True))
        Me.pmpBemerkungTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmpBemerkungTextBox.DotBorderDepth = 4
        Me.pmpBemerkungTextBox.DotBorderGap = 5
        Me.pmpBemerkungTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpBemerkungTextBox.ExtendedState = True
        Me.pmpBemerkungTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpBemerkungTextBox.Location = New System.Drawing.Point(3, 14)
        Me.pmpBemerkungTextBox.Multiline = True
        Me.pmpBemerkungTextBox.Name = "pmpBemerkungTextBox"
        Me.pmpBemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.pmpBemerkungTextBox.ShowBorderAlways = True
        Me.pmpBemerkungTextBox.Size = New System.Drawing.Size(340, 165)
        Me.pmpBemerkungTextBox.TabIndex = 8
        Me.pmpBemerkungTextBox.UseEnhancedPasswordChar = False
        '
        'gbGenehmigung
        '
        Me.gbGenehmigung.Controls.Add(Me.Label7)
        Me.gbGenehmigung.Controls.Add(Me.pmpBolusOrgTextBox)
        Me.gbGenehmigung.Controls.Add(Me.Label8)
        Me.gbGenehmigung.Controls.Add(Me.pmpLaufrateOrgTextBox)
        Me.gbGenehmigung.Controls.Add(Me.pmpUserGenehmigtDatumTextBox)
        Me.gbGenehmigung.Controls.Add(Me.pmpSperrzeitOrgTextBox)
        Me.gbGenehmigung.Controls.Add(Me.Label9)
        Me.gbGenehmigung.Controls.Add(Me.Label10)
        Me.gbGenehmigung.Controls.Add(Me.Label11)
        Me.gbGenehmigung.Controls.Add(Me.pmpUserGenehmigtTextBox)
        Me.gbGenehmigung.Controls.Add(Me.Label12)
        Me.gbGenehmigung.Controls.Add(Me.pmpDosismlorgTextBox)
        Me.gbGenehmigung.Controls.Add(Me.Label13)
        Me.gbGenehmigung.Controls.Add(Me.pmpDosis24horgTextBox)
        Me.gbGenehmigung.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGenehmigung.ForeColor = System.Drawing.Color.Black
        Me.gbGenehmigung.Location = New System.Drawing.Point(297, 96)
        Me.gbGenehmigung.Name = "gbGenehmigung"
        Me.gbGenehmigung.Size = New System.Drawing.Size(281, 182)
        Me.gbGenehmigung.TabIndex = 12
        Me.gbGenehmigung.TabStop = False
        Me.gbGenehmigung.Text = "letzte genehmigte Einstellung"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 12)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Bolus:"
        '
        'pmpBolusOrgTextBox
        '
        Me.pmpBolusOrgTextBox.BackColor = System.Drawing.Color.White
        Me.pmpBolusOrgTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpBolusOrgTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpBolusOrgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpBolusorg", True))
        Me.pmpBolusOrgTextBox.DotBorderDepth = 4
        Me.pmpBolusOrgTextBox.DotBorderGap = 5
        Me.pmpBolusOrgTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpBolusOrgTextBox.ExtendedState = True
        Me.pmpBolusOrgTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpBolusOrgTextBox.Location = New System.Drawing.Point(81, 83)
        Me.pmpBolusOrgTextBox.Name = "pmpBolusOrgTextBox"
        Me.pmpBolusOrgTextBox.ReadOnly = True
        Me.pmpBolusOrgTextBox.ShowBorderAlways = True
        Me.pmpBolusOrgTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpBolusOrgTextBox.TabIndex = 23
        Me.pmpBolusOrgTextBox.TabStop = False
        Me.pmpBolusOrgTextBox.UseEnhancedPasswordChar = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 12)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Laufrate:"
        '
        'pmpLaufrateOrgTextBox
        '
        Me.pmpLaufrateOrgTextBox.BackColor = System.Drawing.Color.White
        Me.pmpLaufrateOrgTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpLaufrateOrgTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpLaufrateOrgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpLaufrateorg", True))
        Me.pmpLaufrateOrgTextBox.DotBorderDepth = 4
        Me.pmpLaufrateOrgTextBox.DotBorderGap = 5
        Me.pmpLaufrateOrgTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpLaufrateOrgTextBox.ExtendedState = True
        Me.pmpLaufrateOrgTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpLaufrateOrgTextBox.Location = New System.Drawing.Point(81, 60)
        Me.pmpLaufrateOrgTextBox.Name = "pmpLaufrateOrgTextBox"
        Me.pmpLaufrateOrgTextBox.ReadOnly = True
        Me.pmpLaufrateOrgTextBox.ShowBorderAlways = True
        Me.pmpLaufrateOrgTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpLaufrateOrgTextBox.TabIndex = 21
        Me.pmpLaufrateOrgTextBox.TabStop = False
        Me.pmpLaufrateOrgTextBox.UseEnhancedPasswordChar = False
        '
        'pmpUserGenehmigtDatumTextBox
        '
        Me.pmpUserGenehmigtDatumTextBox.BackColor = System.Drawing.Color.White
        Me.pmpUserGenehmigtDatumTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpUserGenehmigtDatumTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpUserGenehmigtDatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpGenehmigtDatum", True))
        Me.pmpUserGenehmigtDatumTextBox.DotBorderDepth = 4
        Me.pmpUserGenehmigtDatumTextBox.DotBorderGap = 5
        Me.pmpUserGenehmigtDatumTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpUserGenehmigtDatumTextBox.ExtendedState = True
        Me.pmpUserGenehmigtDatumTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpUserGenehmigtDatumTextBox.Location = New System.Drawing.Point(81, 152)
        Me.pmpUserGenehmigtDatumTextBox.Name = "pmpUserGenehmigtDatumTextBox"
        Me.pmpUserGenehmigtDatumTextBox.ReadOnly = True
        Me.pmpUserGenehmigtDatumTextBox.ShowBorderAlways = True
        Me.pmpUserGenehmigtDatumTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpUserGenehmigtDatumTextBox.TabIndex = 20
        Me.pmpUserGenehmigtDatumTextBox.TabStop = False
        Me.pmpUserGenehmigtDatumTextBox.UseEnhancedPasswordChar = False
        '
        'pmpSperrzeitOrgTextBox
        '
        Me.pmpSperrzeitOrgTextBox.BackColor = System.Drawing.Color.White
        Me.pmpSperrzeitOrgTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpSperrzeitOrgTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpSperrzeitOrgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpSperrzeitorg", True))
        Me.pmpSperrzeitOrgTextBox.DotBorderDepth = 4
        Me.pmpSperrzeitOrgTextBox.DotBorderGap = 5
        Me.pmpSperrzeitOrgTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpSperrzeitOrgTextBox.ExtendedState = True
        Me.pmpSperrzeitOrgTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpSperrzeitOrgTextBox.Location = New System.Drawing.Point(81, 106)
        Me.pmpSperrzeitOrgTextBox.Name = "pmpSperrzeitOrgTextBox"
        Me.pmpSperrzeitOrgTextBox.ReadOnly = True
        Me.pmpSperrzeitOrgTextBox.ShowBorderAlways = True
        Me.pmpSperrzeitOrgTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpSperrzeitOrgTextBox.TabIndex = 15
        Me.pmpSperrzeitOrgTextBox.TabStop = False
        Me.pmpSperrzeitOrgTextBox.UseEnhancedPasswordChar = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 12)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Sperrzeit:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 12)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Genehmigt am:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 12)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Genehmigt von:"
        '
        'pmpUserGenehmigtTextBox
        '
        Me.pmpUserGenehmigtTextBox.BackColor = System.Drawing.Color.White
        Me.pmpUserGenehmigtTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpUserGenehmigtTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpUserGenehmigtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpuserGenehmigt", True))
        Me.pmpUserGenehmigtTextBox.DotBorderDepth = 4
        Me.pmpUserGenehmigtTextBox.DotBorderGap = 5
        Me.pmpUserGenehmigtTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpUserGenehmigtTextBox.ExtendedState = True
        Me.pmpUserGenehmigtTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpUserGenehmigtTextBox.Location = New System.Drawing.Point(81, 129)
        Me.pmpUserGenehmigtTextBox.Name = "pmpUserGenehmigtTextBox"
        Me.pmpUserGenehmigtTextBox.ReadOnly = True
        Me.pmpUserGenehmigtTextBox.ShowBorderAlways = True
        Me.pmpUserGenehmigtTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpUserGenehmigtTextBox.TabIndex = 14
        Me.pmpUserGenehmigtTextBox.TabStop = False
        Me.pmpUserGenehmigtTextBox.UseEnhancedPasswordChar = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 12)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Dosis ml:"
        '
        'pmpDosismlorgTextBox
        '
        Me.pmpDosismlorgTextBox.BackColor = System.Drawing.Color.White
        Me.pmpDosismlorgTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpDosismlorgTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpDosismlorgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpDosismlorg", True))
        Me.pmpDosismlorgTextBox.DotBorderDepth = 4
        Me.pmpDosismlorgTextBox.DotBorderGap = 5
        Me.pmpDosismlorgTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpDosismlorgTextBox.ExtendedState = True
        Me.pmpDosismlorgTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpDosismlorgTextBox.Location = New System.Drawing.Point(81, 37)
        Me.pmpDosismlorgTextBox.Name = "pmpDosismlorgTextBox"
        Me.pmpDosismlorgTextBox.ReadOnly = True
        Me.pmpDosismlorgTextBox.ShowBorderAlways = True
        Me.pmpDosismlorgTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpDosismlorgTextBox.TabIndex = 7
        Me.pmpDosismlorgTextBox.TabStop = False
        Me.pmpDosismlorgTextBox.UseEnhancedPasswordChar = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 12)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Dosis 24h:"
        '
        'pmpDosis24horgTextBox
        '
        Me.pmpDosis24horgTextBox.BackColor = System.Drawing.Color.White
        Me.pmpDosis24horgTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpDosis24horgTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpDosis24horgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpDosis24horg", True))
        Me.pmpDosis24horgTextBox.DotBorderDepth = 4
        Me.pmpDosis24horgTextBox.DotBorderGap = 5
        Me.pmpDosis24horgTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpDosis24horgTextBox.ExtendedState = True
        Me.pmpDosis24horgTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpDosis24horgTextBox.Location = New System.Drawing.Point(81, 14)
        Me.pmpDosis24horgTextBox.Name = "pmpDosis24horgTextBox"
        Me.pmpDosis24horgTextBox.ReadOnly = True
        Me.pmpDosis24horgTextBox.ShowBorderAlways = True
        Me.pmpDosis24horgTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpDosis24horgTextBox.TabIndex = 6
        Me.pmpDosis24horgTextBox.TabStop = False
        Me.pmpDosis24horgTextBox.UseEnhancedPasswordChar = False
        '
        'gbEinstellungen
        '
        Me.gbEinstellungen.Controls.Add(Me.Label6)
        Me.gbEinstellungen.Controls.Add(Me.pmpBolusTextBox)
        Me.gbEinstellungen.Controls.Add(Me.Label5)
        Me.gbEinstellungen.Controls.Add(Me.pmpLaufrateTextBox)
        Me.gbEinstellungen.Controls.Add(Me.pmpUserChangeDateTextBox)
        Me.gbEinstellungen.Controls.Add(Me.pmpSperrzeitTextBox)
        Me.gbEinstellungen.Controls.Add(Me.Label1)
        Me.gbEinstellungen.Controls.Add(Me.Label2)
        Me.gbEinstellungen.Controls.Add(Me.Label3)
        Me.gbEinstellungen.Controls.Add(Me.pmpUserTextBox)
        Me.gbEinstellungen.Controls.Add(Me.Label4)
        Me.gbEinstellungen.Controls.Add(Me.pmpDosismlTextBox)
        Me.gbEinstellungen.Controls.Add(Me.lblDosis24h)
        Me.gbEinstellungen.Controls.Add(Me.pmpDosis24hTextBox)
        Me.gbEinstellungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEinstellungen.ForeColor = System.Drawing.Color.Black
        Me.gbEinstellungen.Location = New System.Drawing.Point(9, 96)
        Me.gbEinstellungen.Name = "gbEinstellungen"
        Me.gbEinstellungen.Size = New System.Drawing.Size(282, 182)
        Me.gbEinstellungen.TabIndex = 6
        Me.gbEinstellungen.TabStop = False
        Me.gbEinstellungen.Text = "aktuelle Einstellung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 12)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Bolus:"
        '
        'pmpBolusTextBox
        '
        Me.pmpBolusTextBox.BackColor = System.Drawing.Color.White
        Me.pmpBolusTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpBolusTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpBolusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpBolus", True))
        Me.pmpBolusTextBox.DotBorderDepth = 4
        Me.pmpBolusTextBox.DotBorderGap = 5
        Me.pmpBolusTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpBolusTextBox.ExtendedState = True
        Me.pmpBolusTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpBolusTextBox.Location = New System.Drawing.Point(81, 83)
        Me.pmpBolusTextBox.Name = "pmpBolusTextBox"
        Me.pmpBolusTextBox.ShowBorderAlways = True
        Me.pmpBolusTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpBolusTextBox.TabIndex = 6
        Me.pmpBolusTextBox.UseEnhancedPasswordChar = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 12)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Laufrate:"
        '
        'pmpLaufrateTextBox
        '
        Me.pmpLaufrateTextBox.BackColor = System.Drawing.Color.White
        Me.pmpLaufrateTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpLaufrateTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpLaufrateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpLaufrate", True))
        Me.pmpLaufrateTextBox.DotBorderDepth = 4
        Me.pmpLaufrateTextBox.DotBorderGap = 5
        Me.pmpLaufrateTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpLaufrateTextBox.ExtendedState = True
        Me.pmpLaufrateTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpLaufrateTextBox.Location = New System.Drawing.Point(81, 60)
        Me.pmpLaufrateTextBox.Name = "pmpLaufrateTextBox"
        Me.pmpLaufrateTextBox.ShowBorderAlways = True
        Me.pmpLaufrateTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpLaufrateTextBox.TabIndex = 5
        Me.pmpLaufrateTextBox.UseEnhancedPasswordChar = False
        '
        'pmpUserChangeDateTextBox
        '
        Me.pmpUserChangeDateTextBox.BackColor = System.Drawing.Color.White
        Me.pmpUserChangeDateTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpUserChangeDateTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpUserChangeDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpuserChangeDate", True))
        Me.pmpUserChangeDateTextBox.DotBorderDepth = 4
        Me.pmpUserChangeDateTextBox.DotBorderGap = 5
        Me.pmpUserChangeDateTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpUserChangeDateTextBox.ExtendedState = True
        Me.pmpUserChangeDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpUserChangeDateTextBox.Location = New System.Drawing.Point(81, 152)
        Me.pmpUserChangeDateTextBox.Name = "pmpUserChangeDateTextBox"
        Me.pmpUserChangeDateTextBox.ReadOnly = True
        Me.pmpUserChangeDateTextBox.ShowBorderAlways = True
        Me.pmpUserChangeDateTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpUserChangeDateTextBox.TabIndex = 20
        Me.pmpUserChangeDateTextBox.TabStop = False
        Me.pmpUserChangeDateTextBox.UseEnhancedPasswordChar = False
        '
        'pmpSperrzeitTextBox
        '
        Me.pmpSperrzeitTextBox.BackColor = System.Drawing.Color.White
        Me.pmpSperrzeitTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpSperrzeitTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpSperrzeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpSperrzeit", True))
        Me.pmpSperrzeitTextBox.DotBorderDepth = 4
        Me.pmpSperrzeitTextBox.DotBorderGap = 5
        Me.pmpSperrzeitTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpSperrzeitTextBox.ExtendedState = True
        Me.pmpSperrzeitTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpSperrzeitTextBox.Location = New System.Drawing.Point(81, 106)
        Me.pmpSperrzeitTextBox.Name = "pmpSperrzeitTextBox"
        Me.pmpSperrzeitTextBox.ShowBorderAlways = True
        Me.pmpSperrzeitTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpSperrzeitTextBox.TabIndex = 7
        Me.pmpSperrzeitTextBox.UseEnhancedPasswordChar = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 12)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Sperrzeit:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 12)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Geändert am:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Mitarbeiter:"
        '
        'pmpUserTextBox
        '
        Me.pmpUserTextBox.BackColor = System.Drawing.Color.White
        Me.pmpUserTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpUserTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpuser", True))
        Me.pmpUserTextBox.DotBorderDepth = 4
        Me.pmpUserTextBox.DotBorderGap = 5
        Me.pmpUserTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpUserTextBox.ExtendedState = True
        Me.pmpUserTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpUserTextBox.Location = New System.Drawing.Point(81, 129)
        Me.pmpUserTextBox.Name = "pmpUserTextBox"
        Me.pmpUserTextBox.ReadOnly = True
        Me.pmpUserTextBox.ShowBorderAlways = True
        Me.pmpUserTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpUserTextBox.TabIndex = 14
        Me.pmpUserTextBox.TabStop = False
        Me.pmpUserTextBox.UseEnhancedPasswordChar = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Dosis ml:"
        '
        'pmpDosismlTextBox
        '
        Me.pmpDosismlTextBox.BackColor = System.Drawing.Color.White
        Me.pmpDosismlTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpDosismlTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpDosismlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpDosisml", True))
        Me.pmpDosismlTextBox.DotBorderDepth = 4
        Me.pmpDosismlTextBox.DotBorderGap = 5
        Me.pmpDosismlTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpDosismlTextBox.ExtendedState = True
        Me.pmpDosismlTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpDosismlTextBox.Location = New System.Drawing.Point(81, 37)
        Me.pmpDosismlTextBox.Name = "pmpDosismlTextBox"
        Me.pmpDosismlTextBox.ShowBorderAlways = True
        Me.pmpDosismlTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpDosismlTextBox.TabIndex = 4
        Me.pmpDosismlTextBox.UseEnhancedPasswordChar = False
        '
        'lblDosis24h
        '
        Me.lblDosis24h.AutoSize = True
        Me.lblDosis24h.Location = New System.Drawing.Point(9, 18)
        Me.lblDosis24h.Name = "lblDosis24h"
        Me.lblDosis24h.Size = New System.Drawing.Size(49, 12)
        Me.lblDosis24h.TabIndex = 7
        Me.lblDosis24h.Text = "Dosis 24h:"
        '
        'pmpDosis24hTextBox
        '
        Me.pmpDosis24hTextBox.BackColor = System.Drawing.Color.White
        Me.pmpDosis24hTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpDosis24hTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpDosis24hTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpDosis24h", True))
        Me.pmpDosis24hTextBox.DotBorderDepth = 4
        Me.pmpDosis24hTextBox.DotBorderGap = 5
        Me.pmpDosis24hTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpDosis24hTextBox.ExtendedState = True
        Me.pmpDosis24hTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpDosis24hTextBox.Location = New System.Drawing.Point(81, 14)
        Me.pmpDosis24hTextBox.Name = "pmpDosis24hTextBox"
        Me.pmpDosis24hTextBox.ShowBorderAlways = True
        Me.pmpDosis24hTextBox.Size = New System.Drawing.Size(180, 18)
        Me.pmpDosis24hTextBox.TabIndex = 3
        Me.pmpDosis24hTextBox.UseEnhancedPasswordChar = False
        '
        'lblmdd_mgrid
        '
        Me.lblmdd_mgrid.AutoSize = True
        Me.lblmdd_mgrid.Location = New System.Drawing.Point(6, 63)
        Me.lblmdd_mgrid.Name = "lblmdd_mgrid"
        Me.lblmdd_mgrid.Size = New System.Drawing.Size(61, 12)
        Me.lblmdd_mgrid.TabIndex = 11
        Me.lblmdd_mgrid.Text = "Med.-gruppe:"
        '
        'pmp_mgridComboBox
        '
        Me.pmp_mgridComboBox.AlphaBlendFactorForControlPainting = CType(100, Long)
        Me.pmp_mgridComboBox.AlphaBlendFactorForDropDownPressedColor = CType(70, Long)
        Me.pmp_mgridComboBox.AlphaBlendFactorForItemSelectionColor = CType(70, Long)
        Me.pmp_mgridComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Long)
        Me.pmp_mgridComboBox.AutoComplete = True
        Me.pmp_mgridComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.pmp_mgridComboBox.AutoCompleteIsCaseSensitive = True
        Me.pmp_mgridComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.pmp_mgridComboBox.BackColor = System.Drawing.Color.White
        Me.pmp_mgridComboBox.BusyIndicatorText = "Processing..."
        Me.pmp_mgridComboBox.ColumnsToDisplay = Nothing
        Me.pmp_mgridComboBox.ColumnWidths = Nothing
        Me.pmp_mgridComboBox.ComboBoxIsReadOnly = False
        Me.pmp_mgridComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.pmp_mgridComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.pmp_mgridComboBox.CustomComparerImplementor = Nothing
        Me.pmp_mgridComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmp_mgridComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.pmp_mgridComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmp_mgridComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblPumpenBindingSource, "tblMedikamentengruppe", True))
        Me.pmp_mgridComboBox.DataMember = Nothing
        Me.pmp_mgridComboBox.DataSource = Me.TblMedikamentengruppeBindingSource
        Me.pmp_mgridComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.pmp_mgridComboBox.DesiredFilterColumn = 0
        Me.pmp_mgridComboBox.DisplayMember = "mgrName"
        Me.pmp_mgridComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.pmp_mgridComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.pmp_mgridComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.pmp_mgridComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.Automatic
        Me.pmp_mgridComboBox.DropStyleIsMultiColumn = False
        Me.pmp_mgridComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.pmp_mgridComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.pmp_mgridComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.pmp_mgridComboBox.FilteringIsON = False
        Me.pmp_mgridComboBox.ForeColor = System.Drawing.Color.Black
        Me.pmp_mgridComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.pmp_mgridComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.pmp_mgridComboBox.HeadersToDisplay = Nothing
        Me.pmp_mgridComboBox.KeepBindingContextInSyncWithParent = False
        Me.pmp_mgridComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.pmp_mgridComboBox.Location = New System.Drawing.Point(78, 59)
        Me.pmp_mgridComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = CType(20, Short)
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Icon
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = CType(20, Short)
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.pmp_mgridComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.pmp_mgridComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.pmp_mgridComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pmp_mgridComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.pmp_mgridComboBox.MultiColumnDropListGridLines = True
        Me.pmp_mgridComboBox.MultiColumnDropListHoverSelection = False
        Me.pmp_mgridComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.Blend
        Me.pmp_mgridComboBox.MultiColumnDropListWindowIsResizable = True
        Me.pmp_mgridComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.pmp_mgridComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.pmp_mgridComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = Nothing
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.pmp_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.pmp_mgridComboBox.Name = "pmp_mgridComboBox"
        Me.pmp_mgridComboBox.SelectedIndexFromDropList = -1
        Me.pmp_mgridComboBox.ShowBorderAlways = True
        Me.pmp_mgridComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.pmp_mgridComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.pmp_mgridComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.pmp_mgridComboBox.Size = New System.Drawing.Size(213, 19)
        Me.pmp_mgridComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.pmp_mgridComboBox.TabIndex = 2
        Me.pmp_mgridComboBox.TableToLoad = Nothing
        Me.pmp_mgridComboBox.ValueMember = "mgrid"
        '
        'TblMedikamentengruppeBindingSource
        '
        Me.TblMedikamentengruppeBindingSource.DataSource = GetType(dradedor.tblMedikamentengruppe)
        '
        'lblmddGeneric
        '
        Me.lblmddGeneric.AutoSize = True
        Me.lblmddGeneric.Location = New System.Drawing.Point(7, 40)
        Me.lblmddGeneric.Name = "lblmddGeneric"
        Me.lblmddGeneric.Size = New System.Drawing.Size(53, 12)
        Me.lblmddGeneric.TabIndex = 5
        Me.lblmddGeneric.Text = "Generikum:"
        '
        'pmpGenericTextBox
        '
        Me.pmpGenericTextBox.BackColor = System.Drawing.Color.White
        Me.pmpGenericTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpGenericTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpGenericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpGeneric", True))
        Me.pmpGenericTextBox.DotBorderDepth = 4
        Me.pmpGenericTextBox.DotBorderGap = 5
        Me.pmpGenericTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpGenericTextBox.ExtendedState = True
        Me.pmpGenericTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpGenericTextBox.Location = New System.Drawing.Point(78, 37)
        Me.pmpGenericTextBox.Name = "pmpGenericTextBox"
        Me.pmpGenericTextBox.ShowBorderAlways = True
        Me.pmpGenericTextBox.Size = New System.Drawing.Size(213, 18)
        Me.pmpGenericTextBox.TabIndex = 1
        Me.pmpGenericTextBox.UseEnhancedPasswordChar = False
        '
        'lblmddMedikament
        '
        Me.lblmddMedikament.AutoSize = True
        Me.lblmddMedikament.Location = New System.Drawing.Point(6, 18)
        Me.lblmddMedikament.Name = "lblmddMedikament"
        Me.lblmddMedikament.Size = New System.Drawing.Size(60, 12)
        Me.lblmddMedikament.TabIndex = 2
        Me.lblmddMedikament.Text = "Medikament:"
        '
        'pmpNameTextBox
        '
        Me.pmpNameTextBox.BackColor = System.Drawing.Color.White
        Me.pmpNameTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pmpNameTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pmpNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPumpenBindingSource, "pmpName", True))
        Me.pmpNameTextBox.DotBorderDepth = 4
        Me.pmpNameTextBox.DotBorderGap = 5
        Me.pmpNameTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.pmpNameTextBox.ExtendedState = True
        Me.pmpNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.pmpNameTextBox.Location = New System.Drawing.Point(78, 14)
        Me.pmpNameTextBox.Name = "pmpNameTextBox"
        Me.pmpNameTextBox.ShowBorderAlways = True
        Me.pmpNameTextBox.Size = New System.Drawing.Size(213, 18)
        Me.pmpNameTextBox.TabIndex = 0
        Me.pmpNameTextBox.UseEnhancedPasswordChar = False
        '
        'gbdgvPumpen
        '
        Me.gbdgvPumpen.Controls.Add(Me.dgvPumpen)
        Me.gbdgvPumpen.ForeColor = System.Drawing.Color.White
        Me.gbdgvPumpen.Location = New System.Drawing.Point(3, 309)
        Me.gbdgvPumpen.Name = "gbdgvPumpen"
        Me.gbdgvPumpen.Size = New System.Drawing.Size(936, 307)
        Me.gbdgvPumpen.TabIndex = 6
        Me.gbdgvPumpen.TabStop = False
        Me.gbdgvPumpen.Text = "Medikamentenliste"
        '
        'cbIstHauptmedikament
        '
        Me.cbIstHauptmedikament.AutoSize = True
        Me.cbIstHauptmedikament.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblPumpenBindingSource, "pmpIstHauptmedikament", True))
        Me.cbIstHauptmedikament.Location = New System.Drawing.Point(380, 59)
        Me.cbIstHauptmedikament.Name = "cbIstHauptmedikament"
        Me.cbIstHauptmedikament.Size = New System.Drawing.Size(130, 16)
        Me.cbIstHauptmedikament.TabIndex = 18
        Me.cbIstHauptmedikament.Text = "Ist das Hauptmedikament"
        Me.cbIstHauptmedikament.UseVisualStyleBackColor = True
        '
        'uc_Pumpen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.gbdgvPumpen)
        Me.Controls.Add(Me.gbAllgemein)
        Me.Controls.Add(Me.TblPumpenBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!)
        Me.ForeColor = System.Drawing.Color.White
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "uc_Pumpen"
        Me.Size = New System.Drawing.Size(942, 622)
        CType(Me.TblPumpenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPumpenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblPumpenBindingNavigator.ResumeLayout(False)
        Me.TblPumpenBindingNavigator.PerformLayout()
        CType(Me.dgvPumpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAllgemein.ResumeLayout(False)
        Me.gbAllgemein.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbGenehmigung.ResumeLayout(False)
        Me.gbGenehmigung.PerformLayout()
        Me.gbEinstellungen.ResumeLayout(False)
        Me.gbEinstellungen.PerformLayout()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbdgvPumpen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblPumpenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPumpenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents dgvPumpen As System.Windows.Forms.DataGridView
    Friend WithEvents gbAllgemein As System.Windows.Forms.GroupBox
    Friend WithEvents lblmdd_mgrid As System.Windows.Forms.Label
    Friend WithEvents pmp_mgridComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblmddGeneric As System.Windows.Forms.Label
    Friend WithEvents pmpGenericTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblmddMedikament As System.Windows.Forms.Label
    Friend WithEvents pmpNameTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbEinstellungen As System.Windows.Forms.GroupBox
    Friend WithEvents pmpUserChangeDateTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents pmpSperrzeitTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pmpUserTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pmpDosismlTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblDosis24h As System.Windows.Forms.Label
    Friend WithEvents pmpDosis24hTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pmpLaufrateTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pmpBolusTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbGenehmigung As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pmpBolusOrgTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pmpLaufrateOrgTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents pmpUserGenehmigtDatumTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents pmpSperrzeitOrgTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pmpUserGenehmigtTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pmpDosismlorgTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pmpDosis24horgTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbdgvPumpen As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pmpBemerkungTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents btnHistory As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblMedikamentengruppeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblBeginnPumpe As System.Windows.Forms.Label
    Friend WithEvents dtpBeginnDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPumpeLiefBis As System.Windows.Forms.Label
    Friend WithEvents dtpEndeDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbIstHauptmedikament As System.Windows.Forms.CheckBox

End Class
