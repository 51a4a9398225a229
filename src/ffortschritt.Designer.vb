<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ffortschritt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ffortschritt))
        Me.lblBeschreibung = New System.Windows.Forms.Label()
        Me.btnCancel = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton()
        Me.lblTitel = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Fortschritt = New System.Windows.Forms.Label()
        Me.lblBearbeite = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblBeschreibung
        '
        Me.lblBeschreibung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBeschreibung.Location = New System.Drawing.Point(42, 42)
        Me.lblBeschreibung.Name = "lblBeschreibung"
        Me.lblBeschreibung.Size = New System.Drawing.Size(548, 46)
        Me.lblBeschreibung.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnCancel.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.PaintingStyleWithOrangeBorder
        Me.btnCancel.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnCancel.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnCancel.ContextMenuProperties.UseGradientPainting = True
        Me.btnCancel.DefaultTheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.DrawMenuButtonSeparator = True
        Me.btnCancel.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.DropDownMenuItems = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(499, 177)
        Me.btnCancel.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.btnCancel.MenuButtonSeparatorLineHeight = -1
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 21)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.TextStringFormat = Nothing
        Me.btnCancel.TransparentColor = System.Drawing.Color.Empty
        Me.btnCancel.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnCancel.UseCustomTextStringFormat = False
        Me.btnCancel.UseUserDefinedColorForArrowMark = True
        Me.btnCancel.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnCancel.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Default
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft JhengHei", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.Location = New System.Drawing.Point(42, 9)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(0, 24)
        Me.lblTitel.TabIndex = 2
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(45, 91)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(545, 23)
        Me.ProgressBar.TabIndex = 3
        '
        'Fortschritt
        '
        Me.Fortschritt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Fortschritt.Location = New System.Drawing.Point(43, 117)
        Me.Fortschritt.Name = "Fortschritt"
        Me.Fortschritt.Size = New System.Drawing.Size(547, 35)
        Me.Fortschritt.TabIndex = 4
        Me.Fortschritt.Text = "Label1"
        '
        'lblBearbeite
        '
        Me.lblBearbeite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBearbeite.Location = New System.Drawing.Point(42, 152)
        Me.lblBearbeite.Name = "lblBearbeite"
        Me.lblBearbeite.Size = New System.Drawing.Size(541, 22)
        Me.lblBearbeite.TabIndex = 5
        '
        'ffortschritt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 206)
        Me.Controls.Add(Me.lblBearbeite)
        Me.Controls.Add(Me.Fortschritt)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.lblTitel)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblBeschreibung)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ffortschritt"
        Me.Text = "ffortschritt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents lblBeschreibung As System.Windows.Forms.Label
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Fortschritt As System.Windows.Forms.Label
    Friend WithEvents lblBearbeite As System.Windows.Forms.Label
End Class
