Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_Medidata
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim VpaDatumLabel As System.Windows.Forms.Label
        Dim VpaGewichtLabel As System.Windows.Forms.Label
        Dim VpaGroesseLabel As System.Windows.Forms.Label
        Dim VpaAtemFrequenzLabel As System.Windows.Forms.Label
        Dim vpaHautOberflaecheLabel As System.Windows.Forms.Label
        Dim VpaBlutDruckLabel As System.Windows.Forms.Label
        Dim VpaHerzFrequenzLabel As System.Windows.Forms.Label
        Dim VpaO2SaettigungLabel As System.Windows.Forms.Label
        Dim VpaO2BedarfLabel As System.Windows.Forms.Label
        Dim VpaEinfuhrLabel As System.Windows.Forms.Label
        Dim VpaAusfuhrLabel As System.Windows.Forms.Label
        Dim VpaTemperaturLabel As System.Windows.Forms.Label
        Dim LabelKopfUmfangO2O As System.Windows.Forms.Label
        Dim LabelvpaKopfUmfangZirkulaer As System.Windows.Forms.Label
        Dim LabelvpaBauchUmfang As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uc_Medidata))
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TblVerlaufPatientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblVerlaufPatientBindingSource = New MonoBindingSource(Me.components) ' Mono: PositionChanged as on .NET.
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.TblVerlaufPatientDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvColHautoberFlaeche = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaBlutDruck = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaAtemFrequenz = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaHerzFrequenz = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaO2Saettigung = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaO2Bedarf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaEinfuhr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaAusfuhr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvvpaTemperatur = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vpaKopfUmfangO2O = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vpaKopfUmfangZirkulaer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bauch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VpaDatumDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.VpaGewichtTextBox = New System.Windows.Forms.TextBox
        Me.VpaGroesseTextBox = New System.Windows.Forms.TextBox
        Me.VpaAtemFrequenzTextBox = New System.Windows.Forms.TextBox
        Me.lblkg = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.VpaHautOberFlaecheTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.VpaBlutDruckTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.VpaHerzFrequenzTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.VpaO2SaettigungTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.VpaO2BedarfTextBox = New System.Windows.Forms.TextBox
        Me.VpaEinfuhrTextBox = New System.Windows.Forms.TextBox
        Me.VpaAusfuhrTextBox = New System.Windows.Forms.TextBox
        Me.VpaTemperaturTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.VpaKopfUmfangO2OTextBox = New System.Windows.Forms.TextBox
        Me.gbUmfänge = New System.Windows.Forms.GroupBox
        Me.vpaBauchUmfangTextBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.vpaKopfUmfangZirkulaerTextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        VpaDatumLabel = New System.Windows.Forms.Label
        VpaGewichtLabel = New System.Windows.Forms.Label
        VpaGroesseLabel = New System.Windows.Forms.Label
        VpaAtemFrequenzLabel = New System.Windows.Forms.Label
        vpaHautOberflaecheLabel = New System.Windows.Forms.Label
        VpaBlutDruckLabel = New System.Windows.Forms.Label
        VpaHerzFrequenzLabel = New System.Windows.Forms.Label
        VpaO2SaettigungLabel = New System.Windows.Forms.Label
        VpaO2BedarfLabel = New System.Windows.Forms.Label
        VpaEinfuhrLabel = New System.Windows.Forms.Label
        VpaAusfuhrLabel = New System.Windows.Forms.Label
        VpaTemperaturLabel = New System.Windows.Forms.Label
        LabelKopfUmfangO2O = New System.Windows.Forms.Label
        LabelvpaKopfUmfangZirkulaer = New System.Windows.Forms.Label
        LabelvpaBauchUmfang = New System.Windows.Forms.Label
        CType(Me.TblVerlaufPatientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblVerlaufPatientBindingNavigator.SuspendLayout()
        CType(Me.TblVerlaufPatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVerlaufPatientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUmfänge.SuspendLayout()
        Me.SuspendLayout()
        '
        'VpaDatumLabel
        '
        VpaDatumLabel.AutoSize = True
        VpaDatumLabel.Location = New System.Drawing.Point(3, 35)
        VpaDatumLabel.Name = "VpaDatumLabel"
        VpaDatumLabel.Size = New System.Drawing.Size(36, 12)
        VpaDatumLabel.TabIndex = 2
        VpaDatumLabel.Text = "Datum:"
        '
        'VpaGewichtLabel
        '
        VpaGewichtLabel.AutoSize = True
        VpaGewichtLabel.Location = New System.Drawing.Point(3, 56)
        VpaGewichtLabel.Name = "VpaGewichtLabel"
        VpaGewichtLabel.Size = New System.Drawing.Size(43, 12)
        VpaGewichtLabel.TabIndex = 4
        VpaGewichtLabel.Text = "Gewicht:"
        '
        'VpaGroesseLabel
        '
        VpaGroesseLabel.AutoSize = True
        VpaGroesseLabel.Location = New System.Drawing.Point(3, 76)
        VpaGroesseLabel.Name = "VpaGroesseLabel"
        VpaGroesseLabel.Size = New System.Drawing.Size(43, 12)
        VpaGroesseLabel.TabIndex = 6
        VpaGroesseLabel.Text = "Groesse:"
        '
        'VpaAtemFrequenzLabel
        '
        VpaAtemFrequenzLabel.AutoSize = True
        VpaAtemFrequenzLabel.Location = New System.Drawing.Point(4, 136)
        VpaAtemFrequenzLabel.Name = "VpaAtemFrequenzLabel"
        VpaAtemFrequenzLabel.Size = New System.Drawing.Size(67, 12)
        VpaAtemFrequenzLabel.TabIndex = 10
        VpaAtemFrequenzLabel.Text = "Atemfrequenz:"
        '
        'vpaHautOberflaecheLabel
        '
        vpaHautOberflaecheLabel.AutoSize = True
        vpaHautOberflaecheLabel.Location = New System.Drawing.Point(3, 97)
        vpaHautOberflaecheLabel.Name = "vpaHautOberflaecheLabel"
        vpaHautOberflaecheLabel.Size = New System.Drawing.Size(71, 12)
        vpaHautOberflaecheLabel.TabIndex = 14
        vpaHautOberflaecheLabel.Text = "Hautoberfläche:"
        '
        'VpaBlutDruckLabel
        '
        VpaBlutDruckLabel.AutoSize = True
        VpaBlutDruckLabel.Location = New System.Drawing.Point(4, 118)
        VpaBlutDruckLabel.Name = "VpaBlutDruckLabel"
        VpaBlutDruckLabel.Size = New System.Drawing.Size(47, 12)
        VpaBlutDruckLabel.TabIndex = 15
        VpaBlutDruckLabel.Text = "Blutdruck:"
        '
        'VpaHerzFrequenzLabel
        '
        VpaHerzFrequenzLabel.AutoSize = True
        VpaHerzFrequenzLabel.Location = New System.Drawing.Point(3, 156)
        VpaHerzFrequenzLabel.Name = "VpaHerzFrequenzLabel"
        VpaHerzFrequenzLabel.Size = New System.Drawing.Size(64, 12)
        VpaHerzFrequenzLabel.TabIndex = 18
        VpaHerzFrequenzLabel.Text = "Herzfrequenz:"
        '
        'VpaO2SaettigungLabel
        '
        VpaO2SaettigungLabel.AutoSize = True
        VpaO2SaettigungLabel.Location = New System.Drawing.Point(3, 175)
        VpaO2SaettigungLabel.Name = "VpaO2SaettigungLabel"
        VpaO2SaettigungLabel.Size = New System.Drawing.Size(62, 12)
        VpaO2SaettigungLabel.TabIndex = 21
        VpaO2SaettigungLabel.Text = "O2-Sättigung:"
        '
        'VpaO2BedarfLabel
        '
        VpaO2BedarfLabel.AutoSize = True
        VpaO2BedarfLabel.Location = New System.Drawing.Point(4, 195)
        VpaO2BedarfLabel.Name = "VpaO2BedarfLabel"
        VpaO2BedarfLabel.Size = New System.Drawing.Size(50, 12)
        VpaO2BedarfLabel.TabIndex = 24
        VpaO2BedarfLabel.Text = "O2-Bedarf:"
        '
        'VpaEinfuhrLabel
        '
        VpaEinfuhrLabel.AutoSize = True
        VpaEinfuhrLabel.Location = New System.Drawing.Point(4, 215)
        VpaEinfuhrLabel.Name = "VpaEinfuhrLabel"
        VpaEinfuhrLabel.Size = New System.Drawing.Size(37, 12)
        VpaEinfuhrLabel.TabIndex = 26
        VpaEinfuhrLabel.Text = "Einfuhr:"
        '
        'VpaAusfuhrLabel
        '
        VpaAusfuhrLabel.AutoSize = True
        VpaAusfuhrLabel.Location = New System.Drawing.Point(4, 234)
        VpaAusfuhrLabel.Name = "VpaAusfuhrLabel"
        VpaAusfuhrLabel.Size = New System.Drawing.Size(41, 12)
        VpaAusfuhrLabel.TabIndex = 28
        VpaAusfuhrLabel.Text = "Ausfuhr:"
        '
        'VpaTemperaturLabel
        '
        VpaTemperaturLabel.AutoSize = True
        VpaTemperaturLabel.Location = New System.Drawing.Point(4, 253)
        VpaTemperaturLabel.Name = "VpaTemperaturLabel"
        VpaTemperaturLabel.Size = New System.Drawing.Size(55, 12)
        VpaTemperaturLabel.TabIndex = 30
        VpaTemperaturLabel.Text = "Temperatur:"
        '
        'LabelKopfUmfangO2O
        '
        LabelKopfUmfangO2O.AutoSize = True
        LabelKopfUmfangO2O.Location = New System.Drawing.Point(1, 18)
        LabelKopfUmfangO2O.Name = "LabelKopfUmfangO2O"
        LabelKopfUmfangO2O.Size = New System.Drawing.Size(73, 12)
        LabelKopfUmfangO2O.TabIndex = 37
        LabelKopfUmfangO2O.Text = "Kopf Ohr zu Ohr:"
        '
        'LabelvpaKopfUmfangZirkulaer
        '
        LabelvpaKopfUmfangZirkulaer.AutoSize = True
        LabelvpaKopfUmfangZirkulaer.Location = New System.Drawing.Point(1, 42)
        LabelvpaKopfUmfangZirkulaer.Name = "LabelvpaKopfUmfangZirkulaer"
        LabelvpaKopfUmfangZirkulaer.Size = New System.Drawing.Size(82, 12)
        LabelvpaKopfUmfangZirkulaer.TabIndex = 40
        LabelvpaKopfUmfangZirkulaer.Text = "Kopf zirkulär max.:"
        '
        'LabelvpaBauchUmfang
        '
        LabelvpaBauchUmfang.AutoSize = True
        LabelvpaBauchUmfang.Location = New System.Drawing.Point(1, 65)
        LabelvpaBauchUmfang.Name = "LabelvpaBauchUmfang"
        LabelvpaBauchUmfang.Size = New System.Drawing.Size(34, 12)
        LabelvpaBauchUmfang.TabIndex = 43
        LabelvpaBauchUmfang.Text = "Bauch:"
        '
        'TblVerlaufPatientBindingNavigator
        '
        Me.TblVerlaufPatientBindingNavigator.AddNewItem = Nothing
        Me.TblVerlaufPatientBindingNavigator.BindingSource = Me.TblVerlaufPatientBindingSource
        Me.TblVerlaufPatientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblVerlaufPatientBindingNavigator.DeleteItem = Nothing
        Me.TblVerlaufPatientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TblVerlaufPatientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblVerlaufPatientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblVerlaufPatientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblVerlaufPatientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblVerlaufPatientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblVerlaufPatientBindingNavigator.Name = "TblVerlaufPatientBindingNavigator"
        Me.TblVerlaufPatientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblVerlaufPatientBindingNavigator.Size = New System.Drawing.Size(977, 25)
        Me.TblVerlaufPatientBindingNavigator.TabIndex = 0
        Me.TblVerlaufPatientBindingNavigator.Text = "BindingNavigator1"
        '
        'TblVerlaufPatientBindingSource
        '
        Me.TblVerlaufPatientBindingSource.DataSource = GetType(dradedor.tblVerlaufPatient)
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        'TblVerlaufPatientDataGridView
        '
        Me.TblVerlaufPatientDataGridView.AllowUserToAddRows = False
        Me.TblVerlaufPatientDataGridView.AllowUserToDeleteRows = False
        Me.TblVerlaufPatientDataGridView.AllowUserToOrderColumns = True
        Me.TblVerlaufPatientDataGridView.AutoGenerateColumns = False
        Me.TblVerlaufPatientDataGridView.BackgroundColor = System.Drawing.Color.Wheat
        Me.TblVerlaufPatientDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblVerlaufPatientDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblVerlaufPatientDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.TblVerlaufPatientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblVerlaufPatientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.dgvColHautoberFlaeche, Me.dgvvpaBlutDruck, Me.dgvvpaAtemFrequenz, Me.dgvvpaHerzFrequenz, Me.dgvvpaO2Saettigung, Me.dgvvpaO2Bedarf, Me.dgvvpaEinfuhr, Me.dgvvpaAusfuhr, Me.dgvvpaTemperatur, Me.vpaKopfUmfangO2O, Me.vpaKopfUmfangZirkulaer, Me.Bauch})
        Me.TblVerlaufPatientDataGridView.DataSource = Me.TblVerlaufPatientBindingSource
        Me.TblVerlaufPatientDataGridView.Location = New System.Drawing.Point(170, 35)
        Me.TblVerlaufPatientDataGridView.Name = "TblVerlaufPatientDataGridView"
        Me.TblVerlaufPatientDataGridView.RowHeadersWidth = 20
        Me.TblVerlaufPatientDataGridView.Size = New System.Drawing.Size(804, 339)
        Me.TblVerlaufPatientDataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "vpaDatum"
        DataGridViewCellStyle42.Format = "d"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn2.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "vpaGewicht"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "0.## kg"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn3.HeaderText = "Gewicht"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "vpaGroesse"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "0.## cm"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn4.HeaderText = "Größe"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'dgvColHautoberFlaeche
        '
        Me.dgvColHautoberFlaeche.DataPropertyName = "vpaHautOberFlaecheFormatiert"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "0.### m²"
        Me.dgvColHautoberFlaeche.DefaultCellStyle = DataGridViewCellStyle45
        Me.dgvColHautoberFlaeche.HeaderText = "Hautoberfl."
        Me.dgvColHautoberFlaeche.Name = "dgvColHautoberFlaeche"
        Me.dgvColHautoberFlaeche.ReadOnly = True
        Me.dgvColHautoberFlaeche.Width = 60
        '
        'dgvvpaBlutDruck
        '
        Me.dgvvpaBlutDruck.DataPropertyName = "vpaBlutDruck"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgvvpaBlutDruck.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgvvpaBlutDruck.FillWeight = 70.0!
        Me.dgvvpaBlutDruck.HeaderText = "Blutdruck"
        Me.dgvvpaBlutDruck.Name = "dgvvpaBlutDruck"
        Me.dgvvpaBlutDruck.ReadOnly = True
        Me.dgvvpaBlutDruck.Width = 70
        '
        'dgvvpaAtemFrequenz
        '
        Me.dgvvpaAtemFrequenz.DataPropertyName = "vpaAtemFrequenz"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "#,##0 /min"
        Me.dgvvpaAtemFrequenz.DefaultCellStyle = DataGridViewCellStyle37
        Me.dgvvpaAtemFrequenz.HeaderText = "AF"
        Me.dgvvpaAtemFrequenz.Name = "dgvvpaAtemFrequenz"
        Me.dgvvpaAtemFrequenz.ReadOnly = True
        Me.dgvvpaAtemFrequenz.Width = 40
        '
        'dgvvpaHerzFrequenz
        '
        Me.dgvvpaHerzFrequenz.DataPropertyName = "vpaHerzFrequenz"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "#,##0 /min"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.dgvvpaHerzFrequenz.DefaultCellStyle = DataGridViewCellStyle38
        Me.dgvvpaHerzFrequenz.HeaderText = "HF"
        Me.dgvvpaHerzFrequenz.Name = "dgvvpaHerzFrequenz"
        Me.dgvvpaHerzFrequenz.ReadOnly = True
        Me.dgvvpaHerzFrequenz.Width = 40
        '
        'dgvvpaO2Saettigung
        '
        Me.dgvvpaO2Saettigung.DataPropertyName = "vpaO2Saettigung"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "0.0"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.dgvvpaO2Saettigung.DefaultCellStyle = DataGridViewCellStyle39
        Me.dgvvpaO2Saettigung.HeaderText = "O2-Sätt.(%)"
        Me.dgvvpaO2Saettigung.Name = "dgvvpaO2Saettigung"
        Me.dgvvpaO2Saettigung.ReadOnly = True
        Me.dgvvpaO2Saettigung.Width = 60
        '
        'dgvvpaO2Bedarf
        '
        Me.dgvvpaO2Bedarf.DataPropertyName = "vpaO2Bedarf"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "#,##0.00 l"
        Me.dgvvpaO2Bedarf.DefaultCellStyle = DataGridViewCellStyle47
        Me.dgvvpaO2Bedarf.HeaderText = "O2-Bed."
        Me.dgvvpaO2Bedarf.Name = "dgvvpaO2Bedarf"
        Me.dgvvpaO2Bedarf.ReadOnly = True
        Me.dgvvpaO2Bedarf.Width = 50
        '
        'dgvvpaEinfuhr
        '
        Me.dgvvpaEinfuhr.DataPropertyName = "vpaEinfuhr"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "#,##0.00 ml"
        Me.dgvvpaEinfuhr.DefaultCellStyle = DataGridViewCellStyle48
        Me.dgvvpaEinfuhr.HeaderText = "Einfuhr"
        Me.dgvvpaEinfuhr.Name = "dgvvpaEinfuhr"
        Me.dgvvpaEinfuhr.ReadOnly = True
        Me.dgvvpaEinfuhr.Width = 50
        '
        'dgvvpaAusfuhr
        '
        Me.dgvvpaAusfuhr.DataPropertyName = "vpaAusfuhr"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "#,##0.00 ml"
        Me.dgvvpaAusfuhr.DefaultCellStyle = DataGridViewCellStyle49
        Me.dgvvpaAusfuhr.HeaderText = "Ausfuhr"
        Me.dgvvpaAusfuhr.Name = "dgvvpaAusfuhr"
        Me.dgvvpaAusfuhr.ReadOnly = True
        Me.dgvvpaAusfuhr.Width = 50
        '
        'dgvvpaTemperatur
        '
        Me.dgvvpaTemperatur.DataPropertyName = "vpaTemperatur"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "#0.0 °C"
        Me.dgvvpaTemperatur.DefaultCellStyle = DataGridViewCellStyle50
        Me.dgvvpaTemperatur.HeaderText = "Temp."
        Me.dgvvpaTemperatur.Name = "dgvvpaTemperatur"
        Me.dgvvpaTemperatur.ReadOnly = True
        Me.dgvvpaTemperatur.Width = 50
        '
        'vpaKopfUmfangO2O
        '
        Me.vpaKopfUmfangO2O.DataPropertyName = "vpaKopfUmfangO2O"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Format = "0.## cm"
        Me.vpaKopfUmfangO2O.DefaultCellStyle = DataGridViewCellStyle51
        Me.vpaKopfUmfangO2O.HeaderText = "Kopf O-O"
        Me.vpaKopfUmfangO2O.Name = "vpaKopfUmfangO2O"
        Me.vpaKopfUmfangO2O.ReadOnly = True
        Me.vpaKopfUmfangO2O.Width = 50
        '
        'vpaKopfUmfangZirkulaer
        '
        Me.vpaKopfUmfangZirkulaer.DataPropertyName = "vpaKopfUmfangZirkulaer"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "0.## cm"
        Me.vpaKopfUmfangZirkulaer.DefaultCellStyle = DataGridViewCellStyle40
        Me.vpaKopfUmfangZirkulaer.HeaderText = "Kopf zirk"
        Me.vpaKopfUmfangZirkulaer.Name = "vpaKopfUmfangZirkulaer"
        Me.vpaKopfUmfangZirkulaer.ReadOnly = True
        Me.vpaKopfUmfangZirkulaer.Width = 50
        '
        'Bauch
        '
        Me.Bauch.DataPropertyName = "vpaBauchUmfang"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "0.## cm"
        Me.Bauch.DefaultCellStyle = DataGridViewCellStyle52
        Me.Bauch.HeaderText = "Bauch"
        Me.Bauch.Name = "Bauch"
        Me.Bauch.ReadOnly = True
        Me.Bauch.Width = 50
        '
        'VpaDatumDateTimePicker
        '
        Me.VpaDatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerlaufPatientBindingSource, "vpaDatum", True))
        Me.VpaDatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VpaDatumDateTimePicker.Location = New System.Drawing.Point(77, 33)
        Me.VpaDatumDateTimePicker.Name = "VpaDatumDateTimePicker"
        Me.VpaDatumDateTimePicker.Size = New System.Drawing.Size(88, 18)
        Me.VpaDatumDateTimePicker.TabIndex = 0
        '
        'VpaGewichtTextBox
        '
        Me.VpaGewichtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaGewicht", True))
        Me.VpaGewichtTextBox.Location = New System.Drawing.Point(77, 54)
        Me.VpaGewichtTextBox.Name = "VpaGewichtTextBox"
        Me.VpaGewichtTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaGewichtTextBox.TabIndex = 1
        '
        'VpaGroesseTextBox
        '
        Me.VpaGroesseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaGroesse", True))
        Me.VpaGroesseTextBox.Location = New System.Drawing.Point(77, 74)
        Me.VpaGroesseTextBox.Name = "VpaGroesseTextBox"
        Me.VpaGroesseTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaGroesseTextBox.TabIndex = 2
        '
        'VpaAtemFrequenzTextBox
        '
        Me.VpaAtemFrequenzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaAtemFrequenz", True))
        Me.VpaAtemFrequenzTextBox.Location = New System.Drawing.Point(77, 133)
        Me.VpaAtemFrequenzTextBox.Name = "VpaAtemFrequenzTextBox"
        Me.VpaAtemFrequenzTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaAtemFrequenzTextBox.TabIndex = 4
        '
        'lblkg
        '
        Me.lblkg.AutoSize = True
        Me.lblkg.Location = New System.Drawing.Point(122, 57)
        Me.lblkg.Name = "lblkg"
        Me.lblkg.Size = New System.Drawing.Size(15, 12)
        Me.lblkg.TabIndex = 8
        Me.lblkg.Text = "kg"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(119, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "cm"
        '
        'VpaHautOberFlaecheTextBox
        '
        Me.VpaHautOberFlaecheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaHautOberFlaeche", True))
        Me.VpaHautOberFlaecheTextBox.Location = New System.Drawing.Point(77, 94)
        Me.VpaHautOberFlaecheTextBox.Name = "VpaHautOberFlaecheTextBox"
        Me.VpaHautOberFlaecheTextBox.ReadOnly = True
        Me.VpaHautOberFlaecheTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaHautOberFlaecheTextBox.TabIndex = 19
        Me.VpaHautOberFlaecheTextBox.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "m²"
        '
        'VpaBlutDruckTextBox
        '
        Me.VpaBlutDruckTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaBlutDruck", True))
        Me.VpaBlutDruckTextBox.Location = New System.Drawing.Point(77, 114)
        Me.VpaBlutDruckTextBox.Name = "VpaBlutDruckTextBox"
        Me.VpaBlutDruckTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaBlutDruckTextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(122, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 12)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "/min"
        '
        'VpaHerzFrequenzTextBox
        '
        Me.VpaHerzFrequenzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaHerzFrequenz", True))
        Me.VpaHerzFrequenzTextBox.Location = New System.Drawing.Point(77, 153)
        Me.VpaHerzFrequenzTextBox.Name = "VpaHerzFrequenzTextBox"
        Me.VpaHerzFrequenzTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaHerzFrequenzTextBox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(122, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 12)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "/min"
        '
        'VpaO2SaettigungTextBox
        '
        Me.VpaO2SaettigungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaO2Saettigung", True))
        Me.VpaO2SaettigungTextBox.Location = New System.Drawing.Point(77, 172)
        Me.VpaO2SaettigungTextBox.Name = "VpaO2SaettigungTextBox"
        Me.VpaO2SaettigungTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaO2SaettigungTextBox.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(122, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 12)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "%"
        '
        'VpaO2BedarfTextBox
        '
        Me.VpaO2BedarfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaO2Bedarf", True))
        Me.VpaO2BedarfTextBox.Location = New System.Drawing.Point(77, 192)
        Me.VpaO2BedarfTextBox.Name = "VpaO2BedarfTextBox"
        Me.VpaO2BedarfTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaO2BedarfTextBox.TabIndex = 7
        '
        'VpaEinfuhrTextBox
        '
        Me.VpaEinfuhrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaEinfuhr", True))
        Me.VpaEinfuhrTextBox.Location = New System.Drawing.Point(77, 212)
        Me.VpaEinfuhrTextBox.Name = "VpaEinfuhrTextBox"
        Me.VpaEinfuhrTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaEinfuhrTextBox.TabIndex = 8
        '
        'VpaAusfuhrTextBox
        '
        Me.VpaAusfuhrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaAusfuhr", True))
        Me.VpaAusfuhrTextBox.Location = New System.Drawing.Point(77, 231)
        Me.VpaAusfuhrTextBox.Name = "VpaAusfuhrTextBox"
        Me.VpaAusfuhrTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaAusfuhrTextBox.TabIndex = 9
        '
        'VpaTemperaturTextBox
        '
        Me.VpaTemperaturTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaTemperatur", True))
        Me.VpaTemperaturTextBox.Location = New System.Drawing.Point(77, 250)
        Me.VpaTemperaturTextBox.Name = "VpaTemperaturTextBox"
        Me.VpaTemperaturTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaTemperaturTextBox.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(122, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 12)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Liter"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(122, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 12)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "ml/24h"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(122, 234)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 12)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "ml/24h"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(122, 253)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 12)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "° C"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(135, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 12)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "cm"
        '
        'VpaKopfUmfangO2OTextBox
        '
        Me.VpaKopfUmfangO2OTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaKopfUmfangO2O", True))
        Me.VpaKopfUmfangO2OTextBox.Location = New System.Drawing.Point(90, 17)
        Me.VpaKopfUmfangO2OTextBox.Name = "VpaKopfUmfangO2OTextBox"
        Me.VpaKopfUmfangO2OTextBox.Size = New System.Drawing.Size(42, 18)
        Me.VpaKopfUmfangO2OTextBox.TabIndex = 36
        '
        'gbUmfänge
        '
        Me.gbUmfänge.Controls.Add(Me.vpaBauchUmfangTextBox)
        Me.gbUmfänge.Controls.Add(Me.Label13)
        Me.gbUmfänge.Controls.Add(LabelvpaBauchUmfang)
        Me.gbUmfänge.Controls.Add(Me.vpaKopfUmfangZirkulaerTextBox)
        Me.gbUmfänge.Controls.Add(Me.Label11)
        Me.gbUmfänge.Controls.Add(LabelvpaKopfUmfangZirkulaer)
        Me.gbUmfänge.Controls.Add(Me.VpaKopfUmfangO2OTextBox)
        Me.gbUmfänge.Controls.Add(Me.Label10)
        Me.gbUmfänge.Controls.Add(LabelKopfUmfangO2O)
        Me.gbUmfänge.Location = New System.Drawing.Point(3, 274)
        Me.gbUmfänge.Name = "gbUmfänge"
        Me.gbUmfänge.Size = New System.Drawing.Size(162, 100)
        Me.gbUmfänge.TabIndex = 39
        Me.gbUmfänge.TabStop = False
        Me.gbUmfänge.Text = "Umfänge"
        '
        'vpaBauchUmfangTextBox
        '
        Me.vpaBauchUmfangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaBauchUmfang", True))
        Me.vpaBauchUmfangTextBox.Location = New System.Drawing.Point(90, 65)
        Me.vpaBauchUmfangTextBox.Name = "vpaBauchUmfangTextBox"
        Me.vpaBauchUmfangTextBox.Size = New System.Drawing.Size(42, 18)
        Me.vpaBauchUmfangTextBox.TabIndex = 42
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(135, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 12)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "cm"
        '
        'vpaKopfUmfangZirkulaerTextBox
        '
        Me.vpaKopfUmfangZirkulaerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerlaufPatientBindingSource, "vpaKopfUmfangZirkulaer", True))
        Me.vpaKopfUmfangZirkulaerTextBox.Location = New System.Drawing.Point(90, 41)
        Me.vpaKopfUmfangZirkulaerTextBox.Name = "vpaKopfUmfangZirkulaerTextBox"
        Me.vpaKopfUmfangZirkulaerTextBox.Size = New System.Drawing.Size(42, 18)
        Me.vpaKopfUmfangZirkulaerTextBox.TabIndex = 39
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(135, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 12)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "cm"
        '
        'Uc_Medidata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Wheat
        Me.Controls.Add(Me.gbUmfänge)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(VpaTemperaturLabel)
        Me.Controls.Add(Me.VpaTemperaturTextBox)
        Me.Controls.Add(VpaAusfuhrLabel)
        Me.Controls.Add(Me.VpaAusfuhrTextBox)
        Me.Controls.Add(VpaEinfuhrLabel)
        Me.Controls.Add(Me.VpaEinfuhrTextBox)
        Me.Controls.Add(VpaO2BedarfLabel)
        Me.Controls.Add(Me.VpaO2BedarfTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(VpaO2SaettigungLabel)
        Me.Controls.Add(Me.VpaO2SaettigungTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(VpaHerzFrequenzLabel)
        Me.Controls.Add(Me.VpaHerzFrequenzTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(VpaBlutDruckLabel)
        Me.Controls.Add(Me.VpaBlutDruckTextBox)
        Me.Controls.Add(vpaHautOberflaecheLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.VpaHautOberFlaecheTextBox)
        Me.Controls.Add(VpaAtemFrequenzLabel)
        Me.Controls.Add(Me.VpaAtemFrequenzTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblkg)
        Me.Controls.Add(VpaGroesseLabel)
        Me.Controls.Add(Me.VpaGroesseTextBox)
        Me.Controls.Add(VpaGewichtLabel)
        Me.Controls.Add(Me.VpaGewichtTextBox)
        Me.Controls.Add(VpaDatumLabel)
        Me.Controls.Add(Me.VpaDatumDateTimePicker)
        Me.Controls.Add(Me.TblVerlaufPatientDataGridView)
        Me.Controls.Add(Me.TblVerlaufPatientBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Uc_Medidata"
        Me.Size = New System.Drawing.Size(977, 384)
        CType(Me.TblVerlaufPatientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblVerlaufPatientBindingNavigator.ResumeLayout(False)
        Me.TblVerlaufPatientBindingNavigator.PerformLayout()
        CType(Me.TblVerlaufPatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVerlaufPatientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUmfänge.ResumeLayout(False)
        Me.gbUmfänge.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblVerlaufPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVerlaufPatientBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblVerlaufPatientDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VpaDatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VpaGewichtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VpaGroesseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VpaAtemFrequenzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblkg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VpaHautOberFlaecheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VpaBlutDruckTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents VpaHerzFrequenzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents VpaO2SaettigungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents VpaO2BedarfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VpaEinfuhrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VpaAusfuhrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VpaTemperaturTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents VpaKopfUmfangO2OTextBox As System.Windows.Forms.TextBox
    Friend WithEvents gbUmfänge As System.Windows.Forms.GroupBox
    Friend WithEvents vpaBauchUmfangTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents vpaKopfUmfangZirkulaerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvColHautoberFlaeche As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaBlutDruck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaAtemFrequenz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaHerzFrequenz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaO2Saettigung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaO2Bedarf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaEinfuhr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaAusfuhr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvvpaTemperatur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vpaKopfUmfangO2O As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vpaKopfUmfangZirkulaer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bauch As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
