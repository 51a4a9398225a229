<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRTFTextBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucRTFTextBox))
        Me.TextBox = New System.Windows.Forms.RichTextBox
        Me.gbTextBox = New System.Windows.Forms.GroupBox
        Me.ToolStripTop = New System.Windows.Forms.ToolStrip
        Me.EinfügenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.VollbildschirmToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cbFonts = New System.Windows.Forms.ToolStripComboBox
        Me.cbFontSizes = New System.Windows.Forms.ToolStripComboBox
        Me.TextColorSelect = New System.Windows.Forms.ToolStripButton
        Me.BackGroundSelect = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.tbBold = New System.Windows.Forms.ToolStripButton
        Me.tbItalic = New System.Windows.Forms.ToolStripButton
        Me.tbUnderline = New System.Windows.Forms.ToolStripButton
        Me.tbStrikeThrough = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.gbTextBox.SuspendLayout()
        Me.ToolStripTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox
        '
        Me.TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.Location = New System.Drawing.Point(6, 45)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Size = New System.Drawing.Size(406, 137)
        Me.TextBox.TabIndex = 0
        Me.TextBox.Text = ""
        '
        'gbTextBox
        '
        Me.gbTextBox.Controls.Add(Me.ToolStripTop)
        Me.gbTextBox.Controls.Add(Me.TextBox)
        Me.gbTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTextBox.Location = New System.Drawing.Point(0, 0)
        Me.gbTextBox.Name = "gbTextBox"
        Me.gbTextBox.Size = New System.Drawing.Size(434, 188)
        Me.gbTextBox.TabIndex = 1
        Me.gbTextBox.TabStop = False
        Me.gbTextBox.Text = "GroupBox1"
        '
        'ToolStripTop
        '
        Me.ToolStripTop.AutoSize = False
        Me.ToolStripTop.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinfügenToolStripButton, Me.VollbildschirmToolStripButton, Me.toolStripSeparator1, Me.cbFonts, Me.cbFontSizes, Me.TextColorSelect, Me.BackGroundSelect, Me.toolStripSeparator, Me.tbBold, Me.tbItalic, Me.tbUnderline, Me.tbStrikeThrough, Me.toolStripSeparator2, Me.toolStripSeparator3})
        Me.ToolStripTop.Location = New System.Drawing.Point(3, 16)
        Me.ToolStripTop.Name = "ToolStripTop"
        Me.ToolStripTop.Size = New System.Drawing.Size(428, 30)
        Me.ToolStripTop.TabIndex = 3
        Me.ToolStripTop.Text = "ToolStripTop"
        '
        'EinfügenToolStripButton
        '
        Me.EinfügenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EinfügenToolStripButton.Image = CType(resources.GetObject("EinfügenToolStripButton.Image"), System.Drawing.Image)
        Me.EinfügenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EinfügenToolStripButton.Name = "EinfügenToolStripButton"
        Me.EinfügenToolStripButton.Size = New System.Drawing.Size(23, 27)
        Me.EinfügenToolStripButton.Text = "&Einfügen"
        '
        'VollbildschirmToolStripButton
        '
        Me.VollbildschirmToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VollbildschirmToolStripButton.Image = My.Resources.Resources.zoom_in
        Me.VollbildschirmToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VollbildschirmToolStripButton.Name = "VollbildschirmToolStripButton"
        Me.VollbildschirmToolStripButton.Size = New System.Drawing.Size(23, 27)
        Me.VollbildschirmToolStripButton.Text = "&Vollbildschirm"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'cbFonts
        '
        Me.cbFonts.Name = "cbFonts"
        Me.cbFonts.Size = New System.Drawing.Size(100, 30)
        '
        'cbFontSizes
        '
        Me.cbFontSizes.AutoSize = False
        Me.cbFontSizes.Name = "cbFontSizes"
        Me.cbFontSizes.Size = New System.Drawing.Size(40, 23)
        '
        'TextColorSelect
        '
        Me.TextColorSelect.BackColor = System.Drawing.SystemColors.Control
        Me.TextColorSelect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TextColorSelect.Font = New System.Drawing.Font("Verdana", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TextColorSelect.ForeColor = System.Drawing.Color.Red
        Me.TextColorSelect.Image = My.Resources.Resources.forecolor
        Me.TextColorSelect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TextColorSelect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TextColorSelect.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.TextColorSelect.Name = "TextColorSelect"
        Me.TextColorSelect.Size = New System.Drawing.Size(29, 27)
        Me.TextColorSelect.Text = "A"
        Me.TextColorSelect.ToolTipText = "Textfarbe"
        '
        'BackGroundSelect
        '
        Me.BackGroundSelect.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundSelect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BackGroundSelect.ForeColor = System.Drawing.Color.White
        Me.BackGroundSelect.Image = My.Resources.Resources.bg
        Me.BackGroundSelect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackGroundSelect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackGroundSelect.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BackGroundSelect.Name = "BackGroundSelect"
        Me.BackGroundSelect.Size = New System.Drawing.Size(27, 27)
        Me.BackGroundSelect.Text = "H"
        Me.BackGroundSelect.ToolTipText = "Hintergrundfarbe"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 30)
        '
        'tbBold
        '
        Me.tbBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbBold.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tbBold.Image = My.Resources.Resources.fett
        Me.tbBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tbBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbBold.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.tbBold.Name = "tbBold"
        Me.tbBold.Size = New System.Drawing.Size(28, 27)
        Me.tbBold.Text = "F"
        Me.tbBold.ToolTipText = "Fett"
        '
        'tbItalic
        '
        Me.tbItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbItalic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbItalic.Image = My.Resources.Resources.kursiv
        Me.tbItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tbItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbItalic.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.tbItalic.Name = "tbItalic"
        Me.tbItalic.Padding = New System.Windows.Forms.Padding(1)
        Me.tbItalic.Size = New System.Drawing.Size(29, 27)
        Me.tbItalic.Text = "K"
        Me.tbItalic.ToolTipText = "Kursiv"
        '
        'tbUnderline
        '
        Me.tbUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbUnderline.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnderline.Image = My.Resources.Resources.underline
        Me.tbUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tbUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbUnderline.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.tbUnderline.Name = "tbUnderline"
        Me.tbUnderline.Size = New System.Drawing.Size(27, 27)
        Me.tbUnderline.Text = "U"
        Me.tbUnderline.ToolTipText = "Unterstreichen"
        '
        'tbStrikeThrough
        '
        Me.tbStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbStrikeThrough.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbStrikeThrough.Image = My.Resources.Resources.strikethrough
        Me.tbStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tbStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbStrikeThrough.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.tbStrikeThrough.Name = "tbStrikeThrough"
        Me.tbStrikeThrough.Size = New System.Drawing.Size(31, 27)
        Me.tbStrikeThrough.Text = "D"
        Me.tbStrikeThrough.ToolTipText = "Durchgestrichen"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 30)
        '
        'ucRTFTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.gbTextBox)
        Me.Name = "ucRTFTextBox"
        Me.Size = New System.Drawing.Size(434, 188)
        Me.gbTextBox.ResumeLayout(False)
        Me.ToolStripTop.ResumeLayout(False)
        Me.ToolStripTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripTop As System.Windows.Forms.ToolStrip
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VollbildschirmToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cbFonts As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cbFontSizes As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents TextColorSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbBold As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbItalic As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbUnderline As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbStrikeThrough As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Public WithEvents TextBox As System.Windows.Forms.RichTextBox
    Public WithEvents gbTextBox As System.Windows.Forms.GroupBox
    Friend WithEvents BackGroundSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents EinfügenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

End Class
