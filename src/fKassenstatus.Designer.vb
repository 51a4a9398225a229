<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fKassenstatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fKassenstatus))
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet()
        Me.TblKassenStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblKassenStatusTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblKassenStatusTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        Me.TblKassenStatusBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TblKassenStatusBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.dgvStatus = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kstStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kstAktiv = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblKassenStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblKassenStatusBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblKassenStatusBindingNavigator.SuspendLayout()
        CType(Me.dgvStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblKassenStatusBindingSource
        '
        Me.TblKassenStatusBindingSource.DataMember = "tblKassenStatus"
        Me.TblKassenStatusBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'TblKassenStatusTableAdapter
        '
        Me.TblKassenStatusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Me.TblKassenStatusTableAdapter
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblKassenStatusBindingNavigator
        '
        Me.TblKassenStatusBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblKassenStatusBindingNavigator.BindingSource = Me.TblKassenStatusBindingSource
        Me.TblKassenStatusBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblKassenStatusBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblKassenStatusBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblKassenStatusBindingNavigatorSaveItem})
        Me.TblKassenStatusBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblKassenStatusBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblKassenStatusBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblKassenStatusBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblKassenStatusBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblKassenStatusBindingNavigator.Name = "TblKassenStatusBindingNavigator"
        Me.TblKassenStatusBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblKassenStatusBindingNavigator.Size = New System.Drawing.Size(423, 25)
        Me.TblKassenStatusBindingNavigator.TabIndex = 0
        Me.TblKassenStatusBindingNavigator.Text = "BindingNavigator1"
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
        'TblKassenStatusBindingNavigatorSaveItem
        '
        Me.TblKassenStatusBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblKassenStatusBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblKassenStatusBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblKassenStatusBindingNavigatorSaveItem.Name = "TblKassenStatusBindingNavigatorSaveItem"
        Me.TblKassenStatusBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblKassenStatusBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'dgvStatus
        '
        Me.dgvStatus.AutoGenerateColumns = False
        Me.dgvStatus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStatus.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.kstStatus, Me.kstAktiv})
        Me.dgvStatus.DataSource = Me.TblKassenStatusBindingSource
        Me.dgvStatus.Location = New System.Drawing.Point(12, 39)
        Me.dgvStatus.Name = "dgvStatus"
        Me.dgvStatus.Size = New System.Drawing.Size(402, 252)
        Me.dgvStatus.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kstid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "kstid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'kstStatus
        '
        Me.kstStatus.DataPropertyName = "kstStatus"
        Me.kstStatus.HeaderText = "Status"
        Me.kstStatus.Name = "kstStatus"
        Me.kstStatus.Width = 300
        '
        'kstAktiv
        '
        Me.kstAktiv.DataPropertyName = "kstAktiv"
        Me.kstAktiv.HeaderText = "Aktiv"
        Me.kstAktiv.Name = "kstAktiv"
        Me.kstAktiv.Width = 50
        '
        'fKassenstatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 316)
        Me.Controls.Add(Me.dgvStatus)
        Me.Controls.Add(Me.TblKassenStatusBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fKassenstatus"
        Me.Text = "pallicare.net Plege Liste Kassenstatus"
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblKassenStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblKassenStatusBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblKassenStatusBindingNavigator.ResumeLayout(False)
        Me.TblKassenStatusBindingNavigator.PerformLayout()
        CType(Me.dgvStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblKassenStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblKassenStatusTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblKassenStatusTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblKassenStatusBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblKassenStatusBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvStatus As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kstStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kstAktiv As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
