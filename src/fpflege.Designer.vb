<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fpflege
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fpflege))
        Me.spContMain = New System.Windows.Forms.SplitContainer
        Me.SucheJetzt = New System.Windows.Forms.Button
        Me.SucheTextboxLabel = New System.Windows.Forms.Label
        Me.SucheTextBox = New System.Windows.Forms.TextBox
        Me.tvmain = New System.Windows.Forms.TreeView
        Me.img_tv = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStripMain = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabelMain = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabelID = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton_Add = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_Copy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_Save = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_Print = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_Undo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_Delete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_Close = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_TakeIt = New System.Windows.Forms.ToolStripButton
        Me.FilterToolStripComboBox = New System.Windows.Forms.ToolStripComboBox
        Me.BinarySuperToolTip = New Binarymission.WinFormControls.ToolTips.BinarySuperToolTip
        Me.spContMain.Panel1.SuspendLayout()
        Me.spContMain.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStripMain.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'spContMain
        '
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.spContMain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.spContMain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.spContMain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.spContMain, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.spContMain, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.spContMain, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.spContMain, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.spContMain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.spContMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.spContMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.spContMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.spContMain, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.spContMain, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.spContMain, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.spContMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.spContMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.spContMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.spContMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.spContMain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.spContMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.spContMain, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.spContMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.spContMain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.spContMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.spContMain, False)
        Me.spContMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spContMain.Location = New System.Drawing.Point(0, 42)
        Me.spContMain.Name = "spContMain"
        '
        'spContMain.Panel1
        '
        Me.spContMain.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.spContMain.Panel1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.spContMain.Panel1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.spContMain.Panel1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.spContMain.Panel1, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.spContMain.Panel1, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.spContMain.Panel1, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.spContMain.Panel1, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.spContMain.Panel1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.spContMain.Panel1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.spContMain.Panel1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.spContMain.Panel1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.spContMain.Panel1, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.spContMain.Panel1, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.spContMain.Panel1, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.spContMain.Panel1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.spContMain.Panel1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.spContMain.Panel1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.spContMain.Panel1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.spContMain.Panel1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.spContMain.Panel1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.spContMain.Panel1, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.spContMain.Panel1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.spContMain.Panel1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.spContMain.Panel1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.spContMain.Panel1, False)
        Me.spContMain.Panel1.Controls.Add(Me.SucheJetzt)
        Me.spContMain.Panel1.Controls.Add(Me.SucheTextboxLabel)
        Me.spContMain.Panel1.Controls.Add(Me.SucheTextBox)
        Me.spContMain.Panel1.Controls.Add(Me.tvmain)
        '
        'spContMain.Panel2
        '
        Me.spContMain.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.spContMain.Panel2, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.spContMain.Panel2, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.spContMain.Panel2, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.spContMain.Panel2, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.spContMain.Panel2, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.spContMain.Panel2, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.spContMain.Panel2, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.spContMain.Panel2, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.spContMain.Panel2, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.spContMain.Panel2, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.spContMain.Panel2, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.spContMain.Panel2, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.spContMain.Panel2, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.spContMain.Panel2, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.spContMain.Panel2, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.spContMain.Panel2, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.spContMain.Panel2, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.spContMain.Panel2, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.spContMain.Panel2, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.spContMain.Panel2, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.spContMain.Panel2, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.spContMain.Panel2, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.spContMain.Panel2, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.spContMain.Panel2, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.spContMain.Panel2, False)
        Me.spContMain.Size = New System.Drawing.Size(1265, 643)
        Me.spContMain.SplitterDistance = 289
        Me.spContMain.TabIndex = 0
        '
        'SucheJetzt
        '
        Me.SucheJetzt.BackColor = System.Drawing.SystemColors.Window
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.SucheJetzt, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.SucheJetzt, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.SucheJetzt, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.SucheJetzt, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.SucheJetzt, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.SucheJetzt, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.SucheJetzt, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.SucheJetzt, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.SucheJetzt, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.SucheJetzt, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.SucheJetzt, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.SucheJetzt, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.SucheJetzt, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.SucheJetzt, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.SucheJetzt, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.SucheJetzt, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.SucheJetzt, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.SucheJetzt, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.SucheJetzt, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.SucheJetzt, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.SucheJetzt, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.SucheJetzt, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.SucheJetzt, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.SucheJetzt, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.SucheJetzt, False)
        Me.SucheJetzt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SucheJetzt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SucheJetzt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SucheJetzt.Image = CType(resources.GetObject("SucheJetzt.Image"), System.Drawing.Image)
        Me.SucheJetzt.Location = New System.Drawing.Point(186, 21)
        Me.SucheJetzt.Name = "SucheJetzt"
        Me.SucheJetzt.Size = New System.Drawing.Size(23, 20)
        Me.SucheJetzt.TabIndex = 3
        Me.SucheJetzt.UseVisualStyleBackColor = False
        '
        'SucheTextboxLabel
        '
        Me.SucheTextboxLabel.AutoSize = True
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.SucheTextboxLabel, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.SucheTextboxLabel, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.SucheTextboxLabel, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.SucheTextboxLabel, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.SucheTextboxLabel, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.SucheTextboxLabel, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.SucheTextboxLabel, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.SucheTextboxLabel, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.SucheTextboxLabel, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.SucheTextboxLabel, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.SucheTextboxLabel, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.SucheTextboxLabel, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.SucheTextboxLabel, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.SucheTextboxLabel, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.SucheTextboxLabel, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.SucheTextboxLabel, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.SucheTextboxLabel, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.SucheTextboxLabel, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.SucheTextboxLabel, False)
        Me.SucheTextboxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.SucheTextboxLabel.Location = New System.Drawing.Point(11, 4)
        Me.SucheTextboxLabel.Name = "SucheTextboxLabel"
        Me.SucheTextboxLabel.Size = New System.Drawing.Size(132, 13)
        Me.SucheTextboxLabel.TabIndex = 2
        Me.SucheTextboxLabel.Text = "Suche nach Name;Ort/PLZ"
        '
        'SucheTextBox
        '
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.SucheTextBox, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.SucheTextBox, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.SucheTextBox, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.SucheTextBox, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.SucheTextBox, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.SucheTextBox, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.SucheTextBox, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.SucheTextBox, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.SucheTextBox, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.SucheTextBox, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.SucheTextBox, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.SucheTextBox, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.SucheTextBox, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.SucheTextBox, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.SucheTextBox, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.SucheTextBox, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.SucheTextBox, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.SucheTextBox, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.SucheTextBox, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.SucheTextBox, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.SucheTextBox, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.SucheTextBox, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.SucheTextBox, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.SucheTextBox, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.SucheTextBox, False)
        Me.SucheTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SucheTextBox.Location = New System.Drawing.Point(10, 21)
        Me.SucheTextBox.Name = "SucheTextBox"
        Me.SucheTextBox.Size = New System.Drawing.Size(177, 20)
        Me.SucheTextBox.TabIndex = 0
        '
        'tvmain
        '
        Me.tvmain.BackColor = System.Drawing.SystemColors.Window
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.tvmain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.tvmain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.tvmain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.tvmain, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.tvmain, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.tvmain, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.tvmain, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.tvmain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.tvmain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.tvmain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.tvmain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.tvmain, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.tvmain, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.tvmain, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.tvmain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.tvmain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.tvmain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.tvmain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.tvmain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.tvmain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.tvmain, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.tvmain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.tvmain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.tvmain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.tvmain, False)
        Me.tvmain.FullRowSelect = True
        Me.tvmain.HideSelection = False
        Me.tvmain.HotTracking = True
        Me.tvmain.ImageIndex = 0
        Me.tvmain.ImageList = Me.img_tv
        Me.tvmain.Location = New System.Drawing.Point(10, 47)
        Me.tvmain.Name = "tvmain"
        Me.tvmain.SelectedImageIndex = 0
        Me.tvmain.Size = New System.Drawing.Size(199, 447)
        Me.tvmain.TabIndex = 0
        '
        'img_tv
        '
        Me.img_tv.ImageStream = CType(resources.GetObject("img_tv.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_tv.TransparentColor = System.Drawing.Color.Transparent
        Me.img_tv.Images.SetKeyName(0, "closed")
        Me.img_tv.Images.SetKeyName(1, "open")
        Me.img_tv.Images.SetKeyName(2, "warning.png")
        Me.img_tv.Images.SetKeyName(3, "mann")
        Me.img_tv.Images.SetKeyName(4, "mann_aktiv")
        Me.img_tv.Images.SetKeyName(5, "frau")
        Me.img_tv.Images.SetKeyName(6, "frau_aktiv")
        Me.img_tv.Images.SetKeyName(7, "erstverordnung")
        Me.img_tv.Images.SetKeyName(8, "folgeverordnung")
        Me.img_tv.Images.SetKeyName(9, "offene_verordnung")
        '
        'MenuStrip1
        '
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.MenuStrip1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.MenuStrip1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.MenuStrip1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.MenuStrip1, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.MenuStrip1, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.MenuStrip1, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.MenuStrip1, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.MenuStrip1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.MenuStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.MenuStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.MenuStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.MenuStrip1, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.MenuStrip1, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.MenuStrip1, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.MenuStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.MenuStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.MenuStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.MenuStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.MenuStrip1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.MenuStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.MenuStrip1, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.MenuStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.MenuStrip1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.MenuStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.MenuStrip1, False)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1277, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.DruckenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.NeuToolStripMenuItem.Text = "&Neu"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SpeichernToolStripMenuItem.Text = "&Speichern"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DruckenToolStripMenuItem.Text = "&Drucken"
        '
        'StatusStripMain
        '
        Me.StatusStripMain.BackgroundImage = My.Resources.Resources.bg_tabreiter1
        Me.StatusStripMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.StatusStripMain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.StatusStripMain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.StatusStripMain, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.StatusStripMain, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.StatusStripMain, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.StatusStripMain, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.StatusStripMain, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.StatusStripMain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.StatusStripMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.StatusStripMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.StatusStripMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.StatusStripMain, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.StatusStripMain, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.StatusStripMain, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.StatusStripMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.StatusStripMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.StatusStripMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.StatusStripMain, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.StatusStripMain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.StatusStripMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.StatusStripMain, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.StatusStripMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.StatusStripMain, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.StatusStripMain, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.StatusStripMain, False)
        Me.StatusStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelMain, Me.ToolStripStatusLabel1, Me.ToolStripProgressBar, Me.ToolStripStatusLabelID})
        Me.StatusStripMain.Location = New System.Drawing.Point(0, 688)
        Me.StatusStripMain.Name = "StatusStripMain"
        Me.StatusStripMain.Size = New System.Drawing.Size(1277, 22)
        Me.StatusStripMain.TabIndex = 3
        '
        'ToolStripStatusLabelMain
        '
        Me.ToolStripStatusLabelMain.Name = "ToolStripStatusLabelMain"
        Me.ToolStripStatusLabelMain.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Goldenrod
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabelID
        '
        Me.ToolStripStatusLabelID.BackColor = System.Drawing.Color.Goldenrod
        Me.ToolStripStatusLabelID.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabelID.Name = "ToolStripStatusLabelID"
        Me.ToolStripStatusLabelID.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabelID.ToolTipText = "Hier sehen Sie die ID des jeweiligen Datensatzes. Diese kann evtl. wichtig für Su" & _
            "pportfragen sein oder auch beim Einrichten verschiedener Parameter."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.bg_toolstrip
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me.ToolStrip1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me.ToolStrip1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me.ToolStrip1, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me.ToolStrip1, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me.ToolStrip1, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me.ToolStrip1, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me.ToolStrip1, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me.ToolStrip1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me.ToolStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me.ToolStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me.ToolStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me.ToolStrip1, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me.ToolStrip1, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me.ToolStrip1, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me.ToolStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me.ToolStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me.ToolStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me.ToolStrip1, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me.ToolStrip1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me.ToolStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me.ToolStrip1, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me.ToolStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me.ToolStrip1, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me.ToolStrip1, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me.ToolStrip1, False)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Add, Me.ToolStripButton_Copy, Me.ToolStripButton_Save, Me.ToolStripButton_Print, Me.ToolStripButton_Undo, Me.ToolStripButton_Delete, Me.ToolStripSeparator1, Me.ToolStripButton_Close, Me.ToolStripButton_TakeIt, Me.FilterToolStripComboBox})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1277, 39)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_Add
        '
        Me.ToolStripButton_Add.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Add.Image = My.Resources.Resources.document_plain_new
        Me.ToolStripButton_Add.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Add.Name = "ToolStripButton_Add"
        Me.ToolStripButton_Add.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton_Add.Text = "Neu"
        '
        'ToolStripButton_Copy
        '
        Me.ToolStripButton_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Copy.Image = My.Resources.Resources.copy
        Me.ToolStripButton_Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Copy.Name = "ToolStripButton_Copy"
        Me.ToolStripButton_Copy.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton_Copy.Text = "Kopieren"
        Me.ToolStripButton_Copy.Visible = False
        '
        'ToolStripButton_Save
        '
        Me.ToolStripButton_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Save.Image = My.Resources.Resources.disk_yellow
        Me.ToolStripButton_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Save.Name = "ToolStripButton_Save"
        Me.ToolStripButton_Save.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripButton_Save.Size = New System.Drawing.Size(56, 36)
        Me.ToolStripButton_Save.Text = "Sichern"
        '
        'ToolStripButton_Print
        '
        Me.ToolStripButton_Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Print.Image = My.Resources.Resources.Printer
        Me.ToolStripButton_Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Print.Name = "ToolStripButton_Print"
        Me.ToolStripButton_Print.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton_Print.Size = New System.Drawing.Size(46, 36)
        Me.ToolStripButton_Print.Text = "Drucken"
        '
        'ToolStripButton_Undo
        '
        Me.ToolStripButton_Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Undo.Image = My.Resources.Resources.undo
        Me.ToolStripButton_Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Undo.Name = "ToolStripButton_Undo"
        Me.ToolStripButton_Undo.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripButton_Undo.Size = New System.Drawing.Size(46, 36)
        Me.ToolStripButton_Undo.Text = "Änderungen rückgängig machen"
        '
        'ToolStripButton_Delete
        '
        Me.ToolStripButton_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Delete.Image = My.Resources.Resources.delete1
        Me.ToolStripButton_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Delete.Name = "ToolStripButton_Delete"
        Me.ToolStripButton_Delete.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripButton_Delete.Size = New System.Drawing.Size(46, 36)
        Me.ToolStripButton_Delete.Text = "Löschen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton_Close
        '
        Me.ToolStripButton_Close.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton_Close.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Close.Image = My.Resources.Resources.door
        Me.ToolStripButton_Close.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton_Close.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Close.Name = "ToolStripButton_Close"
        Me.ToolStripButton_Close.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton_Close.Text = "Schließen"
        Me.ToolStripButton_Close.ToolTipText = "Auf Wiedersehen..."
        '
        'ToolStripButton_TakeIt
        '
        Me.ToolStripButton_TakeIt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_TakeIt.Image = My.Resources.Resources.document_down
        Me.ToolStripButton_TakeIt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_TakeIt.Name = "ToolStripButton_TakeIt"
        Me.ToolStripButton_TakeIt.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton_TakeIt.Text = "Übernehmen"
        Me.ToolStripButton_TakeIt.Visible = False
        '
        'FilterToolStripComboBox
        '
        Me.FilterToolStripComboBox.DropDownWidth = 300
        Me.FilterToolStripComboBox.Name = "FilterToolStripComboBox"
        Me.FilterToolStripComboBox.Size = New System.Drawing.Size(300, 39)
        '
        'BinarySuperToolTip
        '
        CType(Me.BinarySuperToolTip, System.Windows.Forms.ToolTip).IsBalloon = True
        Me.BinarySuperToolTip.OwnerDraw = True
        '
        'fpflege
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientEndColor(Me, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingGradientStartColor(Me, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingSolidColor(Me, System.Drawing.SystemColors.Info)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBackgroundDrawingStyle(Me, Binarymission.WinFormControls.ToolTips.DrawingStyle.SolidColor)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyFooterSeparatingLineDepth(Me, 1.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyImageTransparencyColor(Me, System.Drawing.Color.Transparent)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyText(Me, "")
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextFont(Me, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipBodyTextForeColor(Me, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColor(Me, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBorderColourAroundImage(Me, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipBuiltInColorScheme(Me, Binarymission.WinFormControls.ToolTips.ColorScheme.ToolTipText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipCustomSize(Me, New System.Drawing.Size(0, 0))
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorder(Me, True)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawBorderAroundBodyImage(Me, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawFooterIcon(Me, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(Me, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipDrawTitleIcon(Me, False)
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextFont(Me, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipFooterTextForeColor(Me, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipGradientDrawingOrientationAngle(Me, 270.0!)
        Me.BinarySuperToolTip.SetBinarySuperToolTipLineColorOnTopOfFooterArea(Me, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextFont(Me, New System.Drawing.Font("Arial", 10.0!))
        Me.BinarySuperToolTip.SetBinarySuperToolTipTitleTextForeColor(Me, System.Drawing.SystemColors.WindowText)
        Me.BinarySuperToolTip.SetBinarySuperToolTipUseCustomSizing(Me, False)
        Me.ClientSize = New System.Drawing.Size(1277, 710)
        Me.Controls.Add(Me.StatusStripMain)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.spContMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fpflege"
        Me.spContMain.Panel1.ResumeLayout(False)
        Me.spContMain.Panel1.PerformLayout()
        Me.spContMain.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStripMain.ResumeLayout(False)
        Me.StatusStripMain.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents spContMain As System.Windows.Forms.SplitContainer
    Friend WithEvents img_tv As System.Windows.Forms.ImageList
    Friend WithEvents tvmain As System.Windows.Forms.TreeView
    Friend WithEvents ToolStripButton_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SucheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SucheTextboxLabel As System.Windows.Forms.Label
    Friend WithEvents SucheJetzt As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabelMain As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents StatusStripMain As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripButton_Add As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Close As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Print As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Delete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Undo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_TakeIt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabelID As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterToolStripComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BinarySuperToolTip As Binarymission.WinFormControls.ToolTips.BinarySuperToolTip
    Public WithEvents ToolStripButton_Copy As System.Windows.Forms.ToolStripButton
End Class
