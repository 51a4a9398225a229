<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_Bedarfsmedikation
    Inherits dradedor.uc_detail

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_Bedarfsmedikation))
        Me.TblBedarfsMedikationenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblBedarfsMedikationenBindingSource = New MonoBindingSource(Me.components)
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
        Me.dgvBedarf = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdbGeneric = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdbBerechneteAnzahlCoumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdbDosisOrg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdbIntervallOrg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbDgvDauerMedikation = New System.Windows.Forms.GroupBox
        Me.gbAllgemein = New System.Windows.Forms.GroupBox
        Me.cbAuswahlMedikament = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.TblRoteListeLightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.btnRoteListe = New System.Windows.Forms.Button
        Me.lblRoteListe = New System.Windows.Forms.Label
        Me.btnApplikation = New System.Windows.Forms.Button
        Me.btnIndikation = New System.Windows.Forms.Button
        Me.lblmdd_mgrid = New System.Windows.Forms.Label
        Me.mdb_mgridComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.TblMedikamentengruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblmdd_appID = New System.Windows.Forms.Label
        Me.mdb_appidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.TblApplikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblmddGeneric = New System.Windows.Forms.Label
        Me.mdbGenericTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmdd_indID = New System.Windows.Forms.Label
        Me.lblmddMedikament = New System.Windows.Forms.Label
        Me.mdbNameTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.mdb_indidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.TblIndikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelEinheit1 = New System.Windows.Forms.Label
        Me.mdbAnzahlDarreichung = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.LabelEinheit2 = New System.Windows.Forms.Label
        Me.lblAnzahlDarreichung = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.mdbBerechneteAnzahl = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.mdbDarreichungsform = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblmdbIntervall = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.mdbIntervallOrgTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label5 = New System.Windows.Forms.Label
        Me.mdbDosisOrtTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.mdbIntervallTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.mdbUserChangeDateTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.mdbGenehmigtDatumTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.mdbuserGenehmigtTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label4 = New System.Windows.Forms.Label
        Me.mdbUserTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label7 = New System.Windows.Forms.Label
        Me.mdbDosisTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbBemerkung = New System.Windows.Forms.GroupBox
        Me.mdbBemerkungTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.TblRoteListeLightTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblRoteListeLightTableAdapter
        CType(Me.TblBedarfsMedikationenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblBedarfsMedikationenBindingNavigator.SuspendLayout()
        CType(Me.TblBedarfsMedikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBedarf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDgvDauerMedikation.SuspendLayout()
        Me.gbAllgemein.SuspendLayout()
        CType(Me.TblRoteListeLightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.gbBemerkung.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblBedarfsMedikationenBindingNavigator
        '
        Me.TblBedarfsMedikationenBindingNavigator.AddNewItem = Nothing
        Me.TblBedarfsMedikationenBindingNavigator.AutoSize = False
        Me.TblBedarfsMedikationenBindingNavigator.BindingSource = Me.TblBedarfsMedikationenBindingSource
        Me.TblBedarfsMedikationenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblBedarfsMedikationenBindingNavigator.DeleteItem = Nothing
        Me.TblBedarfsMedikationenBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblBedarfsMedikationenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.btnHistory, Me.ToolStripButtonPrint})
        Me.TblBedarfsMedikationenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblBedarfsMedikationenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblBedarfsMedikationenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblBedarfsMedikationenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblBedarfsMedikationenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblBedarfsMedikationenBindingNavigator.Name = "TblBedarfsMedikationenBindingNavigator"
        Me.TblBedarfsMedikationenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblBedarfsMedikationenBindingNavigator.Size = New System.Drawing.Size(941, 25)
        Me.TblBedarfsMedikationenBindingNavigator.TabIndex = 0
        Me.TblBedarfsMedikationenBindingNavigator.Text = "BindingNavigator1"
        '
        'TblBedarfsMedikationenBindingSource
        '
        Me.TblBedarfsMedikationenBindingSource.DataSource = GetType(dradedor.tblBedarfsMedikationen)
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
        'dgvBedarf
        '
        Me.dgvBedarf.AllowUserToAddRows = False
        Me.dgvBedarf.AllowUserToDeleteRows = False
        Me.dgvBedarf.AutoGenerateColumns = False
        Me.dgvBedarf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBedarf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.mdbGeneric, Me.mdbBerechneteAnzahlCoumn, Me.mdbDosisOrg, Me.DataGridViewTextBoxColumn5, Me.mdbIntervallOrg, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11})
        Me.dgvBedarf.DataSource = Me.TblBedarfsMedikationenBindingSource
        Me.dgvBedarf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBedarf.Location = New System.Drawing.Point(3, 14)
        Me.dgvBedarf.Name = "dgvBedarf"
        Me.dgvBedarf.RowHeadersVisible = False
        Me.dgvBedarf.Size = New System.Drawing.Size(933, 327)
        Me.dgvBedarf.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "mdbName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Medikament"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'mdbGeneric
        '
        Me.mdbGeneric.DataPropertyName = "mdbGeneric"
        Me.mdbGeneric.HeaderText = "Generikum"
        Me.mdbGeneric.Name = "mdbGeneric"
        Me.mdbGeneric.Width = 150
        '
        'mdbBerechneteAnzahlCoumn
        '
        Me.mdbBerechneteAnzahlCoumn.DataPropertyName = "mdbBerechneteAnzahl"
        Me.mdbBerechneteAnzahlCoumn.HeaderText = "Dosis"
        Me.mdbBerechneteAnzahlCoumn.Name = "mdbBerechneteAnzahlCoumn"
        Me.mdbBerechneteAnzahlCoumn.ReadOnly = True
        Me.mdbBerechneteAnzahlCoumn.Width = 74
        '
        'mdbDosisOrg
        '
        Me.mdbDosisOrg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.mdbDosisOrg.DataPropertyName = "mdbDosisOrg"
        Me.mdbDosisOrg.HeaderText = "Dosis gen."
        Me.mdbDosisOrg.Name = "mdbDosisOrg"
        Me.mdbDosisOrg.ReadOnly = True
        Me.mdbDosisOrg.Width = 74
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "mdbIntervall"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Intervall"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 64
        '
        'mdbIntervallOrg
        '
        Me.mdbIntervallOrg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.mdbIntervallOrg.DataPropertyName = "mdbIntervallOrg"
        Me.mdbIntervallOrg.HeaderText = "Int. gen."
        Me.mdbIntervallOrg.Name = "mdbIntervallOrg"
        Me.mdbIntervallOrg.Width = 64
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "mdbuser"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Mitarbeiter"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "mdbuserChangeDate"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Geändert am"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 83
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "mdbuserGenehmigt"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Genehmigt von"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "mdbGenehmigtDatum"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Genehmigt am"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 90
        '
        'gbDgvDauerMedikation
        '
        Me.gbDgvDauerMedikation.Controls.Add(Me.dgvBedarf)
        Me.gbDgvDauerMedikation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDgvDauerMedikation.ForeColor = System.Drawing.Color.White
        Me.gbDgvDauerMedikation.Location = New System.Drawing.Point(2, 229)
        Me.gbDgvDauerMedikation.Name = "gbDgvDauerMedikation"
        Me.gbDgvDauerMedikation.Size = New System.Drawing.Size(939, 344)
        Me.gbDgvDauerMedikation.TabIndex = 3
        Me.gbDgvDauerMedikation.TabStop = False
        Me.gbDgvDauerMedikation.Text = "Medikamentenliste"
        '
        'gbAllgemein
        '
        Me.gbAllgemein.Controls.Add(Me.cbAuswahlMedikament)
        Me.gbAllgemein.Controls.Add(Me.btnRoteListe)
        Me.gbAllgemein.Controls.Add(Me.lblRoteListe)
        Me.gbAllgemein.Controls.Add(Me.btnApplikation)
        Me.gbAllgemein.Controls.Add(Me.btnIndikation)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_mgrid)
        Me.gbAllgemein.Controls.Add(Me.mdb_mgridComboBox)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_appID)
        Me.gbAllgemein.Controls.Add(Me.mdb_appidComboBox)
        Me.gbAllgemein.Controls.Add(Me.lblmddGeneric)
        Me.gbAllgemein.Controls.Add(Me.mdbGenericTextBox)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_indID)
        Me.gbAllgemein.Controls.Add(Me.lblmddMedikament)
        Me.gbAllgemein.Controls.Add(Me.mdbNameTextBox)
        Me.gbAllgemein.Controls.Add(Me.mdb_indidComboBox)
        Me.gbAllgemein.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAllgemein.ForeColor = System.Drawing.Color.Black
        Me.gbAllgemein.Location = New System.Drawing.Point(4, 26)
        Me.gbAllgemein.Name = "gbAllgemein"
        Me.gbAllgemein.Size = New System.Drawing.Size(317, 196)
        Me.gbAllgemein.TabIndex = 0
        Me.gbAllgemein.TabStop = False
        Me.gbAllgemein.Text = "Medikament"
        '
        'cbAuswahlMedikament
        '
        Me.cbAuswahlMedikament.AlphaBlendFactorForControlPainting = 100
        Me.cbAuswahlMedikament.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbAuswahlMedikament.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbAuswahlMedikament.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbAuswahlMedikament.AnimateDropDownWindow = True
        Me.cbAuswahlMedikament.AutoComplete = True
        Me.cbAuswahlMedikament.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbAuswahlMedikament.AutoCompleteIsCaseSensitive = True
        Me.cbAuswahlMedikament.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbAuswahlMedikament.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAuswahlMedikament.AutoCompleteStyleForMultiColumnModeIsMultiColumn = True
        Me.cbAuswahlMedikament.BackColor = System.Drawing.Color.White
        Me.cbAuswahlMedikament.BusyIndicatorText = "Berabeite..."
        Me.cbAuswahlMedikament.ColumnsToDisplay = New String() {"rllid", "rllWirkstoffe", "rllStandardMedikament", "rllWirkstoffMenge"}
        Me.cbAuswahlMedikament.ColumnWidths = New Integer() {5, 200, 200, 100}
        Me.cbAuswahlMedikament.ComboBoxIsReadOnly = False
        Me.cbAuswahlMedikament.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbAuswahlMedikament.CustomComparerImplementor = Nothing
        Me.cbAuswahlMedikament.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbAuswahlMedikament.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbAuswahlMedikament.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbAuswahlMedikament.DataMember = Nothing
        Me.cbAuswahlMedikament.DataSource = Me.TblRoteListeLightBindingSource
        Me.cbAuswahlMedikament.DataSourceViewCustomSortingExpression = Nothing
        Me.cbAuswahlMedikament.DesiredFilterColumn = 1
        Me.cbAuswahlMedikament.DisplayMember = "rllStandardMedikament"
        Me.cbAuswahlMedikament.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbAuswahlMedikament.DrawTheControlBasedOnWindowsOS = True
        Me.cbAuswahlMedikament.DropDownWidth = 200
        Me.cbAuswahlMedikament.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbAuswahlMedikament.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.MoveDown
        Me.cbAuswahlMedikament.DropStyleIsMultiColumn = True
        Me.cbAuswahlMedikament.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbAuswahlMedikament.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbAuswahlMedikament.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbAuswahlMedikament.FilteringIsON = True
        Me.cbAuswahlMedikament.ForeColor = System.Drawing.Color.Black
        Me.cbAuswahlMedikament.GroupItemsWhenInMultiColumnDisplayMode = True
        Me.cbAuswahlMedikament.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 1
        Me.cbAuswahlMedikament.HeadersToDisplay = New String() {"ID", "Wirkstoff(e)", "Medikament", "Dosis"}
        Me.cbAuswahlMedikament.IntegralHeight = False
        Me.cbAuswahlMedikament.KeepBindingContextInSyncWithParent = False
        Me.cbAuswahlMedikament.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbAuswahlMedikament.Location = New System.Drawing.Point(78, 15)
        Me.cbAuswahlMedikament.MultiColumnDropDownSize = New System.Drawing.Size(600, 350)
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.HorizontalImage
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbAuswahlMedikament.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "sorry, ichts gefunden."
        Me.cbAuswahlMedikament.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbAuswahlMedikament.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuswahlMedikament.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnDropListGridLines = True
        Me.cbAuswahlMedikament.MultiColumnDropListHoverSelection = False
        Me.cbAuswahlMedikament.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.ByDefaultAccordingToOs
        Me.cbAuswahlMedikament.MultiColumnDropListWindowIsResizable = True
        Me.cbAuswahlMedikament.MultiColumnViewBusyProcessingText = "Bearbeitung aktiv - einen kleinen Moment, bitte"
        Me.cbAuswahlMedikament.MultiColumnViewNoDataFoundText = "sorry, ichts gefunden."
        Me.cbAuswahlMedikament.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Gruppierung an"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Filter aktiv"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Daten in CSV-Datei eportieren"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Menü anzeigen"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Eingebauter Filter"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Filter anpassen"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter auf Spalte:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Gruppierung akrivieren"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Daten während der Eingabe filtern?"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter Ausdruck:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter Ausdruck Typ:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filterstatus: Filter benutzt momentan"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Gruppierung auf Spalte:"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Filter und Gruppierung ausblenden"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Filter und Gruppierung einblenden"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Filter anwenden"
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Der benutzerdefinierte Filter ist nicht korrekt."
        Me.cbAuswahlMedikament.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Ergrbnid: CSV Export erfolgreich."
        Me.cbAuswahlMedikament.Name = "cbAuswahlMedikament"
        Me.cbAuswahlMedikament.SelectedIndexFromDropList = -1
        Me.cbAuswahlMedikament.ShouldAllowDragDropOfColumns = True
        Me.cbAuswahlMedikament.ShowBorderAlways = True
        Me.cbAuswahlMedikament.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbAuswahlMedikament.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbAuswahlMedikament.ShowFilterOptionsInMultiColumnMode = True
        Me.cbAuswahlMedikament.Size = New System.Drawing.Size(213, 19)
        Me.cbAuswahlMedikament.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbAuswahlMedikament.TabIndex = 30
        Me.cbAuswahlMedikament.TableToLoad = Nothing
        Me.cbAuswahlMedikament.ValueMember = "rllid"
        '
        'TblRoteListeLightBindingSource
        '
        Me.TblRoteListeLightBindingSource.DataMember = "tblRoteListeLight"
        Me.TblRoteListeLightBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnRoteListe
        '
        Me.btnRoteListe.ForeColor = System.Drawing.Color.Black
        Me.btnRoteListe.Location = New System.Drawing.Point(292, 13)
        Me.btnRoteListe.Name = "btnRoteListe"
        Me.btnRoteListe.Size = New System.Drawing.Size(22, 23)
        Me.btnRoteListe.TabIndex = 32
        Me.btnRoteListe.Text = "..."
        Me.btnRoteListe.UseVisualStyleBackColor = True
        '
        'lblRoteListe
        '
        Me.lblRoteListe.AutoSize = True
        Me.lblRoteListe.Location = New System.Drawing.Point(5, 18)
        Me.lblRoteListe.Name = "lblRoteListe"
        Me.lblRoteListe.Size = New System.Drawing.Size(34, 12)
        Me.lblRoteListe.TabIndex = 31
        Me.lblRoteListe.Text = "Suche:"
        '
        'btnApplikation
        '
        Me.btnApplikation.ForeColor = System.Drawing.Color.Black
        Me.btnApplikation.Location = New System.Drawing.Point(292, 107)
        Me.btnApplikation.Name = "btnApplikation"
        Me.btnApplikation.Size = New System.Drawing.Size(22, 23)
        Me.btnApplikation.TabIndex = 5
        Me.btnApplikation.Text = "..."
        Me.btnApplikation.UseVisualStyleBackColor = True
        '
        'btnIndikation
        '
        Me.btnIndikation.ForeColor = System.Drawing.Color.Black
        Me.btnIndikation.Location = New System.Drawing.Point(292, 83)
        Me.btnIndikation.Name = "btnIndikation"
        Me.btnIndikation.Size = New System.Drawing.Size(22, 23)
        Me.btnIndikation.TabIndex = 3
        Me.btnIndikation.Text = "..."
        Me.btnIndikation.UseVisualStyleBackColor = True
        '
        'lblmdd_mgrid
        '
        Me.lblmdd_mgrid.AutoSize = True
        Me.lblmdd_mgrid.Location = New System.Drawing.Point(6, 136)
        Me.lblmdd_mgrid.Name = "lblmdd_mgrid"
        Me.lblmdd_mgrid.Size = New System.Drawing.Size(61, 12)
        Me.lblmdd_mgrid.TabIndex = 11
        Me.lblmdd_mgrid.Text = "Med.-gruppe:"
        '
        'mdb_mgridComboBox
        '
        Me.mdb_mgridComboBox.AlphaBlendFactorForControlPainting = 100
        Me.mdb_mgridComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.mdb_mgridComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.mdb_mgridComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.mdb_mgridComboBox.AutoComplete = True
        Me.mdb_mgridComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.mdb_mgridComboBox.AutoCompleteIsCaseSensitive = True
        Me.mdb_mgridComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.mdb_mgridComboBox.BackColor = System.Drawing.Color.Cornsilk
        Me.mdb_mgridComboBox.BusyIndicatorText = "Processing..."
        Me.mdb_mgridComboBox.ColumnsToDisplay = Nothing
        Me.mdb_mgridComboBox.ColumnWidths = Nothing
        Me.mdb_mgridComboBox.ComboBoxIsReadOnly = False
        Me.mdb_mgridComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.mdb_mgridComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.mdb_mgridComboBox.CustomComparerImplementor = Nothing
        Me.mdb_mgridComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdb_mgridComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.mdb_mgridComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdb_mgridComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblBedarfsMedikationenBindingSource, "tblMedikamentengruppe", True))
        Me.mdb_mgridComboBox.DataMember = Nothing
        Me.mdb_mgridComboBox.DataSource = Me.TblMedikamentengruppeBindingSource
        Me.mdb_mgridComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.mdb_mgridComboBox.DesiredFilterColumn = 0
        Me.mdb_mgridComboBox.DisplayMember = "mgrName"
        Me.mdb_mgridComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mdb_mgridComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.mdb_mgridComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.mdb_mgridComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.MoveDown
        Me.mdb_mgridComboBox.DropStyleIsMultiColumn = False
        Me.mdb_mgridComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.mdb_mgridComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.mdb_mgridComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.mdb_mgridComboBox.FilteringIsON = False
        Me.mdb_mgridComboBox.ForeColor = System.Drawing.Color.Black
        Me.mdb_mgridComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.mdb_mgridComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.mdb_mgridComboBox.HeadersToDisplay = Nothing
        Me.mdb_mgridComboBox.KeepBindingContextInSyncWithParent = False
        Me.mdb_mgridComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.mdb_mgridComboBox.Location = New System.Drawing.Point(78, 132)
        Me.mdb_mgridComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.HorizontalImage
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.mdb_mgridComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.mdb_mgridComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.mdb_mgridComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_mgridComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_mgridComboBox.MultiColumnDropListGridLines = True
        Me.mdb_mgridComboBox.MultiColumnDropListHoverSelection = False
        Me.mdb_mgridComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.ByDefaultAccordingToOs
        Me.mdb_mgridComboBox.MultiColumnDropListWindowIsResizable = True
        Me.mdb_mgridComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.mdb_mgridComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.mdb_mgridComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip1")
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.mdb_mgridComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.mdb_mgridComboBox.Name = "mdb_mgridComboBox"
        Me.mdb_mgridComboBox.SelectedIndexFromDropList = -1
        Me.mdb_mgridComboBox.ShowBorderAlways = True
        Me.mdb_mgridComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.mdb_mgridComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.mdb_mgridComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.mdb_mgridComboBox.Size = New System.Drawing.Size(213, 19)
        Me.mdb_mgridComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.mdb_mgridComboBox.TabIndex = 6
        Me.mdb_mgridComboBox.TableToLoad = Nothing
        Me.mdb_mgridComboBox.ValueMember = "mgrid"
        '
        'TblMedikamentengruppeBindingSource
        '
        Me.TblMedikamentengruppeBindingSource.DataSource = GetType(dradedor.tblMedikamentengruppe)
        '
        'lblmdd_appID
        '
        Me.lblmdd_appID.AutoSize = True
        Me.lblmdd_appID.Location = New System.Drawing.Point(6, 112)
        Me.lblmdd_appID.Name = "lblmdd_appID"
        Me.lblmdd_appID.Size = New System.Drawing.Size(54, 12)
        Me.lblmdd_appID.TabIndex = 9
        Me.lblmdd_appID.Text = "Applikation:"
        '
        'mdb_appidComboBox
        '
        Me.mdb_appidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.mdb_appidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.mdb_appidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.mdb_appidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.mdb_appidComboBox.AutoComplete = True
        Me.mdb_appidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.mdb_appidComboBox.AutoCompleteIsCaseSensitive = True
        Me.mdb_appidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.mdb_appidComboBox.BackColor = System.Drawing.Color.Cornsilk
        Me.mdb_appidComboBox.BusyIndicatorText = "Processing..."
        Me.mdb_appidComboBox.ColumnsToDisplay = Nothing
        Me.mdb_appidComboBox.ColumnWidths = Nothing
        Me.mdb_appidComboBox.ComboBoxIsReadOnly = False
        Me.mdb_appidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.mdb_appidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.mdb_appidComboBox.CustomComparerImplementor = Nothing
        Me.mdb_appidComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdb_appidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.mdb_appidComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdb_appidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblBedarfsMedikationenBindingSource, "tblApplikationen", True))
        Me.mdb_appidComboBox.DataMember = Nothing
        Me.mdb_appidComboBox.DataSource = Me.TblApplikationenBindingSource
        Me.mdb_appidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.mdb_appidComboBox.DesiredFilterColumn = 0
        Me.mdb_appidComboBox.DisplayMember = "appname"
        Me.mdb_appidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mdb_appidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.mdb_appidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.mdb_appidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.MoveDown
        Me.mdb_appidComboBox.DropStyleIsMultiColumn = False
        Me.mdb_appidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.mdb_appidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.mdb_appidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.mdb_appidComboBox.FilteringIsON = False
        Me.mdb_appidComboBox.ForeColor = System.Drawing.Color.Black
        Me.mdb_appidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.mdb_appidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.mdb_appidComboBox.HeadersToDisplay = Nothing
        Me.mdb_appidComboBox.KeepBindingContextInSyncWithParent = False
        Me.mdb_appidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.mdb_appidComboBox.Location = New System.Drawing.Point(78, 108)
        Me.mdb_appidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.HorizontalImage
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.mdb_appidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.mdb_appidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.mdb_appidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_appidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_appidComboBox.MultiColumnDropListGridLines = True
        Me.mdb_appidComboBox.MultiColumnDropListHoverSelection = False
        Me.mdb_appidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.ByDefaultAccordingToOs
        Me.mdb_appidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.mdb_appidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.mdb_appidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.mdb_appidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip2")
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.mdb_appidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.mdb_appidComboBox.Name = "mdb_appidComboBox"
        Me.mdb_appidComboBox.SelectedIndexFromDropList = -1
        Me.mdb_appidComboBox.ShowBorderAlways = True
        Me.mdb_appidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.mdb_appidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.mdb_appidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.mdb_appidComboBox.Size = New System.Drawing.Size(213, 19)
        Me.mdb_appidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.mdb_appidComboBox.TabIndex = 4
        Me.mdb_appidComboBox.TableToLoad = Nothing
        Me.mdb_appidComboBox.ValueMember = "appid"
        '
        'TblApplikationenBindingSource
        '
        Me.TblApplikationenBindingSource.DataSource = GetType(dradedor.tblApplikationen)
        '
        'lblmddGeneric
        '
        Me.lblmddGeneric.AutoSize = True
        Me.lblmddGeneric.Location = New System.Drawing.Point(7, 64)
        Me.lblmddGeneric.Name = "lblmddGeneric"
        Me.lblmddGeneric.Size = New System.Drawing.Size(46, 12)
        Me.lblmddGeneric.TabIndex = 5
        Me.lblmddGeneric.Text = "Wirkstoff:"
        '
        'mdbGenericTextBox
        '
        Me.mdbGenericTextBox.BackColor = System.Drawing.Color.White
        Me.mdbGenericTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbGenericTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbGenericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbGeneric", True))
        Me.mdbGenericTextBox.DotBorderDepth = 4
        Me.mdbGenericTextBox.DotBorderGap = 5
        Me.mdbGenericTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbGenericTextBox.ExtendedState = True
        Me.mdbGenericTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbGenericTextBox.Location = New System.Drawing.Point(78, 61)
        Me.mdbGenericTextBox.Name = "mdbGenericTextBox"
        Me.mdbGenericTextBox.ShowBorderAlways = True
        Me.mdbGenericTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mdbGenericTextBox.TabIndex = 1
        Me.mdbGenericTextBox.UseEnhancedPasswordChar = False
        '
        'lblmdd_indID
        '
        Me.lblmdd_indID.AutoSize = True
        Me.lblmdd_indID.Location = New System.Drawing.Point(6, 88)
        Me.lblmdd_indID.Name = "lblmdd_indID"
        Me.lblmdd_indID.Size = New System.Drawing.Size(48, 12)
        Me.lblmdd_indID.TabIndex = 3
        Me.lblmdd_indID.Text = "Indikation:"
        '
        'lblmddMedikament
        '
        Me.lblmddMedikament.AutoSize = True
        Me.lblmddMedikament.Location = New System.Drawing.Point(6, 42)
        Me.lblmddMedikament.Name = "lblmddMedikament"
        Me.lblmddMedikament.Size = New System.Drawing.Size(60, 12)
        Me.lblmddMedikament.TabIndex = 2
        Me.lblmddMedikament.Text = "Medikament:"
        '
        'mdbNameTextBox
        '
        Me.mdbNameTextBox.BackColor = System.Drawing.Color.White
        Me.mdbNameTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbNameTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbName", True))
        Me.mdbNameTextBox.DotBorderDepth = 4
        Me.mdbNameTextBox.DotBorderGap = 5
        Me.mdbNameTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbNameTextBox.ExtendedState = True
        Me.mdbNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbNameTextBox.Location = New System.Drawing.Point(78, 38)
        Me.mdbNameTextBox.Name = "mdbNameTextBox"
        Me.mdbNameTextBox.ShowBorderAlways = True
        Me.mdbNameTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mdbNameTextBox.TabIndex = 0
        Me.mdbNameTextBox.UseEnhancedPasswordChar = False
        '
        'mdb_indidComboBox
        '
        Me.mdb_indidComboBox.AlphaBlendFactorForControlPainting = 100
        Me.mdb_indidComboBox.AlphaBlendFactorForDropDownPressedColor = 70
        Me.mdb_indidComboBox.AlphaBlendFactorForItemSelectionColor = 70
        Me.mdb_indidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.mdb_indidComboBox.AutoComplete = True
        Me.mdb_indidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.mdb_indidComboBox.AutoCompleteIsCaseSensitive = True
        Me.mdb_indidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.mdb_indidComboBox.BackColor = System.Drawing.Color.Cornsilk
        Me.mdb_indidComboBox.BusyIndicatorText = "Processing..."
        Me.mdb_indidComboBox.ColumnsToDisplay = Nothing
        Me.mdb_indidComboBox.ColumnWidths = Nothing
        Me.mdb_indidComboBox.ComboBoxIsReadOnly = False
        Me.mdb_indidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.mdb_indidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.mdb_indidComboBox.CustomComparerImplementor = Nothing
        Me.mdb_indidComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdb_indidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.mdb_indidComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdb_indidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblBedarfsMedikationenBindingSource, "tblIndikationen", True))
        Me.mdb_indidComboBox.DataMember = Nothing
        Me.mdb_indidComboBox.DataSource = Me.TblIndikationenBindingSource
        Me.mdb_indidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.mdb_indidComboBox.DesiredFilterColumn = 0
        Me.mdb_indidComboBox.DisplayMember = "indname"
        Me.mdb_indidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mdb_indidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.mdb_indidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.mdb_indidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.MoveDown
        Me.mdb_indidComboBox.DropStyleIsMultiColumn = False
        Me.mdb_indidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.mdb_indidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.mdb_indidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.mdb_indidComboBox.FilteringIsON = False
        Me.mdb_indidComboBox.ForeColor = System.Drawing.Color.Black
        Me.mdb_indidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.mdb_indidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.mdb_indidComboBox.HeadersToDisplay = Nothing
        Me.mdb_indidComboBox.KeepBindingContextInSyncWithParent = False
        Me.mdb_indidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.mdb_indidComboBox.Location = New System.Drawing.Point(78, 84)
        Me.mdb_indidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.HorizontalImage
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.mdb_indidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.mdb_indidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.mdb_indidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mdb_indidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.mdb_indidComboBox.MultiColumnDropListGridLines = True
        Me.mdb_indidComboBox.MultiColumnDropListHoverSelection = False
        Me.mdb_indidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.ByDefaultAccordingToOs
        Me.mdb_indidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.mdb_indidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.mdb_indidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.mdb_indidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip3")
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.mdb_indidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.mdb_indidComboBox.Name = "mdb_indidComboBox"
        Me.mdb_indidComboBox.SelectedIndexFromDropList = -1
        Me.mdb_indidComboBox.ShowBorderAlways = True
        Me.mdb_indidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.mdb_indidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.mdb_indidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.mdb_indidComboBox.Size = New System.Drawing.Size(213, 19)
        Me.mdb_indidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.mdb_indidComboBox.TabIndex = 2
        Me.mdb_indidComboBox.TableToLoad = Nothing
        Me.mdb_indidComboBox.ValueMember = "indid"
        '
        'TblIndikationenBindingSource
        '
        Me.TblIndikationenBindingSource.DataSource = GetType(dradedor.tblIndikationen)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelEinheit1)
        Me.GroupBox1.Controls.Add(Me.mdbAnzahlDarreichung)
        Me.GroupBox1.Controls.Add(Me.LabelEinheit2)
        Me.GroupBox1.Controls.Add(Me.lblAnzahlDarreichung)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.mdbBerechneteAnzahl)
        Me.GroupBox1.Controls.Add(Me.mdbDarreichungsform)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblmdbIntervall)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.mdbIntervallOrgTextbox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.mdbDosisOrtTextBox)
        Me.GroupBox1.Controls.Add(Me.mdbIntervallTextBox)
        Me.GroupBox1.Controls.Add(Me.mdbUserChangeDateTextbox)
        Me.GroupBox1.Controls.Add(Me.mdbGenehmigtDatumTextBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.mdbuserGenehmigtTextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.mdbUserTextbox)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.mdbDosisTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(328, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 196)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dosis"
        '
        'LabelEinheit1
        '
        Me.LabelEinheit1.AutoSize = True
        Me.LabelEinheit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbEinheit", True))
        Me.LabelEinheit1.Location = New System.Drawing.Point(149, 15)
        Me.LabelEinheit1.Name = "LabelEinheit1"
        Me.LabelEinheit1.Size = New System.Drawing.Size(18, 12)
        Me.LabelEinheit1.TabIndex = 35
        Me.LabelEinheit1.Text = "mg"
        '
        'mdbAnzahlDarreichung
        '
        Me.mdbAnzahlDarreichung.BackColor = System.Drawing.Color.White
        Me.mdbAnzahlDarreichung.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbAnzahlDarreichung.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbAnzahlDarreichung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbAnzahlDarreichung", True))
        Me.mdbAnzahlDarreichung.DotBorderDepth = 4
        Me.mdbAnzahlDarreichung.DotBorderGap = 5
        Me.mdbAnzahlDarreichung.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbAnzahlDarreichung.ExtendedState = True
        Me.mdbAnzahlDarreichung.ForeColor = System.Drawing.Color.Black
        Me.mdbAnzahlDarreichung.Location = New System.Drawing.Point(76, 34)
        Me.mdbAnzahlDarreichung.Name = "mdbAnzahlDarreichung"
        Me.mdbAnzahlDarreichung.ShowBorderAlways = True
        Me.mdbAnzahlDarreichung.Size = New System.Drawing.Size(88, 18)
        Me.mdbAnzahlDarreichung.TabIndex = 34
        Me.mdbAnzahlDarreichung.TabStop = False
        Me.mdbAnzahlDarreichung.UseEnhancedPasswordChar = False
        '
        'LabelEinheit2
        '
        Me.LabelEinheit2.AutoSize = True
        Me.LabelEinheit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbEinheit", True))
        Me.LabelEinheit2.Location = New System.Drawing.Point(166, 39)
        Me.LabelEinheit2.Name = "LabelEinheit2"
        Me.LabelEinheit2.Size = New System.Drawing.Size(18, 12)
        Me.LabelEinheit2.TabIndex = 33
        Me.LabelEinheit2.Text = "mg"
        '
        'lblAnzahlDarreichung
        '
        Me.lblAnzahlDarreichung.AutoSize = True
        Me.lblAnzahlDarreichung.Location = New System.Drawing.Point(7, 37)
        Me.lblAnzahlDarreichung.Name = "lblAnzahlDarreichung"
        Me.lblAnzahlDarreichung.Size = New System.Drawing.Size(32, 12)
        Me.lblAnzahlDarreichung.TabIndex = 32
        Me.lblAnzahlDarreichung.Text = "Dosis:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 12)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Menge:"
        '
        'mdbBerechneteAnzahl
        '
        Me.mdbBerechneteAnzahl.BackColor = System.Drawing.Color.White
        Me.mdbBerechneteAnzahl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbBerechneteAnzahl.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbBerechneteAnzahl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbBerechneteAnzahl", True))
        Me.mdbBerechneteAnzahl.DotBorderDepth = 4
        Me.mdbBerechneteAnzahl.DotBorderGap = 5
        Me.mdbBerechneteAnzahl.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbBerechneteAnzahl.ExtendedState = True
        Me.mdbBerechneteAnzahl.ForeColor = System.Drawing.Color.Black
        Me.mdbBerechneteAnzahl.Location = New System.Drawing.Point(76, 57)
        Me.mdbBerechneteAnzahl.Name = "mdbBerechneteAnzahl"
        Me.mdbBerechneteAnzahl.ShowBorderAlways = True
        Me.mdbBerechneteAnzahl.Size = New System.Drawing.Size(88, 18)
        Me.mdbBerechneteAnzahl.TabIndex = 29
        Me.mdbBerechneteAnzahl.TabStop = False
        Me.mdbBerechneteAnzahl.UseEnhancedPasswordChar = False
        '
        'mdbDarreichungsform
        '
        Me.mdbDarreichungsform.BackColor = System.Drawing.Color.White
        Me.mdbDarreichungsform.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbDarreichungsform.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbDarreichungsform.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbDarreichungsform", True))
        Me.mdbDarreichungsform.DotBorderDepth = 4
        Me.mdbDarreichungsform.DotBorderGap = 5
        Me.mdbDarreichungsform.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbDarreichungsform.ExtendedState = True
        Me.mdbDarreichungsform.ForeColor = System.Drawing.Color.Black
        Me.mdbDarreichungsform.Location = New System.Drawing.Point(188, 12)
        Me.mdbDarreichungsform.Name = "mdbDarreichungsform"
        Me.mdbDarreichungsform.ShowBorderAlways = True
        Me.mdbDarreichungsform.Size = New System.Drawing.Size(101, 18)
        Me.mdbDarreichungsform.TabIndex = 28
        Me.mdbDarreichungsform.UseEnhancedPasswordChar = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(166, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 12)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "pro:"
        '
        'lblmdbIntervall
        '
        Me.lblmdbIntervall.AutoSize = True
        Me.lblmdbIntervall.Location = New System.Drawing.Point(5, 83)
        Me.lblmdbIntervall.Name = "lblmdbIntervall"
        Me.lblmdbIntervall.Size = New System.Drawing.Size(42, 12)
        Me.lblmdbIntervall.TabIndex = 22
        Me.lblmdbIntervall.Text = "Intervall:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(165, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 12)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "gen.:"
        '
        'mdbIntervallOrgTextbox
        '
        Me.mdbIntervallOrgTextbox.BackColor = System.Drawing.Color.White
        Me.mdbIntervallOrgTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbIntervallOrgTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbIntervallOrgTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbIntervallOrg", True))
        Me.mdbIntervallOrgTextbox.DotBorderDepth = 4
        Me.mdbIntervallOrgTextbox.DotBorderGap = 5
        Me.mdbIntervallOrgTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbIntervallOrgTextbox.ExtendedState = True
        Me.mdbIntervallOrgTextbox.ForeColor = System.Drawing.Color.Black
        Me.mdbIntervallOrgTextbox.Location = New System.Drawing.Point(188, 81)
        Me.mdbIntervallOrgTextbox.Name = "mdbIntervallOrgTextbox"
        Me.mdbIntervallOrgTextbox.ReadOnly = True
        Me.mdbIntervallOrgTextbox.ShowBorderAlways = True
        Me.mdbIntervallOrgTextbox.Size = New System.Drawing.Size(101, 18)
        Me.mdbIntervallOrgTextbox.TabIndex = 3
        Me.mdbIntervallOrgTextbox.TabStop = False
        Me.mdbIntervallOrgTextbox.UseEnhancedPasswordChar = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(165, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 12)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "gen.:"
        '
        'mdbDosisOrtTextBox
        '
        Me.mdbDosisOrtTextBox.BackColor = System.Drawing.Color.White
        Me.mdbDosisOrtTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbDosisOrtTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbDosisOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbDosisOrg", True))
        Me.mdbDosisOrtTextBox.DotBorderDepth = 4
        Me.mdbDosisOrtTextBox.DotBorderGap = 5
        Me.mdbDosisOrtTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbDosisOrtTextBox.ExtendedState = True
        Me.mdbDosisOrtTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbDosisOrtTextBox.Location = New System.Drawing.Point(188, 57)
        Me.mdbDosisOrtTextBox.Name = "mdbDosisOrtTextBox"
        Me.mdbDosisOrtTextBox.ReadOnly = True
        Me.mdbDosisOrtTextBox.ShowBorderAlways = True
        Me.mdbDosisOrtTextBox.Size = New System.Drawing.Size(101, 18)
        Me.mdbDosisOrtTextBox.TabIndex = 1
        Me.mdbDosisOrtTextBox.TabStop = False
        Me.mdbDosisOrtTextBox.UseEnhancedPasswordChar = False
        '
        'mdbIntervallTextBox
        '
        Me.mdbIntervallTextBox.BackColor = System.Drawing.Color.White
        Me.mdbIntervallTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbIntervallTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbIntervallTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbIntervall", True))
        Me.mdbIntervallTextBox.DotBorderDepth = 4
        Me.mdbIntervallTextBox.DotBorderGap = 5
        Me.mdbIntervallTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbIntervallTextBox.ExtendedState = True
        Me.mdbIntervallTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbIntervallTextBox.Location = New System.Drawing.Point(77, 80)
        Me.mdbIntervallTextBox.Name = "mdbIntervallTextBox"
        Me.mdbIntervallTextBox.ShowBorderAlways = True
        Me.mdbIntervallTextBox.Size = New System.Drawing.Size(87, 18)
        Me.mdbIntervallTextBox.TabIndex = 2
        Me.mdbIntervallTextBox.UseEnhancedPasswordChar = False
        '
        'mdbUserChangeDateTextbox
        '
        Me.mdbUserChangeDateTextbox.BackColor = System.Drawing.Color.White
        Me.mdbUserChangeDateTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbUserChangeDateTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbUserChangeDateTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbuserChangeDate", True))
        Me.mdbUserChangeDateTextbox.DotBorderDepth = 4
        Me.mdbUserChangeDateTextbox.DotBorderGap = 5
        Me.mdbUserChangeDateTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbUserChangeDateTextbox.ExtendedState = True
        Me.mdbUserChangeDateTextbox.ForeColor = System.Drawing.Color.Black
        Me.mdbUserChangeDateTextbox.Location = New System.Drawing.Point(76, 125)
        Me.mdbUserChangeDateTextbox.Name = "mdbUserChangeDateTextbox"
        Me.mdbUserChangeDateTextbox.ReadOnly = True
        Me.mdbUserChangeDateTextbox.ShowBorderAlways = True
        Me.mdbUserChangeDateTextbox.Size = New System.Drawing.Size(213, 18)
        Me.mdbUserChangeDateTextbox.TabIndex = 8
        Me.mdbUserChangeDateTextbox.TabStop = False
        Me.mdbUserChangeDateTextbox.UseEnhancedPasswordChar = False
        '
        'mdbGenehmigtDatumTextBox
        '
        Me.mdbGenehmigtDatumTextBox.BackColor = System.Drawing.Color.White
        Me.mdbGenehmigtDatumTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbGenehmigtDatumTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbGenehmigtDatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbGenehmigtDatum", True))
        Me.mdbGenehmigtDatumTextBox.DotBorderDepth = 4
        Me.mdbGenehmigtDatumTextBox.DotBorderGap = 5
        Me.mdbGenehmigtDatumTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbGenehmigtDatumTextBox.ExtendedState = True
        Me.mdbGenehmigtDatumTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbGenehmigtDatumTextBox.Location = New System.Drawing.Point(77, 172)
        Me.mdbGenehmigtDatumTextBox.Name = "mdbGenehmigtDatumTextBox"
        Me.mdbGenehmigtDatumTextBox.ReadOnly = True
        Me.mdbGenehmigtDatumTextBox.ShowBorderAlways = True
        Me.mdbGenehmigtDatumTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mdbGenehmigtDatumTextBox.TabIndex = 10
        Me.mdbGenehmigtDatumTextBox.TabStop = False
        Me.mdbGenehmigtDatumTextBox.UseEnhancedPasswordChar = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 12)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Genehmigt am:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 12)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Geändert am:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Genehmigt:"
        '
        'mdbuserGenehmigtTextBox
        '
        Me.mdbuserGenehmigtTextBox.BackColor = System.Drawing.Color.White
        Me.mdbuserGenehmigtTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbuserGenehmigtTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbuserGenehmigtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbuserGenehmigt", True))
        Me.mdbuserGenehmigtTextBox.DotBorderDepth = 4
        Me.mdbuserGenehmigtTextBox.DotBorderGap = 5
        Me.mdbuserGenehmigtTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbuserGenehmigtTextBox.ExtendedState = True
        Me.mdbuserGenehmigtTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbuserGenehmigtTextBox.Location = New System.Drawing.Point(77, 149)
        Me.mdbuserGenehmigtTextBox.Name = "mdbuserGenehmigtTextBox"
        Me.mdbuserGenehmigtTextBox.ReadOnly = True
        Me.mdbuserGenehmigtTextBox.ShowBorderAlways = True
        Me.mdbuserGenehmigtTextBox.Size = New System.Drawing.Size(213, 18)
        Me.mdbuserGenehmigtTextBox.TabIndex = 9
        Me.mdbuserGenehmigtTextBox.TabStop = False
        Me.mdbuserGenehmigtTextBox.UseEnhancedPasswordChar = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Mitarbeiter:"
        '
        'mdbUserTextbox
        '
        Me.mdbUserTextbox.BackColor = System.Drawing.Color.White
        Me.mdbUserTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbUserTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbUserTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbuser", True))
        Me.mdbUserTextbox.DotBorderDepth = 4
        Me.mdbUserTextbox.DotBorderGap = 5
        Me.mdbUserTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbUserTextbox.ExtendedState = True
        Me.mdbUserTextbox.ForeColor = System.Drawing.Color.Black
        Me.mdbUserTextbox.Location = New System.Drawing.Point(77, 103)
        Me.mdbUserTextbox.Name = "mdbUserTextbox"
        Me.mdbUserTextbox.ReadOnly = True
        Me.mdbUserTextbox.ShowBorderAlways = True
        Me.mdbUserTextbox.Size = New System.Drawing.Size(213, 18)
        Me.mdbUserTextbox.TabIndex = 4
        Me.mdbUserTextbox.TabStop = False
        Me.mdbUserTextbox.UseEnhancedPasswordChar = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Konzentration:"
        '
        'mdbDosisTextBox
        '
        Me.mdbDosisTextBox.BackColor = System.Drawing.Color.White
        Me.mdbDosisTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbDosisTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbDosisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbDosis", True))
        Me.mdbDosisTextBox.DotBorderDepth = 4
        Me.mdbDosisTextBox.DotBorderGap = 5
        Me.mdbDosisTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbDosisTextBox.ExtendedState = True
        Me.mdbDosisTextBox.ForeColor = System.Drawing.Color.Black
        Me.mdbDosisTextBox.Location = New System.Drawing.Point(76, 12)
        Me.mdbDosisTextBox.Name = "mdbDosisTextBox"
        Me.mdbDosisTextBox.ShowBorderAlways = True
        Me.mdbDosisTextBox.Size = New System.Drawing.Size(73, 18)
        Me.mdbDosisTextBox.TabIndex = 0
        Me.mdbDosisTextBox.UseEnhancedPasswordChar = False
        '
        'gbBemerkung
        '
        Me.gbBemerkung.Controls.Add(Me.mdbBemerkungTextBox)
        Me.gbBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBemerkung.ForeColor = System.Drawing.Color.Black
        Me.gbBemerkung.Location = New System.Drawing.Point(630, 27)
        Me.gbBemerkung.Name = "gbBemerkung"
        Me.gbBemerkung.Size = New System.Drawing.Size(309, 196)
        Me.gbBemerkung.TabIndex = 2
        Me.gbBemerkung.TabStop = False
        Me.gbBemerkung.Text = "Bemerkung"
        '
        'mdbBemerkungTextBox
        '
        Me.mdbBemerkungTextBox.BackColor = System.Drawing.Color.White
        Me.mdbBemerkungTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mdbBemerkungTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mdbBemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBedarfsMedikationenBindingSource, "mdbBemerkung", True))
        Me.mdbBemerkungTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mdbBemerkungTextBox.DotBorderDepth = 4
        Me.mdbBemerkungTextBox.DotBorderGap = 5
        Me.mdbBemerkungTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.mdbBemerkungTextBox.ExtendedState = True
        Me.mdbBemerkungTextBox.Location = New System.Drawing.Point(3, 14)
        Me.mdbBemerkungTextBox.Multiline = True
        Me.mdbBemerkungTextBox.Name = "mdbBemerkungTextBox"
        Me.mdbBemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.mdbBemerkungTextBox.ShowBorderAlways = True
        Me.mdbBemerkungTextBox.Size = New System.Drawing.Size(303, 179)
        Me.mdbBemerkungTextBox.TabIndex = 1
        Me.mdbBemerkungTextBox.UseEnhancedPasswordChar = False
        '
        'TblRoteListeLightTableAdapter
        '
        Me.TblRoteListeLightTableAdapter.ClearBeforeFill = True
        '
        'uc_Bedarfsmedikation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.gbBemerkung)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbAllgemein)
        Me.Controls.Add(Me.gbDgvDauerMedikation)
        Me.Controls.Add(Me.TblBedarfsMedikationenBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!)
        Me.ForeColor = System.Drawing.Color.White
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "uc_Bedarfsmedikation"
        Me.Size = New System.Drawing.Size(942, 653)
        CType(Me.TblBedarfsMedikationenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblBedarfsMedikationenBindingNavigator.ResumeLayout(False)
        Me.TblBedarfsMedikationenBindingNavigator.PerformLayout()
        CType(Me.TblBedarfsMedikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBedarf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDgvDauerMedikation.ResumeLayout(False)
        Me.gbAllgemein.ResumeLayout(False)
        Me.gbAllgemein.PerformLayout()
        CType(Me.TblRoteListeLightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbBemerkung.ResumeLayout(False)
        Me.gbBemerkung.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblBedarfsMedikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBedarfsMedikationenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents dgvBedarf As System.Windows.Forms.DataGridView
    Friend WithEvents gbDgvDauerMedikation As System.Windows.Forms.GroupBox
    Friend WithEvents gbAllgemein As System.Windows.Forms.GroupBox
    Friend WithEvents btnApplikation As System.Windows.Forms.Button
    Friend WithEvents btnIndikation As System.Windows.Forms.Button
    Friend WithEvents lblmdd_mgrid As System.Windows.Forms.Label
    Friend WithEvents mdb_mgridComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblmdd_appID As System.Windows.Forms.Label
    Friend WithEvents mdb_appidComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblmddGeneric As System.Windows.Forms.Label
    Friend WithEvents mdbGenericTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblmdd_indID As System.Windows.Forms.Label
    Friend WithEvents lblmddMedikament As System.Windows.Forms.Label
    Friend WithEvents mdbNameTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents mdb_indidComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents mdbUserChangeDateTextbox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents mdbGenehmigtDatumTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mdbuserGenehmigtTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mdbUserTextbox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents mdbDosisTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbBemerkung As System.Windows.Forms.GroupBox
    Friend WithEvents mdbBemerkungTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblmdbIntervall As System.Windows.Forms.Label
    Friend WithEvents mdbIntervallTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TblIndikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblApplikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMedikamentengruppeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnHistory As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents mdbIntervallOrgTextbox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents mdbDosisOrtTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents cbAuswahlMedikament As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents btnRoteListe As System.Windows.Forms.Button
    Friend WithEvents lblRoteListe As System.Windows.Forms.Label
    Friend WithEvents TblRoteListeLightTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblRoteListeLightTableAdapter
    Friend WithEvents TblRoteListeLightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents mdbDarreichungsform As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents mdbBerechneteAnzahl As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelEinheit2 As System.Windows.Forms.Label
    Friend WithEvents lblAnzahlDarreichung As System.Windows.Forms.Label
    Friend WithEvents mdbAnzahlDarreichung As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdbGeneric As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdbBerechneteAnzahlCoumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdbDosisOrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdbIntervallOrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelEinheit1 As System.Windows.Forms.Label

End Class
