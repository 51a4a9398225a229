<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fbackup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fbackup))
        Me.gbTarget = New System.Windows.Forms.GroupBox
        Me.btnOpenFolder = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
        Me.TextBoxSicherungsPfad = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.tbnSicherung = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
        Me.btnCancel = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
        Me.textBoxErgebnis = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.BinaryNumericUpDown1 = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTage = New System.Windows.Forms.Label
        Me.gbTarget.SuspendLayout()
        CType(Me.BinaryNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbTarget
        '
        Me.gbTarget.Controls.Add(Me.btnOpenFolder)
        Me.gbTarget.Controls.Add(Me.TextBoxSicherungsPfad)
        Me.gbTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.gbTarget.Location = New System.Drawing.Point(12, 12)
        Me.gbTarget.Name = "gbTarget"
        Me.gbTarget.Size = New System.Drawing.Size(484, 56)
        Me.gbTarget.TabIndex = 0
        Me.gbTarget.TabStop = False
        Me.gbTarget.Text = "Zielordner"
        '
        'btnOpenFolder
        '
        Me.btnOpenFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnOpenFolder.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnOpenFolder.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnOpenFolder.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.Flat
        Me.btnOpenFolder.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnOpenFolder.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnOpenFolder.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnOpenFolder.ContextMenuProperties.UseGradientPainting = True
        Me.btnOpenFolder.DefaultTheme = True
        Me.btnOpenFolder.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOpenFolder.DrawMenuButtonSeparator = True
        Me.btnOpenFolder.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnOpenFolder.DropDownMenuItems = Nothing
        Me.btnOpenFolder.Location = New System.Drawing.Point(449, 18)
        Me.btnOpenFolder.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.btnOpenFolder.MenuButtonSeparatorLineHeight = -1
        Me.btnOpenFolder.Name = "btnOpenFolder"
        Me.btnOpenFolder.Size = New System.Drawing.Size(29, 18)
        Me.btnOpenFolder.TabIndex = 1
        Me.btnOpenFolder.Text = "..."
        Me.btnOpenFolder.TextStringFormat = Nothing
        Me.btnOpenFolder.TransparentColor = System.Drawing.Color.Empty
        Me.btnOpenFolder.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnOpenFolder.UseCustomTextStringFormat = False
        Me.btnOpenFolder.UseUserDefinedColorForArrowMark = True
        Me.btnOpenFolder.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnOpenFolder.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Default
        '
        'TextBoxSicherungsPfad
        '
        Me.TextBoxSicherungsPfad.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxSicherungsPfad.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.TextBoxSicherungsPfad.DotBorderDepth = 4
        Me.TextBoxSicherungsPfad.DotBorderGap = 5
        Me.TextBoxSicherungsPfad.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NormalBorderWhenControlIsNotInFocus
        Me.TextBoxSicherungsPfad.ExtendedState = True
        Me.TextBoxSicherungsPfad.Location = New System.Drawing.Point(7, 18)
        Me.TextBoxSicherungsPfad.Name = "TextBoxSicherungsPfad"
        Me.TextBoxSicherungsPfad.ShowBorderAlways = True
        Me.TextBoxSicherungsPfad.Size = New System.Drawing.Size(435, 18)
        Me.TextBoxSicherungsPfad.TabIndex = 0
        Me.TextBoxSicherungsPfad.UseEnhancedPasswordChar = False
        '
        'tbnSicherung
        '
        Me.tbnSicherung.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tbnSicherung.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.tbnSicherung.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.tbnSicherung.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.Flat
        Me.tbnSicherung.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.tbnSicherung.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.tbnSicherung.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.tbnSicherung.ContextMenuProperties.UseGradientPainting = True
        Me.tbnSicherung.DefaultTheme = True
        Me.tbnSicherung.DialogResult = System.Windows.Forms.DialogResult.None
        Me.tbnSicherung.DrawMenuButtonSeparator = True
        Me.tbnSicherung.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.tbnSicherung.DropDownMenuItems = Nothing
        Me.tbnSicherung.Location = New System.Drawing.Point(402, 74)
        Me.tbnSicherung.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.tbnSicherung.MenuButtonSeparatorLineHeight = -1
        Me.tbnSicherung.Name = "tbnSicherung"
        Me.tbnSicherung.Size = New System.Drawing.Size(94, 23)
        Me.tbnSicherung.TabIndex = 1
        Me.tbnSicherung.Text = "Sicherung starten"
        Me.tbnSicherung.TextStringFormat = Nothing
        Me.tbnSicherung.TransparentColor = System.Drawing.Color.Empty
        Me.tbnSicherung.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.tbnSicherung.UseCustomTextStringFormat = False
        Me.tbnSicherung.UseUserDefinedColorForArrowMark = True
        Me.tbnSicherung.UseUserDefinedColorForMenuButtonSeparator = True
        Me.tbnSicherung.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Default
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnCancel.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.Flat
        Me.btnCancel.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnCancel.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnCancel.ContextMenuProperties.UseGradientPainting = True
        Me.btnCancel.DefaultTheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.DrawMenuButtonSeparator = True
        Me.btnCancel.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.DropDownMenuItems = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(402, 97)
        Me.btnCancel.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.btnCancel.MenuButtonSeparatorLineHeight = -1
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Beenden"
        Me.btnCancel.TextStringFormat = Nothing
        Me.btnCancel.TransparentColor = System.Drawing.Color.Empty
        Me.btnCancel.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnCancel.UseCustomTextStringFormat = False
        Me.btnCancel.UseUserDefinedColorForArrowMark = True
        Me.btnCancel.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnCancel.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Default
        '
        'textBoxErgebnis
        '
        Me.textBoxErgebnis.BorderColor = System.Drawing.SystemColors.Control
        Me.textBoxErgebnis.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.textBoxErgebnis.DotBorderDepth = 4
        Me.textBoxErgebnis.DotBorderGap = 5
        Me.textBoxErgebnis.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.DotBorderAround
        Me.textBoxErgebnis.ExtendedState = True
        Me.textBoxErgebnis.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBoxErgebnis.Location = New System.Drawing.Point(12, 75)
        Me.textBoxErgebnis.Multiline = True
        Me.textBoxErgebnis.Name = "textBoxErgebnis"
        Me.textBoxErgebnis.ReadOnly = True
        Me.textBoxErgebnis.ShowBorderAlways = True
        Me.textBoxErgebnis.Size = New System.Drawing.Size(384, 22)
        Me.textBoxErgebnis.TabIndex = 4
        Me.textBoxErgebnis.TabStop = False
        Me.textBoxErgebnis.UseEnhancedPasswordChar = False
        '
        'BinaryNumericUpDown1
        '
        Me.BinaryNumericUpDown1.BorderColor = System.Drawing.SystemColors.Highlight
        Me.BinaryNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinaryNumericUpDown1.Location = New System.Drawing.Point(115, 105)
        Me.BinaryNumericUpDown1.Name = "BinaryNumericUpDown1"
        Me.BinaryNumericUpDown1.ShowBorderAlways = True
        Me.BinaryNumericUpDown1.Size = New System.Drawing.Size(36, 18)
        Me.BinaryNumericUpDown1.TabIndex = 5
        Me.BinaryNumericUpDown1.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BinaryNumericUpDown1.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.BinaryNumericUpDown1.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BinaryNumericUpDown1.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Nächste Sicherung in"
        '
        'lblTage
        '
        Me.lblTage.AutoSize = True
        Me.lblTage.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTage.Location = New System.Drawing.Point(157, 108)
        Me.lblTage.Name = "lblTage"
        Me.lblTage.Size = New System.Drawing.Size(30, 12)
        Me.lblTage.TabIndex = 7
        Me.lblTage.Text = "Tagen"
        '
        'fbackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 137)
        Me.Controls.Add(Me.lblTage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BinaryNumericUpDown1)
        Me.Controls.Add(Me.textBoxErgebnis)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.tbnSicherung)
        Me.Controls.Add(Me.gbTarget)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fbackup"
        Me.Text = "Datensicherung"
        Me.gbTarget.ResumeLayout(False)
        Me.gbTarget.PerformLayout()
        CType(Me.BinaryNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbTarget As System.Windows.Forms.GroupBox
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBoxSicherungsPfad As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents btnOpenFolder As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents tbnSicherung As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents btnCancel As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents textBoxErgebnis As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents BinaryNumericUpDown1 As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTage As System.Windows.Forms.Label
End Class
