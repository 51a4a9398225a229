<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBetreuungsnetz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fBetreuungsnetz))
        Me.TblBetreuungsnetzBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TblBetreuungsnetzBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SAPV_QUATALINDataSet = New dradedor._SAPV_QUATALINDataSet()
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
        Me.TblBetreuungsnetzBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.dgvbtn = New System.Windows.Forms.DataGridView()
        Me.btnAuswertungsfeld = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAktiv = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TblBetreuungsnetzTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblBetreuungsnetzTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        CType(Me.TblBetreuungsnetzBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblBetreuungsnetzBindingNavigator.SuspendLayout()
        CType(Me.TblBetreuungsnetzBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvbtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblBetreuungsnetzBindingNavigator
        '
        Me.TblBetreuungsnetzBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblBetreuungsnetzBindingNavigator.BindingSource = Me.TblBetreuungsnetzBindingSource
        Me.TblBetreuungsnetzBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblBetreuungsnetzBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblBetreuungsnetzBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblBetreuungsnetzBindingNavigatorSaveItem})
        Me.TblBetreuungsnetzBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblBetreuungsnetzBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblBetreuungsnetzBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblBetreuungsnetzBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblBetreuungsnetzBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblBetreuungsnetzBindingNavigator.Name = "TblBetreuungsnetzBindingNavigator"
        Me.TblBetreuungsnetzBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblBetreuungsnetzBindingNavigator.Size = New System.Drawing.Size(536, 25)
        Me.TblBetreuungsnetzBindingNavigator.TabIndex = 0
        Me.TblBetreuungsnetzBindingNavigator.Text = "BindingNavigator1"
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
        'TblBetreuungsnetzBindingSource
        '
        Me.TblBetreuungsnetzBindingSource.DataMember = "tblBetreuungsnetz"
        Me.TblBetreuungsnetzBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        '_SAPV_QUATALINDataSet
        '
        Me._SAPV_QUATALINDataSet.DataSetName = "_SAPV_QUATALINDataSet"
        Me._SAPV_QUATALINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TblBetreuungsnetzBindingNavigatorSaveItem
        '
        Me.TblBetreuungsnetzBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblBetreuungsnetzBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblBetreuungsnetzBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblBetreuungsnetzBindingNavigatorSaveItem.Name = "TblBetreuungsnetzBindingNavigatorSaveItem"
        Me.TblBetreuungsnetzBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblBetreuungsnetzBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'dgvbtn
        '
        Me.dgvbtn.AutoGenerateColumns = False
        Me.dgvbtn.BackgroundColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgvbtn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbtn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.btnAuswertungsfeld, Me.btnName, Me.btnAktiv})
        Me.dgvbtn.DataSource = Me.TblBetreuungsnetzBindingSource
        Me.dgvbtn.Location = New System.Drawing.Point(12, 28)
        Me.dgvbtn.Name = "dgvbtn"
        Me.dgvbtn.Size = New System.Drawing.Size(508, 499)
        Me.dgvbtn.TabIndex = 1
        '
        'btnAuswertungsfeld
        '
        Me.btnAuswertungsfeld.DataPropertyName = "btnAuswertungsfeld"
        Me.btnAuswertungsfeld.HeaderText = "Bogen x;y"
        Me.btnAuswertungsfeld.Name = "btnAuswertungsfeld"
        Me.btnAuswertungsfeld.ToolTipText = "Bestimmt die Koordinaten (x;y), an welcher Stelle das zugehörige Kreuz auf dem Au" & _
            "swertungsbogen gehört"
        '
        'btnName
        '
        Me.btnName.DataPropertyName = "btnName"
        Me.btnName.HeaderText = "Bezeichnung"
        Me.btnName.Name = "btnName"
        Me.btnName.Width = 300
        '
        'btnAktiv
        '
        Me.btnAktiv.DataPropertyName = "btnAktiv"
        Me.btnAktiv.HeaderText = "Aktiv"
        Me.btnAktiv.Name = "btnAktiv"
        Me.btnAktiv.Width = 50
        '
        'TblBetreuungsnetzTableAdapter
        '
        Me.TblBetreuungsnetzTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Nothing
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Me.TblBetreuungsnetzTableAdapter
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblWohnsituationenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'fBetreuungsnetz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 554)
        Me.Controls.Add(Me.dgvbtn)
        Me.Controls.Add(Me.TblBetreuungsnetzBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fBetreuungsnetz"
        Me.Text = "pallicare.net - Betreuungsnetz"
        CType(Me.TblBetreuungsnetzBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblBetreuungsnetzBindingNavigator.ResumeLayout(False)
        Me.TblBetreuungsnetzBindingNavigator.PerformLayout()
        CType(Me.TblBetreuungsnetzBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvbtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblBetreuungsnetzBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBetreuungsnetzTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblBetreuungsnetzTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblBetreuungsnetzBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblBetreuungsnetzBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvbtn As System.Windows.Forms.DataGridView
    Friend WithEvents btnAuswertungsfeld As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAktiv As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
