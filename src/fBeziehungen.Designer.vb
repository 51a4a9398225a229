<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBeziehungen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fBeziehungen))
        Me.TblAngehoerigenBeziehungBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TblAngehoerigenBeziehungDataGridView = New System.Windows.Forms.DataGridView()
        Me.TblAngehoerigenBeziehungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet()
        Me.TblAngehoerigenBeziehungTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblAngehoerigenBeziehungTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.TblAngehoerigenBeziehungBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblAngehoerigenBeziehungBindingNavigator.SuspendLayout()
        CType(Me.TblAngehoerigenBeziehungDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAngehoerigenBeziehungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblAngehoerigenBeziehungBindingNavigator
        '
        Me.TblAngehoerigenBeziehungBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblAngehoerigenBeziehungBindingNavigator.BindingSource = Me.TblAngehoerigenBeziehungBindingSource
        Me.TblAngehoerigenBeziehungBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblAngehoerigenBeziehungBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblAngehoerigenBeziehungBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem})
        Me.TblAngehoerigenBeziehungBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblAngehoerigenBeziehungBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblAngehoerigenBeziehungBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblAngehoerigenBeziehungBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblAngehoerigenBeziehungBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblAngehoerigenBeziehungBindingNavigator.Name = "TblAngehoerigenBeziehungBindingNavigator"
        Me.TblAngehoerigenBeziehungBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblAngehoerigenBeziehungBindingNavigator.Size = New System.Drawing.Size(985, 25)
        Me.TblAngehoerigenBeziehungBindingNavigator.TabIndex = 0
        Me.TblAngehoerigenBeziehungBindingNavigator.Text = "BindingNavigator1"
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
        'TblAngehoerigenBeziehungBindingNavigatorSaveItem
        '
        Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblAngehoerigenBeziehungBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem.Name = "TblAngehoerigenBeziehungBindingNavigatorSaveItem"
        Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblAngehoerigenBeziehungBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TblAngehoerigenBeziehungDataGridView
        '
        Me.TblAngehoerigenBeziehungDataGridView.AutoGenerateColumns = False
        Me.TblAngehoerigenBeziehungDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblAngehoerigenBeziehungDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1})
        Me.TblAngehoerigenBeziehungDataGridView.DataSource = Me.TblAngehoerigenBeziehungBindingSource
        Me.TblAngehoerigenBeziehungDataGridView.Location = New System.Drawing.Point(12, 49)
        Me.TblAngehoerigenBeziehungDataGridView.Name = "TblAngehoerigenBeziehungDataGridView"
        Me.TblAngehoerigenBeziehungDataGridView.Size = New System.Drawing.Size(448, 496)
        Me.TblAngehoerigenBeziehungDataGridView.TabIndex = 1
        '
        'TblAngehoerigenBeziehungBindingSource
        '
        Me.TblAngehoerigenBeziehungBindingSource.DataMember = "tblAngehoerigenBeziehung"
        Me.TblAngehoerigenBeziehungBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblAngehoerigenBeziehungTableAdapter
        '
        Me.TblAngehoerigenBeziehungTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Me.TblAngehoerigenBeziehungTableAdapter
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblIndikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "astText"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Beziehungsart"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "astaktiv"
        Me.DataGridViewCheckBoxColumn1.FalseValue = "False"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "astaktiv"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.TrueValue = "True"
        '
        'fBeziehungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 574)
        Me.Controls.Add(Me.TblAngehoerigenBeziehungDataGridView)
        Me.Controls.Add(Me.TblAngehoerigenBeziehungBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fBeziehungen"
        Me.Text = "pallicare.net Angehörigen-Beziehungen"
        CType(Me.TblAngehoerigenBeziehungBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblAngehoerigenBeziehungBindingNavigator.ResumeLayout(False)
        Me.TblAngehoerigenBeziehungBindingNavigator.PerformLayout()
        CType(Me.TblAngehoerigenBeziehungDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAngehoerigenBeziehungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblAngehoerigenBeziehungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAngehoerigenBeziehungTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblAngehoerigenBeziehungTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblAngehoerigenBeziehungBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblAngehoerigenBeziehungBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblAngehoerigenBeziehungDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
