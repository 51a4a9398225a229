<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fReligionen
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fReligionen))
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet()
        Me.TblReligionenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblReligionenTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblReligionenTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        Me.TblReligionenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.TblReligionenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TblReligionenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lblHinweis = New System.Windows.Forms.Label()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblReligionenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblReligionenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblReligionenBindingNavigator.SuspendLayout()
        CType(Me.TblReligionenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblReligionenBindingSource
        '
        Me.TblReligionenBindingSource.DataMember = "tblReligionen"
        Me.TblReligionenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'TblReligionenTableAdapter
        '
        Me.TblReligionenTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblReligionenTableAdapter = Me.TblReligionenTableAdapter
        Me.TableAdapterManager.tblRoteListeLightTableAdapter = Nothing
        Me.TableAdapterManager.tblStatistikTableAdapter = Nothing
        Me.TableAdapterManager.tblSterbeortTableAdapter = Nothing
        Me.TableAdapterManager.tblVerordnendeInstantenTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblReligionenBindingNavigator
        '
        Me.TblReligionenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblReligionenBindingNavigator.BindingSource = Me.TblReligionenBindingSource
        Me.TblReligionenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblReligionenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblReligionenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblReligionenBindingNavigatorSaveItem})
        Me.TblReligionenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblReligionenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblReligionenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblReligionenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblReligionenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblReligionenBindingNavigator.Name = "TblReligionenBindingNavigator"
        Me.TblReligionenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblReligionenBindingNavigator.Size = New System.Drawing.Size(486, 25)
        Me.TblReligionenBindingNavigator.TabIndex = 0
        Me.TblReligionenBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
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
        'TblReligionenBindingNavigatorSaveItem
        '
        Me.TblReligionenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblReligionenBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblReligionenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblReligionenBindingNavigatorSaveItem.Name = "TblReligionenBindingNavigatorSaveItem"
        Me.TblReligionenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblReligionenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TblReligionenDataGridView
        '
        Me.TblReligionenDataGridView.AutoGenerateColumns = False
        Me.TblReligionenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblReligionenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1})
        Me.TblReligionenDataGridView.DataSource = Me.TblReligionenBindingSource
        Me.TblReligionenDataGridView.Location = New System.Drawing.Point(12, 98)
        Me.TblReligionenDataGridView.Name = "TblReligionenDataGridView"
        Me.TblReligionenDataGridView.Size = New System.Drawing.Size(450, 358)
        Me.TblReligionenDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "relid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "relid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "relBezeichnung"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ethisch/religiöse Ausprägung"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "relActive"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Aktiv"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'lblHinweis
        '
        Me.lblHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.Location = New System.Drawing.Point(12, 37)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(450, 58)
        Me.lblHinweis.TabIndex = 2
        Me.lblHinweis.Text = "Bitte ändern Sie den Text ""nicht bekannt"" nur im semantisch selben Sinne, da stan" & _
    "dardmäßig in allen Neuanlagen und unbearbeiteten Personen mit diesem Wert versehe" & _
    "n werden. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Danke."
        '
        'fReligionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 468)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.TblReligionenDataGridView)
        Me.Controls.Add(Me.TblReligionenBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fReligionen"
        Me.Text = "Pflege Liste ethisch/religiöse Hintergründe"
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblReligionenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblReligionenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblReligionenBindingNavigator.ResumeLayout(False)
        Me.TblReligionenBindingNavigator.PerformLayout()
        CType(Me.TblReligionenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblReligionenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblReligionenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblReligionenTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblReligionenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblReligionenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblReligionenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
End Class
