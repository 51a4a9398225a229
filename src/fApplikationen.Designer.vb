<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fApplikationen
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
        Me.TblApplikationenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.TblApplikationenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.dgvApplikationen = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblApplikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.TblApplikationenTableAdapter = New _SAPV_QUATALINDataSetTableAdapters.tblApplikationenTableAdapter
        Me.TableAdapterManager = New _SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        CType(Me.TblApplikationenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblApplikationenBindingNavigator.SuspendLayout()
        CType(Me.dgvApplikationen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TblApplikationenBindingNavigator
        Me.TblApplikationenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblApplikationenBindingNavigator.BindingSource = Me.TblApplikationenBindingSource
        Me.TblApplikationenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblApplikationenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblApplikationenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblApplikationenBindingNavigatorSaveItem})
        Me.TblApplikationenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblApplikationenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblApplikationenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblApplikationenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblApplikationenBindingNavigator.Name = "TblApplikationenBindingNavigator"
        Me.TblApplikationenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblApplikationenBindingNavigator.TabIndex = 0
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
        'TblApplikationenBindingNavigatorSaveItem
        Me.TblApplikationenBindingNavigatorSaveItem.Name = "TblApplikationenBindingNavigatorSaveItem"
        Me.TblApplikationenBindingNavigatorSaveItem.Text = "Speichern"
        Me.TblApplikationenBindingNavigatorSaveItem.ToolTipText = "Daten speichern"
        'dgvApplikationen
        Me.dgvApplikationen.AutoGenerateColumns = False
        Me.dgvApplikationen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvApplikationen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgvApplikationen.DataSource = Me.TblApplikationenBindingSource
        Me.dgvApplikationen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvApplikationen.Name = "dgvApplikationen"
        Me.dgvApplikationen.TabIndex = 1
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "appname"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Applikation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 300
        'TblApplikationenBindingSource
        Me.TblApplikationenBindingSource.DataMember = "tblApplikationen"
        Me.TblApplikationenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '_SAPV_QUATALINDataSet
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TblApplikationenTableAdapter
        Me.TblApplikationenTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblApplikationenTableAdapter = Me.TblApplikationenTableAdapter
        Me.TableAdapterManager.UpdateOrder = _SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'fApplikationen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 386)
        Me.Controls.Add(Me.dgvApplikationen)
        Me.Controls.Add(Me.TblApplikationenBindingNavigator)
        Me.Name = "fApplikationen"
        Me.Text = "Applikationen"
        CType(Me.TblApplikationenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblApplikationenBindingNavigator.ResumeLayout(False)
        Me.TblApplikationenBindingNavigator.PerformLayout()
        CType(Me.dgvApplikationen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblApplikationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblApplikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblApplikationenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblApplikationenTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblApplikationenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblApplikationenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvApplikationen As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
