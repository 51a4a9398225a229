<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fErnährungsZugänge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fErnährungsZugänge))
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet()
        Me.TblErnährungsZugängeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblErnährungsZugängeTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblErnährungsZugängeTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        Me.TblErnährungsZugängeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblErnährungsZugängeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TblErnährungsZugängeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblErnährungsZugängeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblErnährungsZugängeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblErnährungsZugängeBindingNavigator.SuspendLayout()
        CType(Me.TblErnährungsZugängeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblErnährungsZugängeBindingSource
        '
        Me.TblErnährungsZugängeBindingSource.DataMember = "tblErnährungsZugänge"
        Me.TblErnährungsZugängeBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'TblErnährungsZugängeTableAdapter
        '
        Me.TblErnährungsZugängeTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tblEinheitenTableAdapter = Nothing
        Me.TableAdapterManager.tblErnährungsZugängeTableAdapter = Me.TblErnährungsZugängeTableAdapter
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
        Me.TableAdapterManager.tblRoteListeLightTableAdapter = Nothing
        Me.TableAdapterManager.tblStatistikTableAdapter = Nothing
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblVerordnendeInstantenTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.tblZugangsartenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblErnährungsZugängeBindingNavigator
        '
        Me.TblErnährungsZugängeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblErnährungsZugängeBindingNavigator.BindingSource = Me.TblErnährungsZugängeBindingSource
        Me.TblErnährungsZugängeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblErnährungsZugängeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblErnährungsZugängeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblErnährungsZugängeBindingNavigatorSaveItem})
        Me.TblErnährungsZugängeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblErnährungsZugängeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblErnährungsZugängeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblErnährungsZugängeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblErnährungsZugängeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblErnährungsZugängeBindingNavigator.Name = "TblErnährungsZugängeBindingNavigator"
        Me.TblErnährungsZugängeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblErnährungsZugängeBindingNavigator.Size = New System.Drawing.Size(365, 25)
        Me.TblErnährungsZugängeBindingNavigator.TabIndex = 0
        Me.TblErnährungsZugängeBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        'TblErnährungsZugängeBindingNavigatorSaveItem
        '
        Me.TblErnährungsZugängeBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblErnährungsZugängeBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblErnährungsZugängeBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblErnährungsZugängeBindingNavigatorSaveItem.Name = "TblErnährungsZugängeBindingNavigatorSaveItem"
        Me.TblErnährungsZugängeBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblErnährungsZugängeBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TblErnährungsZugängeDataGridView
        '
        Me.TblErnährungsZugängeDataGridView.AutoGenerateColumns = False
        Me.TblErnährungsZugängeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblErnährungsZugängeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TblErnährungsZugängeDataGridView.DataSource = Me.TblErnährungsZugängeBindingSource
        Me.TblErnährungsZugängeDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.TblErnährungsZugängeDataGridView.Name = "TblErnährungsZugängeDataGridView"
        Me.TblErnährungsZugängeDataGridView.Size = New System.Drawing.Size(267, 434)
        Me.TblErnährungsZugängeDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "erzName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bezeichnung"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'fErnährungsZugänge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 526)
        Me.Controls.Add(Me.TblErnährungsZugängeDataGridView)
        Me.Controls.Add(Me.TblErnährungsZugängeBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fErnährungsZugänge"
        Me.Text = "Ernährungszugänge"
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblErnährungsZugängeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblErnährungsZugängeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblErnährungsZugängeBindingNavigator.ResumeLayout(False)
        Me.TblErnährungsZugängeBindingNavigator.PerformLayout()
        CType(Me.TblErnährungsZugängeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblErnährungsZugängeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblErnährungsZugängeTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblErnährungsZugängeTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblErnährungsZugängeBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblErnährungsZugängeBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblErnährungsZugängeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
