<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_aufnahme_tree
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

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_aufnahme_tree))
        Me.tvAufnahme = New System.Windows.Forms.TreeView
        Me.img01 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'tvAufnahme
        '
        Me.tvAufnahme.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tvAufnahme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvAufnahme.ForeColor = System.Drawing.Color.Black
        Me.tvAufnahme.ImageIndex = 0
        Me.tvAufnahme.ImageList = Me.img01
        Me.tvAufnahme.Location = New System.Drawing.Point(0, 0)
        Me.tvAufnahme.Name = "tvAufnahme"
        Me.tvAufnahme.SelectedImageIndex = 0
        Me.tvAufnahme.Size = New System.Drawing.Size(349, 416)
        Me.tvAufnahme.TabIndex = 0
        '
        'img01
        '
        Me.img01.ImageStream = CType(resources.GetObject("img01.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img01.TransparentColor = System.Drawing.Color.Transparent
        Me.img01.Images.SetKeyName(0, "aufnahme")
        Me.img01.Images.SetKeyName(1, "angehoerige")
        Me.img01.Images.SetKeyName(2, "fachdienst")
        Me.img01.Images.SetKeyName(3, "assessment")
        Me.img01.Images.SetKeyName(4, "verordnung")
        Me.img01.Images.SetKeyName(5, "diagnose")
        '
        'uc_aufnahme_tree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tvAufnahme)
        Me.Name = "uc_aufnahme_tree"
        Me.Size = New System.Drawing.Size(349, 416)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvAufnahme As System.Windows.Forms.TreeView
    Friend WithEvents img01 As System.Windows.Forms.ImageList

End Class
