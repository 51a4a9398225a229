<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_medikation
    Inherits uc_detail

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
        Me.bTabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.tabDauerMedikation = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.ucDauermedikation = New dradedor.uc_Dauermedikation
        Me.tabBedarfsMedikation = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.ucBedarfsmedikation = New dradedor.uc_Bedarfsmedikation
        Me.tabPumpen = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.ucPumpen = New dradedor.uc_Pumpen
        Me.tabPumpenNeu = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.UCMedikationPumpe = New ucMedikationPumpe.UC_MedikationPumpe
        Me.tabKrisenplan = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.UcKrisenplan = New dradedor.uc_Krisenplan
        Me.bTabPatient.SuspendLayout()
        Me.tabDauerMedikation.SuspendLayout()
        Me.tabBedarfsMedikation.SuspendLayout()
        Me.tabPumpen.SuspendLayout()
        Me.tabPumpenNeu.SuspendLayout()
        Me.tabKrisenplan.SuspendLayout()
        Me.SuspendLayout()
        '
        'bTabPatient
        '
        Me.bTabPatient.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabPatient.CustomEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bTabPatient.CustomStartColor = System.Drawing.Color.White
        Me.bTabPatient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bTabPatient.DrawBorderAroundTabStrip = true
        Me.bTabPatient.DrawTabPageOnTopOfEachOther = true
        Me.bTabPatient.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabPatient.EnableAutomaticUpdateOfTabPagesHeaderSize = true
        Me.bTabPatient.EnableControlledLayoutRendering = false
        Me.bTabPatient.EnableDragAndDropOfTabPages = true
        Me.bTabPatient.EnableTabPageLevelCloseButtonRendering = false
        Me.bTabPatient.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabPatient.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabPatient.IsBackgroundTransparant = false
        Me.bTabPatient.KeepShowingTooltipEvenWhenMousePointerIsMoving = false
        Me.bTabPatient.Location = New System.Drawing.Point(0, 0)
        Me.bTabPatient.Name = "bTabPatient"
        Me.bTabPatient.NewlyAddedPagesAreLocatedAtLeftCorner = false
        Me.bTabPatient.PreventInvalidation = false
        Me.bTabPatient.RenderFullTextForTabPageHeader = false
        Me.bTabPatient.SelectedPageHeaderTextIsRenderedBold = false
        Me.bTabPatient.ShowCloseWindowButton = false
        Me.bTabPatient.ShowToolTip = true
        Me.bTabPatient.Size = New System.Drawing.Size(1165, 730)
        Me.bTabPatient.TabIndex = 1
        Me.bTabPatient.TabPageBorderColor = System.Drawing.Color.Silver
        Me.bTabPatient.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabPatient.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bTabPatient.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.Silver
        Me.bTabPatient.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.bTabPatient.TabPageHeaderForeColor = System.Drawing.Color.Black
        Me.bTabPatient.TabPageHeaderHeight = 27
        Me.bTabPatient.TabPageHeaderShowsSideBar = false
        Me.bTabPatient.TabPageHeaderTextFontOverridesControlDefault = false
        Me.bTabPatient.TabPageHeaderWidth = 200
        Me.bTabPatient.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabDauerMedikation, Me.tabBedarfsMedikation, Me.tabPumpen, Me.tabPumpenNeu, Me.tabKrisenplan})
        Me.bTabPatient.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesHaveGapBetweenThem = false
        Me.bTabPatient.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabPatient.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.Color.Transparent
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.Color.Transparent
        Me.bTabPatient.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.Default
        Me.bTabPatient.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.Excel
        Me.bTabPatient.Text = "Patienten"
        Me.bTabPatient.ToolTipConfiguration.AutomaticDelay = 500
        Me.bTabPatient.ToolTipConfiguration.AutoPopDelay = 5000
        Me.bTabPatient.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.bTabPatient.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.ToolTipConfiguration.InitialDelay = 500
        Me.bTabPatient.ToolTipConfiguration.IsBalloon = false
        Me.bTabPatient.ToolTipConfiguration.ReshowDelay = 100
        Me.bTabPatient.ToolTipConfiguration.StripAmpersands = false
        Me.bTabPatient.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.bTabPatient.ToolTipConfiguration.ToolTipTitle = ""
        Me.bTabPatient.ToolTipConfiguration.UseAnimation = false
        Me.bTabPatient.ToolTipConfiguration.UseFading = false
        Me.bTabPatient.UseTabCurrentSelectionIndicatorColor = true
        '
        'tabDauerMedikation
        '
        Me.tabDauerMedikation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabDauerMedikation.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabDauerMedikation.Controls.Add(Me.ucDauermedikation)
        Me.tabDauerMedikation.CurrentlySelected = true
        Me.tabDauerMedikation.CustomEndColor = System.Drawing.Color.Empty
        Me.tabDauerMedikation.CustomStartColor = System.Drawing.Color.Empty
        Me.tabDauerMedikation.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabDauerMedikation.IsBackgroundTransparant = false
        Me.tabDauerMedikation.Name = "tabDauerMedikation"
        Me.tabDauerMedikation.Size = New System.Drawing.Size(1163, 701)
        Me.tabDauerMedikation.TabIndex = 0
        Me.tabDauerMedikation.TabPageContentIsDirty = false
        Me.tabDauerMedikation.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabDauerMedikation.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabDauerMedikation.Text = "Dauermedikation"
        Me.tabDauerMedikation.ToolTipText = ""
        '
        'ucDauermedikation
        '
        Me.ucDauermedikation.AutoScroll = true
        Me.ucDauermedikation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ucDauermedikation.bgColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ucDauermedikation.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ucDauermedikation.ForeColor = System.Drawing.Color.Black
        Me.ucDauermedikation.id = 0
        Me.ucDauermedikation.Location = New System.Drawing.Point(3, 1)
        Me.ucDauermedikation.Name = "ucDauermedikation"
        Me.ucDauermedikation.patid = 0
        Me.ucDauermedikation.Size = New System.Drawing.Size(1161, 701)
        Me.ucDauermedikation.TabIndex = 0
        '
        'tabBedarfsMedikation
        '
        Me.tabBedarfsMedikation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabBedarfsMedikation.BorderColor = System.Drawing.Color.White
        Me.tabBedarfsMedikation.Controls.Add(Me.ucBedarfsmedikation)
        Me.tabBedarfsMedikation.CustomEndColor = System.Drawing.Color.Empty
        Me.tabBedarfsMedikation.CustomStartColor = System.Drawing.Color.Empty
        Me.tabBedarfsMedikation.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabBedarfsMedikation.IsBackgroundTransparant = false
        Me.tabBedarfsMedikation.Name = "tabBedarfsMedikation"
        Me.tabBedarfsMedikation.Size = New System.Drawing.Size(1163, 701)
        Me.tabBedarfsMedikation.TabIndex = 2
        Me.tabBedarfsMedikation.TabPageContentIsDirty = false
        Me.tabBedarfsMedikation.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabBedarfsMedikation.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabBedarfsMedikation.Text = "Bedarfsmedikation"
        Me.tabBedarfsMedikation.ToolTipText = ""
        '
        'ucBedarfsmedikation
        '
        Me.ucBedarfsmedikation.AutoScroll = true
        Me.ucBedarfsmedikation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ucBedarfsmedikation.bgColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ucBedarfsmedikation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucBedarfsmedikation.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!)
        Me.ucBedarfsmedikation.ForeColor = System.Drawing.Color.White
        Me.ucBedarfsmedikation.id = 0
        Me.ucBedarfsmedikation.Location = New System.Drawing.Point(0, 0)
        Me.ucBedarfsmedikation.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ucBedarfsmedikation.Name = "ucBedarfsmedikation"
        Me.ucBedarfsmedikation.patid = 0
        Me.ucBedarfsmedikation.Size = New System.Drawing.Size(1163, 701)
        Me.ucBedarfsmedikation.TabIndex = 0
        '
        'tabPumpen
        '
        Me.tabPumpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabPumpen.BorderColor = System.Drawing.Color.White
        Me.tabPumpen.Controls.Add(Me.ucPumpen)
        Me.tabPumpen.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPumpen.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPumpen.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPumpen.IsBackgroundTransparant = false
        Me.tabPumpen.Name = "tabPumpen"
        Me.tabPumpen.Size = New System.Drawing.Size(1163, 701)
        Me.tabPumpen.TabIndex = 3
        Me.tabPumpen.TabPageContentIsDirty = false
        Me.tabPumpen.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPumpen.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPumpen.Text = "Pumpen"
        Me.tabPumpen.ToolTipText = ""
        '
        'ucPumpen
        '
        Me.ucPumpen.AutoScroll = true
        Me.ucPumpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ucPumpen.bgColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ucPumpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPumpen.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!)
        Me.ucPumpen.ForeColor = System.Drawing.Color.White
        Me.ucPumpen.id = 0
        Me.ucPumpen.Location = New System.Drawing.Point(0, 0)
        Me.ucPumpen.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ucPumpen.Name = "ucPumpen"
        Me.ucPumpen.patid = 0
        Me.ucPumpen.Size = New System.Drawing.Size(1163, 701)
        Me.ucPumpen.TabIndex = 0
        '
        'tabPumpenNeu
        '
        Me.tabPumpenNeu.BackColor = System.Drawing.SystemColors.Window
        Me.tabPumpenNeu.BorderColor = System.Drawing.SystemColors.WindowText
        Me.tabPumpenNeu.Controls.Add(Me.UCMedikationPumpe)
        Me.tabPumpenNeu.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPumpenNeu.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPumpenNeu.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPumpenNeu.IsBackgroundTransparant = false
        Me.tabPumpenNeu.Name = "tabPumpenNeu"
        Me.tabPumpenNeu.Size = New System.Drawing.Size(1163, 701)
        Me.tabPumpenNeu.TabIndex = 4
        Me.tabPumpenNeu.TabPageContentIsDirty = false
        Me.tabPumpenNeu.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPumpenNeu.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPumpenNeu.Text = "Pumpen Neu"
        Me.tabPumpenNeu.ToolTipText = ""
        '
        'UCMedikationPumpe
        '
        Me.UCMedikationPumpe.AutoScroll = true
        Me.UCMedikationPumpe.BackColor = System.Drawing.SystemColors.Control
        Me.UCMedikationPumpe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCMedikationPumpe.id = 0
        Me.UCMedikationPumpe.Location = New System.Drawing.Point(0, 0)
        Me.UCMedikationPumpe.Name = "UCMedikationPumpe"
        Me.UCMedikationPumpe.patid = 0
        Me.UCMedikationPumpe.Size = New System.Drawing.Size(1163, 701)
        Me.UCMedikationPumpe.TabIndex = 0
        '
        'tabKrisenplan
        '
        Me.tabKrisenplan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabKrisenplan.BorderColor = System.Drawing.Color.White
        Me.tabKrisenplan.Controls.Add(Me.UcKrisenplan)
        Me.tabKrisenplan.CustomEndColor = System.Drawing.Color.Empty
        Me.tabKrisenplan.CustomStartColor = System.Drawing.Color.Empty
        Me.tabKrisenplan.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabKrisenplan.IsBackgroundTransparant = false
        Me.tabKrisenplan.Name = "tabKrisenplan"
        Me.tabKrisenplan.Size = New System.Drawing.Size(1163, 701)
        Me.tabKrisenplan.TabIndex = 1
        Me.tabKrisenplan.TabPageContentIsDirty = false
        Me.tabKrisenplan.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabKrisenplan.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabKrisenplan.Text = "Krisenplan"
        Me.tabKrisenplan.ToolTipText = ""
        '
        'UcKrisenplan
        '
        Me.UcKrisenplan.AutoScroll = true
        Me.UcKrisenplan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UcKrisenplan.bgColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UcKrisenplan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcKrisenplan.ForeColor = System.Drawing.Color.White
        Me.UcKrisenplan.id = 0
        Me.UcKrisenplan.Location = New System.Drawing.Point(0, 0)
        Me.UcKrisenplan.Name = "UcKrisenplan"
        Me.UcKrisenplan.patid = 0
        Me.UcKrisenplan.Size = New System.Drawing.Size(1163, 701)
        Me.UcKrisenplan.TabIndex = 4
        '
        'uc_medikation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.bTabPatient)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "uc_medikation"
        Me.Size = New System.Drawing.Size(1165, 730)
        Me.bTabPatient.ResumeLayout(false)
        Me.tabDauerMedikation.ResumeLayout(false)
        Me.tabBedarfsMedikation.ResumeLayout(false)
        Me.tabPumpen.ResumeLayout(false)
        Me.tabPumpenNeu.ResumeLayout(false)
        Me.tabKrisenplan.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents bTabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents tabDauerMedikation As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents tabBedarfsMedikation As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents tabPumpen As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents tabKrisenplan As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents ucDauermedikation As dradedor.uc_Dauermedikation
    Friend WithEvents ucBedarfsmedikation As dradedor.uc_Bedarfsmedikation
    Friend WithEvents ucPumpen As dradedor.uc_Pumpen
    Friend WithEvents UcKrisenplan As dradedor.uc_Krisenplan
    Friend WithEvents tabPumpenNeu As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents UCMedikationPumpe As ucMedikationPumpe.UC_MedikationPumpe

End Class
