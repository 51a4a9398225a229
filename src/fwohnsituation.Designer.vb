<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fwohnsituation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fwohnsituation))
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet
        Me.TblWohnsituationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWohnsituationenTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblWohnsituationenTableAdapter
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
        Me.TblWohnsituationenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.TblWohnsituationenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TblWohnsituationenDataGridView = New System.Windows.Forms.DataGridView
        Me.wosid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.wosBezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.wosAktiv = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblWohnsituationenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblWohnsituationenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblWohnsituationenBindingNavigator.SuspendLayout()
        CType(Me.TblWohnsituationenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblWohnsituationenBindingSource
        '
        Me.TblWohnsituationenBindingSource.DataMember = "tblWohnsituationen"
        Me.TblWohnsituationenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'TblWohnsituationenTableAdapter
        '
        Me.TblWohnsituationenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Me.TblWohnsituationenTableAdapter
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblWohnsituationenBindingNavigator
        '
        Me.TblWohnsituationenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblWohnsituationenBindingNavigator.BindingSource = Me.TblWohnsituationenBindingSource
        Me.TblWohnsituationenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblWohnsituationenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblWohnsituationenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblWohnsituationenBindingNavigatorSaveItem})
        Me.TblWohnsituationenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblWohnsituationenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblWohnsituationenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblWohnsituationenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblWohnsituationenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblWohnsituationenBindingNavigator.Name = "TblWohnsituationenBindingNavigator"
        Me.TblWohnsituationenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblWohnsituationenBindingNavigator.Size = New System.Drawing.Size(593, 25)
        Me.TblWohnsituationenBindingNavigator.TabIndex = 0
        Me.TblWohnsituationenBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 15)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'TblWohnsituationenBindingNavigatorSaveItem
        '
        Me.TblWohnsituationenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblWohnsituationenBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblWohnsituationenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblWohnsituationenBindingNavigatorSaveItem.Name = "TblWohnsituationenBindingNavigatorSaveItem"
        Me.TblWohnsituationenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.TblWohnsituationenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TblWohnsituationenDataGridView
        '
        Me.TblWohnsituationenDataGridView.AutoGenerateColumns = False
        Me.TblWohnsituationenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblWohnsituationenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.wosid, Me.wosBezeichnung, Me.wosAktiv})
        Me.TblWohnsituationenDataGridView.DataSource = Me.TblWohnsituationenBindingSource
        Me.TblWohnsituationenDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.TblWohnsituationenDataGridView.Name = "TblWohnsituationenDataGridView"
        Me.TblWohnsituationenDataGridView.Size = New System.Drawing.Size(593, 325)
        Me.TblWohnsituationenDataGridView.TabIndex = 1
        '
        'wosid
        '
        Me.wosid.DataPropertyName = "wosID"
        Me.wosid.HeaderText = "wosID"
        Me.wosid.Name = "wosid"
        Me.wosid.ReadOnly = True
        Me.wosid.Visible = False
        '
        'wosBezeichnung
        '
        Me.wosBezeichnung.DataPropertyName = "wosBezeichnung"
        Me.wosBezeichnung.HeaderText = "Bezeichnung"
        Me.wosBezeichnung.Name = "wosBezeichnung"
        Me.wosBezeichnung.Width = 500
        '
        'wosAktiv
        '
        Me.wosAktiv.DataPropertyName = "wosaktiv"
        Me.wosAktiv.HeaderText = "aktiv"
        Me.wosAktiv.Name = "wosAktiv"
        Me.wosAktiv.ToolTipText = "Wenn Sie die Zeile daktivieren, ist sie nicht mehr in der Auswahl sichtbar"
        Me.wosAktiv.Width = 50
        '
        'fwohnsituation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 451)
        Me.Controls.Add(Me.TblWohnsituationenDataGridView)
        Me.Controls.Add(Me.TblWohnsituationenBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fwohnsituation"
        Me.Text = "pallicare Pflege Wohnsituationen"
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblWohnsituationenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblWohnsituationenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblWohnsituationenBindingNavigator.ResumeLayout(False)
        Me.TblWohnsituationenBindingNavigator.PerformLayout()
        CType(Me.TblWohnsituationenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblWohnsituationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblWohnsituationenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblWohnsituationenTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblWohnsituationenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblWohnsituationenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblWohnsituationenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents wosid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wosBezeichnung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wosAktiv As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
