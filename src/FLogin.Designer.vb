<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLogin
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
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    '    Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FLogin))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.UsernameTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.PasswordTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.cbserver = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.btnServer = New System.Windows.Forms.Button()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(165, 193)
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(172, 56)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(220, 22)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&Benutzername"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(172, 102)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(220, 22)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Kennwort"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(231, 161)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 23)
        Me.OK.TabIndex = 3
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(334, 161)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 4
        Me.Cancel.Text = "Abbrechen"
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.UsernameTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.UsernameTextBox.DotBorderDepth = 4
        Me.UsernameTextBox.DotBorderGap = 5
        Me.UsernameTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.UsernameTextBox.ExtendedState = True
        Me.UsernameTextBox.Location = New System.Drawing.Point(175, 79)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.ShowBorderAlways = True
        Me.UsernameTextBox.Size = New System.Drawing.Size(253, 20)
        Me.UsernameTextBox.TabIndex = 1
        Me.UsernameTextBox.UseEnhancedPasswordChar = False
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PasswordTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PasswordTextBox.DotBorderDepth = 4
        Me.PasswordTextBox.DotBorderGap = 5
        Me.PasswordTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.NoBorder
        Me.PasswordTextBox.ExtendedState = True
        Me.PasswordTextBox.Location = New System.Drawing.Point(175, 128)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.ShowBorderAlways = True
        Me.PasswordTextBox.Size = New System.Drawing.Size(253, 20)
        Me.PasswordTextBox.TabIndex = 2
        Me.PasswordTextBox.UseEnhancedPasswordChar = False
        '
        'cbserver
        '
        Me.cbserver.AlphaBlendFactorForControlPainting = 100
        Me.cbserver.AlphaBlendFactorForDropDownPressedColor = 70
        Me.cbserver.AlphaBlendFactorForItemSelectionColor = 70
        Me.cbserver.AlphaBlendingfactorForFilterAndGroupingPanelBackColor = 135
        Me.cbserver.AutoComplete = True
        Me.cbserver.AutoCompleteBasedOnCompleteMatchWithAnItemInTheList = False
        Me.cbserver.AutoCompleteIsCaseSensitive = True
        Me.cbserver.AutoCompleteStyleForMultiColumnModeIsMultiColumn = False
        Me.cbserver.BusyIndicatorText = "Processing..."
        Me.cbserver.ColumnsToDisplay = Nothing
        Me.cbserver.ColumnWidths = Nothing
        Me.cbserver.ComboBoxIsReadOnly = False
        Me.cbserver.ControlArrowColor = System.Drawing.SystemColors.WindowText
        Me.cbserver.CSVFileSaveAs = "MultiColumnDataViewExport.csv"
        Me.cbserver.CustomComparerImplementor = Nothing
        Me.cbserver.CustomControlBorderColor = System.Drawing.SystemColors.Highlight
        Me.cbserver.CustomDropDownWindowLocationPoint = New System.Drawing.Point(0, 0)
        Me.cbserver.CustomPaintingColor = System.Drawing.SystemColors.Highlight
        Me.cbserver.DataMember = Nothing
        Me.cbserver.DataSourceViewCustomSortingExpression = Nothing
        Me.cbserver.DesiredFilterColumn = 0
        Me.cbserver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbserver.DrawTheControlBasedOnWindowsOS = True
        Me.cbserver.DropDownWindowBackgroundColor = System.Drawing.SystemColors.Window
        Me.cbserver.DropDownWindowDisplayOrientation = Binarymission.WinFormControls.ComboBoxControls.DropDownWindowDisplayOrientation.[Default]
        Me.cbserver.DropStyleIsMultiColumn = False
        Me.cbserver.EnableAlphaBlendingForFilterAndGroupingPanelBackColor = True
        Me.cbserver.EnableDrawingHeaderFooterWhenInMultiColumnMode = False
        Me.cbserver.FilterAndGroupingPanelBackColor = System.Drawing.Color.Empty
        Me.cbserver.FilteringIsON = False
        Me.cbserver.GroupItemsWhenInMultiColumnDisplayMode = False
        Me.cbserver.GroupMultiColumnDisplayModeDataBasedOnThisColumn = 0
        Me.cbserver.HeadersToDisplay = Nothing
        Me.cbserver.KeepBindingContextInSyncWithParent = False
        Me.cbserver.KeepTheFilterAndGroupingViewsCollapsedAtStartUp = True
        Me.cbserver.Location = New System.Drawing.Point(175, 31)
        Me.cbserver.MultiColumnDropDownSize = New System.Drawing.Size(500, 250)
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.ColumnHeaderFont = New System.Drawing.Font("Arial", 12.0!)
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.ColumnHeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.DrawFooter = True
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.FooterCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.FooterSurfaceHeight = 20
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.FooterText = ""
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderAndFooterTextForeColor = System.Drawing.SystemColors.WindowText
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderBitmap = Nothing
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderCaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingEndColor = System.Drawing.SystemColors.Window
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderControlRenderingStartColor = System.Drawing.Color.Empty
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderIcon = Nothing
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderImageType = Binarymission.WinFormControls.ComboBoxControls.HeaderImageType.Bitmap
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderSurfaceHeight = 20
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.HeaderText = ""
        Me.cbserver.MultiColumnDropDownWindowConfigurationData.NoDataToDisplayMessageText = "There are no items to display."
        Me.cbserver.MultiColumnDropListBackColor = System.Drawing.SystemColors.Window
        Me.cbserver.MultiColumnDropListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbserver.MultiColumnDropListForeColor = System.Drawing.SystemColors.WindowText
        Me.cbserver.MultiColumnDropListGridLines = True
        Me.cbserver.MultiColumnDropListHoverSelection = False
        Me.cbserver.MultiColumnDroplistWindowAnimationStyle = Binarymission.WinFormControls.ComboBoxControls.MultiColumnDroplistWindowAnimationStyle.SlideHorVerAnimation
        Me.cbserver.MultiColumnDropListWindowIsResizable = True
        Me.cbserver.MultiColumnViewBusyProcessingText = "Processing the query... please wait..."
        Me.cbserver.MultiColumnViewNoDataFoundText = "There is no data to display."
        Me.cbserver.MultiColumnViewSortingGlyphColor = System.Drawing.SystemColors.WindowText
        Me.cbserver.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableDataGroupingText = "Enable data grouping"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.ContextMenuItemEnableFilterOptionsText = "Enable filter options"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.ContextMenuItemExportDataToCSV = "Export data to CSV"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.ContextMenuItemShowCommandBarText = "Show command bar"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemBuiltInFilter = "Built-in filter"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemCustomExpression = "Custom expression"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowComboBoxItemFilterOnThisColumn = "Filter on this column:"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemEnableGrouping = "Enable ""grouping"""
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemFilterDataWhileTheUserTypesExpression = "Filter data while the user types expression?"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpression = "Filter expression:"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionType = "Filter expression type:"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemFilterExpressionTypeComboBoxTooltip = resources.GetString("resource.WindowItemFilterExpressionTypeComboBoxTooltip")
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemFilteringStatusPart = "Filter status: Filtering is currently using"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemGroupOnThisColumn = "Group on this column:"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemHideFilterAndGroupingOptions = "Hide filter and grouping options"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemShowFilterAndGroupingOptions = "Show filter and grouping options"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowItemUseFilterToRetrieveData = "Use filter to retrieve data"
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowStatusBarCustomExpressionErrorMessage = "Invalid custom expression. Please correct."
        Me.cbserver.MultiColumnViewUIElementsTextProvider.WindowTaskStatusMessageForCSVExportSuccessful = "                Command result: CSV export successful."
        Me.cbserver.Name = "cbserver"
        Me.cbserver.SelectedIndexFromDropList = -1
        Me.cbserver.ShowBorderAlways = True
        Me.cbserver.ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace = True
        Me.cbserver.ShowEmptyDropListViewWhenThereAreNoData = True
        Me.cbserver.ShowFilterOptionsInMultiColumnMode = True
        Me.cbserver.Size = New System.Drawing.Size(253, 21)
        Me.cbserver.SizeForMultiColumnAutoCompleteSuggestionDropDownWindow = New System.Drawing.Size(0, 0)
        Me.cbserver.TabIndex = 0
        Me.cbserver.TableToLoad = Nothing
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(172, 6)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(53, 22)
        Me.lblServer.TabIndex = 9
        Me.lblServer.Text = "&Server"
        Me.lblServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnServer
        '
        Me.btnServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!)
        Me.btnServer.Location = New System.Drawing.Point(334, 6)
        Me.btnServer.Name = "btnServer"
        Me.btnServer.Size = New System.Drawing.Size(94, 23)
        Me.btnServer.TabIndex = 10
        Me.btnServer.Text = "weitere Server"
        '
        'FLogin
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(442, 192)
        Me.Controls.Add(Me.btnServer)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.cbserver)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "pallicare.net Login"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UsernameTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents PasswordTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents cbserver As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents btnServer As System.Windows.Forms.Button
End Class
