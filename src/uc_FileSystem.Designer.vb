<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_FileSystem
    Inherits uc_detail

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_FileSystem))
        Me.ToolStripFileSystem = New System.Windows.Forms.ToolStrip
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonNewFolder = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDelete = New System.Windows.Forms.ToolStripButton
        Me.lblTitel = New System.Windows.Forms.Label
        Me.tvDirectories = New System.Windows.Forms.TreeView
        Me.img_tv = New System.Windows.Forms.ImageList(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ToolStripFileSystem.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripFileSystem
        '
        Me.ToolStripFileSystem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonDelete, Me.ToolStripButtonNewFolder, Me.toolStripSeparator1})
        Me.ToolStripFileSystem.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripFileSystem.Name = "ToolStripFileSystem"
        Me.ToolStripFileSystem.Size = New System.Drawing.Size(811, 25)
        Me.ToolStripFileSystem.TabIndex = 0
        Me.ToolStripFileSystem.Text = "ToolStrip1"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonNewFolder
        '
        Me.ToolStripButtonNewFolder.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNewFolder.Image = My.Resources.Resources.folder_add
        Me.ToolStripButtonNewFolder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewFolder.Name = "ToolStripButtonNewFolder"
        Me.ToolStripButtonNewFolder.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonNewFolder.Text = "Neuer Ordner"
        '
        'ToolStripButtonDelete
        '
        Me.ToolStripButtonDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDelete.Image = My.Resources.Resources.delete1
        Me.ToolStripButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDelete.Name = "ToolStripButtonDelete"
        Me.ToolStripButtonDelete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonDelete.Text = "Löschen"
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Location = New System.Drawing.Point(4, 29)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(86, 13)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Dokumente von "
        '
        'tvDirectories
        '
        Me.tvDirectories.ImageIndex = 0
        Me.tvDirectories.ImageList = Me.img_tv
        Me.tvDirectories.Location = New System.Drawing.Point(7, 46)
        Me.tvDirectories.Name = "tvDirectories"
        Me.tvDirectories.SelectedImageKey = "open"
        Me.tvDirectories.Size = New System.Drawing.Size(281, 432)
        Me.tvDirectories.TabIndex = 2
        '
        'img_tv
        '
        Me.img_tv.ImageStream = CType(resources.GetObject("img_tv.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_tv.TransparentColor = System.Drawing.Color.Transparent
        Me.img_tv.Images.SetKeyName(0, "closed")
        Me.img_tv.Images.SetKeyName(1, "open")
        Me.img_tv.Images.SetKeyName(2, "warning.png")
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(294, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(514, 433)
        Me.ListBox1.TabIndex = 3
        '
        'uc_FileSystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.tvDirectories)
        Me.Controls.Add(Me.lblTitel)
        Me.Controls.Add(Me.ToolStripFileSystem)
        Me.Name = "uc_FileSystem"
        Me.Size = New System.Drawing.Size(811, 507)
        Me.ToolStripFileSystem.ResumeLayout(False)
        Me.ToolStripFileSystem.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripFileSystem As System.Windows.Forms.ToolStrip
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonNewFolder As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents tvDirectories As System.Windows.Forms.TreeView
    Friend WithEvents img_tv As System.Windows.Forms.ImageList
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

End Class
