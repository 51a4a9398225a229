<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fIndikationen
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TblIndikationenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.TblIndikationenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.dgvIndikationen = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblIndikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.TblIndikationenTableAdapter = New _SAPV_QUATALINDataSetTableAdapters.tblIndikationenTableAdapter
        Me.TableAdapterManager = New _SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        CType(Me.TblIndikationenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblIndikationenBindingNavigator.SuspendLayout()
        CType(Me.dgvIndikationen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TblIndikationenBindingNavigator
        Me.TblIndikationenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblIndikationenBindingNavigator.BindingSource = Me.TblIndikationenBindingSource
        Me.TblIndikationenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblIndikationenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblIndikationenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblIndikationenBindingNavigatorSaveItem})
        Me.TblIndikationenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblIndikationenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblIndikationenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblIndikationenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblIndikationenBindingNavigator.Name = "TblIndikationenBindingNavigator"
        Me.TblIndikationenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblIndikationenBindingNavigator.TabIndex = 0
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Neu hinzufügen"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "von {0}"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        'TblIndikationenBindingNavigatorSaveItem
        Me.TblIndikationenBindingNavigatorSaveItem.Name = "TblIndikationenBindingNavigatorSaveItem"
        Me.TblIndikationenBindingNavigatorSaveItem.Text = "Speichern"
        Me.TblIndikationenBindingNavigatorSaveItem.ToolTipText = "Daten speichern"
        'dgvIndikationen
        Me.dgvIndikationen.AutoGenerateColumns = False
        Me.dgvIndikationen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIndikationen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgvIndikationen.DataSource = Me.TblIndikationenBindingSource
        Me.dgvIndikationen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvIndikationen.Name = "dgvIndikationen"
        Me.dgvIndikationen.TabIndex = 1
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "indname"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Indikation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 300
        'TblIndikationenBindingSource
        Me.TblIndikationenBindingSource.DataMember = "tblIndikationen"
        Me.TblIndikationenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '_SAPV_QUATALINDataSet
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TblIndikationenTableAdapter
        Me.TblIndikationenTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblIndikationenTableAdapter = Me.TblIndikationenTableAdapter
        Me.TableAdapterManager.UpdateOrder = _SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'fIndikationen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 386)
        Me.Controls.Add(Me.dgvIndikationen)
        Me.Controls.Add(Me.TblIndikationenBindingNavigator)
        Me.Name = "fIndikationen"
        Me.Text = "Indikationen"
        CType(Me.TblIndikationenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblIndikationenBindingNavigator.ResumeLayout(False)
        Me.TblIndikationenBindingNavigator.PerformLayout()
        CType(Me.dgvIndikationen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIndikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblIndikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblIndikationenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblIndikationenTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblIndikationenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblIndikationenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvIndikationen As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
