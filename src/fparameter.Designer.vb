<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fparameter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim ParBereichLabel As System.Windows.Forms.Label
        Dim ParNameLabel As System.Windows.Forms.Label
        Dim Parint1Label As System.Windows.Forms.Label
        Dim Parint2Label As System.Windows.Forms.Label
        Dim Parfloat1Label As System.Windows.Forms.Label
        Dim Parfloat2Label As System.Windows.Forms.Label
        Dim ParStringValue1Label As System.Windows.Forms.Label
        Dim ParStringValue2Label As System.Windows.Forms.Label
        Dim ParStringValue3Label As System.Windows.Forms.Label
        Dim ParStringValue4Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fparameter))
        Me.TblParameterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet
        Me.TblParameterTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblParameterTableAdapter
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        Me.TblParameterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblParameterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TblParameterDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ParBeschreibungTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbBeschreibung = New System.Windows.Forms.GroupBox
        Me.gbSchluessel = New System.Windows.Forms.GroupBox
        Me.ParNameTextBox = New System.Windows.Forms.TextBox
        Me.ParBereichTextBox = New System.Windows.Forms.TextBox
        Me.gbZahlen = New System.Windows.Forms.GroupBox
        Me.Parfloat2TextBox = New System.Windows.Forms.TextBox
        Me.Parfloat1TextBox = New System.Windows.Forms.TextBox
        Me.Parint2TextBox = New System.Windows.Forms.TextBox
        Me.Parint1TextBox = New System.Windows.Forms.TextBox
        Me.gbTexte = New System.Windows.Forms.GroupBox
        Me.ParStringValue4TextBox = New System.Windows.Forms.TextBox
        Me.ParStringValue3TextBox = New System.Windows.Forms.TextBox
        Me.ParStringValue2TextBox = New System.Windows.Forms.TextBox
        Me.ParStringValue1TextBox = New System.Windows.Forms.TextBox
        Me.gbLogisch = New System.Windows.Forms.GroupBox
        Me.ParDefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.Parbool2CheckBox = New System.Windows.Forms.CheckBox
        Me.Parbool1CheckBox = New System.Windows.Forms.CheckBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        ParBereichLabel = New System.Windows.Forms.Label
        ParNameLabel = New System.Windows.Forms.Label
        Parint1Label = New System.Windows.Forms.Label
        Parint2Label = New System.Windows.Forms.Label
        Parfloat1Label = New System.Windows.Forms.Label
        Parfloat2Label = New System.Windows.Forms.Label
        ParStringValue1Label = New System.Windows.Forms.Label
        ParStringValue2Label = New System.Windows.Forms.Label
        ParStringValue3Label = New System.Windows.Forms.Label
        ParStringValue4Label = New System.Windows.Forms.Label
        CType(Me.TblParameterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblParameterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblParameterBindingNavigator.SuspendLayout()
        CType(Me.TblParameterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBeschreibung.SuspendLayout()
        Me.gbSchluessel.SuspendLayout()
        Me.gbZahlen.SuspendLayout()
        Me.gbTexte.SuspendLayout()
        Me.gbLogisch.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParBereichLabel
        '
        ParBereichLabel.AutoSize = True
        ParBereichLabel.Location = New System.Drawing.Point(14, 17)
        ParBereichLabel.Name = "ParBereichLabel"
        ParBereichLabel.Size = New System.Drawing.Size(46, 13)
        ParBereichLabel.TabIndex = 0
        ParBereichLabel.Text = "Bereich:"
        '
        'ParNameLabel
        '
        ParNameLabel.AutoSize = True
        ParNameLabel.Location = New System.Drawing.Point(14, 40)
        ParNameLabel.Name = "ParNameLabel"
        ParNameLabel.Size = New System.Drawing.Size(38, 13)
        ParNameLabel.TabIndex = 2
        ParNameLabel.Text = "Name:"
        '
        'Parint1Label
        '
        Parint1Label.AutoSize = True
        Parint1Label.Location = New System.Drawing.Point(14, 21)
        Parint1Label.Name = "Parint1Label"
        Parint1Label.Size = New System.Drawing.Size(63, 13)
        Parint1Label.TabIndex = 0
        Parint1Label.Text = "Ganzzahl 1:"
        '
        'Parint2Label
        '
        Parint2Label.AutoSize = True
        Parint2Label.Location = New System.Drawing.Point(14, 43)
        Parint2Label.Name = "Parint2Label"
        Parint2Label.Size = New System.Drawing.Size(63, 13)
        Parint2Label.TabIndex = 2
        Parint2Label.Text = "Ganzzahl 2:"
        '
        'Parfloat1Label
        '
        Parfloat1Label.AutoSize = True
        Parfloat1Label.Location = New System.Drawing.Point(144, 21)
        Parfloat1Label.Name = "Parfloat1Label"
        Parfloat1Label.Size = New System.Drawing.Size(73, 13)
        Parfloat1Label.TabIndex = 4
        Parfloat1Label.Text = "Kommazahl 1:"
        '
        'Parfloat2Label
        '
        Parfloat2Label.AutoSize = True
        Parfloat2Label.Location = New System.Drawing.Point(144, 43)
        Parfloat2Label.Name = "Parfloat2Label"
        Parfloat2Label.Size = New System.Drawing.Size(73, 13)
        Parfloat2Label.TabIndex = 6
        Parfloat2Label.Text = "Kommazahl 2:"
        '
        'ParStringValue1Label
        '
        ParStringValue1Label.AutoSize = True
        ParStringValue1Label.Location = New System.Drawing.Point(23, 34)
        ParStringValue1Label.Name = "ParStringValue1Label"
        ParStringValue1Label.Size = New System.Drawing.Size(40, 13)
        ParStringValue1Label.TabIndex = 0
        ParStringValue1Label.Text = "Text 1:"
        '
        'ParStringValue2Label
        '
        ParStringValue2Label.AutoSize = True
        ParStringValue2Label.Location = New System.Drawing.Point(23, 116)
        ParStringValue2Label.Name = "ParStringValue2Label"
        ParStringValue2Label.Size = New System.Drawing.Size(40, 13)
        ParStringValue2Label.TabIndex = 2
        ParStringValue2Label.Text = "Text 2:"
        '
        'ParStringValue3Label
        '
        ParStringValue3Label.AutoSize = True
        ParStringValue3Label.Location = New System.Drawing.Point(23, 200)
        ParStringValue3Label.Name = "ParStringValue3Label"
        ParStringValue3Label.Size = New System.Drawing.Size(40, 13)
        ParStringValue3Label.TabIndex = 4
        ParStringValue3Label.Text = "Text 3:"
        '
        'ParStringValue4Label
        '
        ParStringValue4Label.AutoSize = True
        ParStringValue4Label.Location = New System.Drawing.Point(23, 289)
        ParStringValue4Label.Name = "ParStringValue4Label"
        ParStringValue4Label.Size = New System.Drawing.Size(40, 13)
        ParStringValue4Label.TabIndex = 6
        ParStringValue4Label.Text = "Text 4:"
        '
        'TblParameterBindingSource
        '
        Me.TblParameterBindingSource.DataMember = "tblParameter"
        Me.TblParameterBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblParameterTableAdapter
        '
        Me.TblParameterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.icd10_2010TableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblDauermedikationVerlaufTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblIndikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblkommunikationTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblKrisenTableAdapter = Nothing
        Me.TableAdapterManager.tbllaenderTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Me.TblParameterTableAdapter
        Me.TableAdapterManager.tblReligionenTableAdapter = Nothing
        Me.TableAdapterManager.tblRoteListeLightTableAdapter = Nothing
        Me.TableAdapterManager.tblStatistikTableAdapter = Nothing
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblVerordnendeInstantenTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblParameterBindingNavigator
        '
        Me.TblParameterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblParameterBindingNavigator.BackgroundImage = My.Resources.Resources.bg_tabreiter1
        Me.TblParameterBindingNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TblParameterBindingNavigator.BindingSource = Me.TblParameterBindingSource
        Me.TblParameterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblParameterBindingNavigator.DeleteItem = Nothing
        Me.TblParameterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.TblParameterBindingNavigatorSaveItem})
        Me.TblParameterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblParameterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblParameterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblParameterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblParameterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblParameterBindingNavigator.Name = "TblParameterBindingNavigator"
        Me.TblParameterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblParameterBindingNavigator.Size = New System.Drawing.Size(1393, 25)
        Me.TblParameterBindingNavigator.TabIndex = 0
        Me.TblParameterBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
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
        'TblParameterBindingNavigatorSaveItem
        '
        Me.TblParameterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblParameterBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblParameterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblParameterBindingNavigatorSaveItem.Name = "TblParameterBindingNavigatorSaveItem"
        Me.TblParameterBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblParameterBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TblParameterDataGridView
        '
        Me.TblParameterDataGridView.AllowUserToAddRows = False
        Me.TblParameterDataGridView.AllowUserToDeleteRows = False
        Me.TblParameterDataGridView.AllowUserToOrderColumns = True
        Me.TblParameterDataGridView.AllowUserToResizeColumns = False
        Me.TblParameterDataGridView.AllowUserToResizeRows = False
        Me.TblParameterDataGridView.AutoGenerateColumns = False
        Me.TblParameterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblParameterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3})
        Me.TblParameterDataGridView.DataSource = Me.TblParameterBindingSource
        Me.TblParameterDataGridView.Location = New System.Drawing.Point(0, 438)
        Me.TblParameterDataGridView.Name = "TblParameterDataGridView"
        Me.TblParameterDataGridView.Size = New System.Drawing.Size(1283, 162)
        Me.TblParameterDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "parBeschreibung"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Beschreibung"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "parBereich"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Bereich"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "parName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "parStringValue1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Text 1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "parStringValue2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Text 2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "parStringValue3"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Text 3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "parStringValue4"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Text 4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "parint1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ganzzahl1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "parint2"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ganzzahl2"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "parfloat1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Kommazahl1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "parfloat2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Kommazahl2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "parbool1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Logisch1"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 60
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "parbool2"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Logisch2"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 60
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "parDefault"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Default"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'ParBeschreibungTextBox
        '
        Me.ParBeschreibungTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParBeschreibungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parBeschreibung", True))
        Me.ParBeschreibungTextBox.Location = New System.Drawing.Point(6, 19)
        Me.ParBeschreibungTextBox.Multiline = True
        Me.ParBeschreibungTextBox.Name = "ParBeschreibungTextBox"
        Me.ParBeschreibungTextBox.ReadOnly = True
        Me.ParBeschreibungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParBeschreibungTextBox.Size = New System.Drawing.Size(381, 81)
        Me.ParBeschreibungTextBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Brown
        Me.Label1.Location = New System.Drawing.Point(12, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1221, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Sie befinden sich im Systembereich. Alle Änderungen, die Se hier vornehmen werden" & _
            " in der Datenbank protokolliert. Unbedachtes Ändern der Parameters können zu fe" & _
            "hlerhaftem Programmverhalten führen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'gbBeschreibung
        '
        Me.gbBeschreibung.Controls.Add(Me.ParBeschreibungTextBox)
        Me.gbBeschreibung.Location = New System.Drawing.Point(15, 64)
        Me.gbBeschreibung.Name = "gbBeschreibung"
        Me.gbBeschreibung.Size = New System.Drawing.Size(393, 106)
        Me.gbBeschreibung.TabIndex = 5
        Me.gbBeschreibung.TabStop = False
        Me.gbBeschreibung.Text = "Beschreibung"
        '
        'gbSchluessel
        '
        Me.gbSchluessel.Controls.Add(ParNameLabel)
        Me.gbSchluessel.Controls.Add(Me.ParNameTextBox)
        Me.gbSchluessel.Controls.Add(ParBereichLabel)
        Me.gbSchluessel.Controls.Add(Me.ParBereichTextBox)
        Me.gbSchluessel.Location = New System.Drawing.Point(15, 173)
        Me.gbSchluessel.Name = "gbSchluessel"
        Me.gbSchluessel.Size = New System.Drawing.Size(393, 61)
        Me.gbSchluessel.TabIndex = 6
        Me.gbSchluessel.TabStop = False
        Me.gbSchluessel.Text = "Schlüssel"
        '
        'ParNameTextBox
        '
        Me.ParNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parName", True))
        Me.ParNameTextBox.Location = New System.Drawing.Point(84, 36)
        Me.ParNameTextBox.Name = "ParNameTextBox"
        Me.ParNameTextBox.ReadOnly = True
        Me.ParNameTextBox.Size = New System.Drawing.Size(302, 20)
        Me.ParNameTextBox.TabIndex = 3
        '
        'ParBereichTextBox
        '
        Me.ParBereichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParBereichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parBereich", True))
        Me.ParBereichTextBox.Location = New System.Drawing.Point(84, 14)
        Me.ParBereichTextBox.Name = "ParBereichTextBox"
        Me.ParBereichTextBox.ReadOnly = True
        Me.ParBereichTextBox.Size = New System.Drawing.Size(302, 20)
        Me.ParBereichTextBox.TabIndex = 1
        '
        'gbZahlen
        '
        Me.gbZahlen.Controls.Add(Parfloat2Label)
        Me.gbZahlen.Controls.Add(Me.Parfloat2TextBox)
        Me.gbZahlen.Controls.Add(Parfloat1Label)
        Me.gbZahlen.Controls.Add(Me.Parfloat1TextBox)
        Me.gbZahlen.Controls.Add(Parint2Label)
        Me.gbZahlen.Controls.Add(Me.Parint2TextBox)
        Me.gbZahlen.Controls.Add(Parint1Label)
        Me.gbZahlen.Controls.Add(Me.Parint1TextBox)
        Me.gbZahlen.Location = New System.Drawing.Point(15, 240)
        Me.gbZahlen.Name = "gbZahlen"
        Me.gbZahlen.Size = New System.Drawing.Size(392, 77)
        Me.gbZahlen.TabIndex = 0
        Me.gbZahlen.TabStop = False
        Me.gbZahlen.Text = "Zahlen"
        '
        'Parfloat2TextBox
        '
        Me.Parfloat2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Parfloat2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parfloat2", True))
        Me.Parfloat2TextBox.Location = New System.Drawing.Point(232, 41)
        Me.Parfloat2TextBox.Name = "Parfloat2TextBox"
        Me.Parfloat2TextBox.Size = New System.Drawing.Size(154, 20)
        Me.Parfloat2TextBox.TabIndex = 3
        '
        'Parfloat1TextBox
        '
        Me.Parfloat1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Parfloat1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parfloat1", True))
        Me.Parfloat1TextBox.Location = New System.Drawing.Point(232, 19)
        Me.Parfloat1TextBox.Name = "Parfloat1TextBox"
        Me.Parfloat1TextBox.Size = New System.Drawing.Size(154, 20)
        Me.Parfloat1TextBox.TabIndex = 2
        '
        'Parint2TextBox
        '
        Me.Parint2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Parint2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parint2", True))
        Me.Parint2TextBox.Location = New System.Drawing.Point(84, 40)
        Me.Parint2TextBox.Name = "Parint2TextBox"
        Me.Parint2TextBox.Size = New System.Drawing.Size(45, 20)
        Me.Parint2TextBox.TabIndex = 1
        '
        'Parint1TextBox
        '
        Me.Parint1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Parint1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parint1", True))
        Me.Parint1TextBox.Location = New System.Drawing.Point(84, 18)
        Me.Parint1TextBox.Name = "Parint1TextBox"
        Me.Parint1TextBox.Size = New System.Drawing.Size(45, 20)
        Me.Parint1TextBox.TabIndex = 0
        '
        'gbTexte
        '
        Me.gbTexte.Controls.Add(ParStringValue4Label)
        Me.gbTexte.Controls.Add(Me.ParStringValue4TextBox)
        Me.gbTexte.Controls.Add(ParStringValue3Label)
        Me.gbTexte.Controls.Add(Me.ParStringValue3TextBox)
        Me.gbTexte.Controls.Add(ParStringValue2Label)
        Me.gbTexte.Controls.Add(Me.ParStringValue2TextBox)
        Me.gbTexte.Controls.Add(ParStringValue1Label)
        Me.gbTexte.Controls.Add(Me.ParStringValue1TextBox)
        Me.gbTexte.Location = New System.Drawing.Point(414, 64)
        Me.gbTexte.Name = "gbTexte"
        Me.gbTexte.Size = New System.Drawing.Size(869, 354)
        Me.gbTexte.TabIndex = 2
        Me.gbTexte.TabStop = False
        Me.gbTexte.Text = "Texte"
        '
        'ParStringValue4TextBox
        '
        Me.ParStringValue4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParStringValue4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parStringValue4", True))
        Me.ParStringValue4TextBox.Location = New System.Drawing.Point(69, 261)
        Me.ParStringValue4TextBox.Multiline = True
        Me.ParStringValue4TextBox.Name = "ParStringValue4TextBox"
        Me.ParStringValue4TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParStringValue4TextBox.Size = New System.Drawing.Size(794, 81)
        Me.ParStringValue4TextBox.TabIndex = 3
        '
        'ParStringValue3TextBox
        '
        Me.ParStringValue3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParStringValue3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parStringValue3", True))
        Me.ParStringValue3TextBox.Location = New System.Drawing.Point(69, 179)
        Me.ParStringValue3TextBox.Multiline = True
        Me.ParStringValue3TextBox.Name = "ParStringValue3TextBox"
        Me.ParStringValue3TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParStringValue3TextBox.Size = New System.Drawing.Size(794, 81)
        Me.ParStringValue3TextBox.TabIndex = 2
        '
        'ParStringValue2TextBox
        '
        Me.ParStringValue2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParStringValue2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parStringValue2", True))
        Me.ParStringValue2TextBox.Location = New System.Drawing.Point(69, 97)
        Me.ParStringValue2TextBox.Multiline = True
        Me.ParStringValue2TextBox.Name = "ParStringValue2TextBox"
        Me.ParStringValue2TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParStringValue2TextBox.Size = New System.Drawing.Size(794, 81)
        Me.ParStringValue2TextBox.TabIndex = 1
        '
        'ParStringValue1TextBox
        '
        Me.ParStringValue1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParStringValue1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParameterBindingSource, "parStringValue1", True))
        Me.ParStringValue1TextBox.Location = New System.Drawing.Point(69, 15)
        Me.ParStringValue1TextBox.Multiline = True
        Me.ParStringValue1TextBox.Name = "ParStringValue1TextBox"
        Me.ParStringValue1TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParStringValue1TextBox.Size = New System.Drawing.Size(794, 81)
        Me.ParStringValue1TextBox.TabIndex = 0
        '
        'gbLogisch
        '
        Me.gbLogisch.Controls.Add(Me.ParDefaultCheckBox)
        Me.gbLogisch.Controls.Add(Me.Parbool2CheckBox)
        Me.gbLogisch.Controls.Add(Me.Parbool1CheckBox)
        Me.gbLogisch.Location = New System.Drawing.Point(16, 323)
        Me.gbLogisch.Name = "gbLogisch"
        Me.gbLogisch.Size = New System.Drawing.Size(392, 95)
        Me.gbLogisch.TabIndex = 1
        Me.gbLogisch.TabStop = False
        Me.gbLogisch.Text = "Logische Werte"
        '
        'ParDefaultCheckBox
        '
        Me.ParDefaultCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblParameterBindingSource, "parDefault", True))
        Me.ParDefaultCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ParDefaultCheckBox.Location = New System.Drawing.Point(16, 61)
        Me.ParDefaultCheckBox.Name = "ParDefaultCheckBox"
        Me.ParDefaultCheckBox.Size = New System.Drawing.Size(166, 24)
        Me.ParDefaultCheckBox.TabIndex = 2
        Me.ParDefaultCheckBox.Text = "Default (Bei Listen)"
        Me.ParDefaultCheckBox.UseVisualStyleBackColor = True
        '
        'Parbool2CheckBox
        '
        Me.Parbool2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblParameterBindingSource, "parbool2", True))
        Me.Parbool2CheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Parbool2CheckBox.Location = New System.Drawing.Point(16, 40)
        Me.Parbool2CheckBox.Name = "Parbool2CheckBox"
        Me.Parbool2CheckBox.Size = New System.Drawing.Size(272, 24)
        Me.Parbool2CheckBox.TabIndex = 1
        Me.Parbool2CheckBox.Text = "Logischer Wert 2"
        Me.Parbool2CheckBox.UseVisualStyleBackColor = True
        '
        'Parbool1CheckBox
        '
        Me.Parbool1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblParameterBindingSource, "parbool1", True))
        Me.Parbool1CheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Parbool1CheckBox.Location = New System.Drawing.Point(16, 19)
        Me.Parbool1CheckBox.Name = "Parbool1CheckBox"
        Me.Parbool1CheckBox.Size = New System.Drawing.Size(286, 24)
        Me.Parbool1CheckBox.TabIndex = 0
        Me.Parbool1CheckBox.Text = "Logischer Wert 1"
        Me.Parbool1CheckBox.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1393, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SpeichernToolStripMenuItem.Text = "&Speichern"
        '
        'fparameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1393, 628)
        Me.Controls.Add(Me.gbLogisch)
        Me.Controls.Add(Me.gbTexte)
        Me.Controls.Add(Me.gbZahlen)
        Me.Controls.Add(Me.gbSchluessel)
        Me.Controls.Add(Me.gbBeschreibung)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TblParameterDataGridView)
        Me.Controls.Add(Me.TblParameterBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fparameter"
        Me.Text = "dradedor Systemverwaltung"
        CType(Me.TblParameterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblParameterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblParameterBindingNavigator.ResumeLayout(False)
        Me.TblParameterBindingNavigator.PerformLayout()
        CType(Me.TblParameterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBeschreibung.ResumeLayout(False)
        Me.gbBeschreibung.PerformLayout()
        Me.gbSchluessel.ResumeLayout(False)
        Me.gbSchluessel.PerformLayout()
        Me.gbZahlen.ResumeLayout(False)
        Me.gbZahlen.PerformLayout()
        Me.gbTexte.ResumeLayout(False)
        Me.gbTexte.PerformLayout()
        Me.gbLogisch.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblParameterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblParameterTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblParameterTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblParameterBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblParameterBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblParameterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ParBeschreibungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbBeschreibung As System.Windows.Forms.GroupBox
    Friend WithEvents gbSchluessel As System.Windows.Forms.GroupBox
    Friend WithEvents gbZahlen As System.Windows.Forms.GroupBox
    Friend WithEvents gbTexte As System.Windows.Forms.GroupBox
    Friend WithEvents gbLogisch As System.Windows.Forms.GroupBox
    Friend WithEvents ParBereichTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Parint2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Parint1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Parfloat1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Parfloat2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParDefaultCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Parbool2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Parbool1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ParStringValue1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParStringValue4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParStringValue3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParStringValue2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
