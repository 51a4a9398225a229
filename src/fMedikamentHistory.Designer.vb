<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMedikamentHistory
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
        Dim PatientLabel As System.Windows.Forms.Label
        Dim ÄnderungenLabel As System.Windows.Forms.Label
        Dim MitarbeiterLabel As System.Windows.Forms.Label
        Dim Geändert_amLabel As System.Windows.Forms.Label
        Dim Genehmigt_vonLabel As System.Windows.Forms.Label
        Dim Genehmigt_amLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMedikamentHistory))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ViwMedikamentenHistoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.dgvChanges = New System.Windows.Forms.DataGridView
        Me.PatientTextBox = New System.Windows.Forms.TextBox
        Me.ÄnderungenTextBox = New System.Windows.Forms.TextBox
        Me.MitarbeiterTextBox = New System.Windows.Forms.TextBox
        Me.Geändert_amTextBox = New System.Windows.Forms.TextBox
        Me.Genehmigt_vonTextBox = New System.Windows.Forms.TextBox
        Me.Genehmigt_amTextBox = New System.Windows.Forms.TextBox
        Me.ViwMedikamentenHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ViwMedikamentenHistoryTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.viwMedikamentenHistoryTableAdapter
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        Me.mchid = New System.Windows.Forms.DataGridViewTextBoxColumn
        PatientLabel = New System.Windows.Forms.Label
        ÄnderungenLabel = New System.Windows.Forms.Label
        MitarbeiterLabel = New System.Windows.Forms.Label
        Geändert_amLabel = New System.Windows.Forms.Label
        Genehmigt_vonLabel = New System.Windows.Forms.Label
        Genehmigt_amLabel = New System.Windows.Forms.Label
        CType(Me.ViwMedikamentenHistoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ViwMedikamentenHistoryBindingNavigator.SuspendLayout()
        CType(Me.dgvChanges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViwMedikamentenHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PatientLabel
        '
        PatientLabel.AutoSize = True
        PatientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PatientLabel.Location = New System.Drawing.Point(17, 41)
        PatientLabel.Name = "PatientLabel"
        PatientLabel.Size = New System.Drawing.Size(30, 9)
        PatientLabel.TabIndex = 2
        PatientLabel.Text = "Patient:"
        '
        'ÄnderungenLabel
        '
        ÄnderungenLabel.AutoSize = True
        ÄnderungenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ÄnderungenLabel.Location = New System.Drawing.Point(17, 67)
        ÄnderungenLabel.Name = "ÄnderungenLabel"
        ÄnderungenLabel.Size = New System.Drawing.Size(47, 9)
        ÄnderungenLabel.TabIndex = 4
        ÄnderungenLabel.Text = "Änderungen:"
        '
        'MitarbeiterLabel
        '
        MitarbeiterLabel.AutoSize = True
        MitarbeiterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MitarbeiterLabel.Location = New System.Drawing.Point(484, 44)
        MitarbeiterLabel.Name = "MitarbeiterLabel"
        MitarbeiterLabel.Size = New System.Drawing.Size(44, 9)
        MitarbeiterLabel.TabIndex = 6
        MitarbeiterLabel.Text = "Mitarbeiter:"
        '
        'Geändert_amLabel
        '
        Geändert_amLabel.AutoSize = True
        Geändert_amLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Geändert_amLabel.Location = New System.Drawing.Point(484, 67)
        Geändert_amLabel.Name = "Geändert_amLabel"
        Geändert_amLabel.Size = New System.Drawing.Size(51, 9)
        Geändert_amLabel.TabIndex = 8
        Geändert_amLabel.Text = "Geändert am:"
        '
        'Genehmigt_vonLabel
        '
        Genehmigt_vonLabel.AutoSize = True
        Genehmigt_vonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Genehmigt_vonLabel.Location = New System.Drawing.Point(484, 91)
        Genehmigt_vonLabel.Name = "Genehmigt_vonLabel"
        Genehmigt_vonLabel.Size = New System.Drawing.Size(58, 9)
        Genehmigt_vonLabel.TabIndex = 10
        Genehmigt_vonLabel.Text = "Genehmigt von:"
        '
        'Genehmigt_amLabel
        '
        Genehmigt_amLabel.AutoSize = True
        Genehmigt_amLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Genehmigt_amLabel.Location = New System.Drawing.Point(484, 115)
        Genehmigt_amLabel.Name = "Genehmigt_amLabel"
        Genehmigt_amLabel.Size = New System.Drawing.Size(57, 9)
        Genehmigt_amLabel.TabIndex = 12
        Genehmigt_amLabel.Text = "Genehmigt am:"
        '
        'ViwMedikamentenHistoryBindingNavigator
        '
        Me.ViwMedikamentenHistoryBindingNavigator.AddNewItem = Nothing
        Me.ViwMedikamentenHistoryBindingNavigator.BindingSource = Me.ViwMedikamentenHistoryBindingSource
        Me.ViwMedikamentenHistoryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ViwMedikamentenHistoryBindingNavigator.DeleteItem = Nothing
        Me.ViwMedikamentenHistoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ViwMedikamentenHistoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ViwMedikamentenHistoryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ViwMedikamentenHistoryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ViwMedikamentenHistoryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ViwMedikamentenHistoryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ViwMedikamentenHistoryBindingNavigator.Name = "ViwMedikamentenHistoryBindingNavigator"
        Me.ViwMedikamentenHistoryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ViwMedikamentenHistoryBindingNavigator.Size = New System.Drawing.Size(790, 25)
        Me.ViwMedikamentenHistoryBindingNavigator.TabIndex = 0
        Me.ViwMedikamentenHistoryBindingNavigator.Text = "BindingNavigator1"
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
        'dgvChanges
        '
        Me.dgvChanges.AllowUserToAddRows = False
        Me.dgvChanges.AllowUserToDeleteRows = False
        Me.dgvChanges.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.dgvChanges.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvChanges.AutoGenerateColumns = False
        Me.dgvChanges.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvChanges.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvChanges.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChanges.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.mchid})
        Me.dgvChanges.DataSource = Me.ViwMedikamentenHistoryBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvChanges.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvChanges.Location = New System.Drawing.Point(12, 240)
        Me.dgvChanges.Name = "dgvChanges"
        Me.dgvChanges.Size = New System.Drawing.Size(754, 359)
        Me.dgvChanges.TabIndex = 1
        '
        'PatientTextBox
        '
        Me.PatientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViwMedikamentenHistoryBindingSource, "Patient", True))
        Me.PatientTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatientTextBox.Location = New System.Drawing.Point(91, 38)
        Me.PatientTextBox.Name = "PatientTextBox"
        Me.PatientTextBox.ReadOnly = True
        Me.PatientTextBox.Size = New System.Drawing.Size(380, 17)
        Me.PatientTextBox.TabIndex = 3
        '
        'ÄnderungenTextBox
        '
        Me.ÄnderungenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViwMedikamentenHistoryBindingSource, "Änderungen", True))
        Me.ÄnderungenTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ÄnderungenTextBox.Location = New System.Drawing.Point(91, 64)
        Me.ÄnderungenTextBox.Multiline = True
        Me.ÄnderungenTextBox.Name = "ÄnderungenTextBox"
        Me.ÄnderungenTextBox.ReadOnly = True
        Me.ÄnderungenTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ÄnderungenTextBox.Size = New System.Drawing.Size(380, 161)
        Me.ÄnderungenTextBox.TabIndex = 5
        '
        'MitarbeiterTextBox
        '
        Me.MitarbeiterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViwMedikamentenHistoryBindingSource, "Mitarbeiter", True))
        Me.MitarbeiterTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MitarbeiterTextBox.Location = New System.Drawing.Point(575, 41)
        Me.MitarbeiterTextBox.Name = "MitarbeiterTextBox"
        Me.MitarbeiterTextBox.ReadOnly = True
        Me.MitarbeiterTextBox.Size = New System.Drawing.Size(191, 17)
        Me.MitarbeiterTextBox.TabIndex = 7
        '
        'Geändert_amTextBox
        '
        Me.Geändert_amTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViwMedikamentenHistoryBindingSource, "Geändert am", True))
        Me.Geändert_amTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Geändert_amTextBox.Location = New System.Drawing.Point(575, 64)
        Me.Geändert_amTextBox.Name = "Geändert_amTextBox"
        Me.Geändert_amTextBox.ReadOnly = True
        Me.Geändert_amTextBox.Size = New System.Drawing.Size(191, 17)
        Me.Geändert_amTextBox.TabIndex = 9
        '
        'Genehmigt_vonTextBox
        '
        Me.Genehmigt_vonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViwMedikamentenHistoryBindingSource, "Genehmigt von", True))
        Me.Genehmigt_vonTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Genehmigt_vonTextBox.Location = New System.Drawing.Point(575, 88)
        Me.Genehmigt_vonTextBox.Name = "Genehmigt_vonTextBox"
        Me.Genehmigt_vonTextBox.ReadOnly = True
        Me.Genehmigt_vonTextBox.Size = New System.Drawing.Size(191, 17)
        Me.Genehmigt_vonTextBox.TabIndex = 11
        '
        'Genehmigt_amTextBox
        '
        Me.Genehmigt_amTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViwMedikamentenHistoryBindingSource, "Genehmigt am", True))
        Me.Genehmigt_amTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Genehmigt_amTextBox.Location = New System.Drawing.Point(575, 110)
        Me.Genehmigt_amTextBox.Name = "Genehmigt_amTextBox"
        Me.Genehmigt_amTextBox.ReadOnly = True
        Me.Genehmigt_amTextBox.Size = New System.Drawing.Size(191, 17)
        Me.Genehmigt_amTextBox.TabIndex = 13
        '
        'ViwMedikamentenHistoryBindingSource
        '
        Me.ViwMedikamentenHistoryBindingSource.DataMember = "viwMedikamentenHistory"
        Me.ViwMedikamentenHistoryBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Patient"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Patient"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Änderungen"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Änderungen"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Mitarbeiter"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mitarbeiter"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Geändert am"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Geändert am"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Genehmigt von"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Genehmigt von"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Genehmigt am"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Genehmigt am"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'ViwMedikamentenHistoryTableAdapter
        '
        Me.ViwMedikamentenHistoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.icd10_2010TableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblIndikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'mchid
        '
        Me.mchid.DataPropertyName = "mchid"
        Me.mchid.HeaderText = "mchid"
        Me.mchid.Name = "mchid"
        Me.mchid.Visible = False
        '
        'fMedikamentHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 619)
        Me.Controls.Add(Genehmigt_amLabel)
        Me.Controls.Add(Me.Genehmigt_amTextBox)
        Me.Controls.Add(Genehmigt_vonLabel)
        Me.Controls.Add(Me.Genehmigt_vonTextBox)
        Me.Controls.Add(Geändert_amLabel)
        Me.Controls.Add(Me.Geändert_amTextBox)
        Me.Controls.Add(MitarbeiterLabel)
        Me.Controls.Add(Me.MitarbeiterTextBox)
        Me.Controls.Add(ÄnderungenLabel)
        Me.Controls.Add(Me.ÄnderungenTextBox)
        Me.Controls.Add(PatientLabel)
        Me.Controls.Add(Me.PatientTextBox)
        Me.Controls.Add(Me.dgvChanges)
        Me.Controls.Add(Me.ViwMedikamentenHistoryBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMedikamentHistory"
        Me.Text = "Änderungsfortschreibungen bei Medikationen"
        CType(Me.ViwMedikamentenHistoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ViwMedikamentenHistoryBindingNavigator.ResumeLayout(False)
        Me.ViwMedikamentenHistoryBindingNavigator.PerformLayout()
        CType(Me.dgvChanges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViwMedikamentenHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents ViwMedikamentenHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViwMedikamentenHistoryTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.viwMedikamentenHistoryTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ViwMedikamentenHistoryBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvChanges As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ÄnderungenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MitarbeiterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Geändert_amTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Genehmigt_vonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Genehmigt_amTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mchid As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
