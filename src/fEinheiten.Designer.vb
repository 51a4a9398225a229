<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fEinheiten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEinheiten))
        Me.TblEinheitenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblEinheitenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TblEinheitenDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblEinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.TblEinheitenTableAdapter = New _SAPV_QUATALINDataSetTableAdapters.tblEinheitenTableAdapter
        Me.TableAdapterManager = New _SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        CType(Me.TblEinheitenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblEinheitenBindingNavigator.SuspendLayout()
        CType(Me.TblEinheitenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TblEinheitenBindingNavigator
        Me.TblEinheitenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblEinheitenBindingNavigator.BindingSource = Me.TblEinheitenBindingSource
        Me.TblEinheitenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblEinheitenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblEinheitenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblEinheitenBindingNavigatorSaveItem})
        Me.TblEinheitenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblEinheitenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblEinheitenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblEinheitenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblEinheitenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblEinheitenBindingNavigator.Name = "TblEinheitenBindingNavigator"
        Me.TblEinheitenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblEinheitenBindingNavigator.Size = New System.Drawing.Size(402, 25)
        Me.TblEinheitenBindingNavigator.TabIndex = 0
        Me.TblEinheitenBindingNavigator.Text = "BindingNavigator1"
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'TblEinheitenBindingNavigatorSaveItem
        Me.TblEinheitenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblEinheitenBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblEinheitenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblEinheitenBindingNavigatorSaveItem.Name = "TblEinheitenBindingNavigatorSaveItem"
        Me.TblEinheitenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblEinheitenBindingNavigatorSaveItem.Text = "Daten speichern"
        'TblEinheitenDataGridView
        Me.TblEinheitenDataGridView.AutoGenerateColumns = False
        Me.TblEinheitenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblEinheitenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TblEinheitenDataGridView.DataSource = Me.TblEinheitenBindingSource
        Me.TblEinheitenDataGridView.Location = New System.Drawing.Point(12, 42)
        Me.TblEinheitenDataGridView.Name = "TblEinheitenDataGridView"
        Me.TblEinheitenDataGridView.Size = New System.Drawing.Size(354, 332)
        Me.TblEinheitenDataGridView.TabIndex = 1
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "eihBezeichnung"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bezeichnung"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "eihFaktor"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Faktor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        'TblEinheitenBindingSource
        Me.TblEinheitenBindingSource.DataMember = "tblEinheiten"
        Me.TblEinheitenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '_SAPV_QUATALINDataSet
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TblEinheitenTableAdapter
        Me.TblEinheitenTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.icd10_2010TableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblDauermedikationVerlaufTableAdapter = Nothing
        Me.TableAdapterManager.tblEinheitenTableAdapter = Me.TblEinheitenTableAdapter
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
        Me.TableAdapterManager.tblRoteListeLightTableAdapter = Nothing
        Me.TableAdapterManager.tblStatistikTableAdapter = Nothing
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblVerordnendeInstantenTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.tblZugangsartenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = _SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'fEinheiten
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 386)
        Me.Controls.Add(Me.TblEinheitenDataGridView)
        Me.Controls.Add(Me.TblEinheitenBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fEinheiten"
        Me.Text = "Einheiten"
        CType(Me.TblEinheitenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblEinheitenBindingNavigator.ResumeLayout(False)
        Me.TblEinheitenBindingNavigator.PerformLayout()
        CType(Me.TblEinheitenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblEinheitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblEinheitenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblEinheitenTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblEinheitenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblEinheitenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblEinheitenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
