<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fRoteListe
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
        Me.components = New System.ComponentModel.Container()
        Dim RllWirkstoffeLabel As System.Windows.Forms.Label
        Dim RllStandardMedikamentLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim RllDarreichungsformLabel As System.Windows.Forms.Label
        Dim RllWirkstoffMengeLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Rll_indidLabel As System.Windows.Forms.Label
        Dim Rll_appidLabel As System.Windows.Forms.Label
        Dim Rll_mgrIDLabel As System.Windows.Forms.Label
        Dim LabelEinheit As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fRoteListe))
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet()
        Me.TblRoteListeLightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblRoteListeLightTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblRoteListeLightTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        Me.TblRoteListeLightBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TblRoteListeLightBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCopy = New System.Windows.Forms.ToolStripButton()
        Me.TSBTakeit = New System.Windows.Forms.ToolStripButton()
        Me.dgvRoteListeLight = New System.Windows.Forms.DataGridView()
        Me.dgvWirklstoffe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvMedikament = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDarreichungsform = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvWirkstoffmenge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RllWirkstoffeTextBox = New System.Windows.Forms.TextBox()
        Me.RllStandardMedikamentTextBox = New System.Windows.Forms.TextBox()
        Me.RllDarreichungsformTextBox = New System.Windows.Forms.TextBox()
        Me.RllWirkstoffMengeTextBox = New System.Windows.Forms.TextBox()
        Me.Rll_indidComboBox = New System.Windows.Forms.ComboBox()
        Me.TblIndikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rll_appidComboBox = New System.Windows.Forms.ComboBox()
        Me.TblApplikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rll_mgrIDComboBox = New System.Windows.Forms.ComboBox()
        Me.TblMedikamentengruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblDarreichungsfom = New System.Windows.Forms.Label()
        Me.cbEinheiten = New System.Windows.Forms.ComboBox()
        Me.TblEinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        RllWirkstoffeLabel = New System.Windows.Forms.Label()
        RllStandardMedikamentLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        RllDarreichungsformLabel = New System.Windows.Forms.Label()
        RllWirkstoffMengeLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Rll_indidLabel = New System.Windows.Forms.Label()
        Rll_appidLabel = New System.Windows.Forms.Label()
        Rll_mgrIDLabel = New System.Windows.Forms.Label()
        LabelEinheit = New System.Windows.Forms.Label()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRoteListeLightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRoteListeLightBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblRoteListeLightBindingNavigator.SuspendLayout()
        CType(Me.dgvRoteListeLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RllWirkstoffeLabel
        '
        RllWirkstoffeLabel.AutoSize = True
        RllWirkstoffeLabel.Location = New System.Drawing.Point(9, 56)
        RllWirkstoffeLabel.Name = "RllWirkstoffeLabel"
        RllWirkstoffeLabel.Size = New System.Drawing.Size(64, 13)
        RllWirkstoffeLabel.TabIndex = 2
        RllWirkstoffeLabel.Text = "Wirkstoff(e):"
        '
        'RllStandardMedikamentLabel
        '
        RllStandardMedikamentLabel.AutoSize = True
        RllStandardMedikamentLabel.Location = New System.Drawing.Point(9, 82)
        RllStandardMedikamentLabel.Name = "RllStandardMedikamentLabel"
        RllStandardMedikamentLabel.Size = New System.Drawing.Size(68, 13)
        RllStandardMedikamentLabel.TabIndex = 4
        RllStandardMedikamentLabel.Text = "Medikament:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(381, 82)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(130, 13)
        Label1.TabIndex = 8
        Label1.Text = "(standardmäßig verordnet)"
        '
        'RllDarreichungsformLabel
        '
        RllDarreichungsformLabel.AutoSize = True
        RllDarreichungsformLabel.Location = New System.Drawing.Point(9, 110)
        RllDarreichungsformLabel.Name = "RllDarreichungsformLabel"
        RllDarreichungsformLabel.Size = New System.Drawing.Size(93, 13)
        RllDarreichungsformLabel.TabIndex = 9
        RllDarreichungsformLabel.Text = "Darreichungsform:"
        '
        'RllWirkstoffMengeLabel
        '
        RllWirkstoffMengeLabel.AutoSize = True
        RllWirkstoffMengeLabel.Location = New System.Drawing.Point(9, 136)
        RllWirkstoffMengeLabel.Name = "RllWirkstoffMengeLabel"
        RllWirkstoffMengeLabel.Size = New System.Drawing.Size(75, 13)
        RllWirkstoffMengeLabel.TabIndex = 11
        RllWirkstoffMengeLabel.Text = "Konzentration:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(381, 136)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(152, 13)
        Label2.TabIndex = 13
        Label2.Text = "->Einheit pro Darreichungsform"
        '
        'Rll_indidLabel
        '
        Rll_indidLabel.AutoSize = True
        Rll_indidLabel.Location = New System.Drawing.Point(623, 56)
        Rll_indidLabel.Name = "Rll_indidLabel"
        Rll_indidLabel.Size = New System.Drawing.Size(56, 13)
        Rll_indidLabel.TabIndex = 14
        Rll_indidLabel.Text = "Indikation:"
        '
        'Rll_appidLabel
        '
        Rll_appidLabel.AutoSize = True
        Rll_appidLabel.Location = New System.Drawing.Point(623, 82)
        Rll_appidLabel.Name = "Rll_appidLabel"
        Rll_appidLabel.Size = New System.Drawing.Size(62, 13)
        Rll_appidLabel.TabIndex = 16
        Rll_appidLabel.Text = "Applikation:"
        '
        'Rll_mgrIDLabel
        '
        Rll_mgrIDLabel.AutoSize = True
        Rll_mgrIDLabel.Location = New System.Drawing.Point(623, 108)
        Rll_mgrIDLabel.Name = "Rll_mgrIDLabel"
        Rll_mgrIDLabel.Size = New System.Drawing.Size(113, 13)
        Rll_mgrIDLabel.TabIndex = 18
        Rll_mgrIDLabel.Text = "Medikamentengruppe:"
        '
        'LabelEinheit
        '
        LabelEinheit.AutoSize = True
        LabelEinheit.Location = New System.Drawing.Point(623, 136)
        LabelEinheit.Name = "LabelEinheit"
        LabelEinheit.Size = New System.Drawing.Size(39, 13)
        LabelEinheit.TabIndex = 22
        LabelEinheit.Text = "Einheit"
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblRoteListeLightBindingSource
        '
        Me.TblRoteListeLightBindingSource.DataMember = "tblRoteListeLight"
        Me.TblRoteListeLightBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'TblRoteListeLightTableAdapter
        '
        Me.TblRoteListeLightTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.icd10_2010TableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBeatmungsgeräteTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblDauermedikationVerlaufTableAdapter = Nothing
        Me.TableAdapterManager.tblEinheitenTableAdapter = Nothing
        Me.TableAdapterManager.tblErnährungsZugängeTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblIndikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblkommunikationTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblKrisenTableAdapter = Nothing
        Me.TableAdapterManager.tbllaenderTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblReligionenTableAdapter = Nothing
        Me.TableAdapterManager.tblRoteListeLightTableAdapter = Me.TblRoteListeLightTableAdapter
        Me.TableAdapterManager.tblStatistikTableAdapter = Nothing
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblVerordnendeInstantenTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.tblZugangsartenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblRoteListeLightBindingNavigator
        '
        Me.TblRoteListeLightBindingNavigator.AddNewItem = Nothing
        Me.TblRoteListeLightBindingNavigator.BindingSource = Me.TblRoteListeLightBindingSource
        Me.TblRoteListeLightBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblRoteListeLightBindingNavigator.DeleteItem = Nothing
        Me.TblRoteListeLightBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblRoteListeLightBindingNavigatorSaveItem, Me.ToolStripButtonCopy, Me.TSBTakeit})
        Me.TblRoteListeLightBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblRoteListeLightBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblRoteListeLightBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblRoteListeLightBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblRoteListeLightBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblRoteListeLightBindingNavigator.Name = "TblRoteListeLightBindingNavigator"
        Me.TblRoteListeLightBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblRoteListeLightBindingNavigator.Size = New System.Drawing.Size(1039, 25)
        Me.TblRoteListeLightBindingNavigator.TabIndex = 0
        Me.TblRoteListeLightBindingNavigator.Text = "BindingNavigator1"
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
        'TblRoteListeLightBindingNavigatorSaveItem
        '
        Me.TblRoteListeLightBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblRoteListeLightBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblRoteListeLightBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblRoteListeLightBindingNavigatorSaveItem.Name = "TblRoteListeLightBindingNavigatorSaveItem"
        Me.TblRoteListeLightBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblRoteListeLightBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonCopy
        '
        Me.ToolStripButtonCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCopy.Image = My.Resources.Resources.copy
        Me.ToolStripButtonCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCopy.Name = "ToolStripButtonCopy"
        Me.ToolStripButtonCopy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonCopy.Text = "Kopieren"
        '
        'TSBTakeit
        '
        Me.TSBTakeit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBTakeit.Image = My.Resources.Resources.document_down
        Me.TSBTakeit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBTakeit.Name = "TSBTakeit"
        Me.TSBTakeit.Size = New System.Drawing.Size(23, 22)
        Me.TSBTakeit.Text = "Übernehmen"
        '
        'dgvRoteListeLight
        '
        Me.dgvRoteListeLight.AllowUserToAddRows = False
        Me.dgvRoteListeLight.AllowUserToDeleteRows = False
        Me.dgvRoteListeLight.AutoGenerateColumns = False
        Me.dgvRoteListeLight.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRoteListeLight.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvWirklstoffe, Me.dgvMedikament, Me.dgvDarreichungsform, Me.dgvWirkstoffmenge})
        Me.dgvRoteListeLight.DataSource = Me.TblRoteListeLightBindingSource
        Me.dgvRoteListeLight.Location = New System.Drawing.Point(12, 159)
        Me.dgvRoteListeLight.Name = "dgvRoteListeLight"
        Me.dgvRoteListeLight.ReadOnly = True
        Me.dgvRoteListeLight.Size = New System.Drawing.Size(948, 339)
        Me.dgvRoteListeLight.TabIndex = 1
        '
        'dgvWirklstoffe
        '
        Me.dgvWirklstoffe.DataPropertyName = "rllWirkstoffe"
        Me.dgvWirklstoffe.FillWeight = 200.0!
        Me.dgvWirklstoffe.HeaderText = "Wirkstoff(e)"
        Me.dgvWirklstoffe.Name = "dgvWirklstoffe"
        Me.dgvWirklstoffe.ReadOnly = True
        Me.dgvWirklstoffe.Width = 300
        '
        'dgvMedikament
        '
        Me.dgvMedikament.DataPropertyName = "rllStandardMedikament"
        Me.dgvMedikament.FillWeight = 200.0!
        Me.dgvMedikament.HeaderText = "Standard Medikament"
        Me.dgvMedikament.Name = "dgvMedikament"
        Me.dgvMedikament.ReadOnly = True
        Me.dgvMedikament.Width = 300
        '
        'dgvDarreichungsform
        '
        Me.dgvDarreichungsform.DataPropertyName = "rllDarreichungsform"
        Me.dgvDarreichungsform.HeaderText = "Darreichungsform"
        Me.dgvDarreichungsform.Name = "dgvDarreichungsform"
        Me.dgvDarreichungsform.ReadOnly = True
        Me.dgvDarreichungsform.Width = 200
        '
        'dgvWirkstoffmenge
        '
        Me.dgvWirkstoffmenge.DataPropertyName = "rllWirkstoffMenge"
        Me.dgvWirkstoffmenge.HeaderText = "Wirkstoffmenge"
        Me.dgvWirkstoffmenge.Name = "dgvWirkstoffmenge"
        Me.dgvWirkstoffmenge.ReadOnly = True
        '
        'RllWirkstoffeTextBox
        '
        Me.RllWirkstoffeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRoteListeLightBindingSource, "rllWirkstoffe", True))
        Me.RllWirkstoffeTextBox.Location = New System.Drawing.Point(121, 53)
        Me.RllWirkstoffeTextBox.Name = "RllWirkstoffeTextBox"
        Me.RllWirkstoffeTextBox.Size = New System.Drawing.Size(254, 20)
        Me.RllWirkstoffeTextBox.TabIndex = 3
        '
        'RllStandardMedikamentTextBox
        '
        Me.RllStandardMedikamentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRoteListeLightBindingSource, "rllStandardMedikament", True))
        Me.RllStandardMedikamentTextBox.Location = New System.Drawing.Point(121, 79)
        Me.RllStandardMedikamentTextBox.Name = "RllStandardMedikamentTextBox"
        Me.RllStandardMedikamentTextBox.Size = New System.Drawing.Size(254, 20)
        Me.RllStandardMedikamentTextBox.TabIndex = 5
        '
        'RllDarreichungsformTextBox
        '
        Me.RllDarreichungsformTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRoteListeLightBindingSource, "rllDarreichungsform", True))
        Me.RllDarreichungsformTextBox.Location = New System.Drawing.Point(121, 107)
        Me.RllDarreichungsformTextBox.Name = "RllDarreichungsformTextBox"
        Me.RllDarreichungsformTextBox.Size = New System.Drawing.Size(254, 20)
        Me.RllDarreichungsformTextBox.TabIndex = 10
        '
        'RllWirkstoffMengeTextBox
        '
        Me.RllWirkstoffMengeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRoteListeLightBindingSource, "rllWirkstoffMenge", True))
        Me.RllWirkstoffMengeTextBox.Location = New System.Drawing.Point(121, 133)
        Me.RllWirkstoffMengeTextBox.Name = "RllWirkstoffMengeTextBox"
        Me.RllWirkstoffMengeTextBox.Size = New System.Drawing.Size(254, 20)
        Me.RllWirkstoffMengeTextBox.TabIndex = 12
        '
        'Rll_indidComboBox
        '
        Me.Rll_indidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Rll_indidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblRoteListeLightBindingSource, "rll_indid", True))
        Me.Rll_indidComboBox.DataSource = Me.TblIndikationenBindingSource
        Me.Rll_indidComboBox.DisplayMember = "indname"
        Me.Rll_indidComboBox.FormattingEnabled = True
        Me.Rll_indidComboBox.Location = New System.Drawing.Point(742, 53)
        Me.Rll_indidComboBox.Name = "Rll_indidComboBox"
        Me.Rll_indidComboBox.Size = New System.Drawing.Size(218, 21)
        Me.Rll_indidComboBox.TabIndex = 15
        Me.Rll_indidComboBox.ValueMember = "indid"
        '
        'TblIndikationenBindingSource
        '
        Me.TblIndikationenBindingSource.DataSource = GetType(dradedor.tblIndikationen)
        '
        'Rll_appidComboBox
        '
        Me.Rll_appidComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Rll_appidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblRoteListeLightBindingSource, "rll_appid", True))
        Me.Rll_appidComboBox.DataSource = Me.TblApplikationenBindingSource
        Me.Rll_appidComboBox.DisplayMember = "appname"
        Me.Rll_appidComboBox.FormattingEnabled = True
        Me.Rll_appidComboBox.Location = New System.Drawing.Point(742, 79)
        Me.Rll_appidComboBox.Name = "Rll_appidComboBox"
        Me.Rll_appidComboBox.Size = New System.Drawing.Size(218, 21)
        Me.Rll_appidComboBox.TabIndex = 17
        Me.Rll_appidComboBox.ValueMember = "appid"
        '
        'TblApplikationenBindingSource
        '
        Me.TblApplikationenBindingSource.DataSource = GetType(dradedor.tblApplikationen)
        '
        'Rll_mgrIDComboBox
        '
        Me.Rll_mgrIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Rll_mgrIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblRoteListeLightBindingSource, "rll_mgrID", True))
        Me.Rll_mgrIDComboBox.DataSource = Me.TblMedikamentengruppeBindingSource
        Me.Rll_mgrIDComboBox.DisplayMember = "mgrName"
        Me.Rll_mgrIDComboBox.FormattingEnabled = True
        Me.Rll_mgrIDComboBox.Location = New System.Drawing.Point(742, 107)
        Me.Rll_mgrIDComboBox.Name = "Rll_mgrIDComboBox"
        Me.Rll_mgrIDComboBox.Size = New System.Drawing.Size(218, 21)
        Me.Rll_mgrIDComboBox.TabIndex = 19
        Me.Rll_mgrIDComboBox.ValueMember = "mgrid"
        '
        'TblMedikamentengruppeBindingSource
        '
        Me.TblMedikamentengruppeBindingSource.DataSource = GetType(dradedor.tblMedikamentengruppe)
        '
        'lblDarreichungsfom
        '
        Me.lblDarreichungsfom.AutoSize = True
        Me.lblDarreichungsfom.Location = New System.Drawing.Point(382, 114)
        Me.lblDarreichungsfom.Name = "lblDarreichungsfom"
        Me.lblDarreichungsfom.Size = New System.Drawing.Size(129, 13)
        Me.lblDarreichungsfom.TabIndex = 20
        Me.lblDarreichungsfom.Text = "(z.B.:Tablette,Tropfen,ml) "
        '
        'cbEinheiten
        '
        Me.cbEinheiten.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbEinheiten.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblRoteListeLightBindingSource, "rll_eihID", True))
        Me.cbEinheiten.DataSource = Me.TblEinheitenBindingSource
        Me.cbEinheiten.DisplayMember = "eihBezeichnung"
        Me.cbEinheiten.FormattingEnabled = True
        Me.cbEinheiten.Location = New System.Drawing.Point(742, 132)
        Me.cbEinheiten.Name = "cbEinheiten"
        Me.cbEinheiten.Size = New System.Drawing.Size(218, 21)
        Me.cbEinheiten.TabIndex = 21
        Me.cbEinheiten.ValueMember = "eihID"
        '
        'TblEinheitenBindingSource
        '
        Me.TblEinheitenBindingSource.DataSource = GetType(dradedor.tblEinheiten)
        '
        'fRoteListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 518)
        Me.Controls.Add(LabelEinheit)
        Me.Controls.Add(Me.cbEinheiten)
        Me.Controls.Add(Me.lblDarreichungsfom)
        Me.Controls.Add(Rll_mgrIDLabel)
        Me.Controls.Add(Me.Rll_mgrIDComboBox)
        Me.Controls.Add(Rll_appidLabel)
        Me.Controls.Add(Me.Rll_appidComboBox)
        Me.Controls.Add(Rll_indidLabel)
        Me.Controls.Add(Me.Rll_indidComboBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(RllWirkstoffMengeLabel)
        Me.Controls.Add(Me.RllWirkstoffMengeTextBox)
        Me.Controls.Add(RllDarreichungsformLabel)
        Me.Controls.Add(Me.RllDarreichungsformTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(RllStandardMedikamentLabel)
        Me.Controls.Add(Me.RllStandardMedikamentTextBox)
        Me.Controls.Add(RllWirkstoffeLabel)
        Me.Controls.Add(Me.RllWirkstoffeTextBox)
        Me.Controls.Add(Me.dgvRoteListeLight)
        Me.Controls.Add(Me.TblRoteListeLightBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fRoteListe"
        Me.Text = "Rote Liste Light - Interne Medikamentenliste"
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRoteListeLightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRoteListeLightBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblRoteListeLightBindingNavigator.ResumeLayout(False)
        Me.TblRoteListeLightBindingNavigator.PerformLayout()
        CType(Me.dgvRoteListeLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMedikamentengruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblRoteListeLightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblRoteListeLightTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblRoteListeLightTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblRoteListeLightBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblRoteListeLightBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvRoteListeLight As System.Windows.Forms.DataGridView
    Friend WithEvents RllWirkstoffeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RllStandardMedikamentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RllDarreichungsformTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RllWirkstoffMengeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rll_indidComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Rll_appidComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Rll_mgrIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TblIndikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblApplikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMedikamentengruppeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripButtonCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblDarreichungsfom As System.Windows.Forms.Label
    Friend WithEvents TSBTakeit As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvWirklstoffe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvMedikament As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvDarreichungsform As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvWirkstoffmenge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbEinheiten As System.Windows.Forms.ComboBox
    Friend WithEvents TblEinheitenBindingSource As System.Windows.Forms.BindingSource
End Class
