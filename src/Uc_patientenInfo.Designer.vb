<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_patientenInfo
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uc_patientenInfo))
        Me.ViwPatientenDataGridView = New System.Windows.Forms.DataGridView()
        Me.patImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsOpenfpat = New System.Windows.Forms.ToolStripMenuItem()
        Me.patName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.perplz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.perort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.perstr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patAbgerechnet = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ViwPatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblpersonenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ViwPatientenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ViwPatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ViwPatientenDataGridView
        '
        Me.ViwPatientenDataGridView.AllowUserToAddRows = False
        Me.ViwPatientenDataGridView.AllowUserToDeleteRows = False
        Me.ViwPatientenDataGridView.AutoGenerateColumns = False
        Me.ViwPatientenDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ViwPatientenDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ViwPatientenDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ViwPatientenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViwPatientenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.patImage, Me.patName, Me.perplz, Me.perort, Me.perstr, Me.patNummer, Me.patAbgerechnet})
        Me.ViwPatientenDataGridView.DataSource = Me.ViwPatientenBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ViwPatientenDataGridView.DefaultCellStyle = DataGridViewCellStyle14
        Me.ViwPatientenDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViwPatientenDataGridView.GridColor = System.Drawing.SystemColors.InactiveCaption
        Me.ViwPatientenDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ViwPatientenDataGridView.Name = "ViwPatientenDataGridView"
        Me.ViwPatientenDataGridView.ReadOnly = True
        Me.ViwPatientenDataGridView.RowHeadersVisible = False
        Me.ViwPatientenDataGridView.Size = New System.Drawing.Size(972, 642)
        Me.ViwPatientenDataGridView.TabIndex = 0
        '
        'patImage
        '
        Me.patImage.ContextMenuStrip = Me.ContextMenuStrip1
        Me.patImage.HeaderText = ""
        Me.patImage.Image = CType(resources.GetObject("patImage.Image"), System.Drawing.Image)
        Me.patImage.Name = "patImage"
        Me.patImage.ReadOnly = True
        Me.patImage.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.patImage.ToolTipText = "Patientenstammblatt öffnen"
        Me.patImage.Width = 20
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsOpenfpat})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(224, 26)
        '
        'tsOpenfpat
        '
        Me.tsOpenfpat.Name = "tsOpenfpat"
        Me.tsOpenfpat.Size = New System.Drawing.Size(223, 22)
        Me.tsOpenfpat.Text = "Patientenstammblatt öffnen"
        '
        'patName
        '
        Me.patName.DataPropertyName = "patName"
        Me.patName.HeaderText = "Name"
        Me.patName.Name = "patName"
        Me.patName.ReadOnly = True
        Me.patName.Width = 300
        '
        'perplz
        '
        Me.perplz.DataPropertyName = "perplz"
        Me.perplz.HeaderText = "Plz"
        Me.perplz.Name = "perplz"
        Me.perplz.ReadOnly = True
        Me.perplz.Width = 50
        '
        'perort
        '
        Me.perort.DataPropertyName = "perort"
        Me.perort.HeaderText = "Ort"
        Me.perort.Name = "perort"
        Me.perort.ReadOnly = True
        Me.perort.Width = 200
        '
        'perstr
        '
        Me.perstr.DataPropertyName = "perstr"
        Me.perstr.HeaderText = "Strasse"
        Me.perstr.Name = "perstr"
        Me.perstr.ReadOnly = True
        Me.perstr.Width = 200
        '
        'patNummer
        '
        Me.patNummer.DataPropertyName = "patNummer"
        Me.patNummer.HeaderText = "Nummer"
        Me.patNummer.Name = "patNummer"
        Me.patNummer.ReadOnly = True
        '
        'patAbgerechnet
        '
        Me.patAbgerechnet.DataPropertyName = "patAbgerechnet"
        Me.patAbgerechnet.HeaderText = "Abgerechnet"
        Me.patAbgerechnet.Name = "patAbgerechnet"
        Me.patAbgerechnet.ReadOnly = True
        Me.patAbgerechnet.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.patAbgerechnet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ViwPatientenBindingSource
        '
        Me.ViwPatientenBindingSource.DataSource = GetType(viwPatienten)
        '
        'TblpersonenBindingSource
        '
        Me.TblpersonenBindingSource.DataSource = GetType(tblpersonen)
        '
        'Uc_patientenInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ViwPatientenDataGridView)
        Me.Name = "Uc_patientenInfo"
        Me.Size = New System.Drawing.Size(972, 642)
        CType(Me.ViwPatientenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ViwPatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblpersonenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViwPatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViwPatientenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents patImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsOpenfpat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents patName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents perplz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents perort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents perstr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patAbgerechnet As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

End Class
