<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPrintRezept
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
        Me.RezeptText = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbRezeptText = New System.Windows.Forms.GroupBox
        Me.chkIsBTM = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.btnCancel = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
        Me.btnPrint = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectToolstripItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RezeptDatum = New System.Windows.Forms.DateTimePicker
        Me.cbAI1 = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.cbAI2 = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.cbAI3 = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.gbRezeptText.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RezeptText
        '
        Me.RezeptText.BackColor = System.Drawing.Color.MistyRose
        Me.RezeptText.BorderColor = System.Drawing.Color.Red
        Me.RezeptText.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.RezeptText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RezeptText.DotBorderDepth = 4
        Me.RezeptText.DotBorderGap = 5
        Me.RezeptText.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Always
        Me.RezeptText.ExtendedState = True
        Me.RezeptText.Location = New System.Drawing.Point(3, 14)
        Me.RezeptText.MaxLength = 400
        Me.RezeptText.Multiline = True
        Me.RezeptText.Name = "RezeptText"
        Me.RezeptText.ShowBorderAlways = True
        Me.RezeptText.Size = New System.Drawing.Size(302, 110)
        Me.RezeptText.TabIndex = 0
        Me.RezeptText.UseEnhancedPasswordChar = False
        '
        'gbRezeptText
        '
        Me.gbRezeptText.Controls.Add(Me.RezeptText)
        Me.gbRezeptText.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Me.gbRezeptText.ForeColor = System.Drawing.Color.Red
        Me.gbRezeptText.Location = New System.Drawing.Point(44, 54)
        Me.gbRezeptText.Name = "gbRezeptText"
        Me.gbRezeptText.Size = New System.Drawing.Size(308, 127)
        Me.gbRezeptText.TabIndex = 1
        Me.gbRezeptText.TabStop = False
        Me.gbRezeptText.Text = "Rp. "
        '
        'chkIsBTM
        '
        Me.chkIsBTM.AutoSize = True
        Me.chkIsBTM.CustomBackColor = System.Drawing.SystemColors.Window
        Me.chkIsBTM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkIsBTM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.chkIsBTM.Location = New System.Drawing.Point(47, 184)
        Me.chkIsBTM.Name = "chkIsBTM"
        Me.chkIsBTM.NormalControlColor = System.Drawing.Color.Maroon
        Me.chkIsBTM.OnFocusControlColor = System.Drawing.Color.Red
        Me.chkIsBTM.Size = New System.Drawing.Size(80, 17)
        Me.chkIsBTM.TabIndex = 2
        Me.chkIsBTM.Text = "BTM-Rezept"
        Me.chkIsBTM.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnCancel.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.AntiAliasing
        Me.btnCancel.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnCancel.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnCancel.ContextMenuProperties.UseGradientPainting = True
        Me.btnCancel.DefaultTheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.DrawMenuButtonSeparator = True
        Me.btnCancel.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.DropDownMenuItems = Nothing
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(195, 187)
        Me.btnCancel.MenuButtonSeparatorColor = System.Drawing.Color.Maroon
        Me.btnCancel.MenuButtonSeparatorLineHeight = -1
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 22)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.TextStringFormat = Nothing
        Me.btnCancel.TransparentColor = System.Drawing.Color.Empty
        Me.btnCancel.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnCancel.UseCustomTextStringFormat = False
        Me.btnCancel.UseUserDefinedColorForArrowMark = True
        Me.btnCancel.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnCancel.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Keep
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnPrint.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnPrint.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnPrint.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.AntiAliasing
        Me.btnPrint.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnPrint.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnPrint.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnPrint.ContextMenuProperties.UseGradientPainting = True
        Me.btnPrint.DefaultTheme = True
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPrint.DrawMenuButtonSeparator = True
        Me.btnPrint.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnPrint.DropDownMenuItems = Nothing
        Me.btnPrint.ForeColor = System.Drawing.Color.Maroon
        Me.btnPrint.Location = New System.Drawing.Point(275, 187)
        Me.btnPrint.MenuButtonSeparatorColor = System.Drawing.Color.Maroon
        Me.btnPrint.MenuButtonSeparatorLineHeight = -1
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(74, 22)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Drucken"
        Me.btnPrint.TextStringFormat = Nothing
        Me.btnPrint.TransparentColor = System.Drawing.Color.Empty
        Me.btnPrint.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnPrint.UseCustomTextStringFormat = False
        Me.btnPrint.UseUserDefinedColorForArrowMark = True
        Me.btnPrint.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnPrint.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Keep
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightCoral
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.SelectToolstripItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(352, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(69, 20)
        Me.ToolStripMenuItem1.Text = "&Optionen"
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.OptionenToolStripMenuItem.Text = "&Druckeinstellungen"
        '
        'SelectToolstripItem
        '
        Me.SelectToolstripItem.Name = "SelectToolstripItem"
        Me.SelectToolstripItem.Size = New System.Drawing.Size(127, 20)
        Me.SelectToolstripItem.Text = "Vorhandene Rezepte"
        '
        'RezeptDatum
        '
        Me.RezeptDatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RezeptDatum.Location = New System.Drawing.Point(250, 28)
        Me.RezeptDatum.Name = "RezeptDatum"
        Me.RezeptDatum.Size = New System.Drawing.Size(99, 20)
        Me.RezeptDatum.TabIndex = 8
        '
        'cbAI1
        '
        Me.cbAI1.AutoSize = True
        Me.cbAI1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbAI1.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbAI1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAI1.Location = New System.Drawing.Point(0, 71)
        Me.cbAI1.Name = "cbAI1"
        Me.cbAI1.NormalControlColor = System.Drawing.Color.Maroon
        Me.cbAI1.OnFocusControlColor = System.Drawing.Color.Red
        Me.cbAI1.Size = New System.Drawing.Size(38, 24)
        Me.cbAI1.TabIndex = 9
        Me.cbAI1.Text = "aut idem"
        Me.cbAI1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbAI1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbAI1.UseVisualStyleBackColor = True
        '
        'cbAI2
        '
        Me.cbAI2.AutoSize = True
        Me.cbAI2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbAI2.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbAI2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAI2.Location = New System.Drawing.Point(0, 114)
        Me.cbAI2.Name = "cbAI2"
        Me.cbAI2.NormalControlColor = System.Drawing.Color.Maroon
        Me.cbAI2.OnFocusControlColor = System.Drawing.Color.Red
        Me.cbAI2.Size = New System.Drawing.Size(38, 24)
        Me.cbAI2.TabIndex = 10
        Me.cbAI2.Text = "aut idem"
        Me.cbAI2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbAI2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbAI2.UseVisualStyleBackColor = True
        '
        'cbAI3
        '
        Me.cbAI3.AutoSize = True
        Me.cbAI3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbAI3.CustomBackColor = System.Drawing.SystemColors.Window
        Me.cbAI3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAI3.Location = New System.Drawing.Point(0, 154)
        Me.cbAI3.Name = "cbAI3"
        Me.cbAI3.NormalControlColor = System.Drawing.Color.Maroon
        Me.cbAI3.OnFocusControlColor = System.Drawing.Color.Red
        Me.cbAI3.Size = New System.Drawing.Size(38, 24)
        Me.cbAI3.TabIndex = 11
        Me.cbAI3.Text = "aut idem"
        Me.cbAI3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbAI3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbAI3.UseVisualStyleBackColor = True
        '
        'fPrintRezept
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(352, 213)
        Me.Controls.Add(Me.cbAI3)
        Me.Controls.Add(Me.cbAI2)
        Me.Controls.Add(Me.cbAI1)
        Me.Controls.Add(Me.RezeptDatum)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.chkIsBTM)
        Me.Controls.Add(Me.gbRezeptText)
        Me.Name = "fPrintRezept"
        Me.Text = "Rezeptdruck"
        Me.gbRezeptText.ResumeLayout(False)
        Me.gbRezeptText.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RezeptText As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbRezeptText As System.Windows.Forms.GroupBox
    Friend WithEvents chkIsBTM As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents btnCancel As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents btnPrint As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RezeptDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents SelectToolstripItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbAI1 As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents cbAI2 As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents cbAI3 As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
End Class
