<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_Krisenplan
    Inherits dradedor.uc_detail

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_Krisenplan))
        Me.TblKrisenplanBindingSource = New MonoBindingSource(Me.components)
        Me.TblKrisenplanBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.dgvKrisenplan = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TblKrisenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.krpuser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.krpuserChangeDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.krpuserGenehmigt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.krpGenehmigtDatum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbDgvKrisenplan = New System.Windows.Forms.GroupBox
        Me.gbAllgemein = New System.Windows.Forms.GroupBox
        Me.UcRTFTextBoxMassnahme = New ucRTFTextBox
        Me.gbBemerkungen = New System.Windows.Forms.GroupBox
        Me.rtbMassNahmeOrg = New System.Windows.Forms.RichTextBox
        Me.krpUserChangeDateTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.krpGenehmigtDatumTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.krpuserGenehmigtTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Label4 = New System.Windows.Forms.Label
        Me.krpUserTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblmdd_kriID = New System.Windows.Forms.Label
        Me.krp_kriidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.krpBemerkungTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        CType(Me.TblKrisenplanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblKrisenplanBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblKrisenplanBindingNavigator.SuspendLayout()
        CType(Me.dgvKrisenplan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblKrisenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDgvKrisenplan.SuspendLayout()
        Me.gbAllgemein.SuspendLayout()
        Me.gbBemerkungen.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblKrisenplanBindingSource
        '
        Me.TblKrisenplanBindingSource.DataSource = GetType(dradedor.tblKrisenplan)
        '
        'TblKrisenplanBindingNavigator
        '
        Me.TblKrisenplanBindingNavigator.AddNewItem = Nothing
        Me.TblKrisenplanBindingNavigator.AutoSize = False
        Me.TblKrisenplanBindingNavigator.BindingSource = Me.TblKrisenplanBindingSource
        Me.TblKrisenplanBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblKrisenplanBindingNavigator.DeleteItem = Nothing
        Me.TblKrisenplanBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblKrisenplanBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonPrint})
        Me.TblKrisenplanBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblKrisenplanBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblKrisenplanBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblKrisenplanBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblKrisenplanBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblKrisenplanBindingNavigator.Name = "TblKrisenplanBindingNavigator"
        Me.TblKrisenplanBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblKrisenplanBindingNavigator.Size = New System.Drawing.Size(942, 25)
        Me.TblKrisenplanBindingNavigator.TabIndex = 0
        Me.TblKrisenplanBindingNavigator.Text = "BindingNavigator1"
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
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.Printer
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPrint.Text = "Drucken"
        '
        'dgvKrisenplan
        '
        Me.dgvKrisenplan.AllowUserToAddRows = False
        Me.dgvKrisenplan.AllowUserToDeleteRows = False
        Me.dgvKrisenplan.AutoGenerateColumns = False
        Me.dgvKrisenplan.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvKrisenplan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvKrisenplan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKrisenplan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.krpuser, Me.krpuserChangeDate, Me.krpuserGenehmigt, Me.krpGenehmigtDatum})
        Me.dgvKrisenplan.DataSource = Me.TblKrisenplanBindingSource
        Me.dgvKrisenplan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvKrisenplan.Location = New System.Drawing.Point(3, 16)
        Me.dgvKrisenplan.Name = "dgvKrisenplan"
        Me.dgvKrisenplan.RowHeadersVisible = False
        Me.dgvKrisenplan.Size = New System.Drawing.Size(923, 231)
        Me.dgvKrisenplan.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "krp_kriid"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.TblKrisenBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "kriName"
        Me.DataGridViewTextBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn3.HeaderText = "Krisensituation"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "kriid"
        Me.DataGridViewTextBoxColumn3.Width = 300
        '
        'TblKrisenBindingSource
        '
        Me.TblKrisenBindingSource.DataSource = GetType(dradedor.tblKrisen)
        '
        'krpuser
        '
        Me.krpuser.DataPropertyName = "krpuser"
        Me.krpuser.HeaderText = "Mitarbeiter"
        Me.krpuser.Name = "krpuser"
        Me.krpuser.Width = 210
        '
        'krpuserChangeDate
        '
        Me.krpuserChangeDate.DataPropertyName = "krpuserChangeDate"
        Me.krpuserChangeDate.HeaderText = "geändert am"
        Me.krpuserChangeDate.Name = "krpuserChangeDate"
        '
        'krpuserGenehmigt
        '
        Me.krpuserGenehmigt.DataPropertyName = "krpuserGenehmigt"
        Me.krpuserGenehmigt.HeaderText = "Genehmigt von"
        Me.krpuserGenehmigt.Name = "krpuserGenehmigt"
        Me.krpuserGenehmigt.Width = 210
        '
        'krpGenehmigtDatum
        '
        Me.krpGenehmigtDatum.DataPropertyName = "krpGenehmigtDatum"
        Me.krpGenehmigtDatum.HeaderText = "Genehmigt am"
        Me.krpGenehmigtDatum.Name = "krpGenehmigtDatum"
        '
        'gbDgvKrisenplan
        '
        Me.gbDgvKrisenplan.Controls.Add(Me.dgvKrisenplan)
        Me.gbDgvKrisenplan.ForeColor = System.Drawing.Color.Black
        Me.gbDgvKrisenplan.Location = New System.Drawing.Point(3, 369)
        Me.gbDgvKrisenplan.Name = "gbDgvKrisenplan"
        Me.gbDgvKrisenplan.Size = New System.Drawing.Size(929, 250)
        Me.gbDgvKrisenplan.TabIndex = 3
        Me.gbDgvKrisenplan.TabStop = False
        Me.gbDgvKrisenplan.Text = "Angelegte Krisen"
        '
        'gbAllgemein
        '
        Me.gbAllgemein.Controls.Add(Me.UcRTFTextBoxMassnahme)
        Me.gbAllgemein.Controls.Add(Me.gbBemerkungen)
        Me.gbAllgemein.Controls.Add(Me.krpUserChangeDateTextbox)
        Me.gbAllgemein.Controls.Add(Me.krpGenehmigtDatumTextBox)
        Me.gbAllgemein.Controls.Add(Me.Label1)
        Me.gbAllgemein.Controls.Add(Me.Label2)
        Me.gbAllgemein.Controls.Add(Me.Label3)
        Me.gbAllgemein.Controls.Add(Me.krpuserGenehmigtTextBox)
        Me.gbAllgemein.Controls.Add(Me.Label4)
        Me.gbAllgemein.Controls.Add(Me.krpUserTextbox)
        Me.gbAllgemein.Controls.Add(Me.lblmdd_kriID)
        Me.gbAllgemein.Controls.Add(Me.krp_kriidComboBox)
        Me.gbAllgemein.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAllgemein.ForeColor = System.Drawing.Color.Black
        Me.gbAllgemein.Location = New System.Drawing.Point(3, 28)
        Me.gbAllgemein.Name = "gbAllgemein"
        Me.gbAllgemein.Size = New System.Drawing.Size(929, 258)
        Me.gbAllgemein.TabIndex = 3
        Me.gbAllgemein.TabStop = False
        Me.gbAllgemein.Text = "Krisenplan"
        '
        'UcRTFTextBoxMassnahme
        '
        Me.UcRTFTextBoxMassnahme.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcRTFTextBoxMassnahme.Bold = False
        Me.UcRTFTextBoxMassnahme.ForeColor = System.Drawing.Color.Black
        Me.UcRTFTextBoxMassnahme.Italic = False
        Me.UcRTFTextBoxMassnahme.Location = New System.Drawing.Point(4, 68)
        Me.UcRTFTextBoxMassnahme.Name = "UcRTFTextBoxMassnahme"
        Me.UcRTFTextBoxMassnahme.ptSize = 10.0!
        Me.UcRTFTextBoxMassnahme.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs20\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.UcRTFTextBoxMassnahme.Size = New System.Drawing.Size(502, 183)
        Me.UcRTFTextBoxMassnahme.Strikeout = False
        Me.UcRTFTextBoxMassnahme.TabIndex = 2
        Me.UcRTFTextBoxMassnahme.Underline = False
        '
        'gbBemerkungen
        '
        Me.gbBemerkungen.Controls.Add(Me.rtbMassNahmeOrg)
        Me.gbBemerkungen.ForeColor = System.Drawing.Color.Black
        Me.gbBemerkungen.Location = New System.Drawing.Point(509, 68)
        Me.gbBemerkungen.Name = "gbBemerkungen"
        Me.gbBemerkungen.Size = New System.Drawing.Size(405, 184)
        Me.gbBemerkungen.TabIndex = 2
        Me.gbBemerkungen.TabStop = False
        Me.gbBemerkungen.Text = "lzt. genehmigte Massnahme"
        '
        'rtbMassNahmeOrg
        '
        Me.rtbMassNahmeOrg.BackColor = System.Drawing.Color.White
        Me.rtbMassNahmeOrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbMassNahmeOrg.Location = New System.Drawing.Point(3, 14)
        Me.rtbMassNahmeOrg.Name = "rtbMassNahmeOrg"
        Me.rtbMassNahmeOrg.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbMassNahmeOrg.Size = New System.Drawing.Size(399, 167)
        Me.rtbMassNahmeOrg.TabIndex = 0
        Me.rtbMassNahmeOrg.Text = ""
        '
        'krpUserChangeDateTextbox
        '
        Me.krpUserChangeDateTextbox.BackColor = System.Drawing.Color.White
        Me.krpUserChangeDateTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krpUserChangeDateTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.krpUserChangeDateTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrisenplanBindingSource, "krpuserChangeDate", True))
        Me.krpUserChangeDateTextbox.DotBorderDepth = 4
        Me.krpUserChangeDateTextbox.DotBorderGap = 5
        Me.krpUserChangeDateTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.OnlyOnHover
        Me.krpUserChangeDateTextbox.ExtendedState = True
        Me.krpUserChangeDateTextbox.ForeColor = System.Drawing.Color.Black
        Me.krpUserChangeDateTextbox.Location = New System.Drawing.Point(389, 41)
        Me.krpUserChangeDateTextbox.Name = "krpUserChangeDateTextbox"
        Me.krpUserChangeDateTextbox.ReadOnly = True
        Me.krpUserChangeDateTextbox.ShowBorderAlways = True
        Me.krpUserChangeDateTextbox.Size = New System.Drawing.Size(213, 18)
        Me.krpUserChangeDateTextbox.TabIndex = 21
        Me.krpUserChangeDateTextbox.TabStop = False
        Me.krpUserChangeDateTextbox.UseEnhancedPasswordChar = False
        '
        'krpGenehmigtDatumTextBox
        '
        Me.krpGenehmigtDatumTextBox.BackColor = System.Drawing.Color.White
        Me.krpGenehmigtDatumTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krpGenehmigtDatumTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.krpGenehmigtDatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrisenplanBindingSource, "krpGenehmigtDatum", True))
        Me.krpGenehmigtDatumTextBox.DotBorderDepth = 4
        Me.krpGenehmigtDatumTextBox.DotBorderGap = 5
        Me.krpGenehmigtDatumTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.OnlyOnHover
        Me.krpGenehmigtDatumTextBox.ExtendedState = True
        Me.krpGenehmigtDatumTextBox.ForeColor = System.Drawing.Color.Black
        Me.krpGenehmigtDatumTextBox.Location = New System.Drawing.Point(701, 41)
        Me.krpGenehmigtDatumTextBox.Name = "krpGenehmigtDatumTextBox"
        Me.krpGenehmigtDatumTextBox.ReadOnly = True
        Me.krpGenehmigtDatumTextBox.ShowBorderAlways = True
        Me.krpGenehmigtDatumTextBox.Size = New System.Drawing.Size(213, 18)
        Me.krpGenehmigtDatumTextBox.TabIndex = 23
        Me.krpGenehmigtDatumTextBox.TabStop = False
        Me.krpGenehmigtDatumTextBox.UseEnhancedPasswordChar = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(628, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 12)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Genehmigt am:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(317, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 12)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Geändert am:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(628, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Genehmigt:"
        '
        'krpuserGenehmigtTextBox
        '
        Me.krpuserGenehmigtTextBox.BackColor = System.Drawing.Color.White
        Me.krpuserGenehmigtTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krpuserGenehmigtTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.krpuserGenehmigtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrisenplanBindingSource, "krpuserGenehmigt", True))
        Me.krpuserGenehmigtTextBox.DotBorderDepth = 4
        Me.krpuserGenehmigtTextBox.DotBorderGap = 5
        Me.krpuserGenehmigtTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.OnlyOnHover
        Me.krpuserGenehmigtTextBox.ExtendedState = True
        Me.krpuserGenehmigtTextBox.ForeColor = System.Drawing.Color.Black
        Me.krpuserGenehmigtTextBox.Location = New System.Drawing.Point(701, 17)
        Me.krpuserGenehmigtTextBox.Name = "krpuserGenehmigtTextBox"
        Me.krpuserGenehmigtTextBox.ReadOnly = True
        Me.krpuserGenehmigtTextBox.ShowBorderAlways = True
        Me.krpuserGenehmigtTextBox.Size = New System.Drawing.Size(213, 18)
        Me.krpuserGenehmigtTextBox.TabIndex = 22
        Me.krpuserGenehmigtTextBox.TabStop = False
        Me.krpuserGenehmigtTextBox.UseEnhancedPasswordChar = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(318, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Mitarbeiter:"
        '
        'krpUserTextbox
        '
        Me.krpUserTextbox.BackColor = System.Drawing.Color.White
        Me.krpUserTextbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krpUserTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.krpUserTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrisenplanBindingSource, "krpuser", True))
        Me.krpUserTextbox.DotBorderDepth = 4
        Me.krpUserTextbox.DotBorderGap = 5
        Me.krpUserTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.OnlyOnHover
        Me.krpUserTextbox.ExtendedState = True
        Me.krpUserTextbox.ForeColor = System.Drawing.Color.Black
        Me.krpUserTextbox.Location = New System.Drawing.Point(390, 17)
        Me.krpUserTextbox.Name = "krpUserTextbox"
        Me.krpUserTextbox.ReadOnly = True
        Me.krpUserTextbox.ShowBorderAlways = True
        Me.krpUserTextbox.Size = New System.Drawing.Size(213, 18)
        Me.krpUserTextbox.TabIndex = 20
        Me.krpUserTextbox.TabStop = False
        Me.krpUserTextbox.UseEnhancedPasswordChar = False
        '
        'lblmdd_kriID
        '
        Me.lblmdd_kriID.AutoSize = True
        Me.lblmdd_kriID.Location = New System.Drawing.Point(9, 21)
        Me.lblmdd_kriID.Name = "lblmdd_kriID"
        Me.lblmdd_kriID.Size = New System.Drawing.Size(69, 12)
        Me.lblmdd_kriID.TabIndex = 3
        Me.lblmdd_kriID.Text = "Krisensituation:"
        '
        'krp_kriidComboBox
        '
        Me.krp_kriidComboBox.AlphaBlendFactorForControlPainting = CType(100, Byte)
        Me.krp_kriidComboBox.AlphaBlendFactorForDropDownPressedColor = CType(70, Byte)
        Me.krp_kriidComboBox.AlphaBlendFactorForItemSelectionColor = CType(70, Byte)
        Me.krp_kriidComboBox.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = CType(135, Byte)
        Me.krp_kriidComboBox.AutoComplete = True
        Me.krp_kriidComboBox.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.krp_kriidComboBox.AutoCompleteIsCaseSensitive = True
        Me.krp_kriidComboBox.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.krp_kriidComboBox.BackColor = System.Drawing.Color.White
        Me.krp_kriidComboBox.BusyIndicatorText = "Processing..."
        Me.krp_kriidComboBox.ColumnsToDisplay = Nothing
        Me.krp_kriidComboBox.ColumnWidths = Nothing
        Me.krp_kriidComboBox.ComboBoxIsReadOnly = False
        Me.krp_kriidComboBox.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.krp_kriidComboBox.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.krp_kriidComboBox.CustomComparerImplementor = Nothing
        Me.krp_kriidComboBox.CustomControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krp_kriidComboBox.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.krp_kriidComboBox.CustomPaintingColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krp_kriidComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblKrisenplanBindingSource, "tblKrisen", True))
        Me.krp_kriidComboBox.DataMember = Nothing
        Me.krp_kriidComboBox.DataSource = Me.TblKrisenBindingSource
        Me.krp_kriidComboBox.DataSourceViewCustomSortingExpression = Nothing
        Me.krp_kriidComboBox.DesiredFilterColumn = 0
        Me.krp_kriidComboBox.DisplayMember = "kriName"
        Me.krp_kriidComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.krp_kriidComboBox.DrawTheControlBasedOnWindowsOS = True
        Me.krp_kriidComboBox.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.krp_kriidComboBox.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.OrientationDownStartingFromLeft
        Me.krp_kriidComboBox.DropStyleIsMultiColumn = False
        Me.krp_kriidComboBox.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.krp_kriidComboBox.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.krp_kriidComboBox.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.krp_kriidComboBox.FilteringIsON = False
        Me.krp_kriidComboBox.ForeColor = System.Drawing.Color.Black
        Me.krp_kriidComboBox.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.krp_kriidComboBox.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.krp_kriidComboBox.HeadersToDisplay = Nothing
        Me.krp_kriidComboBox.KeepBindingContextInSyncWithParent = False
        Me.krp_kriidComboBox.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.krp_kriidComboBox.Location = New System.Drawing.Point(81, 17)
        Me.krp_kriidComboBox.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.DarkRed
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.BitmapImage
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.krp_kriidComboBox.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.krp_kriidComboBox.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.krp_kriidComboBox.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krp_kriidComboBox.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.krp_kriidComboBox.MultiColumnDropListGridLines = True
        Me.krp_kriidComboBox.MultiColumnDropListHoverSelection = False
        Me.krp_kriidComboBox.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.DrawControlSurfaceWhichCanBeAWindowDom
        Me.krp_kriidComboBox.MultiColumnDropListWindowIsResizable = True
        Me.krp_kriidComboBox.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.krp_kriidComboBox.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.krp_kriidComboBox.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.krp_kriidComboBox.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.krp_kriidComboBox.Name = "krp_kriidComboBox"
        Me.krp_kriidComboBox.SelectedIndexFromDropList = -1
        Me.krp_kriidComboBox.ShowBorderAlways = True
        Me.krp_kriidComboBox.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.krp_kriidComboBox.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.krp_kriidComboBox.ShowFilterOptionsInMultiColumnMode = True
        Me.krp_kriidComboBox.Size = New System.Drawing.Size(213, 19)
        Me.krp_kriidComboBox.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.krp_kriidComboBox.TabIndex = 0
        Me.krp_kriidComboBox.TableToLoad = Nothing
        Me.krp_kriidComboBox.ValueMember = "kriid"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.krpBemerkungTextBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(6, 290)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(926, 79)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bemerkung (auf Krisenplan nicht sichtbar)"
        '
        'krpBemerkungTextBox
        '
        Me.krpBemerkungTextBox.BackColor = System.Drawing.Color.White
        Me.krpBemerkungTextBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krpBemerkungTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.krpBemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrisenplanBindingSource, "krpBemerkung", True))
        Me.krpBemerkungTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.krpBemerkungTextBox.DotBorderDepth = 4
        Me.krpBemerkungTextBox.DotBorderGap = 5
        Me.krpBemerkungTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.OnlyOnHover
        Me.krpBemerkungTextBox.ExtendedState = True
        Me.krpBemerkungTextBox.ForeColor = System.Drawing.Color.Black
        Me.krpBemerkungTextBox.Location = New System.Drawing.Point(3, 16)
        Me.krpBemerkungTextBox.Multiline = True
        Me.krpBemerkungTextBox.Name = "krpBemerkungTextBox"
        Me.krpBemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.krpBemerkungTextBox.ShowBorderAlways = True
        Me.krpBemerkungTextBox.Size = New System.Drawing.Size(920, 60)
        Me.krpBemerkungTextBox.TabIndex = 21
        Me.krpBemerkungTextBox.TabStop = False
        Me.krpBemerkungTextBox.UseEnhancedPasswordChar = False
        '
        'uc_Krisenplan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbAllgemein)
        Me.Controls.Add(Me.gbDgvKrisenplan)
        Me.Controls.Add(Me.TblKrisenplanBindingNavigator)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "uc_Krisenplan"
        Me.Size = New System.Drawing.Size(942, 622)
        CType(Me.TblKrisenplanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblKrisenplanBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblKrisenplanBindingNavigator.ResumeLayout(False)
        Me.TblKrisenplanBindingNavigator.PerformLayout()
        CType(Me.dgvKrisenplan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblKrisenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDgvKrisenplan.ResumeLayout(False)
        Me.gbAllgemein.ResumeLayout(False)
        Me.gbAllgemein.PerformLayout()
        Me.gbBemerkungen.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblKrisenplanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblKrisenplanBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents dgvKrisenplan As System.Windows.Forms.DataGridView
    Friend WithEvents gbDgvKrisenplan As System.Windows.Forms.GroupBox
    Friend WithEvents gbAllgemein As System.Windows.Forms.GroupBox
    Friend WithEvents lblmdd_kriID As System.Windows.Forms.Label
    Friend WithEvents krp_kriidComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents krpUserChangeDateTextbox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents krpGenehmigtDatumTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents krpuserGenehmigtTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents krpUserTextbox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TblKrisenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents krpuser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents krpuserChangeDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents krpuserGenehmigt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents krpGenehmigtDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gbBemerkungen As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents krpBemerkungTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents rtbMassNahmeOrg As System.Windows.Forms.RichTextBox
    Friend WithEvents UcRTFTextBoxMassnahme As ucRTFTextBox

End Class
