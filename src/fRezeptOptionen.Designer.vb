<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fRezeptOptionen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fRezeptOptionen))
        Me.RandObenNRTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.gbRezepte = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RandLinksNRTextbox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbBTM = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RandLinksBTMTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RandObenBTMTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.btnOk = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton()
        Me.btnCancel = New Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton()
        Me.gbOrientation = New System.Windows.Forms.GroupBox()
        Me.rbQuerformat = New System.Windows.Forms.RadioButton()
        Me.rbHochformat = New System.Windows.Forms.RadioButton()
        Me.gbBetriebsstättenNummer = New System.Windows.Forms.GroupBox()
        Me.rbBNRAndrucken = New System.Windows.Forms.RadioButton()
        Me.rbBNRNichtAndrucken = New System.Windows.Forms.RadioButton()
        Me.gbRezepte.SuspendLayout()
        Me.gbBTM.SuspendLayout()
        Me.gbOrientation.SuspendLayout()
        Me.gbBetriebsstättenNummer.SuspendLayout()
        Me.SuspendLayout()
        '
        'RandObenNRTextBox
        '
        Me.RandObenNRTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RandObenNRTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.RandObenNRTextBox.DotBorderDepth = 4
        Me.RandObenNRTextBox.DotBorderGap = 5
        Me.RandObenNRTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.BorderAllAround
        Me.RandObenNRTextBox.ExtendedState = True
        Me.RandObenNRTextBox.Location = New System.Drawing.Point(114, 17)
        Me.RandObenNRTextBox.Name = "RandObenNRTextBox"
        Me.RandObenNRTextBox.ShowBorderAlways = True
        Me.RandObenNRTextBox.Size = New System.Drawing.Size(176, 18)
        Me.RandObenNRTextBox.TabIndex = 0
        Me.RandObenNRTextBox.UseEnhancedPasswordChar = False
        '
        'gbRezepte
        '
        Me.gbRezepte.Controls.Add(Me.Label6)
        Me.gbRezepte.Controls.Add(Me.Label5)
        Me.gbRezepte.Controls.Add(Me.Label2)
        Me.gbRezepte.Controls.Add(Me.RandLinksNRTextbox)
        Me.gbRezepte.Controls.Add(Me.Label1)
        Me.gbRezepte.Controls.Add(Me.RandObenNRTextBox)
        Me.gbRezepte.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.gbRezepte.Location = New System.Drawing.Point(24, 12)
        Me.gbRezepte.Name = "gbRezepte"
        Me.gbRezepte.Size = New System.Drawing.Size(326, 84)
        Me.gbRezepte.TabIndex = 1
        Me.gbRezepte.TabStop = False
        Me.gbRezepte.Text = "Normale Rezepte"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(297, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "px"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(296, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "px"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Linker Rand"
        '
        'RandLinksNRTextbox
        '
        Me.RandLinksNRTextbox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RandLinksNRTextbox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.RandLinksNRTextbox.DotBorderDepth = 4
        Me.RandLinksNRTextbox.DotBorderGap = 5
        Me.RandLinksNRTextbox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.BorderAllAround
        Me.RandLinksNRTextbox.ExtendedState = True
        Me.RandLinksNRTextbox.Location = New System.Drawing.Point(112, 44)
        Me.RandLinksNRTextbox.Name = "RandLinksNRTextbox"
        Me.RandLinksNRTextbox.ShowBorderAlways = True
        Me.RandLinksNRTextbox.Size = New System.Drawing.Size(176, 18)
        Me.RandLinksNRTextbox.TabIndex = 4
        Me.RandLinksNRTextbox.UseEnhancedPasswordChar = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Oberer Rand"
        '
        'gbBTM
        '
        Me.gbBTM.Controls.Add(Me.Label8)
        Me.gbBTM.Controls.Add(Me.Label7)
        Me.gbBTM.Controls.Add(Me.Label3)
        Me.gbBTM.Controls.Add(Me.RandLinksBTMTextBox)
        Me.gbBTM.Controls.Add(Me.Label4)
        Me.gbBTM.Controls.Add(Me.RandObenBTMTextBox)
        Me.gbBTM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.gbBTM.Location = New System.Drawing.Point(24, 102)
        Me.gbBTM.Name = "gbBTM"
        Me.gbBTM.Size = New System.Drawing.Size(326, 84)
        Me.gbBTM.TabIndex = 2
        Me.gbBTM.TabStop = False
        Me.gbBTM.Text = "BTM Rezepte"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(296, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "px"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(296, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "px"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Linker Rand"
        '
        'RandLinksBTMTextBox
        '
        Me.RandLinksBTMTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RandLinksBTMTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.RandLinksBTMTextBox.DotBorderDepth = 4
        Me.RandLinksBTMTextBox.DotBorderGap = 5
        Me.RandLinksBTMTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.BorderAllAround
        Me.RandLinksBTMTextBox.ExtendedState = True
        Me.RandLinksBTMTextBox.Location = New System.Drawing.Point(112, 44)
        Me.RandLinksBTMTextBox.Name = "RandLinksBTMTextBox"
        Me.RandLinksBTMTextBox.ShowBorderAlways = True
        Me.RandLinksBTMTextBox.Size = New System.Drawing.Size(176, 18)
        Me.RandLinksBTMTextBox.TabIndex = 4
        Me.RandLinksBTMTextBox.UseEnhancedPasswordChar = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Oberer Rand"
        '
        'RandObenBTMTextBox
        '
        Me.RandObenBTMTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RandObenBTMTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.RandObenBTMTextBox.DotBorderDepth = 4
        Me.RandObenBTMTextBox.DotBorderGap = 5
        Me.RandObenBTMTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.BorderAllAround
        Me.RandObenBTMTextBox.ExtendedState = True
        Me.RandObenBTMTextBox.Location = New System.Drawing.Point(114, 17)
        Me.RandObenBTMTextBox.Name = "RandObenBTMTextBox"
        Me.RandObenBTMTextBox.ShowBorderAlways = True
        Me.RandObenBTMTextBox.Size = New System.Drawing.Size(176, 18)
        Me.RandObenBTMTextBox.TabIndex = 0
        Me.RandObenBTMTextBox.UseEnhancedPasswordChar = False
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnOk.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnOk.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnOk.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.BlendBackGroundWithSelectionColor
        Me.btnOk.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnOk.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnOk.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnOk.ContextMenuProperties.UseGradientPainting = True
        Me.btnOk.DefaultTheme = True
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOk.DrawMenuButtonSeparator = True
        Me.btnOk.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnOk.DropDownMenuItems = Nothing
        Me.btnOk.Location = New System.Drawing.Point(264, 280)
        Me.btnOk.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.btnOk.MenuButtonSeparatorLineHeight = -1
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(74, 22)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "Speichern"
        Me.btnOk.TextStringFormat = Nothing
        Me.btnOk.TransparentColor = System.Drawing.Color.Empty
        Me.btnOk.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnOk.UseCustomTextStringFormat = False
        Me.btnOk.UseUserDefinedColorForArrowMark = True
        Me.btnOk.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnOk.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Default_XP
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuItemBackgroundColor = System.Drawing.SystemColors.Menu
        Me.btnCancel.ContextMenuProperties.MenuItemBorderColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.ContextMenuProperties.MenuItemRenderingStyle = Binarymission.WinFormControls.MenuControl.MenuItemSelectionColorRenderingStyle.BlendBackGroundWithSelectionColor
        Me.btnCancel.ContextMenuProperties.MenuItemSelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.btnCancel.ContextMenuProperties.MenuSideBarRenderingColor = System.Drawing.SystemColors.Control
        Me.btnCancel.ContextMenuProperties.SmoothenSelectionColorRendering = True
        Me.btnCancel.ContextMenuProperties.UseGradientPainting = True
        Me.btnCancel.DefaultTheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.DrawMenuButtonSeparator = True
        Me.btnCancel.DropDownArrowMarkColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.DropDownMenuItems = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(184, 280)
        Me.btnCancel.MenuButtonSeparatorColor = System.Drawing.Color.Blue
        Me.btnCancel.MenuButtonSeparatorLineHeight = -1
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 22)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.TextStringFormat = Nothing
        Me.btnCancel.TransparentColor = System.Drawing.Color.Empty
        Me.btnCancel.UseCustomDefinedPropertiesForRenderingContextMenu = False
        Me.btnCancel.UseCustomTextStringFormat = False
        Me.btnCancel.UseUserDefinedColorForArrowMark = True
        Me.btnCancel.UseUserDefinedColorForMenuButtonSeparator = True
        Me.btnCancel.XPTheme = Binarymission.WinFormControls.BinarySmartButtonSuite.XPThemes.Default_XP
        '
        'gbOrientation
        '
        Me.gbOrientation.Controls.Add(Me.rbQuerformat)
        Me.gbOrientation.Controls.Add(Me.rbHochformat)
        Me.gbOrientation.Location = New System.Drawing.Point(24, 193)
        Me.gbOrientation.Name = "gbOrientation"
        Me.gbOrientation.Size = New System.Drawing.Size(326, 41)
        Me.gbOrientation.TabIndex = 5
        Me.gbOrientation.TabStop = False
        Me.gbOrientation.Text = "Drucker"
        '
        'rbQuerformat
        '
        Me.rbQuerformat.AutoSize = True
        Me.rbQuerformat.Checked = True
        Me.rbQuerformat.Location = New System.Drawing.Point(114, 18)
        Me.rbQuerformat.Name = "rbQuerformat"
        Me.rbQuerformat.Size = New System.Drawing.Size(77, 17)
        Me.rbQuerformat.TabIndex = 1
        Me.rbQuerformat.TabStop = True
        Me.rbQuerformat.Text = "Querformat"
        Me.rbQuerformat.UseVisualStyleBackColor = True
        '
        'rbHochformat
        '
        Me.rbHochformat.AutoSize = True
        Me.rbHochformat.Location = New System.Drawing.Point(20, 18)
        Me.rbHochformat.Name = "rbHochformat"
        Me.rbHochformat.Size = New System.Drawing.Size(80, 17)
        Me.rbHochformat.TabIndex = 0
        Me.rbHochformat.Text = "Hochformat"
        Me.rbHochformat.UseVisualStyleBackColor = True
        '
        'gbBetriebsstättenNummer
        '
        Me.gbBetriebsstättenNummer.Controls.Add(Me.rbBNRAndrucken)
        Me.gbBetriebsstättenNummer.Controls.Add(Me.rbBNRNichtAndrucken)
        Me.gbBetriebsstättenNummer.Location = New System.Drawing.Point(24, 240)
        Me.gbBetriebsstättenNummer.Name = "gbBetriebsstättenNummer"
        Me.gbBetriebsstättenNummer.Size = New System.Drawing.Size(326, 41)
        Me.gbBetriebsstättenNummer.TabIndex = 6
        Me.gbBetriebsstättenNummer.TabStop = False
        Me.gbBetriebsstättenNummer.Text = "Bertiebsstättennummer auf BTM-Rezept"
        '
        'rbBNRAndrucken
        '
        Me.rbBNRAndrucken.AutoSize = True
        Me.rbBNRAndrucken.Location = New System.Drawing.Point(128, 18)
        Me.rbBNRAndrucken.Name = "rbBNRAndrucken"
        Me.rbBNRAndrucken.Size = New System.Drawing.Size(76, 17)
        Me.rbBNRAndrucken.TabIndex = 1
        Me.rbBNRAndrucken.Text = "andrucken"
        Me.rbBNRAndrucken.UseVisualStyleBackColor = True
        '
        'rbBNRNichtAndrucken
        '
        Me.rbBNRNichtAndrucken.AutoSize = True
        Me.rbBNRNichtAndrucken.Location = New System.Drawing.Point(20, 18)
        Me.rbBNRNichtAndrucken.Name = "rbBNRNichtAndrucken"
        Me.rbBNRNichtAndrucken.Size = New System.Drawing.Size(102, 17)
        Me.rbBNRNichtAndrucken.TabIndex = 0
        Me.rbBNRNichtAndrucken.Text = "nicht andrucken"
        Me.rbBNRNichtAndrucken.UseVisualStyleBackColor = True
        '
        'fRezeptOptionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(373, 314)
        Me.Controls.Add(Me.gbBetriebsstättenNummer)
        Me.Controls.Add(Me.gbOrientation)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.gbBTM)
        Me.Controls.Add(Me.gbRezepte)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fRezeptOptionen"
        Me.Text = "Druckoptionen Rezeptdruck"
        Me.gbRezepte.ResumeLayout(False)
        Me.gbRezepte.PerformLayout()
        Me.gbBTM.ResumeLayout(False)
        Me.gbBTM.PerformLayout()
        Me.gbOrientation.ResumeLayout(False)
        Me.gbOrientation.PerformLayout()
        Me.gbBetriebsstättenNummer.ResumeLayout(False)
        Me.gbBetriebsstättenNummer.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RandObenNRTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbRezepte As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RandLinksNRTextbox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbBTM As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RandLinksBTMTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RandObenBTMTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents btnOk As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents btnCancel As Binarymission.WinFormControls.BinarySmartButtonSuite.BinarySmartButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gbOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents rbQuerformat As System.Windows.Forms.RadioButton
    Friend WithEvents rbHochformat As System.Windows.Forms.RadioButton
    Friend WithEvents gbBetriebsstättenNummer As System.Windows.Forms.GroupBox
    Friend WithEvents rbBNRAndrucken As System.Windows.Forms.RadioButton
    Friend WithEvents rbBNRNichtAndrucken As System.Windows.Forms.RadioButton
End Class
