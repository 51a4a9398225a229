<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fleistungen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fleistungen))
        Me.TblleistungenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TblleistungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TblleistungenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TblleistungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.TblArbeitsbereicheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TblleistungenTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblleistungenTableAdapter()
        Me.TableAdapterManager = New dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager()
        Me.TblArbeitsbereicheTableAdapter = New dradedor._SAPV_QUATALINDataSetTableAdapters.tblArbeitsbereicheTableAdapter()
        Me.grdLstID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lstText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lst_berID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.lstZiffer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lstDruckSumme = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lstDruckAnzahl = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lstDruckReihenfolge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lstActive = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.TblleistungenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblleistungenBindingNavigator.SuspendLayout()
        CType(Me.TblleistungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblleistungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblArbeitsbereicheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblleistungenBindingNavigator
        '
        Me.TblleistungenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblleistungenBindingNavigator.BindingSource = Me.TblleistungenBindingSource
        Me.TblleistungenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblleistungenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblleistungenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblleistungenBindingNavigatorSaveItem})
        Me.TblleistungenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblleistungenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblleistungenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblleistungenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblleistungenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblleistungenBindingNavigator.Name = "TblleistungenBindingNavigator"
        Me.TblleistungenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblleistungenBindingNavigator.Size = New System.Drawing.Size(1174, 25)
        Me.TblleistungenBindingNavigator.TabIndex = 0
        Me.TblleistungenBindingNavigator.Text = "BindingNavigator1"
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
        'TblleistungenBindingSource
        '
        Me.TblleistungenBindingSource.DataMember = "tblleistungen"
        Me.TblleistungenBindingSource.DataSource = Me._SAPV_QUATALINDataSet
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
        'TblleistungenBindingNavigatorSaveItem
        '
        Me.TblleistungenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblleistungenBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblleistungenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblleistungenBindingNavigatorSaveItem.Name = "TblleistungenBindingNavigatorSaveItem"
        Me.TblleistungenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblleistungenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TblleistungenDataGridView
        '
        Me.TblleistungenDataGridView.AutoGenerateColumns = False
        Me.TblleistungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblleistungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdLstID, Me.lstText, Me.lst_berID, Me.lstZiffer, Me.lstDruckSumme, Me.lstDruckAnzahl, Me.lstDruckReihenfolge, Me.lstActive})
        Me.TblleistungenDataGridView.DataSource = Me.TblleistungenBindingSource
        Me.TblleistungenDataGridView.Location = New System.Drawing.Point(23, 60)
        Me.TblleistungenDataGridView.Name = "TblleistungenDataGridView"
        Me.TblleistungenDataGridView.Size = New System.Drawing.Size(1139, 406)
        Me.TblleistungenDataGridView.TabIndex = 1
        '
        'TblArbeitsbereicheBindingSource
        '
        Me.TblArbeitsbereicheBindingSource.DataMember = "tblArbeitsbereiche"
        Me.TblArbeitsbereicheBindingSource.DataSource = Me._SAPV_QUATALINDataSet
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(1174, 25)
        Me.FillToolStrip.TabIndex = 2
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(26, 22)
        Me.FillToolStripButton.Text = "Fill"
        '
        'TblleistungenTableAdapter
        '
        Me.TblleistungenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.icd10_2010TableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblApplikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblArbeitsbereicheTableAdapter = Me.TblArbeitsbereicheTableAdapter
        Me.TableAdapterManager.tblBetreuungsnetzTableAdapter = Nothing
        Me.TableAdapterManager.tblDauermedikationVerlaufTableAdapter = Nothing
        Me.TableAdapterManager.tblicddiagnosenTableAdapter = Nothing
        Me.TableAdapterManager.tblIndikationenTableAdapter = Nothing
        Me.TableAdapterManager.tblKassenStatusTableAdapter = Nothing
        Me.TableAdapterManager.tblkommunikationTableAdapter = Nothing
        Me.TableAdapterManager.tblKrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.tblKrisenTableAdapter = Nothing
        Me.TableAdapterManager.tbllaenderTableAdapter = Nothing
        Me.TableAdapterManager.tblleistungenTableAdapter = Me.TblleistungenTableAdapter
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
        'TblArbeitsbereicheTableAdapter
        '
        Me.TblArbeitsbereicheTableAdapter.ClearBeforeFill = True
        '
        'grdLstID
        '
        Me.grdLstID.DataPropertyName = "lstid"
        Me.grdLstID.HeaderText = "ID"
        Me.grdLstID.Name = "grdLstID"
        Me.grdLstID.ReadOnly = True
        Me.grdLstID.Width = 50
        '
        'lstText
        '
        Me.lstText.DataPropertyName = "lsttext"
        Me.lstText.HeaderText = "Bezeichnung"
        Me.lstText.Name = "lstText"
        Me.lstText.Width = 300
        '
        'lst_berID
        '
        Me.lst_berID.DataPropertyName = "lst_berID"
        Me.lst_berID.DataSource = Me.TblArbeitsbereicheBindingSource
        Me.lst_berID.DisplayMember = "bername"
        Me.lst_berID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.lst_berID.HeaderText = "Arbeitsbereich"
        Me.lst_berID.Name = "lst_berID"
        Me.lst_berID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_berID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.lst_berID.ValueMember = "berid"
        Me.lst_berID.Width = 200
        '
        'lstZiffer
        '
        Me.lstZiffer.DataPropertyName = "lstZiffer"
        Me.lstZiffer.HeaderText = "Ziffer"
        Me.lstZiffer.Name = "lstZiffer"
        Me.lstZiffer.Width = 50
        '
        'lstDruckSumme
        '
        Me.lstDruckSumme.DataPropertyName = "lstDruckSumme"
        Me.lstDruckSumme.HeaderText = "Summe andrucken"
        Me.lstDruckSumme.Name = "lstDruckSumme"
        Me.lstDruckSumme.Width = 150
        '
        'lstDruckAnzahl
        '
        Me.lstDruckAnzahl.DataPropertyName = "lstDruckAnzahl"
        Me.lstDruckAnzahl.HeaderText = "Anzahl andrucken"
        Me.lstDruckAnzahl.Name = "lstDruckAnzahl"
        Me.lstDruckAnzahl.Width = 150
        '
        'lstDruckReihenfolge
        '
        Me.lstDruckReihenfolge.DataPropertyName = "lstDruckReihenfolge"
        Me.lstDruckReihenfolge.HeaderText = "Druck Reihenfolge"
        Me.lstDruckReihenfolge.Name = "lstDruckReihenfolge"
        Me.lstDruckReihenfolge.Width = 120
        '
        'lstActive
        '
        Me.lstActive.DataPropertyName = "lstActive"
        Me.lstActive.HeaderText = "Aktiv"
        Me.lstActive.Name = "lstActive"
        Me.lstActive.Width = 70
        '
        'fleistungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1174, 489)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.TblleistungenDataGridView)
        Me.Controls.Add(Me.TblleistungenBindingNavigator)
        Me.Name = "fleistungen"
        Me.Text = "quatanex SAPV Leistungsverzeichnis"
        CType(Me.TblleistungenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblleistungenBindingNavigator.ResumeLayout(False)
        Me.TblleistungenBindingNavigator.PerformLayout()
        CType(Me.TblleistungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._SAPV_QUATALINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblleistungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblArbeitsbereicheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _SAPV_QUATALINDataSet As dradedor._SAPV_QUATALINDataSet
    Friend WithEvents TblleistungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblleistungenTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblleistungenTableAdapter
    Friend WithEvents TableAdapterManager As dradedor._SAPV_QUATALINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblleistungenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblleistungenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblleistungenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblArbeitsbereicheTableAdapter As dradedor._SAPV_QUATALINDataSetTableAdapters.tblArbeitsbereicheTableAdapter
    Friend WithEvents TblArbeitsbereicheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents grdLstID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lstText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lst_berID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents lstZiffer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lstDruckSumme As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lstDruckAnzahl As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lstDruckReihenfolge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lstActive As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
