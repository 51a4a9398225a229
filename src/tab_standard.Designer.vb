<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tab_standard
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
        Me.bTabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
        Me.tabPatient = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.tabAdresse = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
        Me.bTabPatient.SuspendLayout()
        Me.SuspendLayout()
        '
        'bTabPatient
        '
        Me.bTabPatient.Cursor = System.Windows.Forms.Cursors.Default
        Me.bTabPatient.CustomEndColor = System.Drawing.Color.Chocolate
        Me.bTabPatient.CustomStartColor = System.Drawing.Color.DarkGoldenrod
        Me.bTabPatient.DrawBorderAroundTabStrip = True
        Me.bTabPatient.DrawTabPageOnTopOfEachOther = True
        Me.bTabPatient.EmptySpaceLengthBeforeTheFirstTabPage = 1
        Me.bTabPatient.EnableAutomaticUpdateOfTabPagesHeaderSize = True
        Me.bTabPatient.EnableControlledLayoutRendering = False
        Me.bTabPatient.EnableDragAndDropOfTabPages = True
        Me.bTabPatient.EnableTabPageLevelCloseButtonRendering = False
        Me.bTabPatient.ExtendedWindowsXPRenderingFirstColor = System.Drawing.Color.Blue
        Me.bTabPatient.ExtendedWindowsXPRenderingSecondColor = System.Drawing.Color.PaleTurquoise
        Me.bTabPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTabPatient.IsBackgroundTransparant = False
        Me.bTabPatient.KeepShowingTooltipEvenWhenMousePointerIsMoving = False
        Me.bTabPatient.Location = New System.Drawing.Point(3, 3)
        Me.bTabPatient.Name = "bTabPatient"
        Me.bTabPatient.NewlyAddedPagesAreLocatedAtLeftCorner = False
        Me.bTabPatient.PreventInvalidation = False
        Me.bTabPatient.RenderFullTextForTabPageHeader = False
        Me.bTabPatient.SelectedPageHeaderTextIsRenderedBold = False
        Me.bTabPatient.ShowCloseWindowButton = False
        Me.bTabPatient.ShowToolTip = True
        Me.bTabPatient.Size = New System.Drawing.Size(811, 453)
        Me.bTabPatient.TabIndex = 0
        Me.bTabPatient.TabPageBorderColor = System.Drawing.SystemColors.ControlDark
        Me.bTabPatient.TabPageCloseButtonMouseEnterColor = System.Drawing.Color.WhiteSmoke
        Me.bTabPatient.TabPageCloseButtonRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCloseButtonRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPageCurrentSelectionIndicatorEndColor = System.Drawing.Color.Maroon
        Me.bTabPatient.TabPageCurrentSelectionIndicatorStartColor = System.Drawing.Color.Silver
        Me.bTabPatient.TabPageHeaderDrawingGradientOrientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.bTabPatient.TabPageHeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.bTabPatient.TabPageHeaderHeight = 27
        Me.bTabPatient.TabPageHeaderShowsSideBar = False
        Me.bTabPatient.TabPageHeaderTextFontOverridesControlDefault = False
        Me.bTabPatient.TabPageHeaderWidth = 200
        Me.bTabPatient.TabPages.AddRange(New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage() {Me.tabPatient, Me.tabAdresse})
        Me.bTabPatient.TabPagesCloseButtonColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesHaveGapBetweenThem = False
        Me.bTabPatient.TabPageSideBarFillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bTabPatient.TabPagesOverFlowMenuDropDownColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleBorderColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPagesOverFlowMenuGlyphActiveRectangleFillColor = System.Drawing.SystemColors.Highlight
        Me.bTabPatient.TabPagesRenderingLocation = Binarymission.WinFormControls.TabControls.TabPagesRenderingLocation.Top
        Me.bTabPatient.TabRenderingStyle = Binarymission.WinFormControls.TabControls.Styles.BlueThemeHot
        Me.bTabPatient.Text = "Patienten"
        Me.bTabPatient.ToolTipConfiguration.AutomaticDelay = 500
        Me.bTabPatient.ToolTipConfiguration.AutoPopDelay = 5000
        Me.bTabPatient.ToolTipConfiguration.BackColor = System.Drawing.SystemColors.Info
        Me.bTabPatient.ToolTipConfiguration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bTabPatient.ToolTipConfiguration.InitialDelay = 500
        Me.bTabPatient.ToolTipConfiguration.IsBalloon = False
        Me.bTabPatient.ToolTipConfiguration.ReshowDelay = 100
        Me.bTabPatient.ToolTipConfiguration.StripAmpersands = False
        Me.bTabPatient.ToolTipConfiguration.ToolTipIcon = System.Windows.Forms.ToolTipIcon.None
        Me.bTabPatient.ToolTipConfiguration.ToolTipTitle = ""
        Me.bTabPatient.ToolTipConfiguration.UseAnimation = False
        Me.bTabPatient.ToolTipConfiguration.UseFading = False
        Me.bTabPatient.UseTabCurrentSelectionIndicatorColor = True
        '
        'tabPatient
        '
        Me.tabPatient.BackColor = System.Drawing.SystemColors.Control
        Me.tabPatient.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabPatient.CustomEndColor = System.Drawing.Color.Empty
        Me.tabPatient.CustomStartColor = System.Drawing.Color.Empty
        Me.tabPatient.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPatient.IsBackgroundTransparant = False
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.Size = New System.Drawing.Size(809, 424)
        Me.tabPatient.TabIndex = 0
        Me.tabPatient.TabPageContentIsDirty = False
        Me.tabPatient.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabPatient.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabPatient.Text = "Patientendaten"
        Me.tabPatient.ToolTipText = ""
        '
        'tabAdresse
        '
        Me.tabAdresse.BackColor = System.Drawing.SystemColors.Control
        Me.tabAdresse.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tabAdresse.CustomEndColor = System.Drawing.Color.Empty
        Me.tabAdresse.CustomStartColor = System.Drawing.Color.Empty
        Me.tabAdresse.HeaderTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAdresse.IsBackgroundTransparant = False
        Me.tabAdresse.Name = "tabAdresse"
        Me.tabAdresse.Size = New System.Drawing.Size(809, 424)
        Me.tabAdresse.TabIndex = 1
        Me.tabAdresse.TabPageContentIsDirty = False
        Me.tabAdresse.TabPageHeaderForeColor = System.Drawing.Color.Empty
        Me.tabAdresse.TabPageSideBarFillColor = System.Drawing.Color.Empty
        Me.tabAdresse.Text = "Adressdaten"
        Me.tabAdresse.ToolTipText = ""
        '
        'tab_standard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bTabPatient)
        Me.Name = "tab_standard"
        Me.Size = New System.Drawing.Size(817, 459)
        Me.bTabPatient.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bTabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents tabPatient As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents tabAdresse As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage

End Class
